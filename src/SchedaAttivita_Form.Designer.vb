<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SchedaAttivita_Form
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Data_AttivitaLabel As System.Windows.Forms.Label
        Dim Cod_AreaLabel As System.Windows.Forms.Label
        Dim Nome_AttivitaLabel As System.Windows.Forms.Label
        Dim Descrizione_AttivitaLabel As System.Windows.Forms.Label
        Dim Ngg_Stimati_AttivitaLabel As System.Windows.Forms.Label
        Dim Stato_AttivitaLabel As System.Windows.Forms.Label
        Dim File_PropostaLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SchedaAttivita_Form))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Cancel = New System.Windows.Forms.Button
        Me.OK = New System.Windows.Forms.Button
        Me.Data_AttivitaDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.Cod_AreaComboBox = New System.Windows.Forms.ComboBox
        Me.Nome_AttivitaTextBox = New System.Windows.Forms.TextBox
        Me.Descrizione_AttivitaTextBox = New System.Windows.Forms.TextBox
        Me.Accetta_AttivitaCheckBox = New System.Windows.Forms.CheckBox
        Me.Ngg_Stimati_AttivitaTextBox = New System.Windows.Forms.TextBox
        Me.Stato_AttivitaComboBox = New System.Windows.Forms.ComboBox
        Me.File_PropostaTextBox = New System.Windows.Forms.TextBox
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.SelezionaAttivita_Button = New System.Windows.Forms.Button
        Me.CancellaButton = New System.Windows.Forms.Button
        Me.Apri_File_PropostaButton = New System.Windows.Forms.Button
        Me.Select_File_PropostaButton = New System.Windows.Forms.Button
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ClienteComboBox = New System.Windows.Forms.ComboBox
        Data_AttivitaLabel = New System.Windows.Forms.Label
        Cod_AreaLabel = New System.Windows.Forms.Label
        Nome_AttivitaLabel = New System.Windows.Forms.Label
        Descrizione_AttivitaLabel = New System.Windows.Forms.Label
        Ngg_Stimati_AttivitaLabel = New System.Windows.Forms.Label
        Stato_AttivitaLabel = New System.Windows.Forms.Label
        File_PropostaLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Data_AttivitaLabel
        '
        Data_AttivitaLabel.AutoSize = True
        Data_AttivitaLabel.Location = New System.Drawing.Point(12, 16)
        Data_AttivitaLabel.Name = "Data_AttivitaLabel"
        Data_AttivitaLabel.Size = New System.Drawing.Size(68, 13)
        Data_AttivitaLabel.TabIndex = 1
        Data_AttivitaLabel.Text = "Data Attivita:"
        '
        'Cod_AreaLabel
        '
        Cod_AreaLabel.AutoSize = True
        Cod_AreaLabel.Location = New System.Drawing.Point(313, 61)
        Cod_AreaLabel.Name = "Cod_AreaLabel"
        Cod_AreaLabel.Size = New System.Drawing.Size(32, 13)
        Cod_AreaLabel.TabIndex = 3
        Cod_AreaLabel.Text = "Area:"
        '
        'Nome_AttivitaLabel
        '
        Nome_AttivitaLabel.AutoSize = True
        Nome_AttivitaLabel.Location = New System.Drawing.Point(13, 106)
        Nome_AttivitaLabel.Name = "Nome_AttivitaLabel"
        Nome_AttivitaLabel.Size = New System.Drawing.Size(73, 13)
        Nome_AttivitaLabel.TabIndex = 5
        Nome_AttivitaLabel.Text = "Nome Attivita:"
        '
        'Descrizione_AttivitaLabel
        '
        Descrizione_AttivitaLabel.AutoSize = True
        Descrizione_AttivitaLabel.Location = New System.Drawing.Point(13, 151)
        Descrizione_AttivitaLabel.Name = "Descrizione_AttivitaLabel"
        Descrizione_AttivitaLabel.Size = New System.Drawing.Size(100, 13)
        Descrizione_AttivitaLabel.TabIndex = 7
        Descrizione_AttivitaLabel.Text = "Descrizione Attivita:"
        '
        'Ngg_Stimati_AttivitaLabel
        '
        Ngg_Stimati_AttivitaLabel.AutoSize = True
        Ngg_Stimati_AttivitaLabel.Location = New System.Drawing.Point(113, 264)
        Ngg_Stimati_AttivitaLabel.Name = "Ngg_Stimati_AttivitaLabel"
        Ngg_Stimati_AttivitaLabel.Size = New System.Drawing.Size(71, 13)
        Ngg_Stimati_AttivitaLabel.TabIndex = 10
        Ngg_Stimati_AttivitaLabel.Text = "Giorni Stimati:"
        '
        'Stato_AttivitaLabel
        '
        Stato_AttivitaLabel.AutoSize = True
        Stato_AttivitaLabel.Location = New System.Drawing.Point(13, 295)
        Stato_AttivitaLabel.Name = "Stato_AttivitaLabel"
        Stato_AttivitaLabel.Size = New System.Drawing.Size(70, 13)
        Stato_AttivitaLabel.TabIndex = 12
        Stato_AttivitaLabel.Text = "Stato Attivita:"
        '
        'File_PropostaLabel
        '
        File_PropostaLabel.AutoSize = True
        File_PropostaLabel.Location = New System.Drawing.Point(12, 341)
        File_PropostaLabel.Name = "File_PropostaLabel"
        File_PropostaLabel.Size = New System.Drawing.Size(71, 13)
        File_PropostaLabel.TabIndex = 14
        File_PropostaLabel.Text = "File Proposta:"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 387)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(552, 36)
        Me.TableLayoutPanel1.TabIndex = 16
        '
        'Cancel
        '
        Me.Cancel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Image = My.Resources.Resources.cancel
        Me.Cancel.Location = New System.Drawing.Point(279, 5)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(94, 26)
        Me.Cancel.TabIndex = 17
        Me.Cancel.Text = "&Annulla"
        Me.Cancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'OK
        '
        Me.OK.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.OK.Image = My.Resources.Resources.Ok
        Me.OK.Location = New System.Drawing.Point(179, 5)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(94, 26)
        Me.OK.TabIndex = 16
        Me.OK.Text = "&OK"
        Me.OK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OK.UseVisualStyleBackColor = True
        '
        'Data_AttivitaDateTimePicker
        '
        Me.Data_AttivitaDateTimePicker.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Data_AttivitaDateTimePicker.Location = New System.Drawing.Point(15, 32)
        Me.Data_AttivitaDateTimePicker.Name = "Data_AttivitaDateTimePicker"
        Me.Data_AttivitaDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.Data_AttivitaDateTimePicker.TabIndex = 2
        '
        'Cod_AreaComboBox
        '
        Me.Cod_AreaComboBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cod_AreaComboBox.Enabled = False
        Me.Cod_AreaComboBox.FormattingEnabled = True
        Me.Cod_AreaComboBox.Location = New System.Drawing.Point(316, 77)
        Me.Cod_AreaComboBox.Name = "Cod_AreaComboBox"
        Me.Cod_AreaComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Cod_AreaComboBox.TabIndex = 4
        '
        'Nome_AttivitaTextBox
        '
        Me.Nome_AttivitaTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Nome_AttivitaTextBox.Location = New System.Drawing.Point(16, 122)
        Me.Nome_AttivitaTextBox.Name = "Nome_AttivitaTextBox"
        Me.Nome_AttivitaTextBox.Size = New System.Drawing.Size(500, 20)
        Me.Nome_AttivitaTextBox.TabIndex = 6
        '
        'Descrizione_AttivitaTextBox
        '
        Me.Descrizione_AttivitaTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Descrizione_AttivitaTextBox.Location = New System.Drawing.Point(16, 167)
        Me.Descrizione_AttivitaTextBox.Multiline = True
        Me.Descrizione_AttivitaTextBox.Name = "Descrizione_AttivitaTextBox"
        Me.Descrizione_AttivitaTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Descrizione_AttivitaTextBox.Size = New System.Drawing.Size(500, 80)
        Me.Descrizione_AttivitaTextBox.TabIndex = 8
        '
        'Accetta_AttivitaCheckBox
        '
        Me.Accetta_AttivitaCheckBox.Location = New System.Drawing.Point(16, 259)
        Me.Accetta_AttivitaCheckBox.Name = "Accetta_AttivitaCheckBox"
        Me.Accetta_AttivitaCheckBox.Size = New System.Drawing.Size(78, 24)
        Me.Accetta_AttivitaCheckBox.TabIndex = 9
        Me.Accetta_AttivitaCheckBox.Text = "Accettata"
        '
        'Ngg_Stimati_AttivitaTextBox
        '
        Me.Ngg_Stimati_AttivitaTextBox.Location = New System.Drawing.Point(190, 261)
        Me.Ngg_Stimati_AttivitaTextBox.Name = "Ngg_Stimati_AttivitaTextBox"
        Me.Ngg_Stimati_AttivitaTextBox.Size = New System.Drawing.Size(70, 20)
        Me.Ngg_Stimati_AttivitaTextBox.TabIndex = 11
        '
        'Stato_AttivitaComboBox
        '
        Me.Stato_AttivitaComboBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Stato_AttivitaComboBox.FormattingEnabled = True
        Me.Stato_AttivitaComboBox.Items.AddRange(New Object() {"In Corso", "Sospesa", "Chiusa"})
        Me.Stato_AttivitaComboBox.Location = New System.Drawing.Point(16, 311)
        Me.Stato_AttivitaComboBox.Name = "Stato_AttivitaComboBox"
        Me.Stato_AttivitaComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Stato_AttivitaComboBox.TabIndex = 13
        '
        'File_PropostaTextBox
        '
        Me.File_PropostaTextBox.Location = New System.Drawing.Point(15, 357)
        Me.File_PropostaTextBox.Name = "File_PropostaTextBox"
        Me.File_PropostaTextBox.Size = New System.Drawing.Size(245, 20)
        Me.File_PropostaTextBox.TabIndex = 15
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SelezionaAttivita_Button)
        Me.GroupBox1.Controls.Add(Cod_AreaLabel)
        Me.GroupBox1.Controls.Add(Me.Cod_AreaComboBox)
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(Me.ClienteComboBox)
        Me.GroupBox1.Controls.Add(Me.CancellaButton)
        Me.GroupBox1.Controls.Add(Me.Apri_File_PropostaButton)
        Me.GroupBox1.Controls.Add(Me.Select_File_PropostaButton)
        Me.GroupBox1.Controls.Add(Data_AttivitaLabel)
        Me.GroupBox1.Controls.Add(Me.File_PropostaTextBox)
        Me.GroupBox1.Controls.Add(Me.Data_AttivitaDateTimePicker)
        Me.GroupBox1.Controls.Add(File_PropostaLabel)
        Me.GroupBox1.Controls.Add(Me.Stato_AttivitaComboBox)
        Me.GroupBox1.Controls.Add(Stato_AttivitaLabel)
        Me.GroupBox1.Controls.Add(Nome_AttivitaLabel)
        Me.GroupBox1.Controls.Add(Me.Ngg_Stimati_AttivitaTextBox)
        Me.GroupBox1.Controls.Add(Me.Nome_AttivitaTextBox)
        Me.GroupBox1.Controls.Add(Ngg_Stimati_AttivitaLabel)
        Me.GroupBox1.Controls.Add(Descrizione_AttivitaLabel)
        Me.GroupBox1.Controls.Add(Me.Accetta_AttivitaCheckBox)
        Me.GroupBox1.Controls.Add(Me.Descrizione_AttivitaTextBox)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(552, 387)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'SelezionaAttivita_Button
        '
        Me.SelezionaAttivita_Button.Image = My.Resources.Resources.cubi
        Me.SelezionaAttivita_Button.Location = New System.Drawing.Point(495, 77)
        Me.SelezionaAttivita_Button.Name = "SelezionaAttivita_Button"
        Me.SelezionaAttivita_Button.Size = New System.Drawing.Size(21, 21)
        Me.SelezionaAttivita_Button.TabIndex = 28
        Me.ToolTip.SetToolTip(Me.SelezionaAttivita_Button, "Seleziona area di sviluppo")
        Me.SelezionaAttivita_Button.UseVisualStyleBackColor = True
        '
        'CancellaButton
        '
        Me.CancellaButton.Location = New System.Drawing.Point(342, 354)
        Me.CancellaButton.Name = "CancellaButton"
        Me.CancellaButton.Size = New System.Drawing.Size(75, 23)
        Me.CancellaButton.TabIndex = 18
        Me.CancellaButton.Text = "Cancella"
        Me.ToolTip.SetToolTip(Me.CancellaButton, "Rimuovi il file salvato")
        Me.CancellaButton.UseVisualStyleBackColor = True
        '
        'Apri_File_PropostaButton
        '
        Me.Apri_File_PropostaButton.Location = New System.Drawing.Point(433, 354)
        Me.Apri_File_PropostaButton.Name = "Apri_File_PropostaButton"
        Me.Apri_File_PropostaButton.Size = New System.Drawing.Size(63, 23)
        Me.Apri_File_PropostaButton.TabIndex = 17
        Me.Apri_File_PropostaButton.Text = "Apri"
        Me.ToolTip.SetToolTip(Me.Apri_File_PropostaButton, "Apri il file con editor predefinito per tipo file")
        Me.Apri_File_PropostaButton.UseVisualStyleBackColor = True
        '
        'Select_File_PropostaButton
        '
        Me.Select_File_PropostaButton.Location = New System.Drawing.Point(279, 354)
        Me.Select_File_PropostaButton.Name = "Select_File_PropostaButton"
        Me.Select_File_PropostaButton.Size = New System.Drawing.Size(57, 23)
        Me.Select_File_PropostaButton.TabIndex = 16
        Me.Select_File_PropostaButton.Text = "Cambia"
        Me.ToolTip.SetToolTip(Me.Select_File_PropostaButton, "Seleziona file su disco")
        Me.Select_File_PropostaButton.UseVisualStyleBackColor = True
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.Filter = "Word files (*.doc)|*.doc|Excel files (*.xls)|*.xls|All files (*.*)|*.*"
        Me.OpenFileDialog.InitialDirectory = "G:\"
        '
        'ToolTip
        '
        Me.ToolTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'ClienteComboBox
        '
        Me.ClienteComboBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ClienteComboBox.Enabled = False
        Me.ClienteComboBox.FormattingEnabled = True
        Me.ClienteComboBox.Location = New System.Drawing.Point(16, 77)
        Me.ClienteComboBox.Name = "ClienteComboBox"
        Me.ClienteComboBox.Size = New System.Drawing.Size(320, 21)
        Me.ClienteComboBox.TabIndex = 30
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Enabled = False
        Label1.Location = New System.Drawing.Point(13, 61)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(42, 13)
        Label1.TabIndex = 29
        Label1.Text = "Cliente:"
        '
        'SchedaAttivita_Form
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(552, 423)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(460, 350)
        Me.Name = "SchedaAttivita_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Scheda Attività"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Data_AttivitaDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Cod_AreaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Nome_AttivitaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Descrizione_AttivitaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Accetta_AttivitaCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Ngg_Stimati_AttivitaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Stato_AttivitaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents File_PropostaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Select_File_PropostaButton As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Apri_File_PropostaButton As System.Windows.Forms.Button
    Friend WithEvents CancellaButton As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents SelezionaAttivita_Button As System.Windows.Forms.Button
    Friend WithEvents ClienteComboBox As System.Windows.Forms.ComboBox
End Class
