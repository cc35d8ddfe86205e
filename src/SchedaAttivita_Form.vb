''' <summary>
''' Edits one activity row in a modal dialog, either a new row or an existing one passed in through
''' Attivita_Row, using lookup tables from the shared objData. On load, Imposta_Form binds the combo
''' boxes and builds a view over the activity table; Popola_Form then picks ADD or UPD mode and
''' fills the controls. Pressing OK runs Valida_Form and then popola_Row, which writes the controls
''' back into the row for the caller to read. A proposal document can be copied into a shared
''' folder, opened or deleted, and only its file name is kept on the row.
''' </summary>
Public Class SchedaAttivita_Form
    ' Oggetti e variabili pubbliche
    Public Modality As String = String.Empty
    ''' <summary>
    ''' The caller sets this before showing the form to edit a row, or leaves it Nothing so
    ''' Popola_Form asks objData for a new one. popola_Row writes every edited field into it.
    ''' </summary>
    Public Attivita_Row As DBBellanorDataSet.Tab_AttivitaRow
    Public objData As Data_Class
    ' Oggetti privati
    Private View_Attivita As DataView
    ''' <summary>
    ''' The folder holding the copied proposal files. The text box and the row store just the file
    ''' name, which is appended to this path when copying, opening or deleting.
    ''' </summary>
    Private DirCopy As String = My.Settings.ApplicationDirectory & "\File\"
    ''' <summary>
    ''' A validation flag shared by Set_Errore and Valida_Form. Each check in Valida_Form runs only
    ''' while the flag is still False.
    ''' </summary>
    Private Errore As Boolean

#Region "METODI PRIVATI"
#Region "IMPOSTA"
    ''' <summary>
    ''' Must run before Popola_Form, because the area and customer combos need their data sources
    ''' bound before SelectedValue can be set from the row. The combos display the short codes and
    ''' hold the numeric IDs.
    ''' </summary>
    Private Function Imposta_Form() As Boolean

        ClienteComboBox.DataSource = objData.DbBellanorDataSet.Tab_Clienti
        ClienteComboBox.DisplayMember = "Sigla_Cliente"
        ClienteComboBox.ValueMember = "ID_Cliente"

        Cod_AreaComboBox.DataSource = objData.DbBellanorDataSet.Tab_Aree
        Cod_AreaComboBox.DisplayMember = "Sigla_Area"
        Cod_AreaComboBox.ValueMember = "ID_Area"

        View_Attivita = New DataView(objData.DbBellanorDataSet.Tab_Attivita)

    End Function
#End Region
#Region "POPOLA"
    ''' <summary>
    ''' With no row supplied, the form switches to insert mode, clears the three combo selections
    ''' and returns early. Otherwise it copies the row into the controls and treats null columns as
    ''' empty text.
    ''' </summary>
    Private Function Popola_Form() As Boolean
        Try
            If IsNothing(Attivita_Row) Then
                Modality = "ADD"
                Attivita_Row = objData.New_Row_Attivita()

                Cod_AreaComboBox.SelectedIndex = -1
                ClienteComboBox.SelectedIndex = -1
                Stato_AttivitaComboBox.SelectedIndex = -1
                File_PropostaTextBox.ReadOnly = True
                Return True
            End If

            Modality = "UPD"
            With Attivita_Row
                Data_AttivitaDateTimePicker.Value = .Data_Attivita
                Cod_AreaComboBox.SelectedValue = .Cod_Area
                ' The customer is not stored on the activity. It is found through the area's
                ' parent customer row, and only when the stored area matched an item in the combo,
                ' so an unknown area leaves the customer unset.
                If Cod_AreaComboBox.SelectedIndex > -1 Then _
                    ClienteComboBox.SelectedValue = objData.Get_Row_Aree(.Cod_Area).Tab_ClientiRow.ID_Cliente
                Nome_AttivitaTextBox.Text = .Nome_Attivita
                If Not .IsDescrizione_AttivitaNull Then
                    Descrizione_AttivitaTextBox.Text = .Descrizione_Attivita
                End If
                Accetta_AttivitaCheckBox.Checked = .Accetta_Attivita
                ' The estimated-days box is editable only for accepted activities, matching what
                ' the checkbox handler does later.
                If .Accetta_Attivita = True Then
                    Ngg_Stimati_AttivitaTextBox.Enabled = True
                Else
                    Ngg_Stimati_AttivitaTextBox.Enabled = False
                End If

                If Not .IsNgg_Stimati_AttivitaNull Then
                    Ngg_Stimati_AttivitaTextBox.Text = CStr(.Ngg_Stimati_Attivita)
                End If

                ' The status combo is matched by item value, and popola_Row stores the selected
                ' item back as a string, so the round trip goes by text.
                Stato_AttivitaComboBox.SelectedItem = .Stato_Attivita

                If Not .IsFile_PropostaNull Then
                    File_PropostaTextBox.Text = .File_Proposta
                End If
            End With


            'Disabilita Drop Down Lists
            Data_AttivitaDateTimePicker.Enabled = False
            ' Date and area are locked once an existing activity is shown. The customer combo is
            ' not locked here.
            Cod_AreaComboBox.Enabled = False

            'Stato pulsanti file
            If String.IsNullOrEmpty(File_PropostaTextBox.Text) Then
                'Disabilita pulsanti apri, cancella file
                Apri_File_PropostaButton.Enabled = False
                CancellaButton.Enabled = False
            Else
                Apri_File_PropostaButton.Enabled = True
                CancellaButton.Enabled = True

            End If
            'Imposta nome file ReadOnly
            File_PropostaTextBox.ReadOnly = True

            Return True
        Catch ex As Exception
            VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
            Return False
        End Try
    End Function
