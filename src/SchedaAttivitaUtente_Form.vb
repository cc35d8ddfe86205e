' Shows the activities one user has worked on, with filters on top of the shared activity data.
' The form loads Data_Class, binds the grids and combos, then reads the user's distinct activity
' IDs from Tab_Lavori into DS. Set_Filtro turns those IDs plus the filter controls into a
' BindingSource filter, and every filter control's handler reruns Set_Filtro and then
' Set_Attivita_Navigator. The filter string doubles as a readiness flag: handlers only refilter
' once it is non-empty. New, edit and delete go through SchedaAttivita_Form as a modal dialog, and
' the activity data is reloaded afterwards.
Imports System.Data.OleDb

Public Class SchedaAttivitaUtente_Form

#Region "   Variabili Form"
    ''' <summary>
    ''' Data access object created in Load, which owns the dataset and the binding sources. It is
    ''' also handed to each SchedaAttivita_Form opened from here.
    ''' </summary>
    Private objdata As Data_Class
    ''' <summary>
    ''' Row of the user whose activities are shown, looked up from Cod_Utente in Load and used only
    ''' for the title.
    ''' </summary>
    Private Row_Utente As DBBellanorDataSet.Tab_UtentiRow
    ''' <summary>
    ''' Must be set by the caller before the form is shown. Load reads it both for the title row and
    ''' as the query parameter for the user's activities.
    ''' </summary>
    Public Cod_Utente As Integer

    ''' <summary>
    ''' Declared WithEvents so BS_CurrentChanged can update the toolstrip labels. It is only
    ''' assigned at the end of Load, so no CurrentChanged events arrive before that.
    ''' </summary>
    Private WithEvents Current_BS As BindingSource

    ''' <summary>
    ''' Last filter applied to the activity binding source. It stays empty until Set_Filtro first
    ''' succeeds, so the control handlers that fire while Load sets the initial options do not
    ''' refilter too early.
    ''' </summary>
    Private filtro As String = ""
    ''' <summary>
    ''' Holds table "AttivitaUtente", the distinct activity IDs this user has work records for. It
    ''' is filled once, in Load.
    ''' </summary>
    Private DS As DataSet

    ''' <summary>
    ''' Toggle state for the work-list panel, and the argument the resize button passes back to
    ''' Open_Finestra_LavoriAttivita. True means the panel is currently expanded.
    ''' </summary>
    Private IsOpen_Lavori_Attivita_Navigator As Boolean
    ''' <summary>
    ''' Detail dialog for the current new or edit operation. A fresh instance is created on each
    ''' click.
    ''' </summary>
    Friend SchedaAttivita_Frm As SchedaAttivita_Form
#End Region

#Region "   Open Form Load"
    ''' <summary>
    ''' Controllo caricamento form
    ''' </summary>
    ''' <remarks></remarks>
    Private Function Imposta_Attivita() As Boolean
        ' Binds the combo columns and grids to objdata's tables and binding sources, so
        ' Load_DataSet must already have run. Any exception is shown in a message box and yields
        ' False. Load ignores that result.
        Try
            '   Popolamento cmb codice area
            Me.Cod_Area_AttivitaColumn.ValueMember = "ID_Area"
            Me.Cod_Area_AttivitaColumn.DisplayMember = "Sigla_Area"
            Me.Cod_Area_AttivitaColumn.DataSource = objdata.DbBellanorDataSet.Tab_Aree

            ' The grid and its navigator share one BindingSource. Set_Filtro later filters that
            ' same source, and both controls follow the filter.
            AttivitaDataGridView.DataSource = objdata.AttivitaBindingSource
            AttivitaBindingNavigator.BindingSource = objdata.AttivitaBindingSource

            Me.Cod_Attivita_LavoroColumn.ValueMember = "ID_Attivita"
            Me.Cod_Attivita_LavoroColumn.DisplayMember = "Nome_Attivita"
            Me.Cod_Attivita_LavoroColumn.DataSource = objdata.DbBellanorDataSet.Tab_Attivita

            ' The user column stores ID_Utente but displays the username. Both are looked up from
            ' Tab_Utenti.
            Me.Cod_Utente_LavoroColumn.ValueMember = "ID_Utente"
            Me.Cod_Utente_LavoroColumn.DisplayMember = "Username_Utente"
            Me.Cod_Utente_LavoroColumn.DataSource = objdata.DbBellanorDataSet.Tab_Utenti

            Lavori_AttivitaDataGridView.DataSource = objdata.LavoriAttivitaBindingSource
            Lavori_AttivitaBindingNavigator.BindingSource = objdata.LavoriAttivitaBindingSource

            ' The area filter combo shows full area names, and its SelectedValue (ID_Area) is what
            ' Set_Filtro puts into the Cod_Area condition.
            Me.Filtro_AreaComboBox.ValueMember = "ID_Area"
            Me.Filtro_AreaComboBox.DisplayMember = "Nome_Area"
            Me.Filtro_AreaComboBox.DataSource = objdata.AreeBindingSource

            Return True
        Catch ex As Exception
            VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Caricamento al tog della form
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub SchedaAttivitaUtente_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '   Oggetto gestione dati
        objdata = New Data_Class

        '   Settaggio proprietà iniziale interfaccia
        Me.Open_Finestra_LavoriAttivita(False)

        '   Load dei binding source, once the data is loaded
        objdata.Load_DataSet("")
        ' The order matters: the grids can only be bound after the dataset has been loaded above.
        Imposta_Attivita()

        '   Filtri iniziali
        Row_Utente = objdata.Get_Row_Utenti(Me.Cod_Utente)
        ' Fails if Get_Row_Utenti finds no row for Cod_Utente, since the name fields are read
        ' straight from the returned row.
        Titolo_SchedaLabel.Text = Row_Utente.Nome_Utente & " " & Row_Utente.Cognome_Utente & " - Gestione attività lavorate dall'utente"
        ' These settings fire the controls' change handlers. Because filtro is still empty at this
        ' point, the handlers only adjust visibility and panel heights and do not refilter.
        Area_AttivitaCheckBox.Checked = True
        Tutte_AttivitaRadioButton.Checked = True
        Filtro_AnnoNumericUpDown.Value = Now.Year
        Filtro_MeseComboBox.SelectedIndex = 0
        Tutto_CalendarioCheckBox.Checked = True

        'data adapter - lista attività su cui ha lavorato l'utente
        Popola_DS_CodAttivitaUtente()

        '   imposta filtro attività da visualizzare
        If Set_Filtro() Then
            'ok
        Else
            'non ci sono attività su cui l'utente ha lavorato
            MsgBox("Non è presente nessuna attività su cui l'utente ha lavorato.", vbInformation, "Bellanor")
            ' Cancel lets the caller see that the user had no activities. The label update below
            ' still runs in this handler after Close is requested.
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.Close()
        End If


        '   aggiornamento etichetta lav per attività
        Current_BS = objdata.AttivitaBindingSource
        ' Same label logic as BS_CurrentChanged. Assigning Current_BS does not raise
        ' CurrentChanged, so the first update has to be done here.
        Dim rigacorrente As DataRowView
        If Current_BS.Count > 0 Then
            rigacorrente = Current_BS.Current
            LavoriAttivitaToolStripLabel.Text = "  Lavori svolti su attività del: " & CDate(rigacorrente("Data_Attivita")).ToShortDateString
            NomeAttivitaToolStripLabel.ToolTipText = rigacorrente("Nome_Attivita")
        Else
            LavoriAttivitaToolStripLabel.Text = "  Lavori svolti"
            NomeAttivitaToolStripLabel.ToolTipText = ""
        End If
    End Sub

    ''' <summary>
    ''' Modificare la label sul bindingsource
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BS_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Current_BS.CurrentChanged
        ' Runs on every change of the current activity, including changes caused by filtering or
        ' reloading. Count is the number of filtered rows, so an empty filter result shows the
        ' generic label.
        If Current_BS.Count > 0 Then
            Dim rigacorrente As DataRowView
            rigacorrente = Current_BS.Current
            ' Data_Attivita is converted with CDate, so a null value in the current row would
            ' throw here.
            LavoriAttivitaToolStripLabel.Text = "  Lavori svolti su attività del: " & CDate(rigacorrente("Data_Attivita")).ToShortDateString
            NomeAttivitaToolStripLabel.ToolTipText = rigacorrente("Nome_Attivita")
        Else
            LavoriAttivitaToolStripLabel.Text = "  Lavori svolti"
            NomeAttivitaToolStripLabel.ToolTipText = ""
        End If
    End Sub

    ''' <summary>
    ''' Dataset con l'elenco di attività su cui ha lavorato l'utente.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Popola_DS_CodAttivitaUtente()
        DS = New DataSet
        ' OleDb matches parameters by position, not by name, so the single "?" takes the one value
        ' added below. DISTINCT leaves one row per activity however many work records the user has
        ' on it.
        Dim Query As String = "SELECT DISTINCT Cod_Attivita From Tab_Lavori WHERE Cod_Utente = ?"
        Dim stringconnection As New OleDbConnection(My.Settings.DBBellanorConnectionString)
        Dim Adapter As New OleDbDataAdapter(Query, stringconnection)
        Adapter.SelectCommand.Parameters.AddWithValue("@Cod_Utente", Cod_Utente)
        ' The adapter opens and closes the connection itself when it is not already open.
        Adapter.Fill(DS, "AttivitaUtente")
    End Sub

#End Region

#Region " Funzioni Interfaccia Utente "

#Region "   Finestra Lavori Per Attività on form"
    ''' <summary>
    ''' Apre e chiude il box con la lista dei lavori svolti per attività
    ''' </summary>
    ''' <param name="IsOpen"></param>
    ''' <remarks></remarks>
    Private Sub Open_Finestra_LavoriAttivita(ByVal IsOpen As Boolean)
        ' Passing True collapses the lower work panel to its minimum size, and passing False
        ' expands it to 60% of the container. The flag is set to the opposite of the argument so
        ' the next button click toggles the panel.
        VBNetUtility.Set_StatusMess("Pronto")
        If IsOpen Then
            Me.Scheda_AttivitaSplitContainer.SplitterDistance = 350
            IsOpen_Lavori_Attivita_Navigator = False
            ' Places the splitter so that only Panel2MinSize plus the splitter width stays below
            ' it.
            Me.Scheda_AttivitaSplitContainer.SplitterDistance = Scheda_AttivitaSplitContainer.Height - Me.Scheda_AttivitaSplitContainer.Panel2MinSize - Scheda_AttivitaSplitContainer.SplitterWidth
            Resize_LavoriAttivitaToolStripButton.ToolTipText = "Espandi"
            Resize_LavoriAttivitaToolStripButton.Image = My.Resources.Open
        Else
            IsOpen_Lavori_Attivita_Navigator = True
            ' For example, a container 500 pixels high gets a splitter distance of 300, giving the
            ' upper grid 60% of the height.
            Me.Scheda_AttivitaSplitContainer.SplitterDistance = Scheda_AttivitaSplitContainer.Height * 0.6
            Resize_LavoriAttivitaToolStripButton.ToolTipText = "Riduci"
            Resize_LavoriAttivitaToolStripButton.Image = My.Resources.Close
        End If
    End Sub

    ''' <summary>
    ''' Apre e chiude la finestra dei lavori per attività.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Resize_Lavori_AttivitaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Resize_LavoriAttivitaToolStripButton.Click
        ' Passing the current flag makes each click toggle the panel. While it is expanded (True),
        ' the click collapses it.
        Open_Finestra_LavoriAttivita(IsOpen_Lavori_Attivita_Navigator)
    End Sub
