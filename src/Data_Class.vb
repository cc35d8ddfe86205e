''' <summary>
''' Keeps one typed DataSet for the whole database, with a TableAdapter to fill and save each table
''' and a BindingSource per table or relation for forms to bind to. The constructor creates the
''' adapters and sources, turns on ClearBeforeFill for the adapters it lists, and then calls
''' Imposta_BindingSource so the sources are wired before any data arrives. Load_DataSet fills the
''' tables named by a screen code, reading Tab_Presenze only for User_ID within the month given by
''' Month_Presenze and Year_Presenze. For each table, Get_Row finds a loaded row by key and New_Row
''' makes a detached row, while Add, Update and Delete change the local row and then mostly write it
''' at once through Save_Row, which first commits the edit pending in that table's BindingSource.
''' Each method catches its own exceptions, shows a message, and returns False or Nothing instead of
''' throwing.
''' </summary>
Public Class Data_Class
    ''' <summary>
    ''' Filters the per-user fills in Load_DataSet: Tab_Presenze and My_Tab_Presenze_Utente are
    ''' queried with this value as the user parameter. It starts at 0 and nothing in this class sets
    ''' it, so callers assign it before any load that reads those tables.
    ''' </summary>
    Public User_ID As Integer = 0
    Public Data_Lavoro As Date?
    Public Data_Presenza As Date?
    ''' <summary>
    ''' Month and year of the Tab_Presenze range used by Load_DataSet. Both are read from the clock
    ''' once, when the instance is created, and are not changed by this class afterwards.
    ''' Month_Presenze must stay within 1 to 12, because DateTime.DaysInMonth throws for any other
    ''' month, which makes the load show a message and return False.
    ''' </summary>
    Public Month_Presenze As Integer = Now.Month
    Public Year_Presenze As Integer = Now.Year
    ''' <summary>
    ''' Private first and last day of the Tab_Presenze range. Load_DataSet rebuilds both from
    ''' Month_Presenze and Year_Presenze right before each Tab_Presenze fill, so a value from an
    ''' earlier call never carries over.
    ''' </summary>
    Dim Data_Presenza_Da As Date
    Dim Data_Presenza_A As Date

    ''' <summary>
    ''' The one DataSet that every adapter fills and every top-level BindingSource reads. Because of
    ''' this, a change made through a bound form is already in the rows that the Get_Row and Save
    ''' methods here work on. Friend access lets other code in the assembly bind to these members
    ''' directly.
    ''' </summary>
    Friend WithEvents DbBellanorDataSet As DBBellanorDataSet
    ''' <summary>
    ''' One adapter per table. Fill loads query results into the matching DataTable of
    ''' DbBellanorDataSet, and Update sends that table's pending inserts, updates and deletes to the
    ''' database.
    ''' </summary>
    Friend WithEvents Tab_AreeTableAdapter As Bellanor.DBBellanorDataSetTableAdapters.Tab_AreeTableAdapter
    Friend WithEvents Tab_AttivitaTableAdapter As Bellanor.DBBellanorDataSetTableAdapters.Tab_AttivitaTableAdapter
    Friend WithEvents Tab_AutorizzazioniTableAdapter As Bellanor.DBBellanorDataSetTableAdapters.Tab_AutorizzazioniTableAdapter
    Friend WithEvents Tab_ClientiTableAdapter As Bellanor.DBBellanorDataSetTableAdapters.Tab_ClientiTableAdapter
    Friend WithEvents Tab_ContattiTableAdapter As Bellanor.DBBellanorDataSetTableAdapters.Tab_ContattiTableAdapter
    Friend WithEvents Tab_FestiviTableAdapter As Bellanor.DBBellanorDataSetTableAdapters.Tab_FestiviTableAdapter
    Friend WithEvents Tab_LavoriTableAdapter As Bellanor.DBBellanorDataSetTableAdapters.Tab_LavoriTableAdapter
    Friend WithEvents Tab_SediTableAdapter As Bellanor.DBBellanorDataSetTableAdapters.Tab_SediTableAdapter
    Friend WithEvents Tab_UtentiTableAdapter As Bellanor.DBBellanorDataSetTableAdapters.Tab_UtentiTableAdapter
    Friend WithEvents Tab_ProvinceTableAdapter As Bellanor.DBBellanorDataSetTableAdapters.Tab_ProvinceTableAdapter
    Friend WithEvents Tab_QualificheTableAdapter As Bellanor.DBBellanorDataSetTableAdapters.Tab_QualificheTableAdapter
    Friend WithEvents My_Tab_Presenze_UtenteTableAdapter As Bellanor.DBBellanorDataSetTableAdapters.My_Tab_Presenze_UtenteTableAdapter
    Friend WithEvents Tab_PresenzeTableAdapter As Bellanor.DBBellanorDataSetTableAdapters.Tab_PresenzeTableAdapter
    Friend WithEvents Tab_Feste_StandardTableAdapter As Bellanor.DBBellanorDataSetTableAdapters.Tab_Feste_StandardTableAdapter
    ''' <summary>
    ''' These sources are bound to whole tables in Imposta_BindingSource. The Add methods move them
    ''' to the new row, and the Save methods call their EndEdit before writing.
    ''' </summary>
    Friend WithEvents AreeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AttivitaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AutorizzazioniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ContattiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FestiviBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LavoriBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SediBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UtentiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProvinceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QualificheBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PresenzeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LavoriAttivitaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LavoriPresenzeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FesteStandardBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AreeClienteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UtentiSedeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LavoriUtenteBindingSource As System.Windows.Forms.BindingSource

#Region "CARICAMENTO DATI - DB --> CLASS"
    ''' <summary>
    ''' Each BindingSource is bound to a table of the single DbBellanorDataSet, so forms bound to
    ''' these sources see and edit the rows held by this instance.
    ''' </summary>
    Public Sub Imposta_BindingSource()
        ' All bindings share one Try, so a failure on any line skips every binding after it. Those
        ' later sources are then left without a DataSource and show nothing.
        Try
            AreeBindingSource.DataMember = DbBellanorDataSet.Tab_Aree.TableName
            AreeBindingSource.DataSource = DbBellanorDataSet
            AttivitaBindingSource.DataMember = DbBellanorDataSet.Tab_Attivita.TableName
            AttivitaBindingSource.DataSource = DbBellanorDataSet
            AutorizzazioniBindingSource.DataMember = DbBellanorDataSet.Tab_Autorizzazioni.TableName
            AutorizzazioniBindingSource.DataSource = DbBellanorDataSet
            ClientiBindingSource.DataMember = DbBellanorDataSet.Tab_Clienti.TableName
            ClientiBindingSource.DataSource = DbBellanorDataSet
            ContattiBindingSource.DataMember = DbBellanorDataSet.Tab_Contatti.TableName
            ContattiBindingSource.DataSource = DbBellanorDataSet
            FestiviBindingSource.DataMember = DbBellanorDataSet.Tab_Festivi.TableName
            FestiviBindingSource.DataSource = DbBellanorDataSet
            LavoriBindingSource.DataMember = DbBellanorDataSet.Tab_Lavori.TableName
            LavoriBindingSource.DataSource = DbBellanorDataSet
            SediBindingSource.DataMember = DbBellanorDataSet.Tab_Sedi.TableName
            SediBindingSource.DataSource = DbBellanorDataSet
            UtentiBindingSource.DataMember = DbBellanorDataSet.Tab_Utenti.TableName
            UtentiBindingSource.DataSource = DbBellanorDataSet
            ProvinceBindingSource.DataMember = DbBellanorDataSet.Tab_Province.TableName
            ProvinceBindingSource.DataSource = DbBellanorDataSet
            QualificheBindingSource.DataMember = DbBellanorDataSet.Tab_Qualifiche.TableName
            QualificheBindingSource.DataSource = DbBellanorDataSet
            PresenzeBindingSource.DataMember = DbBellanorDataSet.Tab_Presenze.TableName
            PresenzeBindingSource.DataSource = DbBellanorDataSet
            ' Each child source takes a relation name as DataMember and the parent BindingSource
            ' as DataSource. Its list then holds only the rows related to the parent's current row
            ' and follows the parent as it moves. Each name must match a relation defined in
            ' DBBellanorDataSet; an unknown name throws and is caught below. Each parent source is
            ' bound above before its child.
            LavoriAttivitaBindingSource.DataMember = "Tab_AttivitaTab_Lavori"
            LavoriAttivitaBindingSource.DataSource = AttivitaBindingSource
            LavoriPresenzeBindingSource.DataMember = "Tab_PresenzeTab_Lavori"
            LavoriPresenzeBindingSource.DataSource = PresenzeBindingSource
            ' This source is bound to its table, not through a relation, so its list holds every
            ' loaded Tab_Feste_Standard row whatever the other sources point at.
            FesteStandardBindingSource.DataMember = DbBellanorDataSet.Tab_Feste_Standard.TableName
            FesteStandardBindingSource.DataSource = DbBellanorDataSet
            AreeClienteBindingSource.DataMember = "Tab_ClientiTab_Aree"
            AreeClienteBindingSource.DataSource = ClientiBindingSource
            UtentiSedeBindingSource.DataMember = "Tab_SediTab_Utenti"
            UtentiSedeBindingSource.DataSource = SediBindingSource
            LavoriUtenteBindingSource.DataMember = "Tab_UtentiTab_Lavori"
            LavoriUtenteBindingSource.DataSource = UtentiBindingSource
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Imposta_BindingSource", ex) : End Try
    End Sub

    ''' <summary>
    ''' Creates the DataSet, adapters and sources, and then binds the sources. No data is loaded
    ''' here, so callers run Load_DataSet before they read rows or call Get_Row.
    ''' </summary>
    Public Sub New()
        ' If any creation below throws, the message is shown and the rest of this block is
        ' skipped. Imposta_BindingSource still runs afterwards, and its own handler reports
        ' whatever fails on a member left unset.
        Try
            DbBellanorDataSet = New DBBellanorDataSet
            Tab_AreeTableAdapter = New Bellanor.DBBellanorDataSetTableAdapters.Tab_AreeTableAdapter
            Tab_AttivitaTableAdapter = New Bellanor.DBBellanorDataSetTableAdapters.Tab_AttivitaTableAdapter
            Tab_AutorizzazioniTableAdapter = New Bellanor.DBBellanorDataSetTableAdapters.Tab_AutorizzazioniTableAdapter
            Tab_ClientiTableAdapter = New Bellanor.DBBellanorDataSetTableAdapters.Tab_ClientiTableAdapter
            Tab_ContattiTableAdapter = New Bellanor.DBBellanorDataSetTableAdapters.Tab_ContattiTableAdapter
            Tab_FestiviTableAdapter = New Bellanor.DBBellanorDataSetTableAdapters.Tab_FestiviTableAdapter
            Tab_LavoriTableAdapter = New Bellanor.DBBellanorDataSetTableAdapters.Tab_LavoriTableAdapter
            Tab_SediTableAdapter = New Bellanor.DBBellanorDataSetTableAdapters.Tab_SediTableAdapter
            Tab_UtentiTableAdapter = New Bellanor.DBBellanorDataSetTableAdapters.Tab_UtentiTableAdapter
            Tab_ProvinceTableAdapter = New Bellanor.DBBellanorDataSetTableAdapters.Tab_ProvinceTableAdapter
            Tab_QualificheTableAdapter = New Bellanor.DBBellanorDataSetTableAdapters.Tab_QualificheTableAdapter
            My_Tab_Presenze_UtenteTableAdapter = New Bellanor.DBBellanorDataSetTableAdapters.My_Tab_Presenze_UtenteTableAdapter
            Tab_PresenzeTableAdapter = New Bellanor.DBBellanorDataSetTableAdapters.Tab_PresenzeTableAdapter
            Tab_Feste_StandardTableAdapter = New Bellanor.DBBellanorDataSetTableAdapters.Tab_Feste_StandardTableAdapter
            AreeBindingSource = New System.Windows.Forms.BindingSource
            AttivitaBindingSource = New System.Windows.Forms.BindingSource
            AutorizzazioniBindingSource = New System.Windows.Forms.BindingSource
            ClientiBindingSource = New System.Windows.Forms.BindingSource
            ContattiBindingSource = New System.Windows.Forms.BindingSource
            FestiviBindingSource = New System.Windows.Forms.BindingSource
            LavoriBindingSource = New System.Windows.Forms.BindingSource
            SediBindingSource = New System.Windows.Forms.BindingSource
            UtentiBindingSource = New System.Windows.Forms.BindingSource
            ProvinceBindingSource = New System.Windows.Forms.BindingSource
            QualificheBindingSource = New System.Windows.Forms.BindingSource
            PresenzeBindingSource = New System.Windows.Forms.BindingSource
            LavoriAttivitaBindingSource = New System.Windows.Forms.BindingSource
            LavoriPresenzeBindingSource = New System.Windows.Forms.BindingSource
            FesteStandardBindingSource = New System.Windows.Forms.BindingSource
            AreeClienteBindingSource = New System.Windows.Forms.BindingSource
            UtentiSedeBindingSource = New System.Windows.Forms.BindingSource
            LavoriUtenteBindingSource = New System.Windows.Forms.BindingSource
            ' DataSetName and IncludeSchema only shape how the DataSet is named and written when
            ' it is serialized. They play no part in filling or saving.
            DbBellanorDataSet.DataSetName = "DBBellanorDataSet"
            DbBellanorDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            ' With ClearBeforeFill on, each Fill first empties its table. A second Load_DataSet
            ' therefore replaces the table's rows instead of merging the new result into the rows
            ' already held, and rows the query no longer returns are dropped.
            Tab_AreeTableAdapter.ClearBeforeFill = True
            Tab_AttivitaTableAdapter.ClearBeforeFill = True
            Tab_AutorizzazioniTableAdapter.ClearBeforeFill = True
            Tab_ClientiTableAdapter.ClearBeforeFill = True
            Tab_ContattiTableAdapter.ClearBeforeFill = True
            Tab_FestiviTableAdapter.ClearBeforeFill = True
            Tab_LavoriTableAdapter.ClearBeforeFill = True
            Tab_SediTableAdapter.ClearBeforeFill = True
            Tab_ProvinceTableAdapter.ClearBeforeFill = True
            Tab_QualificheTableAdapter.ClearBeforeFill = True
            My_Tab_Presenze_UtenteTableAdapter.ClearBeforeFill = True
            Tab_PresenzeTableAdapter.ClearBeforeFill = True
            Tab_Feste_StandardTableAdapter.ClearBeforeFill = True
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "New", ex) : End Try
        ' Placed after the Try so the sources are bound even when a setting above failed. Binding
        ' is the only setup the sources get, so this call must come after they are created.
        Imposta_BindingSource()
    End Sub

    ''' <summary>
    ''' Fills the tables that one screen needs, chosen by a code. An empty or unlisted code falls to
    ''' Case Else and fills the full set of tables. It returns True once the fills of the chosen
    ''' case finish. The first failing fill shows a message and returns False; tables filled before
    ''' it stay loaded and the rest keep their earlier contents. Tables a case does not name also
    ''' keep whatever an earlier call put in them.
    ''' </summary>
    Public Function Load_DataSet(Optional ByVal scheda As String = "") As Boolean
        Try
            ' Codes are matched as exact strings. Codes that differ only in the last digit may run
            ' the same fills, as LAV1 and LAV2 do, or different ones: ATT1 fills four tables while
            ' ATT2 fills only Tab_Attivita.
            Select Case scheda
                Case "LAV1"
                    Tab_UtentiTableAdapter.Fill(DbBellanorDataSet.Tab_Utenti)
                    Tab_AttivitaTableAdapter.Fill(DbBellanorDataSet.Tab_Attivita)
                    Tab_LavoriTableAdapter.Fill(DbBellanorDataSet.Tab_Lavori)
                Case "LAV2"
                    Tab_UtentiTableAdapter.Fill(DbBellanorDataSet.Tab_Utenti)
                    Tab_AttivitaTableAdapter.Fill(DbBellanorDataSet.Tab_Attivita)
                    Tab_LavoriTableAdapter.Fill(DbBellanorDataSet.Tab_Lavori)
                Case "ATT1"
                    Tab_LavoriTableAdapter.Fill(DbBellanorDataSet.Tab_Lavori)
                    Tab_ClientiTableAdapter.Fill(DbBellanorDataSet.Tab_Clienti)
                    Tab_AreeTableAdapter.Fill(DbBellanorDataSet.Tab_Aree)
                    Tab_AttivitaTableAdapter.Fill(DbBellanorDataSet.Tab_Attivita)
                Case "ATT2"
                    Tab_AttivitaTableAdapter.Fill(DbBellanorDataSet.Tab_Attivita)
                Case "CLI1"
                    Tab_AreeTableAdapter.Fill(DbBellanorDataSet.Tab_Aree)
                    Tab_ClientiTableAdapter.Fill(DbBellanorDataSet.Tab_Clienti)
                Case "CLI2"
                    Tab_ClientiTableAdapter.Fill(DbBellanorDataSet.Tab_Clienti)
                Case "ARE1"
                    Tab_ClientiTableAdapter.Fill(DbBellanorDataSet.Tab_Clienti)
                    Tab_AreeTableAdapter.Fill(DbBellanorDataSet.Tab_Aree)
                Case "ARE2"
                    Tab_AreeTableAdapter.Fill(DbBellanorDataSet.Tab_Aree)
                ' SED1 loads Qualifiche, Autorizzazioni, Utenti and Province before Sedi. Together
                ' with Sedi, Utenti gives UtentiSedeBindingSource rows to show for the current
                ' Sedi row.
                Case "SED1"
                    Tab_QualificheTableAdapter.Fill(DbBellanorDataSet.Tab_Qualifiche)
                    Tab_AutorizzazioniTableAdapter.Fill(DbBellanorDataSet.Tab_Autorizzazioni)
                    Tab_UtentiTableAdapter.Fill(DbBellanorDataSet.Tab_Utenti)
                    Tab_ProvinceTableAdapter.Fill(DbBellanorDataSet.Tab_Province)
                    Tab_SediTableAdapter.Fill(DbBellanorDataSet.Tab_Sedi)
                Case "SED2"
                    Tab_SediTableAdapter.Fill(DbBellanorDataSet.Tab_Sedi)
                Case "AUT1"
                    Tab_AutorizzazioniTableAdapter.Fill(DbBellanorDataSet.Tab_Autorizzazioni)
                Case "AUT2"
                    Tab_AutorizzazioniTableAdapter.Fill(DbBellanorDataSet.Tab_Autorizzazioni)
                Case "QUA1"
                    Tab_QualificheTableAdapter.Fill(DbBellanorDataSet.Tab_Qualifiche)
                Case "QUA2"
                    Tab_QualificheTableAdapter.Fill(DbBellanorDataSet.Tab_Qualifiche)
                Case "UTE1"
                    Tab_LavoriTableAdapter.Fill(DbBellanorDataSet.Tab_Lavori)
                    Tab_SediTableAdapter.Fill(DbBellanorDataSet.Tab_Sedi)
                    Tab_QualificheTableAdapter.Fill(DbBellanorDataSet.Tab_Qualifiche)
                    Tab_AutorizzazioniTableAdapter.Fill(DbBellanorDataSet.Tab_Autorizzazioni)
                    Tab_UtentiTableAdapter.Fill(DbBellanorDataSet.Tab_Utenti)
                Case "UTE2"
                    Tab_UtentiTableAdapter.Fill(DbBellanorDataSet.Tab_Utenti)
                Case "CON1"
                    Tab_ContattiTableAdapter.Fill(DbBellanorDataSet.Tab_Contatti)
                Case "CON2"
                    Tab_ContattiTableAdapter.Fill(DbBellanorDataSet.Tab_Contatti)
                Case "FES1"
                    Tab_SediTableAdapter.Fill(DbBellanorDataSet.Tab_Sedi)
                    Tab_ProvinceTableAdapter.Fill(DbBellanorDataSet.Tab_Province)
                    Tab_Feste_StandardTableAdapter.Fill(DbBellanorDataSet.Tab_Feste_Standard)
                    Tab_FestiviTableAdapter.Fill(DbBellanorDataSet.Tab_Festivi)
                Case "FES2"
                    Tab_Feste_StandardTableAdapter.Fill(DbBellanorDataSet.Tab_Feste_Standard)
                    Tab_FestiviTableAdapter.Fill(DbBellanorDataSet.Tab_Festivi)
                ' Loads Tab_Lavori, Tab_Festivi and Tab_Attivita, then the Tab_Presenze rows of
                ' User_ID for the month of Month_Presenze and Year_Presenze.
                Case "PRE1"
                    Tab_LavoriTableAdapter.Fill(DbBellanorDataSet.Tab_Lavori)
                    Tab_FestiviTableAdapter.Fill(DbBellanorDataSet.Tab_Festivi)
                    Tab_LavoriTableAdapter.Fill(DbBellanorDataSet.Tab_Lavori)
                    Tab_AttivitaTableAdapter.Fill(DbBellanorDataSet.Tab_Attivita)
                    ' Builds the last day of the month as a day/month/year string and lets Visual
                    ' Basic convert it to Date, which reads the string in the current culture's
                    ' date order. For Month_Presenze = 4, DaysInMonth returns 30, giving "30/4/"
                    ' followed by the year.
                    Data_Presenza_A = DateTime.DaysInMonth(Year_Presenze, Month_Presenze) & "/" & Month_Presenze & "/" & Year_Presenze
                    ' The first day is the fixed text "01/" plus month and year, so for month 4
                    ' the range runs from day 1 to day 30 of that month.
                    Data_Presenza_Da = "01/" & Month_Presenze & "/" & Year_Presenze
                    ' The fill passes the user and both bounds as query parameters, so
                    ' Tab_Presenze holds only that user's rows in the range. Since ClearBeforeFill
                    ' is on, rows of any month loaded before are removed from the local table.
                    Tab_PresenzeTableAdapter.Fill(DbBellanorDataSet.Tab_Presenze, User_ID, Data_Presenza_Da, Data_Presenza_A)
                Case "PRE2"
                    ' PRE2 uses the same range as PRE1, with only Tab_Lavori loaded beside it.
                    Tab_LavoriTableAdapter.Fill(DbBellanorDataSet.Tab_Lavori)
                    Data_Presenza_A = DateTime.DaysInMonth(Year_Presenze, Month_Presenze) & "/" & Month_Presenze & "/" & Year_Presenze
                    Data_Presenza_Da = "01/" & Month_Presenze & "/" & Year_Presenze
                    Tab_PresenzeTableAdapter.Fill(DbBellanorDataSet.Tab_Presenze, User_ID, Data_Presenza_Da, Data_Presenza_A)
                Case "PRE3"
                    Tab_LavoriTableAdapter.Fill(DbBellanorDataSet.Tab_Lavori)
                ' Reached for an empty scheda, which is the default, and for any code not listed
                ' above.
                Case Else
                    Tab_AreeTableAdapter.Fill(DbBellanorDataSet.Tab_Aree)
                    Tab_AttivitaTableAdapter.Fill(DbBellanorDataSet.Tab_Attivita)
                    Tab_AutorizzazioniTableAdapter.Fill(DbBellanorDataSet.Tab_Autorizzazioni)
                    Tab_ClientiTableAdapter.Fill(DbBellanorDataSet.Tab_Clienti)
                    Tab_ContattiTableAdapter.Fill(DbBellanorDataSet.Tab_Contatti)
                    Tab_FestiviTableAdapter.Fill(DbBellanorDataSet.Tab_Festivi)
                    Tab_Feste_StandardTableAdapter.Fill(DbBellanorDataSet.Tab_Feste_Standard)
                    Tab_LavoriTableAdapter.Fill(DbBellanorDataSet.Tab_Lavori)
                    Tab_SediTableAdapter.Fill(DbBellanorDataSet.Tab_Sedi)
                    Tab_UtentiTableAdapter.Fill(DbBellanorDataSet.Tab_Utenti)
                    Tab_ProvinceTableAdapter.Fill(DbBellanorDataSet.Tab_Province)
                    Tab_QualificheTableAdapter.Fill(DbBellanorDataSet.Tab_Qualifiche)
                    ' My_Tab_Presenze_Utente is filled only here. It is filtered by User_ID alone,
                    ' with no date range.
                    My_Tab_Presenze_UtenteTableAdapter.Fill(DbBellanorDataSet.My_Tab_Presenze_Utente, User_ID)
                    Data_Presenza_A = DateTime.DaysInMonth(Year_Presenze, Month_Presenze) & "/" & Month_Presenze & "/" & Year_Presenze
                    Data_Presenza_Da = "01/" & Month_Presenze & "/" & Year_Presenze
                    Tab_PresenzeTableAdapter.Fill(DbBellanorDataSet.Tab_Presenze, User_ID, Data_Presenza_Da, Data_Presenza_A)
            End Select
            ' Reached only when every fill of the chosen case has returned without an exception.
            Return True
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return False : End Try
    End Function
