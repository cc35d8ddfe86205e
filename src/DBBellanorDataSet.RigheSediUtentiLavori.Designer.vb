Option Strict Off
Option Explicit On

Partial Public Class DBBellanorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Tab_SediRow
        Inherits Global.System.Data.DataRow
        
        Private tableTab_Sedi As Tab_SediDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Indirizzo_Sede() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Sedi.Indirizzo_SedeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Indirizzo_Sede' nella tabella 'Tab_Sedi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Sedi.Indirizzo_SedeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comune_Sede() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Sedi.Comune_SedeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Comune_Sede' nella tabella 'Tab_Sedi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Sedi.Comune_SedeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sigla_Provincia_Sede() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Sedi.Sigla_Provincia_SedeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sigla_Provincia_Sede' nella tabella 'Tab_Sedi' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Sedi.Sigla_Provincia_SedeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tab_ProvinceRow() As Tab_ProvinceRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Tab_ProvinceTab_Sedi")),Tab_ProvinceRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Tab_ProvinceTab_Sedi"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNome_SedeNull() As Boolean
            Return Me.IsNull(Me.tableTab_Sedi.Nome_SedeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNome_SedeNull()
            Me(Me.tableTab_Sedi.Nome_SedeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndirizzo_SedeNull() As Boolean
            Return Me.IsNull(Me.tableTab_Sedi.Indirizzo_SedeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndirizzo_SedeNull()
            Me(Me.tableTab_Sedi.Indirizzo_SedeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComune_SedeNull() As Boolean
            Return Me.IsNull(Me.tableTab_Sedi.Comune_SedeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComune_SedeNull()
            Me(Me.tableTab_Sedi.Comune_SedeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSigla_Provincia_SedeNull() As Boolean
            Return Me.IsNull(Me.tableTab_Sedi.Sigla_Provincia_SedeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSigla_Provincia_SedeNull()
            Me(Me.tableTab_Sedi.Sigla_Provincia_SedeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTab_UtentiRows() As Tab_UtentiRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Tab_SediTab_Utenti")),Tab_UtentiRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Tab_UtentiRow
        Inherits Global.System.Data.DataRow
        
        Private tableTab_Utenti As Tab_UtentiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTab_Utenti = CType(Me.Table,Tab_UtentiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Utente() As Integer
            Get
                Return CType(Me(Me.tableTab_Utenti.ID_UtenteColumn),Integer)
            End Get
            Set
                Me(Me.tableTab_Utenti.ID_UtenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Matricola_Utente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_Utenti.Matricola_UtenteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Matricola_Utente' nella tabella 'Tab_Utenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Utenti.Matricola_UtenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Username_Utente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Utenti.Username_UtenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Username_Utente' nella tabella 'Tab_Utenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Utenti.Username_UtenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Password_Utente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Utenti.Password_UtenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Password_Utente' nella tabella 'Tab_Utenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Utenti.Password_UtenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nome_Utente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Utenti.Nome_UtenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nome_Utente' nella tabella 'Tab_Utenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Utenti.Nome_UtenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cognome_Utente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Utenti.Cognome_UtenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cognome_Utente' nella tabella 'Tab_Utenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Utenti.Cognome_UtenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Qualifica_Utente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_Utenti.Cod_Qualifica_UtenteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cod_Qualifica_Utente' nella tabella 'Tab_Utenti' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Utenti.Cod_Qualifica_UtenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Sede_Utente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_Utenti.Cod_Sede_UtenteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cod_Sede_Utente' nella tabella 'Tab_Utenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Utenti.Cod_Sede_UtenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Autorizzazione_Utente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_Utenti.Cod_Autorizzazione_UtenteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cod_Autorizzazione_Utente' nella tabella 'Tab_Utenti' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Utenti.Cod_Autorizzazione_UtenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ore_Lavorative_Utente() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTab_Utenti.Ore_Lavorative_UtenteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ore_Lavorative_Utente' nella tabella 'Tab_Utenti' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Utenti.Ore_Lavorative_UtenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tab_AutorizzazioniRow() As Tab_AutorizzazioniRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Tab_AutorizzazioniTab_Utenti")),Tab_AutorizzazioniRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Tab_AutorizzazioniTab_Utenti"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tab_QualificheRow() As Tab_QualificheRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Tab_QualificheTab_Utenti")),Tab_QualificheRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Tab_QualificheTab_Utenti"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tab_SediRow() As Tab_SediRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Tab_SediTab_Utenti")),Tab_SediRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Tab_SediTab_Utenti"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMatricola_UtenteNull() As Boolean
            Return Me.IsNull(Me.tableTab_Utenti.Matricola_UtenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMatricola_UtenteNull()
            Me(Me.tableTab_Utenti.Matricola_UtenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUsername_UtenteNull() As Boolean
            Return Me.IsNull(Me.tableTab_Utenti.Username_UtenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUsername_UtenteNull()
            Me(Me.tableTab_Utenti.Username_UtenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPassword_UtenteNull() As Boolean
            Return Me.IsNull(Me.tableTab_Utenti.Password_UtenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPassword_UtenteNull()
            Me(Me.tableTab_Utenti.Password_UtenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNome_UtenteNull() As Boolean
            Return Me.IsNull(Me.tableTab_Utenti.Nome_UtenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNome_UtenteNull()
            Me(Me.tableTab_Utenti.Nome_UtenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCognome_UtenteNull() As Boolean
            Return Me.IsNull(Me.tableTab_Utenti.Cognome_UtenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCognome_UtenteNull()
            Me(Me.tableTab_Utenti.Cognome_UtenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCod_Qualifica_UtenteNull() As Boolean
            Return Me.IsNull(Me.tableTab_Utenti.Cod_Qualifica_UtenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCod_Qualifica_UtenteNull()
            Me(Me.tableTab_Utenti.Cod_Qualifica_UtenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCod_Sede_UtenteNull() As Boolean
            Return Me.IsNull(Me.tableTab_Utenti.Cod_Sede_UtenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCod_Sede_UtenteNull()
            Me(Me.tableTab_Utenti.Cod_Sede_UtenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCod_Autorizzazione_UtenteNull() As Boolean
            Return Me.IsNull(Me.tableTab_Utenti.Cod_Autorizzazione_UtenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCod_Autorizzazione_UtenteNull()
            Me(Me.tableTab_Utenti.Cod_Autorizzazione_UtenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOre_Lavorative_UtenteNull() As Boolean
            Return Me.IsNull(Me.tableTab_Utenti.Ore_Lavorative_UtenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOre_Lavorative_UtenteNull()
            Me(Me.tableTab_Utenti.Ore_Lavorative_UtenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTab_PresenzeRows() As Tab_PresenzeRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Tab_UtentiTab_Presenze")),Tab_PresenzeRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMy_Tab_Presenze_UtenteRows() As My_Tab_Presenze_UtenteRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Tab_UtentiTab_Presenze1")),My_Tab_Presenze_UtenteRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTab_LavoriRows() As Tab_LavoriRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Tab_UtentiTab_Lavori")),Tab_LavoriRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Tab_LavoriRow
        Inherits Global.System.Data.DataRow
        
        Private tableTab_Lavori As Tab_LavoriDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTab_Lavori = CType(Me.Table,Tab_LavoriDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Lavoro() As Integer
            Get
                Return CType(Me(Me.tableTab_Lavori.ID_LavoroColumn),Integer)
            End Get
            Set
                Me(Me.tableTab_Lavori.ID_LavoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Utente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_Lavori.Cod_UtenteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cod_Utente' nella tabella 'Tab_Lavori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Lavori.Cod_UtenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data_Lavoro() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTab_Lavori.Data_LavoroColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Data_Lavoro' nella tabella 'Tab_Lavori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Lavori.Data_LavoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Attivita() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_Lavori.Cod_AttivitaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cod_Attivita' nella tabella 'Tab_Lavori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Lavori.Cod_AttivitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nome_Lavoro() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Lavori.Nome_LavoroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nome_Lavoro' nella tabella 'Tab_Lavori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Lavori.Nome_LavoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione_Lavoro() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Lavori.Descrizione_LavoroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descrizione_Lavoro' nella tabella 'Tab_Lavori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Lavori.Descrizione_LavoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tempo_Lavoro() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTab_Lavori.Tempo_LavoroColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tempo_Lavoro' nella tabella 'Tab_Lavori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Lavori.Tempo_LavoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tab_AttivitaRow() As Tab_AttivitaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Tab_AttivitaTab_Lavori")),Tab_AttivitaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Tab_AttivitaTab_Lavori"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tab_PresenzeRowParent() As Tab_PresenzeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Tab_PresenzeTab_Lavori")),Tab_PresenzeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Tab_PresenzeTab_Lavori"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property My_Tab_Presenze_UtenteRowParent() As My_Tab_Presenze_UtenteRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Tab_PresenzeTab_Lavori1")),My_Tab_Presenze_UtenteRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Tab_PresenzeTab_Lavori1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tab_UtentiRow() As Tab_UtentiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Tab_UtentiTab_Lavori")),Tab_UtentiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Tab_UtentiTab_Lavori"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCod_UtenteNull() As Boolean
            Return Me.IsNull(Me.tableTab_Lavori.Cod_UtenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCod_UtenteNull()
            Me(Me.tableTab_Lavori.Cod_UtenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsData_LavoroNull() As Boolean
            Return Me.IsNull(Me.tableTab_Lavori.Data_LavoroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetData_LavoroNull()
            Me(Me.tableTab_Lavori.Data_LavoroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCod_AttivitaNull() As Boolean
            Return Me.IsNull(Me.tableTab_Lavori.Cod_AttivitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCod_AttivitaNull()
            Me(Me.tableTab_Lavori.Cod_AttivitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNome_LavoroNull() As Boolean
            Return Me.IsNull(Me.tableTab_Lavori.Nome_LavoroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNome_LavoroNull()
            Me(Me.tableTab_Lavori.Nome_LavoroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizione_LavoroNull() As Boolean
            Return Me.IsNull(Me.tableTab_Lavori.Descrizione_LavoroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizione_LavoroNull()
            Me(Me.tableTab_Lavori.Descrizione_LavoroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempo_LavoroNull() As Boolean
            Return Me.IsNull(Me.tableTab_Lavori.Tempo_LavoroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempo_LavoroNull()
            Me(Me.tableTab_Lavori.Tempo_LavoroColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Tab_PresenzeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Tab_PresenzeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Tab_PresenzeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Tab_PresenzeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Tab_ContattiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Tab_ContattiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Tab_ContattiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Tab_ContattiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
