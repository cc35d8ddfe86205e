Imports Bellanor

''' <summary>
''' Tests for the administration tabs of Main_Form: each drives the toolbar buttons of a tab,
''' answers the sheets and message boxes they open, and then checks the status text and the rows of
''' the grids.
''' </summary>
Public Class AmministrazioneTests
    Inherits Programma

    ''' <summary>
    ''' Nuovo (refused first with its fields empty), Modifica, Elimina, Salva and Aggiorna of one
    ''' administration tab, through its sheet T; compila fills the sheet with a name.
    ''' </summary>
    Private Sub Gestisci(Of T As Form)(ByVal frm As Main_Form, ByVal scheda As TabPage, ByVal griglia As DataGridView, ByVal colonna As String, ByVal compila As Action(Of T, String), ByVal pulsanti() As ToolStripButton, Optional ByVal esito() As String = Nothing)
        ' The first three are word stems, so "inserit" passes whether the status reads "inserito"
        ' or "inserita"; the last two must appear whole.
        If esito Is Nothing Then esito = {"inserit", "modificat", "eliminat", "Salvataggio completato.", "Aggiornamento completato."}
        frm.GestioneTabControl.SelectedTab = scheda
        ' A function rather than an array, so each call reads the grid again after the operation
        ' just performed.
        Dim nomi As Func(Of String()) = Function() griglia.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(colonna).Value)).ToArray()
        ' Filled from inside the sheet handler and checked only after the Nuovo click has
        ' returned.
        Dim rifiuto As String = ""
        ' The handler is registered before the Nuovo click that opens the sheet: it first presses
        ' OK with every field still empty, keeps the last message as the refusal, and only then
        ' has compila fill the sheet and confirm.
        Rispondi(Of T)(Sub(s)
                           s.Controls.Find("OK", True)(0).Select()
                           CType(s.Controls.Find("OK", True)(0), Button).PerformClick()
                           rifiuto = Messaggi.LastOrDefault()
                           compila(s, "PROVA")
                       End Sub)
        ' Prepared ahead of the click, so the refusal message box raised by the empty OK is closed
        ' with OK.
        Rispondi_Messaggio(DialogResult.OK)
        pulsanti(0).PerformClick()
        ' The refusal text must contain "non ", which shows that the empty sheet was not accepted.
        Assert.Contains("non ", rifiuto)
        Assert.Contains(esito(0), Stato(frm))
        Assert.Contains("PROVA", nomi())

        ' Makes the new row current, because Modifica and then Elimina act on the grid's current
        ' row.
        griglia.CurrentCell = griglia.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(colonna).Value) = "PROVA").Cells(colonna)
        ' A click on the current cell asks the grid for an edit, which its rows do not allow.
        Assert.False(griglia.BeginEdit(True))
        ' No refusal step this time: the sheet is only renamed to "PROVA DUE" and confirmed.
        Rispondi(Of T)(Sub(s) compila(s, "PROVA DUE"))
        pulsanti(1).PerformClick()
        Assert.Contains(esito(1), Stato(frm))
        Assert.Contains("PROVA DUE", nomi())

        griglia.CurrentCell = griglia.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(colonna).Value) = "PROVA DUE").Cells(colonna)
        ' Answers Yes to the confirmation that Elimina asks before it removes the current row.
        Rispondi_Messaggio(DialogResult.Yes)
        pulsanti(2).PerformClick()
        Assert.Contains(esito(2), Stato(frm))
        Assert.DoesNotContain("PROVA DUE", nomi())
        ' Salva and then Aggiorna are checked only through the status text they leave.
        pulsanti(3).PerformClick()
        Assert.Contains(esito(3), Stato(frm))
        pulsanti(4).PerformClick()
        Assert.Contains(esito(4), Stato(frm))
    End Sub

    <Fact>
    Public Sub Clienti_with_the_areas_of_the_client_below()
        Dim frm As Main_Form = Avvia()
        Gestisci(Of SchedaCliente_Form)(frm, frm.CLI_TabPage, frm.ClientiDataGridView, "Nome_ClienteColumn",
            Sub(s, nome)
                s.Sigla_ClienteTextBox.Text = nome.Replace(" ", "")
                s.Nome_ClienteTextBox.Text = nome
                s.OK.PerformClick()
            End Sub,
            {frm.Nuovo_ClienteToolStripButton, frm.Modifica_ClienteToolStripButton, frm.Elimina_ClienteToolStripButton, frm.Salva_ClienteToolStripButton, frm.Aggiorna_ClienteToolStripButton})

        ' The area is added after the client rows exist, and Aggiorna reloads the tab so that the
        ' areas grid below can show it.
        Nuova_Area("WEB", "ACME")
        frm.Aggiorna_ClienteToolStripButton.PerformClick()
        ' After the reload, the label and the areas grid both refer to ACME, with its one area
        ' WEB.
        Assert.Equal("  Aree di sviluppo per cliente: ACME", frm.AreeClienteToolStripLabel.Text)
        Assert.Equal(1, frm.AreeClienteDataGridView.RowCount)
        ' Grid and navigator share one BindingSource, so moving with the navigator moves the
        ' grid's current row as well.
        Assert.Same(frm.AreeClienteDataGridView.DataSource, frm.AreeClienteBindingNavigator.BindingSource)
        ' Kept to check that the resize button really moves the splitter between clients and
        ' areas.
        Dim chiuso As Integer = frm.Scheda_ClientiSplitContainer.SplitterDistance
        frm.Resize_Aree_ClienteToolStripButton.PerformClick()
        Assert.NotEqual(chiuso, frm.Scheda_ClientiSplitContainer.SplitterDistance)
    End Sub

    <Fact>
    Public Sub The_areas_of_each_client_show_once_clients_and_areas_arrive()
        Dim frm As Main_Form = Avvia()
        frm.GestioneTabControl.SelectedTab = frm.CLI_TabPage
        Dim griglia As DataGridView = frm.AreeClienteDataGridView
        ' With no client yet the grid keeps its own four columns.
        Assert.Equal(4, griglia.ColumnCount)
        Nuova_Area("WEB", "ACME")
        Nuova_Area("ERP", "BETA")
        ' Leaving the client tab and selecting it again is the step the test relies on for the two
        ' new areas to reach it.
        frm.GestioneTabControl.SelectedTab = frm.ARE_TabPage
        frm.GestioneTabControl.SelectedTab = frm.CLI_TabPage
        ' Row 0 is expected to be ACME with area WEB and row 1 BETA with ERP; Single fails if a
        ' client shows no area or more than one.
        For Each cliente In {(0, "WEB"), (1, "ERP")}
            frm.ClientiDataGridView.CurrentCell = frm.ClientiDataGridView.Rows(cliente.Item1).Cells("Nome_ClienteColumn")
            ' Repaints the grid so that its rows reflect the client that was just made current.
            griglia.Refresh()
            Assert.Equal(cliente.Item2, griglia.Rows.Cast(Of DataGridViewRow)().Single().Cells("DataGridViewTextBoxColumn9").FormattedValue)
        Next
    End Sub

    <Fact>
    Public Sub Aree_of_a_client()
        ' Called before Avvia so that the client combo of the area sheet already has an entry at
        ' index 0 to select.
        Nuova_Area("WEB", "ACME")
        Dim frm As Main_Form = Avvia()
        ' This tab is passed "Pronto" for each of the five steps, so every status check on it
        ' expects only that text.
        Gestisci(Of SchedaArea_Form)(frm, frm.ARE_TabPage, frm.AreeDataGridView, "Nome_AreaColumn",
            Sub(s, nome)
                s.Cod_ClienteComboBox.SelectedIndex = 0
                s.Sigla_AreaTextBox.Text = nome.Replace(" ", "")
                s.Nome_AreaTextBox.Text = nome
                s.OK.PerformClick()
            End Sub,
            {frm.Nuovo_AreaToolStripButton, frm.Modifica_AreaToolStripButton, frm.Elimina_AreaToolStripButton, frm.Salva_AreaToolStripButton, frm.Aggiorna_AreaToolStripButton},
            {"Pronto", "Pronto", "Pronto", "Pronto", "Pronto"})
    End Sub

    <Fact>
    Public Sub Sedi_with_their_province_and_the_users_of_the_site_below()
        Dim frm As Main_Form = Avvia()
        Gestisci(Of SchedaSede_Form)(frm, frm.SED_TabPage, frm.SediDataGridView, "Nome_SedeColumn",
            Sub(s, nome)
                s.Nome_SedeTextBox.Text = nome
                s.Indirizzo_SedeTextBox.Text = "Via Po 1"
                s.Comune_SedeTextBox.Text = "Milano"
                ' The province is chosen by its value, "MI", not by its position in the list.
                s.Sigla_Provincia_SedeComboBox.SelectedValue = "MI"
                s.OK.PerformClick()
            End Sub,
            {frm.Nuovo_SedeToolStripButton, frm.Modifica_SedeToolStripButton, frm.Elimina_SedeToolStripButton, frm.Salva_SedeToolStripButton, frm.Aggiorna_SedeToolStripButton})

        ' Row 0 is expected to be the Turin site, which has exactly one user; selecting it fills
        ' the label and the users grid below.
        frm.SediDataGridView.CurrentCell = frm.SediDataGridView.Rows(0).Cells("Nome_SedeColumn")
        Assert.Equal("  Utenti per sede: Sede di Torino", frm.UtentiSedeToolStripLabel.Text)
        Assert.Equal(1, frm.UtentiSedeDataGridView.RowCount)
        Assert.Same(frm.UtentiSedeDataGridView.DataSource, frm.UtentiSedeBindingNavigator.BindingSource)
    End Sub

    <Fact>
    Public Sub Autorizzazioni()
        Dim frm As Main_Form = Avvia()
        Gestisci(Of SchedaAutorizzazione_Form)(frm, frm.AUT_TabPage, frm.AutorizzazioniDataGridView, "Nome_AutorizzazioneColumn",
            Sub(s, nome)
                s.Nome_AutorizzazioneTextBox.Text = nome
                s.OK.PerformClick()
            End Sub,
            {frm.Nuovo_AutorizzazioneToolStripButton, frm.Modifica_AutorizzazioneToolStripButton, frm.Elimina_AutorizzazioneToolStripButton, frm.Salva_AutorizzazioneToolStripButton, frm.Aggiorna_AutorizzazioneToolStripButton})
    End Sub

    <Fact>
    Public Sub Qualifiche()
        Dim frm As Main_Form = Avvia()
        Gestisci(Of SchedaQualifica_Form)(frm, frm.QUA_TabPage, frm.QualificheDataGridView, "Nome_QualificaColumn",
            Sub(s, nome)
                s.Nome_QualificaTextBox.Text = nome
                s.OK.PerformClick()
            End Sub,
            {frm.Nuovo_QualificaToolStripButton, frm.Modifica_QualificaToolStripButton, frm.Elimina_QualificaToolStripButton, frm.Salva_QualificaToolStripButton, frm.Aggiorna_QualificaToolStripButton})
    End Sub
    <Fact>
    Public Sub Festivi_of_a_site_and_year_with_the_standard_holidays_and_the_patron_day()
        Dim frm As Main_Form = Avvia()
        frm.GestioneTabControl.SelectedTab = frm.FES_TabPage
        ' Site 1 and the year 2027 are set first, since both the sheets and the grid work on that
        ' site and year.
        frm.SedeComboBox.SelectedValue = 1
        frm.Anno_PeriodoNumericUpDown.Value = 2027
        Dim nomi As Func(Of String()) = Function() frm.FestiviDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("Nome_FestivoColumn").Value)).ToArray()

        Rispondi(Of SchedaFestivo_Form)(Sub(scheda)
                                            scheda.Data_FestivoDateTimePicker.Value = New Date(2027, 8, 16)
                                            scheda.Nome_FestivoTextBox.Text = "Chiusura estiva"
                                            scheda.OK.PerformClick()
                                        End Sub)
        frm.Nuovo_FestivoToolStripButton.PerformClick()
        Assert.Equal("Nuovo Festivo inserito.", Stato(frm))

        ' Read inside the handler, before OK, while the standard sheet still lists every holiday
        ' it is about to add.
        Dim standard As Integer
        Rispondi(Of SchedaFesteStandard_Form)(Sub(scheda)
                                                  standard = scheda.FestiviDataGridView.RowCount
                                                  scheda.OK.PerformClick()
                                              End Sub)
        frm.Nuovo_Festivo_StandardToolStripButton.PerformClick()
        ' Ten national holidays and the patron day of Turin, the province of the site.
        Assert.Equal(11, standard)
        ' Twelve rows: the hand-entered closure of 16 August plus the eleven standard ones.
        Assert.Equal(12, frm.FestiviDataGridView.RowCount)
        Assert.Contains("Patrono di Torino", nomi())
        ' A separate Data_Class, loaded with "FES1", finds the patron day by date, 24 June 2027,
        ' and site 1, so the check does not rest on the grid alone.
        Dim dati As New Data_Class()
        dati.Load_DataSet("FES1")
        Assert.Equal("Patrono di Torino", dati.Get_Row_Festivi(New Date(2027, 6, 24), 1).Nome_Festivo)

        ' A second time, every holiday is already there and is listed instead.
        Rispondi(Of SchedaFesteStandard_Form)(Sub(scheda) scheda.OK.PerformClick())
        Rispondi_Messaggio(DialogResult.OK)
        frm.Nuovo_Festivo_StandardToolStripButton.PerformClick()
        ' The refusal lists each duplicate as "dd/MM/yyyy - name", for example "25/12/2027 -
        ' Natale", and the row count stays at twelve.
        Assert.Contains(Messaggi, Function(m) m.Contains("Impossibile inserire le seguenti festività") AndAlso m.Contains("25/12/2027 - Natale"))
        Assert.Equal(12, frm.FestiviDataGridView.RowCount)

        ' The hand-entered closure is made current so that Modifica renames it and Elimina then
        ' removes it.
        frm.FestiviDataGridView.CurrentCell = frm.FestiviDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("Nome_FestivoColumn").Value) = "Chiusura estiva").Cells("Nome_FestivoColumn")
        Rispondi(Of SchedaFestivo_Form)(Sub(scheda)
                                            scheda.Nome_FestivoTextBox.Text = "Ferie collettive"
                                            scheda.OK.PerformClick()
                                        End Sub)
        frm.Modifica_FestivoToolStripButton.PerformClick()
        Assert.Equal("Festivo modificato.", Stato(frm))
        Assert.Contains("Ferie collettive", nomi())
        Rispondi_Messaggio(DialogResult.Yes)
        frm.Elimina_FestivoToolStripButton.PerformClick()
        Assert.Equal("Festivo eliminato.", Stato(frm))
        Assert.DoesNotContain("Ferie collettive", nomi())
        frm.Salva_FestivoToolStripButton.PerformClick()
        Assert.Equal("Salvataggio completato.", Stato(frm))
        ' No holiday was entered for 2026, so changing the year leaves the grid empty until rows
        ' for that year exist.
        frm.Anno_PeriodoNumericUpDown.Value = 2026
        Assert.Empty(nomi())
        frm.Aggiorna_FestivoToolStripButton.PerformClick()
        Assert.Equal("Aggiornamento completato.", Stato(frm))
    End Sub

End Class
