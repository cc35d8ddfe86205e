<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SchedaPresenzeUtente_Form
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
        Dim DataGridViewCellStyle79 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle80 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle81 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle82 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle83 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle90 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle91 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle81 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle82 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle83 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle84 = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle86 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle87 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle93 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle88 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle89 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle92 As System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SchedaPresenzeUtente_Form))
        DataGridViewCellStyle86 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle87 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle88 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle89 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle92 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle93 = New System.Windows.Forms.DataGridViewCellStyle
        Me.Scheda_PresenzeSplitContainer = New System.Windows.Forms.SplitContainer
        Me.PresenzeDataGridView = New System.Windows.Forms.DataGridView
        Me.Giorno_PresenzaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Cod_Utente_PresenzaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Data_PresenzaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ExtraColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Entrata_MattinaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Uscita_MattinaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Entrata_PomeriggioColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Uscita_PomeriggioColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Totale_OreColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Straordinari_OrdinariColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Straordinari_FestiviColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PermessiColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SpacePresenzeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.PresenzeBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel11 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton37 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton38 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator41 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox11 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator42 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton39 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton40 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator43 = New System.Windows.Forms.ToolStripSeparator
        Me.Nuovo_PresenzaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Modifica_PresenzaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Elimina_PresenzaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Salva_PresenzaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator44 = New System.Windows.Forms.ToolStripSeparator
        Me.Aggiorna_PresenzaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator33 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintPreview_PresenzaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Print_PresenzaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Lavori_PresenzeDataGridView = New System.Windows.Forms.DataGridView
        Me.ID_Lavoro_PresenzaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Cod_Utente_Lavoro_PresenzaColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Data_Lavoro_PresenzaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nome_Lavoro_PresenzaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Descrizione_Lavoro_PresenzaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Cod_Attivita_Lavoro_PresenzaColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Tempo_Lavoro_PresenzaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Lavori_PresenzeBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Lavori_Presenze05ToolStripLabel = New System.Windows.Forms.ToolStripLabel
        Me.Lavori_Presenze01ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Lavori_Presenze02ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Lavori_Presenze03ToolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.Lavori_Presenze04ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox
        Me.Lavori_Presenze06ToolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.Lavori_Presenze07ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Lavori_Presenze08ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Lavori_Presenze09ToolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.Nuovo_Lavoro_PresenzeToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Modifica_Lavoro_PresenzeToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Elimina_Lavoro_PresenzeToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Salva_Lavoro_PresenzeToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator48 = New System.Windows.Forms.ToolStripSeparator
        Me.Aggiorna_Lavoro_PresenzeToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.LavoriPresenzaToolStripLabel = New System.Windows.Forms.ToolStripLabel
        Me.Resize_Lavori_PresenzeToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Label25 = New System.Windows.Forms.Label
        Me.Titolo_Panel = New System.Windows.Forms.Panel
        Me.Titolo_SchedaLabel = New System.Windows.Forms.Label
        Me.Main_BodySplitContainer = New System.Windows.Forms.SplitContainer
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.RiepilogoPresenzeXpTaskBox = New XpTaskBox.XpTaskBox
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel
        Me.Giorni_Fer_MeseLabel = New System.Windows.Forms.Label
        Me.Giorni_Mal_MeseLabel = New System.Windows.Forms.Label
        Me.Permessi_MeseLabel = New System.Windows.Forms.Label
        Me.Straord_Fes_MeseLabel = New System.Windows.Forms.Label
        Me.Straord_Ord_MeseLabel = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Tot_Ore_MeseLabel = New System.Windows.Forms.Label
        Me.PeriodoXpTaskBox = New XpTaskBox.XpTaskBox
        Me.Anno_CalendarioNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Mese_CalendarioComboBox = New System.Windows.Forms.ComboBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.BodyPanel = New System.Windows.Forms.Panel
        Me.Scheda_PresenzeSplitContainer.Panel1.SuspendLayout()
        Me.Scheda_PresenzeSplitContainer.Panel2.SuspendLayout()
        Me.Scheda_PresenzeSplitContainer.SuspendLayout()
        CType(Me.PresenzeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.PresenzeBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PresenzeBindingNavigator.SuspendLayout()
        CType(Me.Lavori_PresenzeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lavori_PresenzeBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Lavori_PresenzeBindingNavigator.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.Titolo_Panel.SuspendLayout()
        Me.Main_BodySplitContainer.Panel1.SuspendLayout()
        Me.Main_BodySplitContainer.Panel2.SuspendLayout()
        Me.Main_BodySplitContainer.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.RiepilogoPresenzeXpTaskBox.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.PeriodoXpTaskBox.SuspendLayout()
        CType(Me.Anno_CalendarioNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BodyPanel.SuspendLayout()
        Me.SuspendLayout()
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
        Me.Scheda_PresenzeSplitContainer.Size = New System.Drawing.Size(416, 425)
        Me.Scheda_PresenzeSplitContainer.SplitterDistance = 255
        Me.Scheda_PresenzeSplitContainer.TabIndex = 40
        '
        'PresenzeDataGridView
        '
        Me.PresenzeDataGridView.AllowUserToAddRows = False
        Me.PresenzeDataGridView.AllowUserToDeleteRows = False
        Me.PresenzeDataGridView.AllowUserToResizeColumns = False
        Me.PresenzeDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle79.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.PresenzeDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle79
        DataGridViewCellStyle80.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle80.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle80.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle80.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle80.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle80.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PresenzeDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle80
        Me.PresenzeDataGridView.ColumnHeadersHeight = 36
        Me.PresenzeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.PresenzeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Giorno_PresenzaColumn, Me.Cod_Utente_PresenzaColumn, Me.Data_PresenzaColumn, Me.ExtraColumn, Me.Entrata_MattinaColumn, Me.Uscita_MattinaColumn, Me.Entrata_PomeriggioColumn, Me.Uscita_PomeriggioColumn, Me.Totale_OreColumn, Me.Straordinari_OrdinariColumn, Me.Straordinari_FestiviColumn, Me.PermessiColumn, Me.SpacePresenzeColumn})
        DataGridViewCellStyle85.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle85.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle85.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle85.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle85.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle85.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PresenzeDataGridView.DefaultCellStyle = DataGridViewCellStyle85
        Me.PresenzeDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PresenzeDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.PresenzeDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.PresenzeDataGridView.Name = "PresenzeDataGridView"
        DataGridViewCellStyle90.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle90.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle90.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle90.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle90.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle90.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PresenzeDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle90
        Me.PresenzeDataGridView.RowHeadersWidth = 31
        Me.PresenzeDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle91.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.PresenzeDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle91
        Me.PresenzeDataGridView.Size = New System.Drawing.Size(416, 204)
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
        DataGridViewCellStyle81.Format = "t"
        DataGridViewCellStyle81.NullValue = Nothing
        Me.Entrata_MattinaColumn.DefaultCellStyle = DataGridViewCellStyle81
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
        DataGridViewCellStyle82.Format = "t"
        Me.Uscita_MattinaColumn.DefaultCellStyle = DataGridViewCellStyle82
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
        DataGridViewCellStyle83.Format = "t"
        Me.Entrata_PomeriggioColumn.DefaultCellStyle = DataGridViewCellStyle83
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
        DataGridViewCellStyle84.Format = "t"
        Me.Uscita_PomeriggioColumn.DefaultCellStyle = DataGridViewCellStyle84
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
        Me.Panel3.Location = New System.Drawing.Point(0, 229)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(416, 26)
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
        Me.PresenzeBindingNavigator.Size = New System.Drawing.Size(416, 25)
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
        Me.ToolStripSeparator43.Visible = False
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
        Me.Modifica_PresenzaToolStripButton.Visible = False
        '
        'Elimina_PresenzaToolStripButton
        '
        Me.Elimina_PresenzaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Elimina_PresenzaToolStripButton.Image = CType(resources.GetObject("Elimina_PresenzaToolStripButton.Image"), System.Drawing.Image)
        Me.Elimina_PresenzaToolStripButton.Name = "Elimina_PresenzaToolStripButton"
        Me.Elimina_PresenzaToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Elimina_PresenzaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Elimina_PresenzaToolStripButton.Text = "Elimina"
        Me.Elimina_PresenzaToolStripButton.Visible = False
        '
        'Salva_PresenzaToolStripButton
        '
        Me.Salva_PresenzaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Salva_PresenzaToolStripButton.Image = CType(resources.GetObject("Salva_PresenzaToolStripButton.Image"), System.Drawing.Image)
        Me.Salva_PresenzaToolStripButton.Name = "Salva_PresenzaToolStripButton"
        Me.Salva_PresenzaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Salva_PresenzaToolStripButton.Text = "Salva dati"
        Me.Salva_PresenzaToolStripButton.Visible = False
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
        Me.PrintPreview_PresenzaToolStripButton.Visible = False
        '
        'Print_PresenzaToolStripButton
        '
        Me.Print_PresenzaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Print_PresenzaToolStripButton.Image = CType(resources.GetObject("Print_PresenzaToolStripButton.Image"), System.Drawing.Image)
        Me.Print_PresenzaToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.Print_PresenzaToolStripButton.Name = "Print_PresenzaToolStripButton"
        Me.Print_PresenzaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Print_PresenzaToolStripButton.Text = "Stampa"
        Me.Print_PresenzaToolStripButton.Visible = False
        '
        'Lavori_PresenzeDataGridView
        '
        Me.Lavori_PresenzeDataGridView.AllowUserToAddRows = False
        Me.Lavori_PresenzeDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle86.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.Lavori_PresenzeDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle86
        DataGridViewCellStyle87.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle87.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle87.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle87.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle87.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle87.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lavori_PresenzeDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle87
        Me.Lavori_PresenzeDataGridView.ColumnHeadersHeight = 31
        Me.Lavori_PresenzeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Lavori_PresenzeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID_Lavoro_PresenzaColumn, Me.Cod_Utente_Lavoro_PresenzaColumn, Me.Data_Lavoro_PresenzaColumn, Me.Nome_Lavoro_PresenzaColumn, Me.Descrizione_Lavoro_PresenzaColumn, Me.Cod_Attivita_Lavoro_PresenzaColumn, Me.Tempo_Lavoro_PresenzaColumn})
        DataGridViewCellStyle88.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle88.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle88.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle88.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle88.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle88.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Lavori_PresenzeDataGridView.DefaultCellStyle = DataGridViewCellStyle88
        Me.Lavori_PresenzeDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lavori_PresenzeDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.Lavori_PresenzeDataGridView.ReadOnly = True
        Me.Lavori_PresenzeDataGridView.Location = New System.Drawing.Point(0, 52)
        Me.Lavori_PresenzeDataGridView.Name = "Lavori_PresenzeDataGridView"
        DataGridViewCellStyle89.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle89.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle89.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle89.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle89.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle89.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lavori_PresenzeDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle89
        Me.Lavori_PresenzeDataGridView.RowHeadersWidth = 31
        DataGridViewCellStyle92.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.Lavori_PresenzeDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle92
        Me.Lavori_PresenzeDataGridView.Size = New System.Drawing.Size(416, 114)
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
        DataGridViewCellStyle93.Format = "t"
        Me.Tempo_Lavoro_PresenzaColumn.DefaultCellStyle = DataGridViewCellStyle93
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
        Me.Lavori_PresenzeBindingNavigator.Size = New System.Drawing.Size(416, 25)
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
        Me.Panel8.Size = New System.Drawing.Size(416, 27)
        Me.Panel8.TabIndex = 37
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LavoriPresenzaToolStripLabel, Me.Resize_Lavori_PresenzeToolStripButton})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(414, 25)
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
        'Titolo_Panel
        '
        Me.Titolo_Panel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Titolo_Panel.Controls.Add(Me.Titolo_SchedaLabel)
        Me.Titolo_Panel.Dock = System.Windows.Forms.DockStyle.Top
        Me.Titolo_Panel.Location = New System.Drawing.Point(0, 0)
        Me.Titolo_Panel.Name = "Titolo_Panel"
        Me.Titolo_Panel.Size = New System.Drawing.Size(632, 26)
        Me.Titolo_Panel.TabIndex = 42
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
        Me.Main_BodySplitContainer.TabIndex = 43
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.Controls.Add(Me.RiepilogoPresenzeXpTaskBox)
        Me.Panel1.Controls.Add(Me.PeriodoXpTaskBox)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(4, 0, 4, 4)
        Me.Panel1.Size = New System.Drawing.Size(210, 427)
        Me.Panel1.TabIndex = 14
        '
        'RiepilogoPresenzeXpTaskBox
        '
        Me.RiepilogoPresenzeXpTaskBox.BackColor = System.Drawing.Color.Transparent
        Me.RiepilogoPresenzeXpTaskBox.Controls.Add(Me.TableLayoutPanel10)
        Me.RiepilogoPresenzeXpTaskBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.RiepilogoPresenzeXpTaskBox.Intestazione = "Riepilogo totali"
        Me.RiepilogoPresenzeXpTaskBox.Location = New System.Drawing.Point(4, 140)
        Me.RiepilogoPresenzeXpTaskBox.Name = "RiepilogoPresenzeXpTaskBox"
        Me.RiepilogoPresenzeXpTaskBox.Size = New System.Drawing.Size(202, 206)
        Me.RiepilogoPresenzeXpTaskBox.TabIndex = 5
        Me.RiepilogoPresenzeXpTaskBox.Tema = XpTaskBox.TemiStile.TemaStandard
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 2
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 113.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.Giorni_Fer_MeseLabel, 1, 5)
        Me.TableLayoutPanel10.Controls.Add(Me.Giorni_Mal_MeseLabel, 1, 4)
        Me.TableLayoutPanel10.Controls.Add(Me.Permessi_MeseLabel, 1, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.Straord_Fes_MeseLabel, 1, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.Straord_Ord_MeseLabel, 1, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Label32, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label34, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Label35, 0, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.Label36, 0, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.Label37, 0, 4)
        Me.TableLayoutPanel10.Controls.Add(Me.Label38, 0, 5)
        Me.TableLayoutPanel10.Controls.Add(Me.Tot_Ore_MeseLabel, 1, 0)
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(9, 44)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 6
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(168, 157)
        Me.TableLayoutPanel10.TabIndex = 1
        '
        'Giorni_Fer_MeseLabel
        '
        Me.Giorni_Fer_MeseLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Giorni_Fer_MeseLabel.AutoSize = True
        Me.Giorni_Fer_MeseLabel.Location = New System.Drawing.Point(116, 137)
        Me.Giorni_Fer_MeseLabel.Name = "Giorni_Fer_MeseLabel"
        Me.Giorni_Fer_MeseLabel.Size = New System.Drawing.Size(13, 13)
        Me.Giorni_Fer_MeseLabel.TabIndex = 14
        Me.Giorni_Fer_MeseLabel.Text = "0"
        '
        'Giorni_Mal_MeseLabel
        '
        Me.Giorni_Mal_MeseLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Giorni_Mal_MeseLabel.AutoSize = True
        Me.Giorni_Mal_MeseLabel.Location = New System.Drawing.Point(116, 110)
        Me.Giorni_Mal_MeseLabel.Name = "Giorni_Mal_MeseLabel"
        Me.Giorni_Mal_MeseLabel.Size = New System.Drawing.Size(13, 13)
        Me.Giorni_Mal_MeseLabel.TabIndex = 13
        Me.Giorni_Mal_MeseLabel.Text = "0"
        '
        'Permessi_MeseLabel
        '
        Me.Permessi_MeseLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Permessi_MeseLabel.AutoSize = True
        Me.Permessi_MeseLabel.Location = New System.Drawing.Point(116, 84)
        Me.Permessi_MeseLabel.Name = "Permessi_MeseLabel"
        Me.Permessi_MeseLabel.Size = New System.Drawing.Size(13, 13)
        Me.Permessi_MeseLabel.TabIndex = 12
        Me.Permessi_MeseLabel.Text = "0"
        '
        'Straord_Fes_MeseLabel
        '
        Me.Straord_Fes_MeseLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Straord_Fes_MeseLabel.AutoSize = True
        Me.Straord_Fes_MeseLabel.Location = New System.Drawing.Point(116, 58)
        Me.Straord_Fes_MeseLabel.Name = "Straord_Fes_MeseLabel"
        Me.Straord_Fes_MeseLabel.Size = New System.Drawing.Size(13, 13)
        Me.Straord_Fes_MeseLabel.TabIndex = 11
        Me.Straord_Fes_MeseLabel.Text = "0"
        '
        'Straord_Ord_MeseLabel
        '
        Me.Straord_Ord_MeseLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Straord_Ord_MeseLabel.AutoSize = True
        Me.Straord_Ord_MeseLabel.Location = New System.Drawing.Point(116, 32)
        Me.Straord_Ord_MeseLabel.Name = "Straord_Ord_MeseLabel"
        Me.Straord_Ord_MeseLabel.Size = New System.Drawing.Size(13, 13)
        Me.Straord_Ord_MeseLabel.TabIndex = 10
        Me.Straord_Ord_MeseLabel.Text = "0"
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
        'Label37
        '
        Me.Label37.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(3, 110)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(76, 13)
        Me.Label37.TabIndex = 6
        Me.Label37.Text = "Giorni malattia:"
        '
        'Label38
        '
        Me.Label38.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(3, 137)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(60, 13)
        Me.Label38.TabIndex = 7
        Me.Label38.Text = "Giorni ferie:"
        '
        'Tot_Ore_MeseLabel
        '
        Me.Tot_Ore_MeseLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Tot_Ore_MeseLabel.AutoSize = True
        Me.Tot_Ore_MeseLabel.Location = New System.Drawing.Point(116, 6)
        Me.Tot_Ore_MeseLabel.Name = "Tot_Ore_MeseLabel"
        Me.Tot_Ore_MeseLabel.Size = New System.Drawing.Size(13, 13)
        Me.Tot_Ore_MeseLabel.TabIndex = 8
        Me.Tot_Ore_MeseLabel.Text = "0"
        '
        'PeriodoXpTaskBox
        '
        Me.PeriodoXpTaskBox.BackColor = System.Drawing.Color.Transparent
        Me.PeriodoXpTaskBox.Controls.Add(Me.Anno_CalendarioNumericUpDown)
        Me.PeriodoXpTaskBox.Controls.Add(Me.Mese_CalendarioComboBox)
        Me.PeriodoXpTaskBox.Controls.Add(Me.Label40)
        Me.PeriodoXpTaskBox.Controls.Add(Me.Label41)
        Me.PeriodoXpTaskBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.PeriodoXpTaskBox.Intestazione = "Periodo calendario"
        Me.PeriodoXpTaskBox.Location = New System.Drawing.Point(4, 0)
        Me.PeriodoXpTaskBox.Name = "PeriodoXpTaskBox"
        Me.PeriodoXpTaskBox.Size = New System.Drawing.Size(202, 140)
        Me.PeriodoXpTaskBox.TabIndex = 7
        Me.PeriodoXpTaskBox.Tema = XpTaskBox.TemiStile.TemaStandard
        '
        'Anno_CalendarioNumericUpDown
        '
        Me.Anno_CalendarioNumericUpDown.Location = New System.Drawing.Point(12, 63)
        Me.Anno_CalendarioNumericUpDown.Maximum = New Decimal(New Integer() {2200, 0, 0, 0})
        Me.Anno_CalendarioNumericUpDown.Minimum = New Decimal(New Integer() {1980, 0, 0, 0})
        Me.Anno_CalendarioNumericUpDown.Name = "Anno_CalendarioNumericUpDown"
        Me.Anno_CalendarioNumericUpDown.Size = New System.Drawing.Size(100, 20)
        Me.Anno_CalendarioNumericUpDown.TabIndex = 0
        Me.Anno_CalendarioNumericUpDown.Value = New Decimal(New Integer() {1980, 0, 0, 0})
        '
        'Mese_CalendarioComboBox
        '
        Me.Mese_CalendarioComboBox.FormattingEnabled = True
        Me.Mese_CalendarioComboBox.Items.AddRange(New Object() {"Gennaio", "Febbraio", "Marzo", "Aprile", "Maggio", "Giugno", "Luglio", "Agosto", "Settembre", "Ottobre", "Novembre", "Dicembre"})
        Me.Mese_CalendarioComboBox.Location = New System.Drawing.Point(12, 106)
        Me.Mese_CalendarioComboBox.Name = "Mese_CalendarioComboBox"
        Me.Mese_CalendarioComboBox.Size = New System.Drawing.Size(100, 21)
        Me.Mese_CalendarioComboBox.TabIndex = 1
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(9, 47)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(35, 13)
        Me.Label40.TabIndex = 28
        Me.Label40.Text = "Anno:"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(9, 90)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(36, 13)
        Me.Label41.TabIndex = 29
        Me.Label41.Text = "Mese:"
        '
        'BodyPanel
        '
        Me.BodyPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BodyPanel.Controls.Add(Me.Scheda_PresenzeSplitContainer)
        Me.BodyPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BodyPanel.Location = New System.Drawing.Point(0, 0)
        Me.BodyPanel.Name = "BodyPanel"
        Me.BodyPanel.Size = New System.Drawing.Size(418, 427)
        Me.BodyPanel.TabIndex = 0
        '
        'SchedaPresenzeUtente_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(632, 453)
        Me.Controls.Add(Me.Main_BodySplitContainer)
        Me.Controls.Add(Me.Titolo_Panel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(640, 480)
        Me.Name = "SchedaPresenzeUtente_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Presenze Utente"
        Me.Scheda_PresenzeSplitContainer.Panel1.ResumeLayout(False)
        Me.Scheda_PresenzeSplitContainer.Panel1.PerformLayout()
        Me.Scheda_PresenzeSplitContainer.Panel2.ResumeLayout(False)
        Me.Scheda_PresenzeSplitContainer.Panel2.PerformLayout()
        Me.Scheda_PresenzeSplitContainer.ResumeLayout(False)
        CType(Me.PresenzeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PresenzeBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PresenzeBindingNavigator.ResumeLayout(False)
        Me.PresenzeBindingNavigator.PerformLayout()
        CType(Me.Lavori_PresenzeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lavori_PresenzeBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Lavori_PresenzeBindingNavigator.ResumeLayout(False)
        Me.Lavori_PresenzeBindingNavigator.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.Titolo_Panel.ResumeLayout(False)
        Me.Main_BodySplitContainer.Panel1.ResumeLayout(False)
        Me.Main_BodySplitContainer.Panel2.ResumeLayout(False)
        Me.Main_BodySplitContainer.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.RiepilogoPresenzeXpTaskBox.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        Me.PeriodoXpTaskBox.ResumeLayout(False)
        Me.PeriodoXpTaskBox.PerformLayout()
        CType(Me.Anno_CalendarioNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BodyPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Scheda_PresenzeSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents PresenzeDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Giorno_PresenzaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cod_Utente_PresenzaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Data_PresenzaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExtraColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Entrata_MattinaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Uscita_MattinaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Entrata_PomeriggioColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Uscita_PomeriggioColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Totale_OreColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Straordinari_OrdinariColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Straordinari_FestiviColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PermessiColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SpacePresenzeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents PresenzeBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripLabel11 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton37 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton38 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator41 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox11 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator42 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton39 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton40 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator43 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Nuovo_PresenzaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Modifica_PresenzaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Elimina_PresenzaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Salva_PresenzaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator44 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Aggiorna_PresenzaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator33 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintPreview_PresenzaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Print_PresenzaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Lavori_PresenzeDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ID_Lavoro_PresenzaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cod_Utente_Lavoro_PresenzaColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Data_Lavoro_PresenzaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nome_Lavoro_PresenzaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Descrizione_Lavoro_PresenzaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cod_Attivita_Lavoro_PresenzaColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Tempo_Lavoro_PresenzaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Lavori_PresenzeBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents Lavori_Presenze05ToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Lavori_Presenze01ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Lavori_Presenze02ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Lavori_Presenze03ToolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Lavori_Presenze04ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Lavori_Presenze06ToolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Lavori_Presenze07ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Lavori_Presenze08ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Lavori_Presenze09ToolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Nuovo_Lavoro_PresenzeToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Modifica_Lavoro_PresenzeToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Elimina_Lavoro_PresenzeToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Salva_Lavoro_PresenzeToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator48 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Aggiorna_Lavoro_PresenzeToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents LavoriPresenzaToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Resize_Lavori_PresenzeToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Titolo_Panel As System.Windows.Forms.Panel
    Friend WithEvents Titolo_SchedaLabel As System.Windows.Forms.Label
    Friend WithEvents Main_BodySplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RiepilogoPresenzeXpTaskBox As XpTaskBox.XpTaskBox
    Friend WithEvents TableLayoutPanel10 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Giorni_Fer_MeseLabel As System.Windows.Forms.Label
    Friend WithEvents Giorni_Mal_MeseLabel As System.Windows.Forms.Label
    Friend WithEvents Permessi_MeseLabel As System.Windows.Forms.Label
    Friend WithEvents Straord_Fes_MeseLabel As System.Windows.Forms.Label
    Friend WithEvents Straord_Ord_MeseLabel As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Tot_Ore_MeseLabel As System.Windows.Forms.Label
    Friend WithEvents PeriodoXpTaskBox As XpTaskBox.XpTaskBox
    Friend WithEvents Anno_CalendarioNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Mese_CalendarioComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents BodyPanel As System.Windows.Forms.Panel
End Class
