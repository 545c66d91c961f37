Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Shows the fixed flexural strength plot report when the form opens.
''' </summary>
Public Class FrmSensMR
    Private Sub FrmSensMR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The report file must exist in the SPImages folder under the application folder.
        Me.CrystalViewSensMR.ReportSource = System.IO.Path.Combine(Application.StartupPath, "SPImages\SensMR.rpt")

    End Sub

End Class
