Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports CrystalDecisions.Windows.Forms

Partial Public Class FrmFatigueErosionCalc2
    Inherits System.Windows.Forms.Form

#Region "Variable Deceleration"
#End Region

End Class
