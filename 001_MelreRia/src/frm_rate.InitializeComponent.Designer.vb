Partial Class frm_rate
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_rate))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Btn_AddReadyItems = New System.Windows.Forms.Button()
        Me.Panel_Shift_items = New System.Windows.Forms.Panel()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tab_all = New System.Windows.Forms.TabPage()
        Me.ListBox_allItems = New System.Windows.Forms.ListBox()
        Me.tab_drip = New System.Windows.Forms.TabPage()
        Me.ListBox_drip = New System.Windows.Forms.ListBox()
        Me.tab_sprinkler = New System.Windows.Forms.TabPage()
        Me.ListBox_sprinkler = New System.Windows.Forms.ListBox()
        Me.tab_microsp = New System.Windows.Forms.TabPage()
        Me.ListBox_microsp = New System.Windows.Forms.ListBox()
        Me.tab_minisp = New System.Windows.Forms.TabPage()
        Me.ListBox_minisp = New System.Windows.Forms.ListBox()
        Me.tab_raingun = New System.Windows.Forms.TabPage()
        Me.ListBox_raingun = New System.Windows.Forms.ListBox()
        Me.tab_hdpe = New System.Windows.Forms.TabPage()
        Me.ListBox_HDPE = New System.Windows.Forms.ListBox()
        Me.tab_pvc = New System.Windows.Forms.TabPage()
        Me.ListBox_PVC = New System.Windows.Forms.ListBox()
        Me.tab_pump = New System.Windows.Forms.TabPage()
        Me.ListBox_motor = New System.Windows.Forms.ListBox()
        Me.tab_powertiller = New System.Windows.Forms.TabPage()
        Me.ListBox_powertiller = New System.Windows.Forms.ListBox()
        Me.tab_powervider = New System.Windows.Forms.TabPage()
        Me.ListBox_powerweeder = New System.Windows.Forms.ListBox()
        Me.tab_tokenyantra = New System.Windows.Forms.TabPage()
        Me.ListBox_tokenyantra = New System.Windows.Forms.ListBox()
        Me.tab_kuttiyantra = New System.Windows.Forms.TabPage()
        Me.ListBox_kuttiyantra = New System.Windows.Forms.ListBox()
        Me.tab_chafcutter = New System.Windows.Forms.TabPage()
        Me.ListBox_Chafcutter = New System.Windows.Forms.ListBox()
        Me.tab_other = New System.Windows.Forms.TabPage()
        Me.ListBox_other = New System.Windows.Forms.ListBox()
        Me.tab_SprayPump = New System.Windows.Forms.TabPage()
        Me.ListBox_SprayPump = New System.Windows.Forms.ListBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.BtnGST5 = New System.Windows.Forms.Button()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnShort = New System.Windows.Forms.Button()
        Me.Btn_Converttomarathi = New System.Windows.Forms.Button()
        Me.Cmd_SalesEng = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Btn_DeleteItem_Size = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Sr_No = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Size = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sale_rate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CMLNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblAddItemCompName = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextHSN = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextCML = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.txt_displayName = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBIS = New System.Windows.Forms.TextBox()
        Me.Panel_Add_Company = New System.Windows.Forms.Panel()
        Me.Btn_AddNotListedCompany = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.btnAddNewComp = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Panel_Add_Item = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Cmd_Browse = New System.Windows.Forms.Button()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Cmd_AddSalesEng = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PanelShort = New System.Windows.Forms.Panel()
        Me.btnSaveShortName = New System.Windows.Forms.Button()
        Me.TBShort = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Panel2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel_Shift_items.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tab_all.SuspendLayout()
        Me.tab_drip.SuspendLayout()
        Me.tab_sprinkler.SuspendLayout()
        Me.tab_microsp.SuspendLayout()
        Me.tab_minisp.SuspendLayout()
        Me.tab_raingun.SuspendLayout()
        Me.tab_hdpe.SuspendLayout()
        Me.tab_pvc.SuspendLayout()
        Me.tab_pump.SuspendLayout()
        Me.tab_powertiller.SuspendLayout()
        Me.tab_powervider.SuspendLayout()
        Me.tab_tokenyantra.SuspendLayout()
        Me.tab_kuttiyantra.SuspendLayout()
        Me.tab_chafcutter.SuspendLayout()
        Me.tab_other.SuspendLayout()
        Me.tab_SprayPump.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.Panel_Add_Company.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Add_Item.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelShort.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox3)
        Me.Panel2.Controls.Add(Me.BtnGST5)
        Me.Panel2.Controls.Add(Me.PictureBox6)
        Me.Panel2.Controls.Add(Me.PictureBox5)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1145, 554)
        Me.Panel2.TabIndex = 7
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.Btn_AddReadyItems)
        Me.GroupBox3.Controls.Add(Me.Panel_Shift_items)
        Me.GroupBox3.Controls.Add(Me.TabControl1)
        Me.GroupBox3.Controls.Add(Me.Button6)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Button5)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Button4)
        Me.GroupBox3.Location = New System.Drawing.Point(280, 44)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(424, 481)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "आयटम"
        '
        'Btn_AddReadyItems
        '
        Me.Btn_AddReadyItems.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_AddReadyItems.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_AddReadyItems.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_AddReadyItems.Location = New System.Drawing.Point(335, 443)
        Me.Btn_AddReadyItems.Name = "Btn_AddReadyItems"
        Me.Btn_AddReadyItems.Size = New System.Drawing.Size(86, 34)
        Me.Btn_AddReadyItems.TabIndex = 18
        Me.Btn_AddReadyItems.Text = "Add Ready Items?"
        Me.Btn_AddReadyItems.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_AddReadyItems.UseVisualStyleBackColor = False
        Me.Btn_AddReadyItems.Visible = False
        '
        'Panel_Shift_items
        '
        Me.Panel_Shift_items.BackColor = System.Drawing.Color.Silver
        Me.Panel_Shift_items.Controls.Add(Me.Button9)
        Me.Panel_Shift_items.Controls.Add(Me.Button8)
        Me.Panel_Shift_items.Location = New System.Drawing.Point(392, 113)
        Me.Panel_Shift_items.Name = "Panel_Shift_items"
        Me.Panel_Shift_items.Size = New System.Drawing.Size(28, 327)
        Me.Panel_Shift_items.TabIndex = 17
        '
        'Button9
        '
        Me.Button9.Image = CType(resources.GetObject("Button9.Image"), System.Drawing.Image)
        Me.Button9.Location = New System.Drawing.Point(2, 184)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(28, 48)
        Me.Button9.TabIndex = 0
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.Location = New System.Drawing.Point(2, 130)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(27, 48)
        Me.Button8.TabIndex = 0
        Me.Button8.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tab_all)
        Me.TabControl1.Controls.Add(Me.tab_drip)
        Me.TabControl1.Controls.Add(Me.tab_sprinkler)
        Me.TabControl1.Controls.Add(Me.tab_microsp)
        Me.TabControl1.Controls.Add(Me.tab_minisp)
        Me.TabControl1.Controls.Add(Me.tab_raingun)
        Me.TabControl1.Controls.Add(Me.tab_hdpe)
        Me.TabControl1.Controls.Add(Me.tab_pvc)
        Me.TabControl1.Controls.Add(Me.tab_pump)
        Me.TabControl1.Controls.Add(Me.tab_powertiller)
        Me.TabControl1.Controls.Add(Me.tab_powervider)
        Me.TabControl1.Controls.Add(Me.tab_tokenyantra)
        Me.TabControl1.Controls.Add(Me.tab_kuttiyantra)
        Me.TabControl1.Controls.Add(Me.tab_chafcutter)
        Me.TabControl1.Controls.Add(Me.tab_other)
        Me.TabControl1.Controls.Add(Me.tab_SprayPump)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ItemSize = New System.Drawing.Size(42, 30)
        Me.TabControl1.Location = New System.Drawing.Point(8, 69)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(0, 0)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(412, 369)
        Me.TabControl1.TabIndex = 16
        '
        'tab_all
        '
        Me.tab_all.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.tab_all.Controls.Add(Me.ListBox_allItems)
        Me.tab_all.Location = New System.Drawing.Point(4, 94)
        Me.tab_all.Name = "tab_all"
        Me.tab_all.Size = New System.Drawing.Size(404, 271)
        Me.tab_all.TabIndex = 5
        Me.tab_all.Tag = "AllItems"
        Me.tab_all.Text = "सर्व"
        '
        'ListBox_allItems
        '
        Me.ListBox_allItems.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ListBox_allItems.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox_allItems.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox_allItems.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox_allItems.FormattingEnabled = True
        Me.ListBox_allItems.ItemHeight = 15
        Me.ListBox_allItems.Location = New System.Drawing.Point(0, 0)
        Me.ListBox_allItems.Name = "ListBox_allItems"
        Me.ListBox_allItems.Size = New System.Drawing.Size(404, 271)
        Me.ListBox_allItems.TabIndex = 7
        '
        'tab_drip
        '
        Me.tab_drip.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.tab_drip.Controls.Add(Me.ListBox_drip)
        Me.tab_drip.Location = New System.Drawing.Point(4, 94)
        Me.tab_drip.Name = "tab_drip"
        Me.tab_drip.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_drip.Size = New System.Drawing.Size(404, 271)
        Me.tab_drip.TabIndex = 0
        Me.tab_drip.Tag = "Drip"
        Me.tab_drip.Text = "ठिबक"
        '
        'ListBox_drip
        '
        Me.ListBox_drip.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ListBox_drip.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox_drip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox_drip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox_drip.FormattingEnabled = True
        Me.ListBox_drip.ItemHeight = 15
        Me.ListBox_drip.Location = New System.Drawing.Point(3, 3)
        Me.ListBox_drip.Name = "ListBox_drip"
        Me.ListBox_drip.Size = New System.Drawing.Size(398, 265)
        Me.ListBox_drip.TabIndex = 6
        '
        'tab_sprinkler
        '
        Me.tab_sprinkler.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.tab_sprinkler.Controls.Add(Me.ListBox_sprinkler)
        Me.tab_sprinkler.Location = New System.Drawing.Point(4, 94)
        Me.tab_sprinkler.Name = "tab_sprinkler"
        Me.tab_sprinkler.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_sprinkler.Size = New System.Drawing.Size(404, 271)
        Me.tab_sprinkler.TabIndex = 1
        Me.tab_sprinkler.Tag = "Sprinkler"
        Me.tab_sprinkler.Text = "तुषार"
        '
        'ListBox_sprinkler
        '
        Me.ListBox_sprinkler.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ListBox_sprinkler.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox_sprinkler.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox_sprinkler.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox_sprinkler.FormattingEnabled = True
        Me.ListBox_sprinkler.ItemHeight = 15
        Me.ListBox_sprinkler.Location = New System.Drawing.Point(3, 3)
        Me.ListBox_sprinkler.Name = "ListBox_sprinkler"
        Me.ListBox_sprinkler.Size = New System.Drawing.Size(398, 265)
        Me.ListBox_sprinkler.TabIndex = 7
        '
        'tab_microsp
        '
        Me.tab_microsp.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.tab_microsp.Controls.Add(Me.ListBox_microsp)
        Me.tab_microsp.Location = New System.Drawing.Point(4, 94)
        Me.tab_microsp.Name = "tab_microsp"
        Me.tab_microsp.Size = New System.Drawing.Size(404, 271)
        Me.tab_microsp.TabIndex = 2
        Me.tab_microsp.Tag = "Micro-Sprinkler"
        Me.tab_microsp.Text = "मायक्रो-स्प्रिंकलर"
        '
        'ListBox_microsp
        '
        Me.ListBox_microsp.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ListBox_microsp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox_microsp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox_microsp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox_microsp.FormattingEnabled = True
        Me.ListBox_microsp.ItemHeight = 15
        Me.ListBox_microsp.Location = New System.Drawing.Point(0, 0)
        Me.ListBox_microsp.Name = "ListBox_microsp"
        Me.ListBox_microsp.Size = New System.Drawing.Size(404, 271)
        Me.ListBox_microsp.TabIndex = 7
        '
        'tab_minisp
        '
        Me.tab_minisp.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.tab_minisp.Controls.Add(Me.ListBox_minisp)
        Me.tab_minisp.Location = New System.Drawing.Point(4, 94)
        Me.tab_minisp.Name = "tab_minisp"
        Me.tab_minisp.Size = New System.Drawing.Size(404, 271)
        Me.tab_minisp.TabIndex = 3
        Me.tab_minisp.Tag = "Mini-Sprinkler"
        Me.tab_minisp.Text = "मिनी-स्प्रिंकलर"
        '
        'ListBox_minisp
        '
        Me.ListBox_minisp.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ListBox_minisp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox_minisp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox_minisp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox_minisp.FormattingEnabled = True
        Me.ListBox_minisp.ItemHeight = 15
        Me.ListBox_minisp.Location = New System.Drawing.Point(0, 0)
        Me.ListBox_minisp.Name = "ListBox_minisp"
        Me.ListBox_minisp.Size = New System.Drawing.Size(404, 271)
        Me.ListBox_minisp.TabIndex = 7
        '
        'tab_raingun
        '
        Me.tab_raingun.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.tab_raingun.Controls.Add(Me.ListBox_raingun)
        Me.tab_raingun.Location = New System.Drawing.Point(4, 94)
        Me.tab_raingun.Name = "tab_raingun"
        Me.tab_raingun.Size = New System.Drawing.Size(404, 271)
        Me.tab_raingun.TabIndex = 4
        Me.tab_raingun.Tag = "Rain-Gun"
        Me.tab_raingun.Text = "रेन गन"
        '
        'ListBox_raingun
        '
        Me.ListBox_raingun.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ListBox_raingun.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox_raingun.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox_raingun.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox_raingun.FormattingEnabled = True
        Me.ListBox_raingun.ItemHeight = 15
        Me.ListBox_raingun.Location = New System.Drawing.Point(0, 0)
        Me.ListBox_raingun.Name = "ListBox_raingun"
        Me.ListBox_raingun.Size = New System.Drawing.Size(404, 271)
        Me.ListBox_raingun.TabIndex = 7
        '
        'tab_hdpe
        '
        Me.tab_hdpe.Controls.Add(Me.ListBox_HDPE)
        Me.tab_hdpe.Location = New System.Drawing.Point(4, 94)
        Me.tab_hdpe.Name = "tab_hdpe"
        Me.tab_hdpe.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_hdpe.Size = New System.Drawing.Size(404, 271)
        Me.tab_hdpe.TabIndex = 6
        Me.tab_hdpe.Tag = "HDPE-Pipe"
        Me.tab_hdpe.Text = "एचडीपीई पाईप"
        Me.tab_hdpe.UseVisualStyleBackColor = True
        '
        'ListBox_HDPE
        '
        Me.ListBox_HDPE.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ListBox_HDPE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox_HDPE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox_HDPE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox_HDPE.FormattingEnabled = True
        Me.ListBox_HDPE.ItemHeight = 15
        Me.ListBox_HDPE.Location = New System.Drawing.Point(3, 3)
        Me.ListBox_HDPE.Name = "ListBox_HDPE"
        Me.ListBox_HDPE.Size = New System.Drawing.Size(398, 265)
        Me.ListBox_HDPE.TabIndex = 8
        '
        'tab_pvc
        '
        Me.tab_pvc.Controls.Add(Me.ListBox_PVC)
        Me.tab_pvc.Location = New System.Drawing.Point(4, 94)
        Me.tab_pvc.Name = "tab_pvc"
        Me.tab_pvc.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_pvc.Size = New System.Drawing.Size(404, 271)
        Me.tab_pvc.TabIndex = 7
        Me.tab_pvc.Tag = "PVC-Pipe"
        Me.tab_pvc.Text = "पिव्हीसी पाईप"
        Me.tab_pvc.UseVisualStyleBackColor = True
        '
        'ListBox_PVC
        '
        Me.ListBox_PVC.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ListBox_PVC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox_PVC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox_PVC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox_PVC.FormattingEnabled = True
        Me.ListBox_PVC.ItemHeight = 15
        Me.ListBox_PVC.Location = New System.Drawing.Point(3, 3)
        Me.ListBox_PVC.Name = "ListBox_PVC"
        Me.ListBox_PVC.Size = New System.Drawing.Size(398, 265)
        Me.ListBox_PVC.TabIndex = 8
        '
        'tab_pump
        '
        Me.tab_pump.Controls.Add(Me.ListBox_motor)
        Me.tab_pump.Location = New System.Drawing.Point(4, 94)
        Me.tab_pump.Name = "tab_pump"
        Me.tab_pump.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_pump.Size = New System.Drawing.Size(404, 271)
        Me.tab_pump.TabIndex = 8
        Me.tab_pump.Tag = "MOTOR-Pump"
        Me.tab_pump.Text = "मोटर पंप"
        Me.tab_pump.UseVisualStyleBackColor = True
        '
        'ListBox_motor
        '
        Me.ListBox_motor.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ListBox_motor.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox_motor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox_motor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox_motor.FormattingEnabled = True
        Me.ListBox_motor.ItemHeight = 15
        Me.ListBox_motor.Location = New System.Drawing.Point(3, 3)
        Me.ListBox_motor.Name = "ListBox_motor"
        Me.ListBox_motor.Size = New System.Drawing.Size(398, 265)
        Me.ListBox_motor.TabIndex = 8
        '
        'tab_powertiller
        '
        Me.tab_powertiller.Controls.Add(Me.ListBox_powertiller)
        Me.tab_powertiller.Location = New System.Drawing.Point(4, 94)
        Me.tab_powertiller.Name = "tab_powertiller"
        Me.tab_powertiller.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_powertiller.Size = New System.Drawing.Size(404, 271)
        Me.tab_powertiller.TabIndex = 9
        Me.tab_powertiller.Tag = "Power-Tiller"
        Me.tab_powertiller.Text = "पॉवर टिलर"
        Me.tab_powertiller.UseVisualStyleBackColor = True
        '
        'ListBox_powertiller
        '
        Me.ListBox_powertiller.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ListBox_powertiller.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox_powertiller.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox_powertiller.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox_powertiller.FormattingEnabled = True
        Me.ListBox_powertiller.ItemHeight = 15
        Me.ListBox_powertiller.Location = New System.Drawing.Point(3, 3)
        Me.ListBox_powertiller.Name = "ListBox_powertiller"
        Me.ListBox_powertiller.Size = New System.Drawing.Size(398, 265)
        Me.ListBox_powertiller.TabIndex = 8
        '
        'tab_powervider
        '
        Me.tab_powervider.Controls.Add(Me.ListBox_powerweeder)
        Me.tab_powervider.Location = New System.Drawing.Point(4, 94)
        Me.tab_powervider.Name = "tab_powervider"
        Me.tab_powervider.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_powervider.Size = New System.Drawing.Size(404, 271)
        Me.tab_powervider.TabIndex = 11
        Me.tab_powervider.Tag = "Power-Weeder"
        Me.tab_powervider.Text = "पॉवर विडर"
        Me.tab_powervider.UseVisualStyleBackColor = True
        '
        'ListBox_powerweeder
        '
        Me.ListBox_powerweeder.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ListBox_powerweeder.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox_powerweeder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox_powerweeder.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox_powerweeder.FormattingEnabled = True
        Me.ListBox_powerweeder.ItemHeight = 15
        Me.ListBox_powerweeder.Location = New System.Drawing.Point(3, 3)
        Me.ListBox_powerweeder.Name = "ListBox_powerweeder"
        Me.ListBox_powerweeder.Size = New System.Drawing.Size(398, 265)
        Me.ListBox_powerweeder.TabIndex = 9
        '
        'tab_tokenyantra
        '
        Me.tab_tokenyantra.Controls.Add(Me.ListBox_tokenyantra)
        Me.tab_tokenyantra.Location = New System.Drawing.Point(4, 94)
        Me.tab_tokenyantra.Name = "tab_tokenyantra"
        Me.tab_tokenyantra.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_tokenyantra.Size = New System.Drawing.Size(404, 271)
        Me.tab_tokenyantra.TabIndex = 12
        Me.tab_tokenyantra.Tag = "Token-Yantra"
        Me.tab_tokenyantra.Text = "टोकन यंत्र"
        Me.tab_tokenyantra.UseVisualStyleBackColor = True
        '
        'ListBox_tokenyantra
        '
        Me.ListBox_tokenyantra.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ListBox_tokenyantra.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox_tokenyantra.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox_tokenyantra.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox_tokenyantra.FormattingEnabled = True
        Me.ListBox_tokenyantra.ItemHeight = 15
        Me.ListBox_tokenyantra.Location = New System.Drawing.Point(3, 3)
        Me.ListBox_tokenyantra.Name = "ListBox_tokenyantra"
        Me.ListBox_tokenyantra.Size = New System.Drawing.Size(398, 265)
        Me.ListBox_tokenyantra.TabIndex = 10
        '
        'tab_kuttiyantra
        '
        Me.tab_kuttiyantra.Controls.Add(Me.ListBox_kuttiyantra)
        Me.tab_kuttiyantra.Location = New System.Drawing.Point(4, 94)
        Me.tab_kuttiyantra.Name = "tab_kuttiyantra"
        Me.tab_kuttiyantra.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_kuttiyantra.Size = New System.Drawing.Size(404, 271)
        Me.tab_kuttiyantra.TabIndex = 13
        Me.tab_kuttiyantra.Tag = "Kutti-Yantra"
        Me.tab_kuttiyantra.Text = "कुट्टी यंत्र"
        Me.tab_kuttiyantra.UseVisualStyleBackColor = True
        '
        'ListBox_kuttiyantra
        '
        Me.ListBox_kuttiyantra.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ListBox_kuttiyantra.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox_kuttiyantra.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox_kuttiyantra.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox_kuttiyantra.FormattingEnabled = True
        Me.ListBox_kuttiyantra.ItemHeight = 15
        Me.ListBox_kuttiyantra.Location = New System.Drawing.Point(3, 3)
        Me.ListBox_kuttiyantra.Name = "ListBox_kuttiyantra"
        Me.ListBox_kuttiyantra.Size = New System.Drawing.Size(398, 265)
        Me.ListBox_kuttiyantra.TabIndex = 10
        '
        'tab_chafcutter
        '
        Me.tab_chafcutter.Controls.Add(Me.ListBox_Chafcutter)
        Me.tab_chafcutter.Location = New System.Drawing.Point(4, 94)
        Me.tab_chafcutter.Name = "tab_chafcutter"
        Me.tab_chafcutter.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_chafcutter.Size = New System.Drawing.Size(404, 271)
        Me.tab_chafcutter.TabIndex = 14
        Me.tab_chafcutter.Tag = "Chaf-Cutter"
        Me.tab_chafcutter.Text = "चाफ कटर"
        Me.tab_chafcutter.UseVisualStyleBackColor = True
        '
        'ListBox_Chafcutter
        '
        Me.ListBox_Chafcutter.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ListBox_Chafcutter.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox_Chafcutter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox_Chafcutter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox_Chafcutter.FormattingEnabled = True
        Me.ListBox_Chafcutter.ItemHeight = 15
        Me.ListBox_Chafcutter.Location = New System.Drawing.Point(3, 3)
        Me.ListBox_Chafcutter.Name = "ListBox_Chafcutter"
        Me.ListBox_Chafcutter.Size = New System.Drawing.Size(398, 265)
        Me.ListBox_Chafcutter.TabIndex = 11
        '
        'tab_other
        '
        Me.tab_other.Controls.Add(Me.ListBox_other)
        Me.tab_other.Location = New System.Drawing.Point(4, 94)
        Me.tab_other.Name = "tab_other"
        Me.tab_other.Size = New System.Drawing.Size(404, 271)
        Me.tab_other.TabIndex = 10
        Me.tab_other.Tag = "Other"
        Me.tab_other.Text = "इतर"
        Me.tab_other.UseVisualStyleBackColor = True
        '
        'ListBox_other
        '
        Me.ListBox_other.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ListBox_other.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox_other.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox_other.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox_other.FormattingEnabled = True
        Me.ListBox_other.ItemHeight = 15
        Me.ListBox_other.Location = New System.Drawing.Point(0, 0)
        Me.ListBox_other.Name = "ListBox_other"
        Me.ListBox_other.Size = New System.Drawing.Size(404, 271)
        Me.ListBox_other.TabIndex = 8
        '
        'tab_SprayPump
        '
        Me.tab_SprayPump.Controls.Add(Me.ListBox_SprayPump)
        Me.tab_SprayPump.Location = New System.Drawing.Point(4, 94)
        Me.tab_SprayPump.Name = "tab_SprayPump"
        Me.tab_SprayPump.Size = New System.Drawing.Size(404, 271)
        Me.tab_SprayPump.TabIndex = 15
        Me.tab_SprayPump.Tag = "SprayPump"
        Me.tab_SprayPump.Text = "स्प्रे-पंप"
        Me.tab_SprayPump.UseVisualStyleBackColor = True
        '
        'ListBox_SprayPump
        '
        Me.ListBox_SprayPump.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ListBox_SprayPump.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox_SprayPump.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox_SprayPump.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox_SprayPump.FormattingEnabled = True
        Me.ListBox_SprayPump.ItemHeight = 15
        Me.ListBox_SprayPump.Location = New System.Drawing.Point(0, 0)
        Me.ListBox_SprayPump.Name = "ListBox_SprayPump"
        Me.ListBox_SprayPump.Size = New System.Drawing.Size(404, 271)
        Me.ListBox_SprayPump.TabIndex = 12
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.SystemColors.Control
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.Location = New System.Drawing.Point(9, 443)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(93, 34)
        Me.Button6.TabIndex = 15
        Me.Button6.Text = "Add Item"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(13, 49)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(70, 13)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "एकूण आयटम:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(89, 48)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 14)
        Me.Label13.TabIndex = 2
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(89, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(282, 32)
        Me.Label12.TabIndex = 2
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Control
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(103, 443)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(121, 34)
        Me.Button5.TabIndex = 14
        Me.Button5.Text = "Edit CML && HSN"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(46, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "कंपनी: "
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.Control
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(226, 443)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(94, 34)
        Me.Button4.TabIndex = 13
        Me.Button4.Text = "Delete Item"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.UseVisualStyleBackColor = False
        '
        'BtnGST5
        '
        Me.BtnGST5.BackColor = System.Drawing.SystemColors.Control
        Me.BtnGST5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnGST5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnGST5.Location = New System.Drawing.Point(0, 500)
        Me.BtnGST5.Name = "BtnGST5"
        Me.BtnGST5.Size = New System.Drawing.Size(123, 34)
        Me.BtnGST5.TabIndex = 19
        Me.BtnGST5.Text = "Make GST 5% to All"
        Me.BtnGST5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnGST5.UseVisualStyleBackColor = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(709, 23)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(66, 49)
        Me.PictureBox6.TabIndex = 10
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(292, 5)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(46, 33)
        Me.PictureBox5.TabIndex = 9
        Me.PictureBox5.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.btnShort)
        Me.GroupBox1.Controls.Add(Me.Btn_Converttomarathi)
        Me.GroupBox1.Controls.Add(Me.Cmd_SalesEng)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.ListBox2)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(3, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(279, 494)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "माझे कंपनी "
        '
        'btnShort
        '
        Me.btnShort.BackColor = System.Drawing.SystemColors.Control
        Me.btnShort.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnShort.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnShort.Location = New System.Drawing.Point(5, 454)
        Me.btnShort.Name = "btnShort"
        Me.btnShort.Size = New System.Drawing.Size(157, 34)
        Me.btnShort.TabIndex = 17
        Me.btnShort.Text = "कंपनीचे शोर्ट नांव"
        Me.btnShort.UseVisualStyleBackColor = False
        '
        'Btn_Converttomarathi
        '
        Me.Btn_Converttomarathi.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Converttomarathi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Converttomarathi.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Converttomarathi.Location = New System.Drawing.Point(167, 414)
        Me.Btn_Converttomarathi.Name = "Btn_Converttomarathi"
        Me.Btn_Converttomarathi.Size = New System.Drawing.Size(110, 35)
        Me.Btn_Converttomarathi.TabIndex = 15
        Me.Btn_Converttomarathi.Text = "Convert All Item to " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Marathi for New Bill"
        Me.Btn_Converttomarathi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Converttomarathi.UseVisualStyleBackColor = False
        '
        'Cmd_SalesEng
        '
        Me.Cmd_SalesEng.BackColor = System.Drawing.SystemColors.Control
        Me.Cmd_SalesEng.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Cmd_SalesEng.Image = CType(resources.GetObject("Cmd_SalesEng.Image"), System.Drawing.Image)
        Me.Cmd_SalesEng.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Cmd_SalesEng.Location = New System.Drawing.Point(5, 416)
        Me.Cmd_SalesEng.Name = "Cmd_SalesEng"
        Me.Cmd_SalesEng.Size = New System.Drawing.Size(157, 34)
        Me.Cmd_SalesEng.TabIndex = 14
        Me.Cmd_SalesEng.Text = "Company Sales Engineer"
        Me.Cmd_SalesEng.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Cmd_SalesEng.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(167, 379)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(110, 32)
        Me.Button3.TabIndex = 12
        Me.Button3.Text = "Delete Company"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(5, 377)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(157, 34)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = "Add New Company"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ListBox2
        '
        Me.ListBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.ListBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 16
        Me.ListBox2.Location = New System.Drawing.Point(4, 18)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(273, 352)
        Me.ListBox2.Sorted = True
        Me.ListBox2.TabIndex = 5
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Btn_DeleteItem_Size)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.DataGridView1)
        Me.GroupBox2.Location = New System.Drawing.Point(705, 73)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(432, 481)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Rate"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(372, 79)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(111, 18)
        Me.Label27.TabIndex = 22
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(314, 77)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(27, 13)
        Me.Label28.TabIndex = 21
        Me.Label28.Text = "BIS:"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(219, 79)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(111, 18)
        Me.Label24.TabIndex = 20
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(184, 79)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(33, 13)
        Me.Label25.TabIndex = 19
        Me.Label25.Text = "HSN:"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(45, 79)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(134, 18)
        Me.Label22.TabIndex = 18
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(9, 79)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(32, 13)
        Me.Label23.TabIndex = 17
        Me.Label23.Text = "CML:"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(89, 59)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(385, 18)
        Me.Label21.TabIndex = 16
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(5, 59)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(78, 13)
        Me.Label20.TabIndex = 15
        Me.Label20.Text = "Display Name :"
        '
        'Btn_DeleteItem_Size
        '
        Me.Btn_DeleteItem_Size.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_DeleteItem_Size.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_DeleteItem_Size.Image = CType(resources.GetObject("Btn_DeleteItem_Size.Image"), System.Drawing.Image)
        Me.Btn_DeleteItem_Size.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_DeleteItem_Size.Location = New System.Drawing.Point(17, 442)
        Me.Btn_DeleteItem_Size.Name = "Btn_DeleteItem_Size"
        Me.Btn_DeleteItem_Size.Size = New System.Drawing.Size(127, 34)
        Me.Btn_DeleteItem_Size.TabIndex = 14
        Me.Btn_DeleteItem_Size.Text = "Delete Item Size"
        Me.Btn_DeleteItem_Size.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_DeleteItem_Size.UseVisualStyleBackColor = False
        Me.Btn_DeleteItem_Size.Visible = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(89, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(385, 18)
        Me.Label4.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(4, 38)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = " आयटम कंपनी: "
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(89, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(337, 18)
        Me.Label3.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "आयटम चे नाव: "
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Sr_No, Me.ItemName, Me.Size, Me.Rate, Me.sale_rate, Me.GST, Me.CMLNo})
        Me.DataGridView1.Location = New System.Drawing.Point(5, 100)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(421, 341)
        Me.DataGridView1.TabIndex = 0
        Me.DataGridView1.Visible = False
        '
        'Sr_No
        '
        Me.Sr_No.HeaderText = "Sr_No"
        Me.Sr_No.Name = "Sr_No"
        Me.Sr_No.Visible = False
        '
        'ItemName
        '
        Me.ItemName.HeaderText = "Item Name"
        Me.ItemName.Name = "ItemName"
        Me.ItemName.Visible = False
        Me.ItemName.Width = 50
        '
        'Size
        '
        Me.Size.HeaderText = "साईझ"
        Me.Size.Name = "Size"
        Me.Size.Width = 180
        '
        'Rate
        '
        Me.Rate.HeaderText = "कंपनी दर"
        Me.Rate.Name = "Rate"
        Me.Rate.Width = 50
        '
        'sale_rate
        '
        Me.sale_rate.HeaderText = "विक्री दर"
        Me.sale_rate.Name = "sale_rate"
        Me.sale_rate.Width = 50
        '
        'GST
        '
        Me.GST.HeaderText = "जि.एस. टी %"
        Me.GST.Name = "GST"
        Me.GST.Width = 40
        '
        'CMLNo
        '
        Me.CMLNo.HeaderText = "CML No.  (If-Size-wise)"
        Me.CMLNo.Name = "CMLNo"
        Me.CMLNo.Width = 60
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(93, 74)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(135, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Select Item (Original Name)"
        '
        'Button7
        '
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Image = CType(resources.GetObject("Button7.Image"), System.Drawing.Image)
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.Location = New System.Drawing.Point(149, 303)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(109, 34)
        Me.Button7.TabIndex = 9
        Me.Button7.Text = "Save Item"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(266, 303)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(101, 34)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Cancel"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(506, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 18)
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(94, 90)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(333, 21)
        Me.ComboBox1.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(23, 3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(477, 23)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Add New Item In"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAddItemCompName
        '
        Me.lblAddItemCompName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAddItemCompName.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddItemCompName.ForeColor = System.Drawing.Color.Black
        Me.lblAddItemCompName.Location = New System.Drawing.Point(1, 47)
        Me.lblAddItemCompName.Name = "lblAddItemCompName"
        Me.lblAddItemCompName.Size = New System.Drawing.Size(520, 19)
        Me.lblAddItemCompName.TabIndex = 16
        Me.lblAddItemCompName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(23, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(484, 18)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "in"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(271, 210)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(58, 13)
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "HSN Code"
        '
        'TextHSN
        '
        Me.TextHSN.Location = New System.Drawing.Point(274, 224)
        Me.TextHSN.Name = "TextHSN"
        Me.TextHSN.Size = New System.Drawing.Size(153, 20)
        Me.TextHSN.TabIndex = 19
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(93, 210)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(49, 13)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "CML No."
        '
        'TextCML
        '
        Me.TextCML.Location = New System.Drawing.Point(96, 224)
        Me.TextCML.Name = "TextCML"
        Me.TextCML.Size = New System.Drawing.Size(153, 20)
        Me.TextCML.TabIndex = 21
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.ComboBox2)
        Me.GroupBox4.Controls.Add(Me.txt_displayName)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Location = New System.Drawing.Point(94, 112)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(333, 90)
        Me.GroupBox4.TabIndex = 24
        Me.GroupBox4.TabStop = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(7, 60)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(56, 13)
        Me.Label19.TabIndex = 22
        Me.Label19.Text = "Set Type :"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"ठिबक", "तुषार", "मायक्रो-स्प्रिंकलर", "मिनी-स्प्रिंकलर", "रेन गन", "एचडीपीई पाईप", "पिव्हीसी पाईप", "मोटर पंप", "पॉवर टिलर", "पॉवर विडर", "चाफ कटर", "इतर"})
        Me.ComboBox2.Location = New System.Drawing.Point(68, 58)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(153, 21)
        Me.ComboBox2.TabIndex = 23
        '
        'txt_displayName
        '
        Me.txt_displayName.Location = New System.Drawing.Point(9, 28)
        Me.txt_displayName.Name = "txt_displayName"
        Me.txt_displayName.Size = New System.Drawing.Size(318, 20)
        Me.txt_displayName.TabIndex = 14
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Display name"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(93, 249)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(44, 13)
        Me.Label26.TabIndex = 25
        Me.Label26.Text = "BIS No."
        '
        'TextBIS
        '
        Me.TextBIS.Location = New System.Drawing.Point(96, 263)
        Me.TextBIS.Name = "TextBIS"
        Me.TextBIS.Size = New System.Drawing.Size(153, 20)
        Me.TextBIS.TabIndex = 26
        '
        'Panel_Add_Company
        '
        Me.Panel_Add_Company.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel_Add_Company.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Add_Company.Controls.Add(Me.Btn_AddNotListedCompany)
        Me.Panel_Add_Company.Controls.Add(Me.CheckBox1)
        Me.Panel_Add_Company.Controls.Add(Me.PictureBox3)
        Me.Panel_Add_Company.Controls.Add(Me.ListBox1)
        Me.Panel_Add_Company.Controls.Add(Me.btnAddNewComp)
        Me.Panel_Add_Company.Controls.Add(Me.Label1)
        Me.Panel_Add_Company.Controls.Add(Me.TextBox1)
        Me.Panel_Add_Company.Location = New System.Drawing.Point(293, 243)
        Me.Panel_Add_Company.Name = "Panel_Add_Company"
        Me.Panel_Add_Company.Size = New System.Drawing.Size(525, 320)
        Me.Panel_Add_Company.TabIndex = 19
        Me.Panel_Add_Company.Visible = False
        '
        'Btn_AddNotListedCompany
        '
        Me.Btn_AddNotListedCompany.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Btn_AddNotListedCompany.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_AddNotListedCompany.Location = New System.Drawing.Point(345, 270)
        Me.Btn_AddNotListedCompany.Name = "Btn_AddNotListedCompany"
        Me.Btn_AddNotListedCompany.Size = New System.Drawing.Size(132, 23)
        Me.Btn_AddNotListedCompany.TabIndex = 14
        Me.Btn_AddNotListedCompany.Text = "Company Not in List?"
        Me.Btn_AddNotListedCompany.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(351, 52)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(162, 17)
        Me.CheckBox1.TabIndex = 13
        Me.CheckBox1.Text = "Import company default rates"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(506, 3)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(16, 18)
        Me.PictureBox3.TabIndex = 12
        Me.PictureBox3.TabStop = False
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(6, 48)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(336, 260)
        Me.ListBox1.TabIndex = 10
        '
        'btnAddNewComp
        '
        Me.btnAddNewComp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnAddNewComp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAddNewComp.Location = New System.Drawing.Point(345, 24)
        Me.btnAddNewComp.Name = "btnAddNewComp"
        Me.btnAddNewComp.Size = New System.Drawing.Size(132, 23)
        Me.btnAddNewComp.TabIndex = 9
        Me.btnAddNewComp.Text = "Add Company"
        Me.btnAddNewComp.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(131, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Search and Add Company"
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Location = New System.Drawing.Point(5, 26)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(338, 20)
        Me.TextBox1.TabIndex = 7
        '
        'Panel_Add_Item
        '
        Me.Panel_Add_Item.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel_Add_Item.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Add_Item.Controls.Add(Me.TextBIS)
        Me.Panel_Add_Item.Controls.Add(Me.Label26)
        Me.Panel_Add_Item.Controls.Add(Me.GroupBox4)
        Me.Panel_Add_Item.Controls.Add(Me.TextCML)
        Me.Panel_Add_Item.Controls.Add(Me.Label15)
        Me.Panel_Add_Item.Controls.Add(Me.TextHSN)
        Me.Panel_Add_Item.Controls.Add(Me.Label14)
        Me.Panel_Add_Item.Controls.Add(Me.Label9)
        Me.Panel_Add_Item.Controls.Add(Me.lblAddItemCompName)
        Me.Panel_Add_Item.Controls.Add(Me.Label8)
        Me.Panel_Add_Item.Controls.Add(Me.ComboBox1)
        Me.Panel_Add_Item.Controls.Add(Me.PictureBox1)
        Me.Panel_Add_Item.Controls.Add(Me.Button1)
        Me.Panel_Add_Item.Controls.Add(Me.Button7)
        Me.Panel_Add_Item.Controls.Add(Me.Label6)
        Me.Panel_Add_Item.Location = New System.Drawing.Point(521, 260)
        Me.Panel_Add_Item.Name = "Panel_Add_Item"
        Me.Panel_Add_Item.Size = New System.Drawing.Size(525, 346)
        Me.Panel_Add_Item.TabIndex = 18
        Me.Panel_Add_Item.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Cmd_Browse)
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.Cmd_AddSalesEng)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Location = New System.Drawing.Point(288, 241)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(362, 230)
        Me.Panel1.TabIndex = 20
        Me.Panel1.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(31, 114)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(228, 13)
        Me.Label18.TabIndex = 21
        Me.Label18.Text = "Photo of Signature of Company Sales Engineer"
        '
        'Cmd_Browse
        '
        Me.Cmd_Browse.BackColor = System.Drawing.SystemColors.Control
        Me.Cmd_Browse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Cmd_Browse.Location = New System.Drawing.Point(206, 157)
        Me.Cmd_Browse.Name = "Cmd_Browse"
        Me.Cmd_Browse.Size = New System.Drawing.Size(31, 25)
        Me.Cmd_Browse.TabIndex = 20
        Me.Cmd_Browse.Text = "..."
        Me.Cmd_Browse.UseVisualStyleBackColor = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Location = New System.Drawing.Point(31, 133)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(176, 49)
        Me.PictureBox4.TabIndex = 19
        Me.PictureBox4.TabStop = False
        '
        'Cmd_AddSalesEng
        '
        Me.Cmd_AddSalesEng.BackColor = System.Drawing.SystemColors.Control
        Me.Cmd_AddSalesEng.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Cmd_AddSalesEng.Image = CType(resources.GetObject("Cmd_AddSalesEng.Image"), System.Drawing.Image)
        Me.Cmd_AddSalesEng.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Cmd_AddSalesEng.Location = New System.Drawing.Point(31, 192)
        Me.Cmd_AddSalesEng.Name = "Cmd_AddSalesEng"
        Me.Cmd_AddSalesEng.Size = New System.Drawing.Size(165, 34)
        Me.Cmd_AddSalesEng.TabIndex = 18
        Me.Cmd_AddSalesEng.Text = "Update Sales Engineer"
        Me.Cmd_AddSalesEng.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Cmd_AddSalesEng.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(28, 64)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(168, 13)
        Me.Label17.TabIndex = 17
        Me.Label17.Text = "Name of Company Sales Engineer"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(31, 80)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(290, 20)
        Me.TextBox3.TabIndex = 16
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(28, 13)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(96, 13)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "Selected Company"
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(31, 29)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(290, 20)
        Me.TextBox2.TabIndex = 14
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(343, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 18)
        Me.PictureBox2.TabIndex = 13
        Me.PictureBox2.TabStop = False
        '
        'PanelShort
        '
        Me.PanelShort.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PanelShort.Controls.Add(Me.btnSaveShortName)
        Me.PanelShort.Controls.Add(Me.TBShort)
        Me.PanelShort.Controls.Add(Me.Label29)
        Me.PanelShort.Controls.Add(Me.PictureBox7)
        Me.PanelShort.Location = New System.Drawing.Point(0, 240)
        Me.PanelShort.Name = "PanelShort"
        Me.PanelShort.Size = New System.Drawing.Size(280, 124)
        Me.PanelShort.TabIndex = 21
        Me.PanelShort.Visible = False
        '
        'btnSaveShortName
        '
        Me.btnSaveShortName.Location = New System.Drawing.Point(72, 87)
        Me.btnSaveShortName.Name = "btnSaveShortName"
        Me.btnSaveShortName.Size = New System.Drawing.Size(136, 30)
        Me.btnSaveShortName.TabIndex = 16
        Me.btnSaveShortName.Text = "शोर्ट नांव साठवण"
        Me.btnSaveShortName.UseVisualStyleBackColor = True
        '
        'TBShort
        '
        Me.TBShort.Location = New System.Drawing.Point(72, 52)
        Me.TBShort.Name = "TBShort"
        Me.TBShort.Size = New System.Drawing.Size(136, 20)
        Me.TBShort.TabIndex = 15
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(9, 30)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(256, 13)
        Me.Label29.TabIndex = 14
        Me.Label29.Text = "एका बिलात अनेक कंपन्या चे  काम असल्यास हे नाव दिसेल"
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(264, 1)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(16, 18)
        Me.PictureBox7.TabIndex = 13
        Me.PictureBox7.TabStop = False
        '
        'frm_rate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1145, 554)
        Me.Controls.Add(Me.PanelShort)
        Me.Controls.Add(Me.Panel_Add_Item)
        Me.Controls.Add(Me.Panel_Add_Company)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_rate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "कंपनी दर"
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel_Shift_items.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.tab_all.ResumeLayout(False)
        Me.tab_drip.ResumeLayout(False)
        Me.tab_sprinkler.ResumeLayout(False)
        Me.tab_microsp.ResumeLayout(False)
        Me.tab_minisp.ResumeLayout(False)
        Me.tab_raingun.ResumeLayout(False)
        Me.tab_hdpe.ResumeLayout(False)
        Me.tab_pvc.ResumeLayout(False)
        Me.tab_pump.ResumeLayout(False)
        Me.tab_powertiller.ResumeLayout(False)
        Me.tab_powervider.ResumeLayout(False)
        Me.tab_tokenyantra.ResumeLayout(False)
        Me.tab_kuttiyantra.ResumeLayout(False)
        Me.tab_chafcutter.ResumeLayout(False)
        Me.tab_other.ResumeLayout(False)
        Me.tab_SprayPump.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel_Add_Company.ResumeLayout(False)
        Me.Panel_Add_Company.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Add_Item.ResumeLayout(False)
        Me.Panel_Add_Item.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelShort.ResumeLayout(False)
        Me.PanelShort.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
