Partial Class ReportConcreteSummary
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents CrystalConcreteSummary As CrystalDecisions.Windows.Forms.CrystalReportViewer

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ReportFormat As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents RDDowelExcept As System.Data.OleDb.OleDbCommand
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ReportConcreteSummary))
        Me.CrystalConcreteSummary = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.ReportFormat = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.RDDowelExcept = New System.Data.OleDb.OleDbCommand
        Me.SuspendLayout()
        '
        'CrystalConcreteSummary
        '
        Me.CrystalConcreteSummary.ActiveViewIndex = -1
        Me.CrystalConcreteSummary.DisplayGroupTree = False
        Me.CrystalConcreteSummary.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalConcreteSummary.Location = New System.Drawing.Point(0, 0)
        Me.CrystalConcreteSummary.Name = "CrystalConcreteSummary"
        Me.CrystalConcreteSummary.ReportSource = Nothing
        Me.CrystalConcreteSummary.ShowCloseButton = False
        Me.CrystalConcreteSummary.ShowGroupTreeButton = False
        Me.CrystalConcreteSummary.ShowRefreshButton = False
        Me.CrystalConcreteSummary.Size = New System.Drawing.Size(1016, 728)
        Me.CrystalConcreteSummary.TabIndex = 0
        '
        'ReportFormat
        '
        Me.ReportFormat.CommandText = "SELECT Reportformat FROM Reports WHERE (ID = 1)"
        Me.ReportFormat.Connection = Me.OleDbConnection1
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Jet OLEDB:Registry Path=;User ID=Admin;Jet OLEDB:Global Partial Bulk Ops=2;Jet O" & _
            "LEDB:System database=;Jet OLEDB:Global Bulk Transactions=1;Data Source=""C:\Progr" & _
            "am Files\RALVELIN\StreetPave\SPImages\StreetPave.mdb"";Provider=""Microsoft.Jet.OLED" & _
            "B.4.0"";Jet OLEDB:Don't Copy Locale on Compact=False;Jet OLEDB:SFP=False;Jet OLEDB" & _
            ":Encrypt Database=False;Jet OLEDB:Create System Database=False;Jet OLEDB:Compact" & _
            " Without Replica Repair=False;Jet OLEDB:Database Locking Mode=1;Mode=Share Deny N" & _
            "one;Extended Properties=;Jet OLEDB:Engine Type=5"
        '
        'RDDowelExcept
        '
        Me.RDDowelExcept.CommandText = "SELECT ProjectName FROM Reports WHERE (ID = 2)"
        Me.RDDowelExcept.Connection = Me.OleDbConnection1
        '
        'ReportConcreteSummary
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 728)
        Me.Controls.Add(Me.CrystalConcreteSummary)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ReportConcreteSummary"
        Me.Text = "Design and Analysis Summary"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub

End Class
