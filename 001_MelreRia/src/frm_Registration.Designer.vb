<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Registration
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Registration))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btn_DeleteDealer = New System.Windows.Forms.Button()
        Me.btn_AddNewDealer = New System.Windows.Forms.Button()
        Me.btn_ShowDealerDetails = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.lblHelpNo = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Btn_DealerCd = New System.Windows.Forms.Button()
        Me.btn_EditUser = New System.Windows.Forms.Button()
        Me.tbPassword = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.tbUsermob = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.tbUseradd = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btn_SaveOwner = New System.Windows.Forms.Button()
        Me.tbDealercode = New System.Windows.Forms.TextBox()
        Me.tbUsername = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btn_SaveDealer = New System.Windows.Forms.Button()
        Me.btn_CloseDealer = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtProp = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtGst = New System.Windows.Forms.TextBox()
        Me.txtMobile = New System.Windows.Forms.TextBox()
        Me.txtDist = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtDAdd = New System.Windows.Forms.TextBox()
        Me.txtJuris = New System.Windows.Forms.TextBox()
        Me.txtDealer = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtUpvibhagiya = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Btn_clearSign = New System.Windows.Forms.Button()
        Me.Btn_clearLogo = New System.Windows.Forms.Button()
        Me.btn_browseSign = New System.Windows.Forms.Button()
        Me.PicSign = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Check_Disc = New System.Windows.Forms.CheckBox()
        Me.Chk_Zfbs = New System.Windows.Forms.CheckBox()
        Me.CheckShowBIS = New System.Windows.Forms.CheckBox()
        Me.CheckEbzt = New System.Windows.Forms.CheckBox()
        Me.CheckInstChargeOn = New System.Windows.Forms.CheckBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.CheckHsn = New System.Windows.Forms.CheckBox()
        Me.CheckComposition = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CheckPrinthead = New System.Windows.Forms.CheckBox()
        Me.txtBankname = New System.Windows.Forms.TextBox()
        Me.txtYojna = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtAcname = New System.Windows.Forms.TextBox()
        Me.btn_browseLogo = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PicLogo = New System.Windows.Forms.PictureBox()
        Me.txtAcnum = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtIfsc = New System.Windows.Forms.TextBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.cmb_reg_no = New System.Windows.Forms.ComboBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Chkr_inline = New System.Windows.Forms.CheckBox()
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.PicSign, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PicLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.lblHelpNo)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Btn_DealerCd)
        Me.Panel1.Controls.Add(Me.btn_EditUser)
        Me.Panel1.Controls.Add(Me.tbPassword)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.tbUsermob)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.tbUseradd)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.btn_SaveOwner)
        Me.Panel1.Controls.Add(Me.tbDealercode)
        Me.Panel1.Controls.Add(Me.tbUsername)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1000, 529)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btn_DeleteDealer)
        Me.GroupBox3.Controls.Add(Me.btn_AddNewDealer)
        Me.GroupBox3.Controls.Add(Me.btn_ShowDealerDetails)
        Me.GroupBox3.Controls.Add(Me.DataGridView1)
        Me.GroupBox3.Location = New System.Drawing.Point(21, 95)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(952, 433)
        Me.GroupBox3.TabIndex = 12
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "List of Dealers"
        '
        'btn_DeleteDealer
        '
        Me.btn_DeleteDealer.BackColor = System.Drawing.Color.White
        Me.btn_DeleteDealer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_DeleteDealer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_DeleteDealer.ForeColor = System.Drawing.Color.Black
        Me.btn_DeleteDealer.Image = CType(resources.GetObject("btn_DeleteDealer.Image"), System.Drawing.Image)
        Me.btn_DeleteDealer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_DeleteDealer.Location = New System.Drawing.Point(873, 392)
        Me.btn_DeleteDealer.Name = "btn_DeleteDealer"
        Me.btn_DeleteDealer.Size = New System.Drawing.Size(73, 42)
        Me.btn_DeleteDealer.TabIndex = 15
        Me.btn_DeleteDealer.Text = "Delete" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dealer"
        Me.btn_DeleteDealer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_DeleteDealer.UseVisualStyleBackColor = False
        '
        'btn_AddNewDealer
        '
        Me.btn_AddNewDealer.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn_AddNewDealer.BackColor = System.Drawing.Color.SteelBlue
        Me.btn_AddNewDealer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_AddNewDealer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_AddNewDealer.ForeColor = System.Drawing.Color.White
        Me.btn_AddNewDealer.Image = CType(resources.GetObject("btn_AddNewDealer.Image"), System.Drawing.Image)
        Me.btn_AddNewDealer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_AddNewDealer.Location = New System.Drawing.Point(8, 389)
        Me.btn_AddNewDealer.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_AddNewDealer.Name = "btn_AddNewDealer"
        Me.btn_AddNewDealer.Size = New System.Drawing.Size(163, 42)
        Me.btn_AddNewDealer.TabIndex = 8
        Me.btn_AddNewDealer.Text = "Add New Dealer"
        Me.btn_AddNewDealer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_AddNewDealer.UseVisualStyleBackColor = False
        '
        'btn_ShowDealerDetails
        '
        Me.btn_ShowDealerDetails.BackColor = System.Drawing.Color.SteelBlue
        Me.btn_ShowDealerDetails.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_ShowDealerDetails.ForeColor = System.Drawing.Color.White
        Me.btn_ShowDealerDetails.Image = CType(resources.GetObject("btn_ShowDealerDetails.Image"), System.Drawing.Image)
        Me.btn_ShowDealerDetails.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_ShowDealerDetails.Location = New System.Drawing.Point(630, 392)
        Me.btn_ShowDealerDetails.Name = "btn_ShowDealerDetails"
        Me.btn_ShowDealerDetails.Size = New System.Drawing.Size(218, 42)
        Me.btn_ShowDealerDetails.TabIndex = 14
        Me.btn_ShowDealerDetails.Text = "Edit Dealer Details"
        Me.btn_ShowDealerDetails.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(4, 31)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidth = 51
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.ShowEditingIcon = False
        Me.DataGridView1.Size = New System.Drawing.Size(942, 354)
        Me.DataGridView1.TabIndex = 13
        '
        'lblHelpNo
        '
        Me.lblHelpNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHelpNo.Location = New System.Drawing.Point(764, 44)
        Me.lblHelpNo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblHelpNo.Name = "lblHelpNo"
        Me.lblHelpNo.Size = New System.Drawing.Size(111, 24)
        Me.lblHelpNo.TabIndex = 15
        Me.lblHelpNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(663, 41)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(102, 24)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "Help Number:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Btn_DealerCd
        '
        Me.Btn_DealerCd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_DealerCd.Image = CType(resources.GetObject("Btn_DealerCd.Image"), System.Drawing.Image)
        Me.Btn_DealerCd.Location = New System.Drawing.Point(875, 4)
        Me.Btn_DealerCd.Name = "Btn_DealerCd"
        Me.Btn_DealerCd.Size = New System.Drawing.Size(30, 31)
        Me.Btn_DealerCd.TabIndex = 13
        Me.Btn_DealerCd.UseVisualStyleBackColor = True
        '
        'btn_EditUser
        '
        Me.btn_EditUser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_EditUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_EditUser.Image = CType(resources.GetObject("btn_EditUser.Image"), System.Drawing.Image)
        Me.btn_EditUser.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_EditUser.Location = New System.Drawing.Point(939, 5)
        Me.btn_EditUser.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_EditUser.Name = "btn_EditUser"
        Me.btn_EditUser.Size = New System.Drawing.Size(51, 38)
        Me.btn_EditUser.TabIndex = 11
        Me.btn_EditUser.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_EditUser.UseVisualStyleBackColor = True
        '
        'tbPassword
        '
        Me.tbPassword.Location = New System.Drawing.Point(518, 10)
        Me.tbPassword.Margin = New System.Windows.Forms.Padding(2)
        Me.tbPassword.Name = "tbPassword"
        Me.tbPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.tbPassword.Size = New System.Drawing.Size(121, 23)
        Me.tbPassword.TabIndex = 10
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(421, 9)
        Me.Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(93, 24)
        Me.Label36.TabIndex = 9
        Me.Label36.Text = "Password :"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbUsermob
        '
        Me.tbUsermob.Location = New System.Drawing.Point(518, 41)
        Me.tbUsermob.Margin = New System.Windows.Forms.Padding(2)
        Me.tbUsermob.Name = "tbUsermob"
        Me.tbUsermob.Size = New System.Drawing.Size(121, 23)
        Me.tbUsermob.TabIndex = 8
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(418, 41)
        Me.Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(91, 24)
        Me.Label32.TabIndex = 7
        Me.Label32.Text = "मोबाइल नं .:"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbUseradd
        '
        Me.tbUseradd.Location = New System.Drawing.Point(173, 37)
        Me.tbUseradd.Margin = New System.Windows.Forms.Padding(2)
        Me.tbUseradd.Name = "tbUseradd"
        Me.tbUseradd.Size = New System.Drawing.Size(234, 23)
        Me.tbUseradd.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(10, 37)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(157, 24)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "पत्ता (गांव, ता., जि) :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btn_SaveOwner
        '
        Me.btn_SaveOwner.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_SaveOwner.Image = CType(resources.GetObject("btn_SaveOwner.Image"), System.Drawing.Image)
        Me.btn_SaveOwner.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_SaveOwner.Location = New System.Drawing.Point(939, 46)
        Me.btn_SaveOwner.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_SaveOwner.Name = "btn_SaveOwner"
        Me.btn_SaveOwner.Size = New System.Drawing.Size(51, 38)
        Me.btn_SaveOwner.TabIndex = 4
        Me.btn_SaveOwner.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_SaveOwner.UseVisualStyleBackColor = True
        Me.btn_SaveOwner.Visible = False
        '
        'tbDealercode
        '
        Me.tbDealercode.Location = New System.Drawing.Point(765, 10)
        Me.tbDealercode.Margin = New System.Windows.Forms.Padding(2)
        Me.tbDealercode.Name = "tbDealercode"
        Me.tbDealercode.Size = New System.Drawing.Size(109, 23)
        Me.tbDealercode.TabIndex = 3
        '
        'tbUsername
        '
        Me.tbUsername.Location = New System.Drawing.Point(173, 10)
        Me.tbUsername.Margin = New System.Windows.Forms.Padding(2)
        Me.tbUsername.Name = "tbUsername"
        Me.tbUsername.Size = New System.Drawing.Size(234, 23)
        Me.tbUsername.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(666, 10)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "मदतनीस कोड :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(157, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "सॉफ्टवेअर धारकाचे नांव :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Panel2.Controls.Add(Me.btn_SaveDealer)
        Me.Panel2.Controls.Add(Me.btn_CloseDealer)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.TabControl1)
        Me.Panel2.ForeColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(2, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(998, 593)
        Me.Panel2.TabIndex = 1
        Me.Panel2.Visible = False
        '
        'btn_SaveDealer
        '
        Me.btn_SaveDealer.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.btn_SaveDealer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_SaveDealer.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_SaveDealer.ForeColor = System.Drawing.Color.White
        Me.btn_SaveDealer.Image = CType(resources.GetObject("btn_SaveDealer.Image"), System.Drawing.Image)
        Me.btn_SaveDealer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_SaveDealer.Location = New System.Drawing.Point(899, 526)
        Me.btn_SaveDealer.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_SaveDealer.Name = "btn_SaveDealer"
        Me.btn_SaveDealer.Size = New System.Drawing.Size(97, 63)
        Me.btn_SaveDealer.TabIndex = 17
        Me.btn_SaveDealer.Text = "Save" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dealer"
        Me.btn_SaveDealer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_SaveDealer.UseVisualStyleBackColor = False
        '
        'btn_CloseDealer
        '
        Me.btn_CloseDealer.BackColor = System.Drawing.Color.SteelBlue
        Me.btn_CloseDealer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_CloseDealer.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_CloseDealer.ForeColor = System.Drawing.Color.Bisque
        Me.btn_CloseDealer.Location = New System.Drawing.Point(964, 0)
        Me.btn_CloseDealer.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_CloseDealer.Name = "btn_CloseDealer"
        Me.btn_CloseDealer.Size = New System.Drawing.Size(33, 25)
        Me.btn_CloseDealer.TabIndex = 26
        Me.btn_CloseDealer.Text = "X"
        Me.btn_CloseDealer.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 5)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(35, 29)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(39, 2)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(165, 25)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Dealer ची माहिती :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtProp)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.txtGst)
        Me.GroupBox1.Controls.Add(Me.txtMobile)
        Me.GroupBox1.Controls.Add(Me.txtDist)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txtDAdd)
        Me.GroupBox1.Controls.Add(Me.txtJuris)
        Me.GroupBox1.Controls.Add(Me.txtDealer)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtUpvibhagiya)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(978, 95)
        Me.GroupBox1.TabIndex = 55
        Me.GroupBox1.TabStop = False
        '
        'txtProp
        '
        Me.txtProp.Location = New System.Drawing.Point(140, 69)
        Me.txtProp.Margin = New System.Windows.Forms.Padding(2)
        Me.txtProp.Name = "txtProp"
        Me.txtProp.Size = New System.Drawing.Size(295, 23)
        Me.txtProp.TabIndex = 54
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(471, 42)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(106, 20)
        Me.Label19.TabIndex = 51
        Me.Label19.Text = "GST No.:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(6, 69)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(133, 20)
        Me.Label24.TabIndex = 53
        Me.Label24.Text = "Proprietor चे नांव :"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtGst
        '
        Me.txtGst.Location = New System.Drawing.Point(579, 42)
        Me.txtGst.Margin = New System.Windows.Forms.Padding(2)
        Me.txtGst.Name = "txtGst"
        Me.txtGst.Size = New System.Drawing.Size(163, 23)
        Me.txtGst.TabIndex = 34
        '
        'txtMobile
        '
        Me.txtMobile.Location = New System.Drawing.Point(579, 69)
        Me.txtMobile.Margin = New System.Windows.Forms.Padding(2)
        Me.txtMobile.Name = "txtMobile"
        Me.txtMobile.Size = New System.Drawing.Size(128, 23)
        Me.txtMobile.TabIndex = 16
        '
        'txtDist
        '
        Me.txtDist.Location = New System.Drawing.Point(828, 42)
        Me.txtDist.Margin = New System.Windows.Forms.Padding(2)
        Me.txtDist.Name = "txtDist"
        Me.txtDist.Size = New System.Drawing.Size(128, 23)
        Me.txtDist.TabIndex = 14
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(474, 69)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 20)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "Mobile No.:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(723, 15)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(102, 20)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Jurisdiction :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDAdd
        '
        Me.txtDAdd.Location = New System.Drawing.Point(140, 42)
        Me.txtDAdd.Margin = New System.Windows.Forms.Padding(2)
        Me.txtDAdd.Name = "txtDAdd"
        Me.txtDAdd.Size = New System.Drawing.Size(295, 23)
        Me.txtDAdd.TabIndex = 8
        '
        'txtJuris
        '
        Me.txtJuris.Location = New System.Drawing.Point(828, 15)
        Me.txtJuris.Margin = New System.Windows.Forms.Padding(2)
        Me.txtJuris.Name = "txtJuris"
        Me.txtJuris.Size = New System.Drawing.Size(128, 23)
        Me.txtJuris.TabIndex = 12
        '
        'txtDealer
        '
        Me.txtDealer.Location = New System.Drawing.Point(140, 15)
        Me.txtDealer.Margin = New System.Windows.Forms.Padding(2)
        Me.txtDealer.Name = "txtDealer"
        Me.txtDealer.Size = New System.Drawing.Size(296, 23)
        Me.txtDealer.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(752, 42)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(73, 20)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "जिल्हा :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.UseCompatibleTextRendering = True
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(37, 15)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(102, 20)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "दुकानाचे नांव :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtUpvibhagiya
        '
        Me.txtUpvibhagiya.Location = New System.Drawing.Point(579, 15)
        Me.txtUpvibhagiya.Margin = New System.Windows.Forms.Padding(2)
        Me.txtUpvibhagiya.Name = "txtUpvibhagiya"
        Me.txtUpvibhagiya.Size = New System.Drawing.Size(128, 23)
        Me.txtUpvibhagiya.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(22, 42)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(117, 20)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "संपूर्ण पत्ता :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(440, 15)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(137, 20)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "उपविभागीय अधिकारी :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(27, 113)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(965, 475)
        Me.TabControl1.TabIndex = 50
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.YellowGreen
        Me.TabPage2.Controls.Add(Me.Chkr_inline)
        Me.TabPage2.Controls.Add(Me.Btn_clearSign)
        Me.TabPage2.Controls.Add(Me.Btn_clearLogo)
        Me.TabPage2.Controls.Add(Me.btn_browseSign)
        Me.TabPage2.Controls.Add(Me.PicSign)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.Panel8)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.Check_Disc)
        Me.TabPage2.Controls.Add(Me.Chk_Zfbs)
        Me.TabPage2.Controls.Add(Me.CheckShowBIS)
        Me.TabPage2.Controls.Add(Me.CheckEbzt)
        Me.TabPage2.Controls.Add(Me.CheckInstChargeOn)
        Me.TabPage2.Controls.Add(Me.Panel4)
        Me.TabPage2.Controls.Add(Me.Panel3)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.CheckHsn)
        Me.TabPage2.Controls.Add(Me.CheckComposition)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.CheckPrinthead)
        Me.TabPage2.Controls.Add(Me.txtBankname)
        Me.TabPage2.Controls.Add(Me.txtYojna)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.txtAcname)
        Me.TabPage2.Controls.Add(Me.btn_browseLogo)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.PicLogo)
        Me.TabPage2.Controls.Add(Me.txtAcnum)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.txtIfsc)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(957, 445)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Other Info"
        '
        'Btn_clearSign
        '
        Me.Btn_clearSign.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_clearSign.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_clearSign.Location = New System.Drawing.Point(200, 382)
        Me.Btn_clearSign.Name = "Btn_clearSign"
        Me.Btn_clearSign.Size = New System.Drawing.Size(51, 27)
        Me.Btn_clearSign.TabIndex = 65
        Me.Btn_clearSign.Text = "Clear"
        Me.Btn_clearSign.UseVisualStyleBackColor = False
        '
        'Btn_clearLogo
        '
        Me.Btn_clearLogo.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_clearLogo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_clearLogo.Location = New System.Drawing.Point(169, 248)
        Me.Btn_clearLogo.Name = "Btn_clearLogo"
        Me.Btn_clearLogo.Size = New System.Drawing.Size(51, 27)
        Me.Btn_clearLogo.TabIndex = 64
        Me.Btn_clearLogo.Text = "Clear"
        Me.Btn_clearLogo.UseVisualStyleBackColor = False
        '
        'btn_browseSign
        '
        Me.btn_browseSign.BackColor = System.Drawing.SystemColors.Control
        Me.btn_browseSign.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_browseSign.Location = New System.Drawing.Point(29, 382)
        Me.btn_browseSign.Name = "btn_browseSign"
        Me.btn_browseSign.Size = New System.Drawing.Size(115, 27)
        Me.btn_browseSign.TabIndex = 63
        Me.btn_browseSign.Text = "Browse.."
        Me.btn_browseSign.UseVisualStyleBackColor = False
        '
        'PicSign
        '
        Me.PicSign.BackColor = System.Drawing.Color.LightGray
        Me.PicSign.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicSign.Location = New System.Drawing.Point(27, 331)
        Me.PicSign.Name = "PicSign"
        Me.PicSign.Size = New System.Drawing.Size(176, 49)
        Me.PicSign.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicSign.TabIndex = 62
        Me.PicSign.TabStop = False
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(22, 305)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(229, 20)
        Me.Label18.TabIndex = 61
        Me.Label18.Text = "वितरकाची सही हवी असेल तर-"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel8.Location = New System.Drawing.Point(6, 285)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(286, 6)
        Me.Panel8.TabIndex = 60
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.RadioButton8)
        Me.GroupBox2.Controls.Add(Me.RadioButton7)
        Me.GroupBox2.Controls.Add(Me.RadioButton6)
        Me.GroupBox2.Controls.Add(Me.RadioButton5)
        Me.GroupBox2.Controls.Add(Me.RadioButton4)
        Me.GroupBox2.Location = New System.Drawing.Point(611, 162)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(302, 53)
        Me.GroupBox2.TabIndex = 59
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Graph Background Line Dark Level"
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(250, 24)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(34, 21)
        Me.RadioButton8.TabIndex = 4
        Me.RadioButton8.Text = "4"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(191, 25)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(34, 21)
        Me.RadioButton7.TabIndex = 3
        Me.RadioButton7.Text = "3"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(135, 25)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(34, 21)
        Me.RadioButton6.TabIndex = 2
        Me.RadioButton6.Text = "2"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Checked = True
        Me.RadioButton5.Location = New System.Drawing.Point(76, 25)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(34, 21)
        Me.RadioButton5.TabIndex = 1
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "1"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(15, 24)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(34, 21)
        Me.RadioButton4.TabIndex = 0
        Me.RadioButton4.Text = "0"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Check_Disc
        '
        Me.Check_Disc.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check_Disc.Location = New System.Drawing.Point(313, 332)
        Me.Check_Disc.Name = "Check_Disc"
        Me.Check_Disc.Size = New System.Drawing.Size(293, 26)
        Me.Check_Disc.TabIndex = 57
        Me.Check_Disc.Text = "खरेदी बिलामध्ये Discount Column?"
        Me.Check_Disc.UseVisualStyleBackColor = True
        '
        'Chk_Zfbs
        '
        Me.Chk_Zfbs.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Zfbs.Location = New System.Drawing.Point(620, 300)
        Me.Chk_Zfbs.Name = "Chk_Zfbs"
        Me.Chk_Zfbs.Size = New System.Drawing.Size(293, 26)
        Me.Chk_Zfbs.TabIndex = 56
        Me.Chk_Zfbs.Text = "विक्री बिलामध्ये Discount Column ?"
        Me.Chk_Zfbs.UseVisualStyleBackColor = True
        '
        'CheckShowBIS
        '
        Me.CheckShowBIS.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckShowBIS.Location = New System.Drawing.Point(313, 262)
        Me.CheckShowBIS.Name = "CheckShowBIS"
        Me.CheckShowBIS.Size = New System.Drawing.Size(210, 32)
        Me.CheckShowBIS.TabIndex = 55
        Me.CheckShowBIS.Text = "बिलामध्ये BIS ?"
        Me.CheckShowBIS.UseVisualStyleBackColor = True
        '
        'CheckEbzt
        '
        Me.CheckEbzt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEbzt.Location = New System.Drawing.Point(620, 265)
        Me.CheckEbzt.Name = "CheckEbzt"
        Me.CheckEbzt.Size = New System.Drawing.Size(293, 26)
        Me.CheckEbzt.TabIndex = 54
        Me.CheckEbzt.Text = "नवीन बिलात Items मराठी मध्ये ?"
        Me.CheckEbzt.UseVisualStyleBackColor = True
        '
        'CheckInstChargeOn
        '
        Me.CheckInstChargeOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckInstChargeOn.Location = New System.Drawing.Point(313, 300)
        Me.CheckInstChargeOn.Name = "CheckInstChargeOn"
        Me.CheckInstChargeOn.Size = New System.Drawing.Size(293, 26)
        Me.CheckInstChargeOn.TabIndex = 53
        Me.CheckInstChargeOn.Text = "विक्री बिलामध्ये Installation Charges ?"
        Me.CheckInstChargeOn.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Location = New System.Drawing.Point(290, 140)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(5, 327)
        Me.Panel4.TabIndex = 52
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Location = New System.Drawing.Point(-1, 134)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(908, 6)
        Me.Panel3.TabIndex = 51
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(44, 28)
        Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(92, 20)
        Me.Label30.TabIndex = 39
        Me.Label30.Text = "योजनेचे नांव :"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label30.Visible = False
        '
        'CheckHsn
        '
        Me.CheckHsn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckHsn.Location = New System.Drawing.Point(313, 224)
        Me.CheckHsn.Name = "CheckHsn"
        Me.CheckHsn.Size = New System.Drawing.Size(210, 32)
        Me.CheckHsn.TabIndex = 45
        Me.CheckHsn.Text = "बिलामध्ये HSN Code ?"
        Me.CheckHsn.UseVisualStyleBackColor = True
        '
        'CheckComposition
        '
        Me.CheckComposition.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckComposition.Location = New System.Drawing.Point(620, 226)
        Me.CheckComposition.Name = "CheckComposition"
        Me.CheckComposition.Size = New System.Drawing.Size(272, 32)
        Me.CheckComposition.TabIndex = 46
        Me.CheckComposition.Text = "GST Reg. Composition मध्ये ?"
        Me.CheckComposition.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(22, 69)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(114, 20)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Bank Name :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckPrinthead
        '
        Me.CheckPrinthead.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckPrinthead.Location = New System.Drawing.Point(313, 183)
        Me.CheckPrinthead.Name = "CheckPrinthead"
        Me.CheckPrinthead.Size = New System.Drawing.Size(188, 32)
        Me.CheckPrinthead.TabIndex = 43
        Me.CheckPrinthead.Text = "प्रिंट हेड (बिलावर) ?"
        Me.CheckPrinthead.UseVisualStyleBackColor = True
        '
        'txtBankname
        '
        Me.txtBankname.Location = New System.Drawing.Point(142, 72)
        Me.txtBankname.Margin = New System.Windows.Forms.Padding(2)
        Me.txtBankname.Name = "txtBankname"
        Me.txtBankname.Size = New System.Drawing.Size(269, 23)
        Me.txtBankname.TabIndex = 25
        '
        'txtYojna
        '
        Me.txtYojna.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYojna.Location = New System.Drawing.Point(140, 26)
        Me.txtYojna.Margin = New System.Windows.Forms.Padding(2)
        Me.txtYojna.Name = "txtYojna"
        Me.txtYojna.Size = New System.Drawing.Size(277, 23)
        Me.txtYojna.TabIndex = 40
        Me.txtYojna.Visible = False
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(23, 98)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(114, 20)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "A/c Name :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(149, 170)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(123, 76)
        Me.Label29.TabIndex = 38
        Me.Label29.Text = "Image Size should be less than " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "90 X 90 pixcel"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtAcname
        '
        Me.txtAcname.Location = New System.Drawing.Point(142, 100)
        Me.txtAcname.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAcname.Name = "txtAcname"
        Me.txtAcname.Size = New System.Drawing.Size(269, 23)
        Me.txtAcname.TabIndex = 27
        '
        'btn_browseLogo
        '
        Me.btn_browseLogo.BackColor = System.Drawing.SystemColors.Control
        Me.btn_browseLogo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_browseLogo.Location = New System.Drawing.Point(29, 248)
        Me.btn_browseLogo.Name = "btn_browseLogo"
        Me.btn_browseLogo.Size = New System.Drawing.Size(115, 27)
        Me.btn_browseLogo.TabIndex = 37
        Me.btn_browseLogo.Text = "Browse.."
        Me.btn_browseLogo.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(431, 69)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(170, 20)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "Account Number :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PicLogo
        '
        Me.PicLogo.BackColor = System.Drawing.Color.LightGray
        Me.PicLogo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicLogo.Location = New System.Drawing.Point(27, 170)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Size = New System.Drawing.Size(117, 76)
        Me.PicLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicLogo.TabIndex = 36
        Me.PicLogo.TabStop = False
        '
        'txtAcnum
        '
        Me.txtAcnum.Location = New System.Drawing.Point(608, 71)
        Me.txtAcnum.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAcnum.Name = "txtAcnum"
        Me.txtAcnum.Size = New System.Drawing.Size(185, 23)
        Me.txtAcnum.TabIndex = 29
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(22, 144)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(114, 20)
        Me.Label28.TabIndex = 35
        Me.Label28.Text = "Logo for Bill :"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(431, 95)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(170, 20)
        Me.Label15.TabIndex = 30
        Me.Label15.Text = "IFSC Code :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtIfsc
        '
        Me.txtIfsc.Location = New System.Drawing.Point(608, 97)
        Me.txtIfsc.Margin = New System.Windows.Forms.Padding(2)
        Me.txtIfsc.Name = "txtIfsc"
        Me.txtIfsc.Size = New System.Drawing.Size(185, 23)
        Me.txtIfsc.TabIndex = 31
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.DataGridView2)
        Me.TabPage1.Controls.Add(Me.Panel7)
        Me.TabPage1.Controls.Add(Me.Panel6)
        Me.TabPage1.Controls.Add(Me.Panel5)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(957, 445)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Registration"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(419, 25)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(156, 21)
        Me.Label16.TabIndex = 56
        Me.Label16.Text = "Payment History"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(411, 49)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.Size = New System.Drawing.Size(540, 333)
        Me.DataGridView2.TabIndex = 55
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Panel7.Controls.Add(Me.Button7)
        Me.Panel7.Controls.Add(Me.Button2)
        Me.Panel7.Controls.Add(Me.RadioButton2)
        Me.Panel7.Location = New System.Drawing.Point(17, 249)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(386, 63)
        Me.Panel7.TabIndex = 54
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.SteelBlue
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(253, 19)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(130, 33)
        Me.Button7.TabIndex = 50
        Me.Button7.Text = "Register Payment"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.SteelBlue
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(199, 20)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(50, 33)
        Me.Button2.TabIndex = 49
        Me.Button2.Text = "Go to Payment Screen"
        Me.Button2.UseVisualStyleBackColor = False
        Me.Button2.Visible = False
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(17, 19)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(174, 29)
        Me.RadioButton2.TabIndex = 47
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Per File Recharge"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.DarkKhaki
        Me.Panel6.Controls.Add(Me.Button6)
        Me.Panel6.Controls.Add(Me.cmb_reg_no)
        Me.Panel6.Controls.Add(Me.Button3)
        Me.Panel6.Controls.Add(Me.RadioButton3)
        Me.Panel6.Location = New System.Drawing.Point(17, 155)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(386, 88)
        Me.Panel6.TabIndex = 53
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.SteelBlue
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(253, 48)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(130, 33)
        Me.Button6.TabIndex = 55
        Me.Button6.Text = "Register Payment"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'cmb_reg_no
        '
        Me.cmb_reg_no.FormattingEnabled = True
        Me.cmb_reg_no.Location = New System.Drawing.Point(17, 48)
        Me.cmb_reg_no.Name = "cmb_reg_no"
        Me.cmb_reg_no.Size = New System.Drawing.Size(173, 25)
        Me.cmb_reg_no.TabIndex = 54
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.SteelBlue
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(199, 48)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(50, 33)
        Me.Button3.TabIndex = 51
        Me.Button3.Text = "Go to Payment Screen"
        Me.Button3.UseVisualStyleBackColor = False
        Me.Button3.Visible = False
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(16, 11)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(174, 29)
        Me.RadioButton3.TabIndex = 50
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "AMC Renewal"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.PeachPuff
        Me.Panel5.Controls.Add(Me.Button5)
        Me.Panel5.Controls.Add(Me.Button1)
        Me.Panel5.Controls.Add(Me.CheckBox2)
        Me.Panel5.Controls.Add(Me.CheckBox1)
        Me.Panel5.Controls.Add(Me.RadioButton1)
        Me.Panel5.Location = New System.Drawing.Point(19, 49)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(386, 98)
        Me.Panel5.TabIndex = 52
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.SteelBlue
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(253, 61)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(130, 33)
        Me.Button5.TabIndex = 49
        Me.Button5.Text = "Register Payment"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.SteelBlue
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(199, 63)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(48, 33)
        Me.Button1.TabIndex = 48
        Me.Button1.Text = "Go to Payment Screen"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(55, 68)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(134, 20)
        Me.CheckBox2.TabIndex = 46
        Me.CheckBox2.Text = "पोकरा Files"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(55, 42)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(134, 20)
        Me.CheckBox1.TabIndex = 45
        Me.CheckBox1.Text = "महा DBT Files"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(15, 7)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(203, 29)
        Me.RadioButton1.TabIndex = 44
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "One Time Registration"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Chkr_inline
        '
        Me.Chkr_inline.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chkr_inline.Location = New System.Drawing.Point(620, 332)
        Me.Chkr_inline.Name = "Chkr_inline"
        Me.Chkr_inline.Size = New System.Drawing.Size(293, 26)
        Me.Chkr_inline.TabIndex = 66
        Me.Chkr_inline.Text = "किरकोळ विक्री बिलामध्ये ""CML No."" Column ?"
        Me.Chkr_inline.UseVisualStyleBackColor = True
        '
        'frm_Registration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1005, 598)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_Registration"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "माझे डीलर्स"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PicSign, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PicLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btn_SaveOwner As System.Windows.Forms.Button
    Friend WithEvents tbDealercode As System.Windows.Forms.TextBox
    Friend WithEvents tbUsername As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbUseradd As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtDist As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtJuris As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtUpvibhagiya As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtDAdd As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtDealer As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btn_SaveDealer As System.Windows.Forms.Button
    Friend WithEvents txtMobile As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btn_AddNewDealer As System.Windows.Forms.Button
    Friend WithEvents btn_CloseDealer As System.Windows.Forms.Button
    Friend WithEvents tbUsermob As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents tbPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents btn_EditUser As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents btn_ShowDealerDetails As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtGst As System.Windows.Forms.TextBox
    Friend WithEvents CheckHsn As System.Windows.Forms.CheckBox
    Friend WithEvents CheckComposition As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CheckPrinthead As System.Windows.Forms.CheckBox
    Friend WithEvents txtBankname As System.Windows.Forms.TextBox
    Friend WithEvents txtYojna As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtAcname As System.Windows.Forms.TextBox
    Friend WithEvents btn_browseLogo As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PicLogo As System.Windows.Forms.PictureBox
    Friend WithEvents txtAcnum As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtIfsc As System.Windows.Forms.TextBox
    Friend WithEvents txtProp As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Btn_DealerCd As System.Windows.Forms.Button
    Friend WithEvents lblHelpNo As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmb_reg_no As ComboBox
    Friend WithEvents btn_DeleteDealer As Button
    Friend WithEvents CheckInstChargeOn As CheckBox
    Friend WithEvents CheckEbzt As CheckBox
    Friend WithEvents CheckShowBIS As CheckBox
    Friend WithEvents Chk_Zfbs As CheckBox
    Friend WithEvents Button7 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Check_Disc As CheckBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents RadioButton7 As RadioButton
    Friend WithEvents RadioButton6 As RadioButton
    Friend WithEvents RadioButton5 As RadioButton
    Friend WithEvents RadioButton4 As RadioButton
    Friend WithEvents RadioButton8 As RadioButton
    Friend WithEvents Panel8 As Panel
    Friend WithEvents btn_browseSign As Button
    Friend WithEvents PicSign As PictureBox
    Friend WithEvents Label18 As Label
    Friend WithEvents Btn_clearSign As Button
    Friend WithEvents Btn_clearLogo As Button
    Friend WithEvents Chkr_inline As CheckBox
End Class
