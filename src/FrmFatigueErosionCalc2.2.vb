Partial Public Class FrmFatigueErosionCalc2
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        ' MyBase.New must stay the first statement, since Visual Basic allows a base constructor
        ' call only there. The text box fields stay Nothing until assigned, so setup that touches
        ' them goes after InitializeComponent.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False when the call comes from the finalizer. Managed objects such as
        ' components must then be left alone, as they may already have been finalized.
        If disposing Then
            ' components stays Nothing when the form holds no designer components that need
            ' disposal, so this check avoids a NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs whatever disposing is, so the base Form always releases its window handle and child
        ' controls, the text boxes included.
        MyBase.Dispose(disposing)
    End Sub

#End Region

End Class
