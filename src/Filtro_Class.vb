' Keeps a set of filter values for each of the five scopes named ATT, CON, PRE, FES and UTE, and
' turns them into a BindingSource filter expression. Every public method first maps the scope code
' to a slot through Set_Indice and stores it in the shared field Indice. It then reads or writes
' that slot in the parallel arrays. Callers set values with the Set_ and Reset_ methods, then call
' Set_Filtro, which joins that scope's non-empty values with AND and assigns the result to the
' given BindingSource. An unknown scope code makes every method do nothing or return 0 or an empty
' string.
Imports System.Windows.Forms

Public Class Filtro_Class

#Region "Declarations Variables"
    ''' <summary>
    ''' Parallel arrays indexed by the slot from Set_Indice. Each has eight entries, of which these
    ''' methods reach 0 to 4. A 0 or empty entry means that value adds no condition in Set_Filtro.
    ''' </summary>
    Public Anno() As Integer = New Integer() {0, 0, 0, 0, 0, 0, 0, 0}
    Public Mese() As Integer = New Integer() {0, 0, 0, 0, 0, 0, 0, 0}
    Public Cod_Sede() As Integer = New Integer() {0, 0, 0, 0, 0, 0, 0, 0}
    Public Cod_Area() As Integer = New Integer() {0, 0, 0, 0, 0, 0, 0, 0}
    Public Cod_Attivita() As Integer = New Integer() {0, 0, 0, 0, 0, 0, 0, 0}
    Public Cod_Festivo() As Integer = New Integer() {0, 0, 0, 0, 0, 0, 0, 0}
    Public Tipo() As String = New String() {"", "", "", "", "", "", "", ""}
    Public Chiave_Ricerca() As String = New String() {"", "", "", "", "", "", "", ""}
    ''' <summary>
    ''' Set_Filtro always assigns both just before reading them, so nothing carries over between
    ''' calls.
    ''' </summary>
    Dim Data_Da, Data_A As DateTime
    ''' <summary>
    ''' Slot of the last scope code looked up; every public method overwrites it before using it.
    ''' </summary>
    Dim Indice As Integer?
#End Region

#Region "Private Functions"
    ''' <summary>
    ''' Maps a scope code to its slot, 0 to 4. Any other code, Nothing included, gives Nothing,
    ''' which every caller treats as a reason to skip the call.
    ''' </summary>
    Private Function Set_Indice(ByVal scheda As String) As Integer?
        Select Case scheda
            Case "ATT" : Return 0
            Case "CON" : Return 1
            Case "PRE" : Return 2
            Case "FES" : Return 3
            Case "UTE" : Return 4
        End Select
        Return Nothing
    End Function
#End Region

#Region "Public Procedures"

    Public Sub Set_Tipo(ByVal scheda As String, ByVal tipo As String)
        Indice = Set_Indice(scheda)
        ' Indexing with the nullable converts it to Integer, which is why HasValue is checked
        ' first.
        If Indice.HasValue Then Me.Tipo(Indice) = tipo
    End Sub

    ''' <summary>
    ''' An unknown scope returns the same empty string as a cleared slot, so callers cannot tell the
    ''' two apart.
    ''' </summary>
    Public Function Get_Tipo(ByVal scheda As String) As String
        Indice = Set_Indice(scheda)
        If Indice.HasValue Then
            Return Me.Tipo(Indice)
        Else
            Return String.Empty
        End If
    End Function

    Public Sub Reset_Tipo(ByVal scheda As String)
        Indice = Set_Indice(scheda)
        If Indice.HasValue Then Me.Tipo(Indice) = String.Empty
    End Sub

    ''' <summary>
    ''' A Nothing year or month is stored as 0, which Set_Filtro reads as no year or no month.
    ''' </summary>
    Public Sub Set_Periodo(ByVal scheda As String, ByVal anno As Integer?, ByVal mese As Integer?)
        Indice = Set_Indice(scheda)
        If Indice.HasValue Then
            Me.Anno(Indice) = anno.GetValueOrDefault()
            Me.Mese(Indice) = mese.GetValueOrDefault()
        End If
    End Sub

    Public Sub Set_Festivo(ByVal scheda As String, ByVal Cod_Festivo As Integer)
        Indice = Set_Indice(scheda)
        If Indice.HasValue Then Me.Cod_Festivo(Indice) = Cod_Festivo
    End Sub

    Public Sub Set_Cod_Area(ByVal scheda As String, ByVal Cod_Area As Integer)
        Indice = Set_Indice(scheda)
        If Indice.HasValue Then Me.Cod_Area(Indice) = Cod_Area
    End Sub

    ''' <summary>
    ''' Returns 0 for an unknown scope, the same value as an unset area.
    ''' </summary>
    Public Function Get_Cod_Area(ByVal scheda As String) As Integer
        Indice = Set_Indice(scheda)
        If Indice.HasValue Then
            Return Me.Cod_Area(Indice)
        Else
            Return 0
        End If
    End Function

    Public Sub Set_Cod_Sede(ByVal scheda As String, ByVal Cod_Sede As Integer)
        Indice = Set_Indice(scheda)
        If Indice.HasValue Then Me.Cod_Sede(Indice) = Cod_Sede
    End Sub

    Public Function Get_Cod_Sede(ByVal scheda As String) As Integer
        Indice = Set_Indice(scheda)
        If Indice.HasValue Then
            Return Me.Cod_Sede(Indice)
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Unlike Set_Periodo, this leaves Mese as it was, so an earlier month still narrows an ATT
    ''' filter.
    ''' </summary>
    Public Sub Set_Anno(ByVal scheda As String, ByVal anno As Integer)
        Indice = Set_Indice(scheda)
        If Indice.HasValue Then Me.Anno(Indice) = anno
    End Sub

    Public Function Get_Anno(ByVal scheda As String) As Integer
        Indice = Set_Indice(scheda)
        If Indice.HasValue Then
            Return Me.Anno(Indice)
        Else
            Return 0
        End If
    End Function

    Public Sub Set_Mese(ByVal scheda As String, ByVal mese As Integer)
        Indice = Set_Indice(scheda)
        If Indice.HasValue Then Me.Mese(Indice) = mese
    End Sub

    Public Function Get_Mese(ByVal scheda As String) As Integer
        Indice = Set_Indice(scheda)
        If Indice.HasValue Then
            Return Me.Mese(Indice)
        Else
            Return 0
        End If
    End Function

    Public Sub Set_Cod_Attivita(ByVal scheda As String, ByVal cod_attivita As Integer)
        Indice = Set_Indice(scheda)
        If Indice.HasValue Then Me.Cod_Attivita(Indice) = cod_attivita
    End Sub

    Public Sub Set_Chiave_Ricerca(ByVal scheda As String, ByVal chiave_ricerca As String)
        Indice = Set_Indice(scheda)
        If Indice.HasValue Then Me.Chiave_Ricerca(Indice) = chiave_ricerca
    End Sub

    Public Sub Reset_Chiave_Ricerca(ByVal scheda As String)
        Indice = Set_Indice(scheda)
        If Indice.HasValue Then Me.Chiave_Ricerca(Indice) = String.Empty
    End Sub

    Public Function Get_Chiave_Ricerca(ByVal scheda As String) As String
        Indice = Set_Indice(scheda)
        If Indice.HasValue Then
            Return Me.Chiave_Ricerca(Indice)
        Else
            Return String.Empty
        End If
    End Function

    ''' <summary>
    ''' Clears every value of the scope except Cod_Sede, which keeps its value and so still adds its
    ''' condition in Set_Filtro for FES and UTE.
    ''' </summary>
    Public Sub Reset_Filtro(ByVal scheda As String)
        Indice = Set_Indice(scheda)
        If Not Indice.HasValue Then Exit Sub
        Me.Anno(Indice) = 0
        Me.Mese(Indice) = 0
        Me.Cod_Area(Indice) = 0
        Me.Cod_Attivita(Indice) = 0
        Me.Cod_Festivo(Indice) = 0
        Me.Tipo(Indice) = String.Empty
        Me.Chiave_Ricerca(Indice) = String.Empty
    End Sub

    ''' <summary>
    ''' Builds the filter in a fixed order: search key, area, site, period, type. Each part is
    ''' joined with AND when filtro already has text. Which parts apply depends on the scope: the
    ''' key on ATT, CON and UTE, area on all five, site on FES and UTE, year on ATT and FES, month
    ''' only on ATT, and type on ATT and CON. Example: CON with key Rossi and Tipo Azienda gives
    ''' Intestazione_Contatto LIKE '%Rossi%' AND Tipo_Contatto = 'Azienda'.
    ''' </summary>
    Public Sub Set_Filtro(ByVal scheda As String, ByVal Bs As BindingSource)
        Dim filtro As String = String.Empty
        Indice = Set_Indice(scheda)
        ' With an unknown scope Bs.Filter is left untouched.
        If Indice.HasValue Then
            If Not String.IsNullOrEmpty(Me.Chiave_Ricerca(Indice)) Then
                Dim chiave As String = Testo_Like(Me.Chiave_Ricerca(Indice))
                If String.IsNullOrEmpty(filtro) Then
                    ' The parentheses around the OR pairs keep them together when later conditions
                    ' are joined with AND. PRE and FES get no key condition.
                    Select Case scheda
                        ' chiave stays inside the literal, e.g. D'Angelo becomes 'D''Angelo', and
                        ' its brackets and wildcards match themselves. The % on both sides matches
                        ' the key anywhere in the column.
                        Case "ATT" : filtro = "(Nome_Attivita LIKE '%" & chiave & "%' OR Descrizione_Attivita LIKE '%" & chiave & "%')"
                        Case "CON" : filtro = "Intestazione_Contatto LIKE '%" & chiave & "%'"
                        Case "UTE" : filtro = "(Nome_Utente LIKE '%" & chiave & "%' OR Cognome_Utente LIKE '%" & chiave & "%')"
                    End Select
                Else
                    Select Case scheda
                        Case "ATT" : filtro &= " AND (Nome_Attivita LIKE '%" & chiave & "%' OR Descrizione_Attivita LIKE '%" & chiave & "%')"
                        Case "CON" : filtro &= "AND Intestazione_Contatto LIKE '%" & chiave & "%'"
                        Case "UTE" : filtro &= " AND (Nome_Utente LIKE '%" & chiave & "%' OR Cognome_Utente LIKE '%" & chiave & "%')"
                    End Select
                End If
            End If
            ' Only a positive code adds a condition, so 0 means any area. The column name is the
            ' same for every scope.
            If Me.Cod_Area(Indice) > 0 Then
                If String.IsNullOrEmpty(filtro) Then
                    filtro = "Cod_Area = " & Me.Cod_Area(Indice)
                Else
                    filtro &= " AND Cod_Area = " & Me.Cod_Area(Indice)
                End If
            End If
            ' The site column name differs by scope; for ATT, CON and PRE a site code adds
            ' nothing.
            If Me.Cod_Sede(Indice) > 0 Then
                Select Case scheda
                    Case "FES"
                        If String.IsNullOrEmpty(filtro) Then
                            filtro = "Cod_Sede_Festivo = " & Me.Cod_Sede(Indice)
                        Else
                            filtro &= " AND Cod_Sede_Festivo = " & Me.Cod_Sede(Indice)
                        End If
                    Case "UTE"
                        If String.IsNullOrEmpty(filtro) Then
                            filtro = "Cod_Sede_Utente = " & Me.Cod_Sede(Indice)
                        Else
                            filtro &= " AND Cod_Sede_Utente = " & Me.Cod_Sede(Indice)
                        End If
                End Select
            End If
            If Me.Anno(Indice) > 0 Then
                Select Case scheda
                    Case "ATT"
                        ' With a month, the range runs from the first to the last day of that
                        ' month; without one, it covers the whole year.
                        If Me.Mese(Indice) > 0 Then
                            ' For year 2024 and month 2, DaysInMonth gives 29, so the text is
                            ' 29/2/2024 and Data_Da is 01/2/2024. The implicit conversion from
                            ' string reads this text by the current culture. The resulting
                            ' DateTime is turned back to text when it is joined into filtro.
                            Data_A = Date.DaysInMonth(Me.Anno(Indice), Me.Mese(Indice)) & "/" & Me.Mese(Indice) & "/" & Me.Anno(Indice)
                            Data_Da = "01/" & Me.Mese(Indice) & "/" & Me.Anno(Indice)
                            If String.IsNullOrEmpty(filtro) Then
                                filtro = "Data_Attivita >= '" & Data_Da & "' AND Data_Attivita <= '" & Data_A & "'"
                            Else
                                filtro &= " AND Data_Attivita >= '" & Data_Da & "' AND Data_Attivita <= '" & Data_A & "'"
                            End If
                        Else
                            ' DaysInMonth for December is always 31, so the range is 01/01/year to
                            ' 31/12/year.
                            Data_A = Date.DaysInMonth(Me.Anno(Indice), 12) & "/12/" & Me.Anno(Indice)
                            Data_Da = "01/01/" & Me.Anno(Indice)
                            If String.IsNullOrEmpty(filtro) Then
                                filtro = "Data_Attivita >= '" & Data_Da & "' AND Data_Attivita <= '" & Data_A & "'"
                            Else
                                filtro &= " AND Data_Attivita >= '" & Data_Da & "' AND Data_Attivita <= '" & Data_A & "'"
                            End If
                        End If
                    Case "FES"
                        ' FES ignores Mese and always covers the whole year.
                        Data_A = Date.DaysInMonth(Anno(Indice), 12) & "/12/" & Anno(Indice)
                        Data_Da = "01/01/" & Me.Anno(Indice)
                        If String.IsNullOrEmpty(filtro) Then
                            filtro = "Data_Festivo >= '" & Data_Da & "' AND Data_Festivo <= '" & Data_A & "'"
                        Else
                            filtro &= " AND Data_Festivo >= '" & Data_Da & "' AND Data_Festivo <= '" & Data_A & "'"
                        End If
                End Select
            End If
            ' A Tipo value not named below adds no condition. For ATT, Accettate and Rifiutate
            ' test the boolean Accetta_Attivita. The other values compare Stato_Attivita with the
            ' singular word, so Sospese becomes 'Sospesa'.
            If Not String.IsNullOrEmpty(Me.Tipo(Indice)) Then
                If String.IsNullOrEmpty(filtro) Then
                    Select Case scheda
                        Case "ATT"
                            Select Case Me.Tipo(Indice)
                                Case "Accettate" : filtro = "Accetta_Attivita = True"
                                Case "Rifiutate" : filtro = "Accetta_Attivita = False"
                                Case "In Corso" : filtro = "Stato_Attivita = 'In Corso'"
                                Case "Sospese" : filtro = "Stato_Attivita = 'Sospesa'"
                                Case "Chiuse" : filtro = "Stato_Attivita = 'Chiusa'"
                            End Select
                        Case "CON"
                            Select Case Me.Tipo(Indice)
                                Case "Azienda"
                                    filtro = "Tipo_Contatto = 'Azienda'"
                                Case "Privato"
                                    filtro = "Tipo_Contatto = 'Privato'"
                                Case "Dipendente"
                                    filtro = "Tipo_Contatto = 'Dipendente'"
                            End Select
                    End Select
                Else
                    ' Same mapping as the branch above, with each condition prefixed by AND.
                    Select Case scheda
                        Case "ATT"
                            Select Case Me.Tipo(Indice)
                                Case "Accettate" : filtro &= " AND Accetta_Attivita = True"
                                Case "Rifiutate" : filtro &= " AND Accetta_Attivita = False"
                                Case "In Corso" : filtro &= " AND Stato_Attivita = 'In Corso'"
                                Case "Sospese" : filtro &= " AND Stato_Attivita = 'Sospesa'"
                                Case "Chiuse" : filtro &= " AND Stato_Attivita = 'Chiusa'"
                            End Select
                        Case "CON"
                            Select Case Me.Tipo(Indice)
                                Case "Azienda"
                                    filtro &= " AND Tipo_Contatto = 'Azienda'"
                                Case "Privato"
                                    filtro &= " AND Tipo_Contatto = 'Privato'"
                                Case "Dipendente"
                                    filtro &= " AND Tipo_Contatto = 'Dipendente'"
                            End Select
                    End Select
                End If
            End If
            ' An empty filtro removes the BindingSource filter, so all rows show.
            Bs.Filter = filtro
        End If
    End Sub

#End Region

End Class
