''' <summary>
''' Evaluates a cubic in 1/xl with fixed coefficients, tending to 0.5874 as xl grows; xl of zero
''' yields NaN.
''' </summary>
Module modEQ17P
    Public Function calculateEQ17P(ByVal xl As Double)
        Dim tempdouble As Double
        ' At xl=10: 0.5874+6.5108+11.309-5.2458 gives about 13.16.
        tempdouble = 0.5874 + 65.108 / xl + 1130.9 / xl ^ 2 - 5245.8 / xl ^ 3
        Return tempdouble
    End Function
End Module
