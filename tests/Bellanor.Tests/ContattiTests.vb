Imports System.IO
Imports Bellanor

Public Class ContattiTests
    Inherits Programma

    ''' <summary>
    ''' Adds one contact through the sheet, answered before the toolbar click that opens it, and
    ''' checks the status text.
    ''' </summary>
    Private Sub Nuovo_Contatto(ByVal frm As Main_Form, ByVal tipo As String, ByVal nome As String, ByVal cognome As String, ByVal email As String)
        Rispondi(Of SchedaContatto_Form)(Sub(scheda)
                                             scheda.Tipo_ContattoComboBox.SelectedItem = tipo
                                             scheda.Nome_ContattoTextBox.Text = nome
                                             scheda.Cognome_ContattoTextBox.Text = cognome
                                             scheda.Email_ContattoTextBox.Text = email
                                             scheda.OK.PerformClick()
                                         End Sub)
        frm.Nuovo_ContattoToolStripButton.PerformClick()
        Assert.Equal("Nuovo contatto inserito.", Stato(frm))
    End Sub

    <Fact>
    Public Sub Contacts_are_added_filtered_searched_edited_deleted_and_mailed()
        Dim aperti As String = Desktop()
        Dim frm As Main_Form = Avvia()
        frm.GestioneTabControl.SelectedTab = frm.CON_TabPage
        Nuovo_Contatto(frm, "Privato", "Mario", "Bianchi", "mario@bianchi.example")
        Nuovo_Contatto(frm, "Azienda", "Acme", "", "")
        ' The column joins name and surname, so an empty surname leaves just "Acme".
        Dim elenco As Func(Of String()) = Function() frm.ContattiDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("Nome_RubricaColumn").Value)).ToArray()
        ' Three rows: the two added plus the administrator, who is also listed under Dipendenti.
        Assert.Equal(3, elenco().Length)

        frm.Aziende_RubricaRadioButton.Checked = True
        Assert.Equal({"Acme"}, elenco())
        frm.Privati_RubricaRadioButton.Checked = True
        Assert.Equal({"Mario Bianchi"}, elenco())
        frm.Dipendenti_RubricaRadioButton.Checked = True
        Assert.Equal({"Amministratore Bellanor"}, elenco())
        frm.Tutti_RubricaRadioButton.Checked = True
        ' The lowercase search still finds "Bianchi", so case is ignored.
        frm.RicercaTextBox.Text = "bianchi"
        Assert.Equal({"Mario Bianchi"}, elenco())

        ' Edits the row the search left current, Mario's. The mail handler is run by name before
        ' OK saves the new mobile number.
        Rispondi(Of SchedaContatto_Form)(Sub(scheda)
                                             scheda.Tel_Cellulare_ContattoTextBox.Text = "333 1234567"
                                             Invoca(scheda, "Invia_MailButton_Click", scheda.Invia_MailButton, EventArgs.Empty)
                                             scheda.OK.PerformClick()
                                         End Sub)
        frm.Modifica_ContattoToolStripButton.PerformClick()
        Assert.Equal("Contatto modificato.", Stato(frm))
        Attendi(Function() File.Exists(aperti))
        ' The mail link carries the contact's address and a fixed subject.
        Assert.StartsWith("mailto:mario@bianchi.example?subject=Richiesta Informazioni da Bellanor", File.ReadAllText(aperti))

        ' Searching narrows the grid to Acme so that it is the row deleted. The search is cleared
        ' before saving so the refresh lists every contact left.
        frm.RicercaTextBox.Text = "acme"
        Rispondi_Messaggio(DialogResult.Yes)
        frm.Elimina_ContattoToolStripButton.PerformClick()
        Assert.Equal("Contatto eliminato.", Stato(frm))
        frm.RicercaTextBox.Text = ""
        frm.Salva_ContattoToolStripButton.PerformClick()
        Assert.Equal("Salvataggio completato.", Stato(frm))
        frm.Aggiorna_ContattoToolStripButton.PerformClick()
        Assert.Equal({"Amministratore Bellanor", "Mario Bianchi"}, elenco())
        Dim dati As New Data_Class()
        dati.Load_DataSet("CON1")
        ' Reading through a new Data_Class proves the mobile number reached the file, not just the
        ' grid.
        Assert.Equal("333 1234567", dati.DbBellanorDataSet.Tab_Contatti.Cast(Of DBBellanorDataSet.Tab_ContattiRow)().Single(Function(c) c.Nome_Contatto = "Mario").Tel_Cellulare_Contatto)
    End Sub

    <Fact>
    Public Sub An_employee_contact_is_not_edited_from_the_address_book_by_a_user_without_administration()
        ' The password equals the username, as Nuovo_Utente sets it.
        Nuovo_Utente("lbianchi", "Luca", "Bianchi")
        Dim frm As Main_Form = Avvia("lbianchi", "lbianchi")
        frm.GestioneTabControl.SelectedTab = frm.CON_TabPage
        ' The edit button then acts on the current employee row.
        frm.Dipendenti_RubricaRadioButton.Checked = True
        ' OK answers the refusal message, which is then found in Messaggi.
        Rispondi_Messaggio(DialogResult.OK)
        frm.Modifica_ContattoToolStripButton.PerformClick()
        Assert.Equal("Impossibile completare la modifica.", Stato(frm))
        Assert.Contains(Messaggi, Function(m) m.Contains("Non è possibile modificare il contatto di un dipendente dalla rubrica"))
    End Sub
End Class
