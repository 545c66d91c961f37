''' <summary>
''' Adds an overlay material cost and a milling cost for the same lanes, then discounts the total
''' over AYR years.
''' </summary>
Module modAMMill
    Public Function calcMill(ByVal AAmt As Double, ByVal numoflanes As Double, ByVal lanewidth As Double, ByVal projectlength As Double, ByVal ACsurfacedensity As Double, ByVal ACsurfacecost As Double, ByVal millcost As Double, ByVal AYR As Double, ByVal discount As Double)
        Dim tempdouble As Double
        ' This is the same expression as calcOverlay's; AAmt 1.5, 2 lanes, width 12, length 1,
        ' density 110 and cost 60 give 52272.
        tempdouble = AAmt / 12 * numoflanes * lanewidth * 5280 * projectlength * (ACsurfacedensity / 2000) * ACsurfacecost
        ' For the milling term, width 12, 2 lanes, length 1 and millcost 2 add 4*2*1760*2 = 28160.
        tempdouble = tempdouble + millcost * (lanewidth / 3) * numoflanes * 1760 * projectlength
        tempdouble = tempdouble / ((1 + discount) ^ AYR)
        Return tempdouble
    End Function
End Module
