''' <summary>
''' Combines a base-10 logarithm of xl with a linear term; zero xl gives positive infinity, negative
''' NaN.
''' </summary>
Module modEQ6N
    Public Function calculateEQ6N(ByVal xl As Double)
        Dim tempdouble As Double
        ' At xl=10: 2005.4-1980.9+990.08 gives 1014.58.
        tempdouble = 2005.4 - 1980.9 * System.Math.Log10(xl) + 99.008 * xl
        Return tempdouble
    End Function
End Module
