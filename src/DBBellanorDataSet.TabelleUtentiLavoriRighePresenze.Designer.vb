Option Strict Off
Option Explicit On

Partial Public Class DBBellanorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Tab_UtentiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnID_Utente = New Global.System.Data.DataColumn("ID_Utente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Utente)
            Me.columnMatricola_Utente = New Global.System.Data.DataColumn("Matricola_Utente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatricola_Utente)
            Me.columnUsername_Utente = New Global.System.Data.DataColumn("Username_Utente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsername_Utente)
            Me.columnPassword_Utente = New Global.System.Data.DataColumn("Password_Utente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword_Utente)
            Me.columnNome_Utente = New Global.System.Data.DataColumn("Nome_Utente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome_Utente)
            Me.columnCognome_Utente = New Global.System.Data.DataColumn("Cognome_Utente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCognome_Utente)
            Me.columnCod_Qualifica_Utente = New Global.System.Data.DataColumn("Cod_Qualifica_Utente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Qualifica_Utente)
            Me.columnCod_Sede_Utente = New Global.System.Data.DataColumn("Cod_Sede_Utente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Sede_Utente)
            Me.columnCod_Autorizzazione_Utente = New Global.System.Data.DataColumn("Cod_Autorizzazione_Utente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Autorizzazione_Utente)
            Me.columnOre_Lavorative_Utente = New Global.System.Data.DataColumn("Ore_Lavorative_Utente", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOre_Lavorative_Utente)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_Utente}, true))
            Me.columnID_Utente.AutoIncrement = true
            Me.columnID_Utente.AllowDBNull = false
            Me.columnID_Utente.Unique = true
            Me.columnUsername_Utente.MaxLength = 20
            Me.columnPassword_Utente.MaxLength = 20
            Me.columnNome_Utente.MaxLength = 50
            Me.columnCognome_Utente.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewTab_UtentiRow() As Tab_UtentiRow
            Return CType(Me.NewRow,Tab_UtentiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Tab_UtentiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Tab_UtentiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Tab_UtentiRowChangedEvent) Is Nothing) Then
                RaiseEvent Tab_UtentiRowChanged(Me, New Tab_UtentiRowChangeEvent(CType(e.Row,Tab_UtentiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Tab_UtentiRowChangingEvent) Is Nothing) Then
                RaiseEvent Tab_UtentiRowChanging(Me, New Tab_UtentiRowChangeEvent(CType(e.Row,Tab_UtentiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Tab_UtentiRowDeletedEvent) Is Nothing) Then
                RaiseEvent Tab_UtentiRowDeleted(Me, New Tab_UtentiRowChangeEvent(CType(e.Row,Tab_UtentiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Tab_UtentiRowDeletingEvent) Is Nothing) Then
                RaiseEvent Tab_UtentiRowDeleting(Me, New Tab_UtentiRowChangeEvent(CType(e.Row,Tab_UtentiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveTab_UtentiRow(ByVal row As Tab_UtentiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "Tab_UtentiDataTable"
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
    Public Class Tab_LavoriDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_Lavoro As Global.System.Data.DataColumn
        
        Private columnCod_Utente As Global.System.Data.DataColumn
        
        Private columnData_Lavoro As Global.System.Data.DataColumn
        
        Private columnCod_Attivita As Global.System.Data.DataColumn
        
        Private columnNome_Lavoro As Global.System.Data.DataColumn
        
        Private columnDescrizione_Lavoro As Global.System.Data.DataColumn
        
        Private columnTempo_Lavoro As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "Tab_Lavori"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ID_LavoroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Lavoro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Cod_UtenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Utente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Data_LavoroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData_Lavoro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Cod_AttivitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Attivita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Nome_LavoroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNome_Lavoro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Descrizione_LavoroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizione_Lavoro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Tempo_LavoroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempo_Lavoro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Tab_LavoriRow
            Get
                Return CType(Me.Rows(index),Tab_LavoriRow)
            End Get
        End Property
        
        Public Event Tab_LavoriRowChanging As Tab_LavoriRowChangeEventHandler
        
        Public Event Tab_LavoriRowChanged As Tab_LavoriRowChangeEventHandler
        
        Public Event Tab_LavoriRowDeleting As Tab_LavoriRowChangeEventHandler
        
        Public Event Tab_LavoriRowDeleted As Tab_LavoriRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddTab_LavoriRow(ByVal row As Tab_LavoriRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddTab_LavoriRow(ByVal parentTab_UtentiRowByTab_UtentiTab_Lavori As Tab_UtentiRow, ByVal Data_Lavoro As Date, ByVal parentTab_AttivitaRowByTab_AttivitaTab_Lavori As Tab_AttivitaRow, ByVal Nome_Lavoro As String, ByVal Descrizione_Lavoro As String, ByVal Tempo_Lavoro As Date) As Tab_LavoriRow
            Dim rowTab_LavoriRow As Tab_LavoriRow = CType(Me.NewRow,Tab_LavoriRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing}
            columnValuesArray(1) = parentTab_UtentiRowByTab_UtentiTab_Lavori(0)
            columnValuesArray(2) = Data_Lavoro
            columnValuesArray(3) = parentTab_AttivitaRowByTab_AttivitaTab_Lavori(0)
            columnValuesArray(4) = Nome_Lavoro
            columnValuesArray(5) = Descrizione_Lavoro
            columnValuesArray(6) = Tempo_Lavoro
            rowTab_LavoriRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTab_LavoriRow)
            Return rowTab_LavoriRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByID_Lavoro(ByVal ID_Lavoro As Integer) As Tab_LavoriRow
            Return CType(Me.Rows.Find(New Object() {ID_Lavoro}),Tab_LavoriRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Tab_LavoriDataTable = CType(MyBase.Clone,Tab_LavoriDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Tab_LavoriDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnID_Lavoro = MyBase.Columns("ID_Lavoro")
            Me.columnCod_Utente = MyBase.Columns("Cod_Utente")
            Me.columnData_Lavoro = MyBase.Columns("Data_Lavoro")
            Me.columnCod_Attivita = MyBase.Columns("Cod_Attivita")
            Me.columnNome_Lavoro = MyBase.Columns("Nome_Lavoro")
            Me.columnDescrizione_Lavoro = MyBase.Columns("Descrizione_Lavoro")
            Me.columnTempo_Lavoro = MyBase.Columns("Tempo_Lavoro")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnID_Lavoro = New Global.System.Data.DataColumn("ID_Lavoro", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Lavoro)
            Me.columnCod_Utente = New Global.System.Data.DataColumn("Cod_Utente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Utente)
            Me.columnData_Lavoro = New Global.System.Data.DataColumn("Data_Lavoro", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData_Lavoro)
            Me.columnCod_Attivita = New Global.System.Data.DataColumn("Cod_Attivita", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Attivita)
            Me.columnNome_Lavoro = New Global.System.Data.DataColumn("Nome_Lavoro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome_Lavoro)
            Me.columnDescrizione_Lavoro = New Global.System.Data.DataColumn("Descrizione_Lavoro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizione_Lavoro)
            Me.columnTempo_Lavoro = New Global.System.Data.DataColumn("Tempo_Lavoro", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempo_Lavoro)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_Lavoro}, true))
            Me.columnID_Lavoro.AutoIncrement = true
            Me.columnID_Lavoro.AllowDBNull = false
            Me.columnID_Lavoro.Unique = true
            Me.columnNome_Lavoro.MaxLength = 200
            Me.columnDescrizione_Lavoro.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewTab_LavoriRow() As Tab_LavoriRow
            Return CType(Me.NewRow,Tab_LavoriRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Tab_LavoriRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Tab_LavoriRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Tab_LavoriRowChangedEvent) Is Nothing) Then
                RaiseEvent Tab_LavoriRowChanged(Me, New Tab_LavoriRowChangeEvent(CType(e.Row,Tab_LavoriRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Tab_LavoriRowChangingEvent) Is Nothing) Then
                RaiseEvent Tab_LavoriRowChanging(Me, New Tab_LavoriRowChangeEvent(CType(e.Row,Tab_LavoriRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Tab_LavoriRowDeletedEvent) Is Nothing) Then
                RaiseEvent Tab_LavoriRowDeleted(Me, New Tab_LavoriRowChangeEvent(CType(e.Row,Tab_LavoriRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Tab_LavoriRowDeletingEvent) Is Nothing) Then
                RaiseEvent Tab_LavoriRowDeleting(Me, New Tab_LavoriRowChangeEvent(CType(e.Row,Tab_LavoriRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveTab_LavoriRow(ByVal row As Tab_LavoriRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "Tab_LavoriDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class Tab_PresenzeRow
        Inherits Global.System.Data.DataRow
        
        Private tableTab_Presenze As Tab_PresenzeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTab_Presenze = CType(Me.Table,Tab_PresenzeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Cod_Utente() As Integer
            Get
                Return CType(Me(Me.tableTab_Presenze.Cod_UtenteColumn),Integer)
            End Get
            Set
                Me(Me.tableTab_Presenze.Cod_UtenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Data_Presenza() As Date
            Get
                Return CType(Me(Me.tableTab_Presenze.Data_PresenzaColumn),Date)
            End Get
            Set
                Me(Me.tableTab_Presenze.Data_PresenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Extra() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Presenze.ExtraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Extra' nella tabella 'Tab_Presenze' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Presenze.ExtraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Entrata_Mattina() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTab_Presenze.Entrata_MattinaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Entrata_Mattina' nella tabella 'Tab_Presenze' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Presenze.Entrata_MattinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Uscita_Mattina() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTab_Presenze.Uscita_MattinaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Uscita_Mattina' nella tabella 'Tab_Presenze' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Presenze.Uscita_MattinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Entrata_Pomeriggio() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTab_Presenze.Entrata_PomeriggioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Entrata_Pomeriggio' nella tabella 'Tab_Presenze' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Presenze.Entrata_PomeriggioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Uscita_Pomeriggio() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTab_Presenze.Uscita_PomeriggioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Uscita_Pomeriggio' nella tabella 'Tab_Presenze' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Presenze.Uscita_PomeriggioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Tab_UtentiRow() As Tab_UtentiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Tab_UtentiTab_Presenze")),Tab_UtentiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Tab_UtentiTab_Presenze"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsExtraNull() As Boolean
            Return Me.IsNull(Me.tableTab_Presenze.ExtraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetExtraNull()
            Me(Me.tableTab_Presenze.ExtraColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
