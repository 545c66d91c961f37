''' <summary>
''' Computes an MRSG value from either a CA input or a resistance input and shows it in psi or MPa.
''' Load reads the saved inputs, the option flag and the unit flag through the form's OleDb
''' commands, sets the radio buttons, and forces a recompute. After that, each radio-button or
''' text-box change reruns the same formula on the current inputs and writes the result to txtMRSG.
''' The unit choice and the CA/resistance choice exist only as radio-button Checked state, and every
''' calculation reads that state. The save button writes everything back through the Results command
''' and closes the form.
''' </summary>
Public Class CalculateMRSG
    Private Sub CalculateMRSG_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Connect to the database and show current data value
        OleDbConnection1.Open()

        ' If no row is returned, Unit and RadMRSG stay 0. Below, a Unit of 0 selects metric and a
        ' RadMRSG of 0 selects the resistance option.
        Dim Unit As Integer
        Dim RadMRSG As Double

        ' Only the first row is read, and its columns are used by position: 0 is the stored MRSG,
        ' 1 the option flag, 2 the CA input and 3 the resistance input.
        Dim DataReader As OleDb.OleDbDataReader = ResultsRD.ExecuteReader(CommandBehavior.SingleRow)

        If DataReader.Read() Then
            txtMRSG.Text = CType(DataReader.GetValue(0), String)
            RadMRSG = CType(DataReader.GetValue(1), Double)
            txtCA.Text = CType(DataReader.GetValue(2), String)
            txtResMod.Text = CType(DataReader.GetValue(3), String)
        End If
        ' The reader is closed before UnitRD runs on the same connection, because an OleDb
        ' connection allows only one open reader at a time.
        DataReader.Close()

        DataReader = UnitRD.ExecuteReader(CommandBehavior.SingleRow)
        If DataReader.Read() Then
            Unit = CType(DataReader.GetValue(0), Integer)
        End If
        DataReader.Close()

        ' A flag of 1 selects English units; any other value selects metric.
        If Unit = 1 Then
            RadEnglish.Checked = True
            RadMetric.Checked = False
        Else
            RadEnglish.Checked = False
            RadMetric.Checked = True
        End If

        OleDbConnection1.Close()
        
        ' A flag of 1 picks the CA input and any other value picks resistance. Checking a button
        ' raises its CheckedChanged handler, which enables the matching box and recomputes.
        If RadMRSG = 1 Then
            radbtnCA.Checked = True
        Else
            radbtnResMod.Checked = True
        End If

        If (RadEnglish.Checked = True) Then
            Label10.Text = "psi"
        Else
            Label10.Text = "MPa"
        End If


        ' Setting the box false and then true makes CheckedChanged fire even when it was already
        ' checked, so txtMRSG is recomputed from the loaded inputs instead of showing the stored
        ' value. Checking radbtnResMod above has already fired its own handler.
        If RadMRSG = 1 Then
            radbtnCA.Checked = False
            radbtnCA.Checked = True
        End If
    End Sub

    Private Sub radbtnCA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radbtnCA.CheckedChanged
        Dim ReturnVal As Double
        Dim Unit As Double
        Dim CalBearRatio As Double
        Dim ResMod As Double

        ' Only the selected input box is editable. The other keeps its loaded text, and it must
        ' still be non-empty for the calculation to run.
        txtCA.Enabled = True
        txtResMod.Enabled = False

        ' Non-numeric or empty CA text becomes "0" so the parse below receives a number. This
        ' assignment itself raises txtCA_TextChanged2.
        If Not (IsNumeric(txtCA.Text) = True) Then
            txtCA.Text = 0
        End If

        If (txtCA.Text <> "") And (txtResMod.Text <> "") Then
            CalBearRatio = Double.Parse(CStr(txtCA.Text))
            ResMod = Double.Parse(CStr(txtResMod.Text))
            If (RadEnglish.Checked = True) Then
                ' The factor converts a psi result to MPa (1 psi ≈ 0.006895 MPa), matching the
                ' psi/MPa caption set in Load.
                Unit = 1.0#
            Else
                Unit = 0.006894999999999999
            End If
            ' The formula is chosen by radbtnCA.Checked, not by which button raised the event.
            If (radbtnCA.Checked = True) Then
                ' Example: a CA of 1 gives 1941.488, shown as 1941 in English units; in metric it
                ' is 1941.488 × 0.006895 ≈ 13.39.
                ReturnVal = 1941.488 * CalBearRatio ^ 0.6844709  'calculate a new MRSG value
            Else
                ' Example: a resistance of 0 gives exp(0) = 1, so 2165.935, shown as 2166 in
                ' English units.
                ReturnVal = 2165.935 * Math.Exp(0.0343507 * ResMod)  ' Resistance value
            End If

            ReturnVal = ReturnVal * Unit ' makes sure units are correct
            ' English values are shown as whole numbers; MPa values are shown to two decimals.
            If (RadEnglish.Checked = True) Then
                ReturnVal = Math.Round(CDbl(ReturnVal), 0)
            Else
                ReturnVal = Math.Round(CDbl(ReturnVal), 2)
            End If


            txtMRSG.Text = ReturnVal.ToString

        End If

    End Sub

    ''' <summary>
    ''' When the selection switches, both this handler and radbtnCA's run, and each recomputes from
    ''' the current Checked state.
    ''' </summary>
    Private Sub radbtnResMod_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radbtnResMod.CheckedChanged
        Dim ReturnVal As Double
        Dim Unit As Double
        Dim CalBearRatio As Double
        Dim ResMod As Double

        txtCA.Enabled = False
        txtResMod.Enabled = True

        ' Only txtCA is reset here; if txtResMod is empty, the guard below skips the calculation.
        If Not (IsNumeric(txtCA.Text) = True) Then
            txtCA.Text = 0
        End If

        If (txtCA.Text <> "") And (txtResMod.Text <> "") Then
            CalBearRatio = Double.Parse(CStr(txtCA.Text))
            ResMod = Double.Parse(CStr(txtResMod.Text))
            If (RadEnglish.Checked = True) Then
                Unit = 1.0#
            Else
                Unit = 0.006894999999999999
            End If
            If (radbtnCA.Checked = True) Then
                ReturnVal = 1941.488 * CalBearRatio ^ 0.6844709  'calculate a new MRSG value
            Else
                ReturnVal = 2165.935 * Math.Exp(0.0343507 * ResMod)  ' Resistance value
            End If

            ReturnVal = ReturnVal * Unit ' makes sure units are correct
            If (RadEnglish.Checked = True) Then
                ReturnVal = Math.Round(CDbl(ReturnVal), 0)
            Else
                ReturnVal = Math.Round(CDbl(ReturnVal), 2)
            End If


            txtMRSG.Text = ReturnVal.ToString

        End If
    End Sub

    
    Private Sub btnHelpMRSG_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMRSG.Click
        'save the current MRSG values
        With Results 'Results
            ' ID is fixed at 1, so every save writes the same record key.
            .Parameters("ID").Value = 1
            ' The displayed text is saved, meaning the rounded value in the currently selected
            ' units.
            .Parameters("MRSGfromCalc").Value = txtMRSG.Text
            ' Stores 1 for CA and 2 otherwise, matching Load's test where 1 means CA.
            If radbtnCA.Checked = True Then
                .Parameters("RadMRSG").Value = 1
            End If
            If radbtnCA.Checked = False Then
                .Parameters("RadMRSG").Value = 2
            End If
            .Parameters("MRSGCBR").Value = txtCA.Text
            .Parameters("MRSGRV").Value = txtResMod.Text

        End With

        ' The connection is opened only around the write, as in Load.
        OleDbConnection1.Open()
        Results.ExecuteNonQuery()
        OleDbConnection1.Close()

        Me.Close() 'close this window
    End Sub


    ''' <summary>
    ''' Digits, periods and control keys such as Backspace pass through; any other key is discarded
    ''' by setting Handled. Pasted text is not filtered here, which is why the TextChanged handlers
    ''' reset non-numeric text to 0.
    ''' </summary>
    Private Sub txtCA_TextChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCA.KeyPress
        Dim IsNumber As Boolean
        Dim IsPeriod As Boolean
        IsNumber = Char.IsDigit(e.KeyChar)
        IsPeriod = e.KeyChar.ToString = "."
        'allow only numbers when tying values in text boxes
        If Not (IsNumber) And Not (IsPeriod) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtResMod_TextChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtResMod.KeyPress
        Dim IsNumber As Boolean
        Dim IsPeriod As Boolean
        IsNumber = Char.IsDigit(e.KeyChar)
        IsPeriod = e.KeyChar.ToString = "."
        'allow only numbers when typing values in text boxes
        If Not (IsNumber) And Not (IsPeriod) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Recomputes on every CA edit, using whichever option radio button is checked.
    ''' </summary>
    Private Sub txtCA_TextChanged2(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCA.TextChanged
      
        Dim ReturnVal As Double
        Dim Unit As Double
        Dim CalBearRatio As Double
        Dim ResMod As Double


        ' Clearing the box writes "0", which raises this event once more, this time with numeric
        ' text.
        If Not (IsNumeric(txtCA.Text) = True) Then
            txtCA.Text = 0
        End If

        If (txtCA.Text <> "") And (txtResMod.Text <> "") Then
            CalBearRatio = Double.Parse(CStr(txtCA.Text))
            ResMod = Double.Parse(CStr(txtResMod.Text))
            If (RadEnglish.Checked = True) Then
                Unit = 1.0#
            Else
                Unit = 0.006894999999999999
            End If
            If (radbtnCA.Checked = True) Then
                ReturnVal = 1941.488 * CalBearRatio ^ 0.6844709  'calculate a new MRSG value
            Else
                ReturnVal = 2165.935 * Math.Exp(0.0343507 * ResMod)  ' Resistance value
            End If

            ReturnVal = ReturnVal * Unit ' makes sure units are correct
            If (RadEnglish.Checked = True) Then
                ReturnVal = Math.Round(CDbl(ReturnVal), 0)
            Else
                ReturnVal = Math.Round(CDbl(ReturnVal), 2)
            End If


            txtMRSG.Text = ReturnVal.ToString

        End If
    End Sub

    ''' <summary>
    ''' The resistance-box counterpart, which resets its own box to "0" when it holds non-numeric
    ''' text.
    ''' </summary>
    Private Sub txtResMod_TextChanged2(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtResMod.TextChanged
        Dim ReturnVal As Double
        Dim Unit As Double
        Dim CalBearRatio As Double
        Dim ResMod As Double

        If Not (IsNumeric(txtResMod.Text) = True) Then
            txtResMod.Text = 0
        End If

        ' Both boxes must be non-empty; the CA text is parsed directly here, without the reset
        ' used for txtCA's own changes.
        If (txtCA.Text <> "") And (txtResMod.Text <> "") Then
            CalBearRatio = Double.Parse(CStr(txtCA.Text))
            ResMod = Double.Parse(CStr(txtResMod.Text))
            If (RadEnglish.Checked = True) Then
                Unit = 1.0#
            Else
                Unit = 0.006894999999999999
            End If
            If (radbtnCA.Checked = True) Then
                ReturnVal = 1941.488 * CalBearRatio ^ 0.6844709  'calculate a new MRSG value
            Else
                ReturnVal = 2165.935 * Math.Exp(0.0343507 * ResMod)  ' Resistance value
            End If

            ReturnVal = ReturnVal * Unit ' makes sure units are correct
            If (RadEnglish.Checked = True) Then
                ReturnVal = Math.Round(CDbl(ReturnVal), 0)
            Else
                ReturnVal = Math.Round(CDbl(ReturnVal), 2)
            End If


            txtMRSG.Text = ReturnVal.ToString

        End If
    End Sub
End Class
