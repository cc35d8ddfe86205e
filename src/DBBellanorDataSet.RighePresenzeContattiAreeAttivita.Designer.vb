Option Strict Off
Option Explicit On

Partial Public Class DBBellanorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Tab_PresenzeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntrata_MattinaNull() As Boolean
            Return Me.IsNull(Me.tableTab_Presenze.Entrata_MattinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntrata_MattinaNull()
            Me(Me.tableTab_Presenze.Entrata_MattinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUscita_MattinaNull() As Boolean
            Return Me.IsNull(Me.tableTab_Presenze.Uscita_MattinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUscita_MattinaNull()
            Me(Me.tableTab_Presenze.Uscita_MattinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntrata_PomeriggioNull() As Boolean
            Return Me.IsNull(Me.tableTab_Presenze.Entrata_PomeriggioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntrata_PomeriggioNull()
            Me(Me.tableTab_Presenze.Entrata_PomeriggioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUscita_PomeriggioNull() As Boolean
            Return Me.IsNull(Me.tableTab_Presenze.Uscita_PomeriggioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUscita_PomeriggioNull()
            Me(Me.tableTab_Presenze.Uscita_PomeriggioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTab_LavoriRows() As Tab_LavoriRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Tab_PresenzeTab_Lavori")),Tab_LavoriRow())
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Tab_ContattiRow
        Inherits Global.System.Data.DataRow
        
        Private tableTab_Contatti As Tab_ContattiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTab_Contatti = CType(Me.Table,Tab_ContattiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Contatto() As Integer
            Get
                Return CType(Me(Me.tableTab_Contatti.ID_ContattoColumn),Integer)
            End Get
            Set
                Me(Me.tableTab_Contatti.ID_ContattoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Utente_Dipendente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_Contatti.Cod_Utente_DipendenteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cod_Utente_Dipendente' nella tabella 'Tab_Contatti' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Contatti.Cod_Utente_DipendenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipo_Contatto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Contatti.Tipo_ContattoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tipo_Contatto' nella tabella 'Tab_Contatti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Contatti.Tipo_ContattoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nome_Contatto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Contatti.Nome_ContattoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nome_Contatto' nella tabella 'Tab_Contatti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Contatti.Nome_ContattoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cognome_Contatto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Contatti.Cognome_ContattoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cognome_Contatto' nella tabella 'Tab_Contatti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Contatti.Cognome_ContattoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Intestazione_Contatto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Contatti.Intestazione_ContattoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Intestazione_Contatto' nella tabella 'Tab_Contatti' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Contatti.Intestazione_ContattoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tel_Casa_Contatto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Contatti.Tel_Casa_ContattoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tel_Casa_Contatto' nella tabella 'Tab_Contatti' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Contatti.Tel_Casa_ContattoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tel_Ufficio_Contatto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Contatti.Tel_Ufficio_ContattoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tel_Ufficio_Contatto' nella tabella 'Tab_Contatti' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Contatti.Tel_Ufficio_ContattoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tel_Cellulare_Contatto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Contatti.Tel_Cellulare_ContattoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tel_Cellulare_Contatto' nella tabella 'Tab_Contatti' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Contatti.Tel_Cellulare_ContattoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax_Contatto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Contatti.Fax_ContattoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fax_Contatto' nella tabella 'Tab_Contatti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Contatti.Fax_ContattoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email_Contatto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Contatti.Email_ContattoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Email_Contatto' nella tabella 'Tab_Contatti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Contatti.Email_ContattoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCod_Utente_DipendenteNull() As Boolean
            Return Me.IsNull(Me.tableTab_Contatti.Cod_Utente_DipendenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCod_Utente_DipendenteNull()
            Me(Me.tableTab_Contatti.Cod_Utente_DipendenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipo_ContattoNull() As Boolean
            Return Me.IsNull(Me.tableTab_Contatti.Tipo_ContattoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipo_ContattoNull()
            Me(Me.tableTab_Contatti.Tipo_ContattoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNome_ContattoNull() As Boolean
            Return Me.IsNull(Me.tableTab_Contatti.Nome_ContattoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNome_ContattoNull()
            Me(Me.tableTab_Contatti.Nome_ContattoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCognome_ContattoNull() As Boolean
            Return Me.IsNull(Me.tableTab_Contatti.Cognome_ContattoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCognome_ContattoNull()
            Me(Me.tableTab_Contatti.Cognome_ContattoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIntestazione_ContattoNull() As Boolean
            Return Me.IsNull(Me.tableTab_Contatti.Intestazione_ContattoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIntestazione_ContattoNull()
            Me(Me.tableTab_Contatti.Intestazione_ContattoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTel_Casa_ContattoNull() As Boolean
            Return Me.IsNull(Me.tableTab_Contatti.Tel_Casa_ContattoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTel_Casa_ContattoNull()
            Me(Me.tableTab_Contatti.Tel_Casa_ContattoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTel_Ufficio_ContattoNull() As Boolean
            Return Me.IsNull(Me.tableTab_Contatti.Tel_Ufficio_ContattoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTel_Ufficio_ContattoNull()
            Me(Me.tableTab_Contatti.Tel_Ufficio_ContattoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTel_Cellulare_ContattoNull() As Boolean
            Return Me.IsNull(Me.tableTab_Contatti.Tel_Cellulare_ContattoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTel_Cellulare_ContattoNull()
            Me(Me.tableTab_Contatti.Tel_Cellulare_ContattoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFax_ContattoNull() As Boolean
            Return Me.IsNull(Me.tableTab_Contatti.Fax_ContattoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFax_ContattoNull()
            Me(Me.tableTab_Contatti.Fax_ContattoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmail_ContattoNull() As Boolean
            Return Me.IsNull(Me.tableTab_Contatti.Email_ContattoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmail_ContattoNull()
            Me(Me.tableTab_Contatti.Email_ContattoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class My_Tab_Presenze_UtenteRow
        Inherits Global.System.Data.DataRow
        
        Private tableMy_Tab_Presenze_Utente As My_Tab_Presenze_UtenteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMy_Tab_Presenze_Utente = CType(Me.Table,My_Tab_Presenze_UtenteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Utente() As Integer
            Get
                Return CType(Me(Me.tableMy_Tab_Presenze_Utente.Cod_UtenteColumn),Integer)
            End Get
            Set
                Me(Me.tableMy_Tab_Presenze_Utente.Cod_UtenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data_Presenza() As Date
            Get
                Return CType(Me(Me.tableMy_Tab_Presenze_Utente.Data_PresenzaColumn),Date)
            End Get
            Set
                Me(Me.tableMy_Tab_Presenze_Utente.Data_PresenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Extra() As String
            Get
                Try 
                    Return CType(Me(Me.tableMy_Tab_Presenze_Utente.ExtraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Extra' nella tabella 'My_Tab_Presenze_Utente' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMy_Tab_Presenze_Utente.ExtraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Entrata_Mattina() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMy_Tab_Presenze_Utente.Entrata_MattinaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Entrata_Mattina' nella tabella 'My_Tab_Presenze_Utente' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMy_Tab_Presenze_Utente.Entrata_MattinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Uscita_Mattina() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMy_Tab_Presenze_Utente.Uscita_MattinaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Uscita_Mattina' nella tabella 'My_Tab_Presenze_Utente' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMy_Tab_Presenze_Utente.Uscita_MattinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Entrata_Pomeriggio() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMy_Tab_Presenze_Utente.Entrata_PomeriggioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Entrata_Pomeriggio' nella tabella 'My_Tab_Presenze_Utente"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMy_Tab_Presenze_Utente.Entrata_PomeriggioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Uscita_Pomeriggio() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMy_Tab_Presenze_Utente.Uscita_PomeriggioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Uscita_Pomeriggio' nella tabella 'My_Tab_Presenze_Utente"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMy_Tab_Presenze_Utente.Uscita_PomeriggioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tab_UtentiRow() As Tab_UtentiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Tab_UtentiTab_Presenze1")),Tab_UtentiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Tab_UtentiTab_Presenze1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExtraNull() As Boolean
            Return Me.IsNull(Me.tableMy_Tab_Presenze_Utente.ExtraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExtraNull()
            Me(Me.tableMy_Tab_Presenze_Utente.ExtraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntrata_MattinaNull() As Boolean
            Return Me.IsNull(Me.tableMy_Tab_Presenze_Utente.Entrata_MattinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntrata_MattinaNull()
            Me(Me.tableMy_Tab_Presenze_Utente.Entrata_MattinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUscita_MattinaNull() As Boolean
            Return Me.IsNull(Me.tableMy_Tab_Presenze_Utente.Uscita_MattinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUscita_MattinaNull()
            Me(Me.tableMy_Tab_Presenze_Utente.Uscita_MattinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntrata_PomeriggioNull() As Boolean
            Return Me.IsNull(Me.tableMy_Tab_Presenze_Utente.Entrata_PomeriggioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntrata_PomeriggioNull()
            Me(Me.tableMy_Tab_Presenze_Utente.Entrata_PomeriggioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUscita_PomeriggioNull() As Boolean
            Return Me.IsNull(Me.tableMy_Tab_Presenze_Utente.Uscita_PomeriggioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUscita_PomeriggioNull()
            Me(Me.tableMy_Tab_Presenze_Utente.Uscita_PomeriggioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTab_LavoriRows() As Tab_LavoriRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Tab_PresenzeTab_Lavori1")),Tab_LavoriRow())
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Tab_AreeRow
        Inherits Global.System.Data.DataRow
        
        Private tableTab_Aree As Tab_AreeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTab_Aree = CType(Me.Table,Tab_AreeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Area() As Integer
            Get
                Return CType(Me(Me.tableTab_Aree.ID_AreaColumn),Integer)
            End Get
            Set
                Me(Me.tableTab_Aree.ID_AreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sigla_Area() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Aree.Sigla_AreaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sigla_Area' nella tabella 'Tab_Aree' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Aree.Sigla_AreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nome_Area() As String
            Get
                Try 
                    Return CType(Me(Me.tableTab_Aree.Nome_AreaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nome_Area' nella tabella 'Tab_Aree' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Aree.Nome_AreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Cliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTab_Aree.Cod_ClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cod_Cliente' nella tabella 'Tab_Aree' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Aree.Cod_ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tab_ClientiRow() As Tab_ClientiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Tab_ClientiTab_Aree")),Tab_ClientiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Tab_ClientiTab_Aree"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSigla_AreaNull() As Boolean
            Return Me.IsNull(Me.tableTab_Aree.Sigla_AreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSigla_AreaNull()
            Me(Me.tableTab_Aree.Sigla_AreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNome_AreaNull() As Boolean
            Return Me.IsNull(Me.tableTab_Aree.Nome_AreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNome_AreaNull()
            Me(Me.tableTab_Aree.Nome_AreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCod_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableTab_Aree.Cod_ClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCod_ClienteNull()
            Me(Me.tableTab_Aree.Cod_ClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTab_AttivitaRows() As Tab_AttivitaRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Tab_AreeTab_Attivita")),Tab_AttivitaRow())
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Tab_AttivitaRow
        Inherits Global.System.Data.DataRow
        
        Private tableTab_Attivita As Tab_AttivitaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTab_Attivita = CType(Me.Table,Tab_AttivitaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Attivita() As Integer
            Get
                Return CType(Me(Me.tableTab_Attivita.ID_AttivitaColumn),Integer)
            End Get
            Set
                Me(Me.tableTab_Attivita.ID_AttivitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data_Attivita() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTab_Attivita.Data_AttivitaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Data_Attivita' nella tabella 'Tab_Attivita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTab_Attivita.Data_AttivitaColumn) = value
            End Set
        End Property
        
    End Class

End Class
