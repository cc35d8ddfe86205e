''' <summary>
''' Edit dialog for a customer record with a code (Sigla) and a name. On load it builds a view over
''' the customers table, then picks ADD mode and takes a new row from objData, or UPD mode and shows
''' the passed row's values read-only. OK normalises both fields and checks that they are non-empty.
''' In ADD mode only, it also checks that neither value already exists in the table. It then copies
''' them into Cliente_Row and closes with DialogResult.OK. The Errore flag and the OK button's
''' enabled state are shared between validation and Set_Errore, and objData must be assigned before
''' the form loads.
''' </summary>
Public Class SchedaCliente_Form
    Public Modality As String = String.Empty
    Public Cliente_Row As DBBellanorDataSet.Tab_ClientiRow
    Public objData As Data_Class
    Private View_Clienti As DataView
    Private Errore As Boolean


    ''' <summary>
    ''' The view starts unfiltered. Valida_Form later sets its RowFilter to count duplicates, so
    ''' this must run before any validation.
    ''' </summary>
    Private Function Imposta_Form() As Boolean

        'Gestione errori
        View_Clienti = New DataView(objData.DbBellanorDataSet.Tab_Clienti)

    End Function


    Private Function Popola_Form() As Boolean
        Try
            ' A null row means a new customer. Any Modality value the caller set is overwritten
            ' here with "ADD" or "UPD".
            If IsNothing(Cliente_Row) Then
                Modality = "ADD"
                Cliente_Row = objData.New_Row_Clienti
            Else
                Modality = "UPD"
                Sigla_ClienteTextBox.Text = Cliente_Row.Sigla_Cliente
                Nome_ClienteTextBox.Text = Cliente_Row.Nome_Cliente
                ' Locking the fields in UPD mode matches Valida_Form, which skips the duplicate
                ' checks for UPD.
                Sigla_ClienteTextBox.ReadOnly = True
                Nome_ClienteTextBox.ReadOnly = True
                Return True
            End If
        Catch ex As Exception
            Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
            Return False
        End Try
    End Function


    ''' <summary>
    ''' With Err true it marks the control, sets Errore, shows the message and disables OK. With Err
    ''' false, ErrorProvider.Clear removes the icons from every control, not just the one passed,
    ''' and re-enables OK.
    ''' </summary>
    Public Sub Set_Errore(ByVal Err As Boolean, Optional ByVal Mess_Err As String = "Errore generico.", Optional ByVal control As Control = Nothing)
        'Check passato da gestione errori.
        If Err Then
            If Not IsNothing(control) Then
                ErrorProvider.SetError(control, "Immettere un valore corretto")
            End If
            Errore = True 'Setto l'errore.
            MsgBox("Errore durante la validazione del form:" & ControlChars.Cr & Mess_Err, MsgBoxStyle.Exclamation, "Errore Inserimento")
            OK.Enabled = False
        Else
            'Passando un control togli l'icona di errore(se presente)
            If Not IsNothing(control) Then
                ErrorProvider.Clear()
            End If
            Errore = False
            OK.Enabled = True
        End If
    End Sub


    Private Function Valida_Form() As Boolean
        Try
            ' Valida_Testo may change Text, which fires TextChanged and so Set_Errore(False). That
            ' clears any earlier error state before the checks below run.
            Valida_Testo(Sigla_ClienteTextBox)
            Valida_Testo(Nome_ClienteTextBox)
            Errore = False
            Dim Length As Integer

            ' Each check runs only while no earlier one has failed, so at most one message is
            ' shown per click.
            If Not Errore Then
                If String.IsNullOrEmpty(Sigla_ClienteTextBox.Text) Then
                    Sigla_ClienteTextBox.Focus()
                    Set_Errore(True, "Sigla cliente non inserita.", Sigla_ClienteTextBox)

                End If
            End If

            If Not Errore Then
                If String.IsNullOrEmpty(Nome_ClienteTextBox.Text) Then
                    Nome_ClienteTextBox.Focus()
                    Set_Errore(True, "Nome cliente non inserito.", Nome_ClienteTextBox)

                End If
            End If


            If Not Errore And Modality <> "UPD" Then
                ' Single quotes are doubled for the filter expression: D'Amico becomes 'D''Amico'.
                ' The filter stays on the view after this method returns.
                View_Clienti.RowFilter = "Sigla_Cliente = '" & Sigla_ClienteTextBox.Text.Replace("'", "''") & "'"
                Length = View_Clienti.Count 'Numero di record identici.
                If Length > 0 Then
                    Sigla_ClienteTextBox.Focus()
                    Set_Errore(True, "Sigla cliente già censita.", Sigla_ClienteTextBox)

                End If
            End If

            If Not Errore And Modality <> "UPD" Then
                View_Clienti.RowFilter = "Nome_Cliente = '" & Nome_ClienteTextBox.Text.Replace("'", "''") & "'"
                Length = View_Clienti.Count 'Numero di record identici.
                If Length > 0 Then
                    Nome_ClienteTextBox.Focus()
                    Set_Errore(True, "Nome cliente già censito.", Nome_ClienteTextBox)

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
            ' In ADD mode this writes into the row obtained from New_Row_Clienti in Popola_Form.
            With Cliente_Row
                .Sigla_Cliente = Sigla_ClienteTextBox.Text
                .Nome_Cliente = Nome_ClienteTextBox.Text
            End With

            Return True
        Catch ex As Exception
            Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
            Return False
        End Try
    End Function

    Private Sub SchedaCliente_Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'Utilizzo la funzione imposta form per personalizzare quello che mi serve durante la creazione del
        'form.
        Me.Imposta_Form()
        Me.Popola_Form()

    End Sub


    Private Sub OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK.Click
        ' DialogResult.None keeps the dialog open after a failed validation, while OK closes it.
        If Valida_Form() Then
            If Me.popola_Row() Then Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            Me.DialogResult = Windows.Forms.DialogResult.None
        End If

    End Sub

    Private Sub Sigla_ClienteTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sigla_ClienteTextBox.TextChanged
        Set_Errore(False, , Sigla_ClienteTextBox)
    End Sub

    Private Sub Nome_ClienteTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nome_ClienteTextBox.TextChanged
        Set_Errore(False, , Nome_ClienteTextBox)
    End Sub

    Private Sub Valida_Testo(ByVal control As Control)
        ' Only non-empty text goes to Formatta_Stringa, so a blank field stays empty and the
        ' emptiness checks still catch it.
        control.Text = control.Text.Trim
        If Not String.IsNullOrEmpty(control.Text) Then
            control.Text = Formatta_Stringa(control.Text, 1)
        End If
    End Sub

    Private Sub Sigla_ClienteTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sigla_ClienteTextBox.Leave
        ' Normalising on Leave shows the user the formatted text before OK is pressed.
        Valida_Testo(Sigla_ClienteTextBox)
    End Sub

    Private Sub Nome_ClienteTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Nome_ClienteTextBox.Leave
        Valida_Testo(Nome_ClienteTextBox)
    End Sub

End Class
