Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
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
        'RicercaXpTaskBox
        '
        Me.RicercaXpTaskBox.BackColor = System.Drawing.Color.Transparent
        Me.RicercaXpTaskBox.Controls.Add(Me.Label16)
        Me.RicercaXpTaskBox.Controls.Add(Me.RicercaTextBox)
        Me.RicercaXpTaskBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.RicercaXpTaskBox.Intestazione = "Ricerca"
        Me.RicercaXpTaskBox.Location = New System.Drawing.Point(4, 401)
        Me.RicercaXpTaskBox.Name = "RicercaXpTaskBox"
        Me.RicercaXpTaskBox.Size = New System.Drawing.Size(186, 100)
        Me.RicercaXpTaskBox.TabIndex = 13
        Me.RicercaXpTaskBox.Tema = XpTaskBox.TemiStile.Normal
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
        'StrumentiXpTaskBox
        '
        Me.StrumentiXpTaskBox.BackColor = System.Drawing.Color.Transparent
        Me.StrumentiXpTaskBox.Controls.Add(Me.TableLayoutPanel11)
        Me.StrumentiXpTaskBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.StrumentiXpTaskBox.Intestazione = "Strumenti"
        Me.StrumentiXpTaskBox.Location = New System.Drawing.Point(4, 264)
        Me.StrumentiXpTaskBox.Name = "StrumentiXpTaskBox"
        Me.StrumentiXpTaskBox.Size = New System.Drawing.Size(186, 137)
        Me.StrumentiXpTaskBox.TabIndex = 2
        Me.StrumentiXpTaskBox.Tema = XpTaskBox.TemiStile.Normal
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 2
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.Menu_AttivitaLinkLabel, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox21, 0, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.PresenzeLinkLabel, 1, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox22, 0, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox26, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.RubricaLinkLabel, 1, 2)
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(8, 46)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 3
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(169, 85)
        Me.TableLayoutPanel11.TabIndex = 0
        '
        'Menu_AttivitaLinkLabel
        '
        Me.Menu_AttivitaLinkLabel.ActiveLinkColor = System.Drawing.Color.Transparent
        Me.Menu_AttivitaLinkLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Menu_AttivitaLinkLabel.AutoSize = True
        Me.Menu_AttivitaLinkLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Menu_AttivitaLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Menu_AttivitaLinkLabel.LinkColor = System.Drawing.Color.Black
        Me.Menu_AttivitaLinkLabel.Location = New System.Drawing.Point(33, 7)
        Me.Menu_AttivitaLinkLabel.Name = "Menu_AttivitaLinkLabel"
        Me.Menu_AttivitaLinkLabel.Size = New System.Drawing.Size(39, 13)
        Me.Menu_AttivitaLinkLabel.TabIndex = 23
        Me.Menu_AttivitaLinkLabel.TabStop = True
        Me.Menu_AttivitaLinkLabel.Text = "Attivita"
        Me.Menu_AttivitaLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox21
        '
        Me.PictureBox21.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(3, 59)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(24, 22)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox21.TabIndex = 20
        Me.PictureBox21.TabStop = False
        '
        'PresenzeLinkLabel
        '
        Me.PresenzeLinkLabel.ActiveLinkColor = System.Drawing.Color.Transparent
        Me.PresenzeLinkLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PresenzeLinkLabel.AutoSize = True
        Me.PresenzeLinkLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PresenzeLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.PresenzeLinkLabel.LinkColor = System.Drawing.Color.Black
        Me.PresenzeLinkLabel.Location = New System.Drawing.Point(33, 35)
        Me.PresenzeLinkLabel.Name = "PresenzeLinkLabel"
        Me.PresenzeLinkLabel.Size = New System.Drawing.Size(51, 13)
        Me.PresenzeLinkLabel.TabIndex = 19
        Me.PresenzeLinkLabel.TabStop = True
        Me.PresenzeLinkLabel.Text = "Presenze"
        Me.PresenzeLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox22
        '
        Me.PictureBox22.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PictureBox22.Image = CType(resources.GetObject("PictureBox22.Image"), System.Drawing.Image)
        Me.PictureBox22.Location = New System.Drawing.Point(3, 31)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(24, 22)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox22.TabIndex = 18
        Me.PictureBox22.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PictureBox26.Image = CType(resources.GetObject("PictureBox26.Image"), System.Drawing.Image)
        Me.PictureBox26.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(24, 22)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox26.TabIndex = 10
        Me.PictureBox26.TabStop = False
        '
        'RubricaLinkLabel
        '
        Me.RubricaLinkLabel.ActiveLinkColor = System.Drawing.Color.Transparent
        Me.RubricaLinkLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.RubricaLinkLabel.AutoSize = True
        Me.RubricaLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.RubricaLinkLabel.LinkColor = System.Drawing.Color.Black
        Me.RubricaLinkLabel.Location = New System.Drawing.Point(33, 64)
        Me.RubricaLinkLabel.Name = "RubricaLinkLabel"
        Me.RubricaLinkLabel.Size = New System.Drawing.Size(44, 13)
        Me.RubricaLinkLabel.TabIndex = 21
        Me.RubricaLinkLabel.TabStop = True
        Me.RubricaLinkLabel.Text = "Rubrica"
        '
        'AmministrazioneXpTaskBox
        '
        Me.AmministrazioneXpTaskBox.BackColor = System.Drawing.Color.Transparent
        Me.AmministrazioneXpTaskBox.Controls.Add(Me.TableLayoutPanel6)
        Me.AmministrazioneXpTaskBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.AmministrazioneXpTaskBox.Intestazione = "Amministrazione"
        Me.AmministrazioneXpTaskBox.Location = New System.Drawing.Point(4, 0)
        Me.AmministrazioneXpTaskBox.Name = "AmministrazioneXpTaskBox"
        Me.AmministrazioneXpTaskBox.Size = New System.Drawing.Size(186, 264)
        Me.AmministrazioneXpTaskBox.TabIndex = 18
        Me.AmministrazioneXpTaskBox.Tema = XpTaskBox.TemiStile.Normal
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.ReportLinkLabel, 1, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.PictureBox19, 0, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.FestiviLinkLabel, 1, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.PictureBox18, 0, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.QualificheLinkLabel, 1, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.PictureBox8, 0, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.AutorizzazioniLinkLabel, 1, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.PictureBox7, 0, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.PictureBox5, 0, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.UtentiLinkLabel, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.PictureBox2, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.ClientiLinkLabel, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.PictureBox3, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.PictureBox4, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.AreeLinkLabel, 1, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.SediLinkLabel, 1, 3)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(9, 45)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 8
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(169, 213)
        Me.TableLayoutPanel6.TabIndex = 1
        '
        'ReportLinkLabel
        '
        Me.ReportLinkLabel.ActiveLinkColor = System.Drawing.Color.Transparent
        Me.ReportLinkLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ReportLinkLabel.AutoSize = True
        Me.ReportLinkLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ReportLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.ReportLinkLabel.LinkColor = System.Drawing.Color.Black
        Me.ReportLinkLabel.Location = New System.Drawing.Point(33, 191)
        Me.ReportLinkLabel.Name = "ReportLinkLabel"
        Me.ReportLinkLabel.Size = New System.Drawing.Size(39, 13)
        Me.ReportLinkLabel.TabIndex = 33
        Me.ReportLinkLabel.TabStop = True
        Me.ReportLinkLabel.Text = "Report"
        Me.ReportLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox19
        '
        Me.PictureBox19.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PictureBox19.Image = My.Resources.Resources.Scheda
        Me.PictureBox19.Location = New System.Drawing.Point(3, 186)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(24, 22)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox19.TabIndex = 32
        Me.PictureBox19.TabStop = False
        '
        'FestiviLinkLabel
        '
        Me.FestiviLinkLabel.ActiveLinkColor = System.Drawing.Color.Transparent
        Me.FestiviLinkLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.FestiviLinkLabel.AutoSize = True
        Me.FestiviLinkLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FestiviLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.FestiviLinkLabel.LinkColor = System.Drawing.Color.Black
        Me.FestiviLinkLabel.Location = New System.Drawing.Point(33, 162)
        Me.FestiviLinkLabel.Name = "FestiviLinkLabel"
        Me.FestiviLinkLabel.Size = New System.Drawing.Size(37, 13)
        Me.FestiviLinkLabel.TabIndex = 31
        Me.FestiviLinkLabel.TabStop = True
        Me.FestiviLinkLabel.Text = "Festivi"
        Me.FestiviLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox18
        '
        Me.PictureBox18.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PictureBox18.Image = My.Resources.Resources.Festivi
        Me.PictureBox18.Location = New System.Drawing.Point(3, 159)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(24, 20)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox18.TabIndex = 30
        Me.PictureBox18.TabStop = False
        '
        'QualificheLinkLabel
        '
        Me.QualificheLinkLabel.ActiveLinkColor = System.Drawing.Color.Transparent
        Me.QualificheLinkLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.QualificheLinkLabel.AutoSize = True
        Me.QualificheLinkLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.QualificheLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.QualificheLinkLabel.LinkColor = System.Drawing.Color.Black
        Me.QualificheLinkLabel.Location = New System.Drawing.Point(33, 136)
        Me.QualificheLinkLabel.Name = "QualificheLinkLabel"
        Me.QualificheLinkLabel.Size = New System.Drawing.Size(54, 13)
        Me.QualificheLinkLabel.TabIndex = 29
        Me.QualificheLinkLabel.TabStop = True
        Me.QualificheLinkLabel.Text = "Qualifiche"
        Me.QualificheLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox8
        '
        Me.PictureBox8.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PictureBox8.Image = My.Resources.Resources.Qualifiche
        Me.PictureBox8.Location = New System.Drawing.Point(3, 133)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(24, 20)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox8.TabIndex = 28
        Me.PictureBox8.TabStop = False
        '
        'AutorizzazioniLinkLabel
        '
        Me.AutorizzazioniLinkLabel.ActiveLinkColor = System.Drawing.Color.Transparent
        Me.AutorizzazioniLinkLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.AutorizzazioniLinkLabel.AutoSize = True
        Me.AutorizzazioniLinkLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AutorizzazioniLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.AutorizzazioniLinkLabel.LinkColor = System.Drawing.Color.Black
        Me.AutorizzazioniLinkLabel.Location = New System.Drawing.Point(33, 110)
        Me.AutorizzazioniLinkLabel.Name = "AutorizzazioniLinkLabel"
        Me.AutorizzazioniLinkLabel.Size = New System.Drawing.Size(71, 13)
        Me.AutorizzazioniLinkLabel.TabIndex = 27
        Me.AutorizzazioniLinkLabel.TabStop = True
        Me.AutorizzazioniLinkLabel.Text = "Autorizzazioni"
        Me.AutorizzazioniLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox7
        '
        Me.PictureBox7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PictureBox7.Image = My.Resources.Resources.Autorizzazioni
        Me.PictureBox7.Location = New System.Drawing.Point(3, 107)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(24, 20)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox7.TabIndex = 26
        Me.PictureBox7.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PictureBox5.Image = My.Resources.Resources.home
        Me.PictureBox5.Location = New System.Drawing.Point(3, 81)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(24, 20)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox5.TabIndex = 25
        Me.PictureBox5.TabStop = False
        '
        'UtentiLinkLabel
        '
        Me.UtentiLinkLabel.ActiveLinkColor = System.Drawing.Color.Transparent
        Me.UtentiLinkLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.UtentiLinkLabel.AutoSize = True
        Me.UtentiLinkLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UtentiLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.UtentiLinkLabel.LinkColor = System.Drawing.Color.Black
        Me.UtentiLinkLabel.Location = New System.Drawing.Point(33, 6)
        Me.UtentiLinkLabel.Name = "UtentiLinkLabel"
        Me.UtentiLinkLabel.Size = New System.Drawing.Size(35, 13)
        Me.UtentiLinkLabel.TabIndex = 23
        Me.UtentiLinkLabel.TabStop = True
        Me.UtentiLinkLabel.Text = "Utenti"
        Me.UtentiLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PictureBox2.Image = My.Resources.Resources.cubi
        Me.PictureBox2.Location = New System.Drawing.Point(3, 55)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(24, 20)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 20
        Me.PictureBox2.TabStop = False
        '
        'ClientiLinkLabel
        '
        Me.ClientiLinkLabel.ActiveLinkColor = System.Drawing.Color.Transparent
        Me.ClientiLinkLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ClientiLinkLabel.AutoSize = True
        Me.ClientiLinkLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ClientiLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.ClientiLinkLabel.LinkColor = System.Drawing.Color.Black
        Me.ClientiLinkLabel.Location = New System.Drawing.Point(33, 32)
        Me.ClientiLinkLabel.Name = "ClientiLinkLabel"
        Me.ClientiLinkLabel.Size = New System.Drawing.Size(35, 13)
        Me.ClientiLinkLabel.TabIndex = 19
        Me.ClientiLinkLabel.TabStop = True
        Me.ClientiLinkLabel.Text = "Clienti"
        Me.ClientiLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(3, 29)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(24, 20)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabIndex = 18
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(24, 20)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabIndex = 10
        Me.PictureBox4.TabStop = False
        '
        'AreeLinkLabel
        '
        Me.AreeLinkLabel.ActiveLinkColor = System.Drawing.Color.Transparent
        Me.AreeLinkLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.AreeLinkLabel.AutoSize = True
        Me.AreeLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.AreeLinkLabel.LinkColor = System.Drawing.Color.Black
        Me.AreeLinkLabel.Location = New System.Drawing.Point(33, 58)
        Me.AreeLinkLabel.Name = "AreeLinkLabel"
        Me.AreeLinkLabel.Size = New System.Drawing.Size(71, 13)
        Me.AreeLinkLabel.TabIndex = 21
        Me.AreeLinkLabel.TabStop = True
        Me.AreeLinkLabel.Text = "Aree sviluppo"
        '
        'SediLinkLabel
        '
        Me.SediLinkLabel.ActiveLinkColor = System.Drawing.Color.White
        Me.SediLinkLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SediLinkLabel.AutoSize = True
        Me.SediLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.SediLinkLabel.LinkColor = System.Drawing.Color.Black
        Me.SediLinkLabel.Location = New System.Drawing.Point(33, 84)
        Me.SediLinkLabel.Name = "SediLinkLabel"
        Me.SediLinkLabel.Size = New System.Drawing.Size(28, 13)
        Me.SediLinkLabel.TabIndex = 24
        Me.SediLinkLabel.TabStop = True
        Me.SediLinkLabel.Text = "Sedi"
        '
        'Titolo_Panel
        '
        Me.Titolo_Panel.BackColor = System.Drawing.Color.Gainsboro
        Me.Titolo_Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Titolo_Panel.Controls.Add(Me.TitoloImagePictureBox)
        Me.Titolo_Panel.Controls.Add(Me.Titolo_SchedaLabel)
        Me.Titolo_Panel.Dock = System.Windows.Forms.DockStyle.Top
        Me.Titolo_Panel.Location = New System.Drawing.Point(0, 0)
        Me.Titolo_Panel.Name = "Titolo_Panel"
        Me.Titolo_Panel.Size = New System.Drawing.Size(418, 6)
        Me.Titolo_Panel.TabIndex = 21
        Me.Titolo_Panel.Visible = False
        '
        'TitoloImagePictureBox
        '
        Me.TitoloImagePictureBox.Location = New System.Drawing.Point(2, 1)
        Me.TitoloImagePictureBox.Name = "TitoloImagePictureBox"
        Me.TitoloImagePictureBox.Size = New System.Drawing.Size(24, 22)
        Me.TitoloImagePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.TitoloImagePictureBox.TabIndex = 1
        Me.TitoloImagePictureBox.TabStop = False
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
        Me.Titolo_SchedaLabel.Size = New System.Drawing.Size(352, 0)
        Me.Titolo_SchedaLabel.TabIndex = 0
        Me.Titolo_SchedaLabel.Text = "Titolo"
        Me.Titolo_SchedaLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BodyPanel
        '
        Me.BodyPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BodyPanel.Controls.Add(Me.GestioneTabControl)
        Me.BodyPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BodyPanel.Location = New System.Drawing.Point(0, 0)
        Me.BodyPanel.Name = "BodyPanel"
        Me.BodyPanel.Size = New System.Drawing.Size(418, 407)
        Me.BodyPanel.TabIndex = 0
        '
        'GestioneTabControl
        '
        Me.GestioneTabControl.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.GestioneTabControl.Controls.Add(Me.NULL_TabPage)
        Me.GestioneTabControl.Controls.Add(Me.ATT_TabPage)
        Me.GestioneTabControl.Controls.Add(Me.CON_TabPage)
        Me.GestioneTabControl.Controls.Add(Me.PRE_TabPage)
        Me.GestioneTabControl.Controls.Add(Me.SED_TabPage)
        Me.GestioneTabControl.Controls.Add(Me.AUT_TabPage)
        Me.GestioneTabControl.Controls.Add(Me.QUA_TabPage)
        Me.GestioneTabControl.Controls.Add(Me.CLI_TabPage)
        Me.GestioneTabControl.Controls.Add(Me.ARE_TabPage)
        Me.GestioneTabControl.Controls.Add(Me.UTE_TabPage)
        Me.GestioneTabControl.Controls.Add(Me.REP_TabPage)
        Me.GestioneTabControl.Controls.Add(Me.FES_TabPage)
        Me.GestioneTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GestioneTabControl.ItemSize = New System.Drawing.Size(44, 24)
        Me.GestioneTabControl.Location = New System.Drawing.Point(0, 0)
        Me.GestioneTabControl.Name = "GestioneTabControl"
        Me.GestioneTabControl.SelectedIndex = 0
        Me.GestioneTabControl.Size = New System.Drawing.Size(416, 405)
        Me.GestioneTabControl.TabIndex = 3
        Me.GestioneTabControl.Visible = False
        '
        'NULL_TabPage
        '
        Me.NULL_TabPage.Location = New System.Drawing.Point(4, 28)
        Me.NULL_TabPage.Name = "NULL_TabPage"
        Me.NULL_TabPage.Size = New System.Drawing.Size(408, 373)
        Me.NULL_TabPage.TabIndex = 3
        Me.NULL_TabPage.Text = "NULL"
        Me.NULL_TabPage.UseVisualStyleBackColor = True
        '
        'ATT_TabPage
        '
        Me.ATT_TabPage.Controls.Add(Me.Scheda_AttivitaSplitContainer)
        Me.ATT_TabPage.Location = New System.Drawing.Point(4, 28)
        Me.ATT_TabPage.Name = "ATT_TabPage"
        Me.ATT_TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.ATT_TabPage.Size = New System.Drawing.Size(408, 373)
        Me.ATT_TabPage.TabIndex = 0
        Me.ATT_TabPage.Text = "Attivita"
        Me.ATT_TabPage.UseVisualStyleBackColor = True
        '
        'Scheda_AttivitaSplitContainer
        '
        Me.Scheda_AttivitaSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Scheda_AttivitaSplitContainer.Location = New System.Drawing.Point(3, 3)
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
        Me.Scheda_AttivitaSplitContainer.Size = New System.Drawing.Size(402, 367)
        Me.Scheda_AttivitaSplitContainer.SplitterDistance = 200
        Me.Scheda_AttivitaSplitContainer.TabIndex = 33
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
        Me.AttivitaDataGridView.Size = New System.Drawing.Size(402, 175)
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
        Me.AttivitaBindingNavigator.Size = New System.Drawing.Size(402, 25)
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
        '
        'Modifica_AttivitaToolStripButton
        '
        Me.Modifica_AttivitaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Modifica_AttivitaToolStripButton.Image = My.Resources.Resources.Modifica
        Me.Modifica_AttivitaToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Modifica_AttivitaToolStripButton.Name = "Modifica_AttivitaToolStripButton"
        Me.Modifica_AttivitaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Modifica_AttivitaToolStripButton.Text = "Modifica"
        '
        'Elimina_AttivitaToolStripButton
        '
        Me.Elimina_AttivitaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Elimina_AttivitaToolStripButton.Image = CType(resources.GetObject("Elimina_AttivitaToolStripButton.Image"), System.Drawing.Image)
        Me.Elimina_AttivitaToolStripButton.Name = "Elimina_AttivitaToolStripButton"
        Me.Elimina_AttivitaToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Elimina_AttivitaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Elimina_AttivitaToolStripButton.Text = "Elimina"
        '
        'Salva_AttivitaToolStripButton
        '
        Me.Salva_AttivitaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Salva_AttivitaToolStripButton.Image = CType(resources.GetObject("Salva_AttivitaToolStripButton.Image"), System.Drawing.Image)
        Me.Salva_AttivitaToolStripButton.Name = "Salva_AttivitaToolStripButton"
        Me.Salva_AttivitaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Salva_AttivitaToolStripButton.Text = "Salva dati"
        '
        'ToolStripSeparator32
        '
        Me.ToolStripSeparator32.Name = "ToolStripSeparator32"
        Me.ToolStripSeparator32.Size = New System.Drawing.Size(6, 25)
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
        '
        'PrintPreview_AttivitaToolStripButton
        '
        Me.PrintPreview_AttivitaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintPreview_AttivitaToolStripButton.Image = CType(resources.GetObject("PrintPreview_AttivitaToolStripButton.Image"), System.Drawing.Image)
        Me.PrintPreview_AttivitaToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintPreview_AttivitaToolStripButton.Name = "PrintPreview_AttivitaToolStripButton"
        Me.PrintPreview_AttivitaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PrintPreview_AttivitaToolStripButton.Text = "Anteprima di stampa"
        '
        'Print_AttivitaToolStripButton
        '
        Me.Print_AttivitaToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Print_AttivitaToolStripButton.Image = CType(resources.GetObject("Print_AttivitaToolStripButton.Image"), System.Drawing.Image)
        Me.Print_AttivitaToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.Print_AttivitaToolStripButton.Name = "Print_AttivitaToolStripButton"
        Me.Print_AttivitaToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Print_AttivitaToolStripButton.Text = "Stampa"
        '
        'Lavori_AttivitaDataGridView
        '
        Me.Lavori_AttivitaDataGridView.AllowUserToAddRows = False
        Me.Lavori_AttivitaDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.Lavori_AttivitaDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lavori_AttivitaDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.Lavori_AttivitaDataGridView.ColumnHeadersHeight = 31
        Me.Lavori_AttivitaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Lavori_AttivitaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID_LavoroColumn, Me.Cod_Utente_LavoroColumn, Me.Data_LavoroColumn, Me.Nome_LavoroColumn, Me.Descrizione_LavoroColumn, Me.Cod_Attivita_LavoroColumn, Me.Tempo_LavoroColumn})
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Lavori_AttivitaDataGridView.DefaultCellStyle = DataGridViewCellStyle9
        Me.Lavori_AttivitaDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lavori_AttivitaDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.Lavori_AttivitaDataGridView.ReadOnly = True
        Me.Lavori_AttivitaDataGridView.Location = New System.Drawing.Point(0, 52)
        Me.Lavori_AttivitaDataGridView.Name = "Lavori_AttivitaDataGridView"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lavori_AttivitaDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.Lavori_AttivitaDataGridView.RowHeadersWidth = 31
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.Lavori_AttivitaDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle11
    End Sub


End Class
