' Checks and corrects layer inputs on Form8 each time one of six text boxes loses focus. Three
' modulus boxes share one handler, and three thickness boxes have one handler each. Every handler
' follows the same path: parse the box text with Double.Parse, turn a FormatException into the
' sentinel -9999999, warn if a real entry is outside its limits, replace the sentinel with a
' default, clamp to the limits, then write the number back into the same box. The unit system
' comes from RadMetric (and, for thickness boxes, also RadEnglish) at the moment the box is left.
' For modulus boxes the limits also depend on the SelectedIndex of the combo paired with the box.
' The handlers keep no fields of their own; they share only those controls, so the result depends
' on what the user has already picked in them.
Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Data.OleDb
Imports System
Imports System.Drawing.Printing
Imports System.Drawing.BufferedGraphicsContext
Imports System.Drawing.BufferedGraphics
Imports System.Drawing.Drawing2D
Partial Public Class Form8
#Region "   Windows Form Designer generated code "
    Inherits System.Windows.Forms.Form


#End Region

    ''' <summary>
    ''' Checks the value typed for the material picked in the box's own layer combo (CBLayer1,
    ''' CBLayer2 or CBLayer3) when the modulus box of that layer loses focus. Each
    ''' material has its own psi and MPa range and default. A missing or non-numeric entry gets the
    ''' default, and any other entry is pulled to the nearest limit. The result is written back to
    ''' the box. This only runs on Leave, so changing the material or unit later does not recheck
    ''' the text here.
    ''' </summary>
    Private Sub txtMRSGLayer_OnLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMRSG1.Leave, txtMRSG2.Leave, txtMRSG3.Leave

        ' Holds the parsed value. In every branch it is set either by Double.Parse or to the
        ' sentinel -9999999 in the Catch, so it is assigned before the range tests read it.
        Dim MRSG1 As Double
        ' With Option Strict Off, the Object sender converts to TextBox implicitly. The Handles
        ' clause wires only the three modulus boxes, so sender is one of them.
        Dim box As TextBox = sender
        ' CBLayer3 is the fallback, so txtMRSG3, the one box not tested below, reads the third
        ' combo. The two tests then swap in the combo that matches the first or second box.
        Dim layer As ComboBox = CBLayer3
        If box Is txtMRSG1 Then layer = CBLayer1
        If box Is txtMRSG2 Then layer = CBLayer2


        ' SelectedIndex picks the material range. When nothing is selected (-1) or the index is
        ' above 7, none of the eight blocks runs and the box text is left unchanged.
        If layer.SelectedIndex = 0 Then 'Econocrete / Lean Concrete Base

            ' The psi branch runs whenever RadMetric is unchecked, not only when an English option
            ' is checked. The MPa branch below needs RadMetric checked, and neither branch changes
            ' RadMetric, so exactly one of them runs.
            If RadMetric.Checked = False Then

                Try

                    ' Double.Parse follows the current culture. An empty box throws
                    ' FormatException just as letters do, so clearing the box leads to the
                    ' default.
                    MRSG1 = Double.Parse(box.Text)

                Catch ex As FormatException

                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 1,500,000 psi will be used.")
                    ' The sentinel lets the steps below tell a failed parse from a real number. A
                    ' typed value equal to -9999999 takes the same path and also gets the default.
                    MRSG1 = -9999999


                End Try




                ' The warning is tested before any clamping and excludes the sentinel, so a
                ' non-numeric entry shows only the default message, not a second range message.
                ' Example: 900000 is below 1,000,000, so the warning appears and the value is
                ' raised to 1000000 below.
                If (MRSG1 < 1000000 And MRSG1 > -9999999) Or MRSG1 > 2000000 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 1,000,000-2,000,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                End If

                ' The default is substituted before the clamps. Since 1,500,000 lies inside
                ' 1,000,000–2,000,000, it passes both clamps unchanged.
                If MRSG1 = -9999999 Then
                    MRSG1 = 1500000
                End If

                ' Values exactly at a limit raise no warning and pass both clamps, because the
                ' tests use strict < and >.
                If MRSG1 < 1000000 Then
                    MRSG1 = 1000000
                End If

                ' Example: 2500000 skips the lower clamp, is cut here, and is written back as
                ' 2000000.
                If MRSG1 > 2000000 Then
                    MRSG1 = 2000000
                End If

                ' Double.ToString writes the number in the current culture without thousands
                ' separators (for example 1500000), so the next Leave can parse it again.
                box.Text = MRSG1.ToString

            End If


            ' Metric branch with the same steps as the psi branch: MPa limits 6,900–13,800 and
            ' default 10,350.
            If RadMetric.Checked = True Then

                Try

                    ' Parses the same box text again, now read as MPa; nothing is converted from a
                    ' psi value.
                    MRSG1 = Double.Parse(box.Text)

                Catch ex As FormatException

                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 10,350 MPa will be used.")
                    MRSG1 = -9999999


                End Try




                If (MRSG1 < 6900 And MRSG1 > -9999999) Or MRSG1 > 13800 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 6,900-13,800 MPa.  The value you input will be adjusted to fall within the absolute range.")
                End If

                If MRSG1 = -9999999 Then
                    MRSG1 = 10350
                End If

                If MRSG1 < 6900 Then
                    MRSG1 = 6900
                End If

                If MRSG1 > 13800 Then
                    MRSG1 = 13800
                End If

                ' Example: an entry of 15000 MPa shows the warning and is written back as 13800.
                box.Text = MRSG1.ToString

            End If

        End If

        ' Each material block is a separate If, not ElseIf. SelectedIndex does not change inside
        ' the handler, so only one block runs. Limits here are 500,000–1,000,000 psi with default
        ' 750,000, or 3,500–6,900 MPa with default 5,200.
        If layer.SelectedIndex = 1 Then 'Cement Treated Base

            If RadMetric.Checked = False Then

                Try

                    MRSG1 = Double.Parse(box.Text)

                Catch ex As FormatException

                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 750,000 psi will be used.")
                    MRSG1 = -9999999


                End Try




                ' Example: 450000 psi is below 500,000, so the warning shows and 500000 is written
                ' back; 750000 passes untouched.
                If (MRSG1 < 500000 And MRSG1 > -9999999) Or MRSG1 > 1000000 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 500,000-1,000,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                End If

                If MRSG1 = -9999999 Then
                    MRSG1 = 750000
                End If

                If MRSG1 < 500000 Then
                    MRSG1 = 500000
                End If

                If MRSG1 > 1000000 Then
                    MRSG1 = 1000000
                End If

                box.Text = MRSG1.ToString

            End If


            ' Metric limits for this index match the upper bound of index 0's lower limit, 6,900
            ' MPa, as their maximum.
            If RadMetric.Checked = True Then

                Try

                    MRSG1 = Double.Parse(box.Text)

                Catch ex As FormatException

                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 5,200 MPa will be used.")
                    MRSG1 = -9999999


                End Try




                If (MRSG1 < 3500 And MRSG1 > -9999999) Or MRSG1 > 6900 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 3,500-6,900 MPa.  The value you input will be adjusted to fall within the absolute range.")
                End If

                If MRSG1 = -9999999 Then
                    MRSG1 = 5200
                End If

                If MRSG1 < 3500 Then
                    MRSG1 = 3500
                End If

                If MRSG1 > 6900 Then
                    MRSG1 = 6900
                End If

                box.Text = MRSG1.ToString

            End If


        End If


        ' Limits for this index are 350,000–1,000,000 psi with default 675,000, or 2,400–6,900 MPa
        ' with default 4,650.
        If layer.SelectedIndex = 2 Then 'Hot-Mix Asphalt Base

            If RadMetric.Checked = False Then

                Try

                    MRSG1 = Double.Parse(box.Text)

                Catch ex As FormatException

                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 675,000 psi will be used.")
                    MRSG1 = -9999999


                End Try




                ' The upper psi limit equals that of index 1, but the lower limit is smaller. An
                ' entry of 400000 is kept here, while under index 1 it would be raised to 500000.
                If (MRSG1 < 350000 And MRSG1 > -9999999) Or MRSG1 > 1000000 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 350,000-1,000,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                End If

                If MRSG1 = -9999999 Then
                    MRSG1 = 675000
                End If

                If MRSG1 < 350000 Then
                    MRSG1 = 350000
                End If

                If MRSG1 > 1000000 Then
                    MRSG1 = 1000000
                End If

                box.Text = MRSG1.ToString

            End If


            ' Example: 2000 MPa is under 2,400, so after the warning 2400 is written back.
            If RadMetric.Checked = True Then

                Try

                    MRSG1 = Double.Parse(box.Text)

                Catch ex As FormatException

                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 4,650 MPa will be used.")
                    MRSG1 = -9999999


                End Try




                If (MRSG1 < 2400 And MRSG1 > -9999999) Or MRSG1 > 6900 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 2,400-6,900 MPa.  The value you input will be adjusted to fall within the absolute range.")
                End If

                If MRSG1 = -9999999 Then
                    MRSG1 = 4650
                End If

                If MRSG1 < 2400 Then
                    MRSG1 = 2400
                End If

                If MRSG1 > 6900 Then
                    MRSG1 = 6900
                End If

                box.Text = MRSG1.ToString

            End If


        End If


        ' This index has the widest psi span in the handler: 50,000–1,000,000 with default
        ' 525,000, or 345–6,900 MPa with default 3,620.
        If layer.SelectedIndex = 3 Then 'Cement Stabilized Subgrade

            If RadMetric.Checked = False Then

                Try

                    MRSG1 = Double.Parse(box.Text)

                Catch ex As FormatException

                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 525,000 psi will be used.")
                    MRSG1 = -9999999


                End Try

                If (MRSG1 < 50000 And MRSG1 > -9999999) Or MRSG1 > 1000000 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 50,000-1,000,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                End If

                If MRSG1 = -9999999 Then
                    MRSG1 = 525000
                End If

                If MRSG1 < 50000 Then
                    MRSG1 = 50000
                End If

                If MRSG1 > 1000000 Then
                    MRSG1 = 1000000
                End If

                box.Text = MRSG1.ToString

            End If


            If RadMetric.Checked = True Then

                Try

                    MRSG1 = Double.Parse(box.Text)

                Catch ex As FormatException

                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 3,620 MPa will be used.")
                    MRSG1 = -9999999


                End Try

                ' Example: 300 MPa is under 345, so the warning shows and 345 is written back.
                If (MRSG1 < 345 And MRSG1 > -9999999) Or MRSG1 > 6900 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 345-6,900 MPa.  The value you input will be adjusted to fall within the absolute range.")
                End If

                If MRSG1 = -9999999 Then
                    MRSG1 = 3620
                End If

                If MRSG1 < 345 Then
                    MRSG1 = 345
                End If

                If MRSG1 > 6900 Then
                    MRSG1 = 6900
                End If

                box.Text = MRSG1.ToString

            End If


        End If


        ' Limits here are 40,000–300,000 psi with default 170,000, or 275–2,100 MPa with default
        ' 1,200.
        If layer.SelectedIndex = 4 Then 'Bituminous Stabilized Mixture

            If RadMetric.Checked = False Then

                Try

                    MRSG1 = Double.Parse(box.Text)

                Catch ex As FormatException

                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 170,000 psi will be used.")
                    MRSG1 = -9999999


                End Try

                If (MRSG1 < 40000 And MRSG1 > -9999999) Or MRSG1 > 300000 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 40,000-300,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                End If

                If MRSG1 = -9999999 Then
                    MRSG1 = 170000
                End If

                If MRSG1 < 40000 Then
                    MRSG1 = 40000
                End If

                ' Example: 350000 psi exceeds 300,000 and is cut to 300000 after the warning.
                If MRSG1 > 300000 Then
                    MRSG1 = 300000
                End If

                box.Text = MRSG1.ToString

            End If


            If RadMetric.Checked = True Then

                Try

                    MRSG1 = Double.Parse(box.Text)

                Catch ex As FormatException

                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 1,200 MPa will be used.")
                    MRSG1 = -9999999


                End Try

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
                    MRSG1 = 2100
                End If

                box.Text = MRSG1.ToString

            End If


        End If


        ' Limits here are 20,000–70,000 psi with default 45,000, or 130–500 MPa with default 320.
        If layer.SelectedIndex = 5 Then 'Lime Stabilized Subgrade/Subbase

            If RadMetric.Checked = False Then

                Try

                    MRSG1 = Double.Parse(box.Text)

                Catch ex As FormatException

                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 45,000 psi will be used.")
                    MRSG1 = -9999999


                End Try

                If (MRSG1 < 20000 And MRSG1 > -9999999) Or MRSG1 > 70000 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 20,000-70,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                End If

                If MRSG1 = -9999999 Then
                    MRSG1 = 45000
                End If

                If MRSG1 < 20000 Then
                    MRSG1 = 20000
                End If

                If MRSG1 > 70000 Then
                    MRSG1 = 70000
                End If

                box.Text = MRSG1.ToString

            End If


            If RadMetric.Checked = True Then

                Try

                    MRSG1 = Double.Parse(box.Text)

                Catch ex As FormatException

                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 320 MPa will be used.")
                    MRSG1 = -9999999


                End Try

                ' Example: 600 MPa is above 500, so the warning shows and 500 is written back.
                If (MRSG1 < 130 And MRSG1 > -9999999) Or MRSG1 > 500 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 130-500 MPa.  The value you input will be adjusted to fall within the absolute range.")
                End If

                If MRSG1 = -9999999 Then
                    MRSG1 = 320
                End If

                If MRSG1 < 130 Then
                    MRSG1 = 130
                End If

                If MRSG1 > 500 Then
                    MRSG1 = 500
                End If

                box.Text = MRSG1.ToString

            End If


        End If


        ' Limits here are 15,000–45,000 psi with default 30,000, or 100–310 MPa with default 200.
        If layer.SelectedIndex = 6 Then 'Unbound Compacted Granular Materials

            If RadMetric.Checked = False Then

                Try

                    MRSG1 = Double.Parse(box.Text)

                Catch ex As FormatException

                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 30,000 psi will be used.")
                    MRSG1 = -9999999


                End Try

                If (MRSG1 < 15000 And MRSG1 > -9999999) Or MRSG1 > 45000 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 15,000-45,000 psi.  The value you input will be adjusted to fall within the absolute range.")
                End If

                If MRSG1 = -9999999 Then
                    MRSG1 = 30000
                End If

                If MRSG1 < 15000 Then
                    MRSG1 = 15000
                End If

                If MRSG1 > 45000 Then
                    MRSG1 = 45000
                End If

                box.Text = MRSG1.ToString

            End If


            If RadMetric.Checked = True Then

                Try

                    MRSG1 = Double.Parse(box.Text)

                Catch ex As FormatException

                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 200 MPa will be used.")
                    MRSG1 = -9999999


                End Try

                ' Example: 310 MPa sits exactly on the upper limit, so no warning appears and 310
                ' is kept.
                If (MRSG1 < 100 And MRSG1 > -9999999) Or MRSG1 > 310 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 100-310 MPa.  The value you input will be adjusted to fall within the absolute range.")
                End If

                If MRSG1 = -9999999 Then
                    MRSG1 = 200
                End If

                If MRSG1 < 100 Then
                    MRSG1 = 100
                End If

                If MRSG1 > 310 Then
                    MRSG1 = 310
                End If

                box.Text = MRSG1.ToString

            End If


        End If


        ' Limits here are 3,000–40,000 psi with default 22,000, or 20–275 MPa with default 150.
        If layer.SelectedIndex = 7 Then 'Fine Graded or Natural Subgrade (not in the combos)

            If RadMetric.Checked = False Then

                Try

                    MRSG1 = Double.Parse(box.Text)

                Catch ex As FormatException

                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 22,000 psi will be used.")
                    MRSG1 = -9999999


                End Try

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

                box.Text = MRSG1.ToString

            End If


            If RadMetric.Checked = True Then

                Try

                    MRSG1 = Double.Parse(box.Text)

                Catch ex As FormatException

                    Console.WriteLine("You did not enter a number.")
                    MessageBox.Show("You did not enter a number for MRSB.  A default value of 150 MPa will be used.")
                    MRSG1 = -9999999


                End Try

                ' Example: 10 MPa triggers the warning and is raised to 20; a blank box gets 150
                ' with only the default message.
                If (MRSG1 < 20 And MRSG1 > -9999999) Or MRSG1 > 275 Then
                    MessageBox.Show("MRSB specified is out of acceptable range.  The absolute range is 20-275 MPa.  The value you input will be adjusted to fall within the absolute range.")
                End If

                If MRSG1 = -9999999 Then
                    MRSG1 = 150
                End If

                If MRSG1 < 20 Then
                    MRSG1 = 20
                End If

                If MRSG1 > 275 Then
                    MRSG1 = 275
                End If

                box.Text = MRSG1.ToString

            End If


        End If


    End Sub


    ''' <summary>
    ''' Checks the first thickness box on Leave. Unlike the modulus handler, it applies only a lower
    ''' limit (2 inches or 50 mm) with defaults of 4 inches or 100 mm, so a large entry is kept as
    ''' typed.
    ''' </summary>
    Private Sub txtSGTHK1_OnLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSGTHK1.Leave

        Dim THK2 As Double


        ' The unit comes from RadEnglish here rather than from RadMetric being unchecked. If
        ' neither radio button is checked, neither branch runs and the text stays as typed.
        If Me.RadEnglish.Checked = True Then 'inches

            Try

                THK2 = Double.Parse(Me.txtSGTHK1.Text)

            Catch ex As FormatException

                Console.WriteLine("You did not enter a number.")
                MessageBox.Show("You did not enter a number for Layer 1 thickness.  A default value of 4 inches will be used.")
                THK2 = -9999999


            End Try

            ' The sentinel is excluded, so a blank or non-numeric entry shows only the default
            ' message. Example: 1.5 is below 2, so the warning appears and 2 is written back.
            If THK2 < 2 And THK2 > -9999999 Then
                MessageBox.Show("Layer 1 thickness is less than the minimum value of 2 inches.  The value you input will be adjusted to 2 inches.")
            End If

            If THK2 = -9999999 Then
                THK2 = 4
            End If

            ' Runs after the default substitution; the default of 4 is above 2, so this step never
            ' changes it.
            If THK2 < 2 Then
                THK2 = 2
            End If


            ' Writes the corrected value back into the same box, for example 1.5 becomes 2 and
            ' 6.25 stays 6.25.
            Me.txtSGTHK1.Text = THK2.ToString

        End If

        ' Metric path with a 50 mm minimum and a 100 mm default. Example: 30 triggers the warning
        ' and becomes 50.
        If Me.RadMetric.Checked = True Then 'mm

            Try

                THK2 = Double.Parse(Me.txtSGTHK1.Text)

            Catch ex As FormatException

                Console.WriteLine("You did not enter a number.")
                MessageBox.Show("You did not enter a number for Layer 1 thickness.  A default value of 100 mm. will be used.")
                THK2 = -9999999


            End Try

            If THK2 < 50 And THK2 > -9999999 Then
                MessageBox.Show("Layer 1 thickness is less than the minimum value of 50 mm.  The value you input will be adjusted to 50 mm.")
            End If

            If THK2 = -9999999 Then
                THK2 = 100
            End If

            If THK2 < 50 Then
                THK2 = 50
            End If


            Me.txtSGTHK1.Text = THK2.ToString

        End If

    End Sub

    ''' <summary>
    ''' Same rule for the second thickness box: minimum 2 inches or 50 mm, default 4 inches or 100
    ''' mm, and no upper limit.
    ''' </summary>
    Private Sub txtSGTHK2_OnLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSGTHK2.Leave

        Dim THK3 As Double


        If Me.RadEnglish.Checked = True Then 'inches

            Try

                THK3 = Double.Parse(Me.txtSGTHK2.Text)

            Catch ex As FormatException

                Console.WriteLine("You did not enter a number.")
                MessageBox.Show("You did not enter a number for Layer 2 thickness.  A default value of 4 inches will be used.")
                THK3 = -9999999


            End Try

            ' Example: 0 inches, or a negative entry such as -3, is above the sentinel and below
            ' 2, so it warns and is raised to 2.
            If THK3 < 2 And THK3 > -9999999 Then
                MessageBox.Show("Layer 2 thickness is less than the minimum value of 2 inches.  The value you input will be adjusted to 2 inches.")
            End If

            If THK3 = -9999999 Then
                THK3 = 4
            End If

            If THK3 < 2 Then
                THK3 = 2
            End If


            Me.txtSGTHK2.Text = THK3.ToString

        End If


        ' Metric path for the second box. An entry of 120 mm passes unchanged, since only values
        ' under 50 are adjusted.
        If Me.RadMetric.Checked = True Then 'mm

            Try

                THK3 = Double.Parse(Me.txtSGTHK2.Text)

            Catch ex As FormatException

                Console.WriteLine("You did not enter a number.")
                MessageBox.Show("You did not enter a number for Layer 2 thickness.  A default value of 100 mm. will be used.")
                THK3 = -9999999


            End Try

            If THK3 < 50 And THK3 > -9999999 Then
                MessageBox.Show("Layer 2 thickness is less than the minimum value of 50 mm.  The value you input will be adjusted to 50 mm.")
            End If

            If THK3 = -9999999 Then
                THK3 = 100
            End If

            If THK3 < 50 Then
                THK3 = 50
            End If


            Me.txtSGTHK2.Text = THK3.ToString

        End If

    End Sub

    ''' <summary>
    ''' Third thickness box with the same minimum-only rule. Each thickness handler reads and writes
    ''' only its own box, so changing one does not affect the others.
    ''' </summary>
    Private Sub txtSGTHK3_OnLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSGTHK3.Leave

        Dim THK4 As Double

        If Me.RadEnglish.Checked = True Then 'inches

            Try

                THK4 = Double.Parse(Me.txtSGTHK3.Text)

            Catch ex As FormatException

                Console.WriteLine("You did not enter a number.")
                MessageBox.Show("You did not enter a number for Layer 3 thickness.  A default value of 4 inches will be used.")
                THK4 = -9999999


            End Try

            If THK4 < 2 And THK4 > -9999999 Then
                MessageBox.Show("Layer 3 thickness is less than the minimum value of 2 inches.  The value you input will be adjusted to 2 inches.")
            End If

            If THK4 = -9999999 Then
                THK4 = 4
            End If

            If THK4 < 2 Then
                THK4 = 2
            End If


            Me.txtSGTHK3.Text = THK4.ToString

        End If

        ' Example: the text "75mm" fails Double.Parse, so the default message shows and 100 is
        ' written back.
        If Me.RadMetric.Checked = True Then 'mm

            Try

                THK4 = Double.Parse(Me.txtSGTHK3.Text)

            Catch ex As FormatException

                Console.WriteLine("You did not enter a number.")
                MessageBox.Show("You did not enter a number for Layer 3 thickness.  A default value of 100 mm. will be used.")
                THK4 = -9999999


            End Try

            ' Values of exactly 50 pass this test without a warning, because the comparison is
            ' strict.
            If THK4 < 50 And THK4 > -9999999 Then
                MessageBox.Show("Layer 3 thickness is less than the minimum value of 50 mm.  The value you input will be adjusted to 50 mm.")
            End If

            If THK4 = -9999999 Then
                THK4 = 100
            End If

            If THK4 < 50 Then
                THK4 = 50
            End If


            ' Writes the corrected number back so that the next Leave parses it directly instead
            ' of falling to the default.
            Me.txtSGTHK3.Text = THK4.ToString

        End If

    End Sub
End Class
