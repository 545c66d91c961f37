Option Strict Off
Option Explicit On

Imports System.Data.OleDb

Partial Public Class UserDefinedTraffic
    Inherits System.Windows.Forms.Form

End Class
