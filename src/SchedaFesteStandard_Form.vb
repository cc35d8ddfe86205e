''' <summary>
''' Shows a branch's standard holidays in a grid and adds a patron-saint holiday for that branch. On
''' load, objData loads the "FES2" data and the grid and navigator are bound to its
''' standard-holidays binding source. A new row is then built from the province of the branch
''' Cod_Sede and added to the table, and every grid row gets a full date from its day, month and
''' Anno. objData, Anno and Cod_Sede must be set before the form loads. OK closes the form with an
''' OK result only when validation passes.
''' </summary>
Public Class SchedaFesteStandard_Form

#Region "Dichiarazioni Variabili"

    Public Modality As String = String.Empty
    Public Festa_Standard_Row As DBBellanorDataSet.Tab_Feste_StandardRow

    Public objData As Data_Class
    Public Anno As Integer
    Public Cod_Sede As Integer

    Private Errore As Boolean

#End Region

#Region "Metodi"

    Private Function Imposta_Feste() As Boolean

        objData.Load_DataSet("FES2")

        Me.FestiviDataGridView.DataSource = objData.FesteStandardBindingSource
        Me.FestiviBindingNavigator.BindingSource = objData.FesteStandardBindingSource


    End Function

    Public Sub Set_FesteStandard(ByRef dg As DataGridView)
        Dim x As Integer
        For x = 0 To dg.RowCount - 1
            ' Builds the text day/month/Anno (day 6 and month 1 give "6/1/" & Anno), parses it
            ' with CDate under the current culture and writes it back as a short date string; an
            ' empty or invalid day or month makes CDate throw.
            dg.Rows(x).Cells("Data_FestaColumn").Value = CDate(dg.Rows(x).Cells("Giorno_FestaColumn").Value _
            & "/" & dg.Rows(x).Cells("Mese_FestaColumn").Value & "/" & Anno).ToShortDateString
        Next
    End Sub

#Region "Form"
    Private Function Imposta_Form() As Boolean

        Try

            Imposta_Feste()

            Imposta_Form = True

        Catch ex As Exception
            VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
            Return False
        End Try

    End Function

    Private Function Popola_Form() As Boolean

        Try

            ' The province is reached through the parent relation of the branch row, and its
            ' patron day and month become the new holiday's day and month.
            Dim Rowprovincia As DBBellanorDataSet.Tab_ProvinceRow = objData.Get_Row_Sedi(Cod_Sede).Tab_ProvinceRow

            Festa_Standard_Row = objData.New_Row_Feste_Standard()

            Festa_Standard_Row.Giorno_Festa = Rowprovincia.Giorno_Patrono
            Festa_Standard_Row.Mese_Festa = Rowprovincia.Mese_Patrono
            Festa_Standard_Row.Nome_Festa = "Patrono di " & Rowprovincia.Nome_Provincia

            objData.DbBellanorDataSet.Tab_Feste_Standard.AddTab_Feste_StandardRow(Festa_Standard_Row)

            ' Dates are filled after the add, so they are computed for every row the grid shows at
            ' this point.
            Set_FesteStandard(Me.FestiviDataGridView)

            Return True

        Catch ex As Exception
            VBNetUtility.Show_MessageBox("EXC", "SchedaFesteStandard_Form.vb", "Popola_Form", ex)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Imposta lo stato del form a seguito di un errore durante la validazione
    ''' del form o del singolo controllo. Disabilita il pulsante OK
    ''' </summary>
    Public Sub Set_Errore(ByVal Err As Boolean, Optional ByVal Mess_Err As String = "Errore generico.", Optional ByVal control As Control = Nothing)

        If Err Then

            If Not IsNothing(control) Then Me.ErrorProvider.SetError(control, "Immettere un valore corretto")

            Errore = True

            ' Chr(13) puts Mess_Err on its own line below the fixed heading.
            MsgBox("Errore durante la validazione del form:" & Chr(13) & Mess_Err, MsgBoxStyle.Exclamation, "Errore Inserimento")
            Me.OK.Enabled = False

        Else

            ' The error provider is cleared only when a control is passed, and Clear removes the
            ' errors from every control, not just that one.
            If Not IsNothing(control) Then Me.ErrorProvider.Clear()

            Errore = False
            Me.OK.Enabled = True

        End If

    End Sub

    Private Function Valida_Form() As Boolean

        Try

            Errore = False

            Valida_Form = Not Errore

        Catch ex As Exception
            VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
            Return False
        End Try

    End Function

    Private Function popola_Row() As Boolean

        Try
            Return True
        Catch ex As Exception
            VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
            Return False
        End Try

    End Function

#End Region

#End Region

#Region "Events"

#Region "Form"

    Private Sub SchedaSede_Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Binding must come first because Popola_Form reads the grid's rows; both return flags are
        ' ignored, since each method reports its own exceptions in a message box.
        Imposta_Form()
        Popola_Form()
    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        If Valida_Form() Then
            popola_Row()
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            ' A result of None keeps a modal dialog open so the user can correct the input.
            Me.DialogResult = Windows.Forms.DialogResult.None
        End If
    End Sub

#End Region

#End Region

End Class
