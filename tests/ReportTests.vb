Public Class ReportTests

    ''' <summary>
    ''' The report format in row 1 and the dowel flag, kept in ProjectName of row 2, together choose
    ''' the summary report; FreshDatabase resets both rows first.
    ''' </summary>
    Private Function Summary(ByVal format As String, ByVal dowel As String) As String
        FreshDatabase()
        Execute("UPDATE Reports SET Reportformat = ? WHERE ID = 1", format)
        Execute("UPDATE Reports SET ProjectName = ? WHERE ID = 2", dowel)
        Dim f = Open(Of ReportConcreteSummary)()
        Dim shown = f.CrystalConcreteSummary.Text
        f.Close()
        Return shown
    End Function

    <Fact>
    Public Sub DesignSummaryPicksTheReportFromFormatAndDowelFlag()
        Assert.Equal("ConcreteSummary2.rpt", Summary("7", "0"))
        Assert.Equal("7DMetricAsphaltSummary3CNB.rpt", Summary("14", "1"))
        ' A format or dowel flag with no matching report leaves the viewer empty.
        Assert.Equal("", Summary("17", "0"))
        Assert.Equal("", Summary("7", "2"))
    End Sub

    <Fact>
    Public Sub EachSensitivityScreenShowsItsOwnReport()
        ' Texts puts a space after every control's text, so the patterns match the file name
        ' between spaces.
        Assert.Matches("^FrmSensDL:.* SensDL.rpt ", Started("FrmSensDL"))
        Assert.Matches("^FrmSensK:.* Sensk.rpt ", Started("FrmSensK"))
        Assert.Matches("^FrmSensMR:.* SensMR.rpt ", Started("FrmSensMR"))
        Assert.Matches("^FrmSensRB:.* SensRB.rpt ", Started("FrmSensRB"))
        Assert.Matches("^FrmSensSlabs:.* SensSlabs.rpt ", Started("FrmSensSlabs"))
    End Sub

End Class
