<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSensMR
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents CrystalViewSensMR As CrystalDecisions.Windows.Forms.CrystalReportViewer
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmSensMR))
        Me.CrystalViewSensMR = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.SuspendLayout()
        '
        'CrystalViewSensMR
        '
        Me.CrystalViewSensMR.ActiveViewIndex = -1
        Me.CrystalViewSensMR.DisplayGroupTree = False
        Me.CrystalViewSensMR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalViewSensMR.Location = New System.Drawing.Point(0, 0)
        Me.CrystalViewSensMR.Name = "CrystalViewSensMR"
        Me.CrystalViewSensMR.ReportSource = Nothing
        Me.CrystalViewSensMR.ShowCloseButton = False
        Me.CrystalViewSensMR.ShowGotoPageButton = False
        Me.CrystalViewSensMR.ShowGroupTreeButton = False
        Me.CrystalViewSensMR.ShowPageNavigateButtons = False
        Me.CrystalViewSensMR.ShowRefreshButton = False
        Me.CrystalViewSensMR.ShowTextSearchButton = False
        Me.CrystalViewSensMR.Size = New System.Drawing.Size(1016, 728)
        Me.CrystalViewSensMR.TabIndex = 0
        '
        'FrmSensMR
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 728)
        Me.Controls.Add(Me.CrystalViewSensMR)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmSensMR"
        Me.Text = "Concrete Flexural Strength (MR) Sensitivity Plot"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub

End Class
