Option Strict Off
Option Explicit On

Partial Public Class DBBellanorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Tab_ContattiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property ID_ContattoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Contatto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cod_Utente_DipendenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Utente_Dipendente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tipo_ContattoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Contatto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nome_ContattoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNome_Contatto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cognome_ContattoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCognome_Contatto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Intestazione_ContattoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntestazione_Contatto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tel_Casa_ContattoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Casa_Contatto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tel_Ufficio_ContattoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Ufficio_Contatto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tel_Cellulare_ContattoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Cellulare_Contatto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fax_ContattoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax_Contatto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Email_ContattoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail_Contatto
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Tab_ContattiRow
            Get
                Return CType(Me.Rows(index),Tab_ContattiRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTab_ContattiRow(ByVal row As Tab_ContattiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTab_ContattiRow(ByVal Cod_Utente_Dipendente As Integer, ByVal Tipo_Contatto As String, ByVal Nome_Contatto As String, ByVal Cognome_Contatto As String, ByVal Intestazione_Contatto As String, ByVal Tel_Casa_Contatto As String, ByVal Tel_Ufficio_Contatto As String, ByVal Tel_Cellulare_Contatto As String, ByVal Fax_Contatto As String, ByVal Email_Contatto As String) As Tab_ContattiRow
            Dim rowTab_ContattiRow As Tab_ContattiRow = CType(Me.NewRow,Tab_ContattiRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Cod_Utente_Dipendente, Tipo_Contatto, Nome_Contatto, Cognome_Contatto, Intestazione_Contatto, Tel_Casa_Contatto, Tel_Ufficio_Contatto, Tel_Cellulare_Contatto, Fax_Contatto, Email_Contatto}
            rowTab_ContattiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTab_ContattiRow)
            Return rowTab_ContattiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_Contatto(ByVal ID_Contatto As Integer) As Tab_ContattiRow
            Return CType(Me.Rows.Find(New Object() {ID_Contatto}),Tab_ContattiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Tab_ContattiDataTable = CType(MyBase.Clone,Tab_ContattiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Tab_ContattiDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Contatto = MyBase.Columns("ID_Contatto")
            Me.columnCod_Utente_Dipendente = MyBase.Columns("Cod_Utente_Dipendente")
            Me.columnTipo_Contatto = MyBase.Columns("Tipo_Contatto")
            Me.columnNome_Contatto = MyBase.Columns("Nome_Contatto")
            Me.columnCognome_Contatto = MyBase.Columns("Cognome_Contatto")
            Me.columnIntestazione_Contatto = MyBase.Columns("Intestazione_Contatto")
            Me.columnTel_Casa_Contatto = MyBase.Columns("Tel_Casa_Contatto")
            Me.columnTel_Ufficio_Contatto = MyBase.Columns("Tel_Ufficio_Contatto")
            Me.columnTel_Cellulare_Contatto = MyBase.Columns("Tel_Cellulare_Contatto")
            Me.columnFax_Contatto = MyBase.Columns("Fax_Contatto")
            Me.columnEmail_Contatto = MyBase.Columns("Email_Contatto")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_Contatto = New Global.System.Data.DataColumn("ID_Contatto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Contatto)
            Me.columnCod_Utente_Dipendente = New Global.System.Data.DataColumn("Cod_Utente_Dipendente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Utente_Dipendente)
            Me.columnTipo_Contatto = New Global.System.Data.DataColumn("Tipo_Contatto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Contatto)
            Me.columnNome_Contatto = New Global.System.Data.DataColumn("Nome_Contatto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome_Contatto)
            Me.columnCognome_Contatto = New Global.System.Data.DataColumn("Cognome_Contatto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCognome_Contatto)
            Me.columnIntestazione_Contatto = New Global.System.Data.DataColumn("Intestazione_Contatto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntestazione_Contatto)
            Me.columnTel_Casa_Contatto = New Global.System.Data.DataColumn("Tel_Casa_Contatto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_Casa_Contatto)
            Me.columnTel_Ufficio_Contatto = New Global.System.Data.DataColumn("Tel_Ufficio_Contatto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_Ufficio_Contatto)
            Me.columnTel_Cellulare_Contatto = New Global.System.Data.DataColumn("Tel_Cellulare_Contatto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_Cellulare_Contatto)
            Me.columnFax_Contatto = New Global.System.Data.DataColumn("Fax_Contatto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax_Contatto)
            Me.columnEmail_Contatto = New Global.System.Data.DataColumn("Email_Contatto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail_Contatto)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_Contatto}, true))
            Me.columnID_Contatto.AutoIncrement = true
            Me.columnID_Contatto.AllowDBNull = false
            Me.columnID_Contatto.Unique = true
            Me.columnTipo_Contatto.MaxLength = 20
            Me.columnNome_Contatto.MaxLength = 50
            Me.columnCognome_Contatto.MaxLength = 50
            Me.columnTel_Casa_Contatto.MaxLength = 20
            Me.columnTel_Ufficio_Contatto.MaxLength = 20
            Me.columnTel_Cellulare_Contatto.MaxLength = 20
            Me.columnFax_Contatto.MaxLength = 20
            Me.columnEmail_Contatto.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTab_ContattiRow() As Tab_ContattiRow
            Return CType(Me.NewRow,Tab_ContattiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Tab_ContattiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Tab_ContattiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Tab_ContattiRowChangedEvent) Is Nothing) Then
                RaiseEvent Tab_ContattiRowChanged(Me, New Tab_ContattiRowChangeEvent(CType(e.Row,Tab_ContattiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Tab_ContattiRowChangingEvent) Is Nothing) Then
                RaiseEvent Tab_ContattiRowChanging(Me, New Tab_ContattiRowChangeEvent(CType(e.Row,Tab_ContattiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Tab_ContattiRowDeletedEvent) Is Nothing) Then
                RaiseEvent Tab_ContattiRowDeleted(Me, New Tab_ContattiRowChangeEvent(CType(e.Row,Tab_ContattiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Tab_ContattiRowDeletingEvent) Is Nothing) Then
                RaiseEvent Tab_ContattiRowDeleting(Me, New Tab_ContattiRowChangeEvent(CType(e.Row,Tab_ContattiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTab_ContattiRow(ByVal row As Tab_ContattiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DBBellanorDataSet = New DBBellanorDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Tab_ContattiDataTable"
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
    Partial Public Class My_Tab_Presenze_UtenteDataTable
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
            Me.TableName = "My_Tab_Presenze_Utente"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As My_Tab_Presenze_UtenteRow
            Get
                Return CType(Me.Rows(index),My_Tab_Presenze_UtenteRow)
            End Get
        End Property
        
        Public Event My_Tab_Presenze_UtenteRowChanging As My_Tab_Presenze_UtenteRowChangeEventHandler
        
        Public Event My_Tab_Presenze_UtenteRowChanged As My_Tab_Presenze_UtenteRowChangeEventHandler
        
        Public Event My_Tab_Presenze_UtenteRowDeleting As My_Tab_Presenze_UtenteRowChangeEventHandler
        
        Public Event My_Tab_Presenze_UtenteRowDeleted As My_Tab_Presenze_UtenteRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMy_Tab_Presenze_UtenteRow(ByVal row As My_Tab_Presenze_UtenteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMy_Tab_Presenze_UtenteRow(ByVal parentTab_UtentiRowByTab_UtentiTab_Presenze1 As Tab_UtentiRow, ByVal Data_Presenza As Date, ByVal Extra As String, ByVal Entrata_Mattina As Date, ByVal Uscita_Mattina As Date, ByVal Entrata_Pomeriggio As Date, ByVal Uscita_Pomeriggio As Date) As My_Tab_Presenze_UtenteRow
            Dim rowMy_Tab_Presenze_UtenteRow As My_Tab_Presenze_UtenteRow = CType(Me.NewRow,My_Tab_Presenze_UtenteRow)
            Dim columnValuesArray() As Object = New Object() {parentTab_UtentiRowByTab_UtentiTab_Presenze1(0), Data_Presenza, Extra, Entrata_Mattina, Uscita_Mattina, Entrata_Pomeriggio, Uscita_Pomeriggio}
            rowMy_Tab_Presenze_UtenteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMy_Tab_Presenze_UtenteRow)
            Return rowMy_Tab_Presenze_UtenteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCod_UtenteData_Presenza(ByVal Cod_Utente As Integer, ByVal Data_Presenza As Date) As My_Tab_Presenze_UtenteRow
            Return CType(Me.Rows.Find(New Object() {Cod_Utente, Data_Presenza}),My_Tab_Presenze_UtenteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As My_Tab_Presenze_UtenteDataTable = CType(MyBase.Clone,My_Tab_Presenze_UtenteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New My_Tab_Presenze_UtenteDataTable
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
        Public Function NewMy_Tab_Presenze_UtenteRow() As My_Tab_Presenze_UtenteRow
            Return CType(Me.NewRow,My_Tab_Presenze_UtenteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New My_Tab_Presenze_UtenteRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(My_Tab_Presenze_UtenteRow)
        End Function
        
    End Class
    
End Class
