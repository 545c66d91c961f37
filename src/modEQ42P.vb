''' <summary>
''' Cubic in 1/xl, reduced to 95% before it is returned, as in calculateEQ31P.
''' </summary>
Module modEQ42P
    Public Function calculateEQ42P(ByVal xl As Double)
        Dim tempdouble As Double
        tempdouble = 1.847 + 213.68 / xl - 1260.8 / xl ^ 2 + 22989 / xl ^ 3
        ' At xl = 10 the cubic is 33.596, which is returned as 31.9162.
        tempdouble = 0.95 * tempdouble
        Return tempdouble
    End Function
End Module
