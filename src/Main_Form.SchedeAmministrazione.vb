' Drives the main window's administration and tool tabs. A tab change maps the page name to a
' three-letter code in Scheda and passes it to Gestione_Scheda. That method loads the tab's data
' through objData, sets its buttons, filter boxes, title and picture, and binds the detail grids
' again. For tabs with a master list, Current_BS points at that list, and BS_CurrentChanged keeps
' the caption above the detail grid in step with the selected row. The Sedi, Clienti, Aree and
' Qualifiche handlers each open a modal edit form sharing objData, write through objData, reload
' and refresh button states.
Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

#Region " Gestione Interfaccia "
    ''' <summary>
    ''' Sets up one tab for the code it receives. An empty or unknown code falls to Case Else, which
    ''' only calls Load_DataSet with an empty code and leaves the title and picture untouched.
    ''' Show_Menu_Laterale(False) runs before any case, and each case then shows only the filter
    ''' task boxes its own tab uses.
    ''' </summary>
    Private Sub Gestione_Scheda(Optional ByVal nomeScheda As String = "")
        VBNetUtility.Set_StatusMess("Pronto")

        Show_Menu_Laterale(False)

        Select Case nomeScheda
            ' NULL loads with the same empty code as Case Else, but it also blanks the title text
            ' and picture, so nothing from the previous tab stays on screen.
            Case "NULL"
                ' Caricamento Dati
                objData.Load_DataSet("")
                'Titolo Scheda
                Titolo_SchedaLabel.Text = ""
                TitoloImagePictureBox.Image = Nothing
            Case "ATT"
                ' Caricamento Dati
                objData.Load_DataSet("ATT1")
                ' Mono's combo drops its selection, unannounced, when its list of areas is filled
                ' again; it is put back on the list's current area, as the area filter reads it.
                Filtro_AreaComboBox.SelectedIndex = objData.AreeBindingSource.Position
                'Navigator
                Set_Attivita_Navigator()
                'Menu Filtro
                AreaSviluppoXpTaskBox.Show()
                CalendarioTemporaleXpTaskBox.Show()
                AttivitaXpTaskBox.Show()
                RicercaXpTaskBox.Show()
                'Imposto il current BS di riferimento
                Current_BS = objData.AttivitaBindingSource
                ' Assigning Current_BS does not raise CurrentChanged, so the caption for the row
                ' that is already current must be written here. BS_CurrentChanged builds the same
                ' text, and the two places have to be changed together. The Count check keeps the
                ' cast away from Current, which has no row when the list is empty.
                If Current_BS.Count > 0 Then
                    Dim row As DataRowView = CType(Current_BS.Current, DataRowView)
                    ' CDate and CStr throw on a DBNull, so the current row must hold a
                    ' Data_Attivita and a Nome_Attivita. The date shows in the short date format
                    ' of the current culture.
                    LavoriAttivitaToolStripLabel.Text = "  Lavori svolti su attività del: " & CDate(row("Data_Attivita")).ToShortDateString()
                    NomeAttivitaToolStripLabel.ToolTipText = CStr(row("Nome_Attivita"))
                Else
                    LavoriAttivitaToolStripLabel.Text = "  Lavori svolti"
                    NomeAttivitaToolStripLabel.ToolTipText = ""
                End If
                'Titolo Scheda
                Titolo_SchedaLabel.Text = "Strumenti - Gestione attività"
                TitoloImagePictureBox.Image = My.Resources.Attivita
            ' CLI repeats the ATT pattern for clients, with one caption and no tooltip.
            Case "CLI"
                ' Caricamento Dati
                objData.Load_DataSet("CLI1")
                'Navigator
                Set_Clienti_Navigator()
                'Imposto il current BS di riferimento
                Current_BS = objData.ClientiBindingSource
                If Current_BS.Count > 0 Then
                    Dim row As DataRowView = CType(Current_BS.Current, DataRowView)
                    ' Sigla_Cliente is joined with &, so a client whose code is ACM gives the
                    ' caption "  Aree di sviluppo per cliente: ACM".
                    AreeClienteToolStripLabel.Text = "  Aree di sviluppo per cliente: " & row("Sigla_Cliente")
                Else
                    AreeClienteToolStripLabel.Text = "  Aree di sviluppo"
                End If
                'Titolo Scheda
                Titolo_SchedaLabel.Text = "Amministrazione - Gestione clienti"
                TitoloImagePictureBox.Image = My.Resources.User
            ' ARE, AUT and QUA leave Current_BS on whatever list it held before. BS_CurrentChanged
            ' has no case for these codes, so events from that older list change no caption while
            ' these tabs are shown.
            Case "ARE"
                ' Caricamento Dati
                objData.Load_DataSet("ARE1")
                'Navigator
                Set_Aree_Navigator()
                'Titolo Scheda
                Titolo_SchedaLabel.Text = "Amministrazione - Gestione aree di sviluppo"
                TitoloImagePictureBox.Image = My.Resources.cubi

            Case "SED"
                ' Caricamento Dati
                objData.Load_DataSet("SED1")
                'Navigator
                Set_Sedi_Navigator()
                'Imposto il current BS di riferimento
                Current_BS = objData.SediBindingSource
                If Current_BS.Count > 0 Then
                    Dim row As DataRowView = CType(Current_BS.Current, DataRowView)
                    ' The caption carries Nome_Sede of the selected row, for the users grid
                    ' beneath it.
                    UtentiSedeToolStripLabel.Text = "  Utenti per sede: " & row("Nome_Sede")
                Else
                    UtentiSedeToolStripLabel.Text = "  Utenti"
                End If
                'Titolo Scheda
                Titolo_SchedaLabel.Text = "Amministrazione - Gestione sedi/reparti"
                TitoloImagePictureBox.Image = My.Resources.home

            Case "AUT"
                ' Caricamento Dati
                objData.Load_DataSet("AUT1")
                Set_Autorizzazioni_Navigator()
                'Titolo Scheda
                Titolo_SchedaLabel.Text = "Amministrazione - Gestione Autorizzazioni"
                TitoloImagePictureBox.Image = My.Resources.Autorizzazioni

            Case "QUA"
                ' Caricamento Dati
                objData.Load_DataSet("QUA1")
                Set_Qualifiche_Navigator()
                'Titolo Scheda
                Titolo_SchedaLabel.Text = "Amministrazione - Gestione qualifiche"
                TitoloImagePictureBox.Image = My.Resources.Qualifiche

            ' UTE shows only the search box among the filters and tracks users through Current_BS.
            Case "UTE"
                ' Caricamento Dati
                objData.Load_DataSet("UTE1")
                'Navigator
                Set_Utenti_Navigator()
                'Menu Filtro
                RicercaXpTaskBox.Show()
                Current_BS = objData.UtentiBindingSource
                If Current_BS.Count > 0 Then
                    Dim row As DataRowView = CType(Current_BS.Current, DataRowView)
                    ' The caption joins Nome_Utente and Cognome_Utente with a single space between
                    ' them.
                    LavoriUtenteToolStripLabel.Text = "  Lavori per utente: " & row("Nome_Utente") & " " & row("Cognome_Utente")
                Else
                    LavoriUtenteToolStripLabel.Text = "  Lavori"
                End If
                'Titolo Scheda
                Titolo_SchedaLabel.Text = "Amministrazione - Gestione utenti"
                TitoloImagePictureBox.Image = My.Resources.utenti

            ' FES shows the year-period and sede filter boxes and does not change Current_BS.
            Case "FES"
                ' Caricamento Dati
                objData.Load_DataSet("FES1")
                'Navigator
                Set_Festivi_Navigator()
                'Menu Filtro
                Periodo_AnnoXpTaskBox.Show()
                SedeXpTaskBox.Show()
                'Titolo Scheda
                Titolo_SchedaLabel.Text = "Amministrazione - Gestione festivi calendario"
                TitoloImagePictureBox.Image = My.Resources.Festivi

            ' REP loads with an empty code, like NULL. SelectedIndex -1 leaves the report activity
            ' combo with no choice, so a choice made on an earlier visit does not carry over.
            Case "REP"
                ' Caricamento Dati
                objData.Load_DataSet("")
                'Pulisco filtri
                Cod_AttivitaReportComboBox.SelectedIndex = -1
                'Titolo Scheda
                Titolo_SchedaLabel.Text = "Amministrazione - Reportistica"
                TitoloImagePictureBox.Image = My.Resources.Scheda

            ' CON and PRE hand their grid to Set_Contatti or Set_Presenze instead of calling a
            ' navigator setter.
            Case "CON"
                ' Caricamento Dati
                objData.Load_DataSet("CON1")
                'Set interfaccia
                Set_Contatti(ContattiDataGridView)
                'Menu Filtro
                RubricaXpTaskBox.Show()
                RicercaXpTaskBox.Show()
                'Titolo Scheda
                Titolo_SchedaLabel.Text = "Strumenti - Rubrica contatti"
                TitoloImagePictureBox.Image = My.Resources.Contatti

            Case "PRE"
                ' Caricamento Dati
                objData.Load_DataSet("PRE1")
                'Set interfaccia
                Set_Presenze(PresenzeDataGridView)
                'Menu Filtro
                PeriodoXpTaskBox.Show()
                RiepilogoPresenzeXpTaskBox.Show()
                'Imposto il current BS di riferimento
                Current_BS = objData.PresenzeBindingSource
                If Current_BS.Count > 0 Then
                    Dim row As DataRowView = CType(Current_BS.Current, DataRowView)
                    ' Data_Presenza is joined with &, so it appears in the default string form of
                    ' its value, not the short date format used on the ATT tab.
                    LavoriPresenzaToolStripLabel.Text = "  Lavori svolti nel giorno: " & row("Data_Presenza")
                Else
                    LavoriPresenzaToolStripLabel.Text = "  Lavori svolti"
                End If
                'Titolo Scheda
                Titolo_SchedaLabel.Text = "Strumenti - Gestione cartellino presenze di " & Mese_CalendarioComboBox.SelectedItem & " " & Anno_CalendarioNumericUpDown.Value
                TitoloImagePictureBox.Image = My.Resources.Cartellino

            Case Else
                ' Caricamento Dati
                objData.Load_DataSet("")
        End Select

        ' This uses the Scheda field, not nomeScheda. They match when the call comes from
        ' GestioneTabControl_SelectedIndexChanged, which sets Scheda before calling.
        Imposta_Menu_Filtro(Scheda)

        'Bidning della scheda corrente
        objData.Imposta_BindingSource()
        ' The grids of the rows under a selected row are bound again now that the tab's data is
        ' loaded.
        For Each griglia As DataGridView In {Lavori_PresenzeDataGridView, Lavori_AttivitaDataGridView, AreeClienteDataGridView, UtentiSedeDataGridView, LavoriUtenteDataGridView}
            Ricollega_Griglia(griglia)
        Next

    End Sub

