Imports System.Data.OleDb

Namespace DBBellanorDataSetTableAdapters

    ''' <summary>
    ''' Shared base of the table adapters. The commands are built from the columns and primary key
    ''' of the table passed in, over a new connection made from My.Settings each time, so a folder
    ''' chosen with Impostazioni › Directory is used from the next fill on.
    ''' </summary>
    Public MustInherit Class TableAdapterBase
        Inherits System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean = True

        ''' <summary>The database table behind the DataTable; the same name unless a subclass says otherwise.</summary>
        Protected Overridable Function Nome_Tabella(ByVal table As DataTable) As String
            Return table.TableName
        End Function

        Private Shared Function Crea_Comando(ByVal conn As OleDbConnection, ByVal testo As String) As OleDbCommand
            Return New OleDbCommand() With {.Connection = conn, .CommandText = testo, .UpdatedRowSource = UpdateRowSource.None}
        End Function

        Private Sub Aggiungi_Parametri(ByVal cmd As OleDbCommand, ByVal colonne As IEnumerable(Of DataColumn), ByVal versione As DataRowVersion)
            For Each col As DataColumn In colonne
                cmd.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter() With {.SourceColumn = col.ColumnName, .SourceVersion = versione})
            Next
        End Sub

        ''' <summary>Fills the table with the rows that filtro selects (all when empty), in key order.</summary>
        Protected Function Riempi(ByVal table As DataTable, ByVal filtro As String, ByVal ParamArray valori() As Object) As Integer
            Dim colonne = table.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName)
            Dim chiavi = table.PrimaryKey.Select(Function(c) c.ColumnName)
            Dim testo As String = "SELECT " & String.Join(", ", colonne) & " FROM " & Nome_Tabella(table) & filtro & " ORDER BY " & String.Join(", ", chiavi)
            Dim adapter As New OleDbDataAdapter(testo, New OleDbConnection(My.Settings.DBBellanorConnectionString))
            For n As Integer = 0 To valori.Length - 1
                adapter.SelectCommand.Parameters.AddWithValue("@Valore" & n, valori(n))
            Next
            If ClearBeforeFill Then table.Clear()
            Return adapter.Fill(table)
        End Function

        Public Function Fill(ByVal table As DataTable) As Integer
            Return Riempi(table, String.Empty)
        End Function

        ''' <summary>
        ''' Insert, update and delete commands over the table's columns, the key as the WHERE
        ''' clause.
        ''' </summary>
        Private Function Crea_Adapter(ByVal table As DataTable) As OleDbDataAdapter
            Dim conn As New OleDbConnection(My.Settings.DBBellanorConnectionString)
            Dim nome As String = Nome_Tabella(table)
            Dim chiavi() As DataColumn = table.PrimaryKey
            Dim dati = table.Columns.Cast(Of DataColumn)().Where(Function(c) Not c.AutoIncrement).ToList()
            Dim dove As String = " WHERE " & String.Join(" AND ", chiavi.Select(Function(c) c.ColumnName & " = ?"))
            Dim adapter As New OleDbDataAdapter()

            Dim insert As OleDbCommand = Crea_Comando(conn, "INSERT INTO " & nome & " (" & String.Join(", ", dati.Select(Function(c) c.ColumnName)) & ") VALUES (" & String.Join(", ", dati.Select(Function(c) "?")) & ")")
            Aggiungi_Parametri(insert, dati, DataRowVersion.Current)
            adapter.InsertCommand = insert
            Dim contatore As DataColumn = table.Columns.Cast(Of DataColumn)().FirstOrDefault(Function(c) c.AutoIncrement)
            If contatore IsNot Nothing Then AddHandler adapter.RowUpdated, Sub(sender, e) Leggi_Contatore(e, contatore, conn)

            Dim update As OleDbCommand = Crea_Comando(conn, "UPDATE " & nome & " SET " & String.Join(", ", dati.Select(Function(c) c.ColumnName & " = ?")) & dove)
            Aggiungi_Parametri(update, dati, DataRowVersion.Current)
            Aggiungi_Parametri(update, chiavi, DataRowVersion.Original)
            adapter.UpdateCommand = update

            Dim delete As OleDbCommand = Crea_Comando(conn, "DELETE FROM " & nome & dove)
            Aggiungi_Parametri(delete, chiavi, DataRowVersion.Original)
            adapter.DeleteCommand = delete
            Return adapter
        End Function

        ''' <summary>
        ''' After an insert the row takes the key that the database gave it. A row added in memory
        ''' that already holds that key moves on to a free one, since it has no key of its own yet.
        ''' </summary>
        Private Shared Sub Leggi_Contatore(ByVal e As Common.RowUpdatedEventArgs, ByVal contatore As DataColumn, ByVal conn As OleDbConnection)
            If e.StatementType <> StatementType.Insert OrElse e.Status <> UpdateStatus.Continue Then Exit Sub
            Dim nuovo As Integer = CInt(Crea_Comando(conn, "SELECT last_insert_rowid()").ExecuteScalar())
            Dim occupato As DataRow = contatore.Table.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) r IsNot e.Row AndAlso r.RowState <> DataRowState.Deleted AndAlso nuovo.Equals(r(contatore)))
            If occupato IsNot Nothing Then occupato(contatore) = contatore.Table.Compute("MAX(" & contatore.ColumnName & ")", "") + 1
            e.Row(contatore) = nuovo
        End Sub

        Public Function Update(ByVal row As DataRow) As Integer
            Return Crea_Adapter(row.Table).Update(New DataRow() {row})
        End Function

        Public Function Update(ByVal table As DataTable) As Integer
            Return Crea_Adapter(table).Update(table)
        End Function
    End Class

    Public Class Tab_AreeTableAdapter
        Inherits TableAdapterBase
    End Class

    Public Class Tab_AttivitaTableAdapter
        Inherits TableAdapterBase
    End Class

    Public Class Tab_AutorizzazioniTableAdapter
        Inherits TableAdapterBase
    End Class

    Public Class Tab_ClientiTableAdapter
        Inherits TableAdapterBase
    End Class

    Public Class Tab_ContattiTableAdapter
        Inherits TableAdapterBase
    End Class

    Public Class Tab_FestiviTableAdapter
        Inherits TableAdapterBase
    End Class

    Public Class Tab_LavoriTableAdapter
        Inherits TableAdapterBase
    End Class

    Public Class Tab_SediTableAdapter
        Inherits TableAdapterBase
    End Class

    Public Class Tab_UtentiTableAdapter
        Inherits TableAdapterBase
    End Class

    Public Class Tab_ProvinceTableAdapter
        Inherits TableAdapterBase
    End Class

    Public Class Tab_QualificheTableAdapter
        Inherits TableAdapterBase
    End Class

    Public Class Tab_Feste_StandardTableAdapter
        Inherits TableAdapterBase
    End Class

    Public Class Tab_PresenzeTableAdapter
        Inherits TableAdapterBase

        ''' <summary>The user's days from Data_Da to Data_A inclusive, in date order.</summary>
        Public Overloads Function Fill(ByVal table As DBBellanorDataSet.Tab_PresenzeDataTable, ByVal Cod_Utente As Integer, ByVal Data_Da As Date, ByVal Data_A As Date) As Integer
            Return Riempi(table, " WHERE Cod_Utente = ? AND Data_Presenza BETWEEN ? AND ?", Cod_Utente, Data_Da, Data_A)
        End Function
    End Class

    ''' <summary>A second view of Tab_Presenze: all the days of one user.</summary>
    Public Class My_Tab_Presenze_UtenteTableAdapter
        Inherits TableAdapterBase

        Protected Overrides Function Nome_Tabella(ByVal table As DataTable) As String
            Return "Tab_Presenze"
        End Function

        Public Overloads Function Fill(ByVal table As DBBellanorDataSet.My_Tab_Presenze_UtenteDataTable, ByVal Cod_Utente As Integer) As Integer
            Return Riempi(table, " WHERE Cod_Utente = ?", Cod_Utente)
        End Function
    End Class

End Namespace
