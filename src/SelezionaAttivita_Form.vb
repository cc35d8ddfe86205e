' Lets the user browse, filter and maintain the activity list and pick one activity, whose ID is
' left in Cod_Attivita. On load it creates one Data_Class and one Filtro_Class, sets the default
' filters, loads the data and binds the grid and navigator to the shared AttivitaBindingSource.
' Each filter control stores its criterion in Filtro under the "ATT" key and then calls Set_Filtro
' on that binding source. Add and edit go through a SchedaAttivita_Form dialog, and delete through
' a confirmation box; each then calls a Data_Class method, reloads the data and repositions the
' current row. Every handler that can change the visible row count ends by calling
' Set_Attivita_Navigator to enable or disable the record buttons.
Imports Bellanor.VBNetUtility

Public Class SelezionaAttivita_Form

#Region "Variabili"

    ''' <summary>
    ''' Single data object shared by this form and, through objData, by each activity dialog it
    ''' opens; it is created in Load, so most handlers depend on Load having run.
    ''' </summary>
    Private objdata As Data_Class
    Private Filtro As Filtro_Class
    ''' <summary>
    ''' Key passed to every Filtro call, so the criteria set on this form are stored and applied for
    ''' the activity list.
    ''' </summary>
    Dim Scheda As String = "ATT"
    ''' <summary>
    ''' Declared WithEvents, so assigning it in Load wires Current_BS_Changed to its CurrentChanged
    ''' event.
    ''' </summary>
    Friend WithEvents Current_BS As BindingSource

#End Region

#Region "Variabili Pubbliche"

    ''' <summary>
    ''' Filled only by OK_Click from the ID column of the selected grid row; it stays 0 if OK is
    ''' never clicked.
    ''' </summary>
    Public Cod_Attivita As Integer       'Memorizza l'id dellì'attività corrente

#End Region

