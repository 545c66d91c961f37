Partial Public Class rounding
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents RNDRD1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents RNDRD2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents RNDRD3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txt7 As System.Windows.Forms.TextBox
    Friend WithEvents RNDRD4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents RNDRD5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txt8 As System.Windows.Forms.TextBox
    Friend WithEvents RNDRD6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents RNDRD7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents RNDRD8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents RNDRD9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents txtDL As System.Windows.Forms.TextBox
    Friend WithEvents txtRL As System.Windows.Forms.TextBox
    Friend WithEvents txtDT As System.Windows.Forms.TextBox
    Friend WithEvents txt5 As System.Windows.Forms.TextBox
    Friend WithEvents txt6 As System.Windows.Forms.TextBox
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents txtRDT As System.Windows.Forms.TextBox
    Friend WithEvents txtRT As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rounding))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtDL = New System.Windows.Forms.TextBox()
        Me.txtRL = New System.Windows.Forms.TextBox()
        Me.txtDT = New System.Windows.Forms.TextBox()
        Me.txtRT = New System.Windows.Forms.TextBox()
        Me.txtRDT = New System.Windows.Forms.TextBox()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txt6 = New System.Windows.Forms.TextBox()
        Me.txt5 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txt4 = New System.Windows.Forms.TextBox()
        Me.txt3 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txt8 = New System.Windows.Forms.TextBox()
        Me.txt7 = New System.Windows.Forms.TextBox()
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.RNDRD1 = New System.Data.OleDb.OleDbCommand()
        Me.RNDRD2 = New System.Data.OleDb.OleDbCommand()
        Me.RNDRD3 = New System.Data.OleDb.OleDbCommand()
        Me.RNDRD4 = New System.Data.OleDb.OleDbCommand()
        Me.RNDRD5 = New System.Data.OleDb.OleDbCommand()
        Me.RNDRD6 = New System.Data.OleDb.OleDbCommand()
        Me.RNDRD7 = New System.Data.OleDb.OleDbCommand()
        Me.RNDRD8 = New System.Data.OleDb.OleDbCommand()
        Me.RNDRD9 = New System.Data.OleDb.OleDbCommand()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(176, 23)
        Me.Label1.TabIndex = 531
        Me.Label1.Text = "Specified Design Life"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 136)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(176, 23)
        Me.Label2.TabIndex = 532
        Me.Label2.Text = "Specified Reliability"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(24, 168)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(176, 23)
        Me.Label3.TabIndex = 533
        Me.Label3.Text = "Design Thickness"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(336, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(216, 23)
        Me.Label4.TabIndex = 534
        Me.Label4.Text = "Recommended Thickness"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(336, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(224, 23)
        Me.Label5.TabIndex = 535
        Me.Label5.Text = "Rounded-Down Thickness"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 216)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(408, 23)
        Me.Label6.TabIndex = 536
        Me.Label6.Text = "Theoretical Life of Recommended Concrete Design"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(408, 216)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(416, 23)
        Me.Label7.TabIndex = 537
        Me.Label7.Text = "Theoretical Life of Rounded-Down Concrete Design"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 280)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(384, 23)
        Me.Label8.TabIndex = 538
        Me.Label8.Text = "Reliability of Recommended Concrete Design"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(408, 280)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(392, 23)
        Me.Label9.TabIndex = 539
        Me.Label9.Text = "Reliability of Rounded-Down Concrete Design"
        '
        'txtDL
        '
        Me.txtDL.BackColor = System.Drawing.SystemColors.Control
        Me.txtDL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDL.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDL.Location = New System.Drawing.Point(208, 104)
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
        Me.txtRL.Location = New System.Drawing.Point(208, 136)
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
        Me.txtDT.Location = New System.Drawing.Point(208, 168)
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
        Me.txtRT.Location = New System.Drawing.Point(560, 104)
        Me.txtRT.Name = "txtRT"
        Me.txtRT.ReadOnly = True
        Me.txtRT.TabIndex = 543
        Me.txtRT.Text = ""
        '
        'txtRDT
        '
        Me.txtRDT.BackColor = System.Drawing.SystemColors.Control
        Me.txtRDT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRDT.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRDT.Location = New System.Drawing.Point(560, 136)
        Me.txtRDT.Name = "txtRDT"
        Me.txtRDT.ReadOnly = True
        Me.txtRDT.TabIndex = 544
        Me.txtRDT.Text = ""
        '
        'txt1
        '
        Me.txt1.BackColor = System.Drawing.SystemColors.Control
        Me.txt1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt1.Location = New System.Drawing.Point(24, 248)
        Me.txt1.Name = "txt1"
        Me.txt1.ReadOnly = True
        Me.txt1.Size = New System.Drawing.Size(72, 20)
        Me.txt1.TabIndex = 545
        Me.txt1.Text = ""
        Me.txt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2
        '
        Me.txt2.BackColor = System.Drawing.SystemColors.Control
        Me.txt2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2.Location = New System.Drawing.Point(184, 248)
        Me.txt2.Name = "txt2"
        Me.txt2.ReadOnly = True
        Me.txt2.Size = New System.Drawing.Size(32, 20)
        Me.txt2.TabIndex = 547
        Me.txt2.Text = ""
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(104, 248)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 23)
        Me.Label10.TabIndex = 549
        Me.Label10.Text = "years @"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(208, 248)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 23)
        Me.Label11.TabIndex = 550
        Me.Label11.Text = "% reliability"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(616, 248)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(96, 23)
        Me.Label12.TabIndex = 554
        Me.Label12.Text = "% reliability"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(504, 248)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 23)
        Me.Label13.TabIndex = 553
        Me.Label13.Text = "years @"
        '
        'txt6
        '
        Me.txt6.BackColor = System.Drawing.SystemColors.Control
        Me.txt6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt6.Location = New System.Drawing.Point(584, 248)
        Me.txt6.Name = "txt6"
        Me.txt6.ReadOnly = True
        Me.txt6.Size = New System.Drawing.Size(32, 20)
        Me.txt6.TabIndex = 552
        Me.txt6.Text = ""
        '
        'txt5
        '
        Me.txt5.BackColor = System.Drawing.SystemColors.Control
        Me.txt5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt5.Location = New System.Drawing.Point(424, 248)
        Me.txt5.Name = "txt5"
        Me.txt5.ReadOnly = True
        Me.txt5.Size = New System.Drawing.Size(72, 20)
        Me.txt5.TabIndex = 551
        Me.txt5.Text = ""
        Me.txt5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(248, 312)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(120, 23)
        Me.Label14.TabIndex = 558
        Me.Label14.Text = "-year design"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(88, 312)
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
        Me.txt4.Location = New System.Drawing.Point(216, 312)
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
        Me.txt3.Location = New System.Drawing.Point(8, 312)
        Me.txt3.Name = "txt3"
        Me.txt3.ReadOnly = True
        Me.txt3.Size = New System.Drawing.Size(80, 20)
        Me.txt3.TabIndex = 555
        Me.txt3.Text = ""
        Me.txt3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(648, 312)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(120, 23)
        Me.Label16.TabIndex = 562
        Me.Label16.Text = "-year design"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(488, 312)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(120, 23)
        Me.Label17.TabIndex = 561
        Me.Label17.Text = "% reliability for"
        '
        'txt8
        '
        Me.txt8.BackColor = System.Drawing.SystemColors.Control
        Me.txt8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt8.Location = New System.Drawing.Point(616, 312)
        Me.txt8.Name = "txt8"
        Me.txt8.ReadOnly = True
        Me.txt8.Size = New System.Drawing.Size(32, 20)
        Me.txt8.TabIndex = 560
        Me.txt8.Text = ""
        '
        'txt7
        '
        Me.txt7.BackColor = System.Drawing.SystemColors.Control
        Me.txt7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt7.Location = New System.Drawing.Point(408, 312)
        Me.txt7.Name = "txt7"
        Me.txt7.ReadOnly = True
        Me.txt7.Size = New System.Drawing.Size(72, 20)
        Me.txt7.TabIndex = 559
        Me.txt7.Text = ""
        Me.txt7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Jet OLEDB:Registry Path=;User ID=Admin;Jet OLEDB:Global Partial Bulk Ops=2;Jet O" & _
        "LEDB:System database=;Jet OLEDB:Global Bulk Transactions=1;Data Source=""C:\Prog" & _
        "ram Files\RALVELIN\StreetPave\SPImages\StreetPave.mdb"";Provider=""Microsoft.Jet.OLED" & _
        "B.4.0"";Jet OLEDB:Don't Copy Locale on Compact=False;Jet OLEDB:SFP=False;Jet OLE" & _
        "DB:Encrypt Database=False;Jet OLEDB:Create System Database=False;Jet OLEDB:Compa" & _
        "ct Without Replica Repair=False;Jet OLEDB:Database Locking Mode=1;Mode=Share Den" & _
        "y None;Extended Properties=;Jet OLEDB:Engine Type=5"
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
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(8, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(792, 72)
        Me.Label18.TabIndex = 563
        Me.Label18.Text = "StreetPave recommends rounding the exact design thickness up to the nearest 0.5 in" & _
        "ch (12.7 mm).  Rounding up will increase both the reliability and theoretical li" & _
        "fe of the pavement.  The effects of rounding up or down on both the reliability " & _
        "and theoretical life of the pavement are shown below. "
        '
        'rounding
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.ClientSize = New System.Drawing.Size(816, 360)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txt8)
        Me.Controls.Add(Me.txt7)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txt4)
        Me.Controls.Add(Me.txt3)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txt6)
        Me.Controls.Add(Me.txt5)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txt2)
        Me.Controls.Add(Me.txt1)
        Me.Controls.Add(Me.txtRDT)
        Me.Controls.Add(Me.txtRT)
        Me.Controls.Add(Me.txtDT)
        Me.Controls.Add(Me.txtRL)
        Me.Controls.Add(Me.txtDL)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "rounding"
        Me.Text = "Rounding Considerations"
        Me.ResumeLayout(False)

    End Sub

End Class
