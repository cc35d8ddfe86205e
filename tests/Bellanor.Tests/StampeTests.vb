Imports System.Drawing.Printing
Imports System.IO
Imports Bellanor

''' <summary>
''' Renders the reports through PreviewPrintController, so their pages can be counted and compared
''' as PNG bytes without a printer. The constructor adds one activity whose description repeats a
''' sentence forty times, with work by a second user, which is enough to fill more than a page. Each
''' test queues the closing of the preview dialog before clicking the button that opens it. It then
''' prints the same PrintDocument again, and for some reports a third time, to compare the outputs.
''' </summary>
Public Class StampeTests
    Inherits Programma

    ''' <summary>
    ''' Kept so that the REP test can check the activity picked by the selection dialog.
    ''' </summary>
    Private ID_Attivita As Integer

    ''' <summary>
    ''' An activity of a client's area, with a long description and the work of two users on it,
    ''' more than a page of it.
    ''' </summary>
    Public Sub New()
        ' The forty-fold description is what makes the activity report longer than one page.
        ID_Attivita = Nuova_Attivita("Nuovo portale", Nuova_Area("WEB", "ACME"), descrizione:=String.Join(" ", Enumerable.Repeat("Analisi, sviluppo e collaudo del portale del cliente.", 40)))
        Nuovi_Lavori(ID_Attivita, 30, "1.30", 1, Nuovo_Utente("lbianchi", "Luca", "Bianchi"))
    End Sub

    ''' <summary>Prints the document as the preview does and returns its pages as PNG images.</summary>
    Private Shared Function Pagine(ByVal frm As Main_Form) As List(Of Byte())
        ' Printing with a preview controller renders each page to an image in memory. Saving each
        ' image as PNG gives bytes that can be compared between runs.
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

    ''' <summary>
    ''' Printing the same document twice and requiring identical pages catches any state left by the
    ''' first run that the second would start from. Examples are a page counter or a row position.
    ''' </summary>
    Private Sub Stampa_Due_Volte(ByVal frm As Main_Form, ByVal pagine_attese As Func(Of Integer, Boolean))
        Dim prima As List(Of Byte()) = Pagine(frm)
        Dim seconda As List(Of Byte()) = Pagine(frm)
        Assert.True(pagine_attese(prima.Count), prima.Count & " pagine")
        ' The two lists are compared element by element, and so are the bytes of each page.
        Assert.Equal(prima, seconda)
    End Sub

    <Fact>
    Public Sub The_activity_report_of_the_ATT_tab_spans_pages_and_prints_the_same_twice()
        Dim frm As Main_Form = Avvia()
        frm.GestioneTabControl.SelectedTab = frm.ATT_TabPage
        ' The report is requested with the first activity row current.
        frm.AttivitaDataGridView.CurrentCell = frm.AttivitaDataGridView.Rows(0).Cells("Nome_AttivitaColumn")
        Rispondi(Of PrintPreviewDialog)(Sub(anteprima) anteprima.Close())
        frm.PrintPreview_AttivitaToolStripButton.PerformClick()
        Stampa_Due_Volte(frm, Function(n) n > 1)
    End Sub

    <Fact>
    Public Sub The_REP_report_prints_the_analytic_and_the_synthetic_form()
        Dim frm As Main_Form = Avvia()
        frm.GestioneTabControl.SelectedTab = frm.REP_TabPage
        ' The activity is chosen with SelezionaAttivita_Form.
        Rispondi(Of SelezionaAttivita_Form)(Sub(selezione) selezione.OK.PerformClick())
        frm.SelezionaAttivita_Button.PerformClick()
        ' After confirming the selection sheet with OK as shown, the report combo must hold the
        ' activity made by the constructor.
        Assert.Equal(ID_Attivita, frm.Cod_AttivitaReportComboBox.SelectedValue)
        Rispondi(Of PrintPreviewDialog)(Sub(anteprima) anteprima.Close())
        frm.Report_AttivitaButton.PerformClick()
        ' The analytic page count becomes the bound that the synthetic form must stay under.
        Dim analitico As Integer = Pagine(frm).Count
        Assert.True(analitico > 1)

        frm.ReportSinteticoRadioButton.Checked = True
        Rispondi(Of PrintPreviewDialog)(Sub(anteprima) anteprima.Close())
        frm.Report_AttivitaButton.PerformClick()
        Stampa_Due_Volte(frm, Function(n) n < analitico)

        ' Stampa Report prints what Mostra Report showed.
        Dim sintetico As Integer = Pagine(frm).Count
        ' A fresh controller is needed so that only the pages printed by Button1 are counted.
        ' Button1 must give the same count as the synthetic report just shown.
        Dim stampa As New PreviewPrintController()
        frm.PrintDocument.PrintController = stampa
        frm.Button1.PerformClick()
        Assert.Equal(sintetico, stampa.GetPreviewPageInfo().Length)
    End Sub

    <Fact>
    Public Sub The_monthly_card_prints_on_one_page()
        Dim frm As Main_Form = Avvia()
        Rispondi(Of PrintPreviewDialog)(Sub(anteprima) anteprima.Close())
        frm.PrintPreview_PresenzaToolStripButton.PerformClick()
        ' The monthly card must fit on exactly one page, in both runs.
        Stampa_Due_Volte(frm, Function(n) n = 1)
    End Sub
    <Fact>
    Public Sub The_print_buttons_print_the_card_and_the_activity_report_after_the_print_dialog()
        Dim frm As Main_Form = Avvia()
        Dim stampa As New PreviewPrintController()
        frm.PrintDocument.PrintController = stampa
        ' Rispondi(Of Form) matches any modal form, in this case the print dialog. It answers OK
        ' so that printing goes on to the controller set above.
        Rispondi(Of Form)(Sub(stampante) stampante.DialogResult = DialogResult.OK)
        frm.Print_PresenzaToolStripButton.PerformClick()
        Assert.Single(stampa.GetPreviewPageInfo())

        frm.GestioneTabControl.SelectedTab = frm.ATT_TabPage
        frm.AttivitaDataGridView.CurrentCell = frm.AttivitaDataGridView.Rows(0).Cells("Nome_AttivitaColumn")
        Rispondi(Of PrintPreviewDialog)(Sub(anteprima) anteprima.Close())
        frm.PrintPreview_AttivitaToolStripButton.PerformClick()
        ' The page count of the preview is the number the print button must produce.
        Dim attese As Integer = Pagine(frm).Count
        stampa = New PreviewPrintController()
        frm.PrintDocument.PrintController = stampa
        Rispondi(Of Form)(Sub(stampante) stampante.DialogResult = DialogResult.OK)
        frm.Print_AttivitaToolStripButton.PerformClick()
        Assert.Equal(attese, stampa.GetPreviewPageInfo().Length)
        ' After printing, the status label is back at "Pronto".
        Assert.Equal("Pronto", Stato(frm))
    End Sub

End Class
