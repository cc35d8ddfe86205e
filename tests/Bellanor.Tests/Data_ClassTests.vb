Imports Bellanor

Public Class Data_ClassTests
    Inherits Prova_Base

    <Fact>
    Public Sub Load_DataSet_fills_the_tables_of_a_code_from_the_file()
        Dim objData As New Data_Class()
        Assert.True(objData.Load_DataSet("SED1"))
        Assert.Equal("admin", objData.Get_Row_Utenti(1).Username_Utente)
        Assert.Equal(8, objData.Get_Row_Utenti(1).Ore_Lavorative_Utente.Hour)
        Assert.Equal("TO", objData.Get_Row_Sedi(1).Sigla_Provincia_Sede)
        Assert.Equal(0, objData.DbBellanorDataSet.Tab_Lavori.Count)
    End Sub

    <Fact>
    Public Sub Add_Update_Delete_reach_the_file_and_the_new_row_carries_its_ID()
        Dim objData As New Data_Class()
        objData.Load_DataSet("CLI1")
        Dim cliente = objData.New_Row_Clienti()
        cliente.Sigla_Cliente = "ACME"
        cliente.Nome_Cliente = "Acme S.p.A."
        Assert.True(objData.Add_Row_Clienti(cliente))
        Dim id As Integer = cliente.ID_Cliente

        Dim riletto As New Data_Class()
        riletto.Load_DataSet("CLI1")
        Assert.Equal("Acme S.p.A.", riletto.Get_Row_Clienti(id).Nome_Cliente)

        riletto.Get_Row_Clienti(id).Nome_Cliente = "Acme"
        Assert.True(riletto.Update_Row_Clienti(riletto.Get_Row_Clienti(id)))
        objData.Load_DataSet("CLI1")
        Assert.Equal("Acme", objData.Get_Row_Clienti(id).Nome_Cliente)

        Assert.True(objData.Delete_Row_Clienti(objData.Get_Row_Clienti(id)))
        riletto.Load_DataSet("CLI1")
        Assert.Null(riletto.Get_Row_Clienti(id))
    End Sub
End Class
