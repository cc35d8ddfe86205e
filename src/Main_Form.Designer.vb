Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla all'interno dell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.File_MenuStrip = New System.Windows.Forms.MenuStrip
        Me.Menu_FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LoginToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LogoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator45 = New System.Windows.Forms.ToolStripSeparator
        Me.Print_SetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator35 = New System.Windows.Forms.ToolStripSeparator
        Me.EsciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DirectoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MarginiStampaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_VisualizzaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuLateraleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BarraDiStatoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ScermoInteroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_StrumentiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AttivitaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PresenzeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RubricaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProfiloPersonaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MioBellanorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MieAttivitàToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_AmministrazioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UtentiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClientiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AreeSviluppoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SediToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AutorizzazioniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.QualificheToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FestiviToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatoStatusStrip = New System.Windows.Forms.StatusStrip
        Me.MessaggioToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.Main_BodySplitContainer = New System.Windows.Forms.SplitContainer
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.SedeXpTaskBox = New XpTaskBox.XpTaskBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.SedeComboBox = New System.Windows.Forms.ComboBox
        Me.Periodo_AnnoXpTaskBox = New XpTaskBox.XpTaskBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Anno_PeriodoNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.UtentiXpTaskBox = New XpTaskBox.XpTaskBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.RubricaXpTaskBox = New XpTaskBox.XpTaskBox
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel
        Me.Dipendenti_RubricaRadioButton = New System.Windows.Forms.RadioButton
        Me.Aziende_RubricaRadioButton = New System.Windows.Forms.RadioButton
        Me.Privati_RubricaRadioButton = New System.Windows.Forms.RadioButton
        Me.Tutti_RubricaRadioButton = New System.Windows.Forms.RadioButton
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
        Me.RicercaXpTaskBox = New XpTaskBox.XpTaskBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.RicercaTextBox = New System.Windows.Forms.TextBox
        Me.StrumentiXpTaskBox = New XpTaskBox.XpTaskBox
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel
        Me.Menu_AttivitaLinkLabel = New System.Windows.Forms.LinkLabel
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.PresenzeLinkLabel = New System.Windows.Forms.LinkLabel
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        Me.PictureBox26 = New System.Windows.Forms.PictureBox
        Me.RubricaLinkLabel = New System.Windows.Forms.LinkLabel
        Me.AmministrazioneXpTaskBox = New XpTaskBox.XpTaskBox
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel
        Me.ReportLinkLabel = New System.Windows.Forms.LinkLabel
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.FestiviLinkLabel = New System.Windows.Forms.LinkLabel
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.QualificheLinkLabel = New System.Windows.Forms.LinkLabel
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.AutorizzazioniLinkLabel = New System.Windows.Forms.LinkLabel
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.UtentiLinkLabel = New System.Windows.Forms.LinkLabel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.ClientiLinkLabel = New System.Windows.Forms.LinkLabel
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.AreeLinkLabel = New System.Windows.Forms.LinkLabel
        Me.SediLinkLabel = New System.Windows.Forms.LinkLabel
        Me.Titolo_Panel = New System.Windows.Forms.Panel
        Me.TitoloImagePictureBox = New System.Windows.Forms.PictureBox
        Me.Titolo_SchedaLabel = New System.Windows.Forms.Label
        Me.BodyPanel = New System.Windows.Forms.Panel
        Me.GestioneTabControl = New System.Windows.Forms.TabControl
        Me.NULL_TabPage = New System.Windows.Forms.TabPage
        Me.ATT_TabPage = New System.Windows.Forms.TabPage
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
        Me.CON_TabPage = New System.Windows.Forms.TabPage
        Me.ContattiDataGridView = New System.Windows.Forms.DataGridView
        Me.ID_ContattoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Cod_Utente_DipendenteColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Tipo_ContattoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nome_RubricaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nome_ContattoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Cognome_ContattoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Tel_Casa_ContattoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Tel_Ufficio_ContattoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Tel_Cellulare_ContattoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Fax_ContattoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Email_ContattoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContattiBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel10 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton33 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton34 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator37 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox10 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator38 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton35 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton36 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator39 = New System.Windows.Forms.ToolStripSeparator
        Me.Nuovo_ContattoToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Modifica_ContattoToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Elimina_ContattoToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Salva_ContattoToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator40 = New System.Windows.Forms.ToolStripSeparator
        Me.Aggiorna_ContattoToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PRE_TabPage = New System.Windows.Forms.TabPage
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
        Me.SED_TabPage = New System.Windows.Forms.TabPage
        Me.Scheda_SediSplitContainer = New System.Windows.Forms.SplitContainer
        Me.SediDataGridView = New System.Windows.Forms.DataGridView
        Me.ID_SedeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nome_SedeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Indirizzo_SedeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Comune_SedeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Provincia_SedeColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.SediBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel7 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton41 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton42 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox7 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton43 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton44 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator
        Me.Nuovo_SedeToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Modifica_SedeToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Elimina_SedeToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Salva_SedeToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator
        Me.Aggiorna_SedeToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.UtentiSedeDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Cod_Qualifica_UtenteSedeColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Cod_Sede_UtenteSedeColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Cod_Autorizzazione_UtenteSedeColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UtentiSedeBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel16 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton59 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton60 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator55 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox13 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator56 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton61 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton62 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator57 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton63 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton64 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton65 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton66 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator58 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton67 = New System.Windows.Forms.ToolStripButton
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip
        Me.UtentiSedeToolStripLabel = New System.Windows.Forms.ToolStripLabel
        Me.Resize_Utenti_SedeToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Label26 = New System.Windows.Forms.Label
        Me.AUT_TabPage = New System.Windows.Forms.TabPage
        Me.AutorizzazioniDataGridView = New System.Windows.Forms.DataGridView
        Me.ID_AutorizzazioneColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nome_AutorizzazioneColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Amministrazione_AutorizzazioneColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.AutorizzazioniBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.Nuovo_AutorizzazioneToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Modifica_AutorizzazioneToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Elimina_AutorizzazioneToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Salva_AutorizzazioneToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.Aggiorna_AutorizzazioneToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.QUA_TabPage = New System.Windows.Forms.TabPage
        Me.QualificheDataGridView = New System.Windows.Forms.DataGridView
        Me.ID_QualificaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nome_QualificaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QualificheBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.Nuovo_QualificaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Modifica_QualificaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Elimina_QualificaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Salva_QualificaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.Aggiorna_QualificaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.CLI_TabPage = New System.Windows.Forms.TabPage
        Me.Scheda_ClientiSplitContainer = New System.Windows.Forms.SplitContainer
        Me.ClientiDataGridView = New System.Windows.Forms.DataGridView
        Me.ID_ClienteColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Sigla_ClienteColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nome_ClienteColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ClientiBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.Nuovo_ClienteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Modifica_ClienteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Elimina_ClienteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Salva_ClienteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.Aggiorna_ClienteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.AreeClienteDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Cod_Cliente_AreaClienteColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.AreeClienteBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel14 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton29 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton30 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator46 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox9 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator47 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton31 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton32 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator49 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton45 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton46 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton47 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton48 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator50 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton49 = New System.Windows.Forms.ToolStripButton
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.ToolStrip4 = New System.Windows.Forms.ToolStrip
        Me.AreeClienteToolStripLabel = New System.Windows.Forms.ToolStripLabel
        Me.Resize_Aree_ClienteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Label27 = New System.Windows.Forms.Label
        Me.ARE_TabPage = New System.Windows.Forms.TabPage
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
        Me.UTE_TabPage = New System.Windows.Forms.TabPage
        Me.Scheda_UtentiSplitContainer = New System.Windows.Forms.SplitContainer
        Me.UtentiDataGridView = New System.Windows.Forms.DataGridView
        Me.ID_UtenteColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Matricola_UtenteColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nome_UtenteColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Cognome_UtenteColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Username_UtenteColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Password_UtenteColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Cod_Qualifica_UtenteColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Cod_Sede_UtenteColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Cod_Autorizzazione_UtenteColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Ore_Lavorative_UtenteColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UtentiBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton17 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton18 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox5 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton19 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton20 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator
        Me.Nuovo_UtenteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Modifica_UtenteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Elimina_UtenteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Salva_UtenteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Presenze_UtenteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Attivita_UtenteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator
        Me.Aggiorna_UtenteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.LavoriUtenteDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Cod_Utente_LavoriUtenteColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Cod_Attivita_LavoriUtenteColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LavoriUtenteBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel13 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton70 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton71 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator60 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox14 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator61 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton72 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton73 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator62 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton74 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton75 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton76 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton77 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator63 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton78 = New System.Windows.Forms.ToolStripButton
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.LavoriUtenteToolStrip = New System.Windows.Forms.ToolStrip
        Me.LavoriUtenteToolStripLabel = New System.Windows.Forms.ToolStripLabel
        Me.Resize_Lavori_UtenteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip6 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel18 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton80 = New System.Windows.Forms.ToolStripButton
        Me.Label29 = New System.Windows.Forms.Label
        Me.REP_TabPage = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.SelezionaAttivita_Button = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.ReportSinteticoRadioButton = New System.Windows.Forms.RadioButton
        Me.ReportAnaliticoRadioButton = New System.Windows.Forms.RadioButton
        Me.Cod_AttivitaReportComboBox = New System.Windows.Forms.ComboBox
        Me.Report_AttivitaButton = New System.Windows.Forms.Button
        Me.FES_TabPage = New System.Windows.Forms.TabPage
        Me.FestiviDataGridView = New System.Windows.Forms.DataGridView
        Me.Data_FestivoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Cod_Sede_FestivoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nome_FestivoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FestiviBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton22 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox6 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton23 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton24 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator
        Me.Nuovo_FestivoToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Nuovo_Festivo_StandardToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Modifica_FestivoToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Elimina_FestivoToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Salva_FestivoToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator
        Me.Aggiorna_FestivoToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PrintDocument = New System.Drawing.Printing.PrintDocument
        Me.Menu_LateralePanel = New System.Windows.Forms.Panel
        Me.Nome_AttivitaTextBox = New System.Windows.Forms.TextBox
        Me.Data_AttivitaTextBox = New System.Windows.Forms.TextBox
        Me.Cod_AttivitaMaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.SelezionaButton = New System.Windows.Forms.Button
        Me.Chiave_RicercaLabel = New System.Windows.Forms.Label
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.Chiave_RicercaTextBox = New System.Windows.Forms.TextBox
        Me.Ricerca_NomeRadioButton = New System.Windows.Forms.RadioButton
        Me.Ricerca_codiceRadioButton = New System.Windows.Forms.RadioButton
        Me.Utente_FiltroCheckBox = New System.Windows.Forms.CheckBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Utente_FiltroComboBox = New System.Windows.Forms.ComboBox
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.AziendeLinkLabel = New System.Windows.Forms.LinkLabel
        Me.Tutti_ContattiLinkLabel = New System.Windows.Forms.LinkLabel
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PrivatiLinkLabel = New System.Windows.Forms.LinkLabel
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Attivita_AccettateLinkLabel = New System.Windows.Forms.LinkLabel
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.AreaTextBox = New System.Windows.Forms.TextBox
        Me.ScegliAreaButton = New System.Windows.Forms.Button
        Me.ClienteTextBox = New System.Windows.Forms.TextBox
        Me.Cod_AreaMaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Calendario_FiltroCheckBox = New System.Windows.Forms.CheckBox
        Me.Anno_FiltroNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Mese_FiltroComboBox = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Giorni_FerieLabel = New System.Windows.Forms.Label
        Me.Giorni_MalattiaLabel = New System.Windows.Forms.Label
        Me.Ore_PermessoLabel = New System.Windows.Forms.Label
        Me.Straordinari_FestiviLabel = New System.Windows.Forms.Label
        Me.Straordinari_OrdinariLabel = New System.Windows.Forms.Label
        Me.Giorni_LavoratiLabel = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Totale_OreLabel = New System.Windows.Forms.Label
        Me.AnnoNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.MeseComboBox = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.AttivitaLinkLabel = New System.Windows.Forms.LinkLabel
        Me.PannelloLinkLabel = New System.Windows.Forms.LinkLabel
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.PrintDialog = New System.Windows.Forms.PrintDialog
        Me.PrintPreviewDialog = New System.Windows.Forms.PrintPreviewDialog
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.FolderBrowserDialog = New System.Windows.Forms.FolderBrowserDialog
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.XpTaskBox1 = New XpTaskBox.XpTaskBox
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel
        Me.XpTaskBox2 = New XpTaskBox.XpTaskBox
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Dim Label28 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Me.File_MenuStrip.SuspendLayout()
        Me.StatoStatusStrip.SuspendLayout()
        Me.Main_BodySplitContainer.Panel1.SuspendLayout()
        Me.Main_BodySplitContainer.Panel2.SuspendLayout()
        Me.Main_BodySplitContainer.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SedeXpTaskBox.SuspendLayout()
        Me.Periodo_AnnoXpTaskBox.SuspendLayout()
        CType(Me.Anno_PeriodoNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UtentiXpTaskBox.SuspendLayout()
        Me.RubricaXpTaskBox.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.AttivitaXpTaskBox.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.AreaSviluppoXpTaskBox.SuspendLayout()
        Me.CalendarioTemporaleXpTaskBox.SuspendLayout()
        CType(Me.Filtro_AnnoNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RiepilogoPresenzeXpTaskBox.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.PeriodoXpTaskBox.SuspendLayout()
        CType(Me.Anno_CalendarioNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RicercaXpTaskBox.SuspendLayout()
        Me.StrumentiXpTaskBox.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AmministrazioneXpTaskBox.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Titolo_Panel.SuspendLayout()
        CType(Me.TitoloImagePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BodyPanel.SuspendLayout()
        Me.GestioneTabControl.SuspendLayout()
        Me.ATT_TabPage.SuspendLayout()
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
        Me.CON_TabPage.SuspendLayout()
        CType(Me.ContattiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContattiBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContattiBindingNavigator.SuspendLayout()
        Me.PRE_TabPage.SuspendLayout()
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
        Me.SED_TabPage.SuspendLayout()
        Me.Scheda_SediSplitContainer.Panel1.SuspendLayout()
        Me.Scheda_SediSplitContainer.Panel2.SuspendLayout()
        Me.Scheda_SediSplitContainer.SuspendLayout()
        CType(Me.SediDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SediBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SediBindingNavigator.SuspendLayout()
        CType(Me.UtentiSedeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UtentiSedeBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UtentiSedeBindingNavigator.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        Me.AUT_TabPage.SuspendLayout()
        CType(Me.AutorizzazioniDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutorizzazioniBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AutorizzazioniBindingNavigator.SuspendLayout()
        Me.QUA_TabPage.SuspendLayout()
        CType(Me.QualificheDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QualificheBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QualificheBindingNavigator.SuspendLayout()
        Me.CLI_TabPage.SuspendLayout()
        Me.Scheda_ClientiSplitContainer.Panel1.SuspendLayout()
        Me.Scheda_ClientiSplitContainer.Panel2.SuspendLayout()
        Me.Scheda_ClientiSplitContainer.SuspendLayout()
        CType(Me.ClientiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientiBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClientiBindingNavigator.SuspendLayout()
        CType(Me.AreeClienteDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AreeClienteBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AreeClienteBindingNavigator.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.ToolStrip4.SuspendLayout()
        Me.ARE_TabPage.SuspendLayout()
        CType(Me.AreeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AreeBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AreeBindingNavigator.SuspendLayout()
        Me.UTE_TabPage.SuspendLayout()
        Me.Scheda_UtentiSplitContainer.Panel1.SuspendLayout()
        Me.Scheda_UtentiSplitContainer.Panel2.SuspendLayout()
        Me.Scheda_UtentiSplitContainer.SuspendLayout()
        CType(Me.UtentiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UtentiBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UtentiBindingNavigator.SuspendLayout()
        CType(Me.LavoriUtenteDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LavoriUtenteBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LavoriUtenteBindingNavigator.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.LavoriUtenteToolStrip.SuspendLayout()
        Me.ToolStrip6.SuspendLayout()
        Me.REP_TabPage.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.FES_TabPage.SuspendLayout()
        CType(Me.FestiviDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FestiviBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FestiviBindingNavigator.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Anno_FiltroNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.AnnoNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Location = New System.Drawing.Point(8, 94)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(33, 13)
        Label28.TabIndex = 98
        Label28.Text = "Data:"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
    End Sub
End Class
