Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Shows the fixed reliability plot report when the form opens.
''' </summary>
Public Class FrmSensRB
    Private Sub FrmSensRB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The report file must exist at this absolute path on every install.
        Me.CrystalViewSensRB.ReportSource = "C:\Program Files\RALVELIN\StreetPave\SPImages\SensRB.rpt"

    End Sub

End Class
