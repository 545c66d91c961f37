''' <summary>
''' Checks the help screens. The two subgrade-modulus help screens read the Results row with ID 1;
''' they must show the design value rounded, and show both warning labels only when the stored value
''' is below the threshold. The static help and settings screens are started by name through
''' Start.Main and must show known text.
''' </summary>
Public Class HelpTests

    <Fact>
    Public Sub SubgradeCheckWarnsBelowThreeThousandPsi()
        FreshDatabase()
        ' 2999.96 shows as 3000 yet still lies below 3000, so the warning has to follow the stored
        ' value, not the rounded text.
        Execute("UPDATE Results SET MRSGfromCalc = ?, DesignMRSG = ? WHERE ID = 1", "3120", "2999.96")
        Dim f = Open(Of HelpAsphaltMRSG2)()
        Assert.Equal("3120", f.MRSG1.Text)
        Assert.Equal("3000", f.MRSG2.Text)
        Assert.True(f.Label3.Visible And f.Label4.Visible)
        f.Close()

        ' 3000.04 also shows as 3000 but is not below it, so neither label appears.
        Execute("UPDATE Results SET DesignMRSG = ? WHERE ID = 1", "3000.04")
        f = Open(Of HelpAsphaltMRSG2)()
        Assert.Equal("3000", f.MRSG2.Text)
        Assert.False(f.Label3.Visible Or f.Label4.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub MetricSubgradeCheckWarnsBelowTwentyPointSixNineMegapascals()
        FreshDatabase()
        ' 20.68 shows as 20.7 but is below 20.69, so the metric warning appears; 20.69 itself
        ' raises none.
        Execute("UPDATE Results SET MRSGfromCalc = ?, DesignMRSG = ? WHERE ID = 1", "21.51", "20.68")
        Dim f = Open(Of MHelpAsphaltMRSG2)()
        Assert.Equal("21.51", f.MRSG1.Text)
        Assert.Equal("20.7", f.MRSG2.Text)
        Assert.True(f.Label3.Visible And f.Label4.Visible)
        f.Close()

        Execute("UPDATE Results SET DesignMRSG = ? WHERE ID = 1", "20.69")
        f = Open(Of MHelpAsphaltMRSG2)()
        Assert.Equal("20.7", f.MRSG2.Text)
        Assert.False(f.Label3.Visible Or f.Label4.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub StaticHelpAndDefaultsOpenWithTheirText()
        Assert.Contains("asphalt design equations", Started("HelpAsphaltMRSG"))
        Assert.Contains("allowable percent of concrete slabs", Started("HelpPercentCracking"))
        Assert.Contains("Residential Streets", Started("HelpPercentCracking"))
        Assert.Contains("modulus of rupture (MR)", Started("MHelpMR"))
        Assert.Contains("Project-Level Inputs:", Started("Default_Values"))
        Assert.Contains("a default value of 2 will be used", Started("HelpTermServ"))
    End Sub

End Class
