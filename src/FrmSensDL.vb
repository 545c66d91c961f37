Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Shows the fixed design life plot report when the form opens.
''' </summary>
Public Class FrmSensDL
    Private Sub FrmSensDL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The report file must exist in the SPImages folder under the application folder.
        Me.CrystalViewSensDL.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\SensDL.rpt")

    End Sub

End Class
