Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test gets the program's Italian settings and its own copy of the built database, which
''' My.Settings points at as Impostazioni › Directory does.
''' </summary>
Public MustInherit Class Prova_Base
    Implements IDisposable

    Protected ReadOnly Cartella As String

    Protected Sub New()
        Bellanor.My.MyApplication.Imposta_Cultura()
        Cartella = Path.Combine(Path.GetTempPath(), "bellanor-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(Cartella, "Database"))
        Directory.CreateDirectory(Path.Combine(Cartella, "File"))
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database", "DBBellanor.mdb"), Path.Combine(Cartella, "Database", "DBBellanor.mdb"))
        Bellanor.My.Settings.ApplicationDirectory = Cartella
        Bellanor.My.Settings.DBBellanorConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""" & Cartella & "\Database\DBBellanor.mdb"""
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(Cartella, True)
    End Sub
End Class
