''' <summary>
''' Returns CAmt times a two-part quantity times resealcost, discounted over CYR years.
''' </summary>
Module modCMReseal
    Public Function calcReseal(ByVal CAmt As Double, ByVal projectlength As Double, ByVal lanewidth As Double, ByVal numoflanes As Double, _
                                  ByVal tempnumoflanes As Double, ByVal resealcost As Double, ByVal CYR As Double, ByVal discount As Double)
        Dim tempdouble As Double
        ' The first term scales with width and numoflanes, the second only with tempnumoflanes;
        ' length 1, width 12, 2 lanes and tempnumoflanes 3 give 8448 + 15840 = 24288.
        tempdouble = CAmt * ((5280 * (projectlength / 15) * lanewidth * numoflanes) + (tempnumoflanes * 5280 * projectlength)) * resealcost
        tempdouble = tempdouble / ((1 + discount) ^ CYR)
        Return tempdouble
    End Function
End Module
