' Defines strongly typed DataTable classes inside a DataSet: a client table keyed by an
' auto-numbered ID, a table keyed by day and month, and a table keyed by a date and a site code. A
' parameterless constructor wraps InitClass in BeginInit/EndInit to build columns and a primary
' key. The deserialization constructor and Clone instead call InitVars, which re-binds the cached
' column fields by name to columns the base class already rebuilt. NewRowFromBuilder makes NewRow
' and the Add overloads return the typed row classes, the OnRow* overrides forward base row events
' as typed events, and GetTypedTableSchema describes a table's XML shape for serialization.
Option Strict Off
Option Explicit On

Partial Public Class DBBellanorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Tab_ClientiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the schema in a fixed order, and that order is the ItemArray order callers must
        ''' follow. ID_Cliente is auto-incremented, so added rows receive the next number without
        ''' the caller supplying one. The MaxLength limits make DataColumn reject longer strings
        ''' with an ArgumentException when they are assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_Cliente = New Global.System.Data.DataColumn("ID_Cliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Cliente)
            Me.columnSigla_Cliente = New Global.System.Data.DataColumn("Sigla_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSigla_Cliente)
            Me.columnNome_Cliente = New Global.System.Data.DataColumn("Nome_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome_Cliente)
            ' The final True makes this unique constraint the table's primary key, which is what
            ' lets Rows.Find look rows up by ID_Cliente.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_Cliente}, true))
            Me.columnID_Cliente.AutoIncrement = true
            Me.columnID_Cliente.AllowDBNull = false
            Me.columnID_Cliente.Unique = true
            Me.columnSigla_Cliente.MaxLength = 20
            Me.columnNome_Cliente.MaxLength = 100
        End Sub
        
        ''' <summary>
        ''' NewRow calls the NewRowFromBuilder override, so this cast cannot fail. The row is
        ''' detached and is not in the table until it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTab_ClientiRow() As Tab_ClientiRow
            Return CType(Me.NewRow,Tab_ClientiRow)
        End Function
        
        ''' <summary>
        ''' Every row the base class creates, whether through NewRow, loading or cloning, passes
        ''' through here, so every row in the table is a Tab_ClientiRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Tab_ClientiRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which element type to use when it builds row arrays, for example
        ''' the results of Select.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Tab_ClientiRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first, so plain RowChanged handlers see the change before typed
        ''' handlers do. The typed event's argument object is built only when the hidden backing
        ''' field shows at least one subscriber.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Tab_ClientiRowChangedEvent) Is Nothing) Then
                RaiseEvent Tab_ClientiRowChanged(Me, New Tab_ClientiRowChangeEvent(CType(e.Row,Tab_ClientiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the change is committed, and an exception thrown by a handler propagates out
        ''' of the edit that triggered it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Tab_ClientiRowChangingEvent) Is Nothing) Then
                RaiseEvent Tab_ClientiRowChanging(Me, New Tab_ClientiRowChangeEvent(CType(e.Row,Tab_ClientiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By this point the row is in the Deleted state, so handlers that read its current values
        ''' get a DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Tab_ClientiRowDeletedEvent) Is Nothing) Then
                RaiseEvent Tab_ClientiRowDeleted(Me, New Tab_ClientiRowChangeEvent(CType(e.Row,Tab_ClientiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the row is marked deleted, while handlers can still read its values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Tab_ClientiRowDeletingEvent) Is Nothing) Then
                RaiseEvent Tab_ClientiRowDeleting(Me, New Tab_ClientiRowChangeEvent(CType(e.Row,Tab_ClientiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table entirely instead of marking it deleted, so a
        ''' later update through an adapter has no deletion to send for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTab_ClientiRow(ByVal row As Tab_ClientiRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' XmlSchemaProviderAttribute points the XML serializer here. The method adds the whole
        ''' DataSet schema to xs, then returns a type made of any number of inline XML Schema
        ''' elements followed by one required diffgram element. Two fixed attributes carry the
        ''' DataSet namespace and the table type name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DBBellanorDataSet = New DBBellanorDataSet()
            ' A fresh DataSet contributes its schema so that the namespace named in the fixed
            ' attribute is defined inside the same schema set.
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue acts as an unbounded maximum, so any number of inline schema
            ' elements is accepted, including none.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 makes the diffgram element, which holds the row data, required.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Tab_ClientiDataTable"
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
    Partial Public Class Tab_Feste_StandardDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The cached column fields are set by InitClass or InitVars and stay Nothing until one of
        ''' them runs, so the column properties and typed row accessors depend on that.
        ''' </summary>
        Private columnGiorno_Festa As Global.System.Data.DataColumn
        
        Private columnMese_Festa As Global.System.Data.DataColumn
        
        Private columnNome_Festa As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket the column and constraint setup so that it is applied as
        ''' one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Tab_Feste_Standard"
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
        
        ''' <summary>
        ''' Returns the cached column, which can be used as an indexer key or in expressions without
        ''' a lookup by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Giorno_FestaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGiorno_Festa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mese_FestaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMese_Festa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nome_FestaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNome_Festa
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(False) hides this row count from design-time property grids. The value is
        ''' simply Rows.Count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The index is zero-based, and an index outside 0 to Count-1 throws
        ''' IndexOutOfRangeException from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Tab_Feste_StandardRow
            Get
                Return CType(Me.Rows(index),Tab_Feste_StandardRow)
            End Get
        End Property
        
        ''' <summary>
        ''' VB stores subscribers in a hidden TabFieldEvent-style backing field, and the OnRow*
        ''' overrides test that field before building arguments.
        ''' </summary>
        Public Event Tab_Feste_StandardRowChanging As Tab_Feste_StandardRowChangeEventHandler
        
        Public Event Tab_Feste_StandardRowChanged As Tab_Feste_StandardRowChangeEventHandler
        
        Public Event Tab_Feste_StandardRowDeleting As Tab_Feste_StandardRowChangeEventHandler
        
        Public Event Tab_Feste_StandardRowDeleted As Tab_Feste_StandardRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTab_Feste_StandardRow(ByVal row As Tab_Feste_StandardRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The values follow InitClass column order. For example, (1, 5, name) gives the ItemArray
        ''' {1, 5, name}, and a second call with day 1 and month 5 throws ConstraintException
        ''' because that pair is the primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTab_Feste_StandardRow(ByVal Giorno_Festa As Integer, ByVal Mese_Festa As Integer, ByVal Nome_Festa As String) As Tab_Feste_StandardRow
            Dim rowTab_Feste_StandardRow As Tab_Feste_StandardRow = CType(Me.NewRow,Tab_Feste_StandardRow)
            Dim columnValuesArray() As Object = New Object() {Giorno_Festa, Mese_Festa, Nome_Festa}
            rowTab_Feste_StandardRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTab_Feste_StandardRow)
            Return rowTab_Feste_StandardRow
        End Function
        
        ''' <summary>
        ''' The key values must be passed in constraint order, day then month. Find returns Nothing
        ''' when no row matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByGiorno_FestaMese_Festa(ByVal Giorno_Festa As Integer, ByVal Mese_Festa As Integer) As Tab_Feste_StandardRow
            Return CType(Me.Rows.Find(New Object() {Giorno_Festa, Mese_Festa}),Tab_Feste_StandardRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the underlying DataRow objects untyped, so For Each loops need a cast to
        ''' Tab_Feste_StandardRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema through CreateInstance, which is why the cast holds.
        ''' InitVars then binds the fields to the clone's own columns; without it, the clone's
        ''' column properties would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Tab_Feste_StandardDataTable = CType(MyBase.Clone,Tab_Feste_StandardDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this when it needs an empty table of the same type, for example
        ''' while cloning or copying.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Tab_Feste_StandardDataTable()
        End Function
        
        ''' <summary>
        ''' Looks columns up by name, so renaming a column in InitClass without changing the name
        ''' here leaves the matching field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnGiorno_Festa = MyBase.Columns("Giorno_Festa")
            Me.columnMese_Festa = MyBase.Columns("Mese_Festa")
            Me.columnNome_Festa = MyBase.Columns("Nome_Festa")
        End Sub
        
        ''' <summary>
        ''' Column order here sets the argument and ItemArray order of the Add overload. Day and
        ''' month are both Integer, and no range check limits them to calendar values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnGiorno_Festa = New Global.System.Data.DataColumn("Giorno_Festa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiorno_Festa)
            Me.columnMese_Festa = New Global.System.Data.DataColumn("Mese_Festa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMese_Festa)
            Me.columnNome_Festa = New Global.System.Data.DataColumn("Nome_Festa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome_Festa)
            ' A composite primary key: a day-and-month pair may appear only once, though the same
            ' day may occur in different months.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGiorno_Festa, Me.columnMese_Festa}, true))
            Me.columnGiorno_Festa.AllowDBNull = false
            Me.columnMese_Festa.AllowDBNull = false
            Me.columnNome_Festa.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' The cast holds because NewRowFromBuilder creates this type. The row stays detached until
        ''' it is passed to AddTab_Feste_StandardRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTab_Feste_StandardRow() As Tab_Feste_StandardRow
            Return CType(Me.NewRow,Tab_Feste_StandardRow)
        End Function
        
        ''' <summary>
        ''' Makes every row the base class creates for this table a Tab_Feste_StandardRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Tab_Feste_StandardRow(builder)
        End Function
        
        ''' <summary>
        ''' Supplies the element type for row arrays the base class creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Tab_Feste_StandardRow)
        End Function
        
        ''' <summary>
        ''' Plain handlers run first, and the typed event and its argument object are produced only
        ''' when someone has subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Tab_Feste_StandardRowChangedEvent) Is Nothing) Then
                RaiseEvent Tab_Feste_StandardRowChanged(Me, New Tab_Feste_StandardRowChangeEvent(CType(e.Row,Tab_Feste_StandardRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' A handler exception thrown here propagates out of the edit that caused the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Tab_Feste_StandardRowChangingEvent) Is Nothing) Then
                RaiseEvent Tab_Feste_StandardRowChanging(Me, New Tab_Feste_StandardRowChangeEvent(CType(e.Row,Tab_Feste_StandardRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is already in the Deleted state here, so its current values can no longer be
        ''' read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Tab_Feste_StandardRowDeletedEvent) Is Nothing) Then
                RaiseEvent Tab_Feste_StandardRowDeleted(Me, New Tab_Feste_StandardRowChangeEvent(CType(e.Row,Tab_Feste_StandardRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Handlers can still read the row's values at this point, before it is marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Tab_Feste_StandardRowDeletingEvent) Is Nothing) Then
                RaiseEvent Tab_Feste_StandardRowDeleting(Me, New Tab_Feste_StandardRowChangeEvent(CType(e.Row,Tab_Feste_StandardRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright instead of marking it deleted, so no deletion is left for a
        ''' later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTab_Feste_StandardRow(ByVal row As Tab_Feste_StandardRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the same XML shape as the client table's schema provider; only the fixed
        ''' tableTypeName value differs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DBBellanorDataSet = New DBBellanorDataSet()
            ' A fresh DataSet supplies the schema that defines the namespace used in the fixed
            ' attribute.
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' The maximum of Decimal.MaxValue leaves the number of inline schema elements
            ' unbounded.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element carrying the rows must appear exactly once at minimum.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Tab_Feste_StandardDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Tab_FestiviDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Bound by InitClass or InitVars, and Nothing before either runs.
        ''' </summary>
        Private columnData_Festivo As Global.System.Data.DataColumn
        
        Private columnCod_Sede_Festivo As Global.System.Data.DataColumn
        
        Private columnNome_Festivo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the schema inside a BeginInit/EndInit pair, the same way as the other
        ''' parameterless constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Tab_Festivi"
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
        
        ''' <summary>
        ''' Returns the cached column, avoiding a lookup by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Data_FestivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData_Festivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cod_Sede_FestivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Sede_Festivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nome_FestivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNome_Festivo
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from design-time property grids; it reports Rows.Count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Zero-based, and an out-of-range index throws IndexOutOfRangeException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Tab_FestiviRow
            Get
                Return CType(Me.Rows(index),Tab_FestiviRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The OnRow* overrides shown in this file raise these typed events only when a subscriber
        ''' exists.
        ''' </summary>
        Public Event Tab_FestiviRowChanging As Tab_FestiviRowChangeEventHandler
        
        Public Event Tab_FestiviRowChanged As Tab_FestiviRowChangeEventHandler
        
        Public Event Tab_FestiviRowDeleting As Tab_FestiviRowChangeEventHandler
        
        Public Event Tab_FestiviRowDeleted As Tab_FestiviRowChangeEventHandler
        
        ''' <summary>
        ''' Adding a row from another table throws ArgumentException, and a duplicate date-and-site
        ''' pair throws ConstraintException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTab_FestiviRow(ByVal row As Tab_FestiviRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values are placed in InitClass column order: date, site code, name. The Date value keeps
        ''' any time of day it carries, and that time becomes part of the primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTab_FestiviRow(ByVal Data_Festivo As Date, ByVal Cod_Sede_Festivo As Integer, ByVal Nome_Festivo As String) As Tab_FestiviRow
            Dim rowTab_FestiviRow As Tab_FestiviRow = CType(Me.NewRow,Tab_FestiviRow)
            Dim columnValuesArray() As Object = New Object() {Data_Festivo, Cod_Sede_Festivo, Nome_Festivo}
            rowTab_FestiviRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTab_FestiviRow)
            Return rowTab_FestiviRow
        End Function
        
        ''' <summary>
        ''' Key order is date, then site code. Date comparison is exact, so a stored value that
        ''' carries a time of day is not found by the same day at midnight, and Find returns
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByData_FestivoCod_Sede_Festivo(ByVal Data_Festivo As Date, ByVal Cod_Sede_Festivo As Integer) As Tab_FestiviRow
            Return CType(Me.Rows.Find(New Object() {Data_Festivo, Cod_Sede_Festivo}),Tab_FestiviRow)
        End Function
        
        ''' <summary>
        ''' Yields untyped DataRow objects, so each item needs a cast to Tab_FestiviRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The cast holds through CreateInstance, and InitVars then points the fields at the
        ''' clone's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Tab_FestiviDataTable = CType(MyBase.Clone,Tab_FestiviDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Gives the base class an empty typed instance for cloning and copying.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Tab_FestiviDataTable()
        End Function
        
        ''' <summary>
        ''' The names must match those used in InitClass, or the corresponding field stays Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnData_Festivo = MyBase.Columns("Data_Festivo")
            Me.columnCod_Sede_Festivo = MyBase.Columns("Cod_Sede_Festivo")
            Me.columnNome_Festivo = MyBase.Columns("Nome_Festivo")
        End Sub
        
        ''' <summary>
        ''' Defines date, site code and name in that order. Name strings longer than 100 characters
        ''' are rejected when they are assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnData_Festivo = New Global.System.Data.DataColumn("Data_Festivo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData_Festivo)
            Me.columnCod_Sede_Festivo = New Global.System.Data.DataColumn("Cod_Sede_Festivo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Sede_Festivo)
            Me.columnNome_Festivo = New Global.System.Data.DataColumn("Nome_Festivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome_Festivo)
            ' The composite primary key lets the same date appear once per site code, and it is
            ' what Find searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnData_Festivo, Me.columnCod_Sede_Festivo}, true))
            Me.columnData_Festivo.AllowDBNull = false
            Me.columnCod_Sede_Festivo.AllowDBNull = false
            Me.columnNome_Festivo.MaxLength = 100
        End Sub
        
        ''' <summary>
        ''' The cast holds because NewRowFromBuilder builds Tab_FestiviRow, and the row stays
        ''' detached until it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTab_FestiviRow() As Tab_FestiviRow
            Return CType(Me.NewRow,Tab_FestiviRow)
        End Function
        
        ''' <summary>
        ''' Every row the base class creates for this table comes from here, so the typed casts
        ''' elsewhere in the class succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Tab_FestiviRow(builder)
        End Function
        
    End Class
    
End Class