#End Region

#Region " Eventi BS "

    ''' <summary>
    ''' Fires for whichever list Current_BS refers to, because Handles on a WithEvents field follows
    ''' each new assignment. The cases must match the caption text written in Gestione_Scheda. Codes
    ''' without a case, such as ARE or FES, change nothing.
    ''' </summary>
    Private Sub BS_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Current_BS.CurrentChanged
        Select Case Scheda
            Case "PRE"
                ' Without this check an empty list would give a null Current, and reading a column
                ' from it would throw.
                If Current_BS.Count > 0 Then
                    Dim row As DataRowView = CType(Current_BS.Current, DataRowView)
                    LavoriPresenzaToolStripLabel.Text = "  Lavori svolti nel giorno: " & row("Data_Presenza")
                Else
                    LavoriPresenzaToolStripLabel.Text = "  Lavori svolti"
                End If
            Case "ATT"
                If Current_BS.Count > 0 Then
                    Dim row As DataRowView = CType(Current_BS.Current, DataRowView)
                    ' As in Gestione_Scheda, a DBNull date or name in the newly selected row would
                    ' make CDate or CStr throw here.
                    LavoriAttivitaToolStripLabel.Text = "  Lavori svolti su attività del: " & CDate(row("Data_Attivita")).ToShortDateString()
                    NomeAttivitaToolStripLabel.ToolTipText = CStr(row("Nome_Attivita"))
                Else
                    LavoriAttivitaToolStripLabel.Text = "  Lavori svolti"
                    NomeAttivitaToolStripLabel.ToolTipText = ""
                End If
            Case "CLI"
                If Current_BS.Count > 0 Then
                    Dim row As DataRowView = CType(Current_BS.Current, DataRowView)
                    AreeClienteToolStripLabel.Text = "  Aree di sviluppo per cliente: " & row("Sigla_Cliente")
                Else
                    AreeClienteToolStripLabel.Text = "  Aree di sviluppo"
                End If
            Case "SED"
                If Current_BS.Count > 0 Then
                    Dim row As DataRowView = CType(Current_BS.Current, DataRowView)
                    UtentiSedeToolStripLabel.Text = "  Utenti per sede: " & row("Nome_Sede")
                Else
                    UtentiSedeToolStripLabel.Text = "  Utenti"
                End If
            Case "UTE"
                If Current_BS.Count > 0 Then
                    Dim row As DataRowView = CType(Current_BS.Current, DataRowView)
                    LavoriUtenteToolStripLabel.Text = "  Lavori per utente: " & row("Nome_Utente") & " " & row("Cognome_Utente")
                Else
                    LavoriUtenteToolStripLabel.Text = "  Lavori"
                End If
        End Select
    End Sub

#End Region

#Region " Gestione TAB "

    ''' <summary>
    ''' Chooses the code by the selected page's Name string. A page renamed in the designer must be
    ''' renamed here too, or it falls to Case Else.
    ''' </summary>
    Private Sub GestioneTabControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GestioneTabControl.SelectedIndexChanged
        Select Case GestioneTabControl.SelectedTab.Name
            Case "ATT_TabPage"
                ' Gestione Attività
                Scheda = "ATT"
            Case "CON_TabPage"
                ' Gestione Rubrica
                Scheda = "CON"
            Case "PRE_TabPage"
                ' Gestione Presenze
                Scheda = "PRE"
            Case "NULL_TabPage"
                ' Pulisco filtri e dati
                Scheda = "NULL"
            Case "CLI_TabPage"
                ' Gestione Clienti
                Scheda = "CLI"
            Case "ARE_TabPage"
                ' Gestione Aree
                Scheda = "ARE"
            Case "SED_TabPage"
                ' Gestione Sedi/Reparti
                Scheda = "SED"
            Case "AUT_TabPage"
                ' Gestione Autorizzazioni
                Scheda = "AUT"
            Case "QUA_TabPage"
                ' Gestione Qualifiche
                Scheda = "QUA"
            Case "UTE_TabPage"
                'GestioneUtenti
                Scheda = "UTE"
            Case "FES_TabPage"
                'Gestione Festivi
                Scheda = "FES"
            Case "REP_TabPage"
                'Gestione Reportistica
                Scheda = "REP"
            Case Else
                ' An unmatched page gets String.Empty, which Gestione_Scheda handles in its Case
                ' Else with an empty data load.
                Scheda = String.Empty
        End Select

        ' Scheda is set in every branch above before this call, so Imposta_Menu_Filtro inside
        ' Gestione_Scheda reads the same code as the argument.
        Gestione_Scheda(Scheda)
    End Sub

#End Region

#Region " Gestione Sedi "

    ''' <summary>
    ''' A new form is built on each click, so no state carries over from an earlier edit. Passing
    ''' Sede_Row as Nothing marks an insert, and the form gets the same objData the main window
    ''' uses. If the dialog is cancelled, nothing is written and only the button states are
    ''' refreshed.
    ''' </summary>
    Private Sub Nuovo_SedeToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nuovo_SedeToolStripButton.Click
        VBNetUtility.Set_StatusMess("Pronto")
        'Apertura maschera di inserimento/modifica della sede
        SchedaSede_Frm = New SchedaSede_Form
        SchedaSede_Frm.Sede_Row = Nothing
        SchedaSede_Frm.objData = Me.objData
        If SchedaSede_Frm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' A successful add reloads with SED2 and moves to the last row of the reloaded list. A
            ' failed add reloads with SED1.
            If objData.Add_Row_Sedi(SchedaSede_Frm.Sede_Row) = True Then
                objData.Load_DataSet("SED2")
                objData.SediBindingSource.MoveLast()
                VBNetUtility.Set_StatusMess("Nuova sede inserita.")
            Else
                VBNetUtility.Set_StatusMess("Impossibile completare inserimento.")
                objData.Load_DataSet("SED1")
            End If
        End If

        Set_Sedi_Navigator()
    End Sub

    Private Sub Modifica_SedeToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Modifica_SedeToolStripButton.Click
        VBNetUtility.Set_StatusMess("Pronto")
        SchedaSede_Frm = New SchedaSede_Form
        ' Cell 0 of the current grid row supplies the key passed to Get_Row_Sedi. CurrentRow is
        ' Nothing when the grid is empty, which is why Set_Sedi_Navigator disables this button for
        ' an empty list.
        SchedaSede_Frm.Sede_Row = objData.Get_Row_Sedi(SediDataGridView.CurrentRow.Cells(0).Value)
        SchedaSede_Frm.objData = Me.objData
        If SchedaSede_Frm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            If objData.Update_Row_Sedi(SchedaSede_Frm.Sede_Row) = True Then
                ' The position is read before the reload and restored after it, because reloading
                ' moves the selection. A sede at position 2 is selected at position 2 again.
                Dim pos As Integer = objData.SediBindingSource.Position
                objData.Load_DataSet("SED2")
                objData.SediBindingSource.Position = pos
                VBNetUtility.Set_StatusMess("Sede modificata.")
            Else
                VBNetUtility.Set_StatusMess("Impossibile completare modifica.")
                objData.Load_DataSet("SED1")
            End If
        End If
        Set_Sedi_Navigator()
    End Sub

    Private Sub Elimina_SedeToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Elimina_SedeToolStripButton.Click
        VBNetUtility.Set_StatusMess("Pronto")
        ' The prompt names the sede from the Nome_SedeColumn cell, and Chr(13) puts that name on
        ' its own line. Answering No skips the delete and only refreshes the buttons.
        If MsgBox("Procedere con la cancellazione della sede: " & Chr(13) & SediDataGridView.CurrentRow.Cells("Nome_SedeColumn").Value & "?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Richiesta Conferma") = MsgBoxResult.Yes Then
            If objData.Delete_Row_Sedi(objData.Get_Row_Sedi(SediDataGridView.CurrentRow.Cells(0).Value)) = True Then
                ' After a delete the list is one row shorter, and the saved index is restored.
                ' When that index is now past the end, the binding source clamps it: deleting
                ' position 4 of 5 rows leaves 4 rows with position 3 selected.
                Dim pos As Integer = objData.SediBindingSource.Position
                objData.Load_DataSet("SED2")
                objData.SediBindingSource.Position = pos
                VBNetUtility.Set_StatusMess("Sede eliminata.")
            Else
                VBNetUtility.Set_StatusMess("Impossibile completare la cancellazione.")
                objData.Load_DataSet("SED2")
            End If
        End If

        Set_Sedi_Navigator()
    End Sub

    ''' <summary>
    ''' Called after every add, edit, delete, save and refresh, and when the tab opens. Editing and
    ''' deleting need a current row, so both are enabled only while the list has rows. The new-sede
    ''' button is never disabled here.
    ''' </summary>
    Private Sub Set_Sedi_Navigator()
        If objData.SediBindingSource.Count = 0 Then
            Modifica_SedeToolStripButton.Enabled = False
            Elimina_SedeToolStripButton.Enabled = False
        Else
            Modifica_SedeToolStripButton.Enabled = True
            Elimina_SedeToolStripButton.Enabled = True
        End If
    End Sub

    Private Sub Salva_SedeToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Salva_SedeToolStripButton.Click
        'Salvataggio
        VBNetUtility.Set_StatusMess("Salvataggio in corso...")
        ' Validate validates the focused control, so a value still being typed reaches its binding
        ' before the save.
        Me.Validate()

        ' After a failed save the tab reloads with SED1, and the grid shows freshly loaded data.
        If objData.Save_Tab_Sedi() = True Then
            VBNetUtility.Set_StatusMess("Salvataggio completato.")
        Else
            VBNetUtility.Set_StatusMess("Impossibile completare il salvataggio.")
            objData.Load_DataSet("SED1")
        End If

        Set_Sedi_Navigator()
    End Sub

    Private Sub Aggiorna_SedeToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aggiorna_SedeToolStripButton.Click
        VBNetUtility.Set_StatusMess("Aggiornamento in corso...")
        ' Load_DataSet returns True on success, and the status text reports that result.
        If objData.Load_DataSet("SED1") = True Then
            VBNetUtility.Set_StatusMess("Aggiornamento completato.")
        Else
            VBNetUtility.Set_StatusMess("Impossibile completare l'aggiornamento.")
        End If

        Set_Sedi_Navigator()
    End Sub

