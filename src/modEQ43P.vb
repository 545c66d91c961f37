''' <summary>
''' Evaluates a cubic in 1/xl with fixed coefficients, approaching 1.258 for large xl; xl of zero
''' yields NaN.
''' </summary>
Module modEQ43P
    Public Function calculateEQ43P(ByVal xl As Double)
        Dim tempdouble As Double
        ' At xl=10: 1.258+9.7491+14.841-0.18 gives about 25.67.
        tempdouble = 1.258 + 97.491 / xl + 1484.1 / xl ^ 2 - 180 / xl ^ 3
        Return tempdouble
    End Function
End Module
