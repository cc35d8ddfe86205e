Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata mediante Progettazione Windows Form.  
    'Non modificare nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_Form))
        Me.Straordinari_FestiviLabel.Location = New System.Drawing.Point(116, 84)
        Me.Straordinari_FestiviLabel.Name = "Straordinari_FestiviLabel"
        Me.Straordinari_FestiviLabel.Size = New System.Drawing.Size(13, 13)
        Me.Straordinari_FestiviLabel.TabIndex = 11
        Me.Straordinari_FestiviLabel.Text = "0"
        '
        'Straordinari_OrdinariLabel
        '
        Me.Straordinari_OrdinariLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Straordinari_OrdinariLabel.AutoSize = True
        Me.Straordinari_OrdinariLabel.Location = New System.Drawing.Point(116, 58)
        Me.Straordinari_OrdinariLabel.Name = "Straordinari_OrdinariLabel"
        Me.Straordinari_OrdinariLabel.Size = New System.Drawing.Size(13, 13)
        Me.Straordinari_OrdinariLabel.TabIndex = 10
        Me.Straordinari_OrdinariLabel.Text = "0"
        '
        'Giorni_LavoratiLabel
        '
        Me.Giorni_LavoratiLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Giorni_LavoratiLabel.AutoSize = True
        Me.Giorni_LavoratiLabel.Location = New System.Drawing.Point(116, 32)
        Me.Giorni_LavoratiLabel.Name = "Giorni_LavoratiLabel"
        Me.Giorni_LavoratiLabel.Size = New System.Drawing.Size(13, 13)
        Me.Giorni_LavoratiLabel.TabIndex = 9
        Me.Giorni_LavoratiLabel.Text = "0"
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(3, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 13)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Ore Lavorate:"
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(3, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Giorni Lavorati:"
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(3, 58)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(102, 13)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Straordinari Ordinari:"
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(3, 84)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 13)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Straprdinari Festivi:"
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(3, 110)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(86, 13)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Ore di permesso:"
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(3, 136)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(76, 13)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Giorni malattia:"
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(3, 162)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(60, 13)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "Giorni ferie:"
        '
        'Totale_OreLabel
        '
        Me.Totale_OreLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Totale_OreLabel.AutoSize = True
        Me.Totale_OreLabel.Location = New System.Drawing.Point(116, 6)
        Me.Totale_OreLabel.Name = "Totale_OreLabel"
        Me.Totale_OreLabel.Size = New System.Drawing.Size(13, 13)
        Me.Totale_OreLabel.TabIndex = 8
        Me.Totale_OreLabel.Text = "0"
        '
        'AnnoNumericUpDown
        '
        Me.AnnoNumericUpDown.Location = New System.Drawing.Point(11, 63)
        Me.AnnoNumericUpDown.Maximum = New Decimal(New Integer() {2200, 0, 0, 0})
        Me.AnnoNumericUpDown.Minimum = New Decimal(New Integer() {1980, 0, 0, 0})
        Me.AnnoNumericUpDown.Name = "AnnoNumericUpDown"
        Me.AnnoNumericUpDown.Size = New System.Drawing.Size(100, 20)
        Me.AnnoNumericUpDown.TabIndex = 68
        Me.AnnoNumericUpDown.Value = New Decimal(New Integer() {1980, 0, 0, 0})
        '
        'MeseComboBox
        '
        Me.MeseComboBox.FormattingEnabled = True
        Me.MeseComboBox.Items.AddRange(New Object() {"Gennaio", "Febbraio", "Marzo", "Aprile", "Maggio", "Giugno", "Luglio", "Agosto", "Settembre", "Ottobre", "Novembre", "Dicembre"})
        Me.MeseComboBox.Location = New System.Drawing.Point(11, 106)
        Me.MeseComboBox.Name = "MeseComboBox"
        Me.MeseComboBox.Size = New System.Drawing.Size(100, 21)
        Me.MeseComboBox.TabIndex = 71
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 47)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 77
        Me.Label5.Text = "Anno:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 90)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.TabIndex = 78
        Me.Label4.Text = "Mese:"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.AttivitaLinkLabel, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PannelloLinkLabel, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'AttivitaLinkLabel
        '
        Me.AttivitaLinkLabel.ActiveLinkColor = System.Drawing.Color.Transparent
        Me.AttivitaLinkLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.AttivitaLinkLabel.AutoSize = True
        Me.AttivitaLinkLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AttivitaLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.AttivitaLinkLabel.LinkColor = System.Drawing.Color.Black
        Me.AttivitaLinkLabel.Location = New System.Drawing.Point(33, 53)
        Me.AttivitaLinkLabel.Name = "AttivitaLinkLabel"
        Me.AttivitaLinkLabel.Size = New System.Drawing.Size(39, 13)
        Me.AttivitaLinkLabel.TabIndex = 23
        Me.AttivitaLinkLabel.TabStop = True
        Me.AttivitaLinkLabel.Text = "Attivita"
        Me.AttivitaLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PannelloLinkLabel
        '
        Me.PannelloLinkLabel.ActiveLinkColor = System.Drawing.Color.Transparent
        Me.PannelloLinkLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PannelloLinkLabel.AutoSize = True
        Me.PannelloLinkLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PannelloLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.PannelloLinkLabel.LinkColor = System.Drawing.Color.Black
        Me.PannelloLinkLabel.Location = New System.Drawing.Point(33, 3)
        Me.PannelloLinkLabel.Name = "PannelloLinkLabel"
        Me.PannelloLinkLabel.Size = New System.Drawing.Size(102, 13)
        Me.PannelloLinkLabel.TabIndex = 22
        Me.PannelloLinkLabel.TabStop = True
        Me.PannelloLinkLabel.Text = "Pannello di controllo"
        Me.PannelloLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.LinkLabel2, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.LinkLabel3, 1, 0)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel5.TabIndex = 0
        '
        'LinkLabel2
        '
        Me.LinkLabel2.ActiveLinkColor = System.Drawing.Color.Transparent
        Me.LinkLabel2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel2.Location = New System.Drawing.Point(33, 53)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(39, 13)
        Me.LinkLabel2.TabIndex = 23
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Attivita"
        Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel3
        '
        Me.LinkLabel3.ActiveLinkColor = System.Drawing.Color.Transparent
        Me.LinkLabel3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel3.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel3.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel3.Location = New System.Drawing.Point(33, 3)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(102, 13)
        Me.LinkLabel3.TabIndex = 22
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Pannello di controllo"
        Me.LinkLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PrintDialog
        '
        Me.PrintDialog.AllowPrintToFile = False
        Me.PrintDialog.Document = Me.PrintDocument
        Me.PrintDialog.UseEXDialog = True
        '
        'PrintPreviewDialog
        '
        Me.PrintPreviewDialog.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog.Document = Me.PrintDocument
        Me.PrintPreviewDialog.Enabled = True
        Me.PrintPreviewDialog.Icon = CType(resources.GetObject("PrintPreviewDialog.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog.Name = "PrintPreviewDialog"
        Me.PrintPreviewDialog.UseAntiAlias = True
        Me.PrintPreviewDialog.Visible = False
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.DefaultExt = "mdb"
        Me.OpenFileDialog.FileName = "DBBellanor"
        Me.OpenFileDialog.Filter = "Access files (*.mdb)|*.mdb|SQLServer files (*.mdf)|*.mdf|All files (*.*)|*.*"
        Me.OpenFileDialog.InitialDirectory = "G:\Gestionale BELLANOR\Database\"
        '
        'FolderBrowserDialog
        '
        Me.FolderBrowserDialog.Description = "Selezionare la directory in cui si trova il gestionale."
        Me.FolderBrowserDialog.SelectedPath = "G:\Gestionale BELLANOR"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'XpTaskBox1
        '
        Me.XpTaskBox1.BackColor = System.Drawing.Color.Transparent
        Me.XpTaskBox1.Intestazione = ""
        Me.XpTaskBox1.Location = New System.Drawing.Point(0, 0)
        Me.XpTaskBox1.Name = "XpTaskBox1"
        Me.XpTaskBox1.Size = New System.Drawing.Size(150, 150)
        Me.XpTaskBox1.TabIndex = 0
        Me.XpTaskBox1.Tema = XpTaskBox.TemiStile.Normale
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 2
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.LinkLabel7, 1, 0)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel7.TabIndex = 0
        '
        'LinkLabel7
        '
        Me.LinkLabel7.ActiveLinkColor = System.Drawing.Color.Transparent
        Me.LinkLabel7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LinkLabel7.AutoSize = True
        Me.LinkLabel7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel7.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel7.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel7.Location = New System.Drawing.Point(33, 43)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(39, 13)
        Me.LinkLabel7.TabIndex = 23
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "Attivita"
        Me.LinkLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'XpTaskBox2
        '
        Me.XpTaskBox2.BackColor = System.Drawing.Color.Transparent
        Me.XpTaskBox2.Intestazione = ""
        Me.XpTaskBox2.Location = New System.Drawing.Point(0, 0)
        Me.XpTaskBox2.Name = "XpTaskBox2"
        Me.XpTaskBox2.Size = New System.Drawing.Size(150, 150)
        Me.XpTaskBox2.TabIndex = 0
        Me.XpTaskBox2.Tema = XpTaskBox.TemiStile.Normale
        '
        'LinkLabel8
        '
        Me.LinkLabel8.ActiveLinkColor = System.Drawing.Color.Transparent
        Me.LinkLabel8.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LinkLabel8.AutoSize = True
        Me.LinkLabel8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel8.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel8.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel8.Location = New System.Drawing.Point(33, 43)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(39, 13)
        Me.LinkLabel8.TabIndex = 23
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "Attivita"
        Me.LinkLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.ColumnCount = 2
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.LinkLabel8, 1, 0)
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 1
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel12.TabIndex = 0
        '
        'PictureBox6
        '
        Me.PictureBox6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PictureBox6.Location = New System.Drawing.Point(3, 52)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(24, 22)
        Me.PictureBox6.TabIndex = 20
        Me.PictureBox6.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PictureBox1.Location = New System.Drawing.Point(3, 52)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 22)
        Me.PictureBox1.TabIndex = 20
        Me.PictureBox1.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
        Me.PictureBox20.Location = New System.Drawing.Point(3, 59)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(24, 22)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox20.TabIndex = 20
        Me.PictureBox20.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PictureBox23.Image = CType(resources.GetObject("PictureBox23.Image"), System.Drawing.Image)
        Me.PictureBox23.Location = New System.Drawing.Point(3, 59)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(24, 22)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox23.TabIndex = 20
        Me.PictureBox23.TabStop = False
        '
        'Main_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(632, 453)
        Me.Controls.Add(Me.Main_BodySplitContainer)
        Me.Controls.Add(Me.StatoStatusStrip)
        Me.Controls.Add(Me.File_MenuStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(640, 480)
        Me.Name = "Main_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gestionale Bellanor"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.File_MenuStrip.ResumeLayout(False)
        Me.File_MenuStrip.PerformLayout()
        Me.StatoStatusStrip.ResumeLayout(False)
        Me.StatoStatusStrip.PerformLayout()
        Me.Main_BodySplitContainer.Panel1.ResumeLayout(False)
        Me.Main_BodySplitContainer.Panel2.ResumeLayout(False)
        Me.Main_BodySplitContainer.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.SedeXpTaskBox.ResumeLayout(False)
        Me.SedeXpTaskBox.PerformLayout()
        Me.Periodo_AnnoXpTaskBox.ResumeLayout(False)
        Me.Periodo_AnnoXpTaskBox.PerformLayout()
        CType(Me.Anno_PeriodoNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UtentiXpTaskBox.ResumeLayout(False)
        Me.UtentiXpTaskBox.PerformLayout()
        Me.RubricaXpTaskBox.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        Me.AttivitaXpTaskBox.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        Me.AreaSviluppoXpTaskBox.ResumeLayout(False)
        Me.AreaSviluppoXpTaskBox.PerformLayout()
        Me.CalendarioTemporaleXpTaskBox.ResumeLayout(False)
        Me.CalendarioTemporaleXpTaskBox.PerformLayout()
        CType(Me.Filtro_AnnoNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RiepilogoPresenzeXpTaskBox.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        Me.PeriodoXpTaskBox.ResumeLayout(False)
        Me.PeriodoXpTaskBox.PerformLayout()
        CType(Me.Anno_CalendarioNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RicercaXpTaskBox.ResumeLayout(False)
        Me.RicercaXpTaskBox.PerformLayout()
        Me.StrumentiXpTaskBox.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel11.PerformLayout()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AmministrazioneXpTaskBox.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Titolo_Panel.ResumeLayout(False)
        CType(Me.TitoloImagePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BodyPanel.ResumeLayout(False)
        Me.GestioneTabControl.ResumeLayout(False)
        Me.ATT_TabPage.ResumeLayout(False)
        Me.Scheda_AttivitaSplitContainer.Panel1.ResumeLayout(False)
        Me.Scheda_AttivitaSplitContainer.Panel1.PerformLayout()
        Me.Scheda_AttivitaSplitContainer.Panel2.ResumeLayout(False)
        Me.Scheda_AttivitaSplitContainer.Panel2.PerformLayout()
        Me.Scheda_AttivitaSplitContainer.ResumeLayout(False)
        CType(Me.AttivitaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AttivitaBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AttivitaBindingNavigator.ResumeLayout(False)
        Me.AttivitaBindingNavigator.PerformLayout()
        CType(Me.Lavori_AttivitaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lavori_AttivitaBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Lavori_AttivitaBindingNavigator.ResumeLayout(False)
        Me.Lavori_AttivitaBindingNavigator.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.LavoriAttivitaToolStrip.ResumeLayout(False)
        Me.LavoriAttivitaToolStrip.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.CON_TabPage.ResumeLayout(False)
        Me.CON_TabPage.PerformLayout()
        CType(Me.ContattiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContattiBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContattiBindingNavigator.ResumeLayout(False)
        Me.ContattiBindingNavigator.PerformLayout()
        Me.PRE_TabPage.ResumeLayout(False)
        Me.Scheda_PresenzeSplitContainer.Panel1.ResumeLayout(False)
        Me.Scheda_PresenzeSplitContainer.Panel1.PerformLayout()
        Me.Scheda_PresenzeSplitContainer.Panel2.ResumeLayout(False)
        Me.Scheda_PresenzeSplitContainer.Panel2.PerformLayout()
        Me.Scheda_PresenzeSplitContainer.ResumeLayout(False)
        CType(Me.PresenzeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PresenzeBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PresenzeBindingNavigator.ResumeLayout(False)
        Me.PresenzeBindingNavigator.PerformLayout()
        CType(Me.Lavori_PresenzeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lavori_PresenzeBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Lavori_PresenzeBindingNavigator.ResumeLayout(False)
        Me.Lavori_PresenzeBindingNavigator.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.SED_TabPage.ResumeLayout(False)
        Me.Scheda_SediSplitContainer.Panel1.ResumeLayout(False)
        Me.Scheda_SediSplitContainer.Panel1.PerformLayout()
        Me.Scheda_SediSplitContainer.Panel2.ResumeLayout(False)
        Me.Scheda_SediSplitContainer.Panel2.PerformLayout()
        Me.Scheda_SediSplitContainer.ResumeLayout(False)
        CType(Me.SediDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SediBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SediBindingNavigator.ResumeLayout(False)
        Me.SediBindingNavigator.PerformLayout()
        CType(Me.UtentiSedeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UtentiSedeBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UtentiSedeBindingNavigator.ResumeLayout(False)
        Me.UtentiSedeBindingNavigator.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.AUT_TabPage.ResumeLayout(False)
        Me.AUT_TabPage.PerformLayout()
        CType(Me.AutorizzazioniDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutorizzazioniBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AutorizzazioniBindingNavigator.ResumeLayout(False)
        Me.AutorizzazioniBindingNavigator.PerformLayout()
        Me.QUA_TabPage.ResumeLayout(False)
        Me.QUA_TabPage.PerformLayout()
        CType(Me.QualificheDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QualificheBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QualificheBindingNavigator.ResumeLayout(False)
        Me.QualificheBindingNavigator.PerformLayout()
        Me.CLI_TabPage.ResumeLayout(False)
        Me.Scheda_ClientiSplitContainer.Panel1.ResumeLayout(False)
        Me.Scheda_ClientiSplitContainer.Panel1.PerformLayout()
        Me.Scheda_ClientiSplitContainer.Panel2.ResumeLayout(False)
        Me.Scheda_ClientiSplitContainer.Panel2.PerformLayout()
        Me.Scheda_ClientiSplitContainer.ResumeLayout(False)
        CType(Me.ClientiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientiBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClientiBindingNavigator.ResumeLayout(False)
        Me.ClientiBindingNavigator.PerformLayout()
        CType(Me.AreeClienteDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AreeClienteBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AreeClienteBindingNavigator.ResumeLayout(False)
        Me.AreeClienteBindingNavigator.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.ToolStrip4.ResumeLayout(False)
        Me.ToolStrip4.PerformLayout()
        Me.ARE_TabPage.ResumeLayout(False)
        Me.ARE_TabPage.PerformLayout()
        CType(Me.AreeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AreeBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AreeBindingNavigator.ResumeLayout(False)
        Me.AreeBindingNavigator.PerformLayout()
        Me.UTE_TabPage.ResumeLayout(False)
        Me.Scheda_UtentiSplitContainer.Panel1.ResumeLayout(False)
        Me.Scheda_UtentiSplitContainer.Panel1.PerformLayout()
        Me.Scheda_UtentiSplitContainer.Panel2.ResumeLayout(False)
        Me.Scheda_UtentiSplitContainer.Panel2.PerformLayout()
        Me.Scheda_UtentiSplitContainer.ResumeLayout(False)
        CType(Me.UtentiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UtentiBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UtentiBindingNavigator.ResumeLayout(False)
        Me.UtentiBindingNavigator.PerformLayout()
        CType(Me.LavoriUtenteDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LavoriUtenteBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LavoriUtenteBindingNavigator.ResumeLayout(False)
        Me.LavoriUtenteBindingNavigator.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.LavoriUtenteToolStrip.ResumeLayout(False)
        Me.LavoriUtenteToolStrip.PerformLayout()
        Me.ToolStrip6.ResumeLayout(False)
        Me.ToolStrip6.PerformLayout()
        Me.REP_TabPage.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.FES_TabPage.ResumeLayout(False)
        Me.FES_TabPage.PerformLayout()
        CType(Me.FestiviDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FestiviBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FestiviBindingNavigator.ResumeLayout(False)
        Me.FestiviBindingNavigator.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Anno_FiltroNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.AnnoNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.TableLayoutPanel12.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
