Imports XpTaskBox
Imports System.Windows.Forms

''' <summary>
''' A dialog that creates or edits one user record and its contact record. On load, Imposta_Form
''' binds the branch, authorization and qualification combo boxes to data-set tables. Popola_Form
''' then picks add or update mode depending on whether the caller set Utente_Row, and fills the
''' controls. Edit and leave handlers trim, reformat and clear error marks. OK runs Valida_Form,
''' which stops at the first failing check; only when every check passes does it copy the control
''' values into Utente_Row and Contatto_Row and return DialogResult.OK. The caller must set objData,
''' and for updates both rows, before the form loads.
''' </summary>
Public Class SchedaUtente_Form

    ' Variabili riservate :
    Dim View_Utenti As DataView
    ''' <summary>
    ''' Shared failure flag written by Set_Errore; Valida_Form tests it before each check, so only
    ''' the first failing field is reported.
    ''' </summary>
    Dim Errore As Boolean

    ' Variabili pubbliche
    Public Modality As String = String.Empty
    ''' <summary>
    ''' Nothing at load means add mode and a fresh row from objData; otherwise this row's fields are
    ''' overwritten in place when OK succeeds.
    ''' </summary>
    Public Utente_Row As DBBellanorDataSet.Tab_UtentiRow
    ''' <summary>
    ''' In update mode it must be set together with Utente_Row, because Popola_Form reads its phone
    ''' fields; if it is Nothing there, the access throws and Popola_Form's handler shows the
    ''' message.
    ''' </summary>
    Public Contatto_Row As DBBellanorDataSet.Tab_ContattiRow
    ''' <summary>
    ''' Must be assigned before the form loads; it supplies the data set, the current user id and
    ''' the row helpers used throughout.
    ''' </summary>
    Public objData As Data_Class

