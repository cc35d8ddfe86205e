Imports System.Drawing.Printing
Imports System.IO
Imports Bellanor

Public Class StampeTests
    Inherits Programma

    Private ID_Attivita As Integer

    ''' <summary>
    ''' An activity of a client's area, with a long description and the work of two users on it,
    ''' more than a page of it.
    ''' </summary>
    Public Sub New()
        Dim dati As New Data_Class()
        dati.Load_DataSet("")
        Dim cliente = dati.New_Row_Clienti()
        cliente.Sigla_Cliente = "ACME" : cliente.Nome_Cliente = "Acme S.p.A."
        dati.Add_Row_Clienti(cliente)
        Dim area = dati.New_Row_Aree()
        area.Sigla_Area = "WEB" : area.Nome_Area = "Sito web" : area.Cod_Cliente = cliente.ID_Cliente
        dati.Add_Row_Aree(area)
        Dim attivita = dati.New_Row_Attivita()
        attivita.Nome_Attivita = "Nuovo portale" : attivita.Data_Attivita = Now.Date : attivita.Cod_Area = area.ID_Area
        attivita.Stato_Attivita = "In Corso" : attivita.Accetta_Attivita = True : attivita.Ngg_Stimati_Attivita = 30
        attivita.Descrizione_Attivita = String.Join(" ", Enumerable.Repeat("Analisi, sviluppo e collaudo del portale del cliente.", 40))
        dati.Add_Row_Attivita(attivita)
        ID_Attivita = attivita.ID_Attivita
        Dim utente = dati.New_Row_Utenti()
        utente.Username_Utente = "lbianchi" : utente.Password_Utente = "x" : utente.Nome_Utente = "Luca" : utente.Cognome_Utente = "Bianchi"
        utente.Matricola_Utente = 2 : utente.Cod_Sede_Utente = 1 : utente.Cod_Qualifica_Utente = 1 : utente.Cod_Autorizzazione_Utente = 2
        utente.Ore_Lavorative_Utente = CDate("8.00")
        dati.Add_Row_Utenti(utente)
        For Each id As Integer In {1, utente.ID_Utente}
            For giorno As Integer = 1 To 30
                Dim lavoro = dati.New_Row_Lavori()
                lavoro.Cod_Utente = id : lavoro.Cod_Attivita = ID_Attivita : lavoro.Data_Lavoro = New Date(2026, 11, giorno)
                lavoro.Nome_Lavoro = "Lavoro " & giorno : lavoro.Descrizione_Lavoro = "Sviluppo" : lavoro.Tempo_Lavoro = CDate("1.30")
                dati.Add_Row_Lavori(lavoro)
            Next
        Next
        dati.Save_Tab_Lavori()
    End Sub

    ''' <summary>Prints the document as the preview does and returns its pages as PNG images.</summary>
    Private Shared Function Pagine(ByVal frm As Main_Form) As List(Of Byte())
        Dim anteprima As New PreviewPrintController()
        frm.PrintDocument.PrintController = anteprima
        frm.PrintDocument.Print()
        Return anteprima.GetPreviewPageInfo().Select(Function(p)
                                                          Using flusso As New MemoryStream()
                                                              p.Image.Save(flusso, Imaging.ImageFormat.Png)
                                                              Return flusso.ToArray()
                                                          End Using
                                                      End Function).ToList()
    End Function

    Private Sub Stampa_Due_Volte(ByVal frm As Main_Form, ByVal pagine_attese As Func(Of Integer, Boolean))
        Dim prima As List(Of Byte()) = Pagine(frm)
        Dim seconda As List(Of Byte()) = Pagine(frm)
        Assert.True(pagine_attese(prima.Count), prima.Count & " pagine")
        Assert.Equal(prima, seconda)
    End Sub

    <Fact>
    Public Sub The_activity_report_of_the_ATT_tab_spans_pages_and_prints_the_same_twice()
        Dim frm As Main_Form = Avvia()
        frm.GestioneTabControl.SelectedTab = frm.ATT_TabPage
        frm.AttivitaDataGridView.CurrentCell = frm.AttivitaDataGridView.Rows(0).Cells("Nome_AttivitaColumn")
        Rispondi(Of PrintPreviewDialog)(Sub(anteprima) anteprima.Close())
        frm.PrintPreview_AttivitaToolStripButton.PerformClick()
        Stampa_Due_Volte(frm, Function(n) n > 1)
    End Sub

    <Fact>
    Public Sub The_REP_report_prints_the_analytic_and_the_synthetic_form()
        Dim frm As Main_Form = Avvia()
        frm.GestioneTabControl.SelectedTab = frm.REP_TabPage
        frm.Cod_AttivitaReportComboBox.SelectedValue = ID_Attivita
        Rispondi(Of PrintPreviewDialog)(Sub(anteprima) anteprima.Close())
        frm.Report_AttivitaButton.PerformClick()
        Dim analitico As Integer = Pagine(frm).Count
        Assert.True(analitico > 1)

        frm.ReportSinteticoRadioButton.Checked = True
        Rispondi(Of PrintPreviewDialog)(Sub(anteprima) anteprima.Close())
        frm.Report_AttivitaButton.PerformClick()
        Stampa_Due_Volte(frm, Function(n) n < analitico)
    End Sub

    <Fact>
    Public Sub The_monthly_card_prints_on_one_page()
        Dim frm As Main_Form = Avvia()
        Rispondi(Of PrintPreviewDialog)(Sub(anteprima) anteprima.Close())
        frm.PrintPreview_PresenzaToolStripButton.PerformClick()
        Stampa_Due_Volte(frm, Function(n) n = 1)
    End Sub
End Class
