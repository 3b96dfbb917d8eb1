''' <summary>
''' Modal message dialog configured through its public fields before ShowDialog; the Load handler
''' reads those fields to fill the labels, hide or relabel the buttons, start the auto-close timer
''' and apply an accent colour. Each way of closing sets DialogResult, which ends the modal loop: OK
''' from the OK button, a timer tick or Escape in confirm-only mode; No from the second button;
''' Cancel from Escape otherwise.
''' </summary>
Public Class frmMsgBox

    Public m_Title As String
    Public m_Message As String
    Public m_SoloConferma As Boolean = False
    Public m_NoButton As Boolean = False
    Public m_SiNo As Boolean = False
    Public m_TimerClose As Boolean = False
    Public m_Color As System.Drawing.Color = Nothing
    Private Sub frmMsgBox_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' With no buttons shown, Escape is ignored, so the dialog closes only through the timer if
        ' it was enabled.
        If m_NoButton Then
            Exit Sub
        End If
        If e.KeyCode = Keys.Escape Then
            If m_SoloConferma = True Then
                DialogResult = DialogResult.OK
            Else
                DialogResult = DialogResult.Cancel
            End If
        End If
    End Sub

    Private Sub frmMsgBox_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        setLanguage()
        ' Empty values leave the designer's default text in place.
        If m_Title <> String.Empty Then lblTitle.Text = m_Title
        If m_Message <> String.Empty Then lblText.Text = m_Message

        If m_SoloConferma Then
            btnAnnulla.Visible = False
        Else
            btnAnnulla.Visible = True
        End If

        If m_NoButton Then
            btnOk.Visible = False
            btnAnnulla.Visible = False
        End If


        ' Only the captions change, so a Yes still returns OK and a No still returns No.
        If m_SiNo Then
            btnOk.Text = "&SI"
            btnAnnulla.Text = "&NO"
        End If

        ' When enabled, the timer closes the dialog with OK after 2.5 seconds.
        tTimer.Interval = 2500
        tTimer.Enabled = m_TimerClose
        If m_Color <> Nothing Then
            pnlTop.BackColor = m_Color
            lblTitle.ForeColor = System.Drawing.Color.White
            btnOk.BackColor = m_Color
        End If

        btnOk.Focus()

    End Sub

    Private Sub btnAnnulla_Click(sender As Object, e As EventArgs) Handles btnAnnulla.Click
        DialogResult = DialogResult.No
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        m_SoloConferma = False
        DialogResult = DialogResult.OK
    End Sub

    Private Sub setLanguage()


    End Sub

    Private Sub tTimer_Tick(sender As Object, e As EventArgs) Handles tTimer.Tick
        DialogResult = DialogResult.OK
    End Sub
End Class
