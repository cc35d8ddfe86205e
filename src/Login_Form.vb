''' <summary>
''' Checks the entered username and password against the users table in objData's dataset. On a
''' match, it stores the first column of the matching row in objData.User_ID and closes with
''' DialogResult OK. On load, a DataView over Tab_Utenti is built, and Valida_Form narrows it with
''' RowFilter one step at a time. Set_Errore drives the shared Errore flag, the message panel and
''' the OK button, and editing either text box clears that error state. The new-user button opens
''' SchedaUtente_Form, adds the user row, reloads the dataset and rebuilds the view, then runs the
''' same validation before linking the contact row to the new ID.
''' </summary>
Public Class Login_Form
    Public Modality As String = String.Empty
    Public objData As Data_Class
    ''' <summary>
    ''' Shared by Set_Errore and Valida_Form; each validation step runs only while this is False, so
    ''' only the first failure is reported.
    ''' </summary>
    Private Errore As Boolean
    Private View_Utenti As DataView
    Friend SchedaUtente_Frm As SchedaUtente_Form

#Region " Metodi Privati "
    Private Sub Imposta_Form()
        ' Valida_Form filters this view, so it must exist before OK is clicked.
        View_Utenti = New DataView(objData.DbBellanorDataSet.Tab_Utenti)

        UsernameTextBox.Text = Windows_User()

        PasswordTextBox.Select()
    End Sub

    Public Sub Set_Errore(ByVal Err As Boolean, Optional ByVal Mess_Err As String = "Errore generico.", Optional ByVal control As Control = Nothing)
        If Err Then
            If Not IsNothing(control) Then
                ' The ErrorProvider text is chosen by control name; Mess_Err only fills the
                ' message label.
                Select Case control.Name
                    Case UsernameTextBox.Name
                        Err_ErrorProvider.SetError(control, "Immettere un valore corretto per username")
                    Case PasswordTextBox.Name
                        Err_ErrorProvider.SetError(control, "Immettere un valore corretto per password")
                    Case Else
                        Err_ErrorProvider.SetError(control, "Immettere un valore corretto")
                End Select
            End If

            Errore = True

            MessaggioPanel.Visible = True
            MessaggioLabel.Text = Mess_Err
            ' OK stays disabled until a text change calls Set_Errore with False.
            OK.Enabled = False
        Else
            If Not IsNothing(control) Then
                ' Clear removes the errors of every control on the provider, not just the one
                ' passed.
                Err_ErrorProvider.Clear()
            End If

            Errore = False

            MessaggioPanel.Visible = False
            MessaggioLabel.Text = String.Empty
            OK.Enabled = True
        End If
    End Sub

    Private Function Valida_Form()
        Try
            ' Reset so a failure from a previous click does not skip the checks.
            Errore = False

            If Not Errore Then
                If String.IsNullOrEmpty(UsernameTextBox.Text) Then
                    UsernameTextBox.Focus()
                    Call Set_Errore(True, "Username non inserito.", UsernameTextBox)
                End If
            End If

            If Not Errore Then
                If String.IsNullOrEmpty(PasswordTextBox.Text) Then
                    PasswordTextBox.Focus()
                    Call Set_Errore(True, "Password non inserita.", PasswordTextBox)
                End If
            End If

            If Not Errore Then
                ' Doubling single quotes keeps a name like O'Neil from ending the filter literal.
                ' This username-only filter tells an unknown user apart from a wrong password.
                View_Utenti.RowFilter = "Username_Utente = '" & UsernameTextBox.Text.Replace("'", "''") & "'"

                If View_Utenti.Count <= 0 Then
                    UsernameTextBox.Focus()
                    Call Set_Errore(True, "Username inesistente.", UsernameTextBox)
                End If
            End If

            If Not Errore Then
                ' On success the view stays filtered to the matching rows, which the callers read
                ' at index 0.
                View_Utenti.RowFilter = "Username_Utente = '" & UsernameTextBox.Text.Replace("'", "''") & "' AND Password_Utente = '" & PasswordTextBox.Text.Replace("'", "''") & "'"

                If View_Utenti.Count <= 0 Then
                    PasswordTextBox.Focus()
                    Call Set_Errore(True, "Password non corretta.", PasswordTextBox)
                End If
            End If

            Return Not Errore
        Catch Ex As Exception
            ' Any exception during filtering counts as a failed login.
            MsgBox("Durante l'esecuzione dell' applicazione si è verificata l'eccezione:" & vbCr & Ex.Message, MsgBoxStyle.Exclamation, "Eccezione Bellanor")

            Return False
        End Try
    End Function
#End Region

#Region " Gestione Eventi del Form "
    Private Sub Login_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Imposta_Form()
    End Sub
#End Region

#Region " Gestione Eventi dei Controlli "
    Private Sub UsernameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsernameTextBox.TextChanged
        Call Set_Errore(False, "Errore generico.", UsernameTextBox)
    End Sub

    Private Sub PasswordTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasswordTextBox.TextChanged
        Call Set_Errore(False, "Errore generico.", PasswordTextBox)
    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        If Valida_Form() Then
            ' Relies on the view still being filtered by the successful Valida_Form call.
            objData.User_ID = View_Utenti.Item(0).Item(0)
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            Me.DialogResult = Windows.Forms.DialogResult.None
        End If
    End Sub

    Private Sub Nuovo_UtenteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nuovo_UtenteButton.Click
        SchedaUtente_Frm = New SchedaUtente_Form()

        SchedaUtente_Frm.Utente_Row = Nothing
        SchedaUtente_Frm.objData = objData

        If SchedaUtente_Frm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            If objData.Add_Row_Utenti(SchedaUtente_Frm.Utente_Row) Then
                ' Setting these texts fires the TextChanged handlers, which clear any earlier
                ' error before validation.
                UsernameTextBox.Text = SchedaUtente_Frm.Utente_Row.Username_Utente
                PasswordTextBox.Text = SchedaUtente_Frm.Utente_Row.Password_Utente

                ' The dataset is reloaded before the view is rebuilt, so the new user can be found
                ' by the filter.
                objData.Load_DataSet("UTE2")

                View_Utenti = New DataView(objData.DbBellanorDataSet.Tab_Utenti)

                If Valida_Form() Then
                    objData.User_ID = View_Utenti.Item(0).Item(0)

                    Dim Contatto_Row As DBBellanorDataSet.Tab_ContattiRow

                    Contatto_Row = SchedaUtente_Frm.Contatto_Row

                    ' The contact row is linked to the new user's ID before it is added.
                    Contatto_Row.Cod_Utente_Dipendente = objData.User_ID

                    objData.Add_Row_Contatti(Contatto_Row)
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                Else
                    Me.DialogResult = Windows.Forms.DialogResult.None
                End If
            Else
                ' The dataset is reloaded even when adding the row fails.
                objData.Load_DataSet("UTE2")

                Me.DialogResult = Windows.Forms.DialogResult.None
            End If
        Else
            Me.DialogResult = Windows.Forms.DialogResult.None
        End If
    End Sub
#End Region

End Class
