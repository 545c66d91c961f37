Imports System.Data.OleDb
Partial Public Class FrmFatigueErosionCalc2
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.TA1010 = New System.Windows.Forms.TextBox
        Me.TA910 = New System.Windows.Forms.TextBox
        Me.TA810 = New System.Windows.Forms.TextBox
        Me.TA710 = New System.Windows.Forms.TextBox
        Me.TA610 = New System.Windows.Forms.TextBox
        Me.TA510 = New System.Windows.Forms.TextBox
        Me.TA410 = New System.Windows.Forms.TextBox
        Me.TA310 = New System.Windows.Forms.TextBox
        Me.TA210 = New System.Windows.Forms.TextBox
        Me.TA110 = New System.Windows.Forms.TextBox
        Me.TA109 = New System.Windows.Forms.TextBox
        Me.TA99 = New System.Windows.Forms.TextBox
        Me.TA108 = New System.Windows.Forms.TextBox
        Me.TA98 = New System.Windows.Forms.TextBox
        Me.TA89 = New System.Windows.Forms.TextBox
        Me.TA79 = New System.Windows.Forms.TextBox
        Me.TA88 = New System.Windows.Forms.TextBox
        Me.TA78 = New System.Windows.Forms.TextBox
        Me.TA69 = New System.Windows.Forms.TextBox
        Me.TA59 = New System.Windows.Forms.TextBox
        Me.TA68 = New System.Windows.Forms.TextBox
        Me.TA58 = New System.Windows.Forms.TextBox
        Me.TA49 = New System.Windows.Forms.TextBox
        Me.TA39 = New System.Windows.Forms.TextBox
        Me.TA48 = New System.Windows.Forms.TextBox
        Me.TA38 = New System.Windows.Forms.TextBox
        Me.TA29 = New System.Windows.Forms.TextBox
        Me.TA19 = New System.Windows.Forms.TextBox
        Me.TA28 = New System.Windows.Forms.TextBox
        Me.TA18 = New System.Windows.Forms.TextBox
        Me.TA107 = New System.Windows.Forms.TextBox
        Me.TA97 = New System.Windows.Forms.TextBox
        Me.TA106 = New System.Windows.Forms.TextBox
        Me.TA96 = New System.Windows.Forms.TextBox
        Me.TA87 = New System.Windows.Forms.TextBox
        Me.TA77 = New System.Windows.Forms.TextBox
        Me.TA86 = New System.Windows.Forms.TextBox
        Me.TA76 = New System.Windows.Forms.TextBox
        Me.TA67 = New System.Windows.Forms.TextBox
        Me.TA57 = New System.Windows.Forms.TextBox
        Me.TA66 = New System.Windows.Forms.TextBox
        Me.TA56 = New System.Windows.Forms.TextBox
        Me.TA47 = New System.Windows.Forms.TextBox
        Me.TA37 = New System.Windows.Forms.TextBox
        Me.TA46 = New System.Windows.Forms.TextBox
        Me.TA36 = New System.Windows.Forms.TextBox
        Me.TA27 = New System.Windows.Forms.TextBox
        Me.TA17 = New System.Windows.Forms.TextBox
        Me.TA26 = New System.Windows.Forms.TextBox
        Me.TA16 = New System.Windows.Forms.TextBox
        Me.TA105 = New System.Windows.Forms.TextBox
        Me.TA95 = New System.Windows.Forms.TextBox
        Me.TA104 = New System.Windows.Forms.TextBox
        Me.TA94 = New System.Windows.Forms.TextBox
        Me.TA85 = New System.Windows.Forms.TextBox
        Me.TA75 = New System.Windows.Forms.TextBox
        Me.TA84 = New System.Windows.Forms.TextBox
        Me.TA74 = New System.Windows.Forms.TextBox
        Me.TA65 = New System.Windows.Forms.TextBox
        Me.TA55 = New System.Windows.Forms.TextBox
        Me.TA64 = New System.Windows.Forms.TextBox
        Me.TA54 = New System.Windows.Forms.TextBox
        Me.TA45 = New System.Windows.Forms.TextBox
        Me.TA35 = New System.Windows.Forms.TextBox
        Me.TA44 = New System.Windows.Forms.TextBox
        Me.TA34 = New System.Windows.Forms.TextBox
        Me.TA25 = New System.Windows.Forms.TextBox
        Me.TA15 = New System.Windows.Forms.TextBox
        Me.TA24 = New System.Windows.Forms.TextBox
        Me.TA14 = New System.Windows.Forms.TextBox
        Me.TA103 = New System.Windows.Forms.TextBox
        Me.TA93 = New System.Windows.Forms.TextBox
        Me.TA83 = New System.Windows.Forms.TextBox
        Me.TA73 = New System.Windows.Forms.TextBox
        Me.TA63 = New System.Windows.Forms.TextBox
        Me.TA53 = New System.Windows.Forms.TextBox
        Me.TA43 = New System.Windows.Forms.TextBox
        Me.TA33 = New System.Windows.Forms.TextBox
        Me.TA23 = New System.Windows.Forms.TextBox
        Me.TA13 = New System.Windows.Forms.TextBox
        Me.TA101 = New System.Windows.Forms.TextBox
        Me.TA91 = New System.Windows.Forms.TextBox
        Me.TA81 = New System.Windows.Forms.TextBox
        Me.TA71 = New System.Windows.Forms.TextBox
        Me.TA61 = New System.Windows.Forms.TextBox
        Me.TA51 = New System.Windows.Forms.TextBox
        Me.TA41 = New System.Windows.Forms.TextBox
        Me.TA31 = New System.Windows.Forms.TextBox
        Me.TA21 = New System.Windows.Forms.TextBox
        Me.TA11 = New System.Windows.Forms.TextBox
        Me.txtttlerosion = New System.Windows.Forms.TextBox
        Me.txtttlfatigue = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.txtTrafCat2 = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.SA1010 = New System.Windows.Forms.TextBox
        Me.SA910 = New System.Windows.Forms.TextBox
        Me.SA109 = New System.Windows.Forms.TextBox
        Me.SA99 = New System.Windows.Forms.TextBox
        Me.SA810 = New System.Windows.Forms.TextBox
        Me.SA710 = New System.Windows.Forms.TextBox
        Me.SA89 = New System.Windows.Forms.TextBox
        Me.SA79 = New System.Windows.Forms.TextBox
        Me.SA610 = New System.Windows.Forms.TextBox
        Me.SA510 = New System.Windows.Forms.TextBox
        Me.SA69 = New System.Windows.Forms.TextBox
        Me.SA59 = New System.Windows.Forms.TextBox
        Me.SA410 = New System.Windows.Forms.TextBox
        Me.SA310 = New System.Windows.Forms.TextBox
        Me.SA49 = New System.Windows.Forms.TextBox
        Me.SA39 = New System.Windows.Forms.TextBox
        Me.SA210 = New System.Windows.Forms.TextBox
        Me.SA110 = New System.Windows.Forms.TextBox
        Me.SA29 = New System.Windows.Forms.TextBox
        Me.SA19 = New System.Windows.Forms.TextBox
        Me.SA108 = New System.Windows.Forms.TextBox
        Me.SA98 = New System.Windows.Forms.TextBox
        Me.SA107 = New System.Windows.Forms.TextBox
        Me.SA97 = New System.Windows.Forms.TextBox
        Me.SA88 = New System.Windows.Forms.TextBox
        Me.SA78 = New System.Windows.Forms.TextBox
        Me.SA87 = New System.Windows.Forms.TextBox
        Me.SA77 = New System.Windows.Forms.TextBox
        Me.SA68 = New System.Windows.Forms.TextBox
        Me.SA58 = New System.Windows.Forms.TextBox
        Me.SA67 = New System.Windows.Forms.TextBox
        Me.SA57 = New System.Windows.Forms.TextBox
        Me.SA48 = New System.Windows.Forms.TextBox
        Me.SA38 = New System.Windows.Forms.TextBox
        Me.SA47 = New System.Windows.Forms.TextBox
        Me.SA37 = New System.Windows.Forms.TextBox
        Me.SA28 = New System.Windows.Forms.TextBox
        Me.SA18 = New System.Windows.Forms.TextBox
        Me.SA27 = New System.Windows.Forms.TextBox
        Me.SA17 = New System.Windows.Forms.TextBox
        Me.SA106 = New System.Windows.Forms.TextBox
        Me.SA96 = New System.Windows.Forms.TextBox
        Me.SA105 = New System.Windows.Forms.TextBox
        Me.SA95 = New System.Windows.Forms.TextBox
        Me.SA86 = New System.Windows.Forms.TextBox
        Me.SA76 = New System.Windows.Forms.TextBox
        Me.SA85 = New System.Windows.Forms.TextBox
        Me.SA75 = New System.Windows.Forms.TextBox
        Me.SA66 = New System.Windows.Forms.TextBox
        Me.SA56 = New System.Windows.Forms.TextBox
        Me.SA65 = New System.Windows.Forms.TextBox
        Me.SA55 = New System.Windows.Forms.TextBox
        Me.SA46 = New System.Windows.Forms.TextBox
        Me.SA36 = New System.Windows.Forms.TextBox
        Me.SA45 = New System.Windows.Forms.TextBox
        Me.SA35 = New System.Windows.Forms.TextBox
        Me.SA26 = New System.Windows.Forms.TextBox
        Me.SA16 = New System.Windows.Forms.TextBox
        Me.SA25 = New System.Windows.Forms.TextBox
        Me.SA15 = New System.Windows.Forms.TextBox
        Me.SA104 = New System.Windows.Forms.TextBox
        Me.SA94 = New System.Windows.Forms.TextBox
        Me.SA103 = New System.Windows.Forms.TextBox
        Me.SA93 = New System.Windows.Forms.TextBox
        Me.SA84 = New System.Windows.Forms.TextBox
        Me.SA74 = New System.Windows.Forms.TextBox
        Me.SA83 = New System.Windows.Forms.TextBox
        Me.SA73 = New System.Windows.Forms.TextBox
        Me.SA64 = New System.Windows.Forms.TextBox
        Me.SA54 = New System.Windows.Forms.TextBox
        Me.SA63 = New System.Windows.Forms.TextBox
        Me.SA53 = New System.Windows.Forms.TextBox
        Me.SA44 = New System.Windows.Forms.TextBox
        Me.SA34 = New System.Windows.Forms.TextBox
        Me.SA43 = New System.Windows.Forms.TextBox
        Me.SA33 = New System.Windows.Forms.TextBox
        Me.SA24 = New System.Windows.Forms.TextBox
        Me.SA14 = New System.Windows.Forms.TextBox
        Me.SA23 = New System.Windows.Forms.TextBox
        Me.SA13 = New System.Windows.Forms.TextBox
        Me.SA101 = New System.Windows.Forms.TextBox
        Me.SA91 = New System.Windows.Forms.TextBox
        Me.SA81 = New System.Windows.Forms.TextBox
        Me.SA71 = New System.Windows.Forms.TextBox
        Me.SA61 = New System.Windows.Forms.TextBox
        Me.SA51 = New System.Windows.Forms.TextBox
        Me.SA32 = New System.Windows.Forms.TextBox
        Me.SA41 = New System.Windows.Forms.TextBox
        Me.SA31 = New System.Windows.Forms.TextBox
        Me.SA22 = New System.Windows.Forms.TextBox
        Me.SA12 = New System.Windows.Forms.TextBox
        Me.SA21 = New System.Windows.Forms.TextBox
        Me.SA11 = New System.Windows.Forms.TextBox
        Me.txtCDTUnits = New System.Windows.Forms.Label
        Me.txtthickness = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.SRD1 = New System.Data.OleDb.OleDbCommand
        Me.SRD2 = New System.Data.OleDb.OleDbCommand
        Me.SRD3 = New System.Data.OleDb.OleDbCommand
        Me.SRD4 = New System.Data.OleDb.OleDbCommand
        Me.SRD5 = New System.Data.OleDb.OleDbCommand
        Me.SRD6 = New System.Data.OleDb.OleDbCommand
        Me.SRD7 = New System.Data.OleDb.OleDbCommand
        Me.SRD8 = New System.Data.OleDb.OleDbCommand
        Me.SRD9 = New System.Data.OleDb.OleDbCommand
        Me.SRD10 = New System.Data.OleDb.OleDbCommand
        Me.TRD1 = New System.Data.OleDb.OleDbCommand
        Me.TRD2 = New System.Data.OleDb.OleDbCommand
        Me.TRD3 = New System.Data.OleDb.OleDbCommand
        Me.TRD4 = New System.Data.OleDb.OleDbCommand
        Me.TRD5 = New System.Data.OleDb.OleDbCommand
        Me.TRD6 = New System.Data.OleDb.OleDbCommand
        Me.TRD7 = New System.Data.OleDb.OleDbCommand
        Me.TRD8 = New System.Data.OleDb.OleDbCommand
        Me.TRD9 = New System.Data.OleDb.OleDbCommand
        Me.TRD10 = New System.Data.OleDb.OleDbCommand
        Me.ResultsRD = New System.Data.OleDb.OleDbCommand
        Me.TR1010 = New System.Windows.Forms.TextBox
        Me.TR910 = New System.Windows.Forms.TextBox
        Me.TR810 = New System.Windows.Forms.TextBox
        Me.TR710 = New System.Windows.Forms.TextBox
        Me.TR610 = New System.Windows.Forms.TextBox
        Me.TR510 = New System.Windows.Forms.TextBox
        Me.TR410 = New System.Windows.Forms.TextBox
        Me.TR310 = New System.Windows.Forms.TextBox
        Me.TR210 = New System.Windows.Forms.TextBox
        Me.TR110 = New System.Windows.Forms.TextBox
        Me.TR109 = New System.Windows.Forms.TextBox
        Me.TR99 = New System.Windows.Forms.TextBox
        Me.TR108 = New System.Windows.Forms.TextBox
        Me.TR98 = New System.Windows.Forms.TextBox
        Me.TR89 = New System.Windows.Forms.TextBox
        Me.TR79 = New System.Windows.Forms.TextBox
        Me.TR88 = New System.Windows.Forms.TextBox
        Me.TR78 = New System.Windows.Forms.TextBox
        Me.TR69 = New System.Windows.Forms.TextBox
        Me.TR59 = New System.Windows.Forms.TextBox
        Me.TR68 = New System.Windows.Forms.TextBox
        Me.TR58 = New System.Windows.Forms.TextBox
        Me.TR49 = New System.Windows.Forms.TextBox
        Me.TR39 = New System.Windows.Forms.TextBox
        Me.TR48 = New System.Windows.Forms.TextBox
        Me.TR38 = New System.Windows.Forms.TextBox
        Me.TR29 = New System.Windows.Forms.TextBox
        Me.TR19 = New System.Windows.Forms.TextBox
        Me.TR28 = New System.Windows.Forms.TextBox
        Me.TR18 = New System.Windows.Forms.TextBox
        Me.TR107 = New System.Windows.Forms.TextBox
        Me.TR97 = New System.Windows.Forms.TextBox
        Me.TR106 = New System.Windows.Forms.TextBox
        Me.TR96 = New System.Windows.Forms.TextBox
        Me.TR87 = New System.Windows.Forms.TextBox
        Me.TR77 = New System.Windows.Forms.TextBox
        Me.TR86 = New System.Windows.Forms.TextBox
        Me.TR76 = New System.Windows.Forms.TextBox
        Me.TR67 = New System.Windows.Forms.TextBox
        Me.TR57 = New System.Windows.Forms.TextBox
        Me.TR66 = New System.Windows.Forms.TextBox
        Me.TR56 = New System.Windows.Forms.TextBox
        Me.TR47 = New System.Windows.Forms.TextBox
        Me.TR37 = New System.Windows.Forms.TextBox
        Me.TR46 = New System.Windows.Forms.TextBox
        Me.TR36 = New System.Windows.Forms.TextBox
        Me.TR27 = New System.Windows.Forms.TextBox
        Me.TR17 = New System.Windows.Forms.TextBox
        Me.TR26 = New System.Windows.Forms.TextBox
        Me.TR16 = New System.Windows.Forms.TextBox
        Me.TR105 = New System.Windows.Forms.TextBox
        Me.TR95 = New System.Windows.Forms.TextBox
        Me.TR104 = New System.Windows.Forms.TextBox
        Me.TR94 = New System.Windows.Forms.TextBox
        Me.TR85 = New System.Windows.Forms.TextBox
        Me.TR75 = New System.Windows.Forms.TextBox
        Me.TR84 = New System.Windows.Forms.TextBox
        Me.TR74 = New System.Windows.Forms.TextBox
        Me.TR65 = New System.Windows.Forms.TextBox
        Me.TR55 = New System.Windows.Forms.TextBox
        Me.TR64 = New System.Windows.Forms.TextBox
        Me.TR54 = New System.Windows.Forms.TextBox
        Me.TR45 = New System.Windows.Forms.TextBox
        Me.TR35 = New System.Windows.Forms.TextBox
        Me.TR44 = New System.Windows.Forms.TextBox
        Me.TR34 = New System.Windows.Forms.TextBox
        Me.TR25 = New System.Windows.Forms.TextBox
        Me.TR15 = New System.Windows.Forms.TextBox
        Me.TR24 = New System.Windows.Forms.TextBox
        Me.TR14 = New System.Windows.Forms.TextBox
        Me.TR103 = New System.Windows.Forms.TextBox
        Me.TR93 = New System.Windows.Forms.TextBox
        Me.TR83 = New System.Windows.Forms.TextBox
        Me.TR73 = New System.Windows.Forms.TextBox
        Me.TR63 = New System.Windows.Forms.TextBox
        Me.TR53 = New System.Windows.Forms.TextBox
        Me.TR43 = New System.Windows.Forms.TextBox
        Me.TR33 = New System.Windows.Forms.TextBox
        Me.TR23 = New System.Windows.Forms.TextBox
        Me.TR13 = New System.Windows.Forms.TextBox
        Me.TR101 = New System.Windows.Forms.TextBox
        Me.TR91 = New System.Windows.Forms.TextBox
        Me.TR81 = New System.Windows.Forms.TextBox
        Me.TR71 = New System.Windows.Forms.TextBox
        Me.TR61 = New System.Windows.Forms.TextBox
        Me.TR51 = New System.Windows.Forms.TextBox
        Me.TR41 = New System.Windows.Forms.TextBox
        Me.TR31 = New System.Windows.Forms.TextBox
        Me.TR21 = New System.Windows.Forms.TextBox
        Me.TR11 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TRRD1 = New System.Data.OleDb.OleDbCommand
        Me.TRRD2 = New System.Data.OleDb.OleDbCommand
        Me.TRRD3 = New System.Data.OleDb.OleDbCommand
        Me.TRRD4 = New System.Data.OleDb.OleDbCommand
        Me.TRRD5 = New System.Data.OleDb.OleDbCommand
        Me.TRRD6 = New System.Data.OleDb.OleDbCommand
        Me.TRRD7 = New System.Data.OleDb.OleDbCommand
        Me.TRRD8 = New System.Data.OleDb.OleDbCommand
        Me.TRRD9 = New System.Data.OleDb.OleDbCommand
        Me.TRRD10 = New System.Data.OleDb.OleDbCommand
        Me.SA42 = New System.Windows.Forms.TextBox
        Me.TA62 = New System.Windows.Forms.TextBox
        Me.TA12 = New System.Windows.Forms.TextBox
        Me.TA42 = New System.Windows.Forms.TextBox
        Me.TA52 = New System.Windows.Forms.TextBox
        Me.TA32 = New System.Windows.Forms.TextBox
        Me.SA102 = New System.Windows.Forms.TextBox
        Me.TA102 = New System.Windows.Forms.TextBox
        Me.SA92 = New System.Windows.Forms.TextBox
        Me.TA92 = New System.Windows.Forms.TextBox
        Me.TA22 = New System.Windows.Forms.TextBox
        Me.SA82 = New System.Windows.Forms.TextBox
        Me.SA72 = New System.Windows.Forms.TextBox
        Me.TA82 = New System.Windows.Forms.TextBox
        Me.TA72 = New System.Windows.Forms.TextBox
        Me.SA62 = New System.Windows.Forms.TextBox
        Me.SA52 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'TA1010
        '
        Me.TA1010.BackColor = System.Drawing.Color.White
        Me.TA1010.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA1010.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA1010.Location = New System.Drawing.Point(803, 446)
        Me.TA1010.Multiline = True
        Me.TA1010.Name = "TA1010"
        Me.TA1010.ReadOnly = True
        Me.TA1010.Size = New System.Drawing.Size(100, 18)
        Me.TA1010.TabIndex = 729
        Me.TA1010.Text = ""
        Me.TA1010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA910
        '
        Me.TA910.BackColor = System.Drawing.Color.White
        Me.TA910.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA910.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA910.Location = New System.Drawing.Point(803, 429)
        Me.TA910.Multiline = True
        Me.TA910.Name = "TA910"
        Me.TA910.ReadOnly = True
        Me.TA910.Size = New System.Drawing.Size(100, 18)
        Me.TA910.TabIndex = 728
        Me.TA910.Text = ""
        Me.TA910.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA810
        '
        Me.TA810.BackColor = System.Drawing.Color.White
        Me.TA810.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA810.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA810.Location = New System.Drawing.Point(803, 412)
        Me.TA810.Multiline = True
        Me.TA810.Name = "TA810"
        Me.TA810.ReadOnly = True
        Me.TA810.Size = New System.Drawing.Size(100, 18)
        Me.TA810.TabIndex = 727
        Me.TA810.Text = ""
        Me.TA810.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA710
        '
        Me.TA710.BackColor = System.Drawing.Color.White
        Me.TA710.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA710.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA710.Location = New System.Drawing.Point(803, 395)
        Me.TA710.Multiline = True
        Me.TA710.Name = "TA710"
        Me.TA710.ReadOnly = True
        Me.TA710.Size = New System.Drawing.Size(100, 18)
        Me.TA710.TabIndex = 726
        Me.TA710.Text = ""
        Me.TA710.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA610
        '
        Me.TA610.BackColor = System.Drawing.Color.White
        Me.TA610.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA610.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA610.Location = New System.Drawing.Point(803, 378)
        Me.TA610.Multiline = True
        Me.TA610.Name = "TA610"
        Me.TA610.ReadOnly = True
        Me.TA610.Size = New System.Drawing.Size(100, 18)
        Me.TA610.TabIndex = 725
        Me.TA610.Text = ""
        Me.TA610.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA510
        '
        Me.TA510.BackColor = System.Drawing.Color.White
        Me.TA510.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA510.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA510.Location = New System.Drawing.Point(803, 361)
        Me.TA510.Multiline = True
        Me.TA510.Name = "TA510"
        Me.TA510.ReadOnly = True
        Me.TA510.Size = New System.Drawing.Size(100, 18)
        Me.TA510.TabIndex = 724
        Me.TA510.Text = ""
        Me.TA510.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA410
        '
        Me.TA410.BackColor = System.Drawing.Color.White
        Me.TA410.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA410.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA410.Location = New System.Drawing.Point(803, 344)
        Me.TA410.Multiline = True
        Me.TA410.Name = "TA410"
        Me.TA410.ReadOnly = True
        Me.TA410.Size = New System.Drawing.Size(100, 18)
        Me.TA410.TabIndex = 723
        Me.TA410.Text = ""
        Me.TA410.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA310
        '
        Me.TA310.BackColor = System.Drawing.Color.White
        Me.TA310.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA310.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA310.Location = New System.Drawing.Point(803, 327)
        Me.TA310.Multiline = True
        Me.TA310.Name = "TA310"
        Me.TA310.ReadOnly = True
        Me.TA310.Size = New System.Drawing.Size(100, 18)
        Me.TA310.TabIndex = 722
        Me.TA310.Text = ""
        Me.TA310.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA210
        '
        Me.TA210.BackColor = System.Drawing.Color.White
        Me.TA210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA210.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA210.Location = New System.Drawing.Point(803, 310)
        Me.TA210.Multiline = True
        Me.TA210.Name = "TA210"
        Me.TA210.ReadOnly = True
        Me.TA210.Size = New System.Drawing.Size(100, 18)
        Me.TA210.TabIndex = 721
        Me.TA210.Text = ""
        Me.TA210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA110
        '
        Me.TA110.BackColor = System.Drawing.Color.White
        Me.TA110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA110.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA110.Location = New System.Drawing.Point(803, 293)
        Me.TA110.Multiline = True
        Me.TA110.Name = "TA110"
        Me.TA110.ReadOnly = True
        Me.TA110.Size = New System.Drawing.Size(100, 18)
        Me.TA110.TabIndex = 720
        Me.TA110.Text = ""
        Me.TA110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA109
        '
        Me.TA109.BackColor = System.Drawing.Color.White
        Me.TA109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA109.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA109.Location = New System.Drawing.Point(704, 446)
        Me.TA109.Multiline = True
        Me.TA109.Name = "TA109"
        Me.TA109.ReadOnly = True
        Me.TA109.Size = New System.Drawing.Size(100, 18)
        Me.TA109.TabIndex = 719
        Me.TA109.Text = ""
        Me.TA109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA99
        '
        Me.TA99.BackColor = System.Drawing.Color.White
        Me.TA99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA99.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA99.Location = New System.Drawing.Point(704, 429)
        Me.TA99.Multiline = True
        Me.TA99.Name = "TA99"
        Me.TA99.ReadOnly = True
        Me.TA99.Size = New System.Drawing.Size(100, 18)
        Me.TA99.TabIndex = 718
        Me.TA99.Text = ""
        Me.TA99.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA108
        '
        Me.TA108.BackColor = System.Drawing.Color.White
        Me.TA108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA108.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA108.Location = New System.Drawing.Point(605, 446)
        Me.TA108.Multiline = True
        Me.TA108.Name = "TA108"
        Me.TA108.ReadOnly = True
        Me.TA108.Size = New System.Drawing.Size(100, 18)
        Me.TA108.TabIndex = 717
        Me.TA108.Text = ""
        Me.TA108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA98
        '
        Me.TA98.BackColor = System.Drawing.Color.White
        Me.TA98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA98.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA98.Location = New System.Drawing.Point(605, 429)
        Me.TA98.Multiline = True
        Me.TA98.Name = "TA98"
        Me.TA98.ReadOnly = True
        Me.TA98.Size = New System.Drawing.Size(100, 18)
        Me.TA98.TabIndex = 716
        Me.TA98.Text = ""
        Me.TA98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA89
        '
        Me.TA89.BackColor = System.Drawing.Color.White
        Me.TA89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA89.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA89.Location = New System.Drawing.Point(704, 412)
        Me.TA89.Multiline = True
        Me.TA89.Name = "TA89"
        Me.TA89.ReadOnly = True
        Me.TA89.Size = New System.Drawing.Size(100, 18)
        Me.TA89.TabIndex = 715
        Me.TA89.Text = ""
        Me.TA89.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA79
        '
        Me.TA79.BackColor = System.Drawing.Color.White
        Me.TA79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA79.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA79.Location = New System.Drawing.Point(704, 395)
        Me.TA79.Multiline = True
        Me.TA79.Name = "TA79"
        Me.TA79.ReadOnly = True
        Me.TA79.Size = New System.Drawing.Size(100, 18)
        Me.TA79.TabIndex = 714
        Me.TA79.Text = ""
        Me.TA79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA88
        '
        Me.TA88.BackColor = System.Drawing.Color.White
        Me.TA88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA88.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA88.Location = New System.Drawing.Point(605, 412)
        Me.TA88.Multiline = True
        Me.TA88.Name = "TA88"
        Me.TA88.ReadOnly = True
        Me.TA88.Size = New System.Drawing.Size(100, 18)
        Me.TA88.TabIndex = 713
        Me.TA88.Text = ""
        Me.TA88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA78
        '
        Me.TA78.BackColor = System.Drawing.Color.White
        Me.TA78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA78.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA78.Location = New System.Drawing.Point(605, 395)
        Me.TA78.Multiline = True
        Me.TA78.Name = "TA78"
        Me.TA78.ReadOnly = True
        Me.TA78.Size = New System.Drawing.Size(100, 18)
        Me.TA78.TabIndex = 712
        Me.TA78.Text = ""
        Me.TA78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA69
        '
        Me.TA69.BackColor = System.Drawing.Color.White
        Me.TA69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA69.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA69.Location = New System.Drawing.Point(704, 378)
        Me.TA69.Multiline = True
        Me.TA69.Name = "TA69"
        Me.TA69.ReadOnly = True
        Me.TA69.Size = New System.Drawing.Size(100, 18)
        Me.TA69.TabIndex = 711
        Me.TA69.Text = ""
        Me.TA69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA59
        '
        Me.TA59.BackColor = System.Drawing.Color.White
        Me.TA59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA59.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA59.Location = New System.Drawing.Point(704, 361)
        Me.TA59.Multiline = True
        Me.TA59.Name = "TA59"
        Me.TA59.ReadOnly = True
        Me.TA59.Size = New System.Drawing.Size(100, 18)
        Me.TA59.TabIndex = 710
        Me.TA59.Text = ""
        Me.TA59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA68
        '
        Me.TA68.BackColor = System.Drawing.Color.White
        Me.TA68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA68.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA68.Location = New System.Drawing.Point(605, 378)
        Me.TA68.Multiline = True
        Me.TA68.Name = "TA68"
        Me.TA68.ReadOnly = True
        Me.TA68.Size = New System.Drawing.Size(100, 18)
        Me.TA68.TabIndex = 709
        Me.TA68.Text = ""
        Me.TA68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA58
        '
        Me.TA58.BackColor = System.Drawing.Color.White
        Me.TA58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA58.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA58.Location = New System.Drawing.Point(605, 361)
        Me.TA58.Multiline = True
        Me.TA58.Name = "TA58"
        Me.TA58.ReadOnly = True
        Me.TA58.Size = New System.Drawing.Size(100, 18)
        Me.TA58.TabIndex = 708
        Me.TA58.Text = ""
        Me.TA58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA49
        '
        Me.TA49.BackColor = System.Drawing.Color.White
        Me.TA49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA49.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA49.Location = New System.Drawing.Point(704, 344)
        Me.TA49.Multiline = True
        Me.TA49.Name = "TA49"
        Me.TA49.ReadOnly = True
        Me.TA49.Size = New System.Drawing.Size(100, 18)
        Me.TA49.TabIndex = 707
        Me.TA49.Text = ""
        Me.TA49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA39
        '
        Me.TA39.BackColor = System.Drawing.Color.White
        Me.TA39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA39.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA39.Location = New System.Drawing.Point(704, 327)
        Me.TA39.Multiline = True
        Me.TA39.Name = "TA39"
        Me.TA39.ReadOnly = True
        Me.TA39.Size = New System.Drawing.Size(100, 18)
        Me.TA39.TabIndex = 706
        Me.TA39.Text = ""
        Me.TA39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA48
        '
        Me.TA48.BackColor = System.Drawing.Color.White
        Me.TA48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA48.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA48.Location = New System.Drawing.Point(605, 344)
        Me.TA48.Multiline = True
        Me.TA48.Name = "TA48"
        Me.TA48.ReadOnly = True
        Me.TA48.Size = New System.Drawing.Size(100, 18)
        Me.TA48.TabIndex = 705
        Me.TA48.Text = ""
        Me.TA48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA38
        '
        Me.TA38.BackColor = System.Drawing.Color.White
        Me.TA38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA38.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA38.Location = New System.Drawing.Point(605, 327)
        Me.TA38.Multiline = True
        Me.TA38.Name = "TA38"
        Me.TA38.ReadOnly = True
        Me.TA38.Size = New System.Drawing.Size(100, 18)
        Me.TA38.TabIndex = 704
        Me.TA38.Text = ""
        Me.TA38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA29
        '
        Me.TA29.BackColor = System.Drawing.Color.White
        Me.TA29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA29.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA29.Location = New System.Drawing.Point(704, 310)
        Me.TA29.Multiline = True
        Me.TA29.Name = "TA29"
        Me.TA29.ReadOnly = True
        Me.TA29.Size = New System.Drawing.Size(100, 18)
        Me.TA29.TabIndex = 703
        Me.TA29.Text = ""
        Me.TA29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA19
        '
        Me.TA19.BackColor = System.Drawing.Color.White
        Me.TA19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA19.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA19.Location = New System.Drawing.Point(704, 293)
        Me.TA19.Multiline = True
        Me.TA19.Name = "TA19"
        Me.TA19.ReadOnly = True
        Me.TA19.Size = New System.Drawing.Size(100, 18)
        Me.TA19.TabIndex = 702
        Me.TA19.Text = ""
        Me.TA19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA28
        '
        Me.TA28.BackColor = System.Drawing.Color.White
        Me.TA28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA28.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA28.Location = New System.Drawing.Point(605, 310)
        Me.TA28.Multiline = True
        Me.TA28.Name = "TA28"
        Me.TA28.ReadOnly = True
        Me.TA28.Size = New System.Drawing.Size(100, 18)
        Me.TA28.TabIndex = 701
        Me.TA28.Text = ""
        Me.TA28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA18
        '
        Me.TA18.BackColor = System.Drawing.Color.White
        Me.TA18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA18.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA18.Location = New System.Drawing.Point(605, 293)
        Me.TA18.Multiline = True
        Me.TA18.Name = "TA18"
        Me.TA18.ReadOnly = True
        Me.TA18.Size = New System.Drawing.Size(100, 18)
        Me.TA18.TabIndex = 700
        Me.TA18.Text = ""
        Me.TA18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA107
        '
        Me.TA107.BackColor = System.Drawing.Color.White
        Me.TA107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA107.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA107.Location = New System.Drawing.Point(506, 446)
        Me.TA107.Multiline = True
        Me.TA107.Name = "TA107"
        Me.TA107.ReadOnly = True
        Me.TA107.Size = New System.Drawing.Size(100, 18)
        Me.TA107.TabIndex = 699
        Me.TA107.Text = ""
        Me.TA107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA97
        '
        Me.TA97.BackColor = System.Drawing.Color.White
        Me.TA97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA97.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA97.Location = New System.Drawing.Point(506, 429)
        Me.TA97.Multiline = True
        Me.TA97.Name = "TA97"
        Me.TA97.ReadOnly = True
        Me.TA97.Size = New System.Drawing.Size(100, 18)
        Me.TA97.TabIndex = 698
        Me.TA97.Text = ""
        Me.TA97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA106
        '
        Me.TA106.BackColor = System.Drawing.Color.White
        Me.TA106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA106.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA106.Location = New System.Drawing.Point(407, 446)
        Me.TA106.Multiline = True
        Me.TA106.Name = "TA106"
        Me.TA106.ReadOnly = True
        Me.TA106.Size = New System.Drawing.Size(100, 18)
        Me.TA106.TabIndex = 697
        Me.TA106.Text = ""
        Me.TA106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA96
        '
        Me.TA96.BackColor = System.Drawing.Color.White
        Me.TA96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA96.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA96.Location = New System.Drawing.Point(407, 429)
        Me.TA96.Multiline = True
        Me.TA96.Name = "TA96"
        Me.TA96.ReadOnly = True
        Me.TA96.Size = New System.Drawing.Size(100, 18)
        Me.TA96.TabIndex = 696
        Me.TA96.Text = ""
        Me.TA96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA87
        '
        Me.TA87.BackColor = System.Drawing.Color.White
        Me.TA87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA87.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA87.Location = New System.Drawing.Point(506, 412)
        Me.TA87.Multiline = True
        Me.TA87.Name = "TA87"
        Me.TA87.ReadOnly = True
        Me.TA87.Size = New System.Drawing.Size(100, 18)
        Me.TA87.TabIndex = 695
        Me.TA87.Text = ""
        Me.TA87.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA77
        '
        Me.TA77.BackColor = System.Drawing.Color.White
        Me.TA77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA77.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA77.Location = New System.Drawing.Point(506, 395)
        Me.TA77.Multiline = True
        Me.TA77.Name = "TA77"
        Me.TA77.ReadOnly = True
        Me.TA77.Size = New System.Drawing.Size(100, 18)
        Me.TA77.TabIndex = 694
        Me.TA77.Text = ""
        Me.TA77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA86
        '
        Me.TA86.BackColor = System.Drawing.Color.White
        Me.TA86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA86.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA86.Location = New System.Drawing.Point(407, 412)
        Me.TA86.Multiline = True
        Me.TA86.Name = "TA86"
        Me.TA86.ReadOnly = True
        Me.TA86.Size = New System.Drawing.Size(100, 18)
        Me.TA86.TabIndex = 693
        Me.TA86.Text = ""
        Me.TA86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA76
        '
        Me.TA76.BackColor = System.Drawing.Color.White
        Me.TA76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA76.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA76.Location = New System.Drawing.Point(407, 395)
        Me.TA76.Multiline = True
        Me.TA76.Name = "TA76"
        Me.TA76.ReadOnly = True
        Me.TA76.Size = New System.Drawing.Size(100, 18)
        Me.TA76.TabIndex = 692
        Me.TA76.Text = ""
        Me.TA76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA67
        '
        Me.TA67.BackColor = System.Drawing.Color.White
        Me.TA67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA67.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA67.Location = New System.Drawing.Point(506, 378)
        Me.TA67.Multiline = True
        Me.TA67.Name = "TA67"
        Me.TA67.ReadOnly = True
        Me.TA67.Size = New System.Drawing.Size(100, 18)
        Me.TA67.TabIndex = 691
        Me.TA67.Text = ""
        Me.TA67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA57
        '
        Me.TA57.BackColor = System.Drawing.Color.White
        Me.TA57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA57.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA57.Location = New System.Drawing.Point(506, 361)
        Me.TA57.Multiline = True
        Me.TA57.Name = "TA57"
        Me.TA57.ReadOnly = True
        Me.TA57.Size = New System.Drawing.Size(100, 18)
        Me.TA57.TabIndex = 690
        Me.TA57.Text = ""
        Me.TA57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA66
        '
        Me.TA66.BackColor = System.Drawing.Color.White
        Me.TA66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA66.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA66.Location = New System.Drawing.Point(407, 378)
        Me.TA66.Multiline = True
        Me.TA66.Name = "TA66"
        Me.TA66.ReadOnly = True
        Me.TA66.Size = New System.Drawing.Size(100, 18)
        Me.TA66.TabIndex = 689
        Me.TA66.Text = ""
        Me.TA66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA56
        '
        Me.TA56.BackColor = System.Drawing.Color.White
        Me.TA56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA56.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA56.Location = New System.Drawing.Point(407, 361)
        Me.TA56.Multiline = True
        Me.TA56.Name = "TA56"
        Me.TA56.ReadOnly = True
        Me.TA56.Size = New System.Drawing.Size(100, 18)
        Me.TA56.TabIndex = 688
        Me.TA56.Text = ""
        Me.TA56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TA47
        '
        Me.TA47.BackColor = System.Drawing.Color.White
        Me.TA47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TA47.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TA47.Location = New System.Drawing.Point(506, 344)
        Me.TA47.Multiline = True
        Me.TA47.Name = "TA47"
        Me.TA47.ReadOnly = True
        Me.TA47.Size = New System.Drawing.Size(100, 18)
        Me.TA47.TabIndex = 687
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()

    End Sub

#End Region

End Class
