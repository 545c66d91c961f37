''' <summary>
''' Returns the discounted cost of a quantity built from AAmt, lane count, width, length and
''' density, priced at ACsurfacecost.
''' </summary>
Module modAMOverlay
    Public Function calcOverlay(ByVal AAmt As Double, ByVal numoflanes As Double, ByVal lanewidth As Double, ByVal projectlength As Double, ByVal ACsurfacedensity As Double, ByVal ACsurfacecost As Double, ByVal AYR As Double, ByVal discount As Double)
        Dim tempdouble As Double
        ' Only * and / appear, so it evaluates left to right; calcMill repeats this exact term, so
        ' the two agree only while both stay identical.
        tempdouble = AAmt / 12 * numoflanes * lanewidth * 5280 * projectlength * (ACsurfacedensity / 2000) * ACsurfacecost
        tempdouble = tempdouble / ((1 + discount) ^ AYR)
        Return tempdouble
    End Function
End Module
