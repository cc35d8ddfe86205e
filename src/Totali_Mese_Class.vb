''' <summary>
''' Holds one month's totals: four time spans, which start at zero, and two day counts.
''' </summary>
Public Class Totali_Mese_Class
    Public Tot_Tempo As TimeSpan = Now.Subtract(Now)
    Public Straord_Ord As TimeSpan = Now.Subtract(Now)
    Public Straord_Fes As TimeSpan = Now.Subtract(Now)
    Public permessi As TimeSpan = Now.Subtract(Now)
    Public Giorni_Mal As Integer
    Public Giorni_Fer As Integer
End Class
