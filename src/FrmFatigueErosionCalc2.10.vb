' Fills a grid of read-only text boxes on form load from a set of database commands that each
' return one row of at least ten columns. One shared OLE DB connection is opened once, and the
' commands run strictly one after another, each through the same reader variable. Column N of a
' command's row goes into the box whose name is the group prefix, then N, then the command's
' number. A final command fills four summary boxes, and a Finally block closes the reader and the
' connection even when a read throws part-way through.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class FrmFatigueErosionCalc2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form first loads, before it is shown, so every box already holds its
    ''' value on display. It returns nothing: its only effect is setting the Text of the named
    ''' controls. The commands are assumed to be bound to OleDbConnection1, since the connection is
    ''' opened here and never handed to them.
    ''' </summary>
    Private Sub FrmFatigueErosionCalc2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Opened outside the Try, so if opening fails no command runs and the Finally never
        ' executes; there is then nothing open to close.
        OleDbConnection1.Open()

        ' Starts as Nothing so the Finally test can tell whether any reader was ever created, for
        ' example when the very first ExecuteReader throws.
        Dim dr As System.Data.OleDb.OleDbDataReader = Nothing
        Try
        ' SingleRow tells the provider only the first row is wanted; at most one Read is done
        ' anyway, so any extra rows are ignored.
        dr = SRD1.ExecuteReader(CommandBehavior.SingleRow)
        ' When the query returns no row, Read is False and these ten boxes keep whatever text the
        ' designer gave them, with no error raised.
        If dr.Read Then
            ' CStr throws InvalidCastException on a DBNull column, so a NULL anywhere in the row
            ' stops the whole load at that point; boxes filled earlier keep their new values and
            ' later ones keep their designer text.
            SA11.Text = CStr(dr(0))
            SA21.Text = CStr(dr(1))
            SA31.Text = CStr(dr(2))
            SA41.Text = CStr(dr(3))
            SA51.Text = CStr(dr(4))
            SA61.Text = CStr(dr(5))
            SA71.Text = CStr(dr(6))
            SA81.Text = CStr(dr(7))
            SA91.Text = CStr(dr(8))
            ' Columns are read by position, so the query must return at least ten columns in this
            ' order; a shorter row raises IndexOutOfRangeException here.
            SA101.Text = CStr(dr(9))
        End If
        ' An OLE DB connection allows only one open reader at a time, so this Close must come
        ' before the next ExecuteReader on the same connection or that call fails.
        dr.Close()
        ' Same layout as the block above: the trailing digit of each box name moves from 1 to 2
        ' while the column digit still runs 1 to 10.
        dr = SRD2.ExecuteReader(CommandBehavior.SingleRow)
        If dr.Read Then
            SA12.Text = CStr(dr(0))
            SA22.Text = CStr(dr(1))
            SA32.Text = CStr(dr(2))
            SA42.Text = CStr(dr(3))
            SA52.Text = CStr(dr(4))
            SA62.Text = CStr(dr(5))
            SA72.Text = CStr(dr(6))
            SA82.Text = CStr(dr(7))
            SA92.Text = CStr(dr(8))
            SA102.Text = CStr(dr(9))
        End If
        dr.Close()
        ' Every later block repeats this pattern, so adding or moving a box means keeping its
        ' name's row suffix in step with the command number.
        dr = SRD3.ExecuteReader(CommandBehavior.SingleRow)
        If dr.Read Then
            SA13.Text = CStr(dr(0))
            SA23.Text = CStr(dr(1))
            SA33.Text = CStr(dr(2))
            SA43.Text = CStr(dr(3))
            SA53.Text = CStr(dr(4))
            SA63.Text = CStr(dr(5))
            SA73.Text = CStr(dr(6))
            SA83.Text = CStr(dr(7))
            SA93.Text = CStr(dr(8))
            SA103.Text = CStr(dr(9))
        End If
        dr.Close()
        dr = SRD4.ExecuteReader(CommandBehavior.SingleRow)
        If dr.Read Then
            SA14.Text = CStr(dr(0))
            SA24.Text = CStr(dr(1))
            SA34.Text = CStr(dr(2))
            SA44.Text = CStr(dr(3))
            SA54.Text = CStr(dr(4))
            SA64.Text = CStr(dr(5))
            SA74.Text = CStr(dr(6))
            SA84.Text = CStr(dr(7))
            SA94.Text = CStr(dr(8))
            SA104.Text = CStr(dr(9))
        End If
        dr.Close()
        dr = SRD5.ExecuteReader(CommandBehavior.SingleRow)
        If dr.Read Then
            SA15.Text = CStr(dr(0))
            SA25.Text = CStr(dr(1))
            SA35.Text = CStr(dr(2))
            SA45.Text = CStr(dr(3))
            SA55.Text = CStr(dr(4))
            SA65.Text = CStr(dr(5))
            SA75.Text = CStr(dr(6))
            SA85.Text = CStr(dr(7))
            SA95.Text = CStr(dr(8))
            SA105.Text = CStr(dr(9))
        End If
        dr.Close()
        dr = SRD6.ExecuteReader(CommandBehavior.SingleRow)
        If dr.Read Then
            SA16.Text = CStr(dr(0))
            SA26.Text = CStr(dr(1))
            SA36.Text = CStr(dr(2))
            SA46.Text = CStr(dr(3))
            SA56.Text = CStr(dr(4))
            SA66.Text = CStr(dr(5))
            SA76.Text = CStr(dr(6))
            SA86.Text = CStr(dr(7))
            SA96.Text = CStr(dr(8))
            SA106.Text = CStr(dr(9))
        End If
        dr.Close()
        dr = SRD7.ExecuteReader(CommandBehavior.SingleRow)
        If dr.Read Then
            SA17.Text = CStr(dr(0))
            SA27.Text = CStr(dr(1))
            SA37.Text = CStr(dr(2))
            SA47.Text = CStr(dr(3))
            SA57.Text = CStr(dr(4))
            SA67.Text = CStr(dr(5))
            SA77.Text = CStr(dr(6))
            SA87.Text = CStr(dr(7))
            SA97.Text = CStr(dr(8))
            SA107.Text = CStr(dr(9))
        End If
        dr.Close()
        dr = SRD8.ExecuteReader(CommandBehavior.SingleRow)
        If dr.Read Then
            SA18.Text = CStr(dr(0))
            SA28.Text = CStr(dr(1))
            SA38.Text = CStr(dr(2))
            SA48.Text = CStr(dr(3))
            SA58.Text = CStr(dr(4))
            SA68.Text = CStr(dr(5))
            SA78.Text = CStr(dr(6))
            SA88.Text = CStr(dr(7))
            SA98.Text = CStr(dr(8))
            SA108.Text = CStr(dr(9))
        End If
        dr.Close()
        dr = SRD9.ExecuteReader(CommandBehavior.SingleRow)
        If dr.Read Then
            SA19.Text = CStr(dr(0))
            SA29.Text = CStr(dr(1))
            SA39.Text = CStr(dr(2))
            SA49.Text = CStr(dr(3))
            SA59.Text = CStr(dr(4))
            SA69.Text = CStr(dr(5))
            SA79.Text = CStr(dr(6))
            SA89.Text = CStr(dr(7))
            SA99.Text = CStr(dr(8))
            SA109.Text = CStr(dr(9))
        End If
        dr.Close()
        ' With two-digit row numbers the names run together: column 1 of this row goes to SA110
        ' and column 10 to SA1010, while SA101 above belongs to row 1, column 10.
        dr = SRD10.ExecuteReader(CommandBehavior.SingleRow)
        If dr.Read Then
            SA110.Text = CStr(dr(0))
            SA210.Text = CStr(dr(1))
            SA310.Text = CStr(dr(2))
            SA410.Text = CStr(dr(3))
            SA510.Text = CStr(dr(4))
            SA610.Text = CStr(dr(5))
            SA710.Text = CStr(dr(6))
            SA810.Text = CStr(dr(7))
            SA910.Text = CStr(dr(8))
            SA1010.Text = CStr(dr(9))
        End If
        ' The SA grid ends here; the TA grid below uses the same ten-by-ten naming with TRD1 to
        ' TRD10 as its commands.
        dr.Close()
        ' Same ordinal-to-name mapping as the SA group, for example dr(4) of TRD1 lands in TA51.
        dr = TRD1.ExecuteReader(CommandBehavior.SingleRow)
        If dr.Read Then
            TA11.Text = CStr(dr(0))
            TA21.Text = CStr(dr(1))
            TA31.Text = CStr(dr(2))
            TA41.Text = CStr(dr(3))
            TA51.Text = CStr(dr(4))
            TA61.Text = CStr(dr(5))
            TA71.Text = CStr(dr(6))
            TA81.Text = CStr(dr(7))
            TA91.Text = CStr(dr(8))
            TA101.Text = CStr(dr(9))
        End If
        dr.Close()
        dr = TRD2.ExecuteReader(CommandBehavior.SingleRow)
        If dr.Read Then
            TA12.Text = CStr(dr(0))
            TA22.Text = CStr(dr(1))
            TA32.Text = CStr(dr(2))
            TA42.Text = CStr(dr(3))
            TA52.Text = CStr(dr(4))
            TA62.Text = CStr(dr(5))
            TA72.Text = CStr(dr(6))
            TA82.Text = CStr(dr(7))
            TA92.Text = CStr(dr(8))
            TA102.Text = CStr(dr(9))
        End If
        dr.Close()
        dr = TRD3.ExecuteReader(CommandBehavior.SingleRow)
        If dr.Read Then
            TA13.Text = CStr(dr(0))
            TA23.Text = CStr(dr(1))
            TA33.Text = CStr(dr(2))
            TA43.Text = CStr(dr(3))
            TA53.Text = CStr(dr(4))
            TA63.Text = CStr(dr(5))
            TA73.Text = CStr(dr(6))
            TA83.Text = CStr(dr(7))
            TA93.Text = CStr(dr(8))
            TA103.Text = CStr(dr(9))
        End If
        dr.Close()
        dr = TRD4.ExecuteReader(CommandBehavior.SingleRow)
        If dr.Read Then
            TA14.Text = CStr(dr(0))
            TA24.Text = CStr(dr(1))
            TA34.Text = CStr(dr(2))
            TA44.Text = CStr(dr(3))
            TA54.Text = CStr(dr(4))
            TA64.Text = CStr(dr(5))
            TA74.Text = CStr(dr(6))
            TA84.Text = CStr(dr(7))
            TA94.Text = CStr(dr(8))
            TA104.Text = CStr(dr(9))
        End If
        dr.Close()
        dr = TRD5.ExecuteReader(CommandBehavior.SingleRow)
        If dr.Read Then
            TA15.Text = CStr(dr(0))
            TA25.Text = CStr(dr(1))
            TA35.Text = CStr(dr(2))
            TA45.Text = CStr(dr(3))
            TA55.Text = CStr(dr(4))
            TA65.Text = CStr(dr(5))
            TA75.Text = CStr(dr(6))
            TA85.Text = CStr(dr(7))
            TA95.Text = CStr(dr(8))
            TA105.Text = CStr(dr(9))
        End If
        ' Each Close also matters when a block is skipped because Read returned False: the reader
        ' is still open and must be released before the next command.
        dr.Close()
        dr = TRD6.ExecuteReader(CommandBehavior.SingleRow)
        If dr.Read Then
            TA16.Text = CStr(dr(0))
            TA26.Text = CStr(dr(1))
            TA36.Text = CStr(dr(2))
            TA46.Text = CStr(dr(3))
            TA56.Text = CStr(dr(4))
            TA66.Text = CStr(dr(5))
            TA76.Text = CStr(dr(6))
            TA86.Text = CStr(dr(7))
            TA96.Text = CStr(dr(8))
            TA106.Text = CStr(dr(9))
        End If
        dr.Close()
        dr = TRD7.ExecuteReader(CommandBehavior.SingleRow)
        If dr.Read Then
            TA17.Text = CStr(dr(0))
            TA27.Text = CStr(dr(1))
            TA37.Text = CStr(dr(2))
            TA47.Text = CStr(dr(3))
            TA57.Text = CStr(dr(4))
            TA67.Text = CStr(dr(5))
            TA77.Text = CStr(dr(6))
            TA87.Text = CStr(dr(7))
            TA97.Text = CStr(dr(8))
            TA107.Text = CStr(dr(9))
        End If
        dr.Close()
        dr = TRD8.ExecuteReader(CommandBehavior.SingleRow)
        If dr.Read Then
            TA18.Text = CStr(dr(0))
            TA28.Text = CStr(dr(1))
            TA38.Text = CStr(dr(2))
            TA48.Text = CStr(dr(3))
            TA58.Text = CStr(dr(4))
            TA68.Text = CStr(dr(5))
            TA78.Text = CStr(dr(6))
            TA88.Text = CStr(dr(7))
            TA98.Text = CStr(dr(8))
            TA108.Text = CStr(dr(9))
        End If
        dr.Close()
        dr = TRD9.ExecuteReader(CommandBehavior.SingleRow)
        If dr.Read Then
            TA19.Text = CStr(dr(0))
            TA29.Text = CStr(dr(1))
            TA39.Text = CStr(dr(2))
            TA49.Text = CStr(dr(3))
            TA59.Text = CStr(dr(4))
            TA69.Text = CStr(dr(5))
            TA79.Text = CStr(dr(6))
            TA89.Text = CStr(dr(7))
            TA99.Text = CStr(dr(8))
            TA109.Text = CStr(dr(9))
        End If
        dr.Close()
        ' The last TA row, so its boxes run TA110 through TA1010, following the same concatenation
        ' as SRD10.
        dr = TRD10.ExecuteReader(CommandBehavior.SingleRow)
        If dr.Read Then
            TA110.Text = CStr(dr(0))
            TA210.Text = CStr(dr(1))
            TA310.Text = CStr(dr(2))
            TA410.Text = CStr(dr(3))
            TA510.Text = CStr(dr(4))
            TA610.Text = CStr(dr(5))
            TA710.Text = CStr(dr(6))
            TA810.Text = CStr(dr(7))
            TA910.Text = CStr(dr(8))
            TA1010.Text = CStr(dr(9))
        End If
        dr.Close()
        ' The TR group keeps the same layout but its commands are named TRRD and its boxes TR, so
        ' TRRD1 fills TR11 through TR101.
        dr = TRRD1.ExecuteReader(CommandBehavior.SingleRow)
        If dr.Read Then
            TR11.Text = CStr(dr(0))
            TR21.Text = CStr(dr(1))
            TR31.Text = CStr(dr(2))
            TR41.Text = CStr(dr(3))
            TR51.Text = CStr(dr(4))
            TR61.Text = CStr(dr(5))
            TR71.Text = CStr(dr(6))
            TR81.Text = CStr(dr(7))
            TR91.Text = CStr(dr(8))
            TR101.Text = CStr(dr(9))
        End If
        dr.Close()
        ' After TR1x this group continues with row 3, whose boxes end in 3 just like the command,
        ' so TR13 receives column 1 of TRRD3.
        dr = TRRD3.ExecuteReader(CommandBehavior.SingleRow)
        If dr.Read Then
            TR13.Text = CStr(dr(0))
            TR23.Text = CStr(dr(1))
            TR33.Text = CStr(dr(2))
            TR43.Text = CStr(dr(3))
            TR53.Text = CStr(dr(4))
            TR63.Text = CStr(dr(5))
            TR73.Text = CStr(dr(6))
            TR83.Text = CStr(dr(7))
            TR93.Text = CStr(dr(8))
            TR103.Text = CStr(dr(9))
        End If
        dr.Close()
        dr = TRRD4.ExecuteReader(CommandBehavior.SingleRow)
        If dr.Read Then
            TR14.Text = CStr(dr(0))
            TR24.Text = CStr(dr(1))
            TR34.Text = CStr(dr(2))
            TR44.Text = CStr(dr(3))
            TR54.Text = CStr(dr(4))
            TR64.Text = CStr(dr(5))
            TR74.Text = CStr(dr(6))
            TR84.Text = CStr(dr(7))
            TR94.Text = CStr(dr(8))
            TR104.Text = CStr(dr(9))
        End If
        dr.Close()
        dr = TRRD5.ExecuteReader(CommandBehavior.SingleRow)
        If dr.Read Then
            TR15.Text = CStr(dr(0))
            TR25.Text = CStr(dr(1))
            TR35.Text = CStr(dr(2))
            TR45.Text = CStr(dr(3))
            TR55.Text = CStr(dr(4))
            TR65.Text = CStr(dr(5))
            TR75.Text = CStr(dr(6))
            TR85.Text = CStr(dr(7))
            TR95.Text = CStr(dr(8))
            TR105.Text = CStr(dr(9))
        End If
        dr.Close()
        dr = TRRD6.ExecuteReader(CommandBehavior.SingleRow)
        If dr.Read Then
            TR16.Text = CStr(dr(0))
            TR26.Text = CStr(dr(1))
            TR36.Text = CStr(dr(2))
            TR46.Text = CStr(dr(3))
            TR56.Text = CStr(dr(4))
            TR66.Text = CStr(dr(5))
            TR76.Text = CStr(dr(6))
            TR86.Text = CStr(dr(7))
            TR96.Text = CStr(dr(8))
            TR106.Text = CStr(dr(9))
        End If
        dr.Close()
        dr = TRRD7.ExecuteReader(CommandBehavior.SingleRow)
        If dr.Read Then
            TR17.Text = CStr(dr(0))
            TR27.Text = CStr(dr(1))
            TR37.Text = CStr(dr(2))
            TR47.Text = CStr(dr(3))
            TR57.Text = CStr(dr(4))
            TR67.Text = CStr(dr(5))
            TR77.Text = CStr(dr(6))
            TR87.Text = CStr(dr(7))
            TR97.Text = CStr(dr(8))
            TR107.Text = CStr(dr(9))
        End If
        dr.Close()
        dr = TRRD8.ExecuteReader(CommandBehavior.SingleRow)
        If dr.Read Then
            TR18.Text = CStr(dr(0))
            TR28.Text = CStr(dr(1))
            TR38.Text = CStr(dr(2))
            TR48.Text = CStr(dr(3))
            TR58.Text = CStr(dr(4))
            TR68.Text = CStr(dr(5))
            TR78.Text = CStr(dr(6))
            TR88.Text = CStr(dr(7))
            TR98.Text = CStr(dr(8))
            TR108.Text = CStr(dr(9))
        End If
        dr.Close()
        dr = TRRD9.ExecuteReader(CommandBehavior.SingleRow)
        If dr.Read Then
            TR19.Text = CStr(dr(0))
            TR29.Text = CStr(dr(1))
            TR39.Text = CStr(dr(2))
            TR49.Text = CStr(dr(3))
            TR59.Text = CStr(dr(4))
            TR69.Text = CStr(dr(5))
            TR79.Text = CStr(dr(6))
            TR89.Text = CStr(dr(7))
            TR99.Text = CStr(dr(8))
            TR109.Text = CStr(dr(9))
        End If
        dr.Close()
        ' Last TR row; dr(9) here goes into TR1010, following the two-digit row suffix rule shown
        ' for SA110.
        dr = TRRD10.ExecuteReader(CommandBehavior.SingleRow)
        If dr.Read Then
            TR110.Text = CStr(dr(0))
            TR210.Text = CStr(dr(1))
            TR310.Text = CStr(dr(2))
            TR410.Text = CStr(dr(3))
            TR510.Text = CStr(dr(4))
            TR610.Text = CStr(dr(5))
            TR710.Text = CStr(dr(6))
            TR810.Text = CStr(dr(7))
            TR910.Text = CStr(dr(8))
            TR1010.Text = CStr(dr(9))
        End If
        dr.Close()
        ' Runs last, after every grid row is loaded, and reads only four columns, so this query
        ' needs at least four rather than ten.
        dr = ResultsRD.ExecuteReader(CommandBehavior.SingleRow)
        If dr.Read Then
            ' The four summary values are shown as returned; nothing is recomputed on the form, so
            ' they only match the grids if the database keeps them consistent.
            txtttlfatigue.Text = CStr(dr(0))
            txtttlerosion.Text = CStr(dr(1))
            txtCDTUnits.Text = CStr(dr(2))
            ' A NULL in any of these four columns throws at its CStr just as in the grid rows,
            ' leaving the remaining summary boxes unchanged.
            txtTrafCat2.Text = CStr(dr(3))
        End If
        ' Closing here leaves dr pointing at a closed reader, which is why the Finally still sees
        ' a non-Nothing value on the normal path.
        dr.Close()

        Finally
            ' This point is reached whether or not every read above succeeded.
            If dr IsNot Nothing Then dr.Close()
            ' The connection is closed in the Finally, so the database is released even if a read
            ' throws and the exception then propagates out of the Load handler, since no Catch
            ' handles it.
            OleDbConnection1.Close()
        End Try

    End Sub

End Class
