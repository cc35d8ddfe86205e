Imports Bellanor

''' <summary>
''' Exercises the users tab of the main window and the sheets it opens. It covers adding, editing
''' and deleting a user, a user's attendance card, the activities a user worked on, and one's own
''' profile. Each dialog is answered by a queued action while it is modal. When a sheet opens a
''' further dialog, that dialog's answer is queued as well, before the outer click. Values captured
''' inside the answers are checked only after the outermost click returns, and stored data is
''' checked again through a separate Data_Class.
''' </summary>
Public Class UtentiTests
    Inherits Programma

    Private Shared Sub Seleziona(ByVal griglia As DataGridView, ByVal colonna As String, ByVal valore As Object)
        ' Makes current the first row whose cell in colonna equals valore. valore.Equals compares
        ' a boxed string by value. First throws when no row matches, so a missing user fails right
        ' here.
        griglia.CurrentCell = griglia.Rows.Cast(Of DataGridViewRow)().First(Function(r) valore.Equals(r.Cells(colonna).Value)).Cells(colonna)
    End Sub

    <Fact>
    Public Sub Users_are_added_with_their_contact_edited_and_deleted_with_their_work_and_attendance()
        Dim frm As Main_Form = Avvia()
        frm.GestioneTabControl.SelectedTab = frm.UTE_TabPage
        ' Index 1 picks the second entry of both the qualification list and the authorisation
        ' list. The email is given so that the employee contact can be checked afterwards.
        Rispondi_Nuovo_Utente("gverdi", "Giulia", "Verdi", 1, "6.00", "giulia@verdi.example")
        frm.Nuovo_UtenteToolStripButton.PerformClick()
        Assert.Equal("Nuovo utente inserito.", Stato(frm))
        Assert.Equal("Giulia", frm.UtentiDataGridView.CurrentRow.Cells("Nome_UtenteColumn").Value)
        ' Cell 0 is taken as the new user's id and is used for every later lookup.
        Dim id As Integer = CInt(frm.UtentiDataGridView.CurrentRow.Cells(0).Value)
        Dim dati As New Data_Class() With {.User_ID = id}
        dati.Load_DataSet("")
        ' Contacts without a user are skipped by the null check, which runs before the typed
        ' Cod_Utente_Dipendente column is read.
        Assert.Equal("giulia@verdi.example", dati.DbBellanorDataSet.Tab_Contatti.Cast(Of DBBellanorDataSet.Tab_ContattiRow)().Single(Function(c) Not c.IsCod_Utente_DipendenteNull AndAlso c.Cod_Utente_Dipendente = id).Email_Contatto)

        ' Her work is listed below her; she gets a year of attendance days.
        Nuovi_Lavori(Nuova_Attivita("Supporto"), 3, "1.00", id)
        dati.Nuovo_Anno_Presenze(id, 2026)
        ' The work was added outside the window, so the grid is refreshed and Giulia selected
        ' again. Her three work rows must then appear below her.
        frm.Aggiorna_UtenteToolStripButton.PerformClick()
        Seleziona(frm.UtentiDataGridView, "Nome_UtenteColumn", "Giulia")
        Assert.Equal(3, frm.LavoriUtenteDataGridView.RowCount)

        Rispondi(Of SchedaUtente_Form)(Sub(scheda)
                                           scheda.Cognome_UtenteTextBox.Text = "Verdi Rossi"
                                           scheda.OK.PerformClick()
                                       End Sub)
        frm.Modifica_UtenteToolStripButton.PerformClick()
        Assert.Equal("Utente modificato.", Stato(frm))
        Assert.Equal("Verdi Rossi", frm.UtentiDataGridView.CurrentRow.Cells("Cognome_UtenteColumn").Value)

        ' The delete confirmation is answered Yes before the click. The database is only checked
        ' after Salva; by then the user must be gone and no work or attendance rows may remain.
        Rispondi_Messaggio(DialogResult.Yes)
        frm.Elimina_UtenteToolStripButton.PerformClick()
        Assert.Equal("Utente eliminato.", Stato(frm))
        frm.Salva_UtenteToolStripButton.PerformClick()
        Assert.Equal("Salvataggio completato.", Stato(frm))
        dati.Load_DataSet("")
        Assert.Null(dati.Get_Row_Utenti(id))
        Assert.Equal(0, dati.DbBellanorDataSet.Tab_Lavori.Count)
        Assert.Equal(0, dati.DbBellanorDataSet.My_Tab_Presenze_Utente.Count)
    End Sub
    <Fact>
    Public Sub Scheda_Presenze_browses_a_users_months_and_edits_a_day()
        ' The user is created before Avvia, so the grid already lists him when the window opens.
        Dim id As Integer = Nuovo_Utente("lbianchi", "Luca", "Bianchi")
        Dim frm As Main_Form = Avvia()
        frm.GestioneTabControl.SelectedTab = frm.UTE_TabPage
        Seleziona(frm.UtentiDataGridView, "Nome_UtenteColumn", "Luca")
        Dim febbraio As Integer
        Dim esito As String = ""
        ' Inside this answer the February row count is taken, a day is edited, and the main
        ' window's status is read before the sheet closes. The edit runs while this sheet is
        ' modal, so the day sheet and the message box it brings up are served by the two answers
        ' queued after this one.
        Rispondi(Of SchedaPresenzeUtente_Form)(Sub(scheda)
                                                   Assert.StartsWith("Luca Bianchi - Gestione cartellino presenze", scheda.Titolo_SchedaLabel.Text)
                                                   ' Index 1 selects the second month. Since 2026 is
                                                   ' not a leap year, 28 rows are expected.
                                                   scheda.Mese_CalendarioComboBox.SelectedIndex = 1
                                                   febbraio = scheda.PresenzeDataGridView.RowCount
                                                   ' 2 February 2026 is a Monday.
                                                   scheda.PresenzeDataGridView.CurrentCell = scheda.PresenzeDataGridView.Rows(1).Cells("ExtraColumn")
                                                   scheda.Modifica_PresenzaToolStripButton.PerformClick()
                                                   esito = Stato(frm)
                                                   scheda.Close()
                                               End Sub)
        Rispondi(Of SchedaPresenza_Form)(Sub(giorno)
                                             ' Index 2 is the entry that is later read back from
                                             ' the database as "Malattia".
                                             giorno.ExtraComboBox.SelectedIndex = 2
                                             giorno.OK.PerformClick()
                                         End Sub)
        Rispondi_Messaggio(DialogResult.Yes)
        frm.Presenze_UtenteToolStripButton.PerformClick()

        ' febbraio and esito are filled by the answer and can only be read once the outermost
        ' PerformClick has returned.
        Assert.Equal(28, febbraio)
        Assert.Equal("Cartellino modificato.", esito)
        ' The Data_Class is set to this user and to February 2026 before loading with "PRE2". The
        ' edited day is then looked up by its date.
        Dim dati As New Data_Class() With {.User_ID = id, .Month_Presenze = 2, .Year_Presenze = 2026}
        dati.Load_DataSet("PRE2")
        Assert.Equal("Malattia", dati.Get_Row_Presenze(id, New Date(2026, 2, 2)).Extra)
    End Sub

    <Fact>
    Public Sub Attivita_lavorate_lists_the_activities_a_user_worked_on_and_manages_them()
        Dim id As Integer = Nuovo_Utente("lbianchi", "Luca", "Bianchi")
        Dim area As Integer = Nuova_Area("WEB", "ACME")
        ' Supporto is created as "Sospesa" and Migrazione with "[2026]" in its description.
        ' Formazione gets no work, so the sheet must list only the first two.
        Nuovi_Lavori(Nuova_Attivita("Supporto", area, "Sospesa"), 2, "1.00", id)
        Nuovi_Lavori(Nuova_Attivita("Migrazione", area, descrizione:="Server [2026]"), 2, "1.00", id)
        Nuova_Attivita("Formazione", area)
        Dim frm As Main_Form = Avvia()
        frm.GestioneTabControl.SelectedTab = frm.UTE_TabPage
        Seleziona(frm.UtentiDataGridView, "Nome_UtenteColumn", "Luca")
        Dim lavorate, sospese, cercate As String()
        Dim esito As String = "", lavoro As String = ""
        Rispondi(Of SchedaAttivitaUtente_Form)(Sub(scheda)
                                                   ' elenco reads the grid again on every call, so each
                                                   ' call shows the list under the filter then in
                                                   ' force.
                                                   Dim elenco As Func(Of String()) = Function() scheda.AttivitaDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("Nome_AttivitaColumn").Value)).ToArray()
                                                   lavorate = elenco()
                                                   lavoro = CStr(scheda.Lavori_AttivitaDataGridView.Rows(0).Cells("Nome_LavoroColumn").FormattedValue)
                                                   ' Checking a radio button and setting the search
                                                   ' text take effect before the next read. The reads
                                                   ' give the suspended activity alone, then the one
                                                   ' whose description contains the bracketed text.
                                                   scheda.Sospese_AttivitaRadioButton.Checked = True
                                                   sospese = elenco()
                                                   scheda.Tutte_AttivitaRadioButton.Checked = True
                                                   scheda.RicercaTextBox.Text = "[2026]"
                                                   cercate = elenco()
                                                   scheda.RicercaTextBox.Text = ""
                                                   scheda.Modifica_AttivitaToolStripButton.PerformClick()
                                                   esito = Stato(frm)
                                                   scheda.Close()
                                               End Sub)
        Rispondi(Of SchedaAttivita_Form)(Sub(attivita)
                                             attivita.Descrizione_AttivitaTextBox.Text = "Assistenza ai clienti"
                                             attivita.OK.PerformClick()
                                         End Sub)
        frm.Attivita_UtenteToolStripButton.PerformClick()

        Assert.Equal({"Supporto", "Migrazione"}, lavorate)
        Assert.Equal("Lavoro 1", lavoro)
        Assert.Equal({"Supporto"}, sospese)
        Assert.Equal({"Migrazione"}, cercate)
        Assert.Equal("Attività modificata.", esito)

        ' With no user listed there is no sheet to open.
        frm.RicercaTextBox.Text = "nessuno"
        frm.Attivita_UtenteToolStripButton.PerformClick()
    End Sub

    <Fact>
    Public Sub Mie_Attivita_of_a_user_with_no_work_says_so_and_closes()
        Dim frm As Main_Form = Avvia()
        ' The timer stores the message box's text in Messaggi, which is how the assertion below
        ' sees it. The box is answered OK.
        Rispondi_Messaggio(DialogResult.OK)
        frm.MieAttivitàToolStripMenuItem.PerformClick()
        Assert.Contains(Messaggi, Function(m) m.Contains("Non è presente nessuna attività su cui l'utente ha lavorato."))
        ' After the click, no activity sheet may be left visible.
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(f) TypeOf f Is SchedaAttivitaUtente_Form AndAlso f.Visible)
    End Sub

    <Fact>
    Public Sub Profilo_personale_edits_ones_own_user_sheet()
        Dim frm As Main_Form = Avvia()
        ' The administrator edits its own sheet, changing only the mobile number. The number is
        ' then read back from the Amministratore contact.
        Rispondi(Of SchedaUtente_Form)(Sub(scheda)
                                           scheda.Tel_CellulareTextBox.Text = "347 7654321"
                                           scheda.OK.PerformClick()
                                       End Sub)
        frm.ProfiloPersonaleToolStripMenuItem.PerformClick()
        Assert.Equal("Profilo personale modificato.", Stato(frm))
        Dim dati As New Data_Class()
        dati.Load_DataSet("CON1")
        Assert.Equal("347 7654321", dati.DbBellanorDataSet.Tab_Contatti.Cast(Of DBBellanorDataSet.Tab_ContattiRow)().Single(Function(c) c.Nome_Contatto = "Amministratore").Tel_Cellulare_Contatto)
    End Sub

End Class
