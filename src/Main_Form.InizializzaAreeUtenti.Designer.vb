Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_Form))
        Dim DataGridViewCellStyle83 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle86 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle87 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle88 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle89 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle91 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle92 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle93 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle90 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle94 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle95 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle96 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle97 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle98 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle99 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle100 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ToolStripButton32.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton32.Text = "Sposta in ultima posizione"
        Me.ToolStripSeparator49.Name = "ToolStripSeparator49"
        Me.ToolStripSeparator49.Size = New System.Drawing.Size(6, 25)
        Me.ToolStripSeparator49.Visible = False
        Me.ToolStripButton45.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton45.Image = CType(resources.GetObject("ToolStripButton45.Image"), System.Drawing.Image)
        Me.ToolStripButton45.Name = "ToolStripButton45"
        Me.ToolStripButton45.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton45.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton45.Text = "Aggiungi nuovo"
        Me.ToolStripButton45.Visible = False
        Me.ToolStripButton46.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton46.Image = My.Resources.Resources.Modifica
        Me.ToolStripButton46.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton46.Name = "ToolStripButton46"
        Me.ToolStripButton46.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton46.Text = "Modifica"
        Me.ToolStripButton46.Visible = False
        Me.ToolStripButton47.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton47.Image = CType(resources.GetObject("ToolStripButton47.Image"), System.Drawing.Image)
        Me.ToolStripButton47.Name = "ToolStripButton47"
        Me.ToolStripButton47.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton47.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton47.Text = "Elimina"
        Me.ToolStripButton47.Visible = False
        Me.ToolStripButton48.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton48.Image = CType(resources.GetObject("ToolStripButton48.Image"), System.Drawing.Image)
        Me.ToolStripButton48.Name = "ToolStripButton48"
        Me.ToolStripButton48.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton48.Text = "Salva dati"
        Me.ToolStripButton48.Visible = False
        Me.ToolStripSeparator50.Name = "ToolStripSeparator50"
        Me.ToolStripSeparator50.Size = New System.Drawing.Size(6, 25)
        Me.ToolStripButton49.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton49.Image = My.Resources.Resources.aggiorna
        Me.ToolStripButton49.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton49.Name = "ToolStripButton49"
        Me.ToolStripButton49.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton49.Text = "Aggiorna"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.SystemColors.Info
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.ToolStrip4)
        Me.Panel10.Controls.Add(Me.Label27)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(408, 27)
        Me.Panel10.TabIndex = 38
        '
        'ToolStrip4
        '
        Me.ToolStrip4.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip4.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AreeClienteToolStripLabel, Me.Resize_Aree_ClienteToolStripButton})
        Me.ToolStrip4.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip4.Name = "ToolStrip4"
        Me.ToolStrip4.Size = New System.Drawing.Size(406, 25)
        Me.ToolStrip4.TabIndex = 1
        Me.ToolStrip4.Text = "ToolStrip4"
        '
        'AreeClienteToolStripLabel
        '
        Me.AreeClienteToolStripLabel.Name = "AreeClienteToolStripLabel"
        Me.AreeClienteToolStripLabel.Size = New System.Drawing.Size(89, 22)
        Me.AreeClienteToolStripLabel.Text = "  Aree per cliente"
        '
        'Resize_Aree_ClienteToolStripButton
        '
        Me.Resize_Aree_ClienteToolStripButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Resize_Aree_ClienteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Resize_Aree_ClienteToolStripButton.Image = CType(resources.GetObject("Resize_Aree_ClienteToolStripButton.Image"), System.Drawing.Image)
        Me.Resize_Aree_ClienteToolStripButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Resize_Aree_ClienteToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Resize_Aree_ClienteToolStripButton.Name = "Resize_Aree_ClienteToolStripButton"
        Me.Resize_Aree_ClienteToolStripButton.Size = New System.Drawing.Size(23, 22)
        '
        'Label27
        '
        Me.Label27.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(4, 2)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(0, 16)
        Me.Label27.TabIndex = 0
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ARE_TabPage
        '
        Me.ARE_TabPage.Controls.Add(Me.AreeDataGridView)
        Me.ARE_TabPage.Controls.Add(Me.AreeBindingNavigator)
        Me.ARE_TabPage.Location = New System.Drawing.Point(4, 28)
        Me.ARE_TabPage.Name = "ARE_TabPage"
        Me.ARE_TabPage.Size = New System.Drawing.Size(408, 373)
        Me.ARE_TabPage.TabIndex = 8
        Me.ARE_TabPage.Text = "Aree"
        Me.ARE_TabPage.UseVisualStyleBackColor = True
        '
        'AreeDataGridView
        '
        Me.AreeDataGridView.AllowUserToAddRows = False
        Me.AreeDataGridView.AllowUserToDeleteRows = False
        Me.AreeDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle91.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.AreeDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle91
        DataGridViewCellStyle92.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle92.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle92.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle92.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle92.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle92.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AreeDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle92
        Me.AreeDataGridView.ColumnHeadersHeight = 31
        Me.AreeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.AreeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID_AreaColumn, Me.Sigla_AreaColumn, Me.Nome_AreaColumn, Me.Cod_Cliente_AreaColumn})
        DataGridViewCellStyle93.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle93.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle93.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle93.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle93.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle93.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AreeDataGridView.DefaultCellStyle = DataGridViewCellStyle93
        Me.AreeDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AreeDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.AreeDataGridView.ReadOnly = True
        Me.AreeDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.AreeDataGridView.Name = "AreeDataGridView"
        DataGridViewCellStyle90.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle90.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle90.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle90.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle90.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle90.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AreeDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle90
        Me.AreeDataGridView.RowHeadersWidth = 31
        DataGridViewCellStyle94.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.AreeDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle94
        Me.AreeDataGridView.Size = New System.Drawing.Size(408, 348)
        Me.AreeDataGridView.TabIndex = 29
        '
        'ID_AreaColumn
        '
        Me.ID_AreaColumn.DataPropertyName = "ID_Area"
        Me.ID_AreaColumn.HeaderText = "ID"
        Me.ID_AreaColumn.Name = "ID_AreaColumn"
        Me.ID_AreaColumn.Visible = False
        '
        'Sigla_AreaColumn
        '
        Me.Sigla_AreaColumn.DataPropertyName = "Sigla_Area"
        Me.Sigla_AreaColumn.HeaderText = "Sigla"
        Me.Sigla_AreaColumn.MinimumWidth = 100
        Me.Sigla_AreaColumn.Name = "Sigla_AreaColumn"
        '
        'Nome_AreaColumn
        '
        Me.Nome_AreaColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Nome_AreaColumn.DataPropertyName = "Nome_Area"
        Me.Nome_AreaColumn.HeaderText = "Nome"
        Me.Nome_AreaColumn.MinimumWidth = 400
        Me.Nome_AreaColumn.Name = "Nome_AreaColumn"
        '
        'Cod_Cliente_AreaColumn
        '
        Me.Cod_Cliente_AreaColumn.DataPropertyName = "Cod_Cliente"
        Me.Cod_Cliente_AreaColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.Cod_Cliente_AreaColumn.HeaderText = "Cliente"
        Me.Cod_Cliente_AreaColumn.MinimumWidth = 300
        Me.Cod_Cliente_AreaColumn.Name = "Cod_Cliente_AreaColumn"
        Me.Cod_Cliente_AreaColumn.Width = 300
        '
        'AreeBindingNavigator
        '
        Me.AreeBindingNavigator.AddNewItem = Nothing
        Me.AreeBindingNavigator.CountItem = Me.ToolStripLabel4
        Me.AreeBindingNavigator.DeleteItem = Nothing
        Me.AreeBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.AreeBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton13, Me.ToolStripButton14, Me.ToolStripSeparator13, Me.ToolStripTextBox4, Me.ToolStripLabel4, Me.ToolStripSeparator14, Me.ToolStripButton15, Me.ToolStripButton16, Me.ToolStripSeparator15, Me.Nuovo_AreaToolStripButton, Me.Modifica_AreaToolStripButton, Me.Elimina_AreaToolStripButton, Me.Salva_AreaToolStripButton, Me.ToolStripSeparator16, Me.Aggiorna_AreaToolStripButton})
        Me.AreeBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.AreeBindingNavigator.MoveFirstItem = Me.ToolStripButton13
        Me.AreeBindingNavigator.MoveLastItem = Me.ToolStripButton16
        Me.AreeBindingNavigator.MoveNextItem = Me.ToolStripButton15
        Me.AreeBindingNavigator.MovePreviousItem = Me.ToolStripButton14
        Me.AreeBindingNavigator.Name = "AreeBindingNavigator"
        Me.AreeBindingNavigator.PositionItem = Me.ToolStripTextBox4
        Me.AreeBindingNavigator.Size = New System.Drawing.Size(408, 25)
        Me.AreeBindingNavigator.TabIndex = 30
        Me.AreeBindingNavigator.Text = "BindingNavigator2"
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(34, 22)
        Me.ToolStripLabel4.Text = "di {0}"
        Me.ToolStripLabel4.ToolTipText = "Numero totale di elementi"
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton13.Image = CType(resources.GetObject("ToolStripButton13.Image"), System.Drawing.Image)
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton13.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton13.Text = "Sposta in prima posizione"
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton14.Image = CType(resources.GetObject("ToolStripButton14.Image"), System.Drawing.Image)
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton14.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton14.Text = "Sposta indietro"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox4
        '
        Me.ToolStripTextBox4.AccessibleName = "Posizione"
        Me.ToolStripTextBox4.AutoSize = False
        Me.ToolStripTextBox4.Name = "ToolStripTextBox4"
        Me.ToolStripTextBox4.Size = New System.Drawing.Size(50, 21)
        Me.ToolStripTextBox4.Text = "0"
        Me.ToolStripTextBox4.ToolTipText = "Posizione corrente"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton15.Image = CType(resources.GetObject("ToolStripButton15.Image"), System.Drawing.Image)
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton15.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton15.Text = "Sposta avanti"
        '
        'ToolStripButton16
        '
        Me.ToolStripButton16.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton16.Image = CType(resources.GetObject("ToolStripButton16.Image"), System.Drawing.Image)
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton16.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton16.Text = "Sposta in ultima posizione"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(6, 25)
        '
        'Nuovo_AreaToolStripButton
        '
        Me.Nuovo_AreaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Nuovo_AreaToolStripButton.Image = CType(resources.GetObject("Nuovo_AreaToolStripButton.Image"), System.Drawing.Image)
        Me.Nuovo_AreaToolStripButton.Name = "Nuovo_AreaToolStripButton"
        Me.Nuovo_AreaToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Nuovo_AreaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Nuovo_AreaToolStripButton.Text = "Aggiungi nuovo"
        '
        'Modifica_AreaToolStripButton
        '
        Me.Modifica_AreaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Modifica_AreaToolStripButton.Image = My.Resources.Resources.Modifica
        Me.Modifica_AreaToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Modifica_AreaToolStripButton.Name = "Modifica_AreaToolStripButton"
        Me.Modifica_AreaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Modifica_AreaToolStripButton.Text = "Modifica"
        '
        'Elimina_AreaToolStripButton
        '
        Me.Elimina_AreaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Elimina_AreaToolStripButton.Image = CType(resources.GetObject("Elimina_AreaToolStripButton.Image"), System.Drawing.Image)
        Me.Elimina_AreaToolStripButton.Name = "Elimina_AreaToolStripButton"
        Me.Elimina_AreaToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Elimina_AreaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Elimina_AreaToolStripButton.Text = "Elimina"
        '
        'Salva_AreaToolStripButton
        '
        Me.Salva_AreaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Salva_AreaToolStripButton.Image = CType(resources.GetObject("Salva_AreaToolStripButton.Image"), System.Drawing.Image)
        Me.Salva_AreaToolStripButton.Name = "Salva_AreaToolStripButton"
        Me.Salva_AreaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Salva_AreaToolStripButton.Text = "Salva dati"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(6, 25)
        '
        'Aggiorna_AreaToolStripButton
        '
        Me.Aggiorna_AreaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Aggiorna_AreaToolStripButton.Image = My.Resources.Resources.aggiorna
        Me.Aggiorna_AreaToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Aggiorna_AreaToolStripButton.Name = "Aggiorna_AreaToolStripButton"
        Me.Aggiorna_AreaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Aggiorna_AreaToolStripButton.Text = "Aggiorna"
        '
        'UTE_TabPage
        '
        Me.UTE_TabPage.Controls.Add(Me.Scheda_UtentiSplitContainer)
        Me.UTE_TabPage.Location = New System.Drawing.Point(4, 28)
        Me.UTE_TabPage.Name = "UTE_TabPage"
        Me.UTE_TabPage.Size = New System.Drawing.Size(408, 373)
        Me.UTE_TabPage.TabIndex = 9
        Me.UTE_TabPage.Text = "Utenti"
        Me.UTE_TabPage.UseVisualStyleBackColor = True
        '
        'Scheda_UtentiSplitContainer
        '
        Me.Scheda_UtentiSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Scheda_UtentiSplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.Scheda_UtentiSplitContainer.Name = "Scheda_UtentiSplitContainer"
        Me.Scheda_UtentiSplitContainer.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'Scheda_UtentiSplitContainer.Panel1
        '
        Me.Scheda_UtentiSplitContainer.Panel1.Controls.Add(Me.UtentiDataGridView)
        Me.Scheda_UtentiSplitContainer.Panel1.Controls.Add(Me.UtentiBindingNavigator)
        Me.Scheda_UtentiSplitContainer.Panel1MinSize = 150
        '
        'Scheda_UtentiSplitContainer.Panel2
        '
        Me.Scheda_UtentiSplitContainer.Panel2.Controls.Add(Me.LavoriUtenteDataGridView)
        Me.Scheda_UtentiSplitContainer.Panel2.Controls.Add(Me.LavoriUtenteBindingNavigator)
        Me.Scheda_UtentiSplitContainer.Panel2.Controls.Add(Me.Panel11)
        Me.Scheda_UtentiSplitContainer.Panel2MinSize = 27
        Me.Scheda_UtentiSplitContainer.Size = New System.Drawing.Size(408, 373)
        Me.Scheda_UtentiSplitContainer.SplitterDistance = 203
        Me.Scheda_UtentiSplitContainer.TabIndex = 34
        '
        'UtentiDataGridView
        '
        Me.UtentiDataGridView.AllowUserToAddRows = False
        Me.UtentiDataGridView.AllowUserToDeleteRows = False
        Me.UtentiDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle83.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.UtentiDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle83
        DataGridViewCellStyle84.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle84.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle84.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle84.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle84.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle84.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.UtentiDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle84
        Me.UtentiDataGridView.ColumnHeadersHeight = 31
        Me.UtentiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.UtentiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID_UtenteColumn, Me.Matricola_UtenteColumn, Me.Nome_UtenteColumn, Me.Cognome_UtenteColumn, Me.Username_UtenteColumn, Me.Password_UtenteColumn, Me.Cod_Qualifica_UtenteColumn, Me.Cod_Sede_UtenteColumn, Me.Cod_Autorizzazione_UtenteColumn, Me.Ore_Lavorative_UtenteColumn})
        DataGridViewCellStyle85.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle85.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle85.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle85.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle85.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle85.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.UtentiDataGridView.DefaultCellStyle = DataGridViewCellStyle85
        Me.UtentiDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UtentiDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.UtentiDataGridView.ReadOnly = True
        Me.UtentiDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.UtentiDataGridView.Name = "UtentiDataGridView"
        DataGridViewCellStyle86.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle86.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle86.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle86.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle86.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle86.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.UtentiDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle86
        Me.UtentiDataGridView.RowHeadersWidth = 31
        DataGridViewCellStyle87.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.UtentiDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle87
        Me.UtentiDataGridView.Size = New System.Drawing.Size(408, 178)
        Me.UtentiDataGridView.TabIndex = 27
        '
        'ID_UtenteColumn
        '
        Me.ID_UtenteColumn.DataPropertyName = "ID_Utente"
        Me.ID_UtenteColumn.HeaderText = "ID"
        Me.ID_UtenteColumn.Name = "ID_UtenteColumn"
        Me.ID_UtenteColumn.Visible = False
        '
        'Matricola_UtenteColumn
        '
        Me.Matricola_UtenteColumn.DataPropertyName = "Matricola_Utente"
        Me.Matricola_UtenteColumn.HeaderText = "Matricola"
        Me.Matricola_UtenteColumn.MinimumWidth = 100
        Me.Matricola_UtenteColumn.Name = "Matricola_UtenteColumn"
        Me.Matricola_UtenteColumn.ReadOnly = True
        Me.Matricola_UtenteColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Nome_UtenteColumn
        '
        Me.Nome_UtenteColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Nome_UtenteColumn.DataPropertyName = "Nome_Utente"
        Me.Nome_UtenteColumn.HeaderText = "Nome"
        Me.Nome_UtenteColumn.MinimumWidth = 100
        Me.Nome_UtenteColumn.Name = "Nome_UtenteColumn"
        Me.Nome_UtenteColumn.ReadOnly = True
        '
        'Cognome_UtenteColumn
        '
        Me.Cognome_UtenteColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Cognome_UtenteColumn.DataPropertyName = "Cognome_Utente"
        Me.Cognome_UtenteColumn.HeaderText = "Cognome"
        Me.Cognome_UtenteColumn.MinimumWidth = 100
        Me.Cognome_UtenteColumn.Name = "Cognome_UtenteColumn"
        Me.Cognome_UtenteColumn.ReadOnly = True
        '
        'Username_UtenteColumn
        '
        Me.Username_UtenteColumn.DataPropertyName = "Username_Utente"
        Me.Username_UtenteColumn.HeaderText = "Username"
        Me.Username_UtenteColumn.MinimumWidth = 100
        Me.Username_UtenteColumn.Name = "Username_UtenteColumn"
        Me.Username_UtenteColumn.ReadOnly = True
        Me.Username_UtenteColumn.Width = 150
        '
        'Password_UtenteColumn
        '
        Me.Password_UtenteColumn.DataPropertyName = "Password_Utente"
        Me.Password_UtenteColumn.HeaderText = "Password"
        Me.Password_UtenteColumn.MinimumWidth = 100
        Me.Password_UtenteColumn.Name = "Password_UtenteColumn"
        Me.Password_UtenteColumn.ReadOnly = True
        Me.Password_UtenteColumn.Width = 150
        '
        'Cod_Qualifica_UtenteColumn
        '
        Me.Cod_Qualifica_UtenteColumn.DataPropertyName = "Cod_Qualifica_Utente"
        Me.Cod_Qualifica_UtenteColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.Cod_Qualifica_UtenteColumn.HeaderText = "Qualifica"
        Me.Cod_Qualifica_UtenteColumn.MinimumWidth = 200
        Me.Cod_Qualifica_UtenteColumn.Name = "Cod_Qualifica_UtenteColumn"
        Me.Cod_Qualifica_UtenteColumn.Width = 400
        '
        'Cod_Sede_UtenteColumn
        '
        Me.Cod_Sede_UtenteColumn.DataPropertyName = "Cod_Sede_Utente"
        Me.Cod_Sede_UtenteColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.Cod_Sede_UtenteColumn.HeaderText = "Sede"
        Me.Cod_Sede_UtenteColumn.MinimumWidth = 100
        Me.Cod_Sede_UtenteColumn.Name = "Cod_Sede_UtenteColumn"
        Me.Cod_Sede_UtenteColumn.Width = 250
        '
        'Cod_Autorizzazione_UtenteColumn
        '
        Me.Cod_Autorizzazione_UtenteColumn.DataPropertyName = "Cod_Autorizzazione_Utente"
        Me.Cod_Autorizzazione_UtenteColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.Cod_Autorizzazione_UtenteColumn.HeaderText = "Autorizzazione"
        Me.Cod_Autorizzazione_UtenteColumn.MinimumWidth = 100
        Me.Cod_Autorizzazione_UtenteColumn.Name = "Cod_Autorizzazione_UtenteColumn"
        '
        'Ore_Lavorative_UtenteColumn
        '
        Me.Ore_Lavorative_UtenteColumn.DataPropertyName = "Ore_Lavorative_Utente"
        DataGridViewCellStyle88.Format = "t"
        DataGridViewCellStyle88.NullValue = Nothing
        Me.Ore_Lavorative_UtenteColumn.DefaultCellStyle = DataGridViewCellStyle88
        Me.Ore_Lavorative_UtenteColumn.HeaderText = "Ore Lavorative"
        Me.Ore_Lavorative_UtenteColumn.MinimumWidth = 80
        Me.Ore_Lavorative_UtenteColumn.Name = "Ore_Lavorative_UtenteColumn"
        Me.Ore_Lavorative_UtenteColumn.ReadOnly = True
        Me.Ore_Lavorative_UtenteColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Ore_Lavorative_UtenteColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'UtentiBindingNavigator
        '
        Me.UtentiBindingNavigator.AddNewItem = Nothing
        Me.UtentiBindingNavigator.CountItem = Me.ToolStripLabel5
        Me.UtentiBindingNavigator.DeleteItem = Nothing
        Me.UtentiBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.UtentiBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton17, Me.ToolStripButton18, Me.ToolStripSeparator17, Me.ToolStripTextBox5, Me.ToolStripLabel5, Me.ToolStripSeparator18, Me.ToolStripButton19, Me.ToolStripButton20, Me.ToolStripSeparator19, Me.Nuovo_UtenteToolStripButton, Me.Modifica_UtenteToolStripButton, Me.Elimina_UtenteToolStripButton, Me.Salva_UtenteToolStripButton, Me.Presenze_UtenteToolStripButton, Me.Attivita_UtenteToolStripButton, Me.ToolStripSeparator20, Me.Aggiorna_UtenteToolStripButton})
        Me.UtentiBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.UtentiBindingNavigator.MoveFirstItem = Me.ToolStripButton17
        Me.UtentiBindingNavigator.MoveLastItem = Me.ToolStripButton20
        Me.UtentiBindingNavigator.MoveNextItem = Me.ToolStripButton19
        Me.UtentiBindingNavigator.MovePreviousItem = Me.ToolStripButton18
        Me.UtentiBindingNavigator.Name = "UtentiBindingNavigator"
        Me.UtentiBindingNavigator.PositionItem = Me.ToolStripTextBox5
        Me.UtentiBindingNavigator.Size = New System.Drawing.Size(408, 25)
        Me.UtentiBindingNavigator.TabIndex = 28
        Me.UtentiBindingNavigator.Text = "BindingNavigator2"
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Size = New System.Drawing.Size(34, 22)
        Me.ToolStripLabel5.Text = "di {0}"
        Me.ToolStripLabel5.ToolTipText = "Numero totale di elementi"
        '
        'ToolStripButton17
        '
        Me.ToolStripButton17.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton17.Image = CType(resources.GetObject("ToolStripButton17.Image"), System.Drawing.Image)
        Me.ToolStripButton17.Name = "ToolStripButton17"
        Me.ToolStripButton17.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton17.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton17.Text = "Sposta in prima posizione"
        '
        'ToolStripButton18
        '
        Me.ToolStripButton18.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton18.Image = CType(resources.GetObject("ToolStripButton18.Image"), System.Drawing.Image)
        Me.ToolStripButton18.Name = "ToolStripButton18"
        Me.ToolStripButton18.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton18.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton18.Text = "Sposta indietro"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox5
        '
        Me.ToolStripTextBox5.AccessibleName = "Posizione"
        Me.ToolStripTextBox5.AutoSize = False
        Me.ToolStripTextBox5.Name = "ToolStripTextBox5"
        Me.ToolStripTextBox5.Size = New System.Drawing.Size(50, 21)
        Me.ToolStripTextBox5.Text = "0"
        Me.ToolStripTextBox5.ToolTipText = "Posizione corrente"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton19
        '
        Me.ToolStripButton19.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton19.Image = CType(resources.GetObject("ToolStripButton19.Image"), System.Drawing.Image)
        Me.ToolStripButton19.Name = "ToolStripButton19"
        Me.ToolStripButton19.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton19.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton19.Text = "Sposta avanti"
        '
        'ToolStripButton20
        '
        Me.ToolStripButton20.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton20.Image = CType(resources.GetObject("ToolStripButton20.Image"), System.Drawing.Image)
        Me.ToolStripButton20.Name = "ToolStripButton20"
        Me.ToolStripButton20.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton20.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton20.Text = "Sposta in ultima posizione"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(6, 25)
        '
        'Nuovo_UtenteToolStripButton
        '
        Me.Nuovo_UtenteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Nuovo_UtenteToolStripButton.Image = CType(resources.GetObject("Nuovo_UtenteToolStripButton.Image"), System.Drawing.Image)
        Me.Nuovo_UtenteToolStripButton.Name = "Nuovo_UtenteToolStripButton"
        Me.Nuovo_UtenteToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Nuovo_UtenteToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Nuovo_UtenteToolStripButton.Text = "Aggiungi nuovo"
        '
        'Modifica_UtenteToolStripButton
        '
        Me.Modifica_UtenteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Modifica_UtenteToolStripButton.Image = My.Resources.Resources.Modifica
        Me.Modifica_UtenteToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Modifica_UtenteToolStripButton.Name = "Modifica_UtenteToolStripButton"
        Me.Modifica_UtenteToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Modifica_UtenteToolStripButton.Text = "Modifica"
        '
        'Elimina_UtenteToolStripButton
        '
        Me.Elimina_UtenteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Elimina_UtenteToolStripButton.Image = CType(resources.GetObject("Elimina_UtenteToolStripButton.Image"), System.Drawing.Image)
        Me.Elimina_UtenteToolStripButton.Name = "Elimina_UtenteToolStripButton"
        Me.Elimina_UtenteToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Elimina_UtenteToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Elimina_UtenteToolStripButton.Text = "Elimina"
        '
        'Salva_UtenteToolStripButton
        '
        Me.Salva_UtenteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Salva_UtenteToolStripButton.Image = CType(resources.GetObject("Salva_UtenteToolStripButton.Image"), System.Drawing.Image)
        Me.Salva_UtenteToolStripButton.Name = "Salva_UtenteToolStripButton"
        Me.Salva_UtenteToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Salva_UtenteToolStripButton.Text = "Salva dati"
        '
        'Presenze_UtenteToolStripButton
        '
        Me.Presenze_UtenteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Presenze_UtenteToolStripButton.Image = My.Resources.Resources.Cartellino
        Me.Presenze_UtenteToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Presenze_UtenteToolStripButton.Name = "Presenze_UtenteToolStripButton"
        Me.Presenze_UtenteToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Presenze_UtenteToolStripButton.Text = "Sceda Presenze"
        '
        'Attivita_UtenteToolStripButton
        '
        Me.Attivita_UtenteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Attivita_UtenteToolStripButton.Image = My.Resources.Resources.Attivita
        Me.Attivita_UtenteToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Attivita_UtenteToolStripButton.Name = "Attivita_UtenteToolStripButton"
        Me.Attivita_UtenteToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Attivita_UtenteToolStripButton.Text = "Attività lavorate"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(6, 25)
        '
        'Aggiorna_UtenteToolStripButton
        '
        Me.Aggiorna_UtenteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Aggiorna_UtenteToolStripButton.Image = My.Resources.Resources.aggiorna
        Me.Aggiorna_UtenteToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Aggiorna_UtenteToolStripButton.Name = "Aggiorna_UtenteToolStripButton"
        Me.Aggiorna_UtenteToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Aggiorna_UtenteToolStripButton.Text = "Aggiorna"
        '
        'LavoriUtenteDataGridView
        '
        Me.LavoriUtenteDataGridView.AllowUserToAddRows = False
        Me.LavoriUtenteDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle95.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.LavoriUtenteDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle95
        DataGridViewCellStyle96.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle96.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle96.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle96.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle96.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle96.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LavoriUtenteDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle96
        Me.LavoriUtenteDataGridView.ColumnHeadersHeight = 31
        Me.LavoriUtenteDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.LavoriUtenteDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn19, Me.Cod_Utente_LavoriUtenteColumn, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.Cod_Attivita_LavoriUtenteColumn, Me.DataGridViewTextBoxColumn23})
        DataGridViewCellStyle97.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle97.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle97.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle97.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle97.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle97.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LavoriUtenteDataGridView.DefaultCellStyle = DataGridViewCellStyle97
        Me.LavoriUtenteDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LavoriUtenteDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.LavoriUtenteDataGridView.ReadOnly = True
        Me.LavoriUtenteDataGridView.Location = New System.Drawing.Point(0, 52)
        Me.LavoriUtenteDataGridView.Name = "LavoriUtenteDataGridView"
        DataGridViewCellStyle98.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle98.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle98.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle98.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle98.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle98.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LavoriUtenteDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle98
        Me.LavoriUtenteDataGridView.RowHeadersWidth = 31
        DataGridViewCellStyle99.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.LavoriUtenteDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle99
        Me.LavoriUtenteDataGridView.Size = New System.Drawing.Size(408, 114)
        Me.LavoriUtenteDataGridView.TabIndex = 31
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "ID_Lavoro"
        Me.DataGridViewTextBoxColumn19.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'Cod_Utente_LavoriUtenteColumn
        '
        Me.Cod_Utente_LavoriUtenteColumn.DataPropertyName = "Cod_Utente"
        Me.Cod_Utente_LavoriUtenteColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.Cod_Utente_LavoriUtenteColumn.HeaderText = "Utente"
        Me.Cod_Utente_LavoriUtenteColumn.MinimumWidth = 200
        Me.Cod_Utente_LavoriUtenteColumn.Name = "Cod_Utente_LavoriUtenteColumn"
        Me.Cod_Utente_LavoriUtenteColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Cod_Utente_LavoriUtenteColumn.Visible = False
        Me.Cod_Utente_LavoriUtenteColumn.Width = 200
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Data_Lavoro"
        DataGridViewCellStyle100.Format = "d"
        DataGridViewCellStyle100.NullValue = Nothing
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle100
        Me.DataGridViewTextBoxColumn20.HeaderText = "Data Lavoro"
        Me.DataGridViewTextBoxColumn20.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Nome_Lavoro"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Nome Lavoro"
        Me.DataGridViewTextBoxColumn21.MinimumWidth = 200
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Width = 500
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Descrizione_Lavoro"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Descrizione Lavoro"
        Me.DataGridViewTextBoxColumn22.MinimumWidth = 200
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'Cod_Attivita_LavoriUtenteColumn
        '
        Me.Cod_Attivita_LavoriUtenteColumn.DataPropertyName = "Cod_Attivita"
        Me.Cod_Attivita_LavoriUtenteColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.Cod_Attivita_LavoriUtenteColumn.HeaderText = "Nome Attivita"
        Me.Cod_Attivita_LavoriUtenteColumn.MinimumWidth = 200
        Me.Cod_Attivita_LavoriUtenteColumn.Name = "Cod_Attivita_LavoriUtenteColumn"
        Me.Cod_Attivita_LavoriUtenteColumn.Width = 500
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Tempo_Lavoro"
        DataGridViewCellStyle89.Format = "t"
        DataGridViewCellStyle89.NullValue = Nothing
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle89
        Me.DataGridViewTextBoxColumn23.HeaderText = "Tempo Speso"
        Me.DataGridViewTextBoxColumn23.MinimumWidth = 80
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn23.Width = 80
        '
        'LavoriUtenteBindingNavigator
        '
        Me.LavoriUtenteBindingNavigator.AddNewItem = Nothing
        Me.LavoriUtenteBindingNavigator.CountItem = Me.ToolStripLabel13
        Me.LavoriUtenteBindingNavigator.DeleteItem = Nothing
        Me.LavoriUtenteBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.LavoriUtenteBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton70, Me.ToolStripButton71, Me.ToolStripSeparator60, Me.ToolStripTextBox14, Me.ToolStripLabel13, Me.ToolStripSeparator61, Me.ToolStripButton72, Me.ToolStripButton73, Me.ToolStripSeparator62, Me.ToolStripButton74, Me.ToolStripButton75, Me.ToolStripButton76, Me.ToolStripButton77, Me.ToolStripSeparator63, Me.ToolStripButton78})
        Me.LavoriUtenteBindingNavigator.Location = New System.Drawing.Point(0, 27)
        Me.LavoriUtenteBindingNavigator.MoveFirstItem = Me.ToolStripButton70
        Me.LavoriUtenteBindingNavigator.MoveLastItem = Me.ToolStripButton73
        Me.LavoriUtenteBindingNavigator.MoveNextItem = Me.ToolStripButton72
        Me.LavoriUtenteBindingNavigator.MovePreviousItem = Me.ToolStripButton71
        Me.LavoriUtenteBindingNavigator.Name = "LavoriUtenteBindingNavigator"
        Me.LavoriUtenteBindingNavigator.PositionItem = Me.ToolStripTextBox14
        Me.LavoriUtenteBindingNavigator.Size = New System.Drawing.Size(408, 25)
        Me.LavoriUtenteBindingNavigator.TabIndex = 32
        Me.LavoriUtenteBindingNavigator.Text = "BindingNavigator2"
        '
        'ToolStripLabel13
        '
        Me.ToolStripLabel13.Name = "ToolStripLabel13"
        Me.ToolStripLabel13.Size = New System.Drawing.Size(34, 22)
        Me.ToolStripLabel13.Text = "di {0}"
        Me.ToolStripLabel13.ToolTipText = "Numero totale di elementi"
        '
        'ToolStripButton70
        '
        Me.ToolStripButton70.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton70.Image = CType(resources.GetObject("ToolStripButton70.Image"), System.Drawing.Image)
        Me.ToolStripButton70.Name = "ToolStripButton70"
        Me.ToolStripButton70.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton70.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton70.Text = "Sposta in prima posizione"
        '
        'ToolStripButton71
        '
        Me.ToolStripButton71.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton71.Image = CType(resources.GetObject("ToolStripButton71.Image"), System.Drawing.Image)
        Me.ToolStripButton71.Name = "ToolStripButton71"
        Me.ToolStripButton71.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton71.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton71.Text = "Sposta indietro"
        '
        'ToolStripSeparator60
        '
        Me.ToolStripSeparator60.Name = "ToolStripSeparator60"
        Me.ToolStripSeparator60.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox14
        '
        Me.ToolStripTextBox14.AccessibleName = "Posizione"
        Me.ToolStripTextBox14.AutoSize = False
        Me.ToolStripTextBox14.Name = "ToolStripTextBox14"
        Me.ToolStripTextBox14.Size = New System.Drawing.Size(50, 21)
        Me.ToolStripTextBox14.Text = "0"
        Me.ToolStripTextBox14.ToolTipText = "Posizione corrente"
        '
        'ToolStripSeparator61
        '
        Me.ToolStripSeparator61.Name = "ToolStripSeparator61"
        Me.ToolStripSeparator61.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton72
        '
        Me.ToolStripButton72.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton72.Image = CType(resources.GetObject("ToolStripButton72.Image"), System.Drawing.Image)
        Me.ToolStripButton72.Name = "ToolStripButton72"
        Me.ToolStripButton72.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton72.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton72.Text = "Sposta avanti"
        '
        'ToolStripButton73
        '
        Me.ToolStripButton73.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton73.Image = CType(resources.GetObject("ToolStripButton73.Image"), System.Drawing.Image)
        Me.ToolStripButton73.Name = "ToolStripButton73"
        Me.ToolStripButton73.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton73.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton73.Text = "Sposta in ultima posizione"
        '
        'ToolStripSeparator62
        '
        Me.ToolStripSeparator62.Name = "ToolStripSeparator62"
        Me.ToolStripSeparator62.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton74
        '
        Me.ToolStripButton74.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton74.Image = CType(resources.GetObject("ToolStripButton74.Image"), System.Drawing.Image)
        Me.ToolStripButton74.Name = "ToolStripButton74"
        Me.ToolStripButton74.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton74.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton74.Text = "Aggiungi nuovo"
        Me.ToolStripButton74.Visible = False
        '
        'ToolStripButton75
        '
        Me.ToolStripButton75.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton75.Image = My.Resources.Resources.Modifica
        Me.ToolStripButton75.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton75.Name = "ToolStripButton75"
        Me.ToolStripButton75.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton75.Text = "Modifica"
        Me.ToolStripButton75.Visible = False
        '
        'ToolStripButton76
        '
        Me.ToolStripButton76.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton76.Image = CType(resources.GetObject("ToolStripButton76.Image"), System.Drawing.Image)
        Me.ToolStripButton76.Name = "ToolStripButton76"
        Me.ToolStripButton76.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton76.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton76.Text = "Elimina"
        Me.ToolStripButton76.Visible = False
        '
        'ToolStripButton77
        '
        Me.ToolStripButton77.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton77.Image = CType(resources.GetObject("ToolStripButton77.Image"), System.Drawing.Image)
        Me.ToolStripButton77.Name = "ToolStripButton77"
        Me.ToolStripButton77.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton77.Text = "Salva dati"
        Me.ToolStripButton77.Visible = False
        '
        'ToolStripSeparator63
        '
        Me.ToolStripSeparator63.Name = "ToolStripSeparator63"
        Me.ToolStripSeparator63.Size = New System.Drawing.Size(6, 25)
        Me.ToolStripSeparator63.Visible = False
        '
        'ToolStripButton78
        '
        Me.ToolStripButton78.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton78.Image = My.Resources.Resources.aggiorna
        Me.ToolStripButton78.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton78.Name = "ToolStripButton78"
        Me.ToolStripButton78.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton78.Text = "Aggiorna"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.SystemColors.Info
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.LavoriUtenteToolStrip)
        Me.Panel11.Controls.Add(Me.ToolStrip6)
        Me.Panel11.Controls.Add(Me.Label29)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(408, 27)
        Me.Panel11.TabIndex = 33
        '
        'LavoriUtenteToolStrip
        '
        Me.LavoriUtenteToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.LavoriUtenteToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.LavoriUtenteToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LavoriUtenteToolStripLabel, Me.Resize_Lavori_UtenteToolStripButton})
        Me.LavoriUtenteToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.LavoriUtenteToolStrip.Name = "LavoriUtenteToolStrip"
        Me.LavoriUtenteToolStrip.Size = New System.Drawing.Size(406, 25)
        Me.LavoriUtenteToolStrip.TabIndex = 2
        Me.LavoriUtenteToolStrip.Text = "ToolStrip5"
        '
        'LavoriUtenteToolStripLabel
        '
        Me.LavoriUtenteToolStripLabel.Name = "LavoriUtenteToolStripLabel"
    End Sub
End Class
