<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSensSlabs
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents CrystalViewSensRB As CrystalDecisions.Windows.Forms.CrystalReportViewer
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmSensSlabs))
        Me.CrystalViewSensRB = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.SuspendLayout()
        '
        'CrystalViewSensRB
        '
        Me.CrystalViewSensRB.ActiveViewIndex = -1
        Me.CrystalViewSensRB.DisplayGroupTree = False
        Me.CrystalViewSensRB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalViewSensRB.Location = New System.Drawing.Point(0, 0)
        Me.CrystalViewSensRB.Name = "CrystalViewSensRB"
        Me.CrystalViewSensRB.ReportSource = Nothing
        Me.CrystalViewSensRB.ShowCloseButton = False
        Me.CrystalViewSensRB.ShowGotoPageButton = False
        Me.CrystalViewSensRB.ShowGroupTreeButton = False
        Me.CrystalViewSensRB.ShowPageNavigateButtons = False
        Me.CrystalViewSensRB.ShowRefreshButton = False
        Me.CrystalViewSensRB.ShowTextSearchButton = False
        Me.CrystalViewSensRB.Size = New System.Drawing.Size(1016, 728)
        Me.CrystalViewSensRB.TabIndex = 0
        '
        'FrmSensSlabs
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 728)
        Me.Controls.Add(Me.CrystalViewSensRB)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmSensSlabs"
        Me.Text = "Percent Slabs Cracked Sensitivity Plot"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub

End Class
