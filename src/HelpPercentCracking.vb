''' <summary>
''' Closes the window from a click event handler; nothing else happens on click.
''' </summary>
Public Class HelpPercentCracking

    Private Sub btnHelpSlabsCracked_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
End Class
