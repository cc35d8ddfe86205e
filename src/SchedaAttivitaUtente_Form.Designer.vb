<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SchedaAttivitaUtente_Form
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
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle10 = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SchedaAttivitaUtente_Form))
        DataGridViewCellStyle5 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle7 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle2 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle11 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle12 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle13 = New System.Windows.Forms.DataGridViewCellStyle
        Me.Main_BodySplitContainer = New System.Windows.Forms.SplitContainer
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.AttivitaXpTaskBox = New XpTaskBox.XpTaskBox
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel
        Me.Chiuse_AttivitaRadioButton = New System.Windows.Forms.RadioButton
        Me.Sospese_AttivitaRadioButton = New System.Windows.Forms.RadioButton
        Me.InCorso_AttivitaRadioButton = New System.Windows.Forms.RadioButton
        Me.Tutte_AttivitaRadioButton = New System.Windows.Forms.RadioButton
        Me.AreaSviluppoXpTaskBox = New XpTaskBox.XpTaskBox
        Me.SelezionaArea_Button = New System.Windows.Forms.Button
        Me.Area_AttivitaCheckBox = New System.Windows.Forms.CheckBox
        Me.Filtro_AreaComboBox = New System.Windows.Forms.ComboBox
        Me.Area_AttivitaLabel = New System.Windows.Forms.Label
        Me.CalendarioTemporaleXpTaskBox = New XpTaskBox.XpTaskBox
        Me.Filtro_AnnoLabel = New System.Windows.Forms.Label
        Me.Filtro_MeseLabel = New System.Windows.Forms.Label
        Me.Filtro_AnnoNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Tutto_CalendarioCheckBox = New System.Windows.Forms.CheckBox
        Me.Filtro_MeseComboBox = New System.Windows.Forms.ComboBox
        Me.RicercaXpTaskBox = New XpTaskBox.XpTaskBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.RicercaTextBox = New System.Windows.Forms.TextBox
        Me.BodyPanel = New System.Windows.Forms.Panel
        Me.Scheda_AttivitaSplitContainer = New System.Windows.Forms.SplitContainer
        Me.AttivitaDataGridView = New System.Windows.Forms.DataGridView
        Me.ID_AttivitaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Data_AttivitaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nome_AttivitaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Cod_Area_AttivitaColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Descrizione_Column = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Accetta_AttivitaColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Ngg_Stimati_AttivitaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Stato_AttivitaColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.File_Proposta_AttivitaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AttivitaBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel8 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton25 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton26 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox8 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator30 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton27 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton28 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator31 = New System.Windows.Forms.ToolStripSeparator
        Me.Nuovo_AttivitaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Modifica_AttivitaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Elimina_AttivitaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Salva_AttivitaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator32 = New System.Windows.Forms.ToolStripSeparator
        Me.Aggiorna_AttivitaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator34 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintPreview_AttivitaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Print_AttivitaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Lavori_AttivitaDataGridView = New System.Windows.Forms.DataGridView
        Me.ID_LavoroColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Cod_Utente_LavoroColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Data_LavoroColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nome_LavoroColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Descrizione_LavoroColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Cod_Attivita_LavoroColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Tempo_LavoroColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Lavori_AttivitaBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Lavoro_Attivita05ToolStripLabel = New System.Windows.Forms.ToolStripLabel
        Me.Lavoro_Attivita01ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Lavoro_Attivita02ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Lavoro_Attivita03ToolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.Lavoro_Attivita04ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox
        Me.Lavoro_Attivita06ToolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.Lavoro_Attivita07ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Lavoro_Attivita08ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Lavoro_Attivita09ToolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.Nuovo_Lavoro_AttivitaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Modifica__Lavoro_AttivitaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Elimina_Lavoro_AttivitaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Salva_Lavoro_AttivitaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator36 = New System.Windows.Forms.ToolStripSeparator
        Me.Aggiorna_Lavoro_AttivitaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.LavoriAttivitaToolStrip = New System.Windows.Forms.ToolStrip
        Me.LavoriAttivitaToolStripLabel = New System.Windows.Forms.ToolStripLabel
        Me.Resize_LavoriAttivitaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.NomeAttivitaToolStripLabel = New System.Windows.Forms.ToolStripLabel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel9 = New System.Windows.Forms.ToolStripLabel
        Me.Resize_Lavori_AttivitaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Label24 = New System.Windows.Forms.Label
        Me.Titolo_Panel = New System.Windows.Forms.Panel
        Me.Titolo_SchedaLabel = New System.Windows.Forms.Label
        Me.Main_BodySplitContainer.Panel1.SuspendLayout()
        Me.Main_BodySplitContainer.Panel2.SuspendLayout()
        Me.Main_BodySplitContainer.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.AttivitaXpTaskBox.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.AreaSviluppoXpTaskBox.SuspendLayout()
        Me.CalendarioTemporaleXpTaskBox.SuspendLayout()
        CType(Me.Filtro_AnnoNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RicercaXpTaskBox.SuspendLayout()
        Me.BodyPanel.SuspendLayout()
        Me.Scheda_AttivitaSplitContainer.Panel1.SuspendLayout()
        Me.Scheda_AttivitaSplitContainer.Panel2.SuspendLayout()
        Me.Scheda_AttivitaSplitContainer.SuspendLayout()
        CType(Me.AttivitaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AttivitaBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AttivitaBindingNavigator.SuspendLayout()
        CType(Me.Lavori_AttivitaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lavori_AttivitaBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Lavori_AttivitaBindingNavigator.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.LavoriAttivitaToolStrip.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.Titolo_Panel.SuspendLayout()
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
        Me.Main_BodySplitContainer.Panel2.Controls.Add(Me.BodyPanel)
        Me.Main_BodySplitContainer.Size = New System.Drawing.Size(632, 427)
        Me.Main_BodySplitContainer.SplitterDistance = 210
        Me.Main_BodySplitContainer.TabIndex = 13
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
        Me.Panel1.Size = New System.Drawing.Size(210, 427)
        Me.Panel1.TabIndex = 14
        '
        'AttivitaXpTaskBox
        '
        Me.AttivitaXpTaskBox.BackColor = System.Drawing.Color.Transparent
        Me.AttivitaXpTaskBox.Controls.Add(Me.TableLayoutPanel9)
        Me.AttivitaXpTaskBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.AttivitaXpTaskBox.Intestazione = "Attività"
        Me.AttivitaXpTaskBox.Location = New System.Drawing.Point(4, 400)
        Me.AttivitaXpTaskBox.Name = "AttivitaXpTaskBox"
        Me.AttivitaXpTaskBox.Size = New System.Drawing.Size(186, 168)
        Me.AttivitaXpTaskBox.TabIndex = 10
        Me.AttivitaXpTaskBox.Tema = XpTaskBox.TemiStile.Windows_Colore_Normale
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
        Me.AreaSviluppoXpTaskBox.Controls.Add(Me.SelezionaArea_Button)
        Me.AreaSviluppoXpTaskBox.Controls.Add(Me.Area_AttivitaCheckBox)
        Me.AreaSviluppoXpTaskBox.Controls.Add(Me.Filtro_AreaComboBox)
        Me.AreaSviluppoXpTaskBox.Controls.Add(Me.Area_AttivitaLabel)
        Me.AreaSviluppoXpTaskBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.AreaSviluppoXpTaskBox.Intestazione = "Area di sviluppo"
        Me.AreaSviluppoXpTaskBox.Location = New System.Drawing.Point(4, 270)
        Me.AreaSviluppoXpTaskBox.Name = "AreaSviluppoXpTaskBox"
        Me.AreaSviluppoXpTaskBox.Size = New System.Drawing.Size(186, 130)
        Me.AreaSviluppoXpTaskBox.TabIndex = 9
        Me.AreaSviluppoXpTaskBox.Tema = XpTaskBox.TemiStile.Windows_Colore_Normale
        '
        'SelezionaArea_Button
        '
        Me.SelezionaArea_Button.Image = My.Resources.Resources.cubi
        Me.SelezionaArea_Button.Location = New System.Drawing.Point(151, 93)
        Me.SelezionaArea_Button.Name = "SelezionaArea_Button"
        Me.SelezionaArea_Button.Size = New System.Drawing.Size(21, 21)
        Me.SelezionaArea_Button.TabIndex = 63
        Me.SelezionaArea_Button.UseVisualStyleBackColor = True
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
        'Filtro_AreaComboBox
        '
        Me.Filtro_AreaComboBox.Enabled = False
        Me.Filtro_AreaComboBox.FormattingEnabled = True
        Me.Filtro_AreaComboBox.Location = New System.Drawing.Point(12, 94)
        Me.Filtro_AreaComboBox.Name = "Filtro_AreaComboBox"
        Me.Filtro_AreaComboBox.Size = New System.Drawing.Size(160, 21)
        Me.Filtro_AreaComboBox.TabIndex = 61
        '
        'Area_AttivitaLabel
        '
        Me.Area_AttivitaLabel.AutoSize = True
        Me.Area_AttivitaLabel.Location = New System.Drawing.Point(10, 78)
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
        Me.CalendarioTemporaleXpTaskBox.Tema = XpTaskBox.TemiStile.Windows_Colore_Normale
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
        Me.RicercaXpTaskBox.Tema = XpTaskBox.TemiStile.Windows_Colore_Normale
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
        'BodyPanel
        '
        Me.BodyPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BodyPanel.Controls.Add(Me.Scheda_AttivitaSplitContainer)
        Me.BodyPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BodyPanel.Location = New System.Drawing.Point(0, 0)
        Me.BodyPanel.Name = "BodyPanel"
        Me.BodyPanel.Size = New System.Drawing.Size(418, 427)
        Me.BodyPanel.TabIndex = 0
        '
        'Scheda_AttivitaSplitContainer
        '
        Me.Scheda_AttivitaSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Scheda_AttivitaSplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.Scheda_AttivitaSplitContainer.Name = "Scheda_AttivitaSplitContainer"
        Me.Scheda_AttivitaSplitContainer.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'Scheda_AttivitaSplitContainer.Panel1
        '
        Me.Scheda_AttivitaSplitContainer.Panel1.Controls.Add(Me.AttivitaDataGridView)
        Me.Scheda_AttivitaSplitContainer.Panel1.Controls.Add(Me.AttivitaBindingNavigator)
        Me.Scheda_AttivitaSplitContainer.Panel1MinSize = 150
        '
        'Scheda_AttivitaSplitContainer.Panel2
        '
        Me.Scheda_AttivitaSplitContainer.Panel2.Controls.Add(Me.Lavori_AttivitaDataGridView)
        Me.Scheda_AttivitaSplitContainer.Panel2.Controls.Add(Me.Lavori_AttivitaBindingNavigator)
        Me.Scheda_AttivitaSplitContainer.Panel2.Controls.Add(Me.Panel2)
        Me.Scheda_AttivitaSplitContainer.Panel2MinSize = 27
        Me.Scheda_AttivitaSplitContainer.Size = New System.Drawing.Size(416, 425)
        Me.Scheda_AttivitaSplitContainer.SplitterDistance = 231
        Me.Scheda_AttivitaSplitContainer.TabIndex = 34
        '
        'AttivitaDataGridView
        '
        Me.AttivitaDataGridView.AllowUserToAddRows = False
        Me.AttivitaDataGridView.AllowUserToDeleteRows = False
        Me.AttivitaDataGridView.AllowUserToOrderColumns = True
        Me.AttivitaDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.AttivitaDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AttivitaDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.AttivitaDataGridView.ColumnHeadersHeight = 31
        Me.AttivitaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.AttivitaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID_AttivitaColumn, Me.Data_AttivitaColumn, Me.Nome_AttivitaColumn, Me.Cod_Area_AttivitaColumn, Me.Descrizione_Column, Me.Accetta_AttivitaColumn, Me.Ngg_Stimati_AttivitaColumn, Me.Stato_AttivitaColumn, Me.File_Proposta_AttivitaColumn})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AttivitaDataGridView.DefaultCellStyle = DataGridViewCellStyle4
        Me.AttivitaDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AttivitaDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.AttivitaDataGridView.ReadOnly = True
        Me.AttivitaDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.AttivitaDataGridView.Name = "AttivitaDataGridView"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AttivitaDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.AttivitaDataGridView.RowHeadersWidth = 31
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.AttivitaDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle9
        Me.AttivitaDataGridView.Size = New System.Drawing.Size(416, 206)
        Me.AttivitaDataGridView.TabIndex = 29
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
        DataGridViewCellStyle10.Format = "d"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.Data_AttivitaColumn.DefaultCellStyle = DataGridViewCellStyle10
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
        Me.AttivitaBindingNavigator.TabIndex = 30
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
        'Lavori_AttivitaDataGridView
        '
        Me.Lavori_AttivitaDataGridView.AllowUserToAddRows = False
        Me.Lavori_AttivitaDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.Lavori_AttivitaDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lavori_AttivitaDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.Lavori_AttivitaDataGridView.ColumnHeadersHeight = 31
        Me.Lavori_AttivitaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Lavori_AttivitaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID_LavoroColumn, Me.Cod_Utente_LavoroColumn, Me.Data_LavoroColumn, Me.Nome_LavoroColumn, Me.Descrizione_LavoroColumn, Me.Cod_Attivita_LavoroColumn, Me.Tempo_LavoroColumn})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Lavori_AttivitaDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.Lavori_AttivitaDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lavori_AttivitaDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.Lavori_AttivitaDataGridView.ReadOnly = True
        Me.Lavori_AttivitaDataGridView.Location = New System.Drawing.Point(0, 52)
        Me.Lavori_AttivitaDataGridView.Name = "Lavori_AttivitaDataGridView"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lavori_AttivitaDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Lavori_AttivitaDataGridView.RowHeadersWidth = 31
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.Lavori_AttivitaDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle11
        Me.Lavori_AttivitaDataGridView.Size = New System.Drawing.Size(416, 138)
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
        DataGridViewCellStyle12.Format = "d"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.Data_LavoroColumn.DefaultCellStyle = DataGridViewCellStyle12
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
        DataGridViewCellStyle13.Format = "t"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.Tempo_LavoroColumn.DefaultCellStyle = DataGridViewCellStyle13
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
        Me.Lavori_AttivitaBindingNavigator.Size = New System.Drawing.Size(416, 25)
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
        Me.Panel2.Size = New System.Drawing.Size(416, 27)
        Me.Panel2.TabIndex = 33
        '
        'LavoriAttivitaToolStrip
        '
        Me.LavoriAttivitaToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.LavoriAttivitaToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.LavoriAttivitaToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LavoriAttivitaToolStripLabel, Me.Resize_LavoriAttivitaToolStripButton, Me.NomeAttivitaToolStripLabel})
        Me.LavoriAttivitaToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.LavoriAttivitaToolStrip.Name = "LavoriAttivitaToolStrip"
        Me.LavoriAttivitaToolStrip.Size = New System.Drawing.Size(414, 25)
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
        Me.Titolo_SchedaLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Titolo_SchedaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titolo_SchedaLabel.ForeColor = System.Drawing.Color.Black
        Me.Titolo_SchedaLabel.Location = New System.Drawing.Point(32, 3)
        Me.Titolo_SchedaLabel.Name = "Titolo_SchedaLabel"
        Me.Titolo_SchedaLabel.Size = New System.Drawing.Size(568, 22)
        Me.Titolo_SchedaLabel.TabIndex = 0
        Me.Titolo_SchedaLabel.Text = "Titolo"
        Me.Titolo_SchedaLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SchedaAttivitaUtente_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(632, 453)
        Me.Controls.Add(Me.Main_BodySplitContainer)
        Me.Controls.Add(Me.Titolo_Panel)
        Me.Name = "SchedaAttivitaUtente_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Attività Utente"
        Me.Main_BodySplitContainer.Panel1.ResumeLayout(False)
        Me.Main_BodySplitContainer.Panel2.ResumeLayout(False)
        Me.Main_BodySplitContainer.ResumeLayout(False)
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
        Me.BodyPanel.ResumeLayout(False)
        Me.Scheda_AttivitaSplitContainer.Panel1.ResumeLayout(False)
        Me.Scheda_AttivitaSplitContainer.Panel1.PerformLayout()
        Me.Scheda_AttivitaSplitContainer.Panel2.ResumeLayout(False)
        Me.Scheda_AttivitaSplitContainer.Panel2.PerformLayout()
        Me.Scheda_AttivitaSplitContainer.ResumeLayout(False)
        CType(Me.AttivitaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AttivitaBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AttivitaBindingNavigator.ResumeLayout(False)
        Me.AttivitaBindingNavigator.PerformLayout()
        CType(Me.Lavori_AttivitaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lavori_AttivitaBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Lavori_AttivitaBindingNavigator.ResumeLayout(False)
        Me.Lavori_AttivitaBindingNavigator.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.LavoriAttivitaToolStrip.ResumeLayout(False)
        Me.LavoriAttivitaToolStrip.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Titolo_Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Main_BodySplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents AttivitaXpTaskBox As XpTaskBox.XpTaskBox
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Chiuse_AttivitaRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Sospese_AttivitaRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents InCorso_AttivitaRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Tutte_AttivitaRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents AreaSviluppoXpTaskBox As XpTaskBox.XpTaskBox
    Friend WithEvents SelezionaArea_Button As System.Windows.Forms.Button
    Friend WithEvents Area_AttivitaCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Filtro_AreaComboBox As System.Windows.Forms.ComboBox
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
    Friend WithEvents BodyPanel As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Titolo_Panel As System.Windows.Forms.Panel
    Friend WithEvents Titolo_SchedaLabel As System.Windows.Forms.Label
    Friend WithEvents Scheda_AttivitaSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents AttivitaDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ID_AttivitaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Data_AttivitaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nome_AttivitaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cod_Area_AttivitaColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Descrizione_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Accetta_AttivitaColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Ngg_Stimati_AttivitaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Stato_AttivitaColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents File_Proposta_AttivitaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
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
    Friend WithEvents Lavori_AttivitaDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ID_LavoroColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cod_Utente_LavoroColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Data_LavoroColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nome_LavoroColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Descrizione_LavoroColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cod_Attivita_LavoroColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Tempo_LavoroColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Lavori_AttivitaBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents Lavoro_Attivita05ToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Lavoro_Attivita01ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Lavoro_Attivita02ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Lavoro_Attivita03ToolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Lavoro_Attivita04ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Lavoro_Attivita06ToolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Lavoro_Attivita07ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Lavoro_Attivita08ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Lavoro_Attivita09ToolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Nuovo_Lavoro_AttivitaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Modifica__Lavoro_AttivitaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Elimina_Lavoro_AttivitaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Salva_Lavoro_AttivitaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator36 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Aggiorna_Lavoro_AttivitaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LavoriAttivitaToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents LavoriAttivitaToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Resize_LavoriAttivitaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents NomeAttivitaToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel9 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Resize_Lavori_AttivitaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label24 As System.Windows.Forms.Label
End Class
