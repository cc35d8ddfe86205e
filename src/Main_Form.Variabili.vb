' Declares the main form's private state fields, builds its designer controls in the constructor,
' and releases its component container when the form is disposed.
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

#Region "Dichiarazione Variabili"
    Private Scheda As String = String.Empty
    Private Scheda_Stampa As String = String.Empty
    Private ReportStampa_Analitico As Boolean = True
    ''' <summary>
    ''' LineLimit makes text drawn with this format lay out only whole lines that fit the rectangle,
    ''' so a partially fitting last line is left out.
    ''' </summary>
    Private Fmt As StringFormat = New StringFormat(StringFormatFlags.LineLimit)
    Private View_Lavori As New DataView
    Private View_Utenti As New DataView
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Connessioni"
#End Region

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call, not during
        ' finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
