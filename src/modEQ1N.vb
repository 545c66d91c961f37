''' <summary>
''' Log10 term plus a quadratic in xl; xl = 10 gives 1189.6, and xl ≤ 0 makes Log10 return NaN or
''' -Infinity.
''' </summary>
Module modEQ1N
    Public Function calculateEQ1N(ByVal xl As Double)
        Dim tempdouble As Double
        tempdouble = -1600 + 2525 * System.Math.Log10(xl) + 24.42 * xl + 0.204 * xl ^ 2
        Return tempdouble
    End Function
End Module
