''' <summary>
''' Checks CalculateMRSG. The modulus follows CBR or R-value as they are typed, the chosen method
''' and both inputs reload after a save, and metric shows MPa.
''' </summary>
Public Class SubgradeModulusTests

    <Fact>
    Public Sub ComputesFromCbrOrRValueAndSavesTheChoice()
        FreshDatabase()
        Dim f = Open(Of CalculateMRSG)()
        Assert.Equal("3120", f.txtMRSG.Text)
        f.txtCA.Text = "10"
        ' CBR 10 gives 9389 psi, or 64.74 MPa in metric; switching to R-value 20 gives 4305 psi.
        Assert.Equal("9389", f.txtMRSG.Text)
        f.radbtnResMod.Checked = True
        f.txtResMod.Text = "20"
        Assert.Equal("4305", f.txtMRSG.Text)
        f.btnMRSG.PerformClick()

        f = Open(Of CalculateMRSG)()
        Assert.True(f.radbtnResMod.Checked)
        Assert.Equal("10", f.txtCA.Text)
        Assert.Equal("20", f.txtResMod.Text)
        Assert.Equal("4305", f.txtMRSG.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub MetricIsInMegapascalsAndANonNumberBecomesZero()
        FreshDatabase()
        Dim settings = Open(Of Defaults)()
        settings.RadbtnUnits2.Checked = True
        settings.btnglobal.PerformClick()

        Dim f = Open(Of CalculateMRSG)()
        Assert.Equal("MPa", f.Label10.Text)
        f.txtCA.Text = "10"
        Assert.Equal("64.74", f.txtMRSG.Text)
        f.txtCA.Text = "ten"
        ' Text that is not a number is replaced by 0 at once, and the modulus follows it to 0.
        Assert.Equal("0", f.txtCA.Text)
        Assert.Equal("0", f.txtMRSG.Text)
        f.Close()
    End Sub

End Class