#End Region

#Region "CONTROLLO DATI - CLASS --> FORM"
    ''' <summary>
    ''' Looks up a Tab_Sedi row by key among the rows already loaded, not in the database. FindBy
    ''' returns Nothing when no loaded row has that ID, and the catch also returns Nothing, so
    ''' callers test for Nothing in both cases.
    ''' </summary>
    Public Function Get_Row_Sedi(ByVal ID_Sede As Integer) As DBBellanorDataSet.Tab_SediRow
        Try
            Dim Dr As DBBellanorDataSet.Tab_SediRow
            Dr = DbBellanorDataSet.Tab_Sedi.FindByID_Sede(ID_Sede)
            Return Dr
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Get_Row_Sedi", ex) : Return Nothing : End Try
    End Function

    ''' <summary>
    ''' Returns a detached row that carries the table's schema and column defaults. It belongs to no
    ''' table until it is passed to Add_Row_Sedi, so its required columns are filled before that
    ''' call.
    ''' </summary>
    Public Function New_Row_Sedi() As DBBellanorDataSet.Tab_SediRow
        Try
            Return DbBellanorDataSet.Tab_Sedi.NewTab_SediRow
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "New_Row_Sedi", ex) : Return Nothing : End Try
    End Function

    ''' <summary>
    ''' Adds the row to the local table, makes it current in SediBindingSource, and writes it as an
    ''' insert through Save_Row_Sedi. If the add throws, False comes back and nothing is saved. A
    ''' failed save leaves the row in the table with state Added, so a later Save_Tab_Sedi sends it
    ''' again.
    ''' </summary>
    Public Function Add_Row_Sedi(ByVal Row As DBBellanorDataSet.Tab_SediRow) As Boolean
        Try
            DbBellanorDataSet.Tab_Sedi.AddTab_SediRow(Row)
            ' MoveLast makes the new row current, so bound controls show it and
            ' UtentiSedeBindingSource switches to the rows related to it. With no sort or filter
            ' on the source, the added row is the last item.
            SediBindingSource.MoveLast()
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Sedi", ex) : Return False : End Try
        ' Outside the Try, so the save runs only after a successful add, and its result becomes
        ' this method's result.
        If Save_Row_Sedi(Row) Then Return True Else Return False
    End Function

    Public Function Update_Row_Sedi(ByVal Row As DBBellanorDataSet.Tab_SediRow) As Boolean
        ' Writes edits already made on the row; this method changes no field itself.
        If Save_Row_Sedi(Row) Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Marks the row deleted and sends the delete at once. A row never saved, with state Added, is
    ''' removed from the table by Delete, so the Update that follows has nothing to send.
    ''' </summary>
    Public Function Delete_Row_Sedi(ByVal Row As DBBellanorDataSet.Tab_SediRow) As Boolean
        Try
            Row.Delete()
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Delete_Row_Sedi", ex) : Return False : End Try
        ' If the database refuses the delete, False is returned and the row stays in the table
        ' marked Deleted, which keeps it out of the bound lists until its changes are rejected or
        ' saved again.
        If Save_Row_Sedi(Row) Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Commits the edit pending in SediBindingSource, then has the adapter send the one command
    ''' that matches the row's state: insert for Added, update for Modified, delete for Deleted, and
    ''' nothing for Unchanged. On success the adapter accepts the change, so the row becomes
    ''' Unchanged, or leaves the table if it was deleted.
    ''' </summary>
    Public Function Save_Row_Sedi(ByVal Row As DBBellanorDataSet.Tab_SediRow) As Boolean
        Try
            ' Values typed into bound controls stay in a pending edit on the current item until it
            ' is committed, so without this Update would send the old values. It commits the
            ' source's current item, which need not be the Row passed in.
            SediBindingSource.EndEdit()
            Tab_SediTableAdapter.Update(Row)
            Return True
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Save_Row_Sedi", ex) : Return False : End Try
    End Function

    ''' <summary>
    ''' Saves every pending insert, update and delete in Tab_Sedi in one Update call, not only the
    ''' current row. The first row whose command fails raises an exception and the method returns
    ''' False; rows sent before that one stay saved.
    ''' </summary>
    Public Function Save_Tab_Sedi() As Boolean
        Try
            SediBindingSource.EndEdit()
            Tab_SediTableAdapter.Update(DbBellanorDataSet.Tab_Sedi)
            Return True
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Save_Tab_Sedi", ex) : Return False : End Try
    End Function

    ''' <summary>
    ''' Finds a loaded Tab_Clienti row by ID_Cliente. It returns Nothing when the ID is not among
    ''' the loaded rows or the lookup throws.
    ''' </summary>
    Public Function Get_Row_Clienti(ByVal ID_Cliente As Integer) As DBBellanorDataSet.Tab_ClientiRow
        Try
            Dim Dr As DBBellanorDataSet.Tab_ClientiRow
            Dr = DbBellanorDataSet.Tab_Clienti.FindByID_Cliente(ID_Cliente)
            Return Dr
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Get_Row_Clienti", ex) : Return Nothing : End Try
    End Function

    Public Function New_Row_Clienti() As DBBellanorDataSet.Tab_ClientiRow
        Try
            Return DbBellanorDataSet.Tab_Clienti.NewTab_ClientiRow
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "New_Row_Clienti", ex) : Return Nothing : End Try
    End Function

    ''' <summary>
    ''' Follows the same add-then-save path as the Sedi methods. MoveLast also moves
    ''' AreeClienteBindingSource to the Tab_Aree rows related to the new Clienti row.
    ''' </summary>
    Public Function Add_Row_Clienti(ByVal Row As DBBellanorDataSet.Tab_ClientiRow) As Boolean
        Try
            DbBellanorDataSet.Tab_Clienti.AddTab_ClientiRow(Row)
            ClientiBindingSource.MoveLast()
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Clienti", ex) : Return False : End Try
        If Save_Row_Clienti(Row) Then Return True Else Return False
    End Function

    Public Function Update_Row_Clienti(ByVal Row As DBBellanorDataSet.Tab_ClientiRow) As Boolean
        If Save_Row_Clienti(Row) Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Deletes the row and saves at once. If the database refuses, False is returned and the row
    ''' stays marked Deleted in the local table.
    ''' </summary>
    Public Function Delete_Row_Clienti(ByVal Row As DBBellanorDataSet.Tab_ClientiRow) As Boolean
        Try
            Row.Delete()
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Delete_Row_Clienti", ex) : Return False : End Try
        If Save_Row_Clienti(Row) Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Commits the pending edit of ClientiBindingSource and sends only this row's change. Edits
    ''' pending in AreeClienteBindingSource are not committed here.
    ''' </summary>
    Public Function Save_Row_Clienti(ByVal Row As DBBellanorDataSet.Tab_ClientiRow) As Boolean
        Try
            ClientiBindingSource.EndEdit()
            Tab_ClientiTableAdapter.Update(Row)
            Return True
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Save_Row_Clienti", ex) : Return False : End Try
    End Function

    ''' <summary>
    ''' Writes all pending Tab_Clienti changes. EndEdit commits only the current item of
    ''' ClientiBindingSource, so edits held in other sources are left as they are.
    ''' </summary>
    Public Function Save_Tab_Clienti() As Boolean
        Try
            ClientiBindingSource.EndEdit()
            Tab_ClientiTableAdapter.Update(DbBellanorDataSet.Tab_Clienti)
            Return True
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Save_Tab_Clienti", ex) : Return False : End Try
    End Function

    ''' <summary>
    ''' Finds a loaded Tab_Aree row by ID_Area. Rows are present only after a load that fills
    ''' Tab_Aree: ATT1, CLI1, ARE1, ARE2 or the default.
    ''' </summary>
    Public Function Get_Row_Aree(ByVal ID_Area As Integer) As DBBellanorDataSet.Tab_AreeRow
        Try
            Dim Dr As DBBellanorDataSet.Tab_AreeRow
            Dr = DbBellanorDataSet.Tab_Aree.FindByID_Area(ID_Area)
            Return Dr
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Get_Row_Aree", ex) : Return Nothing : End Try
    End Function

    Public Function New_Row_Aree() As DBBellanorDataSet.Tab_AreeRow
        Try
            Return DbBellanorDataSet.Tab_Aree.NewTab_AreeRow
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "New_Row_Aree", ex) : Return Nothing : End Try
    End Function

    ''' <summary>
    ''' Adds to Tab_Aree and makes the row current in AreeBindingSource, not in the per-client
    ''' AreeClienteBindingSource, then saves it.
    ''' </summary>
    Public Function Add_Row_Aree(ByVal Row As DBBellanorDataSet.Tab_AreeRow) As Boolean
        Try
            DbBellanorDataSet.Tab_Aree.AddTab_AreeRow(Row)
            AreeBindingSource.MoveLast()
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Aree", ex) : Return False : End Try
        If Save_Row_Aree(Row) Then Return True Else Return False
    End Function

    Public Function Update_Row_Aree(ByVal Row As DBBellanorDataSet.Tab_AreeRow) As Boolean
        If Save_Row_Aree(Row) Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Deletes the row and sends the delete at once. A refusal returns False and leaves the row
    ''' marked Deleted.
    ''' </summary>
    Public Function Delete_Row_Aree(ByVal Row As DBBellanorDataSet.Tab_AreeRow) As Boolean
        Try
            Row.Delete()
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Delete_Row_Aree", ex) : Return False : End Try
        If Save_Row_Aree(Row) Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Commits the pending edit of AreeBindingSource and sends only this row. An edit made through
    ''' AreeClienteBindingSource stays pending unless that source is committed elsewhere.
    ''' </summary>
    Public Function Save_Row_Aree(ByVal Row As DBBellanorDataSet.Tab_AreeRow) As Boolean
        Try
            AreeBindingSource.EndEdit()
            Tab_AreeTableAdapter.Update(Row)
            Return True
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Save_Row_Aree", ex) : Return False : End Try
    End Function

    ''' <summary>
    ''' Sends every pending change in Tab_Aree, including rows edited through either Aree source
    ''' once their edits are committed.
    ''' </summary>
    Public Function Save_Tab_Aree() As Boolean
        Try
            AreeBindingSource.EndEdit()
            Tab_AreeTableAdapter.Update(DbBellanorDataSet.Tab_Aree)
            Return True
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Save_Tab_Aree", ex) : Return False : End Try
    End Function

    ''' <summary>
    ''' Lookup by ID_Qualifica among loaded rows. Tab_Qualifiche is filled by SED1, UTE1, QUA1, QUA2
    ''' or the default load.
    ''' </summary>
    Public Function Get_Row_Qualifiche(ByVal ID_Qualifica As Integer) As DBBellanorDataSet.Tab_QualificheRow
        Try
            Dim Dr As DBBellanorDataSet.Tab_QualificheRow
            Dr = DbBellanorDataSet.Tab_Qualifiche.FindByID_Qualifica(ID_Qualifica)
            Return Dr
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return Nothing : End Try
    End Function

    Public Function New_Row_Qualifiche() As DBBellanorDataSet.Tab_QualificheRow
        Try
            Return DbBellanorDataSet.Tab_Qualifiche.NewTab_QualificheRow
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return Nothing : End Try
    End Function

    ''' <summary>
    ''' Adds the row, makes it current in QualificheBindingSource, and saves it as an insert. If the
    ''' add fails, no save is attempted.
    ''' </summary>
    Public Function Add_Row_Qualifiche(ByVal Row As DBBellanorDataSet.Tab_QualificheRow) As Boolean
        Try
            DbBellanorDataSet.Tab_Qualifiche.AddTab_QualificheRow(Row)
            QualificheBindingSource.MoveLast()
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return False : End Try
        If Save_Row_Qualifiche(Row) Then Return True Else Return False
    End Function

    Public Function Update_Row_Qualifiche(ByVal Row As DBBellanorDataSet.Tab_QualificheRow) As Boolean
        If Save_Row_Qualifiche(Row) Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Marks the row deleted and saves. A row that was only added locally is dropped without any
    ''' command being sent.
    ''' </summary>
    Public Function Delete_Row_Qualifiche(ByVal Row As DBBellanorDataSet.Tab_QualificheRow) As Boolean
        Try
            Row.Delete()
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return False : End Try
        If Save_Row_Qualifiche(Row) Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Sends one Tab_Qualifiche row after committing the current edit of QualificheBindingSource.
    ''' </summary>
    Public Function Save_Row_Qualifiche(ByVal Row As DBBellanorDataSet.Tab_QualificheRow) As Boolean
        Try
            QualificheBindingSource.EndEdit()
            Tab_QualificheTableAdapter.Update(Row)
            Return True
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return False : End Try
    End Function

    ''' <summary>
    ''' Sends every pending Tab_Qualifiche change in one Update call.
    ''' </summary>
    Public Function Save_Tab_Qualifiche() As Boolean
        Try
            QualificheBindingSource.EndEdit()
            Tab_QualificheTableAdapter.Update(DbBellanorDataSet.Tab_Qualifiche)
            Return True
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return False : End Try
    End Function

    ''' <summary>
    ''' Lookup by ID_Autorizzazione among loaded rows, which are loaded by SED1, UTE1, AUT1, AUT2 or
    ''' the default.
    ''' </summary>
    Public Function Get_Row_Autorizzazioni(ByVal ID_Autorizzazione As Integer) As DBBellanorDataSet.Tab_AutorizzazioniRow
        Try
            Dim Dr As DBBellanorDataSet.Tab_AutorizzazioniRow
            Dr = DbBellanorDataSet.Tab_Autorizzazioni.FindByID_Autorizzazione(ID_Autorizzazione)
            Return Dr
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return Nothing : End Try
    End Function

    Public Function New_Row_Autorizzazioni() As DBBellanorDataSet.Tab_AutorizzazioniRow
        Try
            Return DbBellanorDataSet.Tab_Autorizzazioni.NewTab_AutorizzazioniRow
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return Nothing : End Try
    End Function

    ''' <summary>
    ''' Adds the row, makes it current, and then saves it. The saved result decides the return
    ''' value.
    ''' </summary>
    Public Function Add_Row_Autorizzazioni(ByVal Row As DBBellanorDataSet.Tab_AutorizzazioniRow) As Boolean
        Try
            DbBellanorDataSet.Tab_Autorizzazioni.AddTab_AutorizzazioniRow(Row)
            AutorizzazioniBindingSource.MoveLast()
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return False : End Try
        If Save_Row_Autorizzazioni(Row) Then Return True Else Return False
    End Function

    Public Function Update_Row_Autorizzazioni(ByVal Row As DBBellanorDataSet.Tab_AutorizzazioniRow) As Boolean
        If Save_Row_Autorizzazioni(Row) Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Marks the row deleted and saves. A refused delete returns False and leaves the row marked
    ''' Deleted locally.
    ''' </summary>
    Public Function Delete_Row_Autorizzazioni(ByVal Row As DBBellanorDataSet.Tab_AutorizzazioniRow) As Boolean
        Try
            Row.Delete()
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return False : End Try
        If Save_Row_Autorizzazioni(Row) Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Sends one Tab_Autorizzazioni row, using the command chosen from its state.
    ''' </summary>
    Public Function Save_Row_Autorizzazioni(ByVal Row As DBBellanorDataSet.Tab_AutorizzazioniRow) As Boolean
        Try
            AutorizzazioniBindingSource.EndEdit()
            Tab_AutorizzazioniTableAdapter.Update(Row)
            Return True
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return False : End Try
    End Function

    ''' <summary>
    ''' Sends every pending Tab_Autorizzazioni change in one Update call.
    ''' </summary>
    Public Function Save_Tab_Autorizzazioni() As Boolean
        Try
            AutorizzazioniBindingSource.EndEdit()
            Tab_AutorizzazioniTableAdapter.Update(DbBellanorDataSet.Tab_Autorizzazioni)
            Return True
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return False : End Try
    End Function

    ''' <summary>
    ''' Lookup by ID_Utente among loaded Tab_Utenti rows. This parameter is separate from the
    ''' User_ID field that filters the Tab_Presenze fills.
    ''' </summary>
    Public Function Get_Row_Utenti(ByVal ID_Utente As Integer) As DBBellanorDataSet.Tab_UtentiRow
        Try
            Dim Dr As DBBellanorDataSet.Tab_UtentiRow
            Dr = DbBellanorDataSet.Tab_Utenti.FindByID_Utente(ID_Utente)
            Return Dr
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return Nothing : End Try
    End Function

    Public Function New_Row_Utenti() As DBBellanorDataSet.Tab_UtentiRow
        Try
            Return DbBellanorDataSet.Tab_Utenti.NewTab_UtentiRow
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return Nothing : End Try
    End Function

    ''' <summary>
    ''' Adds and saves a Tab_Utenti row. MoveLast also switches LavoriUtenteBindingSource to the
    ''' Tab_Lavori rows related to the new row.
    ''' </summary>
    Public Function Add_Row_Utenti(ByVal Row As DBBellanorDataSet.Tab_UtentiRow) As Boolean
        Try
            DbBellanorDataSet.Tab_Utenti.AddTab_UtentiRow(Row)
            UtentiBindingSource.MoveLast()
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return False : End Try
        If Save_Row_Utenti(Row) Then Return True Else Return False
    End Function

    Public Function Update_Row_Utenti(ByVal Row As DBBellanorDataSet.Tab_UtentiRow) As Boolean
        If Save_Row_Utenti(Row) Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Marks the row deleted and saves. A refusal returns False with the row left marked Deleted.
    ''' </summary>
    Public Function Delete_Row_Utenti(ByVal Row As DBBellanorDataSet.Tab_UtentiRow) As Boolean
        Try
            Row.Delete()
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return False : End Try
        If Save_Row_Utenti(Row) Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Commits the current edit of UtentiBindingSource. Edits made through UtentiSedeBindingSource
    ''' are not committed by this call.
    ''' </summary>
    Public Function Save_Row_Utenti(ByVal Row As DBBellanorDataSet.Tab_UtentiRow) As Boolean
        Try
            UtentiBindingSource.EndEdit()
            Tab_UtentiTableAdapter.Update(Row)
            Return True
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return False : End Try
    End Function

    ''' <summary>
    ''' Sends every pending Tab_Utenti change, whichever source the rows were edited through.
    ''' </summary>
    Public Function Save_Tab_Utenti() As Boolean
        Try
            UtentiBindingSource.EndEdit()
            Tab_UtentiTableAdapter.Update(DbBellanorDataSet.Tab_Utenti)
            Return True
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return False : End Try
    End Function

    ''' <summary>
    ''' Lookup by ID_Contatto among loaded rows. Tab_Contatti is filled only by CON1, CON2 or the
    ''' default load and has no child source.
    ''' </summary>
    Public Function Get_Row_Contatti(ByVal ID_Contatto As Integer) As DBBellanorDataSet.Tab_ContattiRow
        Try
            Dim Dr As DBBellanorDataSet.Tab_ContattiRow
            Dr = DbBellanorDataSet.Tab_Contatti.FindByID_Contatto(ID_Contatto)
            Return Dr
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return Nothing : End Try
    End Function

    Public Function New_Row_Contatti() As DBBellanorDataSet.Tab_ContattiRow
        Try
            Return DbBellanorDataSet.Tab_Contatti.NewTab_ContattiRow
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return Nothing : End Try
    End Function

    ''' <summary>
    ''' Adds the row, makes it current in ContattiBindingSource, and saves it.
    ''' </summary>
    Public Function Add_Row_Contatti(ByVal Row As DBBellanorDataSet.Tab_ContattiRow) As Boolean
        Try
            DbBellanorDataSet.Tab_Contatti.AddTab_ContattiRow(Row)
            ContattiBindingSource.MoveLast()
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return False : End Try
        If Save_Row_Contatti(Row) Then Return True Else Return False
    End Function

    Public Function Update_Row_Contatti(ByVal Row As DBBellanorDataSet.Tab_ContattiRow) As Boolean
        If Save_Row_Contatti(Row) Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Marks the row deleted and sends the delete at once.
    ''' </summary>
    Public Function Delete_Row_Contatti(ByVal Row As DBBellanorDataSet.Tab_ContattiRow) As Boolean
        Try
            Row.Delete()
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return False : End Try
        If Save_Row_Contatti(Row) Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Sends one Tab_Contatti row after committing the current edit of ContattiBindingSource.
    ''' </summary>
    Public Function Save_Row_Contatti(ByVal Row As DBBellanorDataSet.Tab_ContattiRow) As Boolean
        Try
            ContattiBindingSource.EndEdit()
            Tab_ContattiTableAdapter.Update(Row)
            Return True
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return False : End Try
    End Function

    ''' <summary>
    ''' Sends every pending Tab_Contatti change in one Update call.
    ''' </summary>
    Public Function Save_Tab_Contatti() As Boolean
        Try
            ContattiBindingSource.EndEdit()
            Tab_ContattiTableAdapter.Update(DbBellanorDataSet.Tab_Contatti)
            Return True
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return False : End Try
    End Function

    ''' <summary>
    ''' Lookup by ID_Lavoro among loaded Tab_Lavori rows, which most load codes fill.
    ''' </summary>
    Public Function Get_Row_Lavori(ByVal ID_Lavoro As Integer) As DBBellanorDataSet.Tab_LavoriRow
        Try
            Dim Dr As DBBellanorDataSet.Tab_LavoriRow
            Dr = DbBellanorDataSet.Tab_Lavori.FindByID_Lavoro(ID_Lavoro)
            Return Dr
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Get_Row_Lavori", ex) : Return Nothing : End Try
    End Function

    Public Function New_Row_Lavori() As DBBellanorDataSet.Tab_LavoriRow
        Try
            Return DbBellanorDataSet.Tab_Lavori.NewTab_LavoriRow
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return Nothing : End Try
    End Function

    ''' <summary>
    ''' Adds the row to Tab_Lavori and makes it current, but calls no save. The row stays Added
    ''' locally and reaches the database only through Save_Row_Lavori or Save_Tab_Lavori.
    ''' </summary>
    Public Function Add_Row_Lavori(ByVal Row As DBBellanorDataSet.Tab_LavoriRow) As Boolean
        Try
            DbBellanorDataSet.Tab_Lavori.AddTab_LavoriRow(Row)
            LavoriBindingSource.MoveLast()
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "New_Row_Lavori", ex) : Return False : End Try
        Return True
    End Function

    Public Function Update_Row_Lavori(ByVal Row As DBBellanorDataSet.Tab_LavoriRow) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Only marks the row deleted, so it drops out of the bound lists at once. The delete is sent
    ''' by a later Save_Row_Lavori or Save_Tab_Lavori.
    ''' </summary>
    Public Function Delete_Row_Lavori(ByVal Row As DBBellanorDataSet.Tab_LavoriRow) As Boolean
        Try
            Row.Delete()
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Delete_Row_Lavori", ex) : Return False : End Try
        Return True
    End Function

    ''' <summary>
    ''' Saves one Tab_Lavori row. LavoriBindingSource.EndEdit does not commit edits pending in
    ''' LavoriAttivitaBindingSource, LavoriPresenzeBindingSource or LavoriUtenteBindingSource, which
    ''' also list Tab_Lavori rows.
    ''' </summary>
    Public Function Save_Row_Lavori(ByVal Row As DBBellanorDataSet.Tab_LavoriRow) As Boolean
        Try
            LavoriBindingSource.EndEdit()
            Tab_LavoriTableAdapter.Update(Row)
            Return True
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Save_Row_Lavori", ex) : Return False : End Try
    End Function

    ''' <summary>
    ''' Sends every pending Tab_Lavori change, including rows added or deleted by the methods above
    ''' that did not save.
    ''' </summary>
    Public Function Save_Tab_Lavori() As Boolean
        Try
            LavoriBindingSource.EndEdit()
            Tab_LavoriTableAdapter.Update(DbBellanorDataSet.Tab_Lavori)
            Return True
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Save_Tab_Lavori", ex) : Return False : End Try
    End Function

    ''' <summary>
    ''' The User_ID parameter hides the field of the same name, so the lookup uses the argument. The
    ''' key pairs the user code with the date, so the date must match the stored Data_Presenza
    ''' exactly, time part included, and only rows in the loaded month range can be found.
    ''' </summary>
    Public Function Get_Row_Presenze(ByVal User_ID As Integer, ByVal data As Date) As DBBellanorDataSet.Tab_PresenzeRow
        Try
            Dim Dr As DBBellanorDataSet.Tab_PresenzeRow
            Dr = DbBellanorDataSet.Tab_Presenze.FindByCod_UtenteData_Presenza(User_ID, data)
            Return Dr
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Get_Row_Presenze", ex) : Return Nothing : End Try
    End Function

    ''' <summary>
    ''' Returns a detached Tab_Presenze row, which Nuovo_Anno_Presenze also creates in bulk.
    ''' </summary>
    Public Function New_Row_Presenze() As DBBellanorDataSet.Tab_PresenzeRow
        Try
            Return DbBellanorDataSet.Tab_Presenze.NewTab_PresenzeRow
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "New_Row_Presenze", ex) : Return Nothing : End Try
    End Function

    ''' <summary>
    ''' Adds and saves one Tab_Presenze row. MoveLast also switches LavoriPresenzeBindingSource to
    ''' the Tab_Lavori rows related to it.
    ''' </summary>
    Public Function Add_Row_Presenze(ByVal Row As DBBellanorDataSet.Tab_PresenzeRow) As Boolean
        Try
            DbBellanorDataSet.Tab_Presenze.AddTab_PresenzeRow(Row)
            PresenzeBindingSource.MoveLast()
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Presenze", ex) : Return False : End Try
        If Save_Row_Presenze(Row) Then Return True Else Return False
    End Function

    Public Function Update_Row_Presenze(ByVal Row As DBBellanorDataSet.Tab_PresenzeRow) As Boolean
        If Save_Row_Presenze(Row) Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Does not remove the row. It sets the four time fields and Extra to null and saves that as an
    ''' update, so the user keeps a row for that date with no times.
    ''' </summary>
    Public Function Delete_Row_Presenze(ByVal Row As DBBellanorDataSet.Tab_PresenzeRow) As Boolean
        Try
            With Row
                .SetExtraNull()
                .SetEntrata_MattinaNull()
                .SetUscita_MattinaNull()
                .SetEntrata_PomeriggioNull()
                .SetUscita_PomeriggioNull()
            End With
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Delete_Row_Presenze", ex) : Return False : End Try
        If Save_Row_Presenze(Row) Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Sends one Tab_Presenze row after committing the current edit of PresenzeBindingSource,
    ''' choosing the command from the row's state.
    ''' </summary>
    Public Function Save_Row_Presenze(ByVal Row As DBBellanorDataSet.Tab_PresenzeRow) As Boolean
        Try
            PresenzeBindingSource.EndEdit()
            Tab_PresenzeTableAdapter.Update(Row)
            Return True
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Save_Row_Presenzet", ex) : Return False : End Try
    End Function

    ''' <summary>
    ''' Sends every pending Tab_Presenze change in one Update call, including each row added by
    ''' Nuovo_Anno_Presenze.
    ''' </summary>
    Public Function Save_Tab_Presenze() As Boolean
        Try
            PresenzeBindingSource.EndEdit()
            Tab_PresenzeTableAdapter.Update(DbBellanorDataSet.Tab_Presenze)
            Return True
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Save_Tab_Presenze", ex) : Return False : End Try
    End Function

    ''' <summary>
    ''' Creates one empty Tab_Presenze row for each calendar day of Year for ID_Utente, then saves
    ''' the whole table. DaysInMonth sets the count per month, giving 365 or 366 rows, with 29 for
    ''' month 2 in a leap year. Each row gets its date and user, with the four time fields and Extra
    ''' set to null.
    ''' </summary>
    Public Function Nuovo_Anno_Presenze(ByVal ID_Utente As Integer, ByVal Year As Integer) As Boolean
        Try
            Dim data As Date
            For i_mese As Integer = 1 To 12
                For i_day As Integer = 1 To DateTime.DaysInMonth(Year, i_mese)
                    Dim RowNew As DBBellanorDataSet.Tab_PresenzeRow = DbBellanorDataSet.Tab_Presenze.NewTab_PresenzeRow
                    With RowNew
                        ' The date is built as a day/month/year string and converted by Visual
                        ' Basic in the current culture's date order. For i_day 5 and i_mese 3 the
                        ' string is "5/3/" followed by the year.
                        data = i_day & "/" & i_mese & "/" & Year
                        .Data_Presenza = data
                        .Cod_Utente = ID_Utente
                        .SetEntrata_MattinaNull()
                        .SetUscita_MattinaNull()
                        .SetEntrata_PomeriggioNull()
                        .SetUscita_PomeriggioNull()
                        .SetExtraNull()
                    End With
                    ' Any exception from an add stops both loops. Rows added before it stay in the
                    ' local table unsaved, and False is returned without reaching
                    ' Save_Tab_Presenze.
                    DbBellanorDataSet.Tab_Presenze.AddTab_PresenzeRow(RowNew)
                Next
            Next
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Nuovo_Anno_Presenze", ex) : Return False : End Try
        ' Save_Tab_Presenze writes these rows together with any other pending change in
        ' Tab_Presenze. If it fails, rows not yet sent stay in the table as Added.
        If Save_Tab_Presenze() Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Lookup by ID_Attivita among loaded Tab_Attivita rows.
    ''' </summary>
    Public Function Get_Row_Attivita(ByVal ID_Attivita As Integer) As DBBellanorDataSet.Tab_AttivitaRow
        Try
            Dim Dr As DBBellanorDataSet.Tab_AttivitaRow
            Dr = DbBellanorDataSet.Tab_Attivita.FindByID_Attivita(ID_Attivita)
            Return Dr
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Get_Row_Attivita", ex) : Return Nothing : End Try
    End Function

    Public Function New_Row_Attivita() As DBBellanorDataSet.Tab_AttivitaRow
        Try
            Return DbBellanorDataSet.Tab_Attivita.NewTab_AttivitaRow
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "New_Row_Attivita", ex) : Return Nothing : End Try
    End Function

    ''' <summary>
    ''' Adds and saves a Tab_Attivita row. MoveLast also moves LavoriAttivitaBindingSource to the
    ''' Tab_Lavori rows related to the new row.
    ''' </summary>
    Public Function Add_Row_Attivita(ByVal Row As DBBellanorDataSet.Tab_AttivitaRow) As Boolean
        Try
            DbBellanorDataSet.Tab_Attivita.AddTab_AttivitaRow(Row)
            AttivitaBindingSource.MoveLast()
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex) : Return False : End Try
        If Save_Row_Attivita(Row) Then Return True Else Return False
    End Function

    Public Function Update_Row_Attivita(ByVal Row As DBBellanorDataSet.Tab_AttivitaRow) As Boolean
        If Save_Row_Attivita(Row) Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Marks the row deleted and sends the delete at once. A refusal returns False and leaves the
    ''' row marked Deleted.
    ''' </summary>
    Public Function Delete_Row_Attivita(ByVal Row As DBBellanorDataSet.Tab_AttivitaRow) As Boolean
        Try
            Row.Delete()
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Delete_Row_Attivita", ex) : Return False : End Try
        If Save_Row_Attivita(Row) Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Sends one Tab_Attivita row after committing the current edit of AttivitaBindingSource.
    ''' </summary>
    Public Function Save_Row_Attivita(ByVal Row As DBBellanorDataSet.Tab_AttivitaRow) As Boolean
        Try
            AttivitaBindingSource.EndEdit()
            Tab_AttivitaTableAdapter.Update(Row)
            Return True
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Save_Row_Attivita", ex) : Return False : End Try
    End Function

    ''' <summary>
    ''' Sends every pending Tab_Attivita change in one Update call.
    ''' </summary>
    Public Function Save_Tab_Attivita() As Boolean
        Try
            AttivitaBindingSource.EndEdit()
            Tab_AttivitaTableAdapter.Update(DbBellanorDataSet.Tab_Attivita)
            Return True
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Save_Tab_Attivita", ex) : Return False : End Try
    End Function

    ''' <summary>
    ''' The key pairs Data_Festivo with the Cod_Sede value, so the same date can have one row per
    ''' Cod_Sede. The date must match exactly, time part included.
    ''' </summary>
    Public Function Get_Row_Festivi(ByVal Data_Festivo As Date, ByVal Cod_Sede As Integer) As DBBellanorDataSet.Tab_FestiviRow
        Try
            Dim Dr As DBBellanorDataSet.Tab_FestiviRow
            Dr = DbBellanorDataSet.Tab_Festivi.FindByData_FestivoCod_Sede_Festivo(Data_Festivo, Cod_Sede)
            Return Dr
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return Nothing : End Try
    End Function

    ''' <summary>
    ''' Returns a detached Tab_Festivi row, which joins the table only through Add_Row_Festivi.
    ''' </summary>
    Public Function New_Row_Festivi() As DBBellanorDataSet.Tab_FestiviRow
        Try
            Return DbBellanorDataSet.Tab_Festivi.NewTab_FestiviRow
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return Nothing : End Try
    End Function

    ''' <summary>
    ''' Adds the row, makes it current in FestiviBindingSource, and saves it as an insert.
    ''' </summary>
    Public Function Add_Row_Festivi(ByVal Row As DBBellanorDataSet.Tab_FestiviRow) As Boolean
        Try
            DbBellanorDataSet.Tab_Festivi.AddTab_FestiviRow(Row)
            FestiviBindingSource.MoveLast()
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return False : End Try
        If Save_Row_Festivi(Row) Then Return True Else Return False
    End Function

    Public Function Update_Row_Festivi(ByVal Row As DBBellanorDataSet.Tab_FestiviRow) As Boolean
        If Save_Row_Festivi(Row) Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Marks the row deleted and saves it. A row that was only added locally is dropped without any
    ''' command being sent.
    ''' </summary>
    Public Function Delete_Row_Festivi(ByVal Row As DBBellanorDataSet.Tab_FestiviRow) As Boolean
        Try
            Row.Delete()
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return False : End Try
        If Save_Row_Festivi(Row) Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Sends one Tab_Festivi row, using the command chosen from its state.
    ''' </summary>
    Public Function Save_Row_Festivi(ByVal Row As DBBellanorDataSet.Tab_FestiviRow) As Boolean
        Try
            FestiviBindingSource.EndEdit()
            Tab_FestiviTableAdapter.Update(Row)
            Return True
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return False : End Try
    End Function

    ''' <summary>
    ''' Sends every pending Tab_Festivi change in one Update call.
    ''' </summary>
    Public Function Save_Tab_Festivi() As Boolean
        Try
            FestiviBindingSource.EndEdit()
            Tab_FestiviTableAdapter.Update(DbBellanorDataSet.Tab_Festivi)
            Return True
        Catch ex As Exception : VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex) : Return False : End Try
    End Function

    ''' <summary>
    ''' Looked up by day and month numbers, with no year in the key. Errors here are shown directly
    ''' through MsgBox with the exclamation style rather than through VBNetUtility.Show_MessageBox,
    ''' but they still return Nothing.
    ''' </summary>
    Public Function Get_Row_Feste_Standard(ByVal Giorno_Festa As Integer, ByVal Mese_Festa As Integer) As DBBellanorDataSet.Tab_Feste_StandardRow
        Try
            Dim Dr As DBBellanorDataSet.Tab_Feste_StandardRow
            Dr = DbBellanorDataSet.Tab_Feste_Standard.FindByGiorno_FestaMese_Festa(Giorno_Festa, Mese_Festa)
            Return Dr
        Catch ex As Exception : MsgBox("Durante l'esecuzione dell' applicazione si è verificata l'eccezione:" & Chr(13) & ex.Message, MsgBoxStyle.Exclamation, "Eccezione Bellanor") : Return Nothing : End Try
    End Function

    ''' <summary>
    ''' Returns a detached row. Failures are reported through the same MsgBox text as the other
    ''' Feste_Standard methods.
    ''' </summary>
    Public Function New_Row_Feste_Standard() As DBBellanorDataSet.Tab_Feste_StandardRow
        Try
            Return DbBellanorDataSet.Tab_Feste_Standard.NewTab_Feste_StandardRow
        Catch ex As Exception : MsgBox("Durante l'esecuzione dell' applicazione si è verificata l'eccezione:" & Chr(13) & ex.Message, MsgBoxStyle.Exclamation, "Eccezione Bellanor") : Return Nothing : End Try
    End Function

    ''' <summary>
    ''' FesteStandardBindingSource is bound to the whole table, so with no sort set MoveLast reaches
    ''' the new row before it is saved.
    ''' </summary>
    Public Function Add_Row_Feste_Standard(ByVal Row As DBBellanorDataSet.Tab_Feste_StandardRow) As Boolean
        Try
            DbBellanorDataSet.Tab_Feste_Standard.AddTab_Feste_StandardRow(Row)
            FesteStandardBindingSource.MoveLast()
        Catch ex As Exception : MsgBox("Durante l'esecuzione dell' applicazione si è verificata l'eccezione:" & Chr(13) & ex.Message, MsgBoxStyle.Exclamation, "Eccezione Bellanor") : Return False : End Try
        If Save_Row_Feste_Standard(Row) Then Return True Else Return False
    End Function

    Public Function Update_Row_Feste_Standard(ByVal Row As DBBellanorDataSet.Tab_Feste_StandardRow) As Boolean
        If Save_Row_Feste_Standard(Row) Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Marks the row deleted and saves it at once. A refusal returns False and leaves the row
    ''' marked Deleted.
    ''' </summary>
    Public Function Delete_Row_Feste_Standard(ByVal Row As DBBellanorDataSet.Tab_Feste_StandardRow) As Boolean
        Try
            Row.Delete()
        Catch ex As Exception : MsgBox("Durante l'esecuzione dell' applicazione si è verificata l'eccezione:" & Chr(13) & ex.Message, MsgBoxStyle.Exclamation, "Eccezione Bellanor") : Return False : End Try
        If Save_Row_Feste_Standard(Row) Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Commits the current edit of FesteStandardBindingSource and sends only this row.
    ''' </summary>
    Public Function Save_Row_Feste_Standard(ByVal Row As DBBellanorDataSet.Tab_Feste_StandardRow) As Boolean
        Try
            FesteStandardBindingSource.EndEdit()
            Tab_Feste_StandardTableAdapter.Update(Row)
            Return True
        Catch ex As Exception : MsgBox("Durante l'esecuzione dell' applicazione si è verificata l'eccezione:" & Chr(13) & ex.Message, MsgBoxStyle.Exclamation, "Eccezione Bellanor") : Return False : End Try
    End Function

    ''' <summary>
    ''' Sends every pending Tab_Feste_Standard change in one Update call.
    ''' </summary>
    Public Function Save_Tab_Feste_Standard() As Boolean
        Try
            FesteStandardBindingSource.EndEdit()
            Tab_Feste_StandardTableAdapter.Update(DbBellanorDataSet.Tab_Feste_Standard)
            Return True
        Catch ex As Exception : MsgBox("Durante l'esecuzione dell' applicazione si è verificata l'eccezione:" & Chr(13) & ex.Message, MsgBoxStyle.Exclamation, "Eccezione Bellanor") : Return False : End Try
    End Function
#End Region
End Class
