Option Strict Off
Option Explicit On

Partial Public Class DBBellanorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Tab_QualificheDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Tab_QualificheRowDeletingEvent) Is Nothing) Then
                RaiseEvent Tab_QualificheRowDeleting(Me, New Tab_QualificheRowChangeEvent(CType(e.Row,Tab_QualificheRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTab_QualificheRow(ByVal row As Tab_QualificheRow)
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
            attribute2.FixedValue = "Tab_QualificheDataTable"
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
    Public Class Tab_SediDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_Sede As Global.System.Data.DataColumn
        
        Private columnNome_Sede As Global.System.Data.DataColumn
        
        Private columnIndirizzo_Sede As Global.System.Data.DataColumn
        
        Private columnComune_Sede As Global.System.Data.DataColumn
        
        Private columnSigla_Provincia_Sede As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Tab_Sedi"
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
        Public ReadOnly Property ID_SedeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Sede
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nome_SedeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNome_Sede
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Indirizzo_SedeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirizzo_Sede
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Comune_SedeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComune_Sede
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sigla_Provincia_SedeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSigla_Provincia_Sede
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Tab_SediRow
            Get
                Return CType(Me.Rows(index),Tab_SediRow)
            End Get
        End Property
        
        Public Event Tab_SediRowChanging As Tab_SediRowChangeEventHandler
        
        Public Event Tab_SediRowChanged As Tab_SediRowChangeEventHandler
        
        Public Event Tab_SediRowDeleting As Tab_SediRowChangeEventHandler
        
        Public Event Tab_SediRowDeleted As Tab_SediRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTab_SediRow(ByVal row As Tab_SediRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTab_SediRow(ByVal Nome_Sede As String, ByVal Indirizzo_Sede As String, ByVal Comune_Sede As String, ByVal parentTab_ProvinceRowByTab_ProvinceTab_Sedi As Tab_ProvinceRow) As Tab_SediRow
            Dim rowTab_SediRow As Tab_SediRow = CType(Me.NewRow,Tab_SediRow)
            rowTab_SediRow.ItemArray = New Object() {Nothing, Nome_Sede, Indirizzo_Sede, Comune_Sede, parentTab_ProvinceRowByTab_ProvinceTab_Sedi(0)}
            Me.Rows.Add(rowTab_SediRow)
            Return rowTab_SediRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_Sede(ByVal ID_Sede As Integer) As Tab_SediRow
            Return CType(Me.Rows.Find(New Object() {ID_Sede}),Tab_SediRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Tab_SediDataTable = CType(MyBase.Clone,Tab_SediDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Tab_SediDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Sede = MyBase.Columns("ID_Sede")
            Me.columnNome_Sede = MyBase.Columns("Nome_Sede")
            Me.columnIndirizzo_Sede = MyBase.Columns("Indirizzo_Sede")
            Me.columnComune_Sede = MyBase.Columns("Comune_Sede")
            Me.columnSigla_Provincia_Sede = MyBase.Columns("Sigla_Provincia_Sede")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_Sede = New Global.System.Data.DataColumn("ID_Sede", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Sede)
            Me.columnNome_Sede = New Global.System.Data.DataColumn("Nome_Sede", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome_Sede)
            Me.columnIndirizzo_Sede = New Global.System.Data.DataColumn("Indirizzo_Sede", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo_Sede)
            Me.columnComune_Sede = New Global.System.Data.DataColumn("Comune_Sede", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComune_Sede)
            Me.columnSigla_Provincia_Sede = New Global.System.Data.DataColumn("Sigla_Provincia_Sede", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSigla_Provincia_Sede)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_Sede}, true))
            Me.columnID_Sede.AutoIncrement = true
            Me.columnID_Sede.AllowDBNull = false
            Me.columnID_Sede.Unique = true
            Me.columnNome_Sede.MaxLength = 100
            Me.columnIndirizzo_Sede.MaxLength = 100
            Me.columnComune_Sede.MaxLength = 50
            Me.columnSigla_Provincia_Sede.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTab_SediRow() As Tab_SediRow
            Return CType(Me.NewRow,Tab_SediRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Tab_SediRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Tab_SediRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Tab_SediRowChangedEvent) Is Nothing) Then
                RaiseEvent Tab_SediRowChanged(Me, New Tab_SediRowChangeEvent(CType(e.Row,Tab_SediRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Tab_SediRowChangingEvent) Is Nothing) Then
                RaiseEvent Tab_SediRowChanging(Me, New Tab_SediRowChangeEvent(CType(e.Row,Tab_SediRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Tab_SediRowDeletedEvent) Is Nothing) Then
                RaiseEvent Tab_SediRowDeleted(Me, New Tab_SediRowChangeEvent(CType(e.Row,Tab_SediRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Tab_SediRowDeletingEvent) Is Nothing) Then
                RaiseEvent Tab_SediRowDeleting(Me, New Tab_SediRowChangeEvent(CType(e.Row,Tab_SediRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTab_SediRow(ByVal row As Tab_SediRow)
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
            attribute2.FixedValue = "Tab_SediDataTable"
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
    Partial Public Class Tab_UtentiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_Utente As Global.System.Data.DataColumn
        
        Private columnMatricola_Utente As Global.System.Data.DataColumn
        
        Private columnUsername_Utente As Global.System.Data.DataColumn
        
        Private columnPassword_Utente As Global.System.Data.DataColumn
        
        Private columnNome_Utente As Global.System.Data.DataColumn
        
        Private columnCognome_Utente As Global.System.Data.DataColumn
        
        Private columnCod_Qualifica_Utente As Global.System.Data.DataColumn
        
        Private columnCod_Sede_Utente As Global.System.Data.DataColumn
        
        Private columnCod_Autorizzazione_Utente As Global.System.Data.DataColumn
        
        Private columnOre_Lavorative_Utente As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Tab_Utenti"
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
        Public ReadOnly Property ID_UtenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Utente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Matricola_UtenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatricola_Utente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Username_UtenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsername_Utente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Password_UtenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword_Utente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nome_UtenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNome_Utente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cognome_UtenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCognome_Utente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cod_Qualifica_UtenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Qualifica_Utente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cod_Sede_UtenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Sede_Utente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cod_Autorizzazione_UtenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Autorizzazione_Utente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ore_Lavorative_UtenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOre_Lavorative_Utente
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Tab_UtentiRow
            Get
                Return CType(Me.Rows(index),Tab_UtentiRow)
            End Get
        End Property
        
        Public Event Tab_UtentiRowChanging As Tab_UtentiRowChangeEventHandler
        
        Public Event Tab_UtentiRowChanged As Tab_UtentiRowChangeEventHandler
        
        Public Event Tab_UtentiRowDeleting As Tab_UtentiRowChangeEventHandler
        
        Public Event Tab_UtentiRowDeleted As Tab_UtentiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTab_UtentiRow(ByVal row As Tab_UtentiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTab_UtentiRow( _
                    ByVal Matricola_Utente As Integer,  _
                    ByVal Username_Utente As String,  _
                    ByVal Password_Utente As String,  _
                    ByVal Nome_Utente As String,  _
                    ByVal Cognome_Utente As String,  _
                    ByVal parentTab_QualificheRowByTab_QualificheTab_Utenti As Tab_QualificheRow,  _
                    ByVal parentTab_SediRowByTab_SediTab_Utenti As Tab_SediRow,  _
                    ByVal parentTab_AutorizzazioniRowByTab_AutorizzazioniTab_Utenti As Tab_AutorizzazioniRow,  _
                    ByVal Ore_Lavorative_Utente As Date) As Tab_UtentiRow
            Dim rowTab_UtentiRow As Tab_UtentiRow = CType(Me.NewRow,Tab_UtentiRow)
            rowTab_UtentiRow.ItemArray = New Object() {Nothing, Matricola_Utente, Username_Utente, Password_Utente, Nome_Utente, Cognome_Utente, parentTab_QualificheRowByTab_QualificheTab_Utenti(0), parentTab_SediRowByTab_SediTab_Utenti(0), parentTab_AutorizzazioniRowByTab_AutorizzazioniTab_Utenti(0), Ore_Lavorative_Utente}
            Me.Rows.Add(rowTab_UtentiRow)
            Return rowTab_UtentiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_Utente(ByVal ID_Utente As Integer) As Tab_UtentiRow
            Return CType(Me.Rows.Find(New Object() {ID_Utente}),Tab_UtentiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Tab_UtentiDataTable = CType(MyBase.Clone,Tab_UtentiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Tab_UtentiDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Utente = MyBase.Columns("ID_Utente")
            Me.columnMatricola_Utente = MyBase.Columns("Matricola_Utente")
            Me.columnUsername_Utente = MyBase.Columns("Username_Utente")
            Me.columnPassword_Utente = MyBase.Columns("Password_Utente")
            Me.columnNome_Utente = MyBase.Columns("Nome_Utente")
            Me.columnCognome_Utente = MyBase.Columns("Cognome_Utente")
            Me.columnCod_Qualifica_Utente = MyBase.Columns("Cod_Qualifica_Utente")
            Me.columnCod_Sede_Utente = MyBase.Columns("Cod_Sede_Utente")
            Me.columnCod_Autorizzazione_Utente = MyBase.Columns("Cod_Autorizzazione_Utente")
            Me.columnOre_Lavorative_Utente = MyBase.Columns("Ore_Lavorative_Utente")
        End Sub
        
    End Class
    
End Class
