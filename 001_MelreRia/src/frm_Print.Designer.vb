Partial Class frm_Print
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Print))
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Cmb_filestatus = New System.Windows.Forms.ComboBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Cmb_supervisor = New System.Windows.Forms.ComboBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.txt_PurvaSammati_No = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmb_bankBranch = New System.Windows.Forms.ComboBox()
        Me.txt_ac_no = New System.Windows.Forms.TextBox()
        Me.cmb_fbank = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txt_8A_r = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txt_8A_h = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txt_712_r = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txt_712_h = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txt_DripArea_r = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txt_DripArea_h = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Cmb_typeofsoil = New System.Windows.Forms.ComboBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Cmb_driper_disc = New System.Windows.Forms.ComboBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.cmb_el_eng = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.cmb_FCast = New System.Windows.Forms.ComboBox()
        Me.cmb_Vargvari = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.cmb_Ifsc = New System.Windows.Forms.ComboBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.txt_Fname = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel_Print = New System.Windows.Forms.Panel()
        Me.Btn_PrintAll = New System.Windows.Forms.Button()
        Me.PrinterSymbol = New System.Windows.Forms.PictureBox()
        Me.CheckBoxPrint = New System.Windows.Forms.CheckBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Btn_Company_pages = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.RdbPDF = New System.Windows.Forms.RadioButton()
        Me.RdbPrinter = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PicPhoto = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Btn_CloseVarasdar = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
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
        Me.Label52 = New System.Windows.Forms.Label()
        Me.txtanaudanaName = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Btn_SavePrintSetting = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.ReportTitle = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.On_Off = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Effect1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EffectOn_Off1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Effect2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EffectOn_Off2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Effect3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EffectOn_Off3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Btn_ClosePrintSetting = New System.Windows.Forms.Button()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txt_bplno = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txt_pinno = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txt_MuPost = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txt_gallino = New System.Windows.Forms.TextBox()
        Me.txt_Houseno = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txt_gaavSamuhno = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BtnServiceCoupan = New System.Windows.Forms.Button()
        Me.Btn_SetActive = New System.Windows.Forms.Button()
        Me.Btn_DealerAgreement = New System.Windows.Forms.Button()
        Me.Btn_CompanyAgreement = New System.Windows.Forms.Button()
        Me.Btn_Close_companypages = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.PrinterSymbol, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PicPhoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        Me.Panel15.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel16)
        Me.Panel1.Controls.Add(Me.Panel13)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.ComboBox2)
        Me.Panel1.Controls.Add(Me.DateTimePicker3)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.DateTimePicker2)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1061, 68)
        Me.Panel1.TabIndex = 0
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Aqua
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.Cmb_filestatus)
        Me.Panel16.Controls.Add(Me.Label46)
        Me.Panel16.Controls.Add(Me.Cmb_supervisor)
        Me.Panel16.Controls.Add(Me.Label45)
        Me.Panel16.Location = New System.Drawing.Point(644, 1)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(301, 64)
        Me.Panel16.TabIndex = 14
        '
        'Cmb_filestatus
        '
        Me.Cmb_filestatus.FormattingEnabled = True
        Me.Cmb_filestatus.Location = New System.Drawing.Point(162, 39)
        Me.Cmb_filestatus.Name = "Cmb_filestatus"
        Me.Cmb_filestatus.Size = New System.Drawing.Size(129, 21)
        Me.Cmb_filestatus.TabIndex = 14
        '
        'Label46
        '
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Location = New System.Drawing.Point(162, 2)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(129, 35)
        Me.Label46.TabIndex = 13
        Me.Label46.Text = "Table / स्थिती (Position)"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cmb_supervisor
        '
        Me.Cmb_supervisor.FormattingEnabled = True
        Me.Cmb_supervisor.Location = New System.Drawing.Point(3, 39)
        Me.Cmb_supervisor.Name = "Cmb_supervisor"
        Me.Cmb_supervisor.Size = New System.Drawing.Size(153, 21)
        Me.Cmb_supervisor.TabIndex = 12
        '
        'Label45
        '
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Location = New System.Drawing.Point(3, 2)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(153, 35)
        Me.Label45.TabIndex = 11
        Me.Label45.Text = "Supervisor " & Global.Microsoft.VisualBasic.ChrW(10) & "अधिकारी/ कृषी पर्यवेक्षक चे नांव"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.txt_PurvaSammati_No)
        Me.Panel13.Controls.Add(Me.Label42)
        Me.Panel13.Location = New System.Drawing.Point(951, 1)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(103, 64)
        Me.Panel13.TabIndex = 13
        Me.Panel13.Visible = False
        '
        'txt_PurvaSammati_No
        '
        Me.txt_PurvaSammati_No.Location = New System.Drawing.Point(3, 40)
        Me.txt_PurvaSammati_No.Name = "txt_PurvaSammati_No"
        Me.txt_PurvaSammati_No.Size = New System.Drawing.Size(94, 20)
        Me.txt_PurvaSammati_No.TabIndex = 12
        '
        'Label42
        '
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Location = New System.Drawing.Point(3, 2)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(94, 35)
        Me.Label42.TabIndex = 11
        Me.Label42.Text = "पूर्वसंमती क्रमांक "
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Location = New System.Drawing.Point(403, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(4, 66)
        Me.Panel2.TabIndex = 12
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(527, 37)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(109, 21)
        Me.ComboBox2.TabIndex = 11
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.CustomFormat = "dd/MM/yyyy"
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker3.Location = New System.Drawing.Point(273, 38)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.ShowCheckBox = True
        Me.DateTimePicker3.Size = New System.Drawing.Size(120, 20)
        Me.DateTimePicker3.TabIndex = 5
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(417, 40)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox1.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(273, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 35)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "पूर्व संमतीपत्र दिनांक"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(527, 5)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(109, 35)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "मंडळ कृषी अधिकारी" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(विभाग)"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CustomFormat = "dd/MM/yyyy"
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.Location = New System.Drawing.Point(142, 38)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.ShowCheckBox = True
        Me.DateTimePicker2.Size = New System.Drawing.Size(120, 20)
        Me.DateTimePicker2.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(416, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(105, 35)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "कृषी पर्यवेक्षक सजा"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(142, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 35)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "संच कार्यान्वित दिनांक"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "dd/MM/yyyy"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(11, 38)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.ShowCheckBox = True
        Me.DateTimePicker1.Size = New System.Drawing.Size(120, 20)
        Me.DateTimePicker1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(11, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 35)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "अर्ज दिनांक"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmb_bankBranch
        '
        Me.cmb_bankBranch.FormattingEnabled = True
        Me.cmb_bankBranch.Location = New System.Drawing.Point(432, 31)
        Me.cmb_bankBranch.Name = "cmb_bankBranch"
        Me.cmb_bankBranch.Size = New System.Drawing.Size(135, 21)
        Me.cmb_bankBranch.TabIndex = 32
        '
        'txt_ac_no
        '
        Me.txt_ac_no.Location = New System.Drawing.Point(234, 32)
        Me.txt_ac_no.Name = "txt_ac_no"
        Me.txt_ac_no.Size = New System.Drawing.Size(181, 20)
        Me.txt_ac_no.TabIndex = 32
        '
        'cmb_fbank
        '
        Me.cmb_fbank.FormattingEnabled = True
        Me.cmb_fbank.Location = New System.Drawing.Point(12, 31)
        Me.cmb_fbank.Name = "cmb_fbank"
        Me.cmb_fbank.Size = New System.Drawing.Size(208, 21)
        Me.cmb_fbank.TabIndex = 31
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(584, 3)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(101, 26)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "IFSC"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(431, 3)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(136, 26)
        Me.Label17.TabIndex = 29
        Me.Label17.Text = "शाखा "
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(233, 3)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(184, 26)
        Me.Label18.TabIndex = 28
        Me.Label18.Text = "खाते क्र. "
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Location = New System.Drawing.Point(12, 3)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(209, 26)
        Me.Label19.TabIndex = 27
        Me.Label19.Text = "शेतकऱ्याच्या बेंकेचे नांव :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(466, 40)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(32, 17)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "आर"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_8A_r
        '
        Me.txt_8A_r.Location = New System.Drawing.Point(426, 39)
        Me.txt_8A_r.Name = "txt_8A_r"
        Me.txt_8A_r.Size = New System.Drawing.Size(39, 20)
        Me.txt_8A_r.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(399, 40)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(20, 17)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "हे."
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_8A_h
        '
        Me.txt_8A_h.Location = New System.Drawing.Point(365, 39)
        Me.txt_8A_h.Name = "txt_8A_h"
        Me.txt_8A_h.Size = New System.Drawing.Size(34, 20)
        Me.txt_8A_h.TabIndex = 23
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(361, 3)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(160, 35)
        Me.Label15.TabIndex = 22
        Me.Label15.Text = "सर्व मिळून एकूण क्षेत्र (8 अ नुसार)"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(280, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 17)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "आर"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_712_r
        '
        Me.txt_712_r.Location = New System.Drawing.Point(240, 39)
        Me.txt_712_r.Name = "txt_712_r"
        Me.txt_712_r.Size = New System.Drawing.Size(39, 20)
        Me.txt_712_r.TabIndex = 20
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(213, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(20, 17)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "हे."
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_712_h
        '
        Me.txt_712_h.Location = New System.Drawing.Point(179, 39)
        Me.txt_712_h.Name = "txt_712_h"
        Me.txt_712_h.Size = New System.Drawing.Size(34, 20)
        Me.txt_712_h.TabIndex = 18
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(179, 3)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(166, 35)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "एकूण गटाचे क्षेत्रफळ (७/१२ नुसार)"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(116, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 17)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "आर"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_DripArea_r
        '
        Me.txt_DripArea_r.Location = New System.Drawing.Point(76, 39)
        Me.txt_DripArea_r.Name = "txt_DripArea_r"
        Me.txt_DripArea_r.Size = New System.Drawing.Size(39, 20)
        Me.txt_DripArea_r.TabIndex = 15
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(49, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 17)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "हे."
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_DripArea_h
        '
        Me.txt_DripArea_h.Location = New System.Drawing.Point(15, 39)
        Me.txt_DripArea_h.Name = "txt_DripArea_h"
        Me.txt_DripArea_h.Size = New System.Drawing.Size(34, 20)
        Me.txt_DripArea_h.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(12, 3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(148, 35)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "सिंचनाखालील शेतीचे क्षेत्रफळ :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Panel14)
        Me.Panel3.Controls.Add(Me.Panel9)
        Me.Panel3.Controls.Add(Me.Panel8)
        Me.Panel3.Controls.Add(Me.cmb_el_eng)
        Me.Panel3.Controls.Add(Me.Label24)
        Me.Panel3.Controls.Add(Me.cmb_FCast)
        Me.Panel3.Controls.Add(Me.cmb_Vargvari)
        Me.Panel3.Controls.Add(Me.Label23)
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.txt_8A_r)
        Me.Panel3.Controls.Add(Me.txt_DripArea_h)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.txt_8A_h)
        Me.Panel3.Controls.Add(Me.txt_DripArea_r)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.txt_712_r)
        Me.Panel3.Controls.Add(Me.txt_712_h)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 68)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1061, 68)
        Me.Panel3.TabIndex = 2
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.Cmb_typeofsoil)
        Me.Panel14.Controls.Add(Me.Label44)
        Me.Panel14.Controls.Add(Me.Cmb_driper_disc)
        Me.Panel14.Controls.Add(Me.Label43)
        Me.Panel14.Location = New System.Drawing.Point(854, 1)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(130, 64)
        Me.Panel14.TabIndex = 39
        '
        'Cmb_typeofsoil
        '
        Me.Cmb_typeofsoil.FormattingEnabled = True
        Me.Cmb_typeofsoil.Items.AddRange(New Object() {"हलकी", "मध्यम", "भारी"})
        Me.Cmb_typeofsoil.Location = New System.Drawing.Point(62, 41)
        Me.Cmb_typeofsoil.Name = "Cmb_typeofsoil"
        Me.Cmb_typeofsoil.Size = New System.Drawing.Size(53, 21)
        Me.Cmb_typeofsoil.TabIndex = 39
        Me.Cmb_typeofsoil.Text = "मध्यम"
        '
        'Label44
        '
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Location = New System.Drawing.Point(62, 2)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(53, 35)
        Me.Label44.TabIndex = 38
        Me.Label44.Text = "मातीचा प्रकार "
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cmb_driper_disc
        '
        Me.Cmb_driper_disc.FormattingEnabled = True
        Me.Cmb_driper_disc.Items.AddRange(New Object() {"४ ली.", "८ ली.", "१४ ली."})
        Me.Cmb_driper_disc.Location = New System.Drawing.Point(3, 41)
        Me.Cmb_driper_disc.Name = "Cmb_driper_disc"
        Me.Cmb_driper_disc.Size = New System.Drawing.Size(53, 21)
        Me.Cmb_driper_disc.TabIndex = 37
        Me.Cmb_driper_disc.Text = "8 ली."
        '
        'Label43
        '
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Location = New System.Drawing.Point(3, 2)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(53, 35)
        Me.Label43.TabIndex = 11
        Me.Label43.Text = "ड्रीपरचा डिस्चार्ज  "
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel9.Location = New System.Drawing.Point(644, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(4, 66)
        Me.Panel9.TabIndex = 38
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel8.Location = New System.Drawing.Point(534, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(4, 66)
        Me.Panel8.TabIndex = 37
        '
        'cmb_el_eng
        '
        Me.cmb_el_eng.FormattingEnabled = True
        Me.cmb_el_eng.Items.AddRange(New Object() {"३ एच.पी.", "५ एच.पी.", "६ एच.पी.", "१० एच.पी."})
        Me.cmb_el_eng.Location = New System.Drawing.Point(551, 42)
        Me.cmb_el_eng.Name = "cmb_el_eng"
        Me.cmb_el_eng.Size = New System.Drawing.Size(78, 21)
        Me.cmb_el_eng.TabIndex = 36
        Me.cmb_el_eng.Text = "५ एच.पी."
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Location = New System.Drawing.Point(551, 3)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(78, 35)
        Me.Label24.TabIndex = 35
        Me.Label24.Text = "इले. इंजिन"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmb_FCast
        '
        Me.cmb_FCast.FormattingEnabled = True
        Me.cmb_FCast.Items.AddRange(New Object() {"सर्व सामान्य", "अ.जाती", "अ.ज.", "वि.भ.जा.ज.", "ई.मा.", "महिला"})
        Me.cmb_FCast.Location = New System.Drawing.Point(758, 40)
        Me.cmb_FCast.Name = "cmb_FCast"
        Me.cmb_FCast.Size = New System.Drawing.Size(87, 21)
        Me.cmb_FCast.TabIndex = 34
        Me.cmb_FCast.Text = "सर्व सामान्य"
        '
        'cmb_Vargvari
        '
        Me.cmb_Vargvari.FormattingEnabled = True
        Me.cmb_Vargvari.Items.AddRange(New Object() {"अल्प", "अत्यल्प", "बहु भू-धारक"})
        Me.cmb_Vargvari.Location = New System.Drawing.Point(664, 41)
        Me.cmb_Vargvari.Name = "cmb_Vargvari"
        Me.cmb_Vargvari.Size = New System.Drawing.Size(78, 21)
        Me.cmb_Vargvari.TabIndex = 33
        Me.cmb_Vargvari.Text = "अल्प"
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Location = New System.Drawing.Point(758, 3)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(85, 35)
        Me.Label23.TabIndex = 28
        Me.Label23.Text = "जात"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Location = New System.Drawing.Point(664, 2)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(78, 35)
        Me.Label22.TabIndex = 27
        Me.Label22.Text = "वर्गवारी"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.cmb_Ifsc)
        Me.Panel4.Controls.Add(Me.Panel17)
        Me.Panel4.Controls.Add(Me.txt_Fname)
        Me.Panel4.Controls.Add(Me.Label50)
        Me.Panel4.Controls.Add(Me.Button2)
        Me.Panel4.Controls.Add(Me.Label19)
        Me.Panel4.Controls.Add(Me.cmb_bankBranch)
        Me.Panel4.Controls.Add(Me.Label18)
        Me.Panel4.Controls.Add(Me.txt_ac_no)
        Me.Panel4.Controls.Add(Me.Label17)
        Me.Panel4.Controls.Add(Me.cmb_fbank)
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 136)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1061, 58)
        Me.Panel4.TabIndex = 3
        '
        'cmb_Ifsc
        '
        Me.cmb_Ifsc.FormattingEnabled = True
        Me.cmb_Ifsc.Location = New System.Drawing.Point(584, 30)
        Me.cmb_Ifsc.Name = "cmb_Ifsc"
        Me.cmb_Ifsc.Size = New System.Drawing.Size(101, 21)
        Me.cmb_Ifsc.TabIndex = 39
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel17.Location = New System.Drawing.Point(700, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(5, 56)
        Me.Panel17.TabIndex = 38
        '
        'txt_Fname
        '
        Me.txt_Fname.Location = New System.Drawing.Point(711, 33)
        Me.txt_Fname.Name = "txt_Fname"
        Me.txt_Fname.Size = New System.Drawing.Size(130, 20)
        Me.txt_Fname.TabIndex = 36
        '
        'Label50
        '
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Location = New System.Drawing.Point(711, 3)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(130, 26)
        Me.Label50.TabIndex = 35
        Me.Label50.Text = "वडिलांचे नांव :"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button2.Location = New System.Drawing.Point(991, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(68, 56)
        Me.Button2.TabIndex = 34
        Me.Button2.Text = "साक्षीदार" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "जमीन वारसदार"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Panel_Print
        '
        Me.Panel_Print.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Print.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel_Print.Location = New System.Drawing.Point(0, 41)
        Me.Panel_Print.Name = "Panel_Print"
        Me.Panel_Print.Size = New System.Drawing.Size(1061, 184)
        Me.Panel_Print.TabIndex = 4
        '
        'Btn_PrintAll
        '
        Me.Btn_PrintAll.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_PrintAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_PrintAll.Dock = System.Windows.Forms.DockStyle.Right
        Me.Btn_PrintAll.Image = CType(resources.GetObject("Btn_PrintAll.Image"), System.Drawing.Image)
        Me.Btn_PrintAll.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_PrintAll.Location = New System.Drawing.Point(886, 0)
        Me.Btn_PrintAll.Name = "Btn_PrintAll"
        Me.Btn_PrintAll.Size = New System.Drawing.Size(175, 41)
        Me.Btn_PrintAll.TabIndex = 5
        Me.Btn_PrintAll.Text = "Print All"
        Me.Btn_PrintAll.UseVisualStyleBackColor = False
        '
        'PrinterSymbol
        '
        Me.PrinterSymbol.Image = CType(resources.GetObject("PrinterSymbol.Image"), System.Drawing.Image)
        Me.PrinterSymbol.Location = New System.Drawing.Point(9, 9)
        Me.PrinterSymbol.Name = "PrinterSymbol"
        Me.PrinterSymbol.Size = New System.Drawing.Size(34, 28)
        Me.PrinterSymbol.TabIndex = 6
        Me.PrinterSymbol.TabStop = False
        '
        'CheckBoxPrint
        '
        Me.CheckBoxPrint.AutoSize = True
        Me.CheckBoxPrint.BackColor = System.Drawing.Color.SteelBlue
        Me.CheckBoxPrint.Checked = True
        Me.CheckBoxPrint.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxPrint.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CheckBoxPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxPrint.ForeColor = System.Drawing.Color.White
        Me.CheckBoxPrint.Location = New System.Drawing.Point(68, 11)
        Me.CheckBoxPrint.Name = "CheckBoxPrint"
        Me.CheckBoxPrint.Size = New System.Drawing.Size(124, 22)
        Me.CheckBoxPrint.TabIndex = 7
        Me.CheckBoxPrint.Text = "Print Preview"
        Me.CheckBoxPrint.UseVisualStyleBackColor = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel6.Controls.Add(Me.Btn_Company_pages)
        Me.Panel6.Controls.Add(Me.GroupBox1)
        Me.Panel6.Controls.Add(Me.Button1)
        Me.Panel6.Controls.Add(Me.Panel5)
        Me.Panel6.Controls.Add(Me.CheckBoxPrint)
        Me.Panel6.Controls.Add(Me.PrinterSymbol)
        Me.Panel6.Controls.Add(Me.Btn_PrintAll)
        Me.Panel6.Controls.Add(Me.Panel_Print)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel6.Location = New System.Drawing.Point(0, 365)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1061, 225)
        Me.Panel6.TabIndex = 8
        '
        'Btn_Company_pages
        '
        Me.Btn_Company_pages.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_Company_pages.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Company_pages.Dock = System.Windows.Forms.DockStyle.Right
        Me.Btn_Company_pages.Image = CType(resources.GetObject("Btn_Company_pages.Image"), System.Drawing.Image)
        Me.Btn_Company_pages.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Company_pages.Location = New System.Drawing.Point(627, 0)
        Me.Btn_Company_pages.Name = "Btn_Company_pages"
        Me.Btn_Company_pages.Size = New System.Drawing.Size(127, 41)
        Me.Btn_Company_pages.TabIndex = 44
        Me.Btn_Company_pages.Text = "Company Pages"
        Me.Btn_Company_pages.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Company_pages.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.RdbPDF)
        Me.GroupBox1.Controls.Add(Me.RdbPrinter)
        Me.GroupBox1.Location = New System.Drawing.Point(221, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(199, 32)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Visible = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(6, 13)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(54, 13)
        Me.Label47.TabIndex = 2
        Me.Label47.Text = "Send To :"
        '
        'RdbPDF
        '
        Me.RdbPDF.AutoSize = True
        Me.RdbPDF.Location = New System.Drawing.Point(147, 10)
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
        Me.RdbPrinter.Location = New System.Drawing.Point(70, 11)
        Me.RdbPrinter.Name = "RdbPrinter"
        Me.RdbPrinter.Size = New System.Drawing.Size(55, 17)
        Me.RdbPrinter.TabIndex = 0
        Me.RdbPrinter.TabStop = True
        Me.RdbPrinter.Text = "Printer"
        Me.RdbPrinter.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(754, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(118, 41)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Print Setting"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(872, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(14, 41)
        Me.Panel5.TabIndex = 9
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.PictureBox7)
        Me.Panel7.Controls.Add(Me.GroupBox5)
        Me.Panel7.Controls.Add(Me.GroupBox4)
        Me.Panel7.Controls.Add(Me.GroupBox3)
        Me.Panel7.Controls.Add(Me.GroupBox2)
        Me.Panel7.Controls.Add(Me.PictureBox5)
        Me.Panel7.Controls.Add(Me.PictureBox3)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(0, 194)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1061, 69)
        Me.Panel7.TabIndex = 9
        '
        'PictureBox7
        '
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox7.Location = New System.Drawing.Point(439, 63)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(542, 303)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 41
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.PictureBox6)
        Me.GroupBox5.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox5.Location = New System.Drawing.Point(713, 0)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(89, 67)
        Me.GroupBox5.TabIndex = 40
        Me.GroupBox5.TabStop = False
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(6, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(82, 33)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "शेतकरी प्रतिनिधी तपासणी फोटो"
        '
        'PictureBox6
        '
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox6.Location = New System.Drawing.Point(4, 13)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(68, 51)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 0
        Me.PictureBox6.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label49)
        Me.GroupBox4.Controls.Add(Me.PictureBox4)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox4.Location = New System.Drawing.Point(802, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(89, 67)
        Me.GroupBox4.TabIndex = 38
        Me.GroupBox4.TabStop = False
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(6, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(82, 33)
        Me.Label49.TabIndex = 1
        Me.Label49.Text = "कंपनी प्रतिनिधी तपासणी फोटो"
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Location = New System.Drawing.Point(4, 13)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(68, 51)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label48)
        Me.GroupBox3.Controls.Add(Me.PictureBox2)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox3.Location = New System.Drawing.Point(891, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(88, 67)
        Me.GroupBox3.TabIndex = 36
        Me.GroupBox3.TabStop = False
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(6, 1)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(78, 32)
        Me.Label48.TabIndex = 1
        Me.Label48.Text = "कृषि पर्यवेक्षक तपासणी फोटो"
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Location = New System.Drawing.Point(4, 13)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(68, 51)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PicPhoto)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox2.Location = New System.Drawing.Point(979, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(80, 67)
        Me.GroupBox2.TabIndex = 35
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "हमीपत्र फोटो"
        '
        'PicPhoto
        '
        Me.PicPhoto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicPhoto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicPhoto.Location = New System.Drawing.Point(4, 13)
        Me.PicPhoto.Name = "PicPhoto"
        Me.PicPhoto.Size = New System.Drawing.Size(68, 51)
        Me.PicPhoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicPhoto.TabIndex = 0
        Me.PicPhoto.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Location = New System.Drawing.Point(311, 38)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(542, 303)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 39
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Location = New System.Drawing.Point(480, 8)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(542, 303)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 37
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Btn_CloseVarasdar)
        Me.Panel10.Controls.Add(Me.TabControl1)
        Me.Panel10.Location = New System.Drawing.Point(419, 319)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(400, 333)
        Me.Panel10.TabIndex = 10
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
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(342, 295)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "जमीन वारसदार"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Varasdar})
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridView1.Location = New System.Drawing.Point(12, 13)
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView1.Size = New System.Drawing.Size(318, 271)
        Me.DataGridView1.TabIndex = 0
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
        Me.TabPage4.Controls.Add(Me.Label52)
        Me.TabPage4.Controls.Add(Me.txtanaudanaName)
        Me.TabPage4.Controls.Add(Me.Label51)
        Me.TabPage4.Controls.Add(Me.Label4)
        Me.TabPage4.Controls.Add(Me.NumericUpDown1)
        Me.TabPage4.Controls.Add(Me.Label20)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(342, 295)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "इतर"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Location = New System.Drawing.Point(16, 141)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(309, 26)
        Me.Label52.TabIndex = 47
        Me.Label52.Text = "(नावात बदल असल्यास)"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtanaudanaName
        '
        Me.txtanaudanaName.Location = New System.Drawing.Point(116, 171)
        Me.txtanaudanaName.Name = "txtanaudanaName"
        Me.txtanaudanaName.Size = New System.Drawing.Size(209, 20)
        Me.txtanaudanaName.TabIndex = 46
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(18, 167)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(92, 26)
        Me.Label51.TabIndex = 45
        Me.Label51.Text = "बदललेले नांव :"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(188, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 26)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "वर्ष"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(135, 59)
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(47, 20)
        Me.NumericUpDown1.TabIndex = 43
        Me.NumericUpDown1.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(38, 57)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(92, 22)
        Me.Label20.TabIndex = 42
        Me.Label20.Text = "लाभार्थीचे वय : "
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Btn_SavePrintSetting)
        Me.Panel11.Controls.Add(Me.Label34)
        Me.Panel11.Controls.Add(Me.DataGridView2)
        Me.Panel11.Controls.Add(Me.Btn_ClosePrintSetting)
        Me.Panel11.Location = New System.Drawing.Point(-200, 312)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(886, 373)
        Me.Panel11.TabIndex = 11
        Me.Panel11.Visible = False
        '
        'Btn_SavePrintSetting
        '
        Me.Btn_SavePrintSetting.Image = CType(resources.GetObject("Btn_SavePrintSetting.Image"), System.Drawing.Image)
        Me.Btn_SavePrintSetting.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_SavePrintSetting.Location = New System.Drawing.Point(338, 317)
        Me.Btn_SavePrintSetting.Name = "Btn_SavePrintSetting"
        Me.Btn_SavePrintSetting.Size = New System.Drawing.Size(180, 47)
        Me.Btn_SavePrintSetting.TabIndex = 5
        Me.Btn_SavePrintSetting.Text = "Save Print Setting"
        Me.Btn_SavePrintSetting.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btn_SavePrintSetting.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(117, 12)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(90, 16)
        Me.Label34.TabIndex = 4
        Me.Label34.Text = "Print Setting"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ReportTitle, Me.On_Off, Me.Effect1, Me.EffectOn_Off1, Me.Effect2, Me.EffectOn_Off2, Me.Effect3, Me.EffectOn_Off3})
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView2.Location = New System.Drawing.Point(20, 34)
        Me.DataGridView2.Name = "DataGridView2"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridView2.Size = New System.Drawing.Size(854, 271)
        Me.DataGridView2.TabIndex = 3
        '
        'ReportTitle
        '
        Me.ReportTitle.HeaderText = "रिपोर्ट चे नांव"
        Me.ReportTitle.Name = "ReportTitle"
        Me.ReportTitle.ReadOnly = True
        Me.ReportTitle.Width = 200
        '
        'On_Off
        '
        Me.On_Off.HeaderText = "ऑन करा"
        Me.On_Off.Name = "On_Off"
        Me.On_Off.Width = 80
        '
        'Effect1
        '
        Me.Effect1.HeaderText = "बदल 1"
        Me.Effect1.Name = "Effect1"
        Me.Effect1.ReadOnly = True
        Me.Effect1.Width = 120
        '
        'EffectOn_Off1
        '
        Me.EffectOn_Off1.HeaderText = "बदल 1 ऑन करा"
        Me.EffectOn_Off1.Name = "EffectOn_Off1"
        Me.EffectOn_Off1.Width = 50
        '
        'Effect2
        '
        Me.Effect2.HeaderText = "बदल 2"
        Me.Effect2.Name = "Effect2"
        Me.Effect2.ReadOnly = True
        Me.Effect2.Width = 120
        '
        'EffectOn_Off2
        '
        Me.EffectOn_Off2.HeaderText = "बदल 2 ऑन करा"
        Me.EffectOn_Off2.Name = "EffectOn_Off2"
        Me.EffectOn_Off2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EffectOn_Off2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.EffectOn_Off2.Width = 50
        '
        'Effect3
        '
        Me.Effect3.HeaderText = "बदल ३"
        Me.Effect3.Name = "Effect3"
        Me.Effect3.Width = 120
        '
        'EffectOn_Off3
        '
        Me.EffectOn_Off3.HeaderText = "बदल 3 ऑन करा"
        Me.EffectOn_Off3.Name = "EffectOn_Off3"
        Me.EffectOn_Off3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EffectOn_Off3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.EffectOn_Off3.Width = 50
        '
        'Btn_ClosePrintSetting
        '
        Me.Btn_ClosePrintSetting.Location = New System.Drawing.Point(857, 4)
        Me.Btn_ClosePrintSetting.Name = "Btn_ClosePrintSetting"
        Me.Btn_ClosePrintSetting.Size = New System.Drawing.Size(25, 25)
        Me.Btn_ClosePrintSetting.TabIndex = 2
        Me.Btn_ClosePrintSetting.Text = "X"
        Me.Btn_ClosePrintSetting.UseVisualStyleBackColor = True
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.DateTimePicker4)
        Me.Panel12.Controls.Add(Me.Label41)
        Me.Panel12.Controls.Add(Me.txt_bplno)
        Me.Panel12.Controls.Add(Me.Label40)
        Me.Panel12.Controls.Add(Me.txt_pinno)
        Me.Panel12.Controls.Add(Me.Label39)
        Me.Panel12.Controls.Add(Me.txt_MuPost)
        Me.Panel12.Controls.Add(Me.Label38)
        Me.Panel12.Controls.Add(Me.txt_gallino)
        Me.Panel12.Controls.Add(Me.txt_Houseno)
        Me.Panel12.Controls.Add(Me.Label35)
        Me.Panel12.Controls.Add(Me.Label36)
        Me.Panel12.Controls.Add(Me.txt_gaavSamuhno)
        Me.Panel12.Controls.Add(Me.Label37)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel12.Location = New System.Drawing.Point(0, 263)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(1061, 69)
        Me.Panel12.TabIndex = 12
        Me.Panel12.Visible = False
        '
        'DateTimePicker4
        '
        Me.DateTimePicker4.Location = New System.Drawing.Point(712, 41)
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.Size = New System.Drawing.Size(121, 20)
        Me.DateTimePicker4.TabIndex = 42
        '
        'Label41
        '
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Location = New System.Drawing.Point(712, 4)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(121, 35)
        Me.Label41.TabIndex = 41
        Me.Label41.Text = "ग्राम संजीवनी बैठक दिनांक "
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_bplno
        '
        Me.txt_bplno.Location = New System.Drawing.Point(572, 41)
        Me.txt_bplno.Name = "txt_bplno"
        Me.txt_bplno.Size = New System.Drawing.Size(134, 20)
        Me.txt_bplno.TabIndex = 40
        '
        'Label40
        '
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Location = New System.Drawing.Point(572, 3)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(134, 35)
        Me.Label40.TabIndex = 39
        Me.Label40.Text = "दारिद्रय रेषेखालील असल्यास" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- यादीतील अ. क्र."
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_pinno
        '
        Me.txt_pinno.Location = New System.Drawing.Point(463, 42)
        Me.txt_pinno.Name = "txt_pinno"
        Me.txt_pinno.Size = New System.Drawing.Size(103, 20)
        Me.txt_pinno.TabIndex = 38
        '
        'Label39
        '
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Location = New System.Drawing.Point(463, 4)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(103, 35)
        Me.Label39.TabIndex = 37
        Me.Label39.Text = "पिन क्रमांक "
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_MuPost
        '
        Me.txt_MuPost.Location = New System.Drawing.Point(351, 41)
        Me.txt_MuPost.Name = "txt_MuPost"
        Me.txt_MuPost.Size = New System.Drawing.Size(103, 20)
        Me.txt_MuPost.TabIndex = 36
        '
        'Label38
        '
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Location = New System.Drawing.Point(351, 3)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(103, 35)
        Me.Label38.TabIndex = 35
        Me.Label38.Text = "पोस्ट "
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_gallino
        '
        Me.txt_gallino.Location = New System.Drawing.Point(220, 41)
        Me.txt_gallino.Name = "txt_gallino"
        Me.txt_gallino.Size = New System.Drawing.Size(125, 20)
        Me.txt_gallino.TabIndex = 34
        '
        'txt_Houseno
        '
        Me.txt_Houseno.Location = New System.Drawing.Point(121, 41)
        Me.txt_Houseno.Name = "txt_Houseno"
        Me.txt_Houseno.Size = New System.Drawing.Size(92, 20)
        Me.txt_Houseno.TabIndex = 33
        '
        'Label35
        '
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Location = New System.Drawing.Point(12, 3)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(103, 35)
        Me.Label35.TabIndex = 27
        Me.Label35.Text = "गाव समूह क्रमांक "
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Location = New System.Drawing.Point(121, 3)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(92, 35)
        Me.Label36.TabIndex = 28
        Me.Label36.Text = "घर क्रमांक "
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_gaavSamuhno
        '
        Me.txt_gaavSamuhno.Location = New System.Drawing.Point(11, 41)
        Me.txt_gaavSamuhno.Name = "txt_gaavSamuhno"
        Me.txt_gaavSamuhno.Size = New System.Drawing.Size(104, 20)
        Me.txt_gaavSamuhno.TabIndex = 32
        '
        'Label37
        '
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Location = New System.Drawing.Point(220, 3)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(125, 35)
        Me.Label37.TabIndex = 29
        Me.Label37.Text = "गल्ली क्र./ भागाचे नाव "
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.PictureBox1)
        Me.Panel15.Controls.Add(Me.BtnServiceCoupan)
        Me.Panel15.Controls.Add(Me.Btn_SetActive)
        Me.Panel15.Controls.Add(Me.Btn_DealerAgreement)
        Me.Panel15.Controls.Add(Me.Btn_CompanyAgreement)
        Me.Panel15.Controls.Add(Me.Btn_Close_companypages)
        Me.Panel15.Location = New System.Drawing.Point(337, 333)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(406, 117)
        Me.Panel15.TabIndex = 13
        Me.Panel15.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(5, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(33, 36)
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        '
        'BtnServiceCoupan
        '
        Me.BtnServiceCoupan.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BtnServiceCoupan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnServiceCoupan.Location = New System.Drawing.Point(297, 37)
        Me.BtnServiceCoupan.Name = "BtnServiceCoupan"
        Me.BtnServiceCoupan.Size = New System.Drawing.Size(78, 59)
        Me.BtnServiceCoupan.TabIndex = 6
        Me.BtnServiceCoupan.Tag = "ReportsM\Rpt_ServiceCupon.rdlc"
        Me.BtnServiceCoupan.Text = "सर्व्हिस कुपन"
        Me.BtnServiceCoupan.UseVisualStyleBackColor = False
        '
        'Btn_SetActive
        '
        Me.Btn_SetActive.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Btn_SetActive.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_SetActive.Location = New System.Drawing.Point(203, 37)
        Me.Btn_SetActive.Name = "Btn_SetActive"
        Me.Btn_SetActive.Size = New System.Drawing.Size(78, 59)
        Me.Btn_SetActive.TabIndex = 5
        Me.Btn_SetActive.Tag = "ReportsM\Rpt_sanch_karyanvit_pramanpatr.rdlc"
        Me.Btn_SetActive.Text = "संच कार्यान्वित असल्याचे प्रमाणपत्र"
        Me.Btn_SetActive.UseVisualStyleBackColor = False
        '
        'Btn_DealerAgreement
        '
        Me.Btn_DealerAgreement.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Btn_DealerAgreement.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_DealerAgreement.Location = New System.Drawing.Point(109, 37)
        Me.Btn_DealerAgreement.Name = "Btn_DealerAgreement"
        Me.Btn_DealerAgreement.Size = New System.Drawing.Size(78, 59)
        Me.Btn_DealerAgreement.TabIndex = 4
        Me.Btn_DealerAgreement.Tag = "ReportsM\Rpt_Vitarakache sahmatipatr.rdlc"
        Me.Btn_DealerAgreement.Text = "वितरकाचे सहमती पत्र"
        Me.Btn_DealerAgreement.UseVisualStyleBackColor = False
        '
        'Btn_CompanyAgreement
        '
        Me.Btn_CompanyAgreement.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Btn_CompanyAgreement.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_CompanyAgreement.Location = New System.Drawing.Point(15, 37)
        Me.Btn_CompanyAgreement.Name = "Btn_CompanyAgreement"
        Me.Btn_CompanyAgreement.Size = New System.Drawing.Size(78, 59)
        Me.Btn_CompanyAgreement.TabIndex = 3
        Me.Btn_CompanyAgreement.Tag = "ReportsM\Rpt_CompanyPratinidhiSahamati.rdlc"
        Me.Btn_CompanyAgreement.Text = "कंपनी प्रतिनिधीचे सहमती पत्र"
        Me.Btn_CompanyAgreement.UseVisualStyleBackColor = False
        '
        'Btn_Close_companypages
        '
        Me.Btn_Close_companypages.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Close_companypages.Location = New System.Drawing.Point(378, 0)
        Me.Btn_Close_companypages.Name = "Btn_Close_companypages"
        Me.Btn_Close_companypages.Size = New System.Drawing.Size(25, 25)
        Me.Btn_Close_companypages.TabIndex = 2
        Me.Btn_Close_companypages.Text = "X"
        Me.Btn_Close_companypages.UseVisualStyleBackColor = True
        '
        'frm_Print
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1061, 590)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frm_Print"
        Me.Text = "Print Documents"
        Me.Panel1.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PrinterSymbol, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PicPhoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
