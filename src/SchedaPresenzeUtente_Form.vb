Public Class SchedaPresenzeUtente_Form

#Region "Dichiarazioni generali"

    'Istanza dell'oggetto di tipo DataClass
    Friend objData As Data_Class

    Private WithEvents current_bs As BindingSource
    Private Totali_Mese As Totali_Mese_Class

    'voci utenti
    Public Row_Utente As DBBellanorDataSet.Tab_UtentiRow

    'voce da modificare selezionata nel mastergrid
    Public Cod_Utente As Integer

    'Variabile booleana utilizzata per sapere il tipo di apertura della finestra presenze lavoro
    'TRUE = espansione della finestra ed aggiornamento delle voci presenze
    'FALSE = riduzione della finestra
    Private IsOpen_Lavori_Presenze_Navigator As Boolean

    Friend SchedaPresenza_Frm As SchedaPresenza_Form

#End Region

#Region "Imposta dati - Subroutine"
    ''' <summary>
    ''' Imposta i valori iniziali delle DataGridView e i relativi DisplayMember per ComboBox e stile cella
    ''' </summary>
    ''' <returns>Restituisce vero una volta completate le impostazioni</returns>
    ''' <remarks></remarks>
    Private Function Imposta_Presenze() As Boolean
        Try
            'Tabella Presenze
            PresenzeDataGridView.DataSource = objData.PresenzeBindingSource
            PresenzeBindingNavigator.BindingSource = objData.PresenzeBindingSource

            'Tabella Lavori_Presenze
            Cod_Attivita_Lavoro_PresenzaColumn.ValueMember = "ID_Attivita"
            Cod_Attivita_Lavoro_PresenzaColumn.DisplayMember = "Nome_Attivita"
            Cod_Attivita_Lavoro_PresenzaColumn.DataSource = objData.DbBellanorDataSet.Tab_Attivita

            Cod_Utente_Lavoro_PresenzaColumn.ValueMember = "ID_Utente"
            Cod_Utente_Lavoro_PresenzaColumn.DisplayMember = "Username_Utente"
            Cod_Utente_Lavoro_PresenzaColumn.DataSource = objData.DbBellanorDataSet.Tab_Utenti

            Lavori_PresenzeDataGridView.DataSource = objData.LavoriPresenzeBindingSource
            Lavori_PresenzeBindingNavigator.BindingSource = objData.LavoriPresenzeBindingSource

            Return True
        Catch ex As Exception
            Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex)
            Return False
        End Try

    End Function
#End Region

#Region "Anno Mese - Gestione combo Anno Mese eventi"

    Private Sub Anno_CalendarioNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Anno_CalendarioNumericUpDown.ValueChanged
        ' The designer sets Value and the month items before Load creates objData. This guard
        ' skips those early events, which would otherwise read Row_Utente while it is still
        ' Nothing.
        If Not IsNothing(objData) Then
            Titolo_SchedaLabel.Text = Row_Utente.Nome_Utente & " " & Row_Utente.Cognome_Utente & " - Gestione cartellino presenze di " & Mese_CalendarioComboBox.SelectedItem & " " & Anno_CalendarioNumericUpDown.Value

            objData.Year_Presenze = Anno_CalendarioNumericUpDown.Value
            objData.Load_DataSet("PRE1")
            ' If the first day of the selected month has no card, a whole year of cards is created
            ' for the user and the data is loaded again. The date text is built day first and
            ' parsed with the current culture.
            If IsNothing(objData.Get_Row_Presenze(objData.User_ID, CDate("01" & "/" & objData.Month_Presenze & "/" & objData.Year_Presenze))) Then
                objData.Nuovo_Anno_Presenze(objData.User_ID, Anno_CalendarioNumericUpDown.Value)
                objData.Load_DataSet("PRE1")
            End If
            Set_Presenze(Me.PresenzeDataGridView)
        End If
    End Sub

    Private Sub Mese_CalendarioComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mese_CalendarioComboBox.SelectedIndexChanged
        If Not IsNothing(objData) Then
            Titolo_SchedaLabel.Text = Row_Utente.Nome_Utente & " " & Row_Utente.Cognome_Utente & " - Gestione cartellino presenze di " & Mese_CalendarioComboBox.SelectedItem & " " & Anno_CalendarioNumericUpDown.Value

            ' SelectedIndex is 0-based, so January is 1.
            objData.Month_Presenze = Mese_CalendarioComboBox.SelectedIndex + 1
            objData.Load_DataSet("PRE1")
            Set_Presenze(Me.PresenzeDataGridView)
        End If
    End Sub
#End Region

#Region "Tabella: Lavori_Presenze - Gestione finestra"
    Private Sub Open_Finestra_LavoriPresenze(ByVal IsOpen As Boolean)
        Set_StatusMess("Pronto")
        If IsOpen Then
            ' The flag is stored inverted, so the next click on the resize button does the
            ' opposite action.
            IsOpen_Lavori_Presenze_Navigator = False
            ' Only Panel2MinSize is left below the splitter, which is the height of the header
            ' strip, so only the title and the resize button stay visible.
            Me.Scheda_PresenzeSplitContainer.SplitterDistance = Scheda_PresenzeSplitContainer.Height - Scheda_PresenzeSplitContainer.Panel2MinSize - Scheda_PresenzeSplitContainer.SplitterWidth

            Resize_Lavori_PresenzeToolStripButton.ToolTipText = "Espandi"
            Resize_Lavori_PresenzeToolStripButton.Image = My.Resources.Open
        Else
            IsOpen_Lavori_Presenze_Navigator = True
            ' The attendance grid gets 60% of the height and the works grid gets the rest.
            Me.Scheda_PresenzeSplitContainer.SplitterDistance = CInt(Scheda_PresenzeSplitContainer.Height * 0.6)

            Resize_Lavori_PresenzeToolStripButton.ToolTipText = "Riduci"
            Resize_Lavori_PresenzeToolStripButton.Image = My.Resources.Close
        End If
    End Sub

    Private Sub Resize_Lavori_PresenzeToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Resize_Lavori_PresenzeToolStripButton.Click
        Set_StatusMess("Pronto")
        Open_Finestra_LavoriPresenze(IsOpen_Lavori_Presenze_Navigator)
    End Sub

#End Region

#Region "Tabella: Presenze - Gestione toolbar"

    Private Sub Nuovo_PresenzaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nuovo_PresenzaToolStripButton.Click
        Set_StatusMess("Pronto")

        SchedaPresenza_Frm = New SchedaPresenza_Form
        SchedaPresenza_Frm.Presenza_Row = Nothing
        SchedaPresenza_Frm.Cod_Utente = objData.User_ID
        SchedaPresenza_Frm.objData = objData

        ' Selects today's row. This relies on row index being day minus 1 and on the shown month
        ' being the current one.
        objData.PresenzeBindingSource.Position = Now.Date.Day - 1
        If SchedaPresenza_Frm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            If objData.Update_Row_Presenze(SchedaPresenza_Frm.Presenza_Row) Then

                If objData.Save_Tab_Presenze() AndAlso objData.Save_Tab_Lavori() Then
                    objData.Load_DataSet("PRE2")
                    objData.PresenzeBindingSource.MoveLast()
                    Set_StatusMess("Cartellino timbrato.")
                Else
                    Set_StatusMess("Impossibile completare inserimento.")
                End If

            Else
                Set_StatusMess("Impossibile completare inserimento.")
                objData.Load_DataSet("PRE1")
            End If
        End If

        Set_Presenze(Me.PresenzeDataGridView)
    End Sub

    Private Sub Modifica_PresenzaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Modifica_PresenzaToolStripButton.Click
        Set_StatusMess("Pronto")

        SchedaPresenza_Frm = New SchedaPresenza_Form
        SchedaPresenza_Frm.Presenza_Row = objData.Get_Row_Presenze(PresenzeDataGridView.CurrentRow.Cells("Cod_Utente_PresenzaColumn").Value, PresenzeDataGridView.CurrentRow.Cells("Data_PresenzaColumn").Value)
        SchedaPresenza_Frm.objData = objData

        Dim Pos As Integer

        If SchedaPresenza_Frm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            If objData.Update_Row_Presenze(SchedaPresenza_Frm.Presenza_Row) Then

                If objData.Save_Tab_Presenze() AndAlso objData.Save_Tab_Lavori() Then
                    ' The position is kept across the reload so the same day stays selected.
                    Pos = objData.PresenzeBindingSource.Position
                    objData.Load_DataSet("PRE2")
                    objData.PresenzeBindingSource.Position = Pos
                    Set_StatusMess("Cartellino modificato.")

                Else
                    Set_StatusMess("Impossibile completare modifica.")
                End If

            Else
                Set_StatusMess("Impossibile completare modifica.")
                objData.Load_DataSet("PRE1")
            End If
        End If

        Set_Presenze(Me.PresenzeDataGridView)
    End Sub

    Private Sub Elimina_PresenzaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Elimina_PresenzaToolStripButton.Click
        Set_StatusMess("Pronto")

        'Mi prendo la posizione corrente
        Dim Pos As Integer

        'Richiesta conferma cancellazione dati
        If MsgBox("Procedere con la cancellazione del cartellino del: " & vbCr & PresenzeDataGridView.CurrentRow.Cells("Data_PresenzaColumn").Value & "?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Richiesta Conferma") = MsgBoxResult.Yes Then
            If objData.Delete_Row_Presenze(objData.Get_Row_Presenze(PresenzeDataGridView.CurrentRow.Cells("Cod_Utente_PresenzaColumn").Value, PresenzeDataGridView.CurrentRow.Cells("Data_PresenzaColumn").Value)) Then
                ' The works grid shows the works of the deleted day. Clearing it and saving
                ' removes them along with the card.
                Reset_Lavori_Presenza(objData)
                Pos = objData.PresenzeBindingSource.Position
                objData.Load_DataSet("PRE2")
                objData.PresenzeBindingSource.Position = Pos
                Set_StatusMess("Cartellino cancellato.")
            Else
                Set_StatusMess("Impossibile completare la cancellazione.")
                objData.Load_DataSet("PRE1")
            End If
        End If
        Set_Presenze(Me.PresenzeDataGridView)
    End Sub

    ''' <summary>
    ''' Routine che, al momento della cancellazione di un cartellino presenze, elimina i lavori mostrati nella griglia
    ''' dei lavori del giorno e salva la tabella lavori.
    ''' </summary>
    ''' <param name="objData">Oggetto di riferimento della classe Data_Class</param>
    ''' <remarks></remarks>
    Private Sub Reset_Lavori_Presenza(ByVal objData As Data_Class)

        Try

            ' Rows are removed from the end so the indices still to visit do not shift.
            For i As Integer = Lavori_PresenzeDataGridView.RowCount - 1 To 0 Step -1
                Lavori_PresenzeDataGridView.Rows(i).DataBoundItem.Delete()
            Next
            objData.Save_Tab_Lavori()
        Catch ex As Exception
            Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex)

        End Try
    End Sub

    'Abilitazione/Disabilitazione pulsanti BindingSource - Datagrid Tab Presenze
    Private Sub Set_Presenze_Navigator()
        ' Edit and delete read CurrentRow, so they stay disabled while there are no rows.
        If objData.PresenzeBindingSource.Count = 0 Then
            Modifica_PresenzaToolStripButton.Enabled = False
            Elimina_PresenzaToolStripButton.Enabled = False
        Else
            Modifica_PresenzaToolStripButton.Enabled = True
            Elimina_PresenzaToolStripButton.Enabled = True
        End If
    End Sub

    Private Sub Salva_PresenzaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Salva_PresenzaToolStripButton.Click
        Set_StatusMess("Salvataggio in corso...")
        ' Commits any cell still being edited before saving.
        Me.Validate()
        If objData.Save_Tab_Presenze() Then
            Set_StatusMess("Salvataggio completato.")
        Else
            Set_StatusMess("Impossibile completare il salvataggio.")
            objData.Load_DataSet("PRE1")
        End If
        Set_Presenze(Me.PresenzeDataGridView)
    End Sub

    Private Sub Aggiorna_PresenzaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aggiorna_PresenzaToolStripButton.Click
        Set_StatusMess("Aggiornamento in corso...")

        If objData.Load_DataSet("PRE1") Then
            Set_StatusMess("Aggiornamento completato.")
        Else
            Set_StatusMess("Impossibile completare l'aggiornamento.")
        End If
        Set_Presenze(Me.PresenzeDataGridView)
    End Sub
#End Region

#Region "Tabella: Presenze - Popola totali Mese"
    Private Sub Popola_Totali_Mese()
        ' CInt rounds the minutes to the nearest whole number. Monthly totals are sent as minutes,
        ' so they can pass 24 hours.
        Tot_Ore_MeseLabel.Text = Get_Time_From_Minuti(CInt(Totali_Mese.Tot_Tempo.TotalMinutes))
        Straord_Ord_MeseLabel.Text = Get_Time_From_Minuti(CInt(Totali_Mese.Straord_Ord.TotalMinutes))
        Straord_Fes_MeseLabel.Text = Get_Time_From_Minuti(CInt(Totali_Mese.Straord_Fes.TotalMinutes))
        Permessi_MeseLabel.Text = Get_Time_From_Minuti(CInt(Totali_Mese.permessi.TotalMinutes))
        Giorni_Mal_MeseLabel.Text = Totali_Mese.Giorni_Mal
        Giorni_Fer_MeseLabel.Text = Totali_Mese.Giorni_Fer
    End Sub
#End Region

#Region "Tabella: Presenze - Gestione Grid (Popola e Colora)"
    ''' <summary>
    ''' Recomputes every row of the card, then the monthly totals and the toolbar state. Giorno,
    ''' Totale ore, straordinari and permessi have no DataPropertyName, so they are lost on every
    ''' reload and this must run again after each Load_DataSet.
    ''' </summary>
    Sub Set_Presenze(ByRef dg As DataGridView)

        Dim Tolleranza_Straord As Date
        Dim Festivo As Boolean
        Dim i As Integer
        Dim Data_Fer As Date
        Dim R As DataGridViewRow

        'RowFilter per festivi
        Dim dv As New DataView(objData.DbBellanorDataSet.Tab_Festivi)

        'Ore lavorative giornaliere dell'utente e tolleranza oltre la quale si conteggiano gli straordinari
        Data_Fer = objData.Get_Row_Utenti(objData.User_ID).Ore_Lavorative_Utente
        ' Parsed with the current culture. Only its time-of-day part is used, as the margin added
        ' to the daily hours before overtime counts.
        Tolleranza_Straord = CDate("0.30")

        'Inizializzo dei totali Mensili
        Totali_Mese = New Totali_Mese_Class

        'Dichiarazione di Timespan necessari al calcolo delle Ore Lavorative
        Dim DurataMattino As TimeSpan
        Dim DurataPomeriggio As TimeSpan
        Dim DurataTotale As TimeSpan
        Dim StraordinariOrdinari As TimeSpan
        Dim StraordinariFestivi As TimeSpan
        Dim Permesso As TimeSpan

        'Loop delle righe della griglia.
        For i = 0 To dg.RowCount - 1
            ' The day number comes from the row index, so the grid must hold exactly one row per
            ' day, in date order, starting from day 1.
            R = dg.Rows.Item(i)

            'imposto come valore della cella il numero del giorno seguito dal nome del giorno della settimana
            R.Cells("Giorno_PresenzaColumn").Value = (i + 1) & " " & Get_Nome_Giorno(CDate(R.Cells("Data_PresenzaColumn").Value).DayOfWeek)

            'Verifico se ci sono festivi legati al giorno della griglia controllato con data deisiderata e sede del utente corrente

            dv.RowFilter = "Data_Festivo = '" & R.Cells("Data_PresenzaColumn").Value & "' AND Cod_Sede_Festivo = " & objData.Get_Row_Utenti(objData.User_ID).Cod_Sede_Utente

            ' A holiday needs a Tab_Festivi row that matches both the date text and the user's
            ' Cod_Sede. If several match, the first one gives the name shown.
            If dv.Count = 0 Then
                Festivo = False
            Else
                Festivo = True
            End If

            If Festivo Then
                'modifico il valore della cella aggiungendo il nome della festa
                R.Cells("Giorno_PresenzaColumn").Value = (i + 1) & " " & Get_Nome_Giorno(CDate(R.Cells("Data_PresenzaColumn").Value).DayOfWeek) & "          Festa: " & dv.Item(0).Item("Nome_Festivo")
            End If

            'azzero delle variabili al calcolo del totale ore e dello straordinario
            DurataMattino = TimeSpan.Zero
            DurataPomeriggio = TimeSpan.Zero
            DurataTotale = TimeSpan.Zero

            ' Reset on every row because overtime and permit are assigned only under conditions
            ' and would otherwise carry over from the previous day.
            StraordinariOrdinari = TimeSpan.Zero
            StraordinariFestivi = TimeSpan.Zero
            Permesso = TimeSpan.Zero

            'Calcolo della differenza di orario tra due valori di cella convertiti in Date
            If Not (String.IsNullOrEmpty(R.Cells("Entrata_MattinaColumn").Value.ToString) Or String.IsNullOrEmpty(R.Cells("Uscita_MattinaColumn").Value.ToString)) Then
                ' Only the time-of-day parts are compared, so both clock-ins are taken as the same
                ' day. If the exit is earlier than the entry the span is negative and lowers the
                ' monthly total. A half-day with either time missing stays at the reset value.
                DurataMattino = CDate(R.Cells("Uscita_MattinaColumn").Value).TimeOfDay.Subtract(CDate(R.Cells("Entrata_MattinaColumn").Value).TimeOfDay)
            End If

            'Calcolo della differenza di orario tra due valori di cella convertiti in Date
            If Not (String.IsNullOrEmpty(R.Cells("Entrata_PomeriggioColumn").Value.ToString) Or String.IsNullOrEmpty(R.Cells("Uscita_PomeriggioColumn").Value.ToString)) Then
                DurataPomeriggio = CDate(R.Cells("Uscita_PomeriggioColumn").Value).TimeOfDay.Subtract(CDate(R.Cells("Entrata_PomeriggioColumn").Value).TimeOfDay)
            End If
            'Aggiungo la durata del pomeriggio alla durata del mattino
            DurataTotale = DurataPomeriggio.Add(DurataMattino)

            'Aggiungo la durata totale al totale del mese
            Totali_Mese.Tot_Tempo = Totali_Mese.Tot_Tempo.Add(DurataTotale)

            'Se durata è maggiore di 0 minuti
            If DurataTotale.TotalMinutes > 0 Then
                'Setto la durata totale nella cella "Totale_OreColumn" come valore della durata totale overriddata in una stringa breve contenente le Ore e i Minuti lavorati
                R.Cells("Totale_OreColumn").Value = CDate(DurataTotale.ToString).ToShortTimeString
            Else
                'Altrimenti imposto la cella come vuota
                R.Cells("Totale_OreColumn").Value = String.Empty
            End If

            'Se giorno corrente non è festivo e non è weekend
            If Not Festivo And Not Is_Day_Weekend(CDate(R.Cells("Data_PresenzaColumn").Value).DayOfWeek) Then
                ' Overtime starts only beyond the daily hours plus the tolerance, and the
                ' tolerance is also taken off the result. With Ore_Lavorative_Utente at 08:00 and
                ' a tolerance of t, a 09:00 day gives 1:00 minus t of overtime. A day between
                ' 08:00 and 08:00 plus t gives neither overtime nor a permit.
                If DurataTotale.TotalMinutes > Data_Fer.TimeOfDay.Add(Tolleranza_Straord.TimeOfDay).TotalMinutes Then

                    'Calcolo Durata Totale - Traguardo Ore lavorative + Traguardo Ore lavorastre
                    'in modo tale da ottenere esclusivamento il numero di minuti oltre le ore lavorastive standard
                    'se il risultato è positivo lo allego
                    StraordinariOrdinari = DurataTotale.Subtract((Data_Fer.TimeOfDay).Add(Tolleranza_Straord.TimeOfDay))


                End If
                ' Duration turns the negative gap positive. With 08:00 of daily hours and 06:30
                ' worked, the permit is 1:30. A day with no clock-ins at all gives the full daily
                ' hours, which only counts if ExtraColumn is empty.
                If DurataTotale.TotalMinutes < Data_Fer.TimeOfDay.TotalMinutes Then
                    'Se la durata è minore del fine orario lavorativo
                    'calcolo la differenza tra la durata totale e il fine orario lavorativo.
                    Permesso = DurataTotale.Subtract(Data_Fer.TimeOfDay).Duration

                End If

            Else
                ' On a weekend or a holiday the whole duration is holiday overtime. No permit is
                ' worked out on those days.
                StraordinariFestivi = DurataTotale
            End If

            'Se durata è maggiore di 0 minuti
            If StraordinariOrdinari.TotalMinutes > 0 Then
                'Setto la durata totale nella cella "Straordinari_OrdinariColumn" come valore della durata totale overriddata in una stringa breve contenente le Ore e i Minuti lavorati
                R.Cells("Straordinari_OrdinariColumn").Value = CDate(StraordinariOrdinari.ToString).ToShortTimeString
                ' Only positive overtime goes into the month. Tot_Tempo above takes every
                ' duration, negative ones included.
                Totali_Mese.Straord_Ord = Totali_Mese.Straord_Ord.Add(StraordinariOrdinari)
            Else
                'Altrimenti imposto la cella come vuota
                R.Cells("Straordinari_OrdinariColumn").Value = String.Empty
            End If

            'Se durata è maggiore di 0 minuti
            If StraordinariFestivi.TotalMinutes > 0 Then
                'Setto la durata totale nella cella "Straordinari_FestiviColumn" come valore della durata totale overriddata in una stringa breve contenente le Ore e i Minuti lavorati
                R.Cells("Straordinari_FestiviColumn").Value = CDate(StraordinariFestivi.ToString).ToShortTimeString
                Totali_Mese.Straord_Fes = Totali_Mese.Straord_Fes.Add(StraordinariFestivi)
            Else
                'Altrimenti imposto la cella come vuota
                R.Cells("Straordinari_FestiviColumn").Value = String.Empty
            End If

            'Se durata è maggiore di 0 minuti e ExtraColumn è un spazio vuoto
            If Permesso.TotalMinutes > 0 And String.IsNullOrEmpty(R.Cells("ExtraColumn").Value.ToString) Then
                'Setto la durata totale nella cella "PermessiColumn" come valore della durata totale overriddata in una stringa breve contenente le Ore e i Minuti lavorati
                R.Cells("PermessiColumn").Value = CDate(Permesso.ToString).ToShortTimeString
                ' Sick and holiday days are left out of the permits because ExtraColumn is not
                ' empty on them.
                Totali_Mese.permessi = Totali_Mese.permessi.Add(Permesso)
            Else
                'Altrimenti imposto la cella come vuota
                R.Cells("PermessiColumn").Value = String.Empty
            End If

            'Se ExtraColumn è uguale a "Malattia" allora incremento l'attributo Totali_Mese.Giorni_MAL di uno, se è uguale ad "Ferie" incremento l'attributo Totali_Mese.Giorni_FER di uno
            Select Case R.Cells("ExtraColumn").Value.ToString
                ' These strings must match the items of ExtraColumn set in the designer. Any other
                ' value is counted nowhere.
                Case "Malattia"
                    Totali_Mese.Giorni_Mal += 1
                Case "Ferie"
                    Totali_Mese.Giorni_Fer += 1
            End Select

            'Se ExtraColumn è uguale a "Malattia" allora coloro la riga associata a Salmon, se è uguale a "Ferie" a Lightgreen, altrimenti riporto il colore di Default
            Select Case R.Cells("ExtraColumn").Value.ToString
                Case "Malattia"
                    dg.Rows.Item(i).DefaultCellStyle.BackColor = Color.LightSalmon
                Case "Ferie"
                    dg.Rows.Item(i).DefaultCellStyle.BackColor = Color.LightGreen
                Case Else
                    dg.Rows.Item(i).DefaultCellStyle.BackColor = dg.DefaultCellStyle.BackColor
            End Select

            'Se giorno corrente è un fine settimana coloro la riga associata a Lavendar
            If Is_Day_Weekend(CDate(R.Cells("Data_PresenzaColumn").Value).DayOfWeek) Then
                ' The weekend colour overrides the sick or holiday colour set just above.
                dg.Rows.Item(i).DefaultCellStyle.BackColor = Color.Lavender
            End If

            'Se giorno corrente è un festivo coloro la riga associata a Orange sovrascrivendo il colore settato in precedenza
            If Festivo Then
                ' Applied last, so a public holiday always shows orange, even on a weekend or a
                ' sick day.
                dg.Rows.Item(i).DefaultCellStyle.BackColor = Color.Orange
            End If

            R = Nothing
        Next
        'Popolo le label del totale del mese
        Popola_Totali_Mese()

        'Gestione del abilitazione dei toolbuttons associati
        Set_Presenze_Navigator()
    End Sub
