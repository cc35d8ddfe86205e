Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  Non modificarla mediante
    'l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_Form))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'ToolStripButton66
        '
        Me.ToolStripButton66.Text = "Salva dati"
        Me.ToolStripButton66.Visible = False
        '
        'ToolStripSeparator58
        '
        Me.ToolStripSeparator58.Name = "ToolStripSeparator58"
        Me.ToolStripSeparator58.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton67
        '
        Me.ToolStripButton67.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton67.Image = My.Resources.Resources.aggiorna
        Me.ToolStripButton67.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton67.Name = "ToolStripButton67"
        Me.ToolStripButton67.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton67.Text = "Aggiorna"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.Info
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.ToolStrip3)
        Me.Panel9.Controls.Add(Me.Label26)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(408, 27)
        Me.Panel9.TabIndex = 40
        '
        'ToolStrip3
        '
        Me.ToolStrip3.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip3.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UtentiSedeToolStripLabel, Me.Resize_Utenti_SedeToolStripButton})
        Me.ToolStrip3.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.Size = New System.Drawing.Size(406, 25)
        Me.ToolStrip3.TabIndex = 1
        Me.ToolStrip3.Text = "ToolStrip3"
        '
        'UtentiSedeToolStripLabel
        '
        Me.UtentiSedeToolStripLabel.Name = "UtentiSedeToolStripLabel"
        Me.UtentiSedeToolStripLabel.Size = New System.Drawing.Size(87, 22)
        Me.UtentiSedeToolStripLabel.Text = "  Utenti per sede"
        '
        'Resize_Utenti_SedeToolStripButton
        '
        Me.Resize_Utenti_SedeToolStripButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Resize_Utenti_SedeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Resize_Utenti_SedeToolStripButton.Image = CType(resources.GetObject("Resize_Utenti_SedeToolStripButton.Image"), System.Drawing.Image)
        Me.Resize_Utenti_SedeToolStripButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Resize_Utenti_SedeToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Resize_Utenti_SedeToolStripButton.Name = "Resize_Utenti_SedeToolStripButton"
        Me.Resize_Utenti_SedeToolStripButton.Size = New System.Drawing.Size(23, 22)
        '
        'Label26
        '
        Me.Label26.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(4, 2)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(0, 16)
        Me.Label26.TabIndex = 0
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AUT_TabPage
        '
        Me.AUT_TabPage.Controls.Add(Me.AutorizzazioniDataGridView)
        Me.AUT_TabPage.Controls.Add(Me.AutorizzazioniBindingNavigator)
        Me.AUT_TabPage.Location = New System.Drawing.Point(4, 28)
        Me.AUT_TabPage.Name = "AUT_TabPage"
        Me.AUT_TabPage.Size = New System.Drawing.Size(408, 373)
        Me.AUT_TabPage.TabIndex = 5
        Me.AUT_TabPage.Text = "Autorizzazioni"
        Me.AUT_TabPage.UseVisualStyleBackColor = True
        '
        'AutorizzazioniDataGridView
        '
        Me.AutorizzazioniDataGridView.AllowUserToAddRows = False
        Me.AutorizzazioniDataGridView.AllowUserToDeleteRows = False
        Me.AutorizzazioniDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.AutorizzazioniDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AutorizzazioniDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.AutorizzazioniDataGridView.ColumnHeadersHeight = 31
        Me.AutorizzazioniDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.AutorizzazioniDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID_AutorizzazioneColumn, Me.Nome_AutorizzazioneColumn, Me.Amministrazione_AutorizzazioneColumn})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AutorizzazioniDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.AutorizzazioniDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AutorizzazioniDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.AutorizzazioniDataGridView.ReadOnly = True
        Me.AutorizzazioniDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.AutorizzazioniDataGridView.Name = "AutorizzazioniDataGridView"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AutorizzazioniDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.AutorizzazioniDataGridView.RowHeadersWidth = 31
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.AutorizzazioniDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.AutorizzazioniDataGridView.Size = New System.Drawing.Size(408, 348)
        Me.AutorizzazioniDataGridView.TabIndex = 27
        '
        'ID_AutorizzazioneColumn
        '
        Me.ID_AutorizzazioneColumn.DataPropertyName = "ID_Autorizzazione"
        Me.ID_AutorizzazioneColumn.HeaderText = "ID"
        Me.ID_AutorizzazioneColumn.Name = "ID_AutorizzazioneColumn"
        Me.ID_AutorizzazioneColumn.Visible = False
        '
        'Nome_AutorizzazioneColumn
        '
        Me.Nome_AutorizzazioneColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Nome_AutorizzazioneColumn.DataPropertyName = "Nome_Autorizzazione"
        Me.Nome_AutorizzazioneColumn.HeaderText = "Nome"
        Me.Nome_AutorizzazioneColumn.MinimumWidth = 300
        Me.Nome_AutorizzazioneColumn.Name = "Nome_AutorizzazioneColumn"
        Me.Nome_AutorizzazioneColumn.ReadOnly = True
        '
        'Amministrazione_AutorizzazioneColumn
        '
        Me.Amministrazione_AutorizzazioneColumn.DataPropertyName = "Amministazione_Autorizzazione"
        Me.Amministrazione_AutorizzazioneColumn.HeaderText = "Amministrazione"
        Me.Amministrazione_AutorizzazioneColumn.Name = "Amministrazione_AutorizzazioneColumn"
        Me.Amministrazione_AutorizzazioneColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'AutorizzazioniBindingNavigator
        '
        Me.AutorizzazioniBindingNavigator.AddNewItem = Nothing
        Me.AutorizzazioniBindingNavigator.CountItem = Me.ToolStripLabel1
        Me.AutorizzazioniBindingNavigator.DeleteItem = Nothing
        Me.AutorizzazioniBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.AutorizzazioniBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator3, Me.Nuovo_AutorizzazioneToolStripButton, Me.Modifica_AutorizzazioneToolStripButton, Me.Elimina_AutorizzazioneToolStripButton, Me.Salva_AutorizzazioneToolStripButton, Me.ToolStripSeparator4, Me.Aggiorna_AutorizzazioneToolStripButton})
        Me.AutorizzazioniBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.AutorizzazioniBindingNavigator.MoveFirstItem = Me.ToolStripButton1
        Me.AutorizzazioniBindingNavigator.MoveLastItem = Me.ToolStripButton4
        Me.AutorizzazioniBindingNavigator.MoveNextItem = Me.ToolStripButton3
        Me.AutorizzazioniBindingNavigator.MovePreviousItem = Me.ToolStripButton2
        Me.AutorizzazioniBindingNavigator.Name = "AutorizzazioniBindingNavigator"
        Me.AutorizzazioniBindingNavigator.PositionItem = Me.ToolStripTextBox1
        Me.AutorizzazioniBindingNavigator.Size = New System.Drawing.Size(408, 25)
        Me.AutorizzazioniBindingNavigator.TabIndex = 28
        Me.AutorizzazioniBindingNavigator.Text = "BindingNavigator2"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(34, 22)
        Me.ToolStripLabel1.Text = "di {0}"
        Me.ToolStripLabel1.ToolTipText = "Numero totale di elementi"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Sposta in prima posizione"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Sposta indietro"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Posizione"
        Me.ToolStripTextBox1.AutoSize = False
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(50, 21)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.ToolTipText = "Posizione corrente"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Sposta avanti"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Sposta in ultima posizione"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'Nuovo_AutorizzazioneToolStripButton
        '
        Me.Nuovo_AutorizzazioneToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Nuovo_AutorizzazioneToolStripButton.Image = CType(resources.GetObject("Nuovo_AutorizzazioneToolStripButton.Image"), System.Drawing.Image)
        Me.Nuovo_AutorizzazioneToolStripButton.Name = "Nuovo_AutorizzazioneToolStripButton"
        Me.Nuovo_AutorizzazioneToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Nuovo_AutorizzazioneToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Nuovo_AutorizzazioneToolStripButton.Text = "Aggiungi nuovo"
        '
        'Modifica_AutorizzazioneToolStripButton
        '
        Me.Modifica_AutorizzazioneToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Modifica_AutorizzazioneToolStripButton.Image = My.Resources.Resources.Modifica
        Me.Modifica_AutorizzazioneToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Modifica_AutorizzazioneToolStripButton.Name = "Modifica_AutorizzazioneToolStripButton"
        Me.Modifica_AutorizzazioneToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Modifica_AutorizzazioneToolStripButton.Text = "Modifica"
        '
        'Elimina_AutorizzazioneToolStripButton
        '
        Me.Elimina_AutorizzazioneToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Elimina_AutorizzazioneToolStripButton.Image = CType(resources.GetObject("Elimina_AutorizzazioneToolStripButton.Image"), System.Drawing.Image)
        Me.Elimina_AutorizzazioneToolStripButton.Name = "Elimina_AutorizzazioneToolStripButton"
        Me.Elimina_AutorizzazioneToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Elimina_AutorizzazioneToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Elimina_AutorizzazioneToolStripButton.Text = "Elimina"
        '
        'Salva_AutorizzazioneToolStripButton
        '
        Me.Salva_AutorizzazioneToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Salva_AutorizzazioneToolStripButton.Image = CType(resources.GetObject("Salva_AutorizzazioneToolStripButton.Image"), System.Drawing.Image)
        Me.Salva_AutorizzazioneToolStripButton.Name = "Salva_AutorizzazioneToolStripButton"
        Me.Salva_AutorizzazioneToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Salva_AutorizzazioneToolStripButton.Text = "Salva dati"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'Aggiorna_AutorizzazioneToolStripButton
        '
        Me.Aggiorna_AutorizzazioneToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Aggiorna_AutorizzazioneToolStripButton.Image = My.Resources.Resources.aggiorna
        Me.Aggiorna_AutorizzazioneToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Aggiorna_AutorizzazioneToolStripButton.Name = "Aggiorna_AutorizzazioneToolStripButton"
        Me.Aggiorna_AutorizzazioneToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Aggiorna_AutorizzazioneToolStripButton.Text = "Aggiorna"
        '
        'QUA_TabPage
        '
        Me.QUA_TabPage.Controls.Add(Me.QualificheDataGridView)
        Me.QUA_TabPage.Controls.Add(Me.QualificheBindingNavigator)
        Me.QUA_TabPage.Location = New System.Drawing.Point(4, 28)
        Me.QUA_TabPage.Name = "QUA_TabPage"
        Me.QUA_TabPage.Size = New System.Drawing.Size(408, 373)
        Me.QUA_TabPage.TabIndex = 6
        Me.QUA_TabPage.Text = "Qualifiche"
        Me.QUA_TabPage.UseVisualStyleBackColor = True
        '
        'QualificheDataGridView
        '
        Me.QualificheDataGridView.AllowUserToAddRows = False
        Me.QualificheDataGridView.AllowUserToDeleteRows = False
        Me.QualificheDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.QualificheDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.QualificheDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.QualificheDataGridView.ColumnHeadersHeight = 31
        Me.QualificheDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.QualificheDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID_QualificaColumn, Me.Nome_QualificaColumn})
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.QualificheDataGridView.DefaultCellStyle = DataGridViewCellStyle8
        Me.QualificheDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.QualificheDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.QualificheDataGridView.ReadOnly = True
        Me.QualificheDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.QualificheDataGridView.Name = "QualificheDataGridView"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.QualificheDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.QualificheDataGridView.RowHeadersWidth = 31
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.QualificheDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle10
        Me.QualificheDataGridView.Size = New System.Drawing.Size(408, 348)
        Me.QualificheDataGridView.TabIndex = 29
        '
        'ID_QualificaColumn
        '
        Me.ID_QualificaColumn.DataPropertyName = "ID_Qualifica"
        Me.ID_QualificaColumn.HeaderText = "ID"
        Me.ID_QualificaColumn.Name = "ID_QualificaColumn"
        Me.ID_QualificaColumn.Visible = False
        '
        'Nome_QualificaColumn
        '
        Me.Nome_QualificaColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Nome_QualificaColumn.DataPropertyName = "Nome_Qualifica"
        Me.Nome_QualificaColumn.HeaderText = "Nome"
        Me.Nome_QualificaColumn.MinimumWidth = 400
        Me.Nome_QualificaColumn.Name = "Nome_QualificaColumn"
        '
        'QualificheBindingNavigator
        '
        Me.QualificheBindingNavigator.AddNewItem = Nothing
        Me.QualificheBindingNavigator.CountItem = Me.ToolStripLabel2
        Me.QualificheBindingNavigator.DeleteItem = Nothing
        Me.QualificheBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.QualificheBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripSeparator5, Me.ToolStripTextBox2, Me.ToolStripLabel2, Me.ToolStripSeparator6, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripSeparator7, Me.Nuovo_QualificaToolStripButton, Me.Modifica_QualificaToolStripButton, Me.Elimina_QualificaToolStripButton, Me.Salva_QualificaToolStripButton, Me.ToolStripSeparator8, Me.Aggiorna_QualificaToolStripButton})
        Me.QualificheBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.QualificheBindingNavigator.MoveFirstItem = Me.ToolStripButton5
        Me.QualificheBindingNavigator.MoveLastItem = Me.ToolStripButton8
        Me.QualificheBindingNavigator.MoveNextItem = Me.ToolStripButton7
        Me.QualificheBindingNavigator.MovePreviousItem = Me.ToolStripButton6
        Me.QualificheBindingNavigator.Name = "QualificheBindingNavigator"
        Me.QualificheBindingNavigator.PositionItem = Me.ToolStripTextBox2
        Me.QualificheBindingNavigator.Size = New System.Drawing.Size(408, 25)
        Me.QualificheBindingNavigator.TabIndex = 30
        Me.QualificheBindingNavigator.Text = "BindingNavigator2"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(34, 22)
        Me.ToolStripLabel2.Text = "di {0}"
        Me.ToolStripLabel2.ToolTipText = "Numero totale di elementi"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "Sposta in prima posizione"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "Sposta indietro"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.AccessibleName = "Posizione"
        Me.ToolStripTextBox2.AutoSize = False
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(50, 21)
        Me.ToolStripTextBox2.Text = "0"
        Me.ToolStripTextBox2.ToolTipText = "Posizione corrente"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton7.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton7.Text = "Sposta avanti"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton8.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton8.Text = "Sposta in ultima posizione"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'Nuovo_QualificaToolStripButton
        '
        Me.Nuovo_QualificaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Nuovo_QualificaToolStripButton.Image = CType(resources.GetObject("Nuovo_QualificaToolStripButton.Image"), System.Drawing.Image)
        Me.Nuovo_QualificaToolStripButton.Name = "Nuovo_QualificaToolStripButton"
        Me.Nuovo_QualificaToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Nuovo_QualificaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Nuovo_QualificaToolStripButton.Text = "Aggiungi nuovo"
        '
        'Modifica_QualificaToolStripButton
        '
        Me.Modifica_QualificaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Modifica_QualificaToolStripButton.Image = My.Resources.Resources.Modifica
        Me.Modifica_QualificaToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Modifica_QualificaToolStripButton.Name = "Modifica_QualificaToolStripButton"
        Me.Modifica_QualificaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Modifica_QualificaToolStripButton.Text = "Modifica"
        '
        'Elimina_QualificaToolStripButton
        '
        Me.Elimina_QualificaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Elimina_QualificaToolStripButton.Image = CType(resources.GetObject("Elimina_QualificaToolStripButton.Image"), System.Drawing.Image)
        Me.Elimina_QualificaToolStripButton.Name = "Elimina_QualificaToolStripButton"
        Me.Elimina_QualificaToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Elimina_QualificaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Elimina_QualificaToolStripButton.Text = "Elimina"
        '
        'Salva_QualificaToolStripButton
        '
        Me.Salva_QualificaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Salva_QualificaToolStripButton.Image = CType(resources.GetObject("Salva_QualificaToolStripButton.Image"), System.Drawing.Image)
        Me.Salva_QualificaToolStripButton.Name = "Salva_QualificaToolStripButton"
        Me.Salva_QualificaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Salva_QualificaToolStripButton.Text = "Salva dati"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'Aggiorna_QualificaToolStripButton
        '
        Me.Aggiorna_QualificaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Aggiorna_QualificaToolStripButton.Image = My.Resources.Resources.aggiorna
        Me.Aggiorna_QualificaToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Aggiorna_QualificaToolStripButton.Name = "Aggiorna_QualificaToolStripButton"
        Me.Aggiorna_QualificaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Aggiorna_QualificaToolStripButton.Text = "Aggiorna"
        '
        'CLI_TabPage
        '
        Me.CLI_TabPage.Controls.Add(Me.Scheda_ClientiSplitContainer)
        Me.CLI_TabPage.Location = New System.Drawing.Point(4, 28)
        Me.CLI_TabPage.Name = "CLI_TabPage"
        Me.CLI_TabPage.Size = New System.Drawing.Size(408, 373)
        Me.CLI_TabPage.TabIndex = 7
        Me.CLI_TabPage.Text = "Clienti"
        Me.CLI_TabPage.UseVisualStyleBackColor = True
        '
        'Scheda_ClientiSplitContainer
        '
        Me.Scheda_ClientiSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Scheda_ClientiSplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.Scheda_ClientiSplitContainer.Name = "Scheda_ClientiSplitContainer"
        Me.Scheda_ClientiSplitContainer.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'Scheda_ClientiSplitContainer.Panel1
        '
        Me.Scheda_ClientiSplitContainer.Panel1.Controls.Add(Me.ClientiDataGridView)
        Me.Scheda_ClientiSplitContainer.Panel1.Controls.Add(Me.ClientiBindingNavigator)
        Me.Scheda_ClientiSplitContainer.Panel1MinSize = 150
        '
        'Scheda_ClientiSplitContainer.Panel2
        '
        Me.Scheda_ClientiSplitContainer.Panel2.Controls.Add(Me.AreeClienteDataGridView)
        Me.Scheda_ClientiSplitContainer.Panel2.Controls.Add(Me.AreeClienteBindingNavigator)
        Me.Scheda_ClientiSplitContainer.Panel2.Controls.Add(Me.Panel10)
        Me.Scheda_ClientiSplitContainer.Panel2MinSize = 27
        Me.Scheda_ClientiSplitContainer.Size = New System.Drawing.Size(408, 373)
        Me.Scheda_ClientiSplitContainer.SplitterDistance = 199
        Me.Scheda_ClientiSplitContainer.TabIndex = 29
        '
        'ClientiDataGridView
        '
        Me.ClientiDataGridView.AllowUserToAddRows = False
        Me.ClientiDataGridView.AllowUserToDeleteRows = False
        Me.ClientiDataGridView.AllowUserToOrderColumns = True
        Me.ClientiDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.ClientiDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ClientiDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.ClientiDataGridView.ColumnHeadersHeight = 31
        Me.ClientiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.ClientiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID_ClienteColumn, Me.Sigla_ClienteColumn, Me.Nome_ClienteColumn})
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ClientiDataGridView.DefaultCellStyle = DataGridViewCellStyle13
        Me.ClientiDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientiDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.ClientiDataGridView.ReadOnly = True
        Me.ClientiDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.ClientiDataGridView.Name = "ClientiDataGridView"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ClientiDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.ClientiDataGridView.RowHeadersWidth = 31
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.ClientiDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle15
        Me.ClientiDataGridView.Size = New System.Drawing.Size(408, 174)
        Me.ClientiDataGridView.TabIndex = 27
        '
        'ID_ClienteColumn
        '
        Me.ID_ClienteColumn.DataPropertyName = "ID_Cliente"
        Me.ID_ClienteColumn.HeaderText = "ID"
        Me.ID_ClienteColumn.Name = "ID_ClienteColumn"
        Me.ID_ClienteColumn.Visible = False
        '
        'Sigla_ClienteColumn
        '
        Me.Sigla_ClienteColumn.DataPropertyName = "Sigla_Cliente"
        Me.Sigla_ClienteColumn.HeaderText = "Sigla"
        Me.Sigla_ClienteColumn.MinimumWidth = 100
        Me.Sigla_ClienteColumn.Name = "Sigla_ClienteColumn"
        '
        'Nome_ClienteColumn
        '
        Me.Nome_ClienteColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Nome_ClienteColumn.DataPropertyName = "Nome_Cliente"
        Me.Nome_ClienteColumn.HeaderText = "Nome"
        Me.Nome_ClienteColumn.MinimumWidth = 400
        Me.Nome_ClienteColumn.Name = "Nome_ClienteColumn"
        '
        'ClientiBindingNavigator
        '
        Me.ClientiBindingNavigator.AddNewItem = Nothing
        Me.ClientiBindingNavigator.CountItem = Me.ToolStripLabel3
        Me.ClientiBindingNavigator.DeleteItem = Nothing
        Me.ClientiBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ClientiBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton9, Me.ToolStripButton10, Me.ToolStripSeparator9, Me.ToolStripTextBox3, Me.ToolStripLabel3, Me.ToolStripSeparator10, Me.ToolStripButton11, Me.ToolStripButton12, Me.ToolStripSeparator11, Me.Nuovo_ClienteToolStripButton, Me.Modifica_ClienteToolStripButton, Me.Elimina_ClienteToolStripButton, Me.Salva_ClienteToolStripButton, Me.ToolStripSeparator12, Me.Aggiorna_ClienteToolStripButton})
        Me.ClientiBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ClientiBindingNavigator.MoveFirstItem = Me.ToolStripButton9
        Me.ClientiBindingNavigator.MoveLastItem = Me.ToolStripButton12
        Me.ClientiBindingNavigator.MoveNextItem = Me.ToolStripButton11
        Me.ClientiBindingNavigator.MovePreviousItem = Me.ToolStripButton10
        Me.ClientiBindingNavigator.Name = "ClientiBindingNavigator"
        Me.ClientiBindingNavigator.PositionItem = Me.ToolStripTextBox3
        Me.ClientiBindingNavigator.Size = New System.Drawing.Size(408, 25)
        Me.ClientiBindingNavigator.TabIndex = 28
        Me.ClientiBindingNavigator.Text = "BindingNavigator2"
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(34, 22)
        Me.ToolStripLabel3.Text = "di {0}"
        Me.ToolStripLabel3.ToolTipText = "Numero totale di elementi"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.Image = CType(resources.GetObject("ToolStripButton9.Image"), System.Drawing.Image)
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton9.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton9.Text = "Sposta in prima posizione"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton10.Image = CType(resources.GetObject("ToolStripButton10.Image"), System.Drawing.Image)
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton10.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton10.Text = "Sposta indietro"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox3
        '
        Me.ToolStripTextBox3.AccessibleName = "Posizione"
        Me.ToolStripTextBox3.AutoSize = False
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(50, 21)
        Me.ToolStripTextBox3.Text = "0"
        Me.ToolStripTextBox3.ToolTipText = "Posizione corrente"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton11.Image = CType(resources.GetObject("ToolStripButton11.Image"), System.Drawing.Image)
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton11.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton11.Text = "Sposta avanti"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton12.Image = CType(resources.GetObject("ToolStripButton12.Image"), System.Drawing.Image)
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton12.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton12.Text = "Sposta in ultima posizione"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 25)
        '
        'Nuovo_ClienteToolStripButton
        '
        Me.Nuovo_ClienteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Nuovo_ClienteToolStripButton.Image = CType(resources.GetObject("Nuovo_ClienteToolStripButton.Image"), System.Drawing.Image)
        Me.Nuovo_ClienteToolStripButton.Name = "Nuovo_ClienteToolStripButton"
        Me.Nuovo_ClienteToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Nuovo_ClienteToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Nuovo_ClienteToolStripButton.Text = "Aggiungi nuovo"
        '
        'Modifica_ClienteToolStripButton
        '
        Me.Modifica_ClienteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Modifica_ClienteToolStripButton.Image = My.Resources.Resources.Modifica
        Me.Modifica_ClienteToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Modifica_ClienteToolStripButton.Name = "Modifica_ClienteToolStripButton"
        Me.Modifica_ClienteToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Modifica_ClienteToolStripButton.Text = "Modifica"
        '
        'Elimina_ClienteToolStripButton
        '
        Me.Elimina_ClienteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Elimina_ClienteToolStripButton.Image = CType(resources.GetObject("Elimina_ClienteToolStripButton.Image"), System.Drawing.Image)
        Me.Elimina_ClienteToolStripButton.Name = "Elimina_ClienteToolStripButton"
        Me.Elimina_ClienteToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Elimina_ClienteToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Elimina_ClienteToolStripButton.Text = "Elimina"
        '
        'Salva_ClienteToolStripButton
        '
        Me.Salva_ClienteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Salva_ClienteToolStripButton.Image = CType(resources.GetObject("Salva_ClienteToolStripButton.Image"), System.Drawing.Image)
        Me.Salva_ClienteToolStripButton.Name = "Salva_ClienteToolStripButton"
        Me.Salva_ClienteToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Salva_ClienteToolStripButton.Text = "Salva dati"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 25)
        '
        'Aggiorna_ClienteToolStripButton
        '
        Me.Aggiorna_ClienteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Aggiorna_ClienteToolStripButton.Image = My.Resources.Resources.aggiorna
        Me.Aggiorna_ClienteToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Aggiorna_ClienteToolStripButton.Name = "Aggiorna_ClienteToolStripButton"
        Me.Aggiorna_ClienteToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Aggiorna_ClienteToolStripButton.Text = "Aggiorna"
        '
        'AreeClienteDataGridView
        '
        Me.AreeClienteDataGridView.AllowUserToAddRows = False
        Me.AreeClienteDataGridView.AllowUserToDeleteRows = False
        Me.AreeClienteDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.AreeClienteDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle16
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AreeClienteDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.AreeClienteDataGridView.ColumnHeadersHeight = 31
        Me.AreeClienteDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.AreeClienteDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.Cod_Cliente_AreaClienteColumn})
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AreeClienteDataGridView.DefaultCellStyle = DataGridViewCellStyle18
        Me.AreeClienteDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AreeClienteDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.AreeClienteDataGridView.ReadOnly = True
        Me.AreeClienteDataGridView.Location = New System.Drawing.Point(0, 52)
        Me.AreeClienteDataGridView.Name = "AreeClienteDataGridView"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AreeClienteDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.AreeClienteDataGridView.RowHeadersWidth = 31
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.AreeClienteDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle20
        Me.AreeClienteDataGridView.Size = New System.Drawing.Size(408, 118)
        Me.AreeClienteDataGridView.TabIndex = 41
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ID_Area"
        Me.DataGridViewTextBoxColumn8.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Sigla_Area"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Sigla"
        Me.DataGridViewTextBoxColumn9.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Nome_Area"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn10.MinimumWidth = 400
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'Cod_Cliente_AreaClienteColumn
        '
        Me.Cod_Cliente_AreaClienteColumn.DataPropertyName = "Cod_Cliente"
        Me.Cod_Cliente_AreaClienteColumn.HeaderText = "Cliente"
        Me.Cod_Cliente_AreaClienteColumn.MinimumWidth = 300
        Me.Cod_Cliente_AreaClienteColumn.Name = "Cod_Cliente_AreaClienteColumn"
        Me.Cod_Cliente_AreaClienteColumn.Visible = False
        Me.Cod_Cliente_AreaClienteColumn.Width = 300
        '
        'AreeClienteBindingNavigator
        '
        Me.AreeClienteBindingNavigator.AddNewItem = Nothing
        Me.AreeClienteBindingNavigator.CountItem = Me.ToolStripLabel14
        Me.AreeClienteBindingNavigator.DeleteItem = Nothing
        Me.AreeClienteBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.AreeClienteBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton29, Me.ToolStripButton30, Me.ToolStripSeparator46, Me.ToolStripTextBox9, Me.ToolStripLabel14, Me.ToolStripSeparator47, Me.ToolStripButton31, Me.ToolStripButton32, Me.ToolStripSeparator49, Me.ToolStripButton45, Me.ToolStripButton46, Me.ToolStripButton47, Me.ToolStripButton48, Me.ToolStripSeparator50, Me.ToolStripButton49})
        Me.AreeClienteBindingNavigator.Location = New System.Drawing.Point(0, 27)
        Me.AreeClienteBindingNavigator.MoveFirstItem = Me.ToolStripButton29
        Me.AreeClienteBindingNavigator.MoveLastItem = Me.ToolStripButton32
        Me.AreeClienteBindingNavigator.MoveNextItem = Me.ToolStripButton31
        Me.AreeClienteBindingNavigator.MovePreviousItem = Me.ToolStripButton30
        Me.AreeClienteBindingNavigator.Name = "AreeClienteBindingNavigator"
        Me.AreeClienteBindingNavigator.PositionItem = Me.ToolStripTextBox9
        Me.AreeClienteBindingNavigator.Size = New System.Drawing.Size(408, 25)
        Me.AreeClienteBindingNavigator.TabIndex = 40
        Me.AreeClienteBindingNavigator.Text = "BindingNavigator2"
        '
        'ToolStripLabel14
        '
        Me.ToolStripLabel14.Name = "ToolStripLabel14"
        Me.ToolStripLabel14.Size = New System.Drawing.Size(34, 22)
        Me.ToolStripLabel14.Text = "di {0}"
        Me.ToolStripLabel14.ToolTipText = "Numero totale di elementi"
        '
        'ToolStripButton29
        '
        Me.ToolStripButton29.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton29.Image = CType(resources.GetObject("ToolStripButton29.Image"), System.Drawing.Image)
        Me.ToolStripButton29.Name = "ToolStripButton29"
        Me.ToolStripButton29.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton29.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton29.Text = "Sposta in prima posizione"
        '
        'ToolStripButton30
        '
        Me.ToolStripButton30.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton30.Image = CType(resources.GetObject("ToolStripButton30.Image"), System.Drawing.Image)
        Me.ToolStripButton30.Name = "ToolStripButton30"
        Me.ToolStripButton30.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton30.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton30.Text = "Sposta indietro"
        '
        'ToolStripSeparator46
        '
        Me.ToolStripSeparator46.Name = "ToolStripSeparator46"
        Me.ToolStripSeparator46.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox9
        '
        Me.ToolStripTextBox9.AccessibleName = "Posizione"
        Me.ToolStripTextBox9.AutoSize = False
        Me.ToolStripTextBox9.Name = "ToolStripTextBox9"
        Me.ToolStripTextBox9.Size = New System.Drawing.Size(50, 21)
        Me.ToolStripTextBox9.Text = "0"
        Me.ToolStripTextBox9.ToolTipText = "Posizione corrente"
        '
        'ToolStripSeparator47
        '
        Me.ToolStripSeparator47.Name = "ToolStripSeparator47"
        Me.ToolStripSeparator47.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton31
        '
        Me.ToolStripButton31.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton31.Image = CType(resources.GetObject("ToolStripButton31.Image"), System.Drawing.Image)
        Me.ToolStripButton31.Name = "ToolStripButton31"
        Me.ToolStripButton31.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton31.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton31.Text = "Sposta avanti"
        '
        'ToolStripButton32
        '
        Me.ToolStripButton32.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton32.Image = CType(resources.GetObject("ToolStripButton32.Image"), System.Drawing.Image)
        Me.ToolStripButton32.Name = "ToolStripButton32"
        Me.ToolStripButton32.RightToLeftAutoMirrorImage = True
    End Sub

End Class
