Imports CrystalDecisions.CrystalReports.Engine

Public Class FrmSensK
    ''' <summary>
    ''' The viewer name ends in a lowercase k, unlike the form name.
    ''' </summary>
    Private Sub FrmSensK_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The report file must exist in the SPImages folder under the application folder.
        Me.CrystalViewSensk.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\Sensk.rpt")

    End Sub

End Class
