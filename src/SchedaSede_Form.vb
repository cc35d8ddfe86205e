''' <summary>
''' Edits one row of the sites table, either a new row or one passed in by the caller. On load, the
''' province combo is bound to the province table and the controls are filled from Sede_Row. If
''' Sede_Row is Nothing, a new row is taken from objData and Modality becomes "ADD"; otherwise it
''' becomes "UPD". OK checks the four fields in order, copies the control values into Sede_Row and
''' sets DialogResult to OK only when both steps succeed. The caller must set objData before the
''' form loads.
''' </summary>
Public Class SchedaSede_Form
    ''' <summary>
    ''' Overwritten on load by Popola_Form, so any value the caller sets here is lost.
    ''' </summary>
    Public Modality As String = String.Empty
    ''' <summary>
    ''' Left Nothing by the caller for a new site. After a successful OK it holds the edited values.
    ''' </summary>
    Public Sede_Row As DBBellanorDataSet.Tab_SediRow
    Public objData As Data_Class
    Private View_Sedi As DataView
    ''' <summary>
    ''' Once set, Valida_Form skips its remaining checks, so only the first failing field is
    ''' reported.
    ''' </summary>
    Private Errore As Boolean

#Region "Imposta_Form"
    Private Function Imposta_Form() As Boolean
        Try
            ' The combo shows the province name, but SelectedValue yields the abbreviation that
            ' popola_Row stores.
            With Sigla_Provincia_SedeComboBox
                .DisplayMember = "Nome_Provincia"
                .ValueMember = "Sigla_Provincia"
                .DataSource = objData.DbBellanorDataSet.Tab_Province
            End With
            Imposta_Form = True
        Catch ex As Exception
            VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
            Imposta_Form = False
        End Try
    End Function
#End Region

#Region "Popola_Form"
    Private Function Popola_Form() As Boolean
        Try
            If IsNothing(Sede_Row) Then
                Modality = "ADD"
                Sede_Row = objData.New_Row_Sedi
                ' The index is reset so a new site starts with no province, which Valida_Form
                ' rejects until one is chosen.
                Sigla_Provincia_SedeComboBox.SelectedIndex = -1
                Popola_Form = True
                Exit Function
            Else
                Modality = "UPD"
                With Sede_Row
                    Nome_SedeTextBox.Text = .Nome_Sede
                    ' Null columns are skipped, so their controls stay empty and fail validation
                    ' until filled. Nome_Sede is read without a null check.
                    If Not .IsIndirizzo_SedeNull Then Indirizzo_SedeTextBox.Text = .Indirizzo_Sede
                    If Not .IsComune_SedeNull Then Comune_SedeTextBox.Text = .Comune_Sede
                    If Not .IsSigla_Provincia_SedeNull Then Sigla_Provincia_SedeComboBox.SelectedValue = .Sigla_Provincia_Sede
                End With
            End If
            Popola_Form = True
        Catch ex As Exception
            VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
            Popola_Form = False
        End Try
    End Function
#End Region

