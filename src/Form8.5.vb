Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks every base/subbase modulus box and each needed thickness box against limits for the
    ''' chosen material and unit system, and writes the corrected values back. It then computes the
    ''' composite k-value from the subgrade modulus and up to three layers, displays it, saves
    ''' inputs and result through Results, and closes the form.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' mrsb is scratch space shared by every validation block. The values used in the formulas
        ' are read separately into mrsb1 to mrsb3 later on.
        Dim mrsb As Double
        ' After scaling, mrsg holds the subgrade modulus in English units, and mrsb1 to mrsb3 hold
        ' the layer moduli in the same units. As locals they start at 0, and Double.TryParse also
        ' sets its result to 0 when the box text does not parse.
        Dim mrsg, mrsb1, mrsb2, mrsb3 As Double
        ' Each thickness variable first holds the entered value in the form's own unit. It is then
        ' overwritten with inches before the regression, so its unit changes partway through a
        ' branch. k carries the result from one regression pass into the next.
        Dim thk1, thk2, thk3, k As Double
        ' Index 0 is saved as "Econocrete / Lean Concrete Base". Each material index has its own
        ' English and metric limits and default. The same table is repeated for CBLayer2 and
        ' CBLayer3 and has to stay identical in all three places. A combo with no selection (-1)
        ' matches none of the blocks, so its box is left unchecked.
        If CBLayer1.SelectedIndex = 0 Then
            ' Exactly one of the two unit branches runs, because one tests RadMetric.Checked and
            ' the other its negation. The English branch uses psi limits and the metric branch
            ' uses MPa.
            If Not RadMetric.Checked Then
                ' An empty box, or any text that is not a number, makes Double.Parse throw
                ' FormatException. Only that exception type is caught here, and it sends the entry
                ' down the default path.
                Try
                    ' Double.Parse uses the current culture and accepts its thousands separator.
                    ' In a culture that groups digits with commas, "1,500,000" parses to 1500000,
                    ' and the write-back below stores it as "1500000".
                    mrsb = Double.Parse(txtMRSG1.Text)
                Catch fe As FormatException
                    ' The console line is only a trace. The message box that follows is the notice
                    ' the user actually sees.
                    Console.WriteLine("You did not enter a number.")
                    ' MessageBox.Show is modal, so the handler waits here until the user dismisses
                    ' the box. Each later warning then appears one after another, in the order of
                    ' the checks.
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 1,500,000 psi will be used.")
                    ' -9999999 marks a failed parse for the checks that follow. It never reaches
                    ' the text box, because it is replaced before the write-back.
                    mrsb = -9999999
                End Try
                ' The marker is left out of the range warning because a failed parse has already
                ' shown its own message naming the default. The limits are inclusive, so exactly
                ' 1,000,000 or 2,000,000 passes without a message.
                If (mrsb < 1000000 And mrsb > -9999999) Or mrsb > 2000000 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 1,000,000-2,000,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                ' The marker is below every lower limit, so it has to be replaced by the default
                ' before the lower clamp runs. If the two checks were reversed, an unparsed entry
                ' would end up at the minimum instead of the default.
                If mrsb = -9999999 Then
                    ' 1,500,000 is exactly halfway between the 1,000,000 and 2,000,000 limits.
                    mrsb = 1500000
                End If
                ' Example: 800,000 triggers the warning and is raised to 1,000,000 here. A
                ' negative entry such as -5 is also warned about and raised. A typed value of
                ' exactly -9999999 equals the marker, so it gets the default without the range
                ' warning. A value below the marker, such as -20,000,000, gets no warning but is
                ' still raised to the minimum.
                If mrsb < 1000000 Then
                    mrsb = 1000000
                End If
                ' Example: 2,500,000 triggers the warning and is lowered to 2,000,000. After the
                ' lower clamp the value is at least 1,000,000, so at most one of the two clamps
                ' changes it.
                If mrsb > 2000000 Then
                    mrsb = 2000000
                End If
                ' Writing the corrected value back is what makes the clamp and the default take
                ' effect, because the k-value code and the save both read this box again instead
                ' of the local variable.
                txtMRSG1.Text = mrsb.ToString
            End If
            ' The metric upper limit of 13,800 MPa scales to about 2,001,450 psi through the
            ' factor applied later. The English and metric ranges for this material therefore
            ' describe nearly the same band.
            If RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG1.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 10,350 MPa will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 6900 And mrsb > -9999999) Or mrsb > 13800 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 6,900-13,800 MPa.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    ' 10,350 MPa is exactly halfway between 6,900 and 13,800.
                    mrsb = 10350
                End If
                ' Example: 5,000 MPa shows the warning and becomes 6,900. An entry of 20,000 MPa
                ' becomes 13,800 in the next check.
                If mrsb < 6900 Then
                    mrsb = 6900
                End If
                If mrsb > 13800 Then
                    mrsb = 13800
                End If
                ' The box now holds the clamped number in MPa, for example "13800" after an entry
                ' of 15000. Conversion to English units happens only when the k-value code reads
                ' the box.
                txtMRSG1.Text = mrsb.ToString
            End If

        End If
        ' Index 1, saved as "Cement Treated Base": 500,000–1,000,000 psi with a default of
        ' 750,000, or 3,500–6,900 MPa with a default of 5,200.
        If CBLayer1.SelectedIndex = 1 Then
            If Not RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG1.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 750,000 psi will be used.")
                    mrsb = -9999999
                End Try
                ' The limits meet at the edges between materials. Exactly 1,000,000 psi is
                ' accepted here and also by the index 0 range, so switching the material between
                ' these two leaves such a value untouched.
                If (mrsb < 500000 And mrsb > -9999999) Or mrsb > 1000000 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 500,000-1,000,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    ' 750,000 is halfway between 500,000 and 1,000,000, which matches the message
                    ' shown on a failed parse.
                    mrsb = 750000
                End If
                If mrsb < 500000 Then
                    mrsb = 500000
                End If
                If mrsb > 1000000 Then
                    mrsb = 1000000
                End If
                txtMRSG1.Text = mrsb.ToString
            End If
            ' The metric lower limit of 3,500 MPa scales to about 507,614 psi, a little above the
            ' 500,000 psi English minimum for the same material.
            If RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG1.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 5,200 MPa will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 3500 And mrsb > -9999999) Or mrsb > 6900 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 3,500-6,900 MPa.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    ' 5,200 MPa is halfway between 3,500 and 6,900.
                    mrsb = 5200
                End If
                If mrsb < 3500 Then
                    mrsb = 3500
                End If
                If mrsb > 6900 Then
                    mrsb = 6900
                End If
                txtMRSG1.Text = mrsb.ToString
            End If
        End If
        ' Index 2, saved as "Hot-Mix Asphalt Base": 350,000–1,000,000 psi with a default of
        ' 675,000, or 2,400–6,900 MPa with a default of 4,650.
        If CBLayer1.SelectedIndex = 2 Then
            If Not RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG1.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 675,000 psi will be used.")
                    mrsb = -9999999
                End Try
                ' Example: 300,000 psi is below this material's 350,000 minimum, so it is warned
                ' about and raised to 350,000.
                If (mrsb < 350000 And mrsb > -9999999) Or mrsb > 1000000 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 350,000-1,000,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    ' 675,000 is halfway between 350,000 and 1,000,000.
                    mrsb = 675000
                End If
                If mrsb < 350000 Then
                    mrsb = 350000
                End If
                If mrsb > 1000000 Then
                    mrsb = 1000000
                End If
                txtMRSG1.Text = mrsb.ToString
            End If
            If RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG1.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 4,650 MPa will be used.")
                    mrsb = -9999999
                End Try
                ' 2,400 MPa scales to about 348,078 psi, just under the 350,000 psi English
                ' minimum.
                If (mrsb < 2400 And mrsb > -9999999) Or mrsb > 6900 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 2,400-6,900 MPa.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    ' 4,650 MPa is halfway between 2,400 and 6,900.
                    mrsb = 4650
                End If
                If mrsb < 2400 Then
                    mrsb = 2400
                End If
                If mrsb > 6900 Then
                    mrsb = 6900
                End If
                txtMRSG1.Text = mrsb.ToString
            End If
        End If
        ' Index 3, saved as "Cement Stabilized Subgrade": 50,000–1,000,000 psi with a default of
        ' 525,000, or 345–6,900 MPa with a default of 3,620.
        If CBLayer1.SelectedIndex = 3 Then
            If Not RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG1.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 525,000 psi will be used.")
                    mrsb = -9999999
                End Try
                ' This material has the widest English range in the table, from 50,000 to
                ' 1,000,000 psi, and 525,000 is its midpoint.
                If (mrsb < 50000 And mrsb > -9999999) Or mrsb > 1000000 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 50,000-1,000,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 525000
                End If
                If mrsb < 50000 Then
                    mrsb = 50000
                End If
                If mrsb > 1000000 Then
                    mrsb = 1000000
                End If
                txtMRSG1.Text = mrsb.ToString
            End If
            If RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG1.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 3,620 MPa will be used.")
                    mrsb = -9999999
                End Try
                ' 345 MPa scales to about 50,036 psi, which lines up with the 50,000 psi English
                ' minimum.
                If (mrsb < 345 And mrsb > -9999999) Or mrsb > 6900 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 345-6,900 MPa.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    ' 3,620 MPa sits near the 3,622.5 midpoint of 345 and 6,900, though not
                    ' exactly on it.
                    mrsb = 3620
                End If
                If mrsb < 345 Then
                    mrsb = 345
                End If
                If mrsb > 6900 Then
                    mrsb = 6900
                End If
                txtMRSG1.Text = mrsb.ToString
            End If
        End If
        ' Index 4, saved as "Bituminous Stabilized Mixture": 40,000–300,000 psi with a default of
        ' 170,000, or 275–2,100 MPa with a default of 1,200.
        If CBLayer1.SelectedIndex = 4 Then
            If Not RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG1.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 170,000 psi will be used.")
                    mrsb = -9999999
                End Try
                ' Example: 350,000 psi exceeds this material's 300,000 maximum, so it is warned
                ' about and lowered to 300,000. The 170,000 default is the midpoint of the range.
                If (mrsb < 40000 And mrsb > -9999999) Or mrsb > 300000 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 40,000-300,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 170000
                End If
                If mrsb < 40000 Then
                    mrsb = 40000
                End If
                If mrsb > 300000 Then
                    mrsb = 300000
                End If
                txtMRSG1.Text = mrsb.ToString
            End If
            If RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG1.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 1,200 MPa will be used.")
                    mrsb = -9999999
                End Try
                ' 275 MPa and 2,100 MPa scale to about 39,884 and 304,568 psi, close to the 40,000
                ' and 300,000 psi English limits.
                If (mrsb < 275 And mrsb > -9999999) Or mrsb > 2100 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 275-2,100 MPa.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    ' 1,200 MPa is near the 1,187.5 midpoint of 275 and 2,100 rather than exactly
                    ' on it.
                    mrsb = 1200
                End If
                If mrsb < 275 Then
                    mrsb = 275
                End If
                If mrsb > 2100 Then
                    mrsb = 2100
                End If
                txtMRSG1.Text = mrsb.ToString
            End If
        End If
        ' Index 5, saved as "Lime Stabilized Subgrade/Subbase": 20,000–70,000 psi with a default
        ' of 45,000, or 130–500 MPa with a default of 320.
        If CBLayer1.SelectedIndex = 5 Then
            If Not RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG1.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 45,000 psi will be used.")
                    mrsb = -9999999
                End Try
                ' Example: 10,000 psi falls below the 20,000 minimum and is raised to it. The
                ' 45,000 default is the midpoint of 20,000 and 70,000.
                If (mrsb < 20000 And mrsb > -9999999) Or mrsb > 70000 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 20,000-70,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 45000
                End If
                If mrsb < 20000 Then
                    mrsb = 20000
                End If
                If mrsb > 70000 Then
                    mrsb = 70000
                End If
                txtMRSG1.Text = mrsb.ToString
            End If
            If RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG1.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 320 MPa will be used.")
                    mrsb = -9999999
                End Try
                ' 130 and 500 MPa scale to about 18,854 and 72,516 psi, a slightly wider band than
                ' the 20,000–70,000 psi English range.
                If (mrsb < 130 And mrsb > -9999999) Or mrsb > 500 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 130-500 MPa.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    ' 320 MPa is near the 315 midpoint of 130 and 500.
                    mrsb = 320
                End If
                If mrsb < 130 Then
                    mrsb = 130
                End If
                If mrsb > 500 Then
                    mrsb = 500
                End If
                txtMRSG1.Text = mrsb.ToString
            End If
        End If
        ' Index 6, saved as "Unbound Compacted Granular Materials": 15,000–45,000 psi with a
        ' default of 30,000, or 100–310 MPa with a default of 200.
        If CBLayer1.SelectedIndex = 6 Then
            If Not RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG1.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 30,000 psi will be used.")
                    mrsb = -9999999
                End Try
                ' 30,000 psi is the midpoint of 15,000 and 45,000.
                If (mrsb < 15000 And mrsb > -9999999) Or mrsb > 45000 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 15,000-45,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 30000
                End If
                If mrsb < 15000 Then
                    mrsb = 15000
                End If
                If mrsb > 45000 Then
                    mrsb = 45000
                End If
                txtMRSG1.Text = mrsb.ToString
            End If
            If RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG1.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 200 MPa will be used.")
                    mrsb = -9999999
                End Try
                ' 100 and 310 MPa scale to about 14,503 and 44,960 psi, close to the English range
                ' of 15,000–45,000.
                If (mrsb < 100 And mrsb > -9999999) Or mrsb > 310 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 100-310 MPa.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    ' 200 MPa is near the 205 midpoint of 100 and 310.
                    mrsb = 200
                End If
                If mrsb < 100 Then
                    mrsb = 100
                End If
                If mrsb > 310 Then
                    mrsb = 310
                End If
                txtMRSG1.Text = mrsb.ToString
            End If
        End If
        ' Index 7, saved as "Fine Graded or Natural Subgrade": 3,000–40,000 psi with a default of
        ' 22,000, or 20–275 MPa with a default of 150.
        If CBLayer1.SelectedIndex = 7 Then
            If Not RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG1.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 22,000 psi will be used.")
                    mrsb = -9999999
                End Try
                ' This material has the lowest minimum in the table, 3,000 psi. Its 22,000 default
                ' is near the 21,500 midpoint of 3,000 and 40,000 rather than exactly on it.
                If (mrsb < 3000 And mrsb > -9999999) Or mrsb > 40000 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 3,000-40,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 22000
                End If
                If mrsb < 3000 Then
                    mrsb = 3000
                End If
                If mrsb > 40000 Then
                    mrsb = 40000
                End If
                txtMRSG1.Text = mrsb.ToString
            End If
            If RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG1.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 150 MPa will be used.")
                    mrsb = -9999999
                End Try
                ' 20 and 275 MPa scale to about 2,901 and 39,884 psi, close to the English limits
                ' of 3,000 and 40,000.
                If (mrsb < 20 And mrsb > -9999999) Or mrsb > 275 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 20-275 MPa.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    ' 150 MPa is near the 147.5 midpoint of 20 and 275.
                    mrsb = 150
                End If
                If mrsb < 20 Then
                    mrsb = 20
                End If
                If mrsb > 275 Then
                    mrsb = 275
                End If
                ' When the layer 1 combo is at any index from 0 to 7, txtMRSG1 leaves this section
                ' holding an in-range number written by Double.ToString, so the later
                ' Double.TryParse on it succeeds.
                txtMRSG1.Text = mrsb.ToString
            End If
        End If


        ' Layer 2 uses the same material table as layer 1 but checks and rewrites txtMRSG2. It
        ' runs whether or not CBLayers asks for a second layer.
        If CBLayer2.SelectedIndex = 0 Then
            ' The messages in this section use the same wording as layer 1 and do not name the
            ' layer. With several bad boxes, the user sees identical warnings in sequence: layer 1
            ' first, then layer 2, then layer 3.
            If Not RadMetric.Checked Then
                Try
                    ' Each box is rewritten as soon as its own block finishes, so by the time
                    ' layer 2 is read, txtMRSG1 already holds its corrected value.
                    mrsb = Double.Parse(txtMRSG2.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 1,500,000 psi will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 1000000 And mrsb > -9999999) Or mrsb > 2000000 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 1,000,000-2,000,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 1500000
                End If
                If mrsb < 1000000 Then
                    mrsb = 1000000
                End If
                If mrsb > 2000000 Then
                    mrsb = 2000000
                End If
                ' When CBLayers asks for only one layer, this corrected value is still written
                ' back and later saved as MRSB2, even though no regression pass uses it.
                txtMRSG2.Text = mrsb.ToString
            End If
            If RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG2.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 10,350 MPa will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 6900 And mrsb > -9999999) Or mrsb > 13800 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 6,900-13,800 MPa.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 10350
                End If
                If mrsb < 6900 Then
                    mrsb = 6900
                End If
                If mrsb > 13800 Then
                    mrsb = 13800
                End If
                txtMRSG2.Text = mrsb.ToString
            End If

        End If
        If CBLayer2.SelectedIndex = 1 Then
            If Not RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG2.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 750,000 psi will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 500000 And mrsb > -9999999) Or mrsb > 1000000 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 500,000-1,000,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 750000
                End If
                If mrsb < 500000 Then
                    mrsb = 500000
                End If
                If mrsb > 1000000 Then
                    mrsb = 1000000
                End If
                ' Example: a layer 2 entry of 1,200,000 psi with this material is warned about and
                ' written back as "1000000".
                txtMRSG2.Text = mrsb.ToString
            End If
            If RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG2.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 5,200 MPa will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 3500 And mrsb > -9999999) Or mrsb > 6900 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 3,500-6,900 MPa.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 5200
                End If
                If mrsb < 3500 Then
                    mrsb = 3500
                End If
                If mrsb > 6900 Then
                    mrsb = 6900
                End If
                txtMRSG2.Text = mrsb.ToString
            End If
        End If
        If CBLayer2.SelectedIndex = 2 Then
            If Not RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG2.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 675,000 psi will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 350000 And mrsb > -9999999) Or mrsb > 1000000 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 350,000-1,000,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 675000
                End If
                If mrsb < 350000 Then
                    mrsb = 350000
                End If
                If mrsb > 1000000 Then
                    mrsb = 1000000
                End If
                ' Example: a layer 2 entry of "abc" with this material shows the default message
                ' and leaves the box reading "675000".
                txtMRSG2.Text = mrsb.ToString
            End If
            If RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG2.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 4,650 MPa will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 2400 And mrsb > -9999999) Or mrsb > 6900 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 2,400-6,900 MPa.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 4650
                End If
                If mrsb < 2400 Then
                    mrsb = 2400
                End If
                If mrsb > 6900 Then
                    mrsb = 6900
                End If
                txtMRSG2.Text = mrsb.ToString
            End If
        End If
        If CBLayer2.SelectedIndex = 3 Then
            If Not RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG2.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 525,000 psi will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 50000 And mrsb > -9999999) Or mrsb > 1000000 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 50,000-1,000,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 525000
                End If
                If mrsb < 50000 Then
                    mrsb = 50000
                End If
                If mrsb > 1000000 Then
                    mrsb = 1000000
                End If
                ' Example: a layer 2 entry of 25,000 psi with this material is raised to 50,000
                ' and written back as "50000".
                txtMRSG2.Text = mrsb.ToString
            End If
            If RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG2.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 3,620 MPa will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 345 And mrsb > -9999999) Or mrsb > 6900 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 345-6,900 MPa.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 3620
                End If
                If mrsb < 345 Then
                    mrsb = 345
                End If
                If mrsb > 6900 Then
                    mrsb = 6900
                End If
                txtMRSG2.Text = mrsb.ToString
            End If
        End If
        If CBLayer2.SelectedIndex = 4 Then
            If Not RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG2.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 170,000 psi will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 40000 And mrsb > -9999999) Or mrsb > 300000 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 40,000-300,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 170000
                End If
                If mrsb < 40000 Then
                    mrsb = 40000
                End If
                If mrsb > 300000 Then
                    mrsb = 300000
                End If
                ' Example: a layer 2 entry of 30,000 psi with this material is warned about and
                ' written back as "40000".
                txtMRSG2.Text = mrsb.ToString
            End If
            If RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG2.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 1,200 MPa will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 275 And mrsb > -9999999) Or mrsb > 2100 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 275-2,100 MPa.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 1200
                End If
                If mrsb < 275 Then
                    mrsb = 275
                End If
                If mrsb > 2100 Then
                    mrsb = 2100
                End If
                txtMRSG2.Text = mrsb.ToString
            End If
        End If
        If CBLayer2.SelectedIndex = 5 Then
            If Not RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG2.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 45,000 psi will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 20000 And mrsb > -9999999) Or mrsb > 70000 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 20,000-70,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 45000
                End If
                If mrsb < 20000 Then
                    mrsb = 20000
                End If
                If mrsb > 70000 Then
                    mrsb = 70000
                End If
                ' Example: a layer 2 entry of 75,000 psi with this material is lowered and written
                ' back as "70000".
                txtMRSG2.Text = mrsb.ToString
            End If
            If RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG2.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 320 MPa will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 130 And mrsb > -9999999) Or mrsb > 500 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 130-500 MPa.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 320
                End If
                If mrsb < 130 Then
                    mrsb = 130
                End If
                If mrsb > 500 Then
                    mrsb = 500
                End If
                txtMRSG2.Text = mrsb.ToString
            End If
        End If
        If CBLayer2.SelectedIndex = 6 Then
            If Not RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG2.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 30,000 psi will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 15000 And mrsb > -9999999) Or mrsb > 45000 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 15,000-45,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 30000
                End If
                If mrsb < 15000 Then
                    mrsb = 15000
                End If
                If mrsb > 45000 Then
                    mrsb = 45000
                End If
                txtMRSG2.Text = mrsb.ToString
            End If
            If RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG2.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 200 MPa will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 100 And mrsb > -9999999) Or mrsb > 310 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 100-310 MPa.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 200
                End If
                If mrsb < 100 Then
                    mrsb = 100
                End If
                If mrsb > 310 Then
                    mrsb = 310
                End If
                ' Example: a metric layer 2 entry of 90 MPa with this material is raised and
                ' written back as "100".
                txtMRSG2.Text = mrsb.ToString
            End If
        End If
        If CBLayer2.SelectedIndex = 7 Then
            If Not RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG2.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 22,000 psi will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 3000 And mrsb > -9999999) Or mrsb > 40000 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 3,000-40,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 22000
                End If
                If mrsb < 3000 Then
                    mrsb = 3000
                End If
                If mrsb > 40000 Then
                    mrsb = 40000
                End If
                ' Example: a layer 2 entry of "0" is above the marker, so it is warned about and
                ' written back as "3000".
                txtMRSG2.Text = mrsb.ToString
            End If
            If RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG2.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 150 MPa will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 20 And mrsb > -9999999) Or mrsb > 275 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 20-275 MPa.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 150
                End If
                If mrsb < 20 Then
                    mrsb = 20
                End If
                If mrsb > 275 Then
                    mrsb = 275
                End If
                ' After this block, txtMRSG2 holds an in-range number whenever the layer 2 combo
                ' has an index from 0 to 7. With an index of -1, it keeps whatever was typed.
                txtMRSG2.Text = mrsb.ToString
            End If
        End If

        ' Layer 3 uses the same material table again and checks and rewrites txtMRSG3. It runs
        ' whether or not CBLayers asks for a third layer.
        If CBLayer3.SelectedIndex = 0 Then
            ' Layer 3 validation reads and writes only txtMRSG3. The boxes for layers 1 and 2 are
            ' already final by this point.
            If Not RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG3.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 1,500,000 psi will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 1000000 And mrsb > -9999999) Or mrsb > 2000000 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 1,000,000-2,000,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 1500000
                End If
                If mrsb < 1000000 Then
                    mrsb = 1000000
                End If
                If mrsb > 2000000 Then
                    mrsb = 2000000
                End If
                ' Example: "2000000" sits exactly on the upper limit, so it passes with no message
                ' and is written back unchanged.
                txtMRSG3.Text = mrsb.ToString
            End If
            If RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG3.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 10,350 MPa will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 6900 And mrsb > -9999999) Or mrsb > 13800 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 6,900-13,800 MPa.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 10350
                End If
                If mrsb < 6900 Then
                    mrsb = 6900
                End If
                If mrsb > 13800 Then
                    mrsb = 13800
                End If
                ' Example: an empty metric box for this material shows the default message and
                ' ends up reading "10350".
                txtMRSG3.Text = mrsb.ToString
            End If

        End If
        If CBLayer3.SelectedIndex = 1 Then
            If Not RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG3.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 750,000 psi will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 500000 And mrsb > -9999999) Or mrsb > 1000000 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 500,000-1,000,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 750000
                End If
                If mrsb < 500000 Then
                    mrsb = 500000
                End If
                If mrsb > 1000000 Then
                    mrsb = 1000000
                End If
                ' Example: a layer 3 entry of "abc" with this material ends up reading "750000".
                txtMRSG3.Text = mrsb.ToString
            End If
            If RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG3.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 5,200 MPa will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 3500 And mrsb > -9999999) Or mrsb > 6900 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 3,500-6,900 MPa.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 5200
                End If
                If mrsb < 3500 Then
                    mrsb = 3500
                End If
                If mrsb > 6900 Then
                    mrsb = 6900
                End If
                txtMRSG3.Text = mrsb.ToString
            End If
        End If
        If CBLayer3.SelectedIndex = 2 Then
            If Not RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG3.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 675,000 psi will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 350000 And mrsb > -9999999) Or mrsb > 1000000 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 350,000-1,000,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 675000
                End If
                If mrsb < 350000 Then
                    mrsb = 350000
                End If
                If mrsb > 1000000 Then
                    mrsb = 1000000
                End If
                txtMRSG3.Text = mrsb.ToString
            End If
            If RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG3.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 4,650 MPa will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 2400 And mrsb > -9999999) Or mrsb > 6900 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 2,400-6,900 MPa.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 4650
                End If
                If mrsb < 2400 Then
                    mrsb = 2400
                End If
                If mrsb > 6900 Then
                    mrsb = 6900
                End If
                ' Example: a metric layer 3 entry of 7,000 MPa with this material is lowered and
                ' written back as "6900".
                txtMRSG3.Text = mrsb.ToString
            End If
        End If
        If CBLayer3.SelectedIndex = 3 Then
            If Not RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG3.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 525,000 psi will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 50000 And mrsb > -9999999) Or mrsb > 1000000 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 50,000-1,000,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 525000
                End If
                If mrsb < 50000 Then
                    mrsb = 50000
                End If
                If mrsb > 1000000 Then
                    mrsb = 1000000
                End If
                txtMRSG3.Text = mrsb.ToString
            End If
            If RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG3.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 3,620 MPa will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 345 And mrsb > -9999999) Or mrsb > 6900 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 345-6,900 MPa.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 3620
                End If
                If mrsb < 345 Then
                    mrsb = 345
                End If
                If mrsb > 6900 Then
                    mrsb = 6900
                End If
                txtMRSG3.Text = mrsb.ToString
            End If
        End If
        If CBLayer3.SelectedIndex = 4 Then
            If Not RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG3.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 170,000 psi will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 40000 And mrsb > -9999999) Or mrsb > 300000 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 40,000-300,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 170000
                End If
                If mrsb < 40000 Then
                    mrsb = 40000
                End If
                If mrsb > 300000 Then
                    mrsb = 300000
                End If
                ' Example: exactly 40,000 psi is on the inclusive lower limit, so it is kept
                ' without a warning.
                txtMRSG3.Text = mrsb.ToString
            End If
            If RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG3.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 1,200 MPa will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 275 And mrsb > -9999999) Or mrsb > 2100 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 275-2,100 MPa.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 1200
                End If
                If mrsb < 275 Then
                    mrsb = 275
                End If
                If mrsb > 2100 Then
                    mrsb = 2100
                End If
                txtMRSG3.Text = mrsb.ToString
            End If
        End If
        If CBLayer3.SelectedIndex = 5 Then
            If Not RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG3.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 45,000 psi will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 20000 And mrsb > -9999999) Or mrsb > 70000 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 20,000-70,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 45000
                End If
                If mrsb < 20000 Then
                    mrsb = 20000
                End If
                If mrsb > 70000 Then
                    mrsb = 70000
                End If
                ' Example: a layer 3 entry of -1 is warned about and raised to "20000".
                txtMRSG3.Text = mrsb.ToString
            End If
            If RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG3.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 320 MPa will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 130 And mrsb > -9999999) Or mrsb > 500 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 130-500 MPa.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 320
                End If
                If mrsb < 130 Then
                    mrsb = 130
                End If
                If mrsb > 500 Then
                    mrsb = 500
                End If
                txtMRSG3.Text = mrsb.ToString
            End If
        End If
        If CBLayer3.SelectedIndex = 6 Then
            If Not RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG3.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 30,000 psi will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 15000 And mrsb > -9999999) Or mrsb > 45000 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 15,000-45,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 30000
                End If
                If mrsb < 15000 Then
                    mrsb = 15000
                End If
                If mrsb > 45000 Then
                    mrsb = 45000
                End If
                ' Example: 45,000.5 psi is just over the limit, so it is warned about and written
                ' back as "45000".
                txtMRSG3.Text = mrsb.ToString
            End If
            If RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG3.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 200 MPa will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 100 And mrsb > -9999999) Or mrsb > 310 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 100-310 MPa.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 200
                End If
                If mrsb < 100 Then
                    mrsb = 100
                End If
                If mrsb > 310 Then
                    mrsb = 310
                End If
                txtMRSG3.Text = mrsb.ToString
            End If
        End If
        If CBLayer3.SelectedIndex = 7 Then
            If Not RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG3.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 22,000 psi will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 3000 And mrsb > -9999999) Or mrsb > 40000 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 3,000-40,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 22000
                End If
                If mrsb < 3000 Then
                    mrsb = 3000
                End If
                If mrsb > 40000 Then
                    mrsb = 40000
                End If
                ' Example: an entry of 22,000 psi is in range, so no message appears and the box
                ' is rewritten with the same number.
                txtMRSG3.Text = mrsb.ToString
            End If
            If RadMetric.Checked Then
                Try
                    mrsb = Double.Parse(txtMRSG3.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 150 MPa will be used.")
                    mrsb = -9999999
                End Try
                If (mrsb < 20 And mrsb > -9999999) Or mrsb > 275 Then MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 20-275 MPa.  The value you input will be adjusted to fall within the absolute range.")
                If mrsb = -9999999 Then
                    mrsb = 150
                End If
                If mrsb < 20 Then
                    mrsb = 20
                End If
                If mrsb > 275 Then
                    mrsb = 275
                End If
                ' Once this block ends, all three layer modulus boxes are final, and nothing later
                ' in the handler changes them again.
                txtMRSG3.Text = mrsb.ToString
            End If
        End If

        ' These three factors are set once here and read by every layer-count branch below, so a
        ' change of unit handling is made only in this block.
        Dim mrFactor, thkFactor, MRSGFC As Double
        ' Scaling depends on RadEnglish, while the validation above depends on RadMetric. The form
        ' therefore relies on exactly one of the two being checked.
        If RadEnglish.Checked = True Then
            ' English input needs no scaling, so all three factors are 1 and the formulas run on
            ' the entered values directly.
            mrFactor = 1
            ' With a factor of 1, thicknesses entered in inches go into Math.Log unchanged.
            thkFactor = 1
            ' MRSGFC is used as a divisor only when RadEnglish is unchecked, so this value of 1
            ' never divides anything.
            MRSGFC = 1
        Else
            ' Metric moduli are scaled into the units the regression runs in. For example, 6,900
            ' MPa times 145.03263223 is about 1,000,725, which matches the 1,000,000 psi limit
            ' used for the same material.
            mrFactor = 145.03263223
            ' Millimetres to inches: the 50 mm metric minimum times 0.03937 is 1.97 in, close to
            ' the 2 in English minimum. This means every thickness that reaches Math.Log is
            ' positive.
            thkFactor = 0.03937
            ' The k-value is always computed in English units and divided by this factor only at
            ' the end for metric output. The fallback values 161 and 43.7 below keep the same
            ' ratio, since 161 / 3.683 is about 43.7.
            MRSGFC = 3.683
        End If

        ' The subgrade modulus is parsed without the default-and-clamp handling applied to the
        ' layers. It is entered in the form's unit system and then scaled into English units.
        mrsg = Double.Parse(txtMRSG.Text) * mrFactor

        ' With no layers, none of the thickness boxes is validated or rewritten, and they are
        ' saved exactly as typed. The layer modulus boxes were still checked above if their combos
        ' had a selection.
        If CBLayers.SelectedIndex = 0 Then
            ' With no base layers, the k-value comes straight from the subgrade modulus. Example:
            ' 3,000 psi / 19.4 = 154.6, shown as 155.
            k = mrsg / 19.4
            ' Math.Round with no rounding mode rounds halves to the even neighbour, so 154.5 gives
            ' 154 and 155.5 gives 156.
            If RadEnglish.Checked Then
                k = Math.Round(k, 0)
            Else
                ' Metric output divides the English result by MRSGFC and keeps one decimal place.
                ' English output is rounded to a whole number.
                k = k / MRSGFC
                ' Example: a metric subgrade of 50 MPa becomes about 7,251.6 psi. Dividing by 19.4
                ' gives 373.8, and 373.8 / 3.683 rounds to 101.5.
                k = Math.Round(k, 1)
            End If
        End If

        ' Only layer 1's thickness is checked here. txtSGTHK2 and txtSGTHK3 are left as typed,
        ' though the save below still writes them.
        If CBLayers.SelectedIndex = 1 Then
            ' The modulus is read again from the text box rather than taken from the validation
            ' above. That is why the clamped, written-back value is the one that reaches the
            ' regression. Metric input is scaled by mrFactor into the units of the English ranges.
            If Double.TryParse(txtMRSG1.Text, mrsb1) Then mrsb1 = mrsb1 * mrFactor
            ' The thickness block follows the same steps as the modulus blocks: parse, warn unless
            ' the marker is present, replace the marker, clamp, then write back.
            If Not RadMetric.Checked Then
                Try
                    ' An empty thickness box throws FormatException here and takes the 2 inch
                    ' default below.
                    thk1 = Double.Parse(txtSGTHK1.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for Layer 1 thickness.  A default value of 2 inches will be used.")
                    thk1 = -9999999
                End Try
                ' Thickness has only a lower limit; no upper bound is applied. A zero or negative
                ' entry is raised to 2 in.
                If (thk1 < 2 And thk1 > -9999999) Then MessageBox.Show("Layer 1 thickness specified is out of acceptable range.  The minimum value is 2 inches.  The value you input will be adjusted to 2 inches.")
                ' For thickness, the default and the minimum are both 2 in, so replacing the
                ' marker and clamping give the same value. The marker still matters because it
                ' suppresses the range warning.
                If thk1 = -9999999 Then
                    thk1 = 2
                End If
                If thk1 < 2 Then
                    thk1 = 2
                End If
                ' Example: "1.5" is warned about and becomes "2". An entry of "6.0" is rewritten
                ' as "6" because the value goes back through Double.ToString.
                txtSGTHK1.Text = thk1.ToString
            End If
            If RadMetric.Checked Then
                Try
                    thk1 = Double.Parse(txtSGTHK1.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for Layer 1 thickness.  A default value of 50 mm will be used.")
                    thk1 = -9999999
                End Try
                ' The metric minimum is 50 mm. As with the English case, a failed parse takes the
                ' minimum as its default.
                If (thk1 < 50 And thk1 > -9999999) Then MessageBox.Show("Layer 1 thickness specified is out of acceptable range.  The minimum value is 50 mm.  The value you input will be adjusted to 50 mm.")
                ' As with inches, the 50 mm default equals the minimum, so the marker only changes
                ' which message is shown.
                If thk1 = -9999999 Then
                    thk1 = 50
                End If
                If thk1 < 50 Then
                    thk1 = 50
                End If
                ' Example: 40 mm becomes "50", which the conversion below turns into about 1.97
                ' in.
                txtSGTHK1.Text = thk1.ToString
            End If
            ' The thickness is parsed again from the corrected box and converted to inches. The
            ' clamp above keeps it at 2 in or more, or 1.97 in for metric input, so Math.Log(thk1)
            ' is always positive.
            thk1 = Double.Parse(txtSGTHK1.Text) * thkFactor
            ' Single-layer regression on natural logs, with thickness in inches and both moduli in
            ' English units: ln k = -2.807 + 0.1253(ln t)² + 1.062 ln Msg + 0.1282 ln t·ln Mb −
            ' 0.4144 ln t − 0.0581 ln Mb − 0.1317 ln t·ln Msg. In Visual Basic ^ binds tighter
            ' than *, so only the log of the thickness is squared. Example: a subgrade of 3,000
            ' psi, a layer of 30,000 psi and 6 in thickness give an exponent of about 5.235 and a
            ' k of about 188.
            k = Math.Exp(-2.807 + 0.1253 * Math.Log(thk1) ^ 2 + 1.062 * Math.Log(mrsg) + 0.1282 * Math.Log(thk1) * Math.Log(mrsb1) - 0.4144 * Math.Log(thk1) - 0.0581 * Math.Log(mrsb1) - 0.1317 * Math.Log(thk1) * Math.Log(mrsg))
            ' The one-layer result is rounded the same way as the no-layer result: whole numbers
            ' in English and one decimal place in metric.
            If RadEnglish.Checked Then
                k = Math.Round(k, 0)
            Else
                ' Example: an English result of 187.8 divided by 3.683 is 51.0 after rounding to
                ' one decimal place.
                k = k / MRSGFC
                k = Math.Round(k, 1)
            End If
        End If
        ' Two layers: the thickness of each layer is validated again in this branch rather than
        ' shared with the one-layer branch. Only the branch that matches CBLayers runs.
        If CBLayers.SelectedIndex = 2 Then
            ' This branch repeats the single-layer validation code rather than calling it. A
            ' change to the thickness limits therefore has to be made in each copy.
            If Double.TryParse(txtMRSG1.Text, mrsb1) Then mrsb1 = mrsb1 * mrFactor
            If Not RadMetric.Checked Then
                Try
                    thk1 = Double.Parse(txtSGTHK1.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for Layer 1 thickness.  A default value of 2 inches will be used.")
                    thk1 = -9999999
                End Try
                If (thk1 < 2 And thk1 > -9999999) Then MessageBox.Show("Layer 1 thickness specified is out of acceptable range.  The minimum value is 2 inches.  The value you input will be adjusted to 2 inches.")
                If thk1 = -9999999 Then
                    thk1 = 2
                End If
                If thk1 < 2 Then
                    thk1 = 2
                End If
                txtSGTHK1.Text = thk1.ToString
            End If
            If RadMetric.Checked Then
                Try
                    thk1 = Double.Parse(txtSGTHK1.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for Layer 1 thickness.  A default value of 50 mm will be used.")
                    thk1 = -9999999
                End Try
                If (thk1 < 50 And thk1 > -9999999) Then MessageBox.Show("Layer 1 thickness specified is out of acceptable range.  The minimum value is 50 mm.  The value you input will be adjusted to 50 mm.")
                If thk1 = -9999999 Then
                    thk1 = 50
                End If
                If thk1 < 50 Then
                    thk1 = 50
                End If
                txtSGTHK1.Text = thk1.ToString
            End If
            ' Example: a metric layer of 150 mm becomes about 5.91 in here.
            thk1 = Double.Parse(txtSGTHK1.Text) * thkFactor
            ' The layer 2 modulus is read from its corrected box in the same way as layer 1, then
            ' scaled into English units.
            If Double.TryParse(txtMRSG2.Text, mrsb2) Then mrsb2 = mrsb2 * mrFactor
            ' The layer 2 thickness uses the same 2 in and 50 mm limits and the same messages as
            ' layer 1, apart from the layer number.
            If Not RadMetric.Checked Then
                Try
                    thk2 = Double.Parse(txtSGTHK2.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for Layer 2 thickness.  A default value of 2 inches will be used.")
                    thk2 = -9999999
                End Try
                If (thk2 < 2 And thk2 > -9999999) Then MessageBox.Show("Layer 2 thickness specified is out of acceptable range.  The minimum value is 2 inches.  The value you input will be adjusted to 2 inches.")
                If thk2 = -9999999 Then
                    thk2 = 2
                End If
                If thk2 < 2 Then
                    thk2 = 2
                End If
                txtSGTHK2.Text = thk2.ToString
            End If
            If RadMetric.Checked Then
                Try
                    thk2 = Double.Parse(txtSGTHK2.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for Layer 2 thickness.  A default value of 50 mm will be used.")
                    thk2 = -9999999
                End Try
                If (thk2 < 50 And thk2 > -9999999) Then MessageBox.Show("Layer 2 thickness specified is out of acceptable range.  The minimum value is 50 mm.  The value you input will be adjusted to 50 mm.")
                If thk2 = -9999999 Then
                    thk2 = 50
                End If
                If thk2 < 50 Then
                    thk2 = 50
                End If
                txtSGTHK2.Text = thk2.ToString
            End If
            ' thk2 is now in inches and, like thk1, is at least about 1.97.
            thk2 = Double.Parse(txtSGTHK2.Text) * thkFactor
            ' This first pass is the same formula as in the single-layer branch. With identical
            ' inputs, the k under layer 1 matches what the one-layer case produces before
            ' rounding.
            k = Math.Exp(-2.807 + 0.1253 * Math.Log(thk1) ^ 2 + 1.062 * Math.Log(mrsg) + 0.1282 * Math.Log(thk1) * Math.Log(mrsb1) - 0.4144 * Math.Log(thk1) - 0.0581 * Math.Log(mrsb1) - 0.1317 * Math.Log(thk1) * Math.Log(mrsg))
            ' Multiplying by 19.4 reverses the k = modulus / 19.4 rule used when there are no
            ' layers. This turns the k under layer 1 into an equivalent subgrade modulus, which
            ' the same regression then takes as its Msg input for the next layer up.
            k = k * 19.4
            ' Layer 2 is combined with the result from layer 1, so layer 1 acts as the lowest
            ' layer on the subgrade and layer 2 rests on it. Swapping the contents of the two
            ' layer boxes changes the result.
            k = Math.Exp(-2.807 + 0.1253 * Math.Log(thk2) ^ 2 + 1.062 * Math.Log(k) + 0.1282 * Math.Log(thk2) * Math.Log(mrsb2) - 0.4144 * Math.Log(thk2) - 0.0581 * Math.Log(mrsb2) - 0.1317 * Math.Log(thk2) * Math.Log(k))
            ' Only the final result after both passes is rounded. The intermediate k from the
            ' first pass keeps full precision.
            If RadEnglish.Checked Then
                k = Math.Round(k, 0)
            Else
                k = k / MRSGFC
                k = Math.Round(k, 1)
            End If
        End If
        ' Three layers: all three thicknesses are validated here, and all three moduli are read
        ' from their corrected boxes before the regression runs three times.
        If CBLayers.SelectedIndex = 3 Then
            ' The three-layer branch validates layer 1, then layer 2, then layer 3, with each
            ' thickness checked straight after its modulus is read, so thickness warnings appear
            ' in that order.
            If Double.TryParse(txtMRSG1.Text, mrsb1) Then mrsb1 = mrsb1 * mrFactor
            If Not RadMetric.Checked Then
                Try
                    thk1 = Double.Parse(txtSGTHK1.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for Layer 1 thickness.  A default value of 2 inches will be used.")
                    thk1 = -9999999
                End Try
                If (thk1 < 2 And thk1 > -9999999) Then MessageBox.Show("Layer 1 thickness specified is out of acceptable range.  The minimum value is 2 inches.  The value you input will be adjusted to 2 inches.")
                If thk1 = -9999999 Then
                    thk1 = 2
                End If
                If thk1 < 2 Then
                    thk1 = 2
                End If
                txtSGTHK1.Text = thk1.ToString
            End If
            If RadMetric.Checked Then
                Try
                    thk1 = Double.Parse(txtSGTHK1.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for Layer 1 thickness.  A default value of 50 mm will be used.")
                    thk1 = -9999999
                End Try
                If (thk1 < 50 And thk1 > -9999999) Then MessageBox.Show("Layer 1 thickness specified is out of acceptable range.  The minimum value is 50 mm.  The value you input will be adjusted to 50 mm.")
                If thk1 = -9999999 Then
                    thk1 = 50
                End If
                If thk1 < 50 Then
                    thk1 = 50
                End If
                txtSGTHK1.Text = thk1.ToString
            End If
            thk1 = Double.Parse(txtSGTHK1.Text) * thkFactor
            ' mrsb2 is read only in the two- and three-layer branches, so a value in txtMRSG2
            ' affects k only when CBLayers asks for at least two layers.
            If Double.TryParse(txtMRSG2.Text, mrsb2) Then mrsb2 = mrsb2 * mrFactor
            If Not RadMetric.Checked Then
                Try
                    thk2 = Double.Parse(txtSGTHK2.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for Layer 2 thickness.  A default value of 2 inches will be used.")
                    thk2 = -9999999
                End Try
                If (thk2 < 2 And thk2 > -9999999) Then MessageBox.Show("Layer 2 thickness specified is out of acceptable range.  The minimum value is 2 inches.  The value you input will be adjusted to 2 inches.")
                If thk2 = -9999999 Then
                    thk2 = 2
                End If
                If thk2 < 2 Then
                    thk2 = 2
                End If
                txtSGTHK2.Text = thk2.ToString
            End If
            If RadMetric.Checked Then
                Try
                    thk2 = Double.Parse(txtSGTHK2.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for Layer 2 thickness.  A default value of 50 mm will be used.")
                    thk2 = -9999999
                End Try
                If (thk2 < 50 And thk2 > -9999999) Then MessageBox.Show("Layer 2 thickness specified is out of acceptable range.  The minimum value is 50 mm.  The value you input will be adjusted to 50 mm.")
                If thk2 = -9999999 Then
                    thk2 = 50
                End If
                If thk2 < 50 Then
                    thk2 = 50
                End If
                txtSGTHK2.Text = thk2.ToString
            End If
            thk2 = Double.Parse(txtSGTHK2.Text) * thkFactor
            ' Layer 3's modulus comes from txtMRSG3, which was clamped earlier only if CBLayer3
            ' has a selection.
            If Double.TryParse(txtMRSG3.Text, mrsb3) Then mrsb3 = mrsb3 * mrFactor
            If Not RadMetric.Checked Then
                Try
                    thk3 = Double.Parse(txtSGTHK3.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for Layer 3 thickness.  A default value of 2 inches will be used.")
                    thk3 = -9999999
                End Try
                If (thk3 < 2 And thk3 > -9999999) Then MessageBox.Show("Layer 3 thickness specified is out of acceptable range.  The minimum value is 2 inches.  The value you input will be adjusted to 2 inches.")
                If thk3 = -9999999 Then
                    thk3 = 2
                End If
                If thk3 < 2 Then
                    thk3 = 2
                End If
                txtSGTHK3.Text = thk3.ToString
            End If
            If RadMetric.Checked Then
                Try
                    thk3 = Double.Parse(txtSGTHK3.Text)
                Catch fe As FormatException
                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for Layer 3 thickness.  A default value of 50 mm will be used.")
                    thk3 = -9999999
                End Try
                If (thk3 < 50 And thk3 > -9999999) Then MessageBox.Show("Layer 3 thickness specified is out of acceptable range.  The minimum value is 50 mm.  The value you input will be adjusted to 50 mm.")
                If thk3 = -9999999 Then
                    thk3 = 50
                End If
                If thk3 < 50 Then
                    thk3 = 50
                End If
                txtSGTHK3.Text = thk3.ToString
            End If
            ' After this line all three thicknesses are in inches, ready for the three chained
            ' passes.
            thk3 = Double.Parse(txtSGTHK3.Text) * thkFactor
            ' With three layers the same step repeats. Each pass feeds the previous k, scaled by
            ' 19.4, in place of the subgrade modulus, so layers 1, 2 and 3 are stacked from the
            ' bottom up.
            k = Math.Exp(-2.807 + 0.1253 * Math.Log(thk1) ^ 2 + 1.062 * Math.Log(mrsg) + 0.1282 * Math.Log(thk1) * Math.Log(mrsb1) - 0.4144 * Math.Log(thk1) - 0.0581 * Math.Log(mrsb1) - 0.1317 * Math.Log(thk1) * Math.Log(mrsg))
            ' Example: an intermediate k of 188 becomes an equivalent modulus of 3,647.2 for the
            ' second pass.
            k = k * 19.4
            k = Math.Exp(-2.807 + 0.1253 * Math.Log(thk2) ^ 2 + 1.062 * Math.Log(k) + 0.1282 * Math.Log(thk2) * Math.Log(mrsb2) - 0.4144 * Math.Log(thk2) - 0.0581 * Math.Log(mrsb2) - 0.1317 * Math.Log(thk2) * Math.Log(k))
            ' The second result is scaled the same way, so layer 3 sees layers 1 and 2 together as
            ' its subgrade.
            k = k * 19.4
            ' The third pass gives the k-value on top of the whole stack. Only this final value is
            ' rounded and converted for display.
            k = Math.Exp(-2.807 + 0.1253 * Math.Log(thk3) ^ 2 + 1.062 * Math.Log(k) + 0.1282 * Math.Log(thk3) * Math.Log(mrsb3) - 0.4144 * Math.Log(thk3) - 0.0581 * Math.Log(mrsb3) - 0.1317 * Math.Log(thk3) * Math.Log(k))
            If RadEnglish.Checked Then
                k = Math.Round(k, 0)
            Else
                k = k / MRSGFC
                k = Math.Round(k, 1)
            End If
        End If
        ' This check runs after the calculation and overrides its result. If any enabled layer
        ' combo has no selection, k becomes the fixed fallback for the current unit system.
        ' Disabled combos are ignored, and with no layers (index 0) the check never applies.
        If CBLayers.SelectedIndex > 0 And ((CBLayer1.Enabled = True And CBLayer1.SelectedIndex = -1) Or (CBLayer2.Enabled = True And CBLayer2.SelectedIndex = -1) Or (CBLayer3.Enabled = True And CBLayer3.SelectedIndex = -1)) Then
            ' The message appears once, however many enabled combos are unselected.
            MessageBox.Show("Base(s)/Subbase(s) type(s) not selected and defined.  The default k-value will be used instead.")
            If RadEnglish.Checked Then
                ' The fallback is assigned after rounding, so 161 or 43.7 is shown exactly as
                ' written.
                k = 161
            Else : k = 43.7
            End If
        End If
        ' If CBLayers has no selection, none of the branches above assigns k, so it is shown and
        ' saved as 0. The text shown is in the form's unit system and is the same string that gets
        ' saved.
        txtk.Text = k.ToString

        ' The parameters receive the displayed strings, so moduli and thicknesses are saved in
        ' whatever unit system the form is using, not in the English units used for the
        ' calculation.
        With Results
            ' Every save writes the same ID of 1.
            .Parameters("ID").Value = 1
            ' k is saved as the display string, so a metric result such as 101.5 is stored as text
            ' using the current culture's decimal separator.
            .Parameters("KValuefromCalc").Value = txtk.Text
            ' txtMRSG is never rewritten by this handler, so the subgrade value is saved exactly
            ' as typed, in the form's units.
            .Parameters("MRSGfromCalc").Value = txtMRSG.Text
            ' Only the thickness boxes validated by the chosen CBLayers branch have been
            ' rewritten. The rest are saved as typed.
            .Parameters("CBaseTH1").Value = txtSGTHK1.Text
            .Parameters("CBaseTH2").Value = txtSGTHK2.Text
            .Parameters("CBaseTH3").Value = txtSGTHK3.Text
            ' "Not Selected" remains for a combo with no selection or with an index outside 0–7.
            .Parameters("CBaseType1").Value = "Not Selected"
            .Parameters("CBaseType2").Value = "Not Selected"
            .Parameters("CBaseType3").Value = "Not Selected"
            ' These names must follow the combo item order, which also indexes the limit tables
            ' above. CBaseIndex1 to CBaseIndex3 store the same index as a number.
            If CBLayer1.SelectedIndex = 0 Then .Parameters("CBaseType1").Value = "Econocrete / Lean Concrete Base"
            If CBLayer1.SelectedIndex = 1 Then .Parameters("CBaseType1").Value = "Cement Treated Base"
            If CBLayer1.SelectedIndex = 2 Then .Parameters("CBaseType1").Value = "Hot-Mix Asphalt Base"
            If CBLayer1.SelectedIndex = 3 Then .Parameters("CBaseType1").Value = "Cement Stabilized Subgrade"
            If CBLayer1.SelectedIndex = 4 Then .Parameters("CBaseType1").Value = "Bituminous Stabilized Mixture"
            If CBLayer1.SelectedIndex = 5 Then .Parameters("CBaseType1").Value = "Lime Stabilized Subgrade/Subbase"
            If CBLayer1.SelectedIndex = 6 Then .Parameters("CBaseType1").Value = "Unbound Compacted Granular Materials"
            If CBLayer1.SelectedIndex = 7 Then .Parameters("CBaseType1").Value = "Fine Graded or Natural Subgrade"
            ' The layer 2 and layer 3 names are written whenever their combos have a selection,
            ' regardless of how many layers CBLayers asks for.
            If CBLayer2.SelectedIndex = 0 Then .Parameters("CBaseType2").Value = "Econocrete / Lean Concrete Base"
            If CBLayer2.SelectedIndex = 1 Then .Parameters("CBaseType2").Value = "Cement Treated Base"
            If CBLayer2.SelectedIndex = 2 Then .Parameters("CBaseType2").Value = "Hot-Mix Asphalt Base"
            If CBLayer2.SelectedIndex = 3 Then .Parameters("CBaseType2").Value = "Cement Stabilized Subgrade"
            If CBLayer2.SelectedIndex = 4 Then .Parameters("CBaseType2").Value = "Bituminous Stabilized Mixture"
            If CBLayer2.SelectedIndex = 5 Then .Parameters("CBaseType2").Value = "Lime Stabilized Subgrade/Subbase"
            If CBLayer2.SelectedIndex = 6 Then .Parameters("CBaseType2").Value = "Unbound Compacted Granular Materials"
            If CBLayer2.SelectedIndex = 7 Then .Parameters("CBaseType2").Value = "Fine Graded or Natural Subgrade"
            If CBLayer3.SelectedIndex = 0 Then .Parameters("CBaseType3").Value = "Econocrete / Lean Concrete Base"
            If CBLayer3.SelectedIndex = 1 Then .Parameters("CBaseType3").Value = "Cement Treated Base"
            If CBLayer3.SelectedIndex = 2 Then .Parameters("CBaseType3").Value = "Hot-Mix Asphalt Base"
            If CBLayer3.SelectedIndex = 3 Then .Parameters("CBaseType3").Value = "Cement Stabilized Subgrade"
            If CBLayer3.SelectedIndex = 4 Then .Parameters("CBaseType3").Value = "Bituminous Stabilized Mixture"
            If CBLayer3.SelectedIndex = 5 Then .Parameters("CBaseType3").Value = "Lime Stabilized Subgrade/Subbase"
            If CBLayer3.SelectedIndex = 6 Then .Parameters("CBaseType3").Value = "Unbound Compacted Granular Materials"
            If CBLayer3.SelectedIndex = 7 Then .Parameters("CBaseType3").Value = "Fine Graded or Natural Subgrade"
            ' RadMRSG is 1 when radbtnCA is checked and 2 otherwise, so it always has a value.
            If radbtnCA.Checked = True Then .Parameters("RadMRSG").Value = 1
            If radbtnCA.Checked = False Then .Parameters("RadMRSG").Value = 2
            ' txtCA and txtResMod are saved as typed. The calculation in this handler does not
            ' read them.
            .Parameters("MRSGCBR").Value = txtCA.Text
            .Parameters("MRSGRV").Value = txtResMod.Text
            ' The stored layer count and the combo indexes are -1 when nothing is selected.
            .Parameters("CBLayers").Value = CBLayers.SelectedIndex
            ' The moduli are saved after the write-back, so a clamped or defaulted entry is stored
            ' in its corrected form.
            .Parameters("MRSB1").Value = txtMRSG1.Text
            .Parameters("MRSB2").Value = txtMRSG2.Text
            .Parameters("MRSB3").Value = txtMRSG3.Text
            ' Unlike the CBaseType values, these store the raw combo index, including -1 when
            ' nothing is selected.
            .Parameters("CBaseIndex1").Value = CBLayer1.SelectedIndex
            .Parameters("CBaseIndex2").Value = CBLayer2.SelectedIndex
            .Parameters("CBaseIndex3").Value = CBLayer3.SelectedIndex
        End With


        ' The connection is opened only for this one command. If ExecuteNonQuery throws, the
        ' exception leaves the handler before Me.Close, so the form stays open.
        OleDbConnection1.Open()
        ' The save runs whether k came from the regression or from the fallback.
        Results.ExecuteNonQuery()
        ' Closing here releases the connection before the form itself is closed.
        OleDbConnection1.Close()
        ' The form closes only after the save has returned.
        Me.Close()

    End Sub

End Class
