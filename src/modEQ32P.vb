''' <summary>
''' Cubic in 1/xl, returned unscaled; xl = 10 gives 26.9102.
''' </summary>
Module modEQ32P
    Public Function calculateEQ32P(ByVal xl As Double)
        Dim tempdouble As Double
        tempdouble = -0.3019 + 128.85 / xl + 1105.8 / xl ^ 2 + 3269.1 / xl ^ 3
        Return tempdouble
    End Function
End Module
