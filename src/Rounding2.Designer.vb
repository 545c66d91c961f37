Partial Class Rounding2
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents RNDRD1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents RNDRD2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents RNDRD3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents RNDRD4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents RNDRD5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents RNDRD6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents RNDRD7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents RNDRD8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents RNDRD9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents txtDL As System.Windows.Forms.TextBox
    Friend WithEvents txtRL As System.Windows.Forms.TextBox
    Friend WithEvents txtDT As System.Windows.Forms.TextBox
    Friend WithEvents txtRT As System.Windows.Forms.TextBox
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Rounding2))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtDL = New System.Windows.Forms.TextBox
        Me.txtRL = New System.Windows.Forms.TextBox
        Me.txtDT = New System.Windows.Forms.TextBox
        Me.txtRT = New System.Windows.Forms.TextBox
        Me.txt1 = New System.Windows.Forms.TextBox
        Me.txt2 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.txt4 = New System.Windows.Forms.TextBox
        Me.txt3 = New System.Windows.Forms.TextBox
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.RNDRD1 = New System.Data.OleDb.OleDbCommand
        Me.RNDRD2 = New System.Data.OleDb.OleDbCommand
        Me.RNDRD3 = New System.Data.OleDb.OleDbCommand
        Me.RNDRD4 = New System.Data.OleDb.OleDbCommand
        Me.RNDRD5 = New System.Data.OleDb.OleDbCommand
        Me.RNDRD6 = New System.Data.OleDb.OleDbCommand
        Me.RNDRD7 = New System.Data.OleDb.OleDbCommand
        Me.RNDRD8 = New System.Data.OleDb.OleDbCommand
        Me.RNDRD9 = New System.Data.OleDb.OleDbCommand
        Me.Label5 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 136)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(176, 23)
        Me.Label1.TabIndex = 531
        Me.Label1.Text = "Specified Design Life"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 168)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(176, 23)
        Me.Label2.TabIndex = 532
        Me.Label2.Text = "Specified Reliability"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(328, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(176, 23)
        Me.Label3.TabIndex = 533
        Me.Label3.Text = "Design Thickness"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(328, 168)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(216, 23)
        Me.Label4.TabIndex = 534
        Me.Label4.Text = "Recommended Thickness"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 208)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(408, 23)
        Me.Label6.TabIndex = 536
        Me.Label6.Text = "Theoretical Life of Recommended Concrete Design"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(424, 208)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(384, 23)
        Me.Label8.TabIndex = 538
        Me.Label8.Text = "Reliability of Recommended Concrete Design"
        '
        'txtDL
        '
        Me.txtDL.BackColor = System.Drawing.SystemColors.Control
        Me.txtDL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDL.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDL.Location = New System.Drawing.Point(200, 136)
        Me.txtDL.Name = "txtDL"
        Me.txtDL.ReadOnly = True
        Me.txtDL.TabIndex = 540
        Me.txtDL.Text = ""
        '
        'txtRL
        '
        Me.txtRL.BackColor = System.Drawing.SystemColors.Control
        Me.txtRL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRL.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRL.Location = New System.Drawing.Point(200, 168)
        Me.txtRL.Name = "txtRL"
        Me.txtRL.ReadOnly = True
        Me.txtRL.TabIndex = 541
        Me.txtRL.Text = ""
        '
        'txtDT
        '
        Me.txtDT.BackColor = System.Drawing.SystemColors.Control
        Me.txtDT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDT.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDT.Location = New System.Drawing.Point(552, 136)
        Me.txtDT.Name = "txtDT"
        Me.txtDT.ReadOnly = True
        Me.txtDT.TabIndex = 542
        Me.txtDT.Text = ""
        '
        'txtRT
        '
        Me.txtRT.BackColor = System.Drawing.SystemColors.Control
        Me.txtRT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRT.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRT.Location = New System.Drawing.Point(552, 168)
        Me.txtRT.Name = "txtRT"
        Me.txtRT.ReadOnly = True
        Me.txtRT.TabIndex = 543
        Me.txtRT.Text = ""
        '
        'txt1
        '
        Me.txt1.BackColor = System.Drawing.SystemColors.Control
        Me.txt1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt1.Location = New System.Drawing.Point(32, 240)
        Me.txt1.Name = "txt1"
        Me.txt1.ReadOnly = True
        Me.txt1.Size = New System.Drawing.Size(72, 20)
        Me.txt1.TabIndex = 545
        Me.txt1.Text = ""
        Me.txt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt2
        '
        Me.txt2.BackColor = System.Drawing.SystemColors.Control
        Me.txt2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2.Location = New System.Drawing.Point(192, 240)
        Me.txt2.Name = "txt2"
        Me.txt2.ReadOnly = True
        Me.txt2.Size = New System.Drawing.Size(32, 20)
        Me.txt2.TabIndex = 547
        Me.txt2.Text = ""
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(112, 240)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 23)
        Me.Label10.TabIndex = 549
        Me.Label10.Text = "years @"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(216, 240)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 23)
        Me.Label11.TabIndex = 550
        Me.Label11.Text = "% reliability"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(672, 240)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(120, 23)
        Me.Label14.TabIndex = 558
        Me.Label14.Text = "-year design"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(512, 240)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 23)
        Me.Label15.TabIndex = 557
        Me.Label15.Text = "% reliability for"
        '
        'txt4
        '
        Me.txt4.BackColor = System.Drawing.SystemColors.Control
        Me.txt4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt4.Location = New System.Drawing.Point(640, 240)
        Me.txt4.Name = "txt4"
        Me.txt4.ReadOnly = True
        Me.txt4.Size = New System.Drawing.Size(32, 20)
        Me.txt4.TabIndex = 556
        Me.txt4.Text = ""
        '
        'txt3
        '
        Me.txt3.BackColor = System.Drawing.SystemColors.Control
        Me.txt3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3.Location = New System.Drawing.Point(432, 240)
        Me.txt3.Name = "txt3"
        Me.txt3.ReadOnly = True
        Me.txt3.Size = New System.Drawing.Size(80, 20)
        Me.txt3.TabIndex = 555
        Me.txt3.Text = ""
        Me.txt3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Jet OLEDB:Registry Path=;User ID=Admin;Jet OLEDB:Global Partial Bulk Ops=2;Jet OL" & _
        "EDB:System database=;Jet OLEDB:Global Bulk Transactions=1;Data Source=""C:\Progra" & _
        "m Files\RALVELIN\StreetPave\SPImages\StreetPave.mdb"";Provider=""Microsoft.Jet.OLEDB." & _
        "4.0"";Jet OLEDB:Don't Copy Locale on Compact=False;Jet OLEDB:SFP=False;Jet OLEDB:" & _
        "Encrypt Database=False;Jet OLEDB:Create System Database=False;Jet OLEDB:Compact " & _
        "Without Replica Repair=False;Jet OLEDB:Database Locking Mode=1;Mode=Share Deny N" & _
        "one;Extended Properties=;Jet OLEDB:Engine Type=5"
        '
        'RNDRD1
        '
        Me.RNDRD1.CommandText = "SELECT SK9, ID FROM SenseK WHERE (ID = 1)"
        Me.RNDRD1.Connection = Me.OleDbConnection1
        '
        'RNDRD2
        '
        Me.RNDRD2.CommandText = "SELECT SK9, ID FROM SenseK WHERE (ID = 2)"
        Me.RNDRD2.Connection = Me.OleDbConnection1
        '
        'RNDRD3
        '
        Me.RNDRD3.CommandText = "SELECT SK9, ID FROM SenseK WHERE (ID = 3)"
        Me.RNDRD3.Connection = Me.OleDbConnection1
        '
        'RNDRD4
        '
        Me.RNDRD4.CommandText = "SELECT SK9, ID FROM SenseK WHERE (ID = 4)"
        Me.RNDRD4.Connection = Me.OleDbConnection1
        '
        'RNDRD5
        '
        Me.RNDRD5.CommandText = "SELECT SK9, ID FROM SenseK WHERE (ID = 5)"
        Me.RNDRD5.Connection = Me.OleDbConnection1
        '
        'RNDRD6
        '
        Me.RNDRD6.CommandText = "SELECT SK9, ID FROM SenseK WHERE (ID = 6)"
        Me.RNDRD6.Connection = Me.OleDbConnection1
        '
        'RNDRD7
        '
        Me.RNDRD7.CommandText = "SELECT SK9, ID FROM SenseK WHERE (ID = 7)"
        Me.RNDRD7.Connection = Me.OleDbConnection1
        '
        'RNDRD8
        '
        Me.RNDRD8.CommandText = "SELECT SK9, ID FROM SenseK WHERE (ID = 8)"
        Me.RNDRD8.Connection = Me.OleDbConnection1
        '
        'RNDRD9
        '
        Me.RNDRD9.CommandText = "SELECT SK9, ID FROM SenseK WHERE (ID = 9)"
        Me.RNDRD9.Connection = Me.OleDbConnection1
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(784, 104)
        Me.Label5.TabIndex = 559
        Me.Label5.Text = "Your design parameters, particularly anticipated truck loadings, are such that th" & _
        "e pavement requires the use of dowel bars.  Although StreetPave calculated an ex" & _
        "act design thickness less than 7 inches (177.8 mm), for constructability of dowe" & _
        "led pavements StreetPave recommends a minimum thickness of 7 inches (177.8 mm). " & _
        " The design thickness has been rounded to 7 inches (177.8 mm) for that reason.  "
        '
        'Rounding2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.ClientSize = New System.Drawing.Size(816, 280)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txt4)
        Me.Controls.Add(Me.txt3)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txt2)
        Me.Controls.Add(Me.txt1)
        Me.Controls.Add(Me.txtRT)
        Me.Controls.Add(Me.txtDT)
        Me.Controls.Add(Me.txtRL)
        Me.Controls.Add(Me.txtDL)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Rounding2"
        Me.Text = "Rounding Considerations"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
