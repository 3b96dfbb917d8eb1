''' <summary>
''' The order board, frmMain, on orders.sql: in preparation 7, 9 (only a cover charge), 10 (only
''' department 999) and 11 (WSIMPACT); ready 3 (20 minutes ago) and 15 (5 minutes ago).
''' </summary>
Public Class BoardTests
    Inherits ProgramTest

    ''' <summary>
    ''' Looks up the twelve preparation tiles by name, lblpre_01 to lblpre_12, and returns the text
    ''' of the visible ones in tile order, so one assertion checks both which orders are shown and
    ''' in what order.
    ''' </summary>
    Private Shared Function Tiles(board As frmMain) As String()
        Return Enumerable.Range(1, 12).Select(Function(i) board.Controls("lblpre_" & i.ToString("00"))).
            Where(Function(tile) tile.Visible).Select(Function(tile) tile.Text).ToArray()
    End Function

    ''' <summary>
    ''' Puts the code in the barcode box and then raises OnKeyDown with Enter through Raise, the
    ''' same path a key press would take.
    ''' </summary>
    Private Shared Sub Scan(board As frmMain, code As String)
        board.txtBarcode.Text = code
        Raise(board.txtBarcode, "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>
    ''' Reads through the program's own getDataTable and takes row 0, so the query must return at
    ''' least one row or the call throws.
    ''' </summary>
    Private Shared Function Order(sql As String) As DataRow
        Return getDataTable(sql).Rows(0)
    End Function

    <Fact>
    Public Sub BoardListsRealOrdersInPreparationAndTheRecentReadyOne()
        Using board As New frmMain
            board.Show()
            ' Orders 9 and 10, with only a cover charge or only department 999, get no tile, while
            ' order 11 shows with its A prefix.
            Assert.Equal({"#0007", "#A-0011"}, Tiles(board))
            Assert.True(board.lblready_01.Visible)
            ' Order 3 became ready 20 minutes ago and is left out, so order 15 is the only ready
            ' one shown.
            Assert.Equal("#0015", board.lblready_01.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BoardRefreshesOnItsTimer()
        ' Both forms share one database: the scan on kitchen changes the data, and board only
        ' learns of it when it reloads.
        Using board As New frmMain, kitchen As New frmMain
            board.Show()
            kitchen.Show()
            Scan(kitchen, "NFO_11")
            Assert.Equal({"#0007", "#A-0011"}, Tiles(board))
            ' Wait keeps the message loop running, so board's timer can fire and reload within
            ' these 3 seconds.
            Wait(3000)
            Assert.Equal({"#0007"}, Tiles(board))
        End Using
    End Sub

    <Fact>
    Public Sub BarcodeMarksTheOrderReady()
        Using board As New frmMain
            board.Show()
            Scan(board, "NFO_7")
            Assert.Equal("", board.txtBarcode.Text)
            Assert.Equal({"#A-0011"}, Tiles(board))
            ' The ready label joins the ready orders with spaces, with the newly marked order 7
            ' placed before 15.
            Assert.Equal("#0007 #0015", board.lblready_01.Text)
        End Using
        Dim ordine = Order("SELECT Note, Data_Asporto FROM Tavoli_Ordini WHERE id_sys=7")
        Assert.Equal("READY", ordine("Note"))
        ' A difference of 0 or 1 minutes from Now shows that Data_Asporto was stamped at the
        ' moment of the scan.
        Assert.InRange(DateDiff(DateInterval.Minute, CDate(ordine("Data_Asporto")), Now), 0, 1)
        Dim articolo = Order("SELECT StatoComanda, DataComandaPronta FROM Tavoli_Ordini_Articoli WHERE id_ord=7")
        Assert.Equal("E", articolo("StatoComanda"))
        Assert.True(IsDate(articolo("DataComandaPronta")))
    End Sub

    <Fact>
    Public Sub BarcodeTakesThePrefixInAnyCaseAndIgnoresOtherCodes()
        Using board As New frmMain
            board.Show()
            ' A code without the prefix, and NFO_0, which matches no order in preparation, change
            ' no tile but still clear the box.
            Scan(board, "7")
            Scan(board, "NFO_0")
            Assert.Equal("", board.txtBarcode.Text)
            Assert.Equal({"#0007", "#A-0011"}, Tiles(board))
            Scan(board, "nFo_11")
            Assert.Equal({"#0007"}, Tiles(board))
        End Using
    End Sub

    <Fact>
    Public Sub ClickOnATileMarksItsOrderReady()
        Using board As New frmMain
            board.Show()
            ' The second tile holds order 11, as the first test shows.
            Raise(board.lblpre_02, "OnClick", EventArgs.Empty)
            Assert.Equal({"#0007"}, Tiles(board))
        End Using
        Assert.Equal("READY", Order("SELECT Note FROM Tavoli_Ordini WHERE id_sys=11")("Note"))
    End Sub

    <Fact>
    Public Sub ClickOnTheBoardMarksTheLowestOrderNotReady()
        Using board As New frmMain
            board.Show()
            ' A click on the form itself gives the same result as scanning NFO_7: order 7 is the
            ' lowest order in preparation.
            Raise(board, "OnClick", EventArgs.Empty)
            Assert.Equal({"#A-0011"}, Tiles(board))
            Assert.Equal("#0007 #0015", board.lblready_01.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EscapeClosesTheBoardAndTheCloseButtonAsksFirst()
        Using board As New frmMain
            board.Show()
            ' Answer is set up before the click because the confirmation is modal, and the click
            ' does not return until it is closed.
            Answer(Sub(dialog) dialog.DialogResult = DialogResult.No)
            board.btnClose.PerformClick()
            Assert.True(board.Visible)
            Answer(Sub(dialog) dialog.DialogResult = DialogResult.Yes)
            board.btnClose.PerformClick()
            Assert.False(board.Visible)
        End Using
        Using board As New frmMain
            board.Show()
            ' Escape closes the board without a question, so no Answer is set here.
            Raise(board, "OnKeyDown", New KeyEventArgs(Keys.Escape))
            Assert.False(board.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub UnreachableDatabaseClosesTheBoardAfterItsMessage()
        ' FreePort releases its port at once, so nothing is listening at this address.
        WriteConfig("127.0.0.1," & FreePort(), "sa", "netfood")
        getXMLConnection()
        Dim message As String = Nothing
        Answer(Sub(dialog) message = CType(dialog, frmMsgBox).lblText.Text)
        Using board As New frmMain
            Try
                board.Show()
            Catch ex As ObjectDisposedException
                ' Mono's Show goes on after Load has closed the form.
            End Try
            ' The form's Load has closed the form after showing the message, so the using block
            ' gets back a disposed form.
            Assert.True(board.IsDisposed)
        End Using
        Assert.NotEmpty(message)
    End Sub

    <Fact>
    Public Sub FailingStatementsAreReportedAndGiveAnEmptyTable()
        ' No Answer is set before this call, so with False as the last argument the failure must
        ' give an empty table without opening any dialog.
        Assert.Empty(getDataTable("SELECT * FROM Missing", "Table", Nothing, False).Rows)
        Dim message As String = Nothing
        Answer(Sub(dialog) message = CType(dialog, frmMsgBox).lblText.Text)
        Assert.Empty(getDataTable("SELECT * FROM Missing").Rows)
        Assert.Contains("no such table: Missing", message)
        Dim asked = False
        Answer(Sub(dialog)
                   asked = True
                   dialog.DialogResult = DialogResult.OK
               End Sub)
        ' ExecuteQuery shows its dialog, which is answered with OK, and then returns False for the
        ' failed statement.
        Assert.False(ExecuteQuery("UPDATE Missing SET Note='READY'"))
        Assert.True(asked)
    End Sub

End Class
