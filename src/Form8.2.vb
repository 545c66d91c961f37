Imports System.Data.OleDb
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form8))
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CBLayer1 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtRecRSG1 = New System.Windows.Forms.TextBox()
        Me.txtMRSG1 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtSGTHK1 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtSGTHK2 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtMRSG2 = New System.Windows.Forms.TextBox()
        Me.txtRecRSG2 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.CBLayer2 = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtSGTHK3 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtMRSG3 = New System.Windows.Forms.TextBox()
        Me.txtRecRSG3 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.CBLayer3 = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CBLayers = New System.Windows.Forms.ComboBox()
        Me.txtk = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Results = New System.Data.OleDb.OleDbCommand()
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.ResultsRD = New System.Data.OleDb.OleDbCommand()
        Me.UnitRD = New System.Data.OleDb.OleDbCommand()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtMRSG = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.lblkvalue = New System.Windows.Forms.Label()
        Me.lblk = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadEnglish = New System.Windows.Forms.RadioButton()
        Me.RadMetric = New System.Windows.Forms.RadioButton()
        Me.txtMRSG4 = New System.Windows.Forms.TextBox()
        Me.GroupMRSG = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.radbtnCA = New System.Windows.Forms.RadioButton()
        Me.radbtnResMod = New System.Windows.Forms.RadioButton()
        Me.txtCA = New System.Windows.Forms.TextBox()
        Me.txtResMod = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnMRSG = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.GroupMRSG.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(552, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 29)
        Me.Label10.TabIndex = 128
        Me.Label10.Text = "psi"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(408, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 24)
        Me.Label7.TabIndex = 140
        Me.Label7.Text = "RSG"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(392, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 24)
        Me.Label8.TabIndex = 139
        Me.Label8.Text = "(M             )"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(0, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(392, 24)
        Me.Label9.TabIndex = 141
        Me.Label9.Text = "Your current Resilient Modulus of Subgrade value"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 160)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(576, 40)
        Me.Label1.TabIndex = 144
        Me.Label1.Text = "Step 1 - From the Top Down, Input Subbase(s) Resilient Modulus and Thickness"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(24, 208)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(360, 40)
        Me.Label11.TabIndex = 145
        Me.Label11.Text = "Number of subbase layers between subgrade and concrete pavement:"
        '
        'CBLayer1
        '
        Me.CBLayer1.Enabled = False
        Me.CBLayer1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBLayer1.Items.AddRange(New Object() {"Econocrete / Lean Concrete Base", "Cement Treated Base", "Hot-Mix Asphalt Base", "Cement Stabilized Subgrade", "Bituminous Stabilized Mixture", "Lime Stabilized Subgrade/Subbase", "Unbound Compacted Granular Materials (sand/gravel, crushed stone)"})
        Me.CBLayer1.Location = New System.Drawing.Point(104, 256)
        Me.CBLayer1.Name = "CBLayer1"
        Me.CBLayer1.Size = New System.Drawing.Size(464, 24)
        Me.CBLayer1.TabIndex = 165
        Me.CBLayer1.Text = "Choose Type"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(24, 256)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 23)
        Me.Label12.TabIndex = 166
        Me.Label12.Text = "Top Layer"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(360, 296)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 24)
        Me.Label13.TabIndex = 168
        Me.Label13.Text = "RSB"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(336, 288)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 24)
        Me.Label14.TabIndex = 167
        Me.Label14.Text = "M"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(32, 288)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(296, 24)
        Me.Label15.TabIndex = 169
        Me.Label15.Text = "Resilient Modulus of Subbase "
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(32, 312)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(144, 24)
        Me.Label16.TabIndex = 170
        Me.Label16.Text = "Alllowable Range:"
        '
        'txtRecRSG1
        '
        Me.txtRecRSG1.BackColor = System.Drawing.SystemColors.Control
        Me.txtRecRSG1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecRSG1.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRecRSG1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecRSG1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtRecRSG1.Location = New System.Drawing.Point(168, 312)
        Me.txtRecRSG1.Multiline = True
        Me.txtRecRSG1.Name = "txtRecRSG1"
        Me.txtRecRSG1.ReadOnly = True
        Me.txtRecRSG1.Size = New System.Drawing.Size(232, 23)
        Me.txtRecRSG1.TabIndex = 199
        Me.txtRecRSG1.Text = "Choose Layer Type"
        Me.txtRecRSG1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMRSG1
        '
        Me.txtMRSG1.AccessibleDescription = ""
        Me.txtMRSG1.Enabled = False
        Me.txtMRSG1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMRSG1.Location = New System.Drawing.Point(400, 296)
        Me.txtMRSG1.Name = "txtMRSG1"
        Me.txtMRSG1.Size = New System.Drawing.Size(112, 30)
        Me.txtMRSG1.TabIndex = 200
        Me.txtMRSG1.Text = "0"
        Me.txtMRSG1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(520, 296)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 29)
        Me.Label17.TabIndex = 201
        Me.Label17.Text = "psi"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(32, 336)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(296, 24)
        Me.Label18.TabIndex = 202
        Me.Label18.Text = "Thickness of Subbase "
        '
        'txtSGTHK1
        '
        Me.txtSGTHK1.AccessibleDescription = ""
        Me.txtSGTHK1.Enabled = False
        Me.txtSGTHK1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSGTHK1.Location = New System.Drawing.Point(400, 336)
        Me.txtSGTHK1.Name = "txtSGTHK1"
        Me.txtSGTHK1.Size = New System.Drawing.Size(112, 30)
        Me.txtSGTHK1.TabIndex = 203
        Me.txtSGTHK1.Text = "0"
        Me.txtSGTHK1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(520, 336)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(56, 29)
        Me.Label19.TabIndex = 204
        Me.Label19.Text = "in"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(520, 456)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(56, 29)
        Me.Label20.TabIndex = 216
        Me.Label20.Text = "in"
        '
        'txtSGTHK2
        '
        Me.txtSGTHK2.AccessibleDescription = ""
        Me.txtSGTHK2.Enabled = False
        Me.txtSGTHK2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSGTHK2.Location = New System.Drawing.Point(400, 456)
        Me.txtSGTHK2.Name = "txtSGTHK2"
        Me.txtSGTHK2.Size = New System.Drawing.Size(112, 30)
        Me.txtSGTHK2.TabIndex = 215
        Me.txtSGTHK2.Text = "0"
        Me.txtSGTHK2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(32, 456)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(296, 24)
        Me.Label21.TabIndex = 214
        Me.Label21.Text = "Thickness of Subbase "
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(520, 416)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(56, 29)
        Me.Label22.TabIndex = 213
        Me.Label22.Text = "psi"
        '
        'txtMRSG2
        '
        Me.txtMRSG2.AccessibleDescription = ""
        Me.txtMRSG2.Enabled = False
        Me.txtMRSG2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMRSG2.Location = New System.Drawing.Point(400, 416)
        Me.txtMRSG2.Name = "txtMRSG2"
        Me.txtMRSG2.Size = New System.Drawing.Size(112, 30)
        Me.txtMRSG2.TabIndex = 212
        Me.txtMRSG2.Text = "0"
        Me.txtMRSG2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRecRSG2
        '
        Me.txtRecRSG2.BackColor = System.Drawing.SystemColors.Control
        Me.txtRecRSG2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecRSG2.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRecRSG2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecRSG2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtRecRSG2.Location = New System.Drawing.Point(168, 432)
        Me.txtRecRSG2.Multiline = True
        Me.txtRecRSG2.Name = "txtRecRSG2"
        Me.txtRecRSG2.ReadOnly = True
        Me.txtRecRSG2.Size = New System.Drawing.Size(232, 23)
        Me.txtRecRSG2.TabIndex = 211
        Me.txtRecRSG2.Text = "Choose Layer Type"
        Me.txtRecRSG2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(32, 432)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(144, 24)
        Me.Label23.TabIndex = 210
        Me.Label23.Text = "Alllowable Range:"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(32, 408)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(296, 24)
        Me.Label24.TabIndex = 209
        Me.Label24.Text = "Resilient Modulus of Subbase "
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(360, 416)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(40, 24)
        Me.Label25.TabIndex = 208
        Me.Label25.Text = "RSB"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(336, 408)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(64, 24)
        Me.Label26.TabIndex = 207
        Me.Label26.Text = "M"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(32, 376)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(64, 23)
        Me.Label27.TabIndex = 206
        Me.Label27.Text = "Layer 2"
        '
        'CBLayer2
        '
        Me.CBLayer2.Enabled = False
        Me.CBLayer2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBLayer2.Items.AddRange(New Object() {"Econocrete / Lean Concrete Base", "Cement Treated Base", "Hot-Mix Asphalt Base", "Cement Stabilized Subgrade", "Bituminous Stabilized Mixture", "Lime Stabilized Subgrade/Subbase", "Unbound Compacted Granular Materials (sand/gravel, crushed stone)"})
        Me.CBLayer2.Location = New System.Drawing.Point(104, 376)
        Me.CBLayer2.Name = "CBLayer2"
        Me.CBLayer2.Size = New System.Drawing.Size(464, 24)
        Me.CBLayer2.TabIndex = 205
        Me.CBLayer2.Text = "Choose Type"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(520, 576)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(64, 29)
        Me.Label28.TabIndex = 230
        Me.Label28.Text = "in"
        '
        'txtSGTHK3
        '
        Me.txtSGTHK3.AccessibleDescription = ""
        Me.txtSGTHK3.Enabled = False
        Me.txtSGTHK3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSGTHK3.Location = New System.Drawing.Point(400, 576)
        Me.txtSGTHK3.Name = "txtSGTHK3"
        Me.txtSGTHK3.Size = New System.Drawing.Size(112, 30)
        Me.txtSGTHK3.TabIndex = 229
        Me.txtSGTHK3.Text = "0"
        Me.txtSGTHK3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(32, 576)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(296, 24)
        Me.Label29.TabIndex = 228
        Me.Label29.Text = "Thickness of Subbase "
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(520, 536)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(56, 29)
        Me.Label30.TabIndex = 227
        Me.Label30.Text = "psi"
        '
        'txtMRSG3
        '
        Me.txtMRSG3.AccessibleDescription = ""
        Me.txtMRSG3.Enabled = False
        Me.txtMRSG3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMRSG3.Location = New System.Drawing.Point(400, 536)
        Me.txtMRSG3.Name = "txtMRSG3"
        Me.txtMRSG3.Size = New System.Drawing.Size(112, 30)
        Me.txtMRSG3.TabIndex = 226
        Me.txtMRSG3.Text = "0"
        Me.txtMRSG3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRecRSG3
        '
        Me.txtRecRSG3.BackColor = System.Drawing.SystemColors.Control
        Me.txtRecRSG3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecRSG3.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRecRSG3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecRSG3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtRecRSG3.Location = New System.Drawing.Point(168, 552)
        Me.txtRecRSG3.Multiline = True
        Me.txtRecRSG3.Name = "txtRecRSG3"
        Me.txtRecRSG3.ReadOnly = True
        Me.txtRecRSG3.Size = New System.Drawing.Size(232, 23)
        Me.txtRecRSG3.TabIndex = 225
        Me.txtRecRSG3.Text = "Choose Layer Type"
        Me.txtRecRSG3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(32, 552)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(144, 24)
        Me.Label31.TabIndex = 224
        Me.Label31.Text = "Alllowable Range:"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(32, 528)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(296, 24)
        Me.Label32.TabIndex = 223
        Me.Label32.Text = "Resilient Modulus of Subbase "
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(360, 536)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(40, 24)
        Me.Label33.TabIndex = 222
        Me.Label33.Text = "RSB"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(336, 528)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(64, 24)
        Me.Label34.TabIndex = 221
        Me.Label34.Text = "M"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(32, 496)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(64, 23)
        Me.Label35.TabIndex = 220
        Me.Label35.Text = "Layer 3"
        '
        'CBLayer3
        '
        Me.CBLayer3.Enabled = False
        Me.CBLayer3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBLayer3.Items.AddRange(New Object() {"Econocrete / Lean Concrete Base", "Cement Treated Base", "Hot-Mix Asphalt Base", "Cement Stabilized Subgrade", "Bituminous Stabilized Mixture", "Lime Stabilized Subgrade/Subbase", "Unbound Compacted Granular Materials (sand/gravel, crushed stone)"})
        Me.CBLayer3.Location = New System.Drawing.Point(104, 496)
        Me.CBLayer3.Name = "CBLayer3"
        Me.CBLayer3.Size = New System.Drawing.Size(464, 24)
        Me.CBLayer3.TabIndex = 219
        Me.CBLayer3.Text = "Choose Type"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(16, 624)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(264, 32)
        Me.Button1.TabIndex = 231
        Me.Button1.Text = "Step 2 - Calculate K"
        '
        'CBLayers
        '
        Me.CBLayers.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBLayers.Items.AddRange(New Object() {"No Base/Subbase", "1 Layer", "2 Layers", "3 Layers"})
        Me.CBLayers.Location = New System.Drawing.Point(392, 216)
        Me.CBLayers.Name = "CBLayers"
        Me.CBLayers.Size = New System.Drawing.Size(176, 24)
        Me.CBLayers.TabIndex = 232
        Me.CBLayers.Text = "No Subbase"
        '
        'txtk
        '
        Me.txtk.AccessibleDescription = ""
        Me.txtk.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtk.Location = New System.Drawing.Point(368, 624)
        Me.txtk.Name = "txtk"
        Me.txtk.Size = New System.Drawing.Size(144, 30)
        Me.txtk.TabIndex = 233
        Me.txtk.Text = "Run Calculation"
        Me.txtk.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(288, 632)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(80, 24)
        Me.Label36.TabIndex = 234
        Me.Label36.Text = "K Value"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(80, 672)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(432, 32)
        Me.Button2.TabIndex = 235
        Me.Button2.Text = "Close Window and Save K"
        '
        'Results
        '
        Me.Results.CommandText = "UPDATE Results SET ID = ?, KValuefromCalc = ?, MRSGfromCalc = ?, CBaseTH1 = ?, C" & _
            "BaseTH2 = ?, CBaseTH3 = ?, CBaseType1 = ?, CBaseType2 = ?, CBaseType3 = ?, RadMR" & _
            "SG = ?, MRSGCBR = ?, MRSGRV = ?, CBLayers = ?, MRSB1 = ?, MRSB2 = ?, MRSB3 = ?, " & _
            "CBaseIndex1 = ?, CBaseIndex2 = ?, CBaseIndex3 = ? WHERE (ID = 1)"
        Me.Results.Connection = Me.OleDbConnection1
        Me.Results.Parameters.Add(New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.[Integer], 0, "ID"))
        Me.Results.Parameters.Add(New System.Data.OleDb.OleDbParameter("KValuefromCalc", System.Data.OleDb.OleDbType.VarWChar, 50, "KValuefromCalc"))
        Me.Results.Parameters.Add(New System.Data.OleDb.OleDbParameter("MRSGfromCalc", System.Data.OleDb.OleDbType.VarWChar, 50, "MRSGfromCalc"))
        Me.Results.Parameters.Add(New System.Data.OleDb.OleDbParameter("CBaseTH1", System.Data.OleDb.OleDbType.VarWChar, 255, "CBaseTH1"))
        Me.Results.Parameters.Add(New System.Data.OleDb.OleDbParameter("CBaseTH2", System.Data.OleDb.OleDbType.VarWChar, 50, "CBaseTH2"))
        Me.Results.Parameters.Add(New System.Data.OleDb.OleDbParameter("CBaseTH3", System.Data.OleDb.OleDbType.VarWChar, 50, "CBaseTH3"))
        Me.Results.Parameters.Add(New System.Data.OleDb.OleDbParameter("CBaseType1", System.Data.OleDb.OleDbType.VarWChar, 50, "CBaseType1"))
        Me.Results.Parameters.Add(New System.Data.OleDb.OleDbParameter("CBaseType2", System.Data.OleDb.OleDbType.VarWChar, 255, "CBaseType2"))
        Me.Results.Parameters.Add(New System.Data.OleDb.OleDbParameter("CBaseType3", System.Data.OleDb.OleDbType.VarWChar, 50, "CBaseType3"))
        Me.Results.Parameters.Add(New System.Data.OleDb.OleDbParameter("RadMRSG", System.Data.OleDb.OleDbType.VarWChar, 50, "RadMRSG"))
        Me.Results.Parameters.Add(New System.Data.OleDb.OleDbParameter("MRSGCBR", System.Data.OleDb.OleDbType.VarWChar, 50, "MRSGCBR"))
        Me.Results.Parameters.Add(New System.Data.OleDb.OleDbParameter("MRSGRV", System.Data.OleDb.OleDbType.VarWChar, 50, "MRSGRV"))
        Me.Results.Parameters.Add(New System.Data.OleDb.OleDbParameter("CBLayers", System.Data.OleDb.OleDbType.VarWChar, 50, "CBLayers"))
        Me.Results.Parameters.Add(New System.Data.OleDb.OleDbParameter("MRSB1", System.Data.OleDb.OleDbType.VarWChar, 50, "MRSB1"))
        Me.Results.Parameters.Add(New System.Data.OleDb.OleDbParameter("MRSB2", System.Data.OleDb.OleDbType.VarWChar, 50, "MRSB2"))
        Me.Results.Parameters.Add(New System.Data.OleDb.OleDbParameter("MRSB3", System.Data.OleDb.OleDbType.VarWChar, 50, "MRSB3"))
        Me.Results.Parameters.Add(New System.Data.OleDb.OleDbParameter("CBaseIndex1", System.Data.OleDb.OleDbType.VarWChar, 50, "CBaseIndex1"))
        Me.Results.Parameters.Add(New System.Data.OleDb.OleDbParameter("CBaseIndex2", System.Data.OleDb.OleDbType.VarWChar, 50, "CBaseIndex2"))
        Me.Results.Parameters.Add(New System.Data.OleDb.OleDbParameter("CBaseIndex3", System.Data.OleDb.OleDbType.VarWChar, 50, "CBaseIndex3"))
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Jet OLEDB:Registry Path=;User ID=Admin;Jet OLEDB:Global Partial Bulk Ops=2;Jet O" & _
            "LEDB:System database=;Jet OLEDB:Global Bulk Transactions=1;Data Source=""C:\Progr" & _
            "am Files\RALVELIN\StreetPave\SPImages\StreetPave.mdb"";Provider=""Microsoft.Jet.OLED" & _
            "B.4.0"";Jet OLEDB:Don't Copy Locale on Compact=False;Jet OLEDB:SFP=False;Jet OLE" & _
            "DB:Encrypt Database=False;Jet OLEDB:Create System Database=False;Jet OLEDB:Compa" & _
            "ct Without Replica Repair=False;Jet OLEDB:Database Locking Mode=1;Mode=Share Den" & _
            "y None;Extended Properties=;Jet OLEDB:Engine Type=5"
        '
        'ResultsRD
        '
        Me.ResultsRD.CommandText = "SELECT KValuefromCalc, MRSGfromCalc, CBaseTH1, CBaseTH2, CBaseTH3, CBaseIndex1, C" & _
            "BaseIndex2, CBaseIndex3, RadMRSG, MRSGCBR, MRSGRV, CBLayers, MRSB1, MRSB2, MRSB3" & _
            ", ID FROM Results WHERE (ID = 1)"
        Me.ResultsRD.Connection = Me.OleDbConnection1
        '
        'UnitRD
        '
        Me.UnitRD.CommandText = "SELECT Units FROM GblValues WHERE (ID = 1)"
        Me.UnitRD.Connection = Me.OleDbConnection1
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(520, 624)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(96, 29)
        Me.Label37.TabIndex = 237
        Me.Label37.Text = "pci"
        '
        'txtMRSG
        '
        Me.txtMRSG.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMRSG.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.txtMRSG.Location = New System.Drawing.Point(464, 16)
        Me.txtMRSG.Name = "txtMRSG"
        Me.txtMRSG.Size = New System.Drawing.Size(88, 32)
        Me.txtMRSG.TabIndex = 238
        Me.txtMRSG.Text = "3120"
        Me.txtMRSG.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(456, 16)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(24, 24)
        Me.Label38.TabIndex = 239
        Me.Label38.Text = "is:"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(48, 48)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(432, 40)
        Me.Label39.TabIndex = 240
        Me.Label39.Text = "The corresponding k-value before adding subbase layer(s) is:"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblkvalue
        '
        Me.lblkvalue.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblkvalue.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblkvalue.Location = New System.Drawing.Point(488, 64)
        Me.lblkvalue.Name = "lblkvalue"
        Me.lblkvalue.Size = New System.Drawing.Size(64, 32)
        Me.lblkvalue.TabIndex = 241
        Me.lblkvalue.Text = "3120"
        Me.lblkvalue.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblk
        '
        Me.lblk.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblk.Location = New System.Drawing.Point(552, 64)
        Me.lblk.Name = "lblk"
        Me.lblk.Size = New System.Drawing.Size(96, 29)
        Me.lblk.TabIndex = 242
        Me.lblk.Text = "pci"
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(16, 96)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(560, 64)
        Me.Label40.TabIndex = 243
        Me.Label40.Text = "To determine the k-value for a subbase layer system, use the calculator tool belo" & _
            "w.  First input the subbase(s) resilient modulus and thickness.  Next, click the " & _
            "calculate k-value button."
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadEnglish)
        Me.GroupBox2.Controls.Add(Me.RadMetric)
        Me.GroupBox2.Location = New System.Drawing.Point(648, 504)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(288, 40)
        Me.GroupBox2.TabIndex = 249
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "units"
        Me.GroupBox2.Visible = False
        '
        'RadEnglish
        '
        Me.RadEnglish.Checked = True
        Me.RadEnglish.Location = New System.Drawing.Point(176, 16)
        Me.RadEnglish.Name = "RadEnglish"
        Me.RadEnglish.Size = New System.Drawing.Size(176, 24)
        Me.RadEnglish.TabIndex = 1
        Me.RadEnglish.TabStop = True
        Me.RadEnglish.Text = "English"
        Me.RadEnglish.Visible = False
        '
        'RadMetric
        '
        Me.RadMetric.Location = New System.Drawing.Point(56, 16)
        Me.RadMetric.Name = "RadMetric"
        Me.RadMetric.Size = New System.Drawing.Size(176, 24)
        Me.RadMetric.TabIndex = 0
        Me.RadMetric.Text = "Metric"
        Me.RadMetric.Visible = False
        '
        'txtMRSG4
        '
        Me.txtMRSG4.AccessibleDescription = ""
        Me.txtMRSG4.Enabled = False
        Me.txtMRSG4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMRSG4.Location = New System.Drawing.Point(784, 464)
        Me.txtMRSG4.Name = "txtMRSG4"
        Me.txtMRSG4.Size = New System.Drawing.Size(112, 30)
        Me.txtMRSG4.TabIndex = 245
        Me.txtMRSG4.Text = "3120"
        Me.txtMRSG4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMRSG4.Visible = False
        '
        'GroupMRSG
        '
        Me.GroupMRSG.Controls.Add(Me.Label4)
        Me.GroupMRSG.Controls.Add(Me.Label3)
        Me.GroupMRSG.Controls.Add(Me.radbtnCA)
        Me.GroupMRSG.Controls.Add(Me.radbtnResMod)
        Me.GroupMRSG.Controls.Add(Me.txtCA)
        Me.GroupMRSG.Controls.Add(Me.txtResMod)
        Me.GroupMRSG.Controls.Add(Me.Label5)
        Me.GroupMRSG.Location = New System.Drawing.Point(600, 288)
        Me.GroupMRSG.Name = "GroupMRSG"
        Me.GroupMRSG.Size = New System.Drawing.Size(416, 128)
        Me.GroupMRSG.TabIndex = 248
        Me.GroupMRSG.TabStop = False
        Me.GroupMRSG.Text = "M"
        Me.GroupMRSG.Visible = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(184, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 23)
        Me.Label4.TabIndex = 135
        Me.Label4.Text = "(R-value)"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(232, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 23)
        Me.Label3.TabIndex = 134
        Me.Label3.Text = "(CBR)"
        '
        'radbtnCA
        '
        Me.radbtnCA.Checked = True
        Me.radbtnCA.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radbtnCA.Location = New System.Drawing.Point(11, 30)
        Me.radbtnCA.Name = "radbtnCA"
        Me.radbtnCA.Size = New System.Drawing.Size(245, 42)
        Me.radbtnCA.TabIndex = 34
        Me.radbtnCA.TabStop = True
        Me.radbtnCA.Text = "California Bearing Ratio"
        '
        'radbtnResMod
        '
        Me.radbtnResMod.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radbtnResMod.Location = New System.Drawing.Point(11, 72)
        Me.radbtnResMod.Name = "radbtnResMod"
        Me.radbtnResMod.Size = New System.Drawing.Size(221, 40)
        Me.radbtnResMod.TabIndex = 21
        Me.radbtnResMod.Text = "Resistance Value"
        '
        'txtCA
        '
        Me.txtCA.Location = New System.Drawing.Point(304, 32)
        Me.txtCA.Name = "txtCA"
        Me.txtCA.Size = New System.Drawing.Size(96, 30)
        Me.txtCA.TabIndex = 25
        Me.txtCA.Text = "2"
        Me.txtCA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtResMod
        '
        Me.txtResMod.Enabled = False
        Me.txtResMod.Location = New System.Drawing.Point(304, 80)
        Me.txtResMod.Name = "txtResMod"
        Me.txtResMod.Size = New System.Drawing.Size(96, 30)
        Me.txtResMod.TabIndex = 24
        Me.txtResMod.Text = "10.625"
        Me.txtResMod.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(32, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 24)
        Me.Label5.TabIndex = 133
        Me.Label5.Text = "RSG"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(592, 184)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(424, 104)
        Me.Label6.TabIndex = 247
        Me.Label6.Text = "To determine MRSG, please select California Bearing Ratio or Resilient Modulus an" & _
            "d input the value.  StreetPave will calculate MRSG using your input.  Alternative" & _
            "ly, you may directly enter a value for MRSG below. "
        Me.Label6.Visible = False
        '
        'btnMRSG
        '
        Me.btnMRSG.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMRSG.Location = New System.Drawing.Point(832, 424)
        Me.btnMRSG.Name = "btnMRSG"
        Me.btnMRSG.Size = New System.Drawing.Size(176, 29)
        Me.btnMRSG.TabIndex = 246
        Me.btnMRSG.Text = "Calculate MRSG"
        Me.btnMRSG.Visible = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(592, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(416, 64)
        Me.Label2.TabIndex = 244
        Me.Label2.Text = "NOTE:  This should be the native subgrade. If the subgrade is treated, add that p" & _
            "ortion of the pavement structure as a separate subbase layer."
        Me.Label2.Visible = False
        '
        'Form8
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(10, 23)
        Me.ClientSize = New System.Drawing.Size(616, 728)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.txtMRSG4)
        Me.Controls.Add(Me.GroupMRSG)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnMRSG)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.lblk)
        Me.Controls.Add(Me.lblkvalue)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.txtMRSG)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.txtk)
        Me.Controls.Add(Me.txtSGTHK3)
        Me.Controls.Add(Me.txtMRSG3)
        Me.Controls.Add(Me.txtRecRSG3)
        Me.Controls.Add(Me.txtSGTHK2)
        Me.Controls.Add(Me.txtMRSG2)
        Me.Controls.Add(Me.txtRecRSG2)
        Me.Controls.Add(Me.txtSGTHK1)
        Me.Controls.Add(Me.txtMRSG1)
        Me.Controls.Add(Me.txtRecRSG1)
        Me.Controls.Add(Me.CBLayers)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.CBLayer3)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.CBLayer2)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.CBLayer1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label12)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form8"
        Me.Text = "Calculate k-value"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupMRSG.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
