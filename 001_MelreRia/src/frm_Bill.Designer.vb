Partial Class frm_Bill
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Bill))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.txtModelName = New System.Windows.Forms.TextBox()
        Me.LabelModelName = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.LblArjDate = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cmb_MainItem = New System.Windows.Forms.ComboBox()
        Me.txt_year = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmb_Company = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.PicPhoto = New System.Windows.Forms.PictureBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Btn_PrintDC = New System.Windows.Forms.Button()
        Me.Btn_Print = New System.Windows.Forms.Button()
        Me.Btn_PrintDC2 = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtRcvd = New System.Windows.Forms.TextBox()
        Me.cmb_rcvd = New System.Windows.Forms.ComboBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.GrpbPrint = New System.Windows.Forms.GroupBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.RdbPDF = New System.Windows.Forms.RadioButton()
        Me.RdbPrinter = New System.Windows.Forms.RadioButton()
        Me.CheckBoxPrint = New System.Windows.Forms.CheckBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.btnHamiPatra = New System.Windows.Forms.Button()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txt_install_chrg = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt_discp = New System.Windows.Forms.TextBox()
        Me.txt_discount_tot = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_total = New System.Windows.Forms.TextBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txt_cgst = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txt_sgst = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lbl = New System.Windows.Forms.Label()
        Me.txt_roundoff = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt_net_tot = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txt_discp2 = New System.Windows.Forms.TextBox()
        Me.txt_discount_tot2 = New System.Windows.Forms.TextBox()
        Me.Btn_Fitting = New System.Windows.Forms.Button()
        Me.btn_open_addMoreItems = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.sr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.item_sr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.comp_sr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.comp_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HSNCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CMLNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.size_sr = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.size_name = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.batchNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.com_rate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sale_rate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.discp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gst = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.delete = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BIS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Panel_Add_Item = New System.Windows.Forms.Panel()
        Me.cmbPosition = New System.Windows.Forms.ComboBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cmb_comp2 = New System.Windows.Forms.ComboBox()
        Me.cmb_itms = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.btn_addNewItem = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel_Fitting = New System.Windows.Forms.Panel()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.cmb_GST = New System.Windows.Forms.ComboBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txt_fittingAmt = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cmb_fittingPerc = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.btn_CloseFitting = New System.Windows.Forms.Button()
        Me.btn_AddFitting = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Btn_CloseVarasdar = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Varasdar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txt_Dist2 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txt_taluka2 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txt_rahnar2 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txt_Dist1 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txt_taluka1 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txt_rahnar1 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txt_Sakshidar2 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txt_Sakshidar1 = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txt_VihirMalak = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txt_Fname = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Panel5.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PicPhoto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GrpbPrint.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Add_Item.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Fitting.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.Control
        Me.Panel5.Controls.Add(Me.txtModelName)
        Me.Panel5.Controls.Add(Me.LabelModelName)
        Me.Panel5.Controls.Add(Me.DateTimePicker2)
        Me.Panel5.Controls.Add(Me.LblArjDate)
        Me.Panel5.Controls.Add(Me.Label14)
        Me.Panel5.Controls.Add(Me.cmb_MainItem)
        Me.Panel5.Controls.Add(Me.txt_year)
        Me.Panel5.Controls.Add(Me.Label4)
        Me.Panel5.Controls.Add(Me.Label2)
        Me.Panel5.Controls.Add(Me.cmb_Company)
        Me.Panel5.Controls.Add(Me.DateTimePicker1)
        Me.Panel5.Controls.Add(Me.Label1)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1206, 52)
        Me.Panel5.TabIndex = 17
        '
        'txtModelName
        '
        Me.txtModelName.Location = New System.Drawing.Point(883, 31)
        Me.txtModelName.Name = "txtModelName"
        Me.txtModelName.Size = New System.Drawing.Size(170, 20)
        Me.txtModelName.TabIndex = 21
        Me.txtModelName.Visible = False
        '
        'LabelModelName
        '
        Me.LabelModelName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelModelName.Location = New System.Drawing.Point(881, 3)
        Me.LabelModelName.Name = "LabelModelName"
        Me.LabelModelName.Size = New System.Drawing.Size(172, 25)
        Me.LabelModelName.TabIndex = 20
        Me.LabelModelName.Text = "मॉडेल चे नांव"
        Me.LabelModelName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelModelName.Visible = False
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CustomFormat = "dd/MM/yyyy"
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.Location = New System.Drawing.Point(762, 29)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(113, 20)
        Me.DateTimePicker2.TabIndex = 19
        '
        'LblArjDate
        '
        Me.LblArjDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblArjDate.Location = New System.Drawing.Point(762, 4)
        Me.LblArjDate.Name = "LblArjDate"
        Me.LblArjDate.Size = New System.Drawing.Size(113, 25)
        Me.LblArjDate.TabIndex = 18
        Me.LblArjDate.Text = "अर्ज दिनांक"
        Me.LblArjDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(415, 3)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(333, 25)
        Me.Label14.TabIndex = 17
        Me.Label14.Text = "प्रमुख संच :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label14.Visible = False
        '
        'cmb_MainItem
        '
        Me.cmb_MainItem.FormattingEnabled = True
        Me.cmb_MainItem.Location = New System.Drawing.Point(415, 28)
        Me.cmb_MainItem.Name = "cmb_MainItem"
        Me.cmb_MainItem.Size = New System.Drawing.Size(334, 21)
        Me.cmb_MainItem.TabIndex = 16
        Me.cmb_MainItem.Visible = False
        '
        'txt_year
        '
        Me.txt_year.Location = New System.Drawing.Point(1085, 28)
        Me.txt_year.Name = "txt_year"
        Me.txt_year.Size = New System.Drawing.Size(80, 20)
        Me.txt_year.TabIndex = 15
        Me.txt_year.Visible = False
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(1085, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 24)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "सन"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.Visible = False
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(12, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(275, 25)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "कंपनीचे नांव :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmb_Company
        '
        Me.cmb_Company.FormattingEnabled = True
        Me.cmb_Company.Location = New System.Drawing.Point(12, 28)
        Me.cmb_Company.Name = "cmb_Company"
        Me.cmb_Company.Size = New System.Drawing.Size(276, 21)
        Me.cmb_Company.TabIndex = 12
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "dd/MM/yyyy"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(294, 28)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(113, 20)
        Me.DateTimePicker1.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(294, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 25)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "बिल दिनांक"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.GroupBox4)
        Me.Panel7.Controls.Add(Me.GroupBox3)
        Me.Panel7.Controls.Add(Me.PictureBox3)
        Me.Panel7.Controls.Add(Me.GroupBox1)
        Me.Panel7.Controls.Add(Me.Button7)
        Me.Panel7.Controls.Add(Me.GrpbPrint)
        Me.Panel7.Controls.Add(Me.Panel8)
        Me.Panel7.Controls.Add(Me.Panel1)
        Me.Panel7.Controls.Add(Me.Panel9)
        Me.Panel7.Controls.Add(Me.Panel6)
        Me.Panel7.Controls.Add(Me.Btn_Fitting)
        Me.Panel7.Controls.Add(Me.btn_open_addMoreItems)
        Me.Panel7.Controls.Add(Me.Button1)
        Me.Panel7.Controls.Add(Me.DataGridView1)
        Me.Panel7.Controls.Add(Me.CheckBox2)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1206, 587)
        Me.Panel7.TabIndex = 19
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.PicPhoto)
        Me.GroupBox4.Location = New System.Drawing.Point(171, 455)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(167, 120)
        Me.GroupBox4.TabIndex = 54
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "लाभार्थी फोटो साठी क्लिक करा"
        '
        'PicPhoto
        '
        Me.PicPhoto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicPhoto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicPhoto.Location = New System.Drawing.Point(4, 13)
        Me.PicPhoto.Name = "PicPhoto"
        Me.PicPhoto.Size = New System.Drawing.Size(116, 101)
        Me.PicPhoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicPhoto.TabIndex = 0
        Me.PicPhoto.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox3.Controls.Add(Me.Btn_PrintDC)
        Me.GroupBox3.Controls.Add(Me.Btn_Print)
        Me.GroupBox3.Controls.Add(Me.Btn_PrintDC2)
        Me.GroupBox3.Location = New System.Drawing.Point(607, 330)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(120, 114)
        Me.GroupBox3.TabIndex = 53
        Me.GroupBox3.TabStop = False
        '
        'Btn_PrintDC
        '
        Me.Btn_PrintDC.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_PrintDC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_PrintDC.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_PrintDC.Location = New System.Drawing.Point(6, 59)
        Me.Btn_PrintDC.Name = "Btn_PrintDC"
        Me.Btn_PrintDC.Size = New System.Drawing.Size(108, 23)
        Me.Btn_PrintDC.TabIndex = 57
        Me.Btn_PrintDC.Text = "Print D.C."
        Me.Btn_PrintDC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_PrintDC.UseVisualStyleBackColor = False
        '
        'Btn_Print
        '
        Me.Btn_Print.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_Print.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Print.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Print.Location = New System.Drawing.Point(6, 15)
        Me.Btn_Print.Name = "Btn_Print"
        Me.Btn_Print.Size = New System.Drawing.Size(109, 43)
        Me.Btn_Print.TabIndex = 42
        Me.Btn_Print.Text = "Print Bill"
        Me.Btn_Print.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Print.UseVisualStyleBackColor = False
        '
        'Btn_PrintDC2
        '
        Me.Btn_PrintDC2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_PrintDC2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_PrintDC2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_PrintDC2.Location = New System.Drawing.Point(6, 85)
        Me.Btn_PrintDC2.Name = "Btn_PrintDC2"
        Me.Btn_PrintDC2.Size = New System.Drawing.Size(109, 22)
        Me.Btn_PrintDC2.TabIndex = 48
        Me.Btn_PrintDC2.Text = "Print D.C. Full"
        Me.Btn_PrintDC2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_PrintDC2.UseVisualStyleBackColor = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(171, 322)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(31, 28)
        Me.PictureBox3.TabIndex = 52
        Me.PictureBox3.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.txtRcvd)
        Me.GroupBox1.Controls.Add(Me.cmb_rcvd)
        Me.GroupBox1.Location = New System.Drawing.Point(545, 463)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(241, 65)
        Me.GroupBox1.TabIndex = 49
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "मिळाले"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(126, 16)
        Me.Label21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(86, 16)
        Me.Label21.TabIndex = 13
        Me.Label21.Text = "रक्कम :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtRcvd
        '
        Me.txtRcvd.Location = New System.Drawing.Point(129, 34)
        Me.txtRcvd.Name = "txtRcvd"
        Me.txtRcvd.Size = New System.Drawing.Size(91, 20)
        Me.txtRcvd.TabIndex = 1
        '
        'cmb_rcvd
        '
        Me.cmb_rcvd.FormattingEnabled = True
        Me.cmb_rcvd.Items.AddRange(New Object() {"रोख", "चेक", "डीडी", "ऑनलाईन"})
        Me.cmb_rcvd.Location = New System.Drawing.Point(24, 33)
        Me.cmb_rcvd.Name = "cmb_rcvd"
        Me.cmb_rcvd.Size = New System.Drawing.Size(90, 21)
        Me.cmb_rcvd.TabIndex = 0
        Me.cmb_rcvd.Text = "रोख"
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.Location = New System.Drawing.Point(12, 469)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(141, 55)
        Me.Button7.TabIndex = 51
        Me.Button7.Text = "साक्षीदार व" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "जमीन वारसदार" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "अपाक - नावे माहिती" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'GrpbPrint
        '
        Me.GrpbPrint.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.GrpbPrint.Controls.Add(Me.Button11)
        Me.GrpbPrint.Controls.Add(Me.Button10)
        Me.GrpbPrint.Controls.Add(Me.Label35)
        Me.GrpbPrint.Controls.Add(Me.Label24)
        Me.GrpbPrint.Controls.Add(Me.Label23)
        Me.GrpbPrint.Controls.Add(Me.Label22)
        Me.GrpbPrint.Controls.Add(Me.Button9)
        Me.GrpbPrint.Controls.Add(Me.Button8)
        Me.GrpbPrint.Controls.Add(Me.GroupBox2)
        Me.GrpbPrint.Controls.Add(Me.CheckBoxPrint)
        Me.GrpbPrint.Controls.Add(Me.Button6)
        Me.GrpbPrint.Controls.Add(Me.Button5)
        Me.GrpbPrint.Controls.Add(Me.Button4)
        Me.GrpbPrint.Controls.Add(Me.Button3)
        Me.GrpbPrint.Controls.Add(Me.btnHamiPatra)
        Me.GrpbPrint.Location = New System.Drawing.Point(170, 331)
        Me.GrpbPrint.Name = "GrpbPrint"
        Me.GrpbPrint.Size = New System.Drawing.Size(437, 114)
        Me.GrpbPrint.TabIndex = 50
        Me.GrpbPrint.TabStop = False
        Me.GrpbPrint.Text = "         Print"
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.Location = New System.Drawing.Point(350, 69)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(81, 35)
        Me.Button11.TabIndex = 56
        Me.Button11.Text = "हमीपत्र यांत्रिकीकरण"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.Location = New System.Drawing.Point(254, 71)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(81, 35)
        Me.Button10.TabIndex = 55
        Me.Button10.Text = "ओलिताचे घोषणापत्र"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Label35
        '
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label35.Location = New System.Drawing.Point(8, 65)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(233, 3)
        Me.Label35.TabIndex = 54
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24.Location = New System.Drawing.Point(341, 28)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(3, 81)
        Me.Label24.TabIndex = 52
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Location = New System.Drawing.Point(245, 26)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(3, 81)
        Me.Label23.TabIndex = 51
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Location = New System.Drawing.Point(149, 25)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(3, 81)
        Me.Label22.TabIndex = 50
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.Location = New System.Drawing.Point(6, 71)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(58, 35)
        Me.Button9.TabIndex = 15
        Me.Button9.Text = "बॉण्ड पेपर वर"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.Location = New System.Drawing.Point(159, 71)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(81, 35)
        Me.Button8.TabIndex = 14
        Me.Button8.Text = "हमीपत्र-2"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label47)
        Me.GroupBox2.Controls.Add(Me.RdbPDF)
        Me.GroupBox2.Controls.Add(Me.RdbPrinter)
        Me.GroupBox2.Location = New System.Drawing.Point(207, -9)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(212, 32)
        Me.GroupBox2.TabIndex = 13
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Visible = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(9, 13)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(54, 13)
        Me.Label47.TabIndex = 2
        Me.Label47.Text = "Send To :"
        '
        'RdbPDF
        '
        Me.RdbPDF.AutoSize = True
        Me.RdbPDF.Location = New System.Drawing.Point(150, 10)
        Me.RdbPDF.Name = "RdbPDF"
        Me.RdbPDF.Size = New System.Drawing.Size(46, 17)
        Me.RdbPDF.TabIndex = 1
        Me.RdbPDF.Text = "PDF"
        Me.RdbPDF.UseVisualStyleBackColor = True
        '
        'RdbPrinter
        '
        Me.RdbPrinter.AutoSize = True
        Me.RdbPrinter.Checked = True
        Me.RdbPrinter.Location = New System.Drawing.Point(73, 11)
        Me.RdbPrinter.Name = "RdbPrinter"
        Me.RdbPrinter.Size = New System.Drawing.Size(55, 17)
        Me.RdbPrinter.TabIndex = 0
        Me.RdbPrinter.TabStop = True
        Me.RdbPrinter.Text = "Printer"
        Me.RdbPrinter.UseVisualStyleBackColor = True
        '
        'CheckBoxPrint
        '
        Me.CheckBoxPrint.AutoSize = True
        Me.CheckBoxPrint.BackColor = System.Drawing.Color.SteelBlue
        Me.CheckBoxPrint.Checked = True
        Me.CheckBoxPrint.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxPrint.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CheckBoxPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxPrint.ForeColor = System.Drawing.Color.White
        Me.CheckBoxPrint.Location = New System.Drawing.Point(81, -3)
        Me.CheckBoxPrint.Name = "CheckBoxPrint"
        Me.CheckBoxPrint.Size = New System.Drawing.Size(120, 21)
        Me.CheckBoxPrint.TabIndex = 12
        Me.CheckBoxPrint.Text = "Print Preview"
        Me.CheckBoxPrint.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.Location = New System.Drawing.Point(70, 70)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(73, 35)
        Me.Button6.TabIndex = 4
        Me.Button6.Text = "बॉण्ड पेपरचे  मागील पान"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Location = New System.Drawing.Point(15, 27)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(128, 35)
        Me.Button5.TabIndex = 3
        Me.Button5.Text = "सामाईक क्षेत्र संमतीपत्र (Single Page)"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Location = New System.Drawing.Point(350, 30)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(81, 35)
        Me.Button4.TabIndex = 2
        Me.Button4.Text = "सिंचन स्वयंघोषणापत्र"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Location = New System.Drawing.Point(254, 29)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(81, 35)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "अपाक शपथपत्र"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'btnHamiPatra
        '
        Me.btnHamiPatra.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnHamiPatra.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHamiPatra.Location = New System.Drawing.Point(159, 30)
        Me.btnHamiPatra.Name = "btnHamiPatra"
        Me.btnHamiPatra.Size = New System.Drawing.Size(81, 35)
        Me.btnHamiPatra.TabIndex = 0
        Me.btnHamiPatra.Text = "हमीपत्र"
        Me.btnHamiPatra.UseVisualStyleBackColor = False
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label13)
        Me.Panel8.Controls.Add(Me.txt_install_chrg)
        Me.Panel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel8.Location = New System.Drawing.Point(826, 353)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(377, 34)
        Me.Panel8.TabIndex = 46
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 4)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(201, 22)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "इंस्टॉलेशन चार्जेस :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_install_chrg
        '
        Me.txt_install_chrg.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_install_chrg.Location = New System.Drawing.Point(214, 3)
        Me.txt_install_chrg.Name = "txt_install_chrg"
        Me.txt_install_chrg.Size = New System.Drawing.Size(102, 26)
        Me.txt_install_chrg.TabIndex = 11
        Me.txt_install_chrg.Text = "0.00"
        Me.txt_install_chrg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txt_discp)
        Me.Panel1.Controls.Add(Me.txt_discount_tot)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txt_total)
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(826, 298)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(377, 56)
        Me.Panel1.TabIndex = 21
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(187, 28)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(15, 20)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "%"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(75, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 22)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "- डिस्काउंट :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_discp
        '
        Me.txt_discp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_discp.Location = New System.Drawing.Point(154, 24)
        Me.txt_discp.Name = "txt_discp"
        Me.txt_discp.Size = New System.Drawing.Size(32, 26)
        Me.txt_discp.TabIndex = 11
        Me.txt_discp.Text = "0"
        Me.txt_discp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_discount_tot
        '
        Me.txt_discount_tot.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_discount_tot.Location = New System.Drawing.Point(214, 23)
        Me.txt_discount_tot.Name = "txt_discount_tot"
        Me.txt_discount_tot.Size = New System.Drawing.Size(102, 26)
        Me.txt_discount_tot.TabIndex = 11
        Me.txt_discount_tot.Text = "0.00"
        Me.txt_discount_tot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(126, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 16)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "एकूण रक्कम :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_total
        '
        Me.txt_total.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_total.Location = New System.Drawing.Point(214, -1)
        Me.txt_total.Name = "txt_total"
        Me.txt_total.Size = New System.Drawing.Size(102, 26)
        Me.txt_total.TabIndex = 11
        Me.txt_total.Text = "0.00"
        Me.txt_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Panel2)
        Me.Panel9.Controls.Add(Me.Panel3)
        Me.Panel9.Controls.Add(Me.Panel4)
        Me.Panel9.Location = New System.Drawing.Point(823, 383)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(387, 150)
        Me.Panel9.TabIndex = 47
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.txt_cgst)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.txt_sgst)
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(377, 60)
        Me.Panel2.TabIndex = 22
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(126, 30)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 22)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "एस.जिएसटी : "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_cgst
        '
        Me.txt_cgst.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_cgst.Location = New System.Drawing.Point(214, 5)
        Me.txt_cgst.Name = "txt_cgst"
        Me.txt_cgst.Size = New System.Drawing.Size(102, 26)
        Me.txt_cgst.TabIndex = 11
        Me.txt_cgst.Text = "0.00"
        Me.txt_cgst.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(126, 5)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(86, 16)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "सि.जिएसटी : "
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_sgst
        '
        Me.txt_sgst.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_sgst.Location = New System.Drawing.Point(214, 29)
        Me.txt_sgst.Name = "txt_sgst"
        Me.txt_sgst.Size = New System.Drawing.Size(102, 26)
        Me.txt_sgst.TabIndex = 11
        Me.txt_sgst.Text = "0.00"
        Me.txt_sgst.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.lbl)
        Me.Panel3.Controls.Add(Me.txt_roundoff)
        Me.Panel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.Location = New System.Drawing.Point(3, 62)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(377, 34)
        Me.Panel3.TabIndex = 23
        '
        'lbl
        '
        Me.lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl.Location = New System.Drawing.Point(126, 6)
        Me.lbl.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(86, 16)
        Me.lbl.TabIndex = 12
        Me.lbl.Text = "राउंड ऑफ : "
        Me.lbl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_roundoff
        '
        Me.txt_roundoff.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_roundoff.Location = New System.Drawing.Point(214, 3)
        Me.txt_roundoff.Name = "txt_roundoff"
        Me.txt_roundoff.Size = New System.Drawing.Size(102, 26)
        Me.txt_roundoff.TabIndex = 11
        Me.txt_roundoff.Text = "0.00"
        Me.txt_roundoff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.txt_net_tot)
        Me.Panel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel4.Location = New System.Drawing.Point(3, 95)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(377, 34)
        Me.Panel4.TabIndex = 24
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(122, 2)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 19)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "निव्वळ  रक्कम : "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_net_tot
        '
        Me.txt_net_tot.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_net_tot.Location = New System.Drawing.Point(214, 2)
        Me.txt_net_tot.Name = "txt_net_tot"
        Me.txt_net_tot.Size = New System.Drawing.Size(102, 26)
        Me.txt_net_tot.TabIndex = 11
        Me.txt_net_tot.Text = "0.00"
        Me.txt_net_tot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label19)
        Me.Panel6.Controls.Add(Me.Label20)
        Me.Panel6.Controls.Add(Me.txt_discp2)
        Me.Panel6.Controls.Add(Me.txt_discount_tot2)
        Me.Panel6.Location = New System.Drawing.Point(826, 382)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(377, 34)
        Me.Panel6.TabIndex = 45
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(187, 8)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(15, 20)
        Me.Label19.TabIndex = 15
        Me.Label19.Text = "%"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(3, 6)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(148, 22)
        Me.Label20.TabIndex = 16
        Me.Label20.Text = "- अतिरिक्त डिस्काउंट :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_discp2
        '
        Me.txt_discp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_discp2.Location = New System.Drawing.Point(154, 4)
        Me.txt_discp2.Name = "txt_discp2"
        Me.txt_discp2.Size = New System.Drawing.Size(32, 26)
        Me.txt_discp2.TabIndex = 13
        Me.txt_discp2.Text = "0"
        Me.txt_discp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_discount_tot2
        '
        Me.txt_discount_tot2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_discount_tot2.Location = New System.Drawing.Point(214, 3)
        Me.txt_discount_tot2.Name = "txt_discount_tot2"
        Me.txt_discount_tot2.Size = New System.Drawing.Size(102, 26)
        Me.txt_discount_tot2.TabIndex = 14
        Me.txt_discount_tot2.Text = "0.00"
        Me.txt_discount_tot2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Fitting
        '
        Me.Btn_Fitting.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_Fitting.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Fitting.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Fitting.ForeColor = System.Drawing.Color.Black
        Me.Btn_Fitting.Location = New System.Drawing.Point(12, 346)
        Me.Btn_Fitting.Name = "Btn_Fitting"
        Me.Btn_Fitting.Size = New System.Drawing.Size(141, 40)
        Me.Btn_Fitting.TabIndex = 44
        Me.Btn_Fitting.Text = "Add Fitting and  Acce."
        Me.Btn_Fitting.UseVisualStyleBackColor = False
        '
        'btn_open_addMoreItems
        '
        Me.btn_open_addMoreItems.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_open_addMoreItems.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_open_addMoreItems.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_open_addMoreItems.ForeColor = System.Drawing.Color.Black
        Me.btn_open_addMoreItems.Location = New System.Drawing.Point(12, 302)
        Me.btn_open_addMoreItems.Name = "btn_open_addMoreItems"
        Me.btn_open_addMoreItems.Size = New System.Drawing.Size(141, 40)
        Me.btn_open_addMoreItems.TabIndex = 41
        Me.btn_open_addMoreItems.Text = "Add More Items"
        Me.btn_open_addMoreItems.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(12, 392)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(141, 43)
        Me.Button1.TabIndex = 25
        Me.Button1.Text = "Calculator"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.sr, Me.item_sr, Me.comp_sr, Me.comp_name, Me.ItemName, Me.HSNCode, Me.CMLNo, Me.size_sr, Me.size_name, Me.batchNo, Me.qty, Me.com_rate, Me.sale_rate, Me.discp, Me.DiscAmt, Me.total, Me.gst, Me.delete, Me.BIS})
        Me.DataGridView1.Location = New System.Drawing.Point(12, 54)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(1191, 241)
        Me.DataGridView1.TabIndex = 8
        '
        'sr
        '
        Me.sr.HeaderText = "अ.नं"
        Me.sr.Name = "sr"
        Me.sr.ToolTipText = "Right click to show/hide columns."
        Me.sr.Width = 35
        '
        'item_sr
        '
        Me.item_sr.HeaderText = "item_trans"
        Me.item_sr.Name = "item_sr"
        Me.item_sr.ToolTipText = "Right click to show/hide columns."
        Me.item_sr.Visible = False
        Me.item_sr.Width = 40
        '
        'comp_sr
        '
        Me.comp_sr.HeaderText = "comp_sr"
        Me.comp_sr.Name = "comp_sr"
        Me.comp_sr.Visible = False
        '
        'comp_name
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.comp_name.DefaultCellStyle = DataGridViewCellStyle1
        Me.comp_name.HeaderText = "कंपनी"
        Me.comp_name.Name = "comp_name"
        Me.comp_name.ReadOnly = True
        Me.comp_name.ToolTipText = "Right click to show/hide columns."
        Me.comp_name.Width = 60
        '
        'ItemName
        '
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ItemName.DefaultCellStyle = DataGridViewCellStyle2
        Me.ItemName.HeaderText = "तपशील"
        Me.ItemName.Name = "ItemName"
        Me.ItemName.ReadOnly = True
        Me.ItemName.ToolTipText = "Right click to show/hide columns."
        Me.ItemName.Width = 200
        '
        'HSNCode
        '
        Me.HSNCode.HeaderText = "HSN Code"
        Me.HSNCode.Name = "HSNCode"
        Me.HSNCode.Visible = False
        Me.HSNCode.Width = 60
        '
        'CMLNo
        '
        Me.CMLNo.HeaderText = "CML No.s"
        Me.CMLNo.Name = "CMLNo"
        Me.CMLNo.Width = 70
        '
        'size_sr
        '
        Me.size_sr.HeaderText = "size_sr"
        Me.size_sr.Name = "size_sr"
        Me.size_sr.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.size_sr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.size_sr.ToolTipText = "Right click to show/hide columns."
        Me.size_sr.Visible = False
        '
        'size_name
        '
        Me.size_name.HeaderText = "आकार"
        Me.size_name.Name = "size_name"
        Me.size_name.ToolTipText = "Right click to show/hide columns."
        Me.size_name.Width = 150
        '
        'batchNo
        '
        Me.batchNo.HeaderText = "बॅच नं"
        Me.batchNo.Name = "batchNo"
        Me.batchNo.ToolTipText = "Right click to show/hide columns."
        '
        'qty
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.qty.DefaultCellStyle = DataGridViewCellStyle5
        Me.qty.HeaderText = "मी./संख्या"
        Me.qty.Name = "qty"
        Me.qty.ToolTipText = "Right click to show/hide columns."
        Me.qty.Width = 60
        '
        'com_rate
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.com_rate.DefaultCellStyle = DataGridViewCellStyle6
        Me.com_rate.HeaderText = "कंपनी दर"
        Me.com_rate.Name = "com_rate"
        Me.com_rate.ToolTipText = "Right click to show/hide columns."
        Me.com_rate.Width = 70
        '
        'sale_rate
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.sale_rate.DefaultCellStyle = DataGridViewCellStyle7
        Me.sale_rate.HeaderText = "विक्री दर"
        Me.sale_rate.Name = "sale_rate"
        Me.sale_rate.ToolTipText = "Right click to show/hide columns."
        Me.sale_rate.Width = 70
        '
        'discp
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.discp.DefaultCellStyle = DataGridViewCellStyle8
        Me.discp.HeaderText = "डिस्काउंट %"
        Me.discp.Name = "discp"
        Me.discp.Visible = False
        Me.discp.Width = 60
        '
        'DiscAmt
        '
        Me.DiscAmt.HeaderText = "डिस्काउंट"
        Me.DiscAmt.Name = "DiscAmt"
        Me.DiscAmt.Visible = False
        Me.DiscAmt.Width = 80
        '
        'total
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.total.DefaultCellStyle = DataGridViewCellStyle3
        Me.total.HeaderText = "रक्कम"
        Me.total.Name = "total"
        Me.total.ToolTipText = "Right click to show/hide columns."
        Me.total.Width = 80
        '
        'gst
        '
        Me.gst.HeaderText = "जि एसटी %"
        Me.gst.Name = "gst"
        Me.gst.ToolTipText = "Right click to show/hide columns."
        Me.gst.Width = 40
        '
        'delete
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Red
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.White
        Me.delete.DefaultCellStyle = DataGridViewCellStyle4
        Me.delete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delete.HeaderText = ""
        Me.delete.Name = "delete"
        Me.delete.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.delete.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.delete.Text = ""
        Me.delete.ToolTipText = "Right click to show/hide columns."
        Me.delete.Width = 25
        '
        'BIS
        '
        Me.BIS.HeaderText = "BIS"
        Me.BIS.Name = "BIS"
        Me.BIS.Visible = False
        '
        'CheckBox2
        '
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.DarkCyan
        Me.CheckBox2.Location = New System.Drawing.Point(176, 298)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(510, 20)
        Me.CheckBox2.TabIndex = 43
        Me.CheckBox2.Text = "ग्राफ नुसार मटेरियल (संख्या) लागू करायचे? Apply Qty according to Graph?"
        Me.CheckBox2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Panel_Add_Item
        '
        Me.Panel_Add_Item.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel_Add_Item.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Add_Item.Controls.Add(Me.cmbPosition)
        Me.Panel_Add_Item.Controls.Add(Me.Label39)
        Me.Panel_Add_Item.Controls.Add(Me.Label10)
        Me.Panel_Add_Item.Controls.Add(Me.cmb_comp2)
        Me.Panel_Add_Item.Controls.Add(Me.cmb_itms)
        Me.Panel_Add_Item.Controls.Add(Me.Label12)
        Me.Panel_Add_Item.Controls.Add(Me.Button2)
        Me.Panel_Add_Item.Controls.Add(Me.btn_addNewItem)
        Me.Panel_Add_Item.Controls.Add(Me.Label11)
        Me.Panel_Add_Item.Controls.Add(Me.PictureBox1)
        Me.Panel_Add_Item.Location = New System.Drawing.Point(292, 109)
        Me.Panel_Add_Item.Name = "Panel_Add_Item"
        Me.Panel_Add_Item.Size = New System.Drawing.Size(358, 213)
        Me.Panel_Add_Item.TabIndex = 31
        Me.Panel_Add_Item.Visible = False
        '
        'cmbPosition
        '
        Me.cmbPosition.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPosition.FormattingEnabled = True
        Me.cmbPosition.Location = New System.Drawing.Point(80, 140)
        Me.cmbPosition.Name = "cmbPosition"
        Me.cmbPosition.Size = New System.Drawing.Size(52, 21)
        Me.cmbPosition.TabIndex = 45
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(15, 143)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(63, 13)
        Me.Label39.TabIndex = 44
        Me.Label39.Text = "At Position :"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(25, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(302, 18)
        Me.Label10.TabIndex = 43
        Me.Label10.Text = "Add More Items"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmb_comp2
        '
        Me.cmb_comp2.FormattingEnabled = True
        Me.cmb_comp2.Location = New System.Drawing.Point(14, 63)
        Me.cmb_comp2.Name = "cmb_comp2"
        Me.cmb_comp2.Size = New System.Drawing.Size(333, 21)
        Me.cmb_comp2.TabIndex = 41
        '
        'cmb_itms
        '
        Me.cmb_itms.FormattingEnabled = True
        Me.cmb_itms.Location = New System.Drawing.Point(14, 110)
        Me.cmb_itms.Name = "cmb_itms"
        Me.cmb_itms.Size = New System.Drawing.Size(333, 21)
        Me.cmb_itms.TabIndex = 42
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(11, 47)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(84, 13)
        Me.Label12.TabIndex = 38
        Me.Label12.Text = "Select Company"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button2.Location = New System.Drawing.Point(193, 174)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(97, 34)
        Me.Button2.TabIndex = 40
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'btn_addNewItem
        '
        Me.btn_addNewItem.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_addNewItem.Location = New System.Drawing.Point(73, 174)
        Me.btn_addNewItem.Name = "btn_addNewItem"
        Me.btn_addNewItem.Size = New System.Drawing.Size(97, 34)
        Me.btn_addNewItem.TabIndex = 40
        Me.btn_addNewItem.Text = "Add Item"
        Me.btn_addNewItem.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(11, 94)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 13)
        Me.Label11.TabIndex = 39
        Me.Label11.Text = "Select Item"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(333, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 18)
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'Panel_Fitting
        '
        Me.Panel_Fitting.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel_Fitting.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Fitting.Controls.Add(Me.Label37)
        Me.Panel_Fitting.Controls.Add(Me.cmb_GST)
        Me.Panel_Fitting.Controls.Add(Me.Label38)
        Me.Panel_Fitting.Controls.Add(Me.Label18)
        Me.Panel_Fitting.Controls.Add(Me.txt_fittingAmt)
        Me.Panel_Fitting.Controls.Add(Me.Label15)
        Me.Panel_Fitting.Controls.Add(Me.cmb_fittingPerc)
        Me.Panel_Fitting.Controls.Add(Me.Label16)
        Me.Panel_Fitting.Controls.Add(Me.btn_CloseFitting)
        Me.Panel_Fitting.Controls.Add(Me.btn_AddFitting)
        Me.Panel_Fitting.Controls.Add(Me.Label17)
        Me.Panel_Fitting.Controls.Add(Me.PictureBox2)
        Me.Panel_Fitting.Location = New System.Drawing.Point(424, 129)
        Me.Panel_Fitting.Name = "Panel_Fitting"
        Me.Panel_Fitting.Size = New System.Drawing.Size(358, 189)
        Me.Panel_Fitting.TabIndex = 32
        Me.Panel_Fitting.Visible = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(226, 109)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(15, 13)
        Me.Label37.TabIndex = 48
        Me.Label37.Text = "%"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmb_GST
        '
        Me.cmb_GST.FormattingEnabled = True
        Me.cmb_GST.Items.AddRange(New Object() {"5", "12"})
        Me.cmb_GST.Location = New System.Drawing.Point(178, 106)
        Me.cmb_GST.Name = "cmb_GST"
        Me.cmb_GST.Size = New System.Drawing.Size(43, 21)
        Me.cmb_GST.TabIndex = 47
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(141, 108)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(32, 13)
        Me.Label38.TabIndex = 46
        Me.Label38.Text = "GST:"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(226, 46)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(15, 13)
        Me.Label18.TabIndex = 45
        Me.Label18.Text = "%"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_fittingAmt
        '
        Me.txt_fittingAmt.Location = New System.Drawing.Point(178, 77)
        Me.txt_fittingAmt.Name = "txt_fittingAmt"
        Me.txt_fittingAmt.Size = New System.Drawing.Size(83, 20)
        Me.txt_fittingAmt.TabIndex = 44
        Me.txt_fittingAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(21, 7)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(302, 18)
        Me.Label15.TabIndex = 43
        Me.Label15.Text = "Add Fitting and Accessories"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmb_fittingPerc
        '
        Me.cmb_fittingPerc.FormattingEnabled = True
        Me.cmb_fittingPerc.Items.AddRange(New Object() {"5", "5.5", "3"})
        Me.cmb_fittingPerc.Location = New System.Drawing.Point(178, 43)
        Me.cmb_fittingPerc.Name = "cmb_fittingPerc"
        Me.cmb_fittingPerc.Size = New System.Drawing.Size(43, 21)
        Me.cmb_fittingPerc.TabIndex = 41
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(91, 46)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(81, 13)
        Me.Label16.TabIndex = 38
        Me.Label16.Text = "एकूण रक्कम वर :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btn_CloseFitting
        '
        Me.btn_CloseFitting.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_CloseFitting.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_CloseFitting.Location = New System.Drawing.Point(187, 145)
        Me.btn_CloseFitting.Name = "btn_CloseFitting"
        Me.btn_CloseFitting.Size = New System.Drawing.Size(97, 34)
        Me.btn_CloseFitting.TabIndex = 40
        Me.btn_CloseFitting.Text = "Close"
        Me.btn_CloseFitting.UseVisualStyleBackColor = False
        '
        'btn_AddFitting
        '
        Me.btn_AddFitting.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_AddFitting.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_AddFitting.Location = New System.Drawing.Point(67, 145)
        Me.btn_AddFitting.Name = "btn_AddFitting"
        Me.btn_AddFitting.Size = New System.Drawing.Size(97, 34)
        Me.btn_AddFitting.TabIndex = 40
        Me.btn_AddFitting.Text = "Add Item"
        Me.btn_AddFitting.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(132, 80)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 13)
        Me.Label17.TabIndex = 39
        Me.Label17.Text = "रक्कम :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(333, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 18)
        Me.PictureBox2.TabIndex = 12
        Me.PictureBox2.TabStop = False
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Btn_CloseVarasdar)
        Me.Panel10.Controls.Add(Me.TabControl1)
        Me.Panel10.Location = New System.Drawing.Point(469, 242)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(394, 333)
        Me.Panel10.TabIndex = 33
        Me.Panel10.Visible = False
        '
        'Btn_CloseVarasdar
        '
        Me.Btn_CloseVarasdar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_CloseVarasdar.Location = New System.Drawing.Point(367, 3)
        Me.Btn_CloseVarasdar.Name = "Btn_CloseVarasdar"
        Me.Btn_CloseVarasdar.Size = New System.Drawing.Size(25, 25)
        Me.Btn_CloseVarasdar.TabIndex = 1
        Me.Btn_CloseVarasdar.Text = "X"
        Me.Btn_CloseVarasdar.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(14, 10)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(350, 321)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DataGridView2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(342, 295)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "जमीन वारसदार"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Varasdar})
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridView2.Location = New System.Drawing.Point(12, 13)
        Me.DataGridView2.Name = "DataGridView2"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridView2.Size = New System.Drawing.Size(318, 271)
        Me.DataGridView2.TabIndex = 0
        '
        'Varasdar
        '
        Me.Varasdar.HeaderText = "वारसदारांची नांवे / सामाईक क्षेत्र खातेदार"
        Me.Varasdar.Name = "Varasdar"
        Me.Varasdar.Width = 300
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.txt_Dist2)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.txt_taluka2)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.txt_rahnar2)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.txt_Dist1)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.txt_taluka1)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.txt_rahnar1)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.txt_Sakshidar2)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.txt_Sakshidar1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(342, 295)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "साक्षीदार"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(229, 176)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(21, 13)
        Me.Label30.TabIndex = 30
        Me.Label30.Text = "जि."
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_Dist2
        '
        Me.txt_Dist2.Location = New System.Drawing.Point(253, 173)
        Me.txt_Dist2.Name = "txt_Dist2"
        Me.txt_Dist2.Size = New System.Drawing.Size(69, 20)
        Me.txt_Dist2.TabIndex = 29
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(131, 176)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(20, 13)
        Me.Label31.TabIndex = 28
        Me.Label31.Text = "ता."
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_taluka2
        '
        Me.txt_taluka2.Location = New System.Drawing.Point(156, 173)
        Me.txt_taluka2.Name = "txt_taluka2"
        Me.txt_taluka2.Size = New System.Drawing.Size(69, 20)
        Me.txt_taluka2.TabIndex = 27
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(28, 176)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(18, 13)
        Me.Label32.TabIndex = 26
        Me.Label32.Text = "रा."
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_rahnar2
        '
        Me.txt_rahnar2.Location = New System.Drawing.Point(52, 173)
        Me.txt_rahnar2.Name = "txt_rahnar2"
        Me.txt_rahnar2.Size = New System.Drawing.Size(69, 20)
        Me.txt_rahnar2.TabIndex = 25
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(229, 70)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(21, 13)
        Me.Label29.TabIndex = 24
        Me.Label29.Text = "जि."
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_Dist1
        '
        Me.txt_Dist1.Location = New System.Drawing.Point(253, 67)
        Me.txt_Dist1.Name = "txt_Dist1"
        Me.txt_Dist1.Size = New System.Drawing.Size(69, 20)
        Me.txt_Dist1.TabIndex = 23
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(131, 70)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(20, 13)
        Me.Label28.TabIndex = 22
        Me.Label28.Text = "ता."
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_taluka1
        '
        Me.txt_taluka1.Location = New System.Drawing.Point(156, 67)
        Me.txt_taluka1.Name = "txt_taluka1"
        Me.txt_taluka1.Size = New System.Drawing.Size(69, 20)
        Me.txt_taluka1.TabIndex = 21
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(28, 70)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(18, 13)
        Me.Label27.TabIndex = 20
        Me.Label27.Text = "रा."
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_rahnar1
        '
        Me.txt_rahnar1.Location = New System.Drawing.Point(52, 67)
        Me.txt_rahnar1.Name = "txt_rahnar1"
        Me.txt_rahnar1.Size = New System.Drawing.Size(69, 20)
        Me.txt_rahnar1.TabIndex = 19
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(28, 127)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(59, 13)
        Me.Label26.TabIndex = 18
        Me.Label26.Text = "साक्षीदार २ :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_Sakshidar2
        '
        Me.txt_Sakshidar2.Location = New System.Drawing.Point(25, 143)
        Me.txt_Sakshidar2.Name = "txt_Sakshidar2"
        Me.txt_Sakshidar2.Size = New System.Drawing.Size(301, 20)
        Me.txt_Sakshidar2.TabIndex = 17
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(28, 21)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(58, 13)
        Me.Label25.TabIndex = 16
        Me.Label25.Text = "साक्षीदार १ :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_Sakshidar1
        '
        Me.txt_Sakshidar1.Location = New System.Drawing.Point(27, 37)
        Me.txt_Sakshidar1.Name = "txt_Sakshidar1"
        Me.txt_Sakshidar1.Size = New System.Drawing.Size(301, 20)
        Me.txt_Sakshidar1.TabIndex = 15
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label33)
        Me.TabPage3.Controls.Add(Me.txt_VihirMalak)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(342, 295)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "विहीर मालक"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(22, 30)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(120, 13)
        Me.Label33.TabIndex = 18
        Me.Label33.Text = "विहीर मालक (सामू. सिंचन)"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_VihirMalak
        '
        Me.txt_VihirMalak.Location = New System.Drawing.Point(21, 46)
        Me.txt_VihirMalak.Name = "txt_VihirMalak"
        Me.txt_VihirMalak.Size = New System.Drawing.Size(301, 20)
        Me.txt_VihirMalak.TabIndex = 17
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label36)
        Me.TabPage4.Controls.Add(Me.NumericUpDown1)
        Me.TabPage4.Controls.Add(Me.Label34)
        Me.TabPage4.Controls.Add(Me.txt_Fname)
        Me.TabPage4.Controls.Add(Me.Label50)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(342, 295)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "अपाक"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(168, 101)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(92, 26)
        Me.Label36.TabIndex = 41
        Me.Label36.Text = "वर्ष"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(115, 104)
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(47, 20)
        Me.NumericUpDown1.TabIndex = 40
        Me.NumericUpDown1.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(18, 102)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(92, 22)
        Me.Label34.TabIndex = 39
        Me.Label34.Text = "लाभार्थीचे वय: "
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_Fname
        '
        Me.txt_Fname.Location = New System.Drawing.Point(115, 52)
        Me.txt_Fname.Name = "txt_Fname"
        Me.txt_Fname.Size = New System.Drawing.Size(209, 20)
        Me.txt_Fname.TabIndex = 38
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(17, 48)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(92, 26)
        Me.Label50.TabIndex = 37
        Me.Label50.Text = "वडिलांचे नांव :"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frm_Bill
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1206, 587)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel_Add_Item)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel_Fitting)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel7)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frm_Bill"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bill"
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.PicPhoto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GrpbPrint.ResumeLayout(False)
        Me.GrpbPrint.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Add_Item.ResumeLayout(False)
        Me.Panel_Add_Item.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Fitting.ResumeLayout(False)
        Me.Panel_Fitting.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
