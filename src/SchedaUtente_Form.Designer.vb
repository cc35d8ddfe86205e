<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SchedaUtente_Form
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
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Label11 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SchedaUtente_Form))
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.FaxLabel = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Err_ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Cancel = New System.Windows.Forms.Button
        Me.OK = New System.Windows.Forms.Button
        Me.BodyMainTabControl = New System.Windows.Forms.TabControl
        Me.UtenteTabPage = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Password_UtenteTextBox = New System.Windows.Forms.TextBox
        Me.ConfermaPasswordTextBox = New System.Windows.Forms.TextBox
        Me.Username_UtenteTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Cognome_UtenteTextBox = New System.Windows.Forms.TextBox
        Me.Nome_UtenteTextBox = New System.Windows.Forms.TextBox
        Me.Matricola_UtenteTextBox = New System.Windows.Forms.TextBox
        Me.ApplicazioneTabPage = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Ore_Lavorative_UtenteTextBox = New System.Windows.Forms.TextBox
        Me.Cod_Sede_UtenteComboBox = New System.Windows.Forms.ComboBox
        Me.Cod_Autorizzazione_UtenteComboBox = New System.Windows.Forms.ComboBox
        Me.Cod_Qualifica_UtenteComboBox = New System.Windows.Forms.ComboBox
        Me.ContattiTabPage = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Invia_MailButton = New System.Windows.Forms.Button
        Me.Tel_UfficioTextBox = New System.Windows.Forms.TextBox
        Me.EmailTextBox = New System.Windows.Forms.TextBox
        Me.Tel_CasaTextBox = New System.Windows.Forms.TextBox
        Me.FaxTextBox = New System.Windows.Forms.TextBox
        Me.Tel_CellulareTextBox = New System.Windows.Forms.TextBox
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Label11 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        CType(Me.Err_ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.BodyMainTabControl.SuspendLayout()
        Me.UtenteTabPage.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.ApplicazioneTabPage.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.ContattiTabPage.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(14, 23)
        Label11.Name = "Username_UtenteLabel"
        Label11.Size = New System.Drawing.Size(58, 13)
        Label11.TabIndex = 2
        Label11.Text = "Username:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(14, 107)
        Label7.Name = "Conferma_PasswordLabel"
        Label7.Size = New System.Drawing.Size(104, 13)
        Label7.TabIndex = 6
        Label7.Text = "Conferma Password:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(14, 65)
        Label3.Name = "Password_UtenteLabel"
        Label3.Size = New System.Drawing.Size(56, 13)
        Label3.TabIndex = 4
        Label3.Text = "Password:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(14, 67)
        Label5.Name = "Cognome_UtenteLabel"
        Label5.Size = New System.Drawing.Size(55, 13)
        Label5.TabIndex = 11
        Label5.Text = "Cognome:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(14, 24)
        Label2.Name = "Nome_UtenteLabel"
        Label2.Size = New System.Drawing.Size(38, 13)
        Label2.TabIndex = 9
        Label2.Text = "Nome:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(14, 110)
        Label1.Name = "Matricola_UtenteLabel"
        Label1.Size = New System.Drawing.Size(53, 13)
        Label1.TabIndex = 13
        Label1.Text = "Matricola:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(15, 155)
        Label4.Name = "Ore_Lavorative_UtenteLabel"
        Label4.Size = New System.Drawing.Size(80, 13)
        Label4.TabIndex = 8
        Label4.Text = "Ore Lavorative:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(15, 23)
        Label6.Name = "Cod_Sede_UtenteLabel"
        Label6.Size = New System.Drawing.Size(35, 13)
        Label6.TabIndex = 2
        Label6.Text = "Sede:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(15, 110)
        Label8.Name = "Cod_Autorizzazione_UtenteLabel"
        Label8.Size = New System.Drawing.Size(78, 13)
        Label8.TabIndex = 6
        Label8.Text = "Autorizzazione:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(15, 66)
        Label10.Name = "Cod_Qualifica_UtenteLabel"
        Label10.Size = New System.Drawing.Size(51, 13)
        Label10.TabIndex = 4
        Label10.Text = "Qualifica:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 110)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Tel. Cellulare:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Tel. Casa:"
        '
        'FaxLabel
        '
        Me.FaxLabel.AutoSize = True
        Me.FaxLabel.Location = New System.Drawing.Point(15, 152)
        Me.FaxLabel.Name = "FaxLabel"
        Me.FaxLabel.Size = New System.Drawing.Size(27, 13)
        Me.FaxLabel.TabIndex = 8
        Me.FaxLabel.Text = "Fax:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 195)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Email:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Tel. Ufficio:"
        '
        'Err_ErrorProvider
        '
        Me.Err_ErrorProvider.ContainerControl = Me
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 294)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(423, 36)
        Me.TableLayoutPanel1.TabIndex = 47
        '
        'Cancel
        '
        Me.Cancel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Image = My.Resources.Resources.cancel
        Me.Cancel.Location = New System.Drawing.Point(214, 5)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(94, 26)
        Me.Cancel.TabIndex = 51
        Me.Cancel.Text = "&Annulla"
        Me.Cancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'OK
        '
        Me.OK.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.OK.Image = My.Resources.Resources.Ok
        Me.OK.Location = New System.Drawing.Point(114, 5)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(94, 26)
        Me.OK.TabIndex = 50
        Me.OK.Text = "&OK"
        Me.OK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OK.UseVisualStyleBackColor = True
        '
        'BodyMainTabControl
        '
        Me.BodyMainTabControl.Controls.Add(Me.UtenteTabPage)
        Me.BodyMainTabControl.Controls.Add(Me.ApplicazioneTabPage)
        Me.BodyMainTabControl.Controls.Add(Me.ContattiTabPage)
        Me.BodyMainTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BodyMainTabControl.Location = New System.Drawing.Point(0, 0)
        Me.BodyMainTabControl.Name = "BodyMainTabControl"
        Me.BodyMainTabControl.SelectedIndex = 0
        Me.BodyMainTabControl.Size = New System.Drawing.Size(423, 294)
        Me.BodyMainTabControl.TabIndex = 48
        '
        'UtenteTabPage
        '
        Me.UtenteTabPage.Controls.Add(Me.GroupBox2)
        Me.UtenteTabPage.Controls.Add(Me.GroupBox1)
        Me.UtenteTabPage.Location = New System.Drawing.Point(4, 22)
        Me.UtenteTabPage.Name = "UtenteTabPage"
        Me.UtenteTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.UtenteTabPage.Size = New System.Drawing.Size(415, 268)
        Me.UtenteTabPage.TabIndex = 0
        Me.UtenteTabPage.Text = "Utente"
        Me.UtenteTabPage.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Label11)
        Me.GroupBox2.Controls.Add(Me.Password_UtenteTextBox)
        Me.GroupBox2.Controls.Add(Label7)
        Me.GroupBox2.Controls.Add(Label3)
        Me.GroupBox2.Controls.Add(Me.ConfermaPasswordTextBox)
        Me.GroupBox2.Controls.Add(Me.Username_UtenteTextBox)
        Me.GroupBox2.Location = New System.Drawing.Point(15, 11)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(178, 158)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Credenziali Accesso"
        '
        'Password_UtenteTextBox
        '
        Me.Password_UtenteTextBox.Location = New System.Drawing.Point(17, 81)
        Me.Password_UtenteTextBox.Name = "Password_UtenteTextBox"
        Me.Password_UtenteTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Password_UtenteTextBox.Size = New System.Drawing.Size(140, 20)
        Me.Password_UtenteTextBox.TabIndex = 5
        '
        'ConfermaPasswordTextBox
        '
        Me.ConfermaPasswordTextBox.Location = New System.Drawing.Point(17, 123)
        Me.ConfermaPasswordTextBox.Name = "ConfermaPasswordTextBox"
        Me.ConfermaPasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.ConfermaPasswordTextBox.Size = New System.Drawing.Size(140, 20)
        Me.ConfermaPasswordTextBox.TabIndex = 7
        '
        'Username_UtenteTextBox
        '
        Me.Username_UtenteTextBox.Location = New System.Drawing.Point(17, 39)
        Me.Username_UtenteTextBox.Name = "Username_UtenteTextBox"
        Me.Username_UtenteTextBox.Size = New System.Drawing.Size(140, 20)
        Me.Username_UtenteTextBox.TabIndex = 3
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Label5)
        Me.GroupBox1.Controls.Add(Me.Cognome_UtenteTextBox)
        Me.GroupBox1.Controls.Add(Label2)
        Me.GroupBox1.Controls.Add(Me.Nome_UtenteTextBox)
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(Me.Matricola_UtenteTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(216, 11)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(178, 162)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dati Personali"
        '
        'Cognome_UtenteTextBox
        '
        Me.Cognome_UtenteTextBox.Location = New System.Drawing.Point(17, 83)
        Me.Cognome_UtenteTextBox.Name = "Cognome_UtenteTextBox"
        Me.Cognome_UtenteTextBox.Size = New System.Drawing.Size(140, 20)
        Me.Cognome_UtenteTextBox.TabIndex = 12
        '
        'Nome_UtenteTextBox
        '
        Me.Nome_UtenteTextBox.Location = New System.Drawing.Point(17, 40)
        Me.Nome_UtenteTextBox.Name = "Nome_UtenteTextBox"
        Me.Nome_UtenteTextBox.Size = New System.Drawing.Size(140, 20)
        Me.Nome_UtenteTextBox.TabIndex = 10
        '
        'Matricola_UtenteTextBox
        '
        Me.Matricola_UtenteTextBox.Location = New System.Drawing.Point(17, 126)
        Me.Matricola_UtenteTextBox.Name = "Matricola_UtenteTextBox"
        Me.Matricola_UtenteTextBox.Size = New System.Drawing.Size(80, 20)
        Me.Matricola_UtenteTextBox.TabIndex = 14
        '
        'ApplicazioneTabPage
        '
        Me.ApplicazioneTabPage.Controls.Add(Me.GroupBox3)
        Me.ApplicazioneTabPage.Location = New System.Drawing.Point(4, 22)
        Me.ApplicazioneTabPage.Name = "ApplicazioneTabPage"
        Me.ApplicazioneTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.ApplicazioneTabPage.Size = New System.Drawing.Size(415, 268)
        Me.ApplicazioneTabPage.TabIndex = 1
        Me.ApplicazioneTabPage.Text = "Applicazione"
        Me.ApplicazioneTabPage.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Label4)
        Me.GroupBox3.Controls.Add(Me.Ore_Lavorative_UtenteTextBox)
        Me.GroupBox3.Controls.Add(Label6)
        Me.GroupBox3.Controls.Add(Me.Cod_Sede_UtenteComboBox)
        Me.GroupBox3.Controls.Add(Label8)
        Me.GroupBox3.Controls.Add(Me.Cod_Autorizzazione_UtenteComboBox)
        Me.GroupBox3.Controls.Add(Label10)
        Me.GroupBox3.Controls.Add(Me.Cod_Qualifica_UtenteComboBox)
        Me.GroupBox3.Location = New System.Drawing.Point(16, 11)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(339, 208)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        '
        'Ore_Lavorative_UtenteTextBox
        '
        Me.Ore_Lavorative_UtenteTextBox.Location = New System.Drawing.Point(18, 171)
        Me.Ore_Lavorative_UtenteTextBox.Name = "Ore_Lavorative_UtenteTextBox"
        Me.Ore_Lavorative_UtenteTextBox.Size = New System.Drawing.Size(80, 20)
        Me.Ore_Lavorative_UtenteTextBox.TabIndex = 9
        '
        'Cod_Sede_UtenteComboBox
        '
        Me.Cod_Sede_UtenteComboBox.DisplayMember = "Nome_Sede"
        Me.Cod_Sede_UtenteComboBox.FormattingEnabled = True
        Me.Cod_Sede_UtenteComboBox.Location = New System.Drawing.Point(18, 39)
        Me.Cod_Sede_UtenteComboBox.Name = "Cod_Sede_UtenteComboBox"
        Me.Cod_Sede_UtenteComboBox.Size = New System.Drawing.Size(300, 21)
        Me.Cod_Sede_UtenteComboBox.TabIndex = 3
        Me.Cod_Sede_UtenteComboBox.ValueMember = "ID_Sede"
        '
        'Cod_Autorizzazione_UtenteComboBox
        '
        Me.Cod_Autorizzazione_UtenteComboBox.DisplayMember = "Nome_Autorizzazione"
        Me.Cod_Autorizzazione_UtenteComboBox.FormattingEnabled = True
        Me.Cod_Autorizzazione_UtenteComboBox.Location = New System.Drawing.Point(18, 126)
        Me.Cod_Autorizzazione_UtenteComboBox.Name = "Cod_Autorizzazione_UtenteComboBox"
        Me.Cod_Autorizzazione_UtenteComboBox.Size = New System.Drawing.Size(300, 21)
        Me.Cod_Autorizzazione_UtenteComboBox.TabIndex = 7
        Me.Cod_Autorizzazione_UtenteComboBox.ValueMember = "ID_Autorizzazione"
        '
        'Cod_Qualifica_UtenteComboBox
        '
        Me.Cod_Qualifica_UtenteComboBox.DisplayMember = "Nome_Qualifica"
        Me.Cod_Qualifica_UtenteComboBox.FormattingEnabled = True
        Me.Cod_Qualifica_UtenteComboBox.Location = New System.Drawing.Point(18, 82)
        Me.Cod_Qualifica_UtenteComboBox.Name = "Cod_Qualifica_UtenteComboBox"
        Me.Cod_Qualifica_UtenteComboBox.Size = New System.Drawing.Size(300, 21)
        Me.Cod_Qualifica_UtenteComboBox.TabIndex = 5
        Me.Cod_Qualifica_UtenteComboBox.ValueMember = "ID_Qualifica"
        '
        'ContattiTabPage
        '
        Me.ContattiTabPage.Controls.Add(Me.GroupBox4)
        Me.ContattiTabPage.Location = New System.Drawing.Point(4, 22)
        Me.ContattiTabPage.Name = "ContattiTabPage"
        Me.ContattiTabPage.Size = New System.Drawing.Size(415, 268)
        Me.ContattiTabPage.TabIndex = 2
        Me.ContattiTabPage.Text = "Contatti"
        Me.ContattiTabPage.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Invia_MailButton)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Tel_UfficioTextBox)
        Me.GroupBox4.Controls.Add(Me.EmailTextBox)
        Me.GroupBox4.Controls.Add(Me.Tel_CasaTextBox)
        Me.GroupBox4.Controls.Add(Me.FaxLabel)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.FaxTextBox)
        Me.GroupBox4.Controls.Add(Me.Tel_CellulareTextBox)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Location = New System.Drawing.Point(13, 11)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(386, 251)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        '
        'Invia_MailButton
        '
        Me.Invia_MailButton.Image = My.Resources.Resources.mail
        Me.Invia_MailButton.Location = New System.Drawing.Point(344, 208)
        Me.Invia_MailButton.Name = "Invia_MailButton"
        Me.Invia_MailButton.Size = New System.Drawing.Size(23, 23)
        Me.Invia_MailButton.TabIndex = 12
        Me.ToolTip.SetToolTip(Me.Invia_MailButton, "Invia Mail")
        Me.Invia_MailButton.UseVisualStyleBackColor = True
        '
        'Tel_UfficioTextBox
        '
        Me.Tel_UfficioTextBox.Location = New System.Drawing.Point(18, 40)
        Me.Tel_UfficioTextBox.Name = "Tel_UfficioTextBox"
        Me.Tel_UfficioTextBox.Size = New System.Drawing.Size(140, 20)
        Me.Tel_UfficioTextBox.TabIndex = 3
        '
        'EmailTextBox
        '
        Me.EmailTextBox.Location = New System.Drawing.Point(18, 211)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(300, 20)
        Me.EmailTextBox.TabIndex = 11
        '
        'Tel_CasaTextBox
        '
        Me.Tel_CasaTextBox.Location = New System.Drawing.Point(18, 83)
        Me.Tel_CasaTextBox.Name = "Tel_CasaTextBox"
        Me.Tel_CasaTextBox.Size = New System.Drawing.Size(140, 20)
        Me.Tel_CasaTextBox.TabIndex = 5
        '
        'FaxTextBox
        '
        Me.FaxTextBox.Location = New System.Drawing.Point(18, 168)
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.Size = New System.Drawing.Size(140, 20)
        Me.FaxTextBox.TabIndex = 9
        '
        'Tel_CellulareTextBox
        '
        Me.Tel_CellulareTextBox.Location = New System.Drawing.Point(18, 126)
        Me.Tel_CellulareTextBox.Name = "Tel_CellulareTextBox"
        Me.Tel_CellulareTextBox.Size = New System.Drawing.Size(140, 20)
        Me.Tel_CellulareTextBox.TabIndex = 7
        '
        'ToolTip
        '
        Me.ToolTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'SchedaUtente_Form
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(423, 330)
        Me.Controls.Add(Me.BodyMainTabControl)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SchedaUtente_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Scheda Utente"
        CType(Me.Err_ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.BodyMainTabControl.ResumeLayout(False)
        Me.UtenteTabPage.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ApplicazioneTabPage.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ContattiTabPage.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Err_ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents BodyMainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents UtenteTabPage As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Password_UtenteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ConfermaPasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Username_UtenteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Cognome_UtenteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Nome_UtenteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Matricola_UtenteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ApplicazioneTabPage As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Ore_Lavorative_UtenteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cod_Sede_UtenteComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cod_Autorizzazione_UtenteComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cod_Qualifica_UtenteComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ContattiTabPage As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Tel_UfficioTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tel_CasaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tel_CellulareTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FaxLabel As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Invia_MailButton As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
End Class
