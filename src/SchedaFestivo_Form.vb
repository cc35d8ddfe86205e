''' <summary>
''' Runs a dialog that adds or edits one holiday row for a site. The caller sets objData and
''' Cod_Sede, and optionally Festivo_Row, before showing it. On load the site combo is bound to
''' Tab_Sedi and the controls are filled. With no row given, a new row comes from
''' objData.New_Row_Festivi in "ADD" mode and the site is locked to Cod_Sede. With a row given, the
''' form runs in "UPD" mode with date and site locked. OK validates, copies the control values into
''' Festivo_Row and sets DialogResult, while the shared Errore flag and the OK button's enabled
''' state move through Set_Errore.
''' </summary>
Public Class SchedaFestivo_Form

    ''' <summary>
    ''' Holds "ADD" or "UPD" once Popola_Form has run, and Valida_Form skips the duplicate-date
    ''' check in "UPD".
    ''' </summary>
    Public Modality As String = String.Empty
    ''' <summary>
    ''' Nothing on entry selects add mode, and after OK the caller reads the edited values from this
    ''' row.
    ''' </summary>
    Public Festivo_Row As DBBellanorDataSet.Tab_FestiviRow
    Public Cod_Sede As Integer
    Public objData As Data_Class
    ''' <summary>
    ''' Serves only the duplicate lookup in Valida_Form, through its RowFilter.
    ''' </summary>
    Private View_Festivi As DataView
    ''' <summary>
    ''' Reset at the start of each Valida_Form, and each later check runs only while it is still
    ''' False, so only the first failure is reported.
    ''' </summary>
    Private Errore As Boolean
    Private Function Imposta_Form() As Boolean

        ' Must run before Popola_Form, because setting SelectedValue needs the DataSource and
        ' ValueMember already bound.
        View_Festivi = New DataView(objData.DbBellanorDataSet.Tab_Festivi)
        Cod_Sede_FestivoComboBox.DataSource = objData.DbBellanorDataSet.Tab_Sedi
        Cod_Sede_FestivoComboBox.ValueMember = "ID_Sede"
        Cod_Sede_FestivoComboBox.DisplayMember = "Nome_Sede"

    End Function
    Private Function Popola_Form() As Boolean

        Try
            If IsNothing(Festivo_Row) Then
                Modality = "ADD"
                Festivo_Row = objData.New_Row_Festivi()
                ' Selects the site whose ID_Sede equals Cod_Sede.
                Cod_Sede_FestivoComboBox.SelectedValue = Cod_Sede
                Cod_Sede_FestivoComboBox.Enabled = False
            Else
                Modality = "UPD"
                Data_FestivoDateTimePicker.Value = Festivo_Row.Data_Festivo
                Cod_Sede_FestivoComboBox.SelectedValue = Festivo_Row.Cod_Sede_Festivo
                Nome_FestivoTextBox.Text = Festivo_Row.Nome_Festivo

                Data_FestivoDateTimePicker.Enabled = False
                Cod_Sede_FestivoComboBox.Enabled = False

                Return True
            End If

        Catch ex As Exception
            Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' With Err True it marks the control, shows Mess_Err and disables OK. With False it clears
    ''' every ErrorProvider mark (only when a control is passed) and re-enables OK, which is how the
    ''' change handlers undo a failed validation.
    ''' </summary>
    Public Sub Set_Errore(ByVal Err As Boolean, Optional ByVal Mess_Err As String = "Errore generico.", Optional ByVal control As System.Windows.Forms.Control = Nothing)
        If Err Then

            If Not IsNothing(control) Then
                Me.ErrorProvider.SetError(control, "Immettere un valore corretto")
            End If

            Errore = True
            MsgBox("Errore durante la validazione del form:" & vbCr & Mess_Err, vbExclamation, "Errore Inserimento")
            OK.Enabled = False
        Else

            If Not IsNothing(control) Then
                Me.ErrorProvider.Clear()
            End If

            Errore = False
            OK.Enabled = True
        End If
    End Sub
    Private Function Valida_Form() As Boolean

        Try
            Me.Errore = False

            ' A SelectedIndex below zero means no site is selected.
            If Not Errore AndAlso Cod_Sede_FestivoComboBox.SelectedIndex < 0 Then
                Cod_Sede_FestivoComboBox.Focus()
                Set_Errore(True, "Sede non selezionata.", Cod_Sede_FestivoComboBox)
            End If

            If Not Errore AndAlso String.IsNullOrEmpty(Nome_FestivoTextBox.Text) Then
                Nome_FestivoTextBox.Focus()
                Set_Errore(True, "Nome festivo non inserito.", Nome_FestivoTextBox)
            End If

            ' For example, if site 3 already has a row on the chosen date, the filter matches it,
            ' Count is 1 and the entry is rejected.
            If Not Errore And Modality <> "UPD" Then
                View_Festivi.RowFilter = "Data_Festivo = '" & Data_FestivoDateTimePicker.Value.Date & "' AND Cod_Sede_Festivo = " & Cod_Sede_FestivoComboBox.SelectedValue
                If View_Festivi.Count > 0 Then
                    Data_FestivoDateTimePicker.Focus()
                    Set_Errore(True, "Giorno Festivo già censito.", Data_FestivoDateTimePicker)
                End If
            End If

            Return Not Errore
        Catch ex As Exception
            MsgBox("Durante l'esecuzione dell' applicazione si è verificata l'eccezione:" & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Eccezione Bellanor")
            Return False
        End Try
    End Function

    Private Function popola_Row() As Boolean

        Try
            With Festivo_Row
                ' Date drops the time of day, so stored values match the date-only filter in
                ' Valida_Form.
                .Data_Festivo = Data_FestivoDateTimePicker.Value.Date
                .Cod_Sede_Festivo = CInt(Cod_Sede_FestivoComboBox.SelectedValue)
                .Nome_Festivo = Nome_FestivoTextBox.Text
            End With

            Return True
        Catch ex As Exception
            Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
            Return False
        End Try


    End Function
    Private Sub SchedaCliente_Form_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Imposta_Form()
        Popola_Form()
    End Sub
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        If Valida_Form() Then
            If popola_Row() Then Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            ' None keeps the modal dialog open after a failed validation, whereas OK closes it.
            Me.DialogResult = Windows.Forms.DialogResult.None
        End If
    End Sub
    Private Sub Data_FestivoDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Data_FestivoDateTimePicker.ValueChanged
        Set_Errore(False, "Errore generico.", Data_FestivoDateTimePicker)
    End Sub
    Private Sub Cod_Sede_FestivoComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cod_Sede_FestivoComboBox.SelectedIndexChanged
        Set_Errore(False, "Errore generico.", Cod_Sede_FestivoComboBox)
    End Sub
    Private Sub Nome_FestivoTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nome_FestivoTextBox.TextChanged
        Set_Errore(False, "Errore generico.", Nome_FestivoTextBox)
    End Sub
    ''' <summary>
    ''' Trims the text, leaves empty text as it is, and otherwise passes it through Formatta_Stringa
    ''' with argument 1.
    ''' </summary>
    Private Sub Valida_Testo(ByVal control As System.Windows.Forms.Control)
        ' Eseguo il Trim del campo
        control.Text = control.Text.Trim()

        ' Se la stringa è nulla esco
        If String.IsNullOrEmpty(control.Text) Then
            Return
        End If

        ' Formatto la stringa 
        control.Text = Formatta_Stringa(control.Text, 1)
    End Sub
    Private Sub Nome_FestivoTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nome_FestivoTextBox.Leave
        ' Writing back Text here also raises TextChanged, which clears the error marks.
        Valida_Testo(Nome_FestivoTextBox)
    End Sub
End Class
