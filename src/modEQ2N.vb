''' <summary>
''' Log10 term plus a linear term in xl; xl = 10 gives 768.07.
''' </summary>
Module modEQ2N
    Public Function calculateEQ2N(ByVal xl As Double)
        Dim tempdouble As Double
        tempdouble = -970.4 + 1202.6 * System.Math.Log10(xl) + 53.587 * xl
        Return tempdouble
    End Function
End Module