#Region "Form Generico"

    Friend SchedaAttivita_Frm As Bellanor.SchedaAttivita_Form

    ''' <summary>
    ''' Binds the grid and its navigator to the activity binding source and makes the area column
    ''' show Sigla_Area for each stored ID_Area by looking it up in Tab_Aree. On any exception it
    ''' shows the message and returns False; Load ignores the return value.
    ''' </summary>
    Private Function Imposta_Attivita() As Boolean
        Try
            Cod_Area_AttivitaColumn.ValueMember = "ID_Area"
            Cod_Area_AttivitaColumn.DisplayMember = "Sigla_Area"
            Cod_Area_AttivitaColumn.DataSource = objdata.DbBellanorDataSet.Tab_Aree

            Me.AttivitaDataGridView.DataSource = objdata.AttivitaBindingSource
            Me.AttivitaBindingNavigator.BindingSource = objdata.AttivitaBindingSource

            Return True
        Catch ex As Exception
            Show_MessageBox("EXC", "Data_Class.vb", "Load_Dataset", ex)
            Return False
        End Try
    End Function

    Private Sub SelezionaAttivita_Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Both objects are created before the defaults below because setting those controls can
        ' raise their change handlers, which call into Filtro and objdata.
        objdata = New Data_Class
        Filtro = New Filtro_Class

        'Imposto i Filtri predefiniti
        Tutte_AttivitaRadioButton.Checked = True
        Filtro_AnnoNumericUpDown.Value = Now.Year
        Filtro_MeseComboBox.SelectedIndex = 0
        Tutto_CalendarioCheckBox.Checked = True
        Area_AttivitaCheckBox.Checked = True

        'Carico i dati
        objdata.Load_DataSet("")
        ' Assigning the WithEvents field here hooks CurrentChanged; the label and OK state for the
        ' initial row are set by hand below rather than left to that event.
        Current_BS = objdata.AttivitaBindingSource
        Call Imposta_Attivita()
        Call Set_Attivita_Navigator()

        ' With no rows there is no current record, so OK is disabled to stop a selection from an
        ' empty grid.
        If Current_BS.Count > 0 Then
            Dim drv As DataRowView = Current_BS.Current
            Titolo_SchedaLabel.Text = "Attività corrente: " & drv("Nome_Attivita")
            OK.Enabled = True
        Else
            Titolo_SchedaLabel.Text = "Attività corrente: nessuna"
            OK.Enabled = False
        End If

    End Sub

#End Region

#Region "Main"

    ''' <summary>
    ''' Keeps the title label and the OK button in step with the row under the cursor, using the
    ''' same rule as Load.
    ''' </summary>
    Private Sub Current_BS_Changed(sender As Object, e As System.EventArgs) Handles Current_BS.CurrentChanged

        If Current_BS.Count > 0 Then
            Dim drv As DataRowView = Current_BS.Current
            Titolo_SchedaLabel.Text = "Attività corrente: " & drv("Nome_Attivita")
            OK.Enabled = True
        Else
            Titolo_SchedaLabel.Text = "Attività corrente: nessuna"
            OK.Enabled = False
        End If

    End Sub

#End Region

#Region "Attivita Record"

    Private Sub Nuovo_AttivitaToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles Nuovo_AttivitaToolStripButton.Click

        Set_StatusMess("Pronto")

        SchedaAttivita_Frm = New SchedaAttivita_Form

        ' Nothing tells the dialog to build a new row; after OK the dialog's Attivita_Row holds
        ' the row to add.
        SchedaAttivita_Frm.Attivita_Row = Nothing
        SchedaAttivita_Frm.objData = objdata
        If SchedaAttivita_Frm.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then

            If objdata.Add_Row_Attivita(SchedaAttivita_Frm.Attivita_Row) = True Then

                objdata.Load_DataSet("ATT2")
                ' Moves to the last row so the cursor lands on the end of the reloaded list.
                objdata.AttivitaBindingSource.MoveLast()

                Set_StatusMess("Nuova attività inserita.")

            Else
                Set_StatusMess("Impossibile completare inserimento.")
                objdata.Load_DataSet("ATT1")
            End If

        End If

        Call Set_Attivita_Navigator()

    End Sub

    Private Sub Modifica_AttivitaToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles Modifica_AttivitaToolStripButton.Click

        Set_StatusMess("Pronto")

        SchedaAttivita_Frm = New SchedaAttivita_Form

        ' The first cell of the current row is used as the key to fetch the row to edit;
        ' CurrentRow exists here only because Set_Attivita_Navigator disables this button when the
        ' list is empty.
        SchedaAttivita_Frm.Attivita_Row = objdata.Get_Row_Attivita(AttivitaDataGridView.CurrentRow.Cells(0).Value)
        SchedaAttivita_Frm.objData = objdata
        If SchedaAttivita_Frm.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then

            If objdata.Update_Row_Attivita(SchedaAttivita_Frm.Attivita_Row) = True Then

                Dim Riga As Integer
                ' The position is saved before the reload and written back after, so the cursor
                ' stays at the same index; for example, editing the row at position 3 leaves
                ' position 3 current after Load_DataSet.
                Riga = objdata.AttivitaBindingSource.Position

                objdata.Load_DataSet("ATT2")
                objdata.AttivitaBindingSource.Position = Riga

                Set_StatusMess("Attività modificata.")

            Else
                Set_StatusMess("Impossibile completare modifica.")
                objdata.Load_DataSet("ATT1")
            End If

        End If

        Call Set_Attivita_Navigator()

    End Sub

    Private Sub Elimina_AttivitaToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles Elimina_AttivitaToolStripButton.Click

        Set_StatusMess("Pronto")

        ' Chr(13) puts the activity name on its own line in the confirmation box.
        If MsgBox("Procedere con la cancellazione dell' attività: " & Chr(13) & AttivitaDataGridView.CurrentRow.Cells("Nome_AttivitaColumn").Value & "?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Richiesta Conferma") = MsgBoxResult.Yes Then

            If objdata.Delete_Row_Attivita(objdata.Get_Row_Attivita(AttivitaDataGridView.CurrentRow.Cells(0).Value)) = True Then

                Dim Riga As Integer
                Riga = objdata.AttivitaBindingSource.Position

                objdata.Load_DataSet("ATT2")

                ' Moves to the index before the deleted row; for example, deleting at position 5
                ' makes position 4 current after the reload.
                objdata.AttivitaBindingSource.Position = Riga - 1

                Set_StatusMess("Attività eliminata.")

            Else
                Set_StatusMess("Impossibile completare la cancellazione.")
                objdata.Load_DataSet("ATT1")
            End If

        End If

        Call Set_Attivita_Navigator()

    End Sub

    ''' <summary>
    ''' Enables edit, delete, print and print preview only when the binding source holds at least
    ''' one row. It runs after every change to data or filter, since a filter can leave no visible
    ''' rows.
    ''' </summary>
    Private Sub Set_Attivita_Navigator()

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

    Private Sub Salva_AttivitaToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles Salva_AttivitaToolStripButton.Click

        Set_StatusMess("Salvataggio in corso...")

        ' Validate commits any value still being edited in the grid to the binding source before
        ' the table is saved.
        Me.Validate()
        If objdata.Save_Tab_Attivita Then
            Set_StatusMess("Salvataggio completato.")
        Else
            Set_StatusMess("Impossibile completare il salvataggio.")
            objdata.Load_DataSet("ATT1")
        End If

        Call Set_Attivita_Navigator()

    End Sub

    Private Sub Aggiorna_AttivitaToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles Aggiorna_AttivitaToolStripButton.Click

        Set_StatusMess("Aggiornamento in corso...")

        If objdata.Load_DataSet("ATT1") = True Then
            Set_StatusMess("Aggiornamento completato.")
        Else
            Set_StatusMess("Impossibile completare l'aggiornamento.")
        End If

        Call Set_Attivita_Navigator()

    End Sub

