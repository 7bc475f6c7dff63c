Partial Class frm_graph
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_graph))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PicScaleY = New System.Windows.Forms.PictureBox()
        Me.PicScaleX = New System.Windows.Forms.PictureBox()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.VScrollBar1 = New System.Windows.Forms.VScrollBar()
        Me.Pic1 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.btn_akshansh = New System.Windows.Forms.Button()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.txt_rekhansh = New System.Windows.Forms.TextBox()
        Me.btn_rekhansh = New System.Windows.Forms.Button()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.txt_akshansh = New System.Windows.Forms.TextBox()
        Me.btn_textType = New System.Windows.Forms.Button()
        Me.txtType = New System.Windows.Forms.TextBox()
        Me.Btn_Dam = New System.Windows.Forms.Button()
        Me.Btn_Borewell = New System.Windows.Forms.Button()
        Me.Btn_Well = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Btn_LineV = New System.Windows.Forms.Button()
        Me.Btn_LineH = New System.Windows.Forms.Button()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Btn_LatDown = New System.Windows.Forms.Button()
        Me.Btn_LatRight = New System.Windows.Forms.Button()
        Me.Btn_LatUp = New System.Windows.Forms.Button()
        Me.Btn_LatLeft = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Btn_MainH = New System.Windows.Forms.Button()
        Me.Btn_MainV = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Btn_SubmainV = New System.Windows.Forms.Button()
        Me.Btn_SubmainH = New System.Windows.Forms.Button()
        Me.Btn_Flush = New System.Windows.Forms.Button()
        Me.Btn_Disk = New System.Windows.Forms.Button()
        Me.Btn_Sand = New System.Windows.Forms.Button()
        Me.Btn_Ventury = New System.Windows.Forms.Button()
        Me.Btn_Screen = New System.Windows.Forms.Button()
        Me.Btn_Cock = New System.Windows.Forms.Button()
        Me.Btn_Fert = New System.Windows.Forms.Button()
        Me.Btn_Bypass = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Btn_Bend4 = New System.Windows.Forms.Button()
        Me.Btn_Bend3 = New System.Windows.Forms.Button()
        Me.Btn_Bend2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Btn_Bend1 = New System.Windows.Forms.Button()
        Me.Btn_ServiceS = New System.Windows.Forms.Button()
        Me.Btn_RainP = New System.Windows.Forms.Button()
        Me.Btn_EndC = New System.Windows.Forms.Button()
        Me.Btn_PumpC = New System.Windows.Forms.Button()
        Me.Btn_Sprinkler = New System.Windows.Forms.Button()
        Me.btn_ReadyGraph = New System.Windows.Forms.Button()
        Me.btn_ClearPlot = New System.Windows.Forms.Button()
        Me.PicDam = New System.Windows.Forms.PictureBox()
        Me.PicBorewell = New System.Windows.Forms.PictureBox()
        Me.PicWell = New System.Windows.Forms.PictureBox()
        Me.PicVentury = New System.Windows.Forms.PictureBox()
        Me.PicBypass = New System.Windows.Forms.PictureBox()
        Me.PicSand = New System.Windows.Forms.PictureBox()
        Me.PicScreen = New System.Windows.Forms.PictureBox()
        Me.PicFlush = New System.Windows.Forms.PictureBox()
        Me.PicFert = New System.Windows.Forms.PictureBox()
        Me.PicCock = New System.Windows.Forms.PictureBox()
        Me.PicDisk = New System.Windows.Forms.PictureBox()
        Me.PicEndC = New System.Windows.Forms.PictureBox()
        Me.PicSprinkler = New System.Windows.Forms.PictureBox()
        Me.PicPumpC = New System.Windows.Forms.PictureBox()
        Me.PicRainP = New System.Windows.Forms.PictureBox()
        Me.PicServiceS = New System.Windows.Forms.PictureBox()
        Me.PicBend3 = New System.Windows.Forms.PictureBox()
        Me.PicBend1 = New System.Windows.Forms.PictureBox()
        Me.PicBend2 = New System.Windows.Forms.PictureBox()
        Me.PicBend4 = New System.Windows.Forms.PictureBox()
        Me.PicMainH = New System.Windows.Forms.PictureBox()
        Me.PicSubmainH = New System.Windows.Forms.PictureBox()
        Me.PicSubmainV = New System.Windows.Forms.PictureBox()
        Me.PicMainV = New System.Windows.Forms.PictureBox()
        Me.PicAnchor = New System.Windows.Forms.PictureBox()
        Me.PanelSelected = New System.Windows.Forms.Panel()
        Me.btnCopy = New System.Windows.Forms.Button()
        Me.GBHW = New System.Windows.Forms.GroupBox()
        Me.lblWidth = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblHeight = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblLen = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Btn_Delete = New System.Windows.Forms.Button()
        Me.lblSelected = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblSelectedLine = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.txt_AllCrops = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.txt_AllGatNo = New System.Windows.Forms.TextBox()
        Me.btnPrint2 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtScale = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.btn_Dishabadal = New System.Windows.Forms.Button()
        Me.SplitSouth1 = New System.Windows.Forms.CheckBox()
        Me.SplitEast1 = New System.Windows.Forms.CheckBox()
        Me.SplitWest1 = New System.Windows.Forms.CheckBox()
        Me.SplitNorth1 = New System.Windows.Forms.CheckBox()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Rad_LatDirectionHori1 = New System.Windows.Forms.RadioButton()
        Me.Rad_LatDirectionVert1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.txt_GatNo1 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtAcre1 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtHector1 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtDist2Crops1 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtDist2lines1 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Num_Dripper1 = New System.Windows.Forms.NumericUpDown()
        Me.cmb_Online1 = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cmb_Pik1 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Btn_Show4Sides1 = New System.Windows.Forms.Button()
        Me.TBWestLen1 = New System.Windows.Forms.TextBox()
        Me.TBSouthLen1 = New System.Windows.Forms.TextBox()
        Me.TBEastLen1 = New System.Windows.Forms.TextBox()
        Me.TBNorthLen1 = New System.Windows.Forms.TextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtTotCrops1 = New System.Windows.Forms.TextBox()
        Me.txtTotLines1 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtCropinLine1 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.btn_Dishabadal2 = New System.Windows.Forms.Button()
        Me.SplitSouth2 = New System.Windows.Forms.CheckBox()
        Me.SplitEast2 = New System.Windows.Forms.CheckBox()
        Me.SplitWest2 = New System.Windows.Forms.CheckBox()
        Me.SplitNorth2 = New System.Windows.Forms.CheckBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Rad_LatDirectionHori2 = New System.Windows.Forms.RadioButton()
        Me.Rad_LatDirectionVert2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.txt_GatNo2 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtAcre2 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtHector2 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtDist2Crops2 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtDist2lines2 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Num_Dripper2 = New System.Windows.Forms.NumericUpDown()
        Me.cmb_Online2 = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.cmb_Pik2 = New System.Windows.Forms.ComboBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Btn_Show4Sides2 = New System.Windows.Forms.Button()
        Me.TBWestLen2 = New System.Windows.Forms.TextBox()
        Me.TBSouthLen2 = New System.Windows.Forms.TextBox()
        Me.TBEastLen2 = New System.Windows.Forms.TextBox()
        Me.TBNorthLen2 = New System.Windows.Forms.TextBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtTotCrops2 = New System.Windows.Forms.TextBox()
        Me.txtTotLines2 = New System.Windows.Forms.TextBox()
        Me.txtCropinLine2 = New System.Windows.Forms.TextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.btn_Dishabadal3 = New System.Windows.Forms.Button()
        Me.SplitSouth3 = New System.Windows.Forms.CheckBox()
        Me.SplitEast3 = New System.Windows.Forms.CheckBox()
        Me.SplitWest3 = New System.Windows.Forms.CheckBox()
        Me.SplitNorth3 = New System.Windows.Forms.CheckBox()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Rad_LatDirectionHori3 = New System.Windows.Forms.RadioButton()
        Me.Rad_LatDirectionVert3 = New System.Windows.Forms.RadioButton()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.txt_GatNo3 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtAcre3 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtHector3 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txtDist2Crops3 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txtDist2lines3 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Num_Dripper3 = New System.Windows.Forms.NumericUpDown()
        Me.cmb_Online3 = New System.Windows.Forms.ComboBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.cmb_Pik3 = New System.Windows.Forms.ComboBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Btn_Show4Sides3 = New System.Windows.Forms.Button()
        Me.TBWestLen3 = New System.Windows.Forms.TextBox()
        Me.TBSouthLen3 = New System.Windows.Forms.TextBox()
        Me.TBEastLen3 = New System.Windows.Forms.TextBox()
        Me.TBNorthLen3 = New System.Windows.Forms.TextBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtTotCrops3 = New System.Windows.Forms.TextBox()
        Me.txtTotLines3 = New System.Windows.Forms.TextBox()
        Me.txtCropinLine3 = New System.Windows.Forms.TextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.btn_Dishabadal4 = New System.Windows.Forms.Button()
        Me.SplitSouth4 = New System.Windows.Forms.CheckBox()
        Me.SplitEast4 = New System.Windows.Forms.CheckBox()
        Me.SplitWest4 = New System.Windows.Forms.CheckBox()
        Me.SplitNorth4 = New System.Windows.Forms.CheckBox()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.Rad_LatDirectionHori4 = New System.Windows.Forms.RadioButton()
        Me.Rad_LatDirectionVert4 = New System.Windows.Forms.RadioButton()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.txt_GatNo4 = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.txtAcre4 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.txtHector4 = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.txtDist2Crops4 = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.txtDist2lines4 = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Num_Dripper4 = New System.Windows.Forms.NumericUpDown()
        Me.cmb_Online4 = New System.Windows.Forms.ComboBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.cmb_Pik4 = New System.Windows.Forms.ComboBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Btn_Show4Sides4 = New System.Windows.Forms.Button()
        Me.TBWestLen4 = New System.Windows.Forms.TextBox()
        Me.TBSouthLen4 = New System.Windows.Forms.TextBox()
        Me.TBEastLen4 = New System.Windows.Forms.TextBox()
        Me.TBNorthLen4 = New System.Windows.Forms.TextBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.txtTotCrops4 = New System.Windows.Forms.TextBox()
        Me.txtTotLines4 = New System.Windows.Forms.TextBox()
        Me.txtCropinLine4 = New System.Windows.Forms.TextBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.btn_Dishabadal5 = New System.Windows.Forms.Button()
        Me.SplitSouth5 = New System.Windows.Forms.CheckBox()
        Me.SplitEast5 = New System.Windows.Forms.CheckBox()
        Me.SplitWest5 = New System.Windows.Forms.CheckBox()
        Me.SplitNorth5 = New System.Windows.Forms.CheckBox()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.txt_GatNo5 = New System.Windows.Forms.TextBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.txtAcre5 = New System.Windows.Forms.TextBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.txtHector5 = New System.Windows.Forms.TextBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Btn_Show4Sides5 = New System.Windows.Forms.Button()
        Me.TBWestLen5 = New System.Windows.Forms.TextBox()
        Me.TBSouthLen5 = New System.Windows.Forms.TextBox()
        Me.TBEastLen5 = New System.Windows.Forms.TextBox()
        Me.TBNorthLen5 = New System.Windows.Forms.TextBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.Rad_LatDirectionHori5 = New System.Windows.Forms.RadioButton()
        Me.Rad_LatDirectionVert5 = New System.Windows.Forms.RadioButton()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.txtDist2Crops5 = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.txtDist2lines5 = New System.Windows.Forms.TextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Num_Dripper5 = New System.Windows.Forms.NumericUpDown()
        Me.cmb_Online5 = New System.Windows.Forms.ComboBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.cmb_Pik5 = New System.Windows.Forms.ComboBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.txtTotCrops5 = New System.Windows.Forms.TextBox()
        Me.txtTotLines5 = New System.Windows.Forms.TextBox()
        Me.txtCropinLine5 = New System.Windows.Forms.TextBox()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.btn_Dishabadal6 = New System.Windows.Forms.Button()
        Me.SplitSouth6 = New System.Windows.Forms.CheckBox()
        Me.SplitEast6 = New System.Windows.Forms.CheckBox()
        Me.SplitWest6 = New System.Windows.Forms.CheckBox()
        Me.SplitNorth6 = New System.Windows.Forms.CheckBox()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.txt_GatNo6 = New System.Windows.Forms.TextBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.txtAcre6 = New System.Windows.Forms.TextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.txtHector6 = New System.Windows.Forms.TextBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Btn_Show4Sides6 = New System.Windows.Forms.Button()
        Me.TBWestLen6 = New System.Windows.Forms.TextBox()
        Me.TBSouthLen6 = New System.Windows.Forms.TextBox()
        Me.TBEastLen6 = New System.Windows.Forms.TextBox()
        Me.TBNorthLen6 = New System.Windows.Forms.TextBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.Rad_LatDirectionHori6 = New System.Windows.Forms.RadioButton()
        Me.Rad_LatDirectionVert6 = New System.Windows.Forms.RadioButton()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.txtDist2Crops6 = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.txtDist2lines6 = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Num_Dripper6 = New System.Windows.Forms.NumericUpDown()
        Me.cmb_Online6 = New System.Windows.Forms.ComboBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.cmb_Pik6 = New System.Windows.Forms.ComboBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.txtTotCrops6 = New System.Windows.Forms.TextBox()
        Me.txtTotLines6 = New System.Windows.Forms.TextBox()
        Me.txtCropinLine6 = New System.Windows.Forms.TextBox()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.btnPrint1 = New System.Windows.Forms.Button()
        Me.Btn_fixPlot = New System.Windows.Forms.Button()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PicSplitAnchor = New System.Windows.Forms.PictureBox()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicScaleY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicScaleX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PicDam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBorewell, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicWell, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicVentury, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBypass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicScreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlush, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFert, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDisk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEndC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSprinkler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPumpC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicRainP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicServiceS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBend3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBend1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBend2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBend4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMainH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSubmainH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSubmainV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMainV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAnchor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSelected.SuspendLayout()
        Me.GBHW.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Num_Dripper1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.Num_Dripper2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        CType(Me.Num_Dripper3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        CType(Me.Num_Dripper4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox20.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        CType(Me.Num_Dripper5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox24.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        CType(Me.Num_Dripper6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox27.SuspendLayout()
        Me.Panel21.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSplitAnchor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.PicScaleY)
        Me.Panel1.Controls.Add(Me.PicScaleX)
        Me.Panel1.Controls.Add(Me.HScrollBar1)
        Me.Panel1.Controls.Add(Me.VScrollBar1)
        Me.Panel1.Controls.Add(Me.Pic1)
        Me.Panel1.Location = New System.Drawing.Point(10, -5)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(704, 572)
        Me.Panel1.TabIndex = 6
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox2.Location = New System.Drawing.Point(680, 508)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(60, 67)
        Me.PictureBox2.TabIndex = 10
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox1.Location = New System.Drawing.Point(0, 508)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(51, 67)
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'PicScaleY
        '
        Me.PicScaleY.BackColor = System.Drawing.SystemColors.Control
        Me.PicScaleY.Location = New System.Drawing.Point(0, -173)
        Me.PicScaleY.Margin = New System.Windows.Forms.Padding(2)
        Me.PicScaleY.Name = "PicScaleY"
        Me.PicScaleY.Size = New System.Drawing.Size(51, 680)
        Me.PicScaleY.TabIndex = 8
        Me.PicScaleY.TabStop = False
        '
        'PicScaleX
        '
        Me.PicScaleX.BackColor = System.Drawing.SystemColors.Control
        Me.PicScaleX.Location = New System.Drawing.Point(51, 508)
        Me.PicScaleX.Margin = New System.Windows.Forms.Padding(2)
        Me.PicScaleX.Name = "PicScaleX"
        Me.PicScaleX.Size = New System.Drawing.Size(844, 31)
        Me.PicScaleX.TabIndex = 7
        Me.PicScaleX.TabStop = False
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Location = New System.Drawing.Point(51, 539)
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(627, 30)
        Me.HScrollBar1.TabIndex = 6
        '
        'VScrollBar1
        '
        Me.VScrollBar1.Location = New System.Drawing.Point(680, 22)
        Me.VScrollBar1.Maximum = 150
        Me.VScrollBar1.Name = "VScrollBar1"
        Me.VScrollBar1.Size = New System.Drawing.Size(24, 486)
        Me.VScrollBar1.TabIndex = 4
        Me.VScrollBar1.Value = 150
        '
        'Pic1
        '
        Me.Pic1.BackColor = System.Drawing.Color.White
        Me.Pic1.Location = New System.Drawing.Point(56, -173)
        Me.Pic1.Margin = New System.Windows.Forms.Padding(2)
        Me.Pic1.Name = "Pic1"
        Me.Pic1.Size = New System.Drawing.Size(844, 680)
        Me.Pic1.TabIndex = 3
        Me.Pic1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel2.BackColor = System.Drawing.Color.Gray
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.GroupBox9)
        Me.Panel2.Controls.Add(Me.Btn_Dam)
        Me.Panel2.Controls.Add(Me.Btn_Borewell)
        Me.Panel2.Controls.Add(Me.Btn_Well)
        Me.Panel2.Controls.Add(Me.TabControl1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(1088, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(196, 749)
        Me.Panel2.TabIndex = 7
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.PaleTurquoise
        Me.GroupBox9.Controls.Add(Me.btn_akshansh)
        Me.GroupBox9.Controls.Add(Me.Label86)
        Me.GroupBox9.Controls.Add(Me.txt_rekhansh)
        Me.GroupBox9.Controls.Add(Me.btn_rekhansh)
        Me.GroupBox9.Controls.Add(Me.Label85)
        Me.GroupBox9.Controls.Add(Me.txt_akshansh)
        Me.GroupBox9.Controls.Add(Me.btn_textType)
        Me.GroupBox9.Controls.Add(Me.txtType)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(2, 437)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox9.Size = New System.Drawing.Size(192, 105)
        Me.GroupBox9.TabIndex = 27
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "ग्राफ वरील शब्द"
        '
        'btn_akshansh
        '
        Me.btn_akshansh.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.btn_akshansh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_akshansh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_akshansh.Image = CType(resources.GetObject("btn_akshansh.Image"), System.Drawing.Image)
        Me.btn_akshansh.Location = New System.Drawing.Point(161, 46)
        Me.btn_akshansh.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_akshansh.Name = "btn_akshansh"
        Me.btn_akshansh.Size = New System.Drawing.Size(32, 27)
        Me.btn_akshansh.TabIndex = 30
        Me.btn_akshansh.UseVisualStyleBackColor = False
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(4, 79)
        Me.Label86.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(45, 15)
        Me.Label86.TabIndex = 29
        Me.Label86.Text = "रेखांश :"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_rekhansh
        '
        Me.txt_rekhansh.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_rekhansh.Location = New System.Drawing.Point(53, 75)
        Me.txt_rekhansh.Margin = New System.Windows.Forms.Padding(2)
        Me.txt_rekhansh.Name = "txt_rekhansh"
        Me.txt_rekhansh.Size = New System.Drawing.Size(106, 23)
        Me.txt_rekhansh.TabIndex = 28
        '
        'btn_rekhansh
        '
        Me.btn_rekhansh.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.btn_rekhansh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_rekhansh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_rekhansh.Image = CType(resources.GetObject("btn_rekhansh.Image"), System.Drawing.Image)
        Me.btn_rekhansh.Location = New System.Drawing.Point(158, 71)
        Me.btn_rekhansh.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_rekhansh.Name = "btn_rekhansh"
        Me.btn_rekhansh.Size = New System.Drawing.Size(32, 27)
        Me.btn_rekhansh.TabIndex = 27
        Me.btn_rekhansh.UseVisualStyleBackColor = False
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(4, 52)
        Me.Label85.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(45, 15)
        Me.Label85.TabIndex = 26
        Me.Label85.Text = "अक्षांश :"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_akshansh
        '
        Me.txt_akshansh.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_akshansh.Location = New System.Drawing.Point(53, 48)
        Me.txt_akshansh.Margin = New System.Windows.Forms.Padding(2)
        Me.txt_akshansh.Name = "txt_akshansh"
        Me.txt_akshansh.Size = New System.Drawing.Size(106, 23)
        Me.txt_akshansh.TabIndex = 2
        '
        'btn_textType
        '
        Me.btn_textType.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.btn_textType.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_textType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_textType.Image = CType(resources.GetObject("btn_textType.Image"), System.Drawing.Image)
        Me.btn_textType.Location = New System.Drawing.Point(158, 4)
        Me.btn_textType.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_textType.Name = "btn_textType"
        Me.btn_textType.Size = New System.Drawing.Size(32, 39)
        Me.btn_textType.TabIndex = 1
        Me.btn_textType.UseVisualStyleBackColor = False
        '
        'txtType
        '
        Me.txtType.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtType.Location = New System.Drawing.Point(5, 17)
        Me.txtType.Margin = New System.Windows.Forms.Padding(2)
        Me.txtType.Name = "txtType"
        Me.txtType.Size = New System.Drawing.Size(152, 23)
        Me.txtType.TabIndex = 0
        '
        'Btn_Dam
        '
        Me.Btn_Dam.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_Dam.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Dam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Dam.Image = CType(resources.GetObject("Btn_Dam.Image"), System.Drawing.Image)
        Me.Btn_Dam.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Dam.Location = New System.Drawing.Point(110, 3)
        Me.Btn_Dam.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_Dam.Name = "Btn_Dam"
        Me.Btn_Dam.Size = New System.Drawing.Size(93, 53)
        Me.Btn_Dam.TabIndex = 26
        Me.Btn_Dam.Text = "पाटबंधारे/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "तळे/ इतर"
        Me.Btn_Dam.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Dam.UseVisualStyleBackColor = False
        '
        'Btn_Borewell
        '
        Me.Btn_Borewell.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_Borewell.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Borewell.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Borewell.Image = CType(resources.GetObject("Btn_Borewell.Image"), System.Drawing.Image)
        Me.Btn_Borewell.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Borewell.Location = New System.Drawing.Point(6, 30)
        Me.Btn_Borewell.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_Borewell.Name = "Btn_Borewell"
        Me.Btn_Borewell.Size = New System.Drawing.Size(102, 26)
        Me.Btn_Borewell.TabIndex = 25
        Me.Btn_Borewell.Text = "बोअरवेल "
        Me.Btn_Borewell.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Borewell.UseVisualStyleBackColor = False
        '
        'Btn_Well
        '
        Me.Btn_Well.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_Well.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Well.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Well.Image = CType(resources.GetObject("Btn_Well.Image"), System.Drawing.Image)
        Me.Btn_Well.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Well.Location = New System.Drawing.Point(6, 3)
        Me.Btn_Well.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_Well.Name = "Btn_Well"
        Me.Btn_Well.Size = New System.Drawing.Size(102, 23)
        Me.Btn_Well.TabIndex = 24
        Me.Btn_Well.Text = "विहीर "
        Me.Btn_Well.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Well.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(-2, 60)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(193, 371)
        Me.TabControl1.TabIndex = 14
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Btn_Flush)
        Me.TabPage1.Controls.Add(Me.Btn_Disk)
        Me.TabPage1.Controls.Add(Me.Btn_Sand)
        Me.TabPage1.Controls.Add(Me.Btn_Ventury)
        Me.TabPage1.Controls.Add(Me.Btn_Screen)
        Me.TabPage1.Controls.Add(Me.Btn_Cock)
        Me.TabPage1.Controls.Add(Me.Btn_Fert)
        Me.TabPage1.Controls.Add(Me.Btn_Bypass)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Size = New System.Drawing.Size(185, 340)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "ठिबक "
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Turquoise
        Me.GroupBox3.Controls.Add(Me.Btn_LineV)
        Me.GroupBox3.Controls.Add(Me.Btn_LineH)
        Me.GroupBox3.Controls.Add(Me.Panel20)
        Me.GroupBox3.Controls.Add(Me.Label78)
        Me.GroupBox3.Controls.Add(Me.Btn_LatDown)
        Me.GroupBox3.Controls.Add(Me.Btn_LatRight)
        Me.GroupBox3.Controls.Add(Me.Btn_LatUp)
        Me.GroupBox3.Controls.Add(Me.Btn_LatLeft)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(4, 275)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Size = New System.Drawing.Size(181, 62)
        Me.GroupBox3.TabIndex = 27
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "लॅटरल"
        '
        'Btn_LineV
        '
        Me.Btn_LineV.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_LineV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_LineV.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_LineV.Image = CType(resources.GetObject("Btn_LineV.Image"), System.Drawing.Image)
        Me.Btn_LineV.Location = New System.Drawing.Point(153, 17)
        Me.Btn_LineV.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_LineV.Name = "Btn_LineV"
        Me.Btn_LineV.Size = New System.Drawing.Size(24, 44)
        Me.Btn_LineV.TabIndex = 25
        Me.Btn_LineV.UseVisualStyleBackColor = False
        '
        'Btn_LineH
        '
        Me.Btn_LineH.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_LineH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_LineH.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_LineH.Image = CType(resources.GetObject("Btn_LineH.Image"), System.Drawing.Image)
        Me.Btn_LineH.Location = New System.Drawing.Point(111, 27)
        Me.Btn_LineH.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_LineH.Name = "Btn_LineH"
        Me.Btn_LineH.Size = New System.Drawing.Size(39, 24)
        Me.Btn_LineH.TabIndex = 24
        Me.Btn_LineH.UseVisualStyleBackColor = False
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel20.Location = New System.Drawing.Point(101, 7)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(5, 63)
        Me.Panel20.TabIndex = 23
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(126, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(25, 18)
        Me.Label78.TabIndex = 22
        Me.Label78.Text = "रेषा"
        '
        'Btn_LatDown
        '
        Me.Btn_LatDown.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_LatDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_LatDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_LatDown.Image = CType(resources.GetObject("Btn_LatDown.Image"), System.Drawing.Image)
        Me.Btn_LatDown.Location = New System.Drawing.Point(74, 17)
        Me.Btn_LatDown.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_LatDown.Name = "Btn_LatDown"
        Me.Btn_LatDown.Size = New System.Drawing.Size(24, 44)
        Me.Btn_LatDown.TabIndex = 21
        Me.Btn_LatDown.UseVisualStyleBackColor = False
        '
        'Btn_LatRight
        '
        Me.Btn_LatRight.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_LatRight.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_LatRight.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_LatRight.Image = CType(resources.GetObject("Btn_LatRight.Image"), System.Drawing.Image)
        Me.Btn_LatRight.Location = New System.Drawing.Point(4, 40)
        Me.Btn_LatRight.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_LatRight.Name = "Btn_LatRight"
        Me.Btn_LatRight.Size = New System.Drawing.Size(44, 21)
        Me.Btn_LatRight.TabIndex = 20
        Me.Btn_LatRight.UseVisualStyleBackColor = False
        '
        'Btn_LatUp
        '
        Me.Btn_LatUp.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_LatUp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_LatUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_LatUp.Image = CType(resources.GetObject("Btn_LatUp.Image"), System.Drawing.Image)
        Me.Btn_LatUp.Location = New System.Drawing.Point(49, 17)
        Me.Btn_LatUp.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_LatUp.Name = "Btn_LatUp"
        Me.Btn_LatUp.Size = New System.Drawing.Size(24, 44)
        Me.Btn_LatUp.TabIndex = 19
        Me.Btn_LatUp.UseVisualStyleBackColor = False
        '
        'Btn_LatLeft
        '
        Me.Btn_LatLeft.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_LatLeft.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_LatLeft.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_LatLeft.Image = CType(resources.GetObject("Btn_LatLeft.Image"), System.Drawing.Image)
        Me.Btn_LatLeft.Location = New System.Drawing.Point(4, 17)
        Me.Btn_LatLeft.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_LatLeft.Name = "Btn_LatLeft"
        Me.Btn_LatLeft.Size = New System.Drawing.Size(44, 21)
        Me.Btn_LatLeft.TabIndex = 18
        Me.Btn_LatLeft.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Turquoise
        Me.GroupBox2.Controls.Add(Me.Btn_MainH)
        Me.GroupBox2.Controls.Add(Me.Btn_MainV)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(96, 8)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(88, 51)
        Me.GroupBox2.TabIndex = 25
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "मेन लाईन "
        '
        'Btn_MainH
        '
        Me.Btn_MainH.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_MainH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_MainH.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MainH.Image = CType(resources.GetObject("Btn_MainH.Image"), System.Drawing.Image)
        Me.Btn_MainH.Location = New System.Drawing.Point(4, 21)
        Me.Btn_MainH.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_MainH.Name = "Btn_MainH"
        Me.Btn_MainH.Size = New System.Drawing.Size(51, 24)
        Me.Btn_MainH.TabIndex = 22
        Me.Btn_MainH.UseVisualStyleBackColor = False
        '
        'Btn_MainV
        '
        Me.Btn_MainV.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_MainV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_MainV.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MainV.Image = CType(resources.GetObject("Btn_MainV.Image"), System.Drawing.Image)
        Me.Btn_MainV.Location = New System.Drawing.Point(63, 8)
        Me.Btn_MainV.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_MainV.Name = "Btn_MainV"
        Me.Btn_MainV.Size = New System.Drawing.Size(23, 36)
        Me.Btn_MainV.TabIndex = 21
        Me.Btn_MainV.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Turquoise
        Me.GroupBox1.Controls.Add(Me.Btn_SubmainV)
        Me.GroupBox1.Controls.Add(Me.Btn_SubmainH)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(4, 8)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(90, 51)
        Me.GroupBox1.TabIndex = 24
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "सबमेन लाईन "
        '
        'Btn_SubmainV
        '
        Me.Btn_SubmainV.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_SubmainV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_SubmainV.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_SubmainV.Image = CType(resources.GetObject("Btn_SubmainV.Image"), System.Drawing.Image)
        Me.Btn_SubmainV.Location = New System.Drawing.Point(62, 12)
        Me.Btn_SubmainV.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_SubmainV.Name = "Btn_SubmainV"
        Me.Btn_SubmainV.Size = New System.Drawing.Size(24, 33)
        Me.Btn_SubmainV.TabIndex = 19
        Me.Btn_SubmainV.UseVisualStyleBackColor = False
        '
        'Btn_SubmainH
        '
        Me.Btn_SubmainH.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_SubmainH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_SubmainH.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_SubmainH.Image = CType(resources.GetObject("Btn_SubmainH.Image"), System.Drawing.Image)
        Me.Btn_SubmainH.Location = New System.Drawing.Point(4, 21)
        Me.Btn_SubmainH.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_SubmainH.Name = "Btn_SubmainH"
        Me.Btn_SubmainH.Size = New System.Drawing.Size(51, 24)
        Me.Btn_SubmainH.TabIndex = 18
        Me.Btn_SubmainH.UseVisualStyleBackColor = False
        '
        'Btn_Flush
        '
        Me.Btn_Flush.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_Flush.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Flush.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Flush.Image = CType(resources.GetObject("Btn_Flush.Image"), System.Drawing.Image)
        Me.Btn_Flush.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Flush.Location = New System.Drawing.Point(4, 186)
        Me.Btn_Flush.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_Flush.Name = "Btn_Flush"
        Me.Btn_Flush.Size = New System.Drawing.Size(86, 41)
        Me.Btn_Flush.TabIndex = 23
        Me.Btn_Flush.Text = "फ्लश" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "व्हॉल्व"
        Me.Btn_Flush.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Flush.UseVisualStyleBackColor = False
        '
        'Btn_Disk
        '
        Me.Btn_Disk.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_Disk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Disk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Disk.Image = CType(resources.GetObject("Btn_Disk.Image"), System.Drawing.Image)
        Me.Btn_Disk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Disk.Location = New System.Drawing.Point(100, 230)
        Me.Btn_Disk.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_Disk.Name = "Btn_Disk"
        Me.Btn_Disk.Size = New System.Drawing.Size(86, 41)
        Me.Btn_Disk.TabIndex = 22
        Me.Btn_Disk.Text = "डिस्क" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "फिल्टर"
        Me.Btn_Disk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Disk.UseVisualStyleBackColor = False
        '
        'Btn_Sand
        '
        Me.Btn_Sand.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_Sand.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Sand.Image = CType(resources.GetObject("Btn_Sand.Image"), System.Drawing.Image)
        Me.Btn_Sand.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Sand.Location = New System.Drawing.Point(4, 230)
        Me.Btn_Sand.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_Sand.Name = "Btn_Sand"
        Me.Btn_Sand.Size = New System.Drawing.Size(86, 41)
        Me.Btn_Sand.TabIndex = 21
        Me.Btn_Sand.Text = "सँड" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "फिल्टर"
        Me.Btn_Sand.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Sand.UseVisualStyleBackColor = False
        '
        'Btn_Ventury
        '
        Me.Btn_Ventury.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_Ventury.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Ventury.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Ventury.Image = CType(resources.GetObject("Btn_Ventury.Image"), System.Drawing.Image)
        Me.Btn_Ventury.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Ventury.Location = New System.Drawing.Point(1, 91)
        Me.Btn_Ventury.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Ventury.Name = "Btn_Ventury"
        Me.Btn_Ventury.Size = New System.Drawing.Size(184, 30)
        Me.Btn_Ventury.TabIndex = 20
        Me.Btn_Ventury.Text = "संपूर्ण व्हें.  एसेंब्ली  "
        Me.Btn_Ventury.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Ventury.UseVisualStyleBackColor = False
        '
        'Btn_Screen
        '
        Me.Btn_Screen.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_Screen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Screen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Screen.Image = CType(resources.GetObject("Btn_Screen.Image"), System.Drawing.Image)
        Me.Btn_Screen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Screen.Location = New System.Drawing.Point(100, 186)
        Me.Btn_Screen.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_Screen.Name = "Btn_Screen"
        Me.Btn_Screen.Size = New System.Drawing.Size(86, 41)
        Me.Btn_Screen.TabIndex = 19
        Me.Btn_Screen.Text = "स्क्रिन" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "फिल्टर"
        Me.Btn_Screen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Screen.UseVisualStyleBackColor = False
        '
        'Btn_Cock
        '
        Me.Btn_Cock.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_Cock.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Cock.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cock.Image = CType(resources.GetObject("Btn_Cock.Image"), System.Drawing.Image)
        Me.Btn_Cock.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Cock.Location = New System.Drawing.Point(1, 154)
        Me.Btn_Cock.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_Cock.Name = "Btn_Cock"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
