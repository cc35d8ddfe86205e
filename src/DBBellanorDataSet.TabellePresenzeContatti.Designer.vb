Partial Public Class DBBellanorDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DBBellanorDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DBBellanorDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTab_Presenze = New Tab_PresenzeDataTable()
        MyBase.Tables.Add(Me.tableTab_Presenze)
        Me.tableTab_Contatti = New Tab_ContattiDataTable()
        MyBase.Tables.Add(Me.tableTab_Contatti)
        Me.tableMy_Tab_Presenze_Utente = New My_Tab_Presenze_UtenteDataTable()
        MyBase.Tables.Add(Me.tableMy_Tab_Presenze_Utente)
        Me.tableTab_Aree = New Tab_AreeDataTable()
        MyBase.Tables.Add(Me.tableTab_Aree)
        Me.tableTab_Attivita = New Tab_AttivitaDataTable()
        MyBase.Tables.Add(Me.tableTab_Attivita)
        Me.tableTab_Autorizzazioni = New Tab_AutorizzazioniDataTable()
        MyBase.Tables.Add(Me.tableTab_Autorizzazioni)
        Me.tableTab_Clienti = New Tab_ClientiDataTable()
        MyBase.Tables.Add(Me.tableTab_Clienti)
        Me.tableTab_Feste_Standard = New Tab_Feste_StandardDataTable()
        MyBase.Tables.Add(Me.tableTab_Feste_Standard)
        Me.tableTab_Festivi = New Tab_FestiviDataTable()
        MyBase.Tables.Add(Me.tableTab_Festivi)
        Me.tableTab_Province = New Tab_ProvinceDataTable()
        MyBase.Tables.Add(Me.tableTab_Province)
        Me.tableTab_Qualifiche = New Tab_QualificheDataTable()
        MyBase.Tables.Add(Me.tableTab_Qualifiche)
        Me.tableTab_Sedi = New Tab_SediDataTable()
        MyBase.Tables.Add(Me.tableTab_Sedi)
        Me.tableTab_Utenti = New Tab_UtentiDataTable()
        MyBase.Tables.Add(Me.tableTab_Utenti)
        Me.tableTab_Lavori = New Tab_LavoriDataTable()
        MyBase.Tables.Add(Me.tableTab_Lavori)
        Me.relationTab_UtentiTab_Presenze = New Global.System.Data.DataRelation("Tab_UtentiTab_Presenze", New Global.System.Data.DataColumn() {Me.tableTab_Utenti.ID_UtenteColumn}, New Global.System.Data.DataColumn() {Me.tableTab_Presenze.Cod_UtenteColumn}, False)
        Me.Relations.Add(Me.relationTab_UtentiTab_Presenze)
        Me.relationTab_UtentiTab_Presenze1 = New Global.System.Data.DataRelation("Tab_UtentiTab_Presenze1", New Global.System.Data.DataColumn() {Me.tableTab_Utenti.ID_UtenteColumn}, New Global.System.Data.DataColumn() {Me.tableMy_Tab_Presenze_Utente.Cod_UtenteColumn}, False)
        Me.Relations.Add(Me.relationTab_UtentiTab_Presenze1)
        Me.relationTab_ClientiTab_Aree = New Global.System.Data.DataRelation("Tab_ClientiTab_Aree", New Global.System.Data.DataColumn() {Me.tableTab_Clienti.ID_ClienteColumn}, New Global.System.Data.DataColumn() {Me.tableTab_Aree.Cod_ClienteColumn}, False)
        Me.Relations.Add(Me.relationTab_ClientiTab_Aree)
        Me.relationTab_AreeTab_Attivita = New Global.System.Data.DataRelation("Tab_AreeTab_Attivita", New Global.System.Data.DataColumn() {Me.tableTab_Aree.ID_AreaColumn}, New Global.System.Data.DataColumn() {Me.tableTab_Attivita.Cod_AreaColumn}, False)
        Me.Relations.Add(Me.relationTab_AreeTab_Attivita)
        Me.relationTab_ProvinceTab_Sedi = New Global.System.Data.DataRelation("Tab_ProvinceTab_Sedi", New Global.System.Data.DataColumn() {Me.tableTab_Province.Sigla_ProvinciaColumn}, New Global.System.Data.DataColumn() {Me.tableTab_Sedi.Sigla_Provincia_SedeColumn}, False)
        Me.Relations.Add(Me.relationTab_ProvinceTab_Sedi)
        Me.relationTab_AutorizzazioniTab_Utenti = New Global.System.Data.DataRelation("Tab_AutorizzazioniTab_Utenti", New Global.System.Data.DataColumn() {Me.tableTab_Autorizzazioni.ID_AutorizzazioneColumn}, New Global.System.Data.DataColumn() {Me.tableTab_Utenti.Cod_Autorizzazione_UtenteColumn}, False)
        Me.Relations.Add(Me.relationTab_AutorizzazioniTab_Utenti)
        Me.relationTab_QualificheTab_Utenti = New Global.System.Data.DataRelation("Tab_QualificheTab_Utenti", New Global.System.Data.DataColumn() {Me.tableTab_Qualifiche.ID_QualificaColumn}, New Global.System.Data.DataColumn() {Me.tableTab_Utenti.Cod_Qualifica_UtenteColumn}, False)
        Me.Relations.Add(Me.relationTab_QualificheTab_Utenti)
        Me.relationTab_SediTab_Utenti = New Global.System.Data.DataRelation("Tab_SediTab_Utenti", New Global.System.Data.DataColumn() {Me.tableTab_Sedi.ID_SedeColumn}, New Global.System.Data.DataColumn() {Me.tableTab_Utenti.Cod_Sede_UtenteColumn}, False)
        Me.Relations.Add(Me.relationTab_SediTab_Utenti)
        Me.relationTab_AttivitaTab_Lavori = New Global.System.Data.DataRelation("Tab_AttivitaTab_Lavori", New Global.System.Data.DataColumn() {Me.tableTab_Attivita.ID_AttivitaColumn}, New Global.System.Data.DataColumn() {Me.tableTab_Lavori.Cod_AttivitaColumn}, False)
        Me.Relations.Add(Me.relationTab_AttivitaTab_Lavori)
        Me.relationTab_PresenzeTab_Lavori = New Global.System.Data.DataRelation("Tab_PresenzeTab_Lavori", New Global.System.Data.DataColumn() {Me.tableTab_Presenze.Cod_UtenteColumn, Me.tableTab_Presenze.Data_PresenzaColumn}, New Global.System.Data.DataColumn() {Me.tableTab_Lavori.Cod_UtenteColumn, Me.tableTab_Lavori.Data_LavoroColumn}, False)
        Me.Relations.Add(Me.relationTab_PresenzeTab_Lavori)
        Me.relationTab_PresenzeTab_Lavori1 = New Global.System.Data.DataRelation("Tab_PresenzeTab_Lavori1", New Global.System.Data.DataColumn() {Me.tableMy_Tab_Presenze_Utente.Cod_UtenteColumn, Me.tableMy_Tab_Presenze_Utente.Data_PresenzaColumn}, New Global.System.Data.DataColumn() {Me.tableTab_Lavori.Cod_UtenteColumn, Me.tableTab_Lavori.Data_LavoroColumn}, False)
        Me.Relations.Add(Me.relationTab_PresenzeTab_Lavori1)
        Me.relationTab_UtentiTab_Lavori = New Global.System.Data.DataRelation("Tab_UtentiTab_Lavori", New Global.System.Data.DataColumn() {Me.tableTab_Utenti.ID_UtenteColumn}, New Global.System.Data.DataColumn() {Me.tableTab_Lavori.Cod_UtenteColumn}, False)
        Me.Relations.Add(Me.relationTab_UtentiTab_Lavori)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTab_Presenze() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTab_Contatti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMy_Tab_Presenze_Utente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTab_Aree() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTab_Attivita() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTab_Autorizzazioni() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTab_Clienti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTab_Feste_Standard() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTab_Festivi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTab_Province() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTab_Qualifiche() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTab_Sedi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTab_Utenti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTab_Lavori() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DBBellanorDataSet = New DBBellanorDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Tab_PresenzeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCod_Utente As Global.System.Data.DataColumn
        
        Private columnData_Presenza As Global.System.Data.DataColumn
        
        Private columnExtra As Global.System.Data.DataColumn
        
        Private columnEntrata_Mattina As Global.System.Data.DataColumn
        
        Private columnUscita_Mattina As Global.System.Data.DataColumn
        
        Private columnEntrata_Pomeriggio As Global.System.Data.DataColumn
        
        Private columnUscita_Pomeriggio As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Tab_Presenze"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cod_UtenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Utente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Data_PresenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData_Presenza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Entrata_MattinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntrata_Mattina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Uscita_MattinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUscita_Mattina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Entrata_PomeriggioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntrata_Pomeriggio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Uscita_PomeriggioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUscita_Pomeriggio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Tab_PresenzeRow
            Get
                Return CType(Me.Rows(index),Tab_PresenzeRow)
            End Get
        End Property
        
        Public Event Tab_PresenzeRowChanging As Tab_PresenzeRowChangeEventHandler
        
        Public Event Tab_PresenzeRowChanged As Tab_PresenzeRowChangeEventHandler
        
        Public Event Tab_PresenzeRowDeleting As Tab_PresenzeRowChangeEventHandler
        
        Public Event Tab_PresenzeRowDeleted As Tab_PresenzeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTab_PresenzeRow(ByVal row As Tab_PresenzeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTab_PresenzeRow(ByVal parentTab_UtentiRowByTab_UtentiTab_Presenze As Tab_UtentiRow, ByVal Data_Presenza As Date, ByVal Extra As String, ByVal Entrata_Mattina As Date, ByVal Uscita_Mattina As Date, ByVal Entrata_Pomeriggio As Date, ByVal Uscita_Pomeriggio As Date) As Tab_PresenzeRow
            Dim rowTab_PresenzeRow As Tab_PresenzeRow = CType(Me.NewRow,Tab_PresenzeRow)
            rowTab_PresenzeRow.ItemArray = New Object() {parentTab_UtentiRowByTab_UtentiTab_Presenze(0), Data_Presenza, Extra, Entrata_Mattina, Uscita_Mattina, Entrata_Pomeriggio, Uscita_Pomeriggio}
            Me.Rows.Add(rowTab_PresenzeRow)
            Return rowTab_PresenzeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCod_UtenteData_Presenza(ByVal Cod_Utente As Integer, ByVal Data_Presenza As Date) As Tab_PresenzeRow
            Return CType(Me.Rows.Find(New Object() {Cod_Utente, Data_Presenza}),Tab_PresenzeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Tab_PresenzeDataTable = CType(MyBase.Clone,Tab_PresenzeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Tab_PresenzeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCod_Utente = MyBase.Columns("Cod_Utente")
            Me.columnData_Presenza = MyBase.Columns("Data_Presenza")
            Me.columnExtra = MyBase.Columns("Extra")
            Me.columnEntrata_Mattina = MyBase.Columns("Entrata_Mattina")
            Me.columnUscita_Mattina = MyBase.Columns("Uscita_Mattina")
            Me.columnEntrata_Pomeriggio = MyBase.Columns("Entrata_Pomeriggio")
            Me.columnUscita_Pomeriggio = MyBase.Columns("Uscita_Pomeriggio")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCod_Utente = New Global.System.Data.DataColumn("Cod_Utente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Utente)
            Me.columnData_Presenza = New Global.System.Data.DataColumn("Data_Presenza", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData_Presenza)
            Me.columnExtra = New Global.System.Data.DataColumn("Extra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra)
            Me.columnEntrata_Mattina = New Global.System.Data.DataColumn("Entrata_Mattina", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntrata_Mattina)
            Me.columnUscita_Mattina = New Global.System.Data.DataColumn("Uscita_Mattina", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUscita_Mattina)
            Me.columnEntrata_Pomeriggio = New Global.System.Data.DataColumn("Entrata_Pomeriggio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntrata_Pomeriggio)
            Me.columnUscita_Pomeriggio = New Global.System.Data.DataColumn("Uscita_Pomeriggio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUscita_Pomeriggio)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCod_Utente, Me.columnData_Presenza}, true))
            Me.columnCod_Utente.AllowDBNull = false
            Me.columnData_Presenza.AllowDBNull = false
            Me.columnExtra.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTab_PresenzeRow() As Tab_PresenzeRow
            Return CType(Me.NewRow,Tab_PresenzeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Tab_PresenzeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Tab_PresenzeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Tab_PresenzeRowChangedEvent) Is Nothing) Then
                RaiseEvent Tab_PresenzeRowChanged(Me, New Tab_PresenzeRowChangeEvent(CType(e.Row,Tab_PresenzeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Tab_PresenzeRowChangingEvent) Is Nothing) Then
                RaiseEvent Tab_PresenzeRowChanging(Me, New Tab_PresenzeRowChangeEvent(CType(e.Row,Tab_PresenzeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Tab_PresenzeRowDeletedEvent) Is Nothing) Then
                RaiseEvent Tab_PresenzeRowDeleted(Me, New Tab_PresenzeRowChangeEvent(CType(e.Row,Tab_PresenzeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Tab_PresenzeRowDeletingEvent) Is Nothing) Then
                RaiseEvent Tab_PresenzeRowDeleting(Me, New Tab_PresenzeRowChangeEvent(CType(e.Row,Tab_PresenzeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTab_PresenzeRow(ByVal row As Tab_PresenzeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DBBellanorDataSet = New DBBellanorDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Tab_PresenzeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Tab_ContattiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_Contatto As Global.System.Data.DataColumn
        
        Private columnCod_Utente_Dipendente As Global.System.Data.DataColumn
        
        Private columnTipo_Contatto As Global.System.Data.DataColumn
        
        Private columnNome_Contatto As Global.System.Data.DataColumn
        
        Private columnCognome_Contatto As Global.System.Data.DataColumn
        
        Private columnIntestazione_Contatto As Global.System.Data.DataColumn
        
        Private columnTel_Casa_Contatto As Global.System.Data.DataColumn
        
        Private columnTel_Ufficio_Contatto As Global.System.Data.DataColumn
        
        Private columnTel_Cellulare_Contatto As Global.System.Data.DataColumn
        
        Private columnFax_Contatto As Global.System.Data.DataColumn
        
        Private columnEmail_Contatto As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Tab_Contatti"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event Tab_ContattiRowChanging As Tab_ContattiRowChangeEventHandler
        
        Public Event Tab_ContattiRowChanged As Tab_ContattiRowChangeEventHandler
        
        Public Event Tab_ContattiRowDeleting As Tab_ContattiRowChangeEventHandler
        
        Public Event Tab_ContattiRowDeleted As Tab_ContattiRowChangeEventHandler
        
    End Class
    
End Class
