' Drives the application's lifecycle. At startup and on logout it rebuilds the data and filter
' objects, binds every grid, navigator and lookup column to objData, and hides the working
' interface. Do_Login shows a login dialog that shares objData, then shows menus and panels by
' whether the user's authorization row grants administration. The calendar year and month controls
' write into objData's presence year and month, reload "PRE1" and redraw the presence grid; their
' handlers do nothing while objData is Nothing. Imposta_Menu_Filtro restores each tab's filter
' controls from Filtro and applies the stored filter to that tab's binding source.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Microsoft.Win32

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

#Region "Funzioni principali di gestione dell'applicazione"
#Region "Imposta il menu filtro"
    ''' <summary>
    ''' Picks a branch by Tipo_Scheda, but every Filtro lookup inside reads the form-level Scheda,
    ''' so the two must name the same tab. "FES", "ATT", "CON" and "UTE" end by having Filtro apply
    ''' its filter to that tab's binding source. Any other code changes nothing.
    ''' </summary>
    Private Sub Imposta_Menu_Filtro(ByVal Tipo_Scheda As String)
        Dim Area_Row As DBBellanorDataSet.Tab_AreeRow

        Select Case Tipo_Scheda
            ' Default state: the current year, the first month entry, and the site and area lists
            ' bound. ValueMember and DisplayMember are set before DataSource, so each list shows
            ' names while its SelectedValue gives the ID.
            Case "NULL"
                Filtro_AnnoNumericUpDown.Value = Now.Year
                Filtro_MeseComboBox.SelectedIndex = 0
                Anno_PeriodoNumericUpDown.Value = Now.Year
                SedeComboBox.ValueMember = "ID_Sede"
                SedeComboBox.DisplayMember = "Nome_Sede"
                SedeComboBox.DataSource = objData.DbBellanorDataSet.Tab_Sedi
                Filtro_AreaComboBox.ValueMember = "ID_Area"
                Filtro_AreaComboBox.DisplayMember = "Nome_Area"
                Filtro_AreaComboBox.DataSource = objData.AreeBindingSource

            Case "PRE"
                ' Month_Presenze is 1-based and SelectedIndex is 0-based, so month 3 selects index
                ' 2. This is the reverse of the +1 in
                ' Mese_CalendarioComboBox_SelectedIndexChanged. Setting these values can fire the
                ' calendar handlers, which reload presence data.
                Anno_CalendarioNumericUpDown.Value = objData.Year_Presenze
                Mese_CalendarioComboBox.SelectedIndex = objData.Month_Presenze - 1

            Case "FES"
                ' Selects the user's own site first. The If below then sets the selection again:
                ' to the stored site code when that code is positive, otherwise to the first
                ' entry.
                SedeComboBox.SelectedValue = objData.Get_Row_Utenti(objData.User_ID).Tab_SediRow.ID_Sede
                ' A stored year of 0 means no year was kept for this tab, so the current year is
                ' used.
                If Filtro.Get_Anno(Scheda) = 0 Then
                    Anno_PeriodoNumericUpDown.Value = Now.Date.Year
                Else
                    Anno_PeriodoNumericUpDown.Value = Filtro.Get_Anno(Scheda)
                End If
                If Filtro.Get_Cod_Sede(Scheda) > 0 Then
                    SedeComboBox.SelectedValue = Filtro.Get_Cod_Sede(Scheda)
                Else
                    SedeComboBox.SelectedIndex = 0
                End If
                Filtro.Set_Filtro(Scheda, objData.FestiviBindingSource)

            Case "ATT"
                ' Maps the stored type text to one of the four radio buttons. Any text not listed
                ' selects the "all" button.
                Select Case Filtro.Get_Tipo(Scheda)
                    Case "In Corso"
                        InCorso_AttivitaRadioButton.Checked = True
                    Case "Sospese"
                        Sospese_AttivitaRadioButton.Checked = True
                    Case "Chiuse"
                        Chiuse_AttivitaRadioButton.Checked = True
                    Case Else
                        Tutte_AttivitaRadioButton.Checked = True
                End Select
                RicercaTextBox.Text = Filtro.Get_Chiave_Ricerca(Scheda)
                ' A positive stored area code unchecks the all-areas box and selects that area.
                ' The row must exist in Tab_Aree, because its ID_Area is read directly from the
                ' FindByID_Area result.
                If Filtro.Get_Cod_Area(Scheda) > 0 Then
                    Area_AttivitaCheckBox.Checked = False
                    Area_Row = objData.DbBellanorDataSet.Tab_Aree.FindByID_Area(Filtro.Get_Cod_Area(Scheda))
                    Filtro_AreaComboBox.SelectedValue = Area_Row.ID_Area
                Else
                    Area_AttivitaCheckBox.Checked = True
                End If
                ' Year 0 again means no period filter, so the whole-calendar box is checked.
                ' Otherwise the stored month is used directly as SelectedIndex, so it must be
                ' within the month list's range.
                If Filtro.Get_Anno(Scheda) = 0 Then
                    Tutto_CalendarioCheckBox.Checked = True
                Else
                    Tutto_CalendarioCheckBox.Checked = False
                    Filtro_AnnoNumericUpDown.Value = Filtro.Get_Anno(Scheda)
                    Filtro_MeseComboBox.SelectedIndex = Filtro.Get_Mese(Scheda)
                End If
                Filtro.Set_Filtro(Scheda, objData.AttivitaBindingSource)

            Case "CON"
                Select Case Filtro.Get_Tipo("CON")
                    Case "Azienda"
                        Aziende_RubricaRadioButton.Checked = True
                    Case "Privato"
                        Privati_RubricaRadioButton.Checked = True
                    Case "Dipendente"
                        Dipendenti_RubricaRadioButton.Checked = True
                    Case Else
                        Tutti_RubricaRadioButton.Checked = True
                End Select
                RicercaTextBox.Text = Filtro.Get_Chiave_Ricerca(Scheda)
                Filtro.Set_Filtro(Scheda, objData.ContattiBindingSource)

            Case "UTE"
                RicercaTextBox.Text = Filtro.Get_Chiave_Ricerca(Scheda)
                Filtro.Set_Filtro(Scheda, objData.UtentiBindingSource)
        End Select
    End Sub
#End Region

#Region "Inizializza/Chiudi l'applicazione"
    ''' <summary>
    ''' Returns the form to its logged-out state. It runs on Load and on logout. Print margins are
    ''' in hundredths of an inch, so the page gets 0.2 inch on top, left and right and 0.4 inch at
    ''' the bottom.
    ''' </summary>
    Private Sub Inizializza_Applicazione()

        ' Imposta i parametri di stampa
        PrintDocument.DefaultPageSettings.Margins.Top = 20
        PrintDocument.DefaultPageSettings.Margins.Left = 20
        PrintDocument.DefaultPageSettings.Margins.Bottom = 40
        PrintDocument.DefaultPageSettings.Margins.Right = 20

        ' Inizializza le variabili
        ' The year picker goes back to its start value while objData is Nothing, so that the next
        ' login makes and shows the user's card as the first login of a run does.
        objData = Nothing
        Anno_CalendarioNumericUpDown.Value = Anno_CalendarioNumericUpDown.Minimum
        objData = New Data_Class()
        ' A fresh Filtro_Class means filters saved during the previous session do not carry over
        ' to the next login.
        Filtro = New Filtro_Class()

        ' Nasconde i menu principali
        Titolo_Panel.Hide()
        GestioneTabControl.Hide()
        ' The hide branch also hides the period-year and site boxes, which the show branch never
        ' reveals.
        Show_Menu_Laterale(False)

        ' Imposto il menu comandi
        StrumentiXpTaskBox.Collapse()
        StrumentiXpTaskBox.Enabled = False
        AmministrazioneXpTaskBox.Hide()
        ' The neutral tab is selected and Scheda set to "NULL" before Gestione_Scheda, so any code
        ' that reads Scheda sees the logged-out tab code.
        GestioneTabControl.SelectedTab = NULL_TabPage
        Scheda = "NULL"
        Gestione_Scheda(Scheda)

        ' Disabilitazione dell'interfaccia iniziale
        Show_Form(False)
        Enable_Menu_Alto(False)

        ' Rebinds every grid to the new objData's binding sources, because the ones it used before
        ' belong to the discarded object. Its result is not checked.
        Imposta_Form()
        Set_StatusMess("Pronto.")
    End Sub
