Partial Class frm_graph
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_graph))
        Me.Label12.Location = New System.Drawing.Point(2, 4)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(36, 23)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "पीक :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(48, 294)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(74, 18)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "द . लांबी :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(212, 218)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 18)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "पू . लांबी :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(30, 219)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 18)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "प . लांबी :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(51, 176)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 18)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "उ . लांबी :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Btn_Show4Sides1
        '
        Me.Btn_Show4Sides1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_Show4Sides1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show4Sides1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Show4Sides1.Location = New System.Drawing.Point(4, 362)
        Me.Btn_Show4Sides1.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_Show4Sides1.Name = "Btn_Show4Sides1"
        Me.Btn_Show4Sides1.Size = New System.Drawing.Size(143, 28)
        Me.Btn_Show4Sides1.TabIndex = 14
        Me.Btn_Show4Sides1.Text = "प्लॉट 1 दाखवा (ग्राफ वर)"
        Me.Btn_Show4Sides1.UseVisualStyleBackColor = False
        '
        'TBWestLen1
        '
        Me.TBWestLen1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBWestLen1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBWestLen1.Location = New System.Drawing.Point(38, 240)
        Me.TBWestLen1.Margin = New System.Windows.Forms.Padding(2)
        Me.TBWestLen1.Name = "TBWestLen1"
        Me.TBWestLen1.Size = New System.Drawing.Size(52, 24)
        Me.TBWestLen1.TabIndex = 13
        Me.TBWestLen1.Text = "55"
        Me.TBWestLen1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBSouthLen1
        '
        Me.TBSouthLen1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBSouthLen1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBSouthLen1.Location = New System.Drawing.Point(126, 292)
        Me.TBSouthLen1.Margin = New System.Windows.Forms.Padding(2)
        Me.TBSouthLen1.Name = "TBSouthLen1"
        Me.TBSouthLen1.Size = New System.Drawing.Size(52, 24)
        Me.TBSouthLen1.TabIndex = 12
        Me.TBSouthLen1.Text = "55"
        Me.TBSouthLen1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBEastLen1
        '
        Me.TBEastLen1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBEastLen1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBEastLen1.Location = New System.Drawing.Point(212, 240)
        Me.TBEastLen1.Margin = New System.Windows.Forms.Padding(2)
        Me.TBEastLen1.Name = "TBEastLen1"
        Me.TBEastLen1.Size = New System.Drawing.Size(52, 24)
        Me.TBEastLen1.TabIndex = 11
        Me.TBEastLen1.Text = "55"
        Me.TBEastLen1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBNorthLen1
        '
        Me.TBNorthLen1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBNorthLen1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBNorthLen1.Location = New System.Drawing.Point(126, 173)
        Me.TBNorthLen1.Margin = New System.Windows.Forms.Padding(2)
        Me.TBNorthLen1.Name = "TBNorthLen1"
        Me.TBNorthLen1.Size = New System.Drawing.Size(52, 24)
        Me.TBNorthLen1.TabIndex = 10
        Me.TBNorthLen1.Text = "55"
        Me.TBNorthLen1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(96, 197)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(112, 94)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 20
        Me.PictureBox3.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Turquoise
        Me.GroupBox5.Controls.Add(Me.Panel5)
        Me.GroupBox5.Controls.Add(Me.Panel4)
        Me.GroupBox5.Controls.Add(Me.txtTotCrops1)
        Me.GroupBox5.Controls.Add(Me.txtTotLines1)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.txtCropinLine1)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Location = New System.Drawing.Point(2, 94)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Size = New System.Drawing.Size(297, 58)
        Me.GroupBox5.TabIndex = 28
        Me.GroupBox5.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Location = New System.Drawing.Point(97, 1)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(4, 67)
        Me.Panel5.TabIndex = 22
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Location = New System.Drawing.Point(195, 1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(4, 67)
        Me.Panel4.TabIndex = 21
        '
        'txtTotCrops1
        '
        Me.txtTotCrops1.Location = New System.Drawing.Point(202, 32)
        Me.txtTotCrops1.Margin = New System.Windows.Forms.Padding(2)
        Me.txtTotCrops1.Name = "txtTotCrops1"
        Me.txtTotCrops1.Size = New System.Drawing.Size(91, 21)
        Me.txtTotCrops1.TabIndex = 20
        '
        'txtTotLines1
        '
        Me.txtTotLines1.Location = New System.Drawing.Point(121, 32)
        Me.txtTotLines1.Margin = New System.Windows.Forms.Padding(2)
        Me.txtTotLines1.Name = "txtTotLines1"
        Me.txtTotLines1.Size = New System.Drawing.Size(53, 21)
        Me.txtTotLines1.TabIndex = 19
        Me.txtTotLines1.Text = "20"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(101, 11)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(93, 16)
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "ओळींची संख्या :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(195, 11)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(95, 16)
        Me.Label20.TabIndex = 17
        Me.Label20.Text = "एकूण झाडे :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCropinLine1
        '
        Me.txtCropinLine1.Location = New System.Drawing.Point(26, 32)
        Me.txtCropinLine1.Margin = New System.Windows.Forms.Padding(2)
        Me.txtCropinLine1.Name = "txtCropinLine1"
        Me.txtCropinLine1.Size = New System.Drawing.Size(53, 21)
        Me.txtCropinLine1.TabIndex = 1
        Me.txtCropinLine1.Text = "30"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(-4, 11)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(101, 16)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "एका ओळीतील झाडे"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.SeaShell
        Me.TabPage4.Controls.Add(Me.btn_Dishabadal2)
        Me.TabPage4.Controls.Add(Me.SplitSouth2)
        Me.TabPage4.Controls.Add(Me.SplitEast2)
        Me.TabPage4.Controls.Add(Me.SplitWest2)
        Me.TabPage4.Controls.Add(Me.SplitNorth2)
        Me.TabPage4.Controls.Add(Me.Panel15)
        Me.TabPage4.Controls.Add(Me.Panel17)
        Me.TabPage4.Controls.Add(Me.GroupBox10)
        Me.TabPage4.Controls.Add(Me.GroupBox11)
        Me.TabPage4.Controls.Add(Me.GroupBox13)
        Me.TabPage4.Controls.Add(Me.Num_Dripper2)
        Me.TabPage4.Controls.Add(Me.cmb_Online2)
        Me.TabPage4.Controls.Add(Me.Label36)
        Me.TabPage4.Controls.Add(Me.cmb_Pik2)
        Me.TabPage4.Controls.Add(Me.Label37)
        Me.TabPage4.Controls.Add(Me.Label38)
        Me.TabPage4.Controls.Add(Me.Label39)
        Me.TabPage4.Controls.Add(Me.Label40)
        Me.TabPage4.Controls.Add(Me.Label41)
        Me.TabPage4.Controls.Add(Me.Btn_Show4Sides2)
        Me.TabPage4.Controls.Add(Me.TBWestLen2)
        Me.TabPage4.Controls.Add(Me.TBSouthLen2)
        Me.TabPage4.Controls.Add(Me.TBEastLen2)
        Me.TabPage4.Controls.Add(Me.TBNorthLen2)
        Me.TabPage4.Controls.Add(Me.PictureBox4)
        Me.TabPage4.Controls.Add(Me.GroupBox12)
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage4.Size = New System.Drawing.Size(302, 390)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Plot 2"
        '
        'btn_Dishabadal2
        '
        Me.btn_Dishabadal2.BackColor = System.Drawing.Color.White
        Me.btn_Dishabadal2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Dishabadal2.Image = CType(resources.GetObject("btn_Dishabadal2.Image"), System.Drawing.Image)
        Me.btn_Dishabadal2.Location = New System.Drawing.Point(243, 271)
        Me.btn_Dishabadal2.Name = "btn_Dishabadal2"
        Me.btn_Dishabadal2.Size = New System.Drawing.Size(58, 46)
        Me.btn_Dishabadal2.TabIndex = 55
        Me.btn_Dishabadal2.UseVisualStyleBackColor = False
        '
        'SplitSouth2
        '
        Me.SplitSouth2.Appearance = System.Windows.Forms.Appearance.Button
        Me.SplitSouth2.AutoSize = True
        Me.SplitSouth2.BackColor = System.Drawing.Color.White
        Me.SplitSouth2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SplitSouth2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitSouth2.ForeColor = System.Drawing.Color.Red
        Me.SplitSouth2.Location = New System.Drawing.Point(187, 290)
        Me.SplitSouth2.Name = "SplitSouth2"
        Me.SplitSouth2.Size = New System.Drawing.Size(37, 23)
        Me.SplitSouth2.TabIndex = 54
        Me.SplitSouth2.Text = "□ □"
        Me.SplitSouth2.UseVisualStyleBackColor = False
        Me.SplitSouth2.Visible = False
        '
        'SplitEast2
        '
        Me.SplitEast2.Appearance = System.Windows.Forms.Appearance.Button
        Me.SplitEast2.AutoSize = True
        Me.SplitEast2.BackColor = System.Drawing.Color.White
        Me.SplitEast2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SplitEast2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitEast2.ForeColor = System.Drawing.Color.Red
        Me.SplitEast2.Location = New System.Drawing.Point(271, 237)
        Me.SplitEast2.Name = "SplitEast2"
        Me.SplitEast2.Size = New System.Drawing.Size(37, 23)
        Me.SplitEast2.TabIndex = 53
        Me.SplitEast2.Text = "□ □"
        Me.SplitEast2.UseVisualStyleBackColor = False
        Me.SplitEast2.Visible = False
        '
        'SplitWest2
        '
        Me.SplitWest2.Appearance = System.Windows.Forms.Appearance.Button
        Me.SplitWest2.AutoSize = True
        Me.SplitWest2.BackColor = System.Drawing.Color.White
        Me.SplitWest2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SplitWest2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitWest2.ForeColor = System.Drawing.Color.Red
        Me.SplitWest2.Location = New System.Drawing.Point(5, 238)
        Me.SplitWest2.Name = "SplitWest2"
        Me.SplitWest2.Size = New System.Drawing.Size(37, 23)
        Me.SplitWest2.TabIndex = 52
        Me.SplitWest2.Text = "□ □"
        Me.SplitWest2.UseVisualStyleBackColor = False
        Me.SplitWest2.Visible = False
        '
        'SplitNorth2
        '
        Me.SplitNorth2.Appearance = System.Windows.Forms.Appearance.Button
        Me.SplitNorth2.AutoSize = True
        Me.SplitNorth2.BackColor = System.Drawing.Color.White
        Me.SplitNorth2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SplitNorth2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitNorth2.ForeColor = System.Drawing.Color.Red
        Me.SplitNorth2.Location = New System.Drawing.Point(187, 169)
        Me.SplitNorth2.Name = "SplitNorth2"
        Me.SplitNorth2.Size = New System.Drawing.Size(37, 23)
        Me.SplitNorth2.TabIndex = 51
        Me.SplitNorth2.Text = "□ □"
        Me.SplitNorth2.UseVisualStyleBackColor = False
        Me.SplitNorth2.Visible = False
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.SeaShell
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel15.Location = New System.Drawing.Point(152, 321)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(4, 35)
        Me.Panel15.TabIndex = 28
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel17.Location = New System.Drawing.Point(201, 43)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(4, 71)
        Me.Panel17.TabIndex = 50
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.GroupBox10.Controls.Add(Me.Rad_LatDirectionHori2)
        Me.GroupBox10.Controls.Add(Me.Rad_LatDirectionVert2)
        Me.GroupBox10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox10.Location = New System.Drawing.Point(206, 34)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox10.Size = New System.Drawing.Size(92, 69)
        Me.GroupBox10.TabIndex = 49
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "लॅटरल दिशा :"
        '
        'Rad_LatDirectionHori2
        '
        Me.Rad_LatDirectionHori2.AutoSize = True
        Me.Rad_LatDirectionHori2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rad_LatDirectionHori2.Location = New System.Drawing.Point(3, 47)
        Me.Rad_LatDirectionHori2.Margin = New System.Windows.Forms.Padding(2)
        Me.Rad_LatDirectionHori2.Name = "Rad_LatDirectionHori2"
        Me.Rad_LatDirectionHori2.Size = New System.Drawing.Size(92, 17)
        Me.Rad_LatDirectionHori2.TabIndex = 24
        Me.Rad_LatDirectionHori2.Text = "आडव्या ओळी "
        Me.Rad_LatDirectionHori2.UseVisualStyleBackColor = True
        '
        'Rad_LatDirectionVert2
        '
        Me.Rad_LatDirectionVert2.AutoSize = True
        Me.Rad_LatDirectionVert2.Checked = True
        Me.Rad_LatDirectionVert2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rad_LatDirectionVert2.Location = New System.Drawing.Point(3, 23)
        Me.Rad_LatDirectionVert2.Margin = New System.Windows.Forms.Padding(2)
        Me.Rad_LatDirectionVert2.Name = "Rad_LatDirectionVert2"
        Me.Rad_LatDirectionVert2.Size = New System.Drawing.Size(80, 17)
        Me.Rad_LatDirectionVert2.TabIndex = 23
        Me.Rad_LatDirectionVert2.TabStop = True
        Me.Rad_LatDirectionVert2.Text = "उभ्या ओळी "
        Me.Rad_LatDirectionVert2.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.GroupBox11.Controls.Add(Me.txt_GatNo2)
        Me.GroupBox11.Controls.Add(Me.Label25)
        Me.GroupBox11.Controls.Add(Me.Label26)
        Me.GroupBox11.Controls.Add(Me.txtAcre2)
        Me.GroupBox11.Controls.Add(Me.Label27)
        Me.GroupBox11.Controls.Add(Me.txtHector2)
        Me.GroupBox11.Controls.Add(Me.Label28)
        Me.GroupBox11.Location = New System.Drawing.Point(3, 315)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox11.Size = New System.Drawing.Size(309, 44)
        Me.GroupBox11.TabIndex = 48
        Me.GroupBox11.TabStop = False
        '
        'txt_GatNo2
        '
        Me.txt_GatNo2.Location = New System.Drawing.Point(212, 14)
        Me.txt_GatNo2.Margin = New System.Windows.Forms.Padding(2)
        Me.txt_GatNo2.Name = "txt_GatNo2"
        Me.txt_GatNo2.Size = New System.Drawing.Size(68, 21)
        Me.txt_GatNo2.TabIndex = 26
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(169, 17)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(40, 15)
        Me.Label25.TabIndex = 25
        Me.Label25.Text = "गट नं :"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(96, 22)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(30, 15)
        Me.Label26.TabIndex = 24
        Me.Label26.Text = "आर "
        '
        'txtAcre2
        '
        Me.txtAcre2.Location = New System.Drawing.Point(60, 19)
        Me.txtAcre2.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAcre2.Name = "txtAcre2"
        Me.txtAcre2.Size = New System.Drawing.Size(34, 21)
        Me.txtAcre2.TabIndex = 23
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(40, 22)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(21, 15)
        Me.Label27.TabIndex = 22
        Me.Label27.Text = "हे. "
        '
        'txtHector2
        '
        Me.txtHector2.Location = New System.Drawing.Point(15, 19)
        Me.txtHector2.Margin = New System.Windows.Forms.Padding(2)
        Me.txtHector2.Name = "txtHector2"
        Me.txtHector2.Size = New System.Drawing.Size(24, 21)
        Me.txtHector2.TabIndex = 21
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(0, 4)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(53, 15)
        Me.Label28.TabIndex = 20
        Me.Label28.Text = "क्षेत्रफळ :"
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.GroupBox13.Controls.Add(Me.Label32)
        Me.GroupBox13.Controls.Add(Me.txtDist2Crops2)
        Me.GroupBox13.Controls.Add(Me.Label33)
        Me.GroupBox13.Controls.Add(Me.Label34)
        Me.GroupBox13.Controls.Add(Me.txtDist2lines2)
        Me.GroupBox13.Controls.Add(Me.Label35)
        Me.GroupBox13.Location = New System.Drawing.Point(4, 34)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox13.Size = New System.Drawing.Size(199, 69)
        Me.GroupBox13.TabIndex = 46
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "लागवड :"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(174, 44)
        Me.Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(21, 13)
        Me.Label32.TabIndex = 20
        Me.Label32.Text = "मी."
        '
        'txtDist2Crops2
        '
        Me.txtDist2Crops2.Location = New System.Drawing.Point(122, 43)
        Me.txtDist2Crops2.Margin = New System.Windows.Forms.Padding(2)
        Me.txtDist2Crops2.Name = "txtDist2Crops2"
        Me.txtDist2Crops2.Size = New System.Drawing.Size(52, 21)
        Me.txtDist2Crops2.TabIndex = 19
        Me.txtDist2Crops2.Text = "1.82"
        Me.txtDist2Crops2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(3, 43)
        Me.Label33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(116, 16)
        Me.Label33.TabIndex = 18
        Me.Label33.Text = "दोन झाडांतील अंतर :"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(174, 20)
        Me.Label34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(21, 13)
        Me.Label34.TabIndex = 17
        Me.Label34.Text = "मी."
        '
        'txtDist2lines2
        '
        Me.txtDist2lines2.Location = New System.Drawing.Point(121, 17)
        Me.txtDist2lines2.Margin = New System.Windows.Forms.Padding(2)
        Me.txtDist2lines2.Name = "txtDist2lines2"
        Me.txtDist2lines2.Size = New System.Drawing.Size(52, 21)
        Me.txtDist2lines2.TabIndex = 1
        Me.txtDist2lines2.Text = "2.74"
        Me.txtDist2lines2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(2, 19)
        Me.Label35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(116, 16)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "दोन ओळींतील अंतर :"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Num_Dripper2
        '
        Me.Num_Dripper2.Location = New System.Drawing.Point(266, 7)
        Me.Num_Dripper2.Margin = New System.Windows.Forms.Padding(2)
        Me.Num_Dripper2.Name = "Num_Dripper2"
        Me.Num_Dripper2.Size = New System.Drawing.Size(33, 21)
        Me.Num_Dripper2.TabIndex = 45
        Me.Num_Dripper2.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'cmb_Online2
        '
        Me.cmb_Online2.FormattingEnabled = True
        Me.cmb_Online2.Items.AddRange(New Object() {"ऑनलाईन", "इनलाईन"})
        Me.cmb_Online2.Location = New System.Drawing.Point(107, 7)
        Me.cmb_Online2.Margin = New System.Windows.Forms.Padding(2)
        Me.cmb_Online2.Name = "cmb_Online2"
        Me.cmb_Online2.Size = New System.Drawing.Size(83, 23)
        Me.cmb_Online2.TabIndex = 44
        Me.cmb_Online2.Text = "ऑनलाईन"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Maroon
        Me.Label36.Location = New System.Drawing.Point(188, 1)
        Me.Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(71, 38)
        Me.Label36.TabIndex = 43
        Me.Label36.Text = "ड्रिपर संख्या (प्रति झाड):"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmb_Pik2
        '
        Me.cmb_Pik2.FormattingEnabled = True
        Me.cmb_Pik2.Items.AddRange(New Object() {"ऊस", "केळी", "डाळिंब", "कपाशी", "मोसंबी", "सीताफळ", "कांदा", "टोमेटो", "संत्री", "द्राक्षे", "मका", "गहू"})
        Me.cmb_Pik2.Location = New System.Drawing.Point(40, 7)
        Me.cmb_Pik2.Margin = New System.Windows.Forms.Padding(2)
        Me.cmb_Pik2.Name = "cmb_Pik2"
        Me.cmb_Pik2.Size = New System.Drawing.Size(62, 23)
        Me.cmb_Pik2.TabIndex = 42
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Maroon
        Me.Label37.Location = New System.Drawing.Point(3, 5)
        Me.Label37.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(36, 23)
        Me.Label37.TabIndex = 41
        Me.Label37.Text = "पीक :"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(49, 290)
        Me.Label38.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(74, 18)
        Me.Label38.TabIndex = 39
        Me.Label38.Text = "द . लांबी :"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(219, 217)
        Me.Label39.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(57, 18)
        Me.Label39.TabIndex = 38
        Me.Label39.Text = "पू . लांबी :"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(30, 217)
        Me.Label40.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(66, 18)
        Me.Label40.TabIndex = 37
        Me.Label40.Text = "प . लांबी :"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(58, 174)
        Me.Label41.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(71, 18)
        Me.Label41.TabIndex = 36
        Me.Label41.Text = "उ . लांबी :"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Btn_Show4Sides2
        '
        Me.Btn_Show4Sides2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Btn_Show4Sides2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show4Sides2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Show4Sides2.Location = New System.Drawing.Point(3, 361)
        Me.Btn_Show4Sides2.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_Show4Sides2.Name = "Btn_Show4Sides2"
        Me.Btn_Show4Sides2.Size = New System.Drawing.Size(143, 28)
        Me.Btn_Show4Sides2.TabIndex = 35
        Me.Btn_Show4Sides2.Text = "प्लॉट 2 दाखवा (ग्राफ वर)"
        Me.Btn_Show4Sides2.UseVisualStyleBackColor = False
        '
        'TBWestLen2
        '
        Me.TBWestLen2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBWestLen2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBWestLen2.Location = New System.Drawing.Point(45, 237)
        Me.TBWestLen2.Margin = New System.Windows.Forms.Padding(2)
        Me.TBWestLen2.Name = "TBWestLen2"
        Me.TBWestLen2.Size = New System.Drawing.Size(52, 24)
        Me.TBWestLen2.TabIndex = 34
        Me.TBWestLen2.Text = "55"
        Me.TBWestLen2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBSouthLen2
        '
        Me.TBSouthLen2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBSouthLen2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBSouthLen2.Location = New System.Drawing.Point(132, 288)
        Me.TBSouthLen2.Margin = New System.Windows.Forms.Padding(2)
        Me.TBSouthLen2.Name = "TBSouthLen2"
        Me.TBSouthLen2.Size = New System.Drawing.Size(52, 24)
        Me.TBSouthLen2.TabIndex = 33
        Me.TBSouthLen2.Text = "55"
        Me.TBSouthLen2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBEastLen2
        '
        Me.TBEastLen2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBEastLen2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBEastLen2.Location = New System.Drawing.Point(219, 237)
        Me.TBEastLen2.Margin = New System.Windows.Forms.Padding(2)
        Me.TBEastLen2.Name = "TBEastLen2"
        Me.TBEastLen2.Size = New System.Drawing.Size(52, 24)
        Me.TBEastLen2.TabIndex = 32
        Me.TBEastLen2.Text = "55"
        Me.TBEastLen2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBNorthLen2
        '
        Me.TBNorthLen2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBNorthLen2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBNorthLen2.Location = New System.Drawing.Point(134, 169)
        Me.TBNorthLen2.Margin = New System.Windows.Forms.Padding(2)
        Me.TBNorthLen2.Name = "TBNorthLen2"
        Me.TBNorthLen2.Size = New System.Drawing.Size(52, 24)
        Me.TBNorthLen2.TabIndex = 31
        Me.TBNorthLen2.Text = "55"
        Me.TBNorthLen2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(103, 194)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(112, 94)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 40
        Me.PictureBox4.TabStop = False
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.GroupBox12.Controls.Add(Me.Panel7)
        Me.GroupBox12.Controls.Add(Me.Panel8)
        Me.GroupBox12.Controls.Add(Me.Label29)
        Me.GroupBox12.Controls.Add(Me.Label30)
        Me.GroupBox12.Controls.Add(Me.Label31)
        Me.GroupBox12.Controls.Add(Me.txtTotCrops2)
        Me.GroupBox12.Controls.Add(Me.txtTotLines2)
        Me.GroupBox12.Controls.Add(Me.txtCropinLine2)
        Me.GroupBox12.Location = New System.Drawing.Point(3, 92)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox12.Size = New System.Drawing.Size(299, 58)
        Me.GroupBox12.TabIndex = 47
        Me.GroupBox12.TabStop = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.SeaShell
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Location = New System.Drawing.Point(104, 7)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(4, 61)
        Me.Panel7.TabIndex = 27
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.SeaShell
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel8.Location = New System.Drawing.Point(199, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(4, 68)
        Me.Panel8.TabIndex = 26
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(108, 11)
        Me.Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(84, 22)
        Me.Label29.TabIndex = 25
        Me.Label29.Text = "ओळींची संख्या :"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(208, 11)
        Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(83, 22)
        Me.Label30.TabIndex = 24
        Me.Label30.Text = "एकूण झाडे :"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(-5, 11)
        Me.Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(109, 22)
        Me.Label31.TabIndex = 23
        Me.Label31.Text = "एका ओळीतील झाडे :"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTotCrops2
        '
        Me.txtTotCrops2.Location = New System.Drawing.Point(221, 34)
        Me.txtTotCrops2.Margin = New System.Windows.Forms.Padding(2)
        Me.txtTotCrops2.Name = "txtTotCrops2"
        Me.txtTotCrops2.Size = New System.Drawing.Size(59, 21)
        Me.txtTotCrops2.TabIndex = 20
        '
        'txtTotLines2
        '
        Me.txtTotLines2.Location = New System.Drawing.Point(125, 34)
        Me.txtTotLines2.Margin = New System.Windows.Forms.Padding(2)
        Me.txtTotLines2.Name = "txtTotLines2"
        Me.txtTotLines2.Size = New System.Drawing.Size(53, 21)
        Me.txtTotLines2.TabIndex = 19
        Me.txtTotLines2.Text = "20"
        '
        'txtCropinLine2
        '
        Me.txtCropinLine2.Location = New System.Drawing.Point(25, 36)
        Me.txtCropinLine2.Margin = New System.Windows.Forms.Padding(2)
        Me.txtCropinLine2.Name = "txtCropinLine2"
        Me.txtCropinLine2.Size = New System.Drawing.Size(53, 21)
        Me.txtCropinLine2.TabIndex = 1
        Me.txtCropinLine2.Text = "30"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage5.Controls.Add(Me.btn_Dishabadal3)
        Me.TabPage5.Controls.Add(Me.SplitSouth3)
        Me.TabPage5.Controls.Add(Me.SplitEast3)
        Me.TabPage5.Controls.Add(Me.SplitWest3)
        Me.TabPage5.Controls.Add(Me.SplitNorth3)
        Me.TabPage5.Controls.Add(Me.Panel18)
        Me.TabPage5.Controls.Add(Me.GroupBox14)
        Me.TabPage5.Controls.Add(Me.GroupBox15)
        Me.TabPage5.Controls.Add(Me.GroupBox17)
        Me.TabPage5.Controls.Add(Me.Num_Dripper3)
        Me.TabPage5.Controls.Add(Me.cmb_Online3)
        Me.TabPage5.Controls.Add(Me.Label53)
        Me.TabPage5.Controls.Add(Me.cmb_Pik3)
        Me.TabPage5.Controls.Add(Me.Label54)
        Me.TabPage5.Controls.Add(Me.Label55)
        Me.TabPage5.Controls.Add(Me.Label56)
        Me.TabPage5.Controls.Add(Me.Label57)
        Me.TabPage5.Controls.Add(Me.Label58)
        Me.TabPage5.Controls.Add(Me.Btn_Show4Sides3)
        Me.TabPage5.Controls.Add(Me.TBWestLen3)
        Me.TabPage5.Controls.Add(Me.TBSouthLen3)
        Me.TabPage5.Controls.Add(Me.TBEastLen3)
        Me.TabPage5.Controls.Add(Me.TBNorthLen3)
        Me.TabPage5.Controls.Add(Me.PictureBox5)
        Me.TabPage5.Controls.Add(Me.GroupBox16)
        Me.TabPage5.Location = New System.Drawing.Point(4, 24)
        Me.TabPage5.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(302, 390)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "Plot 3"
        '
        'btn_Dishabadal3
        '
        Me.btn_Dishabadal3.BackColor = System.Drawing.Color.White
        Me.btn_Dishabadal3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Dishabadal3.Image = CType(resources.GetObject("btn_Dishabadal3.Image"), System.Drawing.Image)
        Me.btn_Dishabadal3.Location = New System.Drawing.Point(243, 271)
        Me.btn_Dishabadal3.Name = "btn_Dishabadal3"
        Me.btn_Dishabadal3.Size = New System.Drawing.Size(58, 46)
        Me.btn_Dishabadal3.TabIndex = 55
        Me.btn_Dishabadal3.UseVisualStyleBackColor = False
        '
        'SplitSouth3
        '
        Me.SplitSouth3.Appearance = System.Windows.Forms.Appearance.Button
        Me.SplitSouth3.AutoSize = True
        Me.SplitSouth3.BackColor = System.Drawing.Color.White
        Me.SplitSouth3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SplitSouth3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitSouth3.ForeColor = System.Drawing.Color.Red
        Me.SplitSouth3.Location = New System.Drawing.Point(186, 289)
        Me.SplitSouth3.Name = "SplitSouth3"
        Me.SplitSouth3.Size = New System.Drawing.Size(37, 23)
        Me.SplitSouth3.TabIndex = 54
        Me.SplitSouth3.Text = "□ □"
        Me.SplitSouth3.UseVisualStyleBackColor = False
        Me.SplitSouth3.Visible = False
        '
        'SplitEast3
        '
        Me.SplitEast3.Appearance = System.Windows.Forms.Appearance.Button
        Me.SplitEast3.AutoSize = True
        Me.SplitEast3.BackColor = System.Drawing.Color.White
        Me.SplitEast3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SplitEast3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitEast3.ForeColor = System.Drawing.Color.Red
        Me.SplitEast3.Location = New System.Drawing.Point(270, 237)
        Me.SplitEast3.Name = "SplitEast3"
        Me.SplitEast3.Size = New System.Drawing.Size(37, 23)
        Me.SplitEast3.TabIndex = 53
        Me.SplitEast3.Text = "□ □"
        Me.SplitEast3.UseVisualStyleBackColor = False
        Me.SplitEast3.Visible = False
        '
        'SplitWest3
        '
        Me.SplitWest3.Appearance = System.Windows.Forms.Appearance.Button
        Me.SplitWest3.AutoSize = True
        Me.SplitWest3.BackColor = System.Drawing.Color.White
        Me.SplitWest3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SplitWest3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitWest3.ForeColor = System.Drawing.Color.Red
        Me.SplitWest3.Location = New System.Drawing.Point(4, 237)
        Me.SplitWest3.Name = "SplitWest3"
        Me.SplitWest3.Size = New System.Drawing.Size(37, 23)
        Me.SplitWest3.TabIndex = 52
        Me.SplitWest3.Text = "□ □"
        Me.SplitWest3.UseVisualStyleBackColor = False
        Me.SplitWest3.Visible = False
        '
        'SplitNorth3
        '
        Me.SplitNorth3.Appearance = System.Windows.Forms.Appearance.Button
        Me.SplitNorth3.AutoSize = True
        Me.SplitNorth3.BackColor = System.Drawing.Color.White
        Me.SplitNorth3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SplitNorth3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitNorth3.ForeColor = System.Drawing.Color.Red
        Me.SplitNorth3.Location = New System.Drawing.Point(186, 168)
        Me.SplitNorth3.Name = "SplitNorth3"
        Me.SplitNorth3.Size = New System.Drawing.Size(37, 23)
        Me.SplitNorth3.TabIndex = 51
        Me.SplitNorth3.Text = "□ □"
        Me.SplitNorth3.UseVisualStyleBackColor = False
        Me.SplitNorth3.Visible = False
        '
        'Panel18
        '
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel18.Location = New System.Drawing.Point(202, 43)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(4, 71)
        Me.Panel18.TabIndex = 50
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.Silver
        Me.GroupBox14.Controls.Add(Me.Rad_LatDirectionHori3)
        Me.GroupBox14.Controls.Add(Me.Rad_LatDirectionVert3)
        Me.GroupBox14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox14.Location = New System.Drawing.Point(203, 36)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox14.Size = New System.Drawing.Size(98, 69)
        Me.GroupBox14.TabIndex = 49
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "लॅटरल दिशा :"
        '
        'Rad_LatDirectionHori3
        '
        Me.Rad_LatDirectionHori3.AutoSize = True
        Me.Rad_LatDirectionHori3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rad_LatDirectionHori3.Location = New System.Drawing.Point(2, 47)
        Me.Rad_LatDirectionHori3.Margin = New System.Windows.Forms.Padding(2)
        Me.Rad_LatDirectionHori3.Name = "Rad_LatDirectionHori3"
        Me.Rad_LatDirectionHori3.Size = New System.Drawing.Size(92, 17)
        Me.Rad_LatDirectionHori3.TabIndex = 24
        Me.Rad_LatDirectionHori3.Text = "आडव्या ओळी "
        Me.Rad_LatDirectionHori3.UseVisualStyleBackColor = True
        '
        'Rad_LatDirectionVert3
        '
        Me.Rad_LatDirectionVert3.AutoSize = True
        Me.Rad_LatDirectionVert3.Checked = True
        Me.Rad_LatDirectionVert3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rad_LatDirectionVert3.Location = New System.Drawing.Point(2, 23)
        Me.Rad_LatDirectionVert3.Margin = New System.Windows.Forms.Padding(2)
        Me.Rad_LatDirectionVert3.Name = "Rad_LatDirectionVert3"
        Me.Rad_LatDirectionVert3.Size = New System.Drawing.Size(80, 17)
        Me.Rad_LatDirectionVert3.TabIndex = 23
        Me.Rad_LatDirectionVert3.TabStop = True
        Me.Rad_LatDirectionVert3.Text = "उभ्या ओळी "
        Me.Rad_LatDirectionVert3.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.Color.Silver
        Me.GroupBox15.Controls.Add(Me.Panel10)
        Me.GroupBox15.Controls.Add(Me.txt_GatNo3)
        Me.GroupBox15.Controls.Add(Me.Label42)
        Me.GroupBox15.Controls.Add(Me.Label43)
        Me.GroupBox15.Controls.Add(Me.txtAcre3)
        Me.GroupBox15.Controls.Add(Me.Label44)
        Me.GroupBox15.Controls.Add(Me.txtHector3)
        Me.GroupBox15.Controls.Add(Me.Label45)
        Me.GroupBox15.Location = New System.Drawing.Point(2, 316)
        Me.GroupBox15.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox15.Size = New System.Drawing.Size(311, 44)
        Me.GroupBox15.TabIndex = 48
        Me.GroupBox15.TabStop = False
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel10.Location = New System.Drawing.Point(145, 7)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(4, 35)
        Me.Panel10.TabIndex = 28
        '
        'txt_GatNo3
        '
        Me.txt_GatNo3.Location = New System.Drawing.Point(205, 14)
        Me.txt_GatNo3.Margin = New System.Windows.Forms.Padding(2)
        Me.txt_GatNo3.Name = "txt_GatNo3"
        Me.txt_GatNo3.Size = New System.Drawing.Size(68, 21)
        Me.txt_GatNo3.TabIndex = 26
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(162, 17)
        Me.Label42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(40, 15)
        Me.Label42.TabIndex = 25
        Me.Label42.Text = "गट नं :"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(95, 23)
        Me.Label43.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(30, 15)
        Me.Label43.TabIndex = 24
        Me.Label43.Text = "आर "
        '
        'txtAcre3
        '
        Me.txtAcre3.Location = New System.Drawing.Point(59, 20)
        Me.txtAcre3.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAcre3.Name = "txtAcre3"
        Me.txtAcre3.Size = New System.Drawing.Size(34, 21)
        Me.txtAcre3.TabIndex = 23
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(39, 23)
        Me.Label44.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(21, 15)
        Me.Label44.TabIndex = 22
        Me.Label44.Text = "हे. "
        '
        'txtHector3
        '
        Me.txtHector3.Location = New System.Drawing.Point(14, 20)
        Me.txtHector3.Margin = New System.Windows.Forms.Padding(2)
        Me.txtHector3.Name = "txtHector3"
        Me.txtHector3.Size = New System.Drawing.Size(24, 21)
        Me.txtHector3.TabIndex = 21
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(2, 2)
        Me.Label45.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(53, 15)
        Me.Label45.TabIndex = 20
        Me.Label45.Text = "क्षेत्रफळ :"
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.Silver
        Me.GroupBox17.Controls.Add(Me.Label49)
        Me.GroupBox17.Controls.Add(Me.txtDist2Crops3)
        Me.GroupBox17.Controls.Add(Me.Label50)
        Me.GroupBox17.Controls.Add(Me.Label51)
        Me.GroupBox17.Controls.Add(Me.txtDist2lines3)
        Me.GroupBox17.Controls.Add(Me.Label52)
        Me.GroupBox17.Location = New System.Drawing.Point(3, 36)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox17.Size = New System.Drawing.Size(198, 69)
        Me.GroupBox17.TabIndex = 46
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "लागवड :"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(173, 44)
        Me.Label49.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(21, 13)
        Me.Label49.TabIndex = 20
        Me.Label49.Text = "मी."
        '
        'txtDist2Crops3
        '
        Me.txtDist2Crops3.Location = New System.Drawing.Point(123, 43)
        Me.txtDist2Crops3.Margin = New System.Windows.Forms.Padding(2)
        Me.txtDist2Crops3.Name = "txtDist2Crops3"
        Me.txtDist2Crops3.Size = New System.Drawing.Size(52, 21)
        Me.txtDist2Crops3.TabIndex = 19
        Me.txtDist2Crops3.Text = "1.82"
        Me.txtDist2Crops3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(3, 43)
        Me.Label50.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(117, 14)
        Me.Label50.TabIndex = 18
        Me.Label50.Text = "दोन झाडांतील अंतर :"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(173, 20)
        Me.Label51.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(21, 13)
        Me.Label51.TabIndex = 17
        Me.Label51.Text = "मी."
        '
        'txtDist2lines3
        '
        Me.txtDist2lines3.Location = New System.Drawing.Point(122, 17)
        Me.txtDist2lines3.Margin = New System.Windows.Forms.Padding(2)
        Me.txtDist2lines3.Name = "txtDist2lines3"
        Me.txtDist2lines3.Size = New System.Drawing.Size(52, 21)
        Me.txtDist2lines3.TabIndex = 1
        Me.txtDist2lines3.Text = "2.74"
        Me.txtDist2lines3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(2, 19)
        Me.Label52.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(117, 14)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "दोन ओळींतील अंतर :"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Num_Dripper3
        '
        Me.Num_Dripper3.Location = New System.Drawing.Point(266, 7)
        Me.Num_Dripper3.Margin = New System.Windows.Forms.Padding(2)
        Me.Num_Dripper3.Name = "Num_Dripper3"
        Me.Num_Dripper3.Size = New System.Drawing.Size(33, 21)
        Me.Num_Dripper3.TabIndex = 45
        Me.Num_Dripper3.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'cmb_Online3
        '
        Me.cmb_Online3.FormattingEnabled = True
        Me.cmb_Online3.Items.AddRange(New Object() {"ऑनलाईन", "इनलाईन"})
        Me.cmb_Online3.Location = New System.Drawing.Point(107, 7)
        Me.cmb_Online3.Margin = New System.Windows.Forms.Padding(2)
        Me.cmb_Online3.Name = "cmb_Online3"
        Me.cmb_Online3.Size = New System.Drawing.Size(83, 23)
        Me.cmb_Online3.TabIndex = 44
        Me.cmb_Online3.Text = "ऑनलाईन"
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Maroon
        Me.Label53.Location = New System.Drawing.Point(180, 0)
        Me.Label53.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(84, 38)
        Me.Label53.TabIndex = 43
        Me.Label53.Text = "ड्रिपर संख्या (प्रति झाड):"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmb_Pik3
        '
        Me.cmb_Pik3.FormattingEnabled = True
        Me.cmb_Pik3.Items.AddRange(New Object() {"ऊस", "केळी", "डाळिंब", "कपाशी", "मोसंबी", "सीताफळ", "कांदा", "टोमेटो", "संत्री", "द्राक्षे", "मका", "गहू"})
        Me.cmb_Pik3.Location = New System.Drawing.Point(40, 7)
        Me.cmb_Pik3.Margin = New System.Windows.Forms.Padding(2)
        Me.cmb_Pik3.Name = "cmb_Pik3"
        Me.cmb_Pik3.Size = New System.Drawing.Size(62, 23)
        Me.cmb_Pik3.TabIndex = 42
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Maroon
        Me.Label54.Location = New System.Drawing.Point(3, 5)
        Me.Label54.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(36, 23)
        Me.Label54.TabIndex = 41
        Me.Label54.Text = "पीक :"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(53, 289)
        Me.Label55.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(74, 18)
        Me.Label55.TabIndex = 39
        Me.Label55.Text = "द . लांबी :"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(218, 216)
        Me.Label56.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(57, 18)
        Me.Label56.TabIndex = 38
        Me.Label56.Text = "पू . लांबी :"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(29, 216)
        Me.Label57.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(66, 18)
        Me.Label57.TabIndex = 37
        Me.Label57.Text = "प . लांबी :"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(53, 173)
        Me.Label58.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(71, 18)
        Me.Label58.TabIndex = 36
        Me.Label58.Text = "उ . लांबी :"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Btn_Show4Sides3
        '
        Me.Btn_Show4Sides3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Btn_Show4Sides3.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

End Class
