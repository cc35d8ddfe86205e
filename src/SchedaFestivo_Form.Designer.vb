<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SchedaFestivo_Form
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Label1 As System.Windows.Forms.Label
        Dim Cod_Sede_FestivoLabel As System.Windows.Forms.Label
        Dim Nome_FestivoLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SchedaFestivo_Form))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Cancel = New System.Windows.Forms.Button
        Me.OK = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Data_FestivoDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.Cod_Sede_FestivoComboBox = New System.Windows.Forms.ComboBox
        Me.Nome_FestivoTextBox = New System.Windows.Forms.TextBox
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Label1 = New System.Windows.Forms.Label
        Cod_Sede_FestivoLabel = New System.Windows.Forms.Label
        Nome_FestivoLabel = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(12, 16)
        Label1.Name = "Data_FestivoLabel"
        Label1.Size = New System.Drawing.Size(33, 13)
        Label1.TabIndex = 0
        Label1.Text = "Data:"
        '
        'Cod_Sede_FestivoLabel
        '
        Cod_Sede_FestivoLabel.AutoSize = True
        Cod_Sede_FestivoLabel.Location = New System.Drawing.Point(12, 60)
        Cod_Sede_FestivoLabel.Name = "Cod_Sede_FestivoLabel"
        Cod_Sede_FestivoLabel.Size = New System.Drawing.Size(78, 13)
        Cod_Sede_FestivoLabel.TabIndex = 2
        Cod_Sede_FestivoLabel.Text = "Sede/Reparto:"
        '
        'Nome_FestivoLabel
        '
        Nome_FestivoLabel.AutoSize = True
        Nome_FestivoLabel.Location = New System.Drawing.Point(12, 106)
        Nome_FestivoLabel.Name = "Nome_FestivoLabel"
        Nome_FestivoLabel.Size = New System.Drawing.Size(75, 13)
        Nome_FestivoLabel.TabIndex = 4
        Nome_FestivoLabel.Text = "Nome Festivo:"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 161)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(349, 36)
        Me.TableLayoutPanel1.TabIndex = 12
        '
        'Cancel
        '
        Me.Cancel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Image = My.Resources.Resources.cancel
        Me.Cancel.Location = New System.Drawing.Point(177, 5)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(94, 26)
        Me.Cancel.TabIndex = 10
        Me.Cancel.Text = "&Annulla"
        Me.Cancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'OK
        '
        Me.OK.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.OK.Image = My.Resources.Resources.Ok
        Me.OK.Location = New System.Drawing.Point(77, 5)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(94, 26)
        Me.OK.TabIndex = 9
        Me.OK.Text = "&OK"
        Me.OK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OK.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(Me.Data_FestivoDateTimePicker)
        Me.GroupBox1.Controls.Add(Cod_Sede_FestivoLabel)
        Me.GroupBox1.Controls.Add(Me.Cod_Sede_FestivoComboBox)
        Me.GroupBox1.Controls.Add(Nome_FestivoLabel)
        Me.GroupBox1.Controls.Add(Me.Nome_FestivoTextBox)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(349, 161)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        '
        'Data_FestivoDateTimePicker
        '
        Me.Data_FestivoDateTimePicker.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Data_FestivoDateTimePicker.Location = New System.Drawing.Point(15, 32)
        Me.Data_FestivoDateTimePicker.Name = "Data_FestivoDateTimePicker"
        Me.Data_FestivoDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.Data_FestivoDateTimePicker.TabIndex = 1
        '
        'Cod_Sede_FestivoComboBox
        '
        Me.Cod_Sede_FestivoComboBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cod_Sede_FestivoComboBox.FormattingEnabled = True
        Me.Cod_Sede_FestivoComboBox.Location = New System.Drawing.Point(15, 76)
        Me.Cod_Sede_FestivoComboBox.Name = "Cod_Sede_FestivoComboBox"
        Me.Cod_Sede_FestivoComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Cod_Sede_FestivoComboBox.TabIndex = 3
        '
        'Nome_FestivoTextBox
        '
        Me.Nome_FestivoTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Nome_FestivoTextBox.Location = New System.Drawing.Point(15, 122)
        Me.Nome_FestivoTextBox.Name = "Nome_FestivoTextBox"
        Me.Nome_FestivoTextBox.Size = New System.Drawing.Size(300, 20)
        Me.Nome_FestivoTextBox.TabIndex = 5
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'SchedaFestivo_Form
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(349, 197)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(357, 224)
        Me.Name = "SchedaFestivo_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Scheda Festivo"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Data_FestivoDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Cod_Sede_FestivoComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Nome_FestivoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
End Class