#End Region

    Private Sub SchedaPresenzeUtente_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        objData = New Data_Class

        'Setto l'attributo "User_ID" dell'oggetto objData
        objData.User_ID = Cod_Utente

        'Apro la finestra "Lavori_Presenze" passando FALSE, cioè la espando per mostrare le attività
        'svolte dall'utente nel giorno selezionato nella tabella Presenze
        Open_Finestra_LavoriPresenze(False)

        'Imposto le DataSource della Tabella Presenze
        Imposta_Presenze()

        ' Must come before Row_Utente is read and before the year and month are set, because their
        ' change events build the title from Row_Utente and reload the month.
        objData.Load_DataSet("")

        'Raccolgo in una variabile utente, Row_Utente, l'utente associato all'ID utente corrente
        Row_Utente = objData.Get_Row_Utenti(objData.User_ID)

        'Setto il tastesso oggetto "Anno_CalendarioNumericUpDown" al valore dell'anno corrente (ora di sistema), in seguito parte l'evento di cambiamento valore
        'ad esso associato che vado ad impostare ovunque i valori in seguito richiamati..
        Anno_CalendarioNumericUpDown.Value = Now.Year
        'Stessa cosa per la ComoBox del mese
        Mese_CalendarioComboBox.SelectedIndex = Now.Month - 1
        ' The month's card now exists, so the grid of its work is bound again on its rows.
        Ricollega_Griglia(Lavori_PresenzeDataGridView)

        ' CurrentChanged is handled only from here on, so the label is set by hand below for the
        ' row already current.
        current_bs = objData.PresenzeBindingSource

        If current_bs.Count > 0 Then
            Dim c As DataRowView = CType(current_bs.Current, DataRowView)
            LavoriPresenzaToolStripLabel.Text = "  Lavori svolti nel giorno: " & c.Item("Data_Presenza")
        Else
            LavoriPresenzaToolStripLabel.Text = "  Lavori svolti"
        End If
    End Sub

    ''' <summary>
    ''' Keeps the works header in step with the selected day.
    ''' </summary>
    Private Sub BS_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles current_bs.CurrentChanged
        If current_bs.Count > 0 Then
            Dim c As DataRowView = CType(current_bs.Current, DataRowView)
            LavoriPresenzaToolStripLabel.Text = "  Lavori svolti nel giorno: " & c.Item("Data_Presenza")
        Else
            LavoriPresenzaToolStripLabel.Text = "  Lavori svolti"
        End If
    End Sub

End Class
