Partial Class FrmFatigueErosionCalc2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

        'TR23
        '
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
            "(ID = 11)"
        Me.TRRD1.Connection = Me.OleDbConnection1
        '
        'TRRD2
        '
        Me.TRRD2.CommandText = "SELECT TR1, TR2, TR3, TR4, TR5, TR6, TR7, TR8, TR9, TR10, ID FROM TRIDEMS WHERE " & _
            "(ID = 12)"
        Me.TRRD2.Connection = Me.OleDbConnection1
        '
        'TRRD3
        '
        Me.TRRD3.CommandText = "SELECT TR1, TR2, TR3, TR4, TR5, TR6, TR7, TR8, TR9, TR10, ID FROM TRIDEMS WHERE " & _
            "(ID = 13)"
        Me.TRRD3.Connection = Me.OleDbConnection1
        '
        'TRRD4
        '
        Me.TRRD4.CommandText = "SELECT TR1, TR2, TR3, TR4, TR5, TR6, TR7, TR8, TR9, TR10, ID FROM TRIDEMS WHERE " & _
            "(ID = 14)"
        Me.TRRD4.Connection = Me.OleDbConnection1
        '
        'TRRD5
        '
        Me.TRRD5.CommandText = "SELECT TR1, TR2, TR3, TR4, TR5, TR6, TR7, TR8, TR9, TR10, ID FROM TRIDEMS WHERE " & _
            "(ID = 15)"
        Me.TRRD5.Connection = Me.OleDbConnection1
        '
        'TRRD6
        '
        Me.TRRD6.CommandText = "SELECT TR1, TR2, TR3, TR4, TR5, TR6, TR7, TR8, TR9, TR10, ID FROM TRIDEMS WHERE " & _
            "(ID = 16)"
        Me.TRRD6.Connection = Me.OleDbConnection1
        '
        'TRRD7
        '
        Me.TRRD7.CommandText = "SELECT TR1, TR2, TR3, TR4, TR5, TR6, TR7, TR8, TR9, TR10, ID FROM TRIDEMS WHERE " & _
            "(ID = 17)"
        Me.TRRD7.Connection = Me.OleDbConnection1
        '
        'TRRD8
        '
        Me.TRRD8.CommandText = "SELECT TR1, TR2, TR3, TR4, TR5, TR6, TR7, TR8, TR9, TR10, ID FROM TRIDEMS WHERE " & _
            "(ID = 18)"
        Me.TRRD8.Connection = Me.OleDbConnection1
        '
        'TRRD9
        '
        Me.TRRD9.CommandText = "SELECT TR1, TR2, TR3, TR4, TR5, TR6, TR7, TR8, TR9, TR10, ID FROM TRIDEMS WHERE " & _
            "(ID = 19)"
        Me.TRRD9.Connection = Me.OleDbConnection1
        '
        'TRRD10
        '
        Me.TRRD10.CommandText = "SELECT TR1, TR2, TR3, TR4, TR5, TR6, TR7, TR8, TR9, TR10, ID FROM TRIDEMS WHERE " & _
            "(ID = 20)"
        Me.TRRD10.Connection = Me.OleDbConnection1
        '
        'SA42
        '
        Me.SA42.BackColor = System.Drawing.Color.White
        Me.SA42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA42.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA42.Enabled = False
        Me.SA42.Location = New System.Drawing.Point(942, 209)
        Me.SA42.Multiline = True
        Me.SA42.Name = "SA42"
        Me.SA42.ReadOnly = True
        Me.SA42.Size = New System.Drawing.Size(100, 18)
        Me.SA42.TabIndex = 517
        Me.SA42.Text = ""
        Me.SA42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SA42.Visible = False
        '
        'TA62
        '
        Me.TA62.BackColor = System.Drawing.Color.White
        Me.TA62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA62.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA62.Enabled = False
        Me.TA62.Location = New System.Drawing.Point(937, 497)
        Me.TA62.Multiline = True
        Me.TA62.Name = "TA62"
        Me.TA62.ReadOnly = True
        Me.TA62.Size = New System.Drawing.Size(118, 26)
        Me.TA62.TabIndex = 649
        Me.TA62.Text = ""
        Me.TA62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TA62.Visible = False
        '
        'TA12
        '
        Me.TA12.BackColor = System.Drawing.Color.White
        Me.TA12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA12.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA12.Enabled = False
        Me.TA12.Location = New System.Drawing.Point(937, 377)
        Me.TA12.Multiline = True
        Me.TA12.Name = "TA12"
        Me.TA12.ReadOnly = True
        Me.TA12.Size = New System.Drawing.Size(118, 25)
        Me.TA12.TabIndex = 640
        Me.TA12.Text = ""
        Me.TA12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TA12.Visible = False
        '
        'TA42
        '
        Me.TA42.BackColor = System.Drawing.Color.White
        Me.TA42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA42.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA42.Enabled = False
        Me.TA42.Location = New System.Drawing.Point(937, 449)
        Me.TA42.Multiline = True
        Me.TA42.Name = "TA42"
        Me.TA42.ReadOnly = True
        Me.TA42.Size = New System.Drawing.Size(118, 26)
        Me.TA42.TabIndex = 645
        Me.TA42.Text = ""
        Me.TA42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TA42.Visible = False
        '
        'TA52
        '
        Me.TA52.BackColor = System.Drawing.Color.White
        Me.TA52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA52.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA52.Enabled = False
        Me.TA52.Location = New System.Drawing.Point(937, 473)
        Me.TA52.Multiline = True
        Me.TA52.Name = "TA52"
        Me.TA52.ReadOnly = True
        Me.TA52.Size = New System.Drawing.Size(118, 26)
        Me.TA52.TabIndex = 648
        Me.TA52.Text = ""
        Me.TA52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TA52.Visible = False
        '
        'TA32
        '
        Me.TA32.BackColor = System.Drawing.Color.White
        Me.TA32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA32.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA32.Enabled = False
        Me.TA32.Location = New System.Drawing.Point(937, 425)
        Me.TA32.Multiline = True
        Me.TA32.Name = "TA32"
        Me.TA32.ReadOnly = True
        Me.TA32.Size = New System.Drawing.Size(118, 26)
        Me.TA32.TabIndex = 644
        Me.TA32.Text = ""
        Me.TA32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TA32.Visible = False
        '
        'SA102
        '
        Me.SA102.BackColor = System.Drawing.Color.White
        Me.SA102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA102.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA102.Enabled = False
        Me.SA102.Location = New System.Drawing.Point(942, 353)
        Me.SA102.Multiline = True
        Me.SA102.Name = "SA102"
        Me.SA102.ReadOnly = True
        Me.SA102.Size = New System.Drawing.Size(100, 18)
        Me.SA102.TabIndex = 529
        Me.SA102.Text = ""
        Me.SA102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SA102.Visible = False
        '
        'TA102
        '
        Me.TA102.BackColor = System.Drawing.Color.White
        Me.TA102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA102.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA102.Enabled = False
        Me.TA102.Location = New System.Drawing.Point(937, 594)
        Me.TA102.Multiline = True
        Me.TA102.Name = "TA102"
        Me.TA102.ReadOnly = True
        Me.TA102.Size = New System.Drawing.Size(118, 25)
        Me.TA102.TabIndex = 657
        Me.TA102.Text = ""
        Me.TA102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TA102.Visible = False
        '
        'SA92
        '
        Me.SA92.BackColor = System.Drawing.Color.White
        Me.SA92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA92.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA92.Enabled = False
        Me.SA92.Location = New System.Drawing.Point(942, 329)
        Me.SA92.Multiline = True
        Me.SA92.Name = "SA92"
        Me.SA92.ReadOnly = True
        Me.SA92.Size = New System.Drawing.Size(100, 18)
        Me.SA92.TabIndex = 528
        Me.SA92.Text = ""
        Me.SA92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SA92.Visible = False
        '
        'TA92
        '
        Me.TA92.BackColor = System.Drawing.Color.White
        Me.TA92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA92.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA92.Enabled = False
        Me.TA92.Location = New System.Drawing.Point(937, 570)
        Me.TA92.Multiline = True
        Me.TA92.Name = "TA92"
        Me.TA92.ReadOnly = True
        Me.TA92.Size = New System.Drawing.Size(118, 25)
        Me.TA92.TabIndex = 656
        Me.TA92.Text = ""
        Me.TA92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TA92.Visible = False
        '
        'TA22
        '
        Me.TA22.BackColor = System.Drawing.Color.White
        Me.TA22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA22.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA22.Enabled = False
        Me.TA22.Location = New System.Drawing.Point(937, 401)
        Me.TA22.Multiline = True
        Me.TA22.Name = "TA22"
        Me.TA22.ReadOnly = True
        Me.TA22.Size = New System.Drawing.Size(118, 25)
        Me.TA22.TabIndex = 641
        Me.TA22.Text = ""
        Me.TA22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TA22.Visible = False
        '
        'SA82
        '
        Me.SA82.BackColor = System.Drawing.Color.White
        Me.SA82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA82.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA82.Enabled = False
        Me.SA82.Location = New System.Drawing.Point(942, 305)
        Me.SA82.Multiline = True
        Me.SA82.Name = "SA82"
        Me.SA82.ReadOnly = True
        Me.SA82.Size = New System.Drawing.Size(100, 18)
        Me.SA82.TabIndex = 525
        Me.SA82.Text = ""
        Me.SA82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SA82.Visible = False
        '
        'SA72
        '
        Me.SA72.BackColor = System.Drawing.Color.White
        Me.SA72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA72.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA72.Enabled = False
        Me.SA72.Location = New System.Drawing.Point(942, 281)
        Me.SA72.Multiline = True
        Me.SA72.Name = "SA72"
        Me.SA72.ReadOnly = True
        Me.SA72.Size = New System.Drawing.Size(100, 18)
        Me.SA72.TabIndex = 524
        Me.SA72.Text = ""
        Me.SA72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SA72.Visible = False
        '
        'TA82
        '
        Me.TA82.BackColor = System.Drawing.Color.White
        Me.TA82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA82.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA82.Enabled = False
        Me.TA82.Location = New System.Drawing.Point(937, 546)
        Me.TA82.Multiline = True
        Me.TA82.Name = "TA82"
        Me.TA82.ReadOnly = True
        Me.TA82.Size = New System.Drawing.Size(118, 25)
        Me.TA82.TabIndex = 653
        Me.TA82.Text = ""
        Me.TA82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TA82.Visible = False
        '
        'TA72
        '
        Me.TA72.BackColor = System.Drawing.Color.White
        Me.TA72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA72.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA72.Enabled = False
        Me.TA72.Location = New System.Drawing.Point(937, 521)
        Me.TA72.Multiline = True
        Me.TA72.Name = "TA72"
        Me.TA72.ReadOnly = True
        Me.TA72.Size = New System.Drawing.Size(118, 26)
        Me.TA72.TabIndex = 652
        Me.TA72.Text = ""
        Me.TA72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TA72.Visible = False
        '
        'SA62
        '
        Me.SA62.BackColor = System.Drawing.Color.White
        Me.SA62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA62.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA62.Enabled = False
        Me.SA62.Location = New System.Drawing.Point(942, 257)
        Me.SA62.Multiline = True
        Me.SA62.Name = "SA62"
        Me.SA62.ReadOnly = True
        Me.SA62.Size = New System.Drawing.Size(100, 18)
        Me.SA62.TabIndex = 521
        Me.SA62.Text = ""
        Me.SA62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SA62.Visible = False
        '
        'SA52
        '
        Me.SA52.BackColor = System.Drawing.Color.White
        Me.SA52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA52.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA52.Enabled = False
        Me.SA52.Location = New System.Drawing.Point(942, 233)
        Me.SA52.Multiline = True
        Me.SA52.Name = "SA52"
        Me.SA52.ReadOnly = True
        Me.SA52.Size = New System.Drawing.Size(100, 18)
        Me.SA52.TabIndex = 520
        Me.SA52.Text = ""
        Me.SA52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SA52.Visible = False
        '
        'FrmFatigueErosionCalc2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.ClientSize = New System.Drawing.Size(915, 699)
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
        Me.Controls.Add(Me.txtthickness)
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
        Me.Controls.Add(Me.TA14)
        Me.Controls.Add(Me.TA103)
        Me.Controls.Add(Me.TA93)
    End Sub

End Class
