' Stand-in for the report engine's viewer control, which can't be had here. It renders nothing:
' it only shows the file name of the report handed to it as ReportSource.
Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.Label

        Private mReportSource As Object

        Public Property ActiveViewIndex As Integer
        Public Property DisplayGroupTree As Boolean
        Public Property ShowCloseButton As Boolean
        Public Property ShowGotoPageButton As Boolean
        Public Property ShowGroupTreeButton As Boolean
        Public Property ShowPageNavigateButtons As Boolean
        Public Property ShowRefreshButton As Boolean
        Public Property ShowTextSearchButton As Boolean

        Public Property ReportSource As Object
            Get
                Return mReportSource
            End Get
            Set(ByVal value As Object)
                mReportSource = value
                If value Is Nothing Then
                    Text = ""
                Else
                    Dim parts() As String = CStr(value).Split("\"c, "/"c)
                    Text = parts(parts.Length - 1)
                End If
            End Set
        End Property

    End Class

End Namespace
