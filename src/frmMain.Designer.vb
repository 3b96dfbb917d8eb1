<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.pnlLeft = New System.Windows.Forms.Panel()
        Me.txtBarcode = New System.Windows.Forms.TextBox()
        Me.lblLeftCaption = New System.Windows.Forms.Label()
        Me.picLogo = New System.Windows.Forms.PictureBox()
        Me.lblProgress = New System.Windows.Forms.Label()
        Me.lblReady = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.tTimer = New System.Windows.Forms.Timer(Me.components)
        Me.lblpre_01 = New System.Windows.Forms.Label()
        Me.lblpre_02 = New System.Windows.Forms.Label()
        Me.lblpre_03 = New System.Windows.Forms.Label()
        Me.lblpre_04 = New System.Windows.Forms.Label()
        Me.lblpre_05 = New System.Windows.Forms.Label()
        Me.lblpre_06 = New System.Windows.Forms.Label()
        Me.lblpre_08 = New System.Windows.Forms.Label()
        Me.lblpre_07 = New System.Windows.Forms.Label()
        Me.lblpre_09 = New System.Windows.Forms.Label()
        Me.lblpre_10 = New System.Windows.Forms.Label()
        Me.lblpre_11 = New System.Windows.Forms.Label()
        Me.lblready_01 = New System.Windows.Forms.Label()
        Me.lblpre_12 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlLeft.SuspendLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlLeft
        '
        Me.pnlLeft.BackColor = System.Drawing.Color.White
        Me.pnlLeft.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pnlLeft.Controls.Add(Me.txtBarcode)
        Me.pnlLeft.Controls.Add(Me.Label1)
        Me.pnlLeft.Controls.Add(Me.lblLeftCaption)
        Me.pnlLeft.Controls.Add(Me.picLogo)
        Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLeft.Location = New System.Drawing.Point(0, 0)
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Size = New System.Drawing.Size(400, 1080)
        Me.pnlLeft.TabIndex = 0
        '
        'txtBarcode
        '
        Me.txtBarcode.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBarcode.BackColor = System.Drawing.Color.White
        Me.txtBarcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBarcode.Font = New System.Drawing.Font("Segoe UI Semibold", 24.0!, System.Drawing.FontStyle.Bold)
        Me.txtBarcode.Location = New System.Drawing.Point(12, 1025)
        Me.txtBarcode.Name = "txtBarcode"
        Me.txtBarcode.Size = New System.Drawing.Size(378, 43)
        Me.txtBarcode.TabIndex = 0
        Me.txtBarcode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLeftCaption
        '
        Me.lblLeftCaption.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLeftCaption.BackColor = System.Drawing.Color.Transparent
        Me.lblLeftCaption.Font = New System.Drawing.Font("Segoe UI", 54.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLeftCaption.ForeColor = System.Drawing.Color.Black
        Me.lblLeftCaption.Location = New System.Drawing.Point(9, 540)
        Me.lblLeftCaption.Margin = New System.Windows.Forms.Padding(0)
        Me.lblLeftCaption.Name = "lblLeftCaption"
        Me.lblLeftCaption.Size = New System.Drawing.Size(385, 340)
        Me.lblLeftCaption.TabIndex = 1
        Me.lblLeftCaption.Text = "SEGUI IL TUO ORDINE QUI"
        Me.lblLeftCaption.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picLogo
        '
        Me.picLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picLogo.BackgroundImage = CType(resources.GetObject("picLogo.BackgroundImage"), System.Drawing.Image)
        Me.picLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picLogo.Location = New System.Drawing.Point(0, 197)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(390, 340)
        Me.picLogo.TabIndex = 0
        Me.picLogo.TabStop = False
        '
        'lblProgress
        '
        Me.lblProgress.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblProgress.Font = New System.Drawing.Font("Segoe UI", 32.0!, System.Drawing.FontStyle.Bold)
        Me.lblProgress.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblProgress.Location = New System.Drawing.Point(406, 20)
        Me.lblProgress.Name = "lblProgress"
        Me.lblProgress.Size = New System.Drawing.Size(1502, 66)
        Me.lblProgress.TabIndex = 1
        Me.lblProgress.Text = "----- ORDINE IN CODA -----"
        Me.lblProgress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblReady
        '
        Me.lblReady.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblReady.Font = New System.Drawing.Font("Segoe UI", 32.0!, System.Drawing.FontStyle.Bold)
        Me.lblReady.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblReady.Location = New System.Drawing.Point(406, 542)
        Me.lblReady.Name = "lblReady"
        Me.lblReady.Size = New System.Drawing.Size(1502, 66)
        Me.lblReady.TabIndex = 1
        Me.lblReady.Text = "----- SERVIAMO L'ORDINE-----"
        Me.lblReady.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.BackColor = System.Drawing.Color.White
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.btnClose.FlatAppearance.BorderSize = 0
        Me.btnClose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Me.btnClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Location = New System.Drawing.Point(1876, 6)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(38, 30)
        Me.btnClose.TabIndex = 68
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'tTimer
        '
        Me.tTimer.Interval = 2500
        '
        'lblpre_01
        '
        Me.lblpre_01.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblpre_01.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblpre_01.Font = New System.Drawing.Font("Trebuchet MS", 50.0!, System.Drawing.FontStyle.Bold)
        Me.lblpre_01.ForeColor = System.Drawing.Color.White
        Me.lblpre_01.Location = New System.Drawing.Point(474, 105)
        Me.lblpre_01.Name = "lblpre_01"
        Me.lblpre_01.Size = New System.Drawing.Size(320, 120)
        Me.lblpre_01.TabIndex = 70
        Me.lblpre_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblpre_02
        '
        Me.lblpre_02.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblpre_02.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblpre_02.Font = New System.Drawing.Font("Trebuchet MS", 50.0!, System.Drawing.FontStyle.Bold)
        Me.lblpre_02.ForeColor = System.Drawing.Color.White
        Me.lblpre_02.Location = New System.Drawing.Point(820, 105)
        Me.lblpre_02.Name = "lblpre_02"
        Me.lblpre_02.Size = New System.Drawing.Size(320, 120)
        Me.lblpre_02.TabIndex = 70
        Me.lblpre_02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblpre_03
        '
        Me.lblpre_03.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblpre_03.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblpre_03.Font = New System.Drawing.Font("Trebuchet MS", 50.0!, System.Drawing.FontStyle.Bold)
        Me.lblpre_03.ForeColor = System.Drawing.Color.White
        Me.lblpre_03.Location = New System.Drawing.Point(1166, 105)
        Me.lblpre_03.Name = "lblpre_03"
        Me.lblpre_03.Size = New System.Drawing.Size(320, 120)
        Me.lblpre_03.TabIndex = 70
        Me.lblpre_03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblpre_04
        '
        Me.lblpre_04.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblpre_04.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblpre_04.Font = New System.Drawing.Font("Trebuchet MS", 50.0!, System.Drawing.FontStyle.Bold)
        Me.lblpre_04.ForeColor = System.Drawing.Color.White
        Me.lblpre_04.Location = New System.Drawing.Point(1512, 105)
        Me.lblpre_04.Name = "lblpre_04"
        Me.lblpre_04.Size = New System.Drawing.Size(320, 120)
        Me.lblpre_04.TabIndex = 70
        Me.lblpre_04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblpre_05
        '
        Me.lblpre_05.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblpre_05.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblpre_05.Font = New System.Drawing.Font("Trebuchet MS", 50.0!, System.Drawing.FontStyle.Bold)
        Me.lblpre_05.ForeColor = System.Drawing.Color.White
        Me.lblpre_05.Location = New System.Drawing.Point(474, 248)
        Me.lblpre_05.Name = "lblpre_05"
        Me.lblpre_05.Size = New System.Drawing.Size(320, 120)
        Me.lblpre_05.TabIndex = 70
        Me.lblpre_05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblpre_06
        '
        Me.lblpre_06.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblpre_06.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblpre_06.Font = New System.Drawing.Font("Trebuchet MS", 50.0!, System.Drawing.FontStyle.Bold)
        Me.lblpre_06.ForeColor = System.Drawing.Color.White
        Me.lblpre_06.Location = New System.Drawing.Point(820, 248)
        Me.lblpre_06.Name = "lblpre_06"
        Me.lblpre_06.Size = New System.Drawing.Size(320, 120)
        Me.lblpre_06.TabIndex = 70
        Me.lblpre_06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblpre_08
        '
        Me.lblpre_08.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblpre_08.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblpre_08.Font = New System.Drawing.Font("Trebuchet MS", 50.0!, System.Drawing.FontStyle.Bold)
        Me.lblpre_08.ForeColor = System.Drawing.Color.White
        Me.lblpre_08.Location = New System.Drawing.Point(1512, 248)
        Me.lblpre_08.Name = "lblpre_08"
        Me.lblpre_08.Size = New System.Drawing.Size(320, 120)
        Me.lblpre_08.TabIndex = 70
        Me.lblpre_08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblpre_07
        '
        Me.lblpre_07.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblpre_07.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblpre_07.Font = New System.Drawing.Font("Trebuchet MS", 50.0!, System.Drawing.FontStyle.Bold)
        Me.lblpre_07.ForeColor = System.Drawing.Color.White
        Me.lblpre_07.Location = New System.Drawing.Point(1166, 248)
        Me.lblpre_07.Name = "lblpre_07"
        Me.lblpre_07.Size = New System.Drawing.Size(320, 120)
        Me.lblpre_07.TabIndex = 70
        Me.lblpre_07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblpre_09
        '
        Me.lblpre_09.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblpre_09.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblpre_09.Font = New System.Drawing.Font("Trebuchet MS", 50.0!, System.Drawing.FontStyle.Bold)
        Me.lblpre_09.ForeColor = System.Drawing.Color.White
        Me.lblpre_09.Location = New System.Drawing.Point(474, 390)
        Me.lblpre_09.Name = "lblpre_09"
        Me.lblpre_09.Size = New System.Drawing.Size(320, 120)
        Me.lblpre_09.TabIndex = 70
        Me.lblpre_09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblpre_10
        '
        Me.lblpre_10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblpre_10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblpre_10.Font = New System.Drawing.Font("Trebuchet MS", 50.0!, System.Drawing.FontStyle.Bold)
        Me.lblpre_10.ForeColor = System.Drawing.Color.White
        Me.lblpre_10.Location = New System.Drawing.Point(820, 390)
        Me.lblpre_10.Name = "lblpre_10"
        Me.lblpre_10.Size = New System.Drawing.Size(320, 120)
        Me.lblpre_10.TabIndex = 70
        Me.lblpre_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblpre_11
        '
        Me.lblpre_11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblpre_11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblpre_11.Font = New System.Drawing.Font("Trebuchet MS", 50.0!, System.Drawing.FontStyle.Bold)
        Me.lblpre_11.ForeColor = System.Drawing.Color.White
        Me.lblpre_11.Location = New System.Drawing.Point(1166, 390)
        Me.lblpre_11.Name = "lblpre_11"
        Me.lblpre_11.Size = New System.Drawing.Size(320, 120)
        Me.lblpre_11.TabIndex = 70
        Me.lblpre_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblready_01
        '
        Me.lblready_01.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblready_01.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblready_01.Font = New System.Drawing.Font("Trebuchet MS", 120.0!, System.Drawing.FontStyle.Bold)
        Me.lblready_01.ForeColor = System.Drawing.Color.White
        Me.lblready_01.Location = New System.Drawing.Point(474, 627)
        Me.lblready_01.Name = "lblready_01"
        Me.lblready_01.Size = New System.Drawing.Size(1358, 414)
        Me.lblready_01.TabIndex = 70
        Me.lblready_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblpre_12
        '
        Me.lblpre_12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblpre_12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblpre_12.Font = New System.Drawing.Font("Trebuchet MS", 50.0!, System.Drawing.FontStyle.Bold)
        Me.lblpre_12.ForeColor = System.Drawing.Color.White
        Me.lblpre_12.Location = New System.Drawing.Point(1512, 390)
        Me.lblpre_12.Name = "lblpre_12"
        Me.lblpre_12.Size = New System.Drawing.Size(320, 120)
        Me.lblpre_12.TabIndex = 70
        Me.lblpre_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(118, 1046)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(181, 19)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "SEGUI IL TUO ORDINE QUI"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1920, 1080)
        Me.Controls.Add(Me.lblpre_10)
        Me.Controls.Add(Me.lblpre_05)
        Me.Controls.Add(Me.lblpre_09)
        Me.Controls.Add(Me.lblpre_04)
        Me.Controls.Add(Me.lblpre_07)
        Me.Controls.Add(Me.lblpre_02)
        Me.Controls.Add(Me.lblpre_08)
        Me.Controls.Add(Me.lblpre_03)
        Me.Controls.Add(Me.lblpre_12)
        Me.Controls.Add(Me.lblpre_11)
        Me.Controls.Add(Me.lblpre_06)
        Me.Controls.Add(Me.lblready_01)
        Me.Controls.Add(Me.lblpre_01)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.lblReady)
        Me.Controls.Add(Me.lblProgress)
        Me.Controls.Add(Me.pnlLeft)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Order"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlLeft.ResumeLayout(False)
        Me.pnlLeft.PerformLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlLeft As Panel
    Friend WithEvents picLogo As PictureBox
    Friend WithEvents lblProgress As Label
    Friend WithEvents lblReady As Label
    Friend WithEvents btnClose As Button
    Friend WithEvents tTimer As Timer
    Friend WithEvents lblLeftCaption As Label
    Friend WithEvents lblpre_01 As Label
    Friend WithEvents lblpre_02 As Label
    Friend WithEvents lblpre_03 As Label
    Friend WithEvents lblpre_04 As Label
    Friend WithEvents lblpre_05 As Label
    Friend WithEvents lblpre_06 As Label
    Friend WithEvents lblpre_08 As Label
    Friend WithEvents lblpre_07 As Label
    Friend WithEvents lblpre_09 As Label
    Friend WithEvents lblpre_10 As Label
    Friend WithEvents lblpre_11 As Label
    Friend WithEvents lblready_01 As Label
    Friend WithEvents lblpre_12 As Label
    Friend WithEvents txtBarcode As TextBox
    Friend WithEvents Label1 As Label
End Class