#End Region

#Region " Gestione Clienti "

    ''' <summary>
    ''' Same flow as the sede insert. Cliente_Row as Nothing marks a new client, and a successful
    ''' add reloads with CLI2 and moves to the last row.
    ''' </summary>
    Private Sub Nuovo_ClienteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nuovo_ClienteToolStripButton.Click
        VBNetUtility.Set_StatusMess("Pronto")
        'Apertura maschera di inserimento/modifica del cliente
        SchedaCliente_Frm = New SchedaCliente_Form
        SchedaCliente_Frm.Cliente_Row = Nothing
        SchedaCliente_Frm.objData = Me.objData
        If SchedaCliente_Frm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            If objData.Add_Row_Clienti(SchedaCliente_Frm.Cliente_Row) = True Then
                objData.Load_DataSet("CLI2")
                objData.ClientiBindingSource.MoveLast()
                VBNetUtility.Set_StatusMess("Nuovo cliente inserito.")
            Else
                VBNetUtility.Set_StatusMess("Impossibile completare inserimento.")
                objData.Load_DataSet("CLI1")
            End If
        End If

        Set_Clienti_Navigator()
    End Sub

    Private Sub Modifica_ClienteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Modifica_ClienteToolStripButton.Click
        VBNetUtility.Set_StatusMess("Pronto")
        SchedaCliente_Frm = New SchedaCliente_Form
        ' The client key is read from cell 0 of the current grid row. Set_Clienti_Navigator keeps
        ' this button disabled when no row exists.
        SchedaCliente_Frm.Cliente_Row = objData.Get_Row_Clienti(ClientiDataGridView.CurrentRow.Cells(0).Value)
        SchedaCliente_Frm.objData = Me.objData
        If SchedaCliente_Frm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            If objData.Update_Row_Clienti(SchedaCliente_Frm.Cliente_Row) = True Then
                ' Saving the position before reloading with CLI2 keeps the edited client selected
                ' at the same index.
                Dim pos As Integer = objData.ClientiBindingSource.Position
                objData.Load_DataSet("CLI2")
                objData.ClientiBindingSource.Position = pos
                VBNetUtility.Set_StatusMess("Cliente modificato.")
            Else
                VBNetUtility.Set_StatusMess("Impossibile completare modifica.")
                objData.Load_DataSet("CLI1")
            End If
        End If
        Set_Clienti_Navigator()
    End Sub

    Private Sub Elimina_ClienteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Elimina_ClienteToolStripButton.Click
        VBNetUtility.Set_StatusMess("Pronto")
        ' The confirmation shows the Nome_ClienteColumn cell on a line of its own. The delete then
        ' fetches the row again by the key in cell 0.
        If MsgBox("Procedere con la cancellazione del cliente: " & Chr(13) & ClientiDataGridView.CurrentRow.Cells("Nome_ClienteColumn").Value & "?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Richiesta Conferma") = MsgBoxResult.Yes Then
            If objData.Delete_Row_Clienti(objData.Get_Row_Clienti(ClientiDataGridView.CurrentRow.Cells(0).Value)) = True Then
                ' After the list shrinks, restoring the old index selects the next client, or the
                ' new last one when the final row was removed.
                Dim pos As Integer = objData.ClientiBindingSource.Position
                objData.Load_DataSet("CLI2")
                objData.ClientiBindingSource.Position = pos
                VBNetUtility.Set_StatusMess("Cliente eliminato.")
            Else
                VBNetUtility.Set_StatusMess("Impossibile completare la cancellazione.")
                objData.Load_DataSet("CLI1")
            End If
        End If

        Set_Clienti_Navigator()
    End Sub

    ''' <summary>
    ''' Enables editing and deleting only while the clients list has rows, which protects the
    ''' CurrentRow reads in those handlers.
    ''' </summary>
    Private Sub Set_Clienti_Navigator()
        If objData.ClientiBindingSource.Count = 0 Then
            Modifica_ClienteToolStripButton.Enabled = False
            Elimina_ClienteToolStripButton.Enabled = False
        Else
            Modifica_ClienteToolStripButton.Enabled = True
            Elimina_ClienteToolStripButton.Enabled = True
        End If
    End Sub

    Private Sub Salva_ClienteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Salva_ClienteToolStripButton.Click
        'Salvataggio
        VBNetUtility.Set_StatusMess("Salvataggio in corso...")
        ' Pending edits in the focused control are validated into the binding before
        ' Save_Tab_Clienti writes the table.
        Me.Validate()

        If objData.Save_Tab_Clienti() = True Then
            VBNetUtility.Set_StatusMess("Salvataggio completato.")
        Else
            VBNetUtility.Set_StatusMess("Impossibile completare il salvataggio.")
            ' A failed save reloads the clients with CLI1.
            objData.Load_DataSet("CLI1")
        End If

        Set_Clienti_Navigator()
    End Sub

    Private Sub Aggiorna_ClienteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aggiorna_ClienteToolStripButton.Click
        VBNetUtility.Set_StatusMess("Aggiornamento in corso...")
        ' Refreshes the clients list with CLI1 and reports whether Load_DataSet succeeded.
        If objData.Load_DataSet("CLI1") = True Then
            VBNetUtility.Set_StatusMess("Aggiornamento completato.")
        Else
            VBNetUtility.Set_StatusMess("Impossibile completare l'aggiornamento.")
        End If

        Set_Clienti_Navigator()
    End Sub

