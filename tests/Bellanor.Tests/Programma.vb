Imports System.Reflection
Imports Bellanor

''' <summary>
''' Drives the program as a user would: the main window is shown as the program shows it, and the
''' modal dialogs it opens are answered by the test while they are on screen. A message box that
''' nobody expects is closed and fails the test, so no run waits on one.
''' </summary>
Public MustInherit Class Programma
    Inherits Prova_Base

    Private ReadOnly Risposte As New List(Of (Accetta As Func(Of Form, Boolean), Esegui As Action(Of Form)))
    Protected ReadOnly Messaggi As New List(Of String)
    Private ReadOnly Aperti As New Dictionary(Of Form, Date)
    Private WithEvents Orologio As New Timer() With {.Interval = 50}

    Protected Sub New()
        Orologio.Start()
    End Sub

    ''' <summary>Answers the next dialog of type T with azione, once it is shown.</summary>
    Protected Sub Rispondi(Of T As Form)(ByVal azione As Action(Of T))
        Risposte.Add((Function(f) TypeOf f Is T, Sub(f) azione(CType(f, T))))
    End Sub

    ''' <summary>Answers the next message box with the button given, and keeps its text.</summary>
    Protected Sub Rispondi_Messaggio(ByVal risposta As DialogResult)
        Risposte.Add((Function(f) f.GetType().Name.Contains("MessageBox"), Sub(f) f.DialogResult = risposta))
    End Sub

    ''' <summary>Answers the next file dialog with the file its component already names, as Open does.</summary>
    Protected Sub Rispondi_File()
        Rispondi(Of Form)(Sub(dialogo) Controlli(dialogo).OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick())
    End Sub

    Private Shared Function Controlli(ByVal padre As Control) As IEnumerable(Of Control)
        Return padre.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Controlli(c))).ToList()
    End Function

    Private Sub Orologio_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Orologio.Tick
        ' The dialog on top is the last modal form still on screen.
        Dim f As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Visible AndAlso x.Modal)
        For Each chiuso As Form In Aperti.Keys.Where(Function(x) Not x.Visible).ToList()
            Aperti.Remove(chiuso)
        Next
        If f Is Nothing Then Return
        If Aperti.ContainsKey(f) Then
            ' A dialog that its answer left open would wait for ever: it is closed and reported.
            If Now > Aperti(f).AddSeconds(5) Then
                Messaggi.Add("Dialogo rimasto aperto: " & f.GetType().Name)
                f.DialogResult = DialogResult.Cancel
            End If
            Return
        End If
        Aperti(f) = Now
        Dim messaggio As Boolean = f.GetType().Name.Contains("MessageBox")
        If messaggio Then Messaggi.Add(f.Text & ": " & CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)?.GetValue(f)))
        For n As Integer = 0 To Risposte.Count - 1
            Dim risposta = Risposte(n)
            If risposta.Accetta(f) Then
                Risposte.RemoveAt(n)
                ' The answer runs from the dialog's own message loop, so that the dialogs it opens
                ' are answered in turn.
                f.BeginInvoke(New Action(Sub()
                                             Try
                                                 risposta.Esegui(f)
                                                 Aperti.Remove(f)
                                             Catch ex As Exception
                                                 Messaggi.Add("Risposta fallita: " & ex.ToString())
                                                 If f.Visible Then f.DialogResult = DialogResult.Cancel
                                             End Try
                                         End Sub))
                Return
            End If
        Next
        If messaggio Then f.DialogResult = DialogResult.Cancel
    End Sub

    Protected Sub Rispondi_Login(ByVal username As String, ByVal password As String)
        Rispondi(Of Login_Form)(Sub(login)
                                    login.UsernameTextBox.Text = username
                                    login.PasswordTextBox.Text = password
                                    login.OK.PerformClick()
                                End Sub)
    End Sub

    ''' <summary>Answers the user sheet of a new user, with the authorisation at the index given.</summary>
    Protected Sub Rispondi_Nuovo_Utente(ByVal username As String, ByVal nome As String, ByVal cognome As String, ByVal indice As Integer, ByVal ore As String, Optional ByVal email As String = "")
        Rispondi(Of SchedaUtente_Form)(Sub(scheda)
                                           scheda.Username_UtenteTextBox.Text = username
                                           scheda.Password_UtenteTextBox.Text = username & "!"
                                           scheda.ConfermaPasswordTextBox.Text = username & "!"
                                           scheda.Nome_UtenteTextBox.Text = nome
                                           scheda.Cognome_UtenteTextBox.Text = cognome
                                           scheda.Matricola_UtenteTextBox.Text = "7"
                                           scheda.Cod_Sede_UtenteComboBox.SelectedIndex = 0
                                           scheda.Cod_Qualifica_UtenteComboBox.SelectedIndex = indice
                                           scheda.Cod_Autorizzazione_UtenteComboBox.SelectedIndex = indice
                                           scheda.Ore_Lavorative_UtenteTextBox.Text = ore
                                           scheda.EmailTextBox.Text = email
                                           scheda.OK.PerformClick()
                                       End Sub)
    End Sub

    ''' <summary>Starts the main window and logs in through the login dialog that it opens.</summary>
    Protected Function Avvia(Optional ByVal username As String = "admin", Optional ByVal password As String = "admin") As Main_Form
        Rispondi_Login(username, password)
        Dim frm As Main_Form = Bellanor.My.MyProject.Forms.Main_Form
        frm.Show()
        Attendi(Function() Risposte.Count = 0)
        Return frm
    End Function

    ''' <summary>Lets the program run until the condition holds, or fails after a few seconds.</summary>
    Protected Sub Attendi(ByVal condizione As Func(Of Boolean))
        Dim limite As Date = Now.AddSeconds(20)
        While Not condizione()
            If Now > limite Then Throw New TimeoutException("La condizione attesa non si è verificata.")
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>
    ''' The desktop that opens files and links: an xdg-open first on the PATH that writes what it
    ''' is handed to the file returned.
    ''' </summary>
    Protected Function Desktop() As String
        Dim cartella As String = IO.Path.Combine(Me.Cartella, "desktop")
        IO.Directory.CreateDirectory(cartella)
        Dim registro As String = IO.Path.Combine(cartella, "aperti.txt")
        IO.File.WriteAllText(IO.Path.Combine(cartella, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> '" & registro & "'" & vbLf)
        Diagnostics.Process.Start("chmod", "+x " & IO.Path.Combine(cartella, "xdg-open")).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", cartella & ":" & Environment.GetEnvironmentVariable("PATH"))
        Return registro
    End Function

    ''' <summary>Calls a private member of the program, as its own event handlers do.</summary>
    Protected Shared Function Invoca(ByVal obj As Object, ByVal nome As String, ByVal ParamArray argomenti() As Object) As Object
        Dim metodo As MethodInfo = obj.GetType().GetMethods(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).First(Function(m) m.Name = nome AndAlso m.GetParameters().Length = argomenti.Length)
        Return metodo.Invoke(obj, argomenti)
    End Function

    Protected Shared Function Campo(ByVal obj As Object, ByVal nome As String) As Object
        Return obj.GetType().GetField(nome, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(obj)
    End Function

    Protected Shared Function Stato(ByVal frm As Main_Form) As String
        Return frm.MessaggioToolStripStatusLabel.Text
    End Function

    Public Overrides Sub Dispose()
        Orologio.Stop()
        Bellanor.My.MyProject.Forms.Main_Form = Nothing
        Assert.Empty(Messaggi.Where(Function(m) m.Contains("errore gestito") OrElse m.StartsWith("Dialogo rimasto aperto") OrElse m.StartsWith("Risposta fallita")))
        MyBase.Dispose()
    End Sub
End Class
