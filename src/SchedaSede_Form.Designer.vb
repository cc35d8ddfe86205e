<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SchedaSede_Form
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Nome_SedeLabel As System.Windows.Forms.Label
        Dim Indirizzo_SedeLabel As System.Windows.Forms.Label
        Dim Comune_SedeLabel As System.Windows.Forms.Label
        Dim Sigla_Provincia_SedeLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SchedaSede_Form))
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Cancel = New System.Windows.Forms.Button
        Me.OK = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Sigla_Provincia_SedeComboBox = New System.Windows.Forms.ComboBox
        Me.Nome_SedeTextBox = New System.Windows.Forms.TextBox
        Me.Indirizzo_SedeTextBox = New System.Windows.Forms.TextBox
        Me.Comune_SedeTextBox = New System.Windows.Forms.TextBox
        Nome_SedeLabel = New System.Windows.Forms.Label
        Indirizzo_SedeLabel = New System.Windows.Forms.Label
        Comune_SedeLabel = New System.Windows.Forms.Label
        Sigla_Provincia_SedeLabel = New System.Windows.Forms.Label
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Nome_SedeLabel
        '
        Nome_SedeLabel.AutoSize = True
        Nome_SedeLabel.Location = New System.Drawing.Point(12, 16)
        Nome_SedeLabel.Name = "Nome_SedeLabel"
        Nome_SedeLabel.Size = New System.Drawing.Size(38, 13)
        Nome_SedeLabel.TabIndex = 2
        Nome_SedeLabel.Text = "Nome:"
        '
        'Indirizzo_SedeLabel
        '
        Indirizzo_SedeLabel.AutoSize = True
        Indirizzo_SedeLabel.Location = New System.Drawing.Point(12, 59)
        Indirizzo_SedeLabel.Name = "Indirizzo_SedeLabel"
        Indirizzo_SedeLabel.Size = New System.Drawing.Size(48, 13)
        Indirizzo_SedeLabel.TabIndex = 4
        Indirizzo_SedeLabel.Text = "Indirizzo:"
        '
        'Comune_SedeLabel
        '
        Comune_SedeLabel.AutoSize = True
        Comune_SedeLabel.Location = New System.Drawing.Point(12, 103)
        Comune_SedeLabel.Name = "Comune_SedeLabel"
        Comune_SedeLabel.Size = New System.Drawing.Size(49, 13)
        Comune_SedeLabel.TabIndex = 6
        Comune_SedeLabel.Text = "Comune:"
        '
        'Sigla_Provincia_SedeLabel
        '
        Sigla_Provincia_SedeLabel.AutoSize = True
        Sigla_Provincia_SedeLabel.Location = New System.Drawing.Point(12, 148)
        Sigla_Provincia_SedeLabel.Name = "Sigla_Provincia_SedeLabel"
        Sigla_Provincia_SedeLabel.Size = New System.Drawing.Size(54, 13)
        Sigla_Provincia_SedeLabel.TabIndex = 8
        Sigla_Provincia_SedeLabel.Text = "Provincia:"
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 207)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(347, 36)
        Me.TableLayoutPanel1.TabIndex = 10
        '
        'Cancel
        '
        Me.Cancel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Image = My.Resources.Resources.cancel
        Me.Cancel.Location = New System.Drawing.Point(176, 5)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(94, 26)
        Me.Cancel.TabIndex = 12
        Me.Cancel.Text = "&Annulla"
        Me.Cancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'OK
        '
        Me.OK.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.OK.Image = My.Resources.Resources.Ok
        Me.OK.Location = New System.Drawing.Point(76, 5)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(94, 26)
        Me.OK.TabIndex = 11
        Me.OK.Text = "&OK"
        Me.OK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OK.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Sigla_Provincia_SedeComboBox)
        Me.GroupBox1.Controls.Add(Nome_SedeLabel)
        Me.GroupBox1.Controls.Add(Me.Nome_SedeTextBox)
        Me.GroupBox1.Controls.Add(Indirizzo_SedeLabel)
        Me.GroupBox1.Controls.Add(Me.Indirizzo_SedeTextBox)
        Me.GroupBox1.Controls.Add(Comune_SedeLabel)
        Me.GroupBox1.Controls.Add(Me.Comune_SedeTextBox)
        Me.GroupBox1.Controls.Add(Sigla_Provincia_SedeLabel)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(347, 207)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'Sigla_Provincia_SedeComboBox
        '
        Me.Sigla_Provincia_SedeComboBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Sigla_Provincia_SedeComboBox.FormattingEnabled = True
        Me.Sigla_Provincia_SedeComboBox.Location = New System.Drawing.Point(15, 164)
        Me.Sigla_Provincia_SedeComboBox.Name = "Sigla_Provincia_SedeComboBox"
        Me.Sigla_Provincia_SedeComboBox.Size = New System.Drawing.Size(121, 21)
        Me.Sigla_Provincia_SedeComboBox.TabIndex = 9
        '
        'Nome_SedeTextBox
        '
        Me.Nome_SedeTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Nome_SedeTextBox.Location = New System.Drawing.Point(15, 32)
        Me.Nome_SedeTextBox.Name = "Nome_SedeTextBox"
        Me.Nome_SedeTextBox.Size = New System.Drawing.Size(300, 20)
        Me.Nome_SedeTextBox.TabIndex = 3
        '
        'Indirizzo_SedeTextBox
        '
        Me.Indirizzo_SedeTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Indirizzo_SedeTextBox.Location = New System.Drawing.Point(15, 75)
        Me.Indirizzo_SedeTextBox.Name = "Indirizzo_SedeTextBox"
        Me.Indirizzo_SedeTextBox.Size = New System.Drawing.Size(300, 20)
        Me.Indirizzo_SedeTextBox.TabIndex = 5
        '
        'Comune_SedeTextBox
        '
        Me.Comune_SedeTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Comune_SedeTextBox.Location = New System.Drawing.Point(15, 119)
        Me.Comune_SedeTextBox.Name = "Comune_SedeTextBox"
        Me.Comune_SedeTextBox.Size = New System.Drawing.Size(121, 20)
        Me.Comune_SedeTextBox.TabIndex = 7
        '
        'SchedaSede_Form
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(347, 243)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(355, 270)
        Me.Name = "SchedaSede_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Scheda Sede"
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Nome_SedeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Indirizzo_SedeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Comune_SedeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sigla_Provincia_SedeComboBox As System.Windows.Forms.ComboBox

End Class
