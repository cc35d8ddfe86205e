<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SchedaPresenza_Form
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
        Dim Cod_UtenteLabel As System.Windows.Forms.Label
        Dim Data_PresenzaLabel As System.Windows.Forms.Label
        Dim CellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim CellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Tempo_Lavoro_PresenzaColumnDataGridViewCellStyle As System.Windows.Forms.DataGridViewCellStyle
        Dim CellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim CellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim CellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Tempo_Lavoro_PresenzaColumnDataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ExtraLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SchedaPresenza_Form))
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Cancel = New System.Windows.Forms.Button()
        Me.OK = New System.Windows.Forms.Button()
        Me.BodyMainTabControl = New System.Windows.Forms.TabControl()
        Me.CartellinoTabPage = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ExtraComboBox = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.OrariTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.Entrata_MattinaTextBox = New System.Windows.Forms.TextBox()
        Me.Uscita_MattinaTextBox = New System.Windows.Forms.TextBox()
        Me.Entrata_PomeriggioTextBox = New System.Windows.Forms.TextBox()
        Me.Uscita_PomeriggioTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Permessi_GiornoLabel = New System.Windows.Forms.Label()
        Me.Straord_Fes_GiornoLabel = New System.Windows.Forms.Label()
        Me.Straord_Ord_GiornoLabel = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Tot_Ore_GiornoLabel = New System.Windows.Forms.Label()
        Me.Tot_Tempo_Lavori_GiornoLabel = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Cod_UtenteComboBox = New System.Windows.Forms.ComboBox()
        Me.Data_PresenzaDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.LavoriTabPage = New System.Windows.Forms.TabPage()
        Me.Lavori_PresenzeDataGridView = New System.Windows.Forms.DataGridView()
        Me.ID_Lavoro_PresenzaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cod_Utente_Lavoro_PresenzaColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Data_Lavoro_PresenzaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nome_Lavoro_PresenzaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Descrizione_Lavoro_PresenzaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cod_Attivita_Lavoro_PresenzaColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Tempo_Lavoro_PresenzaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Lavori_PresenzeBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel9 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton29 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton30 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator33 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox9 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator34 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton31 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton32 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator35 = New System.Windows.Forms.ToolStripSeparator()
        Me.Nuovo_Lavoro_PresenzeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Modifica_Lavoro_PresenzeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Elimina_Lavoro_PresenzeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Salva_Lavoro_PresenzeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator36 = New System.Windows.Forms.ToolStripSeparator()
        Me.Aggiorna_Lavoro_PresenzeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Tot_Tempo_Lavori2Label = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Data_PresenzaLabel = New System.Windows.Forms.Label
        ExtraLabel = New System.Windows.Forms.Label
        Cod_UtenteLabel = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.BodyMainTabControl.SuspendLayout()
        Me.CartellinoTabPage.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.OrariTableLayoutPanel.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.LavoriTabPage.SuspendLayout()
        CType(Me.Lavori_PresenzeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lavori_PresenzeBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Lavori_PresenzeBindingNavigator.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Data_PresenzaLabel
        '
        Data_PresenzaLabel.AutoSize = True
        Data_PresenzaLabel.Location = New System.Drawing.Point(15, 17)
        Data_PresenzaLabel.Name = "Data_PresenzaLabel"
        Data_PresenzaLabel.Size = New System.Drawing.Size(33, 13)
        Data_PresenzaLabel.TabIndex = 1
        Data_PresenzaLabel.Text = "Data:"
        '
        'ExtraLabel
        '
        ExtraLabel.AutoSize = True
        ExtraLabel.Location = New System.Drawing.Point(14, 24)
        ExtraLabel.Name = "ExtraLabel"
        ExtraLabel.Size = New System.Drawing.Size(34, 13)
        ExtraLabel.TabIndex = 16
        ExtraLabel.Text = "Extra:"
        '
        'Cod_UtenteLabel
        '
        Cod_UtenteLabel.AutoSize = True
        Cod_UtenteLabel.Location = New System.Drawing.Point(15, 63)
        Cod_UtenteLabel.Name = "Cod_UtenteLabel"
        Cod_UtenteLabel.Size = New System.Drawing.Size(42, 13)
        Cod_UtenteLabel.TabIndex = 3
        Cod_UtenteLabel.Text = "Utente:"
        '
        'Label3
        '
        Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(21, 9)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(41, 13)
        Label3.TabIndex = 6
        Label3.Text = "Entrata"
        '
        'Label4
        '
        Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(105, 9)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(37, 13)
        Label4.TabIndex = 8
        Label4.Text = "Uscita"
        '
        'Label5
        '
        Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(185, 9)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(41, 13)
        Label5.TabIndex = 10
        Label5.Text = "Entrata"
        '
        'Label6
        '
        Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(269, 9)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(37, 13)
        Label6.TabIndex = 12
        Label6.Text = "Uscita"
        '
        'Label2
        '
        Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(217, 8)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(59, 13)
        Label2.TabIndex = 11
        Label2.Text = "Pomeriggio"
        '
        'Label1
        '
        Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(62, 8)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(42, 13)
        Label1.TabIndex = 7
        Label1.Text = "Mattina"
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 323)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(630, 36)
        Me.TableLayoutPanel1.TabIndex = 20
        '
        'Cancel
        '
        Me.Cancel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Image = My.Resources.Resources.cancel
        Me.Cancel.Location = New System.Drawing.Point(318, 5)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(94, 26)
        Me.Cancel.TabIndex = 22
        Me.Cancel.Text = "&Annulla"
        Me.Cancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'OK
        '
        Me.OK.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.OK.Image = My.Resources.Resources.Ok
        Me.OK.Location = New System.Drawing.Point(218, 5)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(94, 26)
        Me.OK.TabIndex = 21
        Me.OK.Text = "&OK"
        Me.OK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OK.UseVisualStyleBackColor = True
        '
        'BodyMainTabControl
        '
        Me.BodyMainTabControl.Controls.Add(Me.CartellinoTabPage)
        Me.BodyMainTabControl.Controls.Add(Me.LavoriTabPage)
        Me.BodyMainTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BodyMainTabControl.Location = New System.Drawing.Point(0, 0)
        Me.BodyMainTabControl.Name = "BodyMainTabControl"
        Me.BodyMainTabControl.SelectedIndex = 0
        Me.BodyMainTabControl.Size = New System.Drawing.Size(630, 323)
        Me.BodyMainTabControl.TabIndex = 38
        '
        'CartellinoTabPage
        '
        Me.CartellinoTabPage.AutoScroll = True
        Me.CartellinoTabPage.Controls.Add(Me.GroupBox4)
        Me.CartellinoTabPage.Controls.Add(Me.GroupBox3)
        Me.CartellinoTabPage.Controls.Add(Me.GroupBox2)
        Me.CartellinoTabPage.Controls.Add(Me.GroupBox1)
        Me.CartellinoTabPage.Location = New System.Drawing.Point(4, 22)
        Me.CartellinoTabPage.Name = "CartellinoTabPage"
        Me.CartellinoTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.CartellinoTabPage.Size = New System.Drawing.Size(622, 297)
        Me.CartellinoTabPage.TabIndex = 0
        Me.CartellinoTabPage.Text = "Cartellino"
        Me.CartellinoTabPage.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(ExtraLabel)
        Me.GroupBox4.Controls.Add(Me.ExtraComboBox)
        Me.GroupBox4.Location = New System.Drawing.Point(394, 198)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(208, 80)
        Me.GroupBox4.TabIndex = 15
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Assenza"
        '
        'ExtraComboBox
        '
        Me.ExtraComboBox.FormattingEnabled = True
        Me.ExtraComboBox.Items.AddRange(New Object() {"", "Ferie", "Malattia"})
        Me.ExtraComboBox.Location = New System.Drawing.Point(17, 40)
        Me.ExtraComboBox.Name = "ExtraComboBox"
        Me.ExtraComboBox.Size = New System.Drawing.Size(150, 21)
        Me.ExtraComboBox.TabIndex = 17
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TableLayoutPanel3)
        Me.GroupBox3.Controls.Add(Me.OrariTableLayoutPanel)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 147)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(367, 131)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Orari"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Label2, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Label1, 0, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(18, 23)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(330, 29)
        Me.TableLayoutPanel3.TabIndex = 6
        '
        'OrariTableLayoutPanel
        '
        Me.OrariTableLayoutPanel.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.OrariTableLayoutPanel.ColumnCount = 4
        Me.OrariTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.OrariTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.OrariTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.OrariTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.OrariTableLayoutPanel.Controls.Add(Label3, 0, 0)
        Me.OrariTableLayoutPanel.Controls.Add(Label4, 1, 0)
        Me.OrariTableLayoutPanel.Controls.Add(Label5, 2, 0)
        Me.OrariTableLayoutPanel.Controls.Add(Label6, 3, 0)
        Me.OrariTableLayoutPanel.Controls.Add(Me.Entrata_MattinaTextBox, 0, 1)
        Me.OrariTableLayoutPanel.Controls.Add(Me.Uscita_MattinaTextBox, 1, 1)
        Me.OrariTableLayoutPanel.Controls.Add(Me.Entrata_PomeriggioTextBox, 2, 1)
        Me.OrariTableLayoutPanel.Controls.Add(Me.Uscita_PomeriggioTextBox, 3, 1)
        Me.OrariTableLayoutPanel.Location = New System.Drawing.Point(18, 52)
        Me.OrariTableLayoutPanel.Name = "OrariTableLayoutPanel"
        Me.OrariTableLayoutPanel.RowCount = 2
        Me.OrariTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.OrariTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.OrariTableLayoutPanel.Size = New System.Drawing.Size(330, 60)
        Me.OrariTableLayoutPanel.TabIndex = 7
        '
        'Entrata_MattinaTextBox
        '
        Me.Entrata_MattinaTextBox.Location = New System.Drawing.Point(5, 34)
        Me.Entrata_MattinaTextBox.Name = "Entrata_MattinaTextBox"
        Me.Entrata_MattinaTextBox.Size = New System.Drawing.Size(50, 20)
        Me.Entrata_MattinaTextBox.TabIndex = 8
        '
        'Uscita_MattinaTextBox
        '
        Me.Uscita_MattinaTextBox.Location = New System.Drawing.Point(87, 34)
        Me.Uscita_MattinaTextBox.Name = "Uscita_MattinaTextBox"
        Me.Uscita_MattinaTextBox.Size = New System.Drawing.Size(50, 20)
        Me.Uscita_MattinaTextBox.TabIndex = 10
        '
        'Entrata_PomeriggioTextBox
        '
        Me.Entrata_PomeriggioTextBox.Location = New System.Drawing.Point(169, 34)
        Me.Entrata_PomeriggioTextBox.Name = "Entrata_PomeriggioTextBox"
        Me.Entrata_PomeriggioTextBox.Size = New System.Drawing.Size(50, 20)
        Me.Entrata_PomeriggioTextBox.TabIndex = 12
        '
        'Uscita_PomeriggioTextBox
        '
        Me.Uscita_PomeriggioTextBox.Location = New System.Drawing.Point(251, 34)
        Me.Uscita_PomeriggioTextBox.Name = "Uscita_PomeriggioTextBox"
        Me.Uscita_PomeriggioTextBox.Size = New System.Drawing.Size(50, 20)
        Me.Uscita_PomeriggioTextBox.TabIndex = 14
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TableLayoutPanel10)
        Me.GroupBox2.Location = New System.Drawing.Point(394, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(208, 173)
        Me.GroupBox2.TabIndex = 35
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Riepilogo"
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 2
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 126.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.Label7, 0, 4)
        Me.TableLayoutPanel10.Controls.Add(Me.Permessi_GiornoLabel, 1, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.Straord_Fes_GiornoLabel, 1, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.Straord_Ord_GiornoLabel, 1, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Label32, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label34, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Label35, 0, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.Label36, 0, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.Tot_Ore_GiornoLabel, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Tot_Tempo_Lavori_GiornoLabel, 1, 4)
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(11, 24)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 5
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(185, 132)
        Me.TableLayoutPanel10.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(3, 111)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Tempo Tot. Lavori:"
        '
        'Permessi_GiornoLabel
        '
        Me.Permessi_GiornoLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Permessi_GiornoLabel.AutoSize = True
        Me.Permessi_GiornoLabel.Location = New System.Drawing.Point(129, 84)
        Me.Permessi_GiornoLabel.Name = "Permessi_GiornoLabel"
        Me.Permessi_GiornoLabel.Size = New System.Drawing.Size(13, 13)
        Me.Permessi_GiornoLabel.TabIndex = 12
        Me.Permessi_GiornoLabel.Text = "0"
        '
        'Straord_Fes_GiornoLabel
        '
        Me.Straord_Fes_GiornoLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Straord_Fes_GiornoLabel.AutoSize = True
        Me.Straord_Fes_GiornoLabel.Location = New System.Drawing.Point(129, 58)
        Me.Straord_Fes_GiornoLabel.Name = "Straord_Fes_GiornoLabel"
        Me.Straord_Fes_GiornoLabel.Size = New System.Drawing.Size(13, 13)
        Me.Straord_Fes_GiornoLabel.TabIndex = 11
        Me.Straord_Fes_GiornoLabel.Text = "0"
        '
        'Straord_Ord_GiornoLabel
        '
        Me.Straord_Ord_GiornoLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Straord_Ord_GiornoLabel.AutoSize = True
        Me.Straord_Ord_GiornoLabel.Location = New System.Drawing.Point(129, 32)
        Me.Straord_Ord_GiornoLabel.Name = "Straord_Ord_GiornoLabel"
        Me.Straord_Ord_GiornoLabel.Size = New System.Drawing.Size(13, 13)
        Me.Straord_Ord_GiornoLabel.TabIndex = 10
        Me.Straord_Ord_GiornoLabel.Text = "0"
        '
        'Label32
        '
        Me.Label32.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(3, 6)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(72, 13)
        Me.Label32.TabIndex = 1
        Me.Label32.Text = "Ore Lavorate:"
        '
        'Label34
        '
        Me.Label34.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(3, 32)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(102, 13)
        Me.Label34.TabIndex = 3
        Me.Label34.Text = "Straordinari Ordinari:"
        '
        'Label35
        '
        Me.Label35.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(3, 58)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(96, 13)
        Me.Label35.TabIndex = 4
        Me.Label35.Text = "Straordinari Festivi:"
        '
        'Label36
        '
        Me.Label36.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(3, 84)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(86, 13)
        Me.Label36.TabIndex = 5
        Me.Label36.Text = "Ore di permesso:"
        '
        'Tot_Ore_GiornoLabel
        '
        Me.Tot_Ore_GiornoLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Tot_Ore_GiornoLabel.AutoSize = True
        Me.Tot_Ore_GiornoLabel.Location = New System.Drawing.Point(129, 6)
        Me.Tot_Ore_GiornoLabel.Name = "Tot_Ore_GiornoLabel"
        Me.Tot_Ore_GiornoLabel.Size = New System.Drawing.Size(13, 13)
        Me.Tot_Ore_GiornoLabel.TabIndex = 8
        Me.Tot_Ore_GiornoLabel.Text = "0"
        '
        'Tot_Tempo_Lavori_GiornoLabel
        '
        Me.Tot_Tempo_Lavori_GiornoLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Tot_Tempo_Lavori_GiornoLabel.AutoSize = True
        Me.Tot_Tempo_Lavori_GiornoLabel.Location = New System.Drawing.Point(129, 111)
        Me.Tot_Tempo_Lavori_GiornoLabel.Name = "Tot_Tempo_Lavori_GiornoLabel"
        Me.Tot_Tempo_Lavori_GiornoLabel.Size = New System.Drawing.Size(13, 13)
        Me.Tot_Tempo_Lavori_GiornoLabel.TabIndex = 14
        Me.Tot_Tempo_Lavori_GiornoLabel.Text = "0"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Cod_UtenteComboBox)
        Me.GroupBox1.Controls.Add(Data_PresenzaLabel)
        Me.GroupBox1.Controls.Add(Me.Data_PresenzaDateTimePicker)
        Me.GroupBox1.Controls.Add(Cod_UtenteLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(367, 121)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Cod_UtenteComboBox
        '
        Me.Cod_UtenteComboBox.FormattingEnabled = True
        Me.Cod_UtenteComboBox.Items.AddRange(New Object() {"", "Ferie", "Malattia"})
        Me.Cod_UtenteComboBox.Location = New System.Drawing.Point(18, 78)
        Me.Cod_UtenteComboBox.Name = "Cod_UtenteComboBox"
        Me.Cod_UtenteComboBox.Size = New System.Drawing.Size(301, 21)
        Me.Cod_UtenteComboBox.TabIndex = 4
        '
        'Data_PresenzaDateTimePicker
        '
        Me.Data_PresenzaDateTimePicker.Location = New System.Drawing.Point(18, 33)
        Me.Data_PresenzaDateTimePicker.Name = "Data_PresenzaDateTimePicker"
        Me.Data_PresenzaDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.Data_PresenzaDateTimePicker.TabIndex = 2
        '
        'LavoriTabPage
        '
        Me.LavoriTabPage.AutoScroll = True
        Me.LavoriTabPage.Controls.Add(Me.Lavori_PresenzeDataGridView)
        Me.LavoriTabPage.Controls.Add(Me.Lavori_PresenzeBindingNavigator)
        Me.LavoriTabPage.Controls.Add(Me.Panel1)
        Me.LavoriTabPage.Location = New System.Drawing.Point(4, 22)
        Me.LavoriTabPage.Name = "LavoriTabPage"
        Me.LavoriTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.LavoriTabPage.Size = New System.Drawing.Size(622, 297)
        Me.LavoriTabPage.TabIndex = 1
        Me.LavoriTabPage.Text = "Lavoro Giornaliero"
        Me.LavoriTabPage.UseVisualStyleBackColor = True
        '
        'Lavori_PresenzeDataGridView
        '
        Me.Lavori_PresenzeDataGridView.AllowUserToAddRows = False
        Me.Lavori_PresenzeDataGridView.AllowUserToDeleteRows = False
        Me.Lavori_PresenzeDataGridView.AllowUserToOrderColumns = True
        CellStyle15.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.Lavori_PresenzeDataGridView.AlternatingRowsDefaultCellStyle = CellStyle15
        CellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        CellStyle16.BackColor = System.Drawing.SystemColors.Control
        CellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle16.SelectionBackColor = System.Drawing.Color.Gainsboro
        CellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        CellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lavori_PresenzeDataGridView.ColumnHeadersDefaultCellStyle = CellStyle16
        Me.Lavori_PresenzeDataGridView.ColumnHeadersHeight = 31
        Me.Lavori_PresenzeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Lavori_PresenzeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID_Lavoro_PresenzaColumn, Me.Cod_Utente_Lavoro_PresenzaColumn, Me.Data_Lavoro_PresenzaColumn, Me.Nome_Lavoro_PresenzaColumn, Me.Descrizione_Lavoro_PresenzaColumn, Me.Cod_Attivita_Lavoro_PresenzaColumn, Me.Tempo_Lavoro_PresenzaColumn})
        CellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        CellStyle17.BackColor = System.Drawing.SystemColors.Window
        CellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CellStyle17.ForeColor = System.Drawing.SystemColors.ControlText
        CellStyle17.SelectionBackColor = System.Drawing.Color.Gainsboro
        CellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        CellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Lavori_PresenzeDataGridView.DefaultCellStyle = CellStyle17
        Me.Lavori_PresenzeDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lavori_PresenzeDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.Lavori_PresenzeDataGridView.ReadOnly = True
        Me.Lavori_PresenzeDataGridView.Location = New System.Drawing.Point(3, 28)
        Me.Lavori_PresenzeDataGridView.Name = "Lavori_PresenzeDataGridView"
        CellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        CellStyle18.BackColor = System.Drawing.SystemColors.Control
        CellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle18.SelectionBackColor = System.Drawing.Color.Gainsboro
        CellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        CellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lavori_PresenzeDataGridView.RowHeadersDefaultCellStyle = CellStyle18
        Me.Lavori_PresenzeDataGridView.RowHeadersWidth = 31
        CellStyle19.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.Lavori_PresenzeDataGridView.RowsDefaultCellStyle = CellStyle19
        Me.Lavori_PresenzeDataGridView.Size = New System.Drawing.Size(616, 240)
        Me.Lavori_PresenzeDataGridView.TabIndex = 36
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
        Me.Nome_Lavoro_PresenzaColumn.MinimumWidth = 200
        Me.Nome_Lavoro_PresenzaColumn.Name = "Nome_Lavoro_PresenzaColumn"
        Me.Nome_Lavoro_PresenzaColumn.Width = 500
        '
        'Descrizione_Lavoro_PresenzaColumn
        '
        Me.Descrizione_Lavoro_PresenzaColumn.DataPropertyName = "Descrizione_Lavoro"
        Me.Descrizione_Lavoro_PresenzaColumn.HeaderText = "Descrizione Lavoro"
        Me.Descrizione_Lavoro_PresenzaColumn.MinimumWidth = 200
        Me.Descrizione_Lavoro_PresenzaColumn.Name = "Descrizione_Lavoro_PresenzaColumn"
        Me.Descrizione_Lavoro_PresenzaColumn.Width = 400
        '
        'Cod_Attivita_Lavoro_PresenzaColumn
        '
        Me.Cod_Attivita_Lavoro_PresenzaColumn.DataPropertyName = "Cod_Attivita"
        Me.Cod_Attivita_Lavoro_PresenzaColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.Cod_Attivita_Lavoro_PresenzaColumn.HeaderText = "Nome Attivita"
        Me.Cod_Attivita_Lavoro_PresenzaColumn.MinimumWidth = 200
        Me.Cod_Attivita_Lavoro_PresenzaColumn.Name = "Cod_Attivita_Lavoro_PresenzaColumn"
        Me.Cod_Attivita_Lavoro_PresenzaColumn.Width = 500
        '
        'Tempo_Lavoro_PresenzaColumn
        '
        Me.Tempo_Lavoro_PresenzaColumn.DataPropertyName = "Tempo_Lavoro"
        Tempo_Lavoro_PresenzaColumnDataGridViewCellStyle.Format = "t"
        Me.Tempo_Lavoro_PresenzaColumn.DefaultCellStyle = Tempo_Lavoro_PresenzaColumnDataGridViewCellStyle
        Me.Tempo_Lavoro_PresenzaColumn.HeaderText = "Tempo Speso"
        Me.Tempo_Lavoro_PresenzaColumn.MinimumWidth = 80
        Me.Tempo_Lavoro_PresenzaColumn.Name = "Tempo_Lavoro_PresenzaColumn"
        Me.Tempo_Lavoro_PresenzaColumn.Width = 80
        '
        'Lavori_PresenzeBindingNavigator
        '
        Me.Lavori_PresenzeBindingNavigator.AddNewItem = Nothing
        Me.Lavori_PresenzeBindingNavigator.CountItem = Me.ToolStripLabel9
        Me.Lavori_PresenzeBindingNavigator.DeleteItem = Nothing
        Me.Lavori_PresenzeBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Lavori_PresenzeBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton29, Me.ToolStripButton30, Me.ToolStripSeparator33, Me.ToolStripTextBox9, Me.ToolStripLabel9, Me.ToolStripSeparator34, Me.ToolStripButton31, Me.ToolStripButton32, Me.ToolStripSeparator35, Me.Nuovo_Lavoro_PresenzeToolStripButton, Me.Modifica_Lavoro_PresenzeToolStripButton, Me.Elimina_Lavoro_PresenzeToolStripButton, Me.Salva_Lavoro_PresenzeToolStripButton, Me.ToolStripSeparator36, Me.Aggiorna_Lavoro_PresenzeToolStripButton})
        Me.Lavori_PresenzeBindingNavigator.Location = New System.Drawing.Point(3, 3)
        Me.Lavori_PresenzeBindingNavigator.MoveFirstItem = Me.ToolStripButton29
        Me.Lavori_PresenzeBindingNavigator.MoveLastItem = Me.ToolStripButton32
        Me.Lavori_PresenzeBindingNavigator.MoveNextItem = Me.ToolStripButton31
        Me.Lavori_PresenzeBindingNavigator.MovePreviousItem = Me.ToolStripButton30
        Me.Lavori_PresenzeBindingNavigator.Name = "Lavori_PresenzeBindingNavigator"
        Me.Lavori_PresenzeBindingNavigator.PositionItem = Me.ToolStripTextBox9
        Me.Lavori_PresenzeBindingNavigator.Size = New System.Drawing.Size(616, 25)
        Me.Lavori_PresenzeBindingNavigator.TabIndex = 34
        Me.Lavori_PresenzeBindingNavigator.Text = "BindingNavigator2"
        '
        'ToolStripLabel9
        '
        Me.ToolStripLabel9.Name = "ToolStripLabel9"
        Me.ToolStripLabel9.Size = New System.Drawing.Size(34, 22)
        Me.ToolStripLabel9.Text = "di {0}"
        Me.ToolStripLabel9.ToolTipText = "Numero totale di elementi"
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
        'ToolStripSeparator33
        '
        Me.ToolStripSeparator33.Name = "ToolStripSeparator33"
        Me.ToolStripSeparator33.Size = New System.Drawing.Size(6, 25)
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
        'ToolStripSeparator34
        '
        Me.ToolStripSeparator34.Name = "ToolStripSeparator34"
        Me.ToolStripSeparator34.Size = New System.Drawing.Size(6, 25)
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
        Me.ToolStripButton32.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton32.Text = "Sposta in ultima posizione"
        '
        'ToolStripSeparator35
        '
        Me.ToolStripSeparator35.Name = "ToolStripSeparator35"
        Me.ToolStripSeparator35.Size = New System.Drawing.Size(6, 25)
        '
        'Nuovo_Lavoro_PresenzeToolStripButton
        '
        Me.Nuovo_Lavoro_PresenzeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Nuovo_Lavoro_PresenzeToolStripButton.Image = CType(resources.GetObject("Nuovo_Lavoro_PresenzeToolStripButton.Image"), System.Drawing.Image)
        Me.Nuovo_Lavoro_PresenzeToolStripButton.Name = "Nuovo_Lavoro_PresenzeToolStripButton"
        Me.Nuovo_Lavoro_PresenzeToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Nuovo_Lavoro_PresenzeToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Nuovo_Lavoro_PresenzeToolStripButton.Text = "Aggiungi nuovo"
        '
        'Modifica_Lavoro_PresenzeToolStripButton
        '
        Me.Modifica_Lavoro_PresenzeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Modifica_Lavoro_PresenzeToolStripButton.Image = My.Resources.Resources.Modifica
        Me.Modifica_Lavoro_PresenzeToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Modifica_Lavoro_PresenzeToolStripButton.Name = "Modifica_Lavoro_PresenzeToolStripButton"
        Me.Modifica_Lavoro_PresenzeToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Modifica_Lavoro_PresenzeToolStripButton.Text = "Modifica"
        '
        'Elimina_Lavoro_PresenzeToolStripButton
        '
        Me.Elimina_Lavoro_PresenzeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Elimina_Lavoro_PresenzeToolStripButton.Image = CType(resources.GetObject("Elimina_Lavoro_PresenzeToolStripButton.Image"), System.Drawing.Image)
        Me.Elimina_Lavoro_PresenzeToolStripButton.Name = "Elimina_Lavoro_PresenzeToolStripButton"
        Me.Elimina_Lavoro_PresenzeToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Elimina_Lavoro_PresenzeToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Elimina_Lavoro_PresenzeToolStripButton.Text = "Elimina"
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
        'ToolStripSeparator36
        '
        Me.ToolStripSeparator36.Name = "ToolStripSeparator36"
        Me.ToolStripSeparator36.Size = New System.Drawing.Size(6, 25)
        '
        'Aggiorna_Lavoro_PresenzeToolStripButton
        '
        Me.Aggiorna_Lavoro_PresenzeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Aggiorna_Lavoro_PresenzeToolStripButton.Image = CType(resources.GetObject("Aggiorna_Lavoro_PresenzeToolStripButton.Image"), System.Drawing.Image)
        Me.Aggiorna_Lavoro_PresenzeToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Aggiorna_Lavoro_PresenzeToolStripButton.Name = "Aggiorna_Lavoro_PresenzeToolStripButton"
        Me.Aggiorna_Lavoro_PresenzeToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Aggiorna_Lavoro_PresenzeToolStripButton.Text = "Ripristina"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Tot_Tempo_Lavori2Label)
        Me.Panel1.Controls.Add(Me.Label43)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(3, 268)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(616, 26)
        Me.Panel1.TabIndex = 20
        '
        'Tot_Tempo_Lavori2Label
        '
        Me.Tot_Tempo_Lavori2Label.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Tot_Tempo_Lavori2Label.AutoSize = True
        Me.Tot_Tempo_Lavori2Label.Location = New System.Drawing.Point(121, 7)
        Me.Tot_Tempo_Lavori2Label.Name = "Tot_Tempo_Lavori2Label"
        Me.Tot_Tempo_Lavori2Label.Size = New System.Drawing.Size(13, 13)
        Me.Tot_Tempo_Lavori2Label.TabIndex = 15
        Me.Tot_Tempo_Lavori2Label.Text = "0"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(5, 7)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(100, 13)
        Me.Label43.TabIndex = 8
        Me.Label43.Text = "Totale tempo lavori:"
        '
        'SchedaPresenza_Form
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(630, 359)
        Me.Controls.Add(Me.BodyMainTabControl)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(538, 286)
        Me.Name = "SchedaPresenza_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Scheda Presenza"
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.BodyMainTabControl.ResumeLayout(False)
        Me.CartellinoTabPage.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.OrariTableLayoutPanel.ResumeLayout(False)
        Me.OrariTableLayoutPanel.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.LavoriTabPage.ResumeLayout(False)
        Me.LavoriTabPage.PerformLayout()
        CType(Me.Lavori_PresenzeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lavori_PresenzeBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Lavori_PresenzeBindingNavigator.ResumeLayout(False)
        Me.Lavori_PresenzeBindingNavigator.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents BodyMainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents CartellinoTabPage As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel10 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Permessi_GiornoLabel As System.Windows.Forms.Label
    Friend WithEvents Straord_Fes_GiornoLabel As System.Windows.Forms.Label
    Friend WithEvents Straord_Ord_GiornoLabel As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Tot_Ore_GiornoLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ExtraComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Data_PresenzaDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents OrariTableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Entrata_MattinaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Uscita_MattinaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Entrata_PomeriggioTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Uscita_PomeriggioTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LavoriTabPage As System.Windows.Forms.TabPage
    Friend WithEvents Lavori_PresenzeBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripLabel9 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton29 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton30 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator33 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox9 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator34 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton31 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton32 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator35 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Nuovo_Lavoro_PresenzeToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Modifica_Lavoro_PresenzeToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Elimina_Lavoro_PresenzeToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Salva_Lavoro_PresenzeToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator36 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Aggiorna_Lavoro_PresenzeToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Cod_UtenteComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Tot_Tempo_Lavori_GiornoLabel As System.Windows.Forms.Label
    Friend WithEvents Tot_Tempo_Lavori2Label As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Lavori_PresenzeDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ID_Lavoro_PresenzaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cod_Utente_Lavoro_PresenzaColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Data_Lavoro_PresenzaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nome_Lavoro_PresenzaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Descrizione_Lavoro_PresenzaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cod_Attivita_Lavoro_PresenzaColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Tempo_Lavoro_PresenzaColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
