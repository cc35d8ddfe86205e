Option Strict On
Option Explicit On

Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Bellanor.My.Forms.Main_Form
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateSplashScreen()
            Me.SplashScreen = Global.Bellanor.My.Forms.SplashScreen
        End Sub

        Protected Overrides Function OnInitialize(ByVal commandLineArgs As Global.System.Collections.ObjectModel.ReadOnlyCollection(Of String)) As Boolean
            Imposta_Cultura()
            Return MyBase.OnInitialize(commandLineArgs)
        End Function

        ''' <summary>
        ''' The Italian settings the program was written for: dates as d/m/yyyy and times typed
        ''' and shown as 8.30.
        ''' </summary>
        Friend Shared Sub Imposta_Cultura()
            Dim italiano As New Global.System.Globalization.CultureInfo("it-IT")
            italiano.DateTimeFormat.TimeSeparator = "."
            Global.System.Threading.Thread.CurrentThread.CurrentCulture = italiano
        End Sub
    End Class

End Namespace
