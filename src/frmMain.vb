''' <summary>
''' Shows open orders from the database as in-preparation boxes and a ready line, rebuilding the
''' whole display from one query on every timer tick and after every status change. An order is
''' marked ready in three ways: a scanned code in txtBarcode, a click on a preparation box, or a
''' click on the form, which takes the lowest-numbered pending order. Each of these writes
''' Note='READY' with the current time and then rebuilds. The two collections remember which order
''' ids have already been spoken, and bolFirst stays False during the first build so that orders
''' already open at load are recorded without speech.
''' </summary>
Public Class frmMain

    Dim bolFirst As Boolean = False
    ''' <summary>
    ''' Keys are "K" plus id_sys. Entries are never removed, so an order is announced as in
    ''' preparation at most once while the form is open, even if it drops out of the list and comes
    ''' back.
    ''' </summary>
    Dim coPreparazione As New Collection
    ''' <summary>
    ''' Same keying as coPreparazione, for the "PRONTO" announcement.
    ''' </summary>
    Dim colReady As New Collection

    Private Sub frmMain_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()

    End Sub
    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Lato Sinistro
        pnlLeft.BackColor = m_app_left_backcolor
        lblLeftCaption.ForeColor = m_app_left_forecolor
        lblProgress.ForeColor = m_app_label_forecolor
        lblReady.ForeColor = m_app_label_forecolor

        boxClear()

        Refresh()
        Cursor = Cursors.WaitCursor

        ' Me.Close does not leave this method, so the greeting and cursor reset below still run
        ' when the connection fails.
        If OpenConnection() = True Then

            ' The first build runs while bolFirst is still False, so it only fills the
            ' collections; setting bolFirst afterwards makes later builds speak only orders that
            ' are new since load.
            CompilaOrder()
            bolFirst = True
            tTimer.Enabled = True

        Else

            Me.Close()
        End If

        SpeackText("Ciao, benvenuto in BELLA TAVOLA")
        Cursor = Cursors.Default

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        If MsgBox("Attenzione, vuoi chiudere l'applicazione?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub CompilaOrder()

        ' Every pass first hides all boxes; the add routines treat a hidden box as free, so the
        ' display holds only what this query returns.
        boxClear()

        Dim MyDataTable = getDataTable("SELECT Tavoli_Ordini.id_sys, Tavoli_Ordini.Progressivo_Giornaliero, Tavoli_Ordini.Data, Tavoli_Ordini.Data_Asporto, Tavoli.Tag_Nominativo, Tavoli_Ordini.Note, Tavoli_Ordini.stato, Tavoli_Ordini.GuidCloud " &
                                       " FROM Tavoli RIGHT JOIN Tavoli_Ordini ON  Tavoli_Ordini.Id_tav=Tavoli.Id_sys WHERE (Tavoli_Ordini.stato='A' OR Tavoli_Ordini.stato='D') AND (Tavoli_Ordini.Progressivo_Giornaliero>0) ORDER BY Tavoli_Ordini.Progressivo_Giornaliero", "Table", Nothing, False)
        For Each myRow As DataRow In MyDataTable.Rows

            Dim mySigla As String = String.Empty
            Dim sValue As String = "ORDINE"

            ' Example: Progressivo_Giornaliero 42 gives "#A-0042" when GuidCloud contains
            ' WSIMPACT, otherwise "#0042"; Val turns a non-numeric value into 0, giving "#0000".
            If myRow("GuidCloud").ToString.Contains("WSIMPACT") Then
                mySigla = "#A-" & Format(Val(myRow("Progressivo_Giornaliero").ToString), "0000")
            Else
                mySigla = "#" & Format(Val(myRow("Progressivo_Giornaliero").ToString), "0000")
            End If

            If myRow("Note").ToString.ToUpper.Contains("READY") Then      ' ordine pronto

                ' verifico se scaduti 15 minuti
                Dim miocont As Long = -1
                ' An unparseable Data_Asporto leaves miocont at -1, which the next test rejects,
                ' so such an order never appears as ready.
                If IsDate(myRow("Data_Asporto").ToString) Then
                    miocont = DateDiff(DateInterval.Minute, CDate(myRow("Data_Asporto")), Now)
                End If

                ' Example: marked ready 10 minutes ago gives 10 and is shown; after 20 minutes it
                ' is skipped and disappears from the display.
                If miocont <> -1 And miocont < 15 Then

                    If myRow("GuidCloud").ToString.Contains("WSIMPACT") Then sValue = "ORDINE A"

                    ' The ready rows share lblready_01, in Progressivo_Giornaliero order.
                    boxReadyAdd(myRow("id_sys").ToString, mySigla.ToUpper)
                    If Not colReady.Contains("K" & myRow("id_sys").ToString) Then
                        If bolFirst = True Then SpeackText(sValue & myRow("Progressivo_Giornaliero").ToString & "PRONTO ")
                        colReady.Add("K" & myRow("id_sys").ToString, "K" & myRow("id_sys").ToString)
                    End If
                End If


            Else

                ' Orders that are not ready appear only if getCheckOrder finds at least one
                ' qualifying article row.
                If (myRow("Stato").ToString = "A" Or myRow("Stato").ToString = "D") AndAlso getCheckOrder(myRow("id_sys").ToString) = True Then

                    If myRow("GuidCloud").ToString.Contains("WSIMPACT") Then sValue = "ORDINE A"

                    boxPreAdd(myRow("id_sys").ToString, mySigla.ToUpper)
                    If Not coPreparazione.Contains("K" & myRow("id_sys").ToString) Then
                        If bolFirst = True Then SpeackText(sValue & myRow("Progressivo_Giornaliero").ToString & "IN PREPARAZIONE ")
                        coPreparazione.Add("K" & myRow("id_sys").ToString, "K" & myRow("id_sys").ToString)
                    End If

                End If

            End If


        Next
        MyDataTable.Dispose()

    End Sub

    ''' <summary>
    ''' Returns True when the order has any article with id_art&gt;0, id_rep other than 999 and
    ''' Articolo not 'COPERTO'; the string id from CompilaOrder is converted to Long on the call.
    ''' </summary>
    Private Function getCheckOrder(id_ord As Long) As Boolean
        getCheckOrder = False
        Dim MyDataTable = getDataTable("SELECT * FROM Tavoli_Ordini_articoli WHERE id_art>0 AND id_rep<>999 AND Articolo <> 'COPERTO' AND id_ord=" & id_ord, "Table", Nothing, True)
        If MyDataTable.Rows.Count > 0 Then getCheckOrder = True
    End Function

    Private Sub tTimer_Tick(sender As Object, e As EventArgs) Handles tTimer.Tick
        CompilaOrder()
        ' Puts focus back on txtBarcode after each rebuild so that scanner input keeps landing
        ' there.
        txtBarcode.Focus()
    End Sub

    Private Sub frmMain_Resize(sender As Object, e As EventArgs) Handles Me.Resize

    End Sub

    Private Sub boxClear()
        lblpre_01.Visible = False
        lblpre_02.Visible = False
        lblpre_03.Visible = False
        lblpre_04.Visible = False
        lblpre_05.Visible = False
        lblpre_06.Visible = False
        lblpre_07.Visible = False
        lblpre_08.Visible = False
        lblpre_09.Visible = False
        lblpre_10.Visible = False
        lblpre_11.Visible = False
        lblpre_12.Visible = False
        lblready_01.Visible = False
    End Sub
    Private Sub boxPreAdd(sID As String, sValue As String)

        Dim b As New Label
        b.Name = "x"

        ' b starts as a detached label named "x"; the first hidden lblpre box replaces it, and
        ' because its name is no longer "x" the later lines leave it alone.
        If lblpre_01.Visible = False And b.Name = "x" Then b = lblpre_01
        If lblpre_02.Visible = False And b.Name = "x" Then b = lblpre_02
        If lblpre_03.Visible = False And b.Name = "x" Then b = lblpre_03
        If lblpre_04.Visible = False And b.Name = "x" Then b = lblpre_04
        If lblpre_05.Visible = False And b.Name = "x" Then b = lblpre_05
        If lblpre_06.Visible = False And b.Name = "x" Then b = lblpre_06
        If lblpre_07.Visible = False And b.Name = "x" Then b = lblpre_07
        If lblpre_08.Visible = False And b.Name = "x" Then b = lblpre_08
        If lblpre_09.Visible = False And b.Name = "x" Then b = lblpre_09
        If lblpre_10.Visible = False And b.Name = "x" Then b = lblpre_10
        If lblpre_11.Visible = False And b.Name = "x" Then b = lblpre_11
        If lblpre_12.Visible = False And b.Name = "x" Then b = lblpre_12

        ' With all twelve boxes visible, b is still the detached label, so a thirteenth or later
        ' order is written to a label that is not on the form and is not shown.
        b.Visible = True
        b.BackColor = m_app_pro_backcolor

        ' The id kept in Tag is what lblpre_Click reads to mark this order ready.
        b.Tag = sID

        b.Text = sValue


    End Sub
    Private Sub boxReadyAdd(sID As String, sValue As String)

        Dim b As New Label
        b.Name = "x"

        If lblready_01.Visible = False And b.Name = "x" Then b = lblready_01
        ' A further ready order is added after those already on the label.
        If b.Name = "x" Then
            b = lblready_01
            ' Example: with "#0041" already shown, adding "#A-0042" gives "#0041 #A-0042"; only
            ' the Tag of the last order added is kept, and the text is reset only by boxClear on
            ' the next rebuild.
            sValue = b.Text & " " & sValue
        End If

        b.Visible = True
        b.BackColor = m_app_ready_backcolor

        b.Tag = sID
        b.Text = sValue
        ' Repaints at once rather than waiting for the loop in CompilaOrder to finish.
        b.Refresh()

    End Sub

    Private Sub txtBarcode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtBarcode.KeyDown

        Dim imyCode As Long = 0
        Dim sCode As String = String.Empty

        If e.KeyCode = Keys.Enter Then
            ' The check is on the lowercased text, so case does not matter; example: "NFO_57"
            ' becomes "nfo_57", then "57" after the replace, and Val gives 57.
            sCode = txtBarcode.Text.ToLower
            If sCode.Contains("nfo_") = False Then
                txtBarcode.Clear()
                Return
            End If

            ' Val reads only leading digits, so anything other than digits left before the code
            ' yields 0 and the input is discarded.
            imyCode = Val(sCode.Replace("nfo_", ""))
            If imyCode = 0 Then
                txtBarcode.Clear()
                Return
            End If
            ' Data_Asporto set to Now starts the 15-minute window that CompilaOrder uses to keep
            ' the order on the ready line; the order's articles are set to StatoComanda 'E' with
            ' the same time.
            ExecuteQuery("UPDATE Tavoli_Ordini  SET Note='READY',  Data_Asporto='" & Now & "' WHERE id_sys =" & imyCode, True, Nothing)
            ExecuteQuery("UPDATE Tavoli_Ordini_Articoli  SET StatoComanda='E',  DataComandaPronta='" & Now & "' WHERE id_ord =" & imyCode, True, Nothing)
            txtBarcode.Clear()
            CompilaOrder()
            Return
        End If

    End Sub

    Private Sub lblpre_Click(sender As Object, e As EventArgs) Handles lblpre_12.Click, lblpre_11.Click, lblpre_10.Click, lblpre_09.Click, lblpre_08.Click, lblpre_07.Click, lblpre_06.Click, lblpre_05.Click, lblpre_04.Click, lblpre_03.Click, lblpre_02.Click, lblpre_01.Click

        Dim imyCode As Long = 0

        ' Tag holds the id string set by boxPreAdd; a box whose Tag was never set converts to 0
        ' and is ignored.
        imyCode = sender.Tag

        If imyCode = 0 Then Exit Sub
        ExecuteQuery("UPDATE Tavoli_Ordini  SET Note='READY',  Data_Asporto='" & Now & "' WHERE id_sys =" & imyCode, True, Nothing)
        ExecuteQuery("UPDATE Tavoli_Ordini_Articoli  SET StatoComanda='E',  DataComandaPronta='" & Now & "' WHERE id_ord =" & imyCode, True, Nothing)
        CompilaOrder()

    End Sub

    Private Sub frmMain_Click(sender As Object, e As EventArgs) Handles Me.Click

        Dim imyCode As Long = 0
        ' Picks the lowest Progressivo_Giornaliero that is not yet READY; rows whose Note is NULL
        ' fail the <> comparison in SQL and are not picked. Unlike CompilaOrder, it applies no
        ' getCheckOrder filter.
        Dim MyDataTable = getDataTable("SELECT TOP 1 Tavoli_Ordini.id_sys FROM Tavoli RIGHT JOIN Tavoli_Ordini ON  Tavoli_Ordini.Id_tav=Tavoli.Id_sys WHERE (Tavoli_Ordini.stato='A' OR Tavoli_Ordini.stato='D') AND (Tavoli_Ordini.Progressivo_Giornaliero>0) AND (Tavoli_Ordini.Note<>'READY')  ORDER BY Tavoli_Ordini.Progressivo_Giornaliero", "Table", Nothing, False)
        If MyDataTable.Rows.Count > 0 Then
            imyCode = MyDataTable.Rows(0)("id_sys").ToString

            If imyCode = 0 Then Exit Sub
            ExecuteQuery("UPDATE Tavoli_Ordini  SET Note='READY',  Data_Asporto='" & Now & "' WHERE id_sys =" & imyCode, True, Nothing)
            ExecuteQuery("UPDATE Tavoli_Ordini_Articoli  SET StatoComanda='E',  DataComandaPronta='" & Now & "' WHERE id_ord =" & imyCode, True, Nothing)
            CompilaOrder()
        End If


    End Sub

End Class
