''' <summary>
''' Combines a base-10 logarithm of xl with a quadratic in xl; zero xl gives positive infinity,
''' negative xl NaN.
''' </summary>
Module modEQ5N
    Public Function calculateEQ5N(ByVal xl As Double)
        Dim tempdouble As Double
        ' At xl=10: 3029-2966.8+1336.9-6.32 gives about 1392.8.
        tempdouble = 3029 - 2966.8 * System.Math.Log10(xl) + 133.69 * xl - 0.0632 * xl ^ 2
        Return tempdouble
    End Function
End Module