#End Region


    ''' <summary>
    ''' Selezione attività per ricerca.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub RicercaTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RicercaTextBox.TextChanged
        ' Reruns the full filter on every keystroke, so the search combines with the state, area
        ' and date options and is not applied alone.
        If Not String.IsNullOrEmpty(filtro) Then
            Set_Filtro()
            Set_Attivita_Navigator()
        End If
    End Sub

#Region "   Riquadro opzioni attività"
    ''' <summary>
    ''' Selezione attività per stato.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tutte_AttivitaRadioButton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tutte_AttivitaRadioButton.CheckedChanged
        ' A radio group raises CheckedChanged on both the button being cleared and the one being
        ' set, so one click rebuilds the filter twice with the same result.
        If Not String.IsNullOrEmpty(filtro) Then
            Set_Filtro()
            Set_Attivita_Navigator()
        End If
    End Sub
    ''' <summary>
    ''' Selezione attività per stato.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub InCorso_AttivitaRadioButton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles InCorso_AttivitaRadioButton.CheckedChanged
        If Not String.IsNullOrEmpty(filtro) Then
            Set_Filtro()
            Set_Attivita_Navigator()
        End If
    End Sub

    ''' <summary>
    ''' Selezione attività per stato.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Sospese_AttivitaRadioButton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sospese_AttivitaRadioButton.CheckedChanged
        If Not String.IsNullOrEmpty(filtro) Then
            Set_Filtro()
            Set_Attivita_Navigator()
        End If
    End Sub

    ''' <summary>
    ''' Selezione attività per stato.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Chiuse_AttivitaRadioButton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chiuse_AttivitaRadioButton.CheckedChanged
        If Not String.IsNullOrEmpty(filtro) Then
            Set_Filtro()
            Set_Attivita_Navigator()
        End If
    End Sub
