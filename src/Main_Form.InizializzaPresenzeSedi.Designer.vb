Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_Form))
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'ToolStripButton39
        '
        Me.ToolStripButton39.Image = CType(resources.GetObject("ToolStripButton39.Image"), System.Drawing.Image)
        Me.ToolStripButton39.Name = "ToolStripButton39"
        Me.ToolStripButton39.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton39.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton39.Text = "Sposta avanti"
        '
        'ToolStripButton40
        '
        Me.ToolStripButton40.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton40.Image = CType(resources.GetObject("ToolStripButton40.Image"), System.Drawing.Image)
        Me.ToolStripButton40.Name = "ToolStripButton40"
        Me.ToolStripButton40.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton40.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton40.Text = "Sposta in ultima posizione"
        '
        'ToolStripSeparator43
        '
        Me.ToolStripSeparator43.Name = "ToolStripSeparator43"
        Me.ToolStripSeparator43.Size = New System.Drawing.Size(6, 25)
        '
        'Nuovo_PresenzaToolStripButton
        '
        Me.Nuovo_PresenzaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Nuovo_PresenzaToolStripButton.Image = CType(resources.GetObject("Nuovo_PresenzaToolStripButton.Image"), System.Drawing.Image)
        Me.Nuovo_PresenzaToolStripButton.Name = "Nuovo_PresenzaToolStripButton"
        Me.Nuovo_PresenzaToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Nuovo_PresenzaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Nuovo_PresenzaToolStripButton.Text = "Timbra Oggi"
        Me.Nuovo_PresenzaToolStripButton.ToolTipText = "Aggiungi Nuovo"
        Me.Nuovo_PresenzaToolStripButton.Visible = False
        '
        'Modifica_PresenzaToolStripButton
        '
        Me.Modifica_PresenzaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Modifica_PresenzaToolStripButton.Image = My.Resources.Resources.Modifica
        Me.Modifica_PresenzaToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Modifica_PresenzaToolStripButton.Name = "Modifica_PresenzaToolStripButton"
        Me.Modifica_PresenzaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Modifica_PresenzaToolStripButton.Text = "Modifica"
        '
        'Elimina_PresenzaToolStripButton
        '
        Me.Elimina_PresenzaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Elimina_PresenzaToolStripButton.Image = CType(resources.GetObject("Elimina_PresenzaToolStripButton.Image"), System.Drawing.Image)
        Me.Elimina_PresenzaToolStripButton.Name = "Elimina_PresenzaToolStripButton"
        Me.Elimina_PresenzaToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Elimina_PresenzaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Elimina_PresenzaToolStripButton.Text = "Elimina"
        '
        'Salva_PresenzaToolStripButton
        '
        Me.Salva_PresenzaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Salva_PresenzaToolStripButton.Image = CType(resources.GetObject("Salva_PresenzaToolStripButton.Image"), System.Drawing.Image)
        Me.Salva_PresenzaToolStripButton.Name = "Salva_PresenzaToolStripButton"
        Me.Salva_PresenzaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Salva_PresenzaToolStripButton.Text = "Salva dati"
        '
        'ToolStripSeparator44
        '
        Me.ToolStripSeparator44.Name = "ToolStripSeparator44"
        Me.ToolStripSeparator44.Size = New System.Drawing.Size(6, 25)
        '
        'Aggiorna_PresenzaToolStripButton
        '
        Me.Aggiorna_PresenzaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Aggiorna_PresenzaToolStripButton.Image = My.Resources.Resources.aggiorna
        Me.Aggiorna_PresenzaToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Aggiorna_PresenzaToolStripButton.Name = "Aggiorna_PresenzaToolStripButton"
        Me.Aggiorna_PresenzaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Aggiorna_PresenzaToolStripButton.Text = "Aggiorna"
        '
        'ToolStripSeparator33
        '
        Me.ToolStripSeparator33.Name = "ToolStripSeparator33"
        Me.ToolStripSeparator33.Size = New System.Drawing.Size(6, 25)
        '
        'PrintPreview_PresenzaToolStripButton
        '
        Me.PrintPreview_PresenzaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintPreview_PresenzaToolStripButton.Image = CType(resources.GetObject("PrintPreview_PresenzaToolStripButton.Image"), System.Drawing.Image)
        Me.PrintPreview_PresenzaToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintPreview_PresenzaToolStripButton.Name = "PrintPreview_PresenzaToolStripButton"
        Me.PrintPreview_PresenzaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PrintPreview_PresenzaToolStripButton.Text = "Anteprima di stampa"
        '
        'Print_PresenzaToolStripButton
        '
        Me.Print_PresenzaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Print_PresenzaToolStripButton.Image = CType(resources.GetObject("Print_PresenzaToolStripButton.Image"), System.Drawing.Image)
        Me.Print_PresenzaToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.Print_PresenzaToolStripButton.Name = "Print_PresenzaToolStripButton"
        Me.Print_PresenzaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Print_PresenzaToolStripButton.Text = "Stampa"
        '
        'Lavori_PresenzeDataGridView
        '
        Me.Lavori_PresenzeDataGridView.AllowUserToAddRows = False
        Me.Lavori_PresenzeDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.Lavori_PresenzeDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle16
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lavori_PresenzeDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.Lavori_PresenzeDataGridView.ColumnHeadersHeight = 31
        Me.Lavori_PresenzeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Lavori_PresenzeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID_Lavoro_PresenzaColumn, Me.Cod_Utente_Lavoro_PresenzaColumn, Me.Data_Lavoro_PresenzaColumn, Me.Nome_Lavoro_PresenzaColumn, Me.Descrizione_Lavoro_PresenzaColumn, Me.Cod_Attivita_Lavoro_PresenzaColumn, Me.Tempo_Lavoro_PresenzaColumn})
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Lavori_PresenzeDataGridView.DefaultCellStyle = DataGridViewCellStyle26
        Me.Lavori_PresenzeDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lavori_PresenzeDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.Lavori_PresenzeDataGridView.ReadOnly = True
        Me.Lavori_PresenzeDataGridView.Location = New System.Drawing.Point(0, 52)
        Me.Lavori_PresenzeDataGridView.Name = "Lavori_PresenzeDataGridView"
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle63.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle63.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle63.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle63.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle63.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lavori_PresenzeDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle63
        Me.Lavori_PresenzeDataGridView.RowHeadersWidth = 31
        DataGridViewCellStyle64.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.Lavori_PresenzeDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle64
        Me.Lavori_PresenzeDataGridView.Size = New System.Drawing.Size(408, 91)
        Me.Lavori_PresenzeDataGridView.TabIndex = 35
        '
        'ID_Lavoro_PresenzaColumn
        '
        Me.ID_Lavoro_PresenzaColumn.DataPropertyName = "ID_Lavoro"
        Me.ID_Lavoro_PresenzaColumn.HeaderText = "ID"
        Me.ID_Lavoro_PresenzaColumn.Name = "ID_Lavoro_PresenzaColumn"
        Me.ID_Lavoro_PresenzaColumn.Visible = False
        '
        'Cod_Utente_Lavoro_PresenzaColumn
        '
        Me.Cod_Utente_Lavoro_PresenzaColumn.DataPropertyName = "Cod_Utente"
        Me.Cod_Utente_Lavoro_PresenzaColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.Cod_Utente_Lavoro_PresenzaColumn.HeaderText = "Utente"
        Me.Cod_Utente_Lavoro_PresenzaColumn.MinimumWidth = 200
        Me.Cod_Utente_Lavoro_PresenzaColumn.Name = "Cod_Utente_Lavoro_PresenzaColumn"
        Me.Cod_Utente_Lavoro_PresenzaColumn.Visible = False
        Me.Cod_Utente_Lavoro_PresenzaColumn.Width = 200
        '
        'Data_Lavoro_PresenzaColumn
        '
        Me.Data_Lavoro_PresenzaColumn.DataPropertyName = "Data_Lavoro"
        Me.Data_Lavoro_PresenzaColumn.HeaderText = "Data Lavoro"
        Me.Data_Lavoro_PresenzaColumn.Name = "Data_Lavoro_PresenzaColumn"
        Me.Data_Lavoro_PresenzaColumn.Visible = False
        '
        'Nome_Lavoro_PresenzaColumn
        '
        Me.Nome_Lavoro_PresenzaColumn.DataPropertyName = "Nome_Lavoro"
        Me.Nome_Lavoro_PresenzaColumn.HeaderText = "Nome Lavoro"
        Me.Nome_Lavoro_PresenzaColumn.MinimumWidth = 500
        Me.Nome_Lavoro_PresenzaColumn.Name = "Nome_Lavoro_PresenzaColumn"
        Me.Nome_Lavoro_PresenzaColumn.Width = 500
        '
        'Descrizione_Lavoro_PresenzaColumn
        '
        Me.Descrizione_Lavoro_PresenzaColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Descrizione_Lavoro_PresenzaColumn.DataPropertyName = "Descrizione_Lavoro"
        Me.Descrizione_Lavoro_PresenzaColumn.HeaderText = "Descrizione Lavoro"
        Me.Descrizione_Lavoro_PresenzaColumn.MinimumWidth = 400
        Me.Descrizione_Lavoro_PresenzaColumn.Name = "Descrizione_Lavoro_PresenzaColumn"
        '
        'Cod_Attivita_Lavoro_PresenzaColumn
        '
        Me.Cod_Attivita_Lavoro_PresenzaColumn.DataPropertyName = "Cod_Attivita"
        Me.Cod_Attivita_Lavoro_PresenzaColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.Cod_Attivita_Lavoro_PresenzaColumn.HeaderText = "Nome Attivita"
        Me.Cod_Attivita_Lavoro_PresenzaColumn.MinimumWidth = 500
        Me.Cod_Attivita_Lavoro_PresenzaColumn.Name = "Cod_Attivita_Lavoro_PresenzaColumn"
        Me.Cod_Attivita_Lavoro_PresenzaColumn.Width = 500
        '
        'Tempo_Lavoro_PresenzaColumn
        '
        Me.Tempo_Lavoro_PresenzaColumn.DataPropertyName = "Tempo_Lavoro"
        DataGridViewCellStyle54.Format = "t"
        Me.Tempo_Lavoro_PresenzaColumn.DefaultCellStyle = DataGridViewCellStyle54
        Me.Tempo_Lavoro_PresenzaColumn.HeaderText = "Tempo Speso"
        Me.Tempo_Lavoro_PresenzaColumn.MinimumWidth = 80
        Me.Tempo_Lavoro_PresenzaColumn.Name = "Tempo_Lavoro_PresenzaColumn"
        Me.Tempo_Lavoro_PresenzaColumn.Width = 80
        '
        'Lavori_PresenzeBindingNavigator
        '
        Me.Lavori_PresenzeBindingNavigator.AddNewItem = Nothing
        Me.Lavori_PresenzeBindingNavigator.CountItem = Me.Lavori_Presenze05ToolStripLabel
        Me.Lavori_PresenzeBindingNavigator.DeleteItem = Nothing
        Me.Lavori_PresenzeBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Lavori_PresenzeBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Lavori_Presenze01ToolStripButton, Me.Lavori_Presenze02ToolStripButton, Me.Lavori_Presenze03ToolStripSeparator, Me.Lavori_Presenze04ToolStripTextBox, Me.Lavori_Presenze05ToolStripLabel, Me.Lavori_Presenze06ToolStripSeparator, Me.Lavori_Presenze07ToolStripButton, Me.Lavori_Presenze08ToolStripButton, Me.Lavori_Presenze09ToolStripSeparator, Me.Nuovo_Lavoro_PresenzeToolStripButton, Me.Modifica_Lavoro_PresenzeToolStripButton, Me.Elimina_Lavoro_PresenzeToolStripButton, Me.Salva_Lavoro_PresenzeToolStripButton, Me.ToolStripSeparator48, Me.Aggiorna_Lavoro_PresenzeToolStripButton})
        Me.Lavori_PresenzeBindingNavigator.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.Lavori_PresenzeBindingNavigator.Location = New System.Drawing.Point(0, 27)
        Me.Lavori_PresenzeBindingNavigator.MoveFirstItem = Me.Lavori_Presenze01ToolStripButton
        Me.Lavori_PresenzeBindingNavigator.MoveLastItem = Me.Lavori_Presenze08ToolStripButton
        Me.Lavori_PresenzeBindingNavigator.MoveNextItem = Me.Lavori_Presenze07ToolStripButton
        Me.Lavori_PresenzeBindingNavigator.MovePreviousItem = Me.Lavori_Presenze02ToolStripButton
        Me.Lavori_PresenzeBindingNavigator.Name = "Lavori_PresenzeBindingNavigator"
        Me.Lavori_PresenzeBindingNavigator.PositionItem = Me.Lavori_Presenze04ToolStripTextBox
        Me.Lavori_PresenzeBindingNavigator.Size = New System.Drawing.Size(408, 25)
        Me.Lavori_PresenzeBindingNavigator.TabIndex = 36
        Me.Lavori_PresenzeBindingNavigator.Text = "BindingNavigator2"
        '
        'Lavori_Presenze05ToolStripLabel
        '
        Me.Lavori_Presenze05ToolStripLabel.Name = "Lavori_Presenze05ToolStripLabel"
        Me.Lavori_Presenze05ToolStripLabel.Size = New System.Drawing.Size(34, 22)
        Me.Lavori_Presenze05ToolStripLabel.Text = "di {0}"
        Me.Lavori_Presenze05ToolStripLabel.ToolTipText = "Numero totale di elementi"
        '
        'Lavori_Presenze01ToolStripButton
        '
        Me.Lavori_Presenze01ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Lavori_Presenze01ToolStripButton.Image = CType(resources.GetObject("Lavori_Presenze01ToolStripButton.Image"), System.Drawing.Image)
        Me.Lavori_Presenze01ToolStripButton.Name = "Lavori_Presenze01ToolStripButton"
        Me.Lavori_Presenze01ToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Lavori_Presenze01ToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Lavori_Presenze01ToolStripButton.Text = "Sposta in prima posizione"
        '
        'Lavori_Presenze02ToolStripButton
        '
        Me.Lavori_Presenze02ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Lavori_Presenze02ToolStripButton.Image = CType(resources.GetObject("Lavori_Presenze02ToolStripButton.Image"), System.Drawing.Image)
        Me.Lavori_Presenze02ToolStripButton.Name = "Lavori_Presenze02ToolStripButton"
        Me.Lavori_Presenze02ToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Lavori_Presenze02ToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Lavori_Presenze02ToolStripButton.Text = "Sposta indietro"
        '
        'Lavori_Presenze03ToolStripSeparator
        '
        Me.Lavori_Presenze03ToolStripSeparator.Name = "Lavori_Presenze03ToolStripSeparator"
        Me.Lavori_Presenze03ToolStripSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'Lavori_Presenze04ToolStripTextBox
        '
        Me.Lavori_Presenze04ToolStripTextBox.AccessibleName = "Posizione"
        Me.Lavori_Presenze04ToolStripTextBox.AutoSize = False
        Me.Lavori_Presenze04ToolStripTextBox.Name = "Lavori_Presenze04ToolStripTextBox"
        Me.Lavori_Presenze04ToolStripTextBox.Size = New System.Drawing.Size(50, 21)
        Me.Lavori_Presenze04ToolStripTextBox.Text = "0"
        Me.Lavori_Presenze04ToolStripTextBox.ToolTipText = "Posizione corrente"
        '
        'Lavori_Presenze06ToolStripSeparator
        '
        Me.Lavori_Presenze06ToolStripSeparator.Name = "Lavori_Presenze06ToolStripSeparator"
        Me.Lavori_Presenze06ToolStripSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'Lavori_Presenze07ToolStripButton
        '
        Me.Lavori_Presenze07ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Lavori_Presenze07ToolStripButton.Image = CType(resources.GetObject("Lavori_Presenze07ToolStripButton.Image"), System.Drawing.Image)
        Me.Lavori_Presenze07ToolStripButton.Name = "Lavori_Presenze07ToolStripButton"
        Me.Lavori_Presenze07ToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Lavori_Presenze07ToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Lavori_Presenze07ToolStripButton.Text = "Sposta avanti"
        '
        'Lavori_Presenze08ToolStripButton
        '
        Me.Lavori_Presenze08ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Lavori_Presenze08ToolStripButton.Image = CType(resources.GetObject("Lavori_Presenze08ToolStripButton.Image"), System.Drawing.Image)
        Me.Lavori_Presenze08ToolStripButton.Name = "Lavori_Presenze08ToolStripButton"
        Me.Lavori_Presenze08ToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Lavori_Presenze08ToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Lavori_Presenze08ToolStripButton.Text = "Sposta in ultima posizione"
        '
        'Lavori_Presenze09ToolStripSeparator
        '
        Me.Lavori_Presenze09ToolStripSeparator.Name = "Lavori_Presenze09ToolStripSeparator"
        Me.Lavori_Presenze09ToolStripSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'Nuovo_Lavoro_PresenzeToolStripButton
        '
        Me.Nuovo_Lavoro_PresenzeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Nuovo_Lavoro_PresenzeToolStripButton.Image = CType(resources.GetObject("Nuovo_Lavoro_PresenzeToolStripButton.Image"), System.Drawing.Image)
        Me.Nuovo_Lavoro_PresenzeToolStripButton.Name = "Nuovo_Lavoro_PresenzeToolStripButton"
        Me.Nuovo_Lavoro_PresenzeToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Nuovo_Lavoro_PresenzeToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Nuovo_Lavoro_PresenzeToolStripButton.Text = "Aggiungi nuovo"
        Me.Nuovo_Lavoro_PresenzeToolStripButton.Visible = False
        '
        'Modifica_Lavoro_PresenzeToolStripButton
        '
        Me.Modifica_Lavoro_PresenzeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Modifica_Lavoro_PresenzeToolStripButton.Image = My.Resources.Resources.Modifica
        Me.Modifica_Lavoro_PresenzeToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Modifica_Lavoro_PresenzeToolStripButton.Name = "Modifica_Lavoro_PresenzeToolStripButton"
        Me.Modifica_Lavoro_PresenzeToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Modifica_Lavoro_PresenzeToolStripButton.Text = "Modifica"
        Me.Modifica_Lavoro_PresenzeToolStripButton.Visible = False
        '
        'Elimina_Lavoro_PresenzeToolStripButton
        '
        Me.Elimina_Lavoro_PresenzeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Elimina_Lavoro_PresenzeToolStripButton.Image = CType(resources.GetObject("Elimina_Lavoro_PresenzeToolStripButton.Image"), System.Drawing.Image)
        Me.Elimina_Lavoro_PresenzeToolStripButton.Name = "Elimina_Lavoro_PresenzeToolStripButton"
        Me.Elimina_Lavoro_PresenzeToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Elimina_Lavoro_PresenzeToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Elimina_Lavoro_PresenzeToolStripButton.Text = "Elimina"
        Me.Elimina_Lavoro_PresenzeToolStripButton.Visible = False
        '
        'Salva_Lavoro_PresenzeToolStripButton
        '
        Me.Salva_Lavoro_PresenzeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Salva_Lavoro_PresenzeToolStripButton.Image = CType(resources.GetObject("Salva_Lavoro_PresenzeToolStripButton.Image"), System.Drawing.Image)
        Me.Salva_Lavoro_PresenzeToolStripButton.Name = "Salva_Lavoro_PresenzeToolStripButton"
        Me.Salva_Lavoro_PresenzeToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Salva_Lavoro_PresenzeToolStripButton.Text = "Salva dati"
        Me.Salva_Lavoro_PresenzeToolStripButton.Visible = False
        '
        'ToolStripSeparator48
        '
        Me.ToolStripSeparator48.Name = "ToolStripSeparator48"
        Me.ToolStripSeparator48.Size = New System.Drawing.Size(6, 25)
        Me.ToolStripSeparator48.Visible = False
        '
        'Aggiorna_Lavoro_PresenzeToolStripButton
        '
        Me.Aggiorna_Lavoro_PresenzeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Aggiorna_Lavoro_PresenzeToolStripButton.Image = My.Resources.Resources.aggiorna
        Me.Aggiorna_Lavoro_PresenzeToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Aggiorna_Lavoro_PresenzeToolStripButton.Name = "Aggiorna_Lavoro_PresenzeToolStripButton"
        Me.Aggiorna_Lavoro_PresenzeToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Aggiorna_Lavoro_PresenzeToolStripButton.Text = "Aggiorna"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.Info
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.ToolStrip2)
        Me.Panel8.Controls.Add(Me.Label25)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(408, 27)
        Me.Panel8.TabIndex = 37
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LavoriPresenzaToolStripLabel, Me.Resize_Lavori_PresenzeToolStripButton})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(406, 25)
        Me.ToolStrip2.TabIndex = 1
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'LavoriPresenzaToolStripLabel
        '
        Me.LavoriPresenzaToolStripLabel.Name = "LavoriPresenzaToolStripLabel"
        Me.LavoriPresenzaToolStripLabel.Size = New System.Drawing.Size(120, 22)
        Me.LavoriPresenzaToolStripLabel.Text = "  Lavori svolti nel giorno"
        '
        'Resize_Lavori_PresenzeToolStripButton
        '
        Me.Resize_Lavori_PresenzeToolStripButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Resize_Lavori_PresenzeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Resize_Lavori_PresenzeToolStripButton.Image = CType(resources.GetObject("Resize_Lavori_PresenzeToolStripButton.Image"), System.Drawing.Image)
        Me.Resize_Lavori_PresenzeToolStripButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Resize_Lavori_PresenzeToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Resize_Lavori_PresenzeToolStripButton.Name = "Resize_Lavori_PresenzeToolStripButton"
        Me.Resize_Lavori_PresenzeToolStripButton.Size = New System.Drawing.Size(23, 22)
        '
        'Label25
        '
        Me.Label25.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(4, 2)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(0, 16)
        Me.Label25.TabIndex = 0
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SED_TabPage
        '
        Me.SED_TabPage.Controls.Add(Me.Scheda_SediSplitContainer)
        Me.SED_TabPage.Location = New System.Drawing.Point(4, 28)
        Me.SED_TabPage.Name = "SED_TabPage"
        Me.SED_TabPage.Size = New System.Drawing.Size(408, 373)
        Me.SED_TabPage.TabIndex = 4
        Me.SED_TabPage.Text = "Sedi"
        Me.SED_TabPage.UseVisualStyleBackColor = True
        '
        'Scheda_SediSplitContainer
        '
        Me.Scheda_SediSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Scheda_SediSplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.Scheda_SediSplitContainer.Name = "Scheda_SediSplitContainer"
        Me.Scheda_SediSplitContainer.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'Scheda_SediSplitContainer.Panel1
        '
        Me.Scheda_SediSplitContainer.Panel1.Controls.Add(Me.SediDataGridView)
        Me.Scheda_SediSplitContainer.Panel1.Controls.Add(Me.SediBindingNavigator)
        Me.Scheda_SediSplitContainer.Panel1MinSize = 150
        '
        'Scheda_SediSplitContainer.Panel2
        '
        Me.Scheda_SediSplitContainer.Panel2.Controls.Add(Me.UtentiSedeDataGridView)
        Me.Scheda_SediSplitContainer.Panel2.Controls.Add(Me.UtentiSedeBindingNavigator)
        Me.Scheda_SediSplitContainer.Panel2.Controls.Add(Me.Panel9)
        Me.Scheda_SediSplitContainer.Panel2MinSize = 27
        Me.Scheda_SediSplitContainer.Size = New System.Drawing.Size(408, 373)
        Me.Scheda_SediSplitContainer.SplitterDistance = 199
        Me.Scheda_SediSplitContainer.TabIndex = 27
        '
        'SediDataGridView
        '
        Me.SediDataGridView.AllowUserToAddRows = False
        Me.SediDataGridView.AllowUserToDeleteRows = False
        Me.SediDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.SediDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle17
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle55.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle55.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle55.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle55.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle55.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SediDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle55
        Me.SediDataGridView.ColumnHeadersHeight = 31
        Me.SediDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.SediDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID_SedeColumn, Me.Nome_SedeColumn, Me.Indirizzo_SedeColumn, Me.Comune_SedeColumn, Me.Provincia_SedeColumn})
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle56.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle56.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle56.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle56.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle56.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SediDataGridView.DefaultCellStyle = DataGridViewCellStyle56
        Me.SediDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SediDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.SediDataGridView.ReadOnly = True
        Me.SediDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.SediDataGridView.Name = "SediDataGridView"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SediDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.SediDataGridView.RowHeadersWidth = 31
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.SediDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.SediDataGridView.Size = New System.Drawing.Size(408, 174)
        Me.SediDataGridView.TabIndex = 0
        '
        'ID_SedeColumn
        '
        Me.ID_SedeColumn.DataPropertyName = "ID_Sede"
        Me.ID_SedeColumn.FillWeight = 32.92496!
        Me.ID_SedeColumn.HeaderText = "ID"
        Me.ID_SedeColumn.Name = "ID_SedeColumn"
        Me.ID_SedeColumn.Visible = False
        '
        'Nome_SedeColumn
        '
        Me.Nome_SedeColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Nome_SedeColumn.DataPropertyName = "Nome_Sede"
        Me.Nome_SedeColumn.FillWeight = 70.67413!
        Me.Nome_SedeColumn.HeaderText = "Nome"
        Me.Nome_SedeColumn.MinimumWidth = 200
        Me.Nome_SedeColumn.Name = "Nome_SedeColumn"
        Me.Nome_SedeColumn.ReadOnly = True
        '
        'Indirizzo_SedeColumn
        '
        Me.Indirizzo_SedeColumn.DataPropertyName = "Indirizzo_Sede"
        Me.Indirizzo_SedeColumn.FillWeight = 107.2609!
        Me.Indirizzo_SedeColumn.HeaderText = "Indirizzo"
        Me.Indirizzo_SedeColumn.MinimumWidth = 200
        Me.Indirizzo_SedeColumn.Name = "Indirizzo_SedeColumn"
        Me.Indirizzo_SedeColumn.Width = 300
        '
        'Comune_SedeColumn
        '
        Me.Comune_SedeColumn.DataPropertyName = "Comune_Sede"
        Me.Comune_SedeColumn.FillWeight = 129.9773!
        Me.Comune_SedeColumn.HeaderText = "Comune"
        Me.Comune_SedeColumn.MinimumWidth = 100
        Me.Comune_SedeColumn.Name = "Comune_SedeColumn"
        '
        'Provincia_SedeColumn
        '
        Me.Provincia_SedeColumn.DataPropertyName = "Sigla_Provincia_Sede"
        Me.Provincia_SedeColumn.FillWeight = 159.1627!
        Me.Provincia_SedeColumn.HeaderText = "Provincia"
        Me.Provincia_SedeColumn.MinimumWidth = 100
        Me.Provincia_SedeColumn.Name = "Provincia_SedeColumn"
        Me.Provincia_SedeColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Provincia_SedeColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'SediBindingNavigator
        '
        Me.SediBindingNavigator.AddNewItem = Nothing
        Me.SediBindingNavigator.CountItem = Me.ToolStripLabel7
        Me.SediBindingNavigator.DeleteItem = Nothing
        Me.SediBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.SediBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton41, Me.ToolStripButton42, Me.ToolStripSeparator25, Me.ToolStripTextBox7, Me.ToolStripLabel7, Me.ToolStripSeparator26, Me.ToolStripButton43, Me.ToolStripButton44, Me.ToolStripSeparator27, Me.Nuovo_SedeToolStripButton, Me.Modifica_SedeToolStripButton, Me.Elimina_SedeToolStripButton, Me.Salva_SedeToolStripButton, Me.ToolStripSeparator28, Me.Aggiorna_SedeToolStripButton})
        Me.SediBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.SediBindingNavigator.MoveFirstItem = Me.ToolStripButton41
        Me.SediBindingNavigator.MoveLastItem = Me.ToolStripButton44
        Me.SediBindingNavigator.MoveNextItem = Me.ToolStripButton43
        Me.SediBindingNavigator.MovePreviousItem = Me.ToolStripButton42
        Me.SediBindingNavigator.Name = "SediBindingNavigator"
        Me.SediBindingNavigator.PositionItem = Me.ToolStripTextBox7
        Me.SediBindingNavigator.Size = New System.Drawing.Size(408, 25)
        Me.SediBindingNavigator.TabIndex = 26
        Me.SediBindingNavigator.Text = "BindingNavigator2"
        '
        'ToolStripLabel7
        '
        Me.ToolStripLabel7.Name = "ToolStripLabel7"
        Me.ToolStripLabel7.Size = New System.Drawing.Size(34, 22)
        Me.ToolStripLabel7.Text = "di {0}"
        Me.ToolStripLabel7.ToolTipText = "Numero totale di elementi"
        '
        'ToolStripButton41
        '
        Me.ToolStripButton41.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton41.Image = CType(resources.GetObject("ToolStripButton41.Image"), System.Drawing.Image)
        Me.ToolStripButton41.Name = "ToolStripButton41"
        Me.ToolStripButton41.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton41.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton41.Text = "Sposta in prima posizione"
        '
        'ToolStripButton42
        '
        Me.ToolStripButton42.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton42.Image = CType(resources.GetObject("ToolStripButton42.Image"), System.Drawing.Image)
        Me.ToolStripButton42.Name = "ToolStripButton42"
        Me.ToolStripButton42.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton42.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton42.Text = "Sposta indietro"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox7
        '
        Me.ToolStripTextBox7.AccessibleName = "Posizione"
        Me.ToolStripTextBox7.AutoSize = False
        Me.ToolStripTextBox7.Name = "ToolStripTextBox7"
        Me.ToolStripTextBox7.Size = New System.Drawing.Size(50, 21)
        Me.ToolStripTextBox7.Text = "0"
        Me.ToolStripTextBox7.ToolTipText = "Posizione corrente"
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton43
        '
        Me.ToolStripButton43.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton43.Image = CType(resources.GetObject("ToolStripButton43.Image"), System.Drawing.Image)
        Me.ToolStripButton43.Name = "ToolStripButton43"
        Me.ToolStripButton43.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton43.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton43.Text = "Sposta avanti"
        '
        'ToolStripButton44
        '
        Me.ToolStripButton44.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton44.Image = CType(resources.GetObject("ToolStripButton44.Image"), System.Drawing.Image)
        Me.ToolStripButton44.Name = "ToolStripButton44"
        Me.ToolStripButton44.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton44.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton44.Text = "Sposta in ultima posizione"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(6, 25)
        '
        'Nuovo_SedeToolStripButton
        '
        Me.Nuovo_SedeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Nuovo_SedeToolStripButton.Image = CType(resources.GetObject("Nuovo_SedeToolStripButton.Image"), System.Drawing.Image)
        Me.Nuovo_SedeToolStripButton.Name = "Nuovo_SedeToolStripButton"
        Me.Nuovo_SedeToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Nuovo_SedeToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Nuovo_SedeToolStripButton.Text = "Aggiungi nuovo"
        '
        'Modifica_SedeToolStripButton
        '
        Me.Modifica_SedeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Modifica_SedeToolStripButton.Image = My.Resources.Resources.Modifica
        Me.Modifica_SedeToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Modifica_SedeToolStripButton.Name = "Modifica_SedeToolStripButton"
        Me.Modifica_SedeToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Modifica_SedeToolStripButton.Text = "Modifica"
        '
        'Elimina_SedeToolStripButton
        '
        Me.Elimina_SedeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Elimina_SedeToolStripButton.Image = CType(resources.GetObject("Elimina_SedeToolStripButton.Image"), System.Drawing.Image)
        Me.Elimina_SedeToolStripButton.Name = "Elimina_SedeToolStripButton"
        Me.Elimina_SedeToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Elimina_SedeToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Elimina_SedeToolStripButton.Text = "Elimina"
        '
        'Salva_SedeToolStripButton
        '
        Me.Salva_SedeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Salva_SedeToolStripButton.Image = CType(resources.GetObject("Salva_SedeToolStripButton.Image"), System.Drawing.Image)
        Me.Salva_SedeToolStripButton.Name = "Salva_SedeToolStripButton"
        Me.Salva_SedeToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Salva_SedeToolStripButton.Text = "Salva dati"
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(6, 25)
        '
        'Aggiorna_SedeToolStripButton
        '
        Me.Aggiorna_SedeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Aggiorna_SedeToolStripButton.Image = My.Resources.Resources.aggiorna
        Me.Aggiorna_SedeToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Aggiorna_SedeToolStripButton.Name = "Aggiorna_SedeToolStripButton"
        Me.Aggiorna_SedeToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Aggiorna_SedeToolStripButton.Text = "Aggiorna"
        '
        'UtentiSedeDataGridView
        '
        Me.UtentiSedeDataGridView.AllowUserToAddRows = False
        Me.UtentiSedeDataGridView.AllowUserToDeleteRows = False
        Me.UtentiSedeDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.UtentiSedeDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.UtentiSedeDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.UtentiSedeDataGridView.ColumnHeadersHeight = 31
        Me.UtentiSedeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.UtentiSedeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.Cod_Qualifica_UtenteSedeColumn, Me.Cod_Sede_UtenteSedeColumn, Me.Cod_Autorizzazione_UtenteSedeColumn, Me.DataGridViewTextBoxColumn7})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.UtentiSedeDataGridView.DefaultCellStyle = DataGridViewCellStyle5
        Me.UtentiSedeDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UtentiSedeDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.UtentiSedeDataGridView.ReadOnly = True
        Me.UtentiSedeDataGridView.Location = New System.Drawing.Point(0, 52)
        Me.UtentiSedeDataGridView.Name = "UtentiSedeDataGridView"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.UtentiSedeDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.UtentiSedeDataGridView.RowHeadersWidth = 31
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.UtentiSedeDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle7
        Me.UtentiSedeDataGridView.Size = New System.Drawing.Size(408, 118)
        Me.UtentiSedeDataGridView.TabIndex = 39
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID_Utente"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Matricola_Utente"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Matricola"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Nome_Utente"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Cognome_Utente"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Cognome"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Username_Utente"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Username"
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 150
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Password_Utente"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Password"
        Me.DataGridViewTextBoxColumn6.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        Me.DataGridViewTextBoxColumn6.Width = 150
        '
        'Cod_Qualifica_UtenteSedeColumn
        '
        Me.Cod_Qualifica_UtenteSedeColumn.DataPropertyName = "Cod_Qualifica_Utente"
        Me.Cod_Qualifica_UtenteSedeColumn.HeaderText = "Qualifica"
        Me.Cod_Qualifica_UtenteSedeColumn.MinimumWidth = 200
        Me.Cod_Qualifica_UtenteSedeColumn.Name = "Cod_Qualifica_UtenteSedeColumn"
        Me.Cod_Qualifica_UtenteSedeColumn.Width = 400
        '
        'Cod_Sede_UtenteSedeColumn
        '
        Me.Cod_Sede_UtenteSedeColumn.DataPropertyName = "Cod_Sede_Utente"
        Me.Cod_Sede_UtenteSedeColumn.HeaderText = "Sede"
        Me.Cod_Sede_UtenteSedeColumn.MinimumWidth = 100
        Me.Cod_Sede_UtenteSedeColumn.Name = "Cod_Sede_UtenteSedeColumn"
        Me.Cod_Sede_UtenteSedeColumn.Visible = False
        Me.Cod_Sede_UtenteSedeColumn.Width = 250
        '
        'Cod_Autorizzazione_UtenteSedeColumn
        '
        Me.Cod_Autorizzazione_UtenteSedeColumn.DataPropertyName = "Cod_Autorizzazione_Utente"
        Me.Cod_Autorizzazione_UtenteSedeColumn.HeaderText = "Autorizzazione"
        Me.Cod_Autorizzazione_UtenteSedeColumn.MinimumWidth = 100
        Me.Cod_Autorizzazione_UtenteSedeColumn.Name = "Cod_Autorizzazione_UtenteSedeColumn"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Ore_Lavorative_Utente"
        DataGridViewCellStyle8.Format = "t"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn7.HeaderText = "Ore Lavorative"
        Me.DataGridViewTextBoxColumn7.MinimumWidth = 80
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'UtentiSedeBindingNavigator
        '
        Me.UtentiSedeBindingNavigator.AddNewItem = Nothing
        Me.UtentiSedeBindingNavigator.CountItem = Me.ToolStripLabel16
        Me.UtentiSedeBindingNavigator.DeleteItem = Nothing
        Me.UtentiSedeBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.UtentiSedeBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton59, Me.ToolStripButton60, Me.ToolStripSeparator55, Me.ToolStripTextBox13, Me.ToolStripLabel16, Me.ToolStripSeparator56, Me.ToolStripButton61, Me.ToolStripButton62, Me.ToolStripSeparator57, Me.ToolStripButton63, Me.ToolStripButton64, Me.ToolStripButton65, Me.ToolStripButton66, Me.ToolStripSeparator58, Me.ToolStripButton67})
        Me.UtentiSedeBindingNavigator.Location = New System.Drawing.Point(0, 27)
        Me.UtentiSedeBindingNavigator.MoveFirstItem = Me.ToolStripButton59
        Me.UtentiSedeBindingNavigator.MoveLastItem = Me.ToolStripButton62
        Me.UtentiSedeBindingNavigator.MoveNextItem = Me.ToolStripButton61
        Me.UtentiSedeBindingNavigator.MovePreviousItem = Me.ToolStripButton60
        Me.UtentiSedeBindingNavigator.Name = "UtentiSedeBindingNavigator"
        Me.UtentiSedeBindingNavigator.PositionItem = Me.ToolStripTextBox13
        Me.UtentiSedeBindingNavigator.Size = New System.Drawing.Size(408, 25)
        Me.UtentiSedeBindingNavigator.TabIndex = 41
        Me.UtentiSedeBindingNavigator.Text = "BindingNavigator2"
        '
        'ToolStripLabel16
        '
        Me.ToolStripLabel16.Name = "ToolStripLabel16"
        Me.ToolStripLabel16.Size = New System.Drawing.Size(34, 22)
        Me.ToolStripLabel16.Text = "di {0}"
        Me.ToolStripLabel16.ToolTipText = "Numero totale di elementi"
        '
        'ToolStripButton59
        '
        Me.ToolStripButton59.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton59.Image = CType(resources.GetObject("ToolStripButton59.Image"), System.Drawing.Image)
        Me.ToolStripButton59.Name = "ToolStripButton59"
        Me.ToolStripButton59.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton59.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton59.Text = "Sposta in prima posizione"
        '
        'ToolStripButton60
        '
        Me.ToolStripButton60.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton60.Image = CType(resources.GetObject("ToolStripButton60.Image"), System.Drawing.Image)
        Me.ToolStripButton60.Name = "ToolStripButton60"
        Me.ToolStripButton60.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton60.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton60.Text = "Sposta indietro"
        '
        'ToolStripSeparator55
        '
        Me.ToolStripSeparator55.Name = "ToolStripSeparator55"
        Me.ToolStripSeparator55.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox13
        '
        Me.ToolStripTextBox13.AccessibleName = "Posizione"
        Me.ToolStripTextBox13.AutoSize = False
        Me.ToolStripTextBox13.Name = "ToolStripTextBox13"
        Me.ToolStripTextBox13.Size = New System.Drawing.Size(50, 21)
        Me.ToolStripTextBox13.Text = "0"
        Me.ToolStripTextBox13.ToolTipText = "Posizione corrente"
        '
        'ToolStripSeparator56
        '
        Me.ToolStripSeparator56.Name = "ToolStripSeparator56"
        Me.ToolStripSeparator56.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton61
        '
        Me.ToolStripButton61.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton61.Image = CType(resources.GetObject("ToolStripButton61.Image"), System.Drawing.Image)
        Me.ToolStripButton61.Name = "ToolStripButton61"
        Me.ToolStripButton61.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton61.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton61.Text = "Sposta avanti"
        '
        'ToolStripButton62
        '
        Me.ToolStripButton62.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton62.Image = CType(resources.GetObject("ToolStripButton62.Image"), System.Drawing.Image)
        Me.ToolStripButton62.Name = "ToolStripButton62"
        Me.ToolStripButton62.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton62.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton62.Text = "Sposta in ultima posizione"
        '
        'ToolStripSeparator57
        '
        Me.ToolStripSeparator57.Name = "ToolStripSeparator57"
        Me.ToolStripSeparator57.Size = New System.Drawing.Size(6, 25)
        Me.ToolStripSeparator57.Visible = False
        '
        'ToolStripButton63
        '
        Me.ToolStripButton63.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton63.Image = CType(resources.GetObject("ToolStripButton63.Image"), System.Drawing.Image)
        Me.ToolStripButton63.Name = "ToolStripButton63"
        Me.ToolStripButton63.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton63.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton63.Text = "Aggiungi nuovo"
        Me.ToolStripButton63.Visible = False
        '
        'ToolStripButton64
        '
        Me.ToolStripButton64.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton64.Image = My.Resources.Resources.Modifica
        Me.ToolStripButton64.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton64.Name = "ToolStripButton64"
        Me.ToolStripButton64.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton64.Text = "Modifica"
        Me.ToolStripButton64.Visible = False
        '
        'ToolStripButton65
        '
        Me.ToolStripButton65.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton65.Image = CType(resources.GetObject("ToolStripButton65.Image"), System.Drawing.Image)
        Me.ToolStripButton65.Name = "ToolStripButton65"
        Me.ToolStripButton65.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton65.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton65.Text = "Elimina"
        Me.ToolStripButton65.Visible = False
        '
        'ToolStripButton66
        '
        Me.ToolStripButton66.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton66.Image = CType(resources.GetObject("ToolStripButton66.Image"), System.Drawing.Image)
        Me.ToolStripButton66.Name = "ToolStripButton66"
        Me.ToolStripButton66.Size = New System.Drawing.Size(23, 22)
    End Sub

End Class
