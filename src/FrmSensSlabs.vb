Imports CrystalDecisions.CrystalReports.Engine

Public Class FrmSensSlabs
    ''' <summary>
    ''' This viewer and handler reuse the reliability form's names but show slab cracking.
    ''' </summary>
    Private Sub FrmSensSlabs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The report file must exist in the SPImages folder under the application folder.
        Me.CrystalViewSensRB.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\SensSlabs.rpt")

    End Sub

End Class
