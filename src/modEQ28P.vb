''' <summary>
''' Evaluates a cubic in 1/xl with fixed coefficients, approaching 0.0345 as xl grows; xl of zero
''' yields NaN.
''' </summary>
Module modEQ28P
    Public Function calculateEQ28P(ByVal xl As Double)
        Dim tempdouble As Double
        ' At xl=10: 0.0345+14.625-23.856+23.848 gives about 14.65.
        tempdouble = 0.0345 + 146.25 / xl - 2385.6 / xl ^ 2 + 23848 / xl ^ 3
        Return tempdouble
    End Function
End Module
