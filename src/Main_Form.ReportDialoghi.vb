' Main-form event handlers for report and print options and for the modal helper dialogs. Each
' dialog is created per click, shown with this form as owner, read back only on an OK result, and
' then disposed. The radio buttons set ReportStampa_Analitico for later report printing. The
' margins dialog copies PrintDocument's default margins into text boxes and writes them back,
' which affects later PrintDocument.Print calls.
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Partial Public Class Main_Form
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' The handler does not test Checked, so it writes the flag on both check and uncheck events of
  ''' the button.
  ''' </summary>
  Private Sub ReportAnaliticoRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportAnaliticoRadioButton.CheckedChanged
    Set_StatusMess("Pronto")
    ReportStampa_Analitico = True
  End Sub
  Private Sub ReportSinteticoRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportSinteticoRadioButton.CheckedChanged
    Set_StatusMess("Pronto")
    ReportStampa_Analitico = False
  End Sub
  ''' <summary>
  ''' Shown is raised once, after the form is first displayed, so login runs over the visible main
  ''' form.
  ''' </summary>
  Private Sub Main_Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
    Do_Login()
  End Sub
  Private Sub Print_SetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print_SetupToolStripMenuItem.Click
    Set_StatusMess("Pronto")
    ' Only the status text depends on the result; nothing is copied back here.
    If PrintDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
      Set_StatusMess("Opzioni di stampa impostate.")
    End If

  End Sub
  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    ' Prints with PrintDocument's current settings, including any margins set through the margins
    ' dialog.
    PrintDocument.Print()
  End Sub
  Private Sub SelezionaArea_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelezionaArea_Button.Click
    Dim frmsel_Area As New SelezionaArea_Form
    If frmsel_Area.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
      ' The returned code selects the matching item through the combo's value binding.
      Filtro_AreaComboBox.SelectedValue = frmsel_Area.Cod_Area
    End If
    ' Forms shown with ShowDialog are hidden rather than disposed on close, so Dispose is called
    ' explicitly.
    frmsel_Area.Dispose()
  End Sub
  Private Sub MieAttivitàToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MieAttivitàToolStripMenuItem.Click
    Dim frmAttUtente As New SchedaAttivitaUtente_Form
    frmAttUtente.Cod_Utente = objData.User_ID
    frmAttUtente.ShowDialog(Me)
    frmAttUtente.Dispose()
  End Sub
  Private Sub Attivita_UtenteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Attivita_UtenteToolStripButton.Click
    ' Without a selected row there is no user code to pass, so no sheet opens.
    If UtentiDataGridView.CurrentRow Is Nothing Then Exit Sub
    Dim frmAttUtente As New SchedaAttivitaUtente_Form
    ' The first cell of the current row is taken as the user code.
    frmAttUtente.Cod_Utente = UtentiDataGridView.CurrentRow.Cells(0).Value
    frmAttUtente.ShowDialog(Me)
    frmAttUtente.Dispose()

  End Sub
  Private Sub SelezionaAttivita_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

  End Sub
  Private Sub SelezionaAttivita_Button_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelezionaAttivita_Button.Click
    Dim frmsel_Attivita As New SelezionaAttivita_Form
    If frmsel_Attivita.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
      Cod_AttivitaReportComboBox.SelectedValue = frmsel_Attivita.Cod_Attivita
    End If
    frmsel_Attivita.Dispose()

  End Sub

  Private Sub MarginiStampaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MarginiStampaToolStripMenuItem.Click
    Dim frmImpostaStampa As New ImpostaStampa_Form

    ' Margins are in hundredths of an inch. For example, a value of 100 shows as "100" and means
    ' one inch.
    frmImpostaStampa.SuperioreTextBox.Text = Me.PrintDocument.DefaultPageSettings.Margins.Top
    frmImpostaStampa.SinistroTextBox.Text = Me.PrintDocument.DefaultPageSettings.Margins.Left
    frmImpostaStampa.InferioreTextBox.Text = Me.PrintDocument.DefaultPageSettings.Margins.Bottom
    frmImpostaStampa.DestroTextBox.Text = Me.PrintDocument.DefaultPageSettings.Margins.Right

    If frmImpostaStampa.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
      ' The text converts back to an integer implicitly. This depends on the dialog's checks
      ' having left numeric text in each box.
      Me.PrintDocument.DefaultPageSettings.Margins.Top = frmImpostaStampa.SuperioreTextBox.Text
      Me.PrintDocument.DefaultPageSettings.Margins.Left = frmImpostaStampa.SinistroTextBox.Text
      Me.PrintDocument.DefaultPageSettings.Margins.Bottom = frmImpostaStampa.InferioreTextBox.Text
      Me.PrintDocument.DefaultPageSettings.Margins.Right = frmImpostaStampa.DestroTextBox.Text
      Set_StatusMess("Impostazioni di stampa salvate.")
    End If
    ' Dispose runs whether or not OK was chosen.
    frmImpostaStampa.Dispose()


  End Sub

End Class
