Imports System.IO
Imports Bellanor

Public Class ImpostazioniTests
    Inherits Programma

    <Fact>
    Public Sub Directory_points_the_next_login_at_the_database_of_the_folder_chosen()
        Dim frm As Main_Form = Avvia()
        Dim altra As String = Path.Combine(Cartella, "Altra")
        ' The chosen folder must hold its own copy of the database under the same Database
        ' subfolder.
        Directory.CreateDirectory(Path.Combine(altra, "Database"))
        File.Copy(Path.Combine(Cartella, "Database", "DBBellanor.mdb"), Path.Combine(altra, "Database", "DBBellanor.mdb"))
        ' Preset so the folder dialog returns this path. Yes confirms the change, and Rispondi(Of
        ' Form) closes the dialog with OK.
        frm.FolderBrowserDialog.SelectedPath = altra
        Rispondi_Messaggio(DialogResult.Yes)
        Rispondi(Of Form)(Sub(cartella) cartella.DialogResult = DialogResult.OK)
        frm.DirectoryToolStripMenuItem.PerformClick()

        Assert.Equal("Impostazioni salvate.", Stato(frm))
        Assert.Equal(altra, Bellanor.My.Settings.ApplicationDirectory)
        ' The main tabs are hidden after the change, so a new login is needed.
        Assert.False(frm.GestioneTabControl.Visible)
        ' The next login reads the users of the database in the folder chosen.
        File.Delete(Path.Combine(Cartella, "Database", "DBBellanor.mdb"))
        ' With the first database deleted, this login can succeed only by reading the copy in the
        ' chosen folder.
        Rispondi_Login("admin", "admin")
        frm.LoginToolStripMenuItem.PerformClick()
        Assert.Equal("Amministratore connesso al sistema.", Stato(frm))
    End Sub

    <Fact>
    Public Sub Margini_Stampa_refuses_an_empty_margin_and_Default_restores_the_standard_ones()
        Dim frm As Main_Form = Avvia()
        Dim vuoto As Boolean
        Rispondi(Of ImpostaStampa_Form)(Sub(margini)
                                            margini.SinistroTextBox.Text = ""
                                            margini.OK.PerformClick()
                                            ' With the left margin empty, OK is refused with a
                                            ' message (answered OK below), and the form stays
                                            ' open; this records that.
                                            vuoto = margini.Visible
                                            ' Default refills the margins. The Leave handler is
                                            ' then run by name, as if the field had lost focus,
                                            ' before OK saves.
                                            margini.DefaultButton.PerformClick()
                                            Invoca(margini, "SinistroTextBox_Leave", margini, EventArgs.Empty)
                                            margini.OK.PerformClick()
                                        End Sub)
        Rispondi_Messaggio(DialogResult.OK)
        ' Set to 50 first, so the 20 read later proves the defaults were applied.
        frm.PrintDocument.DefaultPageSettings.Margins.Left = 50
        frm.MarginiStampaToolStripMenuItem.PerformClick()

        Assert.True(vuoto)
        Assert.Contains(Messaggi, Function(t) t.Contains("Margine sinistro non inserito."))
        Assert.Equal("Impostazioni di stampa salvate.", Stato(frm))
        Dim m As Printing.Margins = frm.PrintDocument.DefaultPageSettings.Margins
        ' The defaults in the order Top, Left, Bottom, Right.
        Assert.Equal({20, 20, 40, 20}, {m.Top, m.Left, m.Bottom, m.Right})
    End Sub

    <Fact>
    Public Sub Imposta_stampante_opens_the_print_dialog()
        Dim frm As Main_Form = Avvia()
        ' The printer dialog is answered by setting its DialogResult to OK.
        Rispondi(Of Form)(Sub(stampante) stampante.DialogResult = DialogResult.OK)
        frm.Print_SetupToolStripMenuItem.PerformClick()
        Assert.Equal("Opzioni di stampa impostate.", Stato(frm))
    End Sub

    <Fact>
    Public Sub Visualizza_hides_the_side_menu_and_the_status_bar()
        Dim frm As Main_Form = Avvia()
        frm.MenuLateraleToolStripMenuItem.PerformClick()
        ' Each item toggles its check. The asserts tie the panel and the bar to the check, so they
        ' hold whatever the starting state.
        Assert.Equal(Not frm.MenuLateraleToolStripMenuItem.Checked, frm.Main_BodySplitContainer.Panel1Collapsed)
        frm.BarraDiStatoToolStripMenuItem.PerformClick()
        Assert.Equal(frm.BarraDiStatoToolStripMenuItem.Checked, frm.StatoStatusStrip.Visible)
    End Sub
End Class
