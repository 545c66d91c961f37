' On load, the form reads one row through the MRSG command, shows its first column in MRSG1 and
' its second value, rounded to one decimal, in MRSG2, and shows Label3 and Label4 only when that
' value is below 20.69.
Partial Public Class MHelpAsphaltMRSG2

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub MHelpAsphaltMRSG2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        OleDbConnection1.Open()
        Try
        Dim DesignMRSG As Double
        Dim MRSGReader As OleDb.OleDbDataReader = MRSG.ExecuteReader(CommandBehavior.SingleRow)
        Try
        If MRSGReader.Read = True Then
            MRSG1.Text = MRSGReader.Item(0)
            DesignMRSG = MRSGReader.Item(1)
        End If
        Finally
        MRSGReader.Close()
        End Try

        ' With no row, DesignMRSG stays 0, so both labels show and MRSG2 reads 0.
        If DesignMRSG < 20.69 Then
            Label3.Visible = True
            Label4.Visible = True
        Else
            Label3.Visible = False
            Label4.Visible = False
        End If
        ' Rounding comes after the test, so 20.66 displays as 20.7 while the labels still show.
        MRSG2.Text = Math.Round(DesignMRSG, 1)

        Finally
        OleDbConnection1.Close()
        End Try

    End Sub
End Class
