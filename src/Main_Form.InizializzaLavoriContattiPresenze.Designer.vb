Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_Form))
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Lavori_AttivitaDataGridView.Size = New System.Drawing.Size(402, 111)
        Me.Lavori_AttivitaDataGridView.TabIndex = 31
        '
        'ID_LavoroColumn
        '
        Me.ID_LavoroColumn.DataPropertyName = "ID_Lavoro"
        Me.ID_LavoroColumn.HeaderText = "ID"
        Me.ID_LavoroColumn.Name = "ID_LavoroColumn"
        Me.ID_LavoroColumn.Visible = False
        '
        'Cod_Utente_LavoroColumn
        '
        Me.Cod_Utente_LavoroColumn.DataPropertyName = "Cod_Utente"
        Me.Cod_Utente_LavoroColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.Cod_Utente_LavoroColumn.HeaderText = "Utente"
        Me.Cod_Utente_LavoroColumn.MinimumWidth = 200
        Me.Cod_Utente_LavoroColumn.Name = "Cod_Utente_LavoroColumn"
        Me.Cod_Utente_LavoroColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Cod_Utente_LavoroColumn.Visible = False
        Me.Cod_Utente_LavoroColumn.Width = 200
        '
        'Data_LavoroColumn
        '
        Me.Data_LavoroColumn.DataPropertyName = "Data_Lavoro"
        DataGridViewCellStyle16.Format = "d"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.Data_LavoroColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.Data_LavoroColumn.HeaderText = "Data Lavoro"
        Me.Data_LavoroColumn.MinimumWidth = 100
        Me.Data_LavoroColumn.Name = "Data_LavoroColumn"
        Me.Data_LavoroColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Nome_LavoroColumn
        '
        Me.Nome_LavoroColumn.DataPropertyName = "Nome_Lavoro"
        Me.Nome_LavoroColumn.HeaderText = "Nome Lavoro"
        Me.Nome_LavoroColumn.MinimumWidth = 200
        Me.Nome_LavoroColumn.Name = "Nome_LavoroColumn"
        Me.Nome_LavoroColumn.Width = 500
        '
        'Descrizione_LavoroColumn
        '
        Me.Descrizione_LavoroColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Descrizione_LavoroColumn.DataPropertyName = "Descrizione_Lavoro"
        Me.Descrizione_LavoroColumn.HeaderText = "Descrizione Lavoro"
        Me.Descrizione_LavoroColumn.MinimumWidth = 200
        Me.Descrizione_LavoroColumn.Name = "Descrizione_LavoroColumn"
        '
        'Cod_Attivita_LavoroColumn
        '
        Me.Cod_Attivita_LavoroColumn.DataPropertyName = "Cod_Attivita"
        Me.Cod_Attivita_LavoroColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.Cod_Attivita_LavoroColumn.HeaderText = "Nome Attivita"
        Me.Cod_Attivita_LavoroColumn.MinimumWidth = 200
        Me.Cod_Attivita_LavoroColumn.Name = "Cod_Attivita_LavoroColumn"
        Me.Cod_Attivita_LavoroColumn.Visible = False
        Me.Cod_Attivita_LavoroColumn.Width = 500
        '
        'Tempo_LavoroColumn
        '
        Me.Tempo_LavoroColumn.DataPropertyName = "Tempo_Lavoro"
        DataGridViewCellStyle17.Format = "t"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.Tempo_LavoroColumn.DefaultCellStyle = DataGridViewCellStyle17
        Me.Tempo_LavoroColumn.HeaderText = "Tempo Speso"
        Me.Tempo_LavoroColumn.MinimumWidth = 80
        Me.Tempo_LavoroColumn.Name = "Tempo_LavoroColumn"
        Me.Tempo_LavoroColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Tempo_LavoroColumn.Width = 80
        '
        'Lavori_AttivitaBindingNavigator
        '
        Me.Lavori_AttivitaBindingNavigator.AddNewItem = Nothing
        Me.Lavori_AttivitaBindingNavigator.CountItem = Me.Lavoro_Attivita05ToolStripLabel
        Me.Lavori_AttivitaBindingNavigator.DeleteItem = Nothing
        Me.Lavori_AttivitaBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Lavori_AttivitaBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Lavoro_Attivita01ToolStripButton, Me.Lavoro_Attivita02ToolStripButton, Me.Lavoro_Attivita03ToolStripSeparator, Me.Lavoro_Attivita04ToolStripTextBox, Me.Lavoro_Attivita05ToolStripLabel, Me.Lavoro_Attivita06ToolStripSeparator, Me.Lavoro_Attivita07ToolStripButton, Me.Lavoro_Attivita08ToolStripButton, Me.Lavoro_Attivita09ToolStripSeparator, Me.Nuovo_Lavoro_AttivitaToolStripButton, Me.Modifica__Lavoro_AttivitaToolStripButton, Me.Elimina_Lavoro_AttivitaToolStripButton, Me.Salva_Lavoro_AttivitaToolStripButton, Me.ToolStripSeparator36, Me.Aggiorna_Lavoro_AttivitaToolStripButton})
        Me.Lavori_AttivitaBindingNavigator.Location = New System.Drawing.Point(0, 27)
        Me.Lavori_AttivitaBindingNavigator.MoveFirstItem = Me.Lavoro_Attivita01ToolStripButton
        Me.Lavori_AttivitaBindingNavigator.MoveLastItem = Me.Lavoro_Attivita08ToolStripButton
        Me.Lavori_AttivitaBindingNavigator.MoveNextItem = Me.Lavoro_Attivita07ToolStripButton
        Me.Lavori_AttivitaBindingNavigator.MovePreviousItem = Me.Lavoro_Attivita02ToolStripButton
        Me.Lavori_AttivitaBindingNavigator.Name = "Lavori_AttivitaBindingNavigator"
        Me.Lavori_AttivitaBindingNavigator.PositionItem = Me.Lavoro_Attivita04ToolStripTextBox
        Me.Lavori_AttivitaBindingNavigator.Size = New System.Drawing.Size(402, 25)
        Me.Lavori_AttivitaBindingNavigator.TabIndex = 32
        Me.Lavori_AttivitaBindingNavigator.Text = "BindingNavigator2"
        '
        'Lavoro_Attivita05ToolStripLabel
        '
        Me.Lavoro_Attivita05ToolStripLabel.Name = "Lavoro_Attivita05ToolStripLabel"
        Me.Lavoro_Attivita05ToolStripLabel.Size = New System.Drawing.Size(34, 22)
        Me.Lavoro_Attivita05ToolStripLabel.Text = "di {0}"
        Me.Lavoro_Attivita05ToolStripLabel.ToolTipText = "Numero totale di elementi"
        '
        'Lavoro_Attivita01ToolStripButton
        '
        Me.Lavoro_Attivita01ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Lavoro_Attivita01ToolStripButton.Image = CType(resources.GetObject("Lavoro_Attivita01ToolStripButton.Image"), System.Drawing.Image)
        Me.Lavoro_Attivita01ToolStripButton.Name = "Lavoro_Attivita01ToolStripButton"
        Me.Lavoro_Attivita01ToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Lavoro_Attivita01ToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Lavoro_Attivita01ToolStripButton.Text = "Sposta in prima posizione"
        '
        'Lavoro_Attivita02ToolStripButton
        '
        Me.Lavoro_Attivita02ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Lavoro_Attivita02ToolStripButton.Image = CType(resources.GetObject("Lavoro_Attivita02ToolStripButton.Image"), System.Drawing.Image)
        Me.Lavoro_Attivita02ToolStripButton.Name = "Lavoro_Attivita02ToolStripButton"
        Me.Lavoro_Attivita02ToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Lavoro_Attivita02ToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Lavoro_Attivita02ToolStripButton.Text = "Sposta indietro"
        '
        'Lavoro_Attivita03ToolStripSeparator
        '
        Me.Lavoro_Attivita03ToolStripSeparator.Name = "Lavoro_Attivita03ToolStripSeparator"
        Me.Lavoro_Attivita03ToolStripSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'Lavoro_Attivita04ToolStripTextBox
        '
        Me.Lavoro_Attivita04ToolStripTextBox.AccessibleName = "Posizione"
        Me.Lavoro_Attivita04ToolStripTextBox.AutoSize = False
        Me.Lavoro_Attivita04ToolStripTextBox.Name = "Lavoro_Attivita04ToolStripTextBox"
        Me.Lavoro_Attivita04ToolStripTextBox.Size = New System.Drawing.Size(50, 21)
        Me.Lavoro_Attivita04ToolStripTextBox.Text = "0"
        Me.Lavoro_Attivita04ToolStripTextBox.ToolTipText = "Posizione corrente"
        '
        'Lavoro_Attivita06ToolStripSeparator
        '
        Me.Lavoro_Attivita06ToolStripSeparator.Name = "Lavoro_Attivita06ToolStripSeparator"
        Me.Lavoro_Attivita06ToolStripSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'Lavoro_Attivita07ToolStripButton
        '
        Me.Lavoro_Attivita07ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Lavoro_Attivita07ToolStripButton.Image = CType(resources.GetObject("Lavoro_Attivita07ToolStripButton.Image"), System.Drawing.Image)
        Me.Lavoro_Attivita07ToolStripButton.Name = "Lavoro_Attivita07ToolStripButton"
        Me.Lavoro_Attivita07ToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Lavoro_Attivita07ToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Lavoro_Attivita07ToolStripButton.Text = "Sposta avanti"
        '
        'Lavoro_Attivita08ToolStripButton
        '
        Me.Lavoro_Attivita08ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Lavoro_Attivita08ToolStripButton.Image = CType(resources.GetObject("Lavoro_Attivita08ToolStripButton.Image"), System.Drawing.Image)
        Me.Lavoro_Attivita08ToolStripButton.Name = "Lavoro_Attivita08ToolStripButton"
        Me.Lavoro_Attivita08ToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Lavoro_Attivita08ToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Lavoro_Attivita08ToolStripButton.Text = "Sposta in ultima posizione"
        '
        'Lavoro_Attivita09ToolStripSeparator
        '
        Me.Lavoro_Attivita09ToolStripSeparator.Name = "Lavoro_Attivita09ToolStripSeparator"
        Me.Lavoro_Attivita09ToolStripSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'Nuovo_Lavoro_AttivitaToolStripButton
        '
        Me.Nuovo_Lavoro_AttivitaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Nuovo_Lavoro_AttivitaToolStripButton.Image = CType(resources.GetObject("Nuovo_Lavoro_AttivitaToolStripButton.Image"), System.Drawing.Image)
        Me.Nuovo_Lavoro_AttivitaToolStripButton.Name = "Nuovo_Lavoro_AttivitaToolStripButton"
        Me.Nuovo_Lavoro_AttivitaToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Nuovo_Lavoro_AttivitaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Nuovo_Lavoro_AttivitaToolStripButton.Text = "Aggiungi nuovo"
        Me.Nuovo_Lavoro_AttivitaToolStripButton.Visible = False
        '
        'Modifica__Lavoro_AttivitaToolStripButton
        '
        Me.Modifica__Lavoro_AttivitaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Modifica__Lavoro_AttivitaToolStripButton.Image = My.Resources.Resources.Modifica
        Me.Modifica__Lavoro_AttivitaToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Modifica__Lavoro_AttivitaToolStripButton.Name = "Modifica__Lavoro_AttivitaToolStripButton"
        Me.Modifica__Lavoro_AttivitaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Modifica__Lavoro_AttivitaToolStripButton.Text = "Modifica"
        Me.Modifica__Lavoro_AttivitaToolStripButton.Visible = False
        '
        'Elimina_Lavoro_AttivitaToolStripButton
        '
        Me.Elimina_Lavoro_AttivitaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Elimina_Lavoro_AttivitaToolStripButton.Image = CType(resources.GetObject("Elimina_Lavoro_AttivitaToolStripButton.Image"), System.Drawing.Image)
        Me.Elimina_Lavoro_AttivitaToolStripButton.Name = "Elimina_Lavoro_AttivitaToolStripButton"
        Me.Elimina_Lavoro_AttivitaToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Elimina_Lavoro_AttivitaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Elimina_Lavoro_AttivitaToolStripButton.Text = "Elimina"
        Me.Elimina_Lavoro_AttivitaToolStripButton.Visible = False
        '
        'Salva_Lavoro_AttivitaToolStripButton
        '
        Me.Salva_Lavoro_AttivitaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Salva_Lavoro_AttivitaToolStripButton.Image = CType(resources.GetObject("Salva_Lavoro_AttivitaToolStripButton.Image"), System.Drawing.Image)
        Me.Salva_Lavoro_AttivitaToolStripButton.Name = "Salva_Lavoro_AttivitaToolStripButton"
        Me.Salva_Lavoro_AttivitaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Salva_Lavoro_AttivitaToolStripButton.Text = "Salva dati"
        Me.Salva_Lavoro_AttivitaToolStripButton.Visible = False
        '
        'ToolStripSeparator36
        '
        Me.ToolStripSeparator36.Name = "ToolStripSeparator36"
        Me.ToolStripSeparator36.Size = New System.Drawing.Size(6, 25)
        Me.ToolStripSeparator36.Visible = False
        '
        'Aggiorna_Lavoro_AttivitaToolStripButton
        '
        Me.Aggiorna_Lavoro_AttivitaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Aggiorna_Lavoro_AttivitaToolStripButton.Image = My.Resources.Resources.aggiorna
        Me.Aggiorna_Lavoro_AttivitaToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Aggiorna_Lavoro_AttivitaToolStripButton.Name = "Aggiorna_Lavoro_AttivitaToolStripButton"
        Me.Aggiorna_Lavoro_AttivitaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Aggiorna_Lavoro_AttivitaToolStripButton.Text = "Aggiorna"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Info
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.LavoriAttivitaToolStrip)
        Me.Panel2.Controls.Add(Me.ToolStrip1)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(402, 27)
        Me.Panel2.TabIndex = 33
        '
        'LavoriAttivitaToolStrip
        '
        Me.LavoriAttivitaToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.LavoriAttivitaToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.LavoriAttivitaToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LavoriAttivitaToolStripLabel, Me.Resize_LavoriAttivitaToolStripButton, Me.NomeAttivitaToolStripLabel})
        Me.LavoriAttivitaToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.LavoriAttivitaToolStrip.Name = "LavoriAttivitaToolStrip"
        Me.LavoriAttivitaToolStrip.Size = New System.Drawing.Size(400, 25)
        Me.LavoriAttivitaToolStrip.TabIndex = 2
        Me.LavoriAttivitaToolStrip.Text = "ToolStrip5"
        '
        'LavoriAttivitaToolStripLabel
        '
        Me.LavoriAttivitaToolStripLabel.Name = "LavoriAttivitaToolStripLabel"
        Me.LavoriAttivitaToolStripLabel.Size = New System.Drawing.Size(98, 22)
        Me.LavoriAttivitaToolStripLabel.Text = "  Lavori per attività"
        '
        'Resize_LavoriAttivitaToolStripButton
        '
        Me.Resize_LavoriAttivitaToolStripButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Resize_LavoriAttivitaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Resize_LavoriAttivitaToolStripButton.Image = CType(resources.GetObject("Resize_LavoriAttivitaToolStripButton.Image"), System.Drawing.Image)
        Me.Resize_LavoriAttivitaToolStripButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Resize_LavoriAttivitaToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Resize_LavoriAttivitaToolStripButton.Name = "Resize_LavoriAttivitaToolStripButton"
        Me.Resize_LavoriAttivitaToolStripButton.Size = New System.Drawing.Size(23, 22)
        '
        'NomeAttivitaToolStripLabel
        '
        Me.NomeAttivitaToolStripLabel.Name = "NomeAttivitaToolStripLabel"
        Me.NomeAttivitaToolStripLabel.Size = New System.Drawing.Size(19, 22)
        Me.NomeAttivitaToolStripLabel.Text = "..."
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel9, Me.Resize_Lavori_AttivitaToolStripButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(400, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        Me.ToolStrip1.Visible = False
        '
        'ToolStripLabel9
        '
        Me.ToolStripLabel9.Name = "ToolStripLabel9"
        Me.ToolStripLabel9.Size = New System.Drawing.Size(126, 22)
        Me.ToolStripLabel9.Text = "  Lavori svolti per attività"
        '
        'Resize_Lavori_AttivitaToolStripButton
        '
        Me.Resize_Lavori_AttivitaToolStripButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Resize_Lavori_AttivitaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Resize_Lavori_AttivitaToolStripButton.Image = CType(resources.GetObject("Resize_Lavori_AttivitaToolStripButton.Image"), System.Drawing.Image)
        Me.Resize_Lavori_AttivitaToolStripButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Resize_Lavori_AttivitaToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Resize_Lavori_AttivitaToolStripButton.Name = "Resize_Lavori_AttivitaToolStripButton"
        Me.Resize_Lavori_AttivitaToolStripButton.Size = New System.Drawing.Size(23, 22)
        '
        'Label24
        '
        Me.Label24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(4, 2)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(0, 16)
        Me.Label24.TabIndex = 0
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CON_TabPage
        '
        Me.CON_TabPage.Controls.Add(Me.ContattiDataGridView)
        Me.CON_TabPage.Controls.Add(Me.ContattiBindingNavigator)
        Me.CON_TabPage.Location = New System.Drawing.Point(4, 28)
        Me.CON_TabPage.Name = "CON_TabPage"
        Me.CON_TabPage.Size = New System.Drawing.Size(408, 373)
        Me.CON_TabPage.TabIndex = 1
        Me.CON_TabPage.Text = "Contatti"
        Me.CON_TabPage.UseVisualStyleBackColor = True
        '
        'ContattiDataGridView
        '
        Me.ContattiDataGridView.AllowUserToAddRows = False
        Me.ContattiDataGridView.AllowUserToDeleteRows = False
        Me.ContattiDataGridView.AllowUserToOrderColumns = True
        Me.ContattiDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.ContattiDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ContattiDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.ContattiDataGridView.ColumnHeadersHeight = 31
        Me.ContattiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.ContattiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID_ContattoColumn, Me.Cod_Utente_DipendenteColumn, Me.Tipo_ContattoColumn, Me.Nome_RubricaColumn, Me.Nome_ContattoColumn, Me.Cognome_ContattoColumn, Me.Tel_Casa_ContattoColumn, Me.Tel_Ufficio_ContattoColumn, Me.Tel_Cellulare_ContattoColumn, Me.Fax_ContattoColumn, Me.Email_ContattoColumn})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ContattiDataGridView.DefaultCellStyle = DataGridViewCellStyle7
        Me.ContattiDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContattiDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.ContattiDataGridView.ReadOnly = True
        Me.ContattiDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.ContattiDataGridView.Name = "ContattiDataGridView"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ContattiDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.ContattiDataGridView.RowHeadersWidth = 31
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.ContattiDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle13
        Me.ContattiDataGridView.Size = New System.Drawing.Size(408, 348)
        Me.ContattiDataGridView.TabIndex = 31
        '
        'ID_ContattoColumn
        '
        Me.ID_ContattoColumn.DataPropertyName = "ID_Contatto"
        Me.ID_ContattoColumn.HeaderText = "ID"
        Me.ID_ContattoColumn.Name = "ID_ContattoColumn"
        Me.ID_ContattoColumn.Visible = False
        '
        'Cod_Utente_DipendenteColumn
        '
        Me.Cod_Utente_DipendenteColumn.DataPropertyName = "Cod_Utente_Dipendente"
        Me.Cod_Utente_DipendenteColumn.HeaderText = "Utente"
        Me.Cod_Utente_DipendenteColumn.MinimumWidth = 200
        Me.Cod_Utente_DipendenteColumn.Name = "Cod_Utente_DipendenteColumn"
        Me.Cod_Utente_DipendenteColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Cod_Utente_DipendenteColumn.Visible = False
        Me.Cod_Utente_DipendenteColumn.Width = 400
        '
        'Tipo_ContattoColumn
        '
        Me.Tipo_ContattoColumn.DataPropertyName = "Tipo_Contatto"
        Me.Tipo_ContattoColumn.HeaderText = "Tipo"
        Me.Tipo_ContattoColumn.Name = "Tipo_ContattoColumn"
        Me.Tipo_ContattoColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Tipo_ContattoColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Tipo_ContattoColumn.Visible = False
        '
        'Nome_RubricaColumn
        '
        Me.Nome_RubricaColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Nome_RubricaColumn.DataPropertyName = "Intestazione_Contatto"
        Me.Nome_RubricaColumn.HeaderText = "Nome"
        Me.Nome_RubricaColumn.MinimumWidth = 200
        Me.Nome_RubricaColumn.Name = "Nome_RubricaColumn"
        '
        'Nome_ContattoColumn
        '
        Me.Nome_ContattoColumn.DataPropertyName = "Nome_Contatto"
        Me.Nome_ContattoColumn.HeaderText = "Nome Contatto"
        Me.Nome_ContattoColumn.Name = "Nome_ContattoColumn"
        Me.Nome_ContattoColumn.Visible = False
        '
        'Cognome_ContattoColumn
        '
        Me.Cognome_ContattoColumn.DataPropertyName = "Cognome_Contatto"
        Me.Cognome_ContattoColumn.HeaderText = "Cognome Contatto"
        Me.Cognome_ContattoColumn.Name = "Cognome_ContattoColumn"
        Me.Cognome_ContattoColumn.Visible = False
        '
        'Tel_Casa_ContattoColumn
        '
        Me.Tel_Casa_ContattoColumn.DataPropertyName = "Tel_Casa_Contatto"
        Me.Tel_Casa_ContattoColumn.HeaderText = "Tel. Casa"
        Me.Tel_Casa_ContattoColumn.Name = "Tel_Casa_ContattoColumn"
        Me.Tel_Casa_ContattoColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Tel_Ufficio_ContattoColumn
        '
        Me.Tel_Ufficio_ContattoColumn.DataPropertyName = "Tel_Ufficio_Contatto"
        Me.Tel_Ufficio_ContattoColumn.HeaderText = "Tel. Ufficio"
        Me.Tel_Ufficio_ContattoColumn.Name = "Tel_Ufficio_ContattoColumn"
        Me.Tel_Ufficio_ContattoColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Tel_Cellulare_ContattoColumn
        '
        Me.Tel_Cellulare_ContattoColumn.DataPropertyName = "Tel_Cellulare_Contatto"
        Me.Tel_Cellulare_ContattoColumn.HeaderText = "Tel. Cellulare"
        Me.Tel_Cellulare_ContattoColumn.Name = "Tel_Cellulare_ContattoColumn"
        Me.Tel_Cellulare_ContattoColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Fax_ContattoColumn
        '
        Me.Fax_ContattoColumn.DataPropertyName = "Fax_Contatto"
        Me.Fax_ContattoColumn.HeaderText = "Fax"
        Me.Fax_ContattoColumn.Name = "Fax_ContattoColumn"
        Me.Fax_ContattoColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Email_ContattoColumn
        '
        Me.Email_ContattoColumn.DataPropertyName = "Email_Contatto"
        Me.Email_ContattoColumn.HeaderText = "Email"
        Me.Email_ContattoColumn.MinimumWidth = 200
        Me.Email_ContattoColumn.Name = "Email_ContattoColumn"
        Me.Email_ContattoColumn.Width = 400
        '
        'ContattiBindingNavigator
        '
        Me.ContattiBindingNavigator.AddNewItem = Nothing
        Me.ContattiBindingNavigator.CountItem = Me.ToolStripLabel10
        Me.ContattiBindingNavigator.DeleteItem = Nothing
        Me.ContattiBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ContattiBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton33, Me.ToolStripButton34, Me.ToolStripSeparator37, Me.ToolStripTextBox10, Me.ToolStripLabel10, Me.ToolStripSeparator38, Me.ToolStripButton35, Me.ToolStripButton36, Me.ToolStripSeparator39, Me.Nuovo_ContattoToolStripButton, Me.Modifica_ContattoToolStripButton, Me.Elimina_ContattoToolStripButton, Me.Salva_ContattoToolStripButton, Me.ToolStripSeparator40, Me.Aggiorna_ContattoToolStripButton})
        Me.ContattiBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ContattiBindingNavigator.MoveFirstItem = Me.ToolStripButton33
        Me.ContattiBindingNavigator.MoveLastItem = Me.ToolStripButton36
        Me.ContattiBindingNavigator.MoveNextItem = Me.ToolStripButton35
        Me.ContattiBindingNavigator.MovePreviousItem = Me.ToolStripButton34
        Me.ContattiBindingNavigator.Name = "ContattiBindingNavigator"
        Me.ContattiBindingNavigator.PositionItem = Me.ToolStripTextBox10
        Me.ContattiBindingNavigator.Size = New System.Drawing.Size(408, 25)
        Me.ContattiBindingNavigator.TabIndex = 32
        Me.ContattiBindingNavigator.Text = "BindingNavigator2"
        '
        'ToolStripLabel10
        '
        Me.ToolStripLabel10.Name = "ToolStripLabel10"
        Me.ToolStripLabel10.Size = New System.Drawing.Size(34, 22)
        Me.ToolStripLabel10.Text = "di {0}"
        Me.ToolStripLabel10.ToolTipText = "Numero totale di elementi"
        '
        'ToolStripButton33
        '
        Me.ToolStripButton33.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton33.Image = CType(resources.GetObject("ToolStripButton33.Image"), System.Drawing.Image)
        Me.ToolStripButton33.Name = "ToolStripButton33"
        Me.ToolStripButton33.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton33.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton33.Text = "Sposta in prima posizione"
        '
        'ToolStripButton34
        '
        Me.ToolStripButton34.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton34.Image = CType(resources.GetObject("ToolStripButton34.Image"), System.Drawing.Image)
        Me.ToolStripButton34.Name = "ToolStripButton34"
        Me.ToolStripButton34.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton34.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton34.Text = "Sposta indietro"
        '
        'ToolStripSeparator37
        '
        Me.ToolStripSeparator37.Name = "ToolStripSeparator37"
        Me.ToolStripSeparator37.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox10
        '
        Me.ToolStripTextBox10.AccessibleName = "Posizione"
        Me.ToolStripTextBox10.AutoSize = False
        Me.ToolStripTextBox10.Name = "ToolStripTextBox10"
        Me.ToolStripTextBox10.Size = New System.Drawing.Size(50, 21)
        Me.ToolStripTextBox10.Text = "0"
        Me.ToolStripTextBox10.ToolTipText = "Posizione corrente"
        '
        'ToolStripSeparator38
        '
        Me.ToolStripSeparator38.Name = "ToolStripSeparator38"
        Me.ToolStripSeparator38.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton35
        '
        Me.ToolStripButton35.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton35.Image = CType(resources.GetObject("ToolStripButton35.Image"), System.Drawing.Image)
        Me.ToolStripButton35.Name = "ToolStripButton35"
        Me.ToolStripButton35.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton35.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton35.Text = "Sposta avanti"
        '
        'ToolStripButton36
        '
        Me.ToolStripButton36.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton36.Image = CType(resources.GetObject("ToolStripButton36.Image"), System.Drawing.Image)
        Me.ToolStripButton36.Name = "ToolStripButton36"
        Me.ToolStripButton36.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton36.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton36.Text = "Sposta in ultima posizione"
        '
        'ToolStripSeparator39
        '
        Me.ToolStripSeparator39.Name = "ToolStripSeparator39"
        Me.ToolStripSeparator39.Size = New System.Drawing.Size(6, 25)
        '
        'Nuovo_ContattoToolStripButton
        '
        Me.Nuovo_ContattoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Nuovo_ContattoToolStripButton.Image = CType(resources.GetObject("Nuovo_ContattoToolStripButton.Image"), System.Drawing.Image)
        Me.Nuovo_ContattoToolStripButton.Name = "Nuovo_ContattoToolStripButton"
        Me.Nuovo_ContattoToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Nuovo_ContattoToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Nuovo_ContattoToolStripButton.Text = "Aggiungi nuovo"
        '
        'Modifica_ContattoToolStripButton
        '
        Me.Modifica_ContattoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Modifica_ContattoToolStripButton.Image = My.Resources.Resources.Modifica
        Me.Modifica_ContattoToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Modifica_ContattoToolStripButton.Name = "Modifica_ContattoToolStripButton"
        Me.Modifica_ContattoToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Modifica_ContattoToolStripButton.Text = "Modifica"
        '
        'Elimina_ContattoToolStripButton
        '
        Me.Elimina_ContattoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Elimina_ContattoToolStripButton.Image = CType(resources.GetObject("Elimina_ContattoToolStripButton.Image"), System.Drawing.Image)
        Me.Elimina_ContattoToolStripButton.Name = "Elimina_ContattoToolStripButton"
        Me.Elimina_ContattoToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Elimina_ContattoToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Elimina_ContattoToolStripButton.Text = "Elimina"
        '
        'Salva_ContattoToolStripButton
        '
        Me.Salva_ContattoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Salva_ContattoToolStripButton.Image = CType(resources.GetObject("Salva_ContattoToolStripButton.Image"), System.Drawing.Image)
        Me.Salva_ContattoToolStripButton.Name = "Salva_ContattoToolStripButton"
        Me.Salva_ContattoToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Salva_ContattoToolStripButton.Text = "Salva dati"
        '
        'ToolStripSeparator40
        '
        Me.ToolStripSeparator40.Name = "ToolStripSeparator40"
        Me.ToolStripSeparator40.Size = New System.Drawing.Size(6, 25)
        '
        'Aggiorna_ContattoToolStripButton
        '
        Me.Aggiorna_ContattoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Aggiorna_ContattoToolStripButton.Image = My.Resources.Resources.aggiorna
        Me.Aggiorna_ContattoToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Aggiorna_ContattoToolStripButton.Name = "Aggiorna_ContattoToolStripButton"
        Me.Aggiorna_ContattoToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Aggiorna_ContattoToolStripButton.Text = "Aggiorna"
        '
        'PRE_TabPage
        '
        Me.PRE_TabPage.Controls.Add(Me.Scheda_PresenzeSplitContainer)
        Me.PRE_TabPage.Location = New System.Drawing.Point(4, 28)
        Me.PRE_TabPage.Name = "PRE_TabPage"
        Me.PRE_TabPage.Size = New System.Drawing.Size(408, 373)
        Me.PRE_TabPage.TabIndex = 2
        Me.PRE_TabPage.Text = "Presenze"
        Me.PRE_TabPage.UseVisualStyleBackColor = True
        '
        'Scheda_PresenzeSplitContainer
        '
        Me.Scheda_PresenzeSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Scheda_PresenzeSplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.Scheda_PresenzeSplitContainer.Name = "Scheda_PresenzeSplitContainer"
        Me.Scheda_PresenzeSplitContainer.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'Scheda_PresenzeSplitContainer.Panel1
        '
        Me.Scheda_PresenzeSplitContainer.Panel1.Controls.Add(Me.PresenzeDataGridView)
        Me.Scheda_PresenzeSplitContainer.Panel1.Controls.Add(Me.Panel3)
        Me.Scheda_PresenzeSplitContainer.Panel1.Controls.Add(Me.PresenzeBindingNavigator)
        Me.Scheda_PresenzeSplitContainer.Panel1MinSize = 200
        '
        'Scheda_PresenzeSplitContainer.Panel2
        '
        Me.Scheda_PresenzeSplitContainer.Panel2.Controls.Add(Me.Lavori_PresenzeDataGridView)
        Me.Scheda_PresenzeSplitContainer.Panel2.Controls.Add(Me.Lavori_PresenzeBindingNavigator)
        Me.Scheda_PresenzeSplitContainer.Panel2.Controls.Add(Me.Panel8)
        Me.Scheda_PresenzeSplitContainer.Panel2MinSize = 27
        Me.Scheda_PresenzeSplitContainer.Size = New System.Drawing.Size(408, 373)
        Me.Scheda_PresenzeSplitContainer.SplitterDistance = 226
        Me.Scheda_PresenzeSplitContainer.TabIndex = 37
        '
        'PresenzeDataGridView
        '
        Me.PresenzeDataGridView.AllowUserToAddRows = False
        Me.PresenzeDataGridView.AllowUserToDeleteRows = False
        Me.PresenzeDataGridView.AllowUserToResizeColumns = False
        Me.PresenzeDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.PresenzeDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PresenzeDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.PresenzeDataGridView.ColumnHeadersHeight = 36
        Me.PresenzeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.PresenzeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Giorno_PresenzaColumn, Me.Cod_Utente_PresenzaColumn, Me.Data_PresenzaColumn, Me.ExtraColumn, Me.Entrata_MattinaColumn, Me.Uscita_MattinaColumn, Me.Entrata_PomeriggioColumn, Me.Uscita_PomeriggioColumn, Me.Totale_OreColumn, Me.Straordinari_OrdinariColumn, Me.Straordinari_FestiviColumn, Me.PermessiColumn, Me.SpacePresenzeColumn})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PresenzeDataGridView.DefaultCellStyle = DataGridViewCellStyle4
        Me.PresenzeDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PresenzeDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.PresenzeDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.PresenzeDataGridView.Name = "PresenzeDataGridView"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PresenzeDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.PresenzeDataGridView.RowHeadersWidth = 31
        Me.PresenzeDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.PresenzeDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle14
        Me.PresenzeDataGridView.Size = New System.Drawing.Size(408, 175)
        Me.PresenzeDataGridView.TabIndex = 33
        '
        'Giorno_PresenzaColumn
        '
        Me.Giorno_PresenzaColumn.Frozen = True
        Me.Giorno_PresenzaColumn.HeaderText = "Giorno"
        Me.Giorno_PresenzaColumn.Name = "Giorno_PresenzaColumn"
        Me.Giorno_PresenzaColumn.ReadOnly = True
        Me.Giorno_PresenzaColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Giorno_PresenzaColumn.Width = 60
        '
        'Cod_Utente_PresenzaColumn
        '
        Me.Cod_Utente_PresenzaColumn.DataPropertyName = "Cod_Utente"
        Me.Cod_Utente_PresenzaColumn.HeaderText = "Utente"
        Me.Cod_Utente_PresenzaColumn.Name = "Cod_Utente_PresenzaColumn"
        Me.Cod_Utente_PresenzaColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Cod_Utente_PresenzaColumn.Visible = False
        Me.Cod_Utente_PresenzaColumn.Width = 80
        '
        'Data_PresenzaColumn
        '
        Me.Data_PresenzaColumn.DataPropertyName = "Data_Presenza"
        Me.Data_PresenzaColumn.HeaderText = "Data"
        Me.Data_PresenzaColumn.Name = "Data_PresenzaColumn"
        Me.Data_PresenzaColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Data_PresenzaColumn.Visible = False
        Me.Data_PresenzaColumn.Width = 80
        '
        'ExtraColumn
        '
        Me.ExtraColumn.DataPropertyName = "Extra"
        Me.ExtraColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.ExtraColumn.HeaderText = "Extra"
        Me.ExtraColumn.Items.AddRange(New Object() {"", "Ferie", "Malattia"})
        Me.ExtraColumn.MinimumWidth = 100
        Me.ExtraColumn.Name = "ExtraColumn"
        Me.ExtraColumn.ReadOnly = True
        '
        'Entrata_MattinaColumn
        '
        Me.Entrata_MattinaColumn.DataPropertyName = "Entrata_Mattina"
        DataGridViewCellStyle2.Format = "t"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Entrata_MattinaColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.Entrata_MattinaColumn.HeaderText = "Entrata Mattina"
        Me.Entrata_MattinaColumn.MinimumWidth = 80
        Me.Entrata_MattinaColumn.Name = "Entrata_MattinaColumn"
        Me.Entrata_MattinaColumn.ReadOnly = True
        Me.Entrata_MattinaColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Entrata_MattinaColumn.Width = 80
        '
        'Uscita_MattinaColumn
        '
        Me.Uscita_MattinaColumn.DataPropertyName = "Uscita_Mattina"
        DataGridViewCellStyle3.Format = "t"
        Me.Uscita_MattinaColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.Uscita_MattinaColumn.HeaderText = "Uscita Mattina"
        Me.Uscita_MattinaColumn.MinimumWidth = 80
        Me.Uscita_MattinaColumn.Name = "Uscita_MattinaColumn"
        Me.Uscita_MattinaColumn.ReadOnly = True
        Me.Uscita_MattinaColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Uscita_MattinaColumn.Width = 80
        '
        'Entrata_PomeriggioColumn
        '
        Me.Entrata_PomeriggioColumn.DataPropertyName = "Entrata_Pomeriggio"
        DataGridViewCellStyle6.Format = "t"
        Me.Entrata_PomeriggioColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.Entrata_PomeriggioColumn.HeaderText = "Entrata Pomeriggio"
        Me.Entrata_PomeriggioColumn.MinimumWidth = 80
        Me.Entrata_PomeriggioColumn.Name = "Entrata_PomeriggioColumn"
        Me.Entrata_PomeriggioColumn.ReadOnly = True
        Me.Entrata_PomeriggioColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Entrata_PomeriggioColumn.Width = 80
        '
        'Uscita_PomeriggioColumn
        '
        Me.Uscita_PomeriggioColumn.DataPropertyName = "Uscita_Pomeriggio"
        DataGridViewCellStyle1.Format = "t"
        Me.Uscita_PomeriggioColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.Uscita_PomeriggioColumn.HeaderText = "Uscita Pomeriggio"
        Me.Uscita_PomeriggioColumn.MinimumWidth = 80
        Me.Uscita_PomeriggioColumn.Name = "Uscita_PomeriggioColumn"
        Me.Uscita_PomeriggioColumn.ReadOnly = True
        Me.Uscita_PomeriggioColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Uscita_PomeriggioColumn.Width = 80
        '
        'Totale_OreColumn
        '
        Me.Totale_OreColumn.HeaderText = "Totale Ore"
        Me.Totale_OreColumn.MinimumWidth = 80
        Me.Totale_OreColumn.Name = "Totale_OreColumn"
        Me.Totale_OreColumn.ReadOnly = True
        Me.Totale_OreColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Totale_OreColumn.Width = 80
        '
        'Straordinari_OrdinariColumn
        '
        Me.Straordinari_OrdinariColumn.HeaderText = "Straordinari Ordinari"
        Me.Straordinari_OrdinariColumn.MinimumWidth = 80
        Me.Straordinari_OrdinariColumn.Name = "Straordinari_OrdinariColumn"
        Me.Straordinari_OrdinariColumn.ReadOnly = True
        Me.Straordinari_OrdinariColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Straordinari_OrdinariColumn.Width = 80
        '
        'Straordinari_FestiviColumn
        '
        Me.Straordinari_FestiviColumn.HeaderText = "Straordinari Festivi"
        Me.Straordinari_FestiviColumn.MinimumWidth = 80
        Me.Straordinari_FestiviColumn.Name = "Straordinari_FestiviColumn"
        Me.Straordinari_FestiviColumn.ReadOnly = True
        Me.Straordinari_FestiviColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Straordinari_FestiviColumn.Width = 80
        '
        'PermessiColumn
        '
        Me.PermessiColumn.HeaderText = "Permessi"
        Me.PermessiColumn.MinimumWidth = 80
        Me.PermessiColumn.Name = "PermessiColumn"
        Me.PermessiColumn.ReadOnly = True
        Me.PermessiColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PermessiColumn.Width = 80
        '
        'SpacePresenzeColumn
        '
        Me.SpacePresenzeColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SpacePresenzeColumn.HeaderText = ""
        Me.SpacePresenzeColumn.MinimumWidth = 2
        Me.SpacePresenzeColumn.Name = "SpacePresenzeColumn"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Controls.Add(Me.Label21)
        Me.Panel3.Controls.Add(Me.Label23)
        Me.Panel3.Controls.Add(Me.Panel7)
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 200)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(408, 26)
        Me.Panel3.TabIndex = 39
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(339, 5)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(54, 13)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "Weekend"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(5, 5)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(52, 13)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "Legenda:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(257, 5)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(41, 13)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "Festivo"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(181, 5)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(30, 13)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "Ferie"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(89, 5)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(44, 13)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Malattia"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Lavender
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Location = New System.Drawing.Point(323, 6)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(12, 12)
        Me.Panel7.TabIndex = 5
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Orange
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Location = New System.Drawing.Point(241, 6)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(12, 12)
        Me.Panel6.TabIndex = 2
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.LightGreen
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Location = New System.Drawing.Point(165, 6)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(12, 12)
        Me.Panel5.TabIndex = 2
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.LightSalmon
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Location = New System.Drawing.Point(73, 6)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(12, 12)
        Me.Panel4.TabIndex = 0
        '
        'PresenzeBindingNavigator
        '
        Me.PresenzeBindingNavigator.AddNewItem = Nothing
        Me.PresenzeBindingNavigator.CountItem = Me.ToolStripLabel11
        Me.PresenzeBindingNavigator.DeleteItem = Nothing
        Me.PresenzeBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.PresenzeBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton37, Me.ToolStripButton38, Me.ToolStripSeparator41, Me.ToolStripTextBox11, Me.ToolStripLabel11, Me.ToolStripSeparator42, Me.ToolStripButton39, Me.ToolStripButton40, Me.ToolStripSeparator43, Me.Nuovo_PresenzaToolStripButton, Me.Modifica_PresenzaToolStripButton, Me.Elimina_PresenzaToolStripButton, Me.Salva_PresenzaToolStripButton, Me.ToolStripSeparator44, Me.Aggiorna_PresenzaToolStripButton, Me.ToolStripSeparator33, Me.PrintPreview_PresenzaToolStripButton, Me.Print_PresenzaToolStripButton})
        Me.PresenzeBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.PresenzeBindingNavigator.MoveFirstItem = Me.ToolStripButton37
        Me.PresenzeBindingNavigator.MoveLastItem = Me.ToolStripButton40
        Me.PresenzeBindingNavigator.MoveNextItem = Me.ToolStripButton39
        Me.PresenzeBindingNavigator.MovePreviousItem = Me.ToolStripButton38
        Me.PresenzeBindingNavigator.Name = "PresenzeBindingNavigator"
        Me.PresenzeBindingNavigator.PositionItem = Me.ToolStripTextBox11
        Me.PresenzeBindingNavigator.Size = New System.Drawing.Size(408, 25)
        Me.PresenzeBindingNavigator.TabIndex = 34
        Me.PresenzeBindingNavigator.Text = "BindingNavigator2"
        '
        'ToolStripLabel11
        '
        Me.ToolStripLabel11.Name = "ToolStripLabel11"
        Me.ToolStripLabel11.Size = New System.Drawing.Size(34, 22)
        Me.ToolStripLabel11.Text = "di {0}"
        Me.ToolStripLabel11.ToolTipText = "Numero totale di elementi"
        '
        'ToolStripButton37
        '
        Me.ToolStripButton37.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton37.Image = CType(resources.GetObject("ToolStripButton37.Image"), System.Drawing.Image)
        Me.ToolStripButton37.Name = "ToolStripButton37"
        Me.ToolStripButton37.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton37.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton37.Text = "Sposta in prima posizione"
        '
        'ToolStripButton38
        '
        Me.ToolStripButton38.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton38.Image = CType(resources.GetObject("ToolStripButton38.Image"), System.Drawing.Image)
        Me.ToolStripButton38.Name = "ToolStripButton38"
        Me.ToolStripButton38.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton38.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton38.Text = "Sposta indietro"
        '
        'ToolStripSeparator41
        '
        Me.ToolStripSeparator41.Name = "ToolStripSeparator41"
        Me.ToolStripSeparator41.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox11
        '
        Me.ToolStripTextBox11.AccessibleName = "Posizione"
        Me.ToolStripTextBox11.AutoSize = False
        Me.ToolStripTextBox11.Name = "ToolStripTextBox11"
        Me.ToolStripTextBox11.Size = New System.Drawing.Size(50, 21)
        Me.ToolStripTextBox11.Text = "0"
        Me.ToolStripTextBox11.ToolTipText = "Posizione corrente"
        '
        'ToolStripSeparator42
        '
        Me.ToolStripSeparator42.Name = "ToolStripSeparator42"
        Me.ToolStripSeparator42.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton39
        '
        Me.ToolStripButton39.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    End Sub

End Class
