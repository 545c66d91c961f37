Partial Public Class FrmFatigueErosionCalc2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        '
        'TA47
        '
        Me.TA47.Text = ""
        Me.TA47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA37
        '
        Me.TA37.BackColor = System.Drawing.Color.White
        Me.TA37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA37.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA37.Location = New System.Drawing.Point(506, 327)
        Me.TA37.Multiline = True
        Me.TA37.Name = "TA37"
        Me.TA37.ReadOnly = True
        Me.TA37.Size = New System.Drawing.Size(100, 18)
        Me.TA37.TabIndex = 686
        Me.TA37.Text = ""
        Me.TA37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA46
        '
        Me.TA46.BackColor = System.Drawing.Color.White
        Me.TA46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA46.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA46.Location = New System.Drawing.Point(407, 344)
        Me.TA46.Multiline = True
        Me.TA46.Name = "TA46"
        Me.TA46.ReadOnly = True
        Me.TA46.Size = New System.Drawing.Size(100, 18)
        Me.TA46.TabIndex = 685
        Me.TA46.Text = ""
        Me.TA46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA36
        '
        Me.TA36.BackColor = System.Drawing.Color.White
        Me.TA36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA36.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA36.Location = New System.Drawing.Point(407, 327)
        Me.TA36.Multiline = True
        Me.TA36.Name = "TA36"
        Me.TA36.ReadOnly = True
        Me.TA36.Size = New System.Drawing.Size(100, 18)
        Me.TA36.TabIndex = 684
        Me.TA36.Text = ""
        Me.TA36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA27
        '
        Me.TA27.BackColor = System.Drawing.Color.White
        Me.TA27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA27.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA27.Location = New System.Drawing.Point(506, 310)
        Me.TA27.Multiline = True
        Me.TA27.Name = "TA27"
        Me.TA27.ReadOnly = True
        Me.TA27.Size = New System.Drawing.Size(100, 18)
        Me.TA27.TabIndex = 683
        Me.TA27.Text = ""
        Me.TA27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA17
        '
        Me.TA17.BackColor = System.Drawing.Color.White
        Me.TA17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA17.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA17.Location = New System.Drawing.Point(506, 293)
        Me.TA17.Multiline = True
        Me.TA17.Name = "TA17"
        Me.TA17.ReadOnly = True
        Me.TA17.Size = New System.Drawing.Size(100, 18)
        Me.TA17.TabIndex = 682
        Me.TA17.Text = ""
        Me.TA17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA26
        '
        Me.TA26.BackColor = System.Drawing.Color.White
        Me.TA26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA26.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA26.Location = New System.Drawing.Point(407, 310)
        Me.TA26.Multiline = True
        Me.TA26.Name = "TA26"
        Me.TA26.ReadOnly = True
        Me.TA26.Size = New System.Drawing.Size(100, 18)
        Me.TA26.TabIndex = 681
        Me.TA26.Text = ""
        Me.TA26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA16
        '
        Me.TA16.BackColor = System.Drawing.Color.White
        Me.TA16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA16.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA16.Location = New System.Drawing.Point(407, 293)
        Me.TA16.Multiline = True
        Me.TA16.Name = "TA16"
        Me.TA16.ReadOnly = True
        Me.TA16.Size = New System.Drawing.Size(100, 18)
        Me.TA16.TabIndex = 680
        Me.TA16.Text = ""
        Me.TA16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA105
        '
        Me.TA105.BackColor = System.Drawing.Color.White
        Me.TA105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA105.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA105.Location = New System.Drawing.Point(308, 446)
        Me.TA105.Multiline = True
        Me.TA105.Name = "TA105"
        Me.TA105.ReadOnly = True
        Me.TA105.Size = New System.Drawing.Size(100, 18)
        Me.TA105.TabIndex = 679
        Me.TA105.Text = ""
        Me.TA105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA95
        '
        Me.TA95.BackColor = System.Drawing.Color.White
        Me.TA95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA95.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA95.Location = New System.Drawing.Point(308, 429)
        Me.TA95.Multiline = True
        Me.TA95.Name = "TA95"
        Me.TA95.ReadOnly = True
        Me.TA95.Size = New System.Drawing.Size(100, 18)
        Me.TA95.TabIndex = 678
        Me.TA95.Text = ""
        Me.TA95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA104
        '
        Me.TA104.BackColor = System.Drawing.Color.White
        Me.TA104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA104.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA104.Location = New System.Drawing.Point(209, 446)
        Me.TA104.Multiline = True
        Me.TA104.Name = "TA104"
        Me.TA104.ReadOnly = True
        Me.TA104.Size = New System.Drawing.Size(100, 18)
        Me.TA104.TabIndex = 677
        Me.TA104.Text = ""
        Me.TA104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA94
        '
        Me.TA94.BackColor = System.Drawing.Color.White
        Me.TA94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA94.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA94.Location = New System.Drawing.Point(209, 429)
        Me.TA94.Multiline = True
        Me.TA94.Name = "TA94"
        Me.TA94.ReadOnly = True
        Me.TA94.Size = New System.Drawing.Size(100, 18)
        Me.TA94.TabIndex = 676
        Me.TA94.Text = ""
        Me.TA94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA85
        '
        Me.TA85.BackColor = System.Drawing.Color.White
        Me.TA85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA85.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA85.Location = New System.Drawing.Point(308, 412)
        Me.TA85.Multiline = True
        Me.TA85.Name = "TA85"
        Me.TA85.ReadOnly = True
        Me.TA85.Size = New System.Drawing.Size(100, 18)
        Me.TA85.TabIndex = 675
        Me.TA85.Text = ""
        Me.TA85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA75
        '
        Me.TA75.BackColor = System.Drawing.Color.White
        Me.TA75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA75.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA75.Location = New System.Drawing.Point(308, 395)
        Me.TA75.Multiline = True
        Me.TA75.Name = "TA75"
        Me.TA75.ReadOnly = True
        Me.TA75.Size = New System.Drawing.Size(100, 18)
        Me.TA75.TabIndex = 674
        Me.TA75.Text = ""
        Me.TA75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA84
        '
        Me.TA84.BackColor = System.Drawing.Color.White
        Me.TA84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA84.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA84.Location = New System.Drawing.Point(209, 412)
        Me.TA84.Multiline = True
        Me.TA84.Name = "TA84"
        Me.TA84.ReadOnly = True
        Me.TA84.Size = New System.Drawing.Size(100, 18)
        Me.TA84.TabIndex = 673
        Me.TA84.Text = ""
        Me.TA84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA74
        '
        Me.TA74.BackColor = System.Drawing.Color.White
        Me.TA74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA74.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA74.Location = New System.Drawing.Point(209, 395)
        Me.TA74.Multiline = True
        Me.TA74.Name = "TA74"
        Me.TA74.ReadOnly = True
        Me.TA74.Size = New System.Drawing.Size(100, 18)
        Me.TA74.TabIndex = 672
        Me.TA74.Text = ""
        Me.TA74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA65
        '
        Me.TA65.BackColor = System.Drawing.Color.White
        Me.TA65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA65.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA65.Location = New System.Drawing.Point(308, 378)
        Me.TA65.Multiline = True
        Me.TA65.Name = "TA65"
        Me.TA65.ReadOnly = True
        Me.TA65.Size = New System.Drawing.Size(100, 18)
        Me.TA65.TabIndex = 671
        Me.TA65.Text = ""
        Me.TA65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA55
        '
        Me.TA55.BackColor = System.Drawing.Color.White
        Me.TA55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA55.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA55.Location = New System.Drawing.Point(308, 361)
        Me.TA55.Multiline = True
        Me.TA55.Name = "TA55"
        Me.TA55.ReadOnly = True
        Me.TA55.Size = New System.Drawing.Size(100, 18)
        Me.TA55.TabIndex = 670
        Me.TA55.Text = ""
        Me.TA55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA64
        '
        Me.TA64.BackColor = System.Drawing.Color.White
        Me.TA64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA64.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA64.Location = New System.Drawing.Point(209, 378)
        Me.TA64.Multiline = True
        Me.TA64.Name = "TA64"
        Me.TA64.ReadOnly = True
        Me.TA64.Size = New System.Drawing.Size(100, 18)
        Me.TA64.TabIndex = 669
        Me.TA64.Text = ""
        Me.TA64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA54
        '
        Me.TA54.BackColor = System.Drawing.Color.White
        Me.TA54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA54.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA54.Location = New System.Drawing.Point(209, 361)
        Me.TA54.Multiline = True
        Me.TA54.Name = "TA54"
        Me.TA54.ReadOnly = True
        Me.TA54.Size = New System.Drawing.Size(100, 18)
        Me.TA54.TabIndex = 668
        Me.TA54.Text = ""
        Me.TA54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA45
        '
        Me.TA45.BackColor = System.Drawing.Color.White
        Me.TA45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA45.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA45.Location = New System.Drawing.Point(308, 344)
        Me.TA45.Multiline = True
        Me.TA45.Name = "TA45"
        Me.TA45.ReadOnly = True
        Me.TA45.Size = New System.Drawing.Size(100, 18)
        Me.TA45.TabIndex = 667
        Me.TA45.Text = ""
        Me.TA45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA35
        '
        Me.TA35.BackColor = System.Drawing.Color.White
        Me.TA35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA35.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA35.Location = New System.Drawing.Point(308, 327)
        Me.TA35.Multiline = True
        Me.TA35.Name = "TA35"
        Me.TA35.ReadOnly = True
        Me.TA35.Size = New System.Drawing.Size(100, 18)
        Me.TA35.TabIndex = 666
        Me.TA35.Text = ""
        Me.TA35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA44
        '
        Me.TA44.BackColor = System.Drawing.Color.White
        Me.TA44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA44.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA44.Location = New System.Drawing.Point(209, 344)
        Me.TA44.Multiline = True
        Me.TA44.Name = "TA44"
        Me.TA44.ReadOnly = True
        Me.TA44.Size = New System.Drawing.Size(100, 18)
        Me.TA44.TabIndex = 665
        Me.TA44.Text = ""
        Me.TA44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA34
        '
        Me.TA34.BackColor = System.Drawing.Color.White
        Me.TA34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA34.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA34.Location = New System.Drawing.Point(209, 327)
        Me.TA34.Multiline = True
        Me.TA34.Name = "TA34"
        Me.TA34.ReadOnly = True
        Me.TA34.Size = New System.Drawing.Size(100, 18)
        Me.TA34.TabIndex = 664
        Me.TA34.Text = ""
        Me.TA34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA25
        '
        Me.TA25.BackColor = System.Drawing.Color.White
        Me.TA25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA25.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA25.Location = New System.Drawing.Point(308, 310)
        Me.TA25.Multiline = True
        Me.TA25.Name = "TA25"
        Me.TA25.ReadOnly = True
        Me.TA25.Size = New System.Drawing.Size(100, 18)
        Me.TA25.TabIndex = 663
        Me.TA25.Text = ""
        Me.TA25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA15
        '
        Me.TA15.BackColor = System.Drawing.Color.White
        Me.TA15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA15.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA15.Location = New System.Drawing.Point(308, 293)
        Me.TA15.Multiline = True
        Me.TA15.Name = "TA15"
        Me.TA15.ReadOnly = True
        Me.TA15.Size = New System.Drawing.Size(100, 18)
        Me.TA15.TabIndex = 662
        Me.TA15.Text = ""
        Me.TA15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA24
        '
        Me.TA24.BackColor = System.Drawing.Color.White
        Me.TA24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA24.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA24.Location = New System.Drawing.Point(209, 310)
        Me.TA24.Multiline = True
        Me.TA24.Name = "TA24"
        Me.TA24.ReadOnly = True
        Me.TA24.Size = New System.Drawing.Size(100, 18)
        Me.TA24.TabIndex = 661
        Me.TA24.Text = ""
        Me.TA24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA14
        '
        Me.TA14.BackColor = System.Drawing.Color.White
        Me.TA14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA14.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA14.Location = New System.Drawing.Point(209, 293)
        Me.TA14.Multiline = True
        Me.TA14.Name = "TA14"
        Me.TA14.ReadOnly = True
        Me.TA14.Size = New System.Drawing.Size(100, 18)
        Me.TA14.TabIndex = 660
        Me.TA14.Text = ""
        Me.TA14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA103
        '
        Me.TA103.BackColor = System.Drawing.Color.White
        Me.TA103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA103.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA103.Location = New System.Drawing.Point(110, 446)
        Me.TA103.Multiline = True
        Me.TA103.Name = "TA103"
        Me.TA103.ReadOnly = True
        Me.TA103.Size = New System.Drawing.Size(100, 18)
        Me.TA103.TabIndex = 659
        Me.TA103.Text = ""
        Me.TA103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA93
        '
        Me.TA93.BackColor = System.Drawing.Color.White
        Me.TA93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA93.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA93.Location = New System.Drawing.Point(110, 429)
        Me.TA93.Multiline = True
        Me.TA93.Name = "TA93"
        Me.TA93.ReadOnly = True
        Me.TA93.Size = New System.Drawing.Size(100, 18)
        Me.TA93.TabIndex = 658
        Me.TA93.Text = ""
        Me.TA93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA83
        '
        Me.TA83.BackColor = System.Drawing.Color.White
        Me.TA83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA83.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA83.Location = New System.Drawing.Point(110, 412)
        Me.TA83.Multiline = True
        Me.TA83.Name = "TA83"
        Me.TA83.ReadOnly = True
        Me.TA83.Size = New System.Drawing.Size(100, 18)
        Me.TA83.TabIndex = 655
        Me.TA83.Text = ""
        Me.TA83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA73
        '
        Me.TA73.BackColor = System.Drawing.Color.White
        Me.TA73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA73.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA73.Location = New System.Drawing.Point(110, 395)
        Me.TA73.Multiline = True
        Me.TA73.Name = "TA73"
        Me.TA73.ReadOnly = True
        Me.TA73.Size = New System.Drawing.Size(100, 18)
        Me.TA73.TabIndex = 654
        Me.TA73.Text = ""
        Me.TA73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA63
        '
        Me.TA63.BackColor = System.Drawing.Color.White
        Me.TA63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA63.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA63.Location = New System.Drawing.Point(110, 378)
        Me.TA63.Multiline = True
        Me.TA63.Name = "TA63"
        Me.TA63.ReadOnly = True
        Me.TA63.Size = New System.Drawing.Size(100, 18)
        Me.TA63.TabIndex = 651
        Me.TA63.Text = ""
        Me.TA63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA53
        '
        Me.TA53.BackColor = System.Drawing.Color.White
        Me.TA53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA53.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA53.Location = New System.Drawing.Point(110, 361)
        Me.TA53.Multiline = True
        Me.TA53.Name = "TA53"
        Me.TA53.ReadOnly = True
        Me.TA53.Size = New System.Drawing.Size(100, 18)
        Me.TA53.TabIndex = 650
        Me.TA53.Text = ""
        Me.TA53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA43
        '
        Me.TA43.BackColor = System.Drawing.Color.White
        Me.TA43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA43.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA43.Location = New System.Drawing.Point(110, 344)
        Me.TA43.Multiline = True
        Me.TA43.Name = "TA43"
        Me.TA43.ReadOnly = True
        Me.TA43.Size = New System.Drawing.Size(100, 18)
        Me.TA43.TabIndex = 647
        Me.TA43.Text = ""
        Me.TA43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA33
        '
        Me.TA33.BackColor = System.Drawing.Color.White
        Me.TA33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA33.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA33.Location = New System.Drawing.Point(110, 327)
        Me.TA33.Multiline = True
        Me.TA33.Name = "TA33"
        Me.TA33.ReadOnly = True
        Me.TA33.Size = New System.Drawing.Size(100, 18)
        Me.TA33.TabIndex = 646
        Me.TA33.Text = ""
        Me.TA33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA23
        '
        Me.TA23.BackColor = System.Drawing.Color.White
        Me.TA23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA23.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA23.Location = New System.Drawing.Point(110, 310)
        Me.TA23.Multiline = True
        Me.TA23.Name = "TA23"
        Me.TA23.ReadOnly = True
        Me.TA23.Size = New System.Drawing.Size(100, 18)
        Me.TA23.TabIndex = 643
        Me.TA23.Text = ""
        Me.TA23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA13
        '
        Me.TA13.BackColor = System.Drawing.Color.White
        Me.TA13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA13.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA13.Location = New System.Drawing.Point(110, 293)
        Me.TA13.Multiline = True
        Me.TA13.Name = "TA13"
        Me.TA13.ReadOnly = True
        Me.TA13.Size = New System.Drawing.Size(100, 18)
        Me.TA13.TabIndex = 642
        Me.TA13.Text = ""
        Me.TA13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA101
        '
        Me.TA101.BackColor = System.Drawing.Color.White
        Me.TA101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA101.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA101.Location = New System.Drawing.Point(11, 446)
        Me.TA101.Multiline = True
        Me.TA101.Name = "TA101"
        Me.TA101.ReadOnly = True
        Me.TA101.Size = New System.Drawing.Size(100, 18)
        Me.TA101.TabIndex = 639
        Me.TA101.Text = ""
        Me.TA101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA91
        '
        Me.TA91.BackColor = System.Drawing.Color.White
        Me.TA91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA91.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA91.Location = New System.Drawing.Point(11, 429)
        Me.TA91.Multiline = True
        Me.TA91.Name = "TA91"
        Me.TA91.ReadOnly = True
        Me.TA91.Size = New System.Drawing.Size(100, 18)
        Me.TA91.TabIndex = 638
        Me.TA91.Text = ""
        Me.TA91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA81
        '
        Me.TA81.BackColor = System.Drawing.Color.White
        Me.TA81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA81.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA81.Location = New System.Drawing.Point(11, 412)
        Me.TA81.Multiline = True
        Me.TA81.Name = "TA81"
        Me.TA81.ReadOnly = True
        Me.TA81.Size = New System.Drawing.Size(100, 18)
        Me.TA81.TabIndex = 637
        Me.TA81.Text = ""
        Me.TA81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA71
        '
        Me.TA71.BackColor = System.Drawing.Color.White
        Me.TA71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA71.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA71.Location = New System.Drawing.Point(11, 395)
        Me.TA71.Multiline = True
        Me.TA71.Name = "TA71"
        Me.TA71.ReadOnly = True
        Me.TA71.Size = New System.Drawing.Size(100, 18)
        Me.TA71.TabIndex = 636
        Me.TA71.Text = ""
        Me.TA71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA61
        '
        Me.TA61.BackColor = System.Drawing.Color.White
        Me.TA61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA61.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA61.Location = New System.Drawing.Point(11, 378)
        Me.TA61.Multiline = True
        Me.TA61.Name = "TA61"
        Me.TA61.ReadOnly = True
        Me.TA61.Size = New System.Drawing.Size(100, 18)
        Me.TA61.TabIndex = 635
        Me.TA61.Text = ""
        Me.TA61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA51
        '
        Me.TA51.BackColor = System.Drawing.Color.White
        Me.TA51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA51.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA51.Location = New System.Drawing.Point(11, 361)
        Me.TA51.Multiline = True
        Me.TA51.Name = "TA51"
        Me.TA51.ReadOnly = True
        Me.TA51.Size = New System.Drawing.Size(100, 18)
        Me.TA51.TabIndex = 634
        Me.TA51.Text = ""
        Me.TA51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA41
        '
        Me.TA41.BackColor = System.Drawing.Color.White
        Me.TA41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA41.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA41.Location = New System.Drawing.Point(11, 344)
        Me.TA41.Multiline = True
        Me.TA41.Name = "TA41"
        Me.TA41.ReadOnly = True
        Me.TA41.Size = New System.Drawing.Size(100, 18)
        Me.TA41.TabIndex = 633
        Me.TA41.Text = ""
        Me.TA41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA31
        '
        Me.TA31.BackColor = System.Drawing.Color.White
        Me.TA31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA31.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA31.Location = New System.Drawing.Point(11, 327)
        Me.TA31.Multiline = True
        Me.TA31.Name = "TA31"
        Me.TA31.ReadOnly = True
        Me.TA31.Size = New System.Drawing.Size(100, 18)
        Me.TA31.TabIndex = 632
        Me.TA31.Text = ""
        Me.TA31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA21
        '
        Me.TA21.BackColor = System.Drawing.Color.White
        Me.TA21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA21.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA21.Location = New System.Drawing.Point(11, 310)
        Me.TA21.Multiline = True
        Me.TA21.Name = "TA21"
        Me.TA21.ReadOnly = True
        Me.TA21.Size = New System.Drawing.Size(100, 18)
        Me.TA21.TabIndex = 631
        Me.TA21.Text = ""
        Me.TA21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA11
        '
        Me.TA11.BackColor = System.Drawing.Color.White
        Me.TA11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA11.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA11.Location = New System.Drawing.Point(11, 293)
        Me.TA11.Multiline = True
        Me.TA11.Name = "TA11"
        Me.TA11.ReadOnly = True
        Me.TA11.Size = New System.Drawing.Size(100, 18)
        Me.TA11.TabIndex = 630
        Me.TA11.Text = ""
        Me.TA11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtttlerosion
        '
        Me.txtttlerosion.BackColor = System.Drawing.Color.White
        Me.txtttlerosion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtttlerosion.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtttlerosion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtttlerosion.Location = New System.Drawing.Point(803, 657)
        Me.txtttlerosion.Multiline = True
        Me.txtttlerosion.Name = "txtttlerosion"
        Me.txtttlerosion.ReadOnly = True
        Me.txtttlerosion.Size = New System.Drawing.Size(100, 29)
        Me.txtttlerosion.TabIndex = 629
        Me.txtttlerosion.Text = ""
        Me.txtttlerosion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtttlfatigue
        '
        Me.txtttlfatigue.BackColor = System.Drawing.Color.White
        Me.txtttlfatigue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtttlfatigue.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtttlfatigue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtttlfatigue.Location = New System.Drawing.Point(506, 657)
        Me.txtttlfatigue.Multiline = True
        Me.txtttlfatigue.Name = "txtttlfatigue"
        Me.txtttlfatigue.ReadOnly = True
        Me.txtttlfatigue.Size = New System.Drawing.Size(100, 29)
        Me.txtttlfatigue.TabIndex = 628
        Me.txtttlfatigue.Text = ""
        Me.txtttlfatigue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.LightGray
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(605, 657)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(199, 29)
        Me.Label51.TabIndex = 627
        Me.Label51.Text = "Total Erosion Used:"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.LightGray
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(11, 657)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(496, 29)
        Me.Label50.TabIndex = 626
        Me.Label50.Text = "Total Fatigue Used:"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.LightGray
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(11, 270)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(892, 24)
        Me.Label47.TabIndex = 625
        Me.Label47.Text = "Tandem Axles"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Label46.Location = New System.Drawing.Point(605, 15)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(298, 24)
        Me.Label46.TabIndex = 624
        Me.Label46.Text = "Erosion Analysis"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.DarkTurquoise
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Label45.Location = New System.Drawing.Point(308, 15)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(298, 24)
        Me.Label45.TabIndex = 623
        Me.Label45.Text = "Fatigue Analysis"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label43.Location = New System.Drawing.Point(803, 38)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(100, 40)
        Me.Label43.TabIndex = 622
        Me.Label43.Text = "Erosion Consumed"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label44.Location = New System.Drawing.Point(407, 38)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(100, 40)
        Me.Label44.TabIndex = 621
        Me.Label44.Text = "Allowable Repetitions"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label39.Location = New System.Drawing.Point(605, 38)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(100, 40)
        Me.Label39.TabIndex = 620
        Me.Label39.Text = "Power"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label40.Location = New System.Drawing.Point(506, 38)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(100, 40)
        Me.Label40.TabIndex = 619
        Me.Label40.Text = "Fatigue Consumed"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label41.Location = New System.Drawing.Point(704, 38)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(100, 40)
        Me.Label41.TabIndex = 618
        Me.Label41.Text = "Allowable Repetitions"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label42.Location = New System.Drawing.Point(308, 38)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(100, 40)
        Me.Label42.TabIndex = 617
        Me.Label42.Text = "Stress Ratio"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
