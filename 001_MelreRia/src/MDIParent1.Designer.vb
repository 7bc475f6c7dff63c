Partial Class MDIParent1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIParent1))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.SubsidyReportsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrastavReport1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrastavReport2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrastavReport3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrastavReport4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.Pari9ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Pari22ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrapatraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrapatraCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrapatraDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrapatraEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ParishishtaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParishishtaAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParishishtaBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParishishtaCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParishishtaDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParishishtaEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.परशषट१६अबकToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Parsishisht16AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Parsishisht16BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Parsishisht16CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GhoshwaraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegistersMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuotRegToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SubsidyRegToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseChallanRegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.RetailSaleRegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExtraRcptRegToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CashVoucherRegToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockReportsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.Columns48StockReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Columns39StockReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Columns42StockReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Columns28StockReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Columns41StockReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Parishishta17StockRegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SathaNondToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ItemwiseStockReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupervisorwiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TablewiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmbDealer = New System.Windows.Forms.ComboBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Chkr_inline = New System.Windows.Forms.CheckBox()
        Me.TB_r_lat = New System.Windows.Forms.TextBox()
        Me.Check_DiscAmt = New System.Windows.Forms.CheckBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Chk_Disc = New System.Windows.Forms.CheckBox()
        Me.Btn_UnitConverter = New System.Windows.Forms.Button()
        Me.ChkShowBIS = New System.Windows.Forms.CheckBox()
        Me.ChkEbzt = New System.Windows.Forms.CheckBox()
        Me.ChkInstChargeOn = New System.Windows.Forms.CheckBox()
        Me.ChkPrintHead = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ChkHSNCode = New System.Windows.Forms.CheckBox()
        Me.ChkComposition = New System.Windows.Forms.CheckBox()
        Me.lblExpiry = New System.Windows.Forms.Label()
        Me.cmb_Yojna = New System.Windows.Forms.ComboBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.picTitle = New System.Windows.Forms.PictureBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btn_Delete = New System.Windows.Forms.Button()
        Me.btn_Closefile = New System.Windows.Forms.Button()
        Me.btn_Save = New System.Windows.Forms.Button()
        Me.btn_Open = New System.Windows.Forms.Button()
        Me.btn_New = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.cmb_PurBillNo = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txt_PurGSTN = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.NumericUD = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Cmb_PurParty = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txt_Appid = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txt_benef = New System.Windows.Forms.TextBox()
        Me.txt_dukan_Add = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txt_Adharno = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ChkbNonISI = New System.Windows.Forms.CheckBox()
        Me.txt_SN = New System.Windows.Forms.TextBox()
        Me.cmb_SetType = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.txtStringBillNo = New System.Windows.Forms.TextBox()
        Me.txt_Mob = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmb_Farmer = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_BillNo = New System.Windows.Forms.TextBox()
        Me.cmb_Village = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cmb_Shivar = New System.Windows.Forms.ComboBox()
        Me.cmb_Dist = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmb_Taluka = New System.Windows.Forms.ComboBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btn_Rcpt = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lbl_quotwise = New System.Windows.Forms.LinkLabel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.btn_Print = New System.Windows.Forms.Button()
        Me.btn_Bill = New System.Windows.Forms.Button()
        Me.btn_Graph = New System.Windows.Forms.Button()
        Me.Lbl_DateR = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.MenuStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.picTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel12.SuspendLayout()
        CType(Me.NumericUD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel13.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SubsidyReportsMenu, Me.RegistersMenu, Me.StockReportsMenu, Me.FileStatusToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1284, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'SubsidyReportsMenu
        '
        Me.SubsidyReportsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.ToolStripSeparator6, Me.Pari9ToolStripMenuItem, Me.Pari22ToolStripMenuItem, Me.ToolStripSeparator7, Me.PrapatraToolStripMenuItem, Me.ToolStripSeparator1, Me.ParishishtaToolStripMenuItem, Me.ToolStripSeparator3, Me.परशषट१६अबकToolStripMenuItem, Me.GhoshwaraToolStripMenuItem})
        Me.SubsidyReportsMenu.Name = "SubsidyReportsMenu"
        Me.SubsidyReportsMenu.Size = New System.Drawing.Size(123, 20)
        Me.SubsidyReportsMenu.Text = "अनुदान प्रस्ताव रिपोर्ट्स"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrastavReport1ToolStripMenuItem, Me.PrastavReport2ToolStripMenuItem, Me.PrastavReport3ToolStripMenuItem, Me.PrastavReport4ToolStripMenuItem})
        Me.UndoToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.ShowShortcutKeys = False
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.UndoToolStripMenuItem.Text = "प्रस्ताव रिपोर्ट्स"
        '
        'PrastavReport1ToolStripMenuItem
        '
        Me.PrastavReport1ToolStripMenuItem.Name = "PrastavReport1ToolStripMenuItem"
        Me.PrastavReport1ToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.PrastavReport1ToolStripMenuItem.Text = "अनुदान प्रस्ताव यादी १"
        '
        'PrastavReport2ToolStripMenuItem
        '
        Me.PrastavReport2ToolStripMenuItem.Name = "PrastavReport2ToolStripMenuItem"
        Me.PrastavReport2ToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.PrastavReport2ToolStripMenuItem.Text = "अनुदान प्रस्ताव यादी २"
        '
        'PrastavReport3ToolStripMenuItem
        '
        Me.PrastavReport3ToolStripMenuItem.Name = "PrastavReport3ToolStripMenuItem"
        Me.PrastavReport3ToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.PrastavReport3ToolStripMenuItem.Text = "अनुदान प्रस्ताव यादी ३"
        '
        'PrastavReport4ToolStripMenuItem
        '
        Me.PrastavReport4ToolStripMenuItem.Name = "PrastavReport4ToolStripMenuItem"
        Me.PrastavReport4ToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.PrastavReport4ToolStripMenuItem.Text = "अनुदान प्रस्ताव यादी ४"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(175, 6)
        '
        'Pari9ToolStripMenuItem
        '
        Me.Pari9ToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.Pari9ToolStripMenuItem.Name = "Pari9ToolStripMenuItem"
        Me.Pari9ToolStripMenuItem.ShowShortcutKeys = False
        Me.Pari9ToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.Pari9ToolStripMenuItem.Text = "परिशिष्ट - ९"
        '
        'Pari22ToolStripMenuItem
        '
        Me.Pari22ToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.Pari22ToolStripMenuItem.Name = "Pari22ToolStripMenuItem"
        Me.Pari22ToolStripMenuItem.ShowShortcutKeys = False
        Me.Pari22ToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.Pari22ToolStripMenuItem.Text = "परिशिष्ट - २२"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(175, 6)
        '
        'PrapatraToolStripMenuItem
        '
        Me.PrapatraToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrapatraCToolStripMenuItem, Me.PrapatraDToolStripMenuItem, Me.PrapatraEToolStripMenuItem})
        Me.PrapatraToolStripMenuItem.Name = "PrapatraToolStripMenuItem"
        Me.PrapatraToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.PrapatraToolStripMenuItem.Text = "प्रपत्र -  क,ड,इ"
        '
        'PrapatraCToolStripMenuItem
        '
        Me.PrapatraCToolStripMenuItem.Name = "PrapatraCToolStripMenuItem"
        Me.PrapatraCToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.PrapatraCToolStripMenuItem.Text = "प्रपत्र - क"
        '
        'PrapatraDToolStripMenuItem
        '
        Me.PrapatraDToolStripMenuItem.Name = "PrapatraDToolStripMenuItem"
        Me.PrapatraDToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.PrapatraDToolStripMenuItem.Text = "प्रपत्र - ड"
        '
        'PrapatraEToolStripMenuItem
        '
        Me.PrapatraEToolStripMenuItem.Name = "PrapatraEToolStripMenuItem"
        Me.PrapatraEToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.PrapatraEToolStripMenuItem.Text = "प्रपत्र - इ"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(175, 6)
        '
        'ParishishtaToolStripMenuItem
        '
        Me.ParishishtaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ParishishtaAToolStripMenuItem, Me.ParishishtaBToolStripMenuItem, Me.ParishishtaCToolStripMenuItem, Me.ParishishtaDToolStripMenuItem, Me.ParishishtaEToolStripMenuItem})
        Me.ParishishtaToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.ParishishtaToolStripMenuItem.Name = "ParishishtaToolStripMenuItem"
        Me.ParishishtaToolStripMenuItem.ShowShortcutKeys = False
        Me.ParishishtaToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.ParishishtaToolStripMenuItem.Text = "परिशिष्ट ५ - अ,ब,क,ड,इ"
        '
        'ParishishtaAToolStripMenuItem
        '
        Me.ParishishtaAToolStripMenuItem.Name = "ParishishtaAToolStripMenuItem"
        Me.ParishishtaAToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.ParishishtaAToolStripMenuItem.Text = "परिशिष्ट ५ - अ"
        '
        'ParishishtaBToolStripMenuItem
        '
        Me.ParishishtaBToolStripMenuItem.Name = "ParishishtaBToolStripMenuItem"
        Me.ParishishtaBToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.ParishishtaBToolStripMenuItem.Text = "परिशिष्ट ५ - ब"
        '
        'ParishishtaCToolStripMenuItem
        '
        Me.ParishishtaCToolStripMenuItem.Name = "ParishishtaCToolStripMenuItem"
        Me.ParishishtaCToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.ParishishtaCToolStripMenuItem.Text = "परिशिष्ट ५ - क"
        '
        'ParishishtaDToolStripMenuItem
        '
        Me.ParishishtaDToolStripMenuItem.Name = "ParishishtaDToolStripMenuItem"
        Me.ParishishtaDToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.ParishishtaDToolStripMenuItem.Text = "परिशिष्ट ५ - ड"
        '
        'ParishishtaEToolStripMenuItem
        '
        Me.ParishishtaEToolStripMenuItem.Name = "ParishishtaEToolStripMenuItem"
        Me.ParishishtaEToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.ParishishtaEToolStripMenuItem.Text = "परिशिष्ट ५ - इ"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(175, 6)
        '
        'परशषट१६अबकToolStripMenuItem
        '
        Me.परशषट१६अबकToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Parsishisht16AToolStripMenuItem, Me.Parsishisht16BToolStripMenuItem, Me.Parsishisht16CToolStripMenuItem})
        Me.परशषट१६अबकToolStripMenuItem.Name = "परशषट१६अबकToolStripMenuItem"
        Me.परशषट१६अबकToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.परशषट१६अबकToolStripMenuItem.Text = "परिशिष्ट १६ - अ,ब,क"
        '
        'Parsishisht16AToolStripMenuItem
        '
        Me.Parsishisht16AToolStripMenuItem.Name = "Parsishisht16AToolStripMenuItem"
        Me.Parsishisht16AToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.Parsishisht16AToolStripMenuItem.Text = "परिशिष्ट १६ - अ"
        '
        'Parsishisht16BToolStripMenuItem
        '
        Me.Parsishisht16BToolStripMenuItem.Name = "Parsishisht16BToolStripMenuItem"
        Me.Parsishisht16BToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.Parsishisht16BToolStripMenuItem.Text = "परिशिष्ट १६ - ब"
        '
        'Parsishisht16CToolStripMenuItem
        '
        Me.Parsishisht16CToolStripMenuItem.Name = "Parsishisht16CToolStripMenuItem"
        Me.Parsishisht16CToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.Parsishisht16CToolStripMenuItem.Text = "परिशिष्ट १६ - क"
        '
        'GhoshwaraToolStripMenuItem
        '
        Me.GhoshwaraToolStripMenuItem.Name = "GhoshwaraToolStripMenuItem"
        Me.GhoshwaraToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.GhoshwaraToolStripMenuItem.Text = "घोषवारा"
        '
        'RegistersMenu
        '
        Me.RegistersMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator8, Me.QuotRegToolStripMenuItem, Me.SubsidyRegToolStripMenuItem, Me.PurchaseChallanRegisterToolStripMenuItem, Me.ToolStripSeparator9, Me.RetailSaleRegisterToolStripMenuItem, Me.ExtraRcptRegToolStripMenuItem, Me.CashVoucherRegToolStripMenuItem})
        Me.RegistersMenu.Name = "RegistersMenu"
        Me.RegistersMenu.Size = New System.Drawing.Size(66, 20)
        Me.RegistersMenu.Text = "Registers"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(210, 6)
        '
        'QuotRegToolStripMenuItem
        '
        Me.QuotRegToolStripMenuItem.Name = "QuotRegToolStripMenuItem"
        Me.QuotRegToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.QuotRegToolStripMenuItem.Text = "कोटेशन रजिस्टर"
        '
        'SubsidyRegToolStripMenuItem
        '
        Me.SubsidyRegToolStripMenuItem.Name = "SubsidyRegToolStripMenuItem"
        Me.SubsidyRegToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.SubsidyRegToolStripMenuItem.Text = "सबसिडी प्रकरणे रजिस्टर"
        '
        'PurchaseChallanRegisterToolStripMenuItem
        '
        Me.PurchaseChallanRegisterToolStripMenuItem.Name = "PurchaseChallanRegisterToolStripMenuItem"
        Me.PurchaseChallanRegisterToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.PurchaseChallanRegisterToolStripMenuItem.Text = "खरेदी डिलीव्हरी चलन रजिस्टर"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(210, 6)
        '
        'RetailSaleRegisterToolStripMenuItem
        '
        Me.RetailSaleRegisterToolStripMenuItem.Name = "RetailSaleRegisterToolStripMenuItem"
        Me.RetailSaleRegisterToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.RetailSaleRegisterToolStripMenuItem.Text = "किरकोळ विक्री रजिस्टर"
        '
        'ExtraRcptRegToolStripMenuItem
        '
        Me.ExtraRcptRegToolStripMenuItem.Name = "ExtraRcptRegToolStripMenuItem"
        Me.ExtraRcptRegToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.ExtraRcptRegToolStripMenuItem.Text = "एक्स्ट्रा जमा पावती रजिस्टर"
        '
        'CashVoucherRegToolStripMenuItem
        '
        Me.CashVoucherRegToolStripMenuItem.Name = "CashVoucherRegToolStripMenuItem"
        Me.CashVoucherRegToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.CashVoucherRegToolStripMenuItem.Text = "कॅश व्हाउचर रजिस्टर"
        '
        'StockReportsMenu
        '
        Me.StockReportsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Columns48StockReportToolStripMenuItem, Me.Columns39StockReportToolStripMenuItem, Me.Columns42StockReportToolStripMenuItem, Me.Columns28StockReportToolStripMenuItem, Me.Columns41StockReportToolStripMenuItem, Me.Parishishta17StockRegisterToolStripMenuItem, Me.SathaNondToolStripMenuItem, Me.ToolStripSeparator2, Me.ItemwiseStockReportToolStripMenuItem})
        Me.StockReportsMenu.Name = "StockReportsMenu"
        Me.StockReportsMenu.Size = New System.Drawing.Size(91, 20)
        Me.StockReportsMenu.Text = "Stock Reports"
        '
        'Columns48StockReportToolStripMenuItem
        '
        Me.Columns48StockReportToolStripMenuItem.Name = "Columns48StockReportToolStripMenuItem"
        Me.Columns48StockReportToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.Columns48StockReportToolStripMenuItem.Text = "48 - Columns Stock Report"
        '
        'Columns39StockReportToolStripMenuItem
        '
        Me.Columns39StockReportToolStripMenuItem.Name = "Columns39StockReportToolStripMenuItem"
        Me.Columns39StockReportToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.Columns39StockReportToolStripMenuItem.Text = "39 - Columns Stock Report"
        '
        'Columns42StockReportToolStripMenuItem
        '
        Me.Columns42StockReportToolStripMenuItem.Name = "Columns42StockReportToolStripMenuItem"
        Me.Columns42StockReportToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.Columns42StockReportToolStripMenuItem.Text = "42 - Columns Stock Report (Sprinkler)"
        '
        'Columns28StockReportToolStripMenuItem
        '
        Me.Columns28StockReportToolStripMenuItem.Name = "Columns28StockReportToolStripMenuItem"
        Me.Columns28StockReportToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.Columns28StockReportToolStripMenuItem.Text = "28 - Columns Stock Report"
        '
        'Columns41StockReportToolStripMenuItem
        '
        Me.Columns41StockReportToolStripMenuItem.Name = "Columns41StockReportToolStripMenuItem"
        Me.Columns41StockReportToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.Columns41StockReportToolStripMenuItem.Text = "41 - Columns Stock Report"
        '
        'Parishishta17StockRegisterToolStripMenuItem
        '
        Me.Parishishta17StockRegisterToolStripMenuItem.Name = "Parishishta17StockRegisterToolStripMenuItem"
        Me.Parishishta17StockRegisterToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.Parishishta17StockRegisterToolStripMenuItem.Text = "Parishishta - 17 Stock Register"
        '
        'SathaNondToolStripMenuItem
        '
        Me.SathaNondToolStripMenuItem.Name = "SathaNondToolStripMenuItem"
        Me.SathaNondToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.SathaNondToolStripMenuItem.Text = "साठा नोंदवही तपासणी प्रमाणपत्र"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(269, 6)
        '
        'ItemwiseStockReportToolStripMenuItem
        '
        Me.ItemwiseStockReportToolStripMenuItem.Name = "ItemwiseStockReportToolStripMenuItem"
        Me.ItemwiseStockReportToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.ItemwiseStockReportToolStripMenuItem.Text = "Item-wise Stock Report"
        '
        'FileStatusToolStripMenuItem
        '
        Me.FileStatusToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SupervisorwiseToolStripMenuItem, Me.TablewiseToolStripMenuItem})
        Me.FileStatusToolStripMenuItem.Name = "FileStatusToolStripMenuItem"
        Me.FileStatusToolStripMenuItem.Size = New System.Drawing.Size(72, 20)
        Me.FileStatusToolStripMenuItem.Text = "File Status"
        '
        'SupervisorwiseToolStripMenuItem
        '
        Me.SupervisorwiseToolStripMenuItem.Name = "SupervisorwiseToolStripMenuItem"
        Me.SupervisorwiseToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.SupervisorwiseToolStripMenuItem.Text = "Supervisor-wise"
        '
        'TablewiseToolStripMenuItem
        '
        Me.TablewiseToolStripMenuItem.Name = "TablewiseToolStripMenuItem"
        Me.TablewiseToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.TablewiseToolStripMenuItem.Text = "Table-wise"
        '
        'StatusStrip
        '
        Me.StatusStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 626)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip.Size = New System.Drawing.Size(1284, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(39, 17)
        Me.ToolStripStatusLabel.Text = "Status"
        '
        'cmbDealer
        '
        Me.cmbDealer.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDealer.FormattingEnabled = True
        Me.cmbDealer.Items.AddRange(New Object() {"hghfh", "hgfhgfh", "hghfgfg"})
        Me.cmbDealer.Location = New System.Drawing.Point(397, 18)
        Me.cmbDealer.Name = "cmbDealer"
        Me.cmbDealer.Size = New System.Drawing.Size(326, 26)
        Me.cmbDealer.TabIndex = 9
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel3.Controls.Add(Me.Chkr_inline)
        Me.Panel3.Controls.Add(Me.TB_r_lat)
        Me.Panel3.Controls.Add(Me.Check_DiscAmt)
        Me.Panel3.Controls.Add(Me.Panel15)
        Me.Panel3.Controls.Add(Me.ChkShowBIS)
        Me.Panel3.Controls.Add(Me.ChkEbzt)
        Me.Panel3.Controls.Add(Me.ChkInstChargeOn)
        Me.Panel3.Controls.Add(Me.ChkPrintHead)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.ChkHSNCode)
        Me.Panel3.Controls.Add(Me.ChkComposition)
        Me.Panel3.Controls.Add(Me.lblExpiry)
        Me.Panel3.Controls.Add(Me.cmb_Yojna)
        Me.Panel3.Controls.Add(Me.Panel11)
        Me.Panel3.Controls.Add(Me.Panel10)
        Me.Panel3.Controls.Add(Me.Panel7)
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.btn_Delete)
        Me.Panel3.Controls.Add(Me.btn_Closefile)
        Me.Panel3.Controls.Add(Me.btn_Save)
        Me.Panel3.Controls.Add(Me.btn_Open)
        Me.Panel3.Controls.Add(Me.btn_New)
        Me.Panel3.Controls.Add(Me.cmbDealer)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 24)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1284, 56)
        Me.Panel3.TabIndex = 19
        '
        'Chkr_inline
        '
        Me.Chkr_inline.AutoSize = True
        Me.Chkr_inline.Location = New System.Drawing.Point(960, 19)
        Me.Chkr_inline.Name = "Chkr_inline"
        Me.Chkr_inline.Size = New System.Drawing.Size(59, 17)
        Me.Chkr_inline.TabIndex = 45
        Me.Chkr_inline.Text = "r_inline"
        Me.Chkr_inline.UseVisualStyleBackColor = True
        Me.Chkr_inline.Visible = False
        '
        'TB_r_lat
        '
        Me.TB_r_lat.Location = New System.Drawing.Point(697, -3)
        Me.TB_r_lat.Name = "TB_r_lat"
        Me.TB_r_lat.Size = New System.Drawing.Size(33, 20)
        Me.TB_r_lat.TabIndex = 44
        Me.TB_r_lat.Visible = False
        '
        'Check_DiscAmt
        '
        Me.Check_DiscAmt.AutoSize = True
        Me.Check_DiscAmt.Location = New System.Drawing.Point(793, 42)
        Me.Check_DiscAmt.Name = "Check_DiscAmt"
        Me.Check_DiscAmt.Size = New System.Drawing.Size(68, 17)
        Me.Check_DiscAmt.TabIndex = 43
        Me.Check_DiscAmt.Text = "Disc Amt"
        Me.Check_DiscAmt.UseVisualStyleBackColor = True
        Me.Check_DiscAmt.Visible = False
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.Chk_Disc)
        Me.Panel15.Controls.Add(Me.Btn_UnitConverter)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel15.Location = New System.Drawing.Point(1014, 0)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(57, 56)
        Me.Panel15.TabIndex = 42
        '
        'Chk_Disc
        '
        Me.Chk_Disc.AutoSize = True
        Me.Chk_Disc.Location = New System.Drawing.Point(-31, 42)
        Me.Chk_Disc.Name = "Chk_Disc"
        Me.Chk_Disc.Size = New System.Drawing.Size(83, 17)
        Me.Chk_Disc.TabIndex = 43
        Me.Chk_Disc.Text = "Composition"
        Me.Chk_Disc.UseVisualStyleBackColor = True
        Me.Chk_Disc.Visible = False
        '
        'Btn_UnitConverter
        '
        Me.Btn_UnitConverter.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_UnitConverter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_UnitConverter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_UnitConverter.Location = New System.Drawing.Point(4, 11)
        Me.Btn_UnitConverter.Name = "Btn_UnitConverter"
        Me.Btn_UnitConverter.Size = New System.Drawing.Size(48, 37)
        Me.Btn_UnitConverter.TabIndex = 39
        Me.Btn_UnitConverter.Text = "एकक रुपांतर"
        Me.Btn_UnitConverter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_UnitConverter.UseVisualStyleBackColor = False
        '
        'ChkShowBIS
        '
        Me.ChkShowBIS.AutoSize = True
        Me.ChkShowBIS.Location = New System.Drawing.Point(735, 41)
        Me.ChkShowBIS.Name = "ChkShowBIS"
        Me.ChkShowBIS.Size = New System.Drawing.Size(43, 17)
        Me.ChkShowBIS.TabIndex = 41
        Me.ChkShowBIS.Text = "BIS"
        Me.ChkShowBIS.UseVisualStyleBackColor = True
        Me.ChkShowBIS.Visible = False
        '
        'ChkEbzt
        '
        Me.ChkEbzt.AutoSize = True
        Me.ChkEbzt.Location = New System.Drawing.Point(842, 36)
        Me.ChkEbzt.Name = "ChkEbzt"
        Me.ChkEbzt.Size = New System.Drawing.Size(79, 17)
        Me.ChkEbzt.TabIndex = 40
        Me.ChkEbzt.Text = "Items मराठी"
        Me.ChkEbzt.UseVisualStyleBackColor = True
        Me.ChkEbzt.Visible = False
        '
        'ChkInstChargeOn
        '
        Me.ChkInstChargeOn.AutoSize = True
        Me.ChkInstChargeOn.Location = New System.Drawing.Point(927, 39)
        Me.ChkInstChargeOn.Name = "ChkInstChargeOn"
        Me.ChkInstChargeOn.Size = New System.Drawing.Size(91, 17)
        Me.ChkInstChargeOn.TabIndex = 39
        Me.ChkInstChargeOn.Text = "InstChargeOn"
        Me.ChkInstChargeOn.UseVisualStyleBackColor = True
        Me.ChkInstChargeOn.Visible = False
        '
        'ChkPrintHead
        '
        Me.ChkPrintHead.AutoSize = True
        Me.ChkPrintHead.Location = New System.Drawing.Point(745, 0)
        Me.ChkPrintHead.Name = "ChkPrintHead"
        Me.ChkPrintHead.Size = New System.Drawing.Size(107, 17)
        Me.ChkPrintHead.TabIndex = 37
        Me.ChkPrintHead.Text = "Print Head on Bill"
        Me.ChkPrintHead.UseVisualStyleBackColor = True
        Me.ChkPrintHead.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(316, 44)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(33, 9)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "Ctrl + D"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(244, 44)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(32, 9)
        Me.Label18.TabIndex = 35
        Me.Label18.Text = "Ctrl + B"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(167, 44)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(32, 9)
        Me.Label17.TabIndex = 34
        Me.Label17.Text = "Ctrl + S"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(93, 44)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(33, 9)
        Me.Label16.TabIndex = 33
        Me.Label16.Text = "Ctrl + O"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(18, 44)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(33, 9)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "Ctrl + N"
        '
        'ChkHSNCode
        '
        Me.ChkHSNCode.AutoSize = True
        Me.ChkHSNCode.Location = New System.Drawing.Point(954, 0)
        Me.ChkHSNCode.Name = "ChkHSNCode"
        Me.ChkHSNCode.Size = New System.Drawing.Size(74, 17)
        Me.ChkHSNCode.TabIndex = 28
        Me.ChkHSNCode.Text = "HSNCode"
        Me.ChkHSNCode.UseVisualStyleBackColor = True
        Me.ChkHSNCode.Visible = False
        '
        'ChkComposition
        '
        Me.ChkComposition.AutoSize = True
        Me.ChkComposition.Location = New System.Drawing.Point(865, 0)
        Me.ChkComposition.Name = "ChkComposition"
        Me.ChkComposition.Size = New System.Drawing.Size(83, 17)
        Me.ChkComposition.TabIndex = 27
        Me.ChkComposition.Text = "Composition"
        Me.ChkComposition.UseVisualStyleBackColor = True
        Me.ChkComposition.Visible = False
        '
        'lblExpiry
        '
        Me.lblExpiry.AutoSize = True
        Me.lblExpiry.BackColor = System.Drawing.Color.White
        Me.lblExpiry.ForeColor = System.Drawing.Color.Red
        Me.lblExpiry.Location = New System.Drawing.Point(842, 20)
        Me.lblExpiry.Name = "lblExpiry"
        Me.lblExpiry.Size = New System.Drawing.Size(111, 13)
        Me.lblExpiry.TabIndex = 31
        Me.lblExpiry.Text = "Registration is Expired"
        '
        'cmb_Yojna
        '
        Me.cmb_Yojna.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Yojna.FormattingEnabled = True
        Me.cmb_Yojna.Items.AddRange(New Object() {"महा DBT", "पोकरा"})
        Me.cmb_Yojna.Location = New System.Drawing.Point(729, 17)
        Me.cmb_Yojna.Name = "cmb_Yojna"
        Me.cmb_Yojna.Size = New System.Drawing.Size(107, 26)
        Me.cmb_Yojna.TabIndex = 30
        Me.cmb_Yojna.Text = "महा DBT"
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel11.Location = New System.Drawing.Point(723, 18)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(6, 25)
        Me.Panel11.TabIndex = 29
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel10.Controls.Add(Me.lblTitle)
        Me.Panel10.Controls.Add(Me.picTitle)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel10.Location = New System.Drawing.Point(1071, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(213, 56)
        Me.Panel10.TabIndex = 28
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        Me.lblTitle.Location = New System.Drawing.Point(43, 15)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(159, 22)
        Me.lblTitle.TabIndex = 19
        Me.lblTitle.Text = "Title"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picTitle
        '
        Me.picTitle.BackColor = System.Drawing.Color.Transparent
        Me.picTitle.Location = New System.Drawing.Point(6, 11)
        Me.picTitle.Name = "picTitle"
        Me.picTitle.Size = New System.Drawing.Size(34, 27)
        Me.picTitle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTitle.TabIndex = 18
        Me.picTitle.TabStop = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.Control
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Location = New System.Drawing.Point(294, 7)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(6, 36)
        Me.Panel7.TabIndex = 27
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.Control
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Location = New System.Drawing.Point(219, 7)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(6, 36)
        Me.Panel6.TabIndex = 26
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.Control
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Location = New System.Drawing.Point(143, 7)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(6, 36)
        Me.Panel5.TabIndex = 25
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.Control
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Location = New System.Drawing.Point(70, 7)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(6, 36)
        Me.Panel4.TabIndex = 24
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(395, 2)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(335, 17)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "डीलर निवडा :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_Delete
        '
        Me.btn_Delete.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_Delete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Delete.Enabled = False
        Me.btn_Delete.Image = CType(resources.GetObject("btn_Delete.Image"), System.Drawing.Image)
        Me.btn_Delete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Delete.Location = New System.Drawing.Point(294, 7)
        Me.btn_Delete.Name = "btn_Delete"
        Me.btn_Delete.Size = New System.Drawing.Size(66, 37)
        Me.btn_Delete.TabIndex = 22
        Me.btn_Delete.Text = "नष्ट"
        Me.btn_Delete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_Delete.UseVisualStyleBackColor = False
        '
        'btn_Closefile
        '
        Me.btn_Closefile.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_Closefile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Closefile.Enabled = False
        Me.btn_Closefile.Image = CType(resources.GetObject("btn_Closefile.Image"), System.Drawing.Image)
        Me.btn_Closefile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Closefile.Location = New System.Drawing.Point(225, 7)
        Me.btn_Closefile.Name = "btn_Closefile"
        Me.btn_Closefile.Size = New System.Drawing.Size(70, 37)
        Me.btn_Closefile.TabIndex = 21
        Me.btn_Closefile.Text = "बंद"
        Me.btn_Closefile.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_Closefile.UseVisualStyleBackColor = False
        '
        'btn_Save
        '
        Me.btn_Save.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Save.Enabled = False
        Me.btn_Save.Image = CType(resources.GetObject("btn_Save.Image"), System.Drawing.Image)
        Me.btn_Save.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Save.Location = New System.Drawing.Point(148, 7)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(72, 37)
        Me.btn_Save.TabIndex = 20
        Me.btn_Save.Text = "साठवण"
        Me.btn_Save.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_Save.UseVisualStyleBackColor = False
        '
        'btn_Open
        '
        Me.btn_Open.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_Open.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Open.Image = CType(resources.GetObject("btn_Open.Image"), System.Drawing.Image)
        Me.btn_Open.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Open.Location = New System.Drawing.Point(75, 7)
        Me.btn_Open.Name = "btn_Open"
        Me.btn_Open.Size = New System.Drawing.Size(69, 37)
        Me.btn_Open.TabIndex = 19
        Me.btn_Open.Text = "ओपन"
        Me.btn_Open.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_Open.UseVisualStyleBackColor = False
        '
        'btn_New
        '
        Me.btn_New.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_New.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_New.Image = CType(resources.GetObject("btn_New.Image"), System.Drawing.Image)
        Me.btn_New.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_New.Location = New System.Drawing.Point(5, 7)
        Me.btn_New.Name = "btn_New"
        Me.btn_New.Size = New System.Drawing.Size(66, 37)
        Me.btn_New.TabIndex = 18
        Me.btn_New.Text = "नवीन"
        Me.btn_New.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_New.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Panel12)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.txt_Appid)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.txt_benef)
        Me.Panel1.Controls.Add(Me.txt_dukan_Add)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.txt_Adharno)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.ChkbNonISI)
        Me.Panel1.Controls.Add(Me.txt_SN)
        Me.Panel1.Controls.Add(Me.cmb_SetType)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Panel13)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 80)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1284, 73)
        Me.Panel1.TabIndex = 21
        Me.Panel1.Visible = False
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Orange
        Me.Panel12.Controls.Add(Me.cmb_PurBillNo)
        Me.Panel12.Controls.Add(Me.Label12)
        Me.Panel12.Controls.Add(Me.txt_PurGSTN)
        Me.Panel12.Controls.Add(Me.Label10)
        Me.Panel12.Controls.Add(Me.NumericUD)
        Me.Panel12.Controls.Add(Me.Label11)
        Me.Panel12.Controls.Add(Me.Cmb_PurParty)
        Me.Panel12.Controls.Add(Me.Label15)
        Me.Panel12.Location = New System.Drawing.Point(2, 29)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(1006, 37)
        Me.Panel12.TabIndex = 24
        Me.Panel12.Visible = False
        '
        'cmb_PurBillNo
        '
        Me.cmb_PurBillNo.FormattingEnabled = True
        Me.cmb_PurBillNo.Items.AddRange(New Object() {"सुरु. साठा"})
        Me.cmb_PurBillNo.Location = New System.Drawing.Point(100, 7)
        Me.cmb_PurBillNo.Name = "cmb_PurBillNo"
        Me.cmb_PurBillNo.Size = New System.Drawing.Size(100, 21)
        Me.cmb_PurBillNo.TabIndex = 25
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(3, 6)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(94, 21)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "खरेदी चलन नं.:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_PurGSTN
        '
        Me.txt_PurGSTN.Location = New System.Drawing.Point(663, 6)
        Me.txt_PurGSTN.Name = "txt_PurGSTN"
        Me.txt_PurGSTN.Size = New System.Drawing.Size(162, 20)
        Me.txt_PurGSTN.TabIndex = 23
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(597, 6)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(62, 21)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "GSTN:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUD
        '
        Me.NumericUD.Location = New System.Drawing.Point(939, 7)
        Me.NumericUD.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUD.Name = "NumericUD"
        Me.NumericUD.Size = New System.Drawing.Size(53, 20)
        Me.NumericUD.TabIndex = 21
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(821, 6)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(114, 21)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "तुषार सिंचन सेट :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Cmb_PurParty
        '
        Me.Cmb_PurParty.FormattingEnabled = True
        Me.Cmb_PurParty.Location = New System.Drawing.Point(370, 5)
        Me.Cmb_PurParty.Name = "Cmb_PurParty"
        Me.Cmb_PurParty.Size = New System.Drawing.Size(221, 21)
        Me.Cmb_PurParty.TabIndex = 12
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(209, 6)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(160, 21)
        Me.Label15.TabIndex = 11
        Me.Label15.Text = "प्रत्यक्ष खरेदी पार्टी/ सबडीलर:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(629, 36)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(82, 23)
        Me.Label22.TabIndex = 36
        Me.Label22.Text = "अर्ज नोंदणी क्र. :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_Appid
        '
        Me.txt_Appid.Location = New System.Drawing.Point(715, 38)
        Me.txt_Appid.Name = "txt_Appid"
        Me.txt_Appid.Size = New System.Drawing.Size(144, 20)
        Me.txt_Appid.TabIndex = 35
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(330, 36)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(119, 24)
        Me.Label21.TabIndex = 34
        Me.Label21.Text = "शेतकरी ओळख क्र.:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_benef
        '
        Me.txt_benef.Location = New System.Drawing.Point(456, 40)
        Me.txt_benef.Name = "txt_benef"
        Me.txt_benef.Size = New System.Drawing.Size(159, 20)
        Me.txt_benef.TabIndex = 33
        '
        'txt_dukan_Add
        '
        Me.txt_dukan_Add.Location = New System.Drawing.Point(949, 39)
        Me.txt_dukan_Add.Name = "txt_dukan_Add"
        Me.txt_dukan_Add.Size = New System.Drawing.Size(161, 20)
        Me.txt_dukan_Add.TabIndex = 31
        Me.txt_dukan_Add.Visible = False
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(866, 36)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(77, 21)
        Me.Label20.TabIndex = 30
        Me.Label20.Text = "वाहन क्र.:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label20.Visible = False
        '
        'txt_Adharno
        '
        Me.txt_Adharno.Location = New System.Drawing.Point(148, 39)
        Me.txt_Adharno.Name = "txt_Adharno"
        Me.txt_Adharno.Size = New System.Drawing.Size(174, 20)
        Me.txt_Adharno.TabIndex = 29
        Me.txt_Adharno.Visible = False
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(37, 36)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(108, 21)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "आधार क्र./ GSTN :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label13.Visible = False
        '
        'ChkbNonISI
        '
        Me.ChkbNonISI.AutoSize = True
        Me.ChkbNonISI.Location = New System.Drawing.Point(1174, 9)
        Me.ChkbNonISI.Name = "ChkbNonISI"
        Me.ChkbNonISI.Size = New System.Drawing.Size(71, 17)
        Me.ChkbNonISI.TabIndex = 24
        Me.ChkbNonISI.Text = "Non ISI ?"
        Me.ChkbNonISI.UseVisualStyleBackColor = True
        Me.ChkbNonISI.Visible = False
        '
        'txt_SN
        '
        Me.txt_SN.Location = New System.Drawing.Point(1, -2)
        Me.txt_SN.Name = "txt_SN"
        Me.txt_SN.Size = New System.Drawing.Size(30, 20)
        Me.txt_SN.TabIndex = 23
        Me.txt_SN.Visible = False
        '
        'cmb_SetType
        '
        Me.cmb_SetType.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_SetType.FormattingEnabled = True
        Me.cmb_SetType.Items.AddRange(New Object() {"ठिबक", "तुषार", "मायक्रो-स्प्रिंकलर", "मिनी-स्प्रिंकलर", "रेन गन"})
        Me.cmb_SetType.Location = New System.Drawing.Point(1052, 8)
        Me.cmb_SetType.Name = "cmb_SetType"
        Me.cmb_SetType.Size = New System.Drawing.Size(109, 26)
        Me.cmb_SetType.TabIndex = 22
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(1009, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 21)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "संच :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel13.Controls.Add(Me.txtStringBillNo)
        Me.Panel13.Controls.Add(Me.txt_Mob)
        Me.Panel13.Controls.Add(Me.Label2)
        Me.Panel13.Controls.Add(Me.cmb_Farmer)
        Me.Panel13.Controls.Add(Me.Label3)
        Me.Panel13.Controls.Add(Me.txt_BillNo)
        Me.Panel13.Controls.Add(Me.cmb_Village)
        Me.Panel13.Controls.Add(Me.Label1)
        Me.Panel13.Controls.Add(Me.Label4)
        Me.Panel13.Controls.Add(Me.Label7)
        Me.Panel13.Controls.Add(Me.cmb_Shivar)
        Me.Panel13.Controls.Add(Me.cmb_Dist)
        Me.Panel13.Controls.Add(Me.Label5)
        Me.Panel13.Controls.Add(Me.Label6)
        Me.Panel13.Controls.Add(Me.cmb_Taluka)
        Me.Panel13.Location = New System.Drawing.Point(4, 0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1000, 31)
        Me.Panel13.TabIndex = 27
        '
        'txtStringBillNo
        '
        Me.txtStringBillNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStringBillNo.Location = New System.Drawing.Point(86, 6)
        Me.txtStringBillNo.Name = "txtStringBillNo"
        Me.txtStringBillNo.Size = New System.Drawing.Size(31, 23)
        Me.txtStringBillNo.TabIndex = 25
        '
        'txt_Mob
        '
        Me.txt_Mob.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Mob.Location = New System.Drawing.Point(912, 8)
        Me.txt_Mob.Name = "txt_Mob"
        Me.txt_Mob.Size = New System.Drawing.Size(78, 24)
        Me.txt_Mob.TabIndex = 20
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(180, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 21)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "शेतकरी :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmb_Farmer
        '
        Me.cmb_Farmer.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Farmer.FormattingEnabled = True
        Me.cmb_Farmer.Location = New System.Drawing.Point(240, 7)
        Me.cmb_Farmer.Name = "cmb_Farmer"
        Me.cmb_Farmer.Size = New System.Drawing.Size(164, 26)
        Me.cmb_Farmer.TabIndex = 10
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(400, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 21)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "गांव :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_BillNo
        '
        Me.txt_BillNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_BillNo.Location = New System.Drawing.Point(119, 6)
        Me.txt_BillNo.Name = "txt_BillNo"
        Me.txt_BillNo.Size = New System.Drawing.Size(55, 23)
        Me.txt_BillNo.TabIndex = 2
        '
        'cmb_Village
        '
        Me.cmb_Village.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Village.FormattingEnabled = True
        Me.cmb_Village.Location = New System.Drawing.Point(442, 7)
        Me.cmb_Village.Name = "cmb_Village"
        Me.cmb_Village.Size = New System.Drawing.Size(78, 26)
        Me.cmb_Village.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 21)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "बिल क्र.:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(519, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 21)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "शिवार :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(878, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 21)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "मो.:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmb_Shivar
        '
        Me.cmb_Shivar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Shivar.FormattingEnabled = True
        Me.cmb_Shivar.Location = New System.Drawing.Point(573, 7)
        Me.cmb_Shivar.Name = "cmb_Shivar"
        Me.cmb_Shivar.Size = New System.Drawing.Size(78, 26)
        Me.cmb_Shivar.TabIndex = 14
        '
        'cmb_Dist
        '
        Me.cmb_Dist.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Dist.FormattingEnabled = True
        Me.cmb_Dist.Location = New System.Drawing.Point(797, 7)
        Me.cmb_Dist.Name = "cmb_Dist"
        Me.cmb_Dist.Size = New System.Drawing.Size(78, 26)
        Me.cmb_Dist.TabIndex = 18
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(653, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 21)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "ता.:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(764, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 21)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "जि.:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmb_Taluka
        '
        Me.cmb_Taluka.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Taluka.FormattingEnabled = True
        Me.cmb_Taluka.Location = New System.Drawing.Point(683, 7)
        Me.cmb_Taluka.Name = "cmb_Taluka"
        Me.cmb_Taluka.Size = New System.Drawing.Size(78, 26)
        Me.cmb_Taluka.TabIndex = 16
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Panel2.Controls.Add(Me.btn_Rcpt)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.lbl_quotwise)
        Me.Panel2.Controls.Add(Me.Panel14)
        Me.Panel2.Controls.Add(Me.Panel9)
        Me.Panel2.Controls.Add(Me.Panel8)
        Me.Panel2.Controls.Add(Me.btn_Print)
        Me.Panel2.Controls.Add(Me.btn_Bill)
        Me.Panel2.Controls.Add(Me.btn_Graph)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 153)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(61, 473)
        Me.Panel2.TabIndex = 25
        Me.Panel2.Visible = False
        '
        'btn_Rcpt
        '
        Me.btn_Rcpt.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_Rcpt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btn_Rcpt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Rcpt.Image = CType(resources.GetObject("btn_Rcpt.Image"), System.Drawing.Image)
        Me.btn_Rcpt.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Rcpt.Location = New System.Drawing.Point(2, 229)
        Me.btn_Rcpt.Name = "btn_Rcpt"
        Me.btn_Rcpt.Size = New System.Drawing.Size(58, 76)
        Me.btn_Rcpt.TabIndex = 27
        Me.btn_Rcpt.Text = "जमा पावती"
        Me.btn_Rcpt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Rcpt.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(5, 393)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(40, 35)
        Me.PictureBox1.TabIndex = 27
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'lbl_quotwise
        '
        Me.lbl_quotwise.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_quotwise.ForeColor = System.Drawing.Color.White
        Me.lbl_quotwise.Location = New System.Drawing.Point(2, 3)
        Me.lbl_quotwise.Name = "lbl_quotwise"
        Me.lbl_quotwise.Size = New System.Drawing.Size(54, 70)
        Me.lbl_quotwise.TabIndex = 27
        Me.lbl_quotwise.TabStop = True
        Me.lbl_quotwise.Text = "कोटेशन नुसार प्रकरण"
        Me.lbl_quotwise.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_quotwise.Visible = False
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.SystemColors.Control
        Me.Panel14.BackgroundImage = CType(resources.GetObject("Panel14.BackgroundImage"), System.Drawing.Image)
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel14.Location = New System.Drawing.Point(3, 225)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(56, 6)
        Me.Panel14.TabIndex = 28
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.Control
        Me.Panel9.BackgroundImage = CType(resources.GetObject("Panel9.BackgroundImage"), System.Drawing.Image)
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel9.Location = New System.Drawing.Point(3, 146)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(56, 6)
        Me.Panel9.TabIndex = 26
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.Control
        Me.Panel8.BackgroundImage = CType(resources.GetObject("Panel8.BackgroundImage"), System.Drawing.Image)
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel8.Location = New System.Drawing.Point(4, 303)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(56, 6)
        Me.Panel8.TabIndex = 25
        '
        'btn_Print
        '
        Me.btn_Print.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_Print.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btn_Print.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Print.Image = CType(resources.GetObject("btn_Print.Image"), System.Drawing.Image)
        Me.btn_Print.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Print.Location = New System.Drawing.Point(3, 309)
        Me.btn_Print.Name = "btn_Print"
        Me.btn_Print.Size = New System.Drawing.Size(58, 76)
        Me.btn_Print.TabIndex = 2
        Me.btn_Print.Text = "Print" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Docs"
        Me.btn_Print.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Print.UseVisualStyleBackColor = False
        '
        'btn_Bill
        '
        Me.btn_Bill.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_Bill.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btn_Bill.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Bill.Image = CType(resources.GetObject("btn_Bill.Image"), System.Drawing.Image)
        Me.btn_Bill.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Bill.Location = New System.Drawing.Point(2, 151)
        Me.btn_Bill.Name = "btn_Bill"
        Me.btn_Bill.Size = New System.Drawing.Size(58, 76)
        Me.btn_Bill.TabIndex = 1
        Me.btn_Bill.Text = "Bill"
        Me.btn_Bill.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Bill.UseVisualStyleBackColor = False
        '
        'btn_Graph
        '
        Me.btn_Graph.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_Graph.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btn_Graph.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Graph.Image = CType(resources.GetObject("btn_Graph.Image"), System.Drawing.Image)
        Me.btn_Graph.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Graph.Location = New System.Drawing.Point(2, 76)
        Me.btn_Graph.Name = "btn_Graph"
        Me.btn_Graph.Size = New System.Drawing.Size(58, 76)
        Me.btn_Graph.TabIndex = 0
        Me.btn_Graph.Text = "Graph"
        Me.btn_Graph.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Graph.UseVisualStyleBackColor = False
        '
        'Lbl_DateR
        '
        Me.Lbl_DateR.AutoSize = True
        Me.Lbl_DateR.Location = New System.Drawing.Point(263, 630)
        Me.Lbl_DateR.Name = "Lbl_DateR"
        Me.Lbl_DateR.Size = New System.Drawing.Size(61, 13)
        Me.Lbl_DateR.TabIndex = 27
        Me.Lbl_DateR.Text = "01-01-1970"
        Me.Lbl_DateR.Visible = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(389, 196)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(137, 20)
        Me.DateTimePicker1.TabIndex = 29
        Me.DateTimePicker1.Value = New Date(1970, 7, 11, 13, 35, 0, 0)
        Me.DateTimePicker1.Visible = False
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(548, 198)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(132, 20)
        Me.DateTimePicker2.TabIndex = 30
        Me.DateTimePicker2.Value = New Date(1970, 7, 11, 13, 35, 0, 0)
        Me.DateTimePicker2.Visible = False
        '
        'MDIParent1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1284, 648)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Lbl_DateR)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "MDIParent1"
        Me.Text = "Peldenia Irrigation 2.0"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        CType(Me.picTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.NumericUD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
