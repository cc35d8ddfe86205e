Option Strict Off
Option Explicit On

Partial Public Class DBBellanorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Tab_AttivitaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Area() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_Attivita.Cod_AreaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cod_Area' nella tabella 'Tab_Attivita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Attivita.Cod_AreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nome_Attivita() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Attivita.Nome_AttivitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nome_Attivita' nella tabella 'Tab_Attivita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Attivita.Nome_AttivitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione_Attivita() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Attivita.Descrizione_AttivitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descrizione_Attivita' nella tabella 'Tab_Attivita' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Attivita.Descrizione_AttivitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Accetta_Attivita() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTab_Attivita.Accetta_AttivitaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Accetta_Attivita' nella tabella 'Tab_Attivita' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Attivita.Accetta_AttivitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ngg_Stimati_Attivita() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_Attivita.Ngg_Stimati_AttivitaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ngg_Stimati_Attivita' nella tabella 'Tab_Attivita' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Attivita.Ngg_Stimati_AttivitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stato_Attivita() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Attivita.Stato_AttivitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stato_Attivita' nella tabella 'Tab_Attivita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Attivita.Stato_AttivitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property File_Proposta() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Attivita.File_PropostaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'File_Proposta' nella tabella 'Tab_Attivita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Attivita.File_PropostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tab_AreeRow() As Tab_AreeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Tab_AreeTab_Attivita")),Tab_AreeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Tab_AreeTab_Attivita"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsData_AttivitaNull() As Boolean
            Return Me.IsNull(Me.tableTab_Attivita.Data_AttivitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetData_AttivitaNull()
            Me(Me.tableTab_Attivita.Data_AttivitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCod_AreaNull() As Boolean
            Return Me.IsNull(Me.tableTab_Attivita.Cod_AreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCod_AreaNull()
            Me(Me.tableTab_Attivita.Cod_AreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNome_AttivitaNull() As Boolean
            Return Me.IsNull(Me.tableTab_Attivita.Nome_AttivitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNome_AttivitaNull()
            Me(Me.tableTab_Attivita.Nome_AttivitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizione_AttivitaNull() As Boolean
            Return Me.IsNull(Me.tableTab_Attivita.Descrizione_AttivitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizione_AttivitaNull()
            Me(Me.tableTab_Attivita.Descrizione_AttivitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccetta_AttivitaNull() As Boolean
            Return Me.IsNull(Me.tableTab_Attivita.Accetta_AttivitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccetta_AttivitaNull()
            Me(Me.tableTab_Attivita.Accetta_AttivitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNgg_Stimati_AttivitaNull() As Boolean
            Return Me.IsNull(Me.tableTab_Attivita.Ngg_Stimati_AttivitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNgg_Stimati_AttivitaNull()
            Me(Me.tableTab_Attivita.Ngg_Stimati_AttivitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStato_AttivitaNull() As Boolean
            Return Me.IsNull(Me.tableTab_Attivita.Stato_AttivitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStato_AttivitaNull()
            Me(Me.tableTab_Attivita.Stato_AttivitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFile_PropostaNull() As Boolean
            Return Me.IsNull(Me.tableTab_Attivita.File_PropostaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFile_PropostaNull()
            Me(Me.tableTab_Attivita.File_PropostaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTab_LavoriRows() As Tab_LavoriRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Tab_AttivitaTab_Lavori")),Tab_LavoriRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Tab_AutorizzazioniRow
        Inherits Global.System.Data.DataRow
        
        Private tableTab_Autorizzazioni As Tab_AutorizzazioniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTab_Autorizzazioni = CType(Me.Table,Tab_AutorizzazioniDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Autorizzazione() As Integer
            Get
                Return CType(Me(Me.tableTab_Autorizzazioni.ID_AutorizzazioneColumn),Integer)
            End Get
            Set
                Me(Me.tableTab_Autorizzazioni.ID_AutorizzazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nome_Autorizzazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Autorizzazioni.Nome_AutorizzazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nome_Autorizzazione' nella tabella 'Tab_Autorizzazioni' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Autorizzazioni.Nome_AutorizzazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amministazione_Autorizzazione() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTab_Autorizzazioni.Amministazione_AutorizzazioneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Amministazione_Autorizzazione' nella tabella 'Tab_Autoriz"& _ 
                            "zazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Autorizzazioni.Amministazione_AutorizzazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNome_AutorizzazioneNull() As Boolean
            Return Me.IsNull(Me.tableTab_Autorizzazioni.Nome_AutorizzazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNome_AutorizzazioneNull()
            Me(Me.tableTab_Autorizzazioni.Nome_AutorizzazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmministazione_AutorizzazioneNull() As Boolean
            Return Me.IsNull(Me.tableTab_Autorizzazioni.Amministazione_AutorizzazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmministazione_AutorizzazioneNull()
            Me(Me.tableTab_Autorizzazioni.Amministazione_AutorizzazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTab_UtentiRows() As Tab_UtentiRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Tab_AutorizzazioniTab_Utenti")),Tab_UtentiRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Tab_ClientiRow
        Inherits Global.System.Data.DataRow
        
        Private tableTab_Clienti As Tab_ClientiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTab_Clienti = CType(Me.Table,Tab_ClientiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Cliente() As Integer
            Get
                Return CType(Me(Me.tableTab_Clienti.ID_ClienteColumn),Integer)
            End Get
            Set
                Me(Me.tableTab_Clienti.ID_ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sigla_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Clienti.Sigla_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sigla_Cliente' nella tabella 'Tab_Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Clienti.Sigla_ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nome_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Clienti.Nome_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nome_Cliente' nella tabella 'Tab_Clienti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Clienti.Nome_ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSigla_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableTab_Clienti.Sigla_ClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSigla_ClienteNull()
            Me(Me.tableTab_Clienti.Sigla_ClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNome_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableTab_Clienti.Nome_ClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNome_ClienteNull()
            Me(Me.tableTab_Clienti.Nome_ClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTab_AreeRows() As Tab_AreeRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Tab_ClientiTab_Aree")),Tab_AreeRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Tab_Feste_StandardRow
        Inherits Global.System.Data.DataRow
        
        Private tableTab_Feste_Standard As Tab_Feste_StandardDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTab_Feste_Standard = CType(Me.Table,Tab_Feste_StandardDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Giorno_Festa() As Integer
            Get
                Return CType(Me(Me.tableTab_Feste_Standard.Giorno_FestaColumn),Integer)
            End Get
            Set
                Me(Me.tableTab_Feste_Standard.Giorno_FestaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mese_Festa() As Integer
            Get
                Return CType(Me(Me.tableTab_Feste_Standard.Mese_FestaColumn),Integer)
            End Get
            Set
                Me(Me.tableTab_Feste_Standard.Mese_FestaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nome_Festa() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Feste_Standard.Nome_FestaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nome_Festa' nella tabella 'Tab_Feste_Standard' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Feste_Standard.Nome_FestaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNome_FestaNull() As Boolean
            Return Me.IsNull(Me.tableTab_Feste_Standard.Nome_FestaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNome_FestaNull()
            Me(Me.tableTab_Feste_Standard.Nome_FestaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Tab_FestiviRow
        Inherits Global.System.Data.DataRow
        
        Private tableTab_Festivi As Tab_FestiviDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTab_Festivi = CType(Me.Table,Tab_FestiviDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data_Festivo() As Date
            Get
                Return CType(Me(Me.tableTab_Festivi.Data_FestivoColumn),Date)
            End Get
            Set
                Me(Me.tableTab_Festivi.Data_FestivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Sede_Festivo() As Integer
            Get
                Return CType(Me(Me.tableTab_Festivi.Cod_Sede_FestivoColumn),Integer)
            End Get
            Set
                Me(Me.tableTab_Festivi.Cod_Sede_FestivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nome_Festivo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Festivi.Nome_FestivoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nome_Festivo' nella tabella 'Tab_Festivi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Festivi.Nome_FestivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNome_FestivoNull() As Boolean
            Return Me.IsNull(Me.tableTab_Festivi.Nome_FestivoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNome_FestivoNull()
            Me(Me.tableTab_Festivi.Nome_FestivoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Tab_ProvinceRow
        Inherits Global.System.Data.DataRow
        
        Private tableTab_Province As Tab_ProvinceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTab_Province = CType(Me.Table,Tab_ProvinceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sigla_Provincia() As String
            Get
                Return CType(Me(Me.tableTab_Province.Sigla_ProvinciaColumn),String)
            End Get
            Set
                Me(Me.tableTab_Province.Sigla_ProvinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nome_Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Province.Nome_ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nome_Provincia' nella tabella 'Tab_Province' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Province.Nome_ProvinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Giorno_Patrono() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_Province.Giorno_PatronoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Giorno_Patrono' nella tabella 'Tab_Province' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Province.Giorno_PatronoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mese_Patrono() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_Province.Mese_PatronoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Mese_Patrono' nella tabella 'Tab_Province' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Province.Mese_PatronoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNome_ProvinciaNull() As Boolean
            Return Me.IsNull(Me.tableTab_Province.Nome_ProvinciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNome_ProvinciaNull()
            Me(Me.tableTab_Province.Nome_ProvinciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGiorno_PatronoNull() As Boolean
            Return Me.IsNull(Me.tableTab_Province.Giorno_PatronoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGiorno_PatronoNull()
            Me(Me.tableTab_Province.Giorno_PatronoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMese_PatronoNull() As Boolean
            Return Me.IsNull(Me.tableTab_Province.Mese_PatronoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMese_PatronoNull()
            Me(Me.tableTab_Province.Mese_PatronoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTab_SediRows() As Tab_SediRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Tab_ProvinceTab_Sedi")),Tab_SediRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Tab_QualificheRow
        Inherits Global.System.Data.DataRow
        
        Private tableTab_Qualifiche As Tab_QualificheDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTab_Qualifiche = CType(Me.Table,Tab_QualificheDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Qualifica() As Integer
            Get
                Return CType(Me(Me.tableTab_Qualifiche.ID_QualificaColumn),Integer)
            End Get
            Set
                Me(Me.tableTab_Qualifiche.ID_QualificaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nome_Qualifica() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Qualifiche.Nome_QualificaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nome_Qualifica' nella tabella 'Tab_Qualifiche' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Qualifiche.Nome_QualificaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNome_QualificaNull() As Boolean
            Return Me.IsNull(Me.tableTab_Qualifiche.Nome_QualificaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNome_QualificaNull()
            Me(Me.tableTab_Qualifiche.Nome_QualificaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTab_UtentiRows() As Tab_UtentiRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Tab_QualificheTab_Utenti")),Tab_UtentiRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Tab_SediRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTab_Sedi = CType(Me.Table,Tab_SediDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Sede() As Integer
            Get
                Return CType(Me(Me.tableTab_Sedi.ID_SedeColumn),Integer)
            End Get
            Set
                Me(Me.tableTab_Sedi.ID_SedeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nome_Sede() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Sedi.Nome_SedeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nome_Sede' nella tabella 'Tab_Sedi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Sedi.Nome_SedeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
