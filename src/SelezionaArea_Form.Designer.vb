<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelezionaArea_Form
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
    'Non modificarla usando l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SelezionaArea_Form))
        Me.Main_BodySplitContainer = New System.Windows.Forms.SplitContainer
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ClientiXpTaskBox = New XpTaskBox.XpTaskBox
        Me.Area_AttivitaCheckBox = New System.Windows.Forms.CheckBox
        Me.Filtro_ClienteComboBox = New System.Windows.Forms.ComboBox
        Me.Cliente_AttivitaLabel = New System.Windows.Forms.Label
        Me.AreeDataGridView = New System.Windows.Forms.DataGridView
        Me.ID_AreaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Sigla_AreaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nome_AreaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Cod_Cliente_AreaColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.AreeBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox4 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.Nuovo_AreaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Modifica_AreaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Elimina_AreaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Salva_AreaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.Aggiorna_AreaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Titolo_Panel = New System.Windows.Forms.Panel
        Me.Titolo_SchedaLabel = New System.Windows.Forms.Label
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Cancel = New System.Windows.Forms.Button
        Me.OK = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Main_BodySplitContainer.Panel1.SuspendLayout()
        Me.Main_BodySplitContainer.Panel2.SuspendLayout()
        Me.Main_BodySplitContainer.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ClientiXpTaskBox.SuspendLayout()
        CType(Me.AreeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AreeBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AreeBindingNavigator.SuspendLayout()
        Me.Titolo_Panel.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Main_BodySplitContainer
        '
        Me.Main_BodySplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Main_BodySplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.Main_BodySplitContainer.IsSplitterFixed = True
        Me.Main_BodySplitContainer.Location = New System.Drawing.Point(0, 26)
        Me.Main_BodySplitContainer.Name = "Main_BodySplitContainer"
        '
        'Main_BodySplitContainer.Panel1
        '
        Me.Main_BodySplitContainer.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Main_BodySplitContainer.Panel1.Controls.Add(Me.Panel1)
        '
        'Main_BodySplitContainer.Panel2
        '
        Me.Main_BodySplitContainer.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Main_BodySplitContainer.Panel2.Controls.Add(Me.Panel2)
        Me.Main_BodySplitContainer.Size = New System.Drawing.Size(632, 291)
        Me.Main_BodySplitContainer.SplitterDistance = 210
        Me.Main_BodySplitContainer.TabIndex = 13
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.Controls.Add(Me.ClientiXpTaskBox)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(4, 0, 4, 4)
        Me.Panel1.Size = New System.Drawing.Size(210, 291)
        Me.Panel1.TabIndex = 14
        '
        'ClientiXpTaskBox
        '
        Me.ClientiXpTaskBox.BackColor = System.Drawing.Color.Transparent
        Me.ClientiXpTaskBox.Controls.Add(Me.Area_AttivitaCheckBox)
        Me.ClientiXpTaskBox.Controls.Add(Me.Filtro_ClienteComboBox)
        Me.ClientiXpTaskBox.Controls.Add(Me.Cliente_AttivitaLabel)
        Me.ClientiXpTaskBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.ClientiXpTaskBox.Intestazione = "Clienti"
        Me.ClientiXpTaskBox.Location = New System.Drawing.Point(4, 0)
        Me.ClientiXpTaskBox.Name = "ClientiXpTaskBox"
        Me.ClientiXpTaskBox.Size = New System.Drawing.Size(202, 130)
        Me.ClientiXpTaskBox.TabIndex = 9
        Me.ClientiXpTaskBox.Tema = XpTaskBox.TemiStile.Office2003
        '
        'Area_AttivitaCheckBox
        '
        Me.Area_AttivitaCheckBox.AutoSize = True
        Me.Area_AttivitaCheckBox.Location = New System.Drawing.Point(13, 50)
        Me.Area_AttivitaCheckBox.Name = "Area_AttivitaCheckBox"
        Me.Area_AttivitaCheckBox.Size = New System.Drawing.Size(86, 17)
        Me.Area_AttivitaCheckBox.TabIndex = 62
        Me.Area_AttivitaCheckBox.Text = "Tutte i clienti"
        Me.Area_AttivitaCheckBox.UseVisualStyleBackColor = True
        '
        'Filtro_ClienteComboBox
        '
        Me.Filtro_ClienteComboBox.FormattingEnabled = True
        Me.Filtro_ClienteComboBox.Location = New System.Drawing.Point(12, 93)
        Me.Filtro_ClienteComboBox.Name = "Filtro_ClienteComboBox"
        Me.Filtro_ClienteComboBox.Size = New System.Drawing.Size(154, 21)
        Me.Filtro_ClienteComboBox.TabIndex = 60
        '
        'Cliente_AttivitaLabel
        '
        Me.Cliente_AttivitaLabel.AutoSize = True
        Me.Cliente_AttivitaLabel.Location = New System.Drawing.Point(10, 77)
        Me.Cliente_AttivitaLabel.Name = "Cliente_AttivitaLabel"
        Me.Cliente_AttivitaLabel.Size = New System.Drawing.Size(42, 13)
        Me.Cliente_AttivitaLabel.TabIndex = 58
        Me.Cliente_AttivitaLabel.Text = "Cliente:"
        '
        'AreeDataGridView
        '
        Me.AreeDataGridView.AllowUserToAddRows = False
        Me.AreeDataGridView.AllowUserToDeleteRows = False
        Me.AreeDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.AreeDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AreeDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.AreeDataGridView.ColumnHeadersHeight = 31
        Me.AreeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.AreeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID_AreaColumn, Me.Sigla_AreaColumn, Me.Nome_AreaColumn, Me.Cod_Cliente_AreaColumn})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AreeDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.AreeDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AreeDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.AreeDataGridView.ReadOnly = True
        Me.AreeDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.AreeDataGridView.Name = "AreeDataGridView"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AreeDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.AreeDataGridView.RowHeadersWidth = 31
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.AreeDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.AreeDataGridView.Size = New System.Drawing.Size(416, 264)
        Me.AreeDataGridView.TabIndex = 31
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
        Me.Cod_Cliente_AreaColumn.MinimumWidth = 200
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
        Me.AreeBindingNavigator.Size = New System.Drawing.Size(416, 25)
        Me.AreeBindingNavigator.TabIndex = 32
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
        Me.Nuovo_AreaToolStripButton.Size = New System.Drawing.Size(23, 20)
        Me.Nuovo_AreaToolStripButton.Text = "Aggiungi nuovo"
        Me.Nuovo_AreaToolStripButton.Visible = False
        '
        'Modifica_AreaToolStripButton
        '
        Me.Modifica_AreaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Modifica_AreaToolStripButton.Image = My.Resources.Resources.Modifica
        Me.Modifica_AreaToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Modifica_AreaToolStripButton.Name = "Modifica_AreaToolStripButton"
        Me.Modifica_AreaToolStripButton.Size = New System.Drawing.Size(23, 20)
        Me.Modifica_AreaToolStripButton.Text = "Modifica"
        Me.Modifica_AreaToolStripButton.Visible = False
        '
        'Elimina_AreaToolStripButton
        '
        Me.Elimina_AreaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Elimina_AreaToolStripButton.Image = CType(resources.GetObject("Elimina_AreaToolStripButton.Image"), System.Drawing.Image)
        Me.Elimina_AreaToolStripButton.Name = "Elimina_AreaToolStripButton"
        Me.Elimina_AreaToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Elimina_AreaToolStripButton.Size = New System.Drawing.Size(23, 20)
        Me.Elimina_AreaToolStripButton.Text = "Elimina"
        Me.Elimina_AreaToolStripButton.Visible = False
        '
        'Salva_AreaToolStripButton
        '
        Me.Salva_AreaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Salva_AreaToolStripButton.Image = CType(resources.GetObject("Salva_AreaToolStripButton.Image"), System.Drawing.Image)
        Me.Salva_AreaToolStripButton.Name = "Salva_AreaToolStripButton"
        Me.Salva_AreaToolStripButton.Size = New System.Drawing.Size(23, 20)
        Me.Salva_AreaToolStripButton.Text = "Salva dati"
        Me.Salva_AreaToolStripButton.Visible = False
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(6, 25)
        Me.ToolStripSeparator16.Visible = False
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
        'Titolo_Panel
        '
        Me.Titolo_Panel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Titolo_Panel.Controls.Add(Me.Titolo_SchedaLabel)
        Me.Titolo_Panel.Dock = System.Windows.Forms.DockStyle.Top
        Me.Titolo_Panel.Location = New System.Drawing.Point(0, 0)
        Me.Titolo_Panel.Name = "Titolo_Panel"
        Me.Titolo_Panel.Size = New System.Drawing.Size(632, 26)
        Me.Titolo_Panel.TabIndex = 44
        '
        'Titolo_SchedaLabel
        '
        Me.Titolo_SchedaLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Titolo_SchedaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titolo_SchedaLabel.ForeColor = System.Drawing.Color.Black
        Me.Titolo_SchedaLabel.Location = New System.Drawing.Point(4, 3)
        Me.Titolo_SchedaLabel.Name = "Titolo_SchedaLabel"
        Me.Titolo_SchedaLabel.Size = New System.Drawing.Size(616, 22)
        Me.Titolo_SchedaLabel.TabIndex = 0
        Me.Titolo_SchedaLabel.Text = "Titolo"
        Me.Titolo_SchedaLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 317)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(632, 36)
        Me.TableLayoutPanel1.TabIndex = 45
        '
        'Cancel
        '
        Me.Cancel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Image = My.Resources.Resources.cancel
        Me.Cancel.Location = New System.Drawing.Point(319, 5)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(94, 26)
        Me.Cancel.TabIndex = 10
        Me.Cancel.Text = "&Annulla"
        Me.Cancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'OK
        '
        Me.OK.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.OK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OK.Image = My.Resources.Resources.Ok
        Me.OK.Location = New System.Drawing.Point(219, 5)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(94, 26)
        Me.OK.TabIndex = 9
        Me.OK.Text = "&OK"
        Me.OK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OK.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.AreeDataGridView)
        Me.Panel2.Controls.Add(Me.AreeBindingNavigator)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(418, 291)
        Me.Panel2.TabIndex = 33
        '
        'SelezionaArea_Form
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(632, 353)
        Me.Controls.Add(Me.Main_BodySplitContainer)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Titolo_Panel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SelezionaArea_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Seleziona Area"
        Me.Main_BodySplitContainer.Panel1.ResumeLayout(False)
        Me.Main_BodySplitContainer.Panel2.ResumeLayout(False)
        Me.Main_BodySplitContainer.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ClientiXpTaskBox.ResumeLayout(False)
        Me.ClientiXpTaskBox.PerformLayout()
        CType(Me.AreeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AreeBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AreeBindingNavigator.ResumeLayout(False)
        Me.AreeBindingNavigator.PerformLayout()
        Me.Titolo_Panel.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Main_BodySplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ClientiXpTaskBox As XpTaskBox.XpTaskBox
    Friend WithEvents Area_AttivitaCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Filtro_ClienteComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cliente_AttivitaLabel As System.Windows.Forms.Label
    Friend WithEvents Titolo_Panel As System.Windows.Forms.Panel
    Friend WithEvents Titolo_SchedaLabel As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents AreeDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ID_AreaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sigla_AreaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nome_AreaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cod_Cliente_AreaColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents AreeBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton13 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton14 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox4 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton15 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton16 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Nuovo_AreaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Modifica_AreaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Elimina_AreaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Salva_AreaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Aggiorna_AreaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
End Class
