''' <summary>
''' Edits one work entry held in a typed Tab_Lavori row, either a new one or one passed in by the
''' caller. Before showing the form, the caller sets objData and either Lavoro_Row (edit) or
''' Cod_Utente and Data_Lavoro (new). On load, the user and activity combos are bound to objData's
''' tables, then the fields are filled and date and user are locked. OK runs Valida_Form, then
''' popola_Row, which writes the fields back into Lavoro_Row. Field events share the Errore flag and
''' OK's enabled state through Set_Errore: edits clear errors, and leaving a field normalises its
''' text.
''' </summary>
Public Class SchedaLavoro_Form
    ''' <summary>
    ''' Set by Popola_Form to "ADD" when no row was supplied and "UPD" otherwise.
    ''' </summary>
    Public Modality As String = String.Empty
    Public Lavoro_Row As DBBellanorDataSet.Tab_LavoriRow
    ''' <summary>
    ''' Only used in the ADD case, as the preset user and date.
    ''' </summary>
    Public Cod_Utente As Integer
    Public Data_Lavoro As Date
    Public objData As Data_Class
    Private View_Lavori As DataView
    ''' <summary>
    ''' Written by Set_Errore; Valida_Form resets it and tests it before each check, so only the
    ''' first failing check is reported.
    ''' </summary>
    Private Errore As Boolean

    Private Function Imposta_Form() As Boolean
        ' Display and value members are set before DataSource so the list binds with these columns
        ' from the start.
        Me.Cod_UtenteComboBox.DisplayMember = "Username_Utente"
        Me.Cod_UtenteComboBox.ValueMember = "ID_Utente"
        Me.Cod_UtenteComboBox.DataSource = Me.objData.DbBellanorDataSet.Tab_Utenti
        Me.Cod_AttivitaComboBox.DisplayMember = "Nome_Attivita"
        Me.Cod_AttivitaComboBox.ValueMember = "ID_Attivita"
        Me.Cod_AttivitaComboBox.DataSource = Me.objData.DbBellanorDataSet.Tab_Attivita
    End Function

    Private Function Popola_Form() As Boolean
        Try
            If IsNothing(Lavoro_Row) Then
                Modality = "ADD"
                Lavoro_Row = Me.objData.New_Row_Lavori
                Data_LavoroDateTimePicker.Value = Data_Lavoro
                Cod_UtenteComboBox.SelectedValue = Cod_Utente
                ' Index -1 leaves the activity blank, so the user must choose one, which
                ' Valida_Form enforces.
                Cod_AttivitaComboBox.SelectedIndex = -1
                '
                Data_LavoroDateTimePicker.Enabled = False
                Cod_UtenteComboBox.Enabled = False
            Else
                Modality = "UPD"
                ' .Date drops any time part stored with the work date.
                Data_LavoroDateTimePicker.Value = Lavoro_Row.Data_Lavoro.Date
                Cod_UtenteComboBox.SelectedValue = Lavoro_Row.Cod_Utente
                Cod_AttivitaComboBox.SelectedValue = Lavoro_Row.Cod_Attivita
                Nome_LavoroTextBox.Text = Lavoro_Row.Nome_Lavoro
                ' The description column is nullable, and the typed accessor throws on DBNull, so
                ' it is only read when present.
                If Not Lavoro_Row.IsDescrizione_LavoroNull Then Descrizione_LavoroTextBox.Text = Lavoro_Row.Descrizione_Lavoro
                ' The time is shown as a short time string, which IsDate in Valida_Form and CDate
                ' in popola_Row parse back on OK.
                Tempo_LavoroTextBox.Text = Lavoro_Row.Tempo_Lavoro.ToShortTimeString
                '
                Data_LavoroDateTimePicker.Enabled = False
                Cod_UtenteComboBox.Enabled = False
                Return True
            End If
        Catch ex As Exception
            VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Err True marks the control, raises Errore, shows the message and disables OK. Err False
    ''' clears every ErrorProvider mark (only when a control is given), lowers Errore and re-enables
    ''' OK.
    ''' </summary>
    Public Sub Set_Errore(ByVal Err As Boolean, Optional ByVal Mess_Err As String = "Errore generico.", Optional ByVal control As Control = Nothing)
        If Err Then
            If Not IsNothing(control) Then
                Me.ErrorProvider.SetError(control, "Immettere un valore corretto")
            End If
            Me.Errore = True
            MsgBox("Errore durante la validazione del form:" & Chr(13) & Mess_Err, vbOKOnly + vbExclamation, "Errore Inserimento")
            Me.OK.Enabled = False
        Else
            If Not IsNothing(control) Then
                Me.ErrorProvider.Clear()
            End If
            Me.Errore = False
            Me.OK.Enabled = True

        End If
    End Sub

    Private Function Valida_Form() As Boolean
        Try
            ' Reset so a failure from an earlier click does not block this one.
            Errore = False

            If Not Errore Then
                If Me.Cod_AttivitaComboBox.SelectedIndex < 0 Then
                    Me.Cod_AttivitaComboBox.Focus()
                    Set_Errore(True, "Attività non selezionata.", Me.Cod_AttivitaComboBox)
                End If
            End If

            If Not Errore Then
                If String.IsNullOrEmpty(Me.Nome_LavoroTextBox.Text) Then
                    Me.Nome_LavoroTextBox.Focus()
                    Set_Errore(True, "Nome Lavoro non inserito.", Me.Nome_LavoroTextBox)
                End If
            End If

            If Not Errore Then
                If String.IsNullOrEmpty(Me.Tempo_LavoroTextBox.Text) Then
                    Me.Tempo_LavoroTextBox.Focus()
                    Set_Errore(True, "Tempo Speso non inserito.", Me.Tempo_LavoroTextBox)
                End If
            End If
            If Not Errore Then
                ' Empty text was already reported above; here IsDate rejects text that is not a
                ' date or time, such as "abc".
                If Not String.IsNullOrEmpty(Me.Tempo_LavoroTextBox.Text) AndAlso Not IsDate(Me.Tempo_LavoroTextBox.Text) Then
                    Me.Tempo_LavoroTextBox.Focus()
                    Set_Errore(True, "Tempo Speso in formato non corretto.", Me.Tempo_LavoroTextBox)
                End If
            End If
            Return Not Errore

        Catch ex As Exception
            VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
            Return False
        End Try
    End Function

    Private Function popola_Row() As Boolean
        Try
            With Lavoro_Row
                ' Only the date part is stored, matching how Popola_Form shows it.
                .Data_Lavoro = Me.Data_LavoroDateTimePicker.Value.Date
                ' SelectedValue is an Object and is converted implicitly; Valida_Form has already
                ' made sure an activity is selected.
                .Cod_Attivita = Me.Cod_AttivitaComboBox.SelectedValue
                .Cod_Utente = Me.Cod_UtenteComboBox.SelectedValue
                .Nome_Lavoro = Me.Nome_LavoroTextBox.Text
                ' An empty description is stored as DBNull rather than as an empty string.
                If String.IsNullOrEmpty(Me.Descrizione_LavoroTextBox.Text) Then
                    .SetDescrizione_LavoroNull()
                Else
                    Lavoro_Row.Descrizione_Lavoro = Me.Descrizione_LavoroTextBox.Text
                End If
                ' A time-only string such as "1:30" becomes that time of day on the default date.
                .Tempo_Lavoro = CDate(Me.Tempo_LavoroTextBox.Text)
            End With
            Return True
        Catch ex As Exception
            VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
            Return False
        End Try
    End Function

    Private Sub SchedaLavoro_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Imposta_Form()
        Me.Popola_Form()
    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        If Me.Valida_Form Then
            ' Setting OK closes the modal dialog; if popola_Row fails, the form stays open.
            If Me.popola_Row() Then Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            ' None keeps the dialog open after a failed validation.
            Me.DialogResult = Windows.Forms.DialogResult.None
        End If
    End Sub

    Private Sub Valida_Orario(ByVal control As Control)
        ' Trimming and clearing the error first means a valid value re-enables OK.
        control.Text = control.Text.Trim()
        Set_Errore(False, "Errore generico.", control)
        If Not String.IsNullOrEmpty(control.Text) Then
            Try
                ' The text is parsed as a time, turned into whole minutes and reformatted. For
                ' example, "1:30" gives 90 minutes, which is passed to Get_Time_From_Minuti.
                control.Text = VBNetUtility.Get_Time_From_Minuti(CInt(CDate(control.Text).TimeOfDay.TotalMinutes))
            Catch ex As Exception
                ' Unparseable text keeps the focus here and disables OK until the field is edited.
                control.Focus()
                Set_Errore(True, "Orario in formato non valido.", control)
            End Try
        End If

    End Sub

    Private Sub Valida_Testo(ByVal control As Control)
        control.Text = control.Text.Trim()
        If Not String.IsNullOrEmpty(control.Text) Then
            ' Text is trimmed, and non-empty text is passed through Formatta_Stringa with mode 1.
            control.Text = VBNetUtility.Formatta_Stringa(control.Text, 1)
        End If
    End Sub

    ''' <summary>
    ''' Any edit clears the error marks and re-enables OK. This also fires when the Leave handlers
    ''' rewrite the text.
    ''' </summary>
    Private Sub Nome_LavoroTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nome_LavoroTextBox.TextChanged
        Set_Errore(False, "Errore generico.", Me.Nome_LavoroTextBox)
    End Sub

    Private Sub Descrizione_LavoroTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Descrizione_LavoroTextBox.TextChanged
        Set_Errore(False, "Errore generico.", Me.Descrizione_LavoroTextBox)
    End Sub

    Private Sub Tempo_LavoroTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tempo_LavoroTextBox.TextChanged
        Set_Errore(False, "Errore generico.", Me.Tempo_LavoroTextBox)
    End Sub

    ''' <summary>
    ''' Picking an activity, including through SelezionaAttivita_Button, clears the earlier "not
    ''' selected" error.
    ''' </summary>
    Private Sub Cod_AttivitaComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cod_AttivitaComboBox.SelectedIndexChanged
        Set_Errore(False, "Errore generico.", Me.Cod_AttivitaComboBox)
    End Sub

    Private Sub Tempo_LavoroTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tempo_LavoroTextBox.Leave
        Me.Valida_Orario(Me.Tempo_LavoroTextBox)
    End Sub

    Private Sub Nome_LavoroTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nome_LavoroTextBox.Leave
        Me.Valida_Testo(Me.Nome_LavoroTextBox)
    End Sub

    Private Sub Descrizione_LavoroTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Descrizione_LavoroTextBox.Leave
        Me.Valida_Testo(Me.Descrizione_LavoroTextBox)
    End Sub

    Private Sub SelezionaAttivita_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelezionaAttivita_Button.Click
        Dim f As New SelezionaAttivita_Form
        Dim result As Windows.Forms.DialogResult = f.ShowDialog(Me)
        If result = Windows.Forms.DialogResult.OK Then
            ' Setting SelectedValue selects the combo item whose ID_Attivita matches the code
            ' chosen in the dialog.
            Me.Cod_AttivitaComboBox.SelectedValue = f.Cod_Attivita
        End If
        ' A form shown with ShowDialog is not disposed on close, so it is disposed here.
        f.Dispose()
    End Sub
End Class
