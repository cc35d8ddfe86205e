Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_Form))
        Dim Label30 As System.Windows.Forms.Label
        Dim Cod_AttivitaLabel1 As System.Windows.Forms.Label
        Dim Cod_AttivitaLabel As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Cod_AreaLabel As System.Windows.Forms.Label
        Label30 = New System.Windows.Forms.Label
        Cod_AttivitaLabel1 = New System.Windows.Forms.Label
        Cod_AttivitaLabel = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Cod_AreaLabel = New System.Windows.Forms.Label
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Location = New System.Drawing.Point(8, 135)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(38, 13)
        Label30.TabIndex = 99
        Label30.Text = "Nome:"
        '
        'Cod_AttivitaLabel1
        '
        Cod_AttivitaLabel1.AutoSize = True
        Cod_AttivitaLabel1.Location = New System.Drawing.Point(8, 50)
        Cod_AttivitaLabel1.Name = "Cod_AttivitaLabel1"
        Cod_AttivitaLabel1.Size = New System.Drawing.Size(64, 13)
        Cod_AttivitaLabel1.TabIndex = 74
        Cod_AttivitaLabel1.Text = "Cod Attivita:"
        '
        'Cod_AttivitaLabel
        '
        Cod_AttivitaLabel.AutoSize = True
        Cod_AttivitaLabel.Location = New System.Drawing.Point(6, 91)
        Cod_AttivitaLabel.Name = "Cod_AttivitaLabel"
        Cod_AttivitaLabel.Size = New System.Drawing.Size(42, 13)
        Cod_AttivitaLabel.TabIndex = 94
        Cod_AttivitaLabel.Text = "Cliente:"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(6, 132)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(32, 13)
        Label14.TabIndex = 95
        Label14.Text = "Area:"
        '
        'Cod_AreaLabel
        '
        Cod_AreaLabel.AutoSize = True
        Cod_AreaLabel.Location = New System.Drawing.Point(6, 48)
        Cod_AreaLabel.Name = "Cod_AreaLabel"
        Cod_AreaLabel.Size = New System.Drawing.Size(54, 13)
        Cod_AreaLabel.TabIndex = 89
        Cod_AreaLabel.Text = "Cod Area:"
        '
        'File_MenuStrip
        '
        Me.File_MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_FileToolStripMenuItem, Me.ToolStripMenuItem1, Me.Menu_VisualizzaToolStripMenuItem, Me.Menu_StrumentiToolStripMenuItem, Me.Menu_AmministrazioneToolStripMenuItem, Me.Menu_HelpToolStripMenuItem})
        Me.File_MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.File_MenuStrip.Name = "File_MenuStrip"
        Me.File_MenuStrip.Size = New System.Drawing.Size(632, 24)
        Me.File_MenuStrip.TabIndex = 10
        Me.File_MenuStrip.Text = "MenuStrip1"
        '
        'Menu_FileToolStripMenuItem
        '
        Me.Menu_FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoginToolStripMenuItem, Me.LogoutToolStripMenuItem, Me.ToolStripSeparator45, Me.Print_SetupToolStripMenuItem, Me.ToolStripSeparator35, Me.EsciToolStripMenuItem})
        Me.Menu_FileToolStripMenuItem.Name = "Menu_FileToolStripMenuItem"
        Me.Menu_FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.Menu_FileToolStripMenuItem.Text = "&File"
        '
        'LoginToolStripMenuItem
        '
        Me.LoginToolStripMenuItem.Image = My.Resources.Resources.lock
        Me.LoginToolStripMenuItem.Name = "LoginToolStripMenuItem"
        Me.LoginToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.LoginToolStripMenuItem.Text = "&Login"
        '
        'LogoutToolStripMenuItem
        '
        Me.LogoutToolStripMenuItem.Name = "LogoutToolStripMenuItem"
        Me.LogoutToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.LogoutToolStripMenuItem.Text = "L&ogout"
        '
        'ToolStripSeparator45
        '
        Me.ToolStripSeparator45.Name = "ToolStripSeparator45"
        Me.ToolStripSeparator45.Size = New System.Drawing.Size(176, 6)
        '
        'Print_SetupToolStripMenuItem
        '
        Me.Print_SetupToolStripMenuItem.Image = My.Resources.Resources.print
        Me.Print_SetupToolStripMenuItem.Name = "Print_SetupToolStripMenuItem"
        Me.Print_SetupToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.Print_SetupToolStripMenuItem.Text = "Imposta &Stampante"
        '
        'ToolStripSeparator35
        '
        Me.ToolStripSeparator35.Name = "ToolStripSeparator35"
        Me.ToolStripSeparator35.Size = New System.Drawing.Size(176, 6)
        '
        'EsciToolStripMenuItem
        '
        Me.EsciToolStripMenuItem.Name = "EsciToolStripMenuItem"
        Me.EsciToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.EsciToolStripMenuItem.Text = "&Esci"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DatabaseToolStripMenuItem, Me.DirectoryToolStripMenuItem, Me.MarginiStampaToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(79, 20)
        Me.ToolStripMenuItem1.Text = "&Impostazioni"
        '
        'DatabaseToolStripMenuItem
        '
        Me.DatabaseToolStripMenuItem.Name = "DatabaseToolStripMenuItem"
        Me.DatabaseToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.DatabaseToolStripMenuItem.Text = "&Database"
        Me.DatabaseToolStripMenuItem.Visible = False
        '
        'DirectoryToolStripMenuItem
        '
        Me.DirectoryToolStripMenuItem.Name = "DirectoryToolStripMenuItem"
        Me.DirectoryToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.DirectoryToolStripMenuItem.Text = "Di&rectory"
        '
        'MarginiStampaToolStripMenuItem
        '
        Me.MarginiStampaToolStripMenuItem.Name = "MarginiStampaToolStripMenuItem"
        Me.MarginiStampaToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.MarginiStampaToolStripMenuItem.Text = "&Margini Stampa"
        '
        'Menu_VisualizzaToolStripMenuItem
        '
        Me.Menu_VisualizzaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuLateraleToolStripMenuItem, Me.BarraDiStatoToolStripMenuItem, Me.ScermoInteroToolStripMenuItem})
        Me.Menu_VisualizzaToolStripMenuItem.Name = "Menu_VisualizzaToolStripMenuItem"
        Me.Menu_VisualizzaToolStripMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.Menu_VisualizzaToolStripMenuItem.Text = "&Visualizza"
        '
        'MenuLateraleToolStripMenuItem
        '
        Me.MenuLateraleToolStripMenuItem.Checked = True
        Me.MenuLateraleToolStripMenuItem.CheckOnClick = True
        Me.MenuLateraleToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuLateraleToolStripMenuItem.Name = "MenuLateraleToolStripMenuItem"
        Me.MenuLateraleToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.MenuLateraleToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.MenuLateraleToolStripMenuItem.Text = "&Menu Laterale"
        '
        'BarraDiStatoToolStripMenuItem
        '
        Me.BarraDiStatoToolStripMenuItem.Checked = True
        Me.BarraDiStatoToolStripMenuItem.CheckOnClick = True
        Me.BarraDiStatoToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.BarraDiStatoToolStripMenuItem.Name = "BarraDiStatoToolStripMenuItem"
        Me.BarraDiStatoToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.BarraDiStatoToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.BarraDiStatoToolStripMenuItem.Text = "&Barra di stato"
        '
        'ScermoInteroToolStripMenuItem
        '
        Me.ScermoInteroToolStripMenuItem.Name = "ScermoInteroToolStripMenuItem"
        Me.ScermoInteroToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.ScermoInteroToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.ScermoInteroToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.ScermoInteroToolStripMenuItem.Text = "&Schermo intero"
        '
        'Menu_StrumentiToolStripMenuItem
        '
        Me.Menu_StrumentiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AttivitaToolStripMenuItem, Me.PresenzeToolStripMenuItem, Me.RubricaToolStripMenuItem, Me.ProfiloPersonaleToolStripMenuItem, Me.MioBellanorToolStripMenuItem})
        Me.Menu_StrumentiToolStripMenuItem.Name = "Menu_StrumentiToolStripMenuItem"
        Me.Menu_StrumentiToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.Menu_StrumentiToolStripMenuItem.Text = "&Strumenti"
        '
        'AttivitaToolStripMenuItem
        '
        Me.AttivitaToolStripMenuItem.Image = CType(resources.GetObject("AttivitaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AttivitaToolStripMenuItem.Name = "AttivitaToolStripMenuItem"
        Me.AttivitaToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.AttivitaToolStripMenuItem.Text = "&Attivita"
        '
        'PresenzeToolStripMenuItem
        '
        Me.PresenzeToolStripMenuItem.Image = CType(resources.GetObject("PresenzeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PresenzeToolStripMenuItem.Name = "PresenzeToolStripMenuItem"
        Me.PresenzeToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.PresenzeToolStripMenuItem.Text = "&Presenze"
        '
        'RubricaToolStripMenuItem
        '
        Me.RubricaToolStripMenuItem.Image = CType(resources.GetObject("RubricaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RubricaToolStripMenuItem.Name = "RubricaToolStripMenuItem"
        Me.RubricaToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.RubricaToolStripMenuItem.Text = "&Rubrica"
        '
        'ProfiloPersonaleToolStripMenuItem
        '
        Me.ProfiloPersonaleToolStripMenuItem.Image = My.Resources.Resources.Mio
        Me.ProfiloPersonaleToolStripMenuItem.Name = "ProfiloPersonaleToolStripMenuItem"
        Me.ProfiloPersonaleToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.ProfiloPersonaleToolStripMenuItem.Text = "&Profilo personale"
        '
        'MioBellanorToolStripMenuItem
        '
        Me.MioBellanorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MieAttivitàToolStripMenuItem})
        Me.MioBellanorToolStripMenuItem.Name = "MioBellanorToolStripMenuItem"
        Me.MioBellanorToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.MioBellanorToolStripMenuItem.Text = "&Mio Bellanor"
        '
        'MieAttivitàToolStripMenuItem
        '
        Me.MieAttivitàToolStripMenuItem.Name = "MieAttivitàToolStripMenuItem"
        Me.MieAttivitàToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.MieAttivitàToolStripMenuItem.Text = "&Mie Attività"
        '
        'Menu_AmministrazioneToolStripMenuItem
        '
        Me.Menu_AmministrazioneToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UtentiToolStripMenuItem, Me.ClientiToolStripMenuItem, Me.AreeSviluppoToolStripMenuItem, Me.SediToolStripMenuItem, Me.AutorizzazioniToolStripMenuItem, Me.QualificheToolStripMenuItem, Me.FestiviToolStripMenuItem, Me.ReportToolStripMenuItem})
        Me.Menu_AmministrazioneToolStripMenuItem.Name = "Menu_AmministrazioneToolStripMenuItem"
        Me.Menu_AmministrazioneToolStripMenuItem.Size = New System.Drawing.Size(96, 20)
        Me.Menu_AmministrazioneToolStripMenuItem.Text = "&Amministrazione"
        '
        'UtentiToolStripMenuItem
        '
        Me.UtentiToolStripMenuItem.Image = CType(resources.GetObject("UtentiToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UtentiToolStripMenuItem.Name = "UtentiToolStripMenuItem"
        Me.UtentiToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.UtentiToolStripMenuItem.Text = "&Utenti"
        '
        'ClientiToolStripMenuItem
        '
        Me.ClientiToolStripMenuItem.Image = CType(resources.GetObject("ClientiToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ClientiToolStripMenuItem.Name = "ClientiToolStripMenuItem"
        Me.ClientiToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.ClientiToolStripMenuItem.Text = "&Clienti"
        '
        'AreeSviluppoToolStripMenuItem
        '
        Me.AreeSviluppoToolStripMenuItem.Image = My.Resources.Resources.cubi
        Me.AreeSviluppoToolStripMenuItem.Name = "AreeSviluppoToolStripMenuItem"
        Me.AreeSviluppoToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.AreeSviluppoToolStripMenuItem.Text = "&Aree sviluppo"
        '
        'SediToolStripMenuItem
        '
        Me.SediToolStripMenuItem.Image = My.Resources.Resources.home
        Me.SediToolStripMenuItem.Name = "SediToolStripMenuItem"
        Me.SediToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.SediToolStripMenuItem.Text = "&Sedi"
        '
        'AutorizzazioniToolStripMenuItem
        '
        Me.AutorizzazioniToolStripMenuItem.Image = My.Resources.Resources.Autorizzazioni
        Me.AutorizzazioniToolStripMenuItem.Name = "AutorizzazioniToolStripMenuItem"
        Me.AutorizzazioniToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.AutorizzazioniToolStripMenuItem.Text = "Au&torizzazioni"
        '
        'QualificheToolStripMenuItem
        '
        Me.QualificheToolStripMenuItem.Image = My.Resources.Resources.Qualifiche
        Me.QualificheToolStripMenuItem.Name = "QualificheToolStripMenuItem"
        Me.QualificheToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.QualificheToolStripMenuItem.Text = "&Qualifiche"
        '
        'FestiviToolStripMenuItem
        '
        Me.FestiviToolStripMenuItem.Image = My.Resources.Resources.Festivi
        Me.FestiviToolStripMenuItem.Name = "FestiviToolStripMenuItem"
        Me.FestiviToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.FestiviToolStripMenuItem.Text = "&Festivi"
        '
        'ReportToolStripMenuItem
        '
        Me.ReportToolStripMenuItem.Image = My.Resources.Resources.Scheda
        Me.ReportToolStripMenuItem.Name = "ReportToolStripMenuItem"
        Me.ReportToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.ReportToolStripMenuItem.Text = "&Report"
        '
        'Menu_HelpToolStripMenuItem
        '
        Me.Menu_HelpToolStripMenuItem.Name = "Menu_HelpToolStripMenuItem"
        Me.Menu_HelpToolStripMenuItem.Size = New System.Drawing.Size(24, 20)
        Me.Menu_HelpToolStripMenuItem.Text = "?"
        '
        'StatoStatusStrip
        '
        Me.StatoStatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MessaggioToolStripStatusLabel})
        Me.StatoStatusStrip.Location = New System.Drawing.Point(0, 431)
        Me.StatoStatusStrip.Name = "StatoStatusStrip"
        Me.StatoStatusStrip.Size = New System.Drawing.Size(632, 22)
        Me.StatoStatusStrip.TabIndex = 11
        Me.StatoStatusStrip.Text = "Stato_StatusStrip"
        '
        'MessaggioToolStripStatusLabel
        '
        Me.MessaggioToolStripStatusLabel.Name = "MessaggioToolStripStatusLabel"
        Me.MessaggioToolStripStatusLabel.Size = New System.Drawing.Size(39, 17)
        Me.MessaggioToolStripStatusLabel.Text = "Pronto"
        '
        'Main_BodySplitContainer
        '
        Me.Main_BodySplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Main_BodySplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.Main_BodySplitContainer.IsSplitterFixed = True
        Me.Main_BodySplitContainer.Location = New System.Drawing.Point(0, 24)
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
        Me.Main_BodySplitContainer.Panel2.Controls.Add(Me.Titolo_Panel)
        Me.Main_BodySplitContainer.Panel2.Controls.Add(Me.BodyPanel)
        Me.Main_BodySplitContainer.Size = New System.Drawing.Size(632, 407)
        Me.Main_BodySplitContainer.SplitterDistance = 210
        Me.Main_BodySplitContainer.TabIndex = 12
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.Controls.Add(Me.SedeXpTaskBox)
        Me.Panel1.Controls.Add(Me.Periodo_AnnoXpTaskBox)
        Me.Panel1.Controls.Add(Me.UtentiXpTaskBox)
        Me.Panel1.Controls.Add(Me.RubricaXpTaskBox)
        Me.Panel1.Controls.Add(Me.AttivitaXpTaskBox)
        Me.Panel1.Controls.Add(Me.AreaSviluppoXpTaskBox)
        Me.Panel1.Controls.Add(Me.CalendarioTemporaleXpTaskBox)
        Me.Panel1.Controls.Add(Me.RiepilogoPresenzeXpTaskBox)
        Me.Panel1.Controls.Add(Me.PeriodoXpTaskBox)
        Me.Panel1.Controls.Add(Me.RicercaXpTaskBox)
        Me.Panel1.Controls.Add(Me.StrumentiXpTaskBox)
        Me.Panel1.Controls.Add(Me.AmministrazioneXpTaskBox)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(4, 0, 4, 4)
        Me.Panel1.Size = New System.Drawing.Size(210, 407)
        Me.Panel1.TabIndex = 14
        '
        'SedeXpTaskBox
        '
        Me.SedeXpTaskBox.BackColor = System.Drawing.Color.Transparent
        Me.SedeXpTaskBox.Controls.Add(Me.Label2)
        Me.SedeXpTaskBox.Controls.Add(Me.SedeComboBox)
        Me.SedeXpTaskBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.SedeXpTaskBox.Intestazione = "Sede"
        Me.SedeXpTaskBox.Location = New System.Drawing.Point(4, 1706)
        Me.SedeXpTaskBox.Name = "SedeXpTaskBox"
        Me.SedeXpTaskBox.Size = New System.Drawing.Size(186, 102)
        Me.SedeXpTaskBox.TabIndex = 16
        Me.SedeXpTaskBox.Tema = XpTaskBox.TemiStile.XP_Azzurro
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Sede/Reparto:"
        '
        'SedeComboBox
        '
        Me.SedeComboBox.FormattingEnabled = True
        Me.SedeComboBox.Location = New System.Drawing.Point(12, 66)
        Me.SedeComboBox.Name = "SedeComboBox"
        Me.SedeComboBox.Size = New System.Drawing.Size(160, 21)
        Me.SedeComboBox.TabIndex = 2
        '
        'Periodo_AnnoXpTaskBox
        '
        Me.Periodo_AnnoXpTaskBox.BackColor = System.Drawing.Color.Transparent
        Me.Periodo_AnnoXpTaskBox.Controls.Add(Me.Label1)
        Me.Periodo_AnnoXpTaskBox.Controls.Add(Me.Anno_PeriodoNumericUpDown)
        Me.Periodo_AnnoXpTaskBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.Periodo_AnnoXpTaskBox.Intestazione = "Periodo"
        Me.Periodo_AnnoXpTaskBox.Location = New System.Drawing.Point(4, 1605)
        Me.Periodo_AnnoXpTaskBox.Name = "Periodo_AnnoXpTaskBox"
        Me.Periodo_AnnoXpTaskBox.Size = New System.Drawing.Size(186, 101)
        Me.Periodo_AnnoXpTaskBox.TabIndex = 15
        Me.Periodo_AnnoXpTaskBox.Tema = XpTaskBox.TemiStile.XP_Azzurro
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "Anno:"
        '
        'Anno_PeriodoNumericUpDown
        '
        Me.Anno_PeriodoNumericUpDown.Location = New System.Drawing.Point(12, 66)
        Me.Anno_PeriodoNumericUpDown.Maximum = New Decimal(New Integer() {2200, 0, 0, 0})
        Me.Anno_PeriodoNumericUpDown.Minimum = New Decimal(New Integer() {1980, 0, 0, 0})
        Me.Anno_PeriodoNumericUpDown.Name = "Anno_PeriodoNumericUpDown"
        Me.Anno_PeriodoNumericUpDown.Size = New System.Drawing.Size(100, 20)
        Me.Anno_PeriodoNumericUpDown.TabIndex = 33
        Me.Anno_PeriodoNumericUpDown.Value = New Decimal(New Integer() {1980, 0, 0, 0})
        '
        'UtentiXpTaskBox
        '
        Me.UtentiXpTaskBox.BackColor = System.Drawing.Color.Transparent
        Me.UtentiXpTaskBox.Controls.Add(Me.CheckBox2)
        Me.UtentiXpTaskBox.Controls.Add(Me.Label17)
        Me.UtentiXpTaskBox.Controls.Add(Me.ComboBox1)
        Me.UtentiXpTaskBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.UtentiXpTaskBox.Intestazione = "Utenti"
        Me.UtentiXpTaskBox.Location = New System.Drawing.Point(4, 1480)
        Me.UtentiXpTaskBox.Name = "UtentiXpTaskBox"
        Me.UtentiXpTaskBox.Size = New System.Drawing.Size(186, 125)
        Me.UtentiXpTaskBox.TabIndex = 12
        Me.UtentiXpTaskBox.Tema = XpTaskBox.TemiStile.XP_Azzurro
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(13, 50)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(89, 17)
        Me.CheckBox2.TabIndex = 2
        Me.CheckBox2.Text = "Tutti gli utenti"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(10, 75)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(42, 13)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Utente:"
        '
        'ComboBox1
        '
        Me.ComboBox1.DisplayMember = "Utente"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(13, 91)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(149, 21)
        Me.ComboBox1.TabIndex = 0
        Me.ComboBox1.ValueMember = "ID_Utente"
        '
        'RubricaXpTaskBox
        '
        Me.RubricaXpTaskBox.BackColor = System.Drawing.Color.Transparent
        Me.RubricaXpTaskBox.Controls.Add(Me.TableLayoutPanel8)
        Me.RubricaXpTaskBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.RubricaXpTaskBox.Intestazione = "Rubrica"
        Me.RubricaXpTaskBox.Location = New System.Drawing.Point(4, 1315)
        Me.RubricaXpTaskBox.Name = "RubricaXpTaskBox"
        Me.RubricaXpTaskBox.Size = New System.Drawing.Size(186, 165)
        Me.RubricaXpTaskBox.TabIndex = 11
        Me.RubricaXpTaskBox.Tema = XpTaskBox.TemiStile.XP_Azzurro
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 1
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.Dipendenti_RubricaRadioButton, 0, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.Aziende_RubricaRadioButton, 0, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Privati_RubricaRadioButton, 0, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.Tutti_RubricaRadioButton, 0, 0)
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(13, 45)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 4
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(164, 114)
        Me.TableLayoutPanel8.TabIndex = 0
        '
        'Dipendenti_RubricaRadioButton
        '
        Me.Dipendenti_RubricaRadioButton.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Dipendenti_RubricaRadioButton.AutoSize = True
        Me.Dipendenti_RubricaRadioButton.Location = New System.Drawing.Point(3, 90)
        Me.Dipendenti_RubricaRadioButton.Name = "Dipendenti_RubricaRadioButton"
        Me.Dipendenti_RubricaRadioButton.Size = New System.Drawing.Size(76, 17)
        Me.Dipendenti_RubricaRadioButton.TabIndex = 25
        Me.Dipendenti_RubricaRadioButton.TabStop = True
        Me.Dipendenti_RubricaRadioButton.Text = "Dipendenti"
        Me.Dipendenti_RubricaRadioButton.UseVisualStyleBackColor = True
        '
        'Aziende_RubricaRadioButton
        '
        Me.Aziende_RubricaRadioButton.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Aziende_RubricaRadioButton.AutoSize = True
        Me.Aziende_RubricaRadioButton.Location = New System.Drawing.Point(3, 33)
        Me.Aziende_RubricaRadioButton.Name = "Aziende_RubricaRadioButton"
        Me.Aziende_RubricaRadioButton.Size = New System.Drawing.Size(63, 17)
        Me.Aziende_RubricaRadioButton.TabIndex = 26
        Me.Aziende_RubricaRadioButton.TabStop = True
        Me.Aziende_RubricaRadioButton.Text = "Aziende"
        Me.Aziende_RubricaRadioButton.UseVisualStyleBackColor = True
        '
        'Privati_RubricaRadioButton
        '
        Me.Privati_RubricaRadioButton.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Privati_RubricaRadioButton.AutoSize = True
        Me.Privati_RubricaRadioButton.Location = New System.Drawing.Point(3, 61)
        Me.Privati_RubricaRadioButton.Name = "Privati_RubricaRadioButton"
        Me.Privati_RubricaRadioButton.Size = New System.Drawing.Size(54, 17)
        Me.Privati_RubricaRadioButton.TabIndex = 27
        Me.Privati_RubricaRadioButton.TabStop = True
        Me.Privati_RubricaRadioButton.Text = "Privati"
        Me.Privati_RubricaRadioButton.UseVisualStyleBackColor = True
        '
        'Tutti_RubricaRadioButton
        '
        Me.Tutti_RubricaRadioButton.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Tutti_RubricaRadioButton.AutoSize = True
        Me.Tutti_RubricaRadioButton.Location = New System.Drawing.Point(3, 5)
        Me.Tutti_RubricaRadioButton.Name = "Tutti_RubricaRadioButton"
        Me.Tutti_RubricaRadioButton.Size = New System.Drawing.Size(46, 17)
        Me.Tutti_RubricaRadioButton.TabIndex = 28
        Me.Tutti_RubricaRadioButton.TabStop = True
        Me.Tutti_RubricaRadioButton.Text = "Tutti"
        Me.Tutti_RubricaRadioButton.UseVisualStyleBackColor = True
        '
        'AttivitaXpTaskBox
        '
        Me.AttivitaXpTaskBox.BackColor = System.Drawing.Color.Transparent
        Me.AttivitaXpTaskBox.Controls.Add(Me.TableLayoutPanel9)
        Me.AttivitaXpTaskBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.AttivitaXpTaskBox.Intestazione = "Attività"
        Me.AttivitaXpTaskBox.Location = New System.Drawing.Point(4, 1147)
        Me.AttivitaXpTaskBox.Name = "AttivitaXpTaskBox"
        Me.AttivitaXpTaskBox.Size = New System.Drawing.Size(186, 168)
        Me.AttivitaXpTaskBox.TabIndex = 10
        Me.AttivitaXpTaskBox.Tema = XpTaskBox.TemiStile.XP_Azzurro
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
        Me.AreaSviluppoXpTaskBox.Location = New System.Drawing.Point(4, 1017)
        Me.AreaSviluppoXpTaskBox.Name = "AreaSviluppoXpTaskBox"
        Me.AreaSviluppoXpTaskBox.Size = New System.Drawing.Size(186, 130)
        Me.AreaSviluppoXpTaskBox.TabIndex = 9
        Me.AreaSviluppoXpTaskBox.Tema = XpTaskBox.TemiStile.XP_Azzurro
        '
        'SelezionaArea_Button
        '
        Me.SelezionaArea_Button.Image = My.Resources.Resources.cubi
        Me.SelezionaArea_Button.Location = New System.Drawing.Point(151, 93)
        Me.SelezionaArea_Button.Name = "SelezionaArea_Button"
        Me.SelezionaArea_Button.Size = New System.Drawing.Size(21, 21)
        Me.SelezionaArea_Button.TabIndex = 63
        Me.ToolTip.SetToolTip(Me.SelezionaArea_Button, "Seleziona Area")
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
        Me.CalendarioTemporaleXpTaskBox.Location = New System.Drawing.Point(4, 847)
        Me.CalendarioTemporaleXpTaskBox.Name = "CalendarioTemporaleXpTaskBox"
        Me.CalendarioTemporaleXpTaskBox.Size = New System.Drawing.Size(186, 170)
        Me.CalendarioTemporaleXpTaskBox.TabIndex = 8
        Me.CalendarioTemporaleXpTaskBox.Tema = XpTaskBox.TemiStile.XP_Azzurro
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
        'RiepilogoPresenzeXpTaskBox
        '
        Me.RiepilogoPresenzeXpTaskBox.BackColor = System.Drawing.Color.Transparent
        Me.RiepilogoPresenzeXpTaskBox.Controls.Add(Me.TableLayoutPanel10)
        Me.RiepilogoPresenzeXpTaskBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.RiepilogoPresenzeXpTaskBox.Intestazione = "Riepilogo totali"
        Me.RiepilogoPresenzeXpTaskBox.Location = New System.Drawing.Point(4, 641)
        Me.RiepilogoPresenzeXpTaskBox.Name = "RiepilogoPresenzeXpTaskBox"
        Me.RiepilogoPresenzeXpTaskBox.Size = New System.Drawing.Size(186, 206)
        Me.RiepilogoPresenzeXpTaskBox.TabIndex = 5
        Me.RiepilogoPresenzeXpTaskBox.Tema = XpTaskBox.TemiStile.XP_Azzurro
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
        Me.PeriodoXpTaskBox.Location = New System.Drawing.Point(4, 501)
        Me.PeriodoXpTaskBox.Name = "PeriodoXpTaskBox"
        Me.PeriodoXpTaskBox.Size = New System.Drawing.Size(186, 140)
        Me.PeriodoXpTaskBox.TabIndex = 7
        Me.PeriodoXpTaskBox.Tema = XpTaskBox.TemiStile.XP_Azzurro
        '
        'Anno_CalendarioNumericUpDown
        '
        Me.Anno_CalendarioNumericUpDown.Location = New System.Drawing.Point(12, 63)
    End Sub

End Class
