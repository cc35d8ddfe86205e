<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelezionaAttivita_Form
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SelezionaAttivita_Form))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.AttivitaXpTaskBox = New XpTaskBox.XpTaskBox()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.Chiuse_AttivitaRadioButton = New System.Windows.Forms.RadioButton()
        Me.Sospese_AttivitaRadioButton = New System.Windows.Forms.RadioButton()
        Me.InCorso_AttivitaRadioButton = New System.Windows.Forms.RadioButton()
        Me.Tutte_AttivitaRadioButton = New System.Windows.Forms.RadioButton()
        Me.AreaSviluppoXpTaskBox = New XpTaskBox.XpTaskBox()
        Me.Area_AttivitaCheckBox = New System.Windows.Forms.CheckBox()
        Me.Area_AttivitaComboBox = New System.Windows.Forms.ComboBox()
        Me.Cliente_AttivitaComboBox = New System.Windows.Forms.ComboBox()
        Me.Cliente_AttivitaLabel = New System.Windows.Forms.Label()
        Me.Area_AttivitaLabel = New System.Windows.Forms.Label()
        Me.CalendarioTemporaleXpTaskBox = New XpTaskBox.XpTaskBox()
        Me.Filtro_AnnoLabel = New System.Windows.Forms.Label()
        Me.Filtro_MeseLabel = New System.Windows.Forms.Label()
        Me.Filtro_AnnoNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Tutto_CalendarioCheckBox = New System.Windows.Forms.CheckBox()
        Me.Filtro_MeseComboBox = New System.Windows.Forms.ComboBox()
        Me.RicercaXpTaskBox = New XpTaskBox.XpTaskBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.RicercaTextBox = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.AttivitaDataGridView = New System.Windows.Forms.DataGridView()
        Me.ID_AttivitaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Data_AttivitaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nome_AttivitaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cod_Area_AttivitaColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Descrizione_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Accetta_AttivitaColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Ngg_Stimati_AttivitaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Stato_AttivitaColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.File_Proposta_AttivitaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AttivitaBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel8 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton25 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton26 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox8 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator30 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton27 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton28 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator31 = New System.Windows.Forms.ToolStripSeparator()
        Me.Nuovo_AttivitaToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Modifica_AttivitaToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Elimina_AttivitaToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Salva_AttivitaToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator32 = New System.Windows.Forms.ToolStripSeparator()
        Me.Aggiorna_AttivitaToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator34 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintPreview_AttivitaToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Print_AttivitaToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Cancel = New System.Windows.Forms.Button()
        Me.OK = New System.Windows.Forms.Button()
        Me.Titolo_Panel = New System.Windows.Forms.Panel()
        Me.Titolo_SchedaLabel = New System.Windows.Forms.Label()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.AttivitaXpTaskBox.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.AreaSviluppoXpTaskBox.SuspendLayout()
        Me.CalendarioTemporaleXpTaskBox.SuspendLayout()
        CType(Me.Filtro_AnnoNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RicercaXpTaskBox.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.AttivitaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AttivitaBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AttivitaBindingNavigator.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Titolo_Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 26)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel2)
        Me.SplitContainer1.Size = New System.Drawing.Size(632, 391)
        Me.SplitContainer1.SplitterDistance = 210
        Me.SplitContainer1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.Controls.Add(Me.AttivitaXpTaskBox)
        Me.Panel1.Controls.Add(Me.AreaSviluppoXpTaskBox)
        Me.Panel1.Controls.Add(Me.CalendarioTemporaleXpTaskBox)
        Me.Panel1.Controls.Add(Me.RicercaXpTaskBox)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(4, 0, 4, 4)
        Me.Panel1.Size = New System.Drawing.Size(210, 391)
        Me.Panel1.TabIndex = 15
        '
        'AttivitaXpTaskBox
        '
        Me.AttivitaXpTaskBox.BackColor = System.Drawing.Color.Transparent
        Me.AttivitaXpTaskBox.Controls.Add(Me.TableLayoutPanel9)
        Me.AttivitaXpTaskBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.AttivitaXpTaskBox.Intestazione = "Attività"
        Me.AttivitaXpTaskBox.Location = New System.Drawing.Point(4, 440)
        Me.AttivitaXpTaskBox.Name = "AttivitaXpTaskBox"
        Me.AttivitaXpTaskBox.Size = New System.Drawing.Size(186, 168)
        Me.AttivitaXpTaskBox.TabIndex = 10
        Me.AttivitaXpTaskBox.Tema = XpTaskBox.TemiStile.Granite
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 1
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.Chiuse_AttivitaRadioButton, 0, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.Sospese_AttivitaRadioButton, 0, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.InCorso_AttivitaRadioButton, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.Tutte_AttivitaRadioButton, 0, 0)
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(12, 46)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 4
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(164, 115)
        Me.TableLayoutPanel9.TabIndex = 0
        '
        'Chiuse_AttivitaRadioButton
        '
        Me.Chiuse_AttivitaRadioButton.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Chiuse_AttivitaRadioButton.AutoSize = True
        Me.Chiuse_AttivitaRadioButton.Location = New System.Drawing.Point(3, 91)
        Me.Chiuse_AttivitaRadioButton.Name = "Chiuse_AttivitaRadioButton"
        Me.Chiuse_AttivitaRadioButton.Size = New System.Drawing.Size(57, 17)
        Me.Chiuse_AttivitaRadioButton.TabIndex = 27
        Me.Chiuse_AttivitaRadioButton.TabStop = True
        Me.Chiuse_AttivitaRadioButton.Text = "Chiuse"
        Me.Chiuse_AttivitaRadioButton.UseVisualStyleBackColor = True
        '
        'Sospese_AttivitaRadioButton
        '
        Me.Sospese_AttivitaRadioButton.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Sospese_AttivitaRadioButton.AutoSize = True
        Me.Sospese_AttivitaRadioButton.Location = New System.Drawing.Point(3, 61)
        Me.Sospese_AttivitaRadioButton.Name = "Sospese_AttivitaRadioButton"
        Me.Sospese_AttivitaRadioButton.Size = New System.Drawing.Size(66, 17)
        Me.Sospese_AttivitaRadioButton.TabIndex = 26
        Me.Sospese_AttivitaRadioButton.TabStop = True
        Me.Sospese_AttivitaRadioButton.Text = "Sospese"
        Me.Sospese_AttivitaRadioButton.UseVisualStyleBackColor = True
        '
        'InCorso_AttivitaRadioButton
        '
        Me.InCorso_AttivitaRadioButton.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.InCorso_AttivitaRadioButton.AutoSize = True
        Me.InCorso_AttivitaRadioButton.Location = New System.Drawing.Point(3, 33)
        Me.InCorso_AttivitaRadioButton.Name = "InCorso_AttivitaRadioButton"
        Me.InCorso_AttivitaRadioButton.Size = New System.Drawing.Size(64, 17)
        Me.InCorso_AttivitaRadioButton.TabIndex = 25
        Me.InCorso_AttivitaRadioButton.TabStop = True
        Me.InCorso_AttivitaRadioButton.Text = "In Corso"
        Me.InCorso_AttivitaRadioButton.UseVisualStyleBackColor = True
        '
        'Tutte_AttivitaRadioButton
        '
        Me.Tutte_AttivitaRadioButton.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Tutte_AttivitaRadioButton.AutoSize = True
        Me.Tutte_AttivitaRadioButton.Location = New System.Drawing.Point(3, 5)
        Me.Tutte_AttivitaRadioButton.Name = "Tutte_AttivitaRadioButton"
        Me.Tutte_AttivitaRadioButton.Size = New System.Drawing.Size(50, 17)
        Me.Tutte_AttivitaRadioButton.TabIndex = 28
        Me.Tutte_AttivitaRadioButton.TabStop = True
        Me.Tutte_AttivitaRadioButton.Text = "Tutte"
        Me.Tutte_AttivitaRadioButton.UseVisualStyleBackColor = True
        '
        'AreaSviluppoXpTaskBox
        '
        Me.AreaSviluppoXpTaskBox.BackColor = System.Drawing.Color.Transparent
        Me.AreaSviluppoXpTaskBox.Controls.Add(Me.Area_AttivitaCheckBox)
        Me.AreaSviluppoXpTaskBox.Controls.Add(Me.Area_AttivitaComboBox)
        Me.AreaSviluppoXpTaskBox.Controls.Add(Me.Cliente_AttivitaComboBox)
        Me.AreaSviluppoXpTaskBox.Controls.Add(Me.Cliente_AttivitaLabel)
        Me.AreaSviluppoXpTaskBox.Controls.Add(Me.Area_AttivitaLabel)
        Me.AreaSviluppoXpTaskBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.AreaSviluppoXpTaskBox.Intestazione = "Area di sviluppo"
        Me.AreaSviluppoXpTaskBox.Location = New System.Drawing.Point(4, 270)
        Me.AreaSviluppoXpTaskBox.Name = "AreaSviluppoXpTaskBox"
        Me.AreaSviluppoXpTaskBox.Size = New System.Drawing.Size(186, 170)
        Me.AreaSviluppoXpTaskBox.TabIndex = 9
        Me.AreaSviluppoXpTaskBox.Tema = XpTaskBox.TemiStile.Granite
        '
        'Area_AttivitaCheckBox
        '
        Me.Area_AttivitaCheckBox.AutoSize = True
        Me.Area_AttivitaCheckBox.Location = New System.Drawing.Point(13, 50)
        Me.Area_AttivitaCheckBox.Name = "Area_AttivitaCheckBox"
        Me.Area_AttivitaCheckBox.Size = New System.Drawing.Size(86, 17)
        Me.Area_AttivitaCheckBox.TabIndex = 62
        Me.Area_AttivitaCheckBox.Text = "Tutte le aree"
        Me.Area_AttivitaCheckBox.UseVisualStyleBackColor = True
        '
        'Area_AttivitaComboBox
        '
        Me.Area_AttivitaComboBox.FormattingEnabled = True
        Me.Area_AttivitaComboBox.Location = New System.Drawing.Point(12, 137)
        Me.Area_AttivitaComboBox.Name = "Area_AttivitaComboBox"
        Me.Area_AttivitaComboBox.Size = New System.Drawing.Size(154, 21)
        Me.Area_AttivitaComboBox.TabIndex = 61
        '
        'Cliente_AttivitaComboBox
        '
        Me.Cliente_AttivitaComboBox.FormattingEnabled = True
        Me.Cliente_AttivitaComboBox.Location = New System.Drawing.Point(12, 93)
        Me.Cliente_AttivitaComboBox.Name = "Cliente_AttivitaComboBox"
        Me.Cliente_AttivitaComboBox.Size = New System.Drawing.Size(154, 21)
        Me.Cliente_AttivitaComboBox.TabIndex = 60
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
        'Area_AttivitaLabel
        '
        Me.Area_AttivitaLabel.AutoSize = True
        Me.Area_AttivitaLabel.Location = New System.Drawing.Point(10, 121)
        Me.Area_AttivitaLabel.Name = "Area_AttivitaLabel"
        Me.Area_AttivitaLabel.Size = New System.Drawing.Size(32, 13)
        Me.Area_AttivitaLabel.TabIndex = 59
        Me.Area_AttivitaLabel.Text = "Area:"
        '
        'CalendarioTemporaleXpTaskBox
        '
        Me.CalendarioTemporaleXpTaskBox.BackColor = System.Drawing.Color.Transparent
        Me.CalendarioTemporaleXpTaskBox.Controls.Add(Me.Filtro_AnnoLabel)
        Me.CalendarioTemporaleXpTaskBox.Controls.Add(Me.Filtro_MeseLabel)
        Me.CalendarioTemporaleXpTaskBox.Controls.Add(Me.Filtro_AnnoNumericUpDown)
        Me.CalendarioTemporaleXpTaskBox.Controls.Add(Me.Tutto_CalendarioCheckBox)
        Me.CalendarioTemporaleXpTaskBox.Controls.Add(Me.Filtro_MeseComboBox)
        Me.CalendarioTemporaleXpTaskBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.CalendarioTemporaleXpTaskBox.Intestazione = "Periodo calendario"
        Me.CalendarioTemporaleXpTaskBox.Location = New System.Drawing.Point(4, 100)
        Me.CalendarioTemporaleXpTaskBox.Name = "CalendarioTemporaleXpTaskBox"
        Me.CalendarioTemporaleXpTaskBox.Size = New System.Drawing.Size(186, 170)
        Me.CalendarioTemporaleXpTaskBox.TabIndex = 8
        Me.CalendarioTemporaleXpTaskBox.Tema = XpTaskBox.TemiStile.Granite
        '
        'Filtro_AnnoLabel
        '
        Me.Filtro_AnnoLabel.AutoSize = True
        Me.Filtro_AnnoLabel.Location = New System.Drawing.Point(10, 76)
        Me.Filtro_AnnoLabel.Name = "Filtro_AnnoLabel"
        Me.Filtro_AnnoLabel.Size = New System.Drawing.Size(35, 13)
        Me.Filtro_AnnoLabel.TabIndex = 32
        Me.Filtro_AnnoLabel.Text = "Anno:"
        '
        'Filtro_MeseLabel
        '
        Me.Filtro_MeseLabel.AutoSize = True
        Me.Filtro_MeseLabel.Location = New System.Drawing.Point(10, 119)
        Me.Filtro_MeseLabel.Name = "Filtro_MeseLabel"
        Me.Filtro_MeseLabel.Size = New System.Drawing.Size(36, 13)
        Me.Filtro_MeseLabel.TabIndex = 33
        Me.Filtro_MeseLabel.Text = "Mese:"
        '
        'Filtro_AnnoNumericUpDown
        '
        Me.Filtro_AnnoNumericUpDown.Location = New System.Drawing.Point(13, 92)
        Me.Filtro_AnnoNumericUpDown.Maximum = New Decimal(New Integer() {2200, 0, 0, 0})
        Me.Filtro_AnnoNumericUpDown.Minimum = New Decimal(New Integer() {1980, 0, 0, 0})
        Me.Filtro_AnnoNumericUpDown.Name = "Filtro_AnnoNumericUpDown"
        Me.Filtro_AnnoNumericUpDown.Size = New System.Drawing.Size(100, 20)
        Me.Filtro_AnnoNumericUpDown.TabIndex = 30
        Me.Filtro_AnnoNumericUpDown.Value = New Decimal(New Integer() {1980, 0, 0, 0})
        '
        'Tutto_CalendarioCheckBox
        '
        Me.Tutto_CalendarioCheckBox.AutoSize = True
        Me.Tutto_CalendarioCheckBox.Location = New System.Drawing.Point(13, 50)
        Me.Tutto_CalendarioCheckBox.Name = "Tutto_CalendarioCheckBox"
        Me.Tutto_CalendarioCheckBox.Size = New System.Drawing.Size(103, 17)
        Me.Tutto_CalendarioCheckBox.TabIndex = 34
        Me.Tutto_CalendarioCheckBox.Text = "Tutto calendario"
        Me.Tutto_CalendarioCheckBox.UseVisualStyleBackColor = True
        '
        'Filtro_MeseComboBox
        '
        Me.Filtro_MeseComboBox.FormattingEnabled = True
        Me.Filtro_MeseComboBox.Items.AddRange(New Object() {"Tutti", "Gennaio", "Febbraio", "Marzo", "Aprile", "Maggio", "Giugno", "Luglio", "Agosto", "Settembre", "Ottobre", "Novembre", "Dicembre"})
        Me.Filtro_MeseComboBox.Location = New System.Drawing.Point(13, 135)
        Me.Filtro_MeseComboBox.Name = "Filtro_MeseComboBox"
        Me.Filtro_MeseComboBox.Size = New System.Drawing.Size(100, 21)
        Me.Filtro_MeseComboBox.TabIndex = 31
        '
        'RicercaXpTaskBox
        '
        Me.RicercaXpTaskBox.BackColor = System.Drawing.Color.Transparent
        Me.RicercaXpTaskBox.Controls.Add(Me.Label16)
        Me.RicercaXpTaskBox.Controls.Add(Me.RicercaTextBox)
        Me.RicercaXpTaskBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.RicercaXpTaskBox.Intestazione = "Ricerca"
        Me.RicercaXpTaskBox.Location = New System.Drawing.Point(4, 0)
        Me.RicercaXpTaskBox.Name = "RicercaXpTaskBox"
        Me.RicercaXpTaskBox.Size = New System.Drawing.Size(186, 100)
        Me.RicercaXpTaskBox.TabIndex = 13
        Me.RicercaXpTaskBox.Tema = XpTaskBox.TemiStile.Granite
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(9, 51)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(38, 13)
        Me.Label16.TabIndex = 40
        Me.Label16.Text = "Nome:"
        '
        'RicercaTextBox
        '
        Me.RicercaTextBox.Location = New System.Drawing.Point(12, 67)
        Me.RicercaTextBox.Name = "RicercaTextBox"
        Me.RicercaTextBox.Size = New System.Drawing.Size(150, 20)
        Me.RicercaTextBox.TabIndex = 38
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.AttivitaDataGridView)
        Me.Panel2.Controls.Add(Me.AttivitaBindingNavigator)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(418, 391)
        Me.Panel2.TabIndex = 0
        '
        'AttivitaDataGridView
        '
        Me.AttivitaDataGridView.AllowUserToAddRows = False
        Me.AttivitaDataGridView.AllowUserToDeleteRows = False
        Me.AttivitaDataGridView.AllowUserToOrderColumns = True
        Me.AttivitaDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.AttivitaDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AttivitaDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.AttivitaDataGridView.ColumnHeadersHeight = 31
        Me.AttivitaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.AttivitaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID_AttivitaColumn, Me.Data_AttivitaColumn, Me.Nome_AttivitaColumn, Me.Cod_Area_AttivitaColumn, Me.Descrizione_Column, Me.Accetta_AttivitaColumn, Me.Ngg_Stimati_AttivitaColumn, Me.Stato_AttivitaColumn, Me.File_Proposta_AttivitaColumn})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AttivitaDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.AttivitaDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AttivitaDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.AttivitaDataGridView.ReadOnly = True
        Me.AttivitaDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.AttivitaDataGridView.Name = "AttivitaDataGridView"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AttivitaDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.AttivitaDataGridView.RowHeadersWidth = 31
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.AttivitaDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.AttivitaDataGridView.Size = New System.Drawing.Size(416, 364)
        Me.AttivitaDataGridView.TabIndex = 33
        '
        'ID_AttivitaColumn
        '
        Me.ID_AttivitaColumn.DataPropertyName = "ID_Attivita"
        Me.ID_AttivitaColumn.HeaderText = "ID"
        Me.ID_AttivitaColumn.Name = "ID_AttivitaColumn"
        Me.ID_AttivitaColumn.Visible = False
        '
        'Data_AttivitaColumn
        '
        Me.Data_AttivitaColumn.DataPropertyName = "Data_Attivita"
        DataGridViewCellStyle6.Format = "d"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Data_AttivitaColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.Data_AttivitaColumn.HeaderText = "Data"
        Me.Data_AttivitaColumn.MinimumWidth = 100
        Me.Data_AttivitaColumn.Name = "Data_AttivitaColumn"
        Me.Data_AttivitaColumn.ReadOnly = True
        Me.Data_AttivitaColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Nome_AttivitaColumn
        '
        Me.Nome_AttivitaColumn.DataPropertyName = "Nome_Attivita"
        Me.Nome_AttivitaColumn.HeaderText = "Nome"
        Me.Nome_AttivitaColumn.MinimumWidth = 200
        Me.Nome_AttivitaColumn.Name = "Nome_AttivitaColumn"
        Me.Nome_AttivitaColumn.Width = 500
        '
        'Cod_Area_AttivitaColumn
        '
        Me.Cod_Area_AttivitaColumn.DataPropertyName = "Cod_Area"
        Me.Cod_Area_AttivitaColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.Cod_Area_AttivitaColumn.HeaderText = "Area"
        Me.Cod_Area_AttivitaColumn.MinimumWidth = 100
        Me.Cod_Area_AttivitaColumn.Name = "Cod_Area_AttivitaColumn"
        Me.Cod_Area_AttivitaColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Descrizione_Column
        '
        Me.Descrizione_Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Descrizione_Column.DataPropertyName = "Descrizione_Attivita"
        Me.Descrizione_Column.HeaderText = "Descrizione"
        Me.Descrizione_Column.MinimumWidth = 200
        Me.Descrizione_Column.Name = "Descrizione_Column"
        '
        'Accetta_AttivitaColumn
        '
        Me.Accetta_AttivitaColumn.DataPropertyName = "Accetta_Attivita"
        Me.Accetta_AttivitaColumn.HeaderText = "Accetta"
        Me.Accetta_AttivitaColumn.MinimumWidth = 80
        Me.Accetta_AttivitaColumn.Name = "Accetta_AttivitaColumn"
        Me.Accetta_AttivitaColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Accetta_AttivitaColumn.Width = 80
        '
        'Ngg_Stimati_AttivitaColumn
        '
        Me.Ngg_Stimati_AttivitaColumn.DataPropertyName = "Ngg_Stimati_Attivita"
        Me.Ngg_Stimati_AttivitaColumn.HeaderText = "Giorni Stimati"
        Me.Ngg_Stimati_AttivitaColumn.MinimumWidth = 100
        Me.Ngg_Stimati_AttivitaColumn.Name = "Ngg_Stimati_AttivitaColumn"
        Me.Ngg_Stimati_AttivitaColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Stato_AttivitaColumn
        '
        Me.Stato_AttivitaColumn.DataPropertyName = "Stato_Attivita"
        Me.Stato_AttivitaColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.Stato_AttivitaColumn.HeaderText = "Stato"
        Me.Stato_AttivitaColumn.Items.AddRange(New Object() {"In Corso", "Sospesa", "Chiusa"})
        Me.Stato_AttivitaColumn.MinimumWidth = 120
        Me.Stato_AttivitaColumn.Name = "Stato_AttivitaColumn"
        Me.Stato_AttivitaColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Stato_AttivitaColumn.Width = 120
        '
        'File_Proposta_AttivitaColumn
        '
        Me.File_Proposta_AttivitaColumn.DataPropertyName = "File_Proposta"
        Me.File_Proposta_AttivitaColumn.HeaderText = "File Proposta"
        Me.File_Proposta_AttivitaColumn.MinimumWidth = 200
        Me.File_Proposta_AttivitaColumn.Name = "File_Proposta_AttivitaColumn"
        Me.File_Proposta_AttivitaColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.File_Proposta_AttivitaColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.File_Proposta_AttivitaColumn.Visible = False
        Me.File_Proposta_AttivitaColumn.Width = 300
        '
        'AttivitaBindingNavigator
        '
        Me.AttivitaBindingNavigator.AddNewItem = Nothing
        Me.AttivitaBindingNavigator.CountItem = Me.ToolStripLabel8
        Me.AttivitaBindingNavigator.DeleteItem = Nothing
        Me.AttivitaBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.AttivitaBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton25, Me.ToolStripButton26, Me.ToolStripSeparator29, Me.ToolStripTextBox8, Me.ToolStripLabel8, Me.ToolStripSeparator30, Me.ToolStripButton27, Me.ToolStripButton28, Me.ToolStripSeparator31, Me.Nuovo_AttivitaToolStripButton, Me.Modifica_AttivitaToolStripButton, Me.Elimina_AttivitaToolStripButton, Me.Salva_AttivitaToolStripButton, Me.ToolStripSeparator32, Me.Aggiorna_AttivitaToolStripButton, Me.ToolStripSeparator34, Me.PrintPreview_AttivitaToolStripButton, Me.Print_AttivitaToolStripButton})
        Me.AttivitaBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.AttivitaBindingNavigator.MoveFirstItem = Me.ToolStripButton25
        Me.AttivitaBindingNavigator.MoveLastItem = Me.ToolStripButton28
        Me.AttivitaBindingNavigator.MoveNextItem = Me.ToolStripButton27
        Me.AttivitaBindingNavigator.MovePreviousItem = Me.ToolStripButton26
        Me.AttivitaBindingNavigator.Name = "AttivitaBindingNavigator"
        Me.AttivitaBindingNavigator.PositionItem = Me.ToolStripTextBox8
        Me.AttivitaBindingNavigator.Size = New System.Drawing.Size(416, 25)
        Me.AttivitaBindingNavigator.TabIndex = 34
        Me.AttivitaBindingNavigator.Text = "BindingNavigator2"
        '
        'ToolStripLabel8
        '
        Me.ToolStripLabel8.Name = "ToolStripLabel8"
        Me.ToolStripLabel8.Size = New System.Drawing.Size(34, 22)
        Me.ToolStripLabel8.Text = "di {0}"
        Me.ToolStripLabel8.ToolTipText = "Numero totale di elementi"
        '
        'ToolStripButton25
        '
        Me.ToolStripButton25.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton25.Image = CType(resources.GetObject("ToolStripButton25.Image"), System.Drawing.Image)
        Me.ToolStripButton25.Name = "ToolStripButton25"
        Me.ToolStripButton25.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton25.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton25.Text = "Sposta in prima posizione"
        '
        'ToolStripButton26
        '
        Me.ToolStripButton26.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton26.Image = CType(resources.GetObject("ToolStripButton26.Image"), System.Drawing.Image)
        Me.ToolStripButton26.Name = "ToolStripButton26"
        Me.ToolStripButton26.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton26.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton26.Text = "Sposta indietro"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox8
        '
        Me.ToolStripTextBox8.AccessibleName = "Posizione"
        Me.ToolStripTextBox8.AutoSize = False
        Me.ToolStripTextBox8.Name = "ToolStripTextBox8"
        Me.ToolStripTextBox8.Size = New System.Drawing.Size(50, 21)
        Me.ToolStripTextBox8.Text = "0"
        Me.ToolStripTextBox8.ToolTipText = "Posizione corrente"
        '
        'ToolStripSeparator30
        '
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        Me.ToolStripSeparator30.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton27
        '
        Me.ToolStripButton27.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton27.Image = CType(resources.GetObject("ToolStripButton27.Image"), System.Drawing.Image)
        Me.ToolStripButton27.Name = "ToolStripButton27"
        Me.ToolStripButton27.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton27.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton27.Text = "Sposta avanti"
        '
        'ToolStripButton28
        '
        Me.ToolStripButton28.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton28.Image = CType(resources.GetObject("ToolStripButton28.Image"), System.Drawing.Image)
        Me.ToolStripButton28.Name = "ToolStripButton28"
        Me.ToolStripButton28.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton28.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton28.Text = "Sposta in ultima posizione"
        '
        'ToolStripSeparator31
        '
        Me.ToolStripSeparator31.Name = "ToolStripSeparator31"
        Me.ToolStripSeparator31.Size = New System.Drawing.Size(6, 25)
        '
        'Nuovo_AttivitaToolStripButton
        '
        Me.Nuovo_AttivitaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Nuovo_AttivitaToolStripButton.Image = CType(resources.GetObject("Nuovo_AttivitaToolStripButton.Image"), System.Drawing.Image)
        Me.Nuovo_AttivitaToolStripButton.Name = "Nuovo_AttivitaToolStripButton"
        Me.Nuovo_AttivitaToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Nuovo_AttivitaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Nuovo_AttivitaToolStripButton.Text = "Aggiungi nuovo"
        Me.Nuovo_AttivitaToolStripButton.Visible = False
        '
        'Modifica_AttivitaToolStripButton
        '
        Me.Modifica_AttivitaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Modifica_AttivitaToolStripButton.Image = My.Resources.Resources.Modifica
        Me.Modifica_AttivitaToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Modifica_AttivitaToolStripButton.Name = "Modifica_AttivitaToolStripButton"
        Me.Modifica_AttivitaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Modifica_AttivitaToolStripButton.Text = "Modifica"
        Me.Modifica_AttivitaToolStripButton.Visible = False
        '
        'Elimina_AttivitaToolStripButton
        '
        Me.Elimina_AttivitaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Elimina_AttivitaToolStripButton.Image = CType(resources.GetObject("Elimina_AttivitaToolStripButton.Image"), System.Drawing.Image)
        Me.Elimina_AttivitaToolStripButton.Name = "Elimina_AttivitaToolStripButton"
        Me.Elimina_AttivitaToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Elimina_AttivitaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Elimina_AttivitaToolStripButton.Text = "Elimina"
        Me.Elimina_AttivitaToolStripButton.Visible = False
        '
        'Salva_AttivitaToolStripButton
        '
        Me.Salva_AttivitaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Salva_AttivitaToolStripButton.Image = CType(resources.GetObject("Salva_AttivitaToolStripButton.Image"), System.Drawing.Image)
        Me.Salva_AttivitaToolStripButton.Name = "Salva_AttivitaToolStripButton"
        Me.Salva_AttivitaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Salva_AttivitaToolStripButton.Text = "Salva dati"
        Me.Salva_AttivitaToolStripButton.Visible = False
        '
        'ToolStripSeparator32
        '
        Me.ToolStripSeparator32.Name = "ToolStripSeparator32"
        Me.ToolStripSeparator32.Size = New System.Drawing.Size(6, 25)
        Me.ToolStripSeparator32.Visible = False
        '
        'Aggiorna_AttivitaToolStripButton
        '
        Me.Aggiorna_AttivitaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Aggiorna_AttivitaToolStripButton.Image = My.Resources.Resources.aggiorna
        Me.Aggiorna_AttivitaToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Aggiorna_AttivitaToolStripButton.Name = "Aggiorna_AttivitaToolStripButton"
        Me.Aggiorna_AttivitaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Aggiorna_AttivitaToolStripButton.Text = "Aggiorna"
        '
        'ToolStripSeparator34
        '
        Me.ToolStripSeparator34.Name = "ToolStripSeparator34"
        Me.ToolStripSeparator34.Size = New System.Drawing.Size(6, 25)
        Me.ToolStripSeparator34.Visible = False
        '
        'PrintPreview_AttivitaToolStripButton
        '
        Me.PrintPreview_AttivitaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintPreview_AttivitaToolStripButton.Image = CType(resources.GetObject("PrintPreview_AttivitaToolStripButton.Image"), System.Drawing.Image)
        Me.PrintPreview_AttivitaToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintPreview_AttivitaToolStripButton.Name = "PrintPreview_AttivitaToolStripButton"
        Me.PrintPreview_AttivitaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PrintPreview_AttivitaToolStripButton.Text = "Anteprima di stampa"
        Me.PrintPreview_AttivitaToolStripButton.Visible = False
        '
        'Print_AttivitaToolStripButton
        '
        Me.Print_AttivitaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Print_AttivitaToolStripButton.Image = CType(resources.GetObject("Print_AttivitaToolStripButton.Image"), System.Drawing.Image)
        Me.Print_AttivitaToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.Print_AttivitaToolStripButton.Name = "Print_AttivitaToolStripButton"
        Me.Print_AttivitaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Print_AttivitaToolStripButton.Text = "Stampa"
        Me.Print_AttivitaToolStripButton.Visible = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 417)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(632, 36)
        Me.TableLayoutPanel1.TabIndex = 9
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
        'Titolo_Panel
        '
        Me.Titolo_Panel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Titolo_Panel.Controls.Add(Me.Titolo_SchedaLabel)
        Me.Titolo_Panel.Dock = System.Windows.Forms.DockStyle.Top
        Me.Titolo_Panel.Location = New System.Drawing.Point(0, 0)
        Me.Titolo_Panel.Name = "Titolo_Panel"
        Me.Titolo_Panel.Size = New System.Drawing.Size(632, 26)
        Me.Titolo_Panel.TabIndex = 43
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
        'SelezionaAttivita_Form
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(632, 453)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Titolo_Panel)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SelezionaAttivita_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Seleziona Attività"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.AttivitaXpTaskBox.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        Me.AreaSviluppoXpTaskBox.ResumeLayout(False)
        Me.AreaSviluppoXpTaskBox.PerformLayout()
        Me.CalendarioTemporaleXpTaskBox.ResumeLayout(False)
        Me.CalendarioTemporaleXpTaskBox.PerformLayout()
        CType(Me.Filtro_AnnoNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RicercaXpTaskBox.ResumeLayout(False)
        Me.RicercaXpTaskBox.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.AttivitaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AttivitaBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AttivitaBindingNavigator.ResumeLayout(False)
        Me.AttivitaBindingNavigator.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Titolo_Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents AttivitaXpTaskBox As XpTaskBox.XpTaskBox
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Chiuse_AttivitaRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Sospese_AttivitaRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents InCorso_AttivitaRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Tutte_AttivitaRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents AreaSviluppoXpTaskBox As XpTaskBox.XpTaskBox
    Friend WithEvents Area_AttivitaCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Area_AttivitaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cliente_AttivitaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Cliente_AttivitaLabel As System.Windows.Forms.Label
    Friend WithEvents Area_AttivitaLabel As System.Windows.Forms.Label
    Friend WithEvents CalendarioTemporaleXpTaskBox As XpTaskBox.XpTaskBox
    Friend WithEvents Filtro_AnnoLabel As System.Windows.Forms.Label
    Friend WithEvents Filtro_MeseLabel As System.Windows.Forms.Label
    Friend WithEvents Filtro_AnnoNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Tutto_CalendarioCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Filtro_MeseComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents RicercaXpTaskBox As XpTaskBox.XpTaskBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents RicercaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Titolo_Panel As System.Windows.Forms.Panel
    Friend WithEvents Titolo_SchedaLabel As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents AttivitaDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents AttivitaBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripLabel8 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton25 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton26 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator29 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox8 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator30 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton27 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton28 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator31 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Nuovo_AttivitaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Modifica_AttivitaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Elimina_AttivitaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Salva_AttivitaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator32 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Aggiorna_AttivitaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator34 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintPreview_AttivitaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Print_AttivitaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ID_AttivitaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Data_AttivitaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nome_AttivitaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cod_Area_AttivitaColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Descrizione_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Accetta_AttivitaColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Ngg_Stimati_AttivitaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Stato_AttivitaColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents File_Proposta_AttivitaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
