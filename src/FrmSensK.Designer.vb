<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSensK
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents CrystalViewSensk As CrystalDecisions.Windows.Forms.CrystalReportViewer
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmSensK))
        Me.CrystalViewSensk = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.SuspendLayout()
        '
        'CrystalViewSensk
        '
        Me.CrystalViewSensk.ActiveViewIndex = -1
        Me.CrystalViewSensk.DisplayGroupTree = False
        Me.CrystalViewSensk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalViewSensk.Location = New System.Drawing.Point(0, 0)
        Me.CrystalViewSensk.Name = "CrystalViewSensk"
        Me.CrystalViewSensk.ReportSource = Nothing
        Me.CrystalViewSensk.ShowCloseButton = False
        Me.CrystalViewSensk.ShowGotoPageButton = False
        Me.CrystalViewSensk.ShowGroupTreeButton = False
        Me.CrystalViewSensk.ShowPageNavigateButtons = False
        Me.CrystalViewSensk.ShowRefreshButton = False
        Me.CrystalViewSensk.ShowTextSearchButton = False
        Me.CrystalViewSensk.Size = New System.Drawing.Size(1016, 728)
        Me.CrystalViewSensk.TabIndex = 0
        '
        'FrmSensK
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 728)
        Me.Controls.Add(Me.CrystalViewSensk)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmSensK"
        Me.Text = "K-value Sensitivity Plot"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub

End Class