#End Region

#Region "   Filtro attività per mese ed anno di creazione"
    ''' <summary>
    ''' Richiesta lista attività filtrata per mese
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Filtro_MeseComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Filtro_MeseComboBox.SelectedIndexChanged
        ' Index 0 means the whole year. Indexes 1 to 12 are used directly as the month number in
        ' Set_Filtro.
        If Not String.IsNullOrEmpty(filtro) Then
            Set_Filtro()
            Set_Attivita_Navigator()
        End If
    End Sub

    ''' <summary>
    ''' Richiesta lista attività filtrata per anno
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Filtro_AnnoNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Filtro_AnnoNumericUpDown.ValueChanged
        If Not String.IsNullOrEmpty(filtro) Then
            Set_Filtro()
            Set_Attivita_Navigator()
        End If
    End Sub

    ''' <summary>
    ''' Cambia la visibilità dei controlli filtro attività per mese e anno
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Tutto_CalendarioCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tutto_CalendarioCheckBox.CheckedChanged
        ' Checked means no date filter, so the month and year controls are hidden and the task box
        ' is shrunk to fit.
        If Tutto_CalendarioCheckBox.Checked Then
            Filtro_MeseComboBox.Visible = False
            Filtro_MeseLabel.Visible = False
            Filtro_AnnoNumericUpDown.Visible = False
            Filtro_AnnoLabel.Visible = False
            Me.CalendarioTemporaleXpTaskBox.Height = 75
        Else
            Filtro_MeseComboBox.Visible = True
            Filtro_MeseLabel.Visible = True
            Filtro_AnnoNumericUpDown.Visible = True
            Filtro_AnnoLabel.Visible = True
            Me.CalendarioTemporaleXpTaskBox.Height = 170
        End If
        If Not String.IsNullOrEmpty(filtro) Then
            Set_Filtro()
            Set_Attivita_Navigator()
        End If
    End Sub

