''' <summary>
''' Edits a single authorization row in a dialog. On Load, if the caller passed no row, it asks
''' objData for a new one (add mode). Otherwise it copies the row's name and admin flag into the
''' controls and locks the name (update mode). Clicking OK validates the input, copies the controls
''' back into the row, and closes with DialogResult OK. The shared Errore flag and the OK button's
''' Enabled state link validation, Set_Errore and the name box's TextChanged handler. The caller
''' must set objData, and optionally Autorizzazione_Row, before showing the form.
''' </summary>
Public Class SchedaAutorizzazione_Form
    ' Variabili usate x modificare i campi della tabella Tab_Autorizzazioni
    Public Modality As String = String.Empty
    ''' <summary>
    ''' When left Nothing before Load, Popola_Form fills it with a new row from objData.
    ''' </summary>
    Public Autorizzazione_Row As DBBellanorDataSet.Tab_AutorizzazioniRow
    Public objData As Data_Class

    Private View_Autorizzazioni As DataView
    Private Errore As Boolean

    ' Funzione x inizializzare i controlli sul Form.
    Private Function Imposta_Form() As Boolean
    End Function

    ' Funzione x popolare i campi sul Form.
    Private Function Popola_Form() As Boolean
        Try

            If IsNothing(Autorizzazione_Row) Then
                Modality = "ADD"

                Autorizzazione_Row = objData.New_Row_Autorizzazioni
            Else
                Modality = "UPD"

                Nome_AutorizzazioneTextBox.Text = Autorizzazione_Row.Nome_Autorizzazione
                Amministazione_AutorizzazioneCheckBox.Checked = Autorizzazione_Row.Amministazione_Autorizzazione

                ' The name is the key checked for duplicates only in add mode, so it cannot be
                ' changed while editing.
                Nome_AutorizzazioneTextBox.ReadOnly = True
                Return True
            End If
        Catch ex As Exception
            Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' With Err True it marks the control, shows the message and disables OK. With False it
    ''' re-enables OK, and clears ErrorProvider only when a control is passed.
    ''' </summary>
    Public Sub Set_Errore(ByVal Err As Boolean, Optional ByVal Mess_Err As String = "Errore generico.", Optional ByVal control As Control = Nothing)
        If Err Then
            If Not IsNothing(control) Then
                ErrorProvider.SetError(control, "Immettere un valore corretto")
            End If
            Errore = True
            MsgBox("Errore durante la validazione del form:" & ControlChars.Cr & Mess_Err, MsgBoxStyle.Exclamation, "Errore Inserimento")
            OK.Enabled = False
        Else
            If Not IsNothing(control) Then
                ErrorProvider.Clear()
            End If
            Errore = False
            OK.Enabled = True
        End If
    End Sub

    Private Function Valida_Form() As Boolean
        Try

            ' Reset on every run so an earlier failure does not block a corrected entry; each
            ' later check is skipped once one fails.
            Errore = False

            If Not Errore AndAlso String.IsNullOrEmpty(Nome_AutorizzazioneTextBox.Text) Then
                Nome_AutorizzazioneTextBox.Focus()
                Set_Errore(True, "Nome Autorizzazione non inserito.", Nome_AutorizzazioneTextBox)
            End If

            If Not Errore And Modality <> "UPD" Then
                View_Autorizzazioni = New DataView(objData.DbBellanorDataSet.Tab_Autorizzazioni)
                ' Doubling single quotes keeps the name a literal inside the filter expression,
                ' e.g. O'Neil becomes 'O''Neil'.
                View_Autorizzazioni.RowFilter = "Nome_Autorizzazione = '" & Nome_AutorizzazioneTextBox.Text.Replace("'", "''") & "'"
                ' Any existing row with the same name counts as a duplicate.
                If View_Autorizzazioni.Count > 0 Then
                    Nome_AutorizzazioneTextBox.Focus()
                    Set_Errore(True, "Sigla Autorizzazione già censita.", Nome_AutorizzazioneTextBox)
                End If
            End If

            Return Not Errore
        Catch ex As Exception
            Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
            Return False
        End Try
    End Function

    Private Function popola_Row() As Boolean
        Try
            With Autorizzazione_Row
                .Nome_Autorizzazione = Nome_AutorizzazioneTextBox.Text
                .Amministazione_Autorizzazione = Amministazione_AutorizzazioneCheckBox.Checked
            End With

            Return True
        Catch ex As Exception
            Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
            Return False
        End Try
    End Function

    Private Sub SchedaAutorizzazione_Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Imposta_Form()
        Popola_Form()
    End Sub

    Private Sub OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK.Click
        If Valida_Form() Then
            ' Only a successful copy into the row closes the dialog with OK.
            If popola_Row() Then Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            ' None keeps the dialog open so the user can correct the input.
            DialogResult = Windows.Forms.DialogResult.None
        End If
    End Sub

    Private Sub Nome_AutorizzazioneTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Nome_AutorizzazioneTextBox.TextChanged
        Set_Errore(False, , Nome_AutorizzazioneTextBox)
    End Sub

    Private Sub Valida_Testo(ByVal control As Control)
        ' An entry of only spaces ends up empty here, and Valida_Form then rejects it.
        control.Text = control.Text.Trim
        If Not String.IsNullOrEmpty(control.Text) Then
            control.Text = VBNetUtility.Formatta_Stringa(control.Text, 1)
        End If
    End Sub

    Private Sub Nome_AutorizzazioneTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Nome_AutorizzazioneTextBox.Leave
        Valida_Testo(Nome_AutorizzazioneTextBox)
    End Sub

End Class
