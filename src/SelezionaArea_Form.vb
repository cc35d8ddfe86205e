' Lets the user pick an area from a grid of areas and exposes its ID through Cod_Area. On load it
' fills a Data_Class, binds the grid, navigator and client combos to it, and keeps Current_BS
' pointing at the same areas binding source. The filters set by the check box and client combo
' change that source, so its CurrentChanged event refreshes the title label and enables OK only
' while rows remain.
Imports XpTaskBox

Public Class SelezionaArea_Form
    Dim objdata As Data_Class
    Friend WithEvents Current_BS As BindingSource
    Public Cod_Area As Integer
    '-------------------------------------
    Friend SchedaArea_Frm As SchedaArea_Form

    Private Function Imposta_Aree() As Boolean
        Try
            '2) Relazione Clienti/Aree()
            Cod_Cliente_AreaColumn.ValueMember = "ID_Cliente"
            Cod_Cliente_AreaColumn.DisplayMember = "Nome_Cliente"
            Cod_Cliente_AreaColumn.DataSource = objdata.DbBellanorDataSet.Tab_Clienti
            AreeDataGridView.DataSource = objdata.AreeBindingSource
            AreeBindingNavigator.BindingSource = objdata.AreeBindingSource

            '3) filtro per clienti
            Filtro_ClienteComboBox.ValueMember = "ID_Cliente"
            Filtro_ClienteComboBox.DisplayMember = "Nome_Cliente"
            Filtro_ClienteComboBox.DataSource = objdata.DbBellanorDataSet.Tab_Clienti

            Return True
        Catch ex As Exception
            ' On any binding error a message box is shown and False is returned.
            VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex)
            Return False
        End Try
    End Function

    Private Sub SelezionaArea_Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        objdata = New Data_Class
        objdata.Load_DataSet("")

        ' Assigning the WithEvents field hooks CurrentChanged, so filtering or navigating the
        ' areas source updates the label.
        Current_BS = objdata.AreeBindingSource


        Imposta_Aree()

        ' The check box raises CheckedChanged only when its state actually changes.
        Area_AttivitaCheckBox.Checked = True

        If Current_BS.Count > 0 Then
            Dim dataReg As DataRowView
            dataReg = Current_BS.Current
            Titolo_SchedaLabel.Text = "Area corrente: " & dataReg("Nome_Area")
            OK.Enabled = True
        Else
            Titolo_SchedaLabel.Text = "Area corrente: nessuna"
            OK.Enabled = False
        End If
    End Sub

    Private Sub Current_BS_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Current_BS.CurrentChanged
        If Current_BS.Count > 0 Then
            Dim dataReg As DataRowView
            dataReg = Current_BS.Current
            Titolo_SchedaLabel.Text = "Area corrente: " & dataReg("Nome_Area")
            OK.Enabled = True
        Else
            Titolo_SchedaLabel.Text = "Area corrente: nessuna"
            OK.Enabled = False
        End If
    End Sub
    Private Sub Area_AttivitaCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Area_AttivitaCheckBox.CheckedChanged
        ' Checked shows all areas and shrinks the task box; unchecked filters by the selected
        ' client and enlarges it.
        If Area_AttivitaCheckBox.Checked = True Then
            objdata.AreeBindingSource.Filter = ""
            ClientiXpTaskBox.Height = 75
        Else
            If Filtro_ClienteComboBox.SelectedIndex < 0 Then
                objdata.AreeBindingSource.Filter = ""
            Else
                ' For example, selected client ID 3 gives the filter "Cod_Cliente = 3", keeping
                ' only that client's areas.
                objdata.AreeBindingSource.Filter = "Cod_Cliente = " & Filtro_ClienteComboBox.SelectedValue
            End If
            ClientiXpTaskBox.Height = 130
        End If
    End Sub

    Private Sub Filtro_ClienteComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Filtro_ClienteComboBox.SelectedIndexChanged
        If Filtro_ClienteComboBox.SelectedIndex < 0 Then
            objdata.AreeBindingSource.Filter = ""
        Else
            objdata.AreeBindingSource.Filter = "Cod_Cliente = " & Filtro_ClienteComboBox.SelectedValue
        End If
    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        ' The chosen area's ID is read from the current grid row into the public Cod_Area field.
        Cod_Area = AreeDataGridView.CurrentRow.Cells("ID_AreaColumn").Value
    End Sub
End Class
