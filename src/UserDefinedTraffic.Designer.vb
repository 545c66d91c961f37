Partial Class UserDefinedTraffic
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtTCT20 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCT19 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCT17 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCT18 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCT16 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCT15 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCT14 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCT13 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCT12 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCT11 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCT10 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCT9 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCT8 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCT7 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCT6 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCT5 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCT3 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCT4 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCT2 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCT1 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtTCS19 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCS20 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCS18 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCS17 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCS16 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCS15 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCTR15 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTCS12 As System.Windows.Forms.TextBox
    Friend WithEvents TA1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents txtTCS13 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCS14 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCS8 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCS1 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCS11 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCS2 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCS3 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCS4 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCS5 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCS6 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCS7 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCS9 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCS10 As System.Windows.Forms.TextBox
    Friend WithEvents txtTrafCat As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TA3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SA3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents SA1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TRRD1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents SRD1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TRD1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents SRD3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TRRD3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TRD3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents txtTCTR1 As System.Windows.Forms.TextBox
    Friend WithEvents TR3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TR1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents txtTCTR2 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCTR4 As System.Windows.Forms.TextBox
    Friend WithEvents Results As System.Data.OleDb.OleDbCommand
    Friend WithEvents txtTCTR3 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCTR5 As System.Windows.Forms.TextBox
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents txtTCTR6 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents txtTCTR7 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCTR8 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCTR9 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCTR10 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCTR11 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCTR12 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtTCTR13 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtTCTR14 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtTCTR16 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCTR18 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCTR17 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCTR20 As System.Windows.Forms.TextBox
    Friend WithEvents txtTCTR19 As System.Windows.Forms.TextBox
End Class
