Partial Public Class MHelpAsphaltMRSG2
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents MRSG As System.Data.OleDb.OleDbCommand
    Friend WithEvents MRSG1 As System.Windows.Forms.TextBox
    Friend WithEvents MRSG2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MHelpAsphaltMRSG2))
        Me.MRSG = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.MRSG1 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.MRSG2 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'MRSG
        '
        Me.MRSG.CommandText = "SELECT MRSGfromCalc, DesignMRSG FROM Results WHERE (ID = 1)"
        Me.MRSG.Connection = Me.OleDbConnection1
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Jet OLEDB:Registry Path=;User ID=Admin;Jet OLEDB:Global Partial Bulk Ops=2;Jet O" & _
            "LEDB:System database=;Jet OLEDB:Global Bulk Transactions=1;Data Source=""C:\Prog" & _
            "ram Files\RALVELIN\StreetPave\SPImages\StreetPave.mdb"";Provider=""Microsoft.Jet.OLED" & _
            "B.4.0"";Jet OLEDB:Don't Copy Locale on Compact=False;Jet OLEDB:SFP=False;Jet OLED" & _
            "B:Encrypt Database=False;Jet OLEDB:Create System Database=False;Jet OLEDB:Compac" & _
            "t Without Replica Repair=False;Jet OLEDB:Database Locking Mode=1;Mode=Share Deny" & _
            " None;Extended Properties=;Jet OLEDB:Engine Type=5"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(24, 528)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(176, 24)
        Me.Label3.TabIndex = 297
        Me.Label3.Text = "*Design Limitation"
        Me.Label3.Visible = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(32, 552)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(736, 88)
        Me.Label4.TabIndex = 298
        Me.Label4.Text = "The full depth asphalt design type is not available because your current MRSG [de" & _
            "sign] value is less than 20.69 MPa. If full-depth asphalt designs are desired, t" & _
            "he user-entered subgrade resilient modulus, reliability, and/or coefficient of va" & _
            "riation must be modified in order to obtain a design subgrade resilient modulus g" & _
            "reater than 20.69 MPa.     "
        Me.Label4.Visible = False
        '
        'MRSG1
        '
        Me.MRSG1.BackColor = System.Drawing.SystemColors.Control
        Me.MRSG1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MRSG1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MRSG1.Location = New System.Drawing.Point(216, 280)
        Me.MRSG1.Name = "MRSG1"
        Me.MRSG1.ReadOnly = True
        Me.MRSG1.Size = New System.Drawing.Size(128, 20)
        Me.MRSG1.TabIndex = 299
        Me.MRSG1.Text = "3000.22"
        Me.MRSG1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(24, 280)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(184, 24)
        Me.Label5.TabIndex = 301
        Me.Label5.Text = "MRSG [user-entered]:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(424, 280)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(144, 24)
        Me.Label6.TabIndex = 302
        Me.Label6.Text = "MRSG [design]:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(64, 496)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(664, 32)
        Me.Label20.TabIndex = 318
        Me.Label20.Text = "COV = coefficient of variation typical of the project type and soils for the proj" & _
            "ect"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(64, 464)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(590, 35)
        Me.Label19.TabIndex = 317
        Me.Label19.Text = "ZR = standard normal variate, calculated from user-entered reliability (R)"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(64, 432)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(704, 45)
        Me.Label12.TabIndex = 315
        Me.Label12.Text = "MRSG [user-entered] = the subgrade resilient modulus value that is entered (or ca" & _
            "lculated) by the user"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(64, 400)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(752, 24)
        Me.Label16.TabIndex = 313
        Me.Label16.Text = "MRSG [design] = the value of subgrade resilient modulus to use in the asphalt des" & _
            "ign equation"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(24, 376)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(82, 23)
        Me.Label15.TabIndex = 312
        Me.Label15.Text = "Where:"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(64, 344)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(521, 23)
        Me.Label22.TabIndex = 309
        Me.Label22.Text = "MRSG [design] = MRSG [user-entered] x (1 – ZR x COV)"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(24, 320)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(397, 23)
        Me.Label23.TabIndex = 308
        Me.Label23.Text = "The equation used is as follows:"
        '
        'MRSG2
        '
        Me.MRSG2.BackColor = System.Drawing.SystemColors.Control
        Me.MRSG2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MRSG2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MRSG2.Location = New System.Drawing.Point(560, 280)
        Me.MRSG2.Name = "MRSG2"
        Me.MRSG2.ReadOnly = True
        Me.MRSG2.Size = New System.Drawing.Size(128, 20)
        Me.MRSG2.TabIndex = 320
        Me.MRSG2.Text = "3000.22"
        Me.MRSG2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(792, 168)
        Me.Label1.TabIndex = 321
        Me.Label1.Text = "Consistent with asphalt industry procedures, the asphalt design equations used in " & _
            "StreetPave are not calibrated to subgrade resilient moduli lower than 20.69 MPa. " & _
            "However, values less than 20.69 MPa can be used in StreetPave, if a base course i" & _
            "s specified under the asphalt. On softer soils, a base (or subbase) course of cru" & _
            "shed stone or other quarried material becomes a construction platform to aid asp" & _
            "halt compaction. In order to obtain the required density in the asphalt during c" & _
            "onstruction, the asphalt lifts need to be placed against a material that can pro" & _
            "vide adequate support. If a specific soil has a resilient modulus lower than 20." & _
            "69 MPa, it can also be improved through the use of chemical stabilization or mod" & _
            "ification agents such as cement, cement kiln dust, fly ash, lime, or lime kiln d" & _
            "ust."
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(344, 280)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 23)
        Me.Label8.TabIndex = 322
        Me.Label8.Text = "MPa"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(696, 280)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 23)
        Me.Label9.TabIndex = 323
        Me.Label9.Text = "MPa"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(24, 256)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(192, 23)
        Me.Label7.TabIndex = 327
        Me.Label7.Text = "Your current values:"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 168)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(792, 88)
        Me.Label2.TabIndex = 328
        Me.Label2.Text = "StreetPave uses the  MRSG [design] value as opposed to the MRSG [user-entered] va" & _
            "lue for calculations and analysis.  This is consistent with asphalt industry pra" & _
            "ctice, which incorporates reliability into pavement design by directly adjusting " & _
            "the resilient modulus of the subgrade (MRSG Design).  The MRSG [design] equation" & _
            " is provided below."
        '
        'MHelpAsphaltMRSG2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.ClientSize = New System.Drawing.Size(824, 648)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MRSG2)
        Me.Controls.Add(Me.MRSG1)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MHelpAsphaltMRSG2"
        Me.Text = "Help (Asphalt Subgrade Resilient Modulus)"
        Me.ResumeLayout(False)

    End Sub

End Class