#Region "Funzioni e procedure Riservate"
    ''' <summary>
    ''' The authorization list holds every authorization only when a logged-in user whose
    ''' authorization carries the admin flag opens the form; everyone else sees only non-admin
    ''' authorizations.
    ''' </summary>
    Private Function Imposta_Form() As Boolean

        Cod_Sede_UtenteComboBox.DataSource = objData.DbBellanorDataSet.Tab_Sedi

        ' A User_ID of zero or less counts as no logged-in user and gets the same filtered list as
        ' a non-admin.
        If objData.User_ID > 0 Then
            If objData.Get_Row_Utenti(objData.User_ID).Tab_AutorizzazioniRow.Amministazione_Autorizzazione = True Then
                Cod_Autorizzazione_UtenteComboBox.DataSource = objData.DbBellanorDataSet.Tab_Autorizzazioni
            Else
                Dim View_Autorizzazione As New DataView(objData.DbBellanorDataSet.Tab_Autorizzazioni)
                ' The column name is spelled exactly as in the data set; the filter keeps only
                ' rows whose flag is false.
                View_Autorizzazione.RowFilter = "Amministazione_Autorizzazione = false"
                Cod_Autorizzazione_UtenteComboBox.DataSource = View_Autorizzazione
            End If
        Else
            Dim View_Autorizzazione As New DataView(objData.DbBellanorDataSet.Tab_Autorizzazioni)
            View_Autorizzazione.RowFilter = "Amministazione_Autorizzazione = false"
            Cod_Autorizzazione_UtenteComboBox.DataSource = View_Autorizzazione
        End If
        Cod_Qualifica_UtenteComboBox.DataSource = objData.DbBellanorDataSet.Tab_Qualifiche
        ' Valida_Form depends on this view, so this method must run before it; the Load handler
        ' calls it first.
        View_Utenti = New DataView(objData.DbBellanorDataSet.Tab_Utenti)

    End Function

    ''' <summary>
    ''' Decides add or update mode, then fills the controls from the rows; any exception is shown
    ''' and yields False, which the Load handler ignores.
    ''' </summary>
    Private Function Popola_Form() As Boolean

        Try
            If IsNothing(Utente_Row) Then
                Modality = "ADD"
                ' Both rows come from objData helpers; the username box is pre-filled with the
                ' Windows_User result.
                Utente_Row = objData.New_Row_Utenti
                Contatto_Row = objData.New_Row_Contatti
                Username_UtenteTextBox.Text = Windows_User()
                ' Binding a DataSource auto-selects the first item, so these resets force an
                ' explicit choice that Valida_Form's SelectedIndex < 0 checks then enforce.
                Cod_Sede_UtenteComboBox.SelectedIndex = -1
                Cod_Autorizzazione_UtenteComboBox.SelectedIndex = -1
                Cod_Qualifica_UtenteComboBox.SelectedIndex = -1
            Else
                Modality = "UPD"
                Username_UtenteTextBox.Text = Utente_Row.Username_Utente
                Password_UtenteTextBox.Text = Utente_Row.Password_Utente
                ConfermaPasswordTextBox.Text = Utente_Row.Password_Utente
                Nome_UtenteTextBox.Text = Utente_Row.Nome_Utente
                Cognome_UtenteTextBox.Text = Utente_Row.Cognome_Utente
                Matricola_UtenteTextBox.Text = Utente_Row.Matricola_Utente
                ' Matching uses each combo's value member. A stored code missing from the bound
                ' list cannot be selected, for example an admin authorization when the editor is
                ' not an administrator.
                Cod_Sede_UtenteComboBox.SelectedValue = Utente_Row.Cod_Sede_Utente
                Cod_Autorizzazione_UtenteComboBox.SelectedValue = Utente_Row.Cod_Autorizzazione_Utente
                Cod_Qualifica_UtenteComboBox.SelectedValue = Utente_Row.Cod_Qualifica_Utente
                Ore_Lavorative_UtenteTextBox.Text = Utente_Row.Ore_Lavorative_Utente
                ' Typed rows throw when a DBNull column is read directly, so each nullable contact
                ' field is checked with its Is…Null helper first; null fields leave the box empty.
                If Not Contatto_Row.IsTel_Casa_ContattoNull Then
                    Tel_CasaTextBox.Text = Contatto_Row.Tel_Casa_Contatto
                End If
                If Not Contatto_Row.IsTel_Ufficio_ContattoNull Then
                    Tel_UfficioTextBox.Text = Contatto_Row.Tel_Ufficio_Contatto
                End If
                If Not Contatto_Row.IsTel_Cellulare_ContattoNull Then
                    Tel_CellulareTextBox.Text = Contatto_Row.Tel_Cellulare_Contatto
                End If
                If Not Contatto_Row.IsFax_ContattoNull Then
                    FaxTextBox.Text = Contatto_Row.Fax_Contatto
                End If
                If Not Contatto_Row.IsEmail_ContattoNull Then
                    EmailTextBox.Text = Contatto_Row.Email_Contatto
                End If
                ' The username is locked in update mode, which is why the duplicate-username check
                ' only runs for "ADD".
                Username_UtenteTextBox.ReadOnly = True
            End If
            Return True
        Catch ex As Exception
            MsgBox("Durante l'esecuzione dell' applicazione si è verificata l'eccezione:" & Chr(13) & ex.Message, MsgBoxStyle.Exclamation, "Eccezione Bellanor")
            Return False
        End Try

    End Function

    ''' <summary>
    ''' With Err True it marks the control with the ErrorProvider, sets the flag, shows the message
    ''' and disables OK. With Err False it clears the flag and re-enables OK. Clear removes the
    ''' marks from all controls, and only when a control is passed.
    ''' </summary>
    Public Sub Set_Errore(ByVal Err As Boolean, Optional ByVal Mess_Err As String = "Errore generico.", Optional ByVal control As Windows.Forms.Control = Nothing)

        If Err = True Then
            If Not IsNothing(control) Then
                Err_ErrorProvider.SetError(control, "Immettere un valore corretto")
            End If
            Errore = True
            MsgBox("Errore durante la validazione del form:" & Chr(13) & Mess_Err, MsgBoxStyle.Exclamation, "Errore Inserimento")
            ' OK stays disabled until an edit in a watched field calls this method with False.
            OK.Enabled = False
        Else
            If Not IsNothing(control) Then
                Err_ErrorProvider.Clear()
            End If
            Errore = False
            OK.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Each check runs only while Errore is still False, and a failing check selects the right tab
    ''' and focuses the control before reporting. Example: an empty name plus a non-numeric
    ''' matricola reports only "Nome non inserito."
    ''' </summary>
    Private Function Valida_Form() As Boolean
        Try

            ' Resets the flag, because an earlier run may have left it True.
            Errore = False

            ' Validazione campi :

            If Errore = False Then
                If String.IsNullOrEmpty(Username_UtenteTextBox.Text) = True Then
                    BodyMainTabControl.SelectedTab = UtenteTabPage
                    Username_UtenteTextBox.Focus()
                    Set_Errore(True, "Username non inserito.", Username_UtenteTextBox)
                End If
            End If

            If Errore = False And Modality = "ADD" Then
                ' Doubling single quotes keeps the RowFilter literal intact: O'Neil becomes
                ' 'O''Neil'. Whether case matters follows the table's CaseSensitive setting.
                View_Utenti.RowFilter = "Username_Utente = '" & Username_UtenteTextBox.Text.Replace("'", "''") & "'"
                If View_Utenti.Count > 0 Then
                    BodyMainTabControl.SelectedTab = UtenteTabPage
                    Username_UtenteTextBox.Focus()
                    Set_Errore(True, "Username già censito.", Username_UtenteTextBox)
                End If
            End If

            If Errore = False Then
                If String.IsNullOrEmpty(Password_UtenteTextBox.Text) = True Then
                    BodyMainTabControl.SelectedTab = UtenteTabPage
                    Password_UtenteTextBox.Focus()
                    Set_Errore(True, "Password non inserita.", Password_UtenteTextBox)
                End If
            End If

            If Errore = False Then
                If String.IsNullOrEmpty(ConfermaPasswordTextBox.Text) = True Then
                    BodyMainTabControl.SelectedTab = UtenteTabPage
                    ConfermaPasswordTextBox.Focus()
                    Set_Errore(True, "Conferma password non inserita.", ConfermaPasswordTextBox)
                End If
            End If

            If Errore = False Then
                ' String.Equals compares ordinally and is case-sensitive, so "abc" and "ABC" count
                ' as different.
                If ConfermaPasswordTextBox.Text.Equals(Password_UtenteTextBox.Text) = False Then
                    BodyMainTabControl.SelectedTab = UtenteTabPage
                    ConfermaPasswordTextBox.Focus()
                    Set_Errore(True, "Conferma password e password diverse.", ConfermaPasswordTextBox)
                End If
            End If

            If Errore = False Then
                If String.IsNullOrEmpty(Nome_UtenteTextBox.Text) = True Then
                    BodyMainTabControl.SelectedTab = UtenteTabPage
                    Nome_UtenteTextBox.Focus()
                    Set_Errore(True, "Nome non inserito.", Nome_UtenteTextBox)
                End If
            End If

            If Errore = False Then
                If String.IsNullOrEmpty(Cognome_UtenteTextBox.Text) = True Then
                    BodyMainTabControl.SelectedTab = UtenteTabPage
                    Cognome_UtenteTextBox.Focus()
                    Set_Errore(True, "Cognome non inserito.", Cognome_UtenteTextBox)
                End If
            End If

            If Errore = False Then
                If String.IsNullOrEmpty(Matricola_UtenteTextBox.Text) = True Then
                    BodyMainTabControl.SelectedTab = UtenteTabPage
                    Matricola_UtenteTextBox.Focus()
                    Set_Errore(True, "Matricola non inserita.", Matricola_UtenteTextBox)
                End If
            End If

            If Errore = False Then
                ' IsNumeric accepts any text VB can convert to a number, so "-3" passes; only
                ' non-numeric text fails.
                If IsNumeric(Matricola_UtenteTextBox.Text) = False Then
                    BodyMainTabControl.SelectedTab = UtenteTabPage
                    Matricola_UtenteTextBox.Focus()
                    Set_Errore(True, "Matricola non numerica.", Matricola_UtenteTextBox)
                End If
            End If

            If Errore = False Then
                ' An index of -1 means nothing is selected, which is the state Popola_Form sets in
                ' add mode.
                If Cod_Sede_UtenteComboBox.SelectedIndex < 0 Then
                    BodyMainTabControl.SelectedTab = ApplicazioneTabPage
                    Cod_Sede_UtenteComboBox.Focus()
                    Set_Errore(True, "Sede di lavoro non selezionata.", Cod_Sede_UtenteComboBox)
                End If
            End If

            If Errore = False Then
                If Cod_Qualifica_UtenteComboBox.SelectedIndex < 0 Then
                    BodyMainTabControl.SelectedTab = ApplicazioneTabPage
                    Cod_Qualifica_UtenteComboBox.Focus()
                    Set_Errore(True, "Qualifica non selezionata.", Cod_Qualifica_UtenteComboBox)
                End If
            End If

            If Errore = False Then
                If Cod_Autorizzazione_UtenteComboBox.SelectedIndex < 0 Then
                    BodyMainTabControl.SelectedTab = ApplicazioneTabPage
                    Cod_Autorizzazione_UtenteComboBox.Focus()
                    Set_Errore(True, "Autorizzazione non selezionata.", Cod_Autorizzazione_UtenteComboBox)
                End If
            End If

            If Errore = False Then
                ' Only emptiness is checked here; the format itself is normalized by Valida_Orario
                ' when the box loses focus.
                If String.IsNullOrEmpty(Ore_Lavorative_UtenteTextBox.Text) = True Then
                    BodyMainTabControl.SelectedTab = ApplicazioneTabPage
                    Ore_Lavorative_UtenteTextBox.Focus()
                    Set_Errore(True, "Ore lavorative non inserite.", Ore_Lavorative_UtenteTextBox)
                End If
            End If

            If Errore = False Then
                ' Email is optional and goes through Controlla_Mail only when not empty.
                If String.IsNullOrEmpty(EmailTextBox.Text) = False Then
                    If Controlla_Mail(EmailTextBox.Text) = False Then
                        BodyMainTabControl.SelectedTab = ContattiTabPage
                        EmailTextBox.Focus()
                        Set_Errore(True, "Emain non valida.", EmailTextBox)
                    End If
                End If
            End If

            Return Not Errore

        Catch ex As Exception
            MsgBox("Durante l'esecuzione dell' applicazione si è verificata l'eccezione:" & Chr(13) & ex.Message, MsgBoxStyle.Exclamation, "Eccezione Bellanor")
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Copies the control values into Utente_Row, relying on implicit conversions for SelectedValue
    ''' and the hours text; a failed conversion is shown and returns False.
    ''' </summary>
    Private Function popola_Utente() As Boolean
        Try
            Utente_Row.Username_Utente = Username_UtenteTextBox.Text
            Utente_Row.Password_Utente = Password_UtenteTextBox.Text
            Utente_Row.Nome_Utente = Nome_UtenteTextBox.Text
            Utente_Row.Cognome_Utente = Cognome_UtenteTextBox.Text
            Utente_Row.Matricola_Utente = Matricola_UtenteTextBox.Text
            Utente_Row.Cod_Sede_Utente = Cod_Sede_UtenteComboBox.SelectedValue
            Utente_Row.Cod_Autorizzazione_Utente = Cod_Autorizzazione_UtenteComboBox.SelectedValue
            Utente_Row.Cod_Qualifica_Utente = Cod_Qualifica_UtenteComboBox.SelectedValue
            Utente_Row.Ore_Lavorative_Utente = Ore_Lavorative_UtenteTextBox.Text
            Return True
        Catch ex As Exception
            MsgBox("Durante l'esecuzione dell' applicazione si è verificata l'eccezione:" & Chr(13) & ex.Message, MsgBoxStyle.Exclamation, "Eccezione Bellanor")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The contact is marked as "Dipendente", and its name mirrors the user's name fields. Empty
    ''' phone, fax and email boxes are stored as DBNull rather than empty strings, matching how
    ''' Popola_Form reads them back.
    ''' </summary>
    Private Function popola_Contatto() As Boolean

        Try
            With Contatto_Row
                .Tipo_Contatto = "Dipendente"
                .Nome_Contatto = Nome_UtenteTextBox.Text
                .Cognome_Contatto = Cognome_UtenteTextBox.Text
                If String.IsNullOrEmpty(Tel_CasaTextBox.Text) = True Then
                    .SetTel_Casa_ContattoNull()
                Else
                    .Tel_Casa_Contatto = Tel_CasaTextBox.Text
                End If
                If String.IsNullOrEmpty(Tel_UfficioTextBox.Text) = True Then
                    .SetTel_Ufficio_ContattoNull()
                Else
                    .Tel_Ufficio_Contatto = Tel_UfficioTextBox.Text
                End If
                If String.IsNullOrEmpty(Tel_CellulareTextBox.Text) = True Then
                    .SetTel_Cellulare_ContattoNull()
                Else
                    .Tel_Cellulare_Contatto = Tel_CellulareTextBox.Text
                End If
                If String.IsNullOrEmpty(FaxTextBox.Text) = True Then
                    .SetFax_ContattoNull()
                Else
                    .Fax_Contatto = FaxTextBox.Text
                End If
                If String.IsNullOrEmpty(EmailTextBox.Text) = True Then
                    .SetEmail_ContattoNull()
                Else
                    .Email_Contatto = EmailTextBox.Text
                End If

            End With
            Return True
        Catch ex As Exception
            MsgBox("Durante l'esecuzione dell' applicazione si è verificata l'eccezione:" & Chr(13) & ex.Message, MsgBoxStyle.Exclamation, "Eccezione Bellanor")
            Return False
        End Try
    End Function

