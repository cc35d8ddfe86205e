Option Strict Off
Option Explicit On

Partial Public Class DBBellanorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class My_Tab_Presenze_UtenteDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.My_Tab_Presenze_UtenteRowChangedEvent) Is Nothing) Then
                RaiseEvent My_Tab_Presenze_UtenteRowChanged(Me, New My_Tab_Presenze_UtenteRowChangeEvent(CType(e.Row,My_Tab_Presenze_UtenteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.My_Tab_Presenze_UtenteRowChangingEvent) Is Nothing) Then
                RaiseEvent My_Tab_Presenze_UtenteRowChanging(Me, New My_Tab_Presenze_UtenteRowChangeEvent(CType(e.Row,My_Tab_Presenze_UtenteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.My_Tab_Presenze_UtenteRowDeletedEvent) Is Nothing) Then
                RaiseEvent My_Tab_Presenze_UtenteRowDeleted(Me, New My_Tab_Presenze_UtenteRowChangeEvent(CType(e.Row,My_Tab_Presenze_UtenteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.My_Tab_Presenze_UtenteRowDeletingEvent) Is Nothing) Then
                RaiseEvent My_Tab_Presenze_UtenteRowDeleting(Me, New My_Tab_Presenze_UtenteRowChangeEvent(CType(e.Row,My_Tab_Presenze_UtenteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMy_Tab_Presenze_UtenteRow(ByVal row As My_Tab_Presenze_UtenteRow)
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
            attribute2.FixedValue = "My_Tab_Presenze_UtenteDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Tab_AreeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_Area As Global.System.Data.DataColumn
        
        Private columnSigla_Area As Global.System.Data.DataColumn
        
        Private columnNome_Area As Global.System.Data.DataColumn
        
        Private columnCod_Cliente As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Tab_Aree"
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
        Public ReadOnly Property ID_AreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Area
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sigla_AreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSigla_Area
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nome_AreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNome_Area
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cod_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Cliente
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Tab_AreeRow
            Get
                Return CType(Me.Rows(index),Tab_AreeRow)
            End Get
        End Property
        
        Public Event Tab_AreeRowChanging As Tab_AreeRowChangeEventHandler
        
        Public Event Tab_AreeRowChanged As Tab_AreeRowChangeEventHandler
        
        Public Event Tab_AreeRowDeleting As Tab_AreeRowChangeEventHandler
        
        Public Event Tab_AreeRowDeleted As Tab_AreeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTab_AreeRow(ByVal row As Tab_AreeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTab_AreeRow(ByVal Sigla_Area As String, ByVal Nome_Area As String, ByVal parentTab_ClientiRowByTab_ClientiTab_Aree As Tab_ClientiRow) As Tab_AreeRow
            Dim rowTab_AreeRow As Tab_AreeRow = CType(Me.NewRow,Tab_AreeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Sigla_Area, Nome_Area, parentTab_ClientiRowByTab_ClientiTab_Aree(0)}
            rowTab_AreeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTab_AreeRow)
            Return rowTab_AreeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_Area(ByVal ID_Area As Integer) As Tab_AreeRow
            Return CType(Me.Rows.Find(New Object() {ID_Area}),Tab_AreeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Tab_AreeDataTable = CType(MyBase.Clone,Tab_AreeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Tab_AreeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Area = MyBase.Columns("ID_Area")
            Me.columnSigla_Area = MyBase.Columns("Sigla_Area")
            Me.columnNome_Area = MyBase.Columns("Nome_Area")
            Me.columnCod_Cliente = MyBase.Columns("Cod_Cliente")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_Area = New Global.System.Data.DataColumn("ID_Area", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Area)
            Me.columnSigla_Area = New Global.System.Data.DataColumn("Sigla_Area", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSigla_Area)
            Me.columnNome_Area = New Global.System.Data.DataColumn("Nome_Area", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome_Area)
            Me.columnCod_Cliente = New Global.System.Data.DataColumn("Cod_Cliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Cliente)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_Area}, true))
            Me.columnID_Area.AutoIncrement = true
            Me.columnID_Area.AllowDBNull = false
            Me.columnID_Area.Unique = true
            Me.columnSigla_Area.MaxLength = 20
            Me.columnNome_Area.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTab_AreeRow() As Tab_AreeRow
            Return CType(Me.NewRow,Tab_AreeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Tab_AreeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Tab_AreeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Tab_AreeRowChangedEvent) Is Nothing) Then
                RaiseEvent Tab_AreeRowChanged(Me, New Tab_AreeRowChangeEvent(CType(e.Row,Tab_AreeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Tab_AreeRowChangingEvent) Is Nothing) Then
                RaiseEvent Tab_AreeRowChanging(Me, New Tab_AreeRowChangeEvent(CType(e.Row,Tab_AreeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Tab_AreeRowDeletedEvent) Is Nothing) Then
                RaiseEvent Tab_AreeRowDeleted(Me, New Tab_AreeRowChangeEvent(CType(e.Row,Tab_AreeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Tab_AreeRowDeletingEvent) Is Nothing) Then
                RaiseEvent Tab_AreeRowDeleting(Me, New Tab_AreeRowChangeEvent(CType(e.Row,Tab_AreeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTab_AreeRow(ByVal row As Tab_AreeRow)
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
            attribute2.FixedValue = "Tab_AreeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Tab_AttivitaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID_Attivita As Global.System.Data.DataColumn
        
        Private columnData_Attivita As Global.System.Data.DataColumn
        
        Private columnCod_Area As Global.System.Data.DataColumn
        
        Private columnNome_Attivita As Global.System.Data.DataColumn
        
        Private columnDescrizione_Attivita As Global.System.Data.DataColumn
        
        Private columnAccetta_Attivita As Global.System.Data.DataColumn
        
        Private columnNgg_Stimati_Attivita As Global.System.Data.DataColumn
        
        Private columnStato_Attivita As Global.System.Data.DataColumn
        
        Private columnFile_Proposta As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Tab_Attivita"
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
        Public ReadOnly Property ID_AttivitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Attivita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Data_AttivitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData_Attivita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cod_AreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Area
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nome_AttivitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNome_Attivita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Descrizione_AttivitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizione_Attivita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Accetta_AttivitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccetta_Attivita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ngg_Stimati_AttivitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNgg_Stimati_Attivita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stato_AttivitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStato_Attivita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property File_PropostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFile_Proposta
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Tab_AttivitaRow
            Get
                Return CType(Me.Rows(index),Tab_AttivitaRow)
            End Get
        End Property
        
        Public Event Tab_AttivitaRowChanging As Tab_AttivitaRowChangeEventHandler
        
        Public Event Tab_AttivitaRowChanged As Tab_AttivitaRowChangeEventHandler
        
        Public Event Tab_AttivitaRowDeleting As Tab_AttivitaRowChangeEventHandler
        
        Public Event Tab_AttivitaRowDeleted As Tab_AttivitaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTab_AttivitaRow(ByVal row As Tab_AttivitaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTab_AttivitaRow(ByVal Data_Attivita As Date, ByVal parentTab_AreeRowByTab_AreeTab_Attivita As Tab_AreeRow, ByVal Nome_Attivita As String, ByVal Descrizione_Attivita As String, ByVal Accetta_Attivita As Boolean, ByVal Ngg_Stimati_Attivita As Integer, ByVal Stato_Attivita As String, ByVal File_Proposta As String) As Tab_AttivitaRow
            Dim rowTab_AttivitaRow As Tab_AttivitaRow = CType(Me.NewRow,Tab_AttivitaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Data_Attivita, parentTab_AreeRowByTab_AreeTab_Attivita(0), Nome_Attivita, Descrizione_Attivita, Accetta_Attivita, Ngg_Stimati_Attivita, Stato_Attivita, File_Proposta}
            rowTab_AttivitaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTab_AttivitaRow)
            Return rowTab_AttivitaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_Attivita(ByVal ID_Attivita As Integer) As Tab_AttivitaRow
            Return CType(Me.Rows.Find(New Object() {ID_Attivita}),Tab_AttivitaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Tab_AttivitaDataTable = CType(MyBase.Clone,Tab_AttivitaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Tab_AttivitaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Attivita = MyBase.Columns("ID_Attivita")
            Me.columnData_Attivita = MyBase.Columns("Data_Attivita")
            Me.columnCod_Area = MyBase.Columns("Cod_Area")
            Me.columnNome_Attivita = MyBase.Columns("Nome_Attivita")
            Me.columnDescrizione_Attivita = MyBase.Columns("Descrizione_Attivita")
            Me.columnAccetta_Attivita = MyBase.Columns("Accetta_Attivita")
            Me.columnNgg_Stimati_Attivita = MyBase.Columns("Ngg_Stimati_Attivita")
            Me.columnStato_Attivita = MyBase.Columns("Stato_Attivita")
            Me.columnFile_Proposta = MyBase.Columns("File_Proposta")
        End Sub
        
    End Class
    
End Class
