' Fills the form's text boxes when it loads by reading one value from each of several single-row
' OleDb commands over one shared connection. The connection is opened once, each command runs in
' turn with its reader closed before the next starts, and the Finally block closes the connection.
' RNDRD9 fills txtRL, txt2 and txt6, and RNDRD8 fills txtDL, txt4 and txt8.
Partial Public Class rounding

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub rounding_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This runs before the Try, so if opening fails the Finally block is not reached.
        OleDbConnection1.Open()
        Try
        ' Only column 0 of the first row is read. With no rows, txtDT keeps its current text. The
        ' value must convert to Double, so 2.5 shows as 2.50.
        Dim rnd1 As OleDb.OleDbDataReader = RNDRD5.ExecuteReader(CommandBehavior.SingleRow)
        Dim DT As Double
        If rnd1.Read() Then
            DT = rnd1(0)
            txtDT.Text = DT.ToString("0.00")
        End If
        rnd1.Close()
        Dim rnd2 As OleDb.OleDbDataReader
        rnd2 = RNDRD6.ExecuteReader(CommandBehavior.SingleRow)
        Dim CT As Double
        If rnd2.Read() Then
            CT = rnd2(0)
            txtRT.Text = CT.ToString("0.00")
        End If
        rnd2.Close()

        Dim rnd3 As OleDb.OleDbDataReader
        rnd3 = RNDRD7.ExecuteReader(CommandBehavior.SingleRow)
        Dim CRDT As Double
        If rnd3.Read() Then
            CRDT = rnd3(0)
            txtRDT.Text = CRDT.ToString("0.00")
        End If
        rnd3.Close()

        Dim rnd4 As OleDb.OleDbDataReader
        rnd4 = RNDRD8.ExecuteReader(CommandBehavior.SingleRow)
        If rnd4.Read() Then
            ' Unlike the first three boxes, this value is assigned without a format string.
            txtDL.Text = rnd4(0)
        End If
        rnd4.Close()

        Dim rnd5 As OleDb.OleDbDataReader
        rnd5 = RNDRD9.ExecuteReader(CommandBehavior.SingleRow)
        If rnd5.Read() Then
            txtRL.Text = rnd5(0)
        End If
        rnd5.Close()

        '**************************************

        Dim rnd6 As OleDb.OleDbDataReader
        rnd6 = RNDRD3.ExecuteReader(CommandBehavior.SingleRow)
        If rnd6.Read() Then
            txt1.Text = rnd6(0)
        End If
        rnd6.Close()

        Dim rnd7 As OleDb.OleDbDataReader
        ' RNDRD9 runs again here, so txt2 shows the same query result as txtRL.
        rnd7 = RNDRD9.ExecuteReader(CommandBehavior.SingleRow)
        If rnd7.Read() Then
            txt2.Text = rnd7(0)
        End If
        rnd7.Close()

        Dim rnd8 As OleDb.OleDbDataReader
        rnd8 = RNDRD1.ExecuteReader(CommandBehavior.SingleRow)
        If rnd8.Read() Then
            txt3.Text = rnd8(0)
        End If
        rnd8.Close()

        Dim rnd9 As OleDb.OleDbDataReader
        rnd9 = RNDRD8.ExecuteReader(CommandBehavior.SingleRow)
        If rnd9.Read() Then
            txt4.Text = rnd9(0)
        End If
        rnd9.Close()

        Dim rnd10 As OleDb.OleDbDataReader
        rnd10 = RNDRD4.ExecuteReader(CommandBehavior.SingleRow)
        If rnd10.Read() Then
            txt5.Text = rnd10(0)
        End If
        rnd10.Close()

        Dim rnd11 As OleDb.OleDbDataReader
        rnd11 = RNDRD9.ExecuteReader(CommandBehavior.SingleRow)
        If rnd11.Read() Then
            txt6.Text = rnd11(0)
        End If
        rnd11.Close()

        Dim rnd12 As OleDb.OleDbDataReader
        rnd12 = RNDRD2.ExecuteReader(CommandBehavior.SingleRow)
        If rnd12.Read() Then
            txt7.Text = rnd12(0)
        End If
        rnd12.Close()

        Dim rnd13 As OleDb.OleDbDataReader
        rnd13 = RNDRD8.ExecuteReader(CommandBehavior.SingleRow)
        If rnd13.Read() Then
            txt8.Text = rnd13(0)
        End If
        rnd13.Close()

        Finally
            OleDbConnection1.Close()
        End Try

    End Sub

    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click

    End Sub
End Class