#End Region

#Region "Funzioni e procedure Evento"

    ''' <summary>
    ''' The order matters: Popola_Form sets SelectedValue, which only resolves once Imposta_Form has
    ''' bound the lists.
    ''' </summary>
    Private Sub SchedaUtente_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Imposta_Form()
        Popola_Form()
    End Sub

    ''' <summary>
    ''' Like each change handler below, this one clears the error state and re-enables OK after a
    ''' failed validation.
    ''' </summary>
    Private Sub Username_UtenteTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Username_UtenteTextBox.TextChanged
        Set_Errore(False, "Errore generico.", Username_UtenteTextBox)
    End Sub

    Private Sub Password_UtenteTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Password_UtenteTextBox.TextChanged
        Set_Errore(False, "Errore generico.", Password_UtenteTextBox)
    End Sub

    Private Sub ConfermaPasswordTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfermaPasswordTextBox.TextChanged
        Set_Errore(False, "Errore generico.", ConfermaPasswordTextBox)
    End Sub


    Private Sub Nome_UtenteTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nome_UtenteTextBox.TextChanged
        Set_Errore(False, "Errore generico.", Nome_UtenteTextBox)
    End Sub

    Private Sub Cognome_UtenteTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cognome_UtenteTextBox.TextChanged
        Set_Errore(False, "Errore generico.", Cognome_UtenteTextBox)
    End Sub

    Private Sub Matricola_UtenteTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Matricola_UtenteTextBox.TextChanged
        Set_Errore(False, "Errore generico.", Matricola_UtenteTextBox)
    End Sub

    Private Sub Cod_Sede_UtenteComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cod_Sede_UtenteComboBox.SelectedIndexChanged
        Set_Errore(False, "Errore generico.", Cod_Sede_UtenteComboBox)
    End Sub

    Private Sub Cod_Qualifica_UtenteComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cod_Qualifica_UtenteComboBox.SelectedIndexChanged
        Set_Errore(False, "Errore generico.", Cod_Qualifica_UtenteComboBox)
    End Sub

    Private Sub Cod_Autorizzazione_UtenteComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cod_Autorizzazione_UtenteComboBox.SelectedIndexChanged
        Set_Errore(False, "Errore generico.", Cod_Autorizzazione_UtenteComboBox)
    End Sub

    Private Sub Ore_Lavorative_UtenteTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ore_Lavorative_UtenteTextBox.TextChanged
        Set_Errore(False, "Errore generico.", Ore_Lavorative_UtenteTextBox)
    End Sub

    Private Sub EmailTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmailTextBox.TextChanged
        Set_Errore(False, "Errore generico.", EmailTextBox)
    End Sub

    ''' <summary>
    ''' AndAlso skips popola_Contatto when popola_Utente fails, and the result is then left
    ''' unchanged. Setting None keeps the dialog open after a failed validation.
    ''' </summary>
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        If Valida_Form() = True Then
            If popola_Utente() AndAlso popola_Contatto() Then Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            Me.DialogResult = Windows.Forms.DialogResult.None
        End If
    End Sub
