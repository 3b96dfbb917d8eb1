''' <summary>
''' MsgBoxExt and frmMsgBox.
''' </summary>
Public Class MessageBoxTests

    <Fact>
    Public Sub MessageBoxShowsTextCaptionsAndColour()
        Dim seen As String = Nothing
        ' Reads the labels, button captions and top colour while the box is open, then closes it
        ' with OK.
        ProgramTest.Answer(Sub(dialog)
                               Dim box = CType(dialog, frmMsgBox)
                               seen = String.Join("|", box.lblTitle.Text, box.lblText.Text, box.btnOk.Text, box.btnAnnulla.Text, box.pnlTop.BackColor.Name)
                               box.btnOk.PerformClick()
                           End Sub)
        Assert.Equal(DialogResult.OK, MsgBoxExt("Ordine pronto", False, False, True, Color.Green))
        ' The title, the &SI and &NO captions and the green top panel all come from these
        ' arguments.
        Assert.Equal("INFO - NETFOOD|Ordine pronto|&SI|&NO|Green", seen)
    End Sub

    <Fact>
    Public Sub MessageBoxAnswersOkNoAndCancel()
        ' The second button answers No, and Escape answers Cancel.
        ProgramTest.Answer(Sub(dialog) CType(dialog, frmMsgBox).btnAnnulla.PerformClick())
        Assert.Equal(DialogResult.No, MsgBoxExt("?"))
        ProgramTest.Answer(Sub(dialog) ProgramTest.Raise(dialog, "OnKeyDown", New KeyEventArgs(Keys.Escape)))
        Assert.Equal(DialogResult.Cancel, MsgBoxExt("?"))
        Dim cancelShown As Boolean = True
        ProgramTest.Answer(Sub(dialog)
                               cancelShown = CType(dialog, frmMsgBox).btnAnnulla.Visible
                               ProgramTest.Raise(dialog, "OnKeyDown", New KeyEventArgs(Keys.Escape))
                           End Sub)
        ' With True as the second argument the second button is hidden, and Escape then answers
        ' OK.
        Assert.Equal(DialogResult.OK, MsgBoxExt("?", True))
        Assert.False(cancelShown)
        ' Nobody answers this one: it closes itself.
        Assert.Equal(DialogResult.OK, MsgBoxExt("?", True, True))
    End Sub

End Class
