''' <summary>
''' Dialog for entering or editing one user's attendance record for one day: morning and afternoon
''' entry/exit times, an optional absence type, and the day's job entries. On load, Imposta_Form
''' binds the combos and the holiday view, Popola_Form copies Presenza_Row into the controls, and
''' Imposta_Totali computes worked, overtime and leave time into labels. Job entries are added,
''' edited and deleted through SchedaLavoro_Form and objData, and the job total is recomputed after
''' each change. On OK, Valida_Form checks the inputs, popola_Row writes them back into
''' Presenza_Row, and the form closes with DialogResult.OK. Any other close reloads the "PRE3" data
''' set through objData.
''' </summary>
Public Class SchedaPresenza_Form
    'Proprieta esterne
    Public Modality As String = String.Empty
    ''' <summary>
    ''' Row being edited; if the caller leaves it Nothing, Popola_Form fills it from
    ''' objData.Get_Row_Presenze.
    ''' </summary>
    Public Presenza_Row As DBBellanorDataSet.Tab_PresenzeRow
    ''' <summary>
    ''' Used only in ADD mode, with Data_Presenza, to fetch the row and preselect the user.
    ''' </summary>
    Public Cod_Utente As Integer
    Public Data_Presenza As Date = Now.Date
    ''' <summary>
    ''' Shared data layer; the caller must set it before Load, because every setup step reads its
    ''' tables and binding sources.
    ''' </summary>
    Public objData As Data_Class
    'Proprieta interne
    Private View_Presenze As DataView
    ''' <summary>
    ''' Filtered in Imposta_Totali to find holidays for the chosen date and the user's site; created
    ''' once in Imposta_Form.
    ''' </summary>
    Private View_Festivi As DataView
    ''' <summary>
    ''' Set by Set_Errore. Valida_Form reads it so that the first failed check skips all later ones.
    ''' </summary>
    Private Errore As Boolean
    Private Tot_Ore_Lavorate As TimeSpan
    Private Tot_Tempo_Lavori As TimeSpan
    ''' <summary>
    ''' Last ExtraComboBox index seen. The change handler uses it to tell a switch from "no absence"
    ''' to an absence, which needs confirmation and deletes jobs, from a change between absence
    ''' types.
    ''' </summary>
    Private Extra_Old As Integer
    'Frms annidate
    Friend SchedaLavoro_Frm As SchedaLavoro_Form

    'Funzioni di Apertura form
    Private Function Imposta_Lavori() As Boolean
        Try
            ' Both grid combo columns map stored IDs to readable names from the shared tables.
            Cod_Attivita_Lavoro_PresenzaColumn.ValueMember = "ID_Attivita"
            Cod_Attivita_Lavoro_PresenzaColumn.DisplayMember = "Nome_Attivita"
            Cod_Attivita_Lavoro_PresenzaColumn.DataSource = objData.DbBellanorDataSet.Tab_Attivita
            Cod_Utente_Lavoro_PresenzaColumn.ValueMember = "ID_Utente"
            Cod_Utente_Lavoro_PresenzaColumn.DisplayMember = "Username_Utente"
            Cod_Utente_Lavoro_PresenzaColumn.DataSource = objData.DbBellanorDataSet.Tab_Utenti
            ' Grid and navigator share objData's binding source, so job rows edited elsewhere
            ' through objData show here.
            Lavori_PresenzeDataGridView.DataSource = objData.LavoriPresenzeBindingSource
            Lavori_PresenzeBindingNavigator.BindingSource = objData.LavoriPresenzeBindingSource
            Return True
        Catch ex As Exception
            VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
            Return False
        End Try
    End Function
    Private Function Imposta_Form() As Boolean
        'BEGIN LOADING Tab_Utenti
        Cod_UtenteComboBox.DisplayMember = "Username_Utente"
        Cod_UtenteComboBox.ValueMember = "ID_Utente"
        Cod_UtenteComboBox.DataSource = objData.DbBellanorDataSet.Tab_Utenti
        Imposta_Lavori()
        ''BEGIN LOADING Tab_Festivi
        View_Festivi = New DataView(objData.DbBellanorDataSet.Tab_Festivi)
        ''END LOADING Tab_Festivi
    End Function
    Private Function Popola_Form() As Boolean
        Try
            ' No row from the caller means a new record: the row is fetched for Cod_Utente and
            ' Data_Presenza.
            If IsNothing(Presenza_Row) Then
                Me.Modality = "ADD"
                Presenza_Row = objData.Get_Row_Presenze(Cod_Utente, Data_Presenza.Date)
                Data_PresenzaDateTimePicker.Value = Data_Presenza
                Cod_UtenteComboBox.SelectedValue = Cod_Utente
            Else
                Me.Modality = "UPD"
                Data_PresenzaDateTimePicker.Value = Presenza_Row.Data_Presenza.Date
                Cod_UtenteComboBox.SelectedValue = Presenza_Row.Cod_Utente
            End If
            ' Extra_Old is set to a value of 1 or more before SelectedItem is assigned. The
            ' SelectedIndexChanged that follows then treats the change as one between absence
            ' types, so loading a saved absence neither asks for confirmation nor deletes the
            ' day's jobs.
            If Not Presenza_Row.IsExtraNull Then
                If Presenza_Row.Extra = "Ferie" Then
                    Extra_Old = 1
                Else
                    Extra_Old = 2
                End If
                ExtraComboBox.SelectedItem = Presenza_Row.Extra
            End If
            If Not Presenza_Row.IsEntrata_MattinaNull Then
                ' Times are shown in the short time format; Valida_Orario and CDate parse them
                ' back later.
                Entrata_MattinaTextBox.Text = Presenza_Row.Entrata_Mattina.ToShortTimeString
            End If
            If Not Presenza_Row.IsUscita_MattinaNull Then
                Uscita_MattinaTextBox.Text = Presenza_Row.Uscita_Mattina.ToShortTimeString
            End If
            If Not Presenza_Row.IsEntrata_PomeriggioNull Then
                Entrata_PomeriggioTextBox.Text = Presenza_Row.Entrata_Pomeriggio.ToShortTimeString
            End If
            If Not Presenza_Row.IsUscita_PomeriggioNull Then
                Uscita_PomeriggioTextBox.Text = Presenza_Row.Uscita_Pomeriggio.ToShortTimeString
            End If
            ' Date and user are locked in both modes, so the record's key cannot change while its
            ' jobs and totals are shown.
            Data_PresenzaDateTimePicker.Enabled = False
            Cod_UtenteComboBox.Enabled = False
            Return True
        Catch ex As Exception
            VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
            Return False
        End Try
    End Function

    'Funzioni di Validazione e Popolamento
    Public Sub Set_Errore(ByVal Err As Boolean, Optional ByVal Mess_Err As String = "Errore generico.", Optional ByVal control As Control = Nothing)
        If Err Then
            If Not IsNothing(control) Then
                Me.ErrorProvider.SetError(control, "Immettere un valore corretto")
            End If
            Errore = True
            MsgBox("Errore durante la validazione del form:" & Chr(13) & Mess_Err, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Errore Inserimento")
            Me.OK.Enabled = False
        Else
            If Not IsNothing(control) Then
                Me.ErrorProvider.Clear()
            End If
            Errore = False
            Me.OK.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Checks run in order and each is guarded by Errore, so at most one message is shown: the
    ''' first failing check wins. Most checks are skipped when an absence is selected (SelectedIndex
    ''' &gt; 0); check 3 applies only then.
    ''' </summary>
    Private Function Valida_Form() As Boolean
        Try
            '1) Incongruenza orari entrata/uscita
            Errore = False
            ' Largest allowed gap, in minutes, between the attendance total and the job total in
            ' check 4.
            Dim TolleranzaMinuti As Integer = 10
            If Not Errore Then
                ' Xor is true when exactly one of entry/exit is filled, e.g. entry 8:00 with an
                ' empty exit. Both empty or both filled pass.
                If (String.IsNullOrEmpty(Entrata_MattinaTextBox.Text) Xor String.IsNullOrEmpty(Uscita_MattinaTextBox.Text)) And ExtraComboBox.SelectedIndex <= 0 Then
                    Me.BodyMainTabControl.SelectedTab = Me.CartellinoTabPage
                    Me.Entrata_MattinaTextBox.Focus()
                    Set_Errore(True, "Incongruenza orari entrata/uscita mattina.", Me.Entrata_MattinaTextBox)
                End If
            End If
            If Not Errore Then
                If Not String.IsNullOrEmpty(Entrata_MattinaTextBox.Text) And Not String.IsNullOrEmpty(Uscita_MattinaTextBox.Text) Then
                    ' Compares minutes since midnight; entry 12:30 (750) after exit 8:00 (480)
                    ' fails. Equal times pass.
                    If CDate(Entrata_MattinaTextBox.Text).TimeOfDay.TotalMinutes > CDate(Uscita_MattinaTextBox.Text).TimeOfDay.TotalMinutes And ExtraComboBox.SelectedIndex <= 0 Then
                        Me.BodyMainTabControl.SelectedTab = Me.CartellinoTabPage
                        Me.Entrata_MattinaTextBox.Focus()
                        Set_Errore(True, "Incongruenza orari entrata/uscita mattina.", Me.Entrata_MattinaTextBox)
                    End If
                End If
            End If
            '2) Incongruenza orari entrata/uscita
            If Not Errore Then
                If (String.IsNullOrEmpty(Entrata_PomeriggioTextBox.Text) Xor String.IsNullOrEmpty(Uscita_PomeriggioTextBox.Text)) And ExtraComboBox.SelectedIndex <= 0 Then
                    Me.BodyMainTabControl.SelectedTab = Me.CartellinoTabPage
                    Me.Entrata_PomeriggioTextBox.Focus()
                    Set_Errore(True, "Incongruenza orari entrata/uscita pomeriggio.", Me.Entrata_PomeriggioTextBox)
                End If
            End If
            If Not Errore Then
                If Not String.IsNullOrEmpty(Entrata_PomeriggioTextBox.Text) And Not String.IsNullOrEmpty(Uscita_PomeriggioTextBox.Text) Then
                    If CDate(Entrata_PomeriggioTextBox.Text).TimeOfDay.TotalMinutes > CDate(Uscita_PomeriggioTextBox.Text).TimeOfDay.TotalMinutes And ExtraComboBox.SelectedIndex <= 0 Then
                        Me.BodyMainTabControl.SelectedTab = Me.CartellinoTabPage
                        Me.Entrata_PomeriggioTextBox.Focus()
                        Set_Errore(True, "Incongruenza orari entrata/uscita pomeriggio.", Me.Entrata_PomeriggioTextBox)
                    End If
                End If
            End If
            '3) Errore Inserimento orari in giorno festivo
            If Not Errore Then
                If ExtraComboBox.SelectedIndex > 0 Then
                    ' An absence is refused on a holiday for the user's site or on a weekend day.
                    ' The site comes from the user row's Tab_SediRow.
                    If Not IsNothing(objData.Get_Row_Festivi(Data_PresenzaDateTimePicker.Value.Date, objData.Get_Row_Utenti(CInt(Me.Cod_UtenteComboBox.SelectedValue)).Tab_SediRow.ID_Sede)) Or VBNetUtility.Is_Day_Weekend(Data_PresenzaDateTimePicker.Value.Date.DayOfWeek) Then
                        Me.BodyMainTabControl.SelectedTab = Me.CartellinoTabPage
                        Me.ExtraComboBox.Focus()
                        Set_Errore(True, "Impossibile impostare assenza su giorno non lavorativo ordinario.", Me.ExtraComboBox)
                    End If
                End If
            End If
            '4) Incongruenze tempo lavorato e totale lavori.
            If Not Errore Then
                ' Both labels are parsed back as times. Example: attendance 8:00 (480) and jobs
                ' 7:45 (465) differ by 15 minutes, more than 10, so the check fails; 7:55 would
                ' pass.
                If Math.Abs(CDate(Me.Tot_Tempo_Lavori_GiornoLabel.Text).TimeOfDay.TotalMinutes - CDate(Me.Tot_Ore_GiornoLabel.Text).TimeOfDay.TotalMinutes) > TolleranzaMinuti And ExtraComboBox.SelectedIndex <= 0 Then
                    Me.BodyMainTabControl.SelectedTab = Me.CartellinoTabPage
                    Set_Errore(True, "Incongruenza tempo lavorato e totale lavori.", Nothing)
                End If
            End If
            Return Not Errore
        Catch ex As Exception
            VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs only after Valida_Form succeeds. It copies every control into Presenza_Row and turns
    ''' empty text or "no absence" into DB nulls rather than default values.
    ''' </summary>
    Private Function popola_Row() As Boolean
        Try
            With Presenza_Row
                Presenza_Row.Data_Presenza = Data_PresenzaDateTimePicker.Value.Date
                Presenza_Row.Cod_Utente = CInt(Cod_UtenteComboBox.SelectedValue)
                ' Index 0 (first item) and -1 (nothing selected) both mean no absence.
                If ExtraComboBox.SelectedIndex < 1 Then
                    .SetExtraNull()
                Else
                    .Extra = CStr(ExtraComboBox.SelectedItem)
                End If
                If String.IsNullOrEmpty(Entrata_MattinaTextBox.Text) Then
                    .SetEntrata_MattinaNull()
                Else
                    ' CDate keeps only what the text holds; the time of day is what the rest of
                    ' the form reads.
                    .Entrata_Mattina = CDate(Entrata_MattinaTextBox.Text)
                End If
                If String.IsNullOrEmpty(Uscita_MattinaTextBox.Text) Then
                    .SetUscita_MattinaNull()
                Else
                    .Uscita_Mattina = CDate(Uscita_MattinaTextBox.Text)
                End If
                If String.IsNullOrEmpty(Entrata_PomeriggioTextBox.Text) Then
                    .SetEntrata_PomeriggioNull()
                Else
                    .Entrata_Pomeriggio = CDate(Entrata_PomeriggioTextBox.Text)
                End If
                If String.IsNullOrEmpty(Uscita_PomeriggioTextBox.Text) Then
                    .SetUscita_PomeriggioNull()
                Else
                    .Uscita_Pomeriggio = CDate(Uscita_PomeriggioTextBox.Text)
                End If
            End With
            Return True
        Catch ex As Exception
            VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
            Return False
        End Try
    End Function

    Private Sub SchedaPresenza_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Order matters: the combos must be bound before Popola_Form sets SelectedValue, and
        ' Imposta_Totali needs the selected user and View_Festivi.
        Imposta_Form()
        Popola_Form()
        Imposta_Totali()
        Set_Lavori_Navigator()
    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        ' DialogResult.None keeps the dialog open so the user can fix the flagged field.
        If Valida_Form() Then
            If popola_Row() Then Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            Me.DialogResult = Windows.Forms.DialogResult.None
        End If
    End Sub

    ''' <summary>
    ''' Derives the day's totals from the four time boxes and the user's contract hours. Example:
    ''' 8:00–12:30 plus 13:30–17:30 gives 4:30 + 4:00 = 8:30 worked. Overtime on a normal weekday
    ''' counts only above contract hours plus the time parsed from Pausa_Pranzo. On a holiday or
    ''' weekend every worked minute is holiday overtime.
    ''' </summary>
    Private Sub Imposta_Totali()
        Try
            ' The daily contract hours are the time-of-day part of this Date. They are read for
            ' the user chosen in the combo.
            Dim Tot_Ore_Lavorative As Date = objData.Get_Row_Utenti(CInt(Me.Cod_UtenteComboBox.SelectedValue)).Ore_Lavorative_Utente
            Dim Pausa_Pranzo As Date = CDate("0.30")
            Dim Tot_Ore_Presenza_Mattina As TimeSpan = TimeSpan.Zero
            Dim Tot_Ore_Presenza_Ordinario As TimeSpan = TimeSpan.Zero
            ' This local shadows the field of the same name, so the result stays inside this
            ' method.
            Dim Tot_Ore_Lavorate As TimeSpan = TimeSpan.Zero
            Dim Straord_Ord As TimeSpan = TimeSpan.Zero
            Dim Straord_Fes As TimeSpan = TimeSpan.Zero
            Dim Ore_Permesso As TimeSpan = TimeSpan.Zero

            Dim Is_Festivo As Boolean

            ' The date goes into the filter as text, with the user's site code. Any matching row
            ' marks the day as a holiday.
            Me.View_Festivi.RowFilter = "Data_Festivo = '" & Data_PresenzaDateTimePicker.Value.Date & "' AND Cod_Sede_Festivo = " & objData.Get_Row_Utenti(CInt(Me.Cod_UtenteComboBox.SelectedValue)).Cod_Sede_Utente
            If View_Festivi.Count = 0 Then
                Is_Festivo = False
            Else
                Is_Festivo = True
            End If

            ' A half-day counts only when both its entry and exit are filled; otherwise it adds
            ' zero.
            If Not ((String.IsNullOrEmpty(Entrata_MattinaTextBox.Text) Or String.IsNullOrEmpty(Uscita_MattinaTextBox.Text))) Then
                Dim Orario_Uscita As New TimeSpan(CDate(Uscita_MattinaTextBox.Text).TimeOfDay.Ticks)
                Dim Orario_Entrata As New TimeSpan(CDate(Entrata_MattinaTextBox.Text).TimeOfDay.Ticks)
                Tot_Ore_Presenza_Mattina = Orario_Uscita.Subtract(Orario_Entrata)
            End If

            If Not ((String.IsNullOrEmpty(Entrata_PomeriggioTextBox.Text) Or String.IsNullOrEmpty(Uscita_PomeriggioTextBox.Text))) Then
                Dim Orario_Uscita As New TimeSpan(CDate(Uscita_PomeriggioTextBox.Text).TimeOfDay.Ticks)
                Dim Orario_Entrata As New TimeSpan(CDate(Entrata_PomeriggioTextBox.Text).TimeOfDay.Ticks)
                Tot_Ore_Presenza_Ordinario = Orario_Uscita.Subtract(Orario_Entrata)
            End If

            Tot_Ore_Lavorate = Tot_Ore_Presenza_Ordinario.Add(Tot_Ore_Presenza_Mattina)

            '1) Calcolo del totale lavorato
            If Tot_Ore_Lavorate.TotalMinutes > 0 Then
                ' Round-trips through a string so the label uses the same short time format as the
                ' time boxes.
                Me.Tot_Ore_GiornoLabel.Text = CDate(Tot_Ore_Lavorate.ToString).ToShortTimeString
            Else
                Tot_Ore_GiornoLabel.Text = "0.00"
            End If

            '2) Calcolo dei straordinari
            If Not Is_Festivo And Not (VBNetUtility.Is_Day_Weekend(Data_PresenzaDateTimePicker.Value.Date.DayOfWeek)) Then
                If Tot_Ore_Lavorate.TotalMinutes > Tot_Ore_Lavorative.TimeOfDay.Add(Pausa_Pranzo.TimeOfDay).TotalMinutes Then
                    Straord_Ord = Tot_Ore_Lavorate.Subtract(Tot_Ore_Lavorative.TimeOfDay.Add(Pausa_Pranzo.TimeOfDay))
                End If
                ' Leave covers only the shortfall below contract hours, with no pause added.
                ' Example: 8:00 contract and 6:30 worked gives |6:30 − 8:00| = 1:30.
                If Tot_Ore_Lavorate.TotalMinutes < Tot_Ore_Lavorative.TimeOfDay.TotalMinutes Then
                    Ore_Permesso = Tot_Ore_Lavorate.Subtract(Tot_Ore_Lavorative.TimeOfDay).Duration
                End If
            Else
                Straord_Fes = Tot_Ore_Lavorate
            End If
            If Straord_Ord.TotalMinutes > 0 Then
                Me.Straord_Ord_GiornoLabel.Text = CDate(Straord_Ord.ToString).ToShortTimeString
            Else
                Me.Straord_Ord_GiornoLabel.Text = "0.00"
            End If

            If Straord_Fes.TotalMinutes > 0 Then
                Me.Straord_Fes_GiornoLabel.Text = CDate(Straord_Fes.ToString).ToShortTimeString
            Else
                Me.Straord_Fes_GiornoLabel.Text = "0.00"
            End If

            ' No leave is shown while an absence is selected, since the absence covers the whole
            ' day.
            If Ore_Permesso.TotalMinutes > 0 And Me.ExtraComboBox.SelectedIndex < 1 Then
                Me.Permessi_GiornoLabel.Text = CDate(Ore_Permesso.ToString).ToShortTimeString
            Else
                Me.Permessi_GiornoLabel.Text = "0.00"
            End If

        Catch ex As Exception
            VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
        End Try
        ' Runs after the Try block, so the job total is refreshed even if the attendance
        ' calculation threw.
        Imposta_Totale_Lavoro()
    End Sub

    Private Sub Imposta_Totale_Lavoro()
        Try
            Dim Row_Index As Integer = 0
            Dim Tempo_Riga_Lavoro As TimeSpan
            Tot_Tempo_Lavori = TimeSpan.Zero
            ' Adds the time-of-day of each grid row's Tempo_Lavoro cell; e.g. rows 2:00 and 5:45
            ' give 7:45. An unparsable cell ends the loop, and the labels then show the sum so
            ' far.
            For Row_Index = 0 To Lavori_PresenzeDataGridView.RowCount - 1
                Tempo_Riga_Lavoro = CDate(Lavori_PresenzeDataGridView.Rows(Row_Index).Cells.Item("Tempo_Lavoro_PresenzaColumn").Value).TimeOfDay
                Tot_Tempo_Lavori = Tot_Tempo_Lavori.Add(Tempo_Riga_Lavoro)
            Next
        Catch ex As Exception
            VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Add_Row_Attivita", ex)
        End Try
        ' Both labels show the same total; the first one is what check 4 of Valida_Form compares.
        Tot_Tempo_Lavori_GiornoLabel.Text = VBNetUtility.Get_Time_From_Minuti(CInt(Tot_Tempo_Lavori.TotalMinutes))
        Tot_Tempo_Lavori2Label.Text = VBNetUtility.Get_Time_From_Minuti(CInt(Tot_Tempo_Lavori.TotalMinutes))

    End Sub

    ''' <summary>
    ''' The child form gets the user, the date and objData, and builds the new job row itself.
    ''' </summary>
    Private Sub Nuovo_Lavoro_PresenzeToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nuovo_Lavoro_PresenzeToolStripButton.Click
        SchedaLavoro_Frm = New SchedaLavoro_Form
        SchedaLavoro_Frm.Lavoro_Row = Nothing
        SchedaLavoro_Frm.Cod_Utente = CInt(Cod_UtenteComboBox.SelectedValue)
        SchedaLavoro_Frm.Data_Lavoro = Data_PresenzaDateTimePicker.Value.Date
        SchedaLavoro_Frm.objData = objData
        If SchedaLavoro_Frm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' When Add_Row_Lavori returns False, the "LAV2" data set is reloaded. After any
            ' confirmed dialog, totals, error state and navigator buttons are refreshed, because
            ' the job list may have changed.
            If objData.Add_Row_Lavori(SchedaLavoro_Frm.Lavoro_Row) Then
            Else
                objData.Load_DataSet("LAV2")
            End If
            Imposta_Totale_Lavoro()
            Set_Errore(False)
            Set_Lavori_Navigator()
        End If

    End Sub

    Private Sub Modifica_Lavoro_PresenzeToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Modifica_Lavoro_PresenzeToolStripButton.Click
        SchedaLavoro_Frm = New SchedaLavoro_Form
        ' Column 0 of the current grid row holds the ID used to look up the job row.
        SchedaLavoro_Frm.Lavoro_Row = objData.Get_Row_Lavori(CInt(Lavori_PresenzeDataGridView.CurrentRow.Cells(0).Value))
        SchedaLavoro_Frm.objData = objData
        If SchedaLavoro_Frm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            If objData.Update_Row_Lavori(SchedaLavoro_Frm.Lavoro_Row) Then
            Else
                objData.Load_DataSet("LAV2")
            End If
            Imposta_Totale_Lavoro()
            Set_Errore(False)
            Set_Lavori_Navigator()
        End If
    End Sub

    Private Sub Elimina_Lavoro_PresenzeToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Elimina_Lavoro_PresenzeToolStripButton.Click
        ' Confirmation quotes the job name from the current row before it is deleted.
        If MsgBox("Procedere con la cancellazione del Lavoro: " & Chr(13) & Lavori_PresenzeDataGridView.CurrentRow.Cells("Nome_Lavoro_PresenzaColumn").Value & "?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Richiesta Conferma") = MsgBoxResult.Yes Then
            If objData.Delete_Row_Lavori(objData.Get_Row_Lavori(CInt(Lavori_PresenzeDataGridView.CurrentRow.Cells(0).Value))) Then
            Else
                objData.Load_DataSet("LAV2")
            End If

            Imposta_Totale_Lavoro()
            Set_Errore(False)
            Set_Lavori_Navigator()
        End If
    End Sub

    ''' <summary>
    ''' Deletes every job shown in the grid, then saves the jobs table.
    ''' </summary>
    Private Sub Reset_Lavori_Presenza(ByVal objData As Data_Class)
        Try
            Dim Row_Index As Integer
            ' Goes from last to first because each Delete can remove the row from the bound grid,
            ' shifting the index of every row after it.
            For Row_Index = Me.Lavori_PresenzeDataGridView.RowCount - 1 To 0 Step -1
                Me.Lavori_PresenzeDataGridView.Rows(Row_Index).DataBoundItem.Delete()
            Next
            objData.Save_Tab_Lavori()
        Catch ex As Exception
            VBNetUtility.Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex)
        End Try
    End Sub

    Private Sub Set_Lavori_Navigator()
        ' Edit and delete work on CurrentRow, so they are enabled only when the shared binding
        ' source has rows.
        If objData.LavoriPresenzeBindingSource.Count = 0 Then
            Modifica_Lavoro_PresenzeToolStripButton.Enabled = False
            Elimina_Lavoro_PresenzeToolStripButton.Enabled = False
        Else
            Modifica_Lavoro_PresenzeToolStripButton.Enabled = True
            Elimina_Lavoro_PresenzeToolStripButton.Enabled = True
        End If
    End Sub

    Private Sub Salva_Lavoro_PresenzeToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Salva_Lavoro_PresenzeToolStripButton.Click
        ' Validate pushes any pending grid edit into the binding source before it is saved.
        Me.Validate()
        If objData.Save_Tab_Lavori Then
        Else
            objData.Load_DataSet("LAV2")
        End If
        ' Binding sources are rebuilt after a save or reload so the grid shows the current data.
        objData.Imposta_BindingSource()
        Imposta_Totale_Lavoro()
    End Sub

    Private Sub Aggiorna_Lavoro_PresenzeToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aggiorna_Lavoro_PresenzeToolStripButton.Click
        If objData.Load_DataSet("LAV2") Then
            objData.Imposta_BindingSource()
        End If
        Imposta_Totale_Lavoro()
        Set_Lavori_Navigator()
        Set_Errore(False)
    End Sub

    ''' <summary>
    ''' Any edit to a time box clears the error state and re-enables OK; Valida_Orario checks the
    ''' format when focus leaves.
    ''' </summary>
    Private Sub Entrata_MattinaTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Entrata_MattinaTextBox.TextChanged
        Set_Errore(False, , Entrata_MattinaTextBox)
    End Sub

    Private Sub Uscita_MattinaTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Uscita_MattinaTextBox.TextChanged
        Set_Errore(False, , Uscita_MattinaTextBox)
    End Sub

    Private Sub Entrata_PomeriggioTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Entrata_PomeriggioTextBox.TextChanged
        Set_Errore(False, , Entrata_PomeriggioTextBox)
    End Sub

    Private Sub Uscita_PomeriggioTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Uscita_PomeriggioTextBox.TextChanged
        Set_Errore(False, , Uscita_PomeriggioTextBox)
    End Sub

    ''' <summary>
    ''' Also fires when Popola_Form sets SelectedItem, and again when the No branch below resets the
    ''' index to 0.
    ''' </summary>
    Private Sub ExtraComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtraComboBox.SelectedIndexChanged
        Set_Errore(False, , ExtraComboBox)
        Me.Lavori_PresenzeBindingNavigator.Enabled = True
        If ExtraComboBox.SelectedIndex < 1 Then
            OrariTableLayoutPanel.Enabled = True
        Else
            ' Confirmation is asked only when moving from "no absence" (Extra_Old < 1) to an
            ' absence. Yes clears the four times and deletes and saves all the day's jobs, which
            ' cannot be undone here.
            If ExtraComboBox.SelectedIndex <> Extra_Old And Extra_Old < 1 Then
                If MsgBox("Impostando l'assenza verranno cancellati i lavori del giorno" & Chr(13) & "Sicuro di volere procedere?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Richiesta Conferma") = MsgBoxResult.Yes Then
                    OrariTableLayoutPanel.Enabled = False
                    Entrata_MattinaTextBox.Clear()
                    Uscita_MattinaTextBox.Clear()
                    Entrata_PomeriggioTextBox.Clear()
                    Uscita_PomeriggioTextBox.Clear()
                    Reset_Lavori_Presenza(objData)
                    Me.Lavori_PresenzeBindingNavigator.Enabled = False
                Else
                    ' Refusing goes back to "no absence"; setting the index re-enters this
                    ' handler, which enables the time panel again.
                    ExtraComboBox.SelectedIndex = 0
                End If
            Else
                OrariTableLayoutPanel.Enabled = False
                Me.Lavori_PresenzeBindingNavigator.Enabled = False
            End If
        End If
        ' Saved after any nested run, so it holds the final index.
        Extra_Old = ExtraComboBox.SelectedIndex
        Imposta_Totali()
    End Sub

    ''' <summary>
    ''' Trims the text, then rewrites any valid time in one format by converting it to minutes since
    ''' midnight, e.g. 8:30 becomes 510 before Get_Time_From_Minuti. Text CDate cannot parse keeps
    ''' focus in the box and disables OK.
    ''' </summary>
    Private Sub Valida_Orario(ByVal control As Control)
        control.Text = control.Text.Trim
        Set_Errore(False, , control)
        If Not String.IsNullOrEmpty(control.Text) Then
            Try
                control.Text = VBNetUtility.Get_Time_From_Minuti(CInt(CDate(control.Text).TimeOfDay.TotalMinutes))
                Imposta_Totali()
            Catch ex As Exception
                control.Focus()
                Set_Errore(True, "Orario in formato non valido.", control)
            End Try
        End If
    End Sub

    Private Sub Entrata_MattinaTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Entrata_MattinaTextBox.Leave
        Valida_Orario(Entrata_MattinaTextBox)
    End Sub

    Private Sub Uscita_MattinaTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Uscita_MattinaTextBox.Leave
        Valida_Orario(Uscita_MattinaTextBox)
    End Sub

    Private Sub Entrata_PomeriggioTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Entrata_PomeriggioTextBox.Leave
        Valida_Orario(Entrata_PomeriggioTextBox)
    End Sub

    Private Sub Uscita_PomeriggioTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Uscita_PomeriggioTextBox.Leave
        Valida_Orario(Uscita_PomeriggioTextBox)
    End Sub

    Friend WithEvents Lavori_PresenzeBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Reloads the "PRE3" data set through objData.
    ''' </summary>
    Private Sub Cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel.Click
        objData.Load_DataSet("PRE3")
    End Sub

    Private Sub SchedaPresenza_Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Every close other than OK, including the window's close button, also reloads "PRE3".
        If DialogResult <> Windows.Forms.DialogResult.OK Then
            objData.Load_DataSet("PRE3")
        End If
    End Sub

End Class