#End Region

#Region "   Filtro attività per area di sviluppo - Area_AttivitaCheckBox"
    ''' <summary>
    ''' Seleziona il filtro per area
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Area_AttivitaCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Area_AttivitaCheckBox.CheckedChanged
        ' Checked means all areas, so the area combo is hidden and Set_Filtro adds no Cod_Area
        ' condition.
        If Area_AttivitaCheckBox.Checked Then
            'disabilito filtro per area
            Filtro_AreaComboBox.Visible = False
            Area_AttivitaLabel.Visible = False
            Me.AreaSviluppoXpTaskBox.Height = 75
        Else
            'abilito filtro per area
            Filtro_AreaComboBox.Visible = True
            Area_AttivitaLabel.Visible = True
            Me.AreaSviluppoXpTaskBox.Height = 130
        End If
        If Not String.IsNullOrEmpty(filtro) Then
            Set_Filtro()
            Set_Attivita_Navigator()
        End If
    End Sub

    ''' <summary>
    ''' Selezione attività per area.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Filtro_AreaComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Filtro_AreaComboBox.SelectedIndexChanged
        If Not String.IsNullOrEmpty(filtro) Then
            Set_Filtro()
            Set_Attivita_Navigator()
        End If
    End Sub

#End Region

#End Region



