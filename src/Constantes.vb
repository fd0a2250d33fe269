Public Module Constantes
    Public Const factorLibrasKg As Double = 0.45359237

    Private ReadOnly frecuenciasIso() As Double = {20, 25, 31.5, 40, 50, 63, 80, 100, 125, 160, 200, 250, 315, 400, 500, 630,
        800, 1000, 1250, 1600, 2000, 2500, 3150, 4000, 5000, 6300, 8000, 10000, 12500, 16000, 20000}

    ''' <summary>
    ''' The 1-based index of hz among the 31 ISO third-octave bands, 20 Hz to 20 kHz.
    ''' </summary>
    Public Function get_numero_de_frecuencia_iso(hz As Double) As Integer
        Return Array.IndexOf(frecuenciasIso, hz) + 1
    End Function
End Module
