' Stand-in for the third-party XpTaskBox control library, which no package registry serves:
' a plain container with a header caption that Expand and Collapse open and close.
' Only the members that Bellanor calls are here.
Imports System.Drawing
Imports System.Windows.Forms

Namespace XpTaskBox

    Public Enum TemiStile
        Granite
        Normal
        Normale
        Office
        Office2003
        TemaStandard
        Windows_Colore_Normale
        XP_Azzurro
    End Enum

    Public Class XpTaskBox
        Inherits Panel

        Private Const AltezzaIntestazione As Integer = 22
        Private _Intestazione As String = String.Empty
        Private AltezzaAperta As Integer

        Public Property Tema As TemiStile = TemiStile.XP_Azzurro

        Public Property Intestazione As String
            Get
                Return _Intestazione
            End Get
            Set(ByVal value As String)
                _Intestazione = value
                Invalidate()
            End Set
        End Property

        Public Sub New()
            Padding = New Padding(0, AltezzaIntestazione, 0, 0)
        End Sub

        Public Sub Expand()
            If AltezzaAperta > 0 Then Height = AltezzaAperta
            AltezzaAperta = 0
            For Each c As Control In Controls
                c.Visible = True
            Next
        End Sub

        Public Sub Collapse()
            If AltezzaAperta = 0 Then AltezzaAperta = Height
            For Each c As Control In Controls
                c.Visible = False
            Next
            Height = AltezzaIntestazione
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim header As New Rectangle(0, 0, Width - 1, AltezzaIntestazione - 1)
            e.Graphics.FillRectangle(SystemBrushes.ActiveCaption, header)
            e.Graphics.DrawRectangle(SystemPens.ControlDark, header)
            TextRenderer.DrawText(e.Graphics, _Intestazione, New Font(Font, FontStyle.Bold), header, SystemColors.ActiveCaptionText, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class

End Namespace
