Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Shows the fixed reliability plot report when the form opens.
''' </summary>
Public Class FrmSensRB
    Private Sub FrmSensRB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The report file must exist in the SPImages folder under the application folder.
        Me.CrystalViewSensRB.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\SensRB.rpt")

    End Sub

End Class
