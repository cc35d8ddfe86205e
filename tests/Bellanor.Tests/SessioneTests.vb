Imports Bellanor

Public Class SessioneTests
    Inherits Programma

    <Fact>
    Public Sub Start_shows_the_login_and_an_administrator_gets_the_administration_menu()
        Dim frm As Main_Form = Avvia()
        Assert.Equal("Amministratore connesso al sistema.", Stato(frm))
        Assert.True(frm.Menu_AmministrazioneToolStripMenuItem.Visible)
        Assert.True(frm.AmministrazioneXpTaskBox.Visible)
    End Sub
End Class
