Imports System.Data.OleDb
Partial Public Class UserDefinedTraffic
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the sixty boxes from six single-row queries of ten values each. The queries run one
    ''' after another on the same connection, which is opened and closed around each one.
    ''' </summary>
    Private Sub UserDefinedTraffic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' rd is reused for all six readers. Each block closes its reader before the next block
        ' assigns a new one, so only one reader is open on OleDbConnection1 at a time. An
        ' OleDbConnection needs that before it can run another command.
        Dim rd As OleDbDataReader

        ' Open throws if the connection is already open, so every block must reach its Close
        ' before the next block opens. An exception between the two leaves OleDbConnection1 open,
        ' and the next Open on it then fails.
        OleDbConnection1.Open()
        ' Only the first row is read. The query must return at least ten columns, read by position
        ' from rd(0) to rd(9) in the order the boxes are filled; fewer columns throw.
        rd = SRD1.ExecuteReader(CommandBehavior.SingleRow)
        ' When the query returns no row, these ten boxes keep the text they already hold.
        ' Button1_Click then saves that text back as it is.
        If rd.Read Then
            ' Assigning Text raises this box's TextChanged handler, so every loaded value passes
            ' the IsNumeric check. A stored value that is not numeric shows as 0 and is later
            ' saved as 0. The Object is converted to String at run time. A NULL column arrives as
            ' DBNull, whose text is empty, so the box shows 0.
            txtTCS1.Text = rd(0).ToString()
            ' Boxes 2 to 10 take columns 1 to 9, so box n of this group reads rd(n − 1); for
            ' example txtTCS7 shows rd(6). Reordering the query's select list moves values between
            ' boxes without raising any error, as long as ten columns remain.
            txtTCS2.Text = rd(1).ToString()
            txtTCS3.Text = rd(2).ToString()
            txtTCS4.Text = rd(3).ToString()
            txtTCS5.Text = rd(4).ToString()
            txtTCS6.Text = rd(5).ToString()
            txtTCS7.Text = rd(6).ToString()
            txtTCS8.Text = rd(7).ToString()
            txtTCS9.Text = rd(8).ToString()
            ' Column 9 is the last one read, so any columns the query returns after it are
            ' ignored.
            txtTCS10.Text = rd(9).ToString()
        End If
        ' The reader is closed before its connection, so the Close below and the next Open act on
        ' a connection that no reader is still using.
        rd.Close()
        OleDbConnection1.Close()

        ' The same open, read and close pattern repeats, with SRD3 as the source for the second
        ' group of TCS boxes.
        OleDbConnection1.Open()
        ' SingleRow tells the provider that one row is expected. Every block calls Read only once,
        ' so any further rows a query returns are never shown.
        rd = SRD3.ExecuteReader(CommandBehavior.SingleRow)
        If rd.Read Then
            ' Each query's columns start again at position 0, so txtTCS11 takes rd(0) of SRD3, not
            ' a column 10; box n of this group reads rd(n − 11), and txtTCS15 shows rd(4).
            txtTCS11.Text = rd(0).ToString()
            txtTCS12.Text = rd(1).ToString()
            txtTCS13.Text = rd(2).ToString()
            txtTCS14.Text = rd(3).ToString()
            txtTCS15.Text = rd(4).ToString()
            txtTCS16.Text = rd(5).ToString()
            txtTCS17.Text = rd(6).ToString()
            txtTCS18.Text = rd(7).ToString()
            txtTCS19.Text = rd(8).ToString()
            txtTCS20.Text = rd(9).ToString()
        End If
        rd.Close()
        OleDbConnection1.Close()

        ' TRD1 fills the txtTCT1 to txtTCT10 group by column position, the same group that TA1
        ' writes back under ID 1 in Button1_Click.
        OleDbConnection1.Open()
        rd = TRD1.ExecuteReader(CommandBehavior.SingleRow)
        If rd.Read Then
            txtTCT1.Text = rd(0).ToString()
            txtTCT2.Text = rd(1).ToString()
            txtTCT3.Text = rd(2).ToString()
            txtTCT4.Text = rd(3).ToString()
            txtTCT5.Text = rd(4).ToString()
            txtTCT6.Text = rd(5).ToString()
            txtTCT7.Text = rd(6).ToString()
            txtTCT8.Text = rd(7).ToString()
            txtTCT9.Text = rd(8).ToString()
            txtTCT10.Text = rd(9).ToString()
        End If
        rd.Close()
        OleDbConnection1.Close()

        ' TRD3 fills txtTCT11 to txtTCT20, with box n reading rd(n − 11), the group that TA3
        ' writes under ID 3.
        OleDbConnection1.Open()
        rd = TRD3.ExecuteReader(CommandBehavior.SingleRow)
        If rd.Read Then
            txtTCT11.Text = rd(0).ToString()
            txtTCT12.Text = rd(1).ToString()
            txtTCT13.Text = rd(2).ToString()
            txtTCT14.Text = rd(3).ToString()
            txtTCT15.Text = rd(4).ToString()
            txtTCT16.Text = rd(5).ToString()
            txtTCT17.Text = rd(6).ToString()
            txtTCT18.Text = rd(7).ToString()
            txtTCT19.Text = rd(8).ToString()
            txtTCT20.Text = rd(9).ToString()
        End If
        rd.Close()
        OleDbConnection1.Close()

        ' TRRD1 fills txtTCTR1 to txtTCTR10, which TR1 writes back under ID 1.
        OleDbConnection1.Open()
        rd = TRRD1.ExecuteReader(CommandBehavior.SingleRow)
        If rd.Read Then
            txtTCTR1.Text = rd(0).ToString()
            txtTCTR2.Text = rd(1).ToString()
            txtTCTR3.Text = rd(2).ToString()
            txtTCTR4.Text = rd(3).ToString()
            txtTCTR5.Text = rd(4).ToString()
            txtTCTR6.Text = rd(5).ToString()
            txtTCTR7.Text = rd(6).ToString()
            txtTCTR8.Text = rd(7).ToString()
            txtTCTR9.Text = rd(8).ToString()
            txtTCTR10.Text = rd(9).ToString()
        End If
        rd.Close()
        OleDbConnection1.Close()

        ' Last block, TRRD3 into txtTCTR11 to txtTCTR20. An exception in any earlier block ends
        ' Load before this point, and the boxes of every block not reached keep whatever text they
        ' held.
        OleDbConnection1.Open()
        rd = TRRD3.ExecuteReader(CommandBehavior.SingleRow)
        If rd.Read Then
            txtTCTR11.Text = rd(0).ToString()
            txtTCTR12.Text = rd(1).ToString()
            txtTCTR13.Text = rd(2).ToString()
            txtTCTR14.Text = rd(3).ToString()
            txtTCTR15.Text = rd(4).ToString()
            txtTCTR16.Text = rd(5).ToString()
            txtTCTR17.Text = rd(6).ToString()
            txtTCTR18.Text = rd(7).ToString()
            txtTCTR19.Text = rd(8).ToString()
            txtTCTR20.Text = rd(9).ToString()
        End If
        rd.Close()
        ' Load ends with the connection closed. Button1_Click still starts with its own Close,
        ' which does nothing on a closed OleDbConnection and does not throw.
        OleDbConnection1.Close()

    End Sub

    ''' <summary>
    ''' Writes all sixty boxes back through six commands, ten values and one ID each, then closes
    ''' the form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Values set on SA1's parameters stay on the command object after it runs. Every click
        ' overwrites all eleven of them before executing, so no value from an earlier click is
        ' sent again.
        With SA1
            ' OLE DB binds parameters by position, not by name. The name only finds the parameter
            ' object, so the order of SA1's Parameters collection must match the placeholder order
            ' in its command text. The same holds for the other five commands.
            .Parameters("ID").Value = 1
            ' The box text is passed as a string, and the conversion to the column type is left to
            ' the provider.
            .Parameters("SA1").Value = txtTCS1.Text
            ' Each name must exist in SA1's Parameters collection. Looking up a missing name
            ' throws, and because SA1 runs only after all eleven assignments, nothing has been
            ' written when that happens.
            .Parameters("SA2").Value = txtTCS2.Text
            .Parameters("SA3").Value = txtTCS3.Text
            .Parameters("SA4").Value = txtTCS4.Text
            .Parameters("SA5").Value = txtTCS5.Text
            .Parameters("SA6").Value = txtTCS6.Text
            .Parameters("SA7").Value = txtTCS7.Text
            .Parameters("SA8").Value = txtTCS8.Text
            .Parameters("SA9").Value = txtTCS9.Text
            .Parameters("SA10").Value = txtTCS10.Text
        End With
        ' Each command runs in its own Open/Close with no transaction. If a later command fails,
        ' the rows already written stay written and the rest keep their old values. The exception
        ' also leaves the connection open until the next click closes it, and the form stays open.
        OleDbConnection1.Close()
        OleDbConnection1.Open()
        ' The number of affected rows that ExecuteNonQuery returns is discarded. A command that
        ' matches no row is not reported, and the click still goes on to the next command and
        ' closes the form.
        SA1.ExecuteNonQuery()
        OleDbConnection1.Close()

        With SA3
            ' Boxes 11–20 are written to ID 3 and boxes 1–10 to ID 1. SRD1/SRD3, TRD1/TRD3 and
            ' TRRD1/TRRD3 must return those same rows, with columns in the order these commands
            ' write them. Otherwise values shift between boxes on the next load.
            .Parameters("ID").Value = 3
            ' SA3 uses the same parameter names, SA1 to SA10, in its own collection, so box n of
            ' this group goes to parameter SA(n − 10). For example, txtTCS17 is bound to SA7 and
            ' written under ID 3.
            .Parameters("SA1").Value = txtTCS11.Text
            .Parameters("SA2").Value = txtTCS12.Text
            .Parameters("SA3").Value = txtTCS13.Text
            .Parameters("SA4").Value = txtTCS14.Text
            .Parameters("SA5").Value = txtTCS15.Text
            .Parameters("SA6").Value = txtTCS16.Text
            .Parameters("SA7").Value = txtTCS17.Text
            .Parameters("SA8").Value = txtTCS18.Text
            .Parameters("SA9").Value = txtTCS19.Text
            .Parameters("SA10").Value = txtTCS20.Text
        End With
        ' No Close comes before this Open; it relies on the Close that ends the SA1 block. If
        ' these blocks are reordered or one of those Closes is dropped, Open throws because the
        ' connection is still open.
        OleDbConnection1.Open()
        SA3.ExecuteNonQuery()
        OleDbConnection1.Close()

        ' TA1 binds box txtTCTn to parameter TAn with ID 1; txtTCT8, for example, goes to TA8. The
        ' parameter prefix here is TA, not SA.
        With TA1
            .Parameters("ID").Value = 1
            ' The string "TA1" looks up a parameter inside TA1's own collection. The command and
            ' its first parameter share that name, but this is not a reference to the command.
            .Parameters("TA1").Value = txtTCT1.Text
            .Parameters("TA2").Value = txtTCT2.Text
            .Parameters("TA3").Value = txtTCT3.Text
            .Parameters("TA4").Value = txtTCT4.Text
            .Parameters("TA5").Value = txtTCT5.Text
            .Parameters("TA6").Value = txtTCT6.Text
            .Parameters("TA7").Value = txtTCT7.Text
            .Parameters("TA8").Value = txtTCT8.Text
            .Parameters("TA9").Value = txtTCT9.Text
            .Parameters("TA10").Value = txtTCT10.Text
        End With
        OleDbConnection1.Open()
        TA1.ExecuteNonQuery()
        OleDbConnection1.Close()

        ' TA3 takes txtTCT11 to txtTCT20 with ID 3, binding box n to parameter TA(n − 10);
        ' txtTCT20 goes to TA10.
        With TA3
            .Parameters("ID").Value = 3
            .Parameters("TA1").Value = txtTCT11.Text
            .Parameters("TA2").Value = txtTCT12.Text
            .Parameters("TA3").Value = txtTCT13.Text
            .Parameters("TA4").Value = txtTCT14.Text
            .Parameters("TA5").Value = txtTCT15.Text
            .Parameters("TA6").Value = txtTCT16.Text
            .Parameters("TA7").Value = txtTCT17.Text
            .Parameters("TA8").Value = txtTCT18.Text
            .Parameters("TA9").Value = txtTCT19.Text
            .Parameters("TA10").Value = txtTCT20.Text
        End With
        ' Like every Open after the first in this method, this one needs the previous block's
        ' Close to have run.
        OleDbConnection1.Open()
        TA3.ExecuteNonQuery()
        OleDbConnection1.Close()

        ' TR1 writes txtTCTR1 to txtTCTR10 with ID 1, box n to parameter TRn. The prefix is TCTR
        ' on the boxes but TR on the parameters.
        With TR1
            .Parameters("ID").Value = 1
            .Parameters("TR1").Value = txtTCTR1.Text
            .Parameters("TR2").Value = txtTCTR2.Text
            .Parameters("TR3").Value = txtTCTR3.Text
            .Parameters("TR4").Value = txtTCTR4.Text
            .Parameters("TR5").Value = txtTCTR5.Text
            .Parameters("TR6").Value = txtTCTR6.Text
            .Parameters("TR7").Value = txtTCTR7.Text
            .Parameters("TR8").Value = txtTCTR8.Text
            .Parameters("TR9").Value = txtTCTR9.Text
            .Parameters("TR10").Value = txtTCTR10.Text
        End With
        OleDbConnection1.Open()
        ' Four commands have already stored their rows by this point. An exception here or in TR3
        ' leaves those four rows saved and the TCTR rows unchanged.
        TR1.ExecuteNonQuery()
        OleDbConnection1.Close()

        ' TR3 writes txtTCTR11 to txtTCTR20 with ID 3; txtTCTR14, for example, goes to parameter
        ' TR4.
        With TR3
            .Parameters("ID").Value = 3
            .Parameters("TR1").Value = txtTCTR11.Text
            .Parameters("TR2").Value = txtTCTR12.Text
            .Parameters("TR3").Value = txtTCTR13.Text
            .Parameters("TR4").Value = txtTCTR14.Text
            .Parameters("TR5").Value = txtTCTR15.Text
            .Parameters("TR6").Value = txtTCTR16.Text
            .Parameters("TR7").Value = txtTCTR17.Text
            .Parameters("TR8").Value = txtTCTR18.Text
            .Parameters("TR9").Value = txtTCTR19.Text
            .Parameters("TR10").Value = txtTCTR20.Text
        End With
        OleDbConnection1.Open()
        TR3.ExecuteNonQuery()
        ' When all six commands succeed, this Close leaves the connection closed before the form
        ' goes away.
        OleDbConnection1.Close()
        ' Reached only when all six commands ran without an exception. If one fails, the form
        ' stays open with the edits still on screen.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs on every change, including the assignments made in UserDefinedTraffic_Load, so no box
    ''' keeps non-numeric text. Every handler below applies the same rule to its own box.
    ''' </summary>
    Private Sub txtTCS1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCS1.TextChanged
        ' IsNumeric tests the whole text after every change, so one bad character throws away the
        ' whole entry. Pasting "12a", or typing x anywhere in "120", leaves "0" rather than "12"
        ' or "120".
        If Not IsNumeric(txtTCS1.Text) Then
            ' Assigning 0 stores the text "0", which raises TextChanged again. IsNumeric("0") is
            ' true, so that second call stops without changing anything. An emptied box, or a lone
            ' "-" or "." typed as the first character, is not numeric and becomes "0" at once.
            ' The 0 is then selected, so typing 5 next gives "5".
            txtTCS1.Text = 0
            txtTCS1.SelectAll()
        End If
    End Sub

    Private Sub txtTCS2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCS2.TextChanged
        If Not IsNumeric(txtTCS2.Text) Then
            ' Assigning the Integer 0 to Text works only through an implicit conversion to the
            ' string "0", which Option Strict On would reject. Every handler here relies on it.
            txtTCS2.Text = 0
            txtTCS2.SelectAll()
        End If
    End Sub

    Private Sub txtTCS3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCS3.TextChanged
        ' Each handler checks its own box by name and never uses sender. If another box were added
        ' to this Handles clause, a change in that box would run the check on this box instead.
        If Not IsNumeric(txtTCS3.Text) Then
            txtTCS3.Text = 0
            txtTCS3.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Text in this box is loaded from rd(3) of SRD1 and saved as SA1's parameter SA4 under ID 1.
    ''' </summary>
    Private Sub txtTCS4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCS4.TextChanged
        If Not IsNumeric(txtTCS4.Text) Then
            txtTCS4.Text = 0
            txtTCS4.SelectAll()
        End If
    End Sub

    Private Sub txtTCS5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCS5.TextChanged
        If Not IsNumeric(txtTCS5.Text) Then
            txtTCS5.Text = 0
            txtTCS5.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Text such as "2.5" or "-3" passes unchanged, so decimals and negatives are accepted here.
    ''' Whether the column takes them is left to the provider when SA1 runs.
    ''' </summary>
    Private Sub txtTCS6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCS6.TextChanged
        If Not IsNumeric(txtTCS6.Text) Then
            txtTCS6.Text = 0
            txtTCS6.SelectAll()
        End If
    End Sub

    Private Sub txtTCS7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCS7.TextChanged
        If Not IsNumeric(txtTCS7.Text) Then
            txtTCS7.Text = 0
            txtTCS7.SelectAll()
        End If
    End Sub

    Private Sub txtTCS8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCS8.TextChanged
        If Not IsNumeric(txtTCS8.Text) Then
            txtTCS8.Text = 0
            txtTCS8.SelectAll()
        End If
    End Sub

    Private Sub txtTCS9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCS9.TextChanged
        If Not IsNumeric(txtTCS9.Text) Then
            txtTCS9.Text = 0
            txtTCS9.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' This is the last box of the ID 1 TCS row: rd(9) of SRD1 on load, SA1's SA10 on save.
    ''' </summary>
    Private Sub txtTCS10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCS10.TextChanged
        If Not IsNumeric(txtTCS10.Text) Then
            txtTCS10.Text = 0
            txtTCS10.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' From here on the method names are in lower case. VB identifiers ignore case, and it is the
    ''' Handles clause, not the method name, that ties each handler to its box.
    ''' </summary>
    Private Sub txttcs11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCS11.TextChanged
        If Not IsNumeric(txtTCS11.Text) Then
            txtTCS11.Text = 0
            txtTCS11.SelectAll()
        End If
    End Sub

    Private Sub txttcs12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCS12.TextChanged
        If Not IsNumeric(txtTCS12.Text) Then
            txtTCS12.Text = 0
            txtTCS12.SelectAll()
        End If
    End Sub

    Private Sub txttcs13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCS13.TextChanged
        If Not IsNumeric(txtTCS13.Text) Then
            txtTCS13.Text = 0
            txtTCS13.SelectAll()
        End If
    End Sub

    Private Sub txttcs14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCS14.TextChanged
        If Not IsNumeric(txtTCS14.Text) Then
            txtTCS14.Text = 0
            txtTCS14.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' This box loads from rd(4) of SRD3 and is saved as SA3's parameter SA5 under ID 3.
    ''' </summary>
    Private Sub txttcs15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCS15.TextChanged
        If Not IsNumeric(txtTCS15.Text) Then
            txtTCS15.Text = 0
            txtTCS15.SelectAll()
        End If
    End Sub

    Private Sub txttcs16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCS16.TextChanged
        If Not IsNumeric(txtTCS16.Text) Then
            txtTCS16.Text = 0
            txtTCS16.SelectAll()
        End If
    End Sub

    Private Sub txttcs17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCS17.TextChanged
        If Not IsNumeric(txtTCS17.Text) Then
            txtTCS17.Text = 0
            txtTCS17.SelectAll()
        End If
    End Sub

    Private Sub txttcs18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCS18.TextChanged
        If Not IsNumeric(txtTCS18.Text) Then
            txtTCS18.Text = 0
            txtTCS18.SelectAll()
        End If
    End Sub

    Private Sub txttcs19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCS19.TextChanged
        If Not IsNumeric(txtTCS19.Text) Then
            txtTCS19.Text = 0
            txtTCS19.SelectAll()
        End If
    End Sub

    Private Sub txttcs20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCS20.TextChanged
        If Not IsNumeric(txtTCS20.Text) Then
            txtTCS20.Text = 0
            txtTCS20.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' The txtTCT boxes follow the same rule. txtTCT1 loads from rd(0) of TRD1 and is saved through
    ''' TA1's parameter TA1 under ID 1.
    ''' </summary>
    Private Sub txttct1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCT1.TextChanged
        If Not IsNumeric(txtTCT1.Text) Then
            txtTCT1.Text = 0
            txtTCT1.SelectAll()
        End If
    End Sub

    Private Sub txttct2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCT2.TextChanged
        If Not IsNumeric(txtTCT2.Text) Then
            txtTCT2.Text = 0
            txtTCT2.SelectAll()
        End If
    End Sub

    Private Sub txttct3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCT3.TextChanged
        If Not IsNumeric(txtTCT3.Text) Then
            txtTCT3.Text = 0
            txtTCT3.SelectAll()
        End If
    End Sub

    Private Sub txttct4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCT4.TextChanged
        If Not IsNumeric(txtTCT4.Text) Then
            txtTCT4.Text = 0
            txtTCT4.SelectAll()
        End If
    End Sub

    Private Sub txttct5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCT5.TextChanged
        If Not IsNumeric(txtTCT5.Text) Then
            txtTCT5.Text = 0
            txtTCT5.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' The handler neither trims nor rounds. Numeric text such as "007" is kept as typed and sent
    ''' to TA1 as that string.
    ''' </summary>
    Private Sub txttct6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCT6.TextChanged
        If Not IsNumeric(txtTCT6.Text) Then
            txtTCT6.Text = 0
            txtTCT6.SelectAll()
        End If
    End Sub

    Private Sub txttct7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCT7.TextChanged
        If Not IsNumeric(txtTCT7.Text) Then
            txtTCT7.Text = 0
            txtTCT7.SelectAll()
        End If
    End Sub

    Private Sub txttct8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCT8.TextChanged
        If Not IsNumeric(txtTCT8.Text) Then
            txtTCT8.Text = 0
            txtTCT8.SelectAll()
        End If
    End Sub

    Private Sub txttct9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCT9.TextChanged
        If Not IsNumeric(txtTCT9.Text) Then
            txtTCT9.Text = 0
            txtTCT9.SelectAll()
        End If
    End Sub

    Private Sub txttct10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCT10.TextChanged
        If Not IsNumeric(txtTCT10.Text) Then
            txtTCT10.Text = 0
            txtTCT10.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' txtTCT11 loads from rd(0) of TRD3 and is saved as TA3's parameter TA1 under ID 3.
    ''' </summary>
    Private Sub txttct11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCT11.TextChanged
        If Not IsNumeric(txtTCT11.Text) Then
            txtTCT11.Text = 0
            txtTCT11.SelectAll()
        End If
    End Sub

    Private Sub txttct12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCT12.TextChanged
        If Not IsNumeric(txtTCT12.Text) Then
            txtTCT12.Text = 0
            txtTCT12.SelectAll()
        End If
    End Sub

    Private Sub txttct13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCT13.TextChanged
        If Not IsNumeric(txtTCT13.Text) Then
            txtTCT13.Text = 0
            txtTCT13.SelectAll()
        End If
    End Sub

    Private Sub txttct14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCT14.TextChanged
        If Not IsNumeric(txtTCT14.Text) Then
            txtTCT14.Text = 0
            txtTCT14.SelectAll()
        End If
    End Sub

    Private Sub txttct15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCT15.TextChanged
        If Not IsNumeric(txtTCT15.Text) Then
            txtTCT15.Text = 0
            txtTCT15.SelectAll()
        End If
    End Sub

    Private Sub txttct16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCT16.TextChanged
        If Not IsNumeric(txtTCT16.Text) Then
            txtTCT16.Text = 0
            txtTCT16.SelectAll()
        End If
    End Sub

    Private Sub txttct17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCT17.TextChanged
        If Not IsNumeric(txtTCT17.Text) Then
            txtTCT17.Text = 0
            txtTCT17.SelectAll()
        End If
    End Sub

    Private Sub txttct18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCT18.TextChanged
        If Not IsNumeric(txtTCT18.Text) Then
            txtTCT18.Text = 0
            txtTCT18.SelectAll()
        End If
    End Sub

    Private Sub txttct19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCT19.TextChanged
        If Not IsNumeric(txtTCT19.Text) Then
            txtTCT19.Text = 0
            txtTCT19.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' This is the last box of the TCT group: column 9 of TRD3 on load, TA3's parameter TA10 on
    ''' save.
    ''' </summary>
    Private Sub txttct20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCT20.TextChanged
        If Not IsNumeric(txtTCT20.Text) Then
            txtTCT20.Text = 0
            txtTCT20.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' The TCTR boxes use the same rule. txtTCTR1 loads from rd(0) of TRRD1 and is saved as TR1's
    ''' parameter TR1 under ID 1.
    ''' </summary>
    Private Sub txttctr1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCTR1.TextChanged
        If Not IsNumeric(txtTCTR1.Text) Then
            txtTCTR1.Text = 0
            txtTCTR1.SelectAll()
        End If

    End Sub

    Private Sub txttctr2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCTR2.TextChanged
        If Not IsNumeric(txtTCTR2.Text) Then
            txtTCTR2.Text = 0
            txtTCTR2.SelectAll()
        End If
    End Sub

    Private Sub txttctr3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCTR3.TextChanged
        If Not IsNumeric(txtTCTR3.Text) Then
            txtTCTR3.Text = 0
            txtTCTR3.SelectAll()
        End If

    End Sub

    Private Sub txttctr4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCTR4.TextChanged
        If Not IsNumeric(txtTCTR4.Text) Then
            txtTCTR4.Text = 0
            txtTCTR4.SelectAll()
        End If

    End Sub

    Private Sub txttctr5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCTR5.TextChanged
        If Not IsNumeric(txtTCTR5.Text) Then
            txtTCTR5.Text = 0
            txtTCTR5.SelectAll()
        End If

    End Sub

    Private Sub txttctr6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCTR6.TextChanged
        If Not IsNumeric(txtTCTR6.Text) Then
            txtTCTR6.Text = 0
            txtTCTR6.SelectAll()
        End If

    End Sub

    Private Sub txttctr7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCTR7.TextChanged
        If Not IsNumeric(txtTCTR7.Text) Then
            txtTCTR7.Text = 0
            txtTCTR7.SelectAll()
        End If

    End Sub

    Private Sub txttctr8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCTR8.TextChanged
        If Not IsNumeric(txtTCTR8.Text) Then
            txtTCTR8.Text = 0
            txtTCTR8.SelectAll()
        End If

    End Sub

    Private Sub txttctr9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCTR9.TextChanged
        If Not IsNumeric(txtTCTR9.Text) Then
            txtTCTR9.Text = 0
            txtTCTR9.SelectAll()
        End If

    End Sub

    ''' <summary>
    ''' txtTCTR10 is saved as TR1's TR10, the last value of the ID 1 TCTR row.
    ''' </summary>
    Private Sub txttctr10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCTR10.TextChanged
        If Not IsNumeric(txtTCTR10.Text) Then
            txtTCTR10.Text = 0
            txtTCTR10.SelectAll()
        End If

    End Sub

    ''' <summary>
    ''' txtTCTR11 loads from rd(0) of TRRD3 and is saved as TR3's parameter TR1 under ID 3.
    ''' </summary>
    Private Sub txttctr11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCTR11.TextChanged
        If Not IsNumeric(txtTCTR11.Text) Then
            txtTCTR11.Text = 0
            txtTCTR11.SelectAll()
        End If

    End Sub

    Private Sub txttctr12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCTR12.TextChanged
        If Not IsNumeric(txtTCTR12.Text) Then
            txtTCTR12.Text = 0
            txtTCTR12.SelectAll()
        End If

    End Sub

    Private Sub txttctr13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCTR13.TextChanged
        If Not IsNumeric(txtTCTR13.Text) Then
            txtTCTR13.Text = 0
            txtTCTR13.SelectAll()
        End If

    End Sub

    Private Sub txttctr14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCTR14.TextChanged
        If Not IsNumeric(txtTCTR14.Text) Then
            txtTCTR14.Text = 0
            txtTCTR14.SelectAll()
        End If

    End Sub

    ''' <summary>
    ''' This box loads from rd(4) of TRRD3 and is saved as TR3's TR5 under ID 3.
    ''' </summary>
    Private Sub txttctr15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCTR15.TextChanged
        If Not IsNumeric(txtTCTR15.Text) Then
            txtTCTR15.Text = 0
            txtTCTR15.SelectAll()
        End If

    End Sub

    Private Sub txttctr16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCTR16.TextChanged
        If Not IsNumeric(txtTCTR16.Text) Then
            txtTCTR16.Text = 0
            txtTCTR16.SelectAll()
        End If

    End Sub

    Private Sub txttctr17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCTR17.TextChanged
        If Not IsNumeric(txtTCTR17.Text) Then
            txtTCTR17.Text = 0
            txtTCTR17.SelectAll()
        End If

    End Sub

    Private Sub txttctr18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCTR18.TextChanged
        If Not IsNumeric(txtTCTR18.Text) Then
            txtTCTR18.Text = 0
            txtTCTR18.SelectAll()
        End If

    End Sub

    Private Sub txttctr19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCTR19.TextChanged
        If Not IsNumeric(txtTCTR19.Text) Then
            txtTCTR19.Text = 0
            txtTCTR19.SelectAll()
        End If

    End Sub

    ''' <summary>
    ''' This is the last box on the form. It loads from rd(9) of TRRD3, the last column of the last
    ''' load block, and is saved as TR3's TR10, the last value Button1_Click writes before Me.Close.
    ''' </summary>
    Private Sub txttctr20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTCTR20.TextChanged
        If Not IsNumeric(txtTCTR20.Text) Then
            txtTCTR20.Text = 0
            txtTCTR20.SelectAll()
        End If

    End Sub

End Class
