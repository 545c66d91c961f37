''' <summary>
''' Combines a base-10 logarithm of xl with a linear term; zero xl gives negative infinity.
''' </summary>
Module modEQ3N
    Public Function calculateEQ3N(ByVal xl As Double)
        Dim tempdouble As Double
        ' At xl=100: -88.54+268+83 gives 262.46.
        tempdouble = -88.54 + 134 * System.Math.Log10(xl) + 0.83 * xl
        Return tempdouble
    End Function
End Module
