''' <summary>
''' Checks UserDefinedTraffic, which shows twenty counts for each of the single, tandem and tridem
''' tables: boxes 1-10 come from row 1 and boxes 11-20 from row 3. Button1 saves the counts so they
''' reload, Button2 resets every box to 0, and a non-number becomes 0.
''' </summary>
Public Class TrafficTests

    ''' <summary>
    ''' Maps each box prefix to its table, column prefix and base count. Row 1 column c holds base +
    ''' c and row 3 holds base + 10 + c, so box n should show base + n.
    ''' </summary>
    Private ReadOnly groups As New Dictionary(Of String, String()) From {
        {"txtTCS", {"SA", "SA", "100"}}, {"txtTCT", {"TA", "TA", "200"}}, {"txtTCTR", {"TRIDEMS", "TR", "300"}}}

    Private Function Box(ByVal f As Form, ByVal name As String) As TextBox
        Return CType(f.Controls.Find(name, True)(0), TextBox)
    End Function

    <Fact>
    Public Sub LoadsEditsResetsAndSavesTheSixtyCounts()
        FreshDatabase()
        For Each group In groups
            Dim table = group.Value
            For Each row In {1, 3}
                Dim values As New List(Of Object)
                For c = 1 To 10
                    values.Add(CStr(CInt(table(2)) + If(row = 3, 10, 0) + c))
                Next
                values.Add(row)
                Execute("UPDATE " & table(0) & " SET " & String.Join(", ", Enumerable.Range(1, 10).Select(Function(c) table(1) & c & " = ?")) & " WHERE ID = ?", values.ToArray())
            Next
        Next

        Dim f = Open(Of UserDefinedTraffic)()
        For Each group In groups
            For n = 1 To 20
                Assert.Equal(CStr(CInt(group.Value(2)) + n), Box(f, group.Key & n).Text)
            Next
        Next

        f.txtTCS2.Text = "many"
        Assert.Equal("0", f.txtTCS2.Text)
        f.txtTCS2.Text = "42"
        f.txtTCT13.Text = "7"
        f.txtTCTR20.Text = "3.5"
        f.Button1.PerformClick()

        f = Open(Of UserDefinedTraffic)()
        Assert.Equal("42", f.txtTCS2.Text)
        Assert.Equal("7", f.txtTCT13.Text)
        Assert.Equal("3.5", f.txtTCTR20.Text)
        Assert.Equal("101", f.txtTCS1.Text)
        ' Untouched boxes keep their seeded values: txtTCS1 is 100 + 1 and txtTCTR19 is 300 + 19.
        Assert.Equal("319", f.txtTCTR19.Text)

        f.Button2.PerformClick()
        For Each group In groups
            For n = 1 To 20
                Assert.Equal("0", Box(f, group.Key & n).Text)
            Next
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub AFigureTypedIntoAClearedBoxReplacesItsZero()
        FreshDatabase()
        Dim f = Open(Of UserDefinedTraffic)()
        For Each cleared In {f.txtTCS1, f.txtTCTR20}
            cleared.Text = ""
            ' SelectedText inserts as typing does; the box must end with just 5, with no 0 left
            ' over from being cleared.
            cleared.SelectedText = "5"
            Assert.Equal("5", cleared.Text)
        Next
        f.Close()
    End Sub

End Class
