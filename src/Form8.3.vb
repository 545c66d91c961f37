' Computes an MRsg value from either a CA or a Res entry and shows recommended ranges for up to
' three layer rows. The calculation applies a power curve to CA or an exponential curve to Res. It
' then scales and rounds the result according to RadEnglish. CBLayers decides how many layer rows
' are usable, and each row's layer list fills its recommended-range box from a fixed table.
' RadEnglish is read only when a calculation runs or a layer is picked, so texts already shown
' keep the unit system that was active at that moment.
Imports System.Data.OleDb
Imports System.Math
Partial Public Class Form8
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "

#End Region


    ''' <summary>
    ''' Enables only the CA box; the calculation parses just the box that matches radbtnCA, so the
    ''' disabled box is never read.
    ''' </summary>
    Private Sub radbtnCA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtCA.Enabled = True
        txtResMod.Enabled = False

    End Sub

    ''' <summary>
    ''' Mirror of the CA handler: only txtResMod is editable while this option is chosen.
    ''' </summary>
    Private Sub radbtnResMod_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtCA.Enabled = False
        txtResMod.Enabled = True
    End Sub

    Private Sub btnHelpMRSG_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ConverterEN As Double
        Dim CA As Double
        Dim Res As Double
        Dim input As Double
        Dim MRsg As Double
        'Check which radiobutton is selected
        If RadEnglish.Checked = True Then
            ' A factor of 1 keeps the curve output as computed; the curves below are fitted in
            ' those units.
            ConverterEN = 1
        Else
            ' The factor applied to the curve output whenever RadEnglish is not checked.
            ConverterEN = 6.895E-03
        End If

        ' Only the box for the selected input is parsed. Double.Parse throws FormatException
        ' on empty or non-numeric text, so the selected box must hold a number.
        If radbtnCA.Checked = True Then CA = Double.Parse(txtCA.Text)
        ' The Res path runs whenever radbtnCA is unchecked, without reading radbtnResMod, so the
        ' two radio buttons must stay mutually exclusive.
        If radbtnCA.Checked = False Then Res = Double.Parse(txtResMod.Text)

        'Check which radiobutton is activated
        If radbtnCA.Checked = True Then
            input = CA
            ' Power curve; for example, CA = 10 gives 1941.488 × 10^0.6844709 ≈ 1941.488 × 4.836 ≈
            ' 9389 before scaling.
            MRsg = (1941.488 * input ^ 0.6844709)
        Else
            input = Res
            ' Exponential curve; for example, Res = 20 gives 2165.935 × e^0.687 ≈ 2165.935 × 1.988
            ' ≈ 4305 before scaling.
            MRsg = (2165.935 * Exp(0.0343507 * input))
        End If

        'Fill MRsg with values obtained above
        MRsg = MRsg * ConverterEN
        ' Rounding happens after scaling, so small scaled values keep two decimals. With CA = 10,
        ' English shows 9389 and the other unit system shows 9388.6 × 0.006895 ≈ 64.73.
        If RadEnglish.Checked = True Then
            MRsg = Math.Round(MRsg, 0)
        Else : MRsg = Math.Round(MRsg, 2)
        End If
        ' ToString follows the current culture, so the decimal separator can vary between
        ' machines.
        txtMRSG.Text = MRsg.ToString
    End Sub

    ''' <summary>
    ''' CBLayers index n enables the first n layer rows and resets every row above n. Index 0
    ''' disables all three. Any index outside 0 to 3, including -1, matches no branch and leaves the
    ''' rows as they are.
    ''' </summary>
    Private Sub CBLayers_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBLayers.SelectedIndexChanged
        If CBLayers.SelectedIndex = 0 Then
            ' Setting SelectedIndex to -1 raises CBLayer1_SelectedIndexChanged, which has no
            ' branch for -1. txtRecRSG1 therefore keeps whatever range text it already showed.
            CBLayer1.SelectedIndex = -1
            CBLayer1.Text = "Choose Layer"
            CBLayer1.Enabled = False
            ' The integer 0 is implicitly converted to the text "0". Disabled rows therefore hold
            ' zeros rather than blanks, and any later numeric read of them gets a number.
            txtMRSG1.Text = 0
            txtMRSG1.Enabled = False
            txtSGTHK1.Text = 0
            txtSGTHK1.Enabled = False
            CBLayer2.SelectedIndex = -1
            CBLayer2.Text = "Choose Layer"
            CBLayer2.Enabled = False
            txtMRSG2.Text = 0
            txtMRSG2.Enabled = False
            txtSGTHK2.Text = 0
            txtSGTHK2.Enabled = False
            CBLayer3.SelectedIndex = -1
            CBLayer3.Text = "Choose Layer"
            CBLayer3.Enabled = False
            txtMRSG3.Text = 0
            txtMRSG3.Enabled = False
            txtSGTHK3.Text = 0
            txtSGTHK3.Enabled = False
        End If
        If CBLayers.SelectedIndex = 1 Then
            ' Re-enabling a row does not reset its contents, so values typed while a higher count
            ' was chosen are kept.
            CBLayer1.Enabled = True
            txtMRSG1.Enabled = True
            txtSGTHK1.Enabled = True
            CBLayer2.SelectedIndex = -1
            CBLayer2.Text = "Choose Layer"
            CBLayer2.Enabled = False
            txtMRSG2.Text = 0
            txtMRSG2.Enabled = False
            txtSGTHK2.Text = 0
            txtSGTHK2.Enabled = False
            CBLayer3.SelectedIndex = -1
            CBLayer3.Text = "Choose Layer"
            CBLayer3.Enabled = False
            txtMRSG3.Text = 0
            txtMRSG3.Enabled = False
            txtSGTHK3.Text = 0
            txtSGTHK3.Enabled = False
        End If
        If CBLayers.SelectedIndex = 2 Then
            ' Rows 1 and 2 are enabled untouched; only row 3 is reset.
            CBLayer1.Enabled = True
            txtMRSG1.Enabled = True
            txtSGTHK1.Enabled = True
            CBLayer2.Enabled = True
            txtMRSG2.Enabled = True
            txtSGTHK2.Enabled = True
            CBLayer3.SelectedIndex = -1
            CBLayer3.Text = "Choose Layer"
            CBLayer3.Enabled = False
            txtMRSG3.Text = 0
            txtMRSG3.Enabled = False
            txtSGTHK3.Text = 0
            txtSGTHK3.Enabled = False
        End If
        If CBLayers.SelectedIndex = 3 Then
            ' All three rows are enabled and nothing is reset.
            CBLayer1.Enabled = True
            txtMRSG1.Enabled = True
            txtSGTHK1.Enabled = True
            CBLayer2.Enabled = True
            txtMRSG2.Enabled = True
            txtSGTHK2.Enabled = True
            CBLayer3.Enabled = True
            txtMRSG3.Enabled = True
            txtSGTHK3.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Maps layer index 0 to 7 to a fixed pair of range strings, one for each unit system. The
    ''' ranges fall as the index rises; for example, index 0 in English gives "1,000,000 -
    ''' 2,000,000". Other indexes, including -1 from a reset, leave txtRecRSG1 unchanged. The table
    ''' must match the item order in CBLayer1.
    ''' </summary>
    Private Sub CBLayer1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBLayer1.SelectedIndexChanged
        If CBLayer1.SelectedIndex = 0 Then
            If RadEnglish.Checked = True Then
                txtRecRSG1.Text = "1,000,000 - 2,000,000"
            Else : txtRecRSG1.Text = "6,900 - 13,800"
            End If
        End If

        If CBLayer1.SelectedIndex = 1 Then
            If RadEnglish.Checked = True Then
                txtRecRSG1.Text = "500,000 - 1,000,000"
            Else : txtRecRSG1.Text = "3,500 - 6,900"
            End If
        End If

        If CBLayer1.SelectedIndex = 2 Then
            If RadEnglish.Checked = True Then
                txtRecRSG1.Text = "350,000 - 1,000,000"
            Else : txtRecRSG1.Text = "2,400 - 6,900"
            End If
        End If

        If CBLayer1.SelectedIndex = 3 Then
            If RadEnglish.Checked = True Then
                txtRecRSG1.Text = "50,000 - 1,000,000"
            Else : txtRecRSG1.Text = "345 - 6,900"
            End If
        End If

        If CBLayer1.SelectedIndex = 4 Then
            If RadEnglish.Checked = True Then
                txtRecRSG1.Text = "40,000 - 300,000"
            Else : txtRecRSG1.Text = "275 - 2,100"
            End If
        End If

        If CBLayer1.SelectedIndex = 5 Then
            If RadEnglish.Checked = True Then
                txtRecRSG1.Text = "20,000 - 70,000"
            Else : txtRecRSG1.Text = "130 - 500"
            End If
        End If

        If CBLayer1.SelectedIndex = 6 Then
            If RadEnglish.Checked = True Then
                txtRecRSG1.Text = "15,000 - 45,000"
            Else : txtRecRSG1.Text = "100 - 310"
            End If
        End If

        If CBLayer1.SelectedIndex = 7 Then
            If RadEnglish.Checked = True Then
                txtRecRSG1.Text = "3,000 - 40,000"
            Else : txtRecRSG1.Text = "20 - 275"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same table as the CBLayer1 handler, written to txtRecRSG2. Any change to a range string must
    ''' be repeated in all three handlers.
    ''' </summary>
    Private Sub CBLayer2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBLayer2.SelectedIndexChanged
        If CBLayer2.SelectedIndex = 0 Then
            If RadEnglish.Checked = True Then
                txtRecRSG2.Text = "1,000,000 - 2,000,000"
            Else
                txtRecRSG2.Text = "6,900 - 13,800"
            End If
        End If

        If CBLayer2.SelectedIndex = 1 Then
            If RadEnglish.Checked = True Then
                txtRecRSG2.Text = "500,000 - 1,000,000"
            Else : txtRecRSG2.Text = "3,500 - 6,900"
            End If
        End If

        If CBLayer2.SelectedIndex = 2 Then
            If RadEnglish.Checked = True Then
                txtRecRSG2.Text = "350,000 - 1,000,000"
            Else : txtRecRSG2.Text = "2,400 - 6,900"
            End If
        End If

        If CBLayer2.SelectedIndex = 3 Then
            If RadEnglish.Checked = True Then
                txtRecRSG2.Text = "50,000 - 1,000,000"
            Else : txtRecRSG2.Text = "345 - 6,900"
            End If
        End If

        If CBLayer2.SelectedIndex = 4 Then
            If RadEnglish.Checked = True Then
                txtRecRSG2.Text = "40,000 - 300,000"
            Else : txtRecRSG2.Text = "275 - 2,100"
            End If
        End If

        If CBLayer2.SelectedIndex = 5 Then
            If RadEnglish.Checked = True Then
                txtRecRSG2.Text = "20,000 - 70,000"
            Else : txtRecRSG2.Text = "130 - 500"
            End If
        End If

        If CBLayer2.SelectedIndex = 6 Then
            If RadEnglish.Checked = True Then
                txtRecRSG2.Text = "15,000 - 45,000"
            Else : txtRecRSG2.Text = "100 - 310"
            End If
        End If

        If CBLayer2.SelectedIndex = 7 Then
            If RadEnglish.Checked = True Then
                txtRecRSG2.Text = "3,000 - 40,000"
            Else : txtRecRSG2.Text = "20 - 275"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same table again for row 3, written to txtRecRSG3. The three handlers differ only in the
    ''' combo box they read and the text box they write.
    ''' </summary>
    Private Sub CBLayer3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBLayer3.SelectedIndexChanged
        If CBLayer3.SelectedIndex = 0 Then
            If RadEnglish.Checked = True Then
                txtRecRSG3.Text = "1,000,000 - 2,000,000"
            Else : txtRecRSG3.Text = "6,900 - 13,800"
            End If
        End If

        If CBLayer3.SelectedIndex = 1 Then
            If RadEnglish.Checked = True Then
                txtRecRSG3.Text = "500,000 - 1,000,000"
            Else : txtRecRSG3.Text = "3,500 - 6,900"
            End If
        End If

        If CBLayer3.SelectedIndex = 2 Then
            If RadEnglish.Checked = True Then
                txtRecRSG3.Text = "350,000 - 1,000,000"
            Else : txtRecRSG3.Text = "2,400 - 6,900"
            End If
        End If

        If CBLayer3.SelectedIndex = 3 Then
            If RadEnglish.Checked = True Then
                txtRecRSG3.Text = "50,000 - 1,000,000"
            Else : txtRecRSG3.Text = "345 - 6,900"
            End If
        End If

        If CBLayer3.SelectedIndex = 4 Then
            If RadEnglish.Checked = True Then
                txtRecRSG3.Text = "40,000 - 300,000"
            Else : txtRecRSG3.Text = "275 - 2,100"
            End If
        End If

        If CBLayer3.SelectedIndex = 5 Then
            If RadEnglish.Checked = True Then
                txtRecRSG3.Text = "20,000 - 70,000"
            Else : txtRecRSG3.Text = "130 - 500"
            End If
        End If

        If CBLayer3.SelectedIndex = 6 Then
            If RadEnglish.Checked = True Then
                txtRecRSG3.Text = "15,000 - 45,000"
            Else : txtRecRSG3.Text = "100 - 310"
            End If
        End If

        If CBLayer3.SelectedIndex = 7 Then
            If RadEnglish.Checked = True Then
                txtRecRSG3.Text = "3,000 - 40,000"
            Else : txtRecRSG3.Text = "20 - 275"
            End If
        End If
    End Sub

End Class
