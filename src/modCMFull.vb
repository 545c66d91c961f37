''' <summary>
''' Returns a present-value cost: CAmt times lane area in square yards times fulldepthcost, divided
''' by (1 + discount) raised to CYR; discount 0.04 and CYR 2 give divisor 1.0816.
''' </summary>
Module modCMFull
    Public Function calcFullDepth(ByVal CAmt As Double, ByVal projectlength As Double, ByVal lanewidth As Double, ByVal numoflanes As Double, _
                                  ByVal fulldepthcost As Double, ByVal CYR As Double, ByVal discount As Double)
        Dim tempdouble As Double
        ' 12 ft lanes, 2 lanes and 1 mile give 14080 square yards before CAmt.
        tempdouble = CAmt * ((lanewidth / 3) * numoflanes * 1760 * projectlength) * fulldepthcost
        tempdouble = tempdouble / ((1 + discount) ^ CYR)
        Return tempdouble
    End Function
End Module
