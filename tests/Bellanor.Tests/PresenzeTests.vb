Imports Bellanor

Public Class PresenzeTests
    Inherits Programma

    ''' <summary>An activity to record work on, entered as SchedaAttivita_Form would.</summary>
    Private Sub Nuova_Attivita(ByVal nome As String)
        Dim dati As New Data_Class()
        dati.Load_DataSet("ATT1")
        Dim riga = dati.New_Row_Attivita()
        riga.Nome_Attivita = nome
        riga.Data_Attivita = Now.Date
        riga.Stato_Attivita = "In Corso"
        Assert.True(dati.Add_Row_Attivita(riga))
    End Sub

    <Fact>
    Public Sub Timbra_records_today_with_its_work_and_the_month_totals()
        Nuova_Attivita("Sviluppo gestionale")
        Dim frm As Main_Form = Avvia()
        Rispondi(Of SchedaPresenza_Form)(Sub(scheda)
                                             scheda.Entrata_MattinaTextBox.Text = "8.30"
                                             scheda.Uscita_MattinaTextBox.Text = "12.30"
                                             scheda.Entrata_PomeriggioTextBox.Text = "13.30"
                                             scheda.Uscita_PomeriggioTextBox.Text = "18.00"
                                             Invoca(scheda, "Imposta_Totali")
                                             scheda.Nuovo_Lavoro_PresenzeToolStripButton.PerformClick()
                                             scheda.OK.PerformClick()
                                         End Sub)
        Rispondi(Of SchedaLavoro_Form)(Sub(lavoro)
                                           lavoro.SelezionaAttivita_Button.PerformClick()
                                           lavoro.Nome_LavoroTextBox.Text = "Analisi"
                                           lavoro.Tempo_LavoroTextBox.Text = "8.30"
                                           lavoro.OK.PerformClick()
                                       End Sub)
        Rispondi(Of SelezionaAttivita_Form)(Sub(selezione) selezione.OK.PerformClick())
        frm.Nuovo_PresenzaToolStripButton.PerformClick()

        Assert.Equal("Cartellino timbrato.", Stato(frm))
        Dim oggi As DataGridViewRow = frm.PresenzeDataGridView.Rows(Now.Day - 1)
        Assert.Equal("08.30", oggi.Cells("Totale_OreColumn").Value)
        Dim dati As New Data_Class() With {.User_ID = 1}
        dati.Load_DataSet("PRE2")
        Dim riga = dati.Get_Row_Presenze(1, Now.Date)
        Assert.Equal(New TimeSpan(18, 0, 0), riga.Uscita_Pomeriggio.TimeOfDay)
        Assert.Equal("Analisi", riga.GetTab_LavoriRows().Single().Nome_Lavoro)
    End Sub
End Class
