Imports Bellanor

Public Class Data_ClassTests
    Inherits Programma

    <Fact>
    Public Sub Load_DataSet_fills_the_tables_of_a_code_from_the_file()
        Dim objData As New Data_Class()
        ' SED1 fills users and offices. The admin's working hours read back as hour 8, and
        ' Tab_Lavori holds no rows after this load.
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
        ' Add_Row_Clienti writes at once: a second Data_Class reads the row back by the key the
        ' add left on it.
        Assert.True(objData.Add_Row_Clienti(cliente))
        Dim id As Integer = cliente.ID_Cliente

        Dim riletto As New Data_Class()
        riletto.Load_DataSet("CLI1")
        Assert.Equal("Acme S.p.A.", riletto.Get_Row_Clienti(id).Nome_Cliente)

        ' An edit saved through one object is seen after the other object reloads. The delete
        ' works the same way, after which Get_Row_Clienti returns Nothing for that key.
        riletto.Get_Row_Clienti(id).Nome_Cliente = "Acme"
        Assert.True(riletto.Update_Row_Clienti(riletto.Get_Row_Clienti(id)))
        objData.Load_DataSet("CLI1")
        Assert.Equal("Acme", objData.Get_Row_Clienti(id).Nome_Cliente)

        Assert.True(objData.Delete_Row_Clienti(objData.Get_Row_Clienti(id)))
        riletto.Load_DataSet("CLI1")
        Assert.Null(riletto.Get_Row_Clienti(id))
    End Sub
    <Fact>
    Public Sub The_month_fill_of_attendance_returns_only_that_users_month_in_day_order()
        Dim dati As New Data_Class()
        dati.Load_DataSet("PRE3")
        ' A year of attendance is made for users 1 and 2, so the month load below has another
        ' user's rows to leave out.
        Assert.True(dati.Nuovo_Anno_Presenze(1, 2024))
        Assert.True(dati.Nuovo_Anno_Presenze(2, 2024))
        ' The month fill depends on User_ID, Month_Presenze and Year_Presenze, so they are set
        ' before Load_DataSet("PRE2").
        Dim mese As New Data_Class() With {.User_ID = 2, .Month_Presenze = 2, .Year_Presenze = 2024}
        Assert.True(mese.Load_DataSet("PRE2"))
        Dim giorni = mese.DbBellanorDataSet.Tab_Presenze.Cast(Of DBBellanorDataSet.Tab_PresenzeRow)().ToList()
        ' 2024 is a leap year, so the second month has 29 rows, days 1 to 29 in order.
        Assert.Equal(29, giorni.Count)
        Assert.All(giorni, Sub(g) Assert.Equal(2, g.Cod_Utente))
        Assert.Equal(Enumerable.Range(1, 29), giorni.Select(Function(g) g.Data_Presenza.Day))
    End Sub

    <Fact>
    Public Sub Work_entries_added_in_memory_are_saved_together_each_with_the_key_of_the_database()
        Dim dati As New Data_Class()
        dati.Load_DataSet("LAV1")
        ' Each call adds a row to the table in memory only; nothing reaches the file until
        ' Save_Tab_Lavori.
        Dim Nuovo As Func(Of String, DBBellanorDataSet.Tab_LavoriRow) = Function(nome)
                                                                          Dim r = dati.New_Row_Lavori()
                                                                          r.Nome_Lavoro = nome : r.Cod_Utente = 1 : r.Cod_Attivita = 1
                                                                          r.Data_Lavoro = Now.Date : r.Tempo_Lavoro = CDate("1.00")
                                                                          dati.Add_Row_Lavori(r)
                                                                          Return r
                                                                      End Function
        ' The database has handed out keys 1 and 2 and entry 2 is gone: the next keys it gives are
        ' 3 and 4, while the table in memory numbers its new rows from 2.
        Nuovo("Prova")
        ' The first save gives keys 1 and 2. Deleting the second and saving again leaves only key
        ' 1 on the file.
        Dim secondo = Nuovo("Prova")
        Assert.True(dati.Save_Tab_Lavori())
        Assert.True(dati.Delete_Row_Lavori(secondo))
        Assert.True(dati.Save_Tab_Lavori())
        ' A fresh object loads only key 1, so its new rows are numbered in memory from there, not
        ' from the database's counter.
        dati = New Data_Class()
        dati.Load_DataSet("LAV1")
        Dim nuovi = {Nuovo("Analisi"), Nuovo("Sviluppo")}
        Assert.True(dati.Save_Tab_Lavori())
        ' After saving, each row holds the key the database gave it, and the reload finds Sviluppo
        ' under 4.
        Assert.Equal({3, 4}, nuovi.Select(Function(r) r.ID_Lavoro))
        dati.Load_DataSet("LAV1")
        Assert.Equal("Sviluppo", dati.Get_Row_Lavori(4).Nome_Lavoro)
    End Sub

End Class
