Module VBNetUtility

    ''' <summary>
    ''' Keeps only the part after the last backslash, e.g. DOMAIN\jdoe gives JDOE. A name without a
    ''' backslash is returned whole.
    ''' </summary>
    Public Function Windows_User() As String
        Dim words() As String = My.User.Name.Split("\".ToCharArray)
        Dim count As Integer = words.Length - 1
        Return words(count).ToString.ToUpper()
    End Function

    ''' <summary>
    ''' Binds a grid again to its own source, with only the designer's columns. Under Mono a grid
    ''' keeps the columns it took when its source, following a parent row, was bound while the
    ''' parent was empty; binding it again once the rows are there gives it their columns.
    ''' </summary>
    Public Sub Ricollega_Griglia(ByVal griglia As DataGridView)
        Dim origine As Object = griglia.DataSource
        griglia.AutoGenerateColumns = False
        griglia.DataSource = Nothing
        griglia.DataSource = origine
    End Sub

    ''' <summary>
    ''' Puts a search text inside a quoted LIKE pattern: single quotes are doubled, and brackets
    ''' and the wildcards * and % are enclosed in brackets, so each matches itself.
    ''' </summary>
    Public Function Testo_Like(ByVal Testo As String) As String
        Return System.Text.RegularExpressions.Regex.Replace(Testo.Replace("'", "''"), "[\[\]*%]", "[$0]")
    End Function

    ''' <summary>
    ''' Writes to the default instance of Main_Form, so that form must already be loaded.
    ''' </summary>
    Public Sub Set_StatusMess(ByVal mess As String)
        Main_Form.MessaggioToolStripStatusLabel.Text = mess
    End Sub

    ''' <summary>
    ''' 0 capitalises each word and collapses runs of spaces, 1 makes the text upper case and 2
    ''' lower case. Any other code returns an empty string.
    ''' </summary>
    Public Function Formatta_Stringa(ByVal Testo As String, ByVal TypeConversion As Integer) As String
        Dim Testo_Formattato As String = String.Empty
        Select Case TypeConversion
            Case 0
                Dim Parole() As String = Testo.Split(" ".ToCharArray)
                Dim Numero_Elementi As Integer = Parole.Length - 1
                For i As Integer = 0 To Numero_Elementi
                    ' Empty pieces come from repeated spaces. Skipping them collapses the spaces,
                    ' e.g. "  via   ROMA" becomes "Via Roma".
                    If Parole(i).Length > 0 Then
                        If i = 0 Then
                            Testo_Formattato = Parole(i).Substring(0, 1).ToUpper & Parole(i).Substring(1).ToLower
                        Else
                            Testo_Formattato = Testo_Formattato & " " & Parole(i).Substring(0, 1).ToUpper & Parole(i).Substring(1).ToLower
                        End If
                    End If
                Next
                ' If the first piece was empty, the next word was added with a leading space,
                ' which is removed here.
                If Testo_Formattato.Length > 0 Then
                    If Testo_Formattato.Substring(0, 1).Equals(" ") Then
                        Testo_Formattato = Testo_Formattato.Substring(1)
                    End If
                End If
            Case 1
                Testo_Formattato = Testo.ToUpper
            Case 2
                Testo_Formattato = Testo.ToLower
        End Select
        Return Testo_Formattato.Trim()
    End Function

    ''' <summary>
    ''' Returns hours.minutes with two-digit minutes, e.g. 135 gives "2.15" and 65 gives "1.05".
    ''' </summary>
    Public Function Get_Time_From_Minuti(ByVal minuti As Integer) As String
        Dim ore As Integer
        While minuti > 59
            ore += 1
            minuti -= 60
        End While
        If minuti < 10 Then
            Return ore & ".0" & minuti
        Else
            Return ore & "." & minuti
        End If
    End Function

    ''' <summary>Calcola se il giorno e' sabato o domenica</summary>
    ''' <returns>vero o falso</returns>
    Public Function Is_Day_Weekend(ByVal day As System.DayOfWeek) As Boolean
        Select Case day
            Case DayOfWeek.Sunday, DayOfWeek.Saturday
                Return True
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>Ritorna il nome del giorno</summary>
    ''' <returns>Dom, Lun, Mar, Mer, Gio, Ven, Sab</returns>
    Public Function Get_Nome_Giorno(ByVal day As System.DayOfWeek) As String
        Select Case day
            Case DayOfWeek.Sunday
                Return "Dom"
            Case DayOfWeek.Monday
                Return "Lun"
            Case DayOfWeek.Tuesday
                Return "Mar"
            Case DayOfWeek.Wednesday
                Return "Mer"
            Case DayOfWeek.Thursday
                Return "Gio"
            Case DayOfWeek.Friday
                Return "Ven"
            Case DayOfWeek.Saturday
                Return "Sab"
        End Select
        Return String.Empty
    End Function

    ''' <summary>Ritorna se uno stringa risponde o meno ai criteri di email</summary>
    ''' <returns>Vero o Falso</returns>
    Public Function Controlla_Mail(ByVal strMail) As Boolean
        Dim strRimandoB As Integer
        Dim strRimando As Integer
        If Len(strMail) > 6 Then
            strRimandoB = InStr(1, strMail, "@")
            If strRimandoB >= Len(strMail) - 3 Then Return False
            If strRimandoB < 2 Then Return False
            strRimando = InStr(strRimandoB + 1, strMail, ".")
            If strRimando > Len(strMail) - 2 Then Return False
            If Len(Mid(strMail, strRimandoB + 1)) < 5 Or strRimando = 0 Then Return False
            Return True
        Else
            Return False
        End If
    End Function

    Public Sub Show_MessageBox(ByVal Box_code As String, Optional ByVal form As String = "", Optional ByVal procedura As String = "", Optional ByVal ex As Exception = Nothing)
        Dim Messaggio As String = ""
        ' Only the "EXC" code shows a message. Any other code does nothing.
        Select Case Box_code
            Case "EXC"
                Messaggio = "Durante l'esecuzione dell' applicazione si è verificato un errore gestito:"
                If Not IsNothing(ex) Then
                    ' The base exception text is cut at its first colon, which leaves just the
                    ' exception type name ahead of the message.
                    Messaggio = Messaggio & vbCr & vbCr & ex.Source & vbCr & ex.GetBaseException.ToString.Remove(ex.GetBaseException.ToString.IndexOf(":")) & vbCr & vbCr & ex.Message
                End If
                MsgBox(Messaggio, MsgBoxStyle.Exclamation, "Eccezione Bellanor")
        End Select
    End Sub

End Module