#End Region
#Region "CONTROLLO"
    ''' <summary>
    ''' Each call with Err True shows a message box, disables OK and marks the control with a
    ''' generic text, while Mess_Err appears only in the message box. Calling with Err False resets
    ''' the flag and re-enables OK. ErrorProvider.Clear removes the marks from all controls, not
    ''' just the one passed, and nothing is cleared when control is Nothing.
    ''' </summary>
    Public Sub Set_Errore(ByVal Err As Boolean, Optional ByVal Mess_Err As String = "Errore generico.", Optional ByVal control As System.Windows.Forms.Control = Nothing)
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
            ' Text and selection change handlers call this branch, so editing a field after a
            ' failed check makes OK usable again.
            OK.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' The checks run in a fixed order: area, name, name uniqueness for inserts, then status. Each
    ''' is guarded by Errore, so only the first failing check focuses its control and shows a
    ''' message. The result is True only when none failed.
    ''' </summary>
    Private Function Valida_Form() As Boolean
        Try
            Errore = False
            If Not Errore Then
                If Cod_AreaComboBox.SelectedIndex < 0 Then
                    Cod_AreaComboBox.Focus()
                    Set_Errore(True, "Area non selezionata.", Cod_AreaComboBox)
                End If
            End If
            If Not Errore Then
                If String.IsNullOrEmpty(Nome_AttivitaTextBox.Text) Then
                    Nome_AttivitaTextBox.Focus()
                    Set_Errore(True, "Nome Attività non inserito.", Nome_AttivitaTextBox)
                End If
            End If

            'Solo in modalità insert controlla già esistenza del campo
            If Not Errore And Modality <> "UPD" Then
                ' Single quotes are doubled so the name is a valid filter literal. For example,
                ' D'Amico becomes the filter Nome_Attivita = 'D''Amico'. The filter is applied to
                ' every row of the activity table.
                View_Attivita.RowFilter = "Nome_Attivita = '" & Nome_AttivitaTextBox.Text.Replace("'", "''") & "'"
                If View_Attivita.Count > 0 Then
                    Nome_AttivitaTextBox.Focus()
                    Set_Errore(True, "Nome Attività già censito.", Nome_AttivitaTextBox)
                End If
            End If

            If Not Errore Then
                If Stato_AttivitaComboBox.SelectedIndex < 0 Then
                    Stato_AttivitaComboBox.Focus()
                    Set_Errore(True, "Stato attività non selezionato.", Stato_AttivitaComboBox)
                End If
            End If

            Return Not Errore

        Catch ex As Exception
            VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
            Return False
        End Try
    End Function
#End Region
#Region "POPOLA ROW"
    ''' <summary>
    ''' Copies the controls into Attivita_Row, storing DBNull for an empty description, days value
    ''' or file name. It is called only after Valida_Form succeeds, so the area and status
    ''' selections are set when the casts run.
    ''' </summary>
    Private Function popola_Row() As Boolean
        Try
            With Attivita_Row
                ' Only the date part of the picker is kept, so the time of day is dropped.
                .Data_Attivita = Data_AttivitaDateTimePicker.Value.Date
                .Cod_Area = CInt(Cod_AreaComboBox.SelectedValue)
                .Nome_Attivita = Nome_AttivitaTextBox.Text
                If String.IsNullOrEmpty(Descrizione_AttivitaTextBox.Text) Then
                    .SetDescrizione_AttivitaNull()
                Else
                    .Descrizione_Attivita = Descrizione_AttivitaTextBox.Text
                End If
                .Accetta_Attivita = Accetta_AttivitaCheckBox.Checked
                If String.IsNullOrEmpty(Ngg_Stimati_AttivitaTextBox.Text) Then
                    .SetNgg_Stimati_AttivitaNull()
                Else
                    ' The Leave handler only checks IsNumeric, so a decimal is rounded here: "3.6"
                    ' is stored as 4, and "2.5" as 2 because CInt rounds halves to even. Text that
                    ' CInt cannot convert ends in the catch, which returns False.
                    .Ngg_Stimati_Attivita = CInt(Ngg_Stimati_AttivitaTextBox.Text)
                End If
                .Stato_Attivita = CStr(Stato_AttivitaComboBox.SelectedItem)
                If String.IsNullOrEmpty(File_PropostaTextBox.Text) Then
                    .SetFile_PropostaNull()
                Else
                    .File_Proposta = File_PropostaTextBox.Text
                End If
            End With

            Return True
        Catch ex As Exception
            VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
            Return False
        End Try
    End Function
