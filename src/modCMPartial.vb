''' <summary>
''' Has the same form as calcDiamond, priced with partialdepthcost instead.
''' </summary>
Module modCMPartial
    ''' <summary>
    ''' Parameters run length, width, lanes, unlike calcMill's lanes, width, length, so positional
    ''' callers must follow this order.
    ''' </summary>
    Public Function calcPartialDepth(ByVal CAmt As Double, ByVal projectlength As Double, ByVal lanewidth As Double, ByVal numoflanes As Double, _
                                  ByVal partialdepthcost As Double, ByVal CYR As Double, ByVal discount As Double)
        Dim tempdouble As Double
        tempdouble = CAmt * ((lanewidth / 3) * numoflanes * 1760 * projectlength) * partialdepthcost
        ' With CYR 0 the divisor is 1 whatever the discount.
        tempdouble = tempdouble / ((1 + discount) ^ CYR)
        Return tempdouble
    End Function
End Module
