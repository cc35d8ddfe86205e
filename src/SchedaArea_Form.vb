' Dialog for adding or editing one area row linked to a client. On load it binds the client combo
' box to the clients table, builds a view over the areas table, then either asks objData for a new
' row (ADD) or fills the fields from the row it was given (UPD). On OK it validates the fields,
' checks in add mode that the acronym is not already used, and copies the values into the row; the
' dialog closes with OK only when both steps succeed. Set_Errore keeps a shared error flag that
' enables or disables OK, and edits to any field clear it.
Imports System.Windows.Forms
Public Class SchedaArea_Form

#Region "Members"
    Public Modality As String = String.Empty
    ''' <summary>
    ''' When the caller sets this before loading, the form edits that row; when it is Nothing,
    ''' Popola_Form stores a new row here, so the caller reads the filled row from this field after
    ''' OK.
    ''' </summary>
    Public Area_Row As DBBellanorDataSet.Tab_AreeRow
    Public objData As Data_Class
    ''' <summary>
    ''' Unfiltered view of every area, used only by Valida_Form to look for a duplicate acronym
    ''' through RowFilter.
    ''' </summary>
    Private View_Aree As Data.DataView
    ''' <summary>
    ''' Valida_Form resets this, and each check runs only while it is still False, so only the first
    ''' failing field is reported.
    ''' </summary>
    Private Errore As Boolean
#End Region

#Region "Methods"

    Private Function Imposta_Form() As Boolean
        Cod_ClienteComboBox.DisplayMember = "Nome_Cliente"
        Cod_ClienteComboBox.ValueMember = "ID_Cliente"
        Cod_ClienteComboBox.DataSource = objData.DbBellanorDataSet.Tab_Clienti
        View_Aree = New Data.DataView(objData.DbBellanorDataSet.Tab_Aree)
    End Function

    Private Function Popola_Form() As Boolean

        Try
            'Nuova Area
            If IsNothing(Area_Row) = True Then
                Modality = "ADD"
                Area_Row = objData.New_Row_Aree
                ' With no client preselected, Valida_Form rejects the form until the user picks
                ' one.
                Cod_ClienteComboBox.SelectedIndex = -1
            Else
                Modality = "UPD"
                Cod_ClienteComboBox.SelectedValue = Area_Row.Cod_Cliente
                Sigla_AreaTextBox.Text = Area_Row.Sigla_Area
                Nome_AreaTextBox.Text = Area_Row.Nome_Area

                ' Locking the acronym in edit mode matches Valida_Form, which skips the duplicate
                ' check when Modality is UPD.
                Sigla_AreaTextBox.ReadOnly = True
                Return True
            End If

        Catch ex As Exception
            Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' With Err True it marks the control, sets the flag, shows the message and disables OK; with
    ''' Err False it clears the provider's errors only when a control is passed, then resets the
    ''' flag and enables OK.
    ''' </summary>
    Public Sub Set_Errore(ByVal Err As Boolean, Optional ByVal Mess_Err As String = "Errore generico.", Optional ByVal control As Control = Nothing)
        If Err = True Then
            If IsNothing(control) = False Then
                ErrorProvider.SetError(control, "Immettere un valore corretto")
            End If
            Errore = True
            MsgBox("Errore durante la validazione del form:" & ControlChars.Cr & Mess_Err, MsgBoxStyle.Exclamation, "Errore Inserimento")
            OK.Enabled = False
        Else
            If IsNothing(control) = False Then
                ErrorProvider.Clear()
            End If
            Errore = False
            OK.Enabled = True
        End If
    End Sub

    Private Function Valida_Form() As Boolean

        Try

            Errore = False

            If Errore = False AndAlso Cod_ClienteComboBox.SelectedIndex < 0 Then
                Cod_ClienteComboBox.Focus()
                Set_Errore(True, "Cliente non inserito.", Cod_ClienteComboBox)
            End If

            If Errore = False AndAlso String.IsNullOrEmpty(Sigla_AreaTextBox.Text) Then
                Sigla_AreaTextBox.Focus()
                Set_Errore(True, "Sigla Area non inserita.", Sigla_AreaTextBox)
            End If

            If Errore = False AndAlso String.IsNullOrEmpty(Nome_AreaTextBox.Text) Then
                Nome_AreaTextBox.Focus()
                Set_Errore(True, "Nome Area non inserito.", Nome_AreaTextBox)
            End If

            If Errore = False And Modality <> "UPD" Then
                ' Quotes are doubled so that O'Neil becomes 'O''Neil' in the filter instead of
                ' ending the literal; any area in the table with that acronym counts as a
                ' duplicate.
                View_Aree.RowFilter = "Sigla_Area = '" & Sigla_AreaTextBox.Text.Replace("'", "''") & "'"
                If View_Aree.Count > 0 Then
                    Sigla_AreaTextBox.Focus()
                    Set_Errore(True, "Sigla Area già censita.", Sigla_AreaTextBox)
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

            With Area_Row
                ' SelectedValue holds ID_Cliente because Imposta_Form sets it as the ValueMember.
                .Cod_Cliente = CInt(Cod_ClienteComboBox.SelectedValue)
                .Sigla_Area = Sigla_AreaTextBox.Text
                .Nome_Area = Nome_AreaTextBox.Text
            End With

            Return True

        Catch ex As Exception
            Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
            Return False
        End Try

    End Function
#End Region

#Region "Events"

    Private Sub SchedaArea_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Imposta_Form()
        Popola_Form()
    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click

        If Valida_Form() = True Then
            If popola_Row() Then Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            ' None keeps the dialog open so the user can correct the reported field.
            DialogResult = Windows.Forms.DialogResult.None
        End If

    End Sub

    Private Sub Sigla_AreaTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sigla_AreaTextBox.TextChanged
        ' Any edit to a field clears the error state, so OK is enabled again after a failed
        ' validation.
        Set_Errore(False, , Sigla_AreaTextBox)
    End Sub

    Private Sub Nome_AreaTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nome_AreaTextBox.TextChanged
        Set_Errore(False, , Nome_AreaTextBox)
    End Sub

    Private Sub Cod_ClienteComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cod_ClienteComboBox.SelectedIndexChanged
        Set_Errore(False, , Cod_ClienteComboBox)
    End Sub

    Private Sub Valida_Testo(ByVal control As Control)
        ' Trimming first means a field holding only spaces becomes empty and Valida_Form still
        ' reports it as missing.
        control.Text = control.Text.Trim
        If Not String.IsNullOrEmpty(control.Text) Then
            control.Text = Formatta_Stringa(control.Text, 1)
        End If
    End Sub

    ''' <summary>
    ''' If the normalized text differs, TextChanged fires and clears the error state as well.
    ''' </summary>
    Private Sub Sigla_AreaTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sigla_AreaTextBox.Leave
        Valida_Testo(Sigla_AreaTextBox)
    End Sub

    Private Sub Nome_AreaTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Nome_AreaTextBox.Leave
        Valida_Testo(Nome_AreaTextBox)
    End Sub
#End Region

End Class
