''' <summary>
''' Checks the module-level calculations directly, with no screen: present-value life-cycle costs,
''' fitted design equations at sample inputs, the inverse standard normal, and the expected load
''' repetitions per axle-load group. Each expected value is compared to a fixed number of decimal
''' places.
''' </summary>
Public Class ModuleTests

    <Fact>
    Public Sub LifeCycleCostsArePresentValues()
        ' 100 x 10 = 1000 discounted at 4% over 5 years: 1000 / 1.04^5.
        Assert.Equal(821.93, CDbl(calcChip(100, 10, 5, 0.04)), 2)
        ' Year 0 is not discounted.
        Assert.Equal(1000.0, CDbl(calcCrack(2000, 0.5, 0, 0.04)), 6)
        ' 50 x 20 = 1000 in year 3 at 4%: 1000 / 1.04^3 = 888.9964.
        Assert.Equal(888.9964, CDbl(calcseal(50, 20, 3, 0.04)), 4)
        ' 2 in over 2 lanes of 12 ft for 1 mile at 110 lb and $40 a ton: 2/12 x 24 x 5280 x 0.055 x 40 = 46464.
        Assert.Equal(46464.0, CDbl(calcOverlay(2, 2, 12, 1, 110, 40, 0, 0.04)), 6)
        ' The same overlay in year 5: 46464 / 1.04^5 = 38190.02.
        Assert.Equal(38190.02, CDbl(calcOverlay(2, 2, 12, 1, 110, 40, 5, 0.04)), 2)
        ' The same overlay plus milling 14080 square yards at $1.50: 46464 + 21120.
        Assert.Equal(67584.0, CDbl(calcMill(2, 2, 12, 1, 110, 40, 1.5, 0, 0.04)), 6)
        ' Overlay and milling in year 5: 67584 / 1.04^5 = 55549.12.
        Assert.Equal(55549.12, CDbl(calcMill(2, 2, 12, 1, 110, 40, 1.5, 5, 0.04)), 2)
        ' 12 ft lanes, 2 lanes and 1 mile are 14080 square yards.
        Assert.Equal(42240.0, CDbl(calcDiamond(1, 1, 12, 2, 3, 0, 0.04)), 6)
        ' 5% of 14080 square yards is 704; at $50 that is 35200, and over 10 years 35200 / 1.04^10
        ' = 23779.86.
        Assert.Equal(23779.86, CDbl(calcFullDepth(0.05, 1, 12, 2, 50, 10, 0.04)), 2)
        ' 10% of 14080 square yards is 1408; at $30 that is 42240, and over 2 years 42240 / 1.0816
        ' = 39053.25.
        Assert.Equal(39053.25, CDbl(calcPartialDepth(0.1, 1, 12, 2, 30, 2, 0.04)), 2)
        ' Transverse joints every 15 ft across 24 ft (8448 ft) and 3 longitudinal joints (15840 ft) at $1.25.
        Assert.Equal(30360.0, CDbl(calcReseal(1, 1, 12, 2, 3, 1.25, 0, 0.04)), 6)
    End Sub

    <Fact>
    Public Sub FittedEquationsGiveTheirWorkedValues()
        ' Each fitted equation is pinned at one sample input, so any change to its coefficients
        ' shows up here.
        Assert.Equal(13.1614, CDbl(calculateEQ17P(10)), 4)
        Assert.Equal(12.168, CDbl(calculateEQ18P(10)), 4)
        Assert.Equal(1189.6, CDbl(calculateEQ1N(10)), 4)
        Assert.Equal(5.706375, CDbl(calculateEQ27P(20)), 6)
        Assert.Equal(14.6515, CDbl(calculateEQ28P(10)), 4)
        Assert.Equal(768.07, CDbl(calculateEQ2N(10)), 4)
        Assert.Equal(25.673465, CDbl(calculateEQ31P(10)), 6)
        Assert.Equal(26.9102, CDbl(calculateEQ32P(10)), 4)
        Assert.Equal(35.9752, CDbl(calculateEQ37P(10)), 4)
        Assert.Equal(16.2432, CDbl(calculateEQ38P(10)), 4)
        Assert.Equal(262.46, CDbl(calculateEQ3N(100)), 4)
        Assert.Equal(31.9162, CDbl(calculateEQ42P(10)), 4)
        Assert.Equal(25.6681, CDbl(calculateEQ43P(10)), 4)
        Assert.Equal(27.2323, CDbl(calculateEQ53P(10)), 4)
        Assert.Equal(27.2323, CDbl(calculateEQ54P(10)), 4)
        Assert.Equal(1392.78, CDbl(calculateEQ5N(10)), 4)
        Assert.Equal(1014.58, CDbl(calculateEQ6N(10)), 4)
        Assert.Equal(1222.19, CDbl(calculateEQ7N(10)), 4)
        ' (4000000 x 10^3 / 11.73 / 200) ^ 0.25.
        Assert.Equal(36.1354, CDbl(calculateL(10, 4000000, 200)), 4)
    End Sub

    <Fact>
    Public Sub InverseNormalCoversItsThreeRegionsAndRejectsOutOfRange()
        ' The median 0.5 maps to zero. Symmetric probabilities give opposite values: ±1.644854 for
        ' 5% tails and ±2.326348 for 1% tails.
        Assert.Equal(0.0, CDbl(CalculateNrmSInv(0.5)), 9)
        Assert.Equal(1.644854, CDbl(CalculateNrmSInv(0.95)), 5)
        Assert.Equal(-1.644854, CDbl(CalculateNrmSInv(0.05)), 5)
        Assert.Equal(-2.326348, CDbl(CalculateNrmSInv(0.01)), 5)
        Assert.Equal(2.326348, CDbl(CalculateNrmSInv(0.99)), 5)
        ' Probabilities outside 0 to 1 must raise an exception; ThrowsAny accepts any exception
        ' type.
        Assert.ThrowsAny(Of Exception)(Function() CalculateNrmSInv(1.5))
        Assert.ThrowsAny(Of Exception)(Function() CalculateNrmSInv(-0.1))
    End Sub

    <Fact>
    Public Sub ExpectedRepetitionsPerLoadGroupByTrafficCategory()
        ' ADTT 100 over 20 years is 730000 trucks; half of factor x 730000 / 1000.
        Dim reps = calculateREPS(1, 100, 20)
        ' Single axles, category 1, first group: 0.96 x 730000 / 1000 / 2 = 350.4.
        Assert.Equal(350.4, CDbl(reps(0)), 6)
        Assert.Equal(618058.15, CDbl(reps(9)), 6)
        Assert.Equal(25.55, CDbl(calculateREPS(2, 100, 20)(0)), 6)
        Assert.Equal(164.25, CDbl(calculateREPS(3, 100, 20)(0)), 6)
        Assert.Equal(20830.55, CDbl(calculateREPS(4, 100, 20)(9)), 6)
        ' Tandem axles, category 2, group 7: 45 x 730000 / 2000 = 16425.
        Assert.Equal(16425.0, CDbl(calculateREPT(2, 100, 20)(6)), 6)
        Assert.Equal(0.0, CDbl(calculateREPT(1, 100, 20)(9)), 6)
        Assert.Equal(434.35, CDbl(calculateREPT(3, 100, 20)(0)), 6)
        Assert.Equal(25973.4, CDbl(calculateREPT(4, 100, 20)(9)), 6)
        ' Single-axle category 5 and tandem category 0 must each give ten zeros instead of
        ' failing.
        For Each result In {calculateREPS(5, 100, 20), calculateREPT(0, 100, 20)}
            Assert.Equal(10, result.Length)
            For Each value In result
                Assert.Equal(0.0, CDbl(value))
            Next
        Next
    End Sub

End Class
