''' <summary>
''' Reads one row through the MRSG command when the form loads, displays its two columns, and shows
''' Label3 and Label4 only when the second value is below 3000.
''' </summary>
Public Class HelpAsphaltMRSG2

    Private Sub HelpAsphaltMRSG2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        OleDbConnection1.Open()
        Try
        Dim DesignMRSG As Double
        Dim reader0 As OleDb.OleDbDataReader = MRSG.ExecuteReader(CommandBehavior.SingleRow)
        Try
        If reader0.Read Then
            MRSG1.Text = reader0(0)
            DesignMRSG = reader0(1)
        End If
        Finally
        reader0.Close()
        End Try
        ' If no row was read, DesignMRSG stays 0, so both labels show.
        If DesignMRSG < 3000 Then
            Label3.Visible = True
            Label4.Visible = True
        Else
            Label3.Visible = False
            Label4.Visible = False
        End If
        ' Rounds to one decimal place, so 2987.46 is shown as 2987.5.
        MRSG2.Text = Math.Round(DesignMRSG, 1)
        Finally
        OleDbConnection1.Close()
        End Try
    End Sub

End Class
