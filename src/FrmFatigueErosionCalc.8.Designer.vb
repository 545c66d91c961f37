Partial Public Class FrmFatigueErosionCalc
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        'SRD3
        '
        Me.SRD3.Connection = Me.OleDbConnection1
        '
        'SRD4
        '
        Me.SRD4.CommandText = "SELECT SA1, SA2, SA3, SA4, SA5, SA6, SA7, SA8, SA9, SA10, ID FROM SA WHERE (ID = 4" & _
            ")"
        Me.SRD4.Connection = Me.OleDbConnection1
        '
        'SRD5
        '
        Me.SRD5.CommandText = "SELECT SA1, SA2, SA3, SA4, SA5, SA6, SA7, SA8, SA9, SA10, ID FROM SA WHERE (ID = 5" & _
            ")"
        Me.SRD5.Connection = Me.OleDbConnection1
        '
        'SRD6
        '
        Me.SRD6.CommandText = "SELECT SA1, SA2, SA3, SA4, SA5, SA6, SA7, SA8, SA9, SA10, ID FROM SA WHERE (ID = 6" & _
            ")"
        Me.SRD6.Connection = Me.OleDbConnection1
        '
        'SRD7
        '
        Me.SRD7.CommandText = "SELECT SA1, SA2, SA3, SA4, SA5, SA6, SA7, SA8, SA9, SA10, ID FROM SA WHERE (ID = 7" & _
            ")"
        Me.SRD7.Connection = Me.OleDbConnection1
        '
        'SRD8
        '
        Me.SRD8.CommandText = "SELECT SA1, SA2, SA3, SA4, SA5, SA6, SA7, SA8, SA9, SA10, ID FROM SA WHERE (ID = 8" & _
            ")"
        Me.SRD8.Connection = Me.OleDbConnection1
        '
        'SRD9
        '
        Me.SRD9.CommandText = "SELECT SA1, SA2, SA3, SA4, SA5, SA6, SA7, SA8, SA9, SA10, ID FROM SA WHERE (ID = 9" & _
            ")"
        Me.SRD9.Connection = Me.OleDbConnection1
        '
        'SRD10
        '
        Me.SRD10.CommandText = "SELECT SA1, SA2, SA3, SA4, SA5, SA6, SA7, SA8, SA9, SA10, ID FROM SA WHERE (ID = 1" & _
            "0)"
        Me.SRD10.Connection = Me.OleDbConnection1
        '
        'TRD1
        '
        Me.TRD1.CommandText = "SELECT TA1, TA2, TA3, TA4, TA5, TA6, TA7, TA8, TA9, TA10, ID FROM TA WHERE (ID = 1" & _
            ")"
        Me.TRD1.Connection = Me.OleDbConnection1
        '
        'TRD2
        '
        Me.TRD2.CommandText = "SELECT TA1, TA2, TA3, TA4, TA5, TA6, TA7, TA8, TA9, TA10, ID FROM TA WHERE (ID = 2" & _
            ")"
        Me.TRD2.Connection = Me.OleDbConnection1
        '
        'TRD3
        '
        Me.TRD3.CommandText = "SELECT TA1, TA2, TA3, TA4, TA5, TA6, TA7, TA8, TA9, TA10, ID FROM TA WHERE (ID = 3" & _
            ")"
        Me.TRD3.Connection = Me.OleDbConnection1
        '
        'TRD4
        '
        Me.TRD4.CommandText = "SELECT TA1, TA2, TA3, TA4, TA5, TA6, TA7, TA8, TA9, TA10, ID FROM TA WHERE (ID = 4" & _
            ")"
        Me.TRD4.Connection = Me.OleDbConnection1
        '
        'TRD5
        '
        Me.TRD5.CommandText = "SELECT TA1, TA2, TA3, TA4, TA5, TA6, TA7, TA8, TA9, TA10, ID FROM TA WHERE (ID = 5" & _
            ")"
        Me.TRD5.Connection = Me.OleDbConnection1
        '
        'TRD6
        '
        Me.TRD6.CommandText = "SELECT TA1, TA2, TA3, TA4, TA5, TA6, TA7, TA8, TA9, TA10, ID FROM TA WHERE (ID = 6" & _
            ")"
        Me.TRD6.Connection = Me.OleDbConnection1
        '
        'TRD7
        '
        Me.TRD7.CommandText = "SELECT TA1, TA2, TA3, TA4, TA5, TA6, TA7, TA8, TA9, TA10, ID FROM TA WHERE (ID = 7" & _
            ")"
        Me.TRD7.Connection = Me.OleDbConnection1
        '
        'TRD8
        '
        Me.TRD8.CommandText = "SELECT TA1, TA2, TA3, TA4, TA5, TA6, TA7, TA8, TA9, TA10, ID FROM TA WHERE (ID = 8" & _
            ")"
        Me.TRD8.Connection = Me.OleDbConnection1
        '
        'TRD9
        '
        Me.TRD9.CommandText = "SELECT TA1, TA2, TA3, TA4, TA5, TA6, TA7, TA8, TA9, TA10, ID FROM TA WHERE (ID = 9" & _
            ")"
        Me.TRD9.Connection = Me.OleDbConnection1
        '
        'TRD10
        '
        Me.TRD10.CommandText = "SELECT TA1, TA2, TA3, TA4, TA5, TA6, TA7, TA8, TA9, TA10, ID FROM TA WHERE (ID = 1" & _
            "0)"
        Me.TRD10.Connection = Me.OleDbConnection1
        '
        'ResultsRD
        '
        Me.ResultsRD.CommandText = "SELECT DesignCTH, TTLFatigue, TTLErosion, CDTUnits, TrafCat, ID FROM Results WHER" & _
            "E (ID = 1)"
        Me.ResultsRD.Connection = Me.OleDbConnection1
        '
        'TR1010
        '
        Me.TR1010.BackColor = System.Drawing.Color.White
        Me.TR1010.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR1010.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR1010.Location = New System.Drawing.Point(803, 639)
        Me.TR1010.Multiline = True
        Me.TR1010.Name = "TR1010"
        Me.TR1010.ReadOnly = True
        Me.TR1010.Size = New System.Drawing.Size(100, 18)
        Me.TR1010.TabIndex = 823
        Me.TR1010.Text = ""
        Me.TR1010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR910
        '
        Me.TR910.BackColor = System.Drawing.Color.White
        Me.TR910.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR910.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR910.Location = New System.Drawing.Point(803, 622)
        Me.TR910.Multiline = True
        Me.TR910.Name = "TR910"
        Me.TR910.ReadOnly = True
        Me.TR910.Size = New System.Drawing.Size(100, 18)
        Me.TR910.TabIndex = 822
        Me.TR910.Text = ""
        Me.TR910.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR810
        '
        Me.TR810.BackColor = System.Drawing.Color.White
        Me.TR810.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR810.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR810.Location = New System.Drawing.Point(803, 605)
        Me.TR810.Multiline = True
        Me.TR810.Name = "TR810"
        Me.TR810.ReadOnly = True
        Me.TR810.Size = New System.Drawing.Size(100, 18)
        Me.TR810.TabIndex = 821
        Me.TR810.Text = ""
        Me.TR810.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR710
        '
        Me.TR710.BackColor = System.Drawing.Color.White
        Me.TR710.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR710.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR710.Location = New System.Drawing.Point(803, 588)
        Me.TR710.Multiline = True
        Me.TR710.Name = "TR710"
        Me.TR710.ReadOnly = True
        Me.TR710.Size = New System.Drawing.Size(100, 18)
        Me.TR710.TabIndex = 820
        Me.TR710.Text = ""
        Me.TR710.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR610
        '
        Me.TR610.BackColor = System.Drawing.Color.White
        Me.TR610.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR610.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR610.Location = New System.Drawing.Point(803, 571)
        Me.TR610.Multiline = True
        Me.TR610.Name = "TR610"
        Me.TR610.ReadOnly = True
        Me.TR610.Size = New System.Drawing.Size(100, 18)
        Me.TR610.TabIndex = 819
        Me.TR610.Text = ""
        Me.TR610.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR510
        '
        Me.TR510.BackColor = System.Drawing.Color.White
        Me.TR510.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR510.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR510.Location = New System.Drawing.Point(803, 554)
        Me.TR510.Multiline = True
        Me.TR510.Name = "TR510"
        Me.TR510.ReadOnly = True
        Me.TR510.Size = New System.Drawing.Size(100, 18)
        Me.TR510.TabIndex = 818
        Me.TR510.Text = ""
        Me.TR510.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR410
        '
        Me.TR410.BackColor = System.Drawing.Color.White
        Me.TR410.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR410.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR410.Location = New System.Drawing.Point(803, 537)
        Me.TR410.Multiline = True
        Me.TR410.Name = "TR410"
        Me.TR410.ReadOnly = True
        Me.TR410.Size = New System.Drawing.Size(100, 18)
        Me.TR410.TabIndex = 817
        Me.TR410.Text = ""
        Me.TR410.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR310
        '
        Me.TR310.BackColor = System.Drawing.Color.White
        Me.TR310.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR310.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR310.Location = New System.Drawing.Point(803, 520)
        Me.TR310.Multiline = True
        Me.TR310.Name = "TR310"
        Me.TR310.ReadOnly = True
        Me.TR310.Size = New System.Drawing.Size(100, 18)
        Me.TR310.TabIndex = 816
        Me.TR310.Text = ""
        Me.TR310.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR210
        '
        Me.TR210.BackColor = System.Drawing.Color.White
        Me.TR210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR210.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR210.Location = New System.Drawing.Point(803, 503)
        Me.TR210.Multiline = True
        Me.TR210.Name = "TR210"
        Me.TR210.ReadOnly = True
        Me.TR210.Size = New System.Drawing.Size(100, 18)
        Me.TR210.TabIndex = 815
        Me.TR210.Text = ""
        Me.TR210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR110
        '
        Me.TR110.BackColor = System.Drawing.Color.White
        Me.TR110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR110.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR110.Location = New System.Drawing.Point(803, 486)
        Me.TR110.Multiline = True
        Me.TR110.Name = "TR110"
        Me.TR110.ReadOnly = True
        Me.TR110.Size = New System.Drawing.Size(100, 18)
        Me.TR110.TabIndex = 814
        Me.TR110.Text = ""
        Me.TR110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR109
        '
        Me.TR109.BackColor = System.Drawing.Color.White
        Me.TR109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR109.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR109.Location = New System.Drawing.Point(704, 639)
        Me.TR109.Multiline = True
        Me.TR109.Name = "TR109"
        Me.TR109.ReadOnly = True
        Me.TR109.Size = New System.Drawing.Size(100, 18)
        Me.TR109.TabIndex = 813
        Me.TR109.Text = ""
        Me.TR109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR99
        '
        Me.TR99.BackColor = System.Drawing.Color.White
        Me.TR99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR99.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR99.Location = New System.Drawing.Point(704, 622)
        Me.TR99.Multiline = True
        Me.TR99.Name = "TR99"
        Me.TR99.ReadOnly = True
        Me.TR99.Size = New System.Drawing.Size(100, 18)
        Me.TR99.TabIndex = 812
        Me.TR99.Text = ""
        Me.TR99.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR108
        '
        Me.TR108.BackColor = System.Drawing.Color.White
        Me.TR108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR108.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR108.Location = New System.Drawing.Point(605, 639)
        Me.TR108.Multiline = True
        Me.TR108.Name = "TR108"
        Me.TR108.ReadOnly = True
        Me.TR108.Size = New System.Drawing.Size(100, 18)
        Me.TR108.TabIndex = 811
        Me.TR108.Text = ""
        Me.TR108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR98
        '
        Me.TR98.BackColor = System.Drawing.Color.White
        Me.TR98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR98.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR98.Location = New System.Drawing.Point(605, 622)
        Me.TR98.Multiline = True
        Me.TR98.Name = "TR98"
        Me.TR98.ReadOnly = True
        Me.TR98.Size = New System.Drawing.Size(100, 18)
        Me.TR98.TabIndex = 810
        Me.TR98.Text = ""
        Me.TR98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR89
        '
        Me.TR89.BackColor = System.Drawing.Color.White
        Me.TR89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR89.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR89.Location = New System.Drawing.Point(704, 605)
        Me.TR89.Multiline = True
        Me.TR89.Name = "TR89"
        Me.TR89.ReadOnly = True
        Me.TR89.Size = New System.Drawing.Size(100, 18)
        Me.TR89.TabIndex = 809
        Me.TR89.Text = ""
        Me.TR89.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR79
        '
        Me.TR79.BackColor = System.Drawing.Color.White
        Me.TR79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR79.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR79.Location = New System.Drawing.Point(704, 588)
        Me.TR79.Multiline = True
        Me.TR79.Name = "TR79"
        Me.TR79.ReadOnly = True
        Me.TR79.Size = New System.Drawing.Size(100, 18)
        Me.TR79.TabIndex = 808
        Me.TR79.Text = ""
        Me.TR79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR88
        '
        Me.TR88.BackColor = System.Drawing.Color.White
        Me.TR88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR88.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR88.Location = New System.Drawing.Point(605, 605)
        Me.TR88.Multiline = True
        Me.TR88.Name = "TR88"
        Me.TR88.ReadOnly = True
        Me.TR88.Size = New System.Drawing.Size(100, 18)
        Me.TR88.TabIndex = 807
        Me.TR88.Text = ""
        Me.TR88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR78
        '
        Me.TR78.BackColor = System.Drawing.Color.White
        Me.TR78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR78.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR78.Location = New System.Drawing.Point(605, 588)
        Me.TR78.Multiline = True
        Me.TR78.Name = "TR78"
        Me.TR78.ReadOnly = True
        Me.TR78.Size = New System.Drawing.Size(100, 18)
        Me.TR78.TabIndex = 806
        Me.TR78.Text = ""
        Me.TR78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR69
        '
        Me.TR69.BackColor = System.Drawing.Color.White
        Me.TR69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR69.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR69.Location = New System.Drawing.Point(704, 571)
        Me.TR69.Multiline = True
        Me.TR69.Name = "TR69"
        Me.TR69.ReadOnly = True
        Me.TR69.Size = New System.Drawing.Size(100, 18)
        Me.TR69.TabIndex = 805
        Me.TR69.Text = ""
        Me.TR69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR59
        '
        Me.TR59.BackColor = System.Drawing.Color.White
        Me.TR59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR59.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR59.Location = New System.Drawing.Point(704, 554)
        Me.TR59.Multiline = True
        Me.TR59.Name = "TR59"
        Me.TR59.ReadOnly = True
        Me.TR59.Size = New System.Drawing.Size(100, 18)
        Me.TR59.TabIndex = 804
        Me.TR59.Text = ""
        Me.TR59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR68
        '
        Me.TR68.BackColor = System.Drawing.Color.White
        Me.TR68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR68.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR68.Location = New System.Drawing.Point(605, 571)
        Me.TR68.Multiline = True
        Me.TR68.Name = "TR68"
        Me.TR68.ReadOnly = True
        Me.TR68.Size = New System.Drawing.Size(100, 18)
        Me.TR68.TabIndex = 803
        Me.TR68.Text = ""
        Me.TR68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR58
        '
        Me.TR58.BackColor = System.Drawing.Color.White
        Me.TR58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR58.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR58.Location = New System.Drawing.Point(605, 554)
        Me.TR58.Multiline = True
        Me.TR58.Name = "TR58"
        Me.TR58.ReadOnly = True
        Me.TR58.Size = New System.Drawing.Size(100, 18)
        Me.TR58.TabIndex = 802
        Me.TR58.Text = ""
        Me.TR58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR49
        '
        Me.TR49.BackColor = System.Drawing.Color.White
        Me.TR49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR49.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR49.Location = New System.Drawing.Point(704, 537)
        Me.TR49.Multiline = True
        Me.TR49.Name = "TR49"
        Me.TR49.ReadOnly = True
        Me.TR49.Size = New System.Drawing.Size(100, 18)
        Me.TR49.TabIndex = 801
        Me.TR49.Text = ""
        Me.TR49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR39
        '
        Me.TR39.BackColor = System.Drawing.Color.White
        Me.TR39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR39.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR39.Location = New System.Drawing.Point(704, 520)
        Me.TR39.Multiline = True
        Me.TR39.Name = "TR39"
        Me.TR39.ReadOnly = True
        Me.TR39.Size = New System.Drawing.Size(100, 18)
        Me.TR39.TabIndex = 800
        Me.TR39.Text = ""
        Me.TR39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR48
        '
        Me.TR48.BackColor = System.Drawing.Color.White
        Me.TR48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR48.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR48.Location = New System.Drawing.Point(605, 537)
        Me.TR48.Multiline = True
        Me.TR48.Name = "TR48"
        Me.TR48.ReadOnly = True
        Me.TR48.Size = New System.Drawing.Size(100, 18)
        Me.TR48.TabIndex = 799
        Me.TR48.Text = ""
        Me.TR48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR38
        '
        Me.TR38.BackColor = System.Drawing.Color.White
        Me.TR38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR38.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR38.Location = New System.Drawing.Point(605, 520)
        Me.TR38.Multiline = True
        Me.TR38.Name = "TR38"
        Me.TR38.ReadOnly = True
        Me.TR38.Size = New System.Drawing.Size(100, 18)
        Me.TR38.TabIndex = 798
        Me.TR38.Text = ""
        Me.TR38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR29
        '
        Me.TR29.BackColor = System.Drawing.Color.White
        Me.TR29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR29.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR29.Location = New System.Drawing.Point(704, 503)
        Me.TR29.Multiline = True
        Me.TR29.Name = "TR29"
        Me.TR29.ReadOnly = True
        Me.TR29.Size = New System.Drawing.Size(100, 18)
        Me.TR29.TabIndex = 797
        Me.TR29.Text = ""
        Me.TR29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR19
        '
        Me.TR19.BackColor = System.Drawing.Color.White
        Me.TR19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR19.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR19.Location = New System.Drawing.Point(704, 486)
        Me.TR19.Multiline = True
        Me.TR19.Name = "TR19"
        Me.TR19.ReadOnly = True
        Me.TR19.Size = New System.Drawing.Size(100, 18)
        Me.TR19.TabIndex = 796
        Me.TR19.Text = ""
        Me.TR19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR28
        '
        Me.TR28.BackColor = System.Drawing.Color.White
        Me.TR28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR28.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR28.Location = New System.Drawing.Point(605, 503)
        Me.TR28.Multiline = True
        Me.TR28.Name = "TR28"
        Me.TR28.ReadOnly = True
        Me.TR28.Size = New System.Drawing.Size(100, 18)
        Me.TR28.TabIndex = 795
        Me.TR28.Text = ""
        Me.TR28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR18
        '
        Me.TR18.BackColor = System.Drawing.Color.White
        Me.TR18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR18.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR18.Location = New System.Drawing.Point(605, 486)
        Me.TR18.Multiline = True
        Me.TR18.Name = "TR18"
        Me.TR18.ReadOnly = True
        Me.TR18.Size = New System.Drawing.Size(100, 18)
        Me.TR18.TabIndex = 794
        Me.TR18.Text = ""
        Me.TR18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR107
        '
        Me.TR107.BackColor = System.Drawing.Color.White
        Me.TR107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR107.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR107.Location = New System.Drawing.Point(506, 639)
        Me.TR107.Multiline = True
        Me.TR107.Name = "TR107"
        Me.TR107.ReadOnly = True
        Me.TR107.Size = New System.Drawing.Size(100, 18)
        Me.TR107.TabIndex = 793
        Me.TR107.Text = ""
        Me.TR107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR97
        '
        Me.TR97.BackColor = System.Drawing.Color.White
        Me.TR97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR97.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR97.Location = New System.Drawing.Point(506, 622)
        Me.TR97.Multiline = True
        Me.TR97.Name = "TR97"
        Me.TR97.ReadOnly = True
        Me.TR97.Size = New System.Drawing.Size(100, 18)
        Me.TR97.TabIndex = 792
        Me.TR97.Text = ""
        Me.TR97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR106
        '
        Me.TR106.BackColor = System.Drawing.Color.White
        Me.TR106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR106.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR106.Location = New System.Drawing.Point(407, 639)
        Me.TR106.Multiline = True
        Me.TR106.Name = "TR106"
        Me.TR106.ReadOnly = True
        Me.TR106.Size = New System.Drawing.Size(100, 18)
        Me.TR106.TabIndex = 791
        Me.TR106.Text = ""
        Me.TR106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR96
        '
        Me.TR96.BackColor = System.Drawing.Color.White
        Me.TR96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR96.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR96.Location = New System.Drawing.Point(407, 622)
        Me.TR96.Multiline = True
        Me.TR96.Name = "TR96"
        Me.TR96.ReadOnly = True
        Me.TR96.Size = New System.Drawing.Size(100, 18)
        Me.TR96.TabIndex = 790
        Me.TR96.Text = ""
        Me.TR96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR87
        '
        Me.TR87.BackColor = System.Drawing.Color.White
        Me.TR87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR87.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR87.Location = New System.Drawing.Point(506, 605)
        Me.TR87.Multiline = True
        Me.TR87.Name = "TR87"
        Me.TR87.ReadOnly = True
        Me.TR87.Size = New System.Drawing.Size(100, 18)
        Me.TR87.TabIndex = 789
        Me.TR87.Text = ""
        Me.TR87.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR77
        '
        Me.TR77.BackColor = System.Drawing.Color.White
        Me.TR77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR77.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR77.Location = New System.Drawing.Point(506, 588)
        Me.TR77.Multiline = True
        Me.TR77.Name = "TR77"
        Me.TR77.ReadOnly = True
        Me.TR77.Size = New System.Drawing.Size(100, 18)
        Me.TR77.TabIndex = 788
        Me.TR77.Text = ""
        Me.TR77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR86
        '
        Me.TR86.BackColor = System.Drawing.Color.White
        Me.TR86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR86.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR86.Location = New System.Drawing.Point(407, 605)
        Me.TR86.Multiline = True
        Me.TR86.Name = "TR86"
        Me.TR86.ReadOnly = True
        Me.TR86.Size = New System.Drawing.Size(100, 18)
        Me.TR86.TabIndex = 787
        Me.TR86.Text = ""
        Me.TR86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR76
        '
        Me.TR76.BackColor = System.Drawing.Color.White
        Me.TR76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR76.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR76.Location = New System.Drawing.Point(407, 588)
        Me.TR76.Multiline = True
        Me.TR76.Name = "TR76"
        Me.TR76.ReadOnly = True
        Me.TR76.Size = New System.Drawing.Size(100, 18)
        Me.TR76.TabIndex = 786
        Me.TR76.Text = ""
        Me.TR76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR67
        '
        Me.TR67.BackColor = System.Drawing.Color.White
        Me.TR67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR67.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR67.Location = New System.Drawing.Point(506, 571)
        Me.TR67.Multiline = True
        Me.TR67.Name = "TR67"
        Me.TR67.ReadOnly = True
        Me.TR67.Size = New System.Drawing.Size(100, 18)
        Me.TR67.TabIndex = 785
        Me.TR67.Text = ""
        Me.TR67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR57
        '
        Me.TR57.BackColor = System.Drawing.Color.White
        Me.TR57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR57.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR57.Location = New System.Drawing.Point(506, 554)
        Me.TR57.Multiline = True
        Me.TR57.Name = "TR57"
        Me.TR57.ReadOnly = True
        Me.TR57.Size = New System.Drawing.Size(100, 18)
        Me.TR57.TabIndex = 784
        Me.TR57.Text = ""
        Me.TR57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR66
        '
        Me.TR66.BackColor = System.Drawing.Color.White
        Me.TR66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR66.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR66.Location = New System.Drawing.Point(407, 571)
        Me.TR66.Multiline = True
        Me.TR66.Name = "TR66"
        Me.TR66.ReadOnly = True
        Me.TR66.Size = New System.Drawing.Size(100, 18)
        Me.TR66.TabIndex = 783
        Me.TR66.Text = ""
        Me.TR66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR56
        '
        Me.TR56.BackColor = System.Drawing.Color.White
        Me.TR56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR56.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR56.Location = New System.Drawing.Point(407, 554)
        Me.TR56.Multiline = True
        Me.TR56.Name = "TR56"
        Me.TR56.ReadOnly = True
        Me.TR56.Size = New System.Drawing.Size(100, 18)
        Me.TR56.TabIndex = 782
        Me.TR56.Text = ""
        Me.TR56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR47
        '
        Me.TR47.BackColor = System.Drawing.Color.White
        Me.TR47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR47.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR47.Location = New System.Drawing.Point(506, 537)
        Me.TR47.Multiline = True
        Me.TR47.Name = "TR47"
        Me.TR47.ReadOnly = True
        Me.TR47.Size = New System.Drawing.Size(100, 18)
        Me.TR47.TabIndex = 781
        Me.TR47.Text = ""
        Me.TR47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR37
        '
        Me.TR37.BackColor = System.Drawing.Color.White
        Me.TR37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR37.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR37.Location = New System.Drawing.Point(506, 520)
        Me.TR37.Multiline = True
        Me.TR37.Name = "TR37"
        Me.TR37.ReadOnly = True
        Me.TR37.Size = New System.Drawing.Size(100, 18)
        Me.TR37.TabIndex = 780
        Me.TR37.Text = ""
        Me.TR37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR46
        '
        Me.TR46.BackColor = System.Drawing.Color.White
        Me.TR46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR46.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR46.Location = New System.Drawing.Point(407, 537)
        Me.TR46.Multiline = True
        Me.TR46.Name = "TR46"
        Me.TR46.ReadOnly = True
        Me.TR46.Size = New System.Drawing.Size(100, 18)
        Me.TR46.TabIndex = 779
        Me.TR46.Text = ""
        Me.TR46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR36
        '
        Me.TR36.BackColor = System.Drawing.Color.White
        Me.TR36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR36.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR36.Location = New System.Drawing.Point(407, 520)
        Me.TR36.Multiline = True
        Me.TR36.Name = "TR36"
        Me.TR36.ReadOnly = True
        Me.TR36.Size = New System.Drawing.Size(100, 18)
        Me.TR36.TabIndex = 778
        Me.TR36.Text = ""
        Me.TR36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR27
        '
        Me.TR27.BackColor = System.Drawing.Color.White
        Me.TR27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR27.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR27.Location = New System.Drawing.Point(506, 503)
        Me.TR27.Multiline = True
        Me.TR27.Name = "TR27"
        Me.TR27.ReadOnly = True
        Me.TR27.Size = New System.Drawing.Size(100, 18)
        Me.TR27.TabIndex = 777
        Me.TR27.Text = ""
        Me.TR27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR17
        '
        Me.TR17.BackColor = System.Drawing.Color.White
        Me.TR17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR17.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR17.Location = New System.Drawing.Point(506, 486)
        Me.TR17.Multiline = True
        Me.TR17.Name = "TR17"
        Me.TR17.ReadOnly = True
        Me.TR17.Size = New System.Drawing.Size(100, 18)
        Me.TR17.TabIndex = 776
        Me.TR17.Text = ""
        Me.TR17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR26
        '
        Me.TR26.BackColor = System.Drawing.Color.White
        Me.TR26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR26.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR26.Location = New System.Drawing.Point(407, 503)
        Me.TR26.Multiline = True
        Me.TR26.Name = "TR26"
        Me.TR26.ReadOnly = True
        Me.TR26.Size = New System.Drawing.Size(100, 18)
        Me.TR26.TabIndex = 775
        Me.TR26.Text = ""
        Me.TR26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR16
        '
        Me.TR16.BackColor = System.Drawing.Color.White
        Me.TR16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR16.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR16.Location = New System.Drawing.Point(407, 486)
        Me.TR16.Multiline = True
        Me.TR16.Name = "TR16"
        Me.TR16.ReadOnly = True
        Me.TR16.Size = New System.Drawing.Size(100, 18)
        Me.TR16.TabIndex = 774
        Me.TR16.Text = ""
        Me.TR16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR105
        '
        Me.TR105.BackColor = System.Drawing.Color.White
        Me.TR105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR105.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR105.Location = New System.Drawing.Point(308, 639)
        Me.TR105.Multiline = True
        Me.TR105.Name = "TR105"
        Me.TR105.ReadOnly = True
        Me.TR105.Size = New System.Drawing.Size(100, 18)
        Me.TR105.TabIndex = 773
        Me.TR105.Text = ""
        Me.TR105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR95
        '
        Me.TR95.BackColor = System.Drawing.Color.White
        Me.TR95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR95.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR95.Location = New System.Drawing.Point(308, 622)
        Me.TR95.Multiline = True
        Me.TR95.Name = "TR95"
        Me.TR95.ReadOnly = True
        Me.TR95.Size = New System.Drawing.Size(100, 18)
        Me.TR95.TabIndex = 772
        Me.TR95.Text = ""
        Me.TR95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR104
        '
        Me.TR104.BackColor = System.Drawing.Color.White
        Me.TR104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR104.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR104.Location = New System.Drawing.Point(209, 639)
        Me.TR104.Multiline = True
        Me.TR104.Name = "TR104"
        Me.TR104.ReadOnly = True
        Me.TR104.Size = New System.Drawing.Size(100, 18)
        Me.TR104.TabIndex = 771
        Me.TR104.Text = ""
        Me.TR104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR94
        '
        Me.TR94.BackColor = System.Drawing.Color.White
        Me.TR94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR94.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR94.Location = New System.Drawing.Point(209, 622)
        Me.TR94.Multiline = True
        Me.TR94.Name = "TR94"
        Me.TR94.ReadOnly = True
        Me.TR94.Size = New System.Drawing.Size(100, 18)
        Me.TR94.TabIndex = 770
        Me.TR94.Text = ""
        Me.TR94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR85
        '
        Me.TR85.BackColor = System.Drawing.Color.White
        Me.TR85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR85.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR85.Location = New System.Drawing.Point(308, 605)
        Me.TR85.Multiline = True
        Me.TR85.Name = "TR85"
        Me.TR85.ReadOnly = True
        Me.TR85.Size = New System.Drawing.Size(100, 18)
        Me.TR85.TabIndex = 769
        Me.TR85.Text = ""
        Me.TR85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR75
        '
        Me.TR75.BackColor = System.Drawing.Color.White
        Me.TR75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR75.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR75.Location = New System.Drawing.Point(308, 588)
        Me.TR75.Multiline = True
        Me.TR75.Name = "TR75"
        Me.TR75.ReadOnly = True
        Me.TR75.Size = New System.Drawing.Size(100, 18)
        Me.TR75.TabIndex = 768
        Me.TR75.Text = ""
        Me.TR75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR84
        '
        Me.TR84.BackColor = System.Drawing.Color.White
        Me.TR84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR84.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR84.Location = New System.Drawing.Point(209, 605)
        Me.TR84.Multiline = True
        Me.TR84.Name = "TR84"
        Me.TR84.ReadOnly = True
        Me.TR84.Size = New System.Drawing.Size(100, 18)
        Me.TR84.TabIndex = 767
        Me.TR84.Text = ""
        Me.TR84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR74
        '
        Me.TR74.BackColor = System.Drawing.Color.White
        Me.TR74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR74.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR74.Location = New System.Drawing.Point(209, 588)
        Me.TR74.Multiline = True
        Me.TR74.Name = "TR74"
        Me.TR74.ReadOnly = True
        Me.TR74.Size = New System.Drawing.Size(100, 18)
        Me.TR74.TabIndex = 766
        Me.TR74.Text = ""
        Me.TR74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR65
        '
        Me.TR65.BackColor = System.Drawing.Color.White
        Me.TR65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR65.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TR65.Location = New System.Drawing.Point(308, 571)
        Me.TR65.Multiline = True
        Me.TR65.Name = "TR65"
        Me.TR65.ReadOnly = True
        Me.TR65.Size = New System.Drawing.Size(100, 18)
        Me.TR65.TabIndex = 765
        Me.TR65.Text = ""
        Me.TR65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TR55
        '
        Me.TR55.BackColor = System.Drawing.Color.White
        Me.TR55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TR55.Cursor = System.Windows.Forms.Cursors.Arrow

    End Sub

End Class
