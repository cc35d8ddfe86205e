'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DBBellanorDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DBBellanorDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableTab_Presenze As Tab_PresenzeDataTable
    
    Private tableTab_Contatti As Tab_ContattiDataTable
    
    Private tableMy_Tab_Presenze_Utente As My_Tab_Presenze_UtenteDataTable
    
    Private tableTab_Aree As Tab_AreeDataTable
    
    Private tableTab_Attivita As Tab_AttivitaDataTable
    
    Private tableTab_Autorizzazioni As Tab_AutorizzazioniDataTable
    
    Private tableTab_Clienti As Tab_ClientiDataTable
    
    Private tableTab_Feste_Standard As Tab_Feste_StandardDataTable
    
    Private tableTab_Festivi As Tab_FestiviDataTable
    
    Private tableTab_Province As Tab_ProvinceDataTable
    
    Private tableTab_Qualifiche As Tab_QualificheDataTable
    
    Private tableTab_Sedi As Tab_SediDataTable
    
    Private tableTab_Utenti As Tab_UtentiDataTable
    
    Private tableTab_Lavori As Tab_LavoriDataTable
    
    Private relationTab_UtentiTab_Presenze As Global.System.Data.DataRelation
    
    Private relationTab_UtentiTab_Presenze1 As Global.System.Data.DataRelation
    
    Private relationTab_ClientiTab_Aree As Global.System.Data.DataRelation
    
    Private relationTab_AreeTab_Attivita As Global.System.Data.DataRelation
    
    Private relationTab_ProvinceTab_Sedi As Global.System.Data.DataRelation
    
    Private relationTab_AutorizzazioniTab_Utenti As Global.System.Data.DataRelation
    
    Private relationTab_QualificheTab_Utenti As Global.System.Data.DataRelation
    
    Private relationTab_SediTab_Utenti As Global.System.Data.DataRelation
    
    Private relationTab_AttivitaTab_Lavori As Global.System.Data.DataRelation
    
    Private relationTab_PresenzeTab_Lavori As Global.System.Data.DataRelation
    
    Private relationTab_PresenzeTab_Lavori1 As Global.System.Data.DataRelation
    
    Private relationTab_UtentiTab_Lavori As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Tab_Presenze")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_PresenzeDataTable(ds.Tables("Tab_Presenze")))
            End If
            If (Not (ds.Tables("Tab_Contatti")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_ContattiDataTable(ds.Tables("Tab_Contatti")))
            End If
            If (Not (ds.Tables("My_Tab_Presenze_Utente")) Is Nothing) Then
                MyBase.Tables.Add(New My_Tab_Presenze_UtenteDataTable(ds.Tables("My_Tab_Presenze_Utente")))
            End If
            If (Not (ds.Tables("Tab_Aree")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_AreeDataTable(ds.Tables("Tab_Aree")))
            End If
            If (Not (ds.Tables("Tab_Attivita")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_AttivitaDataTable(ds.Tables("Tab_Attivita")))
            End If
            If (Not (ds.Tables("Tab_Autorizzazioni")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_AutorizzazioniDataTable(ds.Tables("Tab_Autorizzazioni")))
            End If
            If (Not (ds.Tables("Tab_Clienti")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_ClientiDataTable(ds.Tables("Tab_Clienti")))
            End If
            If (Not (ds.Tables("Tab_Feste_Standard")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_Feste_StandardDataTable(ds.Tables("Tab_Feste_Standard")))
            End If
            If (Not (ds.Tables("Tab_Festivi")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_FestiviDataTable(ds.Tables("Tab_Festivi")))
            End If
            If (Not (ds.Tables("Tab_Province")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_ProvinceDataTable(ds.Tables("Tab_Province")))
            End If
            If (Not (ds.Tables("Tab_Qualifiche")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_QualificheDataTable(ds.Tables("Tab_Qualifiche")))
            End If
            If (Not (ds.Tables("Tab_Sedi")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_SediDataTable(ds.Tables("Tab_Sedi")))
            End If
            If (Not (ds.Tables("Tab_Utenti")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_UtentiDataTable(ds.Tables("Tab_Utenti")))
            End If
            If (Not (ds.Tables("Tab_Lavori")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_LavoriDataTable(ds.Tables("Tab_Lavori")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tab_Presenze() As Tab_PresenzeDataTable
        Get
            Return Me.tableTab_Presenze
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tab_Contatti() As Tab_ContattiDataTable
        Get
            Return Me.tableTab_Contatti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property My_Tab_Presenze_Utente() As My_Tab_Presenze_UtenteDataTable
        Get
            Return Me.tableMy_Tab_Presenze_Utente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tab_Aree() As Tab_AreeDataTable
        Get
            Return Me.tableTab_Aree
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tab_Attivita() As Tab_AttivitaDataTable
        Get
            Return Me.tableTab_Attivita
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tab_Autorizzazioni() As Tab_AutorizzazioniDataTable
        Get
            Return Me.tableTab_Autorizzazioni
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tab_Clienti() As Tab_ClientiDataTable
        Get
            Return Me.tableTab_Clienti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tab_Feste_Standard() As Tab_Feste_StandardDataTable
        Get
            Return Me.tableTab_Feste_Standard
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tab_Festivi() As Tab_FestiviDataTable
        Get
            Return Me.tableTab_Festivi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tab_Province() As Tab_ProvinceDataTable
        Get
            Return Me.tableTab_Province
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tab_Qualifiche() As Tab_QualificheDataTable
        Get
            Return Me.tableTab_Qualifiche
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tab_Sedi() As Tab_SediDataTable
        Get
            Return Me.tableTab_Sedi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tab_Utenti() As Tab_UtentiDataTable
        Get
            Return Me.tableTab_Utenti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tab_Lavori() As Tab_LavoriDataTable
        Get
            Return Me.tableTab_Lavori
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DBBellanorDataSet = CType(MyBase.Clone,DBBellanorDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Tab_Presenze")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_PresenzeDataTable(ds.Tables("Tab_Presenze")))
            End If
            If (Not (ds.Tables("Tab_Contatti")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_ContattiDataTable(ds.Tables("Tab_Contatti")))
            End If
            If (Not (ds.Tables("My_Tab_Presenze_Utente")) Is Nothing) Then
                MyBase.Tables.Add(New My_Tab_Presenze_UtenteDataTable(ds.Tables("My_Tab_Presenze_Utente")))
            End If
            If (Not (ds.Tables("Tab_Aree")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_AreeDataTable(ds.Tables("Tab_Aree")))
            End If
            If (Not (ds.Tables("Tab_Attivita")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_AttivitaDataTable(ds.Tables("Tab_Attivita")))
            End If
            If (Not (ds.Tables("Tab_Autorizzazioni")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_AutorizzazioniDataTable(ds.Tables("Tab_Autorizzazioni")))
            End If
            If (Not (ds.Tables("Tab_Clienti")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_ClientiDataTable(ds.Tables("Tab_Clienti")))
            End If
            If (Not (ds.Tables("Tab_Feste_Standard")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_Feste_StandardDataTable(ds.Tables("Tab_Feste_Standard")))
            End If
            If (Not (ds.Tables("Tab_Festivi")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_FestiviDataTable(ds.Tables("Tab_Festivi")))
            End If
            If (Not (ds.Tables("Tab_Province")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_ProvinceDataTable(ds.Tables("Tab_Province")))
            End If
            If (Not (ds.Tables("Tab_Qualifiche")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_QualificheDataTable(ds.Tables("Tab_Qualifiche")))
            End If
            If (Not (ds.Tables("Tab_Sedi")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_SediDataTable(ds.Tables("Tab_Sedi")))
            End If
            If (Not (ds.Tables("Tab_Utenti")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_UtentiDataTable(ds.Tables("Tab_Utenti")))
            End If
            If (Not (ds.Tables("Tab_Lavori")) Is Nothing) Then
                MyBase.Tables.Add(New Tab_LavoriDataTable(ds.Tables("Tab_Lavori")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTab_Presenze = CType(MyBase.Tables("Tab_Presenze"),Tab_PresenzeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_Presenze) Is Nothing) Then
                Me.tableTab_Presenze.InitVars
            End If
        End If
        Me.tableTab_Contatti = CType(MyBase.Tables("Tab_Contatti"),Tab_ContattiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_Contatti) Is Nothing) Then
                Me.tableTab_Contatti.InitVars
            End If
        End If
        Me.tableMy_Tab_Presenze_Utente = CType(MyBase.Tables("My_Tab_Presenze_Utente"),My_Tab_Presenze_UtenteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMy_Tab_Presenze_Utente) Is Nothing) Then
                Me.tableMy_Tab_Presenze_Utente.InitVars
            End If
        End If
        Me.tableTab_Aree = CType(MyBase.Tables("Tab_Aree"),Tab_AreeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_Aree) Is Nothing) Then
                Me.tableTab_Aree.InitVars
            End If
        End If
        Me.tableTab_Attivita = CType(MyBase.Tables("Tab_Attivita"),Tab_AttivitaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_Attivita) Is Nothing) Then
                Me.tableTab_Attivita.InitVars
            End If
        End If
        Me.tableTab_Autorizzazioni = CType(MyBase.Tables("Tab_Autorizzazioni"),Tab_AutorizzazioniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_Autorizzazioni) Is Nothing) Then
                Me.tableTab_Autorizzazioni.InitVars
            End If
        End If
        Me.tableTab_Clienti = CType(MyBase.Tables("Tab_Clienti"),Tab_ClientiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_Clienti) Is Nothing) Then
                Me.tableTab_Clienti.InitVars
            End If
        End If
        Me.tableTab_Feste_Standard = CType(MyBase.Tables("Tab_Feste_Standard"),Tab_Feste_StandardDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_Feste_Standard) Is Nothing) Then
                Me.tableTab_Feste_Standard.InitVars
            End If
        End If
        Me.tableTab_Festivi = CType(MyBase.Tables("Tab_Festivi"),Tab_FestiviDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_Festivi) Is Nothing) Then
                Me.tableTab_Festivi.InitVars
            End If
        End If
        Me.tableTab_Province = CType(MyBase.Tables("Tab_Province"),Tab_ProvinceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_Province) Is Nothing) Then
                Me.tableTab_Province.InitVars
            End If
        End If
        Me.tableTab_Qualifiche = CType(MyBase.Tables("Tab_Qualifiche"),Tab_QualificheDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_Qualifiche) Is Nothing) Then
                Me.tableTab_Qualifiche.InitVars
            End If
        End If
        Me.tableTab_Sedi = CType(MyBase.Tables("Tab_Sedi"),Tab_SediDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_Sedi) Is Nothing) Then
                Me.tableTab_Sedi.InitVars
            End If
        End If
        Me.tableTab_Utenti = CType(MyBase.Tables("Tab_Utenti"),Tab_UtentiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_Utenti) Is Nothing) Then
                Me.tableTab_Utenti.InitVars
            End If
        End If
        Me.tableTab_Lavori = CType(MyBase.Tables("Tab_Lavori"),Tab_LavoriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTab_Lavori) Is Nothing) Then
                Me.tableTab_Lavori.InitVars
            End If
        End If
        Me.relationTab_UtentiTab_Presenze = Me.Relations("Tab_UtentiTab_Presenze")
        Me.relationTab_UtentiTab_Presenze1 = Me.Relations("Tab_UtentiTab_Presenze1")
        Me.relationTab_ClientiTab_Aree = Me.Relations("Tab_ClientiTab_Aree")
        Me.relationTab_AreeTab_Attivita = Me.Relations("Tab_AreeTab_Attivita")
        Me.relationTab_ProvinceTab_Sedi = Me.Relations("Tab_ProvinceTab_Sedi")
        Me.relationTab_AutorizzazioniTab_Utenti = Me.Relations("Tab_AutorizzazioniTab_Utenti")
        Me.relationTab_QualificheTab_Utenti = Me.Relations("Tab_QualificheTab_Utenti")
        Me.relationTab_SediTab_Utenti = Me.Relations("Tab_SediTab_Utenti")
        Me.relationTab_AttivitaTab_Lavori = Me.Relations("Tab_AttivitaTab_Lavori")
        Me.relationTab_PresenzeTab_Lavori = Me.Relations("Tab_PresenzeTab_Lavori")
        Me.relationTab_PresenzeTab_Lavori1 = Me.Relations("Tab_PresenzeTab_Lavori1")
        Me.relationTab_UtentiTab_Lavori = Me.Relations("Tab_UtentiTab_Lavori")
    End Sub
    
End Class
