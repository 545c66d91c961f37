' Fills the calculation form's fixed grid of text boxes from a database when the form loads,
' reading one row per query through a single OLE DB connection. Numbered commands in the SRD, TRD
' and TRRD groups run in numeric order, and each supplies ten columns to the SA, TA and TR boxes.
' A final ResultsRD command supplies five summary values. Every query in a group reuses the same
' connection and the same reader variable, so each reader is closed before the next command
' executes. The connection is opened once before the reads and closed in a Finally block after
' them, so it is not left open when a read fails.
Imports System.Data.OleDb
Imports System.Math



Partial Public Class FrmFatigueErosionCalc
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the form's Load event, before the form is first shown, so the boxes already hold
    ''' database values when the user sees them. Box names join a prefix, the column ordinal plus
    ''' one, and the query number. For example, SRD7's column ordinal 2 goes to SA37 (SA, then 3,
    ''' then 7), and SRD10's ordinal 0 goes to SA110 (SA, then 1, then 10).
    ''' </summary>
    Private Sub FrmFatigueErosionCalc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each query group has one reader variable, reassigned for every command in that group. It
        ' must be closed before it is reassigned, otherwise the previous reader stays open on the
        ' shared connection.
        Dim SRSingle As OleDbDataReader
        Dim TRSingle As OleDbDataReader
        Dim TRRSingle As OleDbDataReader
        Dim ResultsReader As OleDbDataReader

        ' Opened outside the Try, so a failure to open leaves nothing to close and propagates
        ' straight out of Load without reaching the Finally block.
        OleDbConnection1.Open()
        Try

        ' SingleRow tells the provider that only the first row is wanted, so any further rows the
        ' command returns are ignored. If the command returns no row, Read gives False and the ten
        ' boxes ending in 1 keep whatever text they already had.
        SRSingle = SRD1.ExecuteReader(CommandBehavior.SingleRow)
        If SRSingle.Read Then

            ' Each assignment converts the column value to a string implicitly, which compiles
            ' only with Option Strict Off. A NULL column arrives as DBNull, which does not convert
            ' to String and throws InvalidCastException. A row with fewer than ten columns throws
            ' IndexOutOfRangeException at the first absent ordinal. Either way the remaining boxes
            ' are left as they were, and the exception leaves Load after the Finally block runs.
            SA11.Text = SRSingle(0)
            SA21.Text = SRSingle(1)
            SA31.Text = SRSingle(2)
            SA41.Text = SRSingle(3)
            SA51.Text = SRSingle(4)
            SA61.Text = SRSingle(5)
            SA71.Text = SRSingle(6)
            SA81.Text = SRSingle(7)
            SA91.Text = SRSingle(8)
            SA101.Text = SRSingle(9)

        End If
        ' Closing here lets SRSingle be reused for SRD2 on the next line. With only
        ' CommandBehavior.SingleRow, closing the reader does not close the connection, so the
        ' later commands can still run on it.
        SRSingle.Close()

        ' The second query follows the same pattern: the trailing digit of every target box moves
        ' from 1 to 2, while the middle digit still follows the column ordinal plus one.
        SRSingle = SRD2.ExecuteReader(CommandBehavior.SingleRow)
        If SRSingle.Read Then

            SA12.Text = SRSingle(0)
            SA22.Text = SRSingle(1)
            SA32.Text = SRSingle(2)
            SA42.Text = SRSingle(3)
            SA52.Text = SRSingle(4)
            SA62.Text = SRSingle(5)
            SA72.Text = SRSingle(6)
            SA82.Text = SRSingle(7)
            SA92.Text = SRSingle(8)
            SA102.Text = SRSingle(9)

        End If
        SRSingle.Close()

        SRSingle = SRD3.ExecuteReader(CommandBehavior.SingleRow)
        If SRSingle.Read Then

            SA13.Text = SRSingle(0)
            SA23.Text = SRSingle(1)
            SA33.Text = SRSingle(2)
            SA43.Text = SRSingle(3)
            SA53.Text = SRSingle(4)
            SA63.Text = SRSingle(5)
            SA73.Text = SRSingle(6)
            SA83.Text = SRSingle(7)
            SA93.Text = SRSingle(8)
            SA103.Text = SRSingle(9)

        End If
        SRSingle.Close()

        SRSingle = SRD4.ExecuteReader(CommandBehavior.SingleRow)
        If SRSingle.Read Then

            SA14.Text = SRSingle(0)
            SA24.Text = SRSingle(1)
            SA34.Text = SRSingle(2)
            SA44.Text = SRSingle(3)
            SA54.Text = SRSingle(4)
            SA64.Text = SRSingle(5)
            SA74.Text = SRSingle(6)
            SA84.Text = SRSingle(7)
            SA94.Text = SRSingle(8)
            SA104.Text = SRSingle(9)

        End If
        SRSingle.Close()

        SRSingle = SRD5.ExecuteReader(CommandBehavior.SingleRow)
        If SRSingle.Read Then

            SA15.Text = SRSingle(0)
            SA25.Text = SRSingle(1)
            SA35.Text = SRSingle(2)
            SA45.Text = SRSingle(3)
            SA55.Text = SRSingle(4)
            SA65.Text = SRSingle(5)
            SA75.Text = SRSingle(6)
            SA85.Text = SRSingle(7)
            SA95.Text = SRSingle(8)
            SA105.Text = SRSingle(9)

        End If
        SRSingle.Close()

        SRSingle = SRD6.ExecuteReader(CommandBehavior.SingleRow)
        If SRSingle.Read Then

            SA16.Text = SRSingle(0)
            SA26.Text = SRSingle(1)
            SA36.Text = SRSingle(2)
            SA46.Text = SRSingle(3)
            SA56.Text = SRSingle(4)
            SA66.Text = SRSingle(5)
            SA76.Text = SRSingle(6)
            SA86.Text = SRSingle(7)
            SA96.Text = SRSingle(8)
            SA106.Text = SRSingle(9)

        End If
        SRSingle.Close()

        SRSingle = SRD7.ExecuteReader(CommandBehavior.SingleRow)
        If SRSingle.Read Then

            SA17.Text = SRSingle(0)
            SA27.Text = SRSingle(1)
            SA37.Text = SRSingle(2)
            SA47.Text = SRSingle(3)
            SA57.Text = SRSingle(4)
            SA67.Text = SRSingle(5)
            SA77.Text = SRSingle(6)
            SA87.Text = SRSingle(7)
            SA97.Text = SRSingle(8)
            SA107.Text = SRSingle(9)

        End If
        SRSingle.Close()

        SRSingle = SRD8.ExecuteReader(CommandBehavior.SingleRow)
        If SRSingle.Read Then

            SA18.Text = SRSingle(0)
            SA28.Text = SRSingle(1)
            SA38.Text = SRSingle(2)
            SA48.Text = SRSingle(3)
            SA58.Text = SRSingle(4)
            SA68.Text = SRSingle(5)
            SA78.Text = SRSingle(6)
            SA88.Text = SRSingle(7)
            SA98.Text = SRSingle(8)
            SA108.Text = SRSingle(9)

        End If
        SRSingle.Close()

        SRSingle = SRD9.ExecuteReader(CommandBehavior.SingleRow)
        If SRSingle.Read Then

            SA19.Text = SRSingle(0)
            SA29.Text = SRSingle(1)
            SA39.Text = SRSingle(2)
            SA49.Text = SRSingle(3)
            SA59.Text = SRSingle(4)
            SA69.Text = SRSingle(5)
            SA79.Text = SRSingle(6)
            SA89.Text = SRSingle(7)
            SA99.Text = SRSingle(8)
            SA109.Text = SRSingle(9)

        End If
        SRSingle.Close()


        ' The tenth query's suffix has two digits, so its boxes are SA110 through SA1010. SA1010
        ' is column ordinal 9 plus one, followed by 10.
        SRSingle = SRD10.ExecuteReader(CommandBehavior.SingleRow)
        If SRSingle.Read Then

            SA110.Text = SRSingle(0)
            SA210.Text = SRSingle(1)
            SA310.Text = SRSingle(2)
            SA410.Text = SRSingle(3)
            SA510.Text = SRSingle(4)
            SA610.Text = SRSingle(5)
            SA710.Text = SRSingle(6)
            SA810.Text = SRSingle(7)
            SA910.Text = SRSingle(8)
            SA1010.Text = SRSingle(9)

        End If
        SRSingle.Close()

        ' The second group, TRD1 to TRD10, fills the TA boxes with exactly the same
        ' ordinal-to-name mapping as the SA group. A change to the column order of one TRD query
        ' therefore has to be matched by the boxes it feeds.
        TRSingle = TRD1.ExecuteReader(CommandBehavior.SingleRow)
        If TRSingle.Read Then

            ' TA11 gets ordinal 0 of TRD1. As in the SA group, the middle digits run from 1 to 10
            ' across the columns and the final digits name the query.
            TA11.Text = TRSingle(0)
            TA21.Text = TRSingle(1)
            TA31.Text = TRSingle(2)
            TA41.Text = TRSingle(3)
            TA51.Text = TRSingle(4)
            TA61.Text = TRSingle(5)
            TA71.Text = TRSingle(6)
            TA81.Text = TRSingle(7)
            TA91.Text = TRSingle(8)
            TA101.Text = TRSingle(9)

        End If
        TRSingle.Close()

        TRSingle = TRD2.ExecuteReader(CommandBehavior.SingleRow)
        If TRSingle.Read Then

            TA12.Text = TRSingle(0)
            TA22.Text = TRSingle(1)
            TA32.Text = TRSingle(2)
            TA42.Text = TRSingle(3)
            TA52.Text = TRSingle(4)
            TA62.Text = TRSingle(5)
            TA72.Text = TRSingle(6)
            TA82.Text = TRSingle(7)
            TA92.Text = TRSingle(8)
            TA102.Text = TRSingle(9)

        End If
        TRSingle.Close()

        TRSingle = TRD3.ExecuteReader(CommandBehavior.SingleRow)
        If TRSingle.Read Then

            TA13.Text = TRSingle(0)
            TA23.Text = TRSingle(1)
            TA33.Text = TRSingle(2)
            TA43.Text = TRSingle(3)
            TA53.Text = TRSingle(4)
            TA63.Text = TRSingle(5)
            TA73.Text = TRSingle(6)
            TA83.Text = TRSingle(7)
            TA93.Text = TRSingle(8)
            TA103.Text = TRSingle(9)

        End If
        TRSingle.Close()

        TRSingle = TRD4.ExecuteReader(CommandBehavior.SingleRow)
        If TRSingle.Read Then

            TA14.Text = TRSingle(0)
            TA24.Text = TRSingle(1)
            TA34.Text = TRSingle(2)
            TA44.Text = TRSingle(3)
            TA54.Text = TRSingle(4)
            TA64.Text = TRSingle(5)
            TA74.Text = TRSingle(6)
            TA84.Text = TRSingle(7)
            TA94.Text = TRSingle(8)
            TA104.Text = TRSingle(9)

        End If
        TRSingle.Close()

        TRSingle = TRD5.ExecuteReader(CommandBehavior.SingleRow)
        If TRSingle.Read Then

            TA15.Text = TRSingle(0)
            TA25.Text = TRSingle(1)
            TA35.Text = TRSingle(2)
            TA45.Text = TRSingle(3)
            TA55.Text = TRSingle(4)
            TA65.Text = TRSingle(5)
            TA75.Text = TRSingle(6)
            TA85.Text = TRSingle(7)
            TA95.Text = TRSingle(8)
            TA105.Text = TRSingle(9)

        End If
        TRSingle.Close()

        TRSingle = TRD6.ExecuteReader(CommandBehavior.SingleRow)
        If TRSingle.Read Then

            TA16.Text = TRSingle(0)
            TA26.Text = TRSingle(1)
            TA36.Text = TRSingle(2)
            TA46.Text = TRSingle(3)
            TA56.Text = TRSingle(4)
            TA66.Text = TRSingle(5)
            TA76.Text = TRSingle(6)
            TA86.Text = TRSingle(7)
            TA96.Text = TRSingle(8)
            TA106.Text = TRSingle(9)

        End If
        TRSingle.Close()

        TRSingle = TRD7.ExecuteReader(CommandBehavior.SingleRow)
        If TRSingle.Read Then

            TA17.Text = TRSingle(0)
            TA27.Text = TRSingle(1)
            TA37.Text = TRSingle(2)
            TA47.Text = TRSingle(3)
            TA57.Text = TRSingle(4)
            TA67.Text = TRSingle(5)
            TA77.Text = TRSingle(6)
            TA87.Text = TRSingle(7)
            TA97.Text = TRSingle(8)
            TA107.Text = TRSingle(9)

        End If
        TRSingle.Close()

        TRSingle = TRD8.ExecuteReader(CommandBehavior.SingleRow)
        If TRSingle.Read Then

            TA18.Text = TRSingle(0)
            TA28.Text = TRSingle(1)
            TA38.Text = TRSingle(2)
            TA48.Text = TRSingle(3)
            TA58.Text = TRSingle(4)
            TA68.Text = TRSingle(5)
            TA78.Text = TRSingle(6)
            TA88.Text = TRSingle(7)
            TA98.Text = TRSingle(8)
            TA108.Text = TRSingle(9)

        End If
        TRSingle.Close()

        TRSingle = TRD9.ExecuteReader(CommandBehavior.SingleRow)
        If TRSingle.Read Then

            TA19.Text = TRSingle(0)
            TA29.Text = TRSingle(1)
            TA39.Text = TRSingle(2)
            TA49.Text = TRSingle(3)
            TA59.Text = TRSingle(4)
            TA69.Text = TRSingle(5)
            TA79.Text = TRSingle(6)
            TA89.Text = TRSingle(7)
            TA99.Text = TRSingle(8)
            TA109.Text = TRSingle(9)

        End If
        TRSingle.Close()

        TRSingle = TRD10.ExecuteReader(CommandBehavior.SingleRow)
        If TRSingle.Read Then

            TA110.Text = TRSingle(0)
            TA210.Text = TRSingle(1)
            TA310.Text = TRSingle(2)
            TA410.Text = TRSingle(3)
            TA510.Text = TRSingle(4)
            TA610.Text = TRSingle(5)
            TA710.Text = TRSingle(6)
            TA810.Text = TRSingle(7)
            TA910.Text = TRSingle(8)
            TA1010.Text = TRSingle(9)


        End If
        TRSingle.Close()

        ' TR Data starts here 

        TRRSingle = TRRD1.ExecuteReader(CommandBehavior.SingleRow)
        ' The third group of TRRD commands fills the TR boxes in the same way, each still limited
        ' to one row with ten columns read by ordinal.
        If TRRSingle.Read Then

            TR11.Text = TRRSingle(0)
            TR21.Text = TRRSingle(1)
            TR31.Text = TRRSingle(2)
            TR41.Text = TRRSingle(3)
            TR51.Text = TRRSingle(4)
            TR61.Text = TRRSingle(5)
            TR71.Text = TRRSingle(6)
            TR81.Text = TRRSingle(7)
            TR91.Text = TRRSingle(8)
            TR101.Text = TRRSingle(9)

        End If
        ' Closed before the TRRD3 command reuses the variable; the same close-then-reassign order
        ' holds for every TRRD query below.
        TRRSingle.Close()

        TRRSingle = TRRD3.ExecuteReader(CommandBehavior.SingleRow)
        If TRRSingle.Read Then

            TR13.Text = TRRSingle(0)
            TR23.Text = TRRSingle(1)
            TR33.Text = TRRSingle(2)
            TR43.Text = TRRSingle(3)
            TR53.Text = TRRSingle(4)
            TR63.Text = TRRSingle(5)
            TR73.Text = TRRSingle(6)
            TR83.Text = TRRSingle(7)
            TR93.Text = TRRSingle(8)
            TR103.Text = TRRSingle(9)

        End If
        TRRSingle.Close()

        TRRSingle = TRRD4.ExecuteReader(CommandBehavior.SingleRow)
        If TRRSingle.Read Then

            TR14.Text = TRRSingle(0)
            TR24.Text = TRRSingle(1)
            TR34.Text = TRRSingle(2)
            TR44.Text = TRRSingle(3)
            TR54.Text = TRRSingle(4)
            TR64.Text = TRRSingle(5)
            TR74.Text = TRRSingle(6)
            TR84.Text = TRRSingle(7)
            TR94.Text = TRRSingle(8)
            TR104.Text = TRRSingle(9)

        End If
        TRRSingle.Close()

        TRRSingle = TRRD5.ExecuteReader(CommandBehavior.SingleRow)
        If TRRSingle.Read Then

            TR15.Text = TRRSingle(0)
            TR25.Text = TRRSingle(1)
            TR35.Text = TRRSingle(2)
            TR45.Text = TRRSingle(3)
            TR55.Text = TRRSingle(4)
            TR65.Text = TRRSingle(5)
            TR75.Text = TRRSingle(6)
            TR85.Text = TRRSingle(7)
            TR95.Text = TRRSingle(8)
            TR105.Text = TRRSingle(9)

        End If
        TRRSingle.Close()

        TRRSingle = TRRD6.ExecuteReader(CommandBehavior.SingleRow)
        If TRRSingle.Read Then

            TR16.Text = TRRSingle(0)
            TR26.Text = TRRSingle(1)
            TR36.Text = TRRSingle(2)
            TR46.Text = TRRSingle(3)
            TR56.Text = TRRSingle(4)
            TR66.Text = TRRSingle(5)
            TR76.Text = TRRSingle(6)
            TR86.Text = TRRSingle(7)
            TR96.Text = TRRSingle(8)
            TR106.Text = TRRSingle(9)

        End If
        TRRSingle.Close()

        TRRSingle = TRRD7.ExecuteReader(CommandBehavior.SingleRow)
        If TRRSingle.Read Then

            TR17.Text = TRRSingle(0)
            TR27.Text = TRRSingle(1)
            TR37.Text = TRRSingle(2)
            TR47.Text = TRRSingle(3)
            TR57.Text = TRRSingle(4)
            TR67.Text = TRRSingle(5)
            TR77.Text = TRRSingle(6)
            TR87.Text = TRRSingle(7)
            TR97.Text = TRRSingle(8)
            TR107.Text = TRRSingle(9)

        End If
        TRRSingle.Close()

        TRRSingle = TRRD8.ExecuteReader(CommandBehavior.SingleRow)
        If TRRSingle.Read Then

            TR18.Text = TRRSingle(0)
            TR28.Text = TRRSingle(1)
            TR38.Text = TRRSingle(2)
            TR48.Text = TRRSingle(3)
            TR58.Text = TRRSingle(4)
            TR68.Text = TRRSingle(5)
            TR78.Text = TRRSingle(6)
            TR88.Text = TRRSingle(7)
            TR98.Text = TRRSingle(8)
            TR108.Text = TRRSingle(9)

        End If
        TRRSingle.Close()

        TRRSingle = TRRD9.ExecuteReader(CommandBehavior.SingleRow)
        If TRRSingle.Read Then

            TR19.Text = TRRSingle(0)
            TR29.Text = TRRSingle(1)
            TR39.Text = TRRSingle(2)
            TR49.Text = TRRSingle(3)
            TR59.Text = TRRSingle(4)
            TR69.Text = TRRSingle(5)
            TR79.Text = TRRSingle(6)
            TR89.Text = TRRSingle(7)
            TR99.Text = TRRSingle(8)
            TR109.Text = TRRSingle(9)

        End If
        TRRSingle.Close()

        TRRSingle = TRRD10.ExecuteReader(CommandBehavior.SingleRow)
        If TRRSingle.Read Then

            ' The last query of the TR group also has a two-digit suffix: TR110 takes ordinal 0
            ' and TR1010 takes ordinal 9.
            TR110.Text = TRRSingle(0)
            TR210.Text = TRRSingle(1)
            TR310.Text = TRRSingle(2)
            TR410.Text = TRRSingle(3)
            TR510.Text = TRRSingle(4)
            TR610.Text = TRRSingle(5)
            TR710.Text = TRRSingle(6)
            TR810.Text = TRRSingle(7)
            TR910.Text = TRRSingle(8)
            TR1010.Text = TRRSingle(9)

        End If
        ' After this close, no reader from the three grid groups is still open on the normal path,
        ' so the results query below has the connection to itself.
        TRRSingle.Close()
        ' TR Data ends here 

        ResultsReader = ResultsRD.ExecuteReader(CommandBehavior.SingleRow)
        ' The results command is read the same way, but its five columns map to named summary
        ' boxes instead of a numbered grid. If it returns no row, those boxes keep their existing
        ' text.
        If ResultsReader.Read Then

            ' Ordinals 0 to 4 are fixed, in that order, to txtthickness, txtttlfatigue,
            ' txtttlerosion, txtCDTUnits and txtTrafCat2. Reordering the query's columns would
            ' silently put values into the wrong boxes rather than fail, unless a value no longer
            ' converts to String.
            txtthickness.Text = ResultsReader(0)
            txtttlfatigue.Text = ResultsReader(1)
            txtttlerosion.Text = ResultsReader(2)
            txtCDTUnits.Text = ResultsReader(3)
            txtTrafCat2.Text = ResultsReader(4)

        End If
        ' Closed before the Finally block closes the connection, keeping the
        ' reader-then-connection order on the normal path.
        ResultsReader.Close()


        Finally
            ' This runs whether or not a query or conversion above has thrown.
            OleDbConnection1.Close()
        End Try


    End Sub

End Class
