''' <summary>
''' Construction consists only of calling InitializeComponent; nothing else is set up here.
''' </summary>
Public Class MHelpMR

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
