<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Default_Values
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents txtMRSG As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents txtCOV As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtElasticity As System.Windows.Forms.TextBox
    Friend WithEvents txtMR As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtk As System.Windows.Forms.TextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.txtMRSG = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label188 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label186 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.txtCOV = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtElasticity = New System.Windows.Forms.TextBox
        Me.txtMR = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtk = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(8, 8)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(552, 24)
        Me.Label40.TabIndex = 244
        Me.Label40.Text = "Set the default values StreetPave uses when starting a new project."
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(280, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 30)
        Me.Label1.TabIndex = 257
        Me.Label1.Text = "%"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 29)
        Me.Label2.TabIndex = 256
        Me.Label2.Text = "Project-Level Inputs:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(32, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 29)
        Me.Label4.TabIndex = 255
        Me.Label4.Text = "Reliability"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox1
        '
        Me.TextBox1.AccessibleDescription = ""
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(144, 104)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(134, 27)
        Me.TextBox1.TabIndex = 254
        Me.TextBox1.Text = "85"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(280, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 30)
        Me.Label5.TabIndex = 252
        Me.Label5.Text = "years"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(24, 72)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 29)
        Me.Label6.TabIndex = 251
        Me.Label6.Text = "Design Life"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox2
        '
        Me.TextBox2.AccessibleDescription = ""
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(144, 72)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(134, 27)
        Me.TextBox2.TabIndex = 253
        Me.TextBox2.Text = "20"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(-32, 200)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(328, 32)
        Me.Label65.TabIndex = 566
        Me.Label65.Text = "Resilient Modulus of the Subgrade"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(344, 216)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(40, 24)
        Me.Label74.TabIndex = 565
        Me.Label74.Text = "RSG"
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(320, 208)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(80, 24)
        Me.Label76.TabIndex = 564
        Me.Label76.Text = "(M       )"
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(536, 208)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(72, 29)
        Me.Label77.TabIndex = 563
        Me.Label77.Text = "psi"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMRSG
        '
        Me.txtMRSG.AccessibleDescription = ""
        Me.txtMRSG.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMRSG.Location = New System.Drawing.Point(400, 208)
        Me.txtMRSG.Name = "txtMRSG"
        Me.txtMRSG.Size = New System.Drawing.Size(136, 30)
        Me.txtMRSG.TabIndex = 562
        Me.txtMRSG.Text = "3120"
        Me.txtMRSG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(344, 56)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(360, 24)
        Me.Label8.TabIndex = 579
        Me.Label8.Text = "Composite Modulus of Subgrade Reaction (k)"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label188
        '
        Me.Label188.Enabled = False
        Me.Label188.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.Location = New System.Drawing.Point(460, 288)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(64, 23)
        Me.Label188.TabIndex = 578
        Me.Label188.Text = "(COV)"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(200, 408)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(152, 56)
        Me.Label19.TabIndex = 575
        Me.Label19.Text = "Modulus of Elasticity (E)"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label186
        '
        Me.Label186.Enabled = False
        Me.Label186.Location = New System.Drawing.Point(676, 256)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(40, 29)
        Me.Label186.TabIndex = 577
        Me.Label186.Text = "%"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label70
        '
        Me.Label70.Enabled = False
        Me.Label70.Location = New System.Drawing.Point(388, 240)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(136, 48)
        Me.Label70.TabIndex = 576
        Me.Label70.Text = "Coefficient of Variation"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCOV
        '
        Me.txtCOV.AccessibleDescription = ""
        Me.txtCOV.Enabled = False
        Me.txtCOV.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCOV.Location = New System.Drawing.Point(540, 256)
        Me.txtCOV.Name = "txtCOV"
        Me.txtCOV.Size = New System.Drawing.Size(136, 30)
        Me.txtCOV.TabIndex = 570
        Me.txtCOV.Text = "38"
        Me.txtCOV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(480, 424)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(64, 32)
        Me.Label17.TabIndex = 574
        Me.Label17.Text = "psi"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(544, 88)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(88, 29)
        Me.Label18.TabIndex = 573
        Me.Label18.Text = "pci"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(192, 344)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(160, 56)
        Me.Label20.TabIndex = 572
        Me.Label20.Text = "28-Day Flexural Strength (MR)"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtElasticity
        '
        Me.txtElasticity.Location = New System.Drawing.Point(360, 424)
        Me.txtElasticity.Name = "txtElasticity"
        Me.txtElasticity.Size = New System.Drawing.Size(120, 22)
        Me.txtElasticity.TabIndex = 569
        Me.txtElasticity.Text = "4000000"
        Me.txtElasticity.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMR
        '
        Me.txtMR.Location = New System.Drawing.Point(360, 360)
        Me.txtMR.Name = "txtMR"
        Me.txtMR.Size = New System.Drawing.Size(120, 22)
        Me.txtMR.TabIndex = 568
        Me.txtMR.Text = "600"
        Me.txtMR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(480, 360)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 29)
        Me.Label10.TabIndex = 571
        Me.Label10.Text = "psi"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtk
        '
        Me.txtk.Location = New System.Drawing.Point(424, 88)
        Me.txtk.Name = "txtk"
        Me.txtk.Size = New System.Drawing.Size(120, 22)
        Me.txtk.TabIndex = 567
        Me.txtk.Text = "161"
        Me.txtk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Default_Values
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.ClientSize = New System.Drawing.Size(1232, 576)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label188)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label186)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.txtCOV)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.txtElasticity)
        Me.Controls.Add(Me.txtMR)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtk)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.txtMRSG)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label40)
        Me.Name = "Default_Values"
        Me.Text = "Default_Values"
        Me.ResumeLayout(False)

    End Sub

End Class
