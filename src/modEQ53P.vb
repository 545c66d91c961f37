''' <summary>
''' Evaluates a cubic in 1/xl with fixed coefficients, approaching 1.7423 as xl grows; xl of zero
''' yields NaN.
''' </summary>
Module modEQ53P
    Public Function calculateEQ53P(ByVal xl As Double)
        Dim tempdouble As Double
        ' At xl=10: 1.7423+18.64-13.939+20.789 gives about 27.23.
        tempdouble = 1.7423 + 186.4 / xl - 1393.9 / xl ^ 2 + 20789 / xl ^ 3
        Return tempdouble
    End Function
End Module