#End Region
#End Region

#Region "EVENTI FORM"
#Region "FORM"
    ''' <summary>
    ''' The return values are ignored here, so a failure in Popola_Form shows its message but the
    ''' form still opens.
    ''' </summary>
    Private Sub SchedaAttivita_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Imposta_Form()
        Popola_Form()

    End Sub
    ''' <summary>
    ''' DialogResult None keeps the dialog open after a failed validation. On success, OK closes it
    ''' and the caller can read Attivita_Row. If popola_Row fails, the result is not set here.
    ''' </summary>
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        If Valida_Form() Then
            If popola_Row() Then Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            Me.DialogResult = Windows.Forms.DialogResult.None
        End If

    End Sub
#End Region
#Region "DROP DOWN LIST"
    Private Sub Cod_AreaComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cod_AreaComboBox.SelectedIndexChanged
        Set_Errore(False, control:=Cod_AreaComboBox)
    End Sub
    Private Sub Stato_AttivitaComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Stato_AttivitaComboBox.SelectedIndexChanged
        Set_Errore(False, control:=Stato_AttivitaComboBox)
    End Sub
#End Region
#Region "CHECKBOX"
    ''' <summary>
    ''' Unchecking also clears the days text, so popola_Row stores a null estimate for activities
    ''' that are not accepted.
    ''' </summary>
    Private Sub Accetta_AttivitaCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Accetta_AttivitaCheckBox.CheckedChanged
        If Accetta_AttivitaCheckBox.Checked = True Then
            Ngg_Stimati_AttivitaTextBox.Enabled = True

        Else
            Ngg_Stimati_AttivitaTextBox.Enabled = False
            Ngg_Stimati_AttivitaTextBox.Clear()
        End If
    End Sub
#End Region

