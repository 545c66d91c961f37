Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.OleDb

Partial Public Class Form8
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


#End Region

End Class
