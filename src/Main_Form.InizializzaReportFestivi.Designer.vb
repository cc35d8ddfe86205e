Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_Form))
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'LavoriUtenteToolStripLabel
        '
        Me.LavoriUtenteToolStripLabel.Size = New System.Drawing.Size(96, 22)
        Me.LavoriUtenteToolStripLabel.Text = "  Lavori per utente"
        '
        'Resize_Lavori_UtenteToolStripButton
        '
        Me.Resize_Lavori_UtenteToolStripButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Resize_Lavori_UtenteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Resize_Lavori_UtenteToolStripButton.Image = CType(resources.GetObject("Resize_Lavori_UtenteToolStripButton.Image"), System.Drawing.Image)
        Me.Resize_Lavori_UtenteToolStripButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Resize_Lavori_UtenteToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Resize_Lavori_UtenteToolStripButton.Name = "Resize_Lavori_UtenteToolStripButton"
        Me.Resize_Lavori_UtenteToolStripButton.Size = New System.Drawing.Size(23, 22)
        '
        'ToolStrip6
        '
        Me.ToolStrip6.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip6.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel18, Me.ToolStripButton80})
        Me.ToolStrip6.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip6.Name = "ToolStrip6"
        Me.ToolStrip6.Size = New System.Drawing.Size(400, 25)
        Me.ToolStrip6.TabIndex = 1
        Me.ToolStrip6.Text = "ToolStrip6"
        Me.ToolStrip6.Visible = False
        '
        'ToolStripLabel18
        '
        Me.ToolStripLabel18.Name = "ToolStripLabel18"
        Me.ToolStripLabel18.Size = New System.Drawing.Size(126, 22)
        Me.ToolStripLabel18.Text = "  Lavori svolti per attività"
        '
        'ToolStripButton80
        '
        Me.ToolStripButton80.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton80.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton80.Image = CType(resources.GetObject("ToolStripButton80.Image"), System.Drawing.Image)
        Me.ToolStripButton80.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton80.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton80.Name = "ToolStripButton80"
        Me.ToolStripButton80.Size = New System.Drawing.Size(23, 22)
        '
        'Label29
        '
        Me.Label29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(4, 2)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(0, 16)
        Me.Label29.TabIndex = 0
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'REP_TabPage
        '
        Me.REP_TabPage.Controls.Add(Me.GroupBox1)
        Me.REP_TabPage.Location = New System.Drawing.Point(4, 28)
        Me.REP_TabPage.Name = "REP_TabPage"
        Me.REP_TabPage.Size = New System.Drawing.Size(408, 373)
        Me.REP_TabPage.TabIndex = 10
        Me.REP_TabPage.Text = "Report"
        Me.REP_TabPage.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.SelezionaAttivita_Button)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.ReportSinteticoRadioButton)
        Me.GroupBox1.Controls.Add(Me.ReportAnaliticoRadioButton)
        Me.GroupBox1.Controls.Add(Me.Cod_AttivitaReportComboBox)
        Me.GroupBox1.Controls.Add(Me.Report_AttivitaButton)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(374, 170)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Report Attività"
        '
        'SelezionaAttivita_Button
        '
        Me.SelezionaAttivita_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SelezionaAttivita_Button.Image = My.Resources.Resources.Attivita
        Me.SelezionaAttivita_Button.Location = New System.Drawing.Point(326, 39)
        Me.SelezionaAttivita_Button.Name = "SelezionaAttivita_Button"
        Me.SelezionaAttivita_Button.Size = New System.Drawing.Size(21, 21)
        Me.SelezionaAttivita_Button.TabIndex = 28
        Me.ToolTip.SetToolTip(Me.SelezionaAttivita_Button, "Seleziona Attività")
        Me.SelezionaAttivita_Button.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(154, 126)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(122, 26)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Stampa Report"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(19, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(42, 13)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "Attività:"
        '
        'ReportSinteticoRadioButton
        '
        Me.ReportSinteticoRadioButton.AutoSize = True
        Me.ReportSinteticoRadioButton.Location = New System.Drawing.Point(22, 96)
        Me.ReportSinteticoRadioButton.Name = "ReportSinteticoRadioButton"
        Me.ReportSinteticoRadioButton.Size = New System.Drawing.Size(66, 17)
        Me.ReportSinteticoRadioButton.TabIndex = 3
        Me.ReportSinteticoRadioButton.TabStop = True
        Me.ReportSinteticoRadioButton.Text = "Sintetico"
        Me.ReportSinteticoRadioButton.UseVisualStyleBackColor = True
        '
        'ReportAnaliticoRadioButton
        '
        Me.ReportAnaliticoRadioButton.AutoSize = True
        Me.ReportAnaliticoRadioButton.Location = New System.Drawing.Point(22, 73)
        Me.ReportAnaliticoRadioButton.Name = "ReportAnaliticoRadioButton"
        Me.ReportAnaliticoRadioButton.Size = New System.Drawing.Size(65, 17)
        Me.ReportAnaliticoRadioButton.TabIndex = 2
        Me.ReportAnaliticoRadioButton.TabStop = True
        Me.ReportAnaliticoRadioButton.Text = "Analitico"
        Me.ReportAnaliticoRadioButton.UseVisualStyleBackColor = True
        '
        'Cod_AttivitaReportComboBox
        '
        Me.Cod_AttivitaReportComboBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cod_AttivitaReportComboBox.Enabled = False
        Me.Cod_AttivitaReportComboBox.FormattingEnabled = True
        Me.Cod_AttivitaReportComboBox.Location = New System.Drawing.Point(22, 40)
        Me.Cod_AttivitaReportComboBox.Name = "Cod_AttivitaReportComboBox"
        Me.Cod_AttivitaReportComboBox.Size = New System.Drawing.Size(325, 21)
        Me.Cod_AttivitaReportComboBox.TabIndex = 1
        '
        'Report_AttivitaButton
        '
        Me.Report_AttivitaButton.Location = New System.Drawing.Point(22, 126)
        Me.Report_AttivitaButton.Name = "Report_AttivitaButton"
        Me.Report_AttivitaButton.Size = New System.Drawing.Size(117, 26)
        Me.Report_AttivitaButton.TabIndex = 0
        Me.Report_AttivitaButton.Text = "Mostra Report"
        Me.Report_AttivitaButton.UseVisualStyleBackColor = True
        '
        'FES_TabPage
        '
        Me.FES_TabPage.Controls.Add(Me.FestiviDataGridView)
        Me.FES_TabPage.Controls.Add(Me.FestiviBindingNavigator)
        Me.FES_TabPage.Location = New System.Drawing.Point(4, 28)
        Me.FES_TabPage.Name = "FES_TabPage"
        Me.FES_TabPage.Size = New System.Drawing.Size(408, 373)
        Me.FES_TabPage.TabIndex = 11
        Me.FES_TabPage.Text = "Festivi"
        Me.FES_TabPage.UseVisualStyleBackColor = True
        '
        'FestiviDataGridView
        '
        Me.FestiviDataGridView.AllowUserToAddRows = False
        Me.FestiviDataGridView.AllowUserToDeleteRows = False
        Me.FestiviDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.FestiviDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle32
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.FestiviDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle33
        Me.FestiviDataGridView.ColumnHeadersHeight = 31
        Me.FestiviDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.FestiviDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Data_FestivoColumn, Me.Cod_Sede_FestivoColumn, Me.Nome_FestivoColumn})
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.FestiviDataGridView.DefaultCellStyle = DataGridViewCellStyle34
        Me.FestiviDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FestiviDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.FestiviDataGridView.Name = "FestiviDataGridView"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.FestiviDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle35
        Me.FestiviDataGridView.RowHeadersWidth = 31
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.FestiviDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle31
        Me.FestiviDataGridView.Size = New System.Drawing.Size(408, 348)
        Me.FestiviDataGridView.TabIndex = 27
        '
        'Data_FestivoColumn
        '
        Me.Data_FestivoColumn.DataPropertyName = "Data_Festivo"
        Me.Data_FestivoColumn.HeaderText = "Data"
        Me.Data_FestivoColumn.MinimumWidth = 100
        Me.Data_FestivoColumn.Name = "Data_FestivoColumn"
        Me.Data_FestivoColumn.ReadOnly = True
        Me.Data_FestivoColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Cod_Sede_FestivoColumn
        '
        Me.Cod_Sede_FestivoColumn.DataPropertyName = "Cod_Sede_Festivo"
        Me.Cod_Sede_FestivoColumn.HeaderText = "Sede"
        Me.Cod_Sede_FestivoColumn.Name = "Cod_Sede_FestivoColumn"
        Me.Cod_Sede_FestivoColumn.Visible = False
        '
        'Nome_FestivoColumn
        '
        Me.Nome_FestivoColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Nome_FestivoColumn.DataPropertyName = "Nome_Festivo"
        Me.Nome_FestivoColumn.HeaderText = "Nome"
        Me.Nome_FestivoColumn.MinimumWidth = 200
        Me.Nome_FestivoColumn.Name = "Nome_FestivoColumn"
        '
        'FestiviBindingNavigator
        '
        Me.FestiviBindingNavigator.AddNewItem = Nothing
        Me.FestiviBindingNavigator.CountItem = Me.ToolStripLabel6
        Me.FestiviBindingNavigator.DeleteItem = Nothing
        Me.FestiviBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.FestiviBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton21, Me.ToolStripButton22, Me.ToolStripSeparator21, Me.ToolStripTextBox6, Me.ToolStripLabel6, Me.ToolStripSeparator22, Me.ToolStripButton23, Me.ToolStripButton24, Me.ToolStripSeparator23, Me.Nuovo_FestivoToolStripButton, Me.Nuovo_Festivo_StandardToolStripButton, Me.Modifica_FestivoToolStripButton, Me.Elimina_FestivoToolStripButton, Me.Salva_FestivoToolStripButton, Me.ToolStripSeparator24, Me.Aggiorna_FestivoToolStripButton})
        Me.FestiviBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.FestiviBindingNavigator.MoveFirstItem = Me.ToolStripButton21
        Me.FestiviBindingNavigator.MoveLastItem = Me.ToolStripButton24
        Me.FestiviBindingNavigator.MoveNextItem = Me.ToolStripButton23
        Me.FestiviBindingNavigator.MovePreviousItem = Me.ToolStripButton22
        Me.FestiviBindingNavigator.Name = "FestiviBindingNavigator"
        Me.FestiviBindingNavigator.PositionItem = Me.ToolStripTextBox6
        Me.FestiviBindingNavigator.Size = New System.Drawing.Size(408, 25)
        Me.FestiviBindingNavigator.TabIndex = 28
        Me.FestiviBindingNavigator.Text = "BindingNavigator2"
        '
        'ToolStripLabel6
        '
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Size = New System.Drawing.Size(34, 22)
        Me.ToolStripLabel6.Text = "di {0}"
        Me.ToolStripLabel6.ToolTipText = "Numero totale di elementi"
        '
        'ToolStripButton21
        '
        Me.ToolStripButton21.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton21.Image = CType(resources.GetObject("ToolStripButton21.Image"), System.Drawing.Image)
        Me.ToolStripButton21.Name = "ToolStripButton21"
        Me.ToolStripButton21.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton21.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton21.Text = "Sposta in prima posizione"
        '
        'ToolStripButton22
        '
        Me.ToolStripButton22.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton22.Image = CType(resources.GetObject("ToolStripButton22.Image"), System.Drawing.Image)
        Me.ToolStripButton22.Name = "ToolStripButton22"
        Me.ToolStripButton22.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton22.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton22.Text = "Sposta indietro"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox6
        '
        Me.ToolStripTextBox6.AccessibleName = "Posizione"
        Me.ToolStripTextBox6.AutoSize = False
        Me.ToolStripTextBox6.Name = "ToolStripTextBox6"
        Me.ToolStripTextBox6.Size = New System.Drawing.Size(50, 21)
        Me.ToolStripTextBox6.Text = "0"
        Me.ToolStripTextBox6.ToolTipText = "Posizione corrente"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton23
        '
        Me.ToolStripButton23.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton23.Image = CType(resources.GetObject("ToolStripButton23.Image"), System.Drawing.Image)
        Me.ToolStripButton23.Name = "ToolStripButton23"
        Me.ToolStripButton23.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton23.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton23.Text = "Sposta avanti"
        '
        'ToolStripButton24
        '
        Me.ToolStripButton24.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton24.Image = CType(resources.GetObject("ToolStripButton24.Image"), System.Drawing.Image)
        Me.ToolStripButton24.Name = "ToolStripButton24"
        Me.ToolStripButton24.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton24.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton24.Text = "Sposta in ultima posizione"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(6, 25)
        '
        'Nuovo_FestivoToolStripButton
        '
        Me.Nuovo_FestivoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Nuovo_FestivoToolStripButton.Image = CType(resources.GetObject("Nuovo_FestivoToolStripButton.Image"), System.Drawing.Image)
        Me.Nuovo_FestivoToolStripButton.Name = "Nuovo_FestivoToolStripButton"
        Me.Nuovo_FestivoToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Nuovo_FestivoToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Nuovo_FestivoToolStripButton.Text = "Aggiungi nuovo"
        '
        'Nuovo_Festivo_StandardToolStripButton
        '
        Me.Nuovo_Festivo_StandardToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Nuovo_Festivo_StandardToolStripButton.Image = My.Resources.Resources.Add_2
        Me.Nuovo_Festivo_StandardToolStripButton.Name = "Nuovo_Festivo_StandardToolStripButton"
        Me.Nuovo_Festivo_StandardToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Nuovo_Festivo_StandardToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Nuovo_Festivo_StandardToolStripButton.Text = "Imposta feste standard"
        '
        'Modifica_FestivoToolStripButton
        '
        Me.Modifica_FestivoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Modifica_FestivoToolStripButton.Image = My.Resources.Resources.Modifica
        Me.Modifica_FestivoToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Modifica_FestivoToolStripButton.Name = "Modifica_FestivoToolStripButton"
        Me.Modifica_FestivoToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Modifica_FestivoToolStripButton.Text = "Modifica"
        '
        'Elimina_FestivoToolStripButton
        '
        Me.Elimina_FestivoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Elimina_FestivoToolStripButton.Image = CType(resources.GetObject("Elimina_FestivoToolStripButton.Image"), System.Drawing.Image)
        Me.Elimina_FestivoToolStripButton.Name = "Elimina_FestivoToolStripButton"
        Me.Elimina_FestivoToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Elimina_FestivoToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Elimina_FestivoToolStripButton.Text = "Elimina"
        '
        'Salva_FestivoToolStripButton
        '
        Me.Salva_FestivoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Salva_FestivoToolStripButton.Image = CType(resources.GetObject("Salva_FestivoToolStripButton.Image"), System.Drawing.Image)
        Me.Salva_FestivoToolStripButton.Name = "Salva_FestivoToolStripButton"
        Me.Salva_FestivoToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Salva_FestivoToolStripButton.Text = "Salva dati"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(6, 25)
        '
        'Aggiorna_FestivoToolStripButton
        '
        Me.Aggiorna_FestivoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Aggiorna_FestivoToolStripButton.Image = My.Resources.Resources.aggiorna
        Me.Aggiorna_FestivoToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Aggiorna_FestivoToolStripButton.Name = "Aggiorna_FestivoToolStripButton"
        Me.Aggiorna_FestivoToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Aggiorna_FestivoToolStripButton.Text = "Aggiorna"
        '
        'PrintDocument
        '
        Me.PrintDocument.OriginAtMargins = True
        '
        'Menu_LateralePanel
        '
        Me.Menu_LateralePanel.AutoScroll = True
        Me.Menu_LateralePanel.BackColor = System.Drawing.Color.Gainsboro
        Me.Menu_LateralePanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.Menu_LateralePanel.Location = New System.Drawing.Point(0, 0)
        Me.Menu_LateralePanel.Name = "Menu_LateralePanel"
        Me.Menu_LateralePanel.Padding = New System.Windows.Forms.Padding(4, 0, 4, 4)
        Me.Menu_LateralePanel.Size = New System.Drawing.Size(210, 405)
        Me.Menu_LateralePanel.TabIndex = 73
        '
        'Nome_AttivitaTextBox
        '
        Me.Nome_AttivitaTextBox.AcceptsReturn = True
        Me.Nome_AttivitaTextBox.Location = New System.Drawing.Point(11, 151)
        Me.Nome_AttivitaTextBox.Multiline = True
        Me.Nome_AttivitaTextBox.Name = "Nome_AttivitaTextBox"
        Me.Nome_AttivitaTextBox.ReadOnly = True
        Me.Nome_AttivitaTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Nome_AttivitaTextBox.Size = New System.Drawing.Size(150, 80)
        Me.Nome_AttivitaTextBox.TabIndex = 97
        '
        'Data_AttivitaTextBox
        '
        Me.Data_AttivitaTextBox.Location = New System.Drawing.Point(11, 110)
        Me.Data_AttivitaTextBox.Name = "Data_AttivitaTextBox"
        Me.Data_AttivitaTextBox.ReadOnly = True
        Me.Data_AttivitaTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Data_AttivitaTextBox.TabIndex = 96
        '
        'Cod_AttivitaMaskedTextBox
        '
        Me.Cod_AttivitaMaskedTextBox.Location = New System.Drawing.Point(11, 66)
        Me.Cod_AttivitaMaskedTextBox.Name = "Cod_AttivitaMaskedTextBox"
        Me.Cod_AttivitaMaskedTextBox.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Cod_AttivitaMaskedTextBox.Size = New System.Drawing.Size(80, 20)
        Me.Cod_AttivitaMaskedTextBox.TabIndex = 76
        '
        'SelezionaButton
        '
        Me.SelezionaButton.Location = New System.Drawing.Point(92, 66)
        Me.SelezionaButton.Name = "SelezionaButton"
        Me.SelezionaButton.Size = New System.Drawing.Size(22, 20)
        Me.SelezionaButton.TabIndex = 75
        Me.SelezionaButton.Text = "?"
        Me.SelezionaButton.UseVisualStyleBackColor = True
        '
        'Chiave_RicercaLabel
        '
        Me.Chiave_RicercaLabel.AutoSize = True
        Me.Chiave_RicercaLabel.Location = New System.Drawing.Point(8, 103)
        Me.Chiave_RicercaLabel.Name = "Chiave_RicercaLabel"
        Me.Chiave_RicercaLabel.Size = New System.Drawing.Size(38, 13)
        Me.Chiave_RicercaLabel.TabIndex = 88
        Me.Chiave_RicercaLabel.Text = "Nome:"
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(11, 147)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(97, 17)
        Me.CheckBox4.TabIndex = 87
        Me.CheckBox4.Text = "Ricerca estesa"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Chiave_RicercaTextBox
        '
        Me.Chiave_RicercaTextBox.Location = New System.Drawing.Point(11, 119)
        Me.Chiave_RicercaTextBox.Name = "Chiave_RicercaTextBox"
        Me.Chiave_RicercaTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Chiave_RicercaTextBox.TabIndex = 86
        '
        'Ricerca_NomeRadioButton
        '
        Me.Ricerca_NomeRadioButton.AutoSize = True
        Me.Ricerca_NomeRadioButton.Location = New System.Drawing.Point(11, 50)
        Me.Ricerca_NomeRadioButton.Name = "Ricerca_NomeRadioButton"
        Me.Ricerca_NomeRadioButton.Size = New System.Drawing.Size(70, 17)
        Me.Ricerca_NomeRadioButton.TabIndex = 85
        Me.Ricerca_NomeRadioButton.Text = "Per nome"
        Me.Ricerca_NomeRadioButton.UseVisualStyleBackColor = True
        '
        'Ricerca_codiceRadioButton
        '
        Me.Ricerca_codiceRadioButton.AutoSize = True
        Me.Ricerca_codiceRadioButton.Location = New System.Drawing.Point(11, 72)
        Me.Ricerca_codiceRadioButton.Name = "Ricerca_codiceRadioButton"
        Me.Ricerca_codiceRadioButton.Size = New System.Drawing.Size(76, 17)
        Me.Ricerca_codiceRadioButton.TabIndex = 84
        Me.Ricerca_codiceRadioButton.Text = "Per codice"
        Me.Ricerca_codiceRadioButton.UseVisualStyleBackColor = True
        '
        'Utente_FiltroCheckBox
        '
        Me.Utente_FiltroCheckBox.AutoSize = True
        Me.Utente_FiltroCheckBox.Location = New System.Drawing.Point(12, 95)
        Me.Utente_FiltroCheckBox.Name = "Utente_FiltroCheckBox"
        Me.Utente_FiltroCheckBox.Size = New System.Drawing.Size(89, 17)
        Me.Utente_FiltroCheckBox.TabIndex = 72
        Me.Utente_FiltroCheckBox.Text = "Tutti gli utenti"
        Me.Utente_FiltroCheckBox.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(9, 48)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(42, 13)
        Me.Label22.TabIndex = 70
        Me.Label22.Text = "Utente:"
        '
        'Utente_FiltroComboBox
        '
        Me.Utente_FiltroComboBox.DisplayMember = "Utente"
        Me.Utente_FiltroComboBox.FormattingEnabled = True
        Me.Utente_FiltroComboBox.Location = New System.Drawing.Point(12, 64)
        Me.Utente_FiltroComboBox.Name = "Utente_FiltroComboBox"
        Me.Utente_FiltroComboBox.Size = New System.Drawing.Size(121, 21)
        Me.Utente_FiltroComboBox.TabIndex = 65
        Me.Utente_FiltroComboBox.ValueMember = "ID_Utente"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.AziendeLinkLabel, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Tutti_ContattiLinkLabel, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.LinkLabel9, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.PictureBox9, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.PrivatiLinkLabel, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.PictureBox15, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.PictureBox16, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.PictureBox17, 0, 0)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(8, 45)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 4
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(168, 114)
        Me.TableLayoutPanel4.TabIndex = 64
        '
        'AziendeLinkLabel
        '
        Me.AziendeLinkLabel.ActiveLinkColor = System.Drawing.Color.Transparent
        Me.AziendeLinkLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.AziendeLinkLabel.AutoSize = True
        Me.AziendeLinkLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AziendeLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.AziendeLinkLabel.LinkColor = System.Drawing.Color.Black
        Me.AziendeLinkLabel.Location = New System.Drawing.Point(33, 35)
        Me.AziendeLinkLabel.Name = "AziendeLinkLabel"
        Me.AziendeLinkLabel.Size = New System.Drawing.Size(45, 13)
        Me.AziendeLinkLabel.TabIndex = 23
        Me.AziendeLinkLabel.TabStop = True
        Me.AziendeLinkLabel.Text = "Aziende"
        Me.AziendeLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Tutti_ContattiLinkLabel
        '
        Me.Tutti_ContattiLinkLabel.ActiveLinkColor = System.Drawing.Color.Transparent
        Me.Tutti_ContattiLinkLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Tutti_ContattiLinkLabel.AutoSize = True
        Me.Tutti_ContattiLinkLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Tutti_ContattiLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Tutti_ContattiLinkLabel.LinkColor = System.Drawing.Color.Black
        Me.Tutti_ContattiLinkLabel.Location = New System.Drawing.Point(33, 7)
        Me.Tutti_ContattiLinkLabel.Name = "Tutti_ContattiLinkLabel"
        Me.Tutti_ContattiLinkLabel.Size = New System.Drawing.Size(28, 13)
        Me.Tutti_ContattiLinkLabel.TabIndex = 22
        Me.Tutti_ContattiLinkLabel.TabStop = True
        Me.Tutti_ContattiLinkLabel.Text = "Tutti"
        Me.Tutti_ContattiLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel9
        '
        Me.LinkLabel9.ActiveLinkColor = System.Drawing.Color.Transparent
        Me.LinkLabel9.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LinkLabel9.AutoSize = True
        Me.LinkLabel9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel9.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel9.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel9.Location = New System.Drawing.Point(33, 92)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(58, 13)
        Me.LinkLabel9.TabIndex = 15
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "Dipendenti"
        Me.LinkLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox9
        '
        Me.PictureBox9.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PictureBox9.Location = New System.Drawing.Point(3, 88)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(24, 22)
        Me.PictureBox9.TabIndex = 14
        Me.PictureBox9.TabStop = False
        '
        'PrivatiLinkLabel
        '
        Me.PrivatiLinkLabel.ActiveLinkColor = System.Drawing.Color.Transparent
        Me.PrivatiLinkLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PrivatiLinkLabel.AutoSize = True
        Me.PrivatiLinkLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PrivatiLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.PrivatiLinkLabel.LinkColor = System.Drawing.Color.Black
        Me.PrivatiLinkLabel.Location = New System.Drawing.Point(33, 63)
        Me.PrivatiLinkLabel.Name = "PrivatiLinkLabel"
        Me.PrivatiLinkLabel.Size = New System.Drawing.Size(36, 13)
        Me.PrivatiLinkLabel.TabIndex = 13
        Me.PrivatiLinkLabel.TabStop = True
        Me.PrivatiLinkLabel.Text = "Privati"
        Me.PrivatiLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox15
        '
        Me.PictureBox15.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PictureBox15.Location = New System.Drawing.Point(3, 59)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(24, 22)
        Me.PictureBox15.TabIndex = 12
        Me.PictureBox15.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PictureBox16.Location = New System.Drawing.Point(3, 31)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(24, 22)
        Me.PictureBox16.TabIndex = 10
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PictureBox17.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(24, 22)
        Me.PictureBox17.TabIndex = 9
        Me.PictureBox17.TabStop = False
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.LinkLabel1, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Attivita_AccettateLinkLabel, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.LinkLabel4, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.PictureBox10, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.LinkLabel5, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.PictureBox11, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.LinkLabel6, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.PictureBox12, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.PictureBox13, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.PictureBox14, 0, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(8, 46)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 5
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(168, 141)
        Me.TableLayoutPanel3.TabIndex = 66
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel1.Location = New System.Drawing.Point(33, 35)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(46, 13)
        Me.LinkLabel1.TabIndex = 23
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Rifiutate"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Attivita_AccettateLinkLabel
        '
        Me.Attivita_AccettateLinkLabel.ActiveLinkColor = System.Drawing.Color.Transparent
        Me.Attivita_AccettateLinkLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Attivita_AccettateLinkLabel.AutoSize = True
        Me.Attivita_AccettateLinkLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Attivita_AccettateLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Attivita_AccettateLinkLabel.LinkColor = System.Drawing.Color.Black
        Me.Attivita_AccettateLinkLabel.Location = New System.Drawing.Point(33, 7)
        Me.Attivita_AccettateLinkLabel.Name = "Attivita_AccettateLinkLabel"
        Me.Attivita_AccettateLinkLabel.Size = New System.Drawing.Size(53, 13)
        Me.Attivita_AccettateLinkLabel.TabIndex = 22
        Me.Attivita_AccettateLinkLabel.TabStop = True
        Me.Attivita_AccettateLinkLabel.Text = "Accettate"
        Me.Attivita_AccettateLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel4
        '
        Me.LinkLabel4.ActiveLinkColor = System.Drawing.Color.Transparent
        Me.LinkLabel4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel4.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel4.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel4.Location = New System.Drawing.Point(33, 120)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(32, 13)
        Me.LinkLabel4.TabIndex = 17
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Tutte"
        Me.LinkLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox10
        '
        Me.PictureBox10.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PictureBox10.Location = New System.Drawing.Point(3, 115)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(24, 22)
        Me.PictureBox10.TabIndex = 16
        Me.PictureBox10.TabStop = False
        '
        'LinkLabel5
        '
        Me.LinkLabel5.ActiveLinkColor = System.Drawing.Color.Transparent
        Me.LinkLabel5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel5.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel5.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel5.Location = New System.Drawing.Point(33, 91)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(45, 13)
        Me.LinkLabel5.TabIndex = 15
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "In corso"
        Me.LinkLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox11
        '
        Me.PictureBox11.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PictureBox11.Location = New System.Drawing.Point(3, 87)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(24, 22)
        Me.PictureBox11.TabIndex = 14
        Me.PictureBox11.TabStop = False
        '
        'LinkLabel6
        '
        Me.LinkLabel6.ActiveLinkColor = System.Drawing.Color.Transparent
        Me.LinkLabel6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel6.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel6.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel6.Location = New System.Drawing.Point(33, 63)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(39, 13)
        Me.LinkLabel6.TabIndex = 13
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "Chiuse"
        Me.LinkLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox12
        '
        Me.PictureBox12.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PictureBox12.Location = New System.Drawing.Point(3, 59)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(24, 22)
        Me.PictureBox12.TabIndex = 12
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PictureBox13.Location = New System.Drawing.Point(3, 31)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(24, 22)
        Me.PictureBox13.TabIndex = 10
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PictureBox14.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(24, 22)
        Me.PictureBox14.TabIndex = 9
        Me.PictureBox14.TabStop = False
        '
        'AreaTextBox
        '
        Me.AreaTextBox.AcceptsReturn = True
        Me.AreaTextBox.Location = New System.Drawing.Point(9, 148)
        Me.AreaTextBox.Name = "AreaTextBox"
        Me.AreaTextBox.ReadOnly = True
        Me.AreaTextBox.Size = New System.Drawing.Size(150, 20)
        Me.AreaTextBox.TabIndex = 93
        '
        'ScegliAreaButton
        '
        Me.ScegliAreaButton.Location = New System.Drawing.Point(90, 64)
        Me.ScegliAreaButton.Name = "ScegliAreaButton"
        Me.ScegliAreaButton.Size = New System.Drawing.Size(22, 20)
        Me.ScegliAreaButton.TabIndex = 90
        Me.ScegliAreaButton.Text = "?"
        Me.ScegliAreaButton.UseVisualStyleBackColor = True
        '
        'ClienteTextBox
        '
        Me.ClienteTextBox.Location = New System.Drawing.Point(9, 107)
        Me.ClienteTextBox.Name = "ClienteTextBox"
        Me.ClienteTextBox.ReadOnly = True
        Me.ClienteTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ClienteTextBox.TabIndex = 92
        '
        'Cod_AreaMaskedTextBox
        '
        Me.Cod_AreaMaskedTextBox.Location = New System.Drawing.Point(9, 64)
        Me.Cod_AreaMaskedTextBox.Name = "Cod_AreaMaskedTextBox"
        Me.Cod_AreaMaskedTextBox.Size = New System.Drawing.Size(80, 20)
        Me.Cod_AreaMaskedTextBox.TabIndex = 91
        '
        'Calendario_FiltroCheckBox
        '
        Me.Calendario_FiltroCheckBox.AutoSize = True
        Me.Calendario_FiltroCheckBox.Location = New System.Drawing.Point(11, 136)
        Me.Calendario_FiltroCheckBox.Name = "Calendario_FiltroCheckBox"
        Me.Calendario_FiltroCheckBox.Size = New System.Drawing.Size(103, 17)
        Me.Calendario_FiltroCheckBox.TabIndex = 83
        Me.Calendario_FiltroCheckBox.Text = "Tutto calendario"
        Me.Calendario_FiltroCheckBox.UseVisualStyleBackColor = True
        '
        'Anno_FiltroNumericUpDown
        '
        Me.Anno_FiltroNumericUpDown.Location = New System.Drawing.Point(11, 63)
        Me.Anno_FiltroNumericUpDown.Maximum = New Decimal(New Integer() {2200, 0, 0, 0})
        Me.Anno_FiltroNumericUpDown.Minimum = New Decimal(New Integer() {1980, 0, 0, 0})
        Me.Anno_FiltroNumericUpDown.Name = "Anno_FiltroNumericUpDown"
        Me.Anno_FiltroNumericUpDown.Size = New System.Drawing.Size(100, 20)
        Me.Anno_FiltroNumericUpDown.TabIndex = 79
        Me.Anno_FiltroNumericUpDown.Value = New Decimal(New Integer() {1980, 0, 0, 0})
        '
        'Mese_FiltroComboBox
        '
        Me.Mese_FiltroComboBox.FormattingEnabled = True
        Me.Mese_FiltroComboBox.Items.AddRange(New Object() {"Tutti", "Gennaio", "Febbraio", "Marzo", "Aprile", "Maggio", "Giugno", "Luglio", "Agosto", "Settembre", "Ottobre", "Novembre", "Dicembre"})
        Me.Mese_FiltroComboBox.Location = New System.Drawing.Point(11, 106)
        Me.Mese_FiltroComboBox.Name = "Mese_FiltroComboBox"
        Me.Mese_FiltroComboBox.Size = New System.Drawing.Size(100, 21)
        Me.Mese_FiltroComboBox.TabIndex = 80
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.TabIndex = 81
        Me.Label3.Text = "Anno:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 90)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 13)
        Me.Label6.TabIndex = 82
        Me.Label6.Text = "Mese:"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 113.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Giorni_FerieLabel, 1, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Giorni_MalattiaLabel, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Ore_PermessoLabel, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Straordinari_FestiviLabel, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Straordinari_OrdinariLabel, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Giorni_LavoratiLabel, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label7, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label8, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label9, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label10, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label11, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label12, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label13, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Totale_OreLabel, 1, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(8, 44)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 7
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(168, 182)
        Me.TableLayoutPanel2.TabIndex = 69
        '
        'Giorni_FerieLabel
        '
        Me.Giorni_FerieLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Giorni_FerieLabel.AutoSize = True
        Me.Giorni_FerieLabel.Location = New System.Drawing.Point(116, 162)
        Me.Giorni_FerieLabel.Name = "Giorni_FerieLabel"
        Me.Giorni_FerieLabel.Size = New System.Drawing.Size(13, 13)
        Me.Giorni_FerieLabel.TabIndex = 14
        Me.Giorni_FerieLabel.Text = "0"
        '
        'Giorni_MalattiaLabel
        '
        Me.Giorni_MalattiaLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Giorni_MalattiaLabel.AutoSize = True
        Me.Giorni_MalattiaLabel.Location = New System.Drawing.Point(116, 136)
        Me.Giorni_MalattiaLabel.Name = "Giorni_MalattiaLabel"
        Me.Giorni_MalattiaLabel.Size = New System.Drawing.Size(13, 13)
        Me.Giorni_MalattiaLabel.TabIndex = 13
        Me.Giorni_MalattiaLabel.Text = "0"
        '
        'Ore_PermessoLabel
        '
        Me.Ore_PermessoLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Ore_PermessoLabel.AutoSize = True
        Me.Ore_PermessoLabel.Location = New System.Drawing.Point(116, 110)
        Me.Ore_PermessoLabel.Name = "Ore_PermessoLabel"
        Me.Ore_PermessoLabel.Size = New System.Drawing.Size(13, 13)
        Me.Ore_PermessoLabel.TabIndex = 12
        Me.Ore_PermessoLabel.Text = "0"
        '
        'Straordinari_FestiviLabel
        '
        Me.Straordinari_FestiviLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Straordinari_FestiviLabel.AutoSize = True
    End Sub
End Class