#Region "BUTTON"
    ''' <summary>
    ''' Copies the chosen file into DirCopy under a generated name and keeps only that name in the
    ''' text box. A cancelled dialog changes nothing. Copy failures are caught and reported before
    ''' the text box is touched, so it keeps its earlier name.
    ''' </summary>
    Private Sub Select_File_PropostaButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Select_File_PropostaButton.Click
        Try

            Dim fileselezionato As String = "", filedestinazione As String = ""

            If OpenFileDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

                fileselezionato = OpenFileDialog.FileName

                ' For the first file a name is built from date, time and user, with no zero
                ' padding. For example, 5/3/2024 at 9:07:03, user 12, "offer.doc" gives
                ' "PROPOSTA_53202497312.doc". The extension of the source name is kept.
                If String.IsNullOrEmpty(File_PropostaTextBox.Text) Then
                    'Ancora non è stato selezionato un file, quindi rinomina il file cercnado di seguire una serie di 
                    'regola affinchè sia univoco
                    filedestinazione = "PROPOSTA_" & Now.Date.Day & Now.Date.Month & Now.Date.Year & Now.TimeOfDay.Hours _
                    & Now.TimeOfDay.Minutes & Now.TimeOfDay.Seconds & objData.User_ID & System.IO.Path.GetExtension(fileselezionato)
                Else
                    ' Reusing the current name, with the extension of the chosen file, means the copy
                    ' overwrites the earlier file of the same type, because File.Copy is called with
                    ' overwrite True.
                    filedestinazione = System.IO.Path.ChangeExtension(File_PropostaTextBox.Text, System.IO.Path.GetExtension(fileselezionato))
                End If

                'Copia il file nelle directory di appoggio

                System.IO.File.Copy(fileselezionato, DirCopy & filedestinazione, True)

                'File copiato, quindi modifica il nome che è uguale alla copia presente nella directory
                File_PropostaTextBox.Text = filedestinazione

            End If

            ' Runs whether or not a file was chosen. With a name present, both file buttons are
            ' enabled.
            If Not String.IsNullOrEmpty(File_PropostaTextBox.Text) Then
                Apri_File_PropostaButton.Enabled = True
                CancellaButton.Enabled = True

            End If
        Catch ex As Exception
            VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the stored copy with xdg-open. Backslashes in the built path are swapped for the
    ''' platform separator, and the path is quoted so a name with spaces stays one argument.
    ''' </summary>
    Private Sub Apri_File_PropostaButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Apri_File_PropostaButton.Click
        'Apri file di proposta
        System.Diagnostics.Process.Start("xdg-open", Chr(34) & (DirCopy & File_PropostaTextBox.Text).Replace("\", IO.Path.DirectorySeparatorChar) & Chr(34))
    End Sub
#End Region
#Region "FILE_PROPOSTA"
    Private Sub File_PropostaTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles File_PropostaTextBox.TextChanged
        Set_Errore(False, control:=File_PropostaTextBox)
    End Sub
#End Region
#Region "GIORNI_PREVISTI"
    Private Sub Ngg_Stimati_AttivitaTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ngg_Stimati_AttivitaTextBox.Leave
        Set_Errore(False, control:=File_PropostaTextBox)
        ' The text is trimmed before the numeric test, so surrounding spaces never cause an error
        ' and are never stored.
        Ngg_Stimati_AttivitaTextBox.Text = Ngg_Stimati_AttivitaTextBox.Text.Trim
        If Not String.IsNullOrEmpty(Ngg_Stimati_AttivitaTextBox.Text) Then
            ' An invalid value disables OK and moves focus back to the box. Typing again fires
            ' TextChanged, which re-enables OK.
            If Not IsNumeric(Ngg_Stimati_AttivitaTextBox.Text) Then
                Set_Errore(True, "Giorni stimati in formato non valido.", Ngg_Stimati_AttivitaTextBox)
                Ngg_Stimati_AttivitaTextBox.Focus()
            End If
        End If
    End Sub
    Private Sub Ngg_Stimati_AttivitaTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ngg_Stimati_AttivitaTextBox.TextChanged
        Set_Errore(False, control:=Ngg_Stimati_AttivitaTextBox)
    End Sub
#End Region
#Region "TO UPPER"
    ''' <summary>
    ''' Trims the control's text and passes any non-empty result to VBNetUtility.Formatta_Stringa
    ''' with the argument 1. An entry of only spaces becomes empty.
    ''' </summary>
    Private Sub Valida_Testo(ByVal control As System.Windows.Forms.Control)
        control.Text = control.Text.Trim
        If Not String.IsNullOrEmpty(control.Text) Then
            control.Text = VBNetUtility.Formatta_Stringa(control.Text, 1)
        End If
    End Sub
    Private Sub Nome_AttivitaTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nome_AttivitaTextBox.TextChanged
        Set_Errore(False, control:=Nome_AttivitaTextBox)
    End Sub
    Private Sub Nome_AttivitaTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nome_AttivitaTextBox.Leave
        Valida_Testo(Nome_AttivitaTextBox)
    End Sub
    Private Sub Descrizione_AttivitaTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Descrizione_AttivitaTextBox.Leave
        Valida_Testo(Descrizione_AttivitaTextBox)
    End Sub

#End Region
#Region "TOOLSTRIP"
    ''' <summary>
    ''' Deletes the proposal copy only after confirmation and only if the file exists in DirCopy. A
    ''' missing file leaves the name and buttons unchanged. The row itself changes only on OK, where
    ''' the empty name becomes null.
    ''' </summary>
    Private Sub CancellaButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancellaButton.Click
        If MsgBox("Si sta per cancellare il file in modo definitivo" _
                  & ControlChars.Cr & "Sicuro di voler procedere con la cancellazione?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Conferma") = MsgBoxResult.Yes Then

            If System.IO.File.Exists(DirCopy & File_PropostaTextBox.Text) Then
                System.IO.File.Delete(DirCopy & File_PropostaTextBox.Text)
                File_PropostaTextBox.Clear()
                CancellaButton.Enabled = False
                Apri_File_PropostaButton.Enabled = False
            End If

        End If
    End Sub
    ''' <summary>
    ''' Lets the user pick an area in a separate dialog, then sets both the area and its customer
    ''' through the same parent-row lookup that Popola_Form uses. The dialog is disposed explicitly
    ''' because a form shown with ShowDialog is not disposed when it closes.
    ''' </summary>
    Private Sub SelezionaAttivita_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelezionaAttivita_Button.Click
        Dim form As New SelezionaArea_Form
        If form.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Cod_AreaComboBox.SelectedValue = form.Cod_Area
            ClienteComboBox.SelectedValue = objData.Get_Row_Aree(form.Cod_Area).Tab_ClientiRow.ID_Cliente
        End If
        form.Dispose()
    End Sub
#End Region
#End Region
End Class
