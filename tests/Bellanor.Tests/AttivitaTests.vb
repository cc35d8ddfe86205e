Imports System.IO
Imports Bellanor

Public Class AttivitaTests
    Inherits Programma

    <Fact>
    Public Sub The_list_filters_by_state_area_period_and_search_text()
        ' web gets one activity, erp two and crm none, so each area filter gives a different list.
        Dim web As Integer = Nuova_Area("WEB", "ACME")
        Dim erp As Integer = Nuova_Area("ERP", "BETA")
        Dim crm As Integer = Nuova_Area("CRM", "GAMMA")
        Nuova_Attivita("Portale", web, "In Corso", New Date(2026, 3, 10), "Sito del cliente [v2]")
        Nuova_Attivita("Magazzino", erp, "Sospesa", New Date(2026, 3, 20))
        Nuova_Attivita("Fatturazione", erp, "Chiusa", New Date(2025, 7, 1))
        Dim frm As Main_Form = Avvia()
        frm.GestioneTabControl.SelectedTab = frm.ATT_TabPage
        ' When ticked, the area combo is ignored and all three activities show.
        frm.Area_AttivitaCheckBox.Checked = True
        ' Rebuilt on each call, so it reads the names as the grid shows them after the last filter
        ' change.
        Dim elenco As Func(Of String()) = Function() frm.AttivitaDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("Nome_AttivitaColumn").Value)).ToArray()
        Assert.Equal({"Portale", "Magazzino", "Fatturazione"}, elenco())

        ' Each state button leaves only the activity saved with that state; Tutte brings them all
        ' back before the area checks.
        frm.Sospese_AttivitaRadioButton.Checked = True
        Assert.Equal({"Magazzino"}, elenco())
        frm.Chiuse_AttivitaRadioButton.Checked = True
        Assert.Equal({"Fatturazione"}, elenco())
        frm.InCorso_AttivitaRadioButton.Checked = True
        Assert.Equal({"Portale"}, elenco())
        frm.Tutte_AttivitaRadioButton.Checked = True

        frm.Area_AttivitaCheckBox.Checked = False
        ' Unticking lets the combo's value filter, and erp keeps both its activities whatever
        ' their state.
        frm.Filtro_AreaComboBox.SelectedValue = erp
        Assert.Equal({"Magazzino", "Fatturazione"}, elenco())
        ' The area is also chosen with SelezionaArea_Form.
        Rispondi(Of SelezionaArea_Form)(Sub(selezione)
                                            ' Picks the row whose key is web and makes its Sigla
                                            ' cell current, so OK hands that area back to the main
                                            ' form.
                                            selezione.AreeDataGridView.CurrentCell = selezione.AreeDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells("ID_AreaColumn").Value) = web).Cells("Sigla_AreaColumn")
                                            selezione.OK.PerformClick()
                                        End Sub)
        frm.SelezionaArea_Button.PerformClick()
        Assert.Equal({"Portale"}, elenco())
        ' An area with no activities leaves nothing to edit.
        frm.Filtro_AreaComboBox.SelectedValue = crm
        ' crm has no activities, so the grid is left empty.
        Assert.Empty(elenco())
        ' With the grid empty there is no current activity, so the edit button stays disabled.
        Assert.False(frm.Modifica_AttivitaToolStripButton.Enabled)
        frm.Area_AttivitaCheckBox.Checked = True

        ' Unticking Tutto lets the year and month pickers filter. With index 0, both activities of
        ' that year remain and the other year's is dropped. In the earlier year, index 8 matches
        ' nothing and index 7 matches the activity dated in the seventh month.
        frm.Tutto_CalendarioCheckBox.Checked = False
        frm.Filtro_AnnoNumericUpDown.Value = 2026
        frm.Filtro_MeseComboBox.SelectedIndex = 0
        Assert.Equal({"Portale", "Magazzino"}, elenco())
        frm.Filtro_AnnoNumericUpDown.Value = 2025
        frm.Filtro_MeseComboBox.SelectedIndex = 8
        Assert.Empty(elenco())
        frm.Filtro_MeseComboBox.SelectedIndex = 7
        Assert.Equal({"Fatturazione"}, elenco())
        frm.Tutto_CalendarioCheckBox.Checked = True

        ' "cliente" appears only in Portale's description, so the search also covers descriptions.
        frm.RicercaTextBox.Text = "cliente"
        Assert.Equal({"Portale"}, elenco())
        ' Brackets and wildcards are searched as typed.
        frm.RicercaTextBox.Text = "[v2]"
        Assert.Equal({"Portale"}, elenco())
    End Sub

    <Fact>
    Public Sub Coming_back_to_the_activities_with_all_areas_ticked_lists_them_again()
        ' Two areas with one activity each; web's activity is the first.
        Dim web As Integer = Nuova_Area("WEB", "ACME")
        Nuova_Attivita("Portale", web)
        Nuova_Attivita("Magazzino", Nuova_Area("ERP", "BETA"))
        Dim frm As Main_Form = Avvia()
        ' Invoca runs the form's click handlers by name, with the label as sender and no event
        ' arguments.
        Invoca(frm, "Menu_AttivitaLinkLabel_LinkClicked", frm.Menu_AttivitaLinkLabel, Nothing)
        frm.Area_AttivitaCheckBox.Checked = True
        ' When ticked, the activities of both areas show.
        Assert.Equal(2, frm.AttivitaDataGridView.RowCount)
        Invoca(frm, "RubricaLinkLabel_LinkClicked", frm.RubricaLinkLabel, Nothing)
        Invoca(frm, "Menu_AttivitaLinkLabel_LinkClicked", frm.Menu_AttivitaLinkLabel, Nothing)
        ' Entering the tab filters on the first area again, shown in the combo.
        Assert.Equal(web, frm.Filtro_AreaComboBox.SelectedValue)
        ' Single throws unless exactly one row is left, so after the round trip only the first
        ' area's activity remains.
        Assert.Equal("Portale", frm.AttivitaDataGridView.Rows.Cast(Of DataGridViewRow)().Single().Cells("Nome_AttivitaColumn").Value)
    End Sub
    <Fact>
    Public Sub Nuovo_and_Modifica_keep_an_activity_with_its_area_and_proposal_file_and_Elimina_removes_it()
        Dim web As Integer = Nuova_Area("WEB", "ACME")
        ' The proposal is written in the test folder so Select_File_PropostaButton has a real file
        ' to copy.
        Dim proposta As String = Path.Combine(Cartella, "offerta.doc")
        File.WriteAllText(proposta, "offerta")
        ' The file at this path is read later; after the open button it holds the path of the
        ' program's copy.
        Dim aperti As String = Desktop()
        Dim frm As Main_Form = Avvia()
        frm.GestioneTabControl.SelectedTab = frm.ATT_TabPage
        frm.Area_AttivitaCheckBox.Checked = True

        ' The first OK comes with no area chosen and is refused. The area picker and the file
        ' button then fill the sheet before the second OK saves it.
        Rispondi(Of SchedaAttivita_Form)(Sub(scheda)
                                             scheda.OK.PerformClick()
                                             scheda.SelezionaAttivita_Button.PerformClick()
                                             scheda.Nome_AttivitaTextBox.Text = "Portale"
                                             scheda.Stato_AttivitaComboBox.SelectedItem = "In Corso"
                                             scheda.OpenFileDialog.FileName = proposta
                                             scheda.Select_File_PropostaButton.PerformClick()
                                             scheda.OK.PerformClick()
                                         End Sub)
        ' The answers follow the order the sheet needs them: OK to the missing-area message, OK on
        ' the area picker with the only area current, then the file dialog.
        Rispondi_Messaggio(DialogResult.OK)
        Rispondi(Of SelezionaArea_Form)(Sub(selezione) selezione.OK.PerformClick())
        Rispondi_File()
        frm.Nuovo_AttivitaToolStripButton.PerformClick()
        Assert.Contains(Messaggi, Function(m) m.Contains("Area non selezionata."))
        Assert.Equal("Nuova attività inserita.", Stato(frm))

        Dim dati As New Data_Class()
        dati.Load_DataSet("ATT1")
        ' Single also proves that the refused OK added nothing.
        Dim attivita = dati.DbBellanorDataSet.Tab_Attivita.Cast(Of DBBellanorDataSet.Tab_AttivitaRow)().Single()
        Assert.Equal(web, attivita.Cod_Area)
        Dim id As Integer = attivita.ID_Attivita
        ' The program keeps its copy under the File folder, named by File_Proposta; reading it
        ' back shows it holds the original text.
        Dim copia As String = Path.Combine(Cartella, "File", attivita.File_Proposta)
        Assert.Equal("offerta", File.ReadAllText(copia))

        ' Modifica opens the file, then removes it.
        Nuovi_Lavori(id, 2, "2.00", 1)
        ' Two days of two hours each for user 1 give the two rows that the refresh must show under
        ' the activity.
        frm.Aggiorna_AttivitaToolStripButton.PerformClick()
        Assert.Equal(2, frm.Lavori_AttivitaDataGridView.RowCount)
        ' Opening the file, removing it and closing the activity happen in one visit of the sheet;
        ' the single Yes answers the confirmation raised during the edit.
        Rispondi(Of SchedaAttivita_Form)(Sub(scheda)
                                             scheda.Apri_File_PropostaButton.PerformClick()
                                             scheda.CancellaButton.PerformClick()
                                             scheda.Stato_AttivitaComboBox.SelectedItem = "Chiusa"
                                             scheda.OK.PerformClick()
                                         End Sub)
        Rispondi_Messaggio(DialogResult.Yes)
        frm.Modifica_AttivitaToolStripButton.PerformClick()
        Assert.Equal("Attività modificata.", Stato(frm))
        ' The desktop gets the path of the copy as it stands on this machine.
        Attendi(Function() File.Exists(aperti))
        ' Attendi waits until the open has written its file, because that can happen after the
        ' click returns.
        Assert.Equal(copia, File.ReadAllText(aperti).Trim())
        ' After OK the copy is gone from disk, and File_Proposta is null on the file.
        Assert.False(File.Exists(copia))
        ' Reloading the same object rereads the file, so the saved edit can be checked.
        dati.Load_DataSet("ATT1")
        Assert.Equal("Chiusa", dati.Get_Row_Attivita(id).Stato_Attivita)
        Assert.True(dati.Get_Row_Attivita(id).IsFile_PropostaNull())

        ' Yes confirms the deletion; the grid empties at once, and Salva then reports success.
        Rispondi_Messaggio(DialogResult.Yes)
        frm.Elimina_AttivitaToolStripButton.PerformClick()
        Assert.Equal("Attività eliminata.", Stato(frm))
        Assert.Equal(0, frm.AttivitaDataGridView.RowCount)
        frm.Salva_AttivitaToolStripButton.PerformClick()
        Assert.Equal("Salvataggio completato.", Stato(frm))
    End Sub

End Class
