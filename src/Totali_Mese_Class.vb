''' <summary>
''' Holds one month's totals: four durations starting at TimeSpan.Zero and two day counts starting
''' at 0.
''' </summary>
Public Class Totali_Mese_Class
    Public Tot_Tempo As TimeSpan = TimeSpan.Zero
    Public Straord_Ord As TimeSpan = TimeSpan.Zero
    Public Straord_Fes As TimeSpan = TimeSpan.Zero
    Public permessi As TimeSpan = TimeSpan.Zero
    Public Giorni_Mal As Integer
    Public Giorni_Fer As Integer
End Class
