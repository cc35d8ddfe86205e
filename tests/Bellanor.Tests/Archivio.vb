Imports Bellanor

''' <summary>Rows a test enters before the program starts, saved as the program's sheets save them.</summary>
Public Module Archivio

    ''' <summary>
    ''' Each call opens its own Data_Class and adds a client, then an area tied to it. The area's
    ''' Cod_Cliente is read from ID_Cliente after Add_Row_Clienti, so the add must have given the
    ''' new row its key. The area's key is returned for Nuova_Attivita and the area filters.
    ''' </summary>
    Public Function Nuova_Area(ByVal sigla As String, ByVal cliente As String) As Integer
        Dim dati As New Data_Class()
        dati.Load_DataSet("ARE1")
        Dim riga_cliente = dati.New_Row_Clienti()
        riga_cliente.Sigla_Cliente = cliente : riga_cliente.Nome_Cliente = cliente & " S.p.A."
        Assert.True(dati.Add_Row_Clienti(riga_cliente))
        Dim area = dati.New_Row_Aree()
        area.Sigla_Area = sigla : area.Nome_Area = "Area " & sigla : area.Cod_Cliente = riga_cliente.ID_Cliente
        Assert.True(dati.Add_Row_Aree(area))
        Return area.ID_Area
    End Function

    Public Function Nuova_Attivita(ByVal nome As String, Optional ByVal area As Integer = 0, Optional ByVal stato As String = "In Corso", Optional ByVal data As Date = Nothing, Optional ByVal descrizione As String = Nothing) As Integer
        Dim dati As New Data_Class()
        dati.Load_DataSet("ATT1")
        Dim riga = dati.New_Row_Attivita()
        riga.Nome_Attivita = nome
        ' A date left out arrives as Nothing, the Date default, so the activity is dated today
        ' instead.
        riga.Data_Attivita = If(data = Nothing, Now.Date, data)
        riga.Stato_Attivita = stato
        riga.Accetta_Attivita = True
        riga.Ngg_Stimati_Attivita = 30
        ' An area of 0 or less leaves Cod_Area unset.
        If area > 0 Then riga.Cod_Area = area
        If descrizione IsNot Nothing Then riga.Descrizione_Attivita = descrizione
        Assert.True(dati.Add_Row_Attivita(riga))
        Return riga.ID_Attivita
    End Function

    Public Function Nuovo_Utente(ByVal username As String, ByVal nome As String, ByVal cognome As String, Optional ByVal autorizzazione As Integer = 2) As Integer
        Dim dati As New Data_Class()
        dati.Load_DataSet("UTE1")
        Dim utente = dati.New_Row_Utenti()
        ' The password is the username, so a test can log in with Avvia(username, username).
        utente.Username_Utente = username : utente.Password_Utente = username : utente.Nome_Utente = nome : utente.Cognome_Utente = cognome
        utente.Matricola_Utente = 2 : utente.Cod_Sede_Utente = 1 : utente.Cod_Qualifica_Utente = 1 : utente.Cod_Autorizzazione_Utente = autorizzazione
        utente.Ore_Lavorative_Utente = CDate("8.00")
        Assert.True(dati.Add_Row_Utenti(utente))
        Return utente.ID_Utente
    End Function

    ''' <summary>One work entry a day of November 2026, of the time given, for each user.</summary>
    Public Sub Nuovi_Lavori(ByVal attivita As Integer, ByVal giorni As Integer, ByVal tempo As String, ByVal ParamArray utenti() As Integer)
        Dim dati As New Data_Class()
        dati.Load_DataSet("LAV1")
        For Each id As Integer In utenti
            ' Days count from 1. A giorni above 30 makes the Date constructor throw, and 0 adds no
            ' rows but still saves.
            For giorno As Integer = 1 To giorni
                Dim lavoro = dati.New_Row_Lavori()
                lavoro.Cod_Utente = id : lavoro.Cod_Attivita = attivita : lavoro.Data_Lavoro = New Date(2026, 11, giorno)
                lavoro.Nome_Lavoro = "Lavoro " & giorno : lavoro.Descrizione_Lavoro = "Sviluppo" : lavoro.Tempo_Lavoro = CDate(tempo)
                ' Rows are only added in memory here; the single Save_Tab_Lavori below writes them
                ' all, and only its result is asserted.
                dati.Add_Row_Lavori(lavoro)
            Next
        Next
        Assert.True(dati.Save_Tab_Lavori())
    End Sub
End Module
