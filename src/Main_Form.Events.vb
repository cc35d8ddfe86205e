' Handles the main form's toolbar buttons for five record lists: qualifiche, autorizzazioni,
' utenti, contatti and presenze. All data work goes through the shared objData instance. Most
' edits follow one path: open a modal detail form, call an objData Add/Update/Delete method, then
' reload with Load_DataSet. On success the reload code ends in "2" and the grid position is
' restored; on failure it ends in "1". After that, a Set_..._Navigator routine enables or disables
' the row buttons according to the binding source count. Contacts refresh through Set_Contatti
' instead, which first rebuilds each contact's heading. Deleting a user first removes that user's
' work and attendance rows straight in the database.
Imports System.Data.OleDb

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The confirmation shows the name column of the current row. On Yes, the typed row is looked
    ''' up by the key in the grid's first cell and handed to Delete_Row_Qualifiche. CurrentRow is
    ''' read without a check, so this handler relies on Set_Qualifiche_Navigator disabling the
    ''' button when the list is empty.
    ''' </summary>
    Private Sub Elimina_QualificaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Elimina_QualificaToolStripButton.Click
        Set_StatusMess("Pronto")
        If MsgBox("Procedere con la cancellazione del Qualifica: " & vbCr & QualificheDataGridView.CurrentRow.Cells("Nome_QualificaColumn").Value & "?",
                  MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Richiesta Conferma") = MsgBoxResult.Yes Then
            If objData.Delete_Row_Qualifiche(objData.Get_Row_Qualifiche(QualificheDataGridView.CurrentRow.Cells(0).Value)) Then
                ' The position is saved before the reload and set again afterwards, so the
                ' selection stays near the removed row instead of jumping to the top. The binding
                ' source keeps the restored position inside the new row count.
                Dim position As Integer = objData.QualificheBindingSource.Position
                objData.Load_DataSet("QUA2")
                objData.QualificheBindingSource.Position = position
                Set_StatusMess("Qualifica eliminata.")
            Else
                Set_StatusMess("Impossibile completare la cancellazione.")
                ' On failure the reload uses the code ending in 1 and no position is restored.
                objData.Load_DataSet("QUA1")
            End If
        End If
        Set_Qualifiche_Navigator()
    End Sub

    ''' <summary>
    ''' Modify and delete stay enabled only while the binding source has rows, because their
    ''' handlers read the grid's CurrentRow.
    ''' </summary>
    Private Sub Set_Qualifiche_Navigator()
        If objData.QualificheBindingSource.Count = 0 Then
            Modifica_QualificaToolStripButton.Enabled = False
            Elimina_QualificaToolStripButton.Enabled = False
        Else
            Modifica_QualificaToolStripButton.Enabled = True
            Elimina_QualificaToolStripButton.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Validate() makes the form validate its active control first, so a cell edit still in
    ''' progress reaches the bound data before Save_Tab_Qualifiche writes the table.
    ''' </summary>
    Private Sub Salva_QualificaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Salva_QualificaToolStripButton.Click
        Set_StatusMess("Salvataggio in corso...")
        Validate()
        If objData.Save_Tab_Qualifiche() Then
            Set_StatusMess("Salvataggio completato.")
        Else
            Set_StatusMess("Impossibile completare il salvataggio.")
            objData.Load_DataSet("QUA1")
        End If
        Set_Qualifiche_Navigator()
    End Sub

    ''' <summary>
    ''' A plain reload that keeps no position; the button states are recomputed because the row
    ''' count may have changed.
    ''' </summary>
    Private Sub Aggiorna_QualificaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aggiorna_QualificaToolStripButton.Click
        Set_StatusMess("Aggiornamento in corso...")
        If objData.Load_DataSet("QUA1") Then
            Set_StatusMess("Aggiornamento completato.")
        Else
            Set_StatusMess("Impossibile completare l'aggiornamento.")
        End If
        Set_Qualifiche_Navigator()
    End Sub

    ''' <summary>
    ''' The dialog starts with no row, so on OK the row passed to Add_Row_Autorizzazioni is whatever
    ''' the dialog stored in Autorizzazione_Row. It shares the same objData as this form. After a
    ''' successful insert, MoveLast selects the last row of the reloaded list.
    ''' </summary>
    Private Sub Nuovo_AutorizzazioneToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nuovo_AutorizzazioneToolStripButton.Click
        Set_StatusMess("Pronto")
        SchedaAutorizzazione_Frm = New SchedaAutorizzazione_Form
        SchedaAutorizzazione_Frm.Autorizzazione_Row = Nothing
        SchedaAutorizzazione_Frm.objData = objData
        If SchedaAutorizzazione_Frm.ShowDialog(Me) = DialogResult.OK Then
            If objData.Add_Row_Autorizzazioni(SchedaAutorizzazione_Frm.Autorizzazione_Row) Then
                objData.Load_DataSet("AUT2")
                objData.AutorizzazioniBindingSource.MoveLast()
                Set_StatusMess("Nuova autorizzazione inserita.")
            Else
                Set_StatusMess("Impossibile completare inserimento.")
                objData.Load_DataSet("AUT1")
            End If
        End If
        Set_Autorizzazioni_Navigator()
    End Sub

    Private Sub Modifica_AutorizzazioneToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Modifica_AutorizzazioneToolStripButton.Click
        Set_StatusMess("Pronto")
        SchedaAutorizzazione_Frm = New SchedaAutorizzazione_Form
        ' The dialog gets the existing row, found by the key in the grid's first cell, and the
        ' edited row comes back through the same property for Update_Row_Autorizzazioni.
        SchedaAutorizzazione_Frm.Autorizzazione_Row = objData.Get_Row_Autorizzazioni(AutorizzazioniDataGridView.CurrentRow.Cells(0).Value)
        SchedaAutorizzazione_Frm.objData = objData
        If SchedaAutorizzazione_Frm.ShowDialog(Me) = DialogResult.OK Then
            If objData.Update_Row_Autorizzazioni(SchedaAutorizzazione_Frm.Autorizzazione_Row) Then
                Dim position As Integer = objData.AutorizzazioniBindingSource.Position
                objData.Load_DataSet("AUT2")
                objData.AutorizzazioniBindingSource.Position = position
                Set_StatusMess("Autorizzazione modificata.")
            Else
                Set_StatusMess("Impossibile completare modifica.")
                objData.Load_DataSet("AUT1")
            End If
        End If
        Set_Autorizzazioni_Navigator()
    End Sub

    ''' <summary>
    ''' Same confirm, delete, reload and restore sequence as for qualifiche, keyed by the first cell
    ''' of the current grid row.
    ''' </summary>
    Private Sub Elimina_AutorizzazioneToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Elimina_AutorizzazioneToolStripButton.Click
        Set_StatusMess("Pronto")
        If MsgBox("Procedere con la cancellazione del Autorizzazione: " & vbCr & AutorizzazioniDataGridView.CurrentRow.Cells("Nome_AutorizzazioneColumn").Value & "?",
                  MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Richiesta Conferma") = MsgBoxResult.Yes Then
            If objData.Delete_Row_Autorizzazioni(objData.Get_Row_Autorizzazioni(AutorizzazioniDataGridView.CurrentRow.Cells(0).Value)) Then
                Dim position As Integer = objData.AutorizzazioniBindingSource.Position
                objData.Load_DataSet("AUT2")
                objData.AutorizzazioniBindingSource.Position = position
                Set_StatusMess("Autorizzazione eliminata.")
            Else
                Set_StatusMess("Impossibile completare la cancellazione.")
                objData.Load_DataSet("AUT1")
            End If
        End If
        Set_Autorizzazioni_Navigator()
    End Sub

    Private Sub Set_Autorizzazioni_Navigator()
        If objData.AutorizzazioniBindingSource.Count = 0 Then
            Modifica_AutorizzazioneToolStripButton.Enabled = False
            Elimina_AutorizzazioneToolStripButton.Enabled = False
        Else
            Modifica_AutorizzazioneToolStripButton.Enabled = True
            Elimina_AutorizzazioneToolStripButton.Enabled = True
        End If
    End Sub
    Private Sub Salva_AutorizzazioneToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Salva_AutorizzazioneToolStripButton.Click
        Set_StatusMess("Salvataggio in corso...")
        Validate()
        If objData.Save_Tab_Autorizzazioni() Then
            Set_StatusMess("Salvataggio completato.")
        Else
            Set_StatusMess("Impossibile completare il salvataggio.")
            objData.Load_DataSet("AUT1")
        End If
        Set_Autorizzazioni_Navigator()
    End Sub

    Private Sub Aggiorna_AutorizzazioneToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aggiorna_AutorizzazioneToolStripButton.Click
        Set_StatusMess("Aggiornamento in corso...")
        If objData.Load_DataSet("AUT1") Then
            Set_StatusMess("Aggiornamento completato.")
        Else
            Set_StatusMess("Impossibile completare l'aggiornamento.")
        End If
        Set_Autorizzazioni_Navigator()
    End Sub

    ''' <summary>
    ''' Two rows come back from the dialog: a user and a contact. The contact is stored only after
    ''' the user insert succeeds, because it must carry the new user's ID in Cod_Utente_Dipendente.
    ''' </summary>
    Private Sub Nuovo_UtenteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nuovo_UtenteToolStripButton.Click
        Set_StatusMess("Pronto")
        SchedaUtente_Frm = New SchedaUtente_Form
        SchedaUtente_Frm.Utente_Row = Nothing
        SchedaUtente_Frm.Contatto_Row = Nothing
        SchedaUtente_Frm.objData = objData
        If SchedaUtente_Frm.ShowDialog(Me) = DialogResult.OK Then
            If objData.Add_Row_Utenti(SchedaUtente_Frm.Utente_Row) Then
                Dim cont_rw As DBBellanorDataSet.Tab_ContattiRow = SchedaUtente_Frm.Contatto_Row
                Dim usr_view As New DataView(objData.DbBellanorDataSet.Tab_Utenti)
                ' The new user's ID is taken from the user table itself, filtering on username and
                ' password. Single quotes are doubled so the RowFilter literal stays intact, e.g.
                ' a username a'b becomes 'a''b'. If several users share both values, the first
                ' match supplies the ID.
                usr_view.RowFilter = "Username_Utente = '" & Replace(SchedaUtente_Frm.Utente_Row.Username_Utente, "'", "''") & "' AND Password_Utente = '" & Replace(SchedaUtente_Frm.Utente_Row.Password_Utente, "'", "''") & "'"
                cont_rw.Cod_Utente_Dipendente = CType(usr_view.Item(0).Item(0), Integer)
                Dim cont_ok As Boolean = objData.Add_Row_Contatti(cont_rw)
                ' The reload and MoveLast run even when the contact insert failed. In that case
                ' the user row remains, and only the status text reports the failure.
                objData.Load_DataSet("UTE2")
                objData.UtentiBindingSource.MoveLast()
                If cont_ok Then
                    Set_StatusMess("Nuovo utente inserito.")
                Else
                    Set_StatusMess("Impossibile completare inserimento.")
                End If
            Else
                Set_StatusMess("Impossibile completare inserimento.")
                objData.Load_DataSet("UTE1")
            End If
        End If
        Set_Utenti_Navigator()
    End Sub

    ''' <summary>
    ''' The dialog receives the user row plus that user's contact. The contact is found by filtering
    ''' contacts on Cod_Utente_Dipendente equal to the user key, written as an unquoted number. If
    ''' none exists, a fresh row from New_Row_Contatti is supplied so the dialog always has a
    ''' contact to edit.
    ''' </summary>
    Private Sub Modifica_UtenteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Modifica_UtenteToolStripButton.Click
        Set_StatusMess("Pronto")
        SchedaUtente_Frm = New SchedaUtente_Form
        SchedaUtente_Frm.Utente_Row = objData.Get_Row_Utenti(UtentiDataGridView.CurrentRow.Cells(0).Value)
        Dim cont_view As New DataView(objData.DbBellanorDataSet.Tab_Contatti)
        cont_view.RowFilter = "Cod_Utente_Dipendente = " & UtentiDataGridView.CurrentRow.Cells(0).Value
        If cont_view.Count > 0 Then
            SchedaUtente_Frm.Contatto_Row = objData.Get_Row_Contatti(CType(cont_view.Item(0).Item(0), Integer))
        Else
            SchedaUtente_Frm.Contatto_Row = objData.New_Row_Contatti
        End If
        SchedaUtente_Frm.objData = objData
        If SchedaUtente_Frm.ShowDialog(Me) = DialogResult.OK Then
            If objData.Update_Row_Utenti(SchedaUtente_Frm.Utente_Row) Then
                Dim cont_ok As Boolean
                ' A contact whose Cod_Utente_Dipendente is still null is treated as new: it is
                ' linked to the selected user and added. For example, user 7 with no contact gets
                ' a row with code 7 through Add_Row_Contatti. Otherwise the existing contact is
                ' updated.
                If SchedaUtente_Frm.Contatto_Row.IsCod_Utente_DipendenteNull Then
                    SchedaUtente_Frm.Contatto_Row.Cod_Utente_Dipendente = CType(UtentiDataGridView.CurrentRow.Cells(0).Value, Integer)
                    cont_ok = objData.Add_Row_Contatti(SchedaUtente_Frm.Contatto_Row)
                Else
                    cont_ok = objData.Update_Row_Contatti(SchedaUtente_Frm.Contatto_Row)
                End If
                ' The user update succeeded here, so the list is reloaded and repositioned
                ' whatever the contact result was. cont_ok only chooses the status text.
                Dim position As Integer = objData.UtentiBindingSource.Position
                objData.Load_DataSet("UTE2")
                objData.UtentiBindingSource.Position = position
                If cont_ok Then
                    Set_StatusMess("Utente modificato.")
                Else
                    Set_StatusMess("Impossibile completare modifica.")
                End If
            Else
                Set_StatusMess("Impossibile completare modifica.")
                objData.Load_DataSet("UTE1")
            End If
        End If
        Set_Utenti_Navigator()
    End Sub

    ''' <summary>
    ''' The confirmation warns that the user's attendance and work entries go too. Those rows are
    ''' deleted directly in the database before the user row. Their deletion is not undone if
    ''' Delete_Row_Utenti then fails.
    ''' </summary>
    Private Sub Elimina_UtenteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Elimina_UtenteToolStripButton.Click
        Set_StatusMess("Pronto")
        Dim ut_agg As Boolean
        If MsgBox("Procedere con la cancellazione dell'utente: " & vbCr & UtentiDataGridView.CurrentRow.Cells("Nome_UtenteColumn").Value & " " &
                  UtentiDataGridView.CurrentRow.Cells("Cognome_UtenteColumn").Value & "?" & vbCr & vbCr & "ATTENZIONE: verranno cancellati anche presenze e lavori dell' utente.",
                  MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Richiesta Conferma") = MsgBoxResult.Yes Then
            ' ut_agg marks that the account being removed is the one in objData.User_ID. The
            ' application is then reinitialised after a successful delete.
            If UtentiDataGridView.CurrentRow.Cells(0).Value = objData.User_ID Then
                ut_agg = True
            End If
            Cancella_LavoriUtente()
            Cancella_PresenzeUtente()
            If objData.Delete_Row_Utenti(objData.Get_Row_Utenti(UtentiDataGridView.CurrentRow.Cells(0).Value)) Then
                Dim position As Integer = objData.UtentiBindingSource.Position
                objData.Load_DataSet("UTE2")
                objData.UtentiBindingSource.Position = position
                Set_StatusMess("Utente eliminato.")
                If ut_agg Then
                    Inizializza_Applicazione()
                End If
            Else
                Set_StatusMess("Impossibile completare la cancellazione.")
                objData.Load_DataSet("UTE1")
            End If
        End If
        Set_Utenti_Navigator()
    End Sub

    ''' <summary>
    ''' Deletes every Tab_Lavori row for the user selected in the grid, on its own connection. OleDb
    ''' binds ? placeholders by position, so the parameter name is not used and only the order of
    ''' parameters matters. Any exception is shown through Show_MessageBox and swallowed, so the
    ''' user delete still goes ahead. The Finally block closes the connection on both paths.
    ''' </summary>
    Private Sub Cancella_LavoriUtente()
        Dim conn As New OleDbConnection(My.Settings.DBBellanorConnectionString)
        Dim dcmd As New OleDbCommand()
        dcmd.Connection = conn
        Dim strSQL As String =
            "Delete from Tab_Lavori WHERE Cod_Utente = ?"
        dcmd.CommandText = strSQL
        dcmd.Parameters.AddWithValue("@Cod_Utente", UtentiDataGridView.CurrentRow.Cells(0).Value)
        Try
            conn.Open()
            dcmd.ExecuteNonQuery()
        Catch ex As Exception
            Show_MessageBox("EXC", "Main_Form.vb", "Cancella_LavoriUtente", ex)
        Finally
            conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as Cancella_LavoriUtente, applied to Tab_Presenze for the selected user's key.
    ''' Errors are reported and not rethrown.
    ''' </summary>
    Private Sub Cancella_PresenzeUtente()
        Dim conn As New OleDbConnection(My.Settings.DBBellanorConnectionString)
        Dim dcmd As New OleDbCommand()
        dcmd.Connection = conn
        Dim strSQL As String =
            "Delete from Tab_Presenze WHERE Cod_Utente = ?"
        dcmd.CommandText = strSQL
        dcmd.Parameters.AddWithValue("@Cod_Utente", UtentiDataGridView.CurrentRow.Cells(0).Value)
        Try
            conn.Open()
            dcmd.ExecuteNonQuery()
        Catch ex As Exception
            Show_MessageBox("EXC", "Main_Form.vb", "Cancella_PresenzeUtente", ex)
        Finally
            conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the attendance form for the user key in the selected row's first cell. Nothing is
    ''' reloaded afterwards.
    ''' </summary>
    Private Sub Presenze_UtenteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Presenze_UtenteToolStripButton.Click
        Dim pr As New SchedaPresenzeUtente_Form With {.Cod_Utente = UtentiDataGridView.CurrentRow.Cells(0).Value}
        pr.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Unlike the other navigators, this one also gates the attendance button, which reads
    ''' CurrentRow as well.
    ''' </summary>
    Private Sub Set_Utenti_Navigator()
        If objData.UtentiBindingSource.Count = 0 Then
            Modifica_UtenteToolStripButton.Enabled = False
            Elimina_UtenteToolStripButton.Enabled = False
            Presenze_UtenteToolStripButton.Enabled = False
        Else
            Modifica_UtenteToolStripButton.Enabled = True
            Elimina_UtenteToolStripButton.Enabled = True
            Presenze_UtenteToolStripButton.Enabled = True
        End If
    End Sub
    Private Sub Salva_UtenteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Salva_UtenteToolStripButton.Click
        Set_StatusMess("Salvataggio in corso...")
        Validate()
        If objData.Save_Tab_Utenti() Then
            Set_StatusMess("Salvataggio completato.")
        Else
            Set_StatusMess("Impossibile completare il salvataggio.")
            objData.Load_DataSet("UTE1")
        End If
        Set_Utenti_Navigator()
    End Sub

    Private Sub Aggiorna_UtenteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aggiorna_UtenteToolStripButton.Click
        Set_StatusMess("Aggiornamento in corso...")
        If objData.Load_DataSet("UTE1") Then
            Set_StatusMess("Aggiornamento completato.")
        Else
            Set_StatusMess("Impossibile completare l'aggiornamento.")
        End If
        Set_Utenti_Navigator()
    End Sub

    ''' <summary>
    ''' Contacts end with Set_Contatti rather than the navigator alone, so a new or changed contact
    ''' gets its heading recomputed before the buttons are updated.
    ''' </summary>
    Private Sub Nuovo_ContattoToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nuovo_ContattoToolStripButton.Click
        Set_StatusMess("Pronto")
        SchedaContatto_Frm = New SchedaContatto_Form
        SchedaContatto_Frm.Contatto_Row = Nothing
        SchedaContatto_Frm.objData = objData
        If SchedaContatto_Frm.ShowDialog(Me) = DialogResult.OK Then
            If objData.Add_Row_Contatti(SchedaContatto_Frm.Contatto_Row) Then
                objData.Load_DataSet("CON2")
                objData.ContattiBindingSource.MoveLast()
                Set_StatusMess("Nuovo contatto inserito.")
            Else
                Set_StatusMess("Impossibile completare inserimento.")
                objData.Load_DataSet("CON1")
            End If
        End If
        Set_Contatti(ContattiDataGridView)
    End Sub

    Private Sub Modifica_ContattoToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Modifica_ContattoToolStripButton.Click
        Set_StatusMess("Pronto")
        SchedaContatto_Frm = New SchedaContatto_Form
        ' Contacts are keyed by the named ID_ContattoColumn cell rather than by the first cell.
        SchedaContatto_Frm.Contatto_Row = objData.Get_Row_Contatti(ContattiDataGridView.CurrentRow.Cells("ID_ContattoColumn").Value)
        SchedaContatto_Frm.objData = objData
        ' Non-admin users may not edit a contact of type "Dipendente" from here; employee contacts
        ' are edited with their user. Because the check uses And, Is_Admin_User is called even
        ' when the type differs. The detail form is created but never shown when the check fails.
        If (ContattiDataGridView.CurrentRow.Cells("Tipo_ContattoColumn").Value = "Dipendente") And Not Is_Admin_User(objData.User_ID) Then
            MsgBox("Non è possibile modificare il contatto di un dipendente dalla rubrica", MsgBoxStyle.Information, "Avviso")
            Set_StatusMess("Impossibile completare la modifica.")
            Exit Sub
        End If
        If SchedaContatto_Frm.ShowDialog(Me) = DialogResult.OK Then
            If objData.Update_Row_Contatti(SchedaContatto_Frm.Contatto_Row) Then
                Dim position As Integer = objData.ContattiBindingSource.Position
                objData.Load_DataSet("CON2")
                objData.ContattiBindingSource.Position = position
                Set_StatusMess("Contatto modificato.")
            Else
                Set_StatusMess("Impossibile completare modifica.")
                objData.Load_DataSet("CON1")
            End If
        End If
        Set_Contatti(ContattiDataGridView)
    End Sub

    Private Sub Elimina_ContattoToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Elimina_ContattoToolStripButton.Click
        Set_StatusMess("Pronto")
        ' The same employee and admin rule blocks deletion, and it is checked before the
        ' confirmation is asked.
        If (ContattiDataGridView.CurrentRow.Cells("Tipo_ContattoColumn").Value = "Dipendente") And Not Is_Admin_User(objData.User_ID) Then
            MsgBox("Non è possibile eliminare il contatto di un dipendente dalla rubrica", MsgBoxStyle.Information, "Avviso")
            Set_StatusMess("Impossibile completare la cancellazione.")
            Exit Sub
        End If
        If MsgBox("Procedere con la cancellazione del Contatto: " & vbCr & ContattiDataGridView.CurrentRow.Cells("Nome_RubricaColumn").Value & "?",
                  MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Richiesta Conferma") = MsgBoxResult.Yes Then
            If objData.Delete_Row_Contatti(objData.Get_Row_Contatti(ContattiDataGridView.CurrentRow.Cells("ID_ContattoColumn").Value)) Then
                Dim position As Integer = objData.ContattiBindingSource.Position
                objData.Load_DataSet("CON2")
                objData.ContattiBindingSource.Position = position
                Set_StatusMess("Contatto eliminato.")
            Else
                Set_StatusMess("Impossibile completare la cancellazione.")
                objData.Load_DataSet("CON1")
            End If
        End If
        Set_Contatti(ContattiDataGridView)
    End Sub

    Private Sub Set_Contatti_Navigator()
        If objData.ContattiBindingSource.Count = 0 Then
            Modifica_ContattoToolStripButton.Enabled = False
            Elimina_ContattoToolStripButton.Enabled = False
        Else
            Modifica_ContattoToolStripButton.Enabled = True
            Elimina_ContattoToolStripButton.Enabled = True
        End If
    End Sub
    Private Sub Salva_ContattoToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Salva_ContattoToolStripButton.Click
        Set_StatusMess("Salvataggio in corso...")
        Validate()
        If objData.Save_Tab_Contatti() Then
            Set_StatusMess("Salvataggio completato.")
        Else
            Set_StatusMess("Impossibile completare il salvataggio.")
            objData.Load_DataSet("CON1")
        End If
        Set_Contatti(ContattiDataGridView)
    End Sub

    Private Sub Aggiorna_ContattoToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aggiorna_ContattoToolStripButton.Click
        Set_StatusMess("Aggiornamento in corso...")
        If objData.Load_DataSet("CON1") Then
            Set_StatusMess("Aggiornamento completato.")
        Else
            Set_StatusMess("Impossibile completare l'aggiornamento.")
        End If
        Set_Contatti(ContattiDataGridView)
    End Sub

    ''' <summary>
    ''' Rebuilds Intestazione_Contatto for every row of Tab_Contatti, not only the rows visible in a
    ''' grid. For "Dipendente" and "Privato" the heading is name plus surname: Nome "A" and Cognome
    ''' "B" give "A B", and a null name gives just "B". An empty name also counts as missing. For
    ''' "Azienda" only the name is used, and any other type gets an empty heading. The navigator is
    ''' refreshed last, so every contact handler ends here.
    ''' </summary>
    Public Sub Set_Contatti(ByRef dg As System.Windows.Forms.DataGridView)
        Dim str As String = String.Empty
        For cnt_row As Integer = 0 To objData.DbBellanorDataSet.Tab_Contatti.Count - 1
            ' str is cleared for each row so a value from the previous contact is never carried
            ' over.
            str = String.Empty
            With CType(objData.DbBellanorDataSet.Tab_Contatti.Rows(cnt_row), DBBellanorDataSet.Tab_ContattiRow)
                Select Case .Tipo_Contatto
                    Case "Dipendente", "Privato"
                        If Not .IsNome_ContattoNull Then str = .Nome_Contatto
                        If Not .IsCognome_ContattoNull Then
                            If String.IsNullOrEmpty(str) Then
                                str = .Cognome_Contatto
                            Else
                                str = str & " " & .Cognome_Contatto
                            End If
                        End If
                    Case "Azienda"
                        If Not .IsNome_ContattoNull Then str = .Nome_Contatto
                End Select
                .Intestazione_Contatto = str
            End With
        Next
        Set_Contatti_Navigator()
    End Sub

    ''' <summary>
    ''' The new attendance dialog gets no row and the logged-in user's code. Before it opens, the
    ''' attendance binding source moves to today's day of month minus one: on the 15th the position
    ''' becomes 14, so the list is expected to hold one row per day in order.
    ''' </summary>
    Private Sub Nuovo_PresenzaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nuovo_PresenzaToolStripButton.Click
        Set_StatusMess("Pronto")
        SchedaPresenza_Frm = New SchedaPresenza_Form
        SchedaPresenza_Frm.Presenza_Row = Nothing
        SchedaPresenza_Frm.Cod_Utente = objData.User_ID
        SchedaPresenza_Frm.objData = objData
        objData.PresenzeBindingSource.Position = Now.Date.Day - 1
        If SchedaPresenza_Frm.ShowDialog(Me) = DialogResult.OK Then
            ' The dialog's row is written with Update_Row_Presenze, not an add. Both attendance
            ' and work tables are then saved. AndAlso skips the work save when the attendance save
            ' fails, and in that case no reload happens.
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
        Set_Presenze(PresenzeDataGridView)
    End Sub

    Private Sub Modifica_PresenzaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Modifica_PresenzaToolStripButton.Click
        Set_StatusMess("Pronto")
        SchedaPresenza_Frm = New SchedaPresenza_Form
        ' The attendance row is found by a two-part key: the user code cell and the date cell of
        ' the current row.
        SchedaPresenza_Frm.Presenza_Row = objData.Get_Row_Presenze(PresenzeDataGridView.CurrentRow.Cells("Cod_Utente_PresenzaColumn").Value, PresenzeDataGridView.CurrentRow.Cells("Data_PresenzaColumn").Value)
        SchedaPresenza_Frm.objData = objData
        If SchedaPresenza_Frm.ShowDialog(Me) = DialogResult.OK Then
            If objData.Update_Row_Presenze(SchedaPresenza_Frm.Presenza_Row) Then
                ' As for a new entry, both tables are saved. The position is kept only when both
                ' saves succeed; otherwise just the status text changes.
                If objData.Save_Tab_Presenze() AndAlso objData.Save_Tab_Lavori() Then
                    Dim position As Integer = objData.PresenzeBindingSource.Position
                    objData.Load_DataSet("PRE2")
                    objData.PresenzeBindingSource.Position = position
                    Set_StatusMess("Cartellino modificato.")
                Else
                    Set_StatusMess("Impossibile completare modifica.")
                End If
            Else
                Set_StatusMess("Impossibile completare modifica.")
                objData.Load_DataSet("PRE1")
            End If
        End If
        ' The attendance list is refreshed through Set_Presenze after every outcome, including a
        ' cancelled dialog.
        Set_Presenze(PresenzeDataGridView)
    End Sub

End Class
