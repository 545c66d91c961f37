Partial Public Class Defaults
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents PicBoxAsphType As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GBRegion As System.Windows.Forms.GroupBox
    Friend WithEvents RadbtnRegion1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadbtnRegion2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadbtnRegion3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GlobalRD As System.Data.OleDb.OleDbCommand
    Friend WithEvents txtterminal As System.Windows.Forms.TextBox
    Friend WithEvents RadbtnUnits2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadbtnUnits1 As System.Windows.Forms.RadioButton
    Friend WithEvents txtslabs As System.Windows.Forms.TextBox
    Friend WithEvents btnglobal As System.Windows.Forms.Button
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents Gbl As System.Data.OleDb.OleDbCommand
    Friend WithEvents btnHelpSlabsCracked As System.Windows.Forms.Button
    Friend WithEvents btnTermServ As System.Windows.Forms.Button
    Friend WithEvents LoadDefaults As System.Data.OleDb.OleDbCommand
    Friend WithEvents CANADA As System.Windows.Forms.Label
    Friend WithEvents ResultsRD As System.Data.OleDb.OleDbCommand
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Defaults))
        Me.PicBoxAsphType = New System.Windows.Forms.PictureBox
        Me.RadbtnRegion1 = New System.Windows.Forms.RadioButton
        Me.RadbtnRegion2 = New System.Windows.Forms.RadioButton
        Me.RadbtnRegion3 = New System.Windows.Forms.RadioButton
        Me.txtterminal = New System.Windows.Forms.TextBox
        Me.txtslabs = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.btnglobal = New System.Windows.Forms.Button
        Me.GBRegion = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadbtnUnits2 = New System.Windows.Forms.RadioButton
        Me.RadbtnUnits1 = New System.Windows.Forms.RadioButton
        Me.lblHeader = New System.Windows.Forms.Label
        Me.GlobalRD = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.Gbl = New System.Data.OleDb.OleDbCommand
        Me.btnHelpSlabsCracked = New System.Windows.Forms.Button
        Me.btnTermServ = New System.Windows.Forms.Button
        Me.LoadDefaults = New System.Data.OleDb.OleDbCommand
        Me.CANADA = New System.Windows.Forms.Label
        Me.ResultsRD = New System.Data.OleDb.OleDbCommand
        Me.GBRegion.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PicBoxAsphType
        '
        Me.PicBoxAsphType.Enabled = False
        Me.PicBoxAsphType.Image = CType(resources.GetObject("PicBoxAsphType.Image"), System.Drawing.Image)
        Me.PicBoxAsphType.Location = New System.Drawing.Point(312, 56)
        Me.PicBoxAsphType.Name = "PicBoxAsphType"
        Me.PicBoxAsphType.Size = New System.Drawing.Size(680, 488)
        Me.PicBoxAsphType.TabIndex = 198
        Me.PicBoxAsphType.TabStop = False
        '
        'RadbtnRegion1
        '
        Me.RadbtnRegion1.BackColor = System.Drawing.Color.White
        Me.RadbtnRegion1.Checked = True
        Me.RadbtnRegion1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadbtnRegion1.Location = New System.Drawing.Point(40, 24)
        Me.RadbtnRegion1.Name = "RadbtnRegion1"
        Me.RadbtnRegion1.Size = New System.Drawing.Size(208, 24)
        Me.RadbtnRegion1.TabIndex = 200
        Me.RadbtnRegion1.TabStop = True
        Me.RadbtnRegion1.Text = "          MAAT = 45°F"
        '
        'RadbtnRegion2
        '
        Me.RadbtnRegion2.BackColor = System.Drawing.Color.White
        Me.RadbtnRegion2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadbtnRegion2.Location = New System.Drawing.Point(40, 56)
        Me.RadbtnRegion2.Name = "RadbtnRegion2"
        Me.RadbtnRegion2.Size = New System.Drawing.Size(208, 24)
        Me.RadbtnRegion2.TabIndex = 201
        Me.RadbtnRegion2.Text = "          MAAT = 60°F"
        '
        'RadbtnRegion3
        '
        Me.RadbtnRegion3.BackColor = System.Drawing.Color.White
        Me.RadbtnRegion3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadbtnRegion3.Location = New System.Drawing.Point(40, 88)
        Me.RadbtnRegion3.Name = "RadbtnRegion3"
        Me.RadbtnRegion3.Size = New System.Drawing.Size(208, 24)
        Me.RadbtnRegion3.TabIndex = 202
        Me.RadbtnRegion3.Text = "          MAAT = 75°F"
        '
        'txtterminal
        '
        Me.txtterminal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtterminal.Location = New System.Drawing.Point(40, 336)
        Me.txtterminal.Name = "txtterminal"
        Me.txtterminal.Size = New System.Drawing.Size(56, 30)
        Me.txtterminal.TabIndex = 203
        Me.txtterminal.Text = "2"
        Me.txtterminal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtslabs
        '
        Me.txtslabs.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtslabs.Location = New System.Drawing.Point(40, 432)
        Me.txtslabs.Name = "txtslabs"
        Me.txtslabs.Size = New System.Drawing.Size(56, 30)
        Me.txtslabs.TabIndex = 204
        Me.txtslabs.Text = "15"
        Me.txtslabs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(288, 32)
        Me.Label2.TabIndex = 205
        Me.Label2.Text = "1. Region (refer to map)"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(56, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 8)
        Me.Label3.TabIndex = 206
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Yellow
        Me.Label4.Location = New System.Drawing.Point(56, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 8)
        Me.Label4.TabIndex = 207
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(56, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 8)
        Me.Label5.TabIndex = 208
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 304)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(288, 23)
        Me.Label6.TabIndex = 209
        Me.Label6.Text = "3. Terminal Serviceability"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 376)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(288, 32)
        Me.Label7.TabIndex = 210
        Me.Label7.Text = "4. Percent of Concrete Slabs "
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(38, 400)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(294, 32)
        Me.Label8.TabIndex = 211
        Me.Label8.Text = "Cracked at End of Design Life"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(104, 432)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 23)
        Me.Label9.TabIndex = 212
        Me.Label9.Text = "%"
        '
        'btnglobal
        '
        Me.btnglobal.BackColor = System.Drawing.Color.Gainsboro
        Me.btnglobal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnglobal.Location = New System.Drawing.Point(40, 480)
        Me.btnglobal.Name = "btnglobal"
        Me.btnglobal.Size = New System.Drawing.Size(256, 32)
        Me.btnglobal.TabIndex = 213
        '
        'GBRegion
        '
        Me.GBRegion.Controls.Add(Me.Label4)
        Me.GBRegion.Controls.Add(Me.RadbtnRegion2)
        Me.GBRegion.Controls.Add(Me.Label3)
        Me.GBRegion.Controls.Add(Me.Label5)
        Me.GBRegion.Controls.Add(Me.RadbtnRegion1)
        Me.GBRegion.Controls.Add(Me.RadbtnRegion3)
        Me.GBRegion.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBRegion.Location = New System.Drawing.Point(0, 72)
        Me.GBRegion.Name = "GBRegion"
        Me.GBRegion.Size = New System.Drawing.Size(320, 120)
        Me.GBRegion.TabIndex = 214
        Me.GBRegion.TabStop = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(0, 64)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(320, 23)
        Me.Label10.TabIndex = 215
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(0, 184)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(320, 8)
        Me.Label11.TabIndex = 216
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(-8, 288)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(320, 8)
        Me.Label1.TabIndex = 220
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(16, 200)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(288, 23)
        Me.Label12.TabIndex = 217
        Me.Label12.Text = "2. Units"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(-8, 200)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(320, 23)
        Me.Label13.TabIndex = 219
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadbtnUnits2)
        Me.GroupBox1.Controls.Add(Me.RadbtnUnits1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 208)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(328, 88)
        Me.GroupBox1.TabIndex = 218
        Me.GroupBox1.TabStop = False
        '
        'RadbtnUnits2
        '
        Me.RadbtnUnits2.BackColor = System.Drawing.Color.White
        Me.RadbtnUnits2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadbtnUnits2.Location = New System.Drawing.Point(40, 56)
        Me.RadbtnUnits2.Name = "RadbtnUnits2"
        Me.RadbtnUnits2.Size = New System.Drawing.Size(208, 24)
        Me.RadbtnUnits2.TabIndex = 201
        Me.RadbtnUnits2.Text = "Metric"
        '
        'RadbtnUnits1
        '
        Me.RadbtnUnits1.BackColor = System.Drawing.Color.White
        Me.RadbtnUnits1.Checked = True
        Me.RadbtnUnits1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadbtnUnits1.Location = New System.Drawing.Point(40, 24)
        Me.RadbtnUnits1.Name = "RadbtnUnits1"
        Me.RadbtnUnits1.Size = New System.Drawing.Size(208, 32)
        Me.RadbtnUnits1.TabIndex = 200
        Me.RadbtnUnits1.TabStop = True
        Me.RadbtnUnits1.Text = "English"
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.Color.White
        Me.lblHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.Location = New System.Drawing.Point(8, 8)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(912, 48)
        Me.lblHeader.TabIndex = 221
        '
        'GlobalRD
        '
        Me.GlobalRD.CommandText = "SELECT Region, Units, Terminal, SlabsCracked, FirstUse, ID FROM GblValues WHERE " & _
            "(ID = 1)"
        Me.GlobalRD.Connection = Me.OleDbConnection1
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Jet OLEDB:Registry Path=;User ID=Admin;Jet OLEDB:Global Partial Bulk Ops=2;Jet OL" & _
            "EDB:System database=;Jet OLEDB:Global Bulk Transactions=1;Data Source=""C:\Progra" & _
            "m Files\RALVELIN\StreetPave\SPImages\StreetPave.mdb"";Provider=""Microsoft.Jet.OLEDB.4" & _
            ".0"";Jet OLEDB:Don't Copy Locale on Compact=False;Jet OLEDB:SFP=False;Jet OLEDB:E" & _
            "ncrypt Database=False;Jet OLEDB:Create System Database=False;Jet OLEDB:Compact W" & _
            "ithout Replica Repair=False;Jet OLEDB:Database Locking Mode=1;Mode=Share Deny No" & _
            "ne;Extended Properties=;Jet OLEDB:Engine Type=5"
        '
        'Gbl
        '
        Me.Gbl.CommandText = "UPDATE GblValues SET Region = ?, Units = ?, Terminal = ?, SlabsCracked = ?, First" & _
            "Use = ?, ID = ? WHERE (ID = 1)"
        Me.Gbl.Connection = Me.OleDbConnection1
        Me.Gbl.Parameters.Add(New System.Data.OleDb.OleDbParameter("Region", System.Data.OleDb.OleDbType.VarWChar, 50, "Region"))
        Me.Gbl.Parameters.Add(New System.Data.OleDb.OleDbParameter("Units", System.Data.OleDb.OleDbType.VarWChar, 50, "Units"))
        Me.Gbl.Parameters.Add(New System.Data.OleDb.OleDbParameter("Terminal", System.Data.OleDb.OleDbType.VarWChar, 50, "Terminal"))
        Me.Gbl.Parameters.Add(New System.Data.OleDb.OleDbParameter("SlabsCracked", System.Data.OleDb.OleDbType.VarWChar, 50, "SlabsCracked"))
        Me.Gbl.Parameters.Add(New System.Data.OleDb.OleDbParameter("FirstUse", System.Data.OleDb.OleDbType.VarWChar, 50, "FirstUse"))
        Me.Gbl.Parameters.Add(New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.Integer, 0, "ID"))
        '
        'btnHelpSlabsCracked
        '
        Me.btnHelpSlabsCracked.BackColor = System.Drawing.Color.Gainsboro
        Me.btnHelpSlabsCracked.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHelpSlabsCracked.Location = New System.Drawing.Point(136, 432)
        Me.btnHelpSlabsCracked.Name = "btnHelpSlabsCracked"
        Me.btnHelpSlabsCracked.Size = New System.Drawing.Size(100, 32)
        Me.btnHelpSlabsCracked.TabIndex = 223
        Me.btnHelpSlabsCracked.Text = "Help"
        '
        'btnTermServ
        '
        Me.btnTermServ.BackColor = System.Drawing.Color.Gainsboro
        Me.btnTermServ.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTermServ.Location = New System.Drawing.Point(136, 336)
        Me.btnTermServ.Name = "btnTermServ"
        Me.btnTermServ.Size = New System.Drawing.Size(100, 32)
        Me.btnTermServ.TabIndex = 224
        Me.btnTermServ.Text = "Help"
        '
        'LoadDefaults
        '
        Me.LoadDefaults.CommandText = "UPDATE Results SET ID = ?, KValuefromCalc = ?, MRSGfromCalc = ?, CBaseTH1 = ?, C" & _
            "BaseTH2 = ?, CBaseTH3 = ?, CBaseType1 = ?, CBaseType2 = ?, CBaseType3 = ?, RadMR" & _
            "SG = ?, MRSGCBR = ?, MRSGRV = ?, MRSGRV2 = ?, CBLayers = ?, MRSB1 = ?, MRSB2 = ?" & _
            ", MRSB3 = ?, CBaseIndex1 = ?, CBaseIndex2 = ?, CBaseIndex3 = ? WHERE (ID = 1)"
        Me.LoadDefaults.Connection = Me.OleDbConnection1
        Me.LoadDefaults.Parameters.Add(New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.Integer, 0, "ID"))
        Me.LoadDefaults.Parameters.Add(New System.Data.OleDb.OleDbParameter("KValuefromCalc", System.Data.OleDb.OleDbType.VarWChar, 50, "KValuefromCalc"))
        Me.LoadDefaults.Parameters.Add(New System.Data.OleDb.OleDbParameter("MRSGfromCalc", System.Data.OleDb.OleDbType.VarWChar, 50, "MRSGfromCalc"))
        Me.LoadDefaults.Parameters.Add(New System.Data.OleDb.OleDbParameter("CBaseTH1", System.Data.OleDb.OleDbType.VarWChar, 50, "CBaseTH1"))
        Me.LoadDefaults.Parameters.Add(New System.Data.OleDb.OleDbParameter("CBaseTH2", System.Data.OleDb.OleDbType.VarWChar, 50, "CBaseTH2"))
        Me.LoadDefaults.Parameters.Add(New System.Data.OleDb.OleDbParameter("CBaseTH3", System.Data.OleDb.OleDbType.VarWChar, 50, "CBaseTH3"))
        Me.LoadDefaults.Parameters.Add(New System.Data.OleDb.OleDbParameter("CBaseType1", System.Data.OleDb.OleDbType.VarWChar, 50, "CBaseType1"))
        Me.LoadDefaults.Parameters.Add(New System.Data.OleDb.OleDbParameter("CBaseType2", System.Data.OleDb.OleDbType.VarWChar, 255, "CBaseType2"))
        Me.LoadDefaults.Parameters.Add(New System.Data.OleDb.OleDbParameter("CBaseType3", System.Data.OleDb.OleDbType.VarWChar, 50, "CBaseType3"))
        Me.LoadDefaults.Parameters.Add(New System.Data.OleDb.OleDbParameter("RadMRSG", System.Data.OleDb.OleDbType.VarWChar, 50, "RadMRSG"))
        Me.LoadDefaults.Parameters.Add(New System.Data.OleDb.OleDbParameter("MRSGCBR", System.Data.OleDb.OleDbType.VarWChar, 50, "MRSGCBR"))
        Me.LoadDefaults.Parameters.Add(New System.Data.OleDb.OleDbParameter("MRSGRV", System.Data.OleDb.OleDbType.VarWChar, 50, "MRSGRV"))
        Me.LoadDefaults.Parameters.Add(New System.Data.OleDb.OleDbParameter("MRSGRV2", System.Data.OleDb.OleDbType.VarWChar, 255, "MRSGRV2"))
        Me.LoadDefaults.Parameters.Add(New System.Data.OleDb.OleDbParameter("CBLayers", System.Data.OleDb.OleDbType.VarWChar, 50, "CBLayers"))
        Me.LoadDefaults.Parameters.Add(New System.Data.OleDb.OleDbParameter("MRSB1", System.Data.OleDb.OleDbType.VarWChar, 50, "MRSB1"))
        Me.LoadDefaults.Parameters.Add(New System.Data.OleDb.OleDbParameter("MRSB2", System.Data.OleDb.OleDbType.VarWChar, 50, "MRSB2"))
        Me.LoadDefaults.Parameters.Add(New System.Data.OleDb.OleDbParameter("MRSB3", System.Data.OleDb.OleDbType.VarWChar, 50, "MRSB3"))
        Me.LoadDefaults.Parameters.Add(New System.Data.OleDb.OleDbParameter("CBaseIndex1", System.Data.OleDb.OleDbType.VarWChar, 50, "CBaseIndex1"))
        Me.LoadDefaults.Parameters.Add(New System.Data.OleDb.OleDbParameter("CBaseIndex2", System.Data.OleDb.OleDbType.VarWChar, 50, "CBaseIndex2"))
        Me.LoadDefaults.Parameters.Add(New System.Data.OleDb.OleDbParameter("CBaseIndex3", System.Data.OleDb.OleDbType.VarWChar, 50, "CBaseIndex3"))
        '
        'CANADA
        '
        Me.CANADA.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.CANADA.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CANADA.ForeColor = System.Drawing.Color.White
        Me.CANADA.Location = New System.Drawing.Point(536, 96)
        Me.CANADA.Name = "CANADA"
        Me.CANADA.Size = New System.Drawing.Size(192, 32)
        Me.CANADA.TabIndex = 225
        Me.CANADA.Text = "CANADA"
        Me.CANADA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultsRD
        '
        Me.ResultsRD.CommandText = "SELECT KValuefromCalc, MRSGfromCalc, CBaseTH1, CBaseTH2, CBaseTH3, CBaseType1, C" & _
            "BaseType2, CBaseType3, CBLayers FROM Results WHERE (ID = 1)"
        Me.ResultsRD.Connection = Me.OleDbConnection1
        '
        'Defaults
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(992, 544)
        Me.Controls.Add(Me.CANADA)
        Me.Controls.Add(Me.btnTermServ)
        Me.Controls.Add(Me.btnHelpSlabsCracked)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.btnglobal)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtslabs)
        Me.Controls.Add(Me.txtterminal)
        Me.Controls.Add(Me.PicBoxAsphType)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.GBRegion)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Defaults"
        Me.Text = "StreetPave Global Settings"
        Me.GBRegion.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
