' A dialog that reads and edits one row of global settings (region, units, terminal
' serviceability, percent of slabs cracked and a first-use flag) through OleDb commands on
' OleDbConnection1. On load, GlobalRD fills the radio buttons and text boxes, and the first-use
' flag picks the header and button wording. On save, Gbl writes the choices back with the flag set
' to 1. When the units choice differs from the stored one, ResultsRD supplies two values, and
' LoadDefaults resets the layer and subgrade settings with them. The two text boxes are checked
' and clamped whenever focus leaves them.
Partial Public Class Defaults
    Inherits System.Windows.Forms.Form

    '*********************
    'Updated December 2003
    '*********************

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Reads the single global row into the form. If no row comes back, all three numbers stay 0,
    ''' so the first-use wording, Region1 and Units2 are shown.
    ''' </summary>
    Private Sub Defaults_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim RegionClick As Double
        Dim UnitsClick As Double
        Dim FU As Double
        OleDbConnection1.Open()
        Dim gr As OleDb.OleDbDataReader
        ' Columns are read by position: 0 region, 1 units, 2 terminal serviceability, 3 slabs
        ' cracked, 4 first-use flag.
        gr = GlobalRD.ExecuteReader(CommandBehavior.SingleRow)
        If gr.Read Then
            RegionClick = gr(0)
            UnitsClick = gr(1)
            txtterminal.Text = gr(2)
            txtslabs.Text = gr(3)
            FU = gr(4)
        End If
        gr.Close()
        ' The flag is only ever written as 1 by the save button, so 0 means settings were never
        ' saved. Any other value leaves the designer's label and button text unchanged.
        If FU = 0 Then ' When StreetPave first opens
            lblHeader.Text = "To begin using StreetPave, choose your global settings below.  If you wish to change these values in the future, select Tools then Global Settings from the menu bar."
            btnglobal.Text = "Proceed to StreetPave"
        End If
        If FU = 1 Then ' When StreetPave has been run before
            lblHeader.Text = "Edit your global settings below."
            btnglobal.Text = "Save and Close"
        End If
        ' Region codes are 0, 1 and 2. Any value other than 0 or 1, for example 2 or 5, selects
        ' the third region button.
        If RegionClick = 0 Then
            RadbtnRegion1.Checked = True
        ElseIf RegionClick = 1 Then
            RadbtnRegion2.Checked = True
        Else : RadbtnRegion3.Checked = True
        End If
        ' Units code 1 selects the first units button. Every other value, including 0 from a
        ' missing row, selects the second.
        If UnitsClick = 1 Then
            RadbtnUnits1.Checked = True
        Else : RadbtnUnits2.Checked = True
        End If
        OleDbConnection1.Close()
    End Sub

    ''' <summary>
    ''' Saves the form to the global row, then resets the layer defaults when the units choice
    ''' changed, and closes the form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnglobal.Click
        Dim RegionSelected As Double
        Dim UnitsSelected As Double
        ' Always saved as 1, so the next load shows the edit wording instead of the first-use
        ' wording.
        Dim FirstUse As Double = 1
        Dim SG As Double
        Dim SG2 As Double
        ' Maps the radio buttons back to the same 0/1/2 codes that the Load handler reads.
        If RadbtnRegion1.Checked Then
            RegionSelected = 0
        ElseIf RadbtnRegion2.Checked Then
            RegionSelected = 1
        Else
            RadbtnRegion3.Checked = True
            RegionSelected = 2
        End If
        If RadbtnUnits1.Checked Then
            UnitsSelected = 1
        Else : UnitsSelected = 2
        End If
        OleDbConnection1.Open()
        Dim gr As OleDb.OleDbDataReader
        ' The stored row is read before the update so its old units code (Un) can be compared with
        ' the new choice. The reader is closed before Gbl runs on the same connection, because an
        ' OleDb connection allows only one open reader at a time.
        gr = GlobalRD.ExecuteReader(CommandBehavior.SingleRow)
        Dim Un, Rang As Double
        Dim T, SC, FU As Double
        If gr.Read Then
            Rang = gr(0)
            Un = gr(1)
            T = gr(2)
            SC = gr(3)
            FU = gr(4)
        End If
        gr.Close()
        ' Parameters are set by name. The text box strings go in unparsed, relying on the Leave
        ' handlers to have left numeric text.
        With Gbl
            .Parameters.Item("ID").Value = 1
            .Parameters.Item("Region").Value = RegionSelected
            .Parameters.Item("Units").Value = UnitsSelected
            .Parameters.Item("Terminal").Value = txtterminal.Text
            .Parameters.Item("SlabsCracked").Value = txtslabs.Text
            .Parameters.Item("firstuse").Value = FirstUse
        End With
        Gbl.ExecuteNonQuery()
        OleDbConnection1.Close()
        OleDbConnection1.Open()
        ' Reads the two values that are carried into KValuefromCalc and MRSGfromCalc below. If no
        ' row is returned, both stay 0.
        gr = ResultsRD.ExecuteReader(CommandBehavior.SingleRow)
        If gr.Read Then
            SG = gr(0)
            SG2 = gr(1)
        End If
        gr.Close()
        OleDbConnection1.Close()
        ' The reset runs only on a units change. For example, stored 1 and selected 2 resets the
        ' defaults, while stored 2 and selected 2 skips it. A missing row gives Un = 0, which
        ' always differs from 1 or 2.
        If Un <> UnitsSelected Then
            If UnitsSelected = 1 Then
                ' The three base layers are cleared to thickness 0, type "Not Selected" and index
                ' -1, and CBLayers is set to 0.
                With LoadDefaults
                    .Parameters.Item("ID").Value = 1
                    .Parameters.Item("KValuefromCalc").Value = SG
                    .Parameters.Item("MRSGfromCalc").Value = SG2
                    .Parameters.Item("CBaseTH1").Value = 0
                    .Parameters.Item("CBaseTH2").Value = 0
                    .Parameters.Item("CBaseTH3").Value = 0
                    .Parameters.Item("CBaseType1").Value = "Not Selected"
                    .Parameters.Item("CBaseType2").Value = "Not Selected"
                    .Parameters.Item("CBaseType3").Value = "Not Selected"
                    .Parameters.Item("RadMRSG").Value = 1
                    .Parameters.Item("MRSGCBR").Value = 2
                    .Parameters.Item("MRSGRV").Value = 10.625
                    .Parameters.Item("MRSGRV2").Value = 10.625
                    .Parameters.Item("CBLayers").Value = 0
                    .Parameters.Item("MRSB1").Value = 0
                    .Parameters.Item("MRSB2").Value = 0
                    .Parameters.Item("MRSB3").Value = 0
                    .Parameters.Item("CBaseIndex1").Value = -1
                    .Parameters.Item("CBaseIndex2").Value = -1
                    .Parameters.Item("CBaseIndex3").Value = -1
                End With
                OleDbConnection1.Open()
                LoadDefaults.ExecuteNonQuery()
                OleDbConnection1.Close()
            End If
            If UnitsSelected = 2 Then
                With LoadDefaults
                    .Parameters.Item("ID").Value = 1
                    .Parameters.Item("KValuefromCalc").Value = SG
                    .Parameters.Item("MRSGfromCalc").Value = SG2
                    .Parameters.Item("CBaseTH1").Value = 0
                    .Parameters.Item("CBaseTH2").Value = 0
                    .Parameters.Item("CBaseTH3").Value = 0
                    .Parameters.Item("CBaseType1").Value = "Not Selected"
                    .Parameters.Item("CBaseType2").Value = "Not Selected"
                    .Parameters.Item("CBaseType3").Value = "Not Selected"
                    .Parameters.Item("RadMRSG").Value = 1
                    .Parameters.Item("MRSGCBR").Value = 2
                    .Parameters.Item("MRSGRV").Value = 10.625
                    .Parameters.Item("MRSGRV2").Value = 10.625
                    .Parameters.Item("CBLayers").Value = 0
                    .Parameters.Item("MRSB1").Value = 0
                    .Parameters.Item("MRSB2").Value = 0
                    .Parameters.Item("MRSB3").Value = 0
                    .Parameters.Item("CBaseIndex1").Value = -1
                    .Parameters.Item("CBaseIndex2").Value = -1
                    .Parameters.Item("CBaseIndex3").Value = -1
                End With
                OleDbConnection1.Open()
                LoadDefaults.ExecuteNonQuery()
                OleDbConnection1.Close()
            End If
        End If
        ' Closing happens after every write has finished and the connection has been closed.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens a new help window each time, shown without blocking this form.
    ''' </summary>
    Private Sub btnHelpSlabsCracked_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelpSlabsCracked.Click
        Dim f As New HelpPercentCracking
        f.Show()
    End Sub

    ''' <summary>
    ''' Runs when focus leaves the box and rewrites the text as a number between 0.01 and 50. Text
    ''' that is not a number becomes 25 after one message.
    ''' </summary>
    Private Sub txtslabs_Onleave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtslabs.Leave
        Dim slabsVariable As Double
        Try
            slabsVariable = Double.Parse(txtslabs.Text)
        Catch ex As FormatException
            Console.WriteLine("You did not enter a number.")
            MessageBox.Show("You did not enter a number for Slab Reliability.  A default value of 25% will be used.")
            ' A value no real entry would take, used as a flag for text that could not be parsed.
            slabsVariable = -9999999
        End Try
        ' And binds tighter than Or, so this is (x < 0.01 And x > -9999999) Or x > 50. The sentinel
        ' -9999999 marks text that would not parse, so no range warning is shown for it.
        If slabsVariable < 0.01 And slabsVariable > -9999999 Or slabsVariable > 50 Then
            MessageBox.Show("Slab Reliability specified is out of acceptable range.  Refer to slab reliability help for recommendation.  The absolute range is 0.01-50%.  The value you input will be adjusted to fall within the absolute range.")
        End If
        ' Replacing the flag before clamping means unparsable text ends up as 25 instead of being
        ' raised to 0.01.
        If slabsVariable = -9999999 Then
            slabsVariable = 25
        End If
        ' Final bounds are 0.01 to 50. For example, 0 warns and becomes 0.01, and 75 warns and
        ' becomes 50.
        If slabsVariable < 0.01 Then
            slabsVariable = 0.01
        End If
        If slabsVariable > 50 Then
            slabsVariable = 50
        End If
        txtslabs.Text = slabsVariable.ToString
    End Sub

    Private Sub btnTermServ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTermServ.Click
        Dim f As New HelpTermServ
        f.Show()
    End Sub

    ''' <summary>
    ''' Runs when focus leaves the box, using the same pattern as the slabs box with bounds 0.1 to 5
    ''' and a default of 2.
    ''' </summary>
    Private Sub txtterminal_onleave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtterminal.Leave
        Dim terminalVariable As Double
        Try
            terminalVariable = Double.Parse(txtterminal.Text)
        Catch ex As FormatException
            Console.WriteLine("You did not enter a number.")
            MessageBox.Show("You did not enter a number for Terminal Serviceability.  A default value of 2 will be used.")
            terminalVariable = -9999999
        End Try
        ' Same precedence as the slabs check. Values below 0.1 or above 5 warn once, and the
        ' -9999999 flag from unparsable text does not.
        If terminalVariable < 0.1 And terminalVariable > -9999999 Or terminalVariable > 5 Then
            MessageBox.Show("Terminal Serviceability specified is out of acceptable range.  The absolute range is 0-5.  The value you input will be adjusted to fall within the absolute range.")
        End If
        If terminalVariable = -9999999 Then
            terminalVariable = 2
        End If
        ' For example, 0 becomes 0.1, 7.5 becomes 5, and 3 is kept as 3.
        If terminalVariable < 0.1 Then
            terminalVariable = 0.1
        End If
        If terminalVariable > 5 Then
            terminalVariable = 5
        End If
        txtterminal.Text = terminalVariable.ToString
    End Sub

End Class