#End Region

#Region "Visibilita' dei controlli"
    ''' <summary>
    ''' Shows or hides the side task boxes together, so every section's side menu appears or
    ''' disappears as a group.
    ''' </summary>
    Private Sub Show_Menu_Laterale(ByVal show As Boolean)
        If show Then
            PeriodoXpTaskBox.Show()
            RiepilogoPresenzeXpTaskBox.Show()
            AreaSviluppoXpTaskBox.Show()
            CalendarioTemporaleXpTaskBox.Show()
            AttivitaXpTaskBox.Show()
            RubricaXpTaskBox.Show()
            UtentiXpTaskBox.Show()
            RicercaXpTaskBox.Show()
        Else
            PeriodoXpTaskBox.Hide()
            RiepilogoPresenzeXpTaskBox.Hide()
            AreaSviluppoXpTaskBox.Hide()
            CalendarioTemporaleXpTaskBox.Hide()
            AttivitaXpTaskBox.Hide()
            RubricaXpTaskBox.Hide()
            UtentiXpTaskBox.Hide()
            RicercaXpTaskBox.Hide()
            Periodo_AnnoXpTaskBox.Hide()
            SedeXpTaskBox.Hide()
        End If
    End Sub

    Private Sub Show_Form(ByVal show As Boolean)
        If show Then
            GestioneTabControl.Show()
            Titolo_Panel.Show()
        Else
            GestioneTabControl.Hide()
            Titolo_Panel.Hide()
        End If
    End Sub

    ''' <summary>
    ''' A non-positive ID means no user is logged in, so this returns False without reading any
    ''' data. Otherwise it reads the administration flag from the authorization row linked to the
    ''' user's row, so that user must be present in objData.
    ''' </summary>
    Public Function Is_Admin_User(ByVal User_ID As Integer) As Boolean
        If User_ID > 0 Then
            Dim UTE_Row As DBBellanorDataSet.Tab_UtentiRow
            UTE_Row = objData.Get_Row_Utenti(User_ID)
            Return UTE_Row.Tab_AutorizzazioniRow.Amministazione_Autorizzazione
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' When enabling, the administration menu is visible only to admins and is then enabled for
    ''' everyone, where a hidden item cannot be reached. When disabling, that menu is only hidden,
    ''' and the other three menus are disabled.
    ''' </summary>
    Private Sub Enable_Menu_Alto(ByVal enable As Boolean)
        If enable Then

            ' Gestione visibilita' in base al ruolo utente
            If Is_Admin_User(objData.User_ID) Then
                Menu_AmministrazioneToolStripMenuItem.Visible = True
            Else
                Menu_AmministrazioneToolStripMenuItem.Visible = False
            End If

            ' Abilita le voci di menu'
            Menu_VisualizzaToolStripMenuItem.Enabled = True
            Menu_StrumentiToolStripMenuItem.Enabled = True
            Menu_AmministrazioneToolStripMenuItem.Enabled = True
            Menu_HelpToolStripMenuItem.Enabled = True
        Else
            Menu_AmministrazioneToolStripMenuItem.Visible = False
            Menu_VisualizzaToolStripMenuItem.Enabled = False
            Menu_StrumentiToolStripMenuItem.Enabled = False
            Menu_HelpToolStripMenuItem.Enabled = False
        End If
    End Sub
