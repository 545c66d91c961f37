Partial Class FrmFatigueErosionCalc
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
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

    End Sub

End Class
