''' <summary>
''' Combines a base-10 logarithm of xl with a quadratic in xl; zero xl gives negative infinity,
''' negative xl NaN.
''' </summary>
Module modEQ7N
    Public Function calculateEQ7N(ByVal xl As Double)
        Dim tempdouble As Double
        ' At xl=10: -414.6+1460.2+189.02-12.43 gives about 1222.19.
        tempdouble = -414.6 + 1460.2 * System.Math.Log10(xl) + 18.902 * xl - 0.1243 * xl ^ 2
        Return tempdouble
    End Function
End Module
