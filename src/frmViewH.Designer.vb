<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmViewH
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmViewH))
        Me.picLogo = New System.Windows.Forms.PictureBox()
        Me.lblMenu = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.tTimer = New System.Windows.Forms.Timer(Me.components)
        Me.lblCategoria1 = New System.Windows.Forms.Label()
        Me.lblCategoria2 = New System.Windows.Forms.Label()
        Me.lblCategoria3 = New System.Windows.Forms.Label()
        Me.lblFooter1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ctPiatto21 = New NetFoodOrderMonitor.ctRow()
        Me.ctPiatto20 = New NetFoodOrderMonitor.ctRow()
        Me.ctPiatto19 = New NetFoodOrderMonitor.ctRow()
        Me.ctPiatto18 = New NetFoodOrderMonitor.ctRow()
        Me.ctPiatto17 = New NetFoodOrderMonitor.ctRow()
        Me.ctPiatto12 = New NetFoodOrderMonitor.ctRow()
        Me.ctPiatto11 = New NetFoodOrderMonitor.ctRow()
        Me.ctPiatto10 = New NetFoodOrderMonitor.ctRow()
        Me.ctPiatto5 = New NetFoodOrderMonitor.ctRow()
        Me.ctPiatto25 = New NetFoodOrderMonitor.ctRow()
        Me.ctPiatto16 = New NetFoodOrderMonitor.ctRow()
        Me.ctPiatto9 = New NetFoodOrderMonitor.ctRow()
        Me.ctPiatto4 = New NetFoodOrderMonitor.ctRow()
        Me.ctPiatto24 = New NetFoodOrderMonitor.ctRow()
        Me.ctPiatto15 = New NetFoodOrderMonitor.ctRow()
        Me.ctPiatto8 = New NetFoodOrderMonitor.ctRow()
        Me.ctPiatto3 = New NetFoodOrderMonitor.ctRow()
        Me.ctPiatto23 = New NetFoodOrderMonitor.ctRow()
        Me.ctPiatto14 = New NetFoodOrderMonitor.ctRow()
        Me.ctPiatto7 = New NetFoodOrderMonitor.ctRow()
        Me.ctPiatto2 = New NetFoodOrderMonitor.ctRow()
        Me.ctPiatto22 = New NetFoodOrderMonitor.ctRow()
        Me.ctPiatto13 = New NetFoodOrderMonitor.ctRow()
        Me.ctPiatto6 = New NetFoodOrderMonitor.ctRow()
        Me.ctPiatto1 = New NetFoodOrderMonitor.ctRow()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picLogo
        '
        Me.picLogo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picLogo.BackColor = System.Drawing.Color.Transparent
        Me.picLogo.BackgroundImage = CType(resources.GetObject("picLogo.BackgroundImage"), System.Drawing.Image)
        Me.picLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picLogo.Location = New System.Drawing.Point(12, 22)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(998, 175)
        Me.picLogo.TabIndex = 0
        Me.picLogo.TabStop = False
        '
        'lblMenu
        '
        Me.lblMenu.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblMenu.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMenu.ForeColor = System.Drawing.Color.White
        Me.lblMenu.Location = New System.Drawing.Point(12, 185)
        Me.lblMenu.Name = "lblMenu"
        Me.lblMenu.Size = New System.Drawing.Size(999, 50)
        Me.lblMenu.TabIndex = 1
        Me.lblMenu.Text = "MENU' DEL GIORNO"
        Me.lblMenu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.btnClose.Location = New System.Drawing.Point(980, 6)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(38, 30)
        Me.btnClose.TabIndex = 68
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'tTimer
        '
        Me.tTimer.Interval = 5000
        '
        'lblCategoria1
        '
        Me.lblCategoria1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblCategoria1.BackColor = System.Drawing.Color.Transparent
        Me.lblCategoria1.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCategoria1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblCategoria1.Location = New System.Drawing.Point(14, 251)
        Me.lblCategoria1.Name = "lblCategoria1"
        Me.lblCategoria1.Size = New System.Drawing.Size(996, 40)
        Me.lblCategoria1.TabIndex = 1
        Me.lblCategoria1.Text = "ANTIPASTI"
        Me.lblCategoria1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCategoria2
        '
        Me.lblCategoria2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCategoria2.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold)
        Me.lblCategoria2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblCategoria2.Location = New System.Drawing.Point(12, 601)
        Me.lblCategoria2.Name = "lblCategoria2"
        Me.lblCategoria2.Size = New System.Drawing.Size(998, 40)
        Me.lblCategoria2.TabIndex = 1
        Me.lblCategoria2.Text = "PRIMI"
        Me.lblCategoria2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCategoria3
        '
        Me.lblCategoria3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCategoria3.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold)
        Me.lblCategoria3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblCategoria3.Location = New System.Drawing.Point(12, 1063)
        Me.lblCategoria3.Name = "lblCategoria3"
        Me.lblCategoria3.Size = New System.Drawing.Size(999, 40)
        Me.lblCategoria3.TabIndex = 1
        Me.lblCategoria3.Text = "SECONDI"
        Me.lblCategoria3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFooter1
        '
        Me.lblFooter1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblFooter1.Font = New System.Drawing.Font("Tahoma", 16.75!, System.Drawing.FontStyle.Bold)
        Me.lblFooter1.ForeColor = System.Drawing.Color.White
        Me.lblFooter1.Location = New System.Drawing.Point(17, 1912)
        Me.lblFooter1.Name = "lblFooter1"
        Me.lblFooter1.Size = New System.Drawing.Size(993, 38)
        Me.lblFooter1.TabIndex = 1
        Me.lblFooter1.Text = "PANE € 2,00 AL PZ - CONTENITORE ASPORTO € 1,5 AL PZ"
        Me.lblFooter1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(12, 1637)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(998, 40)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "CONTORNI"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ctPiatto21
        '
        Me.ctPiatto21.Allergen = ""
        Me.ctPiatto21.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctPiatto21.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ctPiatto21.Label = ""
        Me.ctPiatto21.Location = New System.Drawing.Point(12, 1554)
        Me.ctPiatto21.Name = "ctPiatto21"
        Me.ctPiatto21.Price = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ctPiatto21.Size = New System.Drawing.Size(998, 55)
        Me.ctPiatto21.TabIndex = 69
        '
        'ctPiatto20
        '
        Me.ctPiatto20.Allergen = ""
        Me.ctPiatto20.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctPiatto20.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ctPiatto20.Label = ""
        Me.ctPiatto20.Location = New System.Drawing.Point(12, 1498)
        Me.ctPiatto20.Name = "ctPiatto20"
        Me.ctPiatto20.Price = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ctPiatto20.Size = New System.Drawing.Size(998, 55)
        Me.ctPiatto20.TabIndex = 69
        '
        'ctPiatto19
        '
        Me.ctPiatto19.Allergen = ""
        Me.ctPiatto19.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctPiatto19.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ctPiatto19.Label = ""
        Me.ctPiatto19.Location = New System.Drawing.Point(12, 1442)
        Me.ctPiatto19.Name = "ctPiatto19"
        Me.ctPiatto19.Price = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ctPiatto19.Size = New System.Drawing.Size(998, 55)
        Me.ctPiatto19.TabIndex = 69
        '
        'ctPiatto18
        '
        Me.ctPiatto18.Allergen = ""
        Me.ctPiatto18.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctPiatto18.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ctPiatto18.Label = ""
        Me.ctPiatto18.Location = New System.Drawing.Point(12, 1386)
        Me.ctPiatto18.Name = "ctPiatto18"
        Me.ctPiatto18.Price = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ctPiatto18.Size = New System.Drawing.Size(998, 55)
        Me.ctPiatto18.TabIndex = 69
        '
        'ctPiatto17
        '
        Me.ctPiatto17.Allergen = ""
        Me.ctPiatto17.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctPiatto17.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ctPiatto17.Label = ""
        Me.ctPiatto17.Location = New System.Drawing.Point(12, 1330)
        Me.ctPiatto17.Name = "ctPiatto17"
        Me.ctPiatto17.Price = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ctPiatto17.Size = New System.Drawing.Size(998, 55)
        Me.ctPiatto17.TabIndex = 69
        '
        'ctPiatto12
        '
        Me.ctPiatto12.Allergen = ""
        Me.ctPiatto12.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctPiatto12.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ctPiatto12.Label = ""
        Me.ctPiatto12.Location = New System.Drawing.Point(12, 980)
        Me.ctPiatto12.Name = "ctPiatto12"
        Me.ctPiatto12.Price = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ctPiatto12.Size = New System.Drawing.Size(998, 55)
        Me.ctPiatto12.TabIndex = 69
        '
        'ctPiatto11
        '
        Me.ctPiatto11.Allergen = ""
        Me.ctPiatto11.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctPiatto11.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ctPiatto11.Label = ""
        Me.ctPiatto11.Location = New System.Drawing.Point(12, 924)
        Me.ctPiatto11.Name = "ctPiatto11"
        Me.ctPiatto11.Price = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ctPiatto11.Size = New System.Drawing.Size(998, 55)
        Me.ctPiatto11.TabIndex = 69
        '
        'ctPiatto10
        '
        Me.ctPiatto10.Allergen = ""
        Me.ctPiatto10.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctPiatto10.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ctPiatto10.Label = ""
        Me.ctPiatto10.Location = New System.Drawing.Point(12, 868)
        Me.ctPiatto10.Name = "ctPiatto10"
        Me.ctPiatto10.Price = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ctPiatto10.Size = New System.Drawing.Size(998, 55)
        Me.ctPiatto10.TabIndex = 69
        '
        'ctPiatto5
        '
        Me.ctPiatto5.Allergen = ""
        Me.ctPiatto5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctPiatto5.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ctPiatto5.Label = ""
        Me.ctPiatto5.Location = New System.Drawing.Point(13, 518)
        Me.ctPiatto5.Name = "ctPiatto5"
        Me.ctPiatto5.Price = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ctPiatto5.Size = New System.Drawing.Size(997, 55)
        Me.ctPiatto5.TabIndex = 69
        '
        'ctPiatto25
        '
        Me.ctPiatto25.Allergen = ""
        Me.ctPiatto25.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctPiatto25.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ctPiatto25.Label = ""
        Me.ctPiatto25.Location = New System.Drawing.Point(12, 1849)
        Me.ctPiatto25.Name = "ctPiatto25"
        Me.ctPiatto25.Price = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ctPiatto25.Size = New System.Drawing.Size(998, 55)
        Me.ctPiatto25.TabIndex = 69
        '
        'ctPiatto16
        '
        Me.ctPiatto16.Allergen = ""
        Me.ctPiatto16.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctPiatto16.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ctPiatto16.Label = ""
        Me.ctPiatto16.Location = New System.Drawing.Point(12, 1274)
        Me.ctPiatto16.Name = "ctPiatto16"
        Me.ctPiatto16.Price = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ctPiatto16.Size = New System.Drawing.Size(998, 55)
        Me.ctPiatto16.TabIndex = 69
        '
        'ctPiatto9
        '
        Me.ctPiatto9.Allergen = ""
        Me.ctPiatto9.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctPiatto9.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ctPiatto9.Label = ""
        Me.ctPiatto9.Location = New System.Drawing.Point(12, 812)
        Me.ctPiatto9.Name = "ctPiatto9"
        Me.ctPiatto9.Price = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ctPiatto9.Size = New System.Drawing.Size(998, 55)
        Me.ctPiatto9.TabIndex = 69
        '
        'ctPiatto4
        '
        Me.ctPiatto4.Allergen = ""
        Me.ctPiatto4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctPiatto4.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ctPiatto4.Label = ""
        Me.ctPiatto4.Location = New System.Drawing.Point(13, 462)
        Me.ctPiatto4.Name = "ctPiatto4"
        Me.ctPiatto4.Price = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ctPiatto4.Size = New System.Drawing.Size(997, 55)
        Me.ctPiatto4.TabIndex = 69
        '
        'ctPiatto24
        '
        Me.ctPiatto24.Allergen = ""
        Me.ctPiatto24.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctPiatto24.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ctPiatto24.Label = ""
        Me.ctPiatto24.Location = New System.Drawing.Point(12, 1793)
        Me.ctPiatto24.Name = "ctPiatto24"
        Me.ctPiatto24.Price = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ctPiatto24.Size = New System.Drawing.Size(998, 55)
        Me.ctPiatto24.TabIndex = 69
        '
        'ctPiatto15
        '
        Me.ctPiatto15.Allergen = ""
        Me.ctPiatto15.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctPiatto15.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ctPiatto15.Label = ""
        Me.ctPiatto15.Location = New System.Drawing.Point(12, 1218)
        Me.ctPiatto15.Name = "ctPiatto15"
        Me.ctPiatto15.Price = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ctPiatto15.Size = New System.Drawing.Size(998, 55)
        Me.ctPiatto15.TabIndex = 69
        '
        'ctPiatto8
        '
        Me.ctPiatto8.Allergen = ""
        Me.ctPiatto8.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctPiatto8.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ctPiatto8.Label = ""
        Me.ctPiatto8.Location = New System.Drawing.Point(12, 756)
        Me.ctPiatto8.Name = "ctPiatto8"
        Me.ctPiatto8.Price = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ctPiatto8.Size = New System.Drawing.Size(998, 55)
        Me.ctPiatto8.TabIndex = 69
        '
        'ctPiatto3
        '
        Me.ctPiatto3.Allergen = ""
        Me.ctPiatto3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctPiatto3.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ctPiatto3.Label = ""
        Me.ctPiatto3.Location = New System.Drawing.Point(13, 406)
        Me.ctPiatto3.Name = "ctPiatto3"
        Me.ctPiatto3.Price = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ctPiatto3.Size = New System.Drawing.Size(997, 55)
        Me.ctPiatto3.TabIndex = 69
        '
        'ctPiatto23
        '
        Me.ctPiatto23.Allergen = ""
        Me.ctPiatto23.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctPiatto23.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ctPiatto23.Label = ""
        Me.ctPiatto23.Location = New System.Drawing.Point(12, 1737)
        Me.ctPiatto23.Name = "ctPiatto23"
        Me.ctPiatto23.Price = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ctPiatto23.Size = New System.Drawing.Size(998, 55)
        Me.ctPiatto23.TabIndex = 69
        '
        'ctPiatto14
        '
        Me.ctPiatto14.Allergen = ""
        Me.ctPiatto14.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctPiatto14.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ctPiatto14.Label = ""
        Me.ctPiatto14.Location = New System.Drawing.Point(12, 1162)
        Me.ctPiatto14.Name = "ctPiatto14"
        Me.ctPiatto14.Price = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ctPiatto14.Size = New System.Drawing.Size(998, 55)
        Me.ctPiatto14.TabIndex = 69
        '
        'ctPiatto7
        '
        Me.ctPiatto7.Allergen = ""
        Me.ctPiatto7.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctPiatto7.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ctPiatto7.Label = ""
        Me.ctPiatto7.Location = New System.Drawing.Point(12, 700)
        Me.ctPiatto7.Name = "ctPiatto7"
        Me.ctPiatto7.Price = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ctPiatto7.Size = New System.Drawing.Size(998, 55)
        Me.ctPiatto7.TabIndex = 69
        '
        'ctPiatto2
        '
        Me.ctPiatto2.Allergen = ""
        Me.ctPiatto2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctPiatto2.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ctPiatto2.Label = ""
        Me.ctPiatto2.Location = New System.Drawing.Point(14, 350)
        Me.ctPiatto2.Name = "ctPiatto2"
        Me.ctPiatto2.Price = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ctPiatto2.Size = New System.Drawing.Size(996, 55)
        Me.ctPiatto2.TabIndex = 69
        '
        'ctPiatto22
        '
        Me.ctPiatto22.Allergen = ""
        Me.ctPiatto22.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctPiatto22.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ctPiatto22.Label = ""
        Me.ctPiatto22.Location = New System.Drawing.Point(12, 1681)
        Me.ctPiatto22.Name = "ctPiatto22"
        Me.ctPiatto22.Price = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ctPiatto22.Size = New System.Drawing.Size(998, 55)
        Me.ctPiatto22.TabIndex = 69
        '
        'ctPiatto13
        '
        Me.ctPiatto13.Allergen = ""
        Me.ctPiatto13.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctPiatto13.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ctPiatto13.Label = ""
        Me.ctPiatto13.Location = New System.Drawing.Point(12, 1106)
        Me.ctPiatto13.Name = "ctPiatto13"
        Me.ctPiatto13.Price = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ctPiatto13.Size = New System.Drawing.Size(998, 55)
        Me.ctPiatto13.TabIndex = 69
        '
        'ctPiatto6
        '
        Me.ctPiatto6.Allergen = ""
        Me.ctPiatto6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctPiatto6.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ctPiatto6.Label = ""
        Me.ctPiatto6.Location = New System.Drawing.Point(12, 644)
        Me.ctPiatto6.Name = "ctPiatto6"
        Me.ctPiatto6.Price = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ctPiatto6.Size = New System.Drawing.Size(998, 55)
        Me.ctPiatto6.TabIndex = 69
        '
        'ctPiatto1
        '
        Me.ctPiatto1.Allergen = ""
        Me.ctPiatto1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctPiatto1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ctPiatto1.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ctPiatto1.Label = ""
        Me.ctPiatto1.Location = New System.Drawing.Point(14, 294)
        Me.ctPiatto1.Name = "ctPiatto1"
        Me.ctPiatto1.Price = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ctPiatto1.Size = New System.Drawing.Size(996, 55)
        Me.ctPiatto1.TabIndex = 69
        '
        'frmViewH
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1024, 1980)
        Me.Controls.Add(Me.picLogo)
        Me.Controls.Add(Me.lblMenu)
        Me.Controls.Add(Me.ctPiatto21)
        Me.Controls.Add(Me.ctPiatto20)
        Me.Controls.Add(Me.ctPiatto19)
        Me.Controls.Add(Me.ctPiatto18)
        Me.Controls.Add(Me.ctPiatto17)
        Me.Controls.Add(Me.ctPiatto12)
        Me.Controls.Add(Me.ctPiatto11)
        Me.Controls.Add(Me.ctPiatto10)
        Me.Controls.Add(Me.ctPiatto5)
        Me.Controls.Add(Me.ctPiatto25)
        Me.Controls.Add(Me.ctPiatto16)
        Me.Controls.Add(Me.ctPiatto9)
        Me.Controls.Add(Me.ctPiatto4)
        Me.Controls.Add(Me.ctPiatto24)
        Me.Controls.Add(Me.ctPiatto15)
        Me.Controls.Add(Me.ctPiatto8)
        Me.Controls.Add(Me.ctPiatto3)
        Me.Controls.Add(Me.ctPiatto23)
        Me.Controls.Add(Me.ctPiatto14)
        Me.Controls.Add(Me.ctPiatto7)
        Me.Controls.Add(Me.ctPiatto2)
        Me.Controls.Add(Me.ctPiatto22)
        Me.Controls.Add(Me.ctPiatto13)
        Me.Controls.Add(Me.ctPiatto6)
        Me.Controls.Add(Me.ctPiatto1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.lblCategoria1)
        Me.Controls.Add(Me.lblCategoria2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblCategoria3)
        Me.Controls.Add(Me.lblFooter1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "frmViewH"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Menu View"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents picLogo As PictureBox
    Friend WithEvents lblMenu As Label
    Friend WithEvents btnClose As Button
    Friend WithEvents tTimer As Timer
    Friend WithEvents lblCategoria1 As Label
    Friend WithEvents lblCategoria2 As Label
    Friend WithEvents lblCategoria3 As Label
    Friend WithEvents lblFooter1 As Label
    Friend WithEvents ctPiatto1 As ctRow
    Friend WithEvents ctPiatto2 As ctRow
    Friend WithEvents ctPiatto3 As ctRow
    Friend WithEvents ctPiatto4 As ctRow
    Friend WithEvents ctPiatto5 As ctRow
    Friend WithEvents ctPiatto6 As ctRow
    Friend WithEvents ctPiatto7 As ctRow
    Friend WithEvents ctPiatto8 As ctRow
    Friend WithEvents ctPiatto9 As ctRow
    Friend WithEvents ctPiatto10 As ctRow
    Friend WithEvents ctPiatto13 As ctRow
    Friend WithEvents ctPiatto14 As ctRow
    Friend WithEvents ctPiatto15 As ctRow
    Friend WithEvents ctPiatto16 As ctRow
    Friend WithEvents ctPiatto17 As ctRow
    Friend WithEvents ctPiatto11 As ctRow
    Friend WithEvents ctPiatto12 As ctRow
    Friend WithEvents ctPiatto18 As ctRow
    Friend WithEvents ctPiatto19 As ctRow
    Friend WithEvents ctPiatto20 As ctRow
    Friend WithEvents ctPiatto21 As ctRow
    Friend WithEvents Label1 As Label
    Friend WithEvents ctPiatto22 As ctRow
    Friend WithEvents ctPiatto23 As ctRow
    Friend WithEvents ctPiatto24 As ctRow
    Friend WithEvents ctPiatto25 As ctRow
End Class
