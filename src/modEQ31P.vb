''' <summary>
''' Cubic in 1/xl whose value is then scaled to 95%, the same final step as calculateEQ42P.
''' </summary>
Module modEQ31P
    Public Function calculateEQ31P(ByVal xl As Double)
        Dim tempdouble As Double
        tempdouble = 1.571 + 46.127 / xl + 4372.7 / xl ^ 2 - 22886 / xl ^ 3
        tempdouble = 0.95 * tempdouble
        Return tempdouble
    End Function
End Module
