''' <summary>
''' Exercises Form8, the k-value screen. It reads the subgrade modulus saved by CalculateMRSG,
''' computes a layered k from the chosen base layers, and saves the layer choices so they reload.
''' When a layer modulus box is left, it clamps or defaults the value by that layer's material.
''' Metric settings change the units and the recommended ranges it shows.
''' </summary>
Public Class KValueTests

    <Fact>
    Public Sub ComputesAndSavesTheLayeredKFromTheSavedMrsg()
        FreshDatabase()
        Dim mrsg = Open(Of CalculateMRSG)()
        mrsg.txtCA.Text = "10"
        ' Saving a CBR of 10 gives the 9389 psi modulus that Form8 reads next; a fresh database
        ' would give 3120 instead.
        mrsg.btnMRSG.PerformClick()

        Dim f = Open(Of Form8)()
        Assert.Equal("9389", f.txtMRSG.Text)
        Assert.Equal("484", f.lblkvalue.Text)
        f.CBLayers.SelectedIndex = 1
        ' Layer type 6 is the material whose recommended range is 15,000 - 45,000 psi, as the
        ' reload below confirms.
        f.CBLayer1.SelectedIndex = 6
        f.txtMRSG1.Text = "30000"
        f.txtSGTHK1.Text = "6"
        f.Button1.PerformClick()
        Assert.Equal("482", f.txtk.Text)
        ' Button2 saves. The reopened screen must restore the layer count, type, modulus,
        ' thickness and k, and keep the unused second layer disabled.
        f.Button2.PerformClick()

        f = Open(Of Form8)()
        Assert.Equal(1, f.CBLayers.SelectedIndex)
        Assert.Equal(6, f.CBLayer1.SelectedIndex)
        Assert.Equal("15,000 - 45,000", f.txtRecRSG1.Text)
        Assert.Equal("30000", f.txtMRSG1.Text)
        Assert.Equal("6", f.txtSGTHK1.Text)
        Assert.Equal("482", f.txtk.Text)
        Assert.False(f.CBLayer2.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub MetricSettingsLoadMegapascalsAndMillimetres()
        FreshDatabase()
        Dim settings = Open(Of Defaults)()
        settings.RadbtnUnits2.Checked = True
        settings.btnglobal.PerformClick()
        Dim mrsg = Open(Of CalculateMRSG)()
        mrsg.txtCA.Text = "10"
        mrsg.btnMRSG.PerformClick()

        Dim f = Open(Of Form8)()
        Assert.True(f.RadMetric.Checked)
        Assert.Equal("64.74", f.txtMRSG.Text)
        Assert.Equal("131.4", f.lblkvalue.Text)
        ' In metric, moduli are in MPa, thickness in mm and k in MPa/m.
        Assert.Equal(New String() {"MPa", "MPa", "mm", "MPa/m"}, New String() {f.Label10.Text, f.Label17.Text, f.Label19.Text, f.lblk.Text})
        f.CBLayers.SelectedIndex = 1
        f.CBLayer1.SelectedIndex = 6
        Assert.Equal("100 - 310", f.txtRecRSG1.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub LeavingALayerModulusBoxChecksItAgainstItsOwnMaterial()
        FreshDatabase()
        Dim f = Open(Of Form8)()
        f.CBLayers.SelectedIndex = 2
        f.CBLayer1.SelectedIndex = 6
        f.CBLayer2.SelectedIndex = 0

        f.txtMRSG1.Text = "50000"
        ' Leave is raised by reflection because setting Text does not move focus. 50000 is above
        ' type 6's 15,000-45,000 psi range, so it is clamped to 45000 with one message.
        Dim shown = Messages(Sub() Leave(f.txtMRSG1))
        Assert.Equal("45000", f.txtMRSG1.Text)
        Assert.Contains("15,000-45,000 psi", Assert.Single(shown))

        f.txtMRSG1.Text = ""
        shown = Messages(Sub() Leave(f.txtMRSG1))
        ' An emptied box takes that material's 30,000 psi default.
        Assert.Equal("30000", f.txtMRSG1.Text)
        Assert.Contains("default value of 30,000 psi", Assert.Single(shown))

        f.txtMRSG2.Text = "50000"
        ' The second layer is checked against its own type 0. Its range is 1,000,000-2,000,000
        ' psi, so 50000 rises to the lower bound.
        shown = Messages(Sub() Leave(f.txtMRSG2))
        Assert.Equal("1000000", f.txtMRSG2.Text)
        Assert.Contains("1,000,000-2,000,000 psi", Assert.Single(shown))
        f.Close()
    End Sub

    <Fact>
    Public Sub ALayerWithNoTypeAndAnEmptyModulusTakesTheDefaultK()
        FreshDatabase()
        Dim f = Open(Of Form8)()
        f.CBLayers.SelectedIndex = 1
        f.txtMRSG1.Text = ""
        f.txtSGTHK1.Text = "6"
        Dim shown = Messages(Sub() f.Button1.PerformClick())
        ' With no layer type and no modulus, k falls back to a default of 161, and exactly one
        ' message says so.
        Assert.Equal("161", f.txtk.Text)
        Assert.Contains("default k-value", Assert.Single(shown))

        f.txtk.Text = ""
        ' Saving with the k box emptied must still give 161 once the screen is reopened.
        Messages(Sub() f.Button2.PerformClick())
        f = Open(Of Form8)()
        Assert.Equal("161", f.txtk.Text)
        f.Close()
    End Sub

End Class