#Region "   Set_Filtro"
    ''' <summary>
    ''' Imposta il filtro sui dati in relazione alle opzioni selezionate nella maschera.
    ''' </summary>
    ''' <remarks></remarks>
    Private Function Set_Filtro()
        ' Reset first. When it returns False the filter stays empty, and from then on the control
        ' handlers stop refiltering.
        filtro = ""
        If IsNothing(Me.DS) Then
            Return False
        End If

        ' The declared return type is Object, but every path returns a Boolean. Load treats False
        ' as the user having no activities.
        If Me.DS.Tables("AttivitaUtente").Rows.Count = 0 Then
            Return False
        End If

        'preimposazione filtro (lista id attività su cui ha lavorato)
        For i As Integer = 0 To Me.DS.Tables("AttivitaUtente").Rows.Count - 1
            If String.IsNullOrEmpty(filtro) Then
                filtro = "ID_Attivita = " & Me.DS.Tables("AttivitaUtente").Rows(i).Item(0)
            Else
                filtro = filtro & " OR ID_Attivita = " & Me.DS.Tables("AttivitaUtente").Rows(i).Item(0)
            End If
        Next
        filtro = "(" & filtro & ")"

        '   Cerca in base allo stato
        If Sospese_AttivitaRadioButton.Checked Then
            filtro = filtro & " AND " & "Stato_Attivita = 'Sospesa'"
        End If
        If Chiuse_AttivitaRadioButton.Checked Then
            filtro = filtro & " AND " & "Stato_Attivita = 'Chiusa'"
        End If
        If Me.InCorso_AttivitaRadioButton.Checked Then
            filtro = filtro & " AND " & "Stato_Attivita = 'In Corso'"
        End If

        '   Filtro di ricerca - inserisce la stringa di ricerca su nome e descrizione attività
        If Not String.IsNullOrEmpty(RicercaTextBox.Text) Then
            ' The typed text stays inside the quoted literal of the filter expression, and its
            ' brackets and wildcards match themselves.
            Dim testoRicerca As String = Testo_Like(RicercaTextBox.Text)
            filtro = filtro & " AND " & "(Nome_Attivita LIKE '%" & testoRicerca & "%' OR Descrizione_Attivita LIKE '%" & testoRicerca & "%')"
        End If

        'Filtro per area
        If Not Area_AttivitaCheckBox.Checked AndAlso Me.Filtro_AreaComboBox.SelectedIndex >= 0 Then
            filtro = filtro & " AND Cod_Area = " & Me.Filtro_AreaComboBox.SelectedValue
        End If

        'Filtro mese ed anno
        If Not Tutto_CalendarioCheckBox.Checked Then
            ' The month comes from SelectedIndex. For index 2 in a leap year, DaysInMonth returns
            ' 29, so the range runs from day 1 to day 29 of month 2.
            If Filtro_MeseComboBox.SelectedIndex > 0 Then
                'aggiunge il filtro sulla data di creazione dell'attività
                Dim giornomassimo As String = DateTime.DaysInMonth(Filtro_AnnoNumericUpDown.Value, Filtro_MeseComboBox.SelectedIndex)
                ' The date strings are built day first and parsed with CDate, so how they parse
                ' depends on the current culture's date format.
                Dim MaxData As Date = CDate(giornomassimo & "/" & Filtro_MeseComboBox.SelectedIndex & "/" & Filtro_AnnoNumericUpDown.Value)
                Dim MinData As Date = CDate("01/" & Filtro_MeseComboBox.SelectedIndex & "/" & Filtro_AnnoNumericUpDown.Value)
                ' The dates are written back into the filter as quoted strings in their
                ' culture-formatted text.
                filtro = filtro & " AND Data_Attivita >= '" & MinData & "' AND Data_Attivita <= '" & MaxData & "'"
            Else
                'Le attività dell'intero anno
                Dim MaxData As Date = CDate(DateTime.DaysInMonth(Filtro_AnnoNumericUpDown.Value, 12) & "/12/" & Filtro_AnnoNumericUpDown.Value)
                Dim MinData As Date = CDate("01/01/" & Filtro_AnnoNumericUpDown.Value)
                filtro = filtro & " AND Data_Attivita >= '" & MinData & "' AND Data_Attivita <= '" & MaxData & "'"
            End If

        End If

        '   Filtra dati
        Me.objdata.AttivitaBindingSource.Filter = filtro
        Return True

    End Function
