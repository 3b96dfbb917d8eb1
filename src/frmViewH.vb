''' <summary>
''' Shows up to 25 menu dishes, each in its own ctRow control, filled from ARTICOLI rows whose
''' barcode contains MNU. On load the form opens the database connection, fills the dishes once,
''' sets the header, category and footer labels, and then starts tTimer. Every tick of tTimer reruns
''' CompilaMenu, so changes to articles in the database reach the screen without a restart. F10 runs
''' the same refresh on demand, while Escape and btnClose both ask for confirmation before closing.
''' If the connection cannot be opened, the form closes without starting the timer.
''' </summary>
Public Class frmViewH

    Dim bolFirst As Boolean = False

    Dim coPreparazione As New Collection

    Dim colReady As New Collection

#Region "Subroutine, Functions"

    Private Sub frmViewH_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

        ' The designer sets KeyPreview, so the form sees F10 even when a child control has focus.
        If e.KeyCode = Keys.F10 Then
            CompilaMenu()
        End If

        'se l'utente ha premuto il tasto ESC
        If e.KeyCode = Keys.Escape Then

            ' Escape and btnClose show the same yes/no prompt. Answering No leaves the form open
            ' and the timer still refreshing.
            If MsgBox("Attenzione, vuoi chiudere l'applicazione?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If

    End Sub

    Private Sub frmViewH_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Refresh()

        ' The wait cursor covers the connection and the first query. It is reset at the end on
        ' both the success and the failure path.
        Me.Cursor = Cursors.WaitCursor
        ' apro la connessione
        If OpenConnection() = True Then

            CompilaMenu()

            Me.lblMenu.Text = LABEL_HEADER_1
            Me.lblCategoria1.Text = LABEL_CATEGORIA_1
            Me.lblCategoria2.Text = LABEL_CATEGORIA_2
            Me.lblCategoria3.Text = LABEL_CATEGORIA_3
            Me.lblFooter1.Text = LABEL_FOOTER_1

            Me.bolFirst = True

            ' The timer is started only here, after the connection opened and the first fill ran,
            ' so periodic refreshes depend on a successful load.
            Me.tTimer.Enabled = True
        Else

            ' Close does not leave this handler early, so the cursor reset below still runs.
            Me.Close()
        End If

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click

        If MsgBox("Attenzione, vuoi chiudere l'applicazione?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub CompilaMenu()
        Dim dtData As DataTable

        ' LIKE '%MNU%' also returns barcodes with no matching control, such as MNU30 or XMNU1. The
        ' loop below skips those rows.
        dtData = getDataTable("SELECT id_sys, Barcode, Articolo, Listino1, Allergeni  FROM ARTICOLI WHERE Barcode LIKE '%MNU%' ", "Table", Nothing, False)
        For Each drw As DataRow In dtData.Rows

            Dim bolFound As Boolean = False

            Dim ct As ctRow = Nothing
            ' Each comparison is an exact match on the upper-cased barcode, so a stored "mnu1"
            ' selects ctPiatto1, while MNU10 does not match MNU1. When two rows share a barcode,
            ' the later row overwrites the same control.
            If drw("barcode").ToString.ToUpper = "MNU1" Then
                ct = Me.ctPiatto1
                bolFound = True
            End If

            If drw("barcode").ToString.ToUpper = "MNU2" Then
                ct = Me.ctPiatto2
                bolFound = True
            End If

            If drw("barcode").ToString.ToUpper = "MNU3" Then
                ct = Me.ctPiatto3
                bolFound = True
            End If

            If drw("barcode").ToString.ToUpper = "MNU4" Then
                ct = Me.ctPiatto4
                bolFound = True
            End If

            If drw("barcode").ToString.ToUpper = "MNU5" Then
                ct = Me.ctPiatto5
                bolFound = True
            End If

            If drw("barcode").ToString.ToUpper = "MNU6" Then
                ct = Me.ctPiatto6
                bolFound = True
            End If
            If drw("barcode").ToString.ToUpper = "MNU7" Then
                ct = Me.ctPiatto7
                bolFound = True
            End If

            If drw("barcode").ToString.ToUpper = "MNU8" Then
                ct = Me.ctPiatto8
                bolFound = True
            End If

            If drw("barcode").ToString.ToUpper = "MNU9" Then
                ct = Me.ctPiatto9
                bolFound = True
            End If

            If drw("barcode").ToString.ToUpper = "MNU10" Then
                ct = Me.ctPiatto10
                bolFound = True
            End If

            If drw("barcode").ToString.ToUpper = "MNU11" Then
                ct = Me.ctPiatto11
                bolFound = True
            End If

            If drw("barcode").ToString.ToUpper = "MNU12" Then
                ct = Me.ctPiatto12
                bolFound = True
            End If

            If drw("barcode").ToString.ToUpper = "MNU13" Then
                ct = Me.ctPiatto13
                bolFound = True
            End If

            If drw("barcode").ToString.ToUpper = "MNU14" Then
                ct = Me.ctPiatto14
                bolFound = True
            End If

            If drw("barcode").ToString.ToUpper = "MNU15" Then
                ct = Me.ctPiatto15
                bolFound = True
            End If

            If drw("barcode").ToString.ToUpper = "MNU16" Then
                ct = Me.ctPiatto16
                bolFound = True
            End If

            If drw("barcode").ToString.ToUpper = "MNU17" Then
                ct = Me.ctPiatto17
                bolFound = True
            End If

            If drw("barcode").ToString.ToUpper = "MNU18" Then
                ct = Me.ctPiatto18
                bolFound = True
            End If

            If drw("barcode").ToString.ToUpper = "MNU19" Then
                ct = Me.ctPiatto19
                bolFound = True
            End If

            If drw("barcode").ToString.ToUpper = "MNU20" Then
                ct = Me.ctPiatto20
                bolFound = True
            End If

            If drw("barcode").ToString.ToUpper = "MNU21" Then
                ct = Me.ctPiatto21
                bolFound = True
            End If
            If drw("barcode").ToString.ToUpper = "MNU22" Then
                ct = Me.ctPiatto22
                bolFound = True
            End If

            If drw("barcode").ToString.ToUpper = "MNU23" Then
                ct = Me.ctPiatto23
                bolFound = True
            End If

            If drw("barcode").ToString.ToUpper = "MNU24" Then
                ct = Me.ctPiatto24
                bolFound = True
            End If

            If drw("barcode").ToString.ToUpper = "MNU25" Then
                ct = Me.ctPiatto25
                bolFound = True
            End If


            ' Controls with no matching row are not cleared. A dish removed from the table keeps
            ' showing its last label, price and allergens.
            If bolFound = True Then
                ct.Label = drw("Articolo").ToString.ToUpper
                ' FormatNumber rounds to two decimals in the current regional format: 8.5 gives
                ' 8,50 under Italian settings. An empty Listino1 gives 0, which shows blank.
                ct.Price = " € " & FormatNumber(If(IsNumeric(drw("Listino1")), drw("Listino1"), 0), 2)
                ' A DBNull Allergeni value becomes an empty string through ToString, so missing
                ' allergen data shows nothing rather than failing.
                ct.Allergen = drw("Allergeni").ToString
            End If

        Next

        ' Disposed on every call, because CompilaMenu builds a new table on each timer tick and
        ' each F10 press.
        dtData.Dispose()
    End Sub

    Private Sub tTimer_Tick(sender As Object, e As EventArgs) Handles tTimer.Tick

        ' Each tick runs a full database query and repaints all matched dishes. The cost grows
        ' with the number of MNU rows, not with how many changed.
        CompilaMenu()

    End Sub
#End Region

End Class
