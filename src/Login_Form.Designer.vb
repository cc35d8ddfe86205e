<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Login_Form
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nella finestra di modifica del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Login_Form))
        Me.Login_Panel = New System.Windows.Forms.Panel()
        Me.PasswordTextBox = New System.Windows.Forms.TextBox()
        Me.UsernameTextBox = New System.Windows.Forms.TextBox()
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.UsernameLabel = New System.Windows.Forms.Label()
        Me.PasswordLabel = New System.Windows.Forms.Label()
        Me.Pulsanti_Panel = New System.Windows.Forms.Panel()
        Me.Nuovo_UtenteButton = New System.Windows.Forms.Button()
        Me.Cancel = New System.Windows.Forms.Button()
        Me.OK = New System.Windows.Forms.Button()
        Me.Err_ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.MessaggioPanel = New System.Windows.Forms.Panel()
        Me.MessaggioLabel = New System.Windows.Forms.Label()
        Me.Login_Panel.SuspendLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pulsanti_Panel.SuspendLayout()
        CType(Me.Err_ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MessaggioPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Login_Panel
        '
        Me.Login_Panel.Controls.Add(Me.PasswordTextBox)
        Me.Login_Panel.Controls.Add(Me.UsernameTextBox)
        Me.Login_Panel.Controls.Add(Me.LogoPictureBox)
        Me.Login_Panel.Controls.Add(Me.UsernameLabel)
        Me.Login_Panel.Controls.Add(Me.PasswordLabel)
        Me.Login_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Login_Panel.Location = New System.Drawing.Point(0, 30)
        Me.Login_Panel.Name = "Login_Panel"
        Me.Login_Panel.Size = New System.Drawing.Size(322, 143)
        Me.Login_Panel.TabIndex = 0
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.Location = New System.Drawing.Point(149, 76)
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTextBox.Size = New System.Drawing.Size(120, 20)
        Me.PasswordTextBox.TabIndex = 8
        '
        'UsernameTextBox
        '
        Me.UsernameTextBox.Location = New System.Drawing.Point(149, 28)
        Me.UsernameTextBox.Name = "UsernameTextBox"
        Me.UsernameTextBox.Size = New System.Drawing.Size(120, 20)
        Me.UsernameTextBox.TabIndex = 6
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Image = My.Resources.Resources.Login_Logo
        Me.LogoPictureBox.Location = New System.Drawing.Point(6, 6)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(135, 130)
        Me.LogoPictureBox.TabIndex = 4
        Me.LogoPictureBox.TabStop = False
        '
        'UsernameLabel
        '
        Me.UsernameLabel.Location = New System.Drawing.Point(147, 8)
        Me.UsernameLabel.Name = "UsernameLabel"
        Me.UsernameLabel.Size = New System.Drawing.Size(102, 23)
        Me.UsernameLabel.TabIndex = 5
        Me.UsernameLabel.Text = "Username"
        Me.UsernameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PasswordLabel
        '
        Me.PasswordLabel.Location = New System.Drawing.Point(147, 56)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(102, 23)
        Me.PasswordLabel.TabIndex = 7
        Me.PasswordLabel.Text = "Password"
        Me.PasswordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pulsanti_Panel
        '
        Me.Pulsanti_Panel.Controls.Add(Me.Nuovo_UtenteButton)
        Me.Pulsanti_Panel.Controls.Add(Me.Cancel)
        Me.Pulsanti_Panel.Controls.Add(Me.OK)
        Me.Pulsanti_Panel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Pulsanti_Panel.Location = New System.Drawing.Point(0, 173)
        Me.Pulsanti_Panel.Name = "Pulsanti_Panel"
        Me.Pulsanti_Panel.Size = New System.Drawing.Size(322, 40)
        Me.Pulsanti_Panel.TabIndex = 34
        '
        'Nuovo_UtenteButton
        '
        Me.Nuovo_UtenteButton.Location = New System.Drawing.Point(8, 5)
        Me.Nuovo_UtenteButton.Name = "Nuovo_UtenteButton"
        Me.Nuovo_UtenteButton.Size = New System.Drawing.Size(94, 28)
        Me.Nuovo_UtenteButton.TabIndex = 6
        Me.Nuovo_UtenteButton.Text = "Nuovo utente"
        Me.Nuovo_UtenteButton.UseVisualStyleBackColor = True
        '
        'Cancel
        '
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Image = My.Resources.Resources.cancel
        Me.Cancel.Location = New System.Drawing.Point(222, 5)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(94, 28)
        Me.Cancel.TabIndex = 5
        Me.Cancel.Text = "&Annulla"
        Me.Cancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'OK
        '
        Me.OK.Image = My.Resources.Resources.Ok
        Me.OK.Location = New System.Drawing.Point(119, 5)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(94, 28)
        Me.OK.TabIndex = 4
        Me.OK.Text = "&OK"
        Me.OK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'Err_ErrorProvider
        '
        Me.Err_ErrorProvider.ContainerControl = Me
        '
        'MessaggioPanel
        '
        Me.MessaggioPanel.BackColor = System.Drawing.SystemColors.Info
        Me.MessaggioPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MessaggioPanel.Controls.Add(Me.MessaggioLabel)
        Me.MessaggioPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.MessaggioPanel.Location = New System.Drawing.Point(0, 0)
        Me.MessaggioPanel.Name = "MessaggioPanel"
        Me.MessaggioPanel.Size = New System.Drawing.Size(322, 30)
        Me.MessaggioPanel.TabIndex = 35
        Me.MessaggioPanel.Visible = False
        '
        'MessaggioLabel
        '
        Me.MessaggioLabel.AutoSize = True
        Me.MessaggioLabel.Location = New System.Drawing.Point(11, 8)
        Me.MessaggioLabel.Name = "MessaggioLabel"
        Me.MessaggioLabel.Size = New System.Drawing.Size(64, 13)
        Me.MessaggioLabel.TabIndex = 0
        Me.MessaggioLabel.Text = "Meessaggio"
        '
        'Login_Form
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(322, 213)
        Me.Controls.Add(Me.Login_Panel)
        Me.Controls.Add(Me.MessaggioPanel)
        Me.Controls.Add(Me.Pulsanti_Panel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(330, 240)
        Me.MinimumSize = New System.Drawing.Size(330, 240)
        Me.Name = "Login_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Login"
        Me.Login_Panel.ResumeLayout(False)
        Me.Login_Panel.PerformLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pulsanti_Panel.ResumeLayout(False)
        CType(Me.Err_ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MessaggioPanel.ResumeLayout(False)
        Me.MessaggioPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Login_Panel As System.Windows.Forms.Panel
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UsernameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents UsernameLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents Pulsanti_Panel As System.Windows.Forms.Panel
    Friend WithEvents Nuovo_UtenteButton As System.Windows.Forms.Button
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Err_ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents MessaggioPanel As System.Windows.Forms.Panel
    Friend WithEvents MessaggioLabel As System.Windows.Forms.Label
End Class
