Imports Bellanor

''' <summary>
''' Checks rules that need no window: how the Italian culture reads and writes times and dates, and
''' how the per-tab filter narrows a bound list. Imposta_Cultura is called in each test because this
''' class does not inherit Prova_Base.
''' </summary>
Public Class RegoleTests

    ''' <summary>
    ''' After Imposta_Cultura, a dot separates hours from minutes and dates are read day first. So
    ''' "01/12/2026" is 1 December. Minutes become hours and two-digit minutes: 135 gives "2.15" and
    ''' 65 gives "1.05".
    ''' </summary>
    <Fact>
    Public Sub The_Italian_settings_read_times_typed_with_a_dot_and_dates_day_first()
        Bellanor.My.MyApplication.Imposta_Cultura()
        Assert.Equal(New TimeSpan(8, 30, 0), CDate("8.30").TimeOfDay)
        Assert.Equal("08.30", CDate("8.30").ToShortTimeString())
        Assert.Equal(New Date(2026, 12, 1), CDate("01/12/2026"))
        Assert.Equal("2.15", VBNetUtility.Get_Time_From_Minuti(135))
        Assert.Equal("1.05", VBNetUtility.Get_Time_From_Minuti(65))
    End Sub

    <Fact>
    Public Sub Filtro_joins_the_criteria_of_a_tab_and_Reset_keeps_the_site()
        Bellanor.My.MyApplication.Imposta_Cultura()
        Dim festivi As New DataTable()
        festivi.Columns.Add("Data_Festivo", GetType(Date))
        festivi.Columns.Add("Cod_Sede_Festivo", GetType(Integer))
        festivi.Rows.Add(New Date(2026, 12, 25), 1)
        festivi.Rows.Add(New Date(2026, 12, 25), 2)
        festivi.Rows.Add(New Date(2025, 12, 25), 1)
        Dim elenco As New BindingSource(festivi, "")
        Dim filtro As New Filtro_Class()
        ' Of the three rows, only the 2026 row of site 1 passes both criteria. After Reset_Filtro
        ' the two site-1 rows come back, which shows that the site was kept and the year dropped.
        filtro.Set_Cod_Sede("FES", 1)
        filtro.Set_Anno("FES", 2026)
        filtro.Set_Filtro("FES", elenco)
        Assert.Equal(1, elenco.Count)
        filtro.Reset_Filtro("FES")
        filtro.Set_Filtro("FES", elenco)
        Assert.Equal(2, elenco.Count)
        ' An unknown tab leaves the list as it is.
        filtro.Set_Filtro("ARE", elenco)
        Assert.Equal(2, elenco.Count)
    End Sub
End Class
