<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SchedaArea_Form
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
        Dim Sigla_AreaLabel As System.Windows.Forms.Label
        Dim Nome_AreaLabel As System.Windows.Forms.Label
        Dim Cod_ClienteLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SchedaArea_Form))
        Me.Sigla_AreaTextBox = New System.Windows.Forms.TextBox
        Me.Nome_AreaTextBox = New System.Windows.Forms.TextBox
        Me.Cod_ClienteComboBox = New System.Windows.Forms.ComboBox
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Cancel = New System.Windows.Forms.Button
        Me.OK = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Sigla_AreaLabel = New System.Windows.Forms.Label
        Nome_AreaLabel = New System.Windows.Forms.Label
        Cod_ClienteLabel = New System.Windows.Forms.Label
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Sigla_AreaLabel
        '
        Sigla_AreaLabel.AutoSize = True
        Sigla_AreaLabel.Location = New System.Drawing.Point(12, 61)
        Sigla_AreaLabel.Name = "Sigla_AreaLabel"
        Sigla_AreaLabel.Size = New System.Drawing.Size(58, 13)
        Sigla_AreaLabel.TabIndex = 4
        Sigla_AreaLabel.Text = "Sigla Area:"
        '
        'Nome_AreaLabel
        '
        Nome_AreaLabel.AutoSize = True
        Nome_AreaLabel.Location = New System.Drawing.Point(12, 106)
        Nome_AreaLabel.Name = "Nome_AreaLabel"
        Nome_AreaLabel.Size = New System.Drawing.Size(63, 13)
        Nome_AreaLabel.TabIndex = 6
        Nome_AreaLabel.Text = "Nome Area:"
        '
        'Cod_ClienteLabel
        '
        Cod_ClienteLabel.AutoSize = True
        Cod_ClienteLabel.Location = New System.Drawing.Point(12, 16)
        Cod_ClienteLabel.Name = "Cod_ClienteLabel"
        Cod_ClienteLabel.Size = New System.Drawing.Size(42, 13)
        Cod_ClienteLabel.TabIndex = 2
        Cod_ClienteLabel.Text = "Cliente:"
        '
        'Sigla_AreaTextBox
        '
        Me.Sigla_AreaTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Sigla_AreaTextBox.Location = New System.Drawing.Point(15, 77)
        Me.Sigla_AreaTextBox.Name = "Sigla_AreaTextBox"
        Me.Sigla_AreaTextBox.Size = New System.Drawing.Size(121, 20)
        Me.Sigla_AreaTextBox.TabIndex = 5
        '
        'Nome_AreaTextBox
        '
        Me.Nome_AreaTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Nome_AreaTextBox.Location = New System.Drawing.Point(15, 122)
        Me.Nome_AreaTextBox.Name = "Nome_AreaTextBox"
        Me.Nome_AreaTextBox.Size = New System.Drawing.Size(300, 20)
        Me.Nome_AreaTextBox.TabIndex = 7
        '
        'Cod_ClienteComboBox
        '
        Me.Cod_ClienteComboBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cod_ClienteComboBox.FormattingEnabled = True
        Me.Cod_ClienteComboBox.Location = New System.Drawing.Point(15, 32)
        Me.Cod_ClienteComboBox.Name = "Cod_ClienteComboBox"
        Me.Cod_ClienteComboBox.Size = New System.Drawing.Size(300, 21)
        Me.Cod_ClienteComboBox.TabIndex = 3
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 165)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(343, 36)
        Me.TableLayoutPanel1.TabIndex = 8
        '
        'Cancel
        '
        Me.Cancel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Image = My.Resources.Resources.cancel
        Me.Cancel.Location = New System.Drawing.Point(174, 5)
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
        Me.OK.Location = New System.Drawing.Point(74, 5)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(94, 26)
        Me.OK.TabIndex = 9
        Me.OK.Text = "&OK"
        Me.OK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OK.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Cod_ClienteLabel)
        Me.GroupBox1.Controls.Add(Me.Cod_ClienteComboBox)
        Me.GroupBox1.Controls.Add(Sigla_AreaLabel)
        Me.GroupBox1.Controls.Add(Me.Nome_AreaTextBox)
        Me.GroupBox1.Controls.Add(Me.Sigla_AreaTextBox)
        Me.GroupBox1.Controls.Add(Nome_AreaLabel)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(343, 165)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'SchedaArea_Form
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(343, 201)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(351, 228)
        Me.Name = "SchedaArea_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Scheda Area"
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Sigla_AreaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Nome_AreaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cod_ClienteComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox

End Class
