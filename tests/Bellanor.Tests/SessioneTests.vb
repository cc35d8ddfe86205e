Imports Bellanor

''' <summary>
''' Runs a login session through the real main window. Avvia, or a Login_Form answer queued by the
''' test, logs in, and the status label and menus then show who is connected. Every answer is queued
''' before the click that opens its dialog, because the timer matches each dialog against the queue
''' as the dialog appears.
''' </summary>
Public Class SessioneTests
    Inherits Programma

    <Fact>
    Public Sub Start_shows_the_login_and_an_administrator_gets_the_administration_menu()
        Dim frm As Main_Form = Avvia()
        Assert.Equal("Amministratore connesso al sistema.", Stato(frm))
        Assert.True(frm.Menu_AmministrazioneToolStripMenuItem.Visible)
        Assert.True(frm.AmministrazioneXpTaskBox.Visible)
    End Sub

    <Fact>
    Public Sub Login_refuses_an_empty_field_an_unknown_username_and_a_wrong_password()
        Dim rifiuti As New List(Of String)
        ' All four attempts run inside one answer, so the same login form stays open between them.
        ' Each refused click must leave its message in MessaggioLabel and the form still visible.
        ' The last attempt keeps the username "admin" and only corrects the password.
        Rispondi(Of Login_Form)(Sub(login)
                                    For Each prova In {({"", "admin"}), ({"admin", ""}), ({"nessuno", "admin"}), ({"admin", "sbagliata"})}
                                        login.UsernameTextBox.Text = prova(0)
                                        login.PasswordTextBox.Text = prova(1)
                                        login.OK.PerformClick()
                                        rifiuti.Add(login.MessaggioLabel.Text)
                                        Assert.True(login.Visible)
                                    Next
                                    login.PasswordTextBox.Text = "admin"
                                    login.OK.PerformClick()
                                End Sub)
        Dim frm As Main_Form = Bellanor.My.MyProject.Forms.Main_Form
        frm.Show()
        ' Avvia is not used here, so the test polls for the status instead. The login answer runs
        ' later, from the dialog's own message loop.
        Attendi(Function() Stato(frm).EndsWith("connesso al sistema."))
        Assert.Equal({"Username non inserito.", "Password non inserita.", "Username inesistente.", "Password non corretta."}, rifiuti)
    End Sub

    <Fact>
    Public Sub A_new_user_registers_from_the_login_and_gets_an_employee_contact()
        ' Two answers are queued in order. The login opens the new-user sheet from its button, and
        ' that sheet is answered with index 0 for both qualification and authorisation.
        Rispondi(Of Login_Form)(Sub(login) login.Nuovo_UtenteButton.PerformClick())
        Rispondi_Nuovo_Utente("mrossi", "Mario", "Rossi", 0, "7.30")
        Dim frm As Main_Form = Bellanor.My.MyProject.Forms.Main_Form
        frm.Show()
        Attendi(Function() Stato(frm).EndsWith("connesso al sistema."))
        Assert.Equal("Mario connesso al sistema.", Stato(frm))
        ' Only the authorisations without administration are offered to a new user.
        Assert.False(frm.Menu_AmministrazioneToolStripMenuItem.Visible)
        ' The contact is looked up through a new Data_Class rather than through the window's own
        ' data.
        Dim dati As New Data_Class()
        dati.Load_DataSet("")
        Dim contatto = dati.DbBellanorDataSet.Tab_Contatti.Cast(Of DBBellanorDataSet.Tab_ContattiRow)().Single(Function(c) c.Nome_Contatto = "Mario")
        Assert.Equal("Dipendente", contatto.Tipo_Contatto)
        Assert.Equal("mrossi", dati.Get_Row_Utenti(contatto.Cod_Utente_Dipendente).Username_Utente)
    End Sub

    <Fact>
    Public Sub Logout_closes_the_session_and_Login_opens_a_new_one()
        Dim frm As Main_Form = Avvia()
        frm.LogoutToolStripMenuItem.PerformClick()
        Assert.Equal("Disconnesso dall'applicazione.", Stato(frm))
        Assert.False(frm.GestioneTabControl.Visible)
        Assert.False(frm.Menu_AmministrazioneToolStripMenuItem.Visible)

        Rispondi_Login("admin", "admin")
        ' The login opens modally from the menu item, and the answer queued just before runs while
        ' the click waits. So the session is already open when PerformClick returns.
        frm.LoginToolStripMenuItem.PerformClick()
        Assert.Equal("Amministratore connesso al sistema.", Stato(frm))
        Assert.True(frm.GestioneTabControl.Visible)

        frm.EsciToolStripMenuItem.PerformClick()
        ' Either outcome is accepted: the window disposed, or only hidden.
        Assert.True(frm.IsDisposed OrElse Not frm.Visible)
    End Sub

    <Fact>
    Public Sub A_login_after_a_logout_makes_and_shows_the_card_of_a_user_with_no_days()
        Dim frm As Main_Form = Avvia()
        frm.LogoutToolStripMenuItem.PerformClick()
        Rispondi(Of Login_Form)(Sub(login) login.Nuovo_UtenteButton.PerformClick())
        Rispondi_Nuovo_Utente("mrossi", "Mario", "Rossi", 0, "7.30")
        frm.LoginToolStripMenuItem.PerformClick()
        Assert.Equal("Mario connesso al sistema.", Stato(frm))
        ' The card gets one row per day of the current month, for example 30 rows in a month of 30
        ' days.
        Assert.Equal(Date.DaysInMonth(Now.Year, Now.Month), frm.PresenzeDataGridView.RowCount)
    End Sub
End Class