#End Region

#Region "Login e Logout utente"
    ''' <summary>
    ''' Loads the "UTE1" data before opening the dialog, so the login form works against the same
    ''' objData instance. A successful login is judged only by objData.User_ID being positive after
    ''' the dialog returns OK. Any other dialog result leaves the interface as it was.
    ''' </summary>
    Private Sub Do_Login()

        ' Visualizza la form di login
        Set_StatusMess("Pronto")
        Login_Frm = New Login_Form
        objData.Load_DataSet("UTE1")
        Login_Frm.objData = objData
        If Login_Frm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

            ' L'operazione e' stata confermata
            If objData.User_ID > 0 Then

                ' Login effettuato
                Show_Form(True)
                Enable_Menu_Alto(True)
                Titolo_Panel.Show()
                GestioneTabControl.Show()
                StrumentiXpTaskBox.Expand()
                StrumentiXpTaskBox.Enabled = True

                ' Eventuali menu utente
                If Is_Admin_User(objData.User_ID) Then
                    ' Admins see every work row and the user column. Other users get a filter such
                    ' as "Cod_Utente = 7" for user 7, which shows only their rows, and the user
                    ' column is hidden.
                    objData.LavoriAttivitaBindingSource.Filter = String.Empty
                    Lavori_AttivitaDataGridView.Columns("Cod_Utente_LavoroColumn").Visible = True
                    AmministrazioneXpTaskBox.Show()
                Else
                    objData.LavoriAttivitaBindingSource.Filter = "Cod_Utente = " & objData.User_ID
                    Lavori_AttivitaDataGridView.Columns("Cod_Utente_LavoroColumn").Visible = False
                End If

                ' Mostra le presenze
                GestioneTabControl.SelectedTab = PRE_TabPage
                Open_Finestra_LavoriPresenze(False)
                Open_Finestra_LavoriAttivita(False)
                Open_Finestra_UtentiSede(False)
                Open_Finestra_AreeCliente(False)
                Open_Finestra_LavoriUtente(False)
                Set_StatusMess(objData.Get_Row_Utenti(objData.User_ID).Nome_Utente & " connesso al sistema.")
            Else
                ' OK was returned but no valid user was set, so the interface stays hidden and the
                ' "UTE1" data is loaded again, as before the dialog.
                Show_Form(False)
                Enable_Menu_Alto(False)
                Set_StatusMess("Errore durante l'accesso al sistema.")
                objData.Load_DataSet("UTE1")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs only after objData exists, which lets Inizializza_Applicazione reset this control
    ''' without loading anything. "PRE1" is reloaded with the new year before the lookup, so the
    ''' search sees that year's rows. The key is the first of the month as "01/month/year", for
    ''' example "01/3/2024" for March 2024. If no row is found, Nuovo_Anno_Presenze runs for the
    ''' user and year, and the data is loaded again so the grid shows the new rows.
    ''' </summary>
    Private Sub Anno_CalendarioNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Anno_CalendarioNumericUpDown.ValueChanged
        If Not IsNothing(objData) Then
            Set_StatusMess("Pronto")

            ' Visualizza le informazioni 
            Titolo_SchedaLabel.Text = "Strumenti - Gestione cartellino presenze di " & Mese_CalendarioComboBox.SelectedItem & " " & Anno_CalendarioNumericUpDown.Value
            objData.Year_Presenze = Anno_CalendarioNumericUpDown.Value
            objData.Load_DataSet("PRE1")

            ' Ricerca la presenza, e se non la trova la crea
            If IsNothing(objData.Get_Row_Presenze(objData.User_ID, "01/" & objData.Month_Presenze & "/" & objData.Year_Presenze)) Then

                objData.Nuovo_Anno_Presenze(objData.User_ID, Anno_CalendarioNumericUpDown.Value)
                objData.Load_DataSet("PRE1")
            End If

            ' Visualizza le presenze
            Me.Set_Presenze(PresenzeDataGridView)
        End If
    End Sub

    ''' <summary>
    ''' Stores the month as SelectedIndex + 1, so index 0 becomes month 1, then reloads and redraws.
    ''' Unlike the year handler, it does not create rows when the month has none.
    ''' </summary>
    Private Sub Mese_CalendarioComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mese_CalendarioComboBox.SelectedIndexChanged
        If Not IsNothing(objData) Then
            Set_StatusMess("Pronto")

            ' Visualizza le informazioni 
            Titolo_SchedaLabel.Text = "Strumenti - Gestione cartellino presenze di " & Mese_CalendarioComboBox.SelectedItem & " " & Anno_CalendarioNumericUpDown.Value
            objData.Month_Presenze = Mese_CalendarioComboBox.SelectedIndex + 1
            objData.Load_DataSet("PRE1")

            ' Visualizza le presenze
            Me.Set_Presenze(PresenzeDataGridView)
        End If
    End Sub

    Private Sub LoginToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoginToolStripMenuItem.Click
        Set_StatusMess("Pronto")
        Do_Login()
    End Sub

    ''' <summary>
    ''' Logout is a full reinitialization: new objData and Filtro, and a hidden interface. The
    ''' message is set afterwards because Inizializza_Applicazione ends by writing "Pronto.".
    ''' </summary>
    Private Sub LogoutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogoutToolStripMenuItem.Click
        Set_StatusMess("Pronto")
        Inizializza_Applicazione()
        Set_StatusMess("Disconnesso dall'applicazione.")
    End Sub

    Private Sub EsciToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EsciToolStripMenuItem.Click
        Set_StatusMess("Pronto")
        Me.Close()
    End Sub
