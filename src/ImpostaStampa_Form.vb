' Collects four print margins (top, left, bottom, right) as text and keeps the OK button usable
' only while the inputs pass its checks. Each margin box is checked when focus leaves it:
' Valida_Numero clears any earlier error and then flags the box if its trimmed text will not
' convert to an Integer. Pressing OK runs Valida_Form, which stops at the first empty box. Both
' paths report through Set_Errore, which keeps the shared errore flag, the ErrorProvider marker
' and OK.Enabled in step.
Partial Public Class ImpostaStampa_Form

  ''' <summary>
  ''' Shared error state: Set_Errore writes it, and Valida_Form resets it before checking, so each
  ''' OK press starts clean.
  ''' </summary>
  Private errore As Boolean
  Private Sub DefaultButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DefaultButton.Click
    ' Defaults are top 20, left 20, bottom 40, right 20. The integers become strings on
    ' assignment, and no Leave validation runs here.
    SuperioreTextBox.Text = 20
    SinistroTextBox.Text = 20
    InferioreTextBox.Text = 40
    DestroTextBox.Text = 20
  End Sub
  ''' <summary>
  ''' When Err is False and a control is given, ErrorProvider.Clear removes the markers from every
  ''' control on the form, not only this one.
  ''' </summary>
  Public Sub Set_Errore(ByVal Err As Boolean, Optional ByVal Mess_Err As String = "Errore generico.", Optional ByVal control As System.Windows.Forms.Control = Nothing)

    If Err = True Then

      If IsNothing(control) = False Then
        ErrorProvider.SetError(control, "Immettere un valore corretto")
      End If
      errore = True
      MsgBox("Errore durante la validazione del form:" & vbCr & Mess_Err, MsgBoxStyle.Exclamation, "Errore Inserimento")
      OK.Enabled = False
    Else
      If IsNothing(control) = False Then
        ErrorProvider.Clear()
      End If
      errore = False
      OK.Enabled = True
    End If
  End Sub
  Private Function Valida_Form() As Boolean

    Try
      errore = False

      ' Each check runs only while errore is still False, so only the first empty box (in the
      ' order top, bottom, left, right) gets focus and a message.
      If errore = False AndAlso String.IsNullOrEmpty(SuperioreTextBox.Text) Then
        SuperioreTextBox.Focus()
        Set_Errore(True, "Margine superiore non inserito.", SuperioreTextBox)
      End If
      If errore = False AndAlso String.IsNullOrEmpty(InferioreTextBox.Text) Then
        InferioreTextBox.Focus()
        Set_Errore(True, "Margine Inferiore non inserito.", InferioreTextBox)
      End If
      If errore = False AndAlso String.IsNullOrEmpty(SinistroTextBox.Text) Then
        SinistroTextBox.Focus()
        Set_Errore(True, "Margine sinistro non inserito.", SinistroTextBox)
      End If
      If errore = False AndAlso String.IsNullOrEmpty(DestroTextBox.Text) Then
        DestroTextBox.Focus()
        Set_Errore(True, "Margine destro non inserito.", DestroTextBox)
      End If

      Return Not errore

    Catch ex As Exception
      Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
      Return False
    End Try
  End Function

  Private Sub Valida_Numero(ByVal control As Windows.Forms.Control)
    Dim Mess_Err As String
    ' Trimming is written back to the box, so "  15 " becomes "15". Whitespace-only text becomes
    ' empty, which passes here and is caught later by Valida_Form.
    control.Text = control.Text.Trim
    Mess_Err = "Errore generico."
    ' Clearing first means a corrected box re-enables OK after an earlier failure.
    Set_Errore(False, Mess_Err, control)
    If Not String.IsNullOrEmpty(control.Text) Then
      Try
        ' Uses implicit string-to-Integer conversion only as a test; the value is discarded. "12"
        ' passes, while "12a" throws and lands in the Catch.
        Dim v As Integer = control.Text
      Catch ex As Exception
        control.Focus()
        Mess_Err = "Formato non valido. Campo non numerico."
        Set_Errore(True, Mess_Err, control)
      End Try
    End If
  End Sub
  Private Sub InferioreTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles InferioreTextBox.Leave
    Valida_Numero(InferioreTextBox)
  End Sub
  Private Sub SinistroTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles SinistroTextBox.Leave
    Valida_Numero(SinistroTextBox)
  End Sub
  Private Sub SuperioreTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles SuperioreTextBox.Leave
    Valida_Numero(SuperioreTextBox)
  End Sub
  Private Sub DestroTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DestroTextBox.Leave
    Valida_Numero(DestroTextBox)
  End Sub

  Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
    If Valida_Form() = False Then
      ' Setting None keeps the modal dialog open so the user can fix the flagged box; the OK
      ' result closes it.
      Me.DialogResult = Windows.Forms.DialogResult.None
      Exit Sub
    End If
    Me.DialogResult = Windows.Forms.DialogResult.OK
  End Sub


End Class
