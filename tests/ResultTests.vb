''' <summary>
''' Checks the fatigue and erosion result screens and the two rounding screens. Each cell of the
''' single, tandem and tridem axle tables is seeded with a number that encodes its table, row and
''' column, so a box reading the wrong row or column shows a wrong number. The Results and SenseK
''' rows fill the remaining boxes.
''' </summary>
Public Class ResultTests

    ''' <summary>
    ''' For each axle table: the table name, its column prefix, and the name prefix of the screen's
    ''' boxes; the order sets the table digit.
    ''' </summary>
    Private ReadOnly tables As String()() = {New String() {"SA", "SA", "SA"}, New String() {"TA", "TA", "TA"}, New String() {"TRIDEMS", "TR", "TR"}}

    ''' <summary>Gives every cell of SA, TA and TRIDEMS rows 1 to 20 its own value: table, row and column.</summary>
    Private Sub DistinctAxleRows()
        FreshDatabase()
        For t = 0 To 2
            For row = 1 To 20
                Dim values As New List(Of Object)
                For c = 1 To 10
                    ' Table t, row and column c become (t+1)*10000 + row*100 + c; for example, TA
                    ' row 12 column 3 is 21203.
                    values.Add(CStr((t + 1) * 10000 + row * 100 + c))
                Next
                ' The row number goes last because it binds the ID placeholder after the ten
                ' column values, and placeholders are bound by position.
                values.Add(row)
                Dim prefix = tables(t)(1)
                Dim columns = Enumerable.Range(1, 10).Select(Function(c) prefix & c & " = ?")
                Execute("UPDATE " & tables(t)(0) & " SET " & String.Join(", ", columns) & " WHERE ID = ?", values.ToArray())
            Next
        Next
        Execute("UPDATE Results SET DesignCTH = ?, TTLFatigue = ?, TTLErosion = ?, CDTUnits = ?, TrafCat = ? WHERE ID = 1", "8.5", "12.3", "45.6", "in", "3")
        Execute("UPDATE Results SET TTLFatigue = ?, TTLErosion = ?, CDTUnits = ?, TrafCat = ? WHERE ID = 2", "22.2", "33.3", "mm", "4")
    End Sub

    ''' <summary>Checks each grid cell (prefix, column, command number) against the row it reads.</summary>
    Private Sub AssertGrids(ByVal f As Form, ByVal firstRow As Integer)
        Dim cells = 0
        For t = 0 To 2
            For number = 1 To 10
                For c = 1 To 10
                    For Each box In f.Controls.Find(tables(t)(2) & c & number, True)
                        ' Screen line number maps to database row firstRow + number - 1.
                        Assert.Equal(CStr((t + 1) * 10000 + (firstRow + number - 1) * 100 + c), box.Text)
                        cells += 1
                    Next
                Next
            Next
        Next
        ' 290 of the 300 possible names must exist, so ten cells have no box, and a box that
        ' disappears changes the count.
        Assert.Equal(290, cells)
    End Sub

    <Fact>
    Public Sub FatigueAndErosionTablesShowRowsOneToTen()
        DistinctAxleRows()
        Dim f = Open(Of FrmFatigueErosionCalc)()
        AssertGrids(f, 1)
        Assert.Equal(New String() {"8.5", "12.3", "45.6", "in", "3"}, New String() {f.txtthickness.Text, f.txtttlfatigue.Text, f.txtttlerosion.Text, f.txtCDTUnits.Text, f.txtTrafCat2.Text})
        f.Close()
    End Sub

    <Fact>
    Public Sub SecondFatigueAndErosionTablesShowRowsElevenToTwenty()
        DistinctAxleRows()
        Dim f = Open(Of FrmFatigueErosionCalc2)()
        AssertGrids(f, 11)
        Assert.Equal(New String() {"22.2", "33.3", "mm", "4"}, New String() {f.txtttlfatigue.Text, f.txtttlerosion.Text, f.txtCDTUnits.Text, f.txtTrafCat2.Text})
        f.Close()
    End Sub

    <Fact>
    Public Sub RoundingShowsSenseKWithThicknessesToTwoDecimals()
        FreshDatabase()
        ' Rows 5 to 7 hold thicknesses: 8.456, 9.1 and 7.999 must show as 8.46, 9.10 and 8.00. The
        ' other rows show as stored.
        Dim sk9 = {"91", "92", "93", "94", "8.456", "9.1", "7.999", "20", "85"}
        For id = 1 To 9
            Execute("UPDATE SenseK SET SK9 = ? WHERE ID = ?", sk9(id - 1), id)
        Next
        Dim f = Open(Of rounding)()
        Assert.Equal(New String() {"8.46", "9.10", "8.00", "20", "85", "93", "85", "91", "20", "94", "85", "92", "20"},
                     New String() {f.txtDT.Text, f.txtRT.Text, f.txtRDT.Text, f.txtDL.Text, f.txtRL.Text, f.txt1.Text, f.txt2.Text, f.txt3.Text, f.txt4.Text, f.txt5.Text, f.txt6.Text, f.txt7.Text, f.txt8.Text})
        f.Close()
        Dim f2 = Open(Of Rounding2)()
        Assert.Equal(New String() {"8.46", "9.10", "20", "85", "93", "85", "91", "20"},
                     New String() {f2.txtDT.Text, f2.txtRT.Text, f2.txtDL.Text, f2.txtRL.Text, f2.txt1.Text, f2.txt2.Text, f2.txt3.Text, f2.txt4.Text})
        f2.Close()
    End Sub

End Class
