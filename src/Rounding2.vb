''' <summary>
''' Fills a form's text boxes from the first column of single-row OLE DB queries when the form
''' loads. All queries share one connection, opened once and closed in a Finally block. Each reader
''' is closed before the next command runs. Thickness values become Double and are shown to two
''' decimals; the rest are assigned as returned.
''' </summary>
Public Class Rounding2

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Rounding2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection is opened before Try, so if opening fails the Finally block does not try
        ' to close it.
        OleDbConnection1.Open()
        Try
        'design thickness to 2 decimal places
        Dim rndrd5read As System.Data.OleDb.OleDbDataReader = RNDRD5.ExecuteReader(CommandBehavior.SingleRow)
        ' When the query returns no row, the text box keeps its designer value.
        If rndrd5read.Read Then
            ' A database null cannot convert to Double, so the exception propagates after Finally
            ' closes the connection.
            Dim num As Double = rndrd5read(0)
            ' The format rounds to two places and pads zeros, so 7.456 shows as "7.46" and 7 as
            ' "7.00".
            txtDT.Text = num.ToString("0.00")
        End If
        rndrd5read.Close()
        'recommended pavement thickness to 2 decimal places
        Dim rndrd6read As System.Data.OleDb.OleDbDataReader = RNDRD6.ExecuteReader(CommandBehavior.SingleRow)
        If rndrd6read.Read Then
            Dim num As Double = rndrd6read(0)
            txtRT.Text = num.ToString("0.00")
        End If
        rndrd6read.Close()
        'design life
        Dim rndrd8read As System.Data.OleDb.OleDbDataReader = RNDRD8.ExecuteReader(CommandBehavior.SingleRow)
        If rndrd8read.Read Then
            txtDL.Text = rndrd8read(0)
        End If
        rndrd8read.Close()
        'reliability
        Dim rndrd9read As System.Data.OleDb.OleDbDataReader = RNDRD9.ExecuteReader(CommandBehavior.SingleRow)
        If rndrd9read.Read Then
            txtRL.Text = rndrd9read(0)
        End If
        rndrd9read.Close()
        'recommended life
        Dim rndrd3read As System.Data.OleDb.OleDbDataReader = RNDRD3.ExecuteReader(CommandBehavior.SingleRow)
        If rndrd3read.Read Then
            txt1.Text = rndrd3read(0)
        End If
        rndrd3read.Close()
        'recommended reliability
        Dim rndrd9aread As System.Data.OleDb.OleDbDataReader = RNDRD9.ExecuteReader(CommandBehavior.SingleRow)
        If rndrd9aread.Read Then
            txt2.Text = rndrd9aread(0)
        End If
        rndrd9aread.Close()
        'reliability corresponding to design life
        Dim rndrd1read As System.Data.OleDb.OleDbDataReader = RNDRD1.ExecuteReader(CommandBehavior.SingleRow)
        If rndrd1read.Read Then
            txt3.Text = rndrd1read(0)
        End If
        rndrd1read.Close()
        'recommended design life
        Dim rndrd8aread As System.Data.OleDb.OleDbDataReader = RNDRD8.ExecuteReader(CommandBehavior.SingleRow)
        If rndrd8aread.Read Then
            txt4.Text = rndrd8aread(0)
        End If
        rndrd8aread.Close()
        rndrd8aread.Close()

        Finally
            OleDbConnection1.Close()
        End Try
    End Sub
End Class
