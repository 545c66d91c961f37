''' <summary>
''' Evaluates a cubic in 1/xl that tends to 1.47 for large xl; xl of zero yields NaN.
''' </summary>
Module modEQ27P
    Public Function calculateEQ27P(ByVal xl As Double)
        Dim tempdouble As Double
        ' At xl=20: 1.47+5.11-2.68+1.81 gives about 5.71.
        tempdouble = 1.47 + 102.2 / xl - 1072 / xl ^ 2 + 14451 / xl ^ 3
        Return tempdouble
    End Function
End Module
