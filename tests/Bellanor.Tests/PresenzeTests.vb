Imports Bellanor

Public Class PresenzeTests
    Inherits Programma

    ''' <summary>
    ''' Answers the attendance sheet with the times given (empty ones left empty) and one work
    ''' entry of the time given on the first activity, chosen with SelezionaAttivita_Form.
    ''' </summary>
    Private Sub Rispondi_Giorno(ByVal orari() As String, ByVal lavoro As String, ByVal tempo As String)
        ' The four boxes are filled in the order morning in, morning out, afternoon in, afternoon
        ' out, so orari needs at least four items. Imposta_Totali is invoked by name before the
        ' work entry is added.
        Rispondi(Of SchedaPresenza_Form)(Sub(scheda)
                                             Dim campi() As TextBox = {scheda.Entrata_MattinaTextBox, scheda.Uscita_MattinaTextBox, scheda.Entrata_PomeriggioTextBox, scheda.Uscita_PomeriggioTextBox}
                                             For n As Integer = 0 To 3
                                                 campi(n).Text = orari(n)
                                             Next
                                             Invoca(scheda, "Imposta_Totali")
                                             ' This opens SchedaLavoro_Form, whose activity button
                                             ' opens SelezionaAttivita_Form, and OK there takes
                                             ' the current row. The work time must agree with the
                                             ' day's total, or the sheet's OK is refused, as the
                                             ' edit test shows.
                                             scheda.Nuovo_Lavoro_PresenzeToolStripButton.PerformClick()
                                             scheda.OK.PerformClick()
                                         End Sub)
        Rispondi(Of SchedaLavoro_Form)(Sub(scheda)
                                           scheda.SelezionaAttivita_Button.PerformClick()
                                           scheda.Nome_LavoroTextBox.Text = lavoro
                                           scheda.Tempo_LavoroTextBox.Text = tempo
                                           scheda.OK.PerformClick()
                                       End Sub)
        Rispondi(Of SelezionaAttivita_Form)(Sub(selezione) selezione.OK.PerformClick())
    End Sub

    <Fact>
    Public Sub Timbra_records_today_with_its_work_and_the_month_totals()
        ' Only one activity exists, so the picker's current row is this one.
        Nuova_Attivita("Sviluppo gestionale")
        Dim frm As Main_Form = Avvia()
        ' 8.30 to 12.30 is four hours and 13.30 to 18.00 four and a half, a total of 8.30, the
        ' same as the work entry.
        Rispondi_Giorno({"8.30", "12.30", "13.30", "18.00"}, "Analisi", "8.30")
        frm.Nuovo_PresenzaToolStripButton.PerformClick()

        Assert.Equal("Cartellino timbrato.", Stato(frm))
        ' Rows run from day 1, so today's row is at Day - 1. Totals show as hours.minutes, padded
        ' to two digits.
        Dim oggi As DataGridViewRow = frm.PresenzeDataGridView.Rows(Now.Day - 1)
        Assert.Equal("08.30", oggi.Cells("Totale_OreColumn").Value)
        ' Reads user 1's month from the file.
        Dim dati As New Data_Class() With {.User_ID = 1}
        dati.Load_DataSet("PRE2")
        Dim riga = dati.Get_Row_Presenze(1, Now.Date)
        Assert.Equal(New TimeSpan(18, 0, 0), riga.Uscita_Pomeriggio.TimeOfDay)
        ' The work entry is linked to the day's row and reached through GetTab_LavoriRows.
        Assert.Equal("Analisi", riga.GetTab_LavoriRows().Single().Nome_Lavoro)
    End Sub
    <Fact>
    Public Sub The_month_pickers_show_a_year_of_days_with_weekdays_holidays_and_the_month_totals()
        Dim dati As New Data_Class()
        dati.Load_DataSet("FES1")
        ' A holiday for office 1 on the 8th, added before start so the calendar shows it.
        Dim festa = dati.New_Row_Festivi()
        festa.Data_Festivo = New Date(2025, 12, 8)
        festa.Cod_Sede_Festivo = 1
        festa.Nome_Festivo = "Immacolata"
        Assert.True(dati.Add_Row_Festivi(festa))
        Dim frm As Main_Form = Avvia()

        frm.Anno_CalendarioNumericUpDown.Value = 2025
        ' Index 11 is the twelfth month: 31 rows, the first a Monday.
        frm.Mese_CalendarioComboBox.SelectedIndex = 11
        Dim griglia As DataGridView = frm.PresenzeDataGridView
        Assert.Equal(31, griglia.RowCount)
        Assert.Equal("1 Lun", griglia.Rows(0).Cells("Giorno_PresenzaColumn").Value)
        ' Day 8 carries the holiday's name and is coloured orange; row 5 is day 6, a Saturday,
        ' coloured lavender.
        Assert.StartsWith("8 Lun", CStr(griglia.Rows(7).Cells("Giorno_PresenzaColumn").Value))
        Assert.EndsWith("Festa: Immacolata", CStr(griglia.Rows(7).Cells("Giorno_PresenzaColumn").Value))
        Assert.Equal(Color.Orange, griglia.Rows(7).DefaultCellStyle.BackColor)
        Assert.Equal(Color.Lavender, griglia.Rows(5).DefaultCellStyle.BackColor)

        ' A year of days was made for the user, and the month's days are read back from the file.
        Dim anno As New Data_Class() With {.User_ID = 1}
        ' A load with an empty code and User_ID 1 shows the year was created as one row per day,
        ' 365 for a non-leap year.
        anno.Load_DataSet("")
        Assert.Equal(365, anno.DbBellanorDataSet.My_Tab_Presenze_Utente.Cast(Of DataRow)().Count(Function(r) CDate(r("Data_Presenza")).Year = 2025))

        ' 9.30 worked on a working day gives one hour of overtime; 7 hours give one hour of
        ' permit; a sick day and a day of holidays are counted; the other 18 working days are
        ' permits of 8 hours.
        Dim giorni = {(2, "8.00", "12.30", "13.30", "18.30", ""), (3, "9.00", "12.00", "13.00", "17.00", ""), (4, "", "", "", "", "Malattia"), (5, "", "", "", "", "Ferie")}
        ' Day 2 has 4.30 plus 5.00, so 9.30 hours; day 3 has 3 plus 4, so 7; days 4 and 5 get only
        ' an Extra value. The month is edited on the file, then the main form's refresh reads it.
        anno.Month_Presenze = 12
        anno.Year_Presenze = 2025
        anno.Load_DataSet("PRE2")
        For Each g In giorni
            Dim riga = anno.Get_Row_Presenze(1, New Date(2025, 12, g.Item1))
            If g.Item2 <> "" Then
                riga.Entrata_Mattina = CDate(g.Item2) : riga.Uscita_Mattina = CDate(g.Item3)
                riga.Entrata_Pomeriggio = CDate(g.Item4) : riga.Uscita_Pomeriggio = CDate(g.Item5)
            Else
                riga.Extra = g.Item6
            End If
        Next
        Assert.True(anno.Save_Tab_Presenze())
        frm.Aggiorna_PresenzaToolStripButton.PerformClick()

        Assert.Equal("Aggiornamento completato.", Stato(frm))
        ' 9.30 plus 7.00 gives 16.30 hours worked in the month.
        Assert.Equal("16.30", frm.Tot_Ore_MeseLabel.Text)
        Assert.Equal("1.00", frm.Straord_Ord_MeseLabel.Text)
        Assert.Equal("0.00", frm.Straord_Fes_MeseLabel.Text)
        ' The month starts on a Monday, so its 31 days hold 8 weekend days and 23 working days.
        ' Taking away the four entered days and the holiday on the 8th leaves 18, each an 8-hour
        ' permit; adding the hour missing on day 3 gives 145.
        Assert.Equal((18 * 8 + 1) & ".00", frm.Permessi_MeseLabel.Text)
        Assert.Equal("1", frm.Giorni_Mal_MeseLabel.Text)
        Assert.Equal("1", frm.Giorni_Fer_MeseLabel.Text)
        Assert.Equal("09.30", griglia.Rows(1).Cells("Totale_OreColumn").Value)
        ' Row 3 is day 4, the sick day.
        Assert.Equal(Color.LightSalmon, griglia.Rows(3).DefaultCellStyle.BackColor)
    End Sub
    ''' <summary>The first working day of the month on screen, selected in the grid.</summary>
    Private Function Seleziona_Giorno_Lavorativo(ByVal frm As Main_Form) As Integer
        ' Is_Day_Weekend decides which row is picked. Making its Extra cell current makes this the
        ' row the toolbar acts on.
        Dim riga As DataGridViewRow = frm.PresenzeDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) Not VBNetUtility.Is_Day_Weekend(CDate(r.Cells("Data_PresenzaColumn").Value).DayOfWeek))
        frm.PresenzeDataGridView.CurrentCell = riga.Cells("ExtraColumn")
        Return riga.Index
    End Function

    <Fact>
    Public Sub Modifica_edits_a_day_and_its_work_and_an_absence_clears_the_times_and_the_work()
        Nuova_Attivita("Assistenza")
        Dim frm As Main_Form = Avvia()
        Dim giorno As Integer = Seleziona_Giorno_Lavorativo(frm)
        ' 9.00 to 13.00 is four hours with the afternoon empty, matching the 4.00 of work.
        Rispondi_Giorno({"9.00", "13.00", "", ""}, "Chiamata", "4.00")
        frm.Modifica_PresenzaToolStripButton.PerformClick()
        Assert.Equal("Cartellino modificato.", Stato(frm))
        Assert.Equal("04.00", frm.PresenzeDataGridView.Rows(giorno).Cells("Totale_OreColumn").Value)
        Dim riga As DataGridViewRow = frm.Lavori_PresenzeDataGridView.Rows.Cast(Of DataGridViewRow)().Single()
        Assert.Equal("Chiamata", riga.Cells("Nome_Lavoro_PresenzaColumn").FormattedValue)
        Assert.Equal("04.00", riga.Cells("Tempo_Lavoro_PresenzaColumn").FormattedValue)

        ' The work entry is renamed, then deleted; the times no longer match the work, so OK is
        ' refused, until Ferie clears the times.
        Dim rifiutato As Boolean
        Dim rinominato As String = ""
        ' The sheet renames the entry through SchedaLavoro_Form, deletes it, then tries OK. Four
        ' hours against no work is refused, and the sheet stays open. Setting ExtraComboBox to
        ' index 1, Ferie, lets the second OK through.
        Rispondi(Of SchedaPresenza_Form)(Sub(scheda)
                                             scheda.Modifica_Lavoro_PresenzeToolStripButton.PerformClick()
                                             rinominato = CStr(scheda.Lavori_PresenzeDataGridView.Rows(0).Cells("Nome_Lavoro_PresenzaColumn").Value)
                                             scheda.Elimina_Lavoro_PresenzeToolStripButton.PerformClick()
                                             scheda.OK.PerformClick()
                                             rifiutato = scheda.Visible AndAlso scheda.Lavori_PresenzeDataGridView.RowCount = 0
                                             scheda.ExtraComboBox.SelectedIndex = 1
                                             scheda.OK.PerformClick()
                                         End Sub)
        Rispondi(Of SchedaLavoro_Form)(Sub(lavoro)
                                           lavoro.Nome_LavoroTextBox.Text = "Visita"
                                           lavoro.OK.PerformClick()
                                       End Sub)
        ' The answers come in the order the sheet raises them: Yes to delete the entry, OK to the
        ' mismatch message, Yes to the message after the second OK.
        Rispondi_Messaggio(DialogResult.Yes)
        Rispondi_Messaggio(DialogResult.OK)
        Rispondi_Messaggio(DialogResult.Yes)
        frm.Modifica_PresenzaToolStripButton.PerformClick()

        Assert.Equal("Visita", rinominato)
        Assert.True(rifiutato)
        Assert.Contains(Messaggi, Function(m) m.Contains("Incongruenza tempo lavorato e totale lavori."))
        Assert.Equal("Cartellino modificato.", Stato(frm))
        Assert.Equal("Ferie", frm.PresenzeDataGridView.Rows(giorno).Cells("ExtraColumn").Value)
        ' A Ferie day is light green and shows no total, because its times were cleared.
        Assert.Equal(Color.LightGreen, frm.PresenzeDataGridView.Rows(giorno).DefaultCellStyle.BackColor)
        Assert.Equal("", frm.PresenzeDataGridView.Rows(giorno).Cells("Totale_OreColumn").Value.ToString())
    End Sub

    <Fact>
    Public Sub Elimina_clears_the_day_and_its_work()
        Nuova_Attivita("Assistenza")
        Dim frm As Main_Form = Avvia()
        Dim giorno As Integer = Seleziona_Giorno_Lavorativo(frm)
        Dim data As Date = CDate(frm.PresenzeDataGridView.Rows(giorno).Cells("Data_PresenzaColumn").Value)
        ' Only the afternoon is filled, 14.00 to 16.00, two hours, matching the work.
        Rispondi_Giorno({"", "", "14.00", "16.00"}, "Riunione", "2.00")
        frm.Modifica_PresenzaToolStripButton.PerformClick()

        Rispondi_Messaggio(DialogResult.Yes)
        ' Yes confirms the deletion, and Salva writes it.
        frm.Elimina_PresenzaToolStripButton.PerformClick()
        Assert.Equal("Cartellino cancellato.", Stato(frm))
        frm.Salva_PresenzaToolStripButton.PerformClick()
        Assert.Equal("Salvataggio completato.", Stato(frm))

        Dim dati As New Data_Class() With {.User_ID = 1}
        dati.Load_DataSet("PRE2")
        ' The day's row still exists after Elimina; its times are null and its work rows are gone.
        Dim riga = dati.Get_Row_Presenze(1, data)
        Assert.True(riga.IsEntrata_PomeriggioNull())
        Assert.Empty(riga.GetTab_LavoriRows())
    End Sub

End Class