#End Region


#Region "   Gestione Dati - Form"

    ''' <summary>
    ''' Adds a row only if the dialog returns OK and Add_Row_Attivita succeeds. It then reloads and
    ''' moves to the last row so the new activity is current.
    ''' </summary>
    Private Sub Nuovo_AttivitaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nuovo_AttivitaToolStripButton.Click
        '   Inserimento nuova attività nel database
        VBNetUtility.Set_StatusMess("Pronto")

        '   Istanzia la form scheda_attivita
        SchedaAttivita_Frm = New SchedaAttivita_Form
        SchedaAttivita_Frm.Attivita_Row = Nothing
        SchedaAttivita_Frm.objData = objdata

        '   Apre la scheda attività in modalità modale
        If SchedaAttivita_Frm.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            If objdata.Add_Row_Attivita(SchedaAttivita_Frm.Attivita_Row) Then
                'inserimento effettuato
                'aggiorna objdata
                objdata.Load_DataSet("ATT2")
                objdata.AttivitaBindingSource.MoveLast()
                VBNetUtility.Set_StatusMess("Nuova attività inserita.")
            Else
                VBNetUtility.Set_StatusMess("Impossibile completare inserimento.")
                ' On failure the data is reloaded with a different code from the success path, so
                ' the grid reflects the database again.
                objdata.Load_DataSet("ATT1")
            End If
        End If
        ' Called on every path, including a cancelled dialog, so the edit, delete and print
        ' buttons match the current filtered row count.
        Set_Attivita_Navigator()
    End Sub

    Private Sub Modifica_AttivitaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Modifica_AttivitaToolStripButton.Click
        '   Modifica i dati dell'attività corrente nel database
        VBNetUtility.Set_StatusMess("Pronto")

        '   Istanzia la form scheda_attivita
        SchedaAttivita_Frm = New SchedaAttivita_Form
        ' The first grid cell is taken as the activity ID for the lookup. There must be a current
        ' grid row, or CurrentRow is Nothing and this line throws.
        SchedaAttivita_Frm.Attivita_Row = objdata.Get_Row_Attivita(AttivitaDataGridView.CurrentRow.Cells(0).Value)
        SchedaAttivita_Frm.objData = objdata

        '   Apre la scheda attività in modalità modale
        If SchedaAttivita_Frm.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            If objdata.Update_Row_Attivita(SchedaAttivita_Frm.Attivita_Row) Then
                'modifica effettuata
                'posizione attuale bindingsource
                Dim pos As Integer
                ' The position is an index into the filtered list. It is saved before the reload
                ' and restored afterwards so the same index stays selected.
                pos = objdata.AttivitaBindingSource.Position
                'aggiorna objdata
                objdata.Load_DataSet("ATT2")
                objdata.AttivitaBindingSource.Position = pos
                VBNetUtility.Set_StatusMess("Attività modificata.")
            Else
                VBNetUtility.Set_StatusMess("Impossibile completare modifica.")
                objdata.Load_DataSet("ATT1")
            End If
        End If
        Set_Attivita_Navigator()
    End Sub

    Private Sub Elimina_AttivitaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Elimina_AttivitaToolStripButton.Click
        '   Elimina i dati del record corrente nel database
        VBNetUtility.Set_StatusMess("Pronto")
        ' Asks for confirmation showing the activity name from the named column. As with edit, a
        ' current grid row is required.
        If MsgBox("Procedere con la cancellazione dell' attività: " & vbCr & AttivitaDataGridView.CurrentRow.Cells("Nome_AttivitaColumn").Value & "?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Richiesta Conferma") = vbYes Then
            If objdata.Delete_Row_Attivita(objdata.Get_Row_Attivita(AttivitaDataGridView.CurrentRow.Cells(0).Value)) Then
                'cancellazione effettuata
                Dim pos As Integer
                pos = objdata.AttivitaBindingSource.Position
                'aggiorna objdata
                objdata.Load_DataSet("ATT2")
                ' Moves to the index before the deleted row's old position. When the first row was
                ' deleted, this gives -1.
                objdata.AttivitaBindingSource.Position = pos - 1
                VBNetUtility.Set_StatusMess("Attività eliminata.")
            Else
                VBNetUtility.Set_StatusMess("Impossibile completare la cancellazione.")
                objdata.Load_DataSet("ATT1")
            End If
        End If
        Set_Attivita_Navigator()
    End Sub

    Private Sub Set_Attivita_Navigator()
        ' Count reflects the active filter, so an empty filter result disables editing, deleting
        ' and printing even if the table has rows.
        If objdata.AttivitaBindingSource.Count = 0 Then
            Me.Modifica_AttivitaToolStripButton.Enabled = False
            Me.Elimina_AttivitaToolStripButton.Enabled = False
            Me.Print_AttivitaToolStripButton.Enabled = False
            Me.PrintPreview_AttivitaToolStripButton.Enabled = False
        Else
            Me.Modifica_AttivitaToolStripButton.Enabled = True
            Me.Elimina_AttivitaToolStripButton.Enabled = True
            Me.Print_AttivitaToolStripButton.Enabled = True
            Me.PrintPreview_AttivitaToolStripButton.Enabled = True
        End If
    End Sub

    Private Sub Salva_AttivitaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Salva_AttivitaToolStripButton.Click
        '   Salva sul db di dati
        VBNetUtility.Set_StatusMess("Salvataggio in corso...")
        ' Validate commits any pending cell edit in the grid to the binding source, so
        ' Save_Tab_Attivita sees it.
        Me.Validate()
        If objdata.Save_Tab_Attivita Then
            VBNetUtility.Set_StatusMess("Salvataggio completato.")
        Else
            VBNetUtility.Set_StatusMess("Impossibile completare il salvataggio.")
            objdata.Load_DataSet("ATT1")
        End If
        Set_Attivita_Navigator()
    End Sub

    Private Sub Aggiorna_AttivitaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aggiorna_AttivitaToolStripButton.Click
        '   Ricarica i dati del db

        VBNetUtility.Set_StatusMess("Aggiornamento in corso...")
        ' A reload that succeeds does not change filtro, and the binding source's Filter property
        ' is left as it is.
        If objdata.Load_DataSet("ATT1") Then
            VBNetUtility.Set_StatusMess("Aggiornamento completato.")
        Else
            VBNetUtility.Set_StatusMess("Impossibile completare l'aggiornamento.")
        End If
        Set_Attivita_Navigator()
    End Sub

#End Region

    Private Sub SelezionaArea_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelezionaArea_Button.Click
        Dim SelezionaArea_Form As New SelezionaArea_Form
        ' Setting SelectedValue raises SelectedIndexChanged when the value changes, and that
        ' handler applies the chosen area through Set_Filtro. It only takes effect when the area
        ' filter checkbox is unchecked.
        If SelezionaArea_Form.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Filtro_AreaComboBox.SelectedValue = SelezionaArea_Form.Cod_Area
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here
        ' after Cod_Area has been read.
        SelezionaArea_Form.Dispose()
    End Sub
End Class
