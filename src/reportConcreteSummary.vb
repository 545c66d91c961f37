' Shows a summary report in a Crystal Reports viewer when the form loads. The Load handler runs
' two single-row queries over the same OLE DB connection, opening and closing it around each, to
' get a report type number and a dowel flag. It then maps the pair to one .rpt file in the
' SPImages folder. Flag 0 picks from sixteen base files and flag 1 from sixteen matching files
' whose names carry a 7D prefix. Both queries must finish before the choice, since it reads both
' values.
Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
''' <summary>
''' Hosts the viewer and does all its work in the Load handler, so nothing is queried until the form
''' is first shown.
''' </summary>
Public Class ReportConcreteSummary
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#End Region

    ''' <summary>
    ''' Both locals start at 0, so a query that returns no row leaves its value at 0. A reportType
    ''' of 0 or above 16, or a flag other than 0 or 1, matches no branch and leaves ReportSource
    ''' unset.
    ''' </summary>
    Private Sub ReportConcreteSummary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim reportType As Double
        Dim dowel As Double
        OleDbConnection1.Open()
        ' SingleRow asks the provider for one row only, and just the first column of that row is
        ' read.
        Dim StView As System.Data.OleDb.OleDbDataReader = ReportFormat.ExecuteReader(CommandBehavior.SingleRow)
        Try
            If StView.Read Then
                ' Under Option Strict Off the column value is converted to Double implicitly.
                reportType = StView.Item(0)
            End If
        Finally
            ' Closing the reader before the connection, and doing both in Finally, frees the
            ' connection even when Read or the conversion throws, so the second query can reopen
            ' it.
            StView.Close()
            OleDbConnection1.Close()
        End Try


        ' The connection is reopened because the first block closed it, so the two queries never
        ' share an open session.
        OleDbConnection1.Open()
        Dim StView2 As System.Data.OleDb.OleDbDataReader = RDDowelExcept.ExecuteReader(CommandBehavior.SingleRow)
        Try
            If StView2.Read Then
                dowel = StView2.Item(0)
            End If
        Finally
            StView2.Close()
            OleDbConnection1.Close()
        End Try

        ' reportType and dowel are Doubles compared by exact equality, so a stored value such as
        ' 1.5 matches no branch.
        If dowel = 0 Then
            ' Within each flag the numbers follow a pattern: 1 to 3 and 9 to 11 are Asphalt files,
            ' 4 to 6 and 12 to 14 their Metric forms, and 9 to 14 add the CNB suffix. 7 and 8 are
            ' ConcreteSummary2 files and 15 and 16 the NoBase ones, with the second of each pair
            ' being Metric.
            If reportType = 1 Then
                ' The report files sit in the SPImages folder under the application folder.
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\AsphaltSummary1.rpt")
            End If
            If reportType = 2 Then
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\AsphaltSummary2.rpt")
            End If
            If reportType = 3 Then
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\AsphaltSummary3.rpt")
            End If
            If reportType = 4 Then
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\MetricAsphaltSummary1.rpt")
            End If
            If reportType = 5 Then
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\MetricAsphaltSummary2.rpt")
            End If
            If reportType = 6 Then
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\MetricAsphaltSummary3.rpt")
            End If
            If reportType = 7 Then
                ' For type 7, flag 0 gives SPImages\ConcreteSummary2.rpt under the startup folder,
                ' while flag 1 gives SPImages\7DConcreteSummary2.rpt.
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\ConcreteSummary2.rpt")
            End If
            If reportType = 8 Then
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\MetricConcreteSummary2.rpt")
            End If
            If reportType = 9 Then
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\AsphaltSummary1CNB.rpt")
            End If
            If reportType = 10 Then
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\AsphaltSummary2CNB.rpt")
            End If
            If reportType = 11 Then
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\AsphaltSummary3CNB.rpt")
            End If
            If reportType = 12 Then
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\MetricAsphaltSummary1CNB.rpt")
            End If
            If reportType = 13 Then
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\MetricAsphaltSummary2CNB.rpt")
            End If
            If reportType = 14 Then
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\MetricAsphaltSummary3CNB.rpt")
            End If
            If reportType = 15 Then
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\ConcreteSummaryNoBase.rpt")
            End If
            If reportType = 16 Then
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\MetricConcreteSummaryNoBase.rpt")
            End If
        End If

        ' This block mirrors the one above number for number, and only the file names change, each
        ' gaining the 7D prefix, so a new report type must be added to both blocks.
        If dowel = 1 Then
            If reportType = 1 Then
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\7DAsphaltSummary1.rpt")
            End If
            If reportType = 2 Then
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\7DAsphaltSummary2.rpt")
            End If
            If reportType = 3 Then
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\7DAsphaltSummary3.rpt")
            End If
            If reportType = 4 Then
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\7DMetricAsphaltSummary1.rpt")
            End If
            If reportType = 5 Then
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\7DMetricAsphaltSummary2.rpt")
            End If
            If reportType = 6 Then
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\7DMetricAsphaltSummary3.rpt")
            End If
            If reportType = 7 Then
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\7DConcreteSummary2.rpt")
            End If
            If reportType = 8 Then
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\7DMetricConcreteSummary2.rpt")
            End If
            If reportType = 9 Then
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\7DAsphaltSummary1CNB.rpt")
            End If
            If reportType = 10 Then
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\7DAsphaltSummary2CNB.rpt")
            End If
            If reportType = 11 Then
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\7DAsphaltSummary3CNB.rpt")
            End If
            If reportType = 12 Then
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\7DMetricAsphaltSummary1CNB.rpt")
            End If
            If reportType = 13 Then
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\7DMetricAsphaltSummary2CNB.rpt")
            End If
            If reportType = 14 Then
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\7DMetricAsphaltSummary3CNB.rpt")
            End If
            If reportType = 15 Then
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\7DConcreteSummaryNoBase.rpt")
            End If
            If reportType = 16 Then
                ' Assigning a path string makes the viewer load that report file itself, and the
                ' path is built from the startup folder, so the .rpt files must sit in SPImages
                ' beside the program.
                Me.CrystalConcreteSummary.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\7DMetricConcreteSummaryNoBase.rpt")
            End If
        End If
    End Sub


End Class
