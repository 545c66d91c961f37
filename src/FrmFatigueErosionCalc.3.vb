Imports VB = Microsoft.VisualBasic
Imports System.IO
Imports System.Data.OleDb
Imports System.Math
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class FrmFatigueErosionCalc
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        '
        'SA95
        '
        Me.SA95.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA95.Location = New System.Drawing.Point(308, 236)
        Me.SA95.Multiline = True
        Me.SA95.Name = "SA95"
        Me.SA95.ReadOnly = True
        Me.SA95.Size = New System.Drawing.Size(100, 18)
        Me.SA95.TabIndex = 566
        Me.SA95.Text = ""
        Me.SA95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA86
        '
        Me.SA86.BackColor = System.Drawing.Color.White
        Me.SA86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA86.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA86.Location = New System.Drawing.Point(407, 219)
        Me.SA86.Multiline = True
        Me.SA86.Name = "SA86"
        Me.SA86.ReadOnly = True
        Me.SA86.Size = New System.Drawing.Size(100, 18)
        Me.SA86.TabIndex = 565
        Me.SA86.Text = ""
        Me.SA86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA76
        '
        Me.SA76.BackColor = System.Drawing.Color.White
        Me.SA76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA76.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA76.Location = New System.Drawing.Point(407, 202)
        Me.SA76.Multiline = True
        Me.SA76.Name = "SA76"
        Me.SA76.ReadOnly = True
        Me.SA76.Size = New System.Drawing.Size(100, 18)
        Me.SA76.TabIndex = 564
        Me.SA76.Text = ""
        Me.SA76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA85
        '
        Me.SA85.BackColor = System.Drawing.Color.White
        Me.SA85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA85.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA85.Location = New System.Drawing.Point(308, 219)
        Me.SA85.Multiline = True
        Me.SA85.Name = "SA85"
        Me.SA85.ReadOnly = True
        Me.SA85.Size = New System.Drawing.Size(100, 18)
        Me.SA85.TabIndex = 563
        Me.SA85.Text = ""
        Me.SA85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA75
        '
        Me.SA75.BackColor = System.Drawing.Color.White
        Me.SA75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA75.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA75.Location = New System.Drawing.Point(308, 202)
        Me.SA75.Multiline = True
        Me.SA75.Name = "SA75"
        Me.SA75.ReadOnly = True
        Me.SA75.Size = New System.Drawing.Size(100, 18)
        Me.SA75.TabIndex = 562
        Me.SA75.Text = ""
        Me.SA75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA66
        '
        Me.SA66.BackColor = System.Drawing.Color.White
        Me.SA66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA66.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA66.Location = New System.Drawing.Point(407, 185)
        Me.SA66.Multiline = True
        Me.SA66.Name = "SA66"
        Me.SA66.ReadOnly = True
        Me.SA66.Size = New System.Drawing.Size(100, 18)
        Me.SA66.TabIndex = 561
        Me.SA66.Text = ""
        Me.SA66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA56
        '
        Me.SA56.BackColor = System.Drawing.Color.White
        Me.SA56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA56.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA56.Location = New System.Drawing.Point(407, 168)
        Me.SA56.Multiline = True
        Me.SA56.Name = "SA56"
        Me.SA56.ReadOnly = True
        Me.SA56.Size = New System.Drawing.Size(100, 18)
        Me.SA56.TabIndex = 560
        Me.SA56.Text = ""
        Me.SA56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA65
        '
        Me.SA65.BackColor = System.Drawing.Color.White
        Me.SA65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA65.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA65.Location = New System.Drawing.Point(308, 185)
        Me.SA65.Multiline = True
        Me.SA65.Name = "SA65"
        Me.SA65.ReadOnly = True
        Me.SA65.Size = New System.Drawing.Size(100, 18)
        Me.SA65.TabIndex = 559
        Me.SA65.Text = ""
        Me.SA65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA55
        '
        Me.SA55.BackColor = System.Drawing.Color.White
        Me.SA55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA55.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA55.Location = New System.Drawing.Point(308, 168)
        Me.SA55.Multiline = True
        Me.SA55.Name = "SA55"
        Me.SA55.ReadOnly = True
        Me.SA55.Size = New System.Drawing.Size(100, 18)
        Me.SA55.TabIndex = 558
        Me.SA55.Text = ""
        Me.SA55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA46
        '
        Me.SA46.BackColor = System.Drawing.Color.White
        Me.SA46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA46.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA46.Location = New System.Drawing.Point(407, 151)
        Me.SA46.Multiline = True
        Me.SA46.Name = "SA46"
        Me.SA46.ReadOnly = True
        Me.SA46.Size = New System.Drawing.Size(100, 18)
        Me.SA46.TabIndex = 557
        Me.SA46.Text = ""
        Me.SA46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA36
        '
        Me.SA36.BackColor = System.Drawing.Color.White
        Me.SA36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA36.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA36.Location = New System.Drawing.Point(407, 134)
        Me.SA36.Multiline = True
        Me.SA36.Name = "SA36"
        Me.SA36.ReadOnly = True
        Me.SA36.Size = New System.Drawing.Size(100, 18)
        Me.SA36.TabIndex = 556
        Me.SA36.Text = ""
        Me.SA36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA45
        '
        Me.SA45.BackColor = System.Drawing.Color.White
        Me.SA45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA45.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA45.Location = New System.Drawing.Point(308, 151)
        Me.SA45.Multiline = True
        Me.SA45.Name = "SA45"
        Me.SA45.ReadOnly = True
        Me.SA45.Size = New System.Drawing.Size(100, 18)
        Me.SA45.TabIndex = 555
        Me.SA45.Text = ""
        Me.SA45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA35
        '
        Me.SA35.BackColor = System.Drawing.Color.White
        Me.SA35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA35.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA35.Location = New System.Drawing.Point(308, 134)
        Me.SA35.Multiline = True
        Me.SA35.Name = "SA35"
        Me.SA35.ReadOnly = True
        Me.SA35.Size = New System.Drawing.Size(100, 18)
        Me.SA35.TabIndex = 554
        Me.SA35.Text = ""
        Me.SA35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA26
        '
        Me.SA26.BackColor = System.Drawing.Color.White
        Me.SA26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA26.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA26.Location = New System.Drawing.Point(407, 117)
        Me.SA26.Multiline = True
        Me.SA26.Name = "SA26"
        Me.SA26.ReadOnly = True
        Me.SA26.Size = New System.Drawing.Size(100, 18)
        Me.SA26.TabIndex = 553
        Me.SA26.Text = ""
        Me.SA26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA16
        '
        Me.SA16.BackColor = System.Drawing.Color.White
        Me.SA16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA16.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA16.Location = New System.Drawing.Point(407, 100)
        Me.SA16.Multiline = True
        Me.SA16.Name = "SA16"
        Me.SA16.ReadOnly = True
        Me.SA16.Size = New System.Drawing.Size(100, 18)
        Me.SA16.TabIndex = 552
        Me.SA16.Text = ""
        Me.SA16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA25
        '
        Me.SA25.BackColor = System.Drawing.Color.White
        Me.SA25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA25.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA25.Location = New System.Drawing.Point(308, 117)
        Me.SA25.Multiline = True
        Me.SA25.Name = "SA25"
        Me.SA25.ReadOnly = True
        Me.SA25.Size = New System.Drawing.Size(100, 18)
        Me.SA25.TabIndex = 551
        Me.SA25.Text = ""
        Me.SA25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA15
        '
        Me.SA15.BackColor = System.Drawing.Color.White
        Me.SA15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA15.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA15.Location = New System.Drawing.Point(308, 100)
        Me.SA15.Multiline = True
        Me.SA15.Name = "SA15"
        Me.SA15.ReadOnly = True
        Me.SA15.Size = New System.Drawing.Size(100, 18)
        Me.SA15.TabIndex = 550
        Me.SA15.Text = ""
        Me.SA15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA104
        '
        Me.SA104.BackColor = System.Drawing.Color.White
        Me.SA104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA104.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA104.Location = New System.Drawing.Point(209, 253)
        Me.SA104.Multiline = True
        Me.SA104.Name = "SA104"
        Me.SA104.ReadOnly = True
        Me.SA104.Size = New System.Drawing.Size(100, 18)
        Me.SA104.TabIndex = 549
        Me.SA104.Text = ""
        Me.SA104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA94
        '
        Me.SA94.BackColor = System.Drawing.Color.White
        Me.SA94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA94.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA94.Location = New System.Drawing.Point(209, 236)
        Me.SA94.Multiline = True
        Me.SA94.Name = "SA94"
        Me.SA94.ReadOnly = True
        Me.SA94.Size = New System.Drawing.Size(100, 18)
        Me.SA94.TabIndex = 548
        Me.SA94.Text = ""
        Me.SA94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA103
        '
        Me.SA103.BackColor = System.Drawing.Color.White
        Me.SA103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA103.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA103.Location = New System.Drawing.Point(110, 253)
        Me.SA103.Multiline = True
        Me.SA103.Name = "SA103"
        Me.SA103.ReadOnly = True
        Me.SA103.Size = New System.Drawing.Size(100, 18)
        Me.SA103.TabIndex = 547
        Me.SA103.Text = ""
        Me.SA103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA93
        '
        Me.SA93.BackColor = System.Drawing.Color.White
        Me.SA93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA93.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA93.Location = New System.Drawing.Point(110, 236)
        Me.SA93.Multiline = True
        Me.SA93.Name = "SA93"
        Me.SA93.ReadOnly = True
        Me.SA93.Size = New System.Drawing.Size(100, 18)
        Me.SA93.TabIndex = 546
        Me.SA93.Text = ""
        Me.SA93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA84
        '
        Me.SA84.BackColor = System.Drawing.Color.White
        Me.SA84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA84.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA84.Location = New System.Drawing.Point(209, 219)
        Me.SA84.Multiline = True
        Me.SA84.Name = "SA84"
        Me.SA84.ReadOnly = True
        Me.SA84.Size = New System.Drawing.Size(100, 18)
        Me.SA84.TabIndex = 545
        Me.SA84.Text = ""
        Me.SA84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA74
        '
        Me.SA74.BackColor = System.Drawing.Color.White
        Me.SA74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA74.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA74.Location = New System.Drawing.Point(209, 202)
        Me.SA74.Multiline = True
        Me.SA74.Name = "SA74"
        Me.SA74.ReadOnly = True
        Me.SA74.Size = New System.Drawing.Size(100, 18)
        Me.SA74.TabIndex = 544
        Me.SA74.Text = ""
        Me.SA74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA83
        '
        Me.SA83.BackColor = System.Drawing.Color.White
        Me.SA83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA83.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA83.Location = New System.Drawing.Point(110, 219)
        Me.SA83.Multiline = True
        Me.SA83.Name = "SA83"
        Me.SA83.ReadOnly = True
        Me.SA83.Size = New System.Drawing.Size(100, 18)
        Me.SA83.TabIndex = 543
        Me.SA83.Text = ""
        Me.SA83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA73
        '
        Me.SA73.BackColor = System.Drawing.Color.White
        Me.SA73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA73.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA73.Location = New System.Drawing.Point(110, 202)
        Me.SA73.Multiline = True
        Me.SA73.Name = "SA73"
        Me.SA73.ReadOnly = True
        Me.SA73.Size = New System.Drawing.Size(100, 18)
        Me.SA73.TabIndex = 542
        Me.SA73.Text = ""
        Me.SA73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA64
        '
        Me.SA64.BackColor = System.Drawing.Color.White
        Me.SA64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA64.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA64.Location = New System.Drawing.Point(209, 185)
        Me.SA64.Multiline = True
        Me.SA64.Name = "SA64"
        Me.SA64.ReadOnly = True
        Me.SA64.Size = New System.Drawing.Size(100, 18)
        Me.SA64.TabIndex = 541
        Me.SA64.Text = ""
        Me.SA64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA54
        '
        Me.SA54.BackColor = System.Drawing.Color.White
        Me.SA54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA54.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA54.Location = New System.Drawing.Point(209, 168)
        Me.SA54.Multiline = True
        Me.SA54.Name = "SA54"
        Me.SA54.ReadOnly = True
        Me.SA54.Size = New System.Drawing.Size(100, 18)
        Me.SA54.TabIndex = 540
        Me.SA54.Text = ""
        Me.SA54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA63
        '
        Me.SA63.BackColor = System.Drawing.Color.White
        Me.SA63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA63.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA63.Location = New System.Drawing.Point(110, 185)
        Me.SA63.Multiline = True
        Me.SA63.Name = "SA63"
        Me.SA63.ReadOnly = True
        Me.SA63.Size = New System.Drawing.Size(100, 18)
        Me.SA63.TabIndex = 539
        Me.SA63.Text = ""
        Me.SA63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA53
        '
        Me.SA53.BackColor = System.Drawing.Color.White
        Me.SA53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA53.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA53.Location = New System.Drawing.Point(110, 168)
        Me.SA53.Multiline = True
        Me.SA53.Name = "SA53"
        Me.SA53.ReadOnly = True
        Me.SA53.Size = New System.Drawing.Size(100, 18)
        Me.SA53.TabIndex = 538
        Me.SA53.Text = ""
        Me.SA53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA44
        '
        Me.SA44.BackColor = System.Drawing.Color.White
        Me.SA44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA44.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA44.Location = New System.Drawing.Point(209, 151)
        Me.SA44.Multiline = True
        Me.SA44.Name = "SA44"
        Me.SA44.ReadOnly = True
        Me.SA44.Size = New System.Drawing.Size(100, 18)
        Me.SA44.TabIndex = 537
        Me.SA44.Text = ""
        Me.SA44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA34
        '
        Me.SA34.BackColor = System.Drawing.Color.White
        Me.SA34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA34.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA34.Location = New System.Drawing.Point(209, 134)
        Me.SA34.Multiline = True
        Me.SA34.Name = "SA34"
        Me.SA34.ReadOnly = True
        Me.SA34.Size = New System.Drawing.Size(100, 18)
        Me.SA34.TabIndex = 536
        Me.SA34.Text = ""
        Me.SA34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA43
        '
        Me.SA43.BackColor = System.Drawing.Color.White
        Me.SA43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA43.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA43.Location = New System.Drawing.Point(110, 151)
        Me.SA43.Multiline = True
        Me.SA43.Name = "SA43"
        Me.SA43.ReadOnly = True
        Me.SA43.Size = New System.Drawing.Size(100, 18)
        Me.SA43.TabIndex = 535
        Me.SA43.Text = ""
        Me.SA43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA33
        '
        Me.SA33.BackColor = System.Drawing.Color.White
        Me.SA33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA33.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA33.Location = New System.Drawing.Point(110, 134)
        Me.SA33.Multiline = True
        Me.SA33.Name = "SA33"
        Me.SA33.ReadOnly = True
        Me.SA33.Size = New System.Drawing.Size(100, 18)
        Me.SA33.TabIndex = 534
        Me.SA33.Text = ""
        Me.SA33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA24
        '
        Me.SA24.BackColor = System.Drawing.Color.White
        Me.SA24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA24.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA24.Location = New System.Drawing.Point(209, 117)
        Me.SA24.Multiline = True
        Me.SA24.Name = "SA24"
        Me.SA24.ReadOnly = True
        Me.SA24.Size = New System.Drawing.Size(100, 18)
        Me.SA24.TabIndex = 533
        Me.SA24.Text = ""
        Me.SA24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA14
        '
        Me.SA14.BackColor = System.Drawing.Color.White
        Me.SA14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA14.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA14.Location = New System.Drawing.Point(209, 100)
        Me.SA14.Multiline = True
        Me.SA14.Name = "SA14"
        Me.SA14.ReadOnly = True
        Me.SA14.Size = New System.Drawing.Size(100, 18)
        Me.SA14.TabIndex = 532
        Me.SA14.Text = ""
        Me.SA14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA23
        '
        Me.SA23.BackColor = System.Drawing.Color.White
        Me.SA23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA23.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA23.Location = New System.Drawing.Point(110, 117)
        Me.SA23.Multiline = True
        Me.SA23.Name = "SA23"
        Me.SA23.ReadOnly = True
        Me.SA23.Size = New System.Drawing.Size(100, 18)
        Me.SA23.TabIndex = 531
        Me.SA23.Text = ""
        Me.SA23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA13
        '
        Me.SA13.BackColor = System.Drawing.Color.White
        Me.SA13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA13.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA13.Location = New System.Drawing.Point(110, 100)
        Me.SA13.Multiline = True
        Me.SA13.Name = "SA13"
        Me.SA13.ReadOnly = True
        Me.SA13.Size = New System.Drawing.Size(100, 18)
        Me.SA13.TabIndex = 530
        Me.SA13.Text = ""
        Me.SA13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'SA101
        '
        Me.SA101.BackColor = System.Drawing.Color.White
        Me.SA101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA101.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA101.Location = New System.Drawing.Point(11, 253)
        Me.SA101.Multiline = True
        Me.SA101.Name = "SA101"
        Me.SA101.ReadOnly = True
        Me.SA101.Size = New System.Drawing.Size(100, 18)
        Me.SA101.TabIndex = 527
        Me.SA101.Text = ""
        Me.SA101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA91
        '
        Me.SA91.BackColor = System.Drawing.Color.White
        Me.SA91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA91.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA91.Location = New System.Drawing.Point(11, 236)
        Me.SA91.Multiline = True
        Me.SA91.Name = "SA91"
        Me.SA91.ReadOnly = True
        Me.SA91.Size = New System.Drawing.Size(100, 18)
        Me.SA91.TabIndex = 526
        Me.SA91.Text = ""
        Me.SA91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'SA81
        '
        Me.SA81.BackColor = System.Drawing.Color.White
        Me.SA81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA81.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA81.Location = New System.Drawing.Point(11, 219)
        Me.SA81.Multiline = True
        Me.SA81.Name = "SA81"
        Me.SA81.ReadOnly = True
        Me.SA81.Size = New System.Drawing.Size(100, 18)
        Me.SA81.TabIndex = 523
        Me.SA81.Text = ""
        Me.SA81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA71
        '
        Me.SA71.BackColor = System.Drawing.Color.White
        Me.SA71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA71.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA71.Location = New System.Drawing.Point(11, 202)
        Me.SA71.Multiline = True
        Me.SA71.Name = "SA71"
        Me.SA71.ReadOnly = True
        Me.SA71.Size = New System.Drawing.Size(100, 18)
        Me.SA71.TabIndex = 522
        Me.SA71.Text = ""
        Me.SA71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'SA61
        '
        Me.SA61.BackColor = System.Drawing.Color.White
        Me.SA61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA61.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA61.Location = New System.Drawing.Point(11, 185)
        Me.SA61.Multiline = True
        Me.SA61.Name = "SA61"
        Me.SA61.ReadOnly = True
        Me.SA61.Size = New System.Drawing.Size(100, 18)
        Me.SA61.TabIndex = 519
        Me.SA61.Text = ""
        Me.SA61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA51
        '
        Me.SA51.BackColor = System.Drawing.Color.White
        Me.SA51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA51.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA51.Location = New System.Drawing.Point(11, 168)
        Me.SA51.Multiline = True
        Me.SA51.Name = "SA51"
        Me.SA51.ReadOnly = True
        Me.SA51.Size = New System.Drawing.Size(100, 18)
        Me.SA51.TabIndex = 518
        Me.SA51.Text = ""
        Me.SA51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'SA32
        '
        Me.SA32.BackColor = System.Drawing.Color.White
        Me.SA32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA32.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA32.Enabled = False
        Me.SA32.Location = New System.Drawing.Point(942, 185)
        Me.SA32.Multiline = True
        Me.SA32.Name = "SA32"
        Me.SA32.ReadOnly = True
        Me.SA32.Size = New System.Drawing.Size(100, 18)
        Me.SA32.TabIndex = 516
        Me.SA32.Text = ""
        Me.SA32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SA32.Visible = False
        '
        'SA41
        '
        Me.SA41.BackColor = System.Drawing.Color.White
        Me.SA41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA41.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA41.Location = New System.Drawing.Point(11, 151)
        Me.SA41.Multiline = True
        Me.SA41.Name = "SA41"
        Me.SA41.ReadOnly = True
        Me.SA41.Size = New System.Drawing.Size(100, 18)
        Me.SA41.TabIndex = 515
        Me.SA41.Text = ""
        Me.SA41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA31
        '
        Me.SA31.BackColor = System.Drawing.Color.White
        Me.SA31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA31.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA31.Location = New System.Drawing.Point(11, 134)
        Me.SA31.Multiline = True
        Me.SA31.Name = "SA31"
        Me.SA31.ReadOnly = True
        Me.SA31.Size = New System.Drawing.Size(100, 18)
        Me.SA31.TabIndex = 514
        Me.SA31.Text = ""
        Me.SA31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA22
        '
        Me.SA22.BackColor = System.Drawing.Color.White
        Me.SA22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA22.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA22.Enabled = False
        Me.SA22.Location = New System.Drawing.Point(942, 161)
        Me.SA22.Multiline = True
        Me.SA22.Name = "SA22"
        Me.SA22.ReadOnly = True
        Me.SA22.Size = New System.Drawing.Size(100, 18)
        Me.SA22.TabIndex = 513
        Me.SA22.Text = ""
        Me.SA22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SA22.Visible = False
        '
        'SA12
        '
        Me.SA12.BackColor = System.Drawing.Color.White
        Me.SA12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA12.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA12.Enabled = False
        Me.SA12.Location = New System.Drawing.Point(942, 137)
        Me.SA12.Multiline = True
        Me.SA12.Name = "SA12"
        Me.SA12.ReadOnly = True
        Me.SA12.Size = New System.Drawing.Size(100, 18)
        Me.SA12.TabIndex = 512
        Me.SA12.Text = ""
        Me.SA12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SA12.Visible = False
        '
        'SA21
        '
        Me.SA21.BackColor = System.Drawing.Color.White
        Me.SA21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA21.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA21.Location = New System.Drawing.Point(11, 117)
        Me.SA21.Multiline = True
        Me.SA21.Name = "SA21"
        Me.SA21.ReadOnly = True
        Me.SA21.Size = New System.Drawing.Size(100, 18)
        Me.SA21.TabIndex = 511
        Me.SA21.Text = ""
        Me.SA21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SA11
        '
        Me.SA11.BackColor = System.Drawing.Color.White
        Me.SA11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA11.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SA11.Location = New System.Drawing.Point(11, 100)
        Me.SA11.Multiline = True
        Me.SA11.Name = "SA11"
        Me.SA11.ReadOnly = True
        Me.SA11.Size = New System.Drawing.Size(100, 18)
        Me.SA11.TabIndex = 510
        Me.SA11.Text = ""
        Me.SA11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCDTUnits
        '
        Me.txtCDTUnits.BackColor = System.Drawing.Color.White
        Me.txtCDTUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCDTUnits.Location = New System.Drawing.Point(1001, 60)
        Me.txtCDTUnits.Name = "txtCDTUnits"
        Me.txtCDTUnits.Size = New System.Drawing.Size(37, 18)
        Me.txtCDTUnits.TabIndex = 732
        Me.txtCDTUnits.Text = "mm"
        Me.txtCDTUnits.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.txtCDTUnits.Visible = False
        '
        'txtthickness
        '
        Me.txtthickness.BackColor = System.Drawing.Color.White
        Me.txtthickness.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtthickness.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtthickness.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtthickness.Location = New System.Drawing.Point(908, 56)
        Me.txtthickness.Multiline = True
        Me.txtthickness.Name = "txtthickness"
        Me.txtthickness.ReadOnly = True
        Me.txtthickness.Size = New System.Drawing.Size(133, 25)
        Me.txtthickness.TabIndex = 731
        Me.txtthickness.Text = ""
        Me.txtthickness.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtthickness.Visible = False
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(908, 17)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(133, 40)
        Me.Label48.TabIndex = 730
        Me.Label48.Text = "Concrete Design Thickness"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label48.Visible = False
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Jet OLEDB:Registry Path=;User ID=Admin;Jet OLEDB:Global Partial Bulk Ops=2;Jet O" & _
        "LEDB:System database=;Jet OLEDB:Global Bulk Transactions=1;Data Source=""C:\Progr" & _
        "am Files\RALVELIN\StreetPave\SPImages\StreetPave.mdb"";Provider=""Microsoft.Jet.OLEDB" & _
        ".4.0"";Jet OLEDB:Don't Copy Locale on Compact=False;Jet OLEDB:SFP=False;Jet OLEDB" & _
        ":Encrypt Database=False;Jet OLEDB:Create System Database=False;Jet OLEDB:Compact" & _
        " Without Replica Repair=False;Jet OLEDB:Database Locking Mode=1;Mode=Share Deny " & _
        "None;Extended Properties=;Jet OLEDB:Engine Type=5"
        '
        'SRD1
        '
        Me.SRD1.CommandText = "SELECT SA1, SA2, SA3, SA4, SA5, SA6, SA7, SA8, SA9, SA10, ID FROM SA WHERE (ID = 1" & _
        ")"
        Me.SRD1.Connection = Me.OleDbConnection1
        '
        'SRD2
        '
        Me.SRD2.CommandText = "SELECT SA1, SA2, SA3, SA4, SA5, SA6, SA7, SA8, SA9, SA10, ID FROM SA WHERE (ID = 2" & _
        ")"
        Me.SRD2.Connection = Me.OleDbConnection1
        '
        'SRD3
        '
        Me.SRD3.CommandText = "SELECT SA1, SA2, SA3, SA4, SA5, SA6, SA7, SA8, SA9, SA10, ID FROM SA WHERE (ID = 3" & _
        ")"

    End Sub

#End Region


End Class
