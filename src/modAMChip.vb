''' <summary>
''' Returns AAmt times chipcost, discounted to present value over AYR years at rate discount.
''' </summary>
Module modAMChip
    Public Function calcChip(ByVal AAmt As Double, ByVal chipcost As Double, ByVal AYR As Double, ByVal discount As Double)
        Dim tempdouble As Double
        tempdouble = AAmt * chipcost
        ' For example, 200 at 0.05 over 2 years gives 200/1.1025, about 181.41.
        tempdouble = tempdouble / ((1 + discount) ^ AYR)
        Return tempdouble
    End Function
End Module
