''' <summary>
''' Cubic in 1/xl, since ^ binds before /; xl = 10 gives 12.168.
''' </summary>
Module modEQ18P
    Public Function calculateEQ18P(ByVal xl As Double)
        Dim tempdouble As Double
        tempdouble = 0.018 + 72.99 / xl + 323.1 / xl ^ 2 + 1620 / xl ^ 3
        Return tempdouble
    End Function
End Module