#End Region

#Region "Attivita Ricerca"

    ''' <summary>
    ''' Each keystroke stores the new search key under Scheda and calls Set_Filtro again, so the
    ''' list is refiltered as the user types.
    ''' </summary>
    Private Sub RicercaTextBox_TextChanged(sender As Object, e As System.EventArgs) Handles RicercaTextBox.TextChanged

        Filtro.Set_Chiave_Ricerca(Scheda, RicercaTextBox.Text)
        Filtro.Set_Filtro(Scheda, objdata.AttivitaBindingSource)

        Call Set_Attivita_Navigator()

    End Sub

#End Region

#Region "Attivita Filtri"

    ''' <summary>
    ''' Each of the four radio handlers acts only when its button becomes checked, so the button
    ''' being unchecked does not overwrite the type; the "all" button passes an empty type.
    ''' </summary>
    Private Sub Tutte_AttivitaRadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Tutte_AttivitaRadioButton.CheckedChanged

        If Tutte_AttivitaRadioButton.Checked = True Then

            Filtro.Set_Tipo(Scheda, "")
            Filtro.Set_Filtro(Scheda, objdata.AttivitaBindingSource)

            Call Set_Attivita_Navigator()

        End If

    End Sub

    Private Sub InCorso_AttivitaRadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles InCorso_AttivitaRadioButton.CheckedChanged

        If InCorso_AttivitaRadioButton.Checked = True Then

            Filtro.Set_Tipo(Scheda, "In Corso")
            Filtro.Set_Filtro(Scheda, objdata.AttivitaBindingSource)

            Call Set_Attivita_Navigator()

        End If

    End Sub

    Private Sub Sospese_AttivitaRadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Sospese_AttivitaRadioButton.CheckedChanged

        If Sospese_AttivitaRadioButton.Checked = True Then

            Filtro.Set_Tipo(Scheda, "Sospese")
            Filtro.Set_Filtro(Scheda, objdata.AttivitaBindingSource)

            Call Set_Attivita_Navigator()

        End If

    End Sub

    Private Sub Chiuse_AttivitaRadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Chiuse_AttivitaRadioButton.CheckedChanged

        If Chiuse_AttivitaRadioButton.Checked = True Then

            Filtro.Set_Tipo(Scheda, "Chiuse")
            Filtro.Set_Filtro(Scheda, objdata.AttivitaBindingSource)

            Call Set_Attivita_Navigator()

        End If

    End Sub

    Private Sub Filtro_MeseComboBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Filtro_MeseComboBox.SelectedIndexChanged

        ' Guards against the event firing while Filtro is still Nothing, before Load has created
        ' it.
        If Not IsNothing(Filtro) Then
            Filtro.Set_Mese(Scheda, Filtro_MeseComboBox.SelectedIndex)
            Filtro.Set_Filtro(Scheda, objdata.AttivitaBindingSource)

            Call Set_Attivita_Navigator()
        End If

    End Sub

    Private Sub Filtro_AnnoNumericUpDown_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Filtro_AnnoNumericUpDown.ValueChanged

        If Not IsNothing(Filtro) Then

            Filtro.Set_Anno(Scheda, Filtro_AnnoNumericUpDown.Value)
            Filtro.Set_Filtro(Scheda, objdata.AttivitaBindingSource)

            Call Set_Attivita_Navigator()
        End If

    End Sub

    Private Sub Tutto_CalendarioCheckBox_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Tutto_CalendarioCheckBox.CheckedChanged

        ' When checked, year and month are both set to 0, the date controls are hidden and the
        ' task box shrinks to 75. When cleared, the criteria are read again from the controls,
        ' which kept their values while hidden, and the box grows to 170.
        If Tutto_CalendarioCheckBox.Checked = True Then

            Filtro.Set_Anno(Scheda, 0)
            Filtro.Set_Mese(Scheda, 0)

            Filtro_MeseComboBox.Visible = False
            Filtro_MeseLabel.Visible = False
            Filtro_AnnoNumericUpDown.Visible = False
            Filtro_AnnoLabel.Visible = False

            CalendarioTemporaleXpTaskBox.Height = 75

        Else

            Filtro.Set_Anno(Scheda, Filtro_AnnoNumericUpDown.Value)
            Filtro.Set_Mese(Scheda, Filtro_MeseComboBox.SelectedIndex)

            Filtro_MeseComboBox.Visible = True
            Filtro_MeseLabel.Visible = True
            Filtro_AnnoNumericUpDown.Visible = True
            Filtro_AnnoLabel.Visible = True

            CalendarioTemporaleXpTaskBox.Height = 170

        End If

        Filtro.Set_Filtro(Scheda, objdata.AttivitaBindingSource)

        Call Set_Attivita_Navigator()

    End Sub

    Private Sub Area_AttivitaCheckBox_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Area_AttivitaCheckBox.CheckedChanged

        ' Follows the same pattern for the area: 0 when the box is checked, otherwise the
        ' SelectedValue of the area combo, with the panel height switched between 75 and 170.
        If Area_AttivitaCheckBox.Checked = True Then

            Filtro.Set_Cod_Area(Scheda, 0)

            Cliente_AttivitaComboBox.Visible = False
            Cliente_AttivitaLabel.Visible = False
            Area_AttivitaComboBox.Visible = False
            Area_AttivitaLabel.Visible = False

            AreaSviluppoXpTaskBox.Height = 75

        Else

            Filtro.Set_Cod_Area(Scheda, Area_AttivitaComboBox.SelectedValue)

            Cliente_AttivitaComboBox.Visible = True
            Cliente_AttivitaLabel.Visible = True
            Area_AttivitaComboBox.Visible = True
            Area_AttivitaLabel.Visible = True

            AreaSviluppoXpTaskBox.Height = 170

        End If

        Filtro.Set_Filtro(Scheda, objdata.AttivitaBindingSource)

        Call Set_Attivita_Navigator()

    End Sub

    Private Sub OK_Click(sender As System.Object, e As System.EventArgs) Handles OK.Click
        ' Reads the ID from the named column of the current grid row into the public field for the
        ' caller.
        Cod_Attivita = AttivitaDataGridView.CurrentRow.Cells("ID_AttivitaColumn").Value
    End Sub

#End Region

End Class
