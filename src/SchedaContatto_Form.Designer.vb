<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SchedaContatto_Form
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificato in Progettazione Windows Form.  
    'Non modificarlo mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Tipo_ContattoLabel As System.Windows.Forms.Label
        Dim Tel_Casa_ContattoLabel As System.Windows.Forms.Label
        Dim Tel_Uffico_ContattoLabel As System.Windows.Forms.Label
        Dim Tel_Cellulare_ContattoLabel As System.Windows.Forms.Label
        Dim Fax_ContattoLabel As System.Windows.Forms.Label
        Dim Email_ContattoLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SchedaContatto_Form))
        Me.Nome_ContattoLabel = New System.Windows.Forms.Label()
        Me.Cognome_ContattoLabel = New System.Windows.Forms.Label()
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Cancel = New System.Windows.Forms.Button()
        Me.OK = New System.Windows.Forms.Button()
        Me.Tipo_ContattoComboBox = New System.Windows.Forms.ComboBox()
        Me.Nome_ContattoTextBox = New System.Windows.Forms.TextBox()
        Me.Cognome_ContattoTextBox = New System.Windows.Forms.TextBox()
        Me.Tel_Casa_ContattoTextBox = New System.Windows.Forms.TextBox()
        Me.Tel_Uffico_ContattoTextBox = New System.Windows.Forms.TextBox()
        Me.Tel_Cellulare_ContattoTextBox = New System.Windows.Forms.TextBox()
        Me.Fax_ContattoTextBox = New System.Windows.Forms.TextBox()
        Me.Email_ContattoTextBox = New System.Windows.Forms.TextBox()
        Me.BodyMainTabControl = New System.Windows.Forms.TabControl()
        Me.ContattoTabPage = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RecapitiTabPage = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Invia_MailButton = New System.Windows.Forms.Button()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TipoLabel = New System.Windows.Forms.Label()
        Tipo_ContattoLabel = New System.Windows.Forms.Label()
        Tel_Casa_ContattoLabel = New System.Windows.Forms.Label()
        Tel_Uffico_ContattoLabel = New System.Windows.Forms.Label()
        Tel_Cellulare_ContattoLabel = New System.Windows.Forms.Label()
        Fax_ContattoLabel = New System.Windows.Forms.Label()
        Email_ContattoLabel = New System.Windows.Forms.Label()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.BodyMainTabControl.SuspendLayout()
        Me.ContattoTabPage.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.RecapitiTabPage.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tipo_ContattoLabel
        '
        Tipo_ContattoLabel.AutoSize = True
        Tipo_ContattoLabel.Location = New System.Drawing.Point(12, 16)
        Tipo_ContattoLabel.Name = "Tipo_ContattoLabel"
        Tipo_ContattoLabel.Size = New System.Drawing.Size(73, 13)
        Tipo_ContattoLabel.TabIndex = 2
        Tipo_ContattoLabel.Text = "Tipo contatto:"
        '
        'Tel_Casa_ContattoLabel
        '
        Tel_Casa_ContattoLabel.AutoSize = True
        Tel_Casa_ContattoLabel.Location = New System.Drawing.Point(14, 17)
        Tel_Casa_ContattoLabel.Name = "Tel_Casa_ContattoLabel"
        Tel_Casa_ContattoLabel.Size = New System.Drawing.Size(55, 13)
        Tel_Casa_ContattoLabel.TabIndex = 2
        Tel_Casa_ContattoLabel.Text = "Tel. Casa:"
        '
        'Tel_Uffico_ContattoLabel
        '
        Tel_Uffico_ContattoLabel.AutoSize = True
        Tel_Uffico_ContattoLabel.Location = New System.Drawing.Point(14, 62)
        Tel_Uffico_ContattoLabel.Name = "Tel_Uffico_ContattoLabel"
        Tel_Uffico_ContattoLabel.Size = New System.Drawing.Size(61, 13)
        Tel_Uffico_ContattoLabel.TabIndex = 4
        Tel_Uffico_ContattoLabel.Text = "Tel. Ufficio:"
        '
        'Tel_Cellulare_ContattoLabel
        '
        Tel_Cellulare_ContattoLabel.AutoSize = True
        Tel_Cellulare_ContattoLabel.Location = New System.Drawing.Point(14, 106)
        Tel_Cellulare_ContattoLabel.Name = "Tel_Cellulare_ContattoLabel"
        Tel_Cellulare_ContattoLabel.Size = New System.Drawing.Size(71, 13)
        Tel_Cellulare_ContattoLabel.TabIndex = 6
        Tel_Cellulare_ContattoLabel.Text = "Tel. Cellulare:"
        '
        'Fax_ContattoLabel
        '
        Fax_ContattoLabel.AutoSize = True
        Fax_ContattoLabel.Location = New System.Drawing.Point(14, 150)
        Fax_ContattoLabel.Name = "Fax_ContattoLabel"
        Fax_ContattoLabel.Size = New System.Drawing.Size(27, 13)
        Fax_ContattoLabel.TabIndex = 8
        Fax_ContattoLabel.Text = "Fax:"
        '
        'Email_ContattoLabel
        '
        Email_ContattoLabel.AutoSize = True
        Email_ContattoLabel.Location = New System.Drawing.Point(14, 195)
        Email_ContattoLabel.Name = "Email_ContattoLabel"
        Email_ContattoLabel.Size = New System.Drawing.Size(35, 13)
        Email_ContattoLabel.TabIndex = 10
        Email_ContattoLabel.Text = "Email:"
        '
        'Nome_ContattoLabel
        '
        Me.Nome_ContattoLabel.AutoSize = True
        Me.Nome_ContattoLabel.Location = New System.Drawing.Point(12, 61)
        Me.Nome_ContattoLabel.Name = "Nome_ContattoLabel"
        Me.Nome_ContattoLabel.Size = New System.Drawing.Size(38, 13)
        Me.Nome_ContattoLabel.TabIndex = 4
        Me.Nome_ContattoLabel.Text = "Nome:"
        '
        'Cognome_ContattoLabel
        '
        Me.Cognome_ContattoLabel.AutoSize = True
        Me.Cognome_ContattoLabel.Location = New System.Drawing.Point(12, 104)
        Me.Cognome_ContattoLabel.Name = "Cognome_ContattoLabel"
        Me.Cognome_ContattoLabel.Size = New System.Drawing.Size(55, 13)
        Me.Cognome_ContattoLabel.TabIndex = 6
        Me.Cognome_ContattoLabel.Text = "Cognome:"
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 297)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(429, 36)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'Cancel
        '
        Me.Cancel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Image = Global.Bellanor.My.Resources.Resources.cancel
        Me.Cancel.Location = New System.Drawing.Point(217, 5)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(94, 26)
        Me.Cancel.TabIndex = 5
        Me.Cancel.Text = "&Annulla"
        Me.Cancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'OK
        '
        Me.OK.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.OK.Image = Global.Bellanor.My.Resources.Resources.Ok
        Me.OK.Location = New System.Drawing.Point(117, 5)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(94, 26)
        Me.OK.TabIndex = 4
        Me.OK.Text = "&OK"
        Me.OK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OK.UseVisualStyleBackColor = True
        '
        'Tipo_ContattoComboBox
        '
        Me.Tipo_ContattoComboBox.FormattingEnabled = True
        Me.Tipo_ContattoComboBox.Items.AddRange(New Object() {"Privato", "Azienda"})
        Me.Tipo_ContattoComboBox.Location = New System.Drawing.Point(15, 32)
        Me.Tipo_ContattoComboBox.Name = "Tipo_ContattoComboBox"
        Me.Tipo_ContattoComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Tipo_ContattoComboBox.TabIndex = 3
        '
        'Nome_ContattoTextBox
        '
        Me.Nome_ContattoTextBox.Location = New System.Drawing.Point(15, 77)
        Me.Nome_ContattoTextBox.Name = "Nome_ContattoTextBox"
        Me.Nome_ContattoTextBox.Size = New System.Drawing.Size(300, 20)
        Me.Nome_ContattoTextBox.TabIndex = 5
        '
        'Cognome_ContattoTextBox
        '
        Me.Cognome_ContattoTextBox.Location = New System.Drawing.Point(15, 120)
        Me.Cognome_ContattoTextBox.Name = "Cognome_ContattoTextBox"
        Me.Cognome_ContattoTextBox.Size = New System.Drawing.Size(300, 20)
        Me.Cognome_ContattoTextBox.TabIndex = 7
        '
        'Tel_Casa_ContattoTextBox
        '
        Me.Tel_Casa_ContattoTextBox.Location = New System.Drawing.Point(17, 33)
        Me.Tel_Casa_ContattoTextBox.Name = "Tel_Casa_ContattoTextBox"
        Me.Tel_Casa_ContattoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.Tel_Casa_ContattoTextBox.TabIndex = 3
        '
        'Tel_Uffico_ContattoTextBox
        '
        Me.Tel_Uffico_ContattoTextBox.Location = New System.Drawing.Point(17, 78)
        Me.Tel_Uffico_ContattoTextBox.Name = "Tel_Uffico_ContattoTextBox"
        Me.Tel_Uffico_ContattoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.Tel_Uffico_ContattoTextBox.TabIndex = 5
        '
        'Tel_Cellulare_ContattoTextBox
        '
        Me.Tel_Cellulare_ContattoTextBox.Location = New System.Drawing.Point(17, 122)
        Me.Tel_Cellulare_ContattoTextBox.Name = "Tel_Cellulare_ContattoTextBox"
        Me.Tel_Cellulare_ContattoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.Tel_Cellulare_ContattoTextBox.TabIndex = 7
        '
        'Fax_ContattoTextBox
        '
        Me.Fax_ContattoTextBox.Location = New System.Drawing.Point(17, 166)
        Me.Fax_ContattoTextBox.Name = "Fax_ContattoTextBox"
        Me.Fax_ContattoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.Fax_ContattoTextBox.TabIndex = 9
        '
        'Email_ContattoTextBox
        '
        Me.Email_ContattoTextBox.Location = New System.Drawing.Point(17, 211)
        Me.Email_ContattoTextBox.Name = "Email_ContattoTextBox"
        Me.Email_ContattoTextBox.Size = New System.Drawing.Size(300, 20)
        Me.Email_ContattoTextBox.TabIndex = 11
        '
        'BodyMainTabControl
        '
        Me.BodyMainTabControl.Controls.Add(Me.ContattoTabPage)
        Me.BodyMainTabControl.Controls.Add(Me.RecapitiTabPage)
        Me.BodyMainTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BodyMainTabControl.Location = New System.Drawing.Point(0, 0)
        Me.BodyMainTabControl.Name = "BodyMainTabControl"
        Me.BodyMainTabControl.SelectedIndex = 0
        Me.BodyMainTabControl.Size = New System.Drawing.Size(429, 297)
        Me.BodyMainTabControl.TabIndex = 1
        '
        'ContattoTabPage
        '
        Me.ContattoTabPage.Controls.Add(Me.GroupBox1)
        Me.ContattoTabPage.Location = New System.Drawing.Point(4, 22)
        Me.ContattoTabPage.Name = "ContattoTabPage"
        Me.ContattoTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.ContattoTabPage.Size = New System.Drawing.Size(421, 271)
        Me.ContattoTabPage.TabIndex = 0
        Me.ContattoTabPage.Text = "Contatto"
        Me.ContattoTabPage.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TipoLabel)
        Me.GroupBox1.Controls.Add(Tipo_ContattoLabel)
        Me.GroupBox1.Controls.Add(Me.Cognome_ContattoLabel)
        Me.GroupBox1.Controls.Add(Me.Nome_ContattoTextBox)
        Me.GroupBox1.Controls.Add(Me.Tipo_ContattoComboBox)
        Me.GroupBox1.Controls.Add(Me.Cognome_ContattoTextBox)
        Me.GroupBox1.Controls.Add(Me.Nome_ContattoLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(355, 164)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'RecapitiTabPage
        '
        Me.RecapitiTabPage.Controls.Add(Me.GroupBox2)
        Me.RecapitiTabPage.Location = New System.Drawing.Point(4, 22)
        Me.RecapitiTabPage.Name = "RecapitiTabPage"
        Me.RecapitiTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.RecapitiTabPage.Size = New System.Drawing.Size(421, 271)
        Me.RecapitiTabPage.TabIndex = 1
        Me.RecapitiTabPage.Text = "Recapiti"
        Me.RecapitiTabPage.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Invia_MailButton)
        Me.GroupBox2.Controls.Add(Tel_Casa_ContattoLabel)
        Me.GroupBox2.Controls.Add(Fax_ContattoLabel)
        Me.GroupBox2.Controls.Add(Me.Email_ContattoTextBox)
        Me.GroupBox2.Controls.Add(Me.Tel_Cellulare_ContattoTextBox)
        Me.GroupBox2.Controls.Add(Me.Fax_ContattoTextBox)
        Me.GroupBox2.Controls.Add(Me.Tel_Casa_ContattoTextBox)
        Me.GroupBox2.Controls.Add(Email_ContattoLabel)
        Me.GroupBox2.Controls.Add(Tel_Cellulare_ContattoLabel)
        Me.GroupBox2.Controls.Add(Tel_Uffico_ContattoLabel)
        Me.GroupBox2.Controls.Add(Me.Tel_Uffico_ContattoTextBox)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(389, 245)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'Invia_MailButton
        '
        Me.Invia_MailButton.Image = Global.Bellanor.My.Resources.Resources.mail
        Me.Invia_MailButton.Location = New System.Drawing.Point(345, 209)
        Me.Invia_MailButton.Name = "Invia_MailButton"
        Me.Invia_MailButton.Size = New System.Drawing.Size(23, 23)
        Me.Invia_MailButton.TabIndex = 13
        Me.ToolTip.SetToolTip(Me.Invia_MailButton, "Invia Mail")
        Me.Invia_MailButton.UseVisualStyleBackColor = True
        Me.ToolTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'TipoLabel
        '
        Me.TipoLabel.AutoSize = True
        Me.TipoLabel.Location = New System.Drawing.Point(91, 16)
        Me.TipoLabel.Name = "TipoLabel"
        Me.TipoLabel.Size = New System.Drawing.Size(62, 13)
        Me.TipoLabel.TabIndex = 8
        Me.TipoLabel.Text = "Dipendente"
        Me.TipoLabel.Visible = False
        '
        'SchedaContatto_Form
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(429, 333)
        Me.Controls.Add(Me.BodyMainTabControl)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SchedaContatto_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Scheda Contatto"
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.BodyMainTabControl.ResumeLayout(False)
        Me.ContattoTabPage.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.RecapitiTabPage.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Tipo_ContattoComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Nome_ContattoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cognome_ContattoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tel_Casa_ContattoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tel_Uffico_ContattoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tel_Cellulare_ContattoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fax_ContattoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Email_ContattoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BodyMainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents ContattoTabPage As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RecapitiTabPage As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Nome_ContattoLabel As System.Windows.Forms.Label
    Friend WithEvents Cognome_ContattoLabel As System.Windows.Forms.Label
    Friend WithEvents Invia_MailButton As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents TipoLabel As System.Windows.Forms.Label

End Class
