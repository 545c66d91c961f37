Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Partial Public Class FrmFatigueErosionCalc
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        '
        'TR55
        '
        Me.TR55.Location = New System.Drawing.Point(308, 554)
        Me.TR55.Multiline = True
        Me.TR55.Name = "TR55"
        Me.TR55.ReadOnly = True
        Me.TR55.Size = New System.Drawing.Size(100, 18)
        Me.TR55.TabIndex = 764
        Me.TR55.Text = ""
        Me.TR55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR64
        '
        Me.TR64.BackColor = System.Drawing.Color.White
        Me.TR64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR64.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR64.Location = New System.Drawing.Point(209, 571)
        Me.TR64.Multiline = True
        Me.TR64.Name = "TR64"
        Me.TR64.ReadOnly = True
        Me.TR64.Size = New System.Drawing.Size(100, 18)
        Me.TR64.TabIndex = 763
        Me.TR64.Text = ""
        Me.TR64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR54
        '
        Me.TR54.BackColor = System.Drawing.Color.White
        Me.TR54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR54.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR54.Location = New System.Drawing.Point(209, 554)
        Me.TR54.Multiline = True
        Me.TR54.Name = "TR54"
        Me.TR54.ReadOnly = True
        Me.TR54.Size = New System.Drawing.Size(100, 18)
        Me.TR54.TabIndex = 762
        Me.TR54.Text = ""
        Me.TR54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR45
        '
        Me.TR45.BackColor = System.Drawing.Color.White
        Me.TR45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR45.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR45.Location = New System.Drawing.Point(308, 537)
        Me.TR45.Multiline = True
        Me.TR45.Name = "TR45"
        Me.TR45.ReadOnly = True
        Me.TR45.Size = New System.Drawing.Size(100, 18)
        Me.TR45.TabIndex = 761
        Me.TR45.Text = ""
        Me.TR45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR35
        '
        Me.TR35.BackColor = System.Drawing.Color.White
        Me.TR35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR35.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR35.Location = New System.Drawing.Point(308, 520)
        Me.TR35.Multiline = True
        Me.TR35.Name = "TR35"
        Me.TR35.ReadOnly = True
        Me.TR35.Size = New System.Drawing.Size(100, 18)
        Me.TR35.TabIndex = 760
        Me.TR35.Text = ""
        Me.TR35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR44
        '
        Me.TR44.BackColor = System.Drawing.Color.White
        Me.TR44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR44.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR44.Location = New System.Drawing.Point(209, 537)
        Me.TR44.Multiline = True
        Me.TR44.Name = "TR44"
        Me.TR44.ReadOnly = True
        Me.TR44.Size = New System.Drawing.Size(100, 18)
        Me.TR44.TabIndex = 759
        Me.TR44.Text = ""
        Me.TR44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR34
        '
        Me.TR34.BackColor = System.Drawing.Color.White
        Me.TR34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR34.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR34.Location = New System.Drawing.Point(209, 520)
        Me.TR34.Multiline = True
        Me.TR34.Name = "TR34"
        Me.TR34.ReadOnly = True
        Me.TR34.Size = New System.Drawing.Size(100, 18)
        Me.TR34.TabIndex = 758
        Me.TR34.Text = ""
        Me.TR34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR25
        '
        Me.TR25.BackColor = System.Drawing.Color.White
        Me.TR25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR25.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR25.Location = New System.Drawing.Point(308, 503)
        Me.TR25.Multiline = True
        Me.TR25.Name = "TR25"
        Me.TR25.ReadOnly = True
        Me.TR25.Size = New System.Drawing.Size(100, 18)
        Me.TR25.TabIndex = 757
        Me.TR25.Text = ""
        Me.TR25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR15
        '
        Me.TR15.BackColor = System.Drawing.Color.White
        Me.TR15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR15.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR15.Location = New System.Drawing.Point(308, 486)
        Me.TR15.Multiline = True
        Me.TR15.Name = "TR15"
        Me.TR15.ReadOnly = True
        Me.TR15.Size = New System.Drawing.Size(100, 18)
        Me.TR15.TabIndex = 756
        Me.TR15.Text = ""
        Me.TR15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR24
        '
        Me.TR24.BackColor = System.Drawing.Color.White
        Me.TR24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR24.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR24.Location = New System.Drawing.Point(209, 503)
        Me.TR24.Multiline = True
        Me.TR24.Name = "TR24"
        Me.TR24.ReadOnly = True
        Me.TR24.Size = New System.Drawing.Size(100, 18)
        Me.TR24.TabIndex = 755
        Me.TR24.Text = ""
        Me.TR24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR14
        '
        Me.TR14.BackColor = System.Drawing.Color.White
        Me.TR14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR14.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR14.Location = New System.Drawing.Point(209, 486)
        Me.TR14.Multiline = True
        Me.TR14.Name = "TR14"
        Me.TR14.ReadOnly = True
        Me.TR14.Size = New System.Drawing.Size(100, 18)
        Me.TR14.TabIndex = 754
        Me.TR14.Text = ""
        Me.TR14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR103
        '
        Me.TR103.BackColor = System.Drawing.Color.White
        Me.TR103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR103.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR103.Location = New System.Drawing.Point(110, 639)
        Me.TR103.Multiline = True
        Me.TR103.Name = "TR103"
        Me.TR103.ReadOnly = True
        Me.TR103.Size = New System.Drawing.Size(100, 18)
        Me.TR103.TabIndex = 753
        Me.TR103.Text = ""
        Me.TR103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR93
        '
        Me.TR93.BackColor = System.Drawing.Color.White
        Me.TR93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR93.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR93.Location = New System.Drawing.Point(110, 622)
        Me.TR93.Multiline = True
        Me.TR93.Name = "TR93"
        Me.TR93.ReadOnly = True
        Me.TR93.Size = New System.Drawing.Size(100, 18)
        Me.TR93.TabIndex = 752
        Me.TR93.Text = ""
        Me.TR93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR83
        '
        Me.TR83.BackColor = System.Drawing.Color.White
        Me.TR83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR83.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR83.Location = New System.Drawing.Point(110, 605)
        Me.TR83.Multiline = True
        Me.TR83.Name = "TR83"
        Me.TR83.ReadOnly = True
        Me.TR83.Size = New System.Drawing.Size(100, 18)
        Me.TR83.TabIndex = 751
        Me.TR83.Text = ""
        Me.TR83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR73
        '
        Me.TR73.BackColor = System.Drawing.Color.White
        Me.TR73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR73.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR73.Location = New System.Drawing.Point(110, 588)
        Me.TR73.Multiline = True
        Me.TR73.Name = "TR73"
        Me.TR73.ReadOnly = True
        Me.TR73.Size = New System.Drawing.Size(100, 18)
        Me.TR73.TabIndex = 750
        Me.TR73.Text = ""
        Me.TR73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR63
        '
        Me.TR63.BackColor = System.Drawing.Color.White
        Me.TR63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR63.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR63.Location = New System.Drawing.Point(110, 571)
        Me.TR63.Multiline = True
        Me.TR63.Name = "TR63"
        Me.TR63.ReadOnly = True
        Me.TR63.Size = New System.Drawing.Size(100, 18)
        Me.TR63.TabIndex = 749
        Me.TR63.Text = ""
        Me.TR63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR53
        '
        Me.TR53.BackColor = System.Drawing.Color.White
        Me.TR53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR53.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR53.Location = New System.Drawing.Point(110, 554)
        Me.TR53.Multiline = True
        Me.TR53.Name = "TR53"
        Me.TR53.ReadOnly = True
        Me.TR53.Size = New System.Drawing.Size(100, 18)
        Me.TR53.TabIndex = 748
        Me.TR53.Text = ""
        Me.TR53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR43
        '
        Me.TR43.BackColor = System.Drawing.Color.White
        Me.TR43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR43.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR43.Location = New System.Drawing.Point(110, 537)
        Me.TR43.Multiline = True
        Me.TR43.Name = "TR43"
        Me.TR43.ReadOnly = True
        Me.TR43.Size = New System.Drawing.Size(100, 18)
        Me.TR43.TabIndex = 747
        Me.TR43.Text = ""
        Me.TR43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR33
        '
        Me.TR33.BackColor = System.Drawing.Color.White
        Me.TR33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR33.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR33.Location = New System.Drawing.Point(110, 520)
        Me.TR33.Multiline = True
        Me.TR33.Name = "TR33"
        Me.TR33.ReadOnly = True
        Me.TR33.Size = New System.Drawing.Size(100, 18)
        Me.TR33.TabIndex = 746
        Me.TR33.Text = ""
        Me.TR33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR23
        '
        Me.TR23.BackColor = System.Drawing.Color.White
        Me.TR23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR23.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR23.Location = New System.Drawing.Point(110, 503)
        Me.TR23.Multiline = True
        Me.TR23.Name = "TR23"
        Me.TR23.ReadOnly = True
        Me.TR23.Size = New System.Drawing.Size(100, 18)
        Me.TR23.TabIndex = 745
        Me.TR23.Text = ""
        Me.TR23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR13
        '
        Me.TR13.BackColor = System.Drawing.Color.White
        Me.TR13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR13.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR13.Location = New System.Drawing.Point(110, 486)
        Me.TR13.Multiline = True
        Me.TR13.Name = "TR13"
        Me.TR13.ReadOnly = True
        Me.TR13.Size = New System.Drawing.Size(100, 18)
        Me.TR13.TabIndex = 744
        Me.TR13.Text = ""
        Me.TR13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR101
        '
        Me.TR101.BackColor = System.Drawing.Color.White
        Me.TR101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR101.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR101.Location = New System.Drawing.Point(11, 639)
        Me.TR101.Multiline = True
        Me.TR101.Name = "TR101"
        Me.TR101.ReadOnly = True
        Me.TR101.Size = New System.Drawing.Size(100, 18)
        Me.TR101.TabIndex = 743
        Me.TR101.Text = ""
        Me.TR101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR91
        '
        Me.TR91.BackColor = System.Drawing.Color.White
        Me.TR91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR91.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR91.Location = New System.Drawing.Point(11, 622)
        Me.TR91.Multiline = True
        Me.TR91.Name = "TR91"
        Me.TR91.ReadOnly = True
        Me.TR91.Size = New System.Drawing.Size(100, 18)
        Me.TR91.TabIndex = 742
        Me.TR91.Text = ""
        Me.TR91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR81
        '
        Me.TR81.BackColor = System.Drawing.Color.White
        Me.TR81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR81.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR81.Location = New System.Drawing.Point(11, 605)
        Me.TR81.Multiline = True
        Me.TR81.Name = "TR81"
        Me.TR81.ReadOnly = True
        Me.TR81.Size = New System.Drawing.Size(100, 18)
        Me.TR81.TabIndex = 741
        Me.TR81.Text = ""
        Me.TR81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR71
        '
        Me.TR71.BackColor = System.Drawing.Color.White
        Me.TR71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR71.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR71.Location = New System.Drawing.Point(11, 588)
        Me.TR71.Multiline = True
        Me.TR71.Name = "TR71"
        Me.TR71.ReadOnly = True
        Me.TR71.Size = New System.Drawing.Size(100, 18)
        Me.TR71.TabIndex = 740
        Me.TR71.Text = ""
        Me.TR71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR61
        '
        Me.TR61.BackColor = System.Drawing.Color.White
        Me.TR61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR61.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR61.Location = New System.Drawing.Point(11, 571)
        Me.TR61.Multiline = True
        Me.TR61.Name = "TR61"
        Me.TR61.ReadOnly = True
        Me.TR61.Size = New System.Drawing.Size(100, 18)
        Me.TR61.TabIndex = 739
        Me.TR61.Text = ""
        Me.TR61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR51
        '
        Me.TR51.BackColor = System.Drawing.Color.White
        Me.TR51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR51.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR51.Location = New System.Drawing.Point(11, 554)
        Me.TR51.Multiline = True
        Me.TR51.Name = "TR51"
        Me.TR51.ReadOnly = True
        Me.TR51.Size = New System.Drawing.Size(100, 18)
        Me.TR51.TabIndex = 738
        Me.TR51.Text = ""
        Me.TR51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR41
        '
        Me.TR41.BackColor = System.Drawing.Color.White
        Me.TR41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR41.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR41.Location = New System.Drawing.Point(11, 537)
        Me.TR41.Multiline = True
        Me.TR41.Name = "TR41"
        Me.TR41.ReadOnly = True
        Me.TR41.Size = New System.Drawing.Size(100, 18)
        Me.TR41.TabIndex = 737
        Me.TR41.Text = ""
        Me.TR41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR31
        '
        Me.TR31.BackColor = System.Drawing.Color.White
        Me.TR31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR31.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR31.Location = New System.Drawing.Point(11, 520)
        Me.TR31.Multiline = True
        Me.TR31.Name = "TR31"
        Me.TR31.ReadOnly = True
        Me.TR31.Size = New System.Drawing.Size(100, 18)
        Me.TR31.TabIndex = 736
        Me.TR31.Text = ""
        Me.TR31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR21
        '
        Me.TR21.BackColor = System.Drawing.Color.White
        Me.TR21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR21.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR21.Location = New System.Drawing.Point(11, 503)
        Me.TR21.Multiline = True
        Me.TR21.Name = "TR21"
        Me.TR21.ReadOnly = True
        Me.TR21.Size = New System.Drawing.Size(100, 18)
        Me.TR21.TabIndex = 735
        Me.TR21.Text = ""
        Me.TR21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR11
        '
        Me.TR11.BackColor = System.Drawing.Color.White
        Me.TR11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR11.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR11.Location = New System.Drawing.Point(11, 486)
        Me.TR11.Multiline = True
        Me.TR11.Name = "TR11"
        Me.TR11.ReadOnly = True
        Me.TR11.Size = New System.Drawing.Size(100, 18)
        Me.TR11.TabIndex = 734
        Me.TR11.Text = ""
        Me.TR11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightGray
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(11, 463)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(892, 24)
        Me.Label1.TabIndex = 733
        Me.Label1.Text = "Tridem Axles"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TRRD1
        '
        Me.TRRD1.CommandText = "SELECT TR1, TR2, TR3, TR4, TR5, TR6, TR7, TR8, TR9, TR10, ID FROM TRIDEMS WHERE " & _
        "(ID = 1)"
        Me.TRRD1.Connection = Me.OleDbConnection1
        '
        'TRRD2
        '
        Me.TRRD2.CommandText = "SELECT TR1, TR2, TR3, TR4, TR5, TR6, TR7, TR8, TR9, TR10, ID FROM TRIDEMS WHERE " & _
        "(ID = 2)"
        Me.TRRD2.Connection = Me.OleDbConnection1
        '
        'TRRD3
        '
        Me.TRRD3.CommandText = "SELECT TR1, TR2, TR3, TR4, TR5, TR6, TR7, TR8, TR9, TR10, ID FROM TRIDEMS WHERE " & _
        "(ID = 3)"
        Me.TRRD3.Connection = Me.OleDbConnection1
        '
        'TRRD4
        '
        Me.TRRD4.CommandText = "SELECT TR1, TR2, TR3, TR4, TR5, TR6, TR7, TR8, TR9, TR10, ID FROM TRIDEMS WHERE " & _
        "(ID = 4)"
        Me.TRRD4.Connection = Me.OleDbConnection1
        '
        'TRRD5
        '
        Me.TRRD5.CommandText = "SELECT TR1, TR2, TR3, TR4, TR5, TR6, TR7, TR8, TR9, TR10, ID FROM TRIDEMS WHERE " & _
        "(ID = 5)"
        Me.TRRD5.Connection = Me.OleDbConnection1
        '
        'TRRD6
        '
        Me.TRRD6.CommandText = "SELECT TR1, TR2, TR3, TR4, TR5, TR6, TR7, TR8, TR9, TR10, ID FROM TRIDEMS WHERE " & _
        "(ID = 6)"
        Me.TRRD6.Connection = Me.OleDbConnection1
        '
        'TRRD7
        '
        Me.TRRD7.CommandText = "SELECT TR1, TR2, TR3, TR4, TR5, TR6, TR7, TR8, TR9, TR10, ID FROM TRIDEMS WHERE " & _
        "(ID = 7)"
        Me.TRRD7.Connection = Me.OleDbConnection1
        '
        'TRRD8
        '
        Me.TRRD8.CommandText = "SELECT TR1, TR2, TR3, TR4, TR5, TR6, TR7, TR8, TR9, TR10, ID FROM TRIDEMS WHERE " & _
        "(ID = 8)"
        Me.TRRD8.Connection = Me.OleDbConnection1
        '
        'TRRD9
        '
        Me.TRRD9.CommandText = "SELECT TR1, TR2, TR3, TR4, TR5, TR6, TR7, TR8, TR9, TR10, ID FROM TRIDEMS WHERE " & _
        "(ID = 9)"
        Me.TRRD9.Connection = Me.OleDbConnection1
        '
        'TRRD10
        '
        Me.TRRD10.CommandText = "SELECT TR1, TR2, TR3, TR4, TR5, TR6, TR7, TR8, TR9, TR10, ID FROM TRIDEMS WHERE " & _
        "(ID = 10)"
        Me.TRRD10.Connection = Me.OleDbConnection1
        '
        'FrmFatigueErosionCalc
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.ClientSize = New System.Drawing.Size(919, 728)
        Me.Controls.Add(Me.TR1010)
        Me.Controls.Add(Me.TR910)
        Me.Controls.Add(Me.TR810)
        Me.Controls.Add(Me.TR710)
        Me.Controls.Add(Me.TR610)
        Me.Controls.Add(Me.TR510)
        Me.Controls.Add(Me.TR410)
        Me.Controls.Add(Me.TR310)
        Me.Controls.Add(Me.TR210)
        Me.Controls.Add(Me.TR110)
        Me.Controls.Add(Me.TR109)
        Me.Controls.Add(Me.TR99)
        Me.Controls.Add(Me.TR108)
        Me.Controls.Add(Me.TR98)
        Me.Controls.Add(Me.TR89)
        Me.Controls.Add(Me.TR79)
        Me.Controls.Add(Me.TR88)
        Me.Controls.Add(Me.TR78)
        Me.Controls.Add(Me.TR69)
        Me.Controls.Add(Me.TR59)
        Me.Controls.Add(Me.TR68)
        Me.Controls.Add(Me.TR58)
        Me.Controls.Add(Me.TR49)
        Me.Controls.Add(Me.TR39)
        Me.Controls.Add(Me.TR48)
        Me.Controls.Add(Me.TR38)
        Me.Controls.Add(Me.TR29)
        Me.Controls.Add(Me.TR19)
        Me.Controls.Add(Me.TR28)
        Me.Controls.Add(Me.TR18)
        Me.Controls.Add(Me.TR107)
        Me.Controls.Add(Me.TR97)
        Me.Controls.Add(Me.TR106)
        Me.Controls.Add(Me.TR96)
        Me.Controls.Add(Me.TR87)
        Me.Controls.Add(Me.TR77)
        Me.Controls.Add(Me.TR86)
        Me.Controls.Add(Me.TR76)
        Me.Controls.Add(Me.TR67)
        Me.Controls.Add(Me.TR57)
        Me.Controls.Add(Me.TR66)
        Me.Controls.Add(Me.TR56)
        Me.Controls.Add(Me.TR47)
        Me.Controls.Add(Me.TR37)
        Me.Controls.Add(Me.TR46)
        Me.Controls.Add(Me.TR36)
        Me.Controls.Add(Me.TR27)
        Me.Controls.Add(Me.TR17)
        Me.Controls.Add(Me.TR26)
        Me.Controls.Add(Me.TR16)
        Me.Controls.Add(Me.TR105)
        Me.Controls.Add(Me.TR95)
        Me.Controls.Add(Me.TR104)
        Me.Controls.Add(Me.TR94)
        Me.Controls.Add(Me.TR85)
        Me.Controls.Add(Me.TR75)
        Me.Controls.Add(Me.TR84)
        Me.Controls.Add(Me.TR74)
        Me.Controls.Add(Me.TR65)
        Me.Controls.Add(Me.TR55)
        Me.Controls.Add(Me.TR64)
        Me.Controls.Add(Me.TR54)
        Me.Controls.Add(Me.TR45)
        Me.Controls.Add(Me.TR35)
        Me.Controls.Add(Me.TR44)
        Me.Controls.Add(Me.TR34)
        Me.Controls.Add(Me.TR25)
        Me.Controls.Add(Me.TR15)
        Me.Controls.Add(Me.TR24)
        Me.Controls.Add(Me.TR14)
        Me.Controls.Add(Me.TR103)
        Me.Controls.Add(Me.TR93)
        Me.Controls.Add(Me.TR83)
        Me.Controls.Add(Me.TR73)
        Me.Controls.Add(Me.TR63)
        Me.Controls.Add(Me.TR53)
        Me.Controls.Add(Me.TR43)
        Me.Controls.Add(Me.TR33)
        Me.Controls.Add(Me.TR23)
        Me.Controls.Add(Me.TR13)
        Me.Controls.Add(Me.TR101)
        Me.Controls.Add(Me.TR91)
        Me.Controls.Add(Me.TR81)
        Me.Controls.Add(Me.TR71)
        Me.Controls.Add(Me.TR61)
        Me.Controls.Add(Me.TR51)
        Me.Controls.Add(Me.TR41)
        Me.Controls.Add(Me.TR31)
        Me.Controls.Add(Me.TR21)
        Me.Controls.Add(Me.TR11)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtCDTUnits)
        Me.Controls.Add(Me.txtthickness)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.TA1010)
        Me.Controls.Add(Me.TA910)
        Me.Controls.Add(Me.TA810)
        Me.Controls.Add(Me.TA710)
        Me.Controls.Add(Me.TA610)
        Me.Controls.Add(Me.TA510)
        Me.Controls.Add(Me.TA410)
        Me.Controls.Add(Me.TA310)
        Me.Controls.Add(Me.TA210)
        Me.Controls.Add(Me.TA110)
        Me.Controls.Add(Me.TA109)
        Me.Controls.Add(Me.TA99)
        Me.Controls.Add(Me.TA108)
        Me.Controls.Add(Me.TA98)
        Me.Controls.Add(Me.TA89)
        Me.Controls.Add(Me.TA79)
        Me.Controls.Add(Me.TA88)
        Me.Controls.Add(Me.TA78)
        Me.Controls.Add(Me.TA69)
        Me.Controls.Add(Me.TA59)
        Me.Controls.Add(Me.TA68)
        Me.Controls.Add(Me.TA58)
        Me.Controls.Add(Me.TA49)
        Me.Controls.Add(Me.TA39)
        Me.Controls.Add(Me.TA48)
        Me.Controls.Add(Me.TA38)
        Me.Controls.Add(Me.TA29)
        Me.Controls.Add(Me.TA19)
        Me.Controls.Add(Me.TA28)
        Me.Controls.Add(Me.TA18)
        Me.Controls.Add(Me.TA107)
        Me.Controls.Add(Me.TA97)
        Me.Controls.Add(Me.TA106)
        Me.Controls.Add(Me.TA96)
        Me.Controls.Add(Me.TA87)
        Me.Controls.Add(Me.TA77)
        Me.Controls.Add(Me.TA86)
        Me.Controls.Add(Me.TA76)
        Me.Controls.Add(Me.TA67)
        Me.Controls.Add(Me.TA57)
        Me.Controls.Add(Me.TA66)
        Me.Controls.Add(Me.TA56)
        Me.Controls.Add(Me.TA47)
        Me.Controls.Add(Me.TA37)
        Me.Controls.Add(Me.TA46)
        Me.Controls.Add(Me.TA36)
        Me.Controls.Add(Me.TA27)
        Me.Controls.Add(Me.TA17)
        Me.Controls.Add(Me.TA26)
        Me.Controls.Add(Me.TA16)
        Me.Controls.Add(Me.TA105)
        Me.Controls.Add(Me.TA95)
        Me.Controls.Add(Me.TA104)
        Me.Controls.Add(Me.TA94)
        Me.Controls.Add(Me.TA85)
        Me.Controls.Add(Me.TA75)
        Me.Controls.Add(Me.TA84)
        Me.Controls.Add(Me.TA74)
        Me.Controls.Add(Me.TA65)
        Me.Controls.Add(Me.TA55)
        Me.Controls.Add(Me.TA64)
        Me.Controls.Add(Me.TA54)
        Me.Controls.Add(Me.TA45)
        Me.Controls.Add(Me.TA35)
        Me.Controls.Add(Me.TA44)
        Me.Controls.Add(Me.TA34)
        Me.Controls.Add(Me.TA25)
        Me.Controls.Add(Me.TA15)
        Me.Controls.Add(Me.TA24)
    End Sub
#End Region
End Class
