''' <summary>
''' Evaluates a cubic in 1/xl with fixed coefficients, approaching 4.0869 as xl grows; xl of zero
''' yields NaN.
''' </summary>
Module modEQ37P
    Public Function calculateEQ37P(ByVal xl As Double)
        Dim tempdouble As Double
        ' At xl=10: 4.0869+11.73+39.391-19.2327 gives about 35.98.
        tempdouble = 4.0869 + 117.3 / xl + 3939.1 / xl ^ 2 - 19232.7 / xl ^ 3
        Return tempdouble
    End Function
End Module
