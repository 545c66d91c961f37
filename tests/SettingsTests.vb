''' <summary>
''' Checks the global settings screen, Defaults. The wording differs on first run and after a save.
''' Region, units, terminal and slabs values reload as saved, and the terminal and slabs boxes are
''' range-checked when left. The help buttons open their screens, and only a change of units clears
''' the base layers saved on Form8.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub SavedSettingsShowWhenTheScreenOpensAgain()
        FreshDatabase()
        Dim f = Open(Of Defaults)()
        ' A fresh database counts as first use, so the header invites the user to begin and the
        ' button leads onward.
        Assert.StartsWith("To begin using", f.lblHeader.Text)
        Assert.StartsWith("Proceed to", f.btnglobal.Text)
        Assert.True(f.RadbtnRegion1.Checked)
        Assert.True(f.RadbtnUnits1.Checked)
        Assert.Equal("2", f.txtterminal.Text)
        Assert.Equal("15", f.txtslabs.Text)
        f.RadbtnRegion3.Checked = True
        f.RadbtnUnits2.Checked = True
        f.txtterminal.Text = "2.5"
        f.txtslabs.Text = "10"
        ' btnglobal saves; after reopening, the edit wording and the saved choices must appear.
        f.btnglobal.PerformClick()

        f = Open(Of Defaults)()
        Assert.Equal("Edit your global settings below.", f.lblHeader.Text)
        Assert.Equal("Save and Close", f.btnglobal.Text)
        Assert.True(f.RadbtnRegion3.Checked)
        Assert.True(f.RadbtnUnits2.Checked)
        Assert.Equal("2.5", f.txtterminal.Text)
        Assert.Equal("10", f.txtslabs.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub OnlyAChangeOfUnitsResetsTheSavedBaseLayers()
        FreshDatabase()
        Dim k = Open(Of Form8)()
        k.CBLayers.SelectedIndex = 1
        k.CBLayer1.SelectedIndex = 6
        k.txtMRSG1.Text = "30000"
        k.txtSGTHK1.Text = "6"
        k.Button2.PerformClick()

        ' Saving again with no change must keep the saved layer on Form8.
        Open(Of Defaults)().btnglobal.PerformClick()
        k = Open(Of Form8)()
        Assert.Equal(6, k.CBLayer1.SelectedIndex)
        Assert.Equal("30000", k.txtMRSG1.Text)
        k.Close()

        Dim f = Open(Of Defaults)()
        f.RadbtnUnits2.Checked = True
        ' After the switch to metric, the saved layers are cleared: no layers, no type (-1), and
        ' zero modulus and thickness.
        f.btnglobal.PerformClick()
        k = Open(Of Form8)()
        Assert.Equal(0, k.CBLayers.SelectedIndex)
        Assert.Equal(-1, k.CBLayer1.SelectedIndex)
        Assert.Equal("0", k.txtMRSG1.Text)
        Assert.Equal("0", k.txtSGTHK1.Text)
        Assert.Equal("3120", k.txtMRSG.Text)
        Assert.Equal("194", k.txtk.Text)
        k.Close()
    End Sub

    <Fact>
    Public Sub LeavingTheBoxesAdjustsTheirValues()
        FreshDatabase()
        Dim f = Open(Of Defaults)()
        f.txtslabs.Text = ""
        ' An empty slabs box becomes 25 with a message. 75 is clamped to 50, the top of 0.01-50%.
        ' 0.5 is in range and passes silently.
        Assert.StartsWith("You did not enter a number for Slab", Assert.Single(Messages(Sub() Leave(f.txtslabs))))
        Assert.Equal("25", f.txtslabs.Text)
        f.txtslabs.Text = "75"
        Assert.Contains("0.01-50%", Assert.Single(Messages(Sub() Leave(f.txtslabs))))
        Assert.Equal("50", f.txtslabs.Text)
        f.txtslabs.Text = "0.5"
        Assert.Empty(Messages(Sub() Leave(f.txtslabs)))
        Assert.Equal("0.5", f.txtslabs.Text)

        f.txtterminal.Text = "7"
        ' For the terminal box, 7 is clamped to 5, empty becomes 2, and 0 rises to 0.1 with one
        ' message, so zero itself is refused.
        Assert.Contains("absolute range is 0-5", Assert.Single(Messages(Sub() Leave(f.txtterminal))))
        Assert.Equal("5", f.txtterminal.Text)
        f.txtterminal.Text = ""
        Assert.StartsWith("You did not enter a number for Terminal", Assert.Single(Messages(Sub() Leave(f.txtterminal))))
        Assert.Equal("2", f.txtterminal.Text)
        f.txtterminal.Text = "0"
        Assert.Single(Messages(Sub() Leave(f.txtterminal)))
        Assert.Equal("0.1", f.txtterminal.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub TheHelpButtonsOpenTheirHelp()
        FreshDatabase()
        Dim f = Open(Of Defaults)()
        f.btnHelpSlabsCracked.PerformClick()
        f.btnTermServ.PerformClick()
        ' Both help screens must be among the open forms; all are closed afterwards.
        Dim opened = Application.OpenForms.Cast(Of Form)().Select(Function(o) o.GetType().Name).ToList()
        Assert.Contains("HelpPercentCracking", opened)
        Assert.Contains("HelpTermServ", opened)
        For Each o As Form In Application.OpenForms.Cast(Of Form)().ToList()
            o.Close()
        Next
    End Sub

End Class
