''' <summary>
''' Cubic in 1/xl; at xl = 10, 1.1014 + 12.4 - 24.236 + 26.9778 = 16.2432.
''' </summary>
Module modEQ38P
    Public Function calculateEQ38P(ByVal xl As Double)
        Dim tempdouble As Double
        tempdouble = 1.1014 + 124 / xl - 2423.6 / xl ^ 2 + 26977.8 / xl ^ 3
        Return tempdouble
    End Function
End Module
