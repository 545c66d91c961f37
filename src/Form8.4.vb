Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the Compute k-value button is clicked. It first checks each base/subbase modulus
    ''' against the range for its material type, then computes k from the subgrade modulus and the
    ''' number of layers chosen in CBLayers. Each checked value is written back to its text box, and
    ''' the k section parses those boxes again, so the checks must come first.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Is called whenever the Compute k-value button is clicked.
        'This Button is used to compute the k-value.

        Dim MRSG1 As Double                                             'Variable used to define the modulus of base/subbase layer 1.
        ' MRSG2 keeps the layer-2 value in the unit the user typed while it is checked. It is
        ' reloaded from txtMRSG2 and multiplied to psi only inside the two- and three-layer k
        ' sections, so with one layer or none it never reaches a formula.
        Dim MRSG2 As Double                                             'Variable used to define the modulus of base/subbase layer 2.
        ' MRSG3 follows the same path for layer 3. Only the three-layer k section reloads it,
        ' scales it and passes it to Math.Log.
        Dim MRSG3 As Double                                             'Variable used to define the modulus of base/subbase layer 3.
        ' SGTHK1 first holds the typed thickness, in inches or millimeters, while it is checked.
        ' Each k section that uses it then overwrites it with the reparsed box value times
        ' convertervalue, so the value that reaches Math.Log is in inches.
        Dim SGTHK1 As Double                                            'Variable used to define the thickness of layer 1, in inches.
        ' SGTHK2 is read only when CBLayers selects two or three layers. Otherwise it keeps its
        ' initial 0 and its box is never checked.
        Dim SGTHK2 As Double                                            'Variable used to define the thickness of layer 2, in inches.
        ' SGTHK3 is read only in the three-layer section. With fewer layers, txtSGTHK3 is neither
        ' checked nor rewritten.
        Dim SGTHK3 As Double                                            'Variable used to define the thickness of layer 3, in inches.
        ' MRSG is parsed and scaled once, with no range check. In the layered sections it enters
        ' only the first layer's formula, and each later layer uses the previous k times 19.4 in
        ' its place.
        Dim MRSG As Double                                              'Variable used to define the modulus from which the k-value is computed.
        ' K is a local Double and starts at 0. If CBLayers has no selection, no k branch runs and
        ' the fallback at the end does not apply either, so 0 is what reaches txtk.
        Dim K As Double                                                 'Modulus of Subgrade Reaction.
        ' Set from RadEnglish: 1 for English, 3.683 for metric. The k formulas give an
        ' English-unit result, and metric output divides it by this value.
        Dim shouldermultiplier As Double
        ' Multiplies every modulus read in the k section: 1 for psi input, 145.03263223 for MPa
        ' input. This way every formula works in psi.
        Dim convertermodulus_r_k As Double
        ' Converts thickness to inches: 1 for English, 0.03937 (inches per millimeter) for metric.
        Dim convertervalue As Double

        ' For each layer, only the block that matches the chosen material index runs. With no
        ' selection (SelectedIndex -1), that layer's text box is left as typed. Index 0:
        ' 1,000,000-2,000,000 psi, default 1,500,000 (the midpoint).
        If CBLayer1.SelectedIndex = 0 Then
            ' The English branch runs whenever RadMetric is unchecked. The unit factors further
            ' down are picked from RadEnglish instead.
            If RadMetric.Checked = False Then
                ' Double.Parse follows the current culture, so separators depend on regional
                ' settings. An empty box also raises FormatException and gets the default.
                Try
                    ' Double.Parse accepts group separators and exponents. In a culture that uses
                    ' commas for thousands, "1,500,000" and "1.5E6" both give 1500000, and the
                    ' write-back below then shows it as 1500000 without separators. A box clamped
                    ' on an earlier click parses back as an in-range value and passes with no
                    ' warning.
                    MRSG1 = Double.Parse(txtMRSG1.Text)
                Catch FormatExeption As FormatException
                    ' Console.WriteLine writes only to the process's standard output. The message
                    ' box on the next line is what the user sees.
                    Console.WriteLine("You did not enter a number.")
                    ' MessageBox.Show is modal, so the handler waits here until the user closes
                    ' the box. Only then does it store the sentinel and carry on.
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 1,500,000 psi will be used.")
                    ' -9999999 marks a failed parse. The range warning below skips it, and it is
                    ' replaced by the default before clamping. A typed -9999999 is handled exactly
                    ' the same way.
                    MRSG1 = -9999999
                End Try
                ' Warns only about a real out-of-range number, because "> -9999999" excludes the
                ' sentinel. A number below -9999999 gets no warning but is still clamped to the
                ' minimum.
                If (MRSG1 < 1000000 And MRSG1 > -9999999) Or MRSG1 > 2000000 Then
                    ' A value such as 900,000 meets the first test and 2,400,000 meets the second.
                    ' Either way, this single warning appears before the clamps change the value.
                    ' Exactly 1,000,000 or 2,000,000 meets neither test, so both bounds are
                    ' accepted with no warning.
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 1,000,000-2,000,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                End If
                ' This has to come before the clamps. Otherwise the sentinel would be raised to
                ' the 1,000,000 minimum instead of taking the 1,500,000 default.
                If MRSG1 = -9999999 Then
                    ' 1,500,000 lies inside 1,000,000-2,000,000, so neither clamp below changes
                    ' the default, and no range warning was shown for it.
                    MRSG1 = 1500000
                End If
                ' Clamps to 1,000,000-2,000,000 psi. For example, 2,400,000 becomes 2,000,000 and
                ' 800,000 becomes 1,000,000.
                If MRSG1 < 1000000 Then
                    MRSG1 = 1000000
                End If
                ' A value just raised to 1,000,000 cannot exceed 2,000,000, so at most one of the
                ' two clamps changes MRSG1 on any click.
                If MRSG1 > 2000000 Then
                    MRSG1 = 2000000
                End If
                ' Writes back the corrected value. The k section reads txtMRSG1 again rather than
                ' MRSG1.
                txtMRSG1.Text = MRSG1.ToString
            End If
            ' The metric limits follow the psi limits divided by about 145: 1,000,000 / 145.03 ≈
            ' 6,895, shown as 6,900. The default 10,350 is the midpoint of 6,900-13,800.
            If RadMetric.Checked = True Then
                Try
                    ' Metric input follows the same culture rules. Where the comma is the group
                    ' separator, "10,350" reads as 10350. Where it is the decimal separator, it
                    ' reads as 10.35, which then gets the range warning and is raised to 6900.
                    MRSG1 = Double.Parse(txtMRSG1.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    ' The default is stated in MPa. Once the k section multiplies it by
                    ' 145.03263223, 10350 becomes about 1,501,088 psi, close to the English
                    ' default of 1,500,000.
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 10,350 MPa will be used.")
                    MRSG1 = -9999999
                End Try
                ' The ceiling of 13800 MPa scales to about 2,001,450 psi, so the metric band
                ' covers nearly the same psi range as 1,000,000-2,000,000.
                If (MRSG1 < 6900 And MRSG1 > -9999999) Or MRSG1 > 13800 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 6,900-13,800 MPa.  The value you input will be adjusted to fall within the absolute range.")
                End If
                ' Same order as in the English branch: the sentinel becomes the default before the
                ' clamps can move it.
                If MRSG1 = -9999999 Then
                    MRSG1 = 10350
                End If
                ' Example: 5000 MPa is warned about above and becomes 6900 here, while 10000 MPa
                ' is left alone.
                If MRSG1 < 6900 Then
                    MRSG1 = 6900
                End If
                ' Example: 15000 MPa fails the upper test, is warned about, and ends as 13800 in
                ' the box.
                If MRSG1 > 13800 Then
                    MRSG1 = 13800
                End If
                ' The round trip through ToString and Double.Parse uses the same culture, so the
                ' value reads back unchanged.
                txtMRSG1.Text = MRSG1.ToString
            End If
        End If


        ' Index 1: 500,000-1,000,000 psi, default 750,000 (the midpoint).
        If CBLayer1.SelectedIndex = 1 Then
            ' RadMetric.Checked is either False or True, so exactly one of the two sub-blocks runs
            ' for a selected index.
            If RadMetric.Checked = False Then
                Try
                    ' If the box still holds 1500000 from an earlier click under index 0, this
                    ' parse succeeds, and the check below warns and lowers the value to 1,000,000.
                    MRSG1 = Double.Parse(txtMRSG1.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 750,000 psi will be used.")
                    MRSG1 = -9999999
                End Try
                ' Example: 1,200,000 meets the upper test and is warned about, and 499,999 meets
                ' the lower one. 500,000 and 1,000,000 pass with no warning.
                If (MRSG1 < 500000 And MRSG1 > -9999999) Or MRSG1 > 1000000 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 500,000-1,000,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG1 = -9999999 Then
                    ' 750,000 is (500,000 + 1,000,000) / 2, so it passes both clamps unchanged.
                    MRSG1 = 750000
                End If
                If MRSG1 < 500000 Then
                    MRSG1 = 500000
                End If
                If MRSG1 > 1000000 Then
                    MRSG1 = 1000000
                End If
                txtMRSG1.Text = MRSG1.ToString
            End If
            ' Index 1 metric: 3,500-6,900 MPa, default 5,200 (the midpoint). Check: 3,500 × 145.03
            ' ≈ 507,600 psi, close to the 500,000 psi floor.
            If RadMetric.Checked = True Then
                Try
                    MRSG1 = Double.Parse(txtMRSG1.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    ' 5200 MPa scales to about 754,170 psi in the k section, near the English
                    ' default of 750,000.
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 5,200 MPa will be used.")
                    MRSG1 = -9999999
                End Try
                ' The ceiling of 6900 MPa is about 1,000,725 psi, within about 0.1% of the
                ' 1,000,000 psi ceiling for this index.
                If (MRSG1 < 3500 And MRSG1 > -9999999) Or MRSG1 > 6900 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 3,500-6,900 MPa.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG1 = -9999999 Then
                    MRSG1 = 5200
                End If
                If MRSG1 < 3500 Then
                    ' Example: 3000 MPa is warned about and becomes 3500.
                    MRSG1 = 3500
                End If
                If MRSG1 > 6900 Then
                    MRSG1 = 6900
                End If
                ' The box holds MPa here. The k section reads this text back and only then scales
                ' it to psi.
                txtMRSG1.Text = MRSG1.ToString
            End If
        End If


        ' Index 2: 350,000-1,000,000 psi, default 675,000 (the midpoint).
        If CBLayer1.SelectedIndex = 2 Then
            If RadMetric.Checked = False Then
                Try
                    ' An empty or whitespace-only box, or text such as "abc", throws
                    ' FormatException and falls through to the default below.
                    MRSG1 = Double.Parse(txtMRSG1.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 675,000 psi will be used.")
                    MRSG1 = -9999999
                End Try
                ' Example: 300,000 is below the floor, so it is warned about and becomes 350,000.
                ' 1,100,000 is warned about and becomes 1,000,000.
                If (MRSG1 < 350000 And MRSG1 > -9999999) Or MRSG1 > 1000000 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 350,000-1,000,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG1 = -9999999 Then
                    ' 675,000 is (350,000 + 1,000,000) / 2.
                    MRSG1 = 675000
                End If
                If MRSG1 < 350000 Then
                    MRSG1 = 350000
                End If
                If MRSG1 > 1000000 Then
                    MRSG1 = 1000000
                End If
                txtMRSG1.Text = MRSG1.ToString
            End If
            ' Index 2 metric: 2,400-6,900 MPa, default 4,650 (the midpoint).
            If RadMetric.Checked = True Then
                Try
                    MRSG1 = Double.Parse(txtMRSG1.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    ' 4650 MPa scales to about 674,402 psi, near the English default of 675,000.
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 4,650 MPa will be used.")
                    MRSG1 = -9999999
                End Try
                ' The floor of 2400 MPa is about 348,078 psi, just under the English floor of
                ' 350,000.
                If (MRSG1 < 2400 And MRSG1 > -9999999) Or MRSG1 > 6900 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 2,400-6,900 MPa.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG1 = -9999999 Then
                    MRSG1 = 4650
                End If
                ' Example: 2000 MPa is raised to 2400.
                If MRSG1 < 2400 Then
                    MRSG1 = 2400
                End If
                If MRSG1 > 6900 Then
                    MRSG1 = 6900
                End If
                txtMRSG1.Text = MRSG1.ToString
            End If
        End If


        ' Index 3: 50,000-1,000,000 psi, a much wider band than indices 0-2, default 525,000 (the
        ' midpoint).
        If CBLayer1.SelectedIndex = 3 Then
            If RadMetric.Checked = False Then
                Try
                    MRSG1 = Double.Parse(txtMRSG1.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 525,000 psi will be used.")
                    MRSG1 = -9999999
                End Try
                ' This floor is 20 times lower than the index 0 floor. 40,000 is warned about and
                ' raised to 50,000, while 60,000 passes unchanged.
                If (MRSG1 < 50000 And MRSG1 > -9999999) Or MRSG1 > 1000000 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 50,000-1,000,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG1 = -9999999 Then
                    ' 525,000 is (50,000 + 1,000,000) / 2.
                    MRSG1 = 525000
                End If
                If MRSG1 < 50000 Then
                    MRSG1 = 50000
                End If
                If MRSG1 > 1000000 Then
                    MRSG1 = 1000000
                End If
                txtMRSG1.Text = MRSG1.ToString
            End If
            ' Index 3 metric: 345-6,900 MPa, where 345 ≈ 50,000 / 145.03. The default 3,620 is
            ' near the midpoint of 3,622.5.
            If RadMetric.Checked = True Then
                Try
                    MRSG1 = Double.Parse(txtMRSG1.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    ' 3620 MPa scales to about 525,018 psi, almost exactly the English default.
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 3,620 MPa will be used.")
                    MRSG1 = -9999999
                End Try
                ' The floor of 345 MPa is about 50,036 psi, and the ceiling of 6900 MPa is about
                ' 1,000,725 psi.
                If (MRSG1 < 345 And MRSG1 > -9999999) Or MRSG1 > 6900 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 345-6,900 MPa.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG1 = -9999999 Then
                    MRSG1 = 3620
                End If
                If MRSG1 < 345 Then
                    ' Example: 300 MPa becomes 345.
                    MRSG1 = 345
                End If
                If MRSG1 > 6900 Then
                    MRSG1 = 6900
                End If
                txtMRSG1.Text = MRSG1.ToString
            End If
        End If


        ' Index 4: 40,000-300,000 psi, default 170,000 (the midpoint).
        If CBLayer1.SelectedIndex = 4 Then
            If RadMetric.Checked = False Then
                Try
                    MRSG1 = Double.Parse(txtMRSG1.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 170,000 psi will be used.")
                    MRSG1 = -9999999
                End Try
                ' The ceiling drops to 300,000 here. 350,000 is warned about and lowered, while
                ' 250,000 passes.
                If (MRSG1 < 40000 And MRSG1 > -9999999) Or MRSG1 > 300000 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 40,000-300,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG1 = -9999999 Then
                    ' 170,000 is (40,000 + 300,000) / 2.
                    MRSG1 = 170000
                End If
                If MRSG1 < 40000 Then
                    MRSG1 = 40000
                End If
                If MRSG1 > 300000 Then
                    MRSG1 = 300000
                End If
                txtMRSG1.Text = MRSG1.ToString
            End If
            ' Index 4 metric: 275-2,100 MPa (40,000 / 145.03 ≈ 276, 300,000 / 145.03 ≈ 2,068). The
            ' default 1,200 is near the midpoint of 1,187.5.
            If RadMetric.Checked = True Then
                Try
                    MRSG1 = Double.Parse(txtMRSG1.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    ' 1200 MPa scales to about 174,039 psi, a little above the English default of
                    ' 170,000.
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 1,200 MPa will be used.")
                    MRSG1 = -9999999
                End Try
                ' 275 MPa is about 39,884 psi and 2100 MPa is about 304,568 psi, so the metric
                ' band sits slightly apart from 40,000-300,000 psi at both ends.
                If (MRSG1 < 275 And MRSG1 > -9999999) Or MRSG1 > 2100 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 275-2,100 MPa.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG1 = -9999999 Then
                    MRSG1 = 1200
                End If
                If MRSG1 < 275 Then
                    MRSG1 = 275
                End If
                If MRSG1 > 2100 Then
                    ' Example: 2500 MPa becomes 2100.
                    MRSG1 = 2100
                End If
                txtMRSG1.Text = MRSG1.ToString
            End If
        End If


        ' Index 5: 20,000-70,000 psi, default 45,000 (the midpoint).
        If CBLayer1.SelectedIndex = 5 Then
            If RadMetric.Checked = False Then
                Try
                    MRSG1 = Double.Parse(txtMRSG1.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 45,000 psi will be used.")
                    MRSG1 = -9999999
                End Try
                ' Example: 80,000 is warned about and lowered to 70,000. Exactly 20,000 passes
                ' with no warning.
                If (MRSG1 < 20000 And MRSG1 > -9999999) Or MRSG1 > 70000 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 20,000-70,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG1 = -9999999 Then
                    ' 45,000 is (20,000 + 70,000) / 2.
                    MRSG1 = 45000
                End If
                If MRSG1 < 20000 Then
                    MRSG1 = 20000
                End If
                If MRSG1 > 70000 Then
                    MRSG1 = 70000
                End If
                txtMRSG1.Text = MRSG1.ToString
            End If
            ' Index 5 metric: 130-500 MPa. The default 320 is near the midpoint of 315.
            If RadMetric.Checked = True Then
                Try
                    MRSG1 = Double.Parse(txtMRSG1.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 320 MPa will be used.")
                    MRSG1 = -9999999
                End Try
                ' 130 MPa is about 18,854 psi and 500 MPa is about 72,516 psi, so this metric band
                ' reaches a little past 20,000-70,000 psi on both sides.
                If (MRSG1 < 130 And MRSG1 > -9999999) Or MRSG1 > 500 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 130-500 MPa.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG1 = -9999999 Then
                    ' 320 MPa scales to about 46,410 psi in the k section.
                    MRSG1 = 320
                End If
                If MRSG1 < 130 Then
                    ' Example: 100 MPa becomes 130.
                    MRSG1 = 130
                End If
                If MRSG1 > 500 Then
                    MRSG1 = 500
                End If
                txtMRSG1.Text = MRSG1.ToString
            End If
        End If


        ' Index 6: 15,000-45,000 psi, default 30,000 (the midpoint).
        If CBLayer1.SelectedIndex = 6 Then
            If RadMetric.Checked = False Then
                Try
                    MRSG1 = Double.Parse(txtMRSG1.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 30,000 psi will be used.")
                    MRSG1 = -9999999
                End Try
                ' Example: 50,000 is warned about and lowered to 45,000. 15,000 and 45,000 pass
                ' with no warning.
                If (MRSG1 < 15000 And MRSG1 > -9999999) Or MRSG1 > 45000 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 15,000-45,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG1 = -9999999 Then
                    ' 30,000 is (15,000 + 45,000) / 2.
                    MRSG1 = 30000
                End If
                If MRSG1 < 15000 Then
                    MRSG1 = 15000
                End If
                If MRSG1 > 45000 Then
                    MRSG1 = 45000
                End If
                txtMRSG1.Text = MRSG1.ToString
            End If
            ' Index 6 metric: 100-310 MPa. The default 200 is near the midpoint of 205.
            If RadMetric.Checked = True Then
                Try
                    MRSG1 = Double.Parse(txtMRSG1.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 200 MPa will be used.")
                    MRSG1 = -9999999
                End Try
                ' 100 MPa is about 14,503 psi and 310 MPa is about 44,960 psi.
                If (MRSG1 < 100 And MRSG1 > -9999999) Or MRSG1 > 310 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 100-310 MPa.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG1 = -9999999 Then
                    ' 200 MPa scales to about 29,006 psi, near the English default of 30,000.
                    MRSG1 = 200
                End If
                If MRSG1 < 100 Then
                    MRSG1 = 100
                End If
                If MRSG1 > 310 Then
                    ' Example: 400 MPa becomes 310.
                    MRSG1 = 310
                End If
                txtMRSG1.Text = MRSG1.ToString
            End If
        End If


        ' Index 7: 3,000-40,000 psi. The default 22,000 is close to, but not exactly, the midpoint
        ' of 21,500.
        If CBLayer1.SelectedIndex = 7 Then
            If RadMetric.Checked = False Then
                Try
                    MRSG1 = Double.Parse(txtMRSG1.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 22,000 psi will be used.")
                    MRSG1 = -9999999
                End Try
                ' Example: 2,500 is warned about and raised to 3,000, and 45,000 is warned about
                ' and lowered to 40,000.
                If (MRSG1 < 3000 And MRSG1 > -9999999) Or MRSG1 > 40000 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 3,000-40,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG1 = -9999999 Then
                    MRSG1 = 22000
                End If
                If MRSG1 < 3000 Then
                    MRSG1 = 3000
                End If
                If MRSG1 > 40000 Then
                    MRSG1 = 40000
                End If
                txtMRSG1.Text = MRSG1.ToString
            End If
            ' Index 7 metric: 20-275 MPa. The default 150 is near the midpoint of 147.5.
            If RadMetric.Checked = True Then
                Try
                    MRSG1 = Double.Parse(txtMRSG1.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    ' 150 MPa scales to about 21,755 psi, close to the English default of 22,000.
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 150 MPa will be used.")
                    MRSG1 = -9999999
                End Try
                ' 20 MPa is about 2,901 psi and 275 MPa is about 39,884 psi.
                If (MRSG1 < 20 And MRSG1 > -9999999) Or MRSG1 > 275 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 20-275 MPa.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG1 = -9999999 Then
                    MRSG1 = 150
                End If
                ' Example: 10 MPa becomes 20.
                If MRSG1 < 20 Then
                    MRSG1 = 20
                End If
                If MRSG1 > 275 Then
                    MRSG1 = 275
                End If
                ' After the layer-1 blocks, if layer 1's index has a matching block, its box holds
                ' an in-range number. The k sections read that text back with TryParse rather than
                ' using MRSG1 as left here.
                txtMRSG1.Text = MRSG1.ToString
            End If
        End If


        ' Layer 2 uses the same eight ranges and defaults as layer 1, index for index. It runs
        ' whenever a type is chosen in CBLayer2, even if CBLayers uses fewer layers; in that case
        ' only the text box changes.
        If CBLayer2.SelectedIndex = 0 Then
            ' SelectedIndex holds a single value, so at most one of the eight CBLayer2 blocks runs
            ' on a click, and with no selection none of them runs.
            If RadMetric.Checked = False Then
                Try
                    ' Layer 2 is checked against its own type, independent of layer 1. For
                    ' example, layer 1 at index 0 and layer 2 at index 4 use different bands.
                    MRSG2 = Double.Parse(txtMRSG2.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    ' Any failed parse, such as an empty box or text like "abc", shows only this
                    ' message, because the range test below skips the sentinel.
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 1,500,000 psi will be used.")
                    ' Same sentinel rule as layer 1: it gets no range warning and becomes the
                    ' default before clamping.
                    MRSG2 = -9999999
                End Try
                ' Example: 950,000 is warned about and raised to 1,000,000, while 1,750,000 passes
                ' with no warning.
                If (MRSG2 < 1000000 And MRSG2 > -9999999) Or MRSG2 > 2000000 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 1,000,000-2,000,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                End If
                ' Must come before the clamps, for the same reason as in layer 1.
                If MRSG2 = -9999999 Then
                    MRSG2 = 1500000
                End If
                If MRSG2 < 1000000 Then
                    MRSG2 = 1000000
                End If
                If MRSG2 > 2000000 Then
                    MRSG2 = 2000000
                End If
                ' The two-layer and three-layer k sections read this box, not MRSG2.
                txtMRSG2.Text = MRSG2.ToString
            End If
            If RadMetric.Checked = True Then
                Try
                    MRSG2 = Double.Parse(txtMRSG2.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    ' 10350 MPa is the metric counterpart of 1,500,000 psi, about 1,501,088 psi
                    ' once scaled.
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 10,350 MPa will be used.")
                    MRSG2 = -9999999
                End Try
                ' Example: 14000 MPa is warned about and lowered to 13800.
                If (MRSG2 < 6900 And MRSG2 > -9999999) Or MRSG2 > 13800 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 6,900-13,800 MPa.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG2 = -9999999 Then
                    MRSG2 = 10350
                End If
                If MRSG2 < 6900 Then
                    MRSG2 = 6900
                End If
                If MRSG2 > 13800 Then
                    MRSG2 = 13800
                End If
                ' The value is written back in MPa. The k sections scale it after reading it.
                txtMRSG2.Text = MRSG2.ToString
            End If
        End If


        ' A box that still holds 1500000 from an earlier index-0 click is warned about in this
        ' block and lowered to 1000000.
        If CBLayer2.SelectedIndex = 1 Then
            If RadMetric.Checked = False Then
                Try
                    MRSG2 = Double.Parse(txtMRSG2.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 750,000 psi will be used.")
                    MRSG2 = -9999999
                End Try
                If (MRSG2 < 500000 And MRSG2 > -9999999) Or MRSG2 > 1000000 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 500,000-1,000,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG2 = -9999999 Then
                    ' The midpoint default passes both clamps unchanged.
                    MRSG2 = 750000
                End If
                If MRSG2 < 500000 Then
                    MRSG2 = 500000
                End If
                If MRSG2 > 1000000 Then
                    MRSG2 = 1000000
                End If
                txtMRSG2.Text = MRSG2.ToString
            End If
            If RadMetric.Checked = True Then
                Try
                    MRSG2 = Double.Parse(txtMRSG2.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    ' 5200 MPa is about 754,170 psi after scaling.
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 5,200 MPa will be used.")
                    MRSG2 = -9999999
                End Try
                ' Example: 3000 MPa is raised to 3500, and 7000 MPa is lowered to 6900.
                If (MRSG2 < 3500 And MRSG2 > -9999999) Or MRSG2 > 6900 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 3,500-6,900 MPa.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG2 = -9999999 Then
                    MRSG2 = 5200
                End If
                If MRSG2 < 3500 Then
                    MRSG2 = 3500
                End If
                If MRSG2 > 6900 Then
                    MRSG2 = 6900
                End If
                txtMRSG2.Text = MRSG2.ToString
            End If
        End If


        ' Example for this index: 200,000 psi is warned about and raised to 350,000.
        If CBLayer2.SelectedIndex = 2 Then
            If RadMetric.Checked = False Then
                Try
                    MRSG2 = Double.Parse(txtMRSG2.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 675,000 psi will be used.")
                    MRSG2 = -9999999
                End Try
                If (MRSG2 < 350000 And MRSG2 > -9999999) Or MRSG2 > 1000000 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 350,000-1,000,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG2 = -9999999 Then
                    MRSG2 = 675000
                End If
                If MRSG2 < 350000 Then
                    MRSG2 = 350000
                End If
                If MRSG2 > 1000000 Then
                    MRSG2 = 1000000
                End If
                txtMRSG2.Text = MRSG2.ToString
            End If
            If RadMetric.Checked = True Then
                Try
                    MRSG2 = Double.Parse(txtMRSG2.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    ' 4650 MPa is about 674,402 psi after scaling.
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 4,650 MPa will be used.")
                    MRSG2 = -9999999
                End Try
                ' Example: 2000 MPa is raised to 2400.
                If (MRSG2 < 2400 And MRSG2 > -9999999) Or MRSG2 > 6900 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 2,400-6,900 MPa.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG2 = -9999999 Then
                    MRSG2 = 4650
                End If
                If MRSG2 < 2400 Then
                    MRSG2 = 2400
                End If
                If MRSG2 > 6900 Then
                    MRSG2 = 6900
                End If
                txtMRSG2.Text = MRSG2.ToString
            End If
        End If


        ' Among indices 0-3, this band of 50,000-1,000,000 psi accepts the lowest values.
        If CBLayer2.SelectedIndex = 3 Then
            If RadMetric.Checked = False Then
                Try
                    MRSG2 = Double.Parse(txtMRSG2.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 525,000 psi will be used.")
                    MRSG2 = -9999999
                End Try
                ' Example: 30,000 is warned about and raised to 50,000.
                If (MRSG2 < 50000 And MRSG2 > -9999999) Or MRSG2 > 1000000 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 50,000-1,000,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG2 = -9999999 Then
                    MRSG2 = 525000
                End If
                If MRSG2 < 50000 Then
                    MRSG2 = 50000
                End If
                If MRSG2 > 1000000 Then
                    MRSG2 = 1000000
                End If
                txtMRSG2.Text = MRSG2.ToString
            End If
            If RadMetric.Checked = True Then
                Try
                    MRSG2 = Double.Parse(txtMRSG2.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    ' 3620 MPa is about 525,018 psi after scaling.
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 3,620 MPa will be used.")
                    MRSG2 = -9999999
                End Try
                If (MRSG2 < 345 And MRSG2 > -9999999) Or MRSG2 > 6900 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 345-6,900 MPa.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG2 = -9999999 Then
                    MRSG2 = 3620
                End If
                If MRSG2 < 345 Then
                    MRSG2 = 345
                End If
                If MRSG2 > 6900 Then
                    MRSG2 = 6900
                End If
                txtMRSG2.Text = MRSG2.ToString
            End If
        End If


        ' Example for this index: 400,000 psi is warned about and lowered to 300,000.
        If CBLayer2.SelectedIndex = 4 Then
            If RadMetric.Checked = False Then
                Try
                    MRSG2 = Double.Parse(txtMRSG2.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 170,000 psi will be used.")
                    MRSG2 = -9999999
                End Try
                If (MRSG2 < 40000 And MRSG2 > -9999999) Or MRSG2 > 300000 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 40,000-300,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG2 = -9999999 Then
                    MRSG2 = 170000
                End If
                If MRSG2 < 40000 Then
                    MRSG2 = 40000
                End If
                If MRSG2 > 300000 Then
                    MRSG2 = 300000
                End If
                txtMRSG2.Text = MRSG2.ToString
            End If
            If RadMetric.Checked = True Then
                Try
                    MRSG2 = Double.Parse(txtMRSG2.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    ' 1200 MPa is about 174,039 psi after scaling.
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 1,200 MPa will be used.")
                    MRSG2 = -9999999
                End Try
                ' Example: 200 MPa is raised to 275.
                If (MRSG2 < 275 And MRSG2 > -9999999) Or MRSG2 > 2100 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 275-2,100 MPa.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG2 = -9999999 Then
                    MRSG2 = 1200
                End If
                If MRSG2 < 275 Then
                    MRSG2 = 275
                End If
                If MRSG2 > 2100 Then
                    MRSG2 = 2100
                End If
                txtMRSG2.Text = MRSG2.ToString
            End If
        End If


        ' Example for this index: 10,000 psi is raised to 20,000 and 90,000 is lowered to 70,000,
        ' each after a warning.
        If CBLayer2.SelectedIndex = 5 Then
            If RadMetric.Checked = False Then
                Try
                    MRSG2 = Double.Parse(txtMRSG2.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 45,000 psi will be used.")
                    MRSG2 = -9999999
                End Try
                If (MRSG2 < 20000 And MRSG2 > -9999999) Or MRSG2 > 70000 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 20,000-70,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG2 = -9999999 Then
                    MRSG2 = 45000
                End If
                If MRSG2 < 20000 Then
                    MRSG2 = 20000
                End If
                If MRSG2 > 70000 Then
                    MRSG2 = 70000
                End If
                txtMRSG2.Text = MRSG2.ToString
            End If
            If RadMetric.Checked = True Then
                Try
                    MRSG2 = Double.Parse(txtMRSG2.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    ' 320 MPa is about 46,410 psi after scaling.
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 320 MPa will be used.")
                    MRSG2 = -9999999
                End Try
                If (MRSG2 < 130 And MRSG2 > -9999999) Or MRSG2 > 500 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 130-500 MPa.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG2 = -9999999 Then
                    MRSG2 = 320
                End If
                If MRSG2 < 130 Then
                    MRSG2 = 130
                End If
                If MRSG2 > 500 Then
                    MRSG2 = 500
                End If
                txtMRSG2.Text = MRSG2.ToString
            End If
        End If


        ' Example for this index: 60,000 psi is warned about and lowered to 45,000.
        If CBLayer2.SelectedIndex = 6 Then
            If RadMetric.Checked = False Then
                Try
                    MRSG2 = Double.Parse(txtMRSG2.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 30,000 psi will be used.")
                    MRSG2 = -9999999
                End Try
                If (MRSG2 < 15000 And MRSG2 > -9999999) Or MRSG2 > 45000 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 15,000-45,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG2 = -9999999 Then
                    MRSG2 = 30000
                End If
                If MRSG2 < 15000 Then
                    MRSG2 = 15000
                End If
                If MRSG2 > 45000 Then
                    MRSG2 = 45000
                End If
                txtMRSG2.Text = MRSG2.ToString
            End If
            If RadMetric.Checked = True Then
                Try
                    MRSG2 = Double.Parse(txtMRSG2.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    ' 200 MPa is about 29,006 psi after scaling.
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 200 MPa will be used.")
                    MRSG2 = -9999999
                End Try
                If (MRSG2 < 100 And MRSG2 > -9999999) Or MRSG2 > 310 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 100-310 MPa.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG2 = -9999999 Then
                    MRSG2 = 200
                End If
                If MRSG2 < 100 Then
                    MRSG2 = 100
                End If
                If MRSG2 > 310 Then
                    MRSG2 = 310
                End If
                txtMRSG2.Text = MRSG2.ToString
            End If
        End If


        ' Example for this index: 1,000 psi is warned about and raised to 3,000.
        If CBLayer2.SelectedIndex = 7 Then
            If RadMetric.Checked = False Then
                Try
                    MRSG2 = Double.Parse(txtMRSG2.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 22,000 psi will be used.")
                    MRSG2 = -9999999
                End Try
                If (MRSG2 < 3000 And MRSG2 > -9999999) Or MRSG2 > 40000 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 3,000-40,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG2 = -9999999 Then
                    MRSG2 = 22000
                End If
                If MRSG2 < 3000 Then
                    MRSG2 = 3000
                End If
                If MRSG2 > 40000 Then
                    MRSG2 = 40000
                End If
                txtMRSG2.Text = MRSG2.ToString
            End If
            If RadMetric.Checked = True Then
                Try
                    MRSG2 = Double.Parse(txtMRSG2.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    ' 150 MPa is about 21,755 psi after scaling.
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 150 MPa will be used.")
                    MRSG2 = -9999999
                End Try
                If (MRSG2 < 20 And MRSG2 > -9999999) Or MRSG2 > 275 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 20-275 MPa.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG2 = -9999999 Then
                    MRSG2 = 150
                End If
                If MRSG2 < 20 Then
                    MRSG2 = 20
                End If
                If MRSG2 > 275 Then
                    MRSG2 = 275
                End If
                ' After the layer-2 blocks, if layer 2's index has a matching block, txtMRSG2
                ' holds an in-range number. The k sections scale that text, not MRSG2 as left
                ' here.
                txtMRSG2.Text = MRSG2.ToString
            End If
        End If


        ' Layer 3 repeats the same ranges and defaults. Only the three-layer k section reads
        ' txtMRSG3 afterwards.
        If CBLayer3.SelectedIndex = 0 Then
            ' As for layers 1 and 2, at most one of the eight CBLayer3 blocks runs. With no
            ' selection, txtMRSG3 is left as typed.
            If RadMetric.Checked = False Then
                Try
                    ' Parsing follows the same culture rules as layer 1, so in a culture that
                    ' groups with commas, "1,500,000" is read as 1500000.
                    MRSG3 = Double.Parse(txtMRSG3.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 1,500,000 psi will be used.")
                    ' Same sentinel rule: it is excluded from the warning and replaced by the
                    ' default before clamping.
                    MRSG3 = -9999999
                End Try
                If (MRSG3 < 1000000 And MRSG3 > -9999999) Or MRSG3 > 2000000 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 1,000,000-2,000,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                End If
                ' Must come before the clamps, or the sentinel would end at the minimum instead of
                ' the default.
                If MRSG3 = -9999999 Then
                    MRSG3 = 1500000
                End If
                If MRSG3 < 1000000 Then
                    MRSG3 = 1000000
                End If
                If MRSG3 > 2000000 Then
                    MRSG3 = 2000000
                End If
                ' The three-layer k section parses this box again.
                txtMRSG3.Text = MRSG3.ToString
            End If
            If RadMetric.Checked = True Then
                Try
                    MRSG3 = Double.Parse(txtMRSG3.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    ' The MPa default scales to about 1,501,088 psi in the three-layer section.
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 10,350 MPa will be used.")
                    MRSG3 = -9999999
                End Try
                ' Example: 6000 MPa is warned about and raised to 6900.
                If (MRSG3 < 6900 And MRSG3 > -9999999) Or MRSG3 > 13800 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 6,900-13,800 MPa.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG3 = -9999999 Then
                    MRSG3 = 10350
                End If
                If MRSG3 < 6900 Then
                    MRSG3 = 6900
                End If
                If MRSG3 > 13800 Then
                    MRSG3 = 13800
                End If
                txtMRSG3.Text = MRSG3.ToString
            End If
        End If


        ' Example for this index: 1,200,000 psi is warned about and lowered to 1,000,000.
        If CBLayer3.SelectedIndex = 1 Then
            If RadMetric.Checked = False Then
                Try
                    MRSG3 = Double.Parse(txtMRSG3.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 750,000 psi will be used.")
                    MRSG3 = -9999999
                End Try
                If (MRSG3 < 500000 And MRSG3 > -9999999) Or MRSG3 > 1000000 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 500,000-1,000,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG3 = -9999999 Then
                    MRSG3 = 750000
                End If
                If MRSG3 < 500000 Then
                    MRSG3 = 500000
                End If
                If MRSG3 > 1000000 Then
                    MRSG3 = 1000000
                End If
                txtMRSG3.Text = MRSG3.ToString
            End If
            If RadMetric.Checked = True Then
                Try
                    MRSG3 = Double.Parse(txtMRSG3.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    ' 5200 MPa scales to about 754,170 psi.
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 5,200 MPa will be used.")
                    MRSG3 = -9999999
                End Try
                If (MRSG3 < 3500 And MRSG3 > -9999999) Or MRSG3 > 6900 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 3,500-6,900 MPa.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG3 = -9999999 Then
                    MRSG3 = 5200
                End If
                If MRSG3 < 3500 Then
                    MRSG3 = 3500
                End If
                If MRSG3 > 6900 Then
                    MRSG3 = 6900
                End If
                txtMRSG3.Text = MRSG3.ToString
            End If
        End If


        ' Example for this index: 349,999 psi is warned about and raised to 350,000.
        If CBLayer3.SelectedIndex = 2 Then
            If RadMetric.Checked = False Then
                Try
                    MRSG3 = Double.Parse(txtMRSG3.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 675,000 psi will be used.")
                    MRSG3 = -9999999
                End Try
                If (MRSG3 < 350000 And MRSG3 > -9999999) Or MRSG3 > 1000000 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 350,000-1,000,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG3 = -9999999 Then
                    MRSG3 = 675000
                End If
                If MRSG3 < 350000 Then
                    MRSG3 = 350000
                End If
                If MRSG3 > 1000000 Then
                    MRSG3 = 1000000
                End If
                txtMRSG3.Text = MRSG3.ToString
            End If
            If RadMetric.Checked = True Then
                Try
                    MRSG3 = Double.Parse(txtMRSG3.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    ' 4650 MPa scales to about 674,402 psi.
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 4,650 MPa will be used.")
                    MRSG3 = -9999999
                End Try
                If (MRSG3 < 2400 And MRSG3 > -9999999) Or MRSG3 > 6900 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 2,400-6,900 MPa.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG3 = -9999999 Then
                    MRSG3 = 4650
                End If
                If MRSG3 < 2400 Then
                    MRSG3 = 2400
                End If
                If MRSG3 > 6900 Then
                    MRSG3 = 6900
                End If
                txtMRSG3.Text = MRSG3.ToString
            End If
        End If


        ' Example for this index: 49,000 psi is warned about and raised to 50,000.
        If CBLayer3.SelectedIndex = 3 Then
            If RadMetric.Checked = False Then
                Try
                    MRSG3 = Double.Parse(txtMRSG3.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 525,000 psi will be used.")
                    MRSG3 = -9999999
                End Try
                If (MRSG3 < 50000 And MRSG3 > -9999999) Or MRSG3 > 1000000 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 50,000-1,000,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG3 = -9999999 Then
                    MRSG3 = 525000
                End If
                If MRSG3 < 50000 Then
                    MRSG3 = 50000
                End If
                If MRSG3 > 1000000 Then
                    MRSG3 = 1000000
                End If
                txtMRSG3.Text = MRSG3.ToString
            End If
            If RadMetric.Checked = True Then
                Try
                    MRSG3 = Double.Parse(txtMRSG3.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    ' 3620 MPa scales to about 525,018 psi.
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 3,620 MPa will be used.")
                    MRSG3 = -9999999
                End Try
                If (MRSG3 < 345 And MRSG3 > -9999999) Or MRSG3 > 6900 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 345-6,900 MPa.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG3 = -9999999 Then
                    MRSG3 = 3620
                End If
                If MRSG3 < 345 Then
                    MRSG3 = 345
                End If
                If MRSG3 > 6900 Then
                    MRSG3 = 6900
                End If
                txtMRSG3.Text = MRSG3.ToString
            End If
        End If


        ' Example for this index: 35,000 psi is warned about and raised to 40,000.
        If CBLayer3.SelectedIndex = 4 Then
            If RadMetric.Checked = False Then
                Try
                    MRSG3 = Double.Parse(txtMRSG3.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 170,000 psi will be used.")
                    MRSG3 = -9999999
                End Try
                If (MRSG3 < 40000 And MRSG3 > -9999999) Or MRSG3 > 300000 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 40,000-300,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG3 = -9999999 Then
                    MRSG3 = 170000
                End If
                If MRSG3 < 40000 Then
                    MRSG3 = 40000
                End If
                If MRSG3 > 300000 Then
                    MRSG3 = 300000
                End If
                txtMRSG3.Text = MRSG3.ToString
            End If
            If RadMetric.Checked = True Then
                Try
                    MRSG3 = Double.Parse(txtMRSG3.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    ' 1200 MPa scales to about 174,039 psi.
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 1,200 MPa will be used.")
                    MRSG3 = -9999999
                End Try
                If (MRSG3 < 275 And MRSG3 > -9999999) Or MRSG3 > 2100 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 275-2,100 MPa.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG3 = -9999999 Then
                    MRSG3 = 1200
                End If
                If MRSG3 < 275 Then
                    MRSG3 = 275
                End If
                If MRSG3 > 2100 Then
                    MRSG3 = 2100
                End If
                txtMRSG3.Text = MRSG3.ToString
            End If
        End If


        ' Example for this index: 75,000 psi is warned about and lowered to 70,000.
        If CBLayer3.SelectedIndex = 5 Then
            If RadMetric.Checked = False Then
                Try
                    MRSG3 = Double.Parse(txtMRSG3.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 45,000 psi will be used.")
                    MRSG3 = -9999999
                End Try
                If (MRSG3 < 20000 And MRSG3 > -9999999) Or MRSG3 > 70000 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 20,000-70,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG3 = -9999999 Then
                    MRSG3 = 45000
                End If
                If MRSG3 < 20000 Then
                    MRSG3 = 20000
                End If
                If MRSG3 > 70000 Then
                    MRSG3 = 70000
                End If
                txtMRSG3.Text = MRSG3.ToString
            End If
            If RadMetric.Checked = True Then
                Try
                    MRSG3 = Double.Parse(txtMRSG3.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    ' 320 MPa scales to about 46,410 psi.
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 320 MPa will be used.")
                    MRSG3 = -9999999
                End Try
                If (MRSG3 < 130 And MRSG3 > -9999999) Or MRSG3 > 500 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 130-500 MPa.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG3 = -9999999 Then
                    MRSG3 = 320
                End If
                If MRSG3 < 130 Then
                    MRSG3 = 130
                End If
                If MRSG3 > 500 Then
                    MRSG3 = 500
                End If
                txtMRSG3.Text = MRSG3.ToString
            End If
        End If


        ' Example for this index: 14,000 psi is warned about and raised to 15,000.
        If CBLayer3.SelectedIndex = 6 Then
            If RadMetric.Checked = False Then
                Try
                    MRSG3 = Double.Parse(txtMRSG3.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 30,000 psi will be used.")
                    MRSG3 = -9999999
                End Try
                If (MRSG3 < 15000 And MRSG3 > -9999999) Or MRSG3 > 45000 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 15,000-45,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG3 = -9999999 Then
                    MRSG3 = 30000
                End If
                If MRSG3 < 15000 Then
                    MRSG3 = 15000
                End If
                If MRSG3 > 45000 Then
                    MRSG3 = 45000
                End If
                txtMRSG3.Text = MRSG3.ToString
            End If
            If RadMetric.Checked = True Then
                Try
                    MRSG3 = Double.Parse(txtMRSG3.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    ' 200 MPa scales to about 29,006 psi.
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 200 MPa will be used.")
                    MRSG3 = -9999999
                End Try
                If (MRSG3 < 100 And MRSG3 > -9999999) Or MRSG3 > 310 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 100-310 MPa.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG3 = -9999999 Then
                    MRSG3 = 200
                End If
                If MRSG3 < 100 Then
                    MRSG3 = 100
                End If
                If MRSG3 > 310 Then
                    MRSG3 = 310
                End If
                txtMRSG3.Text = MRSG3.ToString
            End If
        End If


        ' Example for this index: 41,000 psi is warned about and lowered to 40,000.
        If CBLayer3.SelectedIndex = 7 Then
            If RadMetric.Checked = False Then
                Try
                    MRSG3 = Double.Parse(txtMRSG3.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 22,000 psi will be used.")
                    MRSG3 = -9999999
                End Try
                If (MRSG3 < 3000 And MRSG3 > -9999999) Or MRSG3 > 40000 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 3,000-40,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG3 = -9999999 Then
                    MRSG3 = 22000
                End If
                If MRSG3 < 3000 Then
                    MRSG3 = 3000
                End If
                If MRSG3 > 40000 Then
                    MRSG3 = 40000
                End If
                txtMRSG3.Text = MRSG3.ToString
            End If
            If RadMetric.Checked = True Then
                Try
                    MRSG3 = Double.Parse(txtMRSG3.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    ' 150 MPa scales to about 21,755 psi.
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 150 MPa will be used.")
                    MRSG3 = -9999999
                End Try
                If (MRSG3 < 20 And MRSG3 > -9999999) Or MRSG3 > 275 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 20-275 MPa.  The value you input will be adjusted to fall within the absolute range.")
                End If
                If MRSG3 = -9999999 Then
                    MRSG3 = 150
                End If
                If MRSG3 < 20 Then
                    MRSG3 = 20
                End If
                If MRSG3 > 275 Then
                    MRSG3 = 275
                End If
                ' This is the last modulus write-back. Only after it are the unit factors chosen
                ' and the k formulas run.
                txtMRSG3.Text = MRSG3.ToString
            End If
        End If


        ' Unit factors for the k section. They are picked from RadEnglish, while the checks above
        ' branch on RadMetric.
        If RadEnglish.Checked = True Then
            ' With English units the moduli are already in psi, so multiplying by 1 leaves every
            ' value the k section reads unchanged.
            convertermodulus_r_k = 1
            ' Thickness is already in inches, so the reparsed value reaches Math.Log as typed. For
            ' example, 6 stays 6.
            convertervalue = 1                'inches per inch
            ' The English rounding branches never divide by this factor, so its value matters only
            ' when RadEnglish is unchecked.
            shouldermultiplier = 1
        Else
            ' Scales MPa to psi so one psi-based formula serves both unit systems. For example, 67
            ' MPa × 145.03263223 ≈ 9,717 psi.
            convertermodulus_r_k = 145.03263223
            ' 50 mm × 0.03937 = 1.9685 in, slightly below the 2 in English minimum.
            convertervalue = 0.03937                        'inches per millimeter
            ' Metric k is the English-unit k divided by this value. For example, 161 / 3.683 ≈
            ' 43.7, which is the pair of default k values used at the end.
            shouldermultiplier = 3.683
        End If


        ' txtMRSG must hold a number here. It is parsed with no handler and no range check, unlike
        ' the layer fields.
        MRSG = Double.Parse(txtMRSG.Text) * convertermodulus_r_k
        ' The CBLayers index is how many layers take part: 0 uses none, 1 uses layer 1, 2 uses
        ' layers 1-2, 3 uses layers 1-3.
        If CBLayers.SelectedIndex = 0 Then
            ' With no layer, k is the subgrade modulus divided by 19.4. For example, 9,700 psi /
            ' 19.4 = 500.
            K = MRSG / 19.4
            ' English k is rounded to a whole number. Metric k is divided first, then rounded to
            ' one decimal.
            If RadEnglish.Checked = True Then
                ' Math.Round without a MidpointRounding argument rounds halves to even, so 500.5
                ' becomes 500 and 501.5 becomes 502.
                K = Math.Round(K, 0)
            Else
                ' Dividing before rounding keeps the precision: 500 / 3.683 = 135.76…, which
                ' rounds to 135.8.
                K = K / shouldermultiplier
                ' This also rounds halves to even. Because K.ToString drops trailing zeros, a
                ' result such as 135.0 is shown as 135.
                K = Math.Round(K, 1)
            End If
            ' txtk is written again unconditionally at the end, after the possible default.
            txtk.Text = K.ToString

        End If


        ' This section uses only layer 1's modulus and thickness. Any values in the layer-2 and
        ' layer-3 thickness boxes are left as typed.
        If CBLayers.SelectedIndex = 1 Then
            ' Parses the box written during the modulus check, so the clamped value is the one
            ' scaled. If no type is chosen for layer 1, the text is used as typed.
            If Double.TryParse(txtMRSG1.Text, MRSG1) Then MRSG1 = MRSG1 * convertermodulus_r_k
            ' Thickness has only a lower bound, 2 in or 50 mm. No upper limit is applied.
            If RadMetric.Checked = False Then
                ' Unlike the moduli, thickness is checked inside the k sections, so txtSGTHK1 is
                ' corrected only when CBLayers selects at least one layer.
                Try
                    ' "6" parses to 6, while text with a unit such as "6 in" throws
                    ' FormatException and falls through to the default.
                    SGTHK1 = Double.Parse(txtSGTHK1.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    ' The message names layer 1 and the 2-inch default, which is also the floor
                    ' applied below.
                    MessageBox.Show("You did not enter a number for Layer 1 thickness.  A default value of 2 inches will be used.")
                    ' Same sentinel as for the moduli. It is kept out of the warning and replaced
                    ' by the default.
                    SGTHK1 = -9999999
                End Try
                ' The sentinel is excluded so a missing entry shows only the parse message, not a
                ' range warning as well.
                If SGTHK1 < 2 And SGTHK1 > -9999999 Then
                    ' Example: 1.5 inches is warned about and raised to 2, while exactly 2 passes
                    ' with no warning.
                    MessageBox.Show("Layer 1 thickness specified is out of acceptable range.  The minimum value is 2 inches.  The value you input will be adjusted to 2 inches.")
                End If
                ' The default equals the minimum, so here the order relative to the clamp does not
                ' change the result.
                If SGTHK1 = -9999999 Then
                    SGTHK1 = 2
                End If
                ' Raising zero or negative thickness to 2 keeps Math.Log finite. Math.Log(0) is
                ' negative infinity and Math.Log of a negative number is NaN.
                If SGTHK1 < 2 Then
                    SGTHK1 = 2
                End If
                ' The value is written back because it is parsed again just below before
                ' conversion.
                txtSGTHK1.Text = SGTHK1.ToString
            End If
            ' Example: 150 mm passes through this block unchanged and is converted only by the
            ' reparse further down.
            If RadMetric.Checked = True Then
                Try
                    ' Metric thickness is read in millimeters. The conversion to inches happens
                    ' after the box is rewritten.
                    SGTHK1 = Double.Parse(txtSGTHK1.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    ' The 50 mm default is also the metric floor, so the default and the clamp
                    ' agree.
                    MessageBox.Show("You did not enter a number for Layer 1 thickness.  A default value of 50 mm will be used.")
                    SGTHK1 = -9999999
                End Try
                ' The 50 mm minimum corresponds to about 1.97 in after conversion.
                If SGTHK1 < 50 And SGTHK1 > -9999999 Then
                    ' Example: 40 mm is warned about and raised to 50.
                    MessageBox.Show("Layer 1 thickness specified is out of acceptable range.  The minimum value is 50 mm.  The value you input will be adjusted to 50 mm.")
                End If
                If SGTHK1 = -9999999 Then
                    SGTHK1 = 50
                End If
                ' Same reason as the English clamp: it keeps Math.Log of the converted thickness
                ' finite.
                If SGTHK1 < 50 Then
                    SGTHK1 = 50
                End If
                ' The box keeps showing millimeters. Because one of the two blocks has rewritten
                ' it, the reparse below, which has no handler, reads a valid number and converts
                ' it. For example, 150 mm becomes 5.9055 in.
                txtSGTHK1.Text = SGTHK1.ToString
            End If
            ' Reparsed from the box and converted to inches, the only unit the formula below
            ' accepts.
            SGTHK1 = Double.Parse(txtSGTHK1.Text) * convertervalue
            ' ln k = -2.807 + 0.1253(ln h)² + 1.062 ln Msg + 0.1282 ln h ln Mb - 0.4144 ln h -
            ' 0.0581 ln Mb - 0.1317 ln h ln Msg, with h in inches and moduli in psi. Example: Msg
            ' 9,700, h 6, Mb 1,500,000 gives ln k ≈ 6.876, so k ≈ 969.
            K = Math.Exp(-2.807 + 0.1253 * (Math.Log(SGTHK1) ^ 2) + 1.062 * Math.Log(MRSG) + 0.1282 * Math.Log(SGTHK1) * Math.Log(MRSG1) - 0.4144 * Math.Log(SGTHK1) - 0.0581 * Math.Log(MRSG1) - 0.1317 * Math.Log(SGTHK1) * Math.Log(MRSG))
            ' K is in English units here whichever unit system was used for input, because every
            ' modulus and thickness was converted before the formula.
            If RadEnglish.Checked = True Then
                ' Same rounding rule as the no-layer case.
                K = Math.Round(K, 0)
            Else
                ' Division before rounding, as in the no-layer case.
                K = K / shouldermultiplier
                ' A computed English k of 969 would show as 263.1 (969 / 3.683 ≈ 263.1).
                K = Math.Round(K, 1)
            End If
            ' The same text is written again at the end unless the default k replaces it.
            txtk.Text = K.ToString

        End If


        ' Two layers: layer 1 is checked exactly as in the one-layer case, then layer 2 gets the
        ' same thickness rules.
        If CBLayers.SelectedIndex = 2 Then
            ' Reads the box written during the modulus check and scales it to psi.
            If Double.TryParse(txtMRSG1.Text, MRSG1) Then MRSG1 = MRSG1 * convertermodulus_r_k
            ' Layer 1 thickness is checked exactly as in the one-layer section, and it is written
            ' back and converted before any layer-2 input is read.
            If RadMetric.Checked = False Then
                Try
                    SGTHK1 = Double.Parse(txtSGTHK1.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    ' Each failed thickness parse shows its own message, so one click can show
                    ' messages for both layers in turn.
                    MessageBox.Show("You did not enter a number for Layer 1 thickness.  A default value of 2 inches will be used.")
                    SGTHK1 = -9999999
                End Try
                ' Example: 0 inches is warned about and raised to 2, which keeps Math.Log(SGTHK1)
                ' at about 0.693.
                If SGTHK1 < 2 And SGTHK1 > -9999999 Then
                    MessageBox.Show("Layer 1 thickness specified is out of acceptable range.  The minimum value is 2 inches.  The value you input will be adjusted to 2 inches.")
                End If
                If SGTHK1 = -9999999 Then
                    SGTHK1 = 2
                End If
                If SGTHK1 < 2 Then
                    SGTHK1 = 2
                End If
                txtSGTHK1.Text = SGTHK1.ToString
            End If
            ' The metric block uses 50 mm as both floor and default, as in the one-layer section.
            If RadMetric.Checked = True Then
                Try
                    SGTHK1 = Double.Parse(txtSGTHK1.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for Layer 1 thickness.  A default value of 50 mm will be used.")
                    SGTHK1 = -9999999
                End Try
                ' Example: 25 mm is warned about and raised to 50.
                If SGTHK1 < 50 And SGTHK1 > -9999999 Then
                    MessageBox.Show("Layer 1 thickness specified is out of acceptable range.  The minimum value is 50 mm.  The value you input will be adjusted to 50 mm.")
                End If
                If SGTHK1 = -9999999 Then
                    SGTHK1 = 50
                End If
                If SGTHK1 < 50 Then
                    SGTHK1 = 50
                End If
                ' The value is written back in millimeters, and the reparse below converts it.
                txtSGTHK1.Text = SGTHK1.ToString
            End If
            ' Layer 1 thickness is converted before layer 2 is read. Both feed the chained formula
            ' below.
            SGTHK1 = Double.Parse(txtSGTHK1.Text) * convertervalue
            ' If no type is chosen for layer 2, this is the text as typed.
            If Double.TryParse(txtMRSG2.Text, MRSG2) Then MRSG2 = MRSG2 * convertermodulus_r_k
            ' Layer 2 thickness is checked independently of layer 1. For example, layer 1 at 6
            ' inches and layer 2 at 1 inch leaves layer 1 alone and raises layer 2 to 2.
            If RadMetric.Checked = False Then
                Try
                    SGTHK2 = Double.Parse(txtSGTHK2.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    ' This message names layer 2, so the user can tell the two thickness prompts
                    ' apart.
                    MessageBox.Show("You did not enter a number for Layer 2 thickness.  A default value of 2 inches will be used.")
                    ' Same sentinel handling as layer 1.
                    SGTHK2 = -9999999
                End Try
                ' The sentinel is excluded, so only the parse message is shown for a missing
                ' entry.
                If SGTHK2 < 2 And SGTHK2 > -9999999 Then
                    ' Example: 1 inch is warned about and raised to 2.
                    MessageBox.Show("Layer 2 thickness specified is out of acceptable range.  The minimum value is 2 inches.  The value you input will be adjusted to 2 inches.")
                End If
                If SGTHK2 = -9999999 Then
                    SGTHK2 = 2
                End If
                ' Keeps Math.Log(SGTHK2) finite, as for layer 1.
                If SGTHK2 < 2 Then
                    SGTHK2 = 2
                End If
                txtSGTHK2.Text = SGTHK2.ToString
            End If
            ' Example: 80 mm passes unchanged and becomes 3.1496 in after conversion.
            If RadMetric.Checked = True Then
                Try
                    SGTHK2 = Double.Parse(txtSGTHK2.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for Layer 2 thickness.  A default value of 50 mm will be used.")
                    SGTHK2 = -9999999
                End Try
                ' Example: 30 mm is warned about and raised to 50.
                If SGTHK2 < 50 And SGTHK2 > -9999999 Then
                    MessageBox.Show("Layer 2 thickness specified is out of acceptable range.  The minimum value is 50 mm.  The value you input will be adjusted to 50 mm.")
                End If
                If SGTHK2 = -9999999 Then
                    SGTHK2 = 50
                End If
                If SGTHK2 < 50 Then
                    SGTHK2 = 50
                End If
                ' The value is written back in millimeters before the reparse converts it to
                ' inches.
                txtSGTHK2.Text = SGTHK2.ToString
            End If
            ' Converted to inches, like layer 1.
            SGTHK2 = Double.Parse(txtSGTHK2.Text) * convertervalue
            ' Layer 1 is applied first, directly on the subgrade modulus.
            K = Math.Exp(-2.807 + 0.1253 * (Math.Log(SGTHK1) ^ 2) + 1.062 * Math.Log(MRSG) + 0.1282 * Math.Log(SGTHK1) * Math.Log(MRSG1) - 0.4144 * Math.Log(SGTHK1) - 0.0581 * Math.Log(MRSG1) - 0.1317 * Math.Log(SGTHK1) * Math.Log(MRSG))
            ' Turns the layer-1 k back into an equivalent modulus, the inverse of the /19.4 in the
            ' no-layer case. For example, 969 × 19.4 ≈ 18,800 psi.
            K = K * 19.4
            ' Same formula, with that equivalent modulus in place of MRSG, so layer 2 sits on the
            ' layer-1 result. Swapping the layers generally changes k.
            K = Math.Exp(-2.807 + 0.1253 * (Math.Log(SGTHK2) ^ 2) + 1.062 * Math.Log(K) + 0.1282 * Math.Log(SGTHK2) * Math.Log(MRSG2) - 0.4144 * Math.Log(SGTHK2) - 0.0581 * Math.Log(MRSG2) - 0.1317 * Math.Log(SGTHK2) * Math.Log(K))
            ' Only the final k is rounded and converted. The intermediate k stays in unrounded
            ' English units.
            If RadEnglish.Checked = True Then
                ' Example: a chained result of 512.5 rounds to 512 under the halves-to-even rule.
                K = Math.Round(K, 0)
            Else
                ' Example: a final English k of 300 shows as 81.5 (300 / 3.683 ≈ 81.46).
                K = K / shouldermultiplier
                K = Math.Round(K, 1)
            End If
            ' This is overwritten at the end by the default if an enabled layer type is
            ' unselected.
            txtk.Text = K.ToString

        End If


        ' Three layers: the same layer-1 and layer-2 rules as before, then layer 3.
        If CBLayers.SelectedIndex = 3 Then
            ' Reads the checked box and scales it to psi.
            If Double.TryParse(txtMRSG1.Text, MRSG1) Then MRSG1 = MRSG1 * convertermodulus_r_k
            ' Layer 1 thickness is validated, written back and converted before any layer-2 input
            ' is read, so the thickness messages appear in layer order.
            If RadMetric.Checked = False Then
                Try
                    SGTHK1 = Double.Parse(txtSGTHK1.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    ' The default is 2 inches, as in the one- and two-layer sections.
                    MessageBox.Show("You did not enter a number for Layer 1 thickness.  A default value of 2 inches will be used.")
                    SGTHK1 = -9999999
                End Try
                ' Example: -3 inches is warned about and raised to 2.
                If SGTHK1 < 2 And SGTHK1 > -9999999 Then
                    MessageBox.Show("Layer 1 thickness specified is out of acceptable range.  The minimum value is 2 inches.  The value you input will be adjusted to 2 inches.")
                End If
                If SGTHK1 = -9999999 Then
                    SGTHK1 = 2
                End If
                If SGTHK1 < 2 Then
                    SGTHK1 = 2
                End If
                txtSGTHK1.Text = SGTHK1.ToString
            End If
            ' The same metric rules apply as before: a 50 mm floor that is also the default.
            If RadMetric.Checked = True Then
                Try
                    SGTHK1 = Double.Parse(txtSGTHK1.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for Layer 1 thickness.  A default value of 50 mm will be used.")
                    SGTHK1 = -9999999
                End Try
                ' Example: 45 mm is warned about and raised to 50.
                If SGTHK1 < 50 And SGTHK1 > -9999999 Then
                    MessageBox.Show("Layer 1 thickness specified is out of acceptable range.  The minimum value is 50 mm.  The value you input will be adjusted to 50 mm.")
                End If
                If SGTHK1 = -9999999 Then
                    SGTHK1 = 50
                End If
                If SGTHK1 < 50 Then
                    SGTHK1 = 50
                End If
                ' The value is written back in millimeters and converted by the reparse below.
                txtSGTHK1.Text = SGTHK1.ToString
            End If
            ' Converted to inches before layer 2 is read.
            SGTHK1 = Double.Parse(txtSGTHK1.Text) * convertervalue
            ' Scaled to psi like layer 1.
            If Double.TryParse(txtMRSG2.Text, MRSG2) Then MRSG2 = MRSG2 * convertermodulus_r_k
            ' Layer 2 thickness uses the same 2-inch floor and is checked independently of layers
            ' 1 and 3.
            If RadMetric.Checked = False Then
                Try
                    SGTHK2 = Double.Parse(txtSGTHK2.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for Layer 2 thickness.  A default value of 2 inches will be used.")
                    SGTHK2 = -9999999
                End Try
                ' Example: 1.9 inches is warned about and raised to 2.
                If SGTHK2 < 2 And SGTHK2 > -9999999 Then
                    MessageBox.Show("Layer 2 thickness specified is out of acceptable range.  The minimum value is 2 inches.  The value you input will be adjusted to 2 inches.")
                End If
                If SGTHK2 = -9999999 Then
                    SGTHK2 = 2
                End If
                If SGTHK2 < 2 Then
                    SGTHK2 = 2
                End If
                txtSGTHK2.Text = SGTHK2.ToString
            End If
            If RadMetric.Checked = True Then
                Try
                    SGTHK2 = Double.Parse(txtSGTHK2.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for Layer 2 thickness.  A default value of 50 mm will be used.")
                    SGTHK2 = -9999999
                End Try
                ' Example: 49 mm is warned about and raised to 50.
                If SGTHK2 < 50 And SGTHK2 > -9999999 Then
                    MessageBox.Show("Layer 2 thickness specified is out of acceptable range.  The minimum value is 50 mm.  The value you input will be adjusted to 50 mm.")
                End If
                If SGTHK2 = -9999999 Then
                    SGTHK2 = 50
                End If
                If SGTHK2 < 50 Then
                    SGTHK2 = 50
                End If
                ' The value is written back in millimeters before conversion.
                txtSGTHK2.Text = SGTHK2.ToString
            End If
            ' Converted to inches before layer 3 is read.
            SGTHK2 = Double.Parse(txtSGTHK2.Text) * convertervalue
            ' If no type is chosen for layer 3, this is the text as typed.
            If Double.TryParse(txtMRSG3.Text, MRSG3) Then MRSG3 = MRSG3 * convertermodulus_r_k
            ' Layer 3 thickness is the last input checked before the three chained formulas run.
            If RadMetric.Checked = False Then
                Try
                    SGTHK3 = Double.Parse(txtSGTHK3.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    ' This message names layer 3. Its default, like the others, equals the 2-inch
                    ' floor.
                    MessageBox.Show("You did not enter a number for Layer 3 thickness.  A default value of 2 inches will be used.")
                    ' Same sentinel handling as layers 1 and 2.
                    SGTHK3 = -9999999
                End Try
                ' The sentinel is excluded, so only the parse message is shown for a missing
                ' entry.
                If SGTHK3 < 2 And SGTHK3 > -9999999 Then
                    ' Example: 0.5 inches is warned about and raised to 2.
                    MessageBox.Show("Layer 3 thickness specified is out of acceptable range.  The minimum value is 2 inches.  The value you input will be adjusted to 2 inches.")
                End If
                If SGTHK3 = -9999999 Then
                    SGTHK3 = 2
                End If
                ' Keeps Math.Log(SGTHK3) finite.
                If SGTHK3 < 2 Then
                    SGTHK3 = 2
                End If
                txtSGTHK3.Text = SGTHK3.ToString
            End If
            ' Example: 200 mm passes unchanged and becomes 7.874 in after conversion.
            If RadMetric.Checked = True Then
                Try
                    SGTHK3 = Double.Parse(txtSGTHK3.Text)
                Catch FormatExeption As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for Layer 3 thickness.  A default value of 50 mm will be used.")
                    SGTHK3 = -9999999
                End Try
                ' Example: 10 mm is warned about and raised to 50.
                If SGTHK3 < 50 And SGTHK3 > -9999999 Then
                    MessageBox.Show("Layer 3 thickness specified is out of acceptable range.  The minimum value is 50 mm.  The value you input will be adjusted to 50 mm.")
                End If
                If SGTHK3 = -9999999 Then
                    SGTHK3 = 50
                End If
                If SGTHK3 < 50 Then
                    SGTHK3 = 50
                End If
                ' The value is written back in millimeters, and the reparse below converts it.
                txtSGTHK3.Text = SGTHK3.ToString
            End If
            ' All three thicknesses are in inches from here on.
            SGTHK3 = Double.Parse(txtSGTHK3.Text) * convertervalue
            ' Layer 1 on the subgrade modulus.
            K = Math.Exp(-2.807 + 0.1253 * (Math.Log(SGTHK1) ^ 2) + 1.062 * Math.Log(MRSG) + 0.1282 * Math.Log(SGTHK1) * Math.Log(MRSG1) - 0.4144 * Math.Log(SGTHK1) - 0.0581 * Math.Log(MRSG1) - 0.1317 * Math.Log(SGTHK1) * Math.Log(MRSG))
            ' Back to an equivalent modulus for the next layer.
            K = K * 19.4
            ' Layer 2 on the layer-1 result.
            K = Math.Exp(-2.807 + 0.1253 * (Math.Log(SGTHK2) ^ 2) + 1.062 * Math.Log(K) + 0.1282 * Math.Log(SGTHK2) * Math.Log(MRSG2) - 0.4144 * Math.Log(SGTHK2) - 0.0581 * Math.Log(MRSG2) - 0.1317 * Math.Log(SGTHK2) * Math.Log(K))
            ' Back to an equivalent modulus again, so layer 3 sees a psi value.
            K = K * 19.4
            ' Layer 3 on the layer-2 result. Only this last k is rounded and shown.
            K = Math.Exp(-2.807 + 0.1253 * (Math.Log(SGTHK3) ^ 2) + 1.062 * Math.Log(K) + 0.1282 * Math.Log(SGTHK3) * Math.Log(MRSG3) - 0.4144 * Math.Log(SGTHK3) - 0.0581 * Math.Log(MRSG3) - 0.1317 * Math.Log(SGTHK3) * Math.Log(K))
            ' After three formulas K is still in English units, and the conversion and rounding
            ' below are applied once.
            If RadEnglish.Checked = True Then
                K = Math.Round(K, 0)
            Else
                K = K / shouldermultiplier
                ' Example: a final English k of 400 shows as 108.6 (400 / 3.683 ≈ 108.61).
                K = Math.Round(K, 1)
            End If
            ' This is replaced at the end if the default k applies.
            txtk.Text = K.ToString

        End If


        ' This check comes after the computation, so the default replaces any computed k. Only
        ' enabled combo boxes count, so an unused layer can stay unselected. Index 0 (no layers)
        ' never falls back.
        If CBLayers.SelectedIndex > 0 And ((CBLayer1.Enabled = True And CBLayer1.SelectedIndex = -1) Or (CBLayer2.Enabled = True And CBLayer2.SelectedIndex = -1) Or (CBLayer3.Enabled = True And CBLayer3.SelectedIndex = -1)) Then
            ' This message comes after every modulus and thickness message of the click, because
            ' the check runs only once the k sections are done.
            MessageBox.Show("Base(s)/Subbase(s) type(s) not selected and defined.  The default k-value will be used instead.")
            ' The default ignores every input, so neither the subgrade modulus nor any layer value
            ' affects it.
            If RadEnglish.Checked = True Then
                ' 161 (English) and 43.7 (metric) are the same value: 161 / 3.683 ≈ 43.7.
                K = 161
            Else
                ' 43.7 is assigned without rounding, so it keeps its one decimal when shown.
                K = 43.7
            End If

        End If

        ' Writes K in every case, including the default. If nothing is selected in CBLayers, K is
        ' still 0 here.
        txtk.Text = K.ToString

    End Sub

End Class
