<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SchedaFesteStandard_Form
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
    'Può essere modificato mediante l'utilizzo di Progettazione Windows Form.  
    'Non modificarlo mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SchedaFesteStandard_Form))
        Me.FestiviDataGridView = New System.Windows.Forms.DataGridView()
        Me.Data_FestaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Giorno_FestaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mese_FestaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nome_FestaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Cancel = New System.Windows.Forms.Button()
        Me.OK = New System.Windows.Forms.Button()
        Me.FestiviBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton22 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox6 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton23 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton24 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.Nuovo_FestivoToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Modifica_FestivoToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Elimina_FestivoToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Salva_FestivoToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.Aggiorna_FestivoToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.FestiviDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.FestiviBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FestiviBindingNavigator.SuspendLayout()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FestiviDataGridView
        '
        Me.FestiviDataGridView.AllowUserToAddRows = False
        Me.FestiviDataGridView.AllowUserToDeleteRows = False
        Me.FestiviDataGridView.AllowUserToResizeColumns = False
        Me.FestiviDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.FestiviDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.FestiviDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.FestiviDataGridView.ColumnHeadersHeight = 31
        Me.FestiviDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.FestiviDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Data_FestaColumn, Me.Giorno_FestaColumn, Me.Mese_FestaColumn, Me.Nome_FestaColumn})
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.FestiviDataGridView.DefaultCellStyle = DataGridViewCellStyle6
        Me.FestiviDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FestiviDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.FestiviDataGridView.ReadOnly = True
        Me.FestiviDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.FestiviDataGridView.Name = "FestiviDataGridView"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.FestiviDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.FestiviDataGridView.RowHeadersWidth = 31
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Gainsboro
        Me.FestiviDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.FestiviDataGridView.Size = New System.Drawing.Size(481, 269)
        Me.FestiviDataGridView.TabIndex = 1
        '
        'Data_FestaColumn
        '
        Me.Data_FestaColumn.HeaderText = "Data"
        Me.Data_FestaColumn.MinimumWidth = 100
        Me.Data_FestaColumn.Name = "Data_FestaColumn"
        Me.Data_FestaColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Giorno_FestaColumn
        '
        Me.Giorno_FestaColumn.DataPropertyName = "Giorno_Festa"
        Me.Giorno_FestaColumn.HeaderText = "Giorno"
        Me.Giorno_FestaColumn.Name = "Giorno_FestaColumn"
        Me.Giorno_FestaColumn.Visible = False
        '
        'Mese_FestaColumn
        '
        Me.Mese_FestaColumn.DataPropertyName = "Mese_Festa"
        Me.Mese_FestaColumn.HeaderText = "Mese"
        Me.Mese_FestaColumn.Name = "Mese_FestaColumn"
        Me.Mese_FestaColumn.Visible = False
        '
        'Nome_FestaColumn
        '
        Me.Nome_FestaColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Nome_FestaColumn.DataPropertyName = "Nome_Festa"
        Me.Nome_FestaColumn.HeaderText = "Nome"
        Me.Nome_FestaColumn.MinimumWidth = 200
        Me.Nome_FestaColumn.Name = "Nome_FestaColumn"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 294)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(481, 36)
        Me.TableLayoutPanel1.TabIndex = 11
        '
        'Cancel
        '
        Me.Cancel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Image = My.Resources.Resources.cancel
        Me.Cancel.Location = New System.Drawing.Point(243, 5)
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
        Me.OK.Location = New System.Drawing.Point(143, 5)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(94, 26)
        Me.OK.TabIndex = 9
        Me.OK.Text = "&OK"
        Me.OK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OK.UseVisualStyleBackColor = True
        '
        'FestiviBindingNavigator
        '
        Me.FestiviBindingNavigator.AddNewItem = Nothing
        Me.FestiviBindingNavigator.CountItem = Me.ToolStripLabel6
        Me.FestiviBindingNavigator.DeleteItem = Nothing
        Me.FestiviBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton21, Me.ToolStripButton22, Me.ToolStripSeparator21, Me.ToolStripTextBox6, Me.ToolStripLabel6, Me.ToolStripSeparator22, Me.ToolStripButton23, Me.ToolStripButton24, Me.ToolStripSeparator23, Me.Nuovo_FestivoToolStripButton, Me.Modifica_FestivoToolStripButton, Me.Elimina_FestivoToolStripButton, Me.Salva_FestivoToolStripButton, Me.ToolStripSeparator24, Me.Aggiorna_FestivoToolStripButton})
        Me.FestiviBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.FestiviBindingNavigator.MoveFirstItem = Me.ToolStripButton21
        Me.FestiviBindingNavigator.MoveLastItem = Me.ToolStripButton24
        Me.FestiviBindingNavigator.MoveNextItem = Me.ToolStripButton23
        Me.FestiviBindingNavigator.MovePreviousItem = Me.ToolStripButton22
        Me.FestiviBindingNavigator.Name = "FestiviBindingNavigator"
        Me.FestiviBindingNavigator.PositionItem = Me.ToolStripTextBox6
        Me.FestiviBindingNavigator.Size = New System.Drawing.Size(481, 25)
        Me.FestiviBindingNavigator.TabIndex = 29
        Me.FestiviBindingNavigator.Text = "BindingNavigator2"
        '
        'ToolStripLabel6
        '
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Size = New System.Drawing.Size(34, 22)
        Me.ToolStripLabel6.Text = "di {0}"
        Me.ToolStripLabel6.ToolTipText = "Numero totale di elementi"
        '
        'ToolStripButton21
        '
        Me.ToolStripButton21.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton21.Image = CType(resources.GetObject("ToolStripButton21.Image"), System.Drawing.Image)
        Me.ToolStripButton21.Name = "ToolStripButton21"
        Me.ToolStripButton21.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton21.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton21.Text = "Sposta in prima posizione"
        '
        'ToolStripButton22
        '
        Me.ToolStripButton22.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton22.Image = CType(resources.GetObject("ToolStripButton22.Image"), System.Drawing.Image)
        Me.ToolStripButton22.Name = "ToolStripButton22"
        Me.ToolStripButton22.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton22.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton22.Text = "Sposta indietro"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox6
        '
        Me.ToolStripTextBox6.AccessibleName = "Posizione"
        Me.ToolStripTextBox6.AutoSize = False
        Me.ToolStripTextBox6.Name = "ToolStripTextBox6"
        Me.ToolStripTextBox6.Size = New System.Drawing.Size(50, 21)
        Me.ToolStripTextBox6.Text = "0"
        Me.ToolStripTextBox6.ToolTipText = "Posizione corrente"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton23
        '
        Me.ToolStripButton23.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton23.Image = CType(resources.GetObject("ToolStripButton23.Image"), System.Drawing.Image)
        Me.ToolStripButton23.Name = "ToolStripButton23"
        Me.ToolStripButton23.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton23.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton23.Text = "Sposta avanti"
        '
        'ToolStripButton24
        '
        Me.ToolStripButton24.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton24.Image = CType(resources.GetObject("ToolStripButton24.Image"), System.Drawing.Image)
        Me.ToolStripButton24.Name = "ToolStripButton24"
        Me.ToolStripButton24.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton24.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton24.Text = "Sposta in ultima posizione"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(6, 25)
        Me.ToolStripSeparator23.Visible = False
        '
        'Nuovo_FestivoToolStripButton
        '
        Me.Nuovo_FestivoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Nuovo_FestivoToolStripButton.Image = CType(resources.GetObject("Nuovo_FestivoToolStripButton.Image"), System.Drawing.Image)
        Me.Nuovo_FestivoToolStripButton.Name = "Nuovo_FestivoToolStripButton"
        Me.Nuovo_FestivoToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Nuovo_FestivoToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Nuovo_FestivoToolStripButton.Text = "Aggiungi nuovo"
        Me.Nuovo_FestivoToolStripButton.Visible = False
        '
        'Modifica_FestivoToolStripButton
        '
        Me.Modifica_FestivoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Modifica_FestivoToolStripButton.Image = CType(resources.GetObject("Modifica_FestivoToolStripButton.Image"), System.Drawing.Image)
        Me.Modifica_FestivoToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Modifica_FestivoToolStripButton.Name = "Modifica_FestivoToolStripButton"
        Me.Modifica_FestivoToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Modifica_FestivoToolStripButton.Text = "Modifica"
        Me.Modifica_FestivoToolStripButton.Visible = False
        '
        'Elimina_FestivoToolStripButton
        '
        Me.Elimina_FestivoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Elimina_FestivoToolStripButton.Image = CType(resources.GetObject("Elimina_FestivoToolStripButton.Image"), System.Drawing.Image)
        Me.Elimina_FestivoToolStripButton.Name = "Elimina_FestivoToolStripButton"
        Me.Elimina_FestivoToolStripButton.RightToLeftAutoMirrorImage = True
        Me.Elimina_FestivoToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Elimina_FestivoToolStripButton.Text = "Elimina"
        Me.Elimina_FestivoToolStripButton.Visible = False
        '
        'Salva_FestivoToolStripButton
        '
        Me.Salva_FestivoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Salva_FestivoToolStripButton.Image = CType(resources.GetObject("Salva_FestivoToolStripButton.Image"), System.Drawing.Image)
        Me.Salva_FestivoToolStripButton.Name = "Salva_FestivoToolStripButton"
        Me.Salva_FestivoToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Salva_FestivoToolStripButton.Text = "Salva dati"
        Me.Salva_FestivoToolStripButton.Visible = False
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(6, 25)
        '
        'Aggiorna_FestivoToolStripButton
        '
        Me.Aggiorna_FestivoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Aggiorna_FestivoToolStripButton.Image = CType(resources.GetObject("Aggiorna_FestivoToolStripButton.Image"), System.Drawing.Image)
        Me.Aggiorna_FestivoToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Aggiorna_FestivoToolStripButton.Name = "Aggiorna_FestivoToolStripButton"
        Me.Aggiorna_FestivoToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.Aggiorna_FestivoToolStripButton.Text = "Aggiorna"
        Me.Aggiorna_FestivoToolStripButton.Visible = False
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'SchedaFesteStandard_Form
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(481, 330)
        Me.Controls.Add(Me.FestiviDataGridView)
        Me.Controls.Add(Me.FestiviBindingNavigator)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SchedaFesteStandard_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Scheda Feste standard"
        CType(Me.FestiviDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.FestiviBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FestiviBindingNavigator.ResumeLayout(False)
        Me.FestiviBindingNavigator.PerformLayout()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FestiviDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents FestiviBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripLabel6 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton21 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton22 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox6 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton23 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton24 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Nuovo_FestivoToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Modifica_FestivoToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Elimina_FestivoToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Salva_FestivoToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Aggiorna_FestivoToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Data_FestaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Giorno_FestaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mese_FestaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nome_FestaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider

End Class
