''' <summary>
''' Uses the same discounting as calcChip, applied to AAmt times crackcost.
''' </summary>
Module modAMCrack
    Public Function calcCrack(ByVal AAmt As Double, ByVal crackcost As Double, ByVal AYR As Double, ByVal discount As Double)
        Dim tempdouble As Double
        tempdouble = AAmt * crackcost
        ' discount is a fraction, so 0.04 over 10 years divides by about 1.48.
        tempdouble = tempdouble / ((1 + discount) ^ AYR)
        Return tempdouble
    End Function
End Module
