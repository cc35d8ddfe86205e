<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SchedaLavoro_Form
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
    'Può essere modificata in Progettazione Windows Form  .
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Data_LavoroLabel As System.Windows.Forms.Label
        Dim Cod_AttivitaLabel As System.Windows.Forms.Label
        Dim Nome_LavoroLabel As System.Windows.Forms.Label
        Dim Descrizione_LavoroLabel As System.Windows.Forms.Label
        Dim Tempo_LavoroLabel As System.Windows.Forms.Label
        Dim Cod_UtenteLabel As System.Windows.Forms.Label
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Cancel = New System.Windows.Forms.Button
        Me.OK = New System.Windows.Forms.Button
        Me.Data_LavoroDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.Cod_AttivitaComboBox = New System.Windows.Forms.ComboBox
        Me.Nome_LavoroTextBox = New System.Windows.Forms.TextBox
        Me.Descrizione_LavoroTextBox = New System.Windows.Forms.TextBox
        Me.Tempo_LavoroTextBox = New System.Windows.Forms.TextBox
        Me.Cod_UtenteComboBox = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.SelezionaAttivita_Button = New System.Windows.Forms.Button
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Data_LavoroLabel = New System.Windows.Forms.Label
        Cod_AttivitaLabel = New System.Windows.Forms.Label
        Nome_LavoroLabel = New System.Windows.Forms.Label
        Descrizione_LavoroLabel = New System.Windows.Forms.Label
        Tempo_LavoroLabel = New System.Windows.Forms.Label
        Cod_UtenteLabel = New System.Windows.Forms.Label
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Data_LavoroLabel
        '
        Data_LavoroLabel.AutoSize = True
        Data_LavoroLabel.Location = New System.Drawing.Point(12, 16)
        Data_LavoroLabel.Name = "Data_LavoroLabel"
        Data_LavoroLabel.Size = New System.Drawing.Size(69, 13)
        Data_LavoroLabel.TabIndex = 15
        Data_LavoroLabel.Text = "Data Lavoro:"
        '
        'Cod_AttivitaLabel
        '
        Cod_AttivitaLabel.AutoSize = True
        Cod_AttivitaLabel.Location = New System.Drawing.Point(12, 60)
        Cod_AttivitaLabel.Name = "Cod_AttivitaLabel"
        Cod_AttivitaLabel.Size = New System.Drawing.Size(42, 13)
        Cod_AttivitaLabel.TabIndex = 17
        Cod_AttivitaLabel.Text = "Attività:"
        '
        'Nome_LavoroLabel
        '
        Nome_LavoroLabel.AutoSize = True
        Nome_LavoroLabel.Location = New System.Drawing.Point(12, 106)
        Nome_LavoroLabel.Name = "Nome_LavoroLabel"
        Nome_LavoroLabel.Size = New System.Drawing.Size(74, 13)
        Nome_LavoroLabel.TabIndex = 19
        Nome_LavoroLabel.Text = "Nome Lavoro:"
        '
        'Descrizione_LavoroLabel
        '
        Descrizione_LavoroLabel.AutoSize = True
        Descrizione_LavoroLabel.Location = New System.Drawing.Point(12, 150)
        Descrizione_LavoroLabel.Name = "Descrizione_LavoroLabel"
        Descrizione_LavoroLabel.Size = New System.Drawing.Size(101, 13)
        Descrizione_LavoroLabel.TabIndex = 21
        Descrizione_LavoroLabel.Text = "Descrizione Lavoro:"
        '
        'Tempo_LavoroLabel
        '
        Tempo_LavoroLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Tempo_LavoroLabel.AutoSize = True
        Tempo_LavoroLabel.Location = New System.Drawing.Point(12, 255)
        Tempo_LavoroLabel.Name = "Tempo_LavoroLabel"
        Tempo_LavoroLabel.Size = New System.Drawing.Size(76, 13)
        Tempo_LavoroLabel.TabIndex = 23
        Tempo_LavoroLabel.Text = "Tempo Speso:"
        '
        'Cod_UtenteLabel
        '
        Cod_UtenteLabel.AutoSize = True
        Cod_UtenteLabel.Location = New System.Drawing.Point(236, 16)
        Cod_UtenteLabel.Name = "Cod_UtenteLabel"
        Cod_UtenteLabel.Size = New System.Drawing.Size(42, 13)
        Cod_UtenteLabel.TabIndex = 25
        Cod_UtenteLabel.Text = "Utente:"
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 309)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(541, 36)
        Me.TableLayoutPanel1.TabIndex = 10
        '
        'Cancel
        '
        Me.Cancel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Image = My.Resources.Resources.cancel
        Me.Cancel.Location = New System.Drawing.Point(273, 5)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(94, 26)
        Me.Cancel.TabIndex = 10
        Me.Cancel.Text = "&Annulla"
        Me.Cancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'OK
        '
        Me.OK.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.OK.Image = My.Resources.Resources.Ok
        Me.OK.Location = New System.Drawing.Point(173, 5)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(94, 26)
        Me.OK.TabIndex = 9
        Me.OK.Text = "&OK"
        Me.OK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OK.UseVisualStyleBackColor = True
        '
        'Data_LavoroDateTimePicker
        '
        Me.Data_LavoroDateTimePicker.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Data_LavoroDateTimePicker.Location = New System.Drawing.Point(15, 32)
        Me.Data_LavoroDateTimePicker.Name = "Data_LavoroDateTimePicker"
        Me.Data_LavoroDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.Data_LavoroDateTimePicker.TabIndex = 16
        '
        'Cod_AttivitaComboBox
        '
        Me.Cod_AttivitaComboBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cod_AttivitaComboBox.Enabled = False
        Me.Cod_AttivitaComboBox.FormattingEnabled = True
        Me.Cod_AttivitaComboBox.Location = New System.Drawing.Point(15, 76)
        Me.Cod_AttivitaComboBox.Name = "Cod_AttivitaComboBox"
        Me.Cod_AttivitaComboBox.Size = New System.Drawing.Size(500, 21)
        Me.Cod_AttivitaComboBox.TabIndex = 18
        '
        'Nome_LavoroTextBox
        '
        Me.Nome_LavoroTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Nome_LavoroTextBox.Location = New System.Drawing.Point(15, 122)
        Me.Nome_LavoroTextBox.Name = "Nome_LavoroTextBox"
        Me.Nome_LavoroTextBox.Size = New System.Drawing.Size(500, 20)
        Me.Nome_LavoroTextBox.TabIndex = 20
        '
        'Descrizione_LavoroTextBox
        '
        Me.Descrizione_LavoroTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Descrizione_LavoroTextBox.Location = New System.Drawing.Point(15, 166)
        Me.Descrizione_LavoroTextBox.Multiline = True
        Me.Descrizione_LavoroTextBox.Name = "Descrizione_LavoroTextBox"
        Me.Descrizione_LavoroTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Descrizione_LavoroTextBox.Size = New System.Drawing.Size(500, 80)
        Me.Descrizione_LavoroTextBox.TabIndex = 22
        '
        'Tempo_LavoroTextBox
        '
        Me.Tempo_LavoroTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tempo_LavoroTextBox.Location = New System.Drawing.Point(15, 271)
        Me.Tempo_LavoroTextBox.Name = "Tempo_LavoroTextBox"
        Me.Tempo_LavoroTextBox.Size = New System.Drawing.Size(71, 20)
        Me.Tempo_LavoroTextBox.TabIndex = 24
        '
        'Cod_UtenteComboBox
        '
        Me.Cod_UtenteComboBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cod_UtenteComboBox.FormattingEnabled = True
        Me.Cod_UtenteComboBox.Location = New System.Drawing.Point(239, 31)
        Me.Cod_UtenteComboBox.Name = "Cod_UtenteComboBox"
        Me.Cod_UtenteComboBox.Size = New System.Drawing.Size(276, 21)
        Me.Cod_UtenteComboBox.TabIndex = 26
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SelezionaAttivita_Button)
        Me.GroupBox1.Controls.Add(Data_LavoroLabel)
        Me.GroupBox1.Controls.Add(Cod_UtenteLabel)
        Me.GroupBox1.Controls.Add(Me.Tempo_LavoroTextBox)
        Me.GroupBox1.Controls.Add(Me.Cod_UtenteComboBox)
        Me.GroupBox1.Controls.Add(Tempo_LavoroLabel)
        Me.GroupBox1.Controls.Add(Me.Descrizione_LavoroTextBox)
        Me.GroupBox1.Controls.Add(Me.Data_LavoroDateTimePicker)
        Me.GroupBox1.Controls.Add(Descrizione_LavoroLabel)
        Me.GroupBox1.Controls.Add(Cod_AttivitaLabel)
        Me.GroupBox1.Controls.Add(Me.Nome_LavoroTextBox)
        Me.GroupBox1.Controls.Add(Me.Cod_AttivitaComboBox)
        Me.GroupBox1.Controls.Add(Nome_LavoroLabel)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(541, 309)
        Me.GroupBox1.TabIndex = 27
        Me.GroupBox1.TabStop = False
        '
        'SelezionaAttivita_Button
        '
        Me.SelezionaAttivita_Button.Image = My.Resources.Resources.Attivita
        Me.SelezionaAttivita_Button.Location = New System.Drawing.Point(494, 76)
        Me.SelezionaAttivita_Button.Name = "SelezionaAttivita_Button"
        Me.SelezionaAttivita_Button.Size = New System.Drawing.Size(21, 21)
        Me.SelezionaAttivita_Button.TabIndex = 27
        Me.ToolTip.SetToolTip(Me.SelezionaAttivita_Button, "Seleziona attività")
        Me.SelezionaAttivita_Button.UseVisualStyleBackColor = True
        '
        'ToolTip
        '
        Me.ToolTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'SchedaLavoro_Form
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(541, 345)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MinimumSize = New System.Drawing.Size(447, 270)
        Me.Name = "SchedaLavoro_Form"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Scheda Lavoro"
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Data_LavoroDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Cod_AttivitaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Nome_LavoroTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Descrizione_LavoroTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tempo_LavoroTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cod_UtenteComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SelezionaAttivita_Button As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
End Class
