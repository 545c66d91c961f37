''' <summary>
''' Returns AAmt times sealcost discounted over AYR years, the same form as calcChip and calcCrack.
''' </summary>
Module modAMSeal
    Public Function calcseal(ByVal AAmt As Double, ByVal sealcost As Double, ByVal AYR As Double, ByVal discount As Double)
        Dim tempdouble As Double
        tempdouble = AAmt * sealcost
        ' A discount of 0 makes the divisor 1, so the undiscounted cost is returned.
        tempdouble = tempdouble / ((1 + discount) ^ AYR)
        Return tempdouble
    End Function
End Module