#End Region

#Region "Imposta Form di gestione dati"
    ''' <summary>
    ''' Binds the activity choice for reports and sets SelectedIndex to -1, so no activity starts
    ''' out selected, with the detailed report as the default. Any exception is shown in a message
    ''' box and returns False, as in every Imposta_ function here.
    ''' </summary>
    Private Function Imposta_Report() As Boolean
        Try

            ' Imposta attivita'
            Cod_AttivitaReportComboBox.ValueMember = "ID_Attivita"
            Cod_AttivitaReportComboBox.DisplayMember = "Nome_Attivita"
            Cod_AttivitaReportComboBox.DataSource = objData.DbBellanorDataSet.Tab_Attivita
            Cod_AttivitaReportComboBox.SelectedIndex = -1

            ' Imposta tipo report dettagliato
            ReportAnaliticoRadioButton.Checked = True

            Return True
        Catch e As Exception
            Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", e)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Lookup columns get their value and display members before their data source. For example,
    ''' the province column stores Sigla_Provincia and shows Nome_Provincia. Each grid and its
    ''' navigator share one binding source, so moving in either one moves the other.
    ''' </summary>
    Private Function Imposta_Sedi() As Boolean
        Try

            ' Imposta sedi
            Provincia_SedeColumn.ValueMember = "Sigla_Provincia"
            Provincia_SedeColumn.DisplayMember = "Nome_Provincia"
            Provincia_SedeColumn.DataSource = objData.DbBellanorDataSet.Tab_Province
            SediDataGridView.DataSource = objData.SediBindingSource
            SediBindingNavigator.BindingSource = objData.SediBindingSource

            ' Imposta Utenti autorizzati
            Cod_Autorizzazione_UtenteSedeColumn.ValueMember = "ID_Autorizzazione"
            Cod_Autorizzazione_UtenteSedeColumn.DisplayMember = "Nome_Autorizzazione"
            Cod_Autorizzazione_UtenteSedeColumn.DataSource = objData.DbBellanorDataSet.Tab_Autorizzazioni
            Cod_Sede_UtenteSedeColumn.ValueMember = "ID_Sede"
            Cod_Sede_UtenteSedeColumn.DisplayMember = "Nome_Sede"
            Cod_Sede_UtenteSedeColumn.DataSource = objData.DbBellanorDataSet.Tab_Sedi
            Cod_Qualifica_UtenteSedeColumn.ValueMember = "ID_Qualifica"
            Cod_Qualifica_UtenteSedeColumn.DisplayMember = "Nome_Qualifica"
            Cod_Qualifica_UtenteSedeColumn.DataSource = objData.DbBellanorDataSet.Tab_Qualifiche
            UtentiSedeDataGridView.DataSource = objData.UtentiSedeBindingSource
            UtentiSedeBindingNavigator.BindingSource = objData.UtentiSedeBindingSource

            Return True
        Catch e As Exception
            Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", e)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Grid and navigator share the authorizations binding source. This table also supplies the
    ''' admin flag that Is_Admin_User reads.
    ''' </summary>
    Private Function Imposta_Autorizzazioni() As Boolean
        Try

            ' Imposta tabella
            AutorizzazioniDataGridView.DataSource = objData.AutorizzazioniBindingSource
            AutorizzazioniBindingNavigator.BindingSource = objData.AutorizzazioniBindingSource

            Return True
        Catch e As Exception
            Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", e)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Grid and navigator share the qualifications binding source.
    ''' </summary>
    Private Function Imposta_Qualifiche() As Boolean
        Try

            ' Imposta tabella
            QualificheDataGridView.DataSource = objData.QualificheBindingSource
            QualificheBindingNavigator.BindingSource = objData.QualificheBindingSource

            Return True
        Catch e As Exception
            Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", e)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Binds two grids: clients, and client areas, whose client column stores ID_Cliente and shows
    ''' Nome_Cliente.
    ''' </summary>
    Private Function Imposta_Clienti() As Boolean
        Try
            ' Imposta clienti
            ClientiDataGridView.DataSource = objData.ClientiBindingSource
            ClientiBindingNavigator.BindingSource = objData.ClientiBindingSource

            ' Imposta aree cliente
            Cod_Cliente_AreaClienteColumn.ValueMember = "ID_Cliente"
            Cod_Cliente_AreaClienteColumn.DisplayMember = "Nome_Cliente"
            Cod_Cliente_AreaClienteColumn.DataSource = objData.DbBellanorDataSet.Tab_Clienti
            AreeClienteDataGridView.DataSource = objData.AreeClienteBindingSource
            AreeClienteBindingNavigator.BindingSource = objData.AreeClienteBindingSource

            Return True
        Catch e As Exception
            Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", e)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The areas grid shows each area's client by name while storing ID_Cliente.
    ''' </summary>
    Private Function Imposta_Aree() As Boolean
        Try
            ' Imposta aree
            Cod_Cliente_AreaColumn.ValueMember = "ID_Cliente"
            Cod_Cliente_AreaColumn.DisplayMember = "Nome_Cliente"
            Cod_Cliente_AreaColumn.DataSource = objData.DbBellanorDataSet.Tab_Clienti
            AreeDataGridView.DataSource = objData.AreeBindingSource
            AreeBindingNavigator.BindingSource = objData.AreeBindingSource

            Return True
        Catch e As Exception
            Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", e)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Binds users with site, authorization and qualification lookups. It also binds the per-user
    ''' work grid, where user and activity codes show as username and activity name.
    ''' </summary>
    Private Function Imposta_Utenti() As Boolean
        Try
            ' Imposta utenti
            Cod_Sede_UtenteColumn.ValueMember = "ID_Sede"
            Cod_Sede_UtenteColumn.DisplayMember = "Nome_Sede"
            Cod_Sede_UtenteColumn.DataSource = objData.DbBellanorDataSet.Tab_Sedi
            Cod_Autorizzazione_UtenteColumn.ValueMember = "ID_Autorizzazione"
            Cod_Autorizzazione_UtenteColumn.DisplayMember = "Nome_Autorizzazione"
            Cod_Autorizzazione_UtenteColumn.DataSource = objData.DbBellanorDataSet.Tab_Autorizzazioni
            Cod_Qualifica_UtenteColumn.ValueMember = "ID_Qualifica"
            Cod_Qualifica_UtenteColumn.DisplayMember = "Nome_Qualifica"
            Cod_Qualifica_UtenteColumn.DataSource = objData.DbBellanorDataSet.Tab_Qualifiche
            UtentiDataGridView.DataSource = objData.UtentiBindingSource
            UtentiBindingNavigator.BindingSource = objData.UtentiBindingSource

            ' Imposta lavori utente
            Cod_Utente_LavoriUtenteColumn.ValueMember = "ID_Utente"
            Cod_Utente_LavoriUtenteColumn.DisplayMember = "Username_Utente"
            Cod_Utente_LavoriUtenteColumn.DataSource = objData.DbBellanorDataSet.Tab_Utenti
            Cod_Attivita_LavoriUtenteColumn.ValueMember = "ID_Attivita"
            Cod_Attivita_LavoriUtenteColumn.DisplayMember = "Nome_Attivita"
            Cod_Attivita_LavoriUtenteColumn.DataSource = objData.DbBellanorDataSet.Tab_Attivita
            LavoriUtenteDataGridView.DataSource = objData.LavoriUtenteBindingSource
            LavoriUtenteBindingNavigator.BindingSource = objData.LavoriUtenteBindingSource

            Return True
        Catch e As Exception
            Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", e)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Grid and navigator share the holidays binding source. That same source receives the "FES"
    ''' filter in Imposta_Menu_Filtro.
    ''' </summary>
    Private Function Imposta_Festivi() As Boolean
        Try

            ' Imposta tabella
            FestiviDataGridView.DataSource = objData.FestiviBindingSource
            FestiviBindingNavigator.BindingSource = objData.FestiviBindingSource

            Return True
        Catch e As Exception
            Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", e)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The activity grid shows areas by Sigla_Area, not by name. The work-per-activity grid's user
    ''' column is the one Do_Login shows or hides according to role.
    ''' </summary>
    Private Function Imposta_Attivita() As Boolean
        Try

            ' Imposta attivita'
            Cod_Area_AttivitaColumn.ValueMember = "ID_Area"
            Cod_Area_AttivitaColumn.DisplayMember = "Sigla_Area"
            Cod_Area_AttivitaColumn.DataSource = objData.DbBellanorDataSet.Tab_Aree
            AttivitaDataGridView.DataSource = objData.AttivitaBindingSource
            AttivitaBindingNavigator.BindingSource = objData.AttivitaBindingSource

            ' Imposta lavori per attivita'
            Cod_Attivita_LavoroColumn.ValueMember = "ID_Attivita"
            Cod_Attivita_LavoroColumn.DisplayMember = "Nome_Attivita"
            Cod_Attivita_LavoroColumn.DataSource = objData.DbBellanorDataSet.Tab_Attivita
            Cod_Utente_LavoroColumn.ValueMember = "ID_Utente"
            Cod_Utente_LavoroColumn.DisplayMember = "Username_Utente"
            Cod_Utente_LavoroColumn.DataSource = objData.DbBellanorDataSet.Tab_Utenti
            Lavori_AttivitaDataGridView.DataSource = objData.LavoriAttivitaBindingSource
            Lavori_AttivitaBindingNavigator.BindingSource = objData.LavoriAttivitaBindingSource

            Return True
        Catch e As Exception
            Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", e)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Grid and navigator share the contacts binding source, which the "CON" filter acts on.
    ''' </summary>
    Private Function Imposta_Contatti() As Boolean
        Try

            ' Imposta tabella
            ContattiDataGridView.DataSource = objData.ContattiBindingSource
            ContattiBindingNavigator.BindingSource = objData.ContattiBindingSource

            Return True
        Catch e As Exception
            Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", e)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Binds the presence grid, which the calendar handlers refresh through Set_Presenze, and the
    ''' per-presence work grid with its activity and user lookups.
    ''' </summary>
    Private Function Imposta_Presenze() As Boolean
        Try

            ' Imposta tabella
            PresenzeDataGridView.DataSource = objData.PresenzeBindingSource
            PresenzeBindingNavigator.BindingSource = objData.PresenzeBindingSource

            ' Imposta Lavori di Presenza
            Cod_Attivita_Lavoro_PresenzaColumn.ValueMember = "ID_Attivita"
            Cod_Attivita_Lavoro_PresenzaColumn.DisplayMember = "Nome_Attivita"
            Cod_Attivita_Lavoro_PresenzaColumn.DataSource = objData.DbBellanorDataSet.Tab_Attivita
            Cod_Utente_Lavoro_PresenzaColumn.ValueMember = "ID_Utente"
            Cod_Utente_Lavoro_PresenzaColumn.DisplayMember = "Username_Utente"
            Cod_Utente_Lavoro_PresenzaColumn.DataSource = objData.DbBellanorDataSet.Tab_Utenti
            Lavori_PresenzeDataGridView.DataSource = objData.LavoriPresenzeBindingSource
            Lavori_PresenzeBindingNavigator.BindingSource = objData.LavoriPresenzeBindingSource

            Return True
        Catch e As Exception
            Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", e)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Calls every binder in a fixed order without checking their results. A binder that fails
    ''' shows its own error, and the rest still run.
    ''' </summary>
    Private Function Imposta_Form() As Boolean

        Set_StatusMess("Pronto")

        ' Imposta tabelle amministrazione
        Imposta_Sedi()
        Imposta_Autorizzazioni()
        Imposta_Qualifiche()
        Imposta_Clienti()
        Imposta_Aree()
        Imposta_Utenti()
        Imposta_Festivi()
        Imposta_Attivita()
        Imposta_Contatti()
        Imposta_Presenze()
        Imposta_Report()
    End Function
#End Region

#End Region

#Region "Inizializzo le variabili e il programma prima di visualizzare le form"
    ''' <summary>
    ''' The loading message shown here is replaced by "Pronto." at the end of
    ''' Inizializza_Applicazione.
    ''' </summary>
    Private Sub Main_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Set_StatusMess("Caricamento applicazione in corso...")
        Titolo_Panel.Height = 26
        Inizializza_Applicazione()
    End Sub
#End Region

#Region "Controlla la visibilita' e lo stato dei bottoni del menu in base al controllo attivo"
    ''' <summary>
    ''' Runs each listed section's navigator update in turn, whatever tab is active. Sections with
    ''' no call here, such as presences and holidays, get no update from this routine.
    ''' </summary>
    Private Sub Gestione_Menu_Scheda()
        Set_Attivita_Navigator()
        Set_Clienti_Navigator()
        Set_Sedi_Navigator()
        Set_Autorizzazioni_Navigator()
        Set_Qualifiche_Navigator()
        Set_Utenti_Navigator()
        Set_Contatti_Navigator()
    End Sub
#End Region

End Class
