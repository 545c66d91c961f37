''' <summary>
''' Same cubic-in-1/xl form as calculateEQ38P, left unscaled; xl = 10 gives 27.2323.
''' </summary>
Module modEQ54P
    Public Function calculateEQ54P(ByVal xl As Double)
        Dim tempdouble As Double
        tempdouble = 1.7423 + 186.4 / xl - 1393.9 / xl ^ 2 + 20789 / xl ^ 3
        Return tempdouble
    End Function
End Module