#End Region

#Region " Gestione Aree "


    ''' <summary>
    ''' Insert for development areas: Area_Row as Nothing marks a new area, and a successful add
    ''' reloads with ARE2 and moves to the last row. When the add fails, the list reloads with ARE1
    ''' instead.
    ''' </summary>
    Private Sub Nuovo_AreaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nuovo_AreaToolStripButton.Click
        VBNetUtility.Set_StatusMess("Pronto")
        'Apertura maschera di inserimento/modifica dell'area
        SchedaArea_Frm = New SchedaArea_Form
        SchedaArea_Frm.Area_Row = Nothing
        SchedaArea_Frm.objData = Me.objData
        If SchedaArea_Frm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            If objData.Add_Row_Aree(SchedaArea_Frm.Area_Row) = True Then
                objData.Load_DataSet("ARE2")
                objData.AreeBindingSource.MoveLast()
                VBNetUtility.Set_StatusMess("Nuova area inserita.")
            Else
                VBNetUtility.Set_StatusMess("Impossibile completare inserimento.")
                objData.Load_DataSet("ARE1")
            End If
        End If

        Set_Aree_Navigator()
    End Sub

    Private Sub Modifica_AreaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Modifica_AreaToolStripButton.Click
        VBNetUtility.Set_StatusMess("Pronto")
        SchedaArea_Frm = New SchedaArea_Form
        ' The area key comes from cell 0 of the current row of AreeDataGridView.
        SchedaArea_Frm.Area_Row = objData.Get_Row_Aree(AreeDataGridView.CurrentRow.Cells(0).Value)
        SchedaArea_Frm.objData = Me.objData
        If SchedaArea_Frm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            If objData.Update_Row_Aree(SchedaArea_Frm.Area_Row) = True Then
                ' The selected index survives the ARE2 reload, so the edited area stays selected.
                Dim pos As Integer = objData.AreeBindingSource.Position
                objData.Load_DataSet("ARE2")
                objData.AreeBindingSource.Position = pos
                VBNetUtility.Set_StatusMess("Area modificata.")
            Else
                VBNetUtility.Set_StatusMess("Impossibile completare modifica.")
                objData.Load_DataSet("ARE1")
            End If
        End If
        Set_Aree_Navigator()
    End Sub

    Private Sub Elimina_AreaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Elimina_AreaToolStripButton.Click
        VBNetUtility.Set_StatusMess("Pronto")
        ' The prompt names the area from the Nome_AreaColumn cell, and only a Yes answer goes on
        ' to Delete_Row_Aree.
        If MsgBox("Procedere con la cancellazione del Area: " & Chr(13) & AreeDataGridView.CurrentRow.Cells("Nome_AreaColumn").Value & "?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Richiesta Conferma") = MsgBoxResult.Yes Then
            If objData.Delete_Row_Aree(objData.Get_Row_Aree(AreeDataGridView.CurrentRow.Cells(0).Value)) = True Then
                ' Restoring the index after a delete selects the following area, or the last
                ' remaining one when the deleted area was last.
                Dim pos As Integer = objData.AreeBindingSource.Position
                objData.Load_DataSet("ARE2")
                objData.AreeBindingSource.Position = pos
                VBNetUtility.Set_StatusMess("Area eliminata.")
            Else
                VBNetUtility.Set_StatusMess("Impossibile completare la cancellazione.")
                objData.Load_DataSet("ARE1")
            End If
        End If

        Set_Aree_Navigator()
    End Sub

    ''' <summary>
    ''' Besides switching the edit and delete buttons on the row count, this setter also sets the
    ''' status text to Pronto.
    ''' </summary>
    Private Sub Set_Aree_Navigator()
        VBNetUtility.Set_StatusMess("Pronto")
        If objData.AreeBindingSource.Count = 0 Then
            Modifica_AreaToolStripButton.Enabled = False
            Elimina_AreaToolStripButton.Enabled = False
        Else
            Modifica_AreaToolStripButton.Enabled = True
            Elimina_AreaToolStripButton.Enabled = True
        End If
    End Sub

    Private Sub Salva_AreaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Salva_AreaToolStripButton.Click
        'Salvataggio
        VBNetUtility.Set_StatusMess("Salvataggio in corso...")
        ' Validate runs before Save_Tab_Aree so an edit still open in the focused control is
        ' included.
        Me.Validate()

        If objData.Save_Tab_Aree() = True Then
            VBNetUtility.Set_StatusMess("Salvataggio completato.")
        Else
            VBNetUtility.Set_StatusMess("Impossibile completare il salvataggio.")
            objData.Load_DataSet("ARE1")
        End If

        Set_Aree_Navigator()
    End Sub

    Private Sub Aggiorna_AreaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aggiorna_AreaToolStripButton.Click
        VBNetUtility.Set_StatusMess("Aggiornamento in corso...")
        ' Reloads the areas with ARE1 and reports whether Load_DataSet succeeded.
        If objData.Load_DataSet("ARE1") = True Then
            VBNetUtility.Set_StatusMess("Aggiornamento completato.")
        Else
            VBNetUtility.Set_StatusMess("Impossibile completare l'aggiornamento.")
        End If
        Set_Aree_Navigator()
    End Sub

#End Region

#Region " Gestione Qualifiche "
    ''' <summary>
    ''' Insert for qualifications: Qualifica_Row as Nothing marks a new one, and the form shares
    ''' objData. A successful add reloads with QUA2 and moves to the last row, while a failed add
    ''' reloads with QUA1.
    ''' </summary>
    Private Sub Nuovo_QualificaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nuovo_QualificaToolStripButton.Click
        VBNetUtility.Set_StatusMess("Pronto")
        SchedaQualifica_Frm = New SchedaQualifica_Form
        SchedaQualifica_Frm.Qualifica_Row = Nothing
        SchedaQualifica_Frm.objData = Me.objData
        If SchedaQualifica_Frm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            If objData.Add_Row_Qualifiche(SchedaQualifica_Frm.Qualifica_Row) = True Then
                objData.Load_DataSet("QUA2")
                objData.QualificheBindingSource.MoveLast()
                VBNetUtility.Set_StatusMess("Nuova qualifica inserita.")
            Else
                VBNetUtility.Set_StatusMess("Impossibile completare inserimento.")
                objData.Load_DataSet("QUA1")
            End If
        End If

        Set_Qualifiche_Navigator()
    End Sub

    Private Sub Modifica_QualificaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Modifica_QualificaToolStripButton.Click
        VBNetUtility.Set_StatusMess("Pronto")
        SchedaQualifica_Frm = New SchedaQualifica_Form
        ' The qualification key is read from cell 0 of the current row of QualificheDataGridView.
        SchedaQualifica_Frm.Qualifica_Row = objData.Get_Row_Qualifiche(QualificheDataGridView.CurrentRow.Cells(0).Value)
        SchedaQualifica_Frm.objData = Me.objData
        If SchedaQualifica_Frm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            If objData.Update_Row_Qualifiche(SchedaQualifica_Frm.Qualifica_Row) = True Then
                ' The index is saved before the QUA2 reload and restored after it, so the edited
                ' qualification stays selected.
                Dim pos As Integer = objData.QualificheBindingSource.Position
                objData.Load_DataSet("QUA2")
                objData.QualificheBindingSource.Position = pos
                VBNetUtility.Set_StatusMess("Qualifica modificata.")
            Else
                VBNetUtility.Set_StatusMess("Impossibile completare modifica.")
                objData.Load_DataSet("QUA1")
            End If
        End If
        Set_Qualifiche_Navigator()
    End Sub

#End Region
End Class
