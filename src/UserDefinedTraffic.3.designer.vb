Partial Class UserDefinedTraffic
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtTCT20 = New System.Windows.Forms.TextBox()
        Me.txtTCT19 = New System.Windows.Forms.TextBox()
        Me.txtTCT17 = New System.Windows.Forms.TextBox()
        Me.txtTCT18 = New System.Windows.Forms.TextBox()
        Me.txtTCT16 = New System.Windows.Forms.TextBox()
        Me.txtTCT15 = New System.Windows.Forms.TextBox()
        Me.txtTCT14 = New System.Windows.Forms.TextBox()
        Me.txtTCT13 = New System.Windows.Forms.TextBox()
        Me.txtTCT12 = New System.Windows.Forms.TextBox()
        Me.txtTCT11 = New System.Windows.Forms.TextBox()
        Me.txtTCT10 = New System.Windows.Forms.TextBox()
        Me.txtTCT9 = New System.Windows.Forms.TextBox()
        Me.txtTCT8 = New System.Windows.Forms.TextBox()
        Me.txtTCT7 = New System.Windows.Forms.TextBox()
        Me.txtTCT6 = New System.Windows.Forms.TextBox()
        Me.txtTCT5 = New System.Windows.Forms.TextBox()
        Me.txtTCT3 = New System.Windows.Forms.TextBox()
        Me.txtTCT4 = New System.Windows.Forms.TextBox()
        Me.txtTCT2 = New System.Windows.Forms.TextBox()
        Me.txtTCT1 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtTCS19 = New System.Windows.Forms.TextBox()
        Me.txtTCS20 = New System.Windows.Forms.TextBox()
        Me.txtTCS18 = New System.Windows.Forms.TextBox()
        Me.txtTCS17 = New System.Windows.Forms.TextBox()
        Me.txtTCS16 = New System.Windows.Forms.TextBox()
        Me.txtTCS15 = New System.Windows.Forms.TextBox()
        Me.txtTCS14 = New System.Windows.Forms.TextBox()
        Me.txtTCS13 = New System.Windows.Forms.TextBox()
        Me.txtTCS12 = New System.Windows.Forms.TextBox()
        Me.txtTCS11 = New System.Windows.Forms.TextBox()
        Me.txtTCS10 = New System.Windows.Forms.TextBox()
        Me.txtTCS9 = New System.Windows.Forms.TextBox()
        Me.txtTCS8 = New System.Windows.Forms.TextBox()
        Me.txtTCS7 = New System.Windows.Forms.TextBox()
        Me.txtTCS6 = New System.Windows.Forms.TextBox()
        Me.txtTCS5 = New System.Windows.Forms.TextBox()
        Me.txtTCS4 = New System.Windows.Forms.TextBox()
        Me.txtTCS3 = New System.Windows.Forms.TextBox()
        Me.txtTCS2 = New System.Windows.Forms.TextBox()
        Me.txtTCS1 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtTrafCat = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtTCTR20 = New System.Windows.Forms.TextBox()
        Me.txtTCTR19 = New System.Windows.Forms.TextBox()
        Me.txtTCTR17 = New System.Windows.Forms.TextBox()
        Me.txtTCTR18 = New System.Windows.Forms.TextBox()
        Me.txtTCTR16 = New System.Windows.Forms.TextBox()
        Me.txtTCTR15 = New System.Windows.Forms.TextBox()
        Me.txtTCTR14 = New System.Windows.Forms.TextBox()
        Me.txtTCTR13 = New System.Windows.Forms.TextBox()
        Me.txtTCTR12 = New System.Windows.Forms.TextBox()
        Me.txtTCTR11 = New System.Windows.Forms.TextBox()
        Me.txtTCTR10 = New System.Windows.Forms.TextBox()
        Me.txtTCTR9 = New System.Windows.Forms.TextBox()
        Me.txtTCTR8 = New System.Windows.Forms.TextBox()
        Me.txtTCTR7 = New System.Windows.Forms.TextBox()
        Me.txtTCTR6 = New System.Windows.Forms.TextBox()
        Me.txtTCTR5 = New System.Windows.Forms.TextBox()
        Me.txtTCTR3 = New System.Windows.Forms.TextBox()
        Me.txtTCTR4 = New System.Windows.Forms.TextBox()
        Me.txtTCTR2 = New System.Windows.Forms.TextBox()
        Me.txtTCTR1 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SRD3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.TRD1 = New System.Data.OleDb.OleDbCommand()
        Me.TRD3 = New System.Data.OleDb.OleDbCommand()
        Me.SRD1 = New System.Data.OleDb.OleDbCommand()
        Me.TRRD1 = New System.Data.OleDb.OleDbCommand()
        Me.TRRD3 = New System.Data.OleDb.OleDbCommand()
        Me.SA3 = New System.Data.OleDb.OleDbCommand()
        Me.TA1 = New System.Data.OleDb.OleDbCommand()
        Me.TR1 = New System.Data.OleDb.OleDbCommand()
        Me.TR3 = New System.Data.OleDb.OleDbCommand()
        Me.SA1 = New System.Data.OleDb.OleDbCommand()
        Me.TA3 = New System.Data.OleDb.OleDbCommand()
        Me.Results = New System.Data.OleDb.OleDbCommand()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtTCT20
        '
        Me.txtTCT20.BackColor = System.Drawing.Color.White
        Me.txtTCT20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCT20.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCT20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCT20.Location = New System.Drawing.Point(430, 300)
        Me.txtTCT20.Multiline = True
        Me.txtTCT20.Name = "txtTCT20"
        Me.txtTCT20.Size = New System.Drawing.Size(139, 20)
        Me.txtTCT20.TabIndex = 233
        Me.txtTCT20.TabStop = False
        Me.txtTCT20.Text = ""
        Me.txtTCT20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCT19
        '
        Me.txtTCT19.BackColor = System.Drawing.Color.White
        Me.txtTCT19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCT19.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCT19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCT19.Location = New System.Drawing.Point(430, 281)
        Me.txtTCT19.Multiline = True
        Me.txtTCT19.Name = "txtTCT19"
        Me.txtTCT19.Size = New System.Drawing.Size(139, 20)
        Me.txtTCT19.TabIndex = 234
        Me.txtTCT19.TabStop = False
        Me.txtTCT19.Text = ""
        Me.txtTCT19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCT17
        '
        Me.txtTCT17.BackColor = System.Drawing.Color.White
        Me.txtTCT17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCT17.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCT17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCT17.Location = New System.Drawing.Point(430, 243)
        Me.txtTCT17.Multiline = True
        Me.txtTCT17.Name = "txtTCT17"
        Me.txtTCT17.Size = New System.Drawing.Size(139, 20)
        Me.txtTCT17.TabIndex = 232
        Me.txtTCT17.TabStop = False
        Me.txtTCT17.Text = ""
        Me.txtTCT17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCT18
        '
        Me.txtTCT18.BackColor = System.Drawing.Color.White
        Me.txtTCT18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCT18.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCT18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCT18.Location = New System.Drawing.Point(430, 262)
        Me.txtTCT18.Multiline = True
        Me.txtTCT18.Name = "txtTCT18"
        Me.txtTCT18.Size = New System.Drawing.Size(139, 20)
        Me.txtTCT18.TabIndex = 231
        Me.txtTCT18.TabStop = False
        Me.txtTCT18.Text = ""
        Me.txtTCT18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCT16
        '
        Me.txtTCT16.BackColor = System.Drawing.Color.White
        Me.txtTCT16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCT16.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCT16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCT16.Location = New System.Drawing.Point(430, 224)
        Me.txtTCT16.Multiline = True
        Me.txtTCT16.Name = "txtTCT16"
        Me.txtTCT16.Size = New System.Drawing.Size(139, 20)
        Me.txtTCT16.TabIndex = 230
        Me.txtTCT16.TabStop = False
        Me.txtTCT16.Text = ""
        Me.txtTCT16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCT15
        '
        Me.txtTCT15.BackColor = System.Drawing.Color.White
        Me.txtTCT15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCT15.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCT15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCT15.Location = New System.Drawing.Point(430, 205)
        Me.txtTCT15.Multiline = True
        Me.txtTCT15.Name = "txtTCT15"
        Me.txtTCT15.Size = New System.Drawing.Size(139, 20)
        Me.txtTCT15.TabIndex = 229
        Me.txtTCT15.TabStop = False
        Me.txtTCT15.Text = ""
        Me.txtTCT15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCT14
        '
        Me.txtTCT14.BackColor = System.Drawing.Color.White
        Me.txtTCT14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCT14.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCT14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCT14.Location = New System.Drawing.Point(430, 186)
        Me.txtTCT14.Multiline = True
        Me.txtTCT14.Name = "txtTCT14"
        Me.txtTCT14.Size = New System.Drawing.Size(139, 20)
        Me.txtTCT14.TabIndex = 228
        Me.txtTCT14.TabStop = False
        Me.txtTCT14.Text = ""
        Me.txtTCT14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCT13
        '
        Me.txtTCT13.BackColor = System.Drawing.Color.White
        Me.txtTCT13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCT13.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCT13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCT13.Location = New System.Drawing.Point(430, 167)
        Me.txtTCT13.Multiline = True
        Me.txtTCT13.Name = "txtTCT13"
        Me.txtTCT13.Size = New System.Drawing.Size(139, 20)
        Me.txtTCT13.TabIndex = 227
        Me.txtTCT13.TabStop = False
        Me.txtTCT13.Text = ""
        Me.txtTCT13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCT12
        '
        Me.txtTCT12.BackColor = System.Drawing.Color.White
        Me.txtTCT12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCT12.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCT12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCT12.Location = New System.Drawing.Point(430, 148)
        Me.txtTCT12.Multiline = True
        Me.txtTCT12.Name = "txtTCT12"
        Me.txtTCT12.Size = New System.Drawing.Size(139, 20)
        Me.txtTCT12.TabIndex = 226
        Me.txtTCT12.TabStop = False
        Me.txtTCT12.Text = ""
        Me.txtTCT12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCT11
        '
        Me.txtTCT11.BackColor = System.Drawing.Color.White
        Me.txtTCT11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCT11.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCT11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCT11.Location = New System.Drawing.Point(430, 129)
        Me.txtTCT11.Multiline = True
        Me.txtTCT11.Name = "txtTCT11"
        Me.txtTCT11.Size = New System.Drawing.Size(139, 20)
        Me.txtTCT11.TabIndex = 225
        Me.txtTCT11.TabStop = False
        Me.txtTCT11.Text = ""
        Me.txtTCT11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCT10
        '
        Me.txtTCT10.BackColor = System.Drawing.Color.White
        Me.txtTCT10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCT10.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCT10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCT10.Location = New System.Drawing.Point(291, 300)
        Me.txtTCT10.Multiline = True
        Me.txtTCT10.Name = "txtTCT10"
        Me.txtTCT10.Size = New System.Drawing.Size(139, 20)
        Me.txtTCT10.TabIndex = 224
        Me.txtTCT10.TabStop = False
        Me.txtTCT10.Text = ""
        Me.txtTCT10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCT9
        '
        Me.txtTCT9.BackColor = System.Drawing.Color.White
        Me.txtTCT9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCT9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCT9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCT9.Location = New System.Drawing.Point(291, 281)
        Me.txtTCT9.Multiline = True
        Me.txtTCT9.Name = "txtTCT9"
        Me.txtTCT9.Size = New System.Drawing.Size(139, 20)
        Me.txtTCT9.TabIndex = 223
        Me.txtTCT9.TabStop = False
        Me.txtTCT9.Text = ""
        Me.txtTCT9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCT8
        '
        Me.txtTCT8.BackColor = System.Drawing.Color.White
        Me.txtTCT8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCT8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCT8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCT8.Location = New System.Drawing.Point(291, 262)
        Me.txtTCT8.Multiline = True
        Me.txtTCT8.Name = "txtTCT8"
        Me.txtTCT8.Size = New System.Drawing.Size(139, 20)
        Me.txtTCT8.TabIndex = 222
        Me.txtTCT8.TabStop = False
        Me.txtTCT8.Text = ""
        Me.txtTCT8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCT7
        '
        Me.txtTCT7.BackColor = System.Drawing.Color.White
        Me.txtTCT7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCT7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCT7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCT7.Location = New System.Drawing.Point(291, 243)
        Me.txtTCT7.Multiline = True
        Me.txtTCT7.Name = "txtTCT7"
        Me.txtTCT7.Size = New System.Drawing.Size(139, 20)
        Me.txtTCT7.TabIndex = 221
        Me.txtTCT7.TabStop = False
        Me.txtTCT7.Text = ""
        Me.txtTCT7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCT6
        '
        Me.txtTCT6.BackColor = System.Drawing.Color.White
        Me.txtTCT6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCT6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCT6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCT6.Location = New System.Drawing.Point(291, 224)
        Me.txtTCT6.Multiline = True
        Me.txtTCT6.Name = "txtTCT6"
        Me.txtTCT6.Size = New System.Drawing.Size(139, 20)
        Me.txtTCT6.TabIndex = 220
        Me.txtTCT6.TabStop = False
        Me.txtTCT6.Text = ""
        Me.txtTCT6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCT5
        '
        Me.txtTCT5.BackColor = System.Drawing.Color.White
        Me.txtTCT5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCT5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCT5.Location = New System.Drawing.Point(291, 205)
        Me.txtTCT5.Multiline = True
        Me.txtTCT5.Name = "txtTCT5"
        Me.txtTCT5.Size = New System.Drawing.Size(139, 20)
        Me.txtTCT5.TabIndex = 219
        Me.txtTCT5.TabStop = False
        Me.txtTCT5.Text = ""
        Me.txtTCT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCT3
        '
        Me.txtTCT3.BackColor = System.Drawing.Color.White
        Me.txtTCT3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCT3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCT3.Location = New System.Drawing.Point(291, 167)
        Me.txtTCT3.Multiline = True
        Me.txtTCT3.Name = "txtTCT3"
        Me.txtTCT3.Size = New System.Drawing.Size(139, 20)
        Me.txtTCT3.TabIndex = 218
        Me.txtTCT3.TabStop = False
        Me.txtTCT3.Text = ""
        Me.txtTCT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCT4
        '
        Me.txtTCT4.BackColor = System.Drawing.Color.White
        Me.txtTCT4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCT4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCT4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCT4.Location = New System.Drawing.Point(291, 186)
        Me.txtTCT4.Multiline = True
        Me.txtTCT4.Name = "txtTCT4"
        Me.txtTCT4.Size = New System.Drawing.Size(139, 20)
        Me.txtTCT4.TabIndex = 217
        Me.txtTCT4.TabStop = False
        Me.txtTCT4.Text = ""
        Me.txtTCT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCT2
        '
        Me.txtTCT2.BackColor = System.Drawing.Color.White
        Me.txtTCT2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCT2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCT2.Location = New System.Drawing.Point(291, 148)
        Me.txtTCT2.Multiline = True
        Me.txtTCT2.Name = "txtTCT2"
        Me.txtTCT2.Size = New System.Drawing.Size(139, 20)
        Me.txtTCT2.TabIndex = 216
        Me.txtTCT2.TabStop = False
        Me.txtTCT2.Text = ""
        Me.txtTCT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCT1
        '
        Me.txtTCT1.BackColor = System.Drawing.Color.White
        Me.txtTCT1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCT1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCT1.Location = New System.Drawing.Point(291, 129)
        Me.txtTCT1.Multiline = True
        Me.txtTCT1.Name = "txtTCT1"
        Me.txtTCT1.Size = New System.Drawing.Size(139, 20)
        Me.txtTCT1.TabIndex = 215
        Me.txtTCT1.TabStop = False
        Me.txtTCT1.Text = ""
        Me.txtTCT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.LightGray
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(291, 110)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(278, 20)
        Me.Label32.TabIndex = 214
        Me.Label32.Text = "    Tandem Axles"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTCS19
        '
        Me.txtTCS19.BackColor = System.Drawing.Color.White
        Me.txtTCS19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCS19.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCS19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCS19.Location = New System.Drawing.Point(152, 281)
        Me.txtTCS19.Multiline = True
        Me.txtTCS19.Name = "txtTCS19"
        Me.txtTCS19.Size = New System.Drawing.Size(139, 20)
        Me.txtTCS19.TabIndex = 213
        Me.txtTCS19.TabStop = False
        Me.txtTCS19.Text = ""
        Me.txtTCS19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCS20
        '
        Me.txtTCS20.BackColor = System.Drawing.Color.White
        Me.txtTCS20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCS20.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCS20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCS20.Location = New System.Drawing.Point(152, 300)
        Me.txtTCS20.Multiline = True
        Me.txtTCS20.Name = "txtTCS20"
        Me.txtTCS20.Size = New System.Drawing.Size(139, 20)
        Me.txtTCS20.TabIndex = 212
        Me.txtTCS20.TabStop = False
        Me.txtTCS20.Text = ""
        Me.txtTCS20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCS18
        '
        Me.txtTCS18.BackColor = System.Drawing.Color.White
        Me.txtTCS18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCS18.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCS18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCS18.Location = New System.Drawing.Point(152, 262)
        Me.txtTCS18.Multiline = True
        Me.txtTCS18.Name = "txtTCS18"
        Me.txtTCS18.Size = New System.Drawing.Size(139, 20)
        Me.txtTCS18.TabIndex = 211
        Me.txtTCS18.TabStop = False
        Me.txtTCS18.Text = ""
        Me.txtTCS18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCS17
        '
        Me.txtTCS17.BackColor = System.Drawing.Color.White
        Me.txtTCS17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCS17.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCS17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCS17.Location = New System.Drawing.Point(152, 243)
        Me.txtTCS17.Multiline = True
        Me.txtTCS17.Name = "txtTCS17"
        Me.txtTCS17.Size = New System.Drawing.Size(139, 20)
        Me.txtTCS17.TabIndex = 210
        Me.txtTCS17.TabStop = False
        Me.txtTCS17.Text = ""
        Me.txtTCS17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCS16
        '
        Me.txtTCS16.BackColor = System.Drawing.Color.White
        Me.txtTCS16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCS16.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCS16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCS16.Location = New System.Drawing.Point(152, 224)
        Me.txtTCS16.Multiline = True
        Me.txtTCS16.Name = "txtTCS16"
        Me.txtTCS16.Size = New System.Drawing.Size(139, 20)
        Me.txtTCS16.TabIndex = 209
        Me.txtTCS16.TabStop = False
        Me.txtTCS16.Text = ""
        Me.txtTCS16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCS15
        '
        Me.txtTCS15.BackColor = System.Drawing.Color.White
        Me.txtTCS15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCS15.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCS15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCS15.Location = New System.Drawing.Point(152, 205)
        Me.txtTCS15.Multiline = True
        Me.txtTCS15.Name = "txtTCS15"
        Me.txtTCS15.Size = New System.Drawing.Size(139, 20)
        Me.txtTCS15.TabIndex = 208
        Me.txtTCS15.TabStop = False
        Me.txtTCS15.Text = ""
        Me.txtTCS15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCS14
        '
        Me.txtTCS14.BackColor = System.Drawing.Color.White
        Me.txtTCS14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCS14.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCS14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCS14.Location = New System.Drawing.Point(152, 186)
        Me.txtTCS14.Multiline = True
        Me.txtTCS14.Name = "txtTCS14"
        Me.txtTCS14.Size = New System.Drawing.Size(139, 20)
        Me.txtTCS14.TabIndex = 207
        Me.txtTCS14.TabStop = False
        Me.txtTCS14.Text = ""
        Me.txtTCS14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCS13
        '
        Me.txtTCS13.BackColor = System.Drawing.Color.White
        Me.txtTCS13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCS13.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCS13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCS13.Location = New System.Drawing.Point(152, 167)
        Me.txtTCS13.Multiline = True
        Me.txtTCS13.Name = "txtTCS13"
        Me.txtTCS13.Size = New System.Drawing.Size(139, 20)
        Me.txtTCS13.TabIndex = 206
        Me.txtTCS13.TabStop = False
        Me.txtTCS13.Text = ""
        Me.txtTCS13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCS12
        '
        Me.txtTCS12.BackColor = System.Drawing.Color.White
        Me.txtTCS12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCS12.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCS12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCS12.Location = New System.Drawing.Point(152, 148)
        Me.txtTCS12.Multiline = True
        Me.txtTCS12.Name = "txtTCS12"
        Me.txtTCS12.Size = New System.Drawing.Size(139, 20)
        Me.txtTCS12.TabIndex = 205
        Me.txtTCS12.TabStop = False
        Me.txtTCS12.Text = ""
        Me.txtTCS12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCS11
        '
        Me.txtTCS11.BackColor = System.Drawing.Color.White
        Me.txtTCS11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCS11.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCS11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCS11.Location = New System.Drawing.Point(152, 129)
        Me.txtTCS11.Multiline = True
        Me.txtTCS11.Name = "txtTCS11"
        Me.txtTCS11.Size = New System.Drawing.Size(139, 20)
        Me.txtTCS11.TabIndex = 204
        Me.txtTCS11.TabStop = False
        Me.txtTCS11.Text = ""
        Me.txtTCS11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCS10
        '
        Me.txtTCS10.BackColor = System.Drawing.Color.White
        Me.txtTCS10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCS10.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCS10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCS10.Location = New System.Drawing.Point(13, 300)
        Me.txtTCS10.Multiline = True
        Me.txtTCS10.Name = "txtTCS10"
        Me.txtTCS10.Size = New System.Drawing.Size(139, 20)
        Me.txtTCS10.TabIndex = 203
        Me.txtTCS10.TabStop = False
        Me.txtTCS10.Text = ""
        Me.txtTCS10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCS9
        '
        Me.txtTCS9.BackColor = System.Drawing.Color.White
        Me.txtTCS9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCS9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCS9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCS9.Location = New System.Drawing.Point(13, 281)
        Me.txtTCS9.Multiline = True
        Me.txtTCS9.Name = "txtTCS9"
        Me.txtTCS9.Size = New System.Drawing.Size(139, 20)
        Me.txtTCS9.TabIndex = 202
        Me.txtTCS9.TabStop = False
        Me.txtTCS9.Text = ""
        Me.txtTCS9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCS8
        '
        Me.txtTCS8.BackColor = System.Drawing.Color.White
        Me.txtTCS8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCS8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCS8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCS8.Location = New System.Drawing.Point(13, 262)
        Me.txtTCS8.Multiline = True
        Me.txtTCS8.Name = "txtTCS8"
        Me.txtTCS8.Size = New System.Drawing.Size(139, 20)
        Me.txtTCS8.TabIndex = 201
        Me.txtTCS8.TabStop = False
        Me.txtTCS8.Text = ""
        Me.txtTCS8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCS7
        '
        Me.txtTCS7.BackColor = System.Drawing.Color.White
        Me.txtTCS7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCS7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCS7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCS7.Location = New System.Drawing.Point(13, 243)
        Me.txtTCS7.Multiline = True
        Me.txtTCS7.Name = "txtTCS7"
        Me.txtTCS7.Size = New System.Drawing.Size(139, 20)
        Me.txtTCS7.TabIndex = 200
        Me.txtTCS7.TabStop = False
        Me.txtTCS7.Text = ""
        Me.txtTCS7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCS6
        '
        Me.txtTCS6.BackColor = System.Drawing.Color.White
        Me.txtTCS6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCS6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCS6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCS6.Location = New System.Drawing.Point(13, 224)
        Me.txtTCS6.Multiline = True
        Me.txtTCS6.Name = "txtTCS6"
        Me.txtTCS6.Size = New System.Drawing.Size(139, 20)
        Me.txtTCS6.TabIndex = 199
        Me.txtTCS6.TabStop = False
        Me.txtTCS6.Text = ""
        Me.txtTCS6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCS5
        '
        Me.txtTCS5.BackColor = System.Drawing.Color.White
        Me.txtTCS5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCS5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCS5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCS5.Location = New System.Drawing.Point(13, 205)
        Me.txtTCS5.Multiline = True
        Me.txtTCS5.Name = "txtTCS5"
        Me.txtTCS5.Size = New System.Drawing.Size(139, 20)
        Me.txtTCS5.TabIndex = 198
        Me.txtTCS5.TabStop = False
        Me.txtTCS5.Text = ""
        Me.txtTCS5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCS4
        '
        Me.txtTCS4.BackColor = System.Drawing.Color.White
        Me.txtTCS4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCS4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCS4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCS4.Location = New System.Drawing.Point(13, 186)
        Me.txtTCS4.Multiline = True
        Me.txtTCS4.Name = "txtTCS4"
        Me.txtTCS4.Size = New System.Drawing.Size(139, 20)
        Me.txtTCS4.TabIndex = 197
        Me.txtTCS4.TabStop = False
        Me.txtTCS4.Text = ""
        Me.txtTCS4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCS3
        '
        Me.txtTCS3.BackColor = System.Drawing.Color.White
        Me.txtTCS3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCS3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCS3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCS3.Location = New System.Drawing.Point(13, 167)
        Me.txtTCS3.Multiline = True
        Me.txtTCS3.Name = "txtTCS3"
        Me.txtTCS3.Size = New System.Drawing.Size(139, 20)
        Me.txtTCS3.TabIndex = 196
        Me.txtTCS3.TabStop = False
        Me.txtTCS3.Text = ""
        Me.txtTCS3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCS2
        '
        Me.txtTCS2.BackColor = System.Drawing.Color.White
        Me.txtTCS2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCS2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCS2.Location = New System.Drawing.Point(13, 148)
        Me.txtTCS2.Multiline = True
        Me.txtTCS2.Name = "txtTCS2"
        Me.txtTCS2.Size = New System.Drawing.Size(139, 20)
        Me.txtTCS2.TabIndex = 195
        Me.txtTCS2.TabStop = False
        Me.txtTCS2.Text = ""
        Me.txtTCS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCS1
        '
        Me.txtTCS1.BackColor = System.Drawing.Color.White
        Me.txtTCS1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCS1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCS1.Location = New System.Drawing.Point(13, 129)
        Me.txtTCS1.Multiline = True
        Me.txtTCS1.Name = "txtTCS1"
        Me.txtTCS1.Size = New System.Drawing.Size(139, 20)
        Me.txtTCS1.TabIndex = 194
        Me.txtTCS1.TabStop = False
        Me.txtTCS1.Text = ""
        Me.txtTCS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.LightGray
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(13, 110)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(278, 20)
        Me.Label31.TabIndex = 193
        Me.Label31.Text = "    Single Axles"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label30.Location = New System.Drawing.Point(152, 91)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(139, 20)
        Me.Label30.TabIndex = 192
        Me.Label30.Text = "Axles / 1000 trucks"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label14.Location = New System.Drawing.Point(13, 91)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(139, 20)
        Me.Label14.TabIndex = 191
        Me.Label14.Text = "Axle load, kips"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTrafCat
        '
        Me.txtTrafCat.BackColor = System.Drawing.Color.MidnightBlue
        Me.txtTrafCat.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTrafCat.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtTrafCat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTrafCat.ForeColor = System.Drawing.SystemColors.Window
        Me.txtTrafCat.Location = New System.Drawing.Point(146, 72)
        Me.txtTrafCat.Multiline = True
        Me.txtTrafCat.Name = "txtTrafCat"
        Me.txtTrafCat.ReadOnly = True
        Me.txtTrafCat.Size = New System.Drawing.Size(145, 20)
        Me.txtTrafCat.TabIndex = 190
        Me.txtTrafCat.TabStop = False
        Me.txtTrafCat.Text = ""
        Me.txtTrafCat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.Menu
        Me.Label13.Location = New System.Drawing.Point(13, 72)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(141, 20)
        Me.Label13.TabIndex = 189
        Me.Label13.Text = "Traffic Category:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtTCTR20
        '
        Me.txtTCTR20.BackColor = System.Drawing.Color.White
        Me.txtTCTR20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCTR20.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCTR20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCTR20.Location = New System.Drawing.Point(708, 300)
        Me.txtTCTR20.Multiline = True
        Me.txtTCTR20.Name = "txtTCTR20"
        Me.txtTCTR20.Size = New System.Drawing.Size(139, 20)
        Me.txtTCTR20.TabIndex = 275
        Me.txtTCTR20.TabStop = False
        Me.txtTCTR20.Text = ""
        Me.txtTCTR20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCTR19
        '
        Me.txtTCTR19.BackColor = System.Drawing.Color.White
        Me.txtTCTR19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCTR19.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCTR19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCTR19.Location = New System.Drawing.Point(708, 281)
        Me.txtTCTR19.Multiline = True
        Me.txtTCTR19.Name = "txtTCTR19"
        Me.txtTCTR19.Size = New System.Drawing.Size(139, 20)
        Me.txtTCTR19.TabIndex = 276
        Me.txtTCTR19.TabStop = False
        Me.txtTCTR19.Text = ""
        Me.txtTCTR19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCTR17
        '
        Me.txtTCTR17.BackColor = System.Drawing.Color.White
        Me.txtTCTR17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCTR17.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCTR17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCTR17.Location = New System.Drawing.Point(708, 243)
        Me.txtTCTR17.Multiline = True
        Me.txtTCTR17.Name = "txtTCTR17"
        Me.txtTCTR17.Size = New System.Drawing.Size(139, 20)
        Me.txtTCTR17.TabIndex = 274
        Me.txtTCTR17.TabStop = False
        Me.txtTCTR17.Text = ""
        Me.txtTCTR17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCTR18
        '
        Me.txtTCTR18.BackColor = System.Drawing.Color.White
        Me.txtTCTR18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCTR18.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCTR18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCTR18.Location = New System.Drawing.Point(708, 262)
        Me.txtTCTR18.Multiline = True
        Me.txtTCTR18.Name = "txtTCTR18"
        Me.txtTCTR18.Size = New System.Drawing.Size(139, 20)
        Me.txtTCTR18.TabIndex = 273
        Me.txtTCTR18.TabStop = False
        Me.txtTCTR18.Text = ""
        Me.txtTCTR18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCTR16
        '
        Me.txtTCTR16.BackColor = System.Drawing.Color.White
        Me.txtTCTR16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCTR16.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCTR16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCTR16.Location = New System.Drawing.Point(708, 224)
        Me.txtTCTR16.Multiline = True
        Me.txtTCTR16.Name = "txtTCTR16"
        Me.txtTCTR16.Size = New System.Drawing.Size(139, 20)
        Me.txtTCTR16.TabIndex = 272
        Me.txtTCTR16.TabStop = False
        Me.txtTCTR16.Text = ""
        Me.txtTCTR16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCTR15
        '
        Me.txtTCTR15.BackColor = System.Drawing.Color.White
        Me.txtTCTR15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCTR15.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCTR15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCTR15.Location = New System.Drawing.Point(708, 205)
        Me.txtTCTR15.Multiline = True
        Me.txtTCTR15.Name = "txtTCTR15"
        Me.txtTCTR15.Size = New System.Drawing.Size(139, 20)
        Me.txtTCTR15.TabIndex = 271
        Me.txtTCTR15.TabStop = False
        Me.txtTCTR15.Text = ""
        Me.txtTCTR15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCTR14
        '
        Me.txtTCTR14.BackColor = System.Drawing.Color.White
        Me.txtTCTR14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCTR14.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCTR14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCTR14.Location = New System.Drawing.Point(708, 186)
        Me.txtTCTR14.Multiline = True
        Me.txtTCTR14.Name = "txtTCTR14"
        Me.txtTCTR14.Size = New System.Drawing.Size(139, 20)
        Me.txtTCTR14.TabIndex = 270
        Me.txtTCTR14.TabStop = False
        Me.txtTCTR14.Text = ""
        Me.txtTCTR14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCTR13
        '
        Me.txtTCTR13.BackColor = System.Drawing.Color.White
        Me.txtTCTR13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCTR13.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCTR13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCTR13.Location = New System.Drawing.Point(708, 167)
        Me.txtTCTR13.Multiline = True
        Me.txtTCTR13.Name = "txtTCTR13"
        Me.txtTCTR13.Size = New System.Drawing.Size(139, 20)
        Me.txtTCTR13.TabIndex = 269
        Me.txtTCTR13.TabStop = False
        Me.txtTCTR13.Text = ""
        Me.txtTCTR13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCTR12
        '
        Me.txtTCTR12.BackColor = System.Drawing.Color.White
        Me.txtTCTR12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCTR12.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCTR12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCTR12.Location = New System.Drawing.Point(708, 148)
        Me.txtTCTR12.Multiline = True
        Me.txtTCTR12.Name = "txtTCTR12"
        Me.txtTCTR12.Size = New System.Drawing.Size(139, 20)
        Me.txtTCTR12.TabIndex = 268
        Me.txtTCTR12.TabStop = False
        Me.txtTCTR12.Text = ""
        Me.txtTCTR12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCTR11
        '
        Me.txtTCTR11.BackColor = System.Drawing.Color.White
        Me.txtTCTR11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCTR11.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCTR11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCTR11.Location = New System.Drawing.Point(708, 129)
        Me.txtTCTR11.Multiline = True
        Me.txtTCTR11.Name = "txtTCTR11"
        Me.txtTCTR11.Size = New System.Drawing.Size(139, 20)
        Me.txtTCTR11.TabIndex = 267
        Me.txtTCTR11.TabStop = False
        Me.txtTCTR11.Text = ""
        Me.txtTCTR11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCTR10
        '
        Me.txtTCTR10.BackColor = System.Drawing.Color.White
        Me.txtTCTR10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCTR10.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCTR10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCTR10.Location = New System.Drawing.Point(569, 300)
        Me.txtTCTR10.Multiline = True
        Me.txtTCTR10.Name = "txtTCTR10"
        Me.txtTCTR10.Size = New System.Drawing.Size(139, 20)
        Me.txtTCTR10.TabIndex = 266
        Me.txtTCTR10.TabStop = False
        Me.txtTCTR10.Text = ""
        Me.txtTCTR10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCTR9
        '
        Me.txtTCTR9.BackColor = System.Drawing.Color.White
        Me.txtTCTR9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCTR9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCTR9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCTR9.Location = New System.Drawing.Point(569, 281)
        Me.txtTCTR9.Multiline = True
        Me.txtTCTR9.Name = "txtTCTR9"
        Me.txtTCTR9.Size = New System.Drawing.Size(139, 20)
        Me.txtTCTR9.TabIndex = 265
        Me.txtTCTR9.TabStop = False
        Me.txtTCTR9.Text = ""
        Me.txtTCTR9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCTR8
        '
        Me.txtTCTR8.BackColor = System.Drawing.Color.White
        Me.txtTCTR8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCTR8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCTR8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCTR8.Location = New System.Drawing.Point(569, 262)
        Me.txtTCTR8.Multiline = True
        Me.txtTCTR8.Name = "txtTCTR8"
        Me.txtTCTR8.Size = New System.Drawing.Size(139, 20)
        Me.txtTCTR8.TabIndex = 264
        Me.txtTCTR8.TabStop = False
        Me.txtTCTR8.Text = ""
        Me.txtTCTR8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCTR7
        '
        Me.txtTCTR7.BackColor = System.Drawing.Color.White
        Me.txtTCTR7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCTR7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCTR7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCTR7.Location = New System.Drawing.Point(569, 243)
        Me.txtTCTR7.Multiline = True
        Me.txtTCTR7.Name = "txtTCTR7"
        Me.txtTCTR7.Size = New System.Drawing.Size(139, 20)
        Me.txtTCTR7.TabIndex = 263
        Me.txtTCTR7.TabStop = False
        Me.txtTCTR7.Text = ""
        Me.txtTCTR7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCTR6
        '
        Me.txtTCTR6.BackColor = System.Drawing.Color.White
        Me.txtTCTR6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCTR6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCTR6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCTR6.Location = New System.Drawing.Point(569, 224)
        Me.txtTCTR6.Multiline = True
        Me.txtTCTR6.Name = "txtTCTR6"
        Me.txtTCTR6.Size = New System.Drawing.Size(139, 20)
        Me.txtTCTR6.TabIndex = 262
        Me.txtTCTR6.TabStop = False
        Me.txtTCTR6.Text = ""
        Me.txtTCTR6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCTR5
        '
        Me.txtTCTR5.BackColor = System.Drawing.Color.White
        Me.txtTCTR5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCTR5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCTR5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCTR5.Location = New System.Drawing.Point(569, 205)
        Me.txtTCTR5.Multiline = True
        Me.txtTCTR5.Name = "txtTCTR5"
        Me.txtTCTR5.Size = New System.Drawing.Size(139, 20)
        Me.txtTCTR5.TabIndex = 261
        Me.txtTCTR5.TabStop = False
        Me.txtTCTR5.Text = ""
        Me.txtTCTR5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCTR3
        '
        Me.txtTCTR3.BackColor = System.Drawing.Color.White
        Me.txtTCTR3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCTR3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCTR3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCTR3.Location = New System.Drawing.Point(569, 167)
        Me.txtTCTR3.Multiline = True
        Me.txtTCTR3.Name = "txtTCTR3"
        Me.txtTCTR3.Size = New System.Drawing.Size(139, 20)
        Me.txtTCTR3.TabIndex = 260
        Me.txtTCTR3.TabStop = False
        Me.txtTCTR3.Text = ""
        Me.txtTCTR3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCTR4
        '
        Me.txtTCTR4.BackColor = System.Drawing.Color.White
        Me.txtTCTR4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCTR4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCTR4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCTR4.Location = New System.Drawing.Point(569, 186)
        Me.txtTCTR4.Multiline = True
        Me.txtTCTR4.Name = "txtTCTR4"
        Me.txtTCTR4.Size = New System.Drawing.Size(139, 20)
        Me.txtTCTR4.TabIndex = 259
        Me.txtTCTR4.TabStop = False
        Me.txtTCTR4.Text = ""
        Me.txtTCTR4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCTR2
        '
        Me.txtTCTR2.BackColor = System.Drawing.Color.White
        Me.txtTCTR2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCTR2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCTR2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCTR2.Location = New System.Drawing.Point(569, 148)
        Me.txtTCTR2.Multiline = True
        Me.txtTCTR2.Name = "txtTCTR2"
        Me.txtTCTR2.Size = New System.Drawing.Size(139, 20)
        Me.txtTCTR2.TabIndex = 258
        Me.txtTCTR2.TabStop = False
        Me.txtTCTR2.Text = ""
        Me.txtTCTR2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTCTR1
        '
        Me.txtTCTR1.BackColor = System.Drawing.Color.White
        Me.txtTCTR1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTCTR1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTCTR1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTCTR1.Location = New System.Drawing.Point(569, 129)
        Me.txtTCTR1.Multiline = True
        Me.txtTCTR1.Name = "txtTCTR1"
        Me.txtTCTR1.Size = New System.Drawing.Size(139, 20)
        Me.txtTCTR1.TabIndex = 257
        Me.txtTCTR1.TabStop = False
        Me.txtTCTR1.Text = ""
        Me.txtTCTR1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.LightGray
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(569, 110)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(278, 20)
        Me.Label47.TabIndex = 256
        Me.Label47.Text = "    Tridem Axles"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(430, 91)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(139, 20)
        Me.Label1.TabIndex = 278
        Me.Label1.Text = "Axles / 1000 trucks"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(291, 91)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(139, 20)
        Me.Label2.TabIndex = 277
        Me.Label2.Text = "Axle load, kips"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(708, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(139, 20)
        Me.Label3.TabIndex = 280
        Me.Label3.Text = "Axles / 1000 trucks"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(569, 91)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(139, 20)
        Me.Label4.TabIndex = 279
        Me.Label4.Text = "Axle load, kips"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(820, 42)
        Me.Label5.TabIndex = 281
        Me.Label5.Text = "Enter axle loads and axles per 1000 trucks into the distribution tables below.  D" & _
        "efault values are given based on your chosen traffic category.   "
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(444, 340)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(208, 23)
        Me.Button1.TabIndex = 282
        Me.Button1.Text = "Save and Close"
        '
        'SRD3
        '
        Me.SRD3.CommandText = "SELECT SA1, SA2, SA3, SA4, SA5, SA6, SA7, SA8, SA9, SA10, ID FROM SA WHERE (ID = " & _
        "3)"
        Me.SRD3.Connection = Me.OleDbConnection1
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Jet OLEDB:Registry Path=;User ID=Admin;Jet OLEDB:Global Partial Bulk Ops=2;Jet O" & _
        "LEDB:System database=;Jet OLEDB:Global Bulk Transactions=1;Data Source=""C:\Progr" & _
        "am Files\RALVELIN\StreetPave\SPImages\StreetPave.mdb"";Provider=""Microsoft.Jet.OLEDB." & _
        "4.0"";Jet OLEDB:Don't Copy Locale on Compact=False;Jet OLEDB:SFP=False;Jet OLEDB:" & _
        "Encrypt Database=False;Jet OLEDB:Create System Database=False;Jet OLEDB:Compact " & _
        "Without Replica Repair=False;Jet OLEDB:Database Locking Mode=1;Mode=Share Deny N" & _
        "one;Extended Properties=;Jet OLEDB:Engine Type=5"
        '
        'TRD1
        '
        Me.TRD1.CommandText = "SELECT TA1, TA2, TA3, TA4, TA5, TA6, TA7, TA8, TA9, TA10, ID FROM TA WHERE (ID = 1" & _
        ")"
        Me.TRD1.Connection = Me.OleDbConnection1
        '
        'TRD3
        '
        Me.TRD3.CommandText = "SELECT TA1, TA2, TA3, TA4, TA5, TA6, TA7, TA8, TA9, TA10, ID FROM TA WHERE (ID = 3" & _
        ")"
        Me.TRD3.Connection = Me.OleDbConnection1
        '
        'SRD1
        '
        Me.SRD1.CommandText = "SELECT SA1, SA2, SA3, SA4, SA5, SA6, SA7, SA8, SA9, SA10, ID FROM SA WHERE (ID = 1" & _
        ")"
        Me.SRD1.Connection = Me.OleDbConnection1
        '
        'TRRD1
        '
        Me.TRRD1.CommandText = "SELECT TR1, TR2, TR3, TR4, TR5, TR6, TR7, TR8, TR9, TR10, ID FROM TRIDEMS WHERE (I" & _
        "D = 1)"
        Me.TRRD1.Connection = Me.OleDbConnection1
        '
        'TRRD3
        '
        Me.TRRD3.CommandText = "SELECT TR1, TR2, TR3, TR4, TR5, TR6, TR7, TR8, TR9, TR10, ID FROM TRIDEMS WHERE (I" & _
        "D = 3)"
        Me.TRRD3.Connection = Me.OleDbConnection1
        '
        'SA3
        '
        Me.SA3.CommandText = "UPDATE SA SET SA1 = ?, SA10 = ?, SA2 = ?, SA3 = ?, SA4 = ?, SA5 = ?, SA6 = ?, SA7 " & _
        "= ?, SA8 = ?, SA9 = ?, ID = ? WHERE (ID = 3)"
        Me.SA3.Connection = Me.OleDbConnection1
        Me.SA3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SA1", System.Data.OleDb.OleDbType.VarWChar, 50, "SA1"))
        Me.SA3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SA10", System.Data.OleDb.OleDbType.VarWChar, 50, "SA10"))
        Me.SA3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SA2", System.Data.OleDb.OleDbType.VarWChar, 50, "SA2"))
        Me.SA3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SA3", System.Data.OleDb.OleDbType.VarWChar, 50, "SA3"))
        Me.SA3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SA4", System.Data.OleDb.OleDbType.VarWChar, 50, "SA4"))
        Me.SA3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SA5", System.Data.OleDb.OleDbType.VarWChar, 50, "SA5"))
        Me.SA3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SA6", System.Data.OleDb.OleDbType.VarWChar, 50, "SA6"))
        Me.SA3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SA7", System.Data.OleDb.OleDbType.VarWChar, 50, "SA7"))
        Me.SA3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SA8", System.Data.OleDb.OleDbType.VarWChar, 50, "SA8"))
        Me.SA3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SA9", System.Data.OleDb.OleDbType.VarWChar, 50, "SA9"))
        Me.SA3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.[Integer], 0, "ID"))
        '
        'TA1
        '
        Me.TA1.CommandText = "UPDATE TA SET TA1 = ?, TA10 = ?, TA2 = ?, TA3 = ?, TA4 = ?, TA5 = ?, TA6 = ?, TA7 " & _
        "= ?, TA8 = ?, TA9 = ?, ID = ? WHERE (ID = 1)"
        Me.TA1.Connection = Me.OleDbConnection1
        Me.TA1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TA1", System.Data.OleDb.OleDbType.VarWChar, 50, "TA1"))
        Me.TA1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TA10", System.Data.OleDb.OleDbType.VarWChar, 50, "TA10"))
        Me.TA1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TA2", System.Data.OleDb.OleDbType.VarWChar, 50, "TA2"))
        Me.TA1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TA3", System.Data.OleDb.OleDbType.VarWChar, 50, "TA3"))
        Me.TA1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TA4", System.Data.OleDb.OleDbType.VarWChar, 50, "TA4"))
        Me.TA1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TA5", System.Data.OleDb.OleDbType.VarWChar, 50, "TA5"))
        Me.TA1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TA6", System.Data.OleDb.OleDbType.VarWChar, 50, "TA6"))
        Me.TA1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TA7", System.Data.OleDb.OleDbType.VarWChar, 50, "TA7"))
        Me.TA1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TA8", System.Data.OleDb.OleDbType.VarWChar, 50, "TA8"))
        Me.TA1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TA9", System.Data.OleDb.OleDbType.VarWChar, 50, "TA9"))
        Me.TA1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.[Integer], 0, "ID"))
        '
        'TR1
        '
        Me.TR1.CommandText = "UPDATE TRIDEMS SET TR1 = ?, TR10 = ?, TR2 = ?, TR3 = ?, TR4 = ?, TR5 = ?, TR6 = ?," & _
        " TR7 = ?, TR8 = ?, TR9 = ?, ID = ? WHERE (ID = 1)"
        Me.TR1.Connection = Me.OleDbConnection1
        Me.TR1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TR1", System.Data.OleDb.OleDbType.VarWChar, 50, "TR1"))
        Me.TR1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TR10", System.Data.OleDb.OleDbType.VarWChar, 50, "TR10"))
        Me.TR1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TR2", System.Data.OleDb.OleDbType.VarWChar, 50, "TR2"))
        Me.TR1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TR3", System.Data.OleDb.OleDbType.VarWChar, 50, "TR3"))
        Me.TR1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TR4", System.Data.OleDb.OleDbType.VarWChar, 50, "TR4"))
        Me.TR1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TR5", System.Data.OleDb.OleDbType.VarWChar, 50, "TR5"))
        Me.TR1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TR6", System.Data.OleDb.OleDbType.VarWChar, 50, "TR6"))
        Me.TR1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TR7", System.Data.OleDb.OleDbType.VarWChar, 50, "TR7"))
        Me.TR1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TR8", System.Data.OleDb.OleDbType.VarWChar, 50, "TR8"))
        Me.TR1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TR9", System.Data.OleDb.OleDbType.VarWChar, 50, "TR9"))
        Me.TR1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.[Integer], 0, "ID"))
        '
        'TR3
        '
        Me.TR3.CommandText = "UPDATE TRIDEMS SET TR1 = ?, TR10 = ?, TR2 = ?, TR3 = ?, TR4 = ?, TR5 = ?, TR6 = ?," & _
        " TR7 = ?, TR8 = ?, TR9 = ?, ID = ? WHERE (ID = 3)"
        Me.TR3.Connection = Me.OleDbConnection1
        Me.TR3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TR1", System.Data.OleDb.OleDbType.VarWChar, 50, "TR1"))
        Me.TR3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TR10", System.Data.OleDb.OleDbType.VarWChar, 50, "TR10"))
        Me.TR3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TR2", System.Data.OleDb.OleDbType.VarWChar, 50, "TR2"))
        Me.TR3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TR3", System.Data.OleDb.OleDbType.VarWChar, 50, "TR3"))
        Me.TR3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TR4", System.Data.OleDb.OleDbType.VarWChar, 50, "TR4"))
        Me.TR3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TR5", System.Data.OleDb.OleDbType.VarWChar, 50, "TR5"))
        Me.TR3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TR6", System.Data.OleDb.OleDbType.VarWChar, 50, "TR6"))
        Me.TR3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TR7", System.Data.OleDb.OleDbType.VarWChar, 50, "TR7"))
        Me.TR3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TR8", System.Data.OleDb.OleDbType.VarWChar, 50, "TR8"))
        Me.TR3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TR9", System.Data.OleDb.OleDbType.VarWChar, 50, "TR9"))
        Me.TR3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.[Integer], 0, "ID"))
        '
        'SA1
        '
        Me.SA1.CommandText = "UPDATE SA SET SA1 = ?, SA10 = ?, SA2 = ?, SA3 = ?, SA4 = ?, SA5 = ?, SA6 = ?, SA7 " & _
        "= ?, SA8 = ?, SA9 = ?, ID = ? WHERE (ID = 1)"
        Me.SA1.Connection = Me.OleDbConnection1
        Me.SA1.Parameters.Add(New System.Data.OleDb.OleDbParameter("SA1", System.Data.OleDb.OleDbType.VarWChar, 50, "SA1"))
        Me.SA1.Parameters.Add(New System.Data.OleDb.OleDbParameter("SA10", System.Data.OleDb.OleDbType.VarWChar, 50, "SA10"))
        Me.SA1.Parameters.Add(New System.Data.OleDb.OleDbParameter("SA2", System.Data.OleDb.OleDbType.VarWChar, 50, "SA2"))
        Me.SA1.Parameters.Add(New System.Data.OleDb.OleDbParameter("SA3", System.Data.OleDb.OleDbType.VarWChar, 50, "SA3"))
        Me.SA1.Parameters.Add(New System.Data.OleDb.OleDbParameter("SA4", System.Data.OleDb.OleDbType.VarWChar, 50, "SA4"))
        Me.SA1.Parameters.Add(New System.Data.OleDb.OleDbParameter("SA5", System.Data.OleDb.OleDbType.VarWChar, 50, "SA5"))
        Me.SA1.Parameters.Add(New System.Data.OleDb.OleDbParameter("SA6", System.Data.OleDb.OleDbType.VarWChar, 50, "SA6"))
        Me.SA1.Parameters.Add(New System.Data.OleDb.OleDbParameter("SA7", System.Data.OleDb.OleDbType.VarWChar, 50, "SA7"))
        Me.SA1.Parameters.Add(New System.Data.OleDb.OleDbParameter("SA8", System.Data.OleDb.OleDbType.VarWChar, 50, "SA8"))
        Me.SA1.Parameters.Add(New System.Data.OleDb.OleDbParameter("SA9", System.Data.OleDb.OleDbType.VarWChar, 50, "SA9"))
        Me.SA1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.[Integer], 0, "ID"))
        '
        'TA3
        '
        Me.TA3.CommandText = "UPDATE TA SET TA1 = ?, TA10 = ?, TA2 = ?, TA3 = ?, TA4 = ?, TA5 = ?, TA6 = ?, TA7 " & _
        "= ?, TA8 = ?, TA9 = ?, ID = ? WHERE (ID = 3)"
        Me.TA3.Connection = Me.OleDbConnection1
        Me.TA3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TA1", System.Data.OleDb.OleDbType.VarWChar, 50, "TA1"))
        Me.TA3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TA10", System.Data.OleDb.OleDbType.VarWChar, 50, "TA10"))
        Me.TA3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TA2", System.Data.OleDb.OleDbType.VarWChar, 50, "TA2"))
        Me.TA3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TA3", System.Data.OleDb.OleDbType.VarWChar, 50, "TA3"))
        Me.TA3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TA4", System.Data.OleDb.OleDbType.VarWChar, 50, "TA4"))
        Me.TA3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TA5", System.Data.OleDb.OleDbType.VarWChar, 50, "TA5"))
        Me.TA3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TA6", System.Data.OleDb.OleDbType.VarWChar, 50, "TA6"))
        Me.TA3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TA7", System.Data.OleDb.OleDbType.VarWChar, 50, "TA7"))
        Me.TA3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TA8", System.Data.OleDb.OleDbType.VarWChar, 50, "TA8"))
        Me.TA3.Parameters.Add(New System.Data.OleDb.OleDbParameter("TA9", System.Data.OleDb.OleDbType.VarWChar, 50, "TA9"))
        Me.TA3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.[Integer], 0, "ID"))
        '
        'Results
        '
        Me.Results.CommandText = "UPDATE Results SET ActivatedFrom = ?, ID = ? WHERE (ID = 1)"
        Me.Results.Connection = Me.OleDbConnection1
        Me.Results.Parameters.Add(New System.Data.OleDb.OleDbParameter("ActivatedFrom", System.Data.OleDb.OleDbType.Variant, 255, "ActivatedFrom"))
        Me.Results.Parameters.Add(New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.[Integer], 0, "ID"))
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(200, 340)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(229, 23)
        Me.Button2.TabIndex = 283
        Me.Button2.Text = "Set All Values to Zero"
        '
        'UserDefinedTraffic
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.ClientSize = New System.Drawing.Size(861, 394)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtTCTR20)
        Me.Controls.Add(Me.txtTCTR19)
        Me.Controls.Add(Me.txtTCTR17)
        Me.Controls.Add(Me.txtTCTR18)
        Me.Controls.Add(Me.txtTCTR16)
        Me.Controls.Add(Me.txtTCTR15)
        Me.Controls.Add(Me.txtTCTR14)
        Me.Controls.Add(Me.txtTCTR13)
        Me.Controls.Add(Me.txtTCTR12)
        Me.Controls.Add(Me.txtTCTR11)
        Me.Controls.Add(Me.txtTCTR10)
        Me.Controls.Add(Me.txtTCTR9)
        Me.Controls.Add(Me.txtTCTR8)
        Me.Controls.Add(Me.txtTCTR7)
        Me.Controls.Add(Me.txtTCTR6)
        Me.Controls.Add(Me.txtTCTR5)
        Me.Controls.Add(Me.txtTCTR3)
        Me.Controls.Add(Me.txtTCTR4)
        Me.Controls.Add(Me.txtTCTR2)
        Me.Controls.Add(Me.txtTCTR1)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.txtTCT20)
        Me.Controls.Add(Me.txtTCT19)
        Me.Controls.Add(Me.txtTCT17)
        Me.Controls.Add(Me.txtTCT18)
        Me.Controls.Add(Me.txtTCT16)
        Me.Controls.Add(Me.txtTCT15)
        Me.Controls.Add(Me.txtTCT14)
        Me.Controls.Add(Me.txtTCT13)
        Me.Controls.Add(Me.txtTCT12)
        Me.Controls.Add(Me.txtTCT11)
        Me.Controls.Add(Me.txtTCT10)
        Me.Controls.Add(Me.txtTCT9)
        Me.Controls.Add(Me.txtTCT8)
        Me.Controls.Add(Me.txtTCT7)
        Me.Controls.Add(Me.txtTCT6)
        Me.Controls.Add(Me.txtTCT5)
        Me.Controls.Add(Me.txtTCT3)
        Me.Controls.Add(Me.txtTCT4)
        Me.Controls.Add(Me.txtTCT2)
        Me.Controls.Add(Me.txtTCT1)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.txtTCS19)
        Me.Controls.Add(Me.txtTCS20)
        Me.Controls.Add(Me.txtTCS18)
        Me.Controls.Add(Me.txtTCS17)
        Me.Controls.Add(Me.txtTCS16)
        Me.Controls.Add(Me.txtTCS15)
        Me.Controls.Add(Me.txtTCS14)
        Me.Controls.Add(Me.txtTCS13)
        Me.Controls.Add(Me.txtTCS12)
        Me.Controls.Add(Me.txtTCS11)
        Me.Controls.Add(Me.txtTCS10)
        Me.Controls.Add(Me.txtTCS9)
        Me.Controls.Add(Me.txtTCS8)
        Me.Controls.Add(Me.txtTCS7)
        Me.Controls.Add(Me.txtTCS6)
        Me.Controls.Add(Me.txtTCS5)
        Me.Controls.Add(Me.txtTCS4)
        Me.Controls.Add(Me.txtTCS3)
        Me.Controls.Add(Me.txtTCS2)
        Me.Controls.Add(Me.txtTCS1)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtTrafCat)
        Me.Controls.Add(Me.Label13)
        Me.Name = "UserDefinedTraffic"
        Me.Text = "User Defined Traffic Distribution"
        Me.ResumeLayout(False)

    End Sub

End Class