#Region "Set_Errore"
    ''' <summary>
    ''' Used both to report a failure and, from the change handlers, to clear it. The error markers
    ''' are cleared only when a control is passed, and Clear removes every marker, not just this
    ''' control's.
    ''' </summary>
    Public Sub Set_Errore(ByVal Err As Boolean, Optional ByVal Mess_Err As String = "Errore generico.", Optional ByVal control As Control = Nothing)
        If Err Then
            If Not IsNothing(control) Then Me.ErrorProvider.SetError(control, "Immettere un valore corretto")
            Errore = True
            MsgBox("Errore durante la validazione del form:" & vbCr & Mess_Err, MsgBoxStyle.Exclamation, "Errore Inserimento")
            ' OK stays disabled until a change handler calls Set_Errore(False).
            Me.OK.Enabled = False
        Else
            If Not IsNothing(control) Then Me.ErrorProvider.Clear()
            Errore = False
            Me.OK.Enabled = True
        End If
    End Sub
#End Region

#Region "Valida_Form"
    Private Function Valida_Form() As Boolean
        Try

            ' Reset so each click starts clean. For example, with Nome and Comune both empty, only
            ' the Nome message appears.
            Errore = False

            If Not Errore AndAlso String.IsNullOrEmpty(Nome_SedeTextBox.Text) Then
                Nome_SedeTextBox.Focus()
                Set_Errore(True, "Nome Sede non inserito.", Nome_SedeTextBox)
            End If

            If Not Errore AndAlso String.IsNullOrEmpty(Indirizzo_SedeTextBox.Text) Then
                Indirizzo_SedeTextBox.Focus()
                Set_Errore(True, "Indirizzo Sede non inserito.", Indirizzo_SedeTextBox)
            End If

            If Not Errore AndAlso String.IsNullOrEmpty(Comune_SedeTextBox.Text) Then
                Comune_SedeTextBox.Focus()
                Set_Errore(True, "Comune Sede non inserito.", Comune_SedeTextBox)
            End If

            If Not Errore AndAlso Sigla_Provincia_SedeComboBox.SelectedIndex < 0 Then
                Sigla_Provincia_SedeComboBox.Focus()
                Set_Errore(True, "Provincia non selezionata.", Sigla_Provincia_SedeComboBox)
            End If

            Valida_Form = Not Errore
        Catch ex As Exception
            VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
            Valida_Form = False
        End Try
    End Function
#End Region

#Region "Popola_Row"
    Private Function popola_Row() As Boolean
        Try
            With Sede_Row
                .Nome_Sede = Nome_SedeTextBox.Text
                .Indirizzo_Sede = Indirizzo_SedeTextBox.Text
                .Comune_Sede = Comune_SedeTextBox.Text
                .Sigla_Provincia_Sede = CStr(Sigla_Provincia_SedeComboBox.SelectedValue)
            End With
            popola_Row = True
        Catch ex As Exception
            VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
            popola_Row = False
        End Try
    End Function
#End Region

#Region "Top_Form"
    Private Sub SchedaSede_Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call Imposta_Form()
        Call Popola_Form()

    End Sub
#End Region

#Region "Bottom_Form"
    Private Sub OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK.Click
        If Valida_Form() Then
            ' If copying fails, DialogResult is not set here.
            If popola_Row() Then Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            ' Setting None keeps the dialog open so the user can correct the field.
            Me.DialogResult = Windows.Forms.DialogResult.None
        End If
    End Sub
#End Region

#Region "Controlli Form"
    ''' <summary>
    ''' Editing any validated field clears the error state and re-enables OK.
    ''' </summary>
    Private Sub Nome_SedeTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nome_SedeTextBox.TextChanged
        Me.Set_Errore(False, , Nome_SedeTextBox)
    End Sub
    Private Sub Indirizzo_SedeTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Indirizzo_SedeTextBox.TextChanged
        Me.Set_Errore(False, , Indirizzo_SedeTextBox)
    End Sub
    Private Sub Comune_SedeTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Comune_SedeTextBox.TextChanged
        Me.Set_Errore(False, , Comune_SedeTextBox)
    End Sub
    Private Sub Sigla_Provincia_SedeComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sigla_Provincia_SedeComboBox.SelectedIndexChanged
        Me.Set_Errore(False, , Sigla_Provincia_SedeComboBox)
    End Sub
#End Region

#Region "Valida_Testo"
    Private Sub Valida_Testo(ByVal control As Control)

        ' Trimming first turns whitespace-only input into an empty string, which Valida_Form then
        ' rejects. Changing Text here also raises TextChanged, which clears the error state.
        control.Text = control.Text.Trim

        If Not String.IsNullOrEmpty(control.Text) Then
            ' Only non-empty text is passed to Formatta_Stringa.
            control.Text = VBNetUtility.Formatta_Stringa(control.Text, 1)
        End If

    End Sub
#End Region

#Region "Leave On Text Box"

    ''' <summary>
    ''' Each text box is normalised when focus leaves it. The province combo is not.
    ''' </summary>
    Private Sub Nome_SedeTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nome_SedeTextBox.Leave
        Call Valida_Testo(Nome_SedeTextBox)
    End Sub

    Private Sub Indirizzo_SedeTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Indirizzo_SedeTextBox.Leave
        Call Valida_Testo(Indirizzo_SedeTextBox)
    End Sub

    Private Sub Comune_SedeTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Comune_SedeTextBox.Leave
        Call Valida_Testo(Comune_SedeTextBox)
    End Sub
#End Region

End Class
