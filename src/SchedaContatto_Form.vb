''' <summary>
''' Edits a single contact record in a modal dialog: the caller sets objData and, to edit,
''' Contatto_Row (left Nothing for a new contact) before showing it. On Load the form resets the
''' type selector, then either makes a new row or copies the row's non-null fields into the
''' controls, fixing Modality as "ADD" or "UPD". On OK, Valida_Form checks the type, the required
''' names and, for new contacts only, duplicates; popola_Row then writes the controls back into
''' Contatto_Row and the dialog returns OK. Set_Errore and the shared Errore flag link validation to
''' the change handlers, which re-enable OK once the user edits a flagged field.
''' </summary>
Public Class SchedaContatto_Form

#Region " Proprietà Pubbliche "
    ''' <summary>
    ''' Any value set by the caller is overwritten in Popola_Form from whether Contatto_Row is
    ''' Nothing; only "UPD" skips the duplicate-name check in Valida_Form.
    ''' </summary>
    Public Modality As String = String.Empty ' Se "ADD" in aggiunta, Se "UPD" in aggiornamento
    ''' <summary>
    ''' The form fills this row with the edited values but never adds it to a table itself; a
    ''' DialogResult of OK means the row has been populated.
    ''' </summary>
    Public Contatto_Row As DBBellanorDataSet.Tab_ContattiRow
    Public objData As Data_Class
#End Region

#Region " Proprieta private "
    Private View_Contatti As DataView
    ''' <summary>
    ''' Each check in Valida_Form runs only while this is False, so the first failure stops the
    ''' later checks and the user sees one message per click.
    ''' </summary>
    Private Errore As Boolean
#End Region

#Region " Funzioni private "
    'Procedura che imposta l'aspetto iniziale della form
    Private Function Imposta_Form() As Boolean
        ' With no type chosen, Valida_Form rejects OK until the user picks one; for an update
        ' Popola_Form then selects the stored type.
        Tipo_ContattoComboBox.SelectedIndex = -1
    End Function
    'Funzione che popola la form con i dati relativi al Contatto da modificare o inizializza tutto nel caso sia un nuovo contatto
    Private Function Popola_Form() As Boolean
        Try
            If IsNothing(Contatto_Row) Then 'Se Riga nulla, bisogna creare un nuovo contatto, altrimenti si sta modificando un contatto
                Modality = "ADD"
                'In questo caso bisogna creare la riga, anche se momentaneamente non la si inserisce nel Data Set
                Contatto_Row = objData.New_Row_Contatti
            Else
                Modality = "UPD"
                With Contatto_Row
                    ' A "Dipendente" contact shows a fixed label instead of the selector, so its
                    ' type cannot be changed from this form.
                    If .Tipo_Contatto = "Dipendente" Then
                        TipoLabel.Visible = True
                        Tipo_ContattoComboBox.Visible = False
                    Else
                        Tipo_ContattoComboBox.Visible = True
                        ' Selecting the item raises SelectedIndexChanged, which shows or hides the
                        ' name and surname fields for that type.
                        Tipo_ContattoComboBox.SelectedItem = .Tipo_Contatto
                    End If
                    ' Typed DataRow properties throw on DBNull, so each nullable column is read
                    ' only after its Is...Null check; null columns leave their box empty.
                    If Not .IsNome_ContattoNull Then Nome_ContattoTextBox.Text = .Nome_Contatto
                    If Not .IsCognome_ContattoNull Then
                        Cognome_ContattoTextBox.Text = .Cognome_Contatto
                    End If
                    If Not .IsTel_Casa_ContattoNull Then
                        Tel_Casa_ContattoTextBox.Text = .Tel_Casa_Contatto
                    End If
                    If Not .IsTel_Ufficio_ContattoNull Then
                        Tel_Uffico_ContattoTextBox.Text = .Tel_Ufficio_Contatto
                    End If
                    If Not .IsTel_Cellulare_ContattoNull Then
                        Tel_Cellulare_ContattoTextBox.Text = .Tel_Cellulare_Contatto
                    End If
                    If Not .IsFax_ContattoNull Then
                        Fax_ContattoTextBox.Text = .Fax_Contatto
                    End If
                    If Not .IsEmail_ContattoNull Then
                        Email_ContattoTextBox.Text = .Email_Contatto
                    End If
                End With
                Return True
            End If
        Catch ex As Exception
            ' Any failure while loading is reported in a message box and the function returns
            ' False.
            MsgBox("Durante l'esecuzione dell' applicazione si è verificata l'eccezione:" + Chr(13) + ex.Message, MsgBoxStyle.Exclamation, "Eccezione Bellanor")
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Gestisce Eventualmente gli errori del form 
    ''' </summary>
    ''' <param name="Err">true se errore, false nessun errore</param>
    ''' <param name="Mess_Err">Messaggio che viene visualizzato</param>
    ''' <param name="control">Eventuale controllo su cui impostare il messaggio generico</param>
    Public Sub Set_Errore(ByVal Err As Boolean, Optional ByVal Mess_Err As String = "Errore generico.", Optional ByVal control As Control = Nothing)
        ' On error the control gets an ErrorProvider icon with a fixed hint, Mess_Err appears in a
        ' message box and OK is disabled; OK stays disabled until a change handler calls this
        ' again with Err False.
        If Err Then
            If Not IsNothing(control) Then
                ErrorProvider.SetError(control, "Immettere un valore corretto")
            End If
            Errore = True
            MsgBox("Errore durante la validazione del form:" & Chr(13) & Mess_Err, MsgBoxStyle.Exclamation, "Errore Inserimento")
            OK.Enabled = False
        Else
            If Not IsNothing(control) Then
                ' Clear removes the error icons from every control on the provider, not only from
                ' the one passed in.
                ErrorProvider.Clear()
            End If
            Errore = False
            OK.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Valida i campi del Contatto prima dell'inserimento
    ''' </summary>
    ''' <returns>true se validazione ok, false altrimenti</returns>
    Private Function Valida_Form() As Boolean
        Try
            ' Reset so that an error left over from an earlier click or a Leave check does not
            ' block this validation.
            Errore = False
            If Not Errore Then
                If Tipo_ContattoComboBox.SelectedIndex < 0 Then
                    Tipo_ContattoComboBox.Focus()
                    Set_Errore(True, "Tipo contatto non selezionato.", Tipo_ContattoComboBox)
                End If
            End If
            ' "Privato" needs both name and surname; "Azienda" needs only the name, because its
            ' surname field is hidden.
            If Not Errore And Tipo_ContattoComboBox.SelectedItem = "Privato" Then
                If String.IsNullOrEmpty(Nome_ContattoTextBox.Text) Then
                    Nome_ContattoTextBox.Focus()
                    Set_Errore(True, "Nome contatto non inserito.", Nome_ContattoTextBox)
                End If
            End If
            If Not Errore And Tipo_ContattoComboBox.SelectedItem = "Privato" Then
                If String.IsNullOrEmpty(Cognome_ContattoTextBox.Text) Then
                    Cognome_ContattoTextBox.Focus()
                    Set_Errore(True, "Cognome contatto non inserito.", Cognome_ContattoTextBox)
                End If
            End If
            If Not Errore And Tipo_ContattoComboBox.SelectedItem = "Azienda" Then
                If String.IsNullOrEmpty(Nome_ContattoTextBox.Text) Then
                    Nome_ContattoTextBox.Focus()
                    Set_Errore(True, "Nome Azienda non inserita.", Nome_ContattoTextBox)
                End If
            End If
            ' Only new contacts are checked for duplicates, so an updated row is not matched
            ' against itself.
            If Not Errore And Not Modality = "UPD" Then
                View_Contatti = New DataView(objData.DbBellanorDataSet.Tab_Contatti)
                If Tipo_ContattoComboBox.SelectedItem = "Azienda" Then
                    ' Single quotes are doubled for the DataView filter syntax, e.g. O'Brien
                    ' becomes Nome_Contatto = 'O''Brien'.
                    View_Contatti.RowFilter = "Nome_Contatto = '" & Nome_ContattoTextBox.Text.Replace("'", "''") & "'"
                Else
                    ' A private contact is a duplicate only when both parts match, e.g. Mario
                    ' Rossi clashes with an existing Mario Rossi but not with Mario Bianchi.
                    View_Contatti.RowFilter = "Nome_Contatto = '" & Nome_ContattoTextBox.Text.Replace("'", "''") & "' AND Cognome_Contatto = '" & Cognome_ContattoTextBox.Text.Replace("'", "''") & "'"
                End If
                ' Any matching row in Tab_Contatti rejects the new contact.
                If View_Contatti.Count > 0 Then
                    Nome_ContattoTextBox.Focus()
                    Set_Errore(True, "Nome contatto già censito.", Nome_ContattoTextBox)
                End If
            End If
            ' True only when every check above passed; a thrown exception also counts as failure.
            Return Not Errore
        Catch ex As Exception
            MsgBox("Durante l'esecuzione dell' applicazione si è verificata l'eccezione:" + Chr(13) + ex.Message, MsgBoxStyle.Exclamation, "Eccezione Bellanor")
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Funzione che popola la Row con i dati della form
    ''' </summary>
    ''' <returns>true se riuscito, false altrimenti</returns>
    Private Function popola_Row() As Boolean
        Try
            With Contatto_Row
                ' The type is taken straight from the selected item, which is one of the strings
                ' tested in Valida_Form.
                .Tipo_Contatto = Tipo_ContattoComboBox.SelectedItem
                ' The name is always written, while the optional fields below become DBNull when
                ' empty, so that Popola_Form leaves them blank when the record is reopened.
                .Nome_Contatto = Nome_ContattoTextBox.Text
                If String.IsNullOrEmpty(Cognome_ContattoTextBox.Text) Then
                    .SetCognome_ContattoNull()
                Else
                    .Cognome_Contatto = Cognome_ContattoTextBox.Text
                End If
                If String.IsNullOrEmpty(Tel_Casa_ContattoTextBox.Text) Then
                    .SetTel_Casa_ContattoNull()
                Else
                    .Tel_Casa_Contatto = Tel_Casa_ContattoTextBox.Text
                End If
                If String.IsNullOrEmpty(Tel_Uffico_ContattoTextBox.Text) Then
                    .SetTel_Ufficio_ContattoNull()
                Else
                    .Tel_Ufficio_Contatto = Tel_Uffico_ContattoTextBox.Text
                End If
                If String.IsNullOrEmpty(Tel_Cellulare_ContattoTextBox.Text) Then
                    .SetTel_Cellulare_ContattoNull()
                Else
                    .Tel_Cellulare_Contatto = Tel_Cellulare_ContattoTextBox.Text
                End If
                If String.IsNullOrEmpty(Fax_ContattoTextBox.Text) Then
                    .SetFax_ContattoNull()
                Else
                    .Fax_Contatto = Fax_ContattoTextBox.Text
                End If
                If String.IsNullOrEmpty(Email_ContattoTextBox.Text) Then
                    .SetEmail_ContattoNull()
                Else
                    .Email_Contatto = Email_ContattoTextBox.Text
                End If
            End With
            ' False is returned only when an assignment throws, and the row may then be partly
            ' updated.
            Return True
        Catch ex As Exception
            MsgBox("Durante l'esecuzione dell' applicazione si è verificata l'eccezione:" + Chr(13) + ex.Message, MsgBoxStyle.Exclamation, "Eccezione Bellanor")
            Return False
        End Try
    End Function
#End Region

#Region " Gestioni Eventi della form "
    Private Sub SchedaContatto_Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Order matters: the selector is cleared first so that Popola_Form's selection for an
        ' update is the one left showing.
        Imposta_Form()
        Popola_Form()
    End Sub
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        ' The row is written only after validation passes, so a rejected click leaves Contatto_Row
        ' unchanged.
        If Valida_Form() Then ' Se la validaziane riesce, popola la riga, altrimenti annulla il click sul bottone 
            'Popola la Row con i dati della form
            If popola_Row() Then Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            ' DialogResult None keeps the dialog open so the user can correct the flagged field.
            Me.DialogResult = Windows.Forms.DialogResult.None
        End If
    End Sub
    Private Sub Nome_ContattoTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Nome_ContattoTextBox.TextChanged
        ' Editing a flagged field clears the error and re-enables OK, which Set_Errore disabled.
        Set_Errore(False, , Nome_ContattoTextBox)
    End Sub
    Private Sub Tipo_ContattoComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tipo_ContattoComboBox.SelectedIndexChanged
        Set_Errore(False, , Tipo_ContattoComboBox)
        ' -1 hides both name fields, 0 shows name and surname, and 1 shows only the name.
        Select Case Tipo_ContattoComboBox.SelectedIndex
            Case -1
                Nome_ContattoLabel.Visible = False
                Cognome_ContattoLabel.Visible = False
                Nome_ContattoTextBox.Visible = False
                Cognome_ContattoTextBox.Visible = False
            Case 0
                Nome_ContattoLabel.Visible = True
                Cognome_ContattoLabel.Visible = True
                Nome_ContattoTextBox.Visible = True
                Cognome_ContattoTextBox.Visible = True
            Case 1
                Nome_ContattoLabel.Visible = True
                Cognome_ContattoLabel.Visible = False
                Nome_ContattoTextBox.Visible = True
                Cognome_ContattoTextBox.Visible = False
        End Select
    End Sub
    Private Sub Cognome_ContattoTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cognome_ContattoTextBox.TextChanged
        Set_Errore(False, , Cognome_ContattoTextBox)
    End Sub
    Private Sub Email_ContattoTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Email_ContattoTextBox.TextChanged
        Set_Errore(False, , Email_ContattoTextBox)
    End Sub
    Private Sub Valida_Testo(ByVal control As Control)
        ' Trimming first means a box holding only spaces counts as empty here and in Valida_Form.
        control.Text = control.Text.Trim
        Set_Errore(False, , control)
        If Not String.IsNullOrEmpty(control.Text) Then
            Try
                ' The text is replaced by the VBNetUtility.Formatta_Stringa result with argument
                ' 1; if the call throws, the field is focused and flagged, and OK is disabled.
                control.Text = VBNetUtility.Formatta_Stringa(control.Text, 1)
            Catch ex As Exception
                control.Focus()
                Set_Errore(True, "Orario in formato non valido.", control)
            End Try
        End If
    End Sub
    Private Sub Nome_ContattoTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nome_ContattoTextBox.Leave
        Valida_Testo(Nome_ContattoTextBox)
    End Sub
    Private Sub Cognome_ContattoTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cognome_ContattoTextBox.Leave
        Valida_Testo(Cognome_ContattoTextBox)
    End Sub
    Private Sub Invia_MailButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Invia_MailButton.Click
        Dim sogg As String
        Dim _To As String
        ' The subject line carries the name of the current user, looked up by objData.User_ID.
        sogg = "Oggetto Bellanor da" & objData.Get_Row_Utenti(objData.User_ID).Nome_Utente
        _To = "sviluppo@contatti.example"
        ' xdg-open hands the mailto: URI to the desktop, which opens the default mail client.
        System.Diagnostics.Process.Start("xdg-open", Chr(34) & "mailto:" & Me.Email_ContattoTextBox.Text & "?subject=Richiesta Informazioni da Bellanor &body=" & sogg & "&mailfrom=" & _To & Chr(34))
    End Sub
#End Region
End Class
