' Wires the main form's menus, sidebar links, splitter toggle buttons, filter controls and print
' buttons to the rest of the form. Navigation handlers only switch GestioneTabControl to a tab
' page, and every filter handler follows one sequence: store the new value in Filtro keyed by the
' current Scheda, call Filtro.Set_Filtro on the matching binding source, then refresh that tab's
' grid or navigator. Printing is split in two steps. The button handlers set shared fields
' (ID_Attivita, Row_Attivita, View_Lavori, View_Utenti, Num_Utenti, ReportStampa_Analitico) and
' open a dialog, and Gestisci_Stampe later draws each page from those fields according to Scheda.
' Most handlers first reset the status bar to "Pronto" so any earlier message is cleared.
Option Strict Off
Option Explicit On 
Imports System
Imports System.Drawing.Printing
Imports System.Data.SqlClient


Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

#Region "MAIN_FORM"

    ''' <summary>
    ''' PrintPage handler for PrintDocument, raised once per page while printing or previewing.
    ''' Scheda picks the layout, NomeStampa is set before Imposta_Pagina so the page setup can use
    ''' the title, and only then is the body drawn. "ATT" and "REP" draw with the same routine and
    ''' differ only in NomeStampa. For any other Scheda value nothing is drawn on the page.
    ''' </summary>
    Private Sub Gestisci_Stampe(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles PrintDocument.PrintPage
        'sulla base della scheda effettua la stampa.
        Select Case Scheda
            Case "ATT"
                NomeStampa = "Scheda Attività"
                Imposta_Pagina(e)
                Stampa_ReportAttivitaDettaglioUtente(e)
            Case "PRE"
                NomeStampa = "Scheda Presenze"
                Imposta_Pagina(e)
                ' The presences sheet is drawn from the grid on screen plus Totali_Mese, so it
                ' prints what the grid currently shows after filtering.
                Stampa_Presenze(PresenzeDataGridView, Totali_Mese, objData, e)
            Case "REP"
                NomeStampa = "Scheda Report"
                Imposta_Pagina(e)
                Stampa_ReportAttivitaDettaglioUtente(e)
        End Select
    End Sub

    ''' <summary>
    ''' Maps the menu item's Checked state onto the side panel. Checked shows Panel1 of the body
    ''' splitter, unchecked collapses it so Panel2 takes the whole width.
    ''' </summary>
    Private Sub MenuLateraleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuLateraleToolStripMenuItem.Click
        VBNetUtility.Set_StatusMess("Pronto")
        If MenuLateraleToolStripMenuItem.Checked = True Then
            Main_BodySplitContainer.Panel1Collapsed = False
        Else
            Main_BodySplitContainer.Panel1Collapsed = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the side panel item: Checked shows the status strip, unchecked hides it.
    ''' </summary>
    Private Sub BarraDiStatoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BarraDiStatoToolStripMenuItem.Click
        VBNetUtility.Set_StatusMess("Pronto")
        If BarraDiStatoToolStripMenuItem.Checked = True Then
            StatoStatusStrip.Visible = True
        Else
            StatoStatusStrip.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Only maximizes the window; nothing here restores the previous size.
    ''' </summary>
    Private Sub ScermoInteroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScermoInteroToolStripMenuItem.Click
        VBNetUtility.Set_StatusMess("Pronto")
        Me.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' The menu items and the sidebar link labels below lead to the same tab pages in pairs, so any
    ''' change to where a section lives has to be made in both handlers.
    ''' </summary>
    Private Sub AttivitaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AttivitaToolStripMenuItem.Click
        VBNetUtility.Set_StatusMess("Pronto")
        Me.GestioneTabControl.SelectedTab = ATT_TabPage
    End Sub

    Private Sub PresenzeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PresenzeToolStripMenuItem.Click
        VBNetUtility.Set_StatusMess("Pronto")
        Me.GestioneTabControl.SelectedTab = PRE_TabPage
    End Sub

    Private Sub RubricaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RubricaToolStripMenuItem.Click
        VBNetUtility.Set_StatusMess("Pronto")
        Me.GestioneTabControl.SelectedTab = CON_TabPage
    End Sub

    Private Sub Menu_AttivitaLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Menu_AttivitaLinkLabel.LinkClicked
        VBNetUtility.Set_StatusMess("Pronto")
        Me.GestioneTabControl.SelectedTab = ATT_TabPage
    End Sub

    Private Sub PresenzeLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles PresenzeLinkLabel.LinkClicked
        VBNetUtility.Set_StatusMess("Pronto")
        Me.GestioneTabControl.SelectedTab = PRE_TabPage
    End Sub

    Private Sub RubricaLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles RubricaLinkLabel.LinkClicked
        VBNetUtility.Set_StatusMess("Pronto")
        Me.GestioneTabControl.SelectedTab = CON_TabPage
    End Sub

    '
    'UTENTI
    '
    Private Sub ProfiloPersonaleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProfiloPersonaleToolStripMenuItem.Click
        ' Opens SchedaUtente_Form for the logged-in user with two rows: the user row and the
        ' contact row linked to that user. The contact row may be an existing one or a new one,
        ' and the way it is saved afterwards depends on which.
        Dim dvfilter As DataView
        'Permette la modifica del profilo personale

        VBNetUtility.Set_StatusMess("Pronto")

        SchedaUtente_Frm = New SchedaUtente_Form
        SchedaUtente_Frm.Utente_Row = objData.Get_Row_Utenti(objData.User_ID)

        ' Finds the contact owned by the current user. For User_ID 7 the filter string is
        ' "Cod_Utente_Dipendente = 7". Only the first match is used, and its first column value is
        ' passed as the key to Get_Row_Contatti.
        dvfilter = New DataView(objData.DbBellanorDataSet.Tab_Contatti)
        dvfilter.RowFilter = "Cod_Utente_Dipendente = " & objData.User_ID
        If dvfilter.Count > 0 Then
            SchedaUtente_Frm.Contatto_Row = objData.Get_Row_Contatti(dvfilter(0)(0))
        Else
            ' No linked contact yet, so the form edits a fresh row. Its Cod_Utente_Dipendente
            ' stays null, and that is how the save step below tells the two cases apart.
            SchedaUtente_Frm.Contatto_Row = objData.New_Row_Contatti()
        End If

        ' The form gets the shared data object before ShowDialog so it can read lookups while
        ' open.
        SchedaUtente_Frm.objData = objData
        If SchedaUtente_Frm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' The user row is saved first. The contact is touched only if that save succeeds, so a
            ' failed user update never leaves a saved contact pointing at unsaved user data.
            If objData.Update_Row_Utenti(SchedaUtente_Frm.Utente_Row) Then
                'Contatto
                Dim cont_ok As Boolean
                ' A null owner code marks the row created above. The code is set to the current
                ' user before Add_Row_Contatti so the new contact is linked. An existing contact
                ' is updated in place.
                If SchedaUtente_Frm.Contatto_Row.IsCod_Utente_DipendenteNull Then
                    SchedaUtente_Frm.Contatto_Row.Cod_Utente_Dipendente = objData.User_ID
                    cont_ok = objData.Add_Row_Contatti(SchedaUtente_Frm.Contatto_Row)
                Else
                    cont_ok = objData.Update_Row_Contatti(SchedaUtente_Frm.Contatto_Row)
                End If

                If cont_ok Then
                    VBNetUtility.Set_StatusMess("Profilo personale modificato.")
                Else
                    VBNetUtility.Set_StatusMess("Impossibile completare modifica.")
                End If
            Else
                VBNetUtility.Set_StatusMess("Impossibile completare modifica.")
                ' After a failed user update the "UTE1" data set is reloaded so the in-memory user
                ' table drops the edits that were not saved.
                objData.Load_DataSet("UTE1")
            End If
        End If

    End Sub

    Private Sub UtentiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UtentiToolStripMenuItem.Click
        VBNetUtility.Set_StatusMess("Pronto")
        Me.GestioneTabControl.SelectedTab = UTE_TabPage
    End Sub

    Private Sub ClientiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientiToolStripMenuItem.Click
        VBNetUtility.Set_StatusMess("Pronto")
        Me.GestioneTabControl.SelectedTab = CLI_TabPage
    End Sub

    Private Sub AreeSviluppoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AreeSviluppoToolStripMenuItem.Click
        VBNetUtility.Set_StatusMess("Pronto")
        Me.GestioneTabControl.SelectedTab = ARE_TabPage
    End Sub

    Private Sub SediToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SediToolStripMenuItem.Click
        VBNetUtility.Set_StatusMess("Pronto")
        Me.GestioneTabControl.SelectedTab = SED_TabPage
    End Sub

    Private Sub AutorizzazioniToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutorizzazioniToolStripMenuItem.Click
        VBNetUtility.Set_StatusMess("Pronto")
        Me.GestioneTabControl.SelectedTab = AUT_TabPage
    End Sub

    Private Sub QualificheToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QualificheToolStripMenuItem.Click
        VBNetUtility.Set_StatusMess("Pronto")
        Me.GestioneTabControl.SelectedTab = QUA_TabPage
    End Sub

    Private Sub FestiviToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FestiviToolStripMenuItem.Click
        VBNetUtility.Set_StatusMess("Pronto")
        Me.GestioneTabControl.SelectedTab = FES_TabPage
    End Sub

    '
    'Report
    '
    Private Sub ReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportToolStripMenuItem.Click
        VBNetUtility.Set_StatusMess("Pronto")
        Me.GestioneTabControl.SelectedTab = REP_TabPage
    End Sub

    Private Sub UtentiLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles UtentiLinkLabel.LinkClicked
        VBNetUtility.Set_StatusMess("Pronto")
        Me.GestioneTabControl.SelectedTab = UTE_TabPage
    End Sub

    Private Sub ClientiLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ClientiLinkLabel.LinkClicked
        VBNetUtility.Set_StatusMess("Pronto")
        Me.GestioneTabControl.SelectedTab = CLI_TabPage
    End Sub

    Private Sub AreeLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles AreeLinkLabel.LinkClicked
        VBNetUtility.Set_StatusMess("Pronto")
        Me.GestioneTabControl.SelectedTab = ARE_TabPage
    End Sub

    Private Sub SediLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles SediLinkLabel.LinkClicked
        VBNetUtility.Set_StatusMess("Pronto")
        Me.GestioneTabControl.SelectedTab = SED_TabPage
    End Sub

    Private Sub AutorizzazioniLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles AutorizzazioniLinkLabel.LinkClicked
        VBNetUtility.Set_StatusMess("Pronto")
        Me.GestioneTabControl.SelectedTab = AUT_TabPage
    End Sub

    Private Sub QualificheLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles QualificheLinkLabel.LinkClicked
        VBNetUtility.Set_StatusMess("Pronto")
        Me.GestioneTabControl.SelectedTab = QUA_TabPage
    End Sub

    Private Sub FestiviLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles FestiviLinkLabel.LinkClicked
        VBNetUtility.Set_StatusMess("Pronto")
        Me.GestioneTabControl.SelectedTab = FES_TabPage
    End Sub

    Private Sub ReportLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ReportLinkLabel.LinkClicked
        VBNetUtility.Set_StatusMess("Pronto")
        Me.GestioneTabControl.SelectedTab = REP_TabPage
    End Sub
    '
    'IMPOSTAZIONI
    '
    Private Sub DatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatabaseToolStripMenuItem.Click
        ' Changing the database file needs the user to disconnect first. Inizializza_Applicazione
        ' runs as soon as the user confirms, before the file dialog, so cancelling the dialog
        ' still leaves the application reinitialized with the old setting.
        VBNetUtility.Set_StatusMess("Pronto")

        If MsgBox("Per modificare le impostazioni bisogna sconnetersi dall' applicazione." & vbCr & "Sconnetersi ora?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Conferma") = MsgBoxResult.Yes Then

            Inizializza_Applicazione()

            If OpenFileDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

                Dim Connection_String As String
                ' The chosen path is wrapped in double quotes (Chr(34)) so spaces in it stay part
                ' of one value. For C:\Dati\x.mdb the result is
                ' Provider=Microsoft.Jet.OLEDB.4.0;Data Source="C:\Dati\x.mdb".
                Connection_String = "Provider=Microsoft.Jet.OLEDB.4.0" _
                                    & ";Data Source=" & Chr(34) & OpenFileDialog.FileName & Chr(34)

                ' Only the in-memory My.Settings value is assigned here; nothing in this handler
                ' calls My.Settings.Save.
                My.Settings.DBBellanorConnectionString = Connection_String
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sets the application folder and derives the database path from it as
    ''' &lt;folder&gt;\Database\DBBellanor.mdb. When User_ID is nonzero the user must confirm the
    ''' disconnection first; when it is 0 the confirmation is skipped and the same steps run
    ''' directly.
    ''' </summary>
    Private Sub DirectoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DirectoryToolStripMenuItem.Click
        VBNetUtility.Set_StatusMess("Pronto")
        'Permette di modificare la directory dell'applicazione

        If objData.User_ID <> 0 Then

            If MsgBox("Per modificare le impostazioni bisogna sconnetersi dall' applicazione." & vbCr & "Sconnetersi ora?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Conferma") = MsgBoxResult.Yes Then

                Inizializza_Applicazione()

                If FolderBrowserDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

                    ' The directory and the connection string are set together so they stay
                    ' consistent. For D:\App the data source becomes
                    ' "D:\App\Database\DBBellanor.mdb", quoted as in the database menu.
                    My.Settings.ApplicationDirectory = FolderBrowserDialog.SelectedPath
                    Dim Connection_String As String
                    Connection_String = "Provider=Microsoft.Jet.OLEDB.4.0" _
                                        & ";Data Source=" & Chr(34) & FolderBrowserDialog.SelectedPath & "\Database\DBBellanor.mdb" & Chr(34)
                    My.Settings.DBBellanorConnectionString = Connection_String
                    VBNetUtility.Set_StatusMess("Impostazioni salvate.")
                End If
            End If
        Else
            ' Same steps as the confirmed branch above, without the question.
            Inizializza_Applicazione()

            If FolderBrowserDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

                My.Settings.ApplicationDirectory = FolderBrowserDialog.SelectedPath
                Dim Connection_String As String
                Connection_String = "Provider=Microsoft.Jet.OLEDB.4.0" _
                                    & ";Data Source=" & Chr(34) & FolderBrowserDialog.SelectedPath & "\Database\DBBellanor.mdb" & Chr(34)
                My.Settings.DBBellanorConnectionString = Connection_String
                VBNetUtility.Set_StatusMess("Impostazioni salvate.")
            End If
        End If

    End Sub


#End Region


#Region "RESIZE NAVIGATOR"

    ''' <summary>
    ''' IsOpen is the current state of the works/presences panel, and the method flips it. True
    ''' collapses Panel2 to its minimum and stores False; False gives Panel1 60% of the height and
    ''' stores True. The tooltip and icon always advertise the next action. The four methods below
    ''' follow the same scheme for their own containers and flags.
    ''' </summary>
    Private Sub Open_Finestra_LavoriPresenze(ByVal IsOpen As Boolean)
        VBNetUtility.Set_StatusMess("Pronto")

        If IsOpen Then
            IsOpen_Lavori_Presenze_Navigator = False
            ' The splitter is pushed as low as allowed: Height − Panel2MinSize − SplitterWidth.
            ' With Height 600, Panel2MinSize 25 and SplitterWidth 4 it lands at 571, leaving
            ' Panel2 exactly its minimum of 25.
            Scheda_PresenzeSplitContainer.SplitterDistance = Scheda_PresenzeSplitContainer.Height - Scheda_PresenzeSplitContainer.Panel2MinSize - Scheda_PresenzeSplitContainer.SplitterWidth
            'Imposta ToolTip
            Resize_Lavori_PresenzeToolStripButton.ToolTipText = "Espandi"
            'Imposta immagine
            Resize_Lavori_PresenzeToolStripButton.Image = My.Resources.Open

        Else
            'apri
            IsOpen_Lavori_Presenze_Navigator = True
            ' Height times 0.6 is a Double that Option Strict Off lets convert implicitly to the
            ' Integer property, rounded to the nearest integer. With Height 600 the splitter goes
            ' to 360, so the top panel keeps 60% and the lower panel gets the rest.
            Scheda_PresenzeSplitContainer.SplitterDistance = Scheda_PresenzeSplitContainer.Height * CDbl(0.6)
            'Imposta ToolTip
            Resize_Lavori_PresenzeToolStripButton.ToolTipText = "Riduci"
            'Imposta immagine
            Resize_Lavori_PresenzeToolStripButton.Image = My.Resources.Close

        End If

    End Sub

    Private Sub Open_Finestra_LavoriAttivita(ByVal IsOpen As Boolean)
        VBNetUtility.Set_StatusMess("Pronto")

        If IsOpen Then
            ' The fixed 350 is assigned and then immediately replaced by the computed collapsed
            ' distance on the next line.
            Scheda_AttivitaSplitContainer.SplitterDistance = 350
            IsOpen_Lavori_Attivita_Navigator = False
            Scheda_AttivitaSplitContainer.SplitterDistance = Scheda_AttivitaSplitContainer.Height - Scheda_AttivitaSplitContainer.Panel2MinSize - Scheda_AttivitaSplitContainer.SplitterWidth
            'Imposta ToolTip
            Resize_LavoriAttivitaToolStripButton.ToolTipText = "Espandi"
            'Imposta immagine
            Resize_LavoriAttivitaToolStripButton.Image = My.Resources.Open

        Else
            'apri
            IsOpen_Lavori_Attivita_Navigator = True
            ' Same 60% split as the presences panel, e.g. 500 × 0.6 = 300.
            Scheda_AttivitaSplitContainer.SplitterDistance = Scheda_AttivitaSplitContainer.Height * CDbl(0.6)
            'Imposta ToolTip
            Resize_LavoriAttivitaToolStripButton.ToolTipText = "Riduci"
            'Imposta immagine
            Resize_LavoriAttivitaToolStripButton.Image = My.Resources.Close

        End If

    End Sub

    ''' <summary>
    ''' Toggles the users panel of the sites tab using IsOpen_Utenti_Sede_Navigator, with the same
    ''' collapse and 60% rules as above.
    ''' </summary>
    Private Sub Open_Finestra_UtentiSede(ByVal IsOpen As Boolean)

        VBNetUtility.Set_StatusMess("Pronto")

        If IsOpen Then
            Scheda_SediSplitContainer.SplitterDistance = 350
            IsOpen_Utenti_Sede_Navigator = False
            Scheda_SediSplitContainer.SplitterDistance = Scheda_SediSplitContainer.Height - Scheda_SediSplitContainer.Panel2MinSize - Scheda_SediSplitContainer.SplitterWidth
            'Imposta ToolTip
            Resize_Utenti_SedeToolStripButton.ToolTipText = "Espandi"
            'Imposta immagine
            Resize_Utenti_SedeToolStripButton.Image = My.Resources.Open

        Else
            'apri
            IsOpen_Utenti_Sede_Navigator = True
            Scheda_SediSplitContainer.SplitterDistance = Scheda_SediSplitContainer.Height * CDbl(0.6)
            'Imposta ToolTip
            Resize_Utenti_SedeToolStripButton.ToolTipText = "Riduci"
            'Imposta immagine
            Resize_Utenti_SedeToolStripButton.Image = My.Resources.Close

        End If

    End Sub

    ''' <summary>
    ''' Toggles the areas panel of the clients tab using IsOpen_Aree_Cliente_Navigator.
    ''' </summary>
    Private Sub Open_Finestra_AreeCliente(ByVal IsOpen As Boolean)
        VBNetUtility.Set_StatusMess("Pronto")

        If IsOpen Then
            Scheda_ClientiSplitContainer.SplitterDistance = 350
            IsOpen_Aree_Cliente_Navigator = False
            Scheda_ClientiSplitContainer.SplitterDistance = Scheda_ClientiSplitContainer.Height - Scheda_ClientiSplitContainer.Panel2MinSize - Scheda_ClientiSplitContainer.SplitterWidth
            'Imposta ToolTip
            Resize_Aree_ClienteToolStripButton.ToolTipText = "Espandi"
            'Imposta immagine
            Resize_Aree_ClienteToolStripButton.Image = My.Resources.Open

        Else
            'apri
            IsOpen_Aree_Cliente_Navigator = True
            Scheda_ClientiSplitContainer.SplitterDistance = Scheda_ClientiSplitContainer.Height * CDbl(0.6)
            'Imposta ToolTip
            Resize_Aree_ClienteToolStripButton.ToolTipText = "Riduci"
            'Imposta immagine
            Resize_Aree_ClienteToolStripButton.Image = My.Resources.Close

        End If

    End Sub

    ''' <summary>
    ''' Toggles the works panel of the users tab using IsOpen_Lavori_Utente_Navigator.
    ''' </summary>
    Private Sub Open_Finestra_LavoriUtente(ByVal IsOpen As Boolean)
        VBNetUtility.Set_StatusMess("Pronto")

        If IsOpen Then
            Scheda_UtentiSplitContainer.SplitterDistance = 350
            IsOpen_Lavori_Utente_Navigator = False
            Scheda_UtentiSplitContainer.SplitterDistance = Scheda_UtentiSplitContainer.Height - Scheda_UtentiSplitContainer.Panel2MinSize - Scheda_UtentiSplitContainer.SplitterWidth
            'Imposta ToolTip
            Resize_Lavori_UtenteToolStripButton.ToolTipText = "Espandi"
            'Imposta immagine
            Resize_Lavori_UtenteToolStripButton.Image = My.Resources.Open

        Else
            'apri
            IsOpen_Lavori_Utente_Navigator = True
            Scheda_UtentiSplitContainer.SplitterDistance = Scheda_UtentiSplitContainer.Height * CDbl(0.6)
            'Imposta ToolTip
            Resize_Lavori_UtenteToolStripButton.ToolTipText = "Riduci"
            'Imposta immagine
            Resize_Lavori_UtenteToolStripButton.Image = My.Resources.Close

        End If

    End Sub

    ''' <summary>
    ''' Each resize button passes its own panel's current flag. The called method both moves the
    ''' splitter and flips the flag, so repeated clicks alternate between collapsed and 60%.
    ''' </summary>
    Private Sub Resize_Lavori_PresenzeToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Resize_Lavori_PresenzeToolStripButton.Click
        VBNetUtility.Set_StatusMess("Pronto")
        Open_Finestra_LavoriPresenze(IsOpen_Lavori_Presenze_Navigator)
    End Sub

    Private Sub Resize_Lavori_AttivitaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Resize_LavoriAttivitaToolStripButton.Click
        VBNetUtility.Set_StatusMess("Pronto")
        Open_Finestra_LavoriAttivita(IsOpen_Lavori_Attivita_Navigator)
    End Sub

    Private Sub Resize_Utenti_SedeToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Resize_Utenti_SedeToolStripButton.Click
        VBNetUtility.Set_StatusMess("Pronto")
        Open_Finestra_UtentiSede(IsOpen_Utenti_Sede_Navigator)
    End Sub

    Private Sub Resize_Aree_ClienteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Resize_Aree_ClienteToolStripButton.Click
        VBNetUtility.Set_StatusMess("Pronto")
        Open_Finestra_AreeCliente(IsOpen_Aree_Cliente_Navigator)
    End Sub

    Private Sub Resize_Lavori_UtenteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Resize_Lavori_UtenteToolStripButton.Click
        VBNetUtility.Set_StatusMess("Pronto")
        Open_Finestra_LavoriUtente(IsOpen_Lavori_Utente_Navigator)
    End Sub


#End Region


#Region "STAMPE"

    ''' <summary>
    ''' Calls Inizializza_Stampa before the preview is shown, so the page routines start from that
    ''' setup rather than from a previous run.
    ''' </summary>
    Private Sub PrintPreview_PresenzaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreview_PresenzaToolStripButton.Click

        Inizializza_Stampa()

        'Dichiarzione Variabili
        Dim objPrintPreviewDlg As PrintPreviewDialog

        With PrintPreviewDialog

            ' objPrintPreviewDlg is only a second reference to the form's PrintPreviewDialog, so
            ' the size, zoom and position set through it apply to the same dialog that .ShowDialog
            ' opens. Setting it to Nothing afterwards drops only the local reference; the dialog
            ' field is untouched.
            objPrintPreviewDlg = PrintPreviewDialog

            objPrintPreviewDlg.Width = 760
            objPrintPreviewDlg.Height = 540
            objPrintPreviewDlg.PrintPreviewControl.Zoom = 0.75
            objPrintPreviewDlg.StartPosition = FormStartPosition.CenterParent

            .ShowDialog(Me)
            objPrintPreviewDlg = Nothing

        End With

    End Sub

    ''' <summary>
    ''' The status shows "Stampa in corso..." for the whole time the dialog is open and the print
    ''' runs. PrintDocument.Print raises PrintPage through Gestisci_Stampe, and the status returns
    ''' to "Pronto" whether the user printed or cancelled.
    ''' </summary>
    Private Sub Print_PresenzaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print_PresenzaToolStripButton.Click
        VBNetUtility.Set_StatusMess("Stampa in corso...")
        Inizializza_Stampa()

        If PrintDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            PrintDocument.Print()

        End If

        VBNetUtility.Set_StatusMess("Pronto")
    End Sub


#End Region


#Region "FILTRI"

    ''' <summary>
    ''' The Not IsNothing(Filtro) guard skips the work whenever the event fires while Filtro is
    ''' Nothing. The site code is stored for the current Scheda in every case, but the list is
    ''' filtered again only on the holidays ("FES") and users ("UTE") tabs.
    ''' </summary>
    Private Sub SedeComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SedeComboBox.SelectedIndexChanged
        If Not IsNothing(Filtro) Then
            ' CInt(SelectedValue) assumes the combo's value member is numeric; the value is
            ' converted before it is handed to Filtro.
            Filtro.Set_Cod_Sede(Scheda, CInt(SedeComboBox.SelectedValue))
            Select Case Scheda
                Case "FES"
                    Filtro.Set_Filtro(Scheda, objData.FestiviBindingSource)
                    Set_Festivi_Navigator()
                Case "UTE"
                    Filtro.Set_Filtro(Scheda, objData.UtentiBindingSource)
                    Set_Utenti_Navigator()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The period year always filters the holidays binding source and refreshes the holidays
    ''' navigator, whatever Scheda is.
    ''' </summary>
    Private Sub Anno_PeriodoNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Anno_PeriodoNumericUpDown.ValueChanged
        If Not IsNothing(Filtro) Then
            Filtro.Set_Anno(Scheda, CInt(Anno_PeriodoNumericUpDown.Value))
            Filtro.Set_Filtro(Scheda, objData.FestiviBindingSource)
            Set_Festivi_Navigator()
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both on the button being cleared and on the one being selected. The
    ''' Checked test lets only the newly selected button apply its type, so the filter runs once per
    ''' change. An empty type is passed for "all" contacts.
    ''' </summary>
    Private Sub Tutti_RubricaRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tutti_RubricaRadioButton.CheckedChanged
        If Tutti_RubricaRadioButton.Checked Then
            Filtro.Set_Tipo(Scheda, "")
            Filtro.Set_Filtro(Scheda, objData.ContattiBindingSource)
            Set_Contatti(ContattiDataGridView)
        End If
    End Sub

    ''' <summary>
    ''' Companies only: the type string "Azienda" is handed to Filtro for the contacts tab and the
    ''' contacts grid is refreshed.
    ''' </summary>
    Private Sub Aziende_RubricaRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aziende_RubricaRadioButton.CheckedChanged
        If Aziende_RubricaRadioButton.Checked Then
            Filtro.Set_Tipo(Scheda, "Azienda")
            Filtro.Set_Filtro(Scheda, objData.ContattiBindingSource)
            Set_Contatti(ContattiDataGridView)
        End If
    End Sub

    Private Sub Privati_RubricaRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Privati_RubricaRadioButton.CheckedChanged
        If Privati_RubricaRadioButton.Checked Then
            Filtro.Set_Tipo(Scheda, "Privato")
            Filtro.Set_Filtro(Scheda, objData.ContattiBindingSource)
            Set_Contatti(ContattiDataGridView)
        End If
    End Sub

    Private Sub Dipendenti_RubricaRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dipendenti_RubricaRadioButton.CheckedChanged
        If Dipendenti_RubricaRadioButton.Checked Then
            Filtro.Set_Tipo(Scheda, "Dipendente")
            Filtro.Set_Filtro(Scheda, objData.ContattiBindingSource)
            Set_Contatti(ContattiDataGridView)
        End If
    End Sub

    ''' <summary>
    ''' Every keystroke stores the search key and filters again at once. Only the contacts ("CON"),
    ''' activities ("ATT") and users ("UTE") tabs react, each with its own binding source and
    ''' refresh routine. Unlike the combo handlers, this one has no check for Filtro being Nothing.
    ''' </summary>
    Private Sub RicercaTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RicercaTextBox.TextChanged
        Filtro.Set_Chiave_Ricerca(Scheda, RicercaTextBox.Text)
        Select Case Scheda
            Case "CON"
                Filtro.Set_Filtro(Scheda, objData.ContattiBindingSource)
                Set_Contatti(ContattiDataGridView)
            Case "ATT"
                Filtro.Set_Filtro(Scheda, objData.AttivitaBindingSource)
                Set_Attivita_Navigator()
            Case "UTE"
                Filtro.Set_Filtro(Scheda, objData.UtentiBindingSource)
                Set_Utenti_Navigator()
        End Select
    End Sub

    ''' <summary>
    ''' Activity state filter follows the same radio pattern: "" for all, then "In Corso", "Sospese"
    ''' and "Chiuse" for the other buttons.
    ''' </summary>
    Private Sub Tutte_AttivitaRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tutte_AttivitaRadioButton.CheckedChanged
        If Tutte_AttivitaRadioButton.Checked Then
            Filtro.Set_Tipo(Scheda, "")
            Filtro.Set_Filtro(Scheda, objData.AttivitaBindingSource)
            Set_Attivita_Navigator()
        End If
    End Sub

    Private Sub InCorso_AttivitaRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InCorso_AttivitaRadioButton.CheckedChanged
        If InCorso_AttivitaRadioButton.Checked Then
            Filtro.Set_Tipo(Scheda, "In Corso")
            Filtro.Set_Filtro(Scheda, objData.AttivitaBindingSource)
            Set_Attivita_Navigator()
        End If
    End Sub

    Private Sub Sospese_AttivitaRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sospese_AttivitaRadioButton.CheckedChanged
        If Sospese_AttivitaRadioButton.Checked Then
            Filtro.Set_Tipo(Scheda, "Sospese")
            Filtro.Set_Filtro(Scheda, objData.AttivitaBindingSource)
            Set_Attivita_Navigator()
        End If
    End Sub

    Private Sub Chiuse_AttivitaRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chiuse_AttivitaRadioButton.CheckedChanged
        If Chiuse_AttivitaRadioButton.Checked Then
            Filtro.Set_Tipo(Scheda, "Chiuse")
            Filtro.Set_Filtro(Scheda, objData.AttivitaBindingSource)
            Set_Attivita_Navigator()
        End If
    End Sub

    ''' <summary>
    ''' The month is passed as the combo's SelectedIndex, not its text. The first entry gives 0, and
    ''' with nothing selected the value is −1.
    ''' </summary>
    Private Sub Filtro_MeseComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Filtro_MeseComboBox.SelectedIndexChanged
        If Not IsNothing(Filtro) Then
            Filtro.Set_Mese(Scheda, Filtro_MeseComboBox.SelectedIndex)
            Filtro.Set_Filtro(Scheda, objData.AttivitaBindingSource)
            Set_Attivita_Navigator()
        End If
    End Sub

    Private Sub Filtro_AnnoNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Filtro_AnnoNumericUpDown.ValueChanged
        If Not IsNothing(Filtro) Then
            Filtro.Set_Anno(Scheda, CInt(Filtro_AnnoNumericUpDown.Value))
            Filtro.Set_Filtro(Scheda, objData.AttivitaBindingSource)
            Set_Attivita_Navigator()
        End If
    End Sub

    ''' <summary>
    ''' Checked passes 0 for both year and month, hides the month and year pickers and shrinks the
    ''' task box to 75 pixels. Unchecked restores the pickers' current values and a height of 170.
    ''' Either way the activities are filtered once at the end so the grid matches the new state.
    ''' </summary>
    Private Sub Tutto_CalendarioCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tutto_CalendarioCheckBox.CheckedChanged
        If Tutto_CalendarioCheckBox.Checked Then
            Filtro.Set_Anno(Scheda, 0)
            Filtro.Set_Mese(Scheda, 0)
            Filtro_MeseComboBox.Visible = False
            Filtro_MeseLabel.Visible = False
            Filtro_AnnoNumericUpDown.Visible = False
            Filtro_AnnoLabel.Visible = False
            CalendarioTemporaleXpTaskBox.Height = 75
        Else
            Filtro.Set_Anno(Scheda, CInt(Filtro_AnnoNumericUpDown.Value))
            Filtro.Set_Mese(Scheda, Filtro_MeseComboBox.SelectedIndex)
            Filtro_MeseComboBox.Visible = True
            Filtro_MeseLabel.Visible = True
            Filtro_AnnoNumericUpDown.Visible = True
            Filtro_AnnoLabel.Visible = True
            CalendarioTemporaleXpTaskBox.Height = 170
        End If
        Filtro.Set_Filtro(Scheda, objData.AttivitaBindingSource)
        Set_Attivita_Navigator()
    End Sub

    ''' <summary>
    ''' Checked passes area code 0 and hides the area picker, shrinking the box to 75. Unchecked
    ''' reads the combo's SelectedValue and restores a height of 130. Filtering runs after either
    ''' branch.
    ''' </summary>
    Private Sub Area_AttivitaCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Area_AttivitaCheckBox.CheckedChanged
        If Area_AttivitaCheckBox.Checked Then
            Filtro.Set_Cod_Area(Scheda, 0)
            Filtro_AreaComboBox.Visible = False
            Area_AttivitaLabel.Visible = False
            AreaSviluppoXpTaskBox.Height = 75
        Else
            Filtro.Set_Cod_Area(Scheda, CInt(Filtro_AreaComboBox.SelectedValue))
            Filtro_AreaComboBox.Visible = True
            Area_AttivitaLabel.Visible = True
            AreaSviluppoXpTaskBox.Height = 130
        End If
        Filtro.Set_Filtro(Scheda, objData.AttivitaBindingSource)
        Set_Attivita_Navigator()
    End Sub

    ''' <summary>
    ''' Applies the newly chosen area directly. Unlike the other combo handlers there is no check
    ''' for Filtro being Nothing, and the area is applied even while the "all areas" box hides the
    ''' combo.
    ''' </summary>
    Private Sub Filtro_AreaComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Filtro_AreaComboBox.SelectedIndexChanged
        Filtro.Set_Cod_Area(Scheda, CInt(Filtro_AreaComboBox.SelectedValue))
        Filtro.Set_Filtro(Scheda, objData.AttivitaBindingSource)
        Set_Attivita_Navigator()
    End Sub


#End Region


#Region "STAMPE ATTIVITA"

    ''' <summary>
    ''' Shared preview launcher for the activity reports: fixed 760×540 size, 75% zoom, centred on
    ''' the form, shown modally. Callers must set the report fields first, because pages are drawn
    ''' from them while the dialog is open.
    ''' </summary>
    Private Sub Preview_Stampa()

        With PrintPreviewDialog
            .Width = 760
            .Height = 540
            .PrintPreviewControl.Zoom = 0.75
            .StartPosition = FormStartPosition.CenterParent

            .ShowDialog(Me)
        End With

    End Sub

    ''' <summary>
    ''' Previews the detailed report for the activity selected in the grid. The order matters:
    ''' Inizializza_Stampa first, then the report fields, then the preview. This way the page
    ''' routines see this activity and not leftovers from a previous print.
    ''' </summary>
    Private Sub PrintPreview_AttivitaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreview_AttivitaToolStripButton.Click
        VBNetUtility.Set_StatusMess("Pronto")
        Inizializza_Stampa()

        ReportStampa_Analitico = True
        ' The activity comes from the current row's ID_AttivitaColumn cell, converted with CInt.
        ID_Attivita = CInt(AttivitaDataGridView.CurrentRow.Cells("ID_AttivitaColumn").Value)
        Row_Attivita = objData.Get_Row_Attivita(ID_Attivita)

        ' New DataViews over the full works and users tables are built each time, so row filters
        ' from earlier runs do not carry over.
        View_Lavori = New DataView(objData.DbBellanorDataSet.Tab_Lavori)
        View_Utenti = New DataView(objData.DbBellanorDataSet.Tab_Utenti)

        ' Users who are not administrators see only themselves. The filter becomes "ID_Utente = 7"
        ' for user 7, so Num_Utenti is 0 or 1 instead of the whole user count.
        If Not Is_Admin_User(objData.User_ID) Then
            View_Utenti.RowFilter = "ID_Utente = " & CStr(objData.User_ID)
        End If

        Num_Utenti = View_Utenti.Count
        Preview_Stampa()
    End Sub

    ''' <summary>
    ''' Prints directly after the printer dialog. Unlike the preview, this handler does not reload
    ''' ID_Attivita, Row_Attivita or the views. The PrintPage handler draws from whatever those
    ''' fields hold at that moment.
    ''' </summary>
    Private Sub Print_AttivitaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print_AttivitaToolStripButton.Click
        VBNetUtility.Set_StatusMess("Stampa in corso...")
        Inizializza_Stampa()

        If PrintDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            PrintDocument.Print()
        End If

        VBNetUtility.Set_StatusMess("Pronto")
    End Sub

    ''' <summary>
    ''' Report tab entry point: runs only when an activity is chosen in the combo (SelectedIndex
    ''' &gt; −1); otherwise it warns and stops. The setup matches the grid preview, with two
    ''' differences: the user view is never restricted, so Num_Utenti counts every user, and
    ''' ReportStampa_Analitico is left as it already is.
    ''' </summary>
    Private Sub Report_Attivita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Report_AttivitaButton.Click
        VBNetUtility.Set_StatusMess("Pronto")

        If Cod_AttivitaReportComboBox.SelectedIndex > -1 Then
            Inizializza_Stampa()

            ' The activity key comes from the combo's SelectedValue, which must convert to an
            ' integer.
            ID_Attivita = CInt(Cod_AttivitaReportComboBox.SelectedValue)
            Row_Attivita = objData.Get_Row_Attivita(ID_Attivita)

            View_Lavori = New DataView(objData.DbBellanorDataSet.Tab_Lavori)
            View_Utenti = New DataView(objData.DbBellanorDataSet.Tab_Utenti)

            Num_Utenti = View_Utenti.Count
            Preview_Stampa()
        Else
            MsgBox("Attività non elezionata", MsgBoxStyle.Exclamation, "Avviso")
        End If
    End Sub


#End Region


End Class