#End Region

#Region "Leave Triggers"

    ''' <summary>
    ''' Trims the text and clears the error, then parses it with CDate, keeps only the time of day
    ''' in minutes and rewrites it with Get_Time_From_Minuti. Example: "8:30" gives 510 minutes. Any
    ''' date part is dropped, and text that cannot be parsed refocuses the control and flags it.
    ''' </summary>
    Private Sub Valida_Orario(ByVal control As Windows.Forms.Control)
        control.Text = control.Text.Trim
        Set_Errore(False, "Errore generico.", control)
        If Not String.IsNullOrEmpty(control.Text) Then
            Try
                control.Text = Get_Time_From_Minuti(CDate(control.Text).TimeOfDay.TotalMinutes)
            Catch ex As Exception
                control.Focus()
                Set_Errore(True, "Orario in formato non valido.", control)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Trims the text and rewrites it with Formatta_Stringa in mode 1; any exception from that call
    ''' refocuses the control and flags it.
    ''' </summary>
    Private Sub Valida_Testo(ByVal control As Windows.Forms.Control)
        control.Text = control.Text.Trim
        Set_Errore(False, "Errore generico.", control)
        If Not String.IsNullOrEmpty(control.Text) Then
            Try
                control.Text = Formatta_Stringa(control.Text, 1)
            Catch ex As Exception
                control.Focus()
                Set_Errore(True, "Orario in formato non valido.", control)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Each Leave handler normalizes its field as focus moves away, before any later validation
    ''' reads it.
    ''' </summary>
    Private Sub Ore_Lavorative_UtenteTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ore_Lavorative_UtenteTextBox.Leave
        Valida_Orario(Ore_Lavorative_UtenteTextBox)
    End Sub

    Private Sub Username_UtenteTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Username_UtenteTextBox.Leave
        Valida_Testo(Username_UtenteTextBox)
    End Sub

    Private Sub Nome_UtenteTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Nome_UtenteTextBox.Leave
        Valida_Testo(Nome_UtenteTextBox)
    End Sub

    Private Sub Cognome_UtenteTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cognome_UtenteTextBox.Leave
        Valida_Testo(Cognome_UtenteTextBox)
    End Sub

#End Region

    ''' <summary>
    ''' Builds a mail subject from the current user's name and opens a mailto URI addressed to the
    ''' typed email, with the sender value appended as a mailfrom parameter.
    ''' </summary>
    Private Sub Invia_MailButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Invia_MailButton.Click
        Dim Soggetto As String = "Oggetto Bellanor da" & objData.Get_Row_Utenti(objData.User_ID).Nome_Utente
        Dim Mitt As String = "sviluppo@azienda.example"

        ' The surrounding Chr(34) quotes keep the whole URI, spaces included, as one argument to
        ' the opener process.
        Process.Start("xdg-open", Chr(34) & "mailto:" & EmailTextBox.Text _
        & "?subject=Richiesta Informazioni da Bellanor &body=" _
        & Soggetto & "&mailfrom=" & Mitt & Chr(34))
    End Sub

End Class
