Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class FrmFatigueErosionCalc2
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        '
        'TR79
        '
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
    End Sub

#End Region

End Class
