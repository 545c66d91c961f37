''' <summary>
''' Returns the fourth root of inputelasticity times inputxh cubed, divided by 11.73 and then by
''' inputk.
''' </summary>
Module modLCalculation
    Public Function calculateL(ByVal inputxh As Double, ByVal inputelasticity As Double, ByVal inputk As Double)
        Dim tempdouble As Double
        tempdouble = inputelasticity * (inputxh ^ 3) / 11.73 / inputk
        ' For example, xh 10, elasticity 11.73 and k 1 give 1000, whose fourth root is about
        ' 5.623; a negative base yields NaN.
        tempdouble = tempdouble ^ 0.25
        Return tempdouble
    End Function
End Module
