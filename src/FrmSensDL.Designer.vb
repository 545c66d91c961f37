<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSensDL
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents CrystalViewSensDL As CrystalDecisions.Windows.Forms.CrystalReportViewer
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmSensDL))
        Me.CrystalViewSensDL = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.SuspendLayout()
        '
        'CrystalViewSensDL
        '
        Me.CrystalViewSensDL.ActiveViewIndex = -1
        Me.CrystalViewSensDL.DisplayGroupTree = False
        Me.CrystalViewSensDL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalViewSensDL.Location = New System.Drawing.Point(0, 0)
        Me.CrystalViewSensDL.Name = "CrystalViewSensDL"
        Me.CrystalViewSensDL.ReportSource = Nothing
        Me.CrystalViewSensDL.ShowCloseButton = False
        Me.CrystalViewSensDL.ShowGotoPageButton = False
        Me.CrystalViewSensDL.ShowGroupTreeButton = False
        Me.CrystalViewSensDL.ShowPageNavigateButtons = False
        Me.CrystalViewSensDL.ShowRefreshButton = False
        Me.CrystalViewSensDL.ShowTextSearchButton = False
        Me.CrystalViewSensDL.Size = New System.Drawing.Size(1016, 728)
        Me.CrystalViewSensDL.TabIndex = 0
        '
        'FrmSensDL
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 728)
        Me.Controls.Add(Me.CrystalViewSensDL)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmSensDL"
        Me.Text = "Design Life Sensitivity Plot"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub

End Class
