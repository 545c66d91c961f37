<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CalculateMRSG
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnMRSG As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents radbtnCA As System.Windows.Forms.RadioButton
    Friend WithEvents radbtnResMod As System.Windows.Forms.RadioButton
    Friend WithEvents txtCA As System.Windows.Forms.TextBox
    Friend WithEvents txtResMod As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupMRSG As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtMRSG As System.Windows.Forms.TextBox
    Friend WithEvents RadEnglish As System.Windows.Forms.RadioButton
    Friend WithEvents RadMetric As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents ResultsRD As System.Data.OleDb.OleDbCommand
    Friend WithEvents Results As System.Data.OleDb.OleDbCommand
    Friend WithEvents UnitRD As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label2 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CalculateMRSG))
        Me.Label10 = New System.Windows.Forms.Label
        Me.btnMRSG = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.radbtnCA = New System.Windows.Forms.RadioButton
        Me.radbtnResMod = New System.Windows.Forms.RadioButton
        Me.txtCA = New System.Windows.Forms.TextBox
        Me.txtResMod = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupMRSG = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtMRSG = New System.Windows.Forms.TextBox
        Me.RadEnglish = New System.Windows.Forms.RadioButton
        Me.RadMetric = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.ResultsRD = New System.Data.OleDb.OleDbCommand
        Me.Results = New System.Data.OleDb.OleDbCommand
        Me.UnitRD = New System.Data.OleDb.OleDbCommand
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupMRSG.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(384, 360)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 29)
        Me.Label10.TabIndex = 239
        Me.Label10.Text = "psi"
        '
        'btnMRSG
        '
        Me.btnMRSG.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMRSG.Location = New System.Drawing.Point(152, 400)
        Me.btnMRSG.Name = "btnMRSG"
        Me.btnMRSG.Size = New System.Drawing.Size(288, 29)
        Me.btnMRSG.TabIndex = 240
        Me.btnMRSG.Text = "Save MRSG and Close Window"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 128)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(456, 88)
        Me.Label6.TabIndex = 241
        Me.Label6.Text = "You may either directly enter the MRSG value below, or use correlations to Califo" & _
            "rnia Bearing Ratio (CBR) or Resistance Value (R-value) to estimate MRSG.  StreetP" & _
            "ave will calculate MRSG using your input.  "
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(184, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 23)
        Me.Label4.TabIndex = 135
        Me.Label4.Text = "(R-value)"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(232, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 23)
        Me.Label3.TabIndex = 134
        Me.Label3.Text = "(CBR)"
        '
        'radbtnCA
        '
        Me.radbtnCA.Checked = True
        Me.radbtnCA.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radbtnCA.Location = New System.Drawing.Point(11, 30)
        Me.radbtnCA.Name = "radbtnCA"
        Me.radbtnCA.Size = New System.Drawing.Size(245, 42)
        Me.radbtnCA.TabIndex = 34
        Me.radbtnCA.TabStop = True
        Me.radbtnCA.Text = "California Bearing Ratio"
        '
        'radbtnResMod
        '
        Me.radbtnResMod.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radbtnResMod.Location = New System.Drawing.Point(11, 72)
        Me.radbtnResMod.Name = "radbtnResMod"
        Me.radbtnResMod.Size = New System.Drawing.Size(221, 40)
        Me.radbtnResMod.TabIndex = 21
        Me.radbtnResMod.Text = "Resistance Value"
        '
        'txtCA
        '
        Me.txtCA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCA.Location = New System.Drawing.Point(304, 32)
        Me.txtCA.Name = "txtCA"
        Me.txtCA.Size = New System.Drawing.Size(96, 30)
        Me.txtCA.TabIndex = 25
        Me.txtCA.Text = "2"
        Me.txtCA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtResMod
        '
        Me.txtResMod.Enabled = False
        Me.txtResMod.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResMod.Location = New System.Drawing.Point(304, 80)
        Me.txtResMod.Name = "txtResMod"
        Me.txtResMod.Size = New System.Drawing.Size(96, 30)
        Me.txtResMod.TabIndex = 24
        Me.txtResMod.Text = "10.625"
        Me.txtResMod.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(32, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 24)
        Me.Label5.TabIndex = 133
        Me.Label5.Text = "RSG"
        '
        'GroupMRSG
        '
        Me.GroupMRSG.Controls.Add(Me.Label4)
        Me.GroupMRSG.Controls.Add(Me.Label3)
        Me.GroupMRSG.Controls.Add(Me.radbtnCA)
        Me.GroupMRSG.Controls.Add(Me.radbtnResMod)
        Me.GroupMRSG.Controls.Add(Me.txtCA)
        Me.GroupMRSG.Controls.Add(Me.txtResMod)
        Me.GroupMRSG.Controls.Add(Me.Label5)
        Me.GroupMRSG.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupMRSG.Location = New System.Drawing.Point(24, 216)
        Me.GroupMRSG.Name = "GroupMRSG"
        Me.GroupMRSG.Size = New System.Drawing.Size(416, 128)
        Me.GroupMRSG.TabIndex = 242
        Me.GroupMRSG.TabStop = False
        Me.GroupMRSG.Text = "M"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(192, 360)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 24)
        Me.Label8.TabIndex = 243
        Me.Label8.Text = "M"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(216, 368)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 24)
        Me.Label7.TabIndex = 244
        Me.Label7.Text = "RSG"
        '
        'txtMRSG
        '
        Me.txtMRSG.AccessibleDescription = ""
        Me.txtMRSG.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMRSG.Location = New System.Drawing.Point(264, 360)
        Me.txtMRSG.Name = "txtMRSG"
        Me.txtMRSG.Size = New System.Drawing.Size(112, 30)
        Me.txtMRSG.TabIndex = 238
        Me.txtMRSG.Text = "3120"
        Me.txtMRSG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadEnglish
        '
        Me.RadEnglish.Checked = True
        Me.RadEnglish.Location = New System.Drawing.Point(176, 16)
        Me.RadEnglish.Name = "RadEnglish"
        Me.RadEnglish.Size = New System.Drawing.Size(176, 24)
        Me.RadEnglish.TabIndex = 1
        Me.RadEnglish.TabStop = True
        Me.RadEnglish.Text = "English"
        Me.RadEnglish.Visible = False
        '
        'RadMetric
        '
        Me.RadMetric.Location = New System.Drawing.Point(56, 16)
        Me.RadMetric.Name = "RadMetric"
        Me.RadMetric.Size = New System.Drawing.Size(176, 24)
        Me.RadMetric.TabIndex = 0
        Me.RadMetric.Text = "Metric"
        Me.RadMetric.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadEnglish)
        Me.GroupBox2.Controls.Add(Me.RadMetric)
        Me.GroupBox2.Location = New System.Drawing.Point(72, 472)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(288, 40)
        Me.GroupBox2.TabIndex = 246
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "units"
        Me.GroupBox2.Visible = False
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Jet OLEDB:Registry Path=;User ID=Admin;Jet OLEDB:Global Partial Bulk Ops=2;Jet O" & _
            "LEDB:System database=;Jet OLEDB:Global Bulk Transactions=1;Data Source=""C:\Progr" & _
            "am Files\RALVELIN\StreetPave\SPImages\StreetPave.mdb"";Provider=""Microsoft.Jet.OLEDB" & _
            ".4.0"";Jet OLEDB:Don't Copy Locale on Compact=False;Jet OLEDB:SFP=False;Jet OLEDB" & _
            ":Encrypt Database=False;Jet OLEDB:Create System Database=False;Jet OLEDB:Compact" & _
            " Without Replica Repair=False;Jet OLEDB:Database Locking Mode=1;Mode=Share Deny " & _
            "None;Extended Properties=;Jet OLEDB:Engine Type=5"
        '
        'ResultsRD
        '
        Me.ResultsRD.CommandText = "SELECT MRSGfromCalc, RadMRSG, MRSGCBR, MRSGRV, ID FROM Results WHERE (ID = 1)"
        Me.ResultsRD.Connection = Me.OleDbConnection1
        '
        'Results
        '
        Me.Results.CommandText = "UPDATE Results SET ID = ?, MRSGfromCalc = ?, RadMRSG = ?, MRSGCBR = ?, MRSGRV = ? " & _
            "WHERE (ID = 1)"
        Me.Results.Connection = Me.OleDbConnection1
        Me.Results.Parameters.Add(New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.Integer, 0, "ID"))
        Me.Results.Parameters.Add(New System.Data.OleDb.OleDbParameter("MRSGfromCalc", System.Data.OleDb.OleDbType.VarWChar, 50, "MRSGfromCalc"))
        Me.Results.Parameters.Add(New System.Data.OleDb.OleDbParameter("RadMRSG", System.Data.OleDb.OleDbType.VarWChar, 50, "RadMRSG"))
        Me.Results.Parameters.Add(New System.Data.OleDb.OleDbParameter("MRSGCBR", System.Data.OleDb.OleDbType.VarWChar, 50, "MRSGCBR"))
        Me.Results.Parameters.Add(New System.Data.OleDb.OleDbParameter("MRSGRV", System.Data.OleDb.OleDbType.VarWChar, 50, "MRSGRV"))
        '
        'UnitRD
        '
        Me.UnitRD.CommandText = "SELECT Units FROM GblValues WHERE (ID = 1)"
        Me.UnitRD.Connection = Me.OleDbConnection1
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(456, 104)
        Me.Label2.TabIndex = 247
        Me.Label2.Text = "NOTE: Always use the Resilient Modulus of the untreated subgrade soil.  If the su" & _
            "bgrade soil is to be treated (or stabilized), include the treated soil as a sepa" & _
            "rate subbase layer in the pavement structure.  It is inappropriate to start with" & _
            " a treated or stabilized soil as the pavement subgrade. "
        '
        'CalculateMRSG
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.ClientSize = New System.Drawing.Size(472, 440)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.txtMRSG)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.GroupMRSG)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnMRSG)
        Me.Controls.Add(Me.Label10)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CalculateMRSG"
        Me.Text = "Calculate MRSG"
        Me.GroupMRSG.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
