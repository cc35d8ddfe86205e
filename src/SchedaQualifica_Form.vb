''' <summary>
''' Edits one qualification row in a dialog. On load it builds a DataView over the qualifications
''' table, and Qualifica_Row sets the mode: Nothing gets a new row from objData (ADD), while an
''' existing row shows its name locked (UPD). Pressing OK validates the name, writes it into
''' Qualifica_Row and sets DialogResult to OK. objData must be assigned before the form loads. The
''' Errore field is set by Set_Errore and read by Valida_Form, and Set_Errore also enables or
''' disables the OK button.
''' </summary>
Public Class SchedaQualifica_Form
#Region "Variabili e Costanti"
    ''' <summary>
    ''' Popola_Form sets this to "ADD" or "UPD". Valida_Form skips the duplicate check only for
    ''' "UPD".
    ''' </summary>
    Public Modality As String = String.Empty

    Public Qualifica_Row As DBBellanorDataSet.Tab_QualificheRow
    Public objData As Data_Class

    Dim View_Qualifiche As DataView
    Dim Errore As Boolean

#End Region
#Region "Form"
    Private Function Imposta_Form() As Boolean

        ' Valida_Form uses this view only for duplicate lookups, and the RowFilter it sets stays
        ' on the view afterwards.
        View_Qualifiche = New System.Data.DataView(objData.DbBellanorDataSet.Tab_Qualifiche)

    End Function

    Private Function Popola_Form() As Boolean

        Try
            If IsNothing(Qualifica_Row) Then
                Modality = "ADD"

                ' The new row is kept in Qualifica_Row so popola_Row can fill it when OK is
                ' pressed.
                Qualifica_Row = objData.New_Row_Qualifiche()
            Else
                Modality = "UPD"

                Nome_QualificaTextBox.Text = Qualifica_Row.Nome_Qualifica

                ' The name is locked because update mode skips the duplicate-name check in
                ' Valida_Form.
                Nome_QualificaTextBox.ReadOnly = True

                Return True
            End If

        Catch ex As Exception
            VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
            Return False
        End Try
    End Function

    Public Sub Set_Errore(ByVal Err As Boolean, Optional ByVal Mess_Err As String = "Errore generico.", Optional ByVal control As Control = Nothing)

        If Err Then
            If Not IsNothing(control) Then
                ErrorProvider.SetError(control, "Immettere un valore corretto")
            End If

            Errore = True
            MsgBox("Errore durante la validazione del form:" & vbCr & Mess_Err, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Errore Inserimento")
            ' OK stays disabled until TextChanged calls Set_Errore with False, which enables it
            ' again.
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
            ' Reset first so the result depends only on this run's checks.
            Errore = False

            If Not Errore AndAlso String.IsNullOrEmpty(Nome_QualificaTextBox.Text) Then
                Nome_QualificaTextBox.Focus()
                Set_Errore(True, "Nome qualifica non inserito.", Nome_QualificaTextBox)

            End If

            If Not Errore And Modality <> "UPD" Then
                ' Single quotes are doubled for filter syntax, so Capo d'area becomes 'Capo
                ' d''area'. Any matching row means the name already exists.
                View_Qualifiche.RowFilter = "Nome_Qualifica = '" & Replace(Nome_QualificaTextBox.Text, "'", "''") & "'"
                If View_Qualifiche.Count > 0 Then
                    Nome_QualificaTextBox.Focus()
                    Set_Errore(True, "Nome Qualifica già censito.", Nome_QualificaTextBox)

                End If
            End If

            Return Not Errore

        Catch ex As Exception
            VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
            Return False
        End Try

    End Function

#End Region
#Region "Metodi"
    Private Function popola_Row() As Boolean

        Try
            With Qualifica_Row
                .Nome_Qualifica = Nome_QualificaTextBox.Text
            End With

            Return True
        Catch ex As Exception
            VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
            Return False
        End Try

    End Function
#End Region

#Region "Eventi"
    Private Sub SchedaQualifica_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Imposta_Form()
        Popola_Form()

    End Sub
    Private Sub OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK.Click

        If Valida_Form() Then
            ' If writing the row fails, DialogResult is left unchanged.
            If popola_Row() Then Me.DialogResult = Windows.Forms.DialogResult.OK

        Else
            ' None keeps the dialog open so the user can correct the input.
            Me.DialogResult = Windows.Forms.DialogResult.None
        End If
    End Sub
    Private Sub Nome_QualificaTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nome_QualificaTextBox.TextChanged
        Set_Errore(False, "Errore generico.", Nome_QualificaTextBox)

    End Sub

    Private Sub Valida_Testo(ByVal control As Control)
        ' Trimming when the box loses focus turns a whitespace-only name into an empty one, which
        ' Valida_Form then rejects.
        control.Text = control.Text.Trim()
        If Not String.IsNullOrEmpty(control.Text) Then
            control.Text = VBNetUtility.Formatta_Stringa(control.Text, 1)
        End If

    End Sub
    Private Sub Nome_QualificaTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nome_QualificaTextBox.Leave
        Valida_Testo(Nome_QualificaTextBox)

    End Sub
#End Region

End Class
