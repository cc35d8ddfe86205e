' Handles the toolbar buttons of three grids on the main form: daily attendance records,
' activities and holidays. Each handler follows the same pattern: it sets a status message, calls
' the objData data class to add, update, delete, save or reload, and then refreshes the grid's
' computed state and button availability. After a successful change the data set is reloaded with
' one load code, and the binding position is restored or moved; after a failure it is reloaded
' with a different code. Set_Presenze recomputes each attendance row's day label, daily totals,
' overtime, permits and colour, and accumulates monthly totals that Popola_Totali_Mese writes to
' labels.
Imports System.Data.SqlClient
Imports Microsoft.Win32

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

#Region "Presenze"

    ''' <summary>
    ''' Deletes the attendance record of the selected row after confirmation. The record is keyed by
    ''' the user code and date read from that row. The day's work entries, which the confirmation
    ''' text mentions, are cleared by Reset_Lavori_Presenza only after the attendance delete has
    ''' reported success.
    ''' </summary>
    Private Sub Elimina_PresenzaToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Elimina_PresenzaToolStripButton.Click

        ''#Reset Label StatusStrip
        Set_StatusMess("Pronto")

        ''#Finestra di messaggio per conferma dell'azione
        If MsgBox("Procedere con la cancellazione del cartellino del: " & vbCr & PresenzeDataGridView.CurrentRow.Cells("Data_PresenzaColumn").Value & "?" & vbCr & vbCr & "Con la cancellazione verranno eliminati anche gli eventuali lavori caricati nel giorno.", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Richiesta Conferma") = vbYes Then

            ' Get_Row_Presenze finds the record by user and date. The Boolean from
            ' Delete_Row_Presenze chooses between the PRE2 reload with a restored position and the
            ' PRE1 reload.
            If objData.Delete_Row_Presenze(objData.Get_Row_Presenze(CInt(PresenzeDataGridView.CurrentRow.Cells("Cod_Utente_PresenzaColumn").Value), CDate(PresenzeDataGridView.CurrentRow.Cells("Data_PresenzaColumn").Value))) Then
                Reset_Lavori_Presenza(objData)
                ' The binding position is saved before Load_DataSet and written back afterwards,
                ' so the selection stays at the same index after the reload.
                Dim record_pos As Integer = objData.PresenzeBindingSource.Position
                objData.Load_DataSet("PRE2")
                objData.PresenzeBindingSource.Position = record_pos

                ''#Message StatusStrip
                Set_StatusMess("Cartellino cancellato.")
            Else

                ''#Message StatusStrip
                Set_StatusMess("Impossibile completare la cancellazione.")
                objData.Load_DataSet("PRE1")

            End If

        End If

        ' Runs on every path, including a cancelled confirmation, so labels, totals, colours and
        ' button states are always recomputed.
        Set_Presenze(PresenzeDataGridView)

    End Sub
    ''' <summary>
    ''' Clears every data row currently shown in the works grid, then persists the removals through
    ''' Save_Tab_Lavori.
    ''' </summary>
    Private Sub Reset_Lavori_Presenza(ByVal objData As Data_Class)

        ' Any exception during deletion or saving is reported through Show_MessageBox and
        ' swallowed, so the calling delete handler still reloads and refreshes.
        Try

            ' The loop runs from the last index down, so removing a row cannot shift the indices
            ' still to be visited.
            For i As Integer = Lavori_PresenzeDataGridView.RowCount - 1 To 0 Step -1
                ' The placeholder new row has no bound item, so it is skipped.
                If Not Lavori_PresenzeDataGridView.Rows(i).IsNewRow Then
                    ' DataBoundItem is typed Object, so Delete is resolved late-bound on the bound
                    ' row view and marks that row for removal.
                    Lavori_PresenzeDataGridView.Rows(i).DataBoundItem.Delete()
                End If
            Next

            objData.Save_Tab_Lavori()

        Catch ex As Exception

            ''#Message Box
            Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex)

        End Try

    End Sub
    ''' <summary>
    ''' The edit and delete handlers read CurrentRow, so both buttons are enabled only when the
    ''' attendance binding source holds at least one row.
    ''' </summary>
    Private Sub Set_Presenze_Navigator()
        If objData.PresenzeBindingSource.Count = 0 Then
            Modifica_PresenzaToolStripButton.Enabled = False
            Elimina_PresenzaToolStripButton.Enabled = False
        Else
            Modifica_PresenzaToolStripButton.Enabled = True
            Elimina_PresenzaToolStripButton.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Me.Validate first commits any pending grid edit into the bound data, so that edit is
    ''' included in Save_Tab_Presenze.
    ''' </summary>
    Private Sub Salva_PresenzaToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Salva_PresenzaToolStripButton.Click

        ''#Message StatusStrip
        Set_StatusMess("Salvataggio in corso...")

        ''#Streing data validation
        Me.Validate()

        ''#Fa il salvataggio
        If objData.Save_Tab_Presenze() Then

            ''#Message StatusStrip
            Set_StatusMess("Salvataggio completato.")

        Else

            ''# Message StatusStrip
            Set_StatusMess("Impossibile completare il salvataggio.")

            ' After a failed save, the data set is reloaded with PRE1 before the grid is
            ' recomputed.
            objData.Load_DataSet("PRE1")

        End If

        ' Computed cells and totals are rebuilt whether the save succeeded or not.
        Set_Presenze(PresenzeDataGridView)

    End Sub
    ''' <summary>
    ''' The result of Load_DataSet only selects the status message; the grid is recomputed in both
    ''' cases.
    ''' </summary>
    Private Sub Aggiorna_PresenzaToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aggiorna_PresenzaToolStripButton.Click

        ''#Message StatusStrip
        Set_StatusMess("Aggiornamento in corso...")

        If objData.Load_DataSet("PRE1") Then

            ''#Message StatusStrip
            Set_StatusMess("Aggiornamento completato.")

        Else

            ''#Message StatusStrip
            Set_StatusMess("Impossibile completare l'aggiornamento.")

        End If

        Set_Presenze(PresenzeDataGridView)

    End Sub
    ''' <summary>
    ''' Each monthly TimeSpan is turned into whole minutes with CInt, which rounds any fraction, and
    ''' formatted by Get_Time_From_Minuti. For example, 9 hours 15 minutes becomes 555 minutes.
    ''' Sickness and holiday day counts are shown as plain integers.
    ''' </summary>
    Private Sub Popola_Totali_Mese()

        Tot_Ore_MeseLabel.Text = Get_Time_From_Minuti(CInt(Totali_Mese.Tot_Tempo.TotalMinutes))
        Straord_Ord_MeseLabel.Text = Get_Time_From_Minuti(CInt(Totali_Mese.Straord_Ord.TotalMinutes))
        Straord_Fes_MeseLabel.Text = Get_Time_From_Minuti(CInt(Totali_Mese.Straord_Fes.TotalMinutes))
        Permessi_MeseLabel.Text = Get_Time_From_Minuti(CInt(Totali_Mese.permessi.TotalMinutes))
        Giorni_Mal_MeseLabel.Text = CStr(Totali_Mese.Giorni_Mal)
        Giorni_Fer_MeseLabel.Text = CStr(Totali_Mese.Giorni_Fer)

    End Sub
    ''' <summary>
    ''' Walks every row of the given grid, writes the computed display cells and row colours, and
    ''' rebuilds the monthly totals from scratch. Every handler in this region that changes or
    ''' reloads attendance data ends by calling it, then it calls Popola_Totali_Mese and
    ''' Set_Presenze_Navigator.
    ''' </summary>
    Public Sub Set_Presenze(ByRef dg As DataGridView)

        Dim dr As DataGridViewRow
        ' One DataView over the holiday table is reused, and its RowFilter is replaced for each
        ' row.
        Dim dvwFestivi As New System.Data.DataView(objData.DbBellanorDataSet.Tab_Festivi)
        ' The user's standard daily hours are stored as a Date, and only its TimeOfDay part is
        ' used below.
        Dim dt_ore_lav As Date = objData.Get_Row_Utenti(objData.User_ID).Ore_Lavorative_Utente
        ' ur is a margin added to the standard hours. Ordinary overtime starts only beyond
        ' standard hours plus this margin.
        Dim ur As Date = CDate("0.30")
        Dim festivo As Boolean

        ''#Totale Ore Mese
        Totali_Mese = New Totali_Mese_Class

        ' Totali_Mese was replaced by a fresh instance just above, so the totals cover only the
        ' rows of this pass.
        For i As Integer = 0 To dg.RowCount - 1

            ' The day label uses the row index plus one, not the date's own day. It matches the
            ' day of the month only when the grid holds one row per day starting from the first.
            dr = dg.Rows(i)

            ''#DisplayName Giorno
            dr.Cells("Giorno_PresenzaColumn").Value = CStr(i + 1) & " " & Get_Nome_Giorno(CDate(dr.Cells("Data_PresenzaColumn").Value).DayOfWeek)

            ''#Traffic lights festivi
            dvwFestivi.RowFilter = "Data_Festivo = '" & dr.Cells("Data_PresenzaColumn").Value & "' AND Cod_Sede_Festivo = " & objData.Get_Row_Utenti(objData.User_ID).Cod_Sede_Utente
            ' A day is a holiday when Tab_Festivi has a row whose date equals the cell's string
            ' form and whose site code is the current user's.
            If dvwFestivi.Count = 0 Then festivo = False Else festivo = True

            ''#Tooltip festa
            If festivo Then
                ' If several holiday rows match, the name of the first one is appended to the
                ' label.
                dr.Cells("Giorno_PresenzaColumn").Value = CStr(i + 1) & " " & Get_Nome_Giorno(CDate(dr.Cells("Data_PresenzaColumn").Value).DayOfWeek) & "          Festa: " & dvwFestivi.Item(0).Item("Nome_Festivo")
            End If

            ''#Totale Ore Giornaliere ( Valore Standard )
            Dim tot_mattina As TimeSpan = TimeSpan.Zero
            ' Every period starts at zero, so a morning or afternoon missing either its entry or
            ' its exit contributes nothing to the day.
            Dim tot_pomeriggio As TimeSpan = TimeSpan.Zero
            Dim tot_tempo As TimeSpan = TimeSpan.Zero
            Dim ore_straord_ord As TimeSpan = TimeSpan.Zero
            Dim ore_straord_fes As TimeSpan = TimeSpan.Zero
            Dim ore_permessi As TimeSpan = TimeSpan.Zero

            ''#MATTINA
            If Not (String.IsNullOrEmpty(dr.Cells("Entrata_MattinaColumn").Value.ToString) Or String.IsNullOrEmpty(dr.Cells("Uscita_MattinaColumn").Value.ToString)) Then
                ' A period is exit minus entry, using the time of day only. For example, 08:30 to
                ' 12:30 gives 4:00.
                tot_mattina = CDate(dr.Cells("Uscita_MattinaColumn").Value).TimeOfDay.Subtract(CDate(dr.Cells("Entrata_MattinaColumn").Value).TimeOfDay)
            End If

            ''#POMERIGGIO
            If Not (String.IsNullOrEmpty(dr.Cells("Entrata_PomeriggioColumn").Value.ToString) Or String.IsNullOrEmpty(dr.Cells("Uscita_PomeriggioColumn").Value.ToString)) Then
                ' Afternoon example: 13:30 to 17:45 gives 4:15, which with the morning above makes
                ' a daily total of 8:15.
                tot_pomeriggio = CDate(dr.Cells("Uscita_PomeriggioColumn").Value).TimeOfDay.Subtract(CDate(dr.Cells("Entrata_PomeriggioColumn").Value).TimeOfDay)
            End If

            ''#temp ore totale
            tot_tempo = tot_pomeriggio.Add(tot_mattina)

            '#Totale Ore Mese
            Totali_Mese.Tot_Tempo = Totali_Mese.Tot_Tempo.Add(tot_tempo)

            ''#Assign Totale Ore
            If tot_tempo.TotalMinutes > 0 Then
                ' The TimeSpan's text is parsed back as a time and shown in short form, e.g. 8:15.
                ' An empty cell is used when nothing was worked.
                dr.Cells("Totale_OreColumn").Value = CDate(tot_tempo.ToString).ToShortTimeString
            Else
                dr.Cells("Totale_OreColumn").Value = String.Empty
            End If

            ''#Calcola Straord_ord e Straord_fest
            If Not festivo And Not Is_Day_Weekend(CDate(dr.Cells("Data_PresenzaColumn").Value).DayOfWeek) Then

                ''#Straord_ord
                If tot_tempo.TotalMinutes > dt_ore_lav.TimeOfDay.Add(ur.TimeOfDay).TotalMinutes Then
                    ' On working days that are not holidays, ordinary overtime is the total minus
                    ' (standard hours + ur), and only when the total exceeds that sum. A total
                    ' between the standard hours and standard plus ur yields neither overtime nor
                    ' a permit.
                    ore_straord_ord = tot_tempo.Subtract(dt_ore_lav.TimeOfDay.Add(ur.TimeOfDay))
                End If

                ''#Permessi definizione inversa straordinari_ord
                If tot_tempo.TotalMinutes < dt_ore_lav.TimeOfDay.TotalMinutes Then
                    ' A permit is the shortfall below standard hours, made positive by Duration.
                    ' For example, 7:15 worked against 8:00 gives 0:45.
                    ore_permessi = tot_tempo.Subtract(dt_ore_lav.TimeOfDay).Duration
                End If

                ''#Straord_fes (tutto)
            Else
                ' On weekends and holidays, all worked time counts as holiday overtime, and no
                ' permit is computed.
                ore_straord_fes = tot_tempo
            End If

            ''#Assign ore_straord_ord
            If ore_straord_ord.TotalMinutes > 0 Then
                ' Only positive ordinary overtime is displayed and added to the monthly total.
                dr.Cells("Straordinari_OrdinariColumn").Value = CDate(ore_straord_ord.ToString).ToShortTimeString
                Totali_Mese.Straord_Ord = Totali_Mese.Straord_Ord.Add(ore_straord_ord)
            Else
                dr.Cells("Straordinari_OrdinariColumn").Value = String.Empty
            End If

            ''#Assign ore_straord_fes
            If ore_straord_fes.TotalMinutes > 0 Then
                ' Holiday overtime is handled the same way: shown and summed only when positive.
                dr.Cells("Straordinari_FestiviColumn").Value = CDate(ore_straord_fes.ToString).ToShortTimeString
                Totali_Mese.Straord_Fes = Totali_Mese.Straord_Fes.Add(ore_straord_fes)
            Else
                dr.Cells("Straordinari_FestiviColumn").Value = String.Empty
            End If

            ''#Assign ore_permessi
            If ore_permessi.TotalMinutes > 0 And String.IsNullOrEmpty(dr.Cells("ExtraColumn").Value.ToString) Then
                ' A permit is shown and totalled only when ExtraColumn is empty, so a sickness or
                ' vacation day with few or no hours is not counted as a permit.
                dr.Cells("PermessiColumn").Value = CDate(ore_permessi.ToString).ToShortTimeString
                Totali_Mese.permessi = Totali_Mese.permessi.Add(ore_permessi)
            Else
                dr.Cells("PermessiColumn").Value = String.Empty
            End If

            ''#Imposta il numero di giorni Malattia e Ferie
            Select Case dr.Cells("ExtraColumn").Value.ToString
                ' The day counts depend on an exact text match of ExtraColumn; any other value
                ' adds to neither count.
                Case "Malattia" : Totali_Mese.Giorni_Mal += 1
                Case "Ferie" : Totali_Mese.Giorni_Fer += 1
            End Select

            ''#Extra Color
            Select Case dr.Cells("ExtraColumn").Value.ToString
                ' The colour is set in layers. The Extra colour comes first, then weekend lavender
                ' and finally holiday orange each overwrite it. Rows with no special value get the
                ' grid's default back colour, which clears colours from an earlier pass.
                Case "Malattia" : dg.Rows(i).DefaultCellStyle.BackColor = Color.LightSalmon
                Case "Ferie" : dg.Rows(i).DefaultCellStyle.BackColor = Color.LightGreen
                Case Else : dg.Rows(i).DefaultCellStyle.BackColor = dg.DefaultCellStyle.BackColor
            End Select

            ''#Modifica colore weekend
            If Is_Day_Weekend(CDate(dr.Cells("Data_PresenzaColumn").Value).DayOfWeek) Then
                ' Weekend lavender replaces any sickness or vacation colour on the same row.
                dg.Rows(i).DefaultCellStyle.BackColor = Color.Lavender
            End If

            ''#Modifica colore festa
            If festivo Then
                ' Holiday orange is applied last, so it wins over every other colour.
                dg.Rows(i).DefaultCellStyle.BackColor = Color.Orange
            End If
        Next


        ''#Set status Totali Label
        Popola_Totali_Mese()

        ''#Set the Status of navigator
        Set_Presenze_Navigator()

    End Sub

#End Region

#Region "Attivita"

    ''' <summary>
    ''' Opens a new activity dialog. A Nothing row is passed in, and after OK, Add_Row_Attivita
    ''' receives whatever Attivita_Row the dialog then holds.
    ''' </summary>
    Private Sub Nuovo_AttivitaToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Nuovo_AttivitaToolStripButton.Click

        ''#Reset Label StatusStrip
        Set_StatusMess("Pronto")

        ' A fresh dialog instance is created on each click, so no row or state carries over from a
        ' previous use.
        SchedaAttivita_Frm = New SchedaAttivita_Form
        SchedaAttivita_Frm.Attivita_Row = Nothing
        SchedaAttivita_Frm.objData = objData

        If SchedaAttivita_Frm.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then

            If objData.Add_Row_Attivita(SchedaAttivita_Frm.Attivita_Row) Then
                objData.Load_DataSet("ATT2")
                ' After the ATT2 reload, the selection moves to the last row of the binding
                ' source.
                objData.AttivitaBindingSource.MoveLast()

                ''#Message StatusStrip
                Set_StatusMess("Nuova attività inserita.")
            Else

                ''#Message StatusStrip
                Set_StatusMess("Impossibile completare inserimento.")

                objData.Load_DataSet("ATT1")
            End If

        End If

        ' Button states are refreshed on every path, including when the dialog is cancelled.
        Set_Attivita_Navigator()

    End Sub
    Private Sub Modifica_AttivitaToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Modifica_AttivitaToolStripButton.Click

        ''#Reset Label StatusStrip
        Set_StatusMess("Pronto")

        SchedaAttivita_Frm = New SchedaAttivita_Form
        ' The activity is looked up by the first cell of the current row, read as an integer key.
        SchedaAttivita_Frm.Attivita_Row = objData.Get_Row_Attivita(CInt(AttivitaDataGridView.CurrentRow.Cells(0).Value))
        SchedaAttivita_Frm.objData = objData

        If SchedaAttivita_Frm.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then

            If objData.Update_Row_Attivita(SchedaAttivita_Frm.Attivita_Row) Then

                ' The position is saved and restored around the reload so the edited activity
                ' stays selected by index.
                Dim record_pos As Integer = objData.AttivitaBindingSource.Position
                objData.Load_DataSet("ATT2")
                objData.AttivitaBindingSource.Position = record_pos

                ''#Message StatusStrip
                Set_StatusMess("Attività modificata.")
            Else

                ''#Message StatusStrip
                Set_StatusMess("Impossibile completare modifica.")

                objData.Load_DataSet("ATT1")
            End If

        End If

        Set_Attivita_Navigator()

    End Sub
    Private Sub Elimina_AttivitaToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Elimina_AttivitaToolStripButton.Click

        ''#Reset Label StatusStrip
        Set_StatusMess("Pronto")

        ''#Finestra di messaggio per conferma dell'azione
        If MsgBox("Procedere con la cancellazione dell' attività: " & vbCr & AttivitaDataGridView.CurrentRow.Cells("Nome_AttivitaColumn").Value & "?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Richiesta Conferma") = vbYes Then

            ' The activity row is fetched by its key from the first cell and passed to
            ' Delete_Row_Attivita. The Boolean result chooses between the ATT2 and ATT1 reloads.
            If objData.Delete_Row_Attivita(objData.Get_Row_Attivita(CInt(AttivitaDataGridView.CurrentRow.Cells(0).Value))) Then

                Dim record_pos As Integer = objData.AttivitaBindingSource.Position
                objData.Load_DataSet("ATT2")
                ' The list is one row shorter after deletion, so the position is moved back by
                ' one, onto the row before the removed one.
                objData.AttivitaBindingSource.Position = record_pos - 1

                ''#Message StatusStrip
                Set_StatusMess("Attività eliminata.")
            Else

                ''#Message StatusStrip
                Set_StatusMess("Impossibile completare la cancellazione.")

                objData.Load_DataSet("ATT1")
            End If

        End If

        Set_Attivita_Navigator()

    End Sub
    ''' <summary>
    ''' Edit, delete, print and print preview all need a current activity, so they are enabled only
    ''' when the binding source has rows.
    ''' </summary>
    Private Sub Set_Attivita_Navigator()
        If objData.AttivitaBindingSource.Count = 0 Then
            Modifica_AttivitaToolStripButton.Enabled = False
            Elimina_AttivitaToolStripButton.Enabled = False
            Print_AttivitaToolStripButton.Enabled = False
            PrintPreview_AttivitaToolStripButton.Enabled = False
        Else
            Modifica_AttivitaToolStripButton.Enabled = True
            Elimina_AttivitaToolStripButton.Enabled = True
            Print_AttivitaToolStripButton.Enabled = True
            PrintPreview_AttivitaToolStripButton.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Me.Validate commits any pending grid edit before Save_Tab_Attivita runs. On failure, the
    ''' data set is reloaded with ATT1.
    ''' </summary>
    Private Sub Salva_AttivitaToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Salva_AttivitaToolStripButton.Click

        ''#Message StatusStrip
        Set_StatusMess("Salvataggio in corso...")

        ''#Streing data validation
        Me.Validate()

        ''#Fa il salvataggio
        If objData.Save_Tab_Attivita() Then

            ''#Message StatusStrip
            Set_StatusMess("Salvataggio completato.")

        Else

            ''# Message StatusStrip
            Set_StatusMess("Impossibile completare il salvataggio.")

            objData.Load_DataSet("ATT1")

        End If

        Set_Attivita_Navigator()

    End Sub
    ''' <summary>
    ''' The Load_DataSet result only decides the status message; button states are refreshed either
    ''' way.
    ''' </summary>
    Private Sub Aggiorna_AttivitaToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aggiorna_AttivitaToolStripButton.Click

        ''#Message StatusStrip
        Set_StatusMess("Aggiornamento in corso...")

        If objData.Load_DataSet("ATT1") Then

            ''#Message StatusStrip
            Set_StatusMess("Aggiornamento completato.")

        Else

            ''#Message StatusStrip
            Set_StatusMess("Impossibile completare l'aggiornamento.")

        End If

        Set_Attivita_Navigator()

    End Sub

#End Region

#Region "FESTIVI"

    ''' <summary>
    ''' Opens a new holiday dialog with no row. The dialog gets the site selected in SedeComboBox,
    ''' so the holiday is tied to that site.
    ''' </summary>
    Private Sub Nuovo_FestivoToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Nuovo_FestivoToolStripButton.Click

        ''#Reset Label StatusStrip
        Set_StatusMess("Pronto")

        SchedaFestivo_Frm = New SchedaFestivo_Form
        SchedaFestivo_Frm.Festivo_Row = Nothing
        SchedaFestivo_Frm.Cod_Sede = CInt(SedeComboBox.SelectedValue)
        SchedaFestivo_Frm.objData = objData

        If SchedaFestivo_Frm.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then

            ' Add_Row_Festivi receives the Festivo_Row the dialog holds after OK. On success, FES2
            ' is reloaded and the last row is selected.
            If objData.Add_Row_Festivi(SchedaFestivo_Frm.Festivo_Row) Then
                objData.Load_DataSet("FES2")
                objData.FestiviBindingSource.MoveLast()

                ''#Message StatusStrip
                Set_StatusMess("Nuovo Festivo inserito.")
            Else

                ''#Message StatusStrip
                Set_StatusMess("Impossibile completare inserimento.")

                objData.Load_DataSet("FES1")
            End If

        End If

        Set_Festivi(FestiviDataGridView)

    End Sub
    ''' <summary>
    ''' Copies the standard holiday list into Tab_Festivi for the year in the spinner and the
    ''' selected site. The dialog gets the same year and site.
    ''' </summary>
    Private Sub Nuovo_Festivo_StandardToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Nuovo_Festivo_StandardToolStripButton.Click

        ''#Reset Label StatusStrip
        Set_StatusMess("Pronto")

        SchedaFesteStandard_Frm = New SchedaFesteStandard_Form
        SchedaFesteStandard_Frm.objData = objData
        SchedaFesteStandard_Frm.Anno = Anno_PeriodoNumericUpDown.Value
        SchedaFesteStandard_Frm.Cod_Sede = CInt(SedeComboBox.SelectedValue)
        If SchedaFesteStandard_Frm.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then

            Dim dr As DBBellanorDataSet.Tab_FestiviRow
            Dim parz_errmsg As String = ""

            ' The loop reads whatever rows Tab_Feste_Standard holds after the dialog returns OK.
            For i As Integer = 0 To objData.DbBellanorDataSet.Tab_Feste_Standard.Count - 1
                dr = objData.New_Row_Festivi()
                ' The date is built as the text day/month/year and parsed by CDate, so the
                ' day-first order depends on the current culture's date format.
                dr.Data_Festivo = CDate(objData.DbBellanorDataSet.Tab_Feste_Standard.Rows(i)("Giorno_Festa") & "/" & objData.DbBellanorDataSet.Tab_Feste_Standard.Rows(i)("Mese_Festa") & "/" & Anno_PeriodoNumericUpDown.Value)
                dr.Cod_Sede_Festivo = CInt(SedeComboBox.SelectedValue)
                dr.Nome_Festivo = CStr(objData.DbBellanorDataSet.Tab_Feste_Standard.Rows(i)("Nome_Festa"))

                ' A standard holiday is added only if no holiday already exists for that date and
                ' site. The result of Add_Row_Festivi is not checked here.
                If IsNothing(objData.Get_Row_Festivi(CDate(objData.DbBellanorDataSet.Tab_Feste_Standard.Rows(i)("Giorno_Festa") & "/" & objData.DbBellanorDataSet.Tab_Feste_Standard.Rows(i)("Mese_Festa") & "/" & Anno_PeriodoNumericUpDown.Value), CInt(SedeComboBox.SelectedValue))) Then
                    objData.Add_Row_Festivi(dr)
                Else
                    ' Each skipped holiday adds a line with its short date and name, and these
                    ' lines build up into a single notice.
                    parz_errmsg = CStr(parz_errmsg & CDate(objData.DbBellanorDataSet.Tab_Feste_Standard.Rows(i)("Giorno_Festa") & "/" & objData.DbBellanorDataSet.Tab_Feste_Standard.Rows(i)("Mese_Festa") & "/" & Anno_PeriodoNumericUpDown.Value).ToShortDateString & " - " & objData.DbBellanorDataSet.Tab_Feste_Standard.Rows(i)("Nome_Festa") & vbCr)
                End If

            Next

            ' The notice is shown only when at least one standard holiday was skipped as already
            ' present.
            If Not String.IsNullOrEmpty(parz_errmsg) Then
                MsgBox("Impossibile inserire le seguenti festività in quanto già presenti in tabella." & vbCr & vbCr & parz_errmsg, MsgBoxStyle.Exclamation, "Notifica")
            End If

            ' FES2 is reloaded and the last row selected after the loop, however many holidays
            ' were added.
            objData.Load_DataSet("FES2")
            objData.FestiviBindingSource.MoveLast()

        End If

        Set_Festivi(FestiviDataGridView)

    End Sub
    Private Sub Modifica_FestivoToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Modifica_FestivoToolStripButton.Click

        ''#Reset Label StatusStrip
        Set_StatusMess("Pronto")

        SchedaFestivo_Frm = New SchedaFestivo_Form
        ' A holiday is identified by its date together with its site code, both read from the
        ' current row.
        SchedaFestivo_Frm.Festivo_Row = objData.Get_Row_Festivi(CDate(FestiviDataGridView.CurrentRow.Cells("Data_FestivoColumn").Value), CInt(FestiviDataGridView.CurrentRow.Cells("Cod_Sede_FestivoColumn").Value))
        SchedaFestivo_Frm.objData = objData

        If SchedaFestivo_Frm.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then

            ' On success, the position is restored around the FES2 reload. On failure, FES1 is
            ' reloaded.
            If objData.Update_Row_Festivi(SchedaFestivo_Frm.Festivo_Row) Then

                Dim record_pos As Integer = objData.FestiviBindingSource.Position
                objData.Load_DataSet("FES2")
                objData.FestiviBindingSource.Position = record_pos

                ''#Message StatusStrip
                Set_StatusMess("Festivo modificato.")
            Else

                ''#Message StatusStrip
                Set_StatusMess("Impossibile completare modifica.")

                objData.Load_DataSet("FES1")
            End If

        End If

        Set_Festivi(FestiviDataGridView)

    End Sub
    Private Sub Elimina_FestivoToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Elimina_FestivoToolStripButton.Click

        ''#Reset Label StatusStrip
        Set_StatusMess("Pronto")

        ''#Finestra di messaggio per conferma dell'azione
        If MsgBox("Procedere con la cancellazione del Festivo: " & vbCr & FestiviDataGridView.CurrentRow.Cells("Data_FestivoColumn").Value & "?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Richiesta Conferma") = vbYes Then

            ' The row is fetched by date and site and then deleted. The Boolean result selects the
            ' FES2 or FES1 reload.
            If objData.Delete_Row_Festivi(objData.Get_Row_Festivi(CDate(FestiviDataGridView.CurrentRow.Cells("Data_FestivoColumn").Value), CInt(FestiviDataGridView.CurrentRow.Cells("Cod_Sede_FestivoColumn").Value))) Then

                Dim record_pos As Integer = objData.FestiviBindingSource.Position
                objData.Load_DataSet("FES2")
                ' The list shrinks by one after deletion, so the position moves back by one to the
                ' preceding holiday.
                objData.FestiviBindingSource.Position = record_pos - 1

                ''#Message StatusStrip
                Set_StatusMess("Festivo eliminato.")
            Else

                ''#Message StatusStrip
                Set_StatusMess("Impossibile completare la cancellazione.")

                objData.Load_DataSet("FES1")
            End If

        End If

        Set_Festivi(FestiviDataGridView)

    End Sub
    ''' <summary>
    ''' Edit and delete read CurrentRow of the holiday grid, so they are enabled only when the
    ''' binding source has rows.
    ''' </summary>
    Private Sub Set_Festivi_Navigator()
        If objData.FestiviBindingSource.Count = 0 Then
            Modifica_FestivoToolStripButton.Enabled = False
            Elimina_FestivoToolStripButton.Enabled = False
        Else
            Modifica_FestivoToolStripButton.Enabled = True
            Elimina_FestivoToolStripButton.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Me.Validate commits any pending cell edit before Save_Tab_Festivi runs. On failure, FES1 is
    ''' reloaded.
    ''' </summary>
    Private Sub Salva_FestivoToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Salva_FestivoToolStripButton.Click

        ''#Message StatusStrip
        Set_StatusMess("Salvataggio in corso...")

        ''#Streing data validation
        Me.Validate()

        ''#Fa il salvataggio
        If objData.Save_Tab_Festivi() Then

            ''#Message StatusStrip
            Set_StatusMess("Salvataggio completato.")

        Else

            ''# Message StatusStrip
            Set_StatusMess("Impossibile completare il salvataggio.")

            objData.Load_DataSet("FES1")

        End If

        Set_Festivi(FestiviDataGridView)

    End Sub
    ''' <summary>
    ''' Reloads with FES1. The outcome only changes the status text, and the grid state is refreshed
    ''' afterwards.
    ''' </summary>
    Private Sub Aggiorna_FestivoToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aggiorna_FestivoToolStripButton.Click

        ''#Message StatusStrip
        Set_StatusMess("Aggiornamento in corso...")

        If objData.Load_DataSet("FES1") Then

            ''#Message StatusStrip
            Set_StatusMess("Aggiornamento completato.")

        Else

            ''#Message StatusStrip
            Set_StatusMess("Impossibile completare l'aggiornamento.")

        End If

        Set_Festivi(FestiviDataGridView)

    End Sub
    ''' <summary>
    ''' Unlike Set_Presenze, it computes nothing per row and only refreshes the holiday toolbar
    ''' button states.
    ''' </summary>
    Public Sub Set_Festivi(ByRef dg As DataGridView)

        Set_Festivi_Navigator()

    End Sub

#End Region

End Class
