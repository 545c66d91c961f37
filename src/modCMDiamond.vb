''' <summary>
''' Returns CAmt times a lane quantity times Diamondcost, discounted over CYR years.
''' </summary>
Module modCMDiamond
    Public Function calcDiamond(ByVal CAmt As Double, ByVal projectlength As Double, ByVal lanewidth As Double, ByVal numoflanes As Double, ByVal Diamondcost As Double, ByVal CYR As Double, ByVal discount As Double)
        Dim tempdouble As Double
        ' The lane quantity (lanewidth/3)*lanes*1760*length matches calcMill's; width 12, 2 lanes
        ' and length 1 give 14080.
        tempdouble = CAmt * ((lanewidth / 3) * numoflanes * 1760 * projectlength) * Diamondcost
        tempdouble = tempdouble / ((1 + discount) ^ CYR)
        Return tempdouble
    End Function
End Module
