Partial Class frm_graph
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_graph))
        Me.Btn_Show4Sides3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Show4Sides3.Location = New System.Drawing.Point(3, 361)
        Me.Btn_Show4Sides3.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_Show4Sides3.Name = "Btn_Show4Sides3"
        Me.Btn_Show4Sides3.Size = New System.Drawing.Size(143, 28)
        Me.Btn_Show4Sides3.TabIndex = 35
        Me.Btn_Show4Sides3.Text = "प्लॉट 3 दाखवा (ग्राफ वर)"
        Me.Btn_Show4Sides3.UseVisualStyleBackColor = False
        '
        'TBWestLen3
        '
        Me.TBWestLen3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBWestLen3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBWestLen3.Location = New System.Drawing.Point(44, 236)
        Me.TBWestLen3.Margin = New System.Windows.Forms.Padding(2)
        Me.TBWestLen3.Name = "TBWestLen3"
        Me.TBWestLen3.Size = New System.Drawing.Size(52, 24)
        Me.TBWestLen3.TabIndex = 34
        Me.TBWestLen3.Text = "55"
        Me.TBWestLen3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBSouthLen3
        '
        Me.TBSouthLen3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBSouthLen3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBSouthLen3.Location = New System.Drawing.Point(130, 287)
        Me.TBSouthLen3.Margin = New System.Windows.Forms.Padding(2)
        Me.TBSouthLen3.Name = "TBSouthLen3"
        Me.TBSouthLen3.Size = New System.Drawing.Size(52, 24)
        Me.TBSouthLen3.TabIndex = 33
        Me.TBSouthLen3.Text = "55"
        Me.TBSouthLen3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBEastLen3
        '
        Me.TBEastLen3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBEastLen3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBEastLen3.Location = New System.Drawing.Point(218, 236)
        Me.TBEastLen3.Margin = New System.Windows.Forms.Padding(2)
        Me.TBEastLen3.Name = "TBEastLen3"
        Me.TBEastLen3.Size = New System.Drawing.Size(52, 24)
        Me.TBEastLen3.TabIndex = 32
        Me.TBEastLen3.Text = "55"
        Me.TBEastLen3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBNorthLen3
        '
        Me.TBNorthLen3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBNorthLen3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBNorthLen3.Location = New System.Drawing.Point(130, 170)
        Me.TBNorthLen3.Margin = New System.Windows.Forms.Padding(2)
        Me.TBNorthLen3.Name = "TBNorthLen3"
        Me.TBNorthLen3.Size = New System.Drawing.Size(52, 24)
        Me.TBNorthLen3.TabIndex = 31
        Me.TBNorthLen3.Text = "55"
        Me.TBNorthLen3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PictureBox5
        '
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(102, 195)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(112, 90)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 40
        Me.PictureBox5.TabStop = False
        '
        'GroupBox16
        '
        Me.GroupBox16.BackColor = System.Drawing.Color.Silver
        Me.GroupBox16.Controls.Add(Me.Panel9)
        Me.GroupBox16.Controls.Add(Me.Panel11)
        Me.GroupBox16.Controls.Add(Me.Label46)
        Me.GroupBox16.Controls.Add(Me.Label47)
        Me.GroupBox16.Controls.Add(Me.Label48)
        Me.GroupBox16.Controls.Add(Me.txtTotCrops3)
        Me.GroupBox16.Controls.Add(Me.txtTotLines3)
        Me.GroupBox16.Controls.Add(Me.txtCropinLine3)
        Me.GroupBox16.Location = New System.Drawing.Point(3, 107)
        Me.GroupBox16.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox16.Size = New System.Drawing.Size(297, 58)
        Me.GroupBox16.TabIndex = 47
        Me.GroupBox16.TabStop = False
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel9.Location = New System.Drawing.Point(101, 7)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(4, 47)
        Me.Panel9.TabIndex = 27
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel11.Location = New System.Drawing.Point(199, 7)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(4, 47)
        Me.Panel11.TabIndex = 26
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(105, 11)
        Me.Label46.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(93, 20)
        Me.Label46.TabIndex = 25
        Me.Label46.Text = "ओळींची संख्या :"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(203, 11)
        Me.Label47.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(91, 20)
        Me.Label47.TabIndex = 24
        Me.Label47.Text = "एकूण झाडे :"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(2, 11)
        Me.Label48.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(98, 20)
        Me.Label48.TabIndex = 23
        Me.Label48.Text = "एका ओळीतील झाडे :"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTotCrops3
        '
        Me.txtTotCrops3.Location = New System.Drawing.Point(219, 34)
        Me.txtTotCrops3.Margin = New System.Windows.Forms.Padding(2)
        Me.txtTotCrops3.Name = "txtTotCrops3"
        Me.txtTotCrops3.Size = New System.Drawing.Size(59, 21)
        Me.txtTotCrops3.TabIndex = 20
        '
        'txtTotLines3
        '
        Me.txtTotLines3.Location = New System.Drawing.Point(125, 34)
        Me.txtTotLines3.Margin = New System.Windows.Forms.Padding(2)
        Me.txtTotLines3.Name = "txtTotLines3"
        Me.txtTotLines3.Size = New System.Drawing.Size(53, 21)
        Me.txtTotLines3.TabIndex = 19
        Me.txtTotLines3.Text = "20"
        '
        'txtCropinLine3
        '
        Me.txtCropinLine3.Location = New System.Drawing.Point(25, 34)
        Me.txtCropinLine3.Margin = New System.Windows.Forms.Padding(2)
        Me.txtCropinLine3.Name = "txtCropinLine3"
        Me.txtCropinLine3.Size = New System.Drawing.Size(53, 21)
        Me.txtCropinLine3.TabIndex = 1
        Me.txtCropinLine3.Text = "30"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.LightYellow
        Me.TabPage6.Controls.Add(Me.btn_Dishabadal4)
        Me.TabPage6.Controls.Add(Me.SplitSouth4)
        Me.TabPage6.Controls.Add(Me.SplitEast4)
        Me.TabPage6.Controls.Add(Me.SplitWest4)
        Me.TabPage6.Controls.Add(Me.SplitNorth4)
        Me.TabPage6.Controls.Add(Me.Panel19)
        Me.TabPage6.Controls.Add(Me.GroupBox18)
        Me.TabPage6.Controls.Add(Me.GroupBox19)
        Me.TabPage6.Controls.Add(Me.GroupBox21)
        Me.TabPage6.Controls.Add(Me.Num_Dripper4)
        Me.TabPage6.Controls.Add(Me.cmb_Online4)
        Me.TabPage6.Controls.Add(Me.Label70)
        Me.TabPage6.Controls.Add(Me.cmb_Pik4)
        Me.TabPage6.Controls.Add(Me.Label71)
        Me.TabPage6.Controls.Add(Me.Label72)
        Me.TabPage6.Controls.Add(Me.Label73)
        Me.TabPage6.Controls.Add(Me.Label74)
        Me.TabPage6.Controls.Add(Me.Label75)
        Me.TabPage6.Controls.Add(Me.Btn_Show4Sides4)
        Me.TabPage6.Controls.Add(Me.TBWestLen4)
        Me.TabPage6.Controls.Add(Me.TBSouthLen4)
        Me.TabPage6.Controls.Add(Me.TBEastLen4)
        Me.TabPage6.Controls.Add(Me.TBNorthLen4)
        Me.TabPage6.Controls.Add(Me.PictureBox6)
        Me.TabPage6.Controls.Add(Me.GroupBox20)
        Me.TabPage6.Location = New System.Drawing.Point(4, 24)
        Me.TabPage6.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(302, 390)
        Me.TabPage6.TabIndex = 3
        Me.TabPage6.Text = "Plot 4"
        '
        'btn_Dishabadal4
        '
        Me.btn_Dishabadal4.BackColor = System.Drawing.Color.White
        Me.btn_Dishabadal4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Dishabadal4.Image = CType(resources.GetObject("btn_Dishabadal4.Image"), System.Drawing.Image)
        Me.btn_Dishabadal4.Location = New System.Drawing.Point(243, 271)
        Me.btn_Dishabadal4.Name = "btn_Dishabadal4"
        Me.btn_Dishabadal4.Size = New System.Drawing.Size(58, 46)
        Me.btn_Dishabadal4.TabIndex = 55
        Me.btn_Dishabadal4.UseVisualStyleBackColor = False
        '
        'SplitSouth4
        '
        Me.SplitSouth4.Appearance = System.Windows.Forms.Appearance.Button
        Me.SplitSouth4.AutoSize = True
        Me.SplitSouth4.BackColor = System.Drawing.Color.White
        Me.SplitSouth4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SplitSouth4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitSouth4.ForeColor = System.Drawing.Color.Red
        Me.SplitSouth4.Location = New System.Drawing.Point(186, 289)
        Me.SplitSouth4.Name = "SplitSouth4"
        Me.SplitSouth4.Size = New System.Drawing.Size(37, 23)
        Me.SplitSouth4.TabIndex = 54
        Me.SplitSouth4.Text = "□ □"
        Me.SplitSouth4.UseVisualStyleBackColor = False
        Me.SplitSouth4.Visible = False
        '
        'SplitEast4
        '
        Me.SplitEast4.Appearance = System.Windows.Forms.Appearance.Button
        Me.SplitEast4.AutoSize = True
        Me.SplitEast4.BackColor = System.Drawing.Color.White
        Me.SplitEast4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SplitEast4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitEast4.ForeColor = System.Drawing.Color.Red
        Me.SplitEast4.Location = New System.Drawing.Point(265, 237)
        Me.SplitEast4.Name = "SplitEast4"
        Me.SplitEast4.Size = New System.Drawing.Size(37, 23)
        Me.SplitEast4.TabIndex = 53
        Me.SplitEast4.Text = "□ □"
        Me.SplitEast4.UseVisualStyleBackColor = False
        Me.SplitEast4.Visible = False
        '
        'SplitWest4
        '
        Me.SplitWest4.Appearance = System.Windows.Forms.Appearance.Button
        Me.SplitWest4.AutoSize = True
        Me.SplitWest4.BackColor = System.Drawing.Color.White
        Me.SplitWest4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SplitWest4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitWest4.ForeColor = System.Drawing.Color.Red
        Me.SplitWest4.Location = New System.Drawing.Point(4, 237)
        Me.SplitWest4.Name = "SplitWest4"
        Me.SplitWest4.Size = New System.Drawing.Size(37, 23)
        Me.SplitWest4.TabIndex = 52
        Me.SplitWest4.Text = "□ □"
        Me.SplitWest4.UseVisualStyleBackColor = False
        Me.SplitWest4.Visible = False
        '
        'SplitNorth4
        '
        Me.SplitNorth4.Appearance = System.Windows.Forms.Appearance.Button
        Me.SplitNorth4.AutoSize = True
        Me.SplitNorth4.BackColor = System.Drawing.Color.White
        Me.SplitNorth4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SplitNorth4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitNorth4.ForeColor = System.Drawing.Color.Red
        Me.SplitNorth4.Location = New System.Drawing.Point(186, 168)
        Me.SplitNorth4.Name = "SplitNorth4"
        Me.SplitNorth4.Size = New System.Drawing.Size(37, 23)
        Me.SplitNorth4.TabIndex = 51
        Me.SplitNorth4.Text = "□ □"
        Me.SplitNorth4.UseVisualStyleBackColor = False
        Me.SplitNorth4.Visible = False
        '
        'Panel19
        '
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel19.Location = New System.Drawing.Point(202, 43)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(4, 71)
        Me.Panel19.TabIndex = 50
        '
        'GroupBox18
        '
        Me.GroupBox18.BackColor = System.Drawing.Color.Khaki
        Me.GroupBox18.Controls.Add(Me.Rad_LatDirectionHori4)
        Me.GroupBox18.Controls.Add(Me.Rad_LatDirectionVert4)
        Me.GroupBox18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox18.Location = New System.Drawing.Point(203, 36)
        Me.GroupBox18.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox18.Size = New System.Drawing.Size(98, 69)
        Me.GroupBox18.TabIndex = 49
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "लॅटरल दिशा :"
        '
        'Rad_LatDirectionHori4
        '
        Me.Rad_LatDirectionHori4.AutoSize = True
        Me.Rad_LatDirectionHori4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rad_LatDirectionHori4.Location = New System.Drawing.Point(2, 47)
        Me.Rad_LatDirectionHori4.Margin = New System.Windows.Forms.Padding(2)
        Me.Rad_LatDirectionHori4.Name = "Rad_LatDirectionHori4"
        Me.Rad_LatDirectionHori4.Size = New System.Drawing.Size(92, 17)
        Me.Rad_LatDirectionHori4.TabIndex = 24
        Me.Rad_LatDirectionHori4.Text = "आडव्या ओळी "
        Me.Rad_LatDirectionHori4.UseVisualStyleBackColor = True
        '
        'Rad_LatDirectionVert4
        '
        Me.Rad_LatDirectionVert4.AutoSize = True
        Me.Rad_LatDirectionVert4.Checked = True
        Me.Rad_LatDirectionVert4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rad_LatDirectionVert4.Location = New System.Drawing.Point(2, 23)
        Me.Rad_LatDirectionVert4.Margin = New System.Windows.Forms.Padding(2)
        Me.Rad_LatDirectionVert4.Name = "Rad_LatDirectionVert4"
        Me.Rad_LatDirectionVert4.Size = New System.Drawing.Size(80, 17)
        Me.Rad_LatDirectionVert4.TabIndex = 23
        Me.Rad_LatDirectionVert4.TabStop = True
        Me.Rad_LatDirectionVert4.Text = "उभ्या ओळी "
        Me.Rad_LatDirectionVert4.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.BackColor = System.Drawing.Color.Khaki
        Me.GroupBox19.Controls.Add(Me.Panel13)
        Me.GroupBox19.Controls.Add(Me.txt_GatNo4)
        Me.GroupBox19.Controls.Add(Me.Label59)
        Me.GroupBox19.Controls.Add(Me.Label60)
        Me.GroupBox19.Controls.Add(Me.txtAcre4)
        Me.GroupBox19.Controls.Add(Me.Label61)
        Me.GroupBox19.Controls.Add(Me.txtHector4)
        Me.GroupBox19.Controls.Add(Me.Label62)
        Me.GroupBox19.Location = New System.Drawing.Point(2, 316)
        Me.GroupBox19.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox19.Size = New System.Drawing.Size(297, 44)
        Me.GroupBox19.TabIndex = 48
        Me.GroupBox19.TabStop = False
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.LightYellow
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel13.Location = New System.Drawing.Point(145, 7)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(4, 35)
        Me.Panel13.TabIndex = 28
        '
        'txt_GatNo4
        '
        Me.txt_GatNo4.Location = New System.Drawing.Point(205, 14)
        Me.txt_GatNo4.Margin = New System.Windows.Forms.Padding(2)
        Me.txt_GatNo4.Name = "txt_GatNo4"
        Me.txt_GatNo4.Size = New System.Drawing.Size(68, 21)
        Me.txt_GatNo4.TabIndex = 26
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(162, 17)
        Me.Label59.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(40, 15)
        Me.Label59.TabIndex = 25
        Me.Label59.Text = "गट नं :"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(95, 23)
        Me.Label60.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(30, 15)
        Me.Label60.TabIndex = 24
        Me.Label60.Text = "आर "
        '
        'txtAcre4
        '
        Me.txtAcre4.Location = New System.Drawing.Point(59, 20)
        Me.txtAcre4.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAcre4.Name = "txtAcre4"
        Me.txtAcre4.Size = New System.Drawing.Size(34, 21)
        Me.txtAcre4.TabIndex = 23
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(39, 23)
        Me.Label61.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(21, 15)
        Me.Label61.TabIndex = 22
        Me.Label61.Text = "हे. "
        '
        'txtHector4
        '
        Me.txtHector4.Location = New System.Drawing.Point(14, 20)
        Me.txtHector4.Margin = New System.Windows.Forms.Padding(2)
        Me.txtHector4.Name = "txtHector4"
        Me.txtHector4.Size = New System.Drawing.Size(24, 21)
        Me.txtHector4.TabIndex = 21
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(2, 2)
        Me.Label62.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(53, 15)
        Me.Label62.TabIndex = 20
        Me.Label62.Text = "क्षेत्रफळ :"
        '
        'GroupBox21
        '
        Me.GroupBox21.BackColor = System.Drawing.Color.Khaki
        Me.GroupBox21.Controls.Add(Me.Label66)
        Me.GroupBox21.Controls.Add(Me.txtDist2Crops4)
        Me.GroupBox21.Controls.Add(Me.Label67)
        Me.GroupBox21.Controls.Add(Me.Label68)
        Me.GroupBox21.Controls.Add(Me.txtDist2lines4)
        Me.GroupBox21.Controls.Add(Me.Label69)
        Me.GroupBox21.Location = New System.Drawing.Point(3, 36)
        Me.GroupBox21.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox21.Size = New System.Drawing.Size(198, 69)
        Me.GroupBox21.TabIndex = 46
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "लागवड :"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(173, 44)
        Me.Label66.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(21, 13)
        Me.Label66.TabIndex = 20
        Me.Label66.Text = "मी."
        '
        'txtDist2Crops4
        '
        Me.txtDist2Crops4.Location = New System.Drawing.Point(123, 43)
        Me.txtDist2Crops4.Margin = New System.Windows.Forms.Padding(2)
        Me.txtDist2Crops4.Name = "txtDist2Crops4"
        Me.txtDist2Crops4.Size = New System.Drawing.Size(52, 21)
        Me.txtDist2Crops4.TabIndex = 19
        Me.txtDist2Crops4.Text = "1.82"
        Me.txtDist2Crops4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(3, 43)
        Me.Label67.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(117, 16)
        Me.Label67.TabIndex = 18
        Me.Label67.Text = "दोन झाडांतील अंतर :"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(173, 20)
        Me.Label68.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(21, 13)
        Me.Label68.TabIndex = 17
        Me.Label68.Text = "मी."
        '
        'txtDist2lines4
        '
        Me.txtDist2lines4.Location = New System.Drawing.Point(122, 17)
        Me.txtDist2lines4.Margin = New System.Windows.Forms.Padding(2)
        Me.txtDist2lines4.Name = "txtDist2lines4"
        Me.txtDist2lines4.Size = New System.Drawing.Size(52, 21)
        Me.txtDist2lines4.TabIndex = 1
        Me.txtDist2lines4.Text = "2.74"
        Me.txtDist2lines4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(2, 19)
        Me.Label69.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(117, 16)
        Me.Label69.TabIndex = 0
        Me.Label69.Text = "दोन ओळींतील अंतर :"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Num_Dripper4
        '
        Me.Num_Dripper4.Location = New System.Drawing.Point(266, 7)
        Me.Num_Dripper4.Margin = New System.Windows.Forms.Padding(2)
        Me.Num_Dripper4.Name = "Num_Dripper4"
        Me.Num_Dripper4.Size = New System.Drawing.Size(33, 21)
        Me.Num_Dripper4.TabIndex = 45
        Me.Num_Dripper4.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'cmb_Online4
        '
        Me.cmb_Online4.FormattingEnabled = True
        Me.cmb_Online4.Items.AddRange(New Object() {"ऑनलाईन", "इनलाईन"})
        Me.cmb_Online4.Location = New System.Drawing.Point(107, 7)
        Me.cmb_Online4.Margin = New System.Windows.Forms.Padding(2)
        Me.cmb_Online4.Name = "cmb_Online4"
        Me.cmb_Online4.Size = New System.Drawing.Size(83, 23)
        Me.cmb_Online4.TabIndex = 44
        Me.cmb_Online4.Text = "ऑनलाईन"
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Maroon
        Me.Label70.Location = New System.Drawing.Point(191, 0)
        Me.Label70.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(73, 34)
        Me.Label70.TabIndex = 43
        Me.Label70.Text = "ड्रिपर संख्या (प्रति झाड):"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmb_Pik4
        '
        Me.cmb_Pik4.FormattingEnabled = True
        Me.cmb_Pik4.Items.AddRange(New Object() {"ऊस", "केळी", "डाळिंब", "कपाशी", "मोसंबी", "सीताफळ", "कांदा", "टोमेटो", "संत्री", "द्राक्षे", "मका", "गहू"})
        Me.cmb_Pik4.Location = New System.Drawing.Point(40, 7)
        Me.cmb_Pik4.Margin = New System.Windows.Forms.Padding(2)
        Me.cmb_Pik4.Name = "cmb_Pik4"
        Me.cmb_Pik4.Size = New System.Drawing.Size(62, 23)
        Me.cmb_Pik4.TabIndex = 42
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Maroon
        Me.Label71.Location = New System.Drawing.Point(3, 5)
        Me.Label71.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(36, 23)
        Me.Label71.TabIndex = 41
        Me.Label71.Text = "पीक :"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(57, 289)
        Me.Label72.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(66, 18)
        Me.Label72.TabIndex = 39
        Me.Label72.Text = "द . लांबी :"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(218, 216)
        Me.Label73.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(57, 18)
        Me.Label73.TabIndex = 38
        Me.Label73.Text = "पू . लांबी :"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(29, 216)
        Me.Label74.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(66, 18)
        Me.Label74.TabIndex = 37
        Me.Label74.Text = "प . लांबी :"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(57, 173)
        Me.Label75.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(66, 18)
        Me.Label75.TabIndex = 36
        Me.Label75.Text = "उ . लांबी :"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Btn_Show4Sides4
        '
        Me.Btn_Show4Sides4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Btn_Show4Sides4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show4Sides4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Show4Sides4.Location = New System.Drawing.Point(3, 361)
        Me.Btn_Show4Sides4.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_Show4Sides4.Name = "Btn_Show4Sides4"
        Me.Btn_Show4Sides4.Size = New System.Drawing.Size(143, 28)
        Me.Btn_Show4Sides4.TabIndex = 35
        Me.Btn_Show4Sides4.Text = "प्लॉट 4 दाखवा (ग्राफ वर)"
        Me.Btn_Show4Sides4.UseVisualStyleBackColor = False
        '
        'TBWestLen4
        '
        Me.TBWestLen4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBWestLen4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBWestLen4.Location = New System.Drawing.Point(44, 236)
        Me.TBWestLen4.Margin = New System.Windows.Forms.Padding(2)
        Me.TBWestLen4.Name = "TBWestLen4"
        Me.TBWestLen4.Size = New System.Drawing.Size(52, 24)
        Me.TBWestLen4.TabIndex = 34
        Me.TBWestLen4.Text = "55"
        Me.TBWestLen4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBSouthLen4
        '
        Me.TBSouthLen4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBSouthLen4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBSouthLen4.Location = New System.Drawing.Point(130, 287)
        Me.TBSouthLen4.Margin = New System.Windows.Forms.Padding(2)
        Me.TBSouthLen4.Name = "TBSouthLen4"
        Me.TBSouthLen4.Size = New System.Drawing.Size(52, 24)
        Me.TBSouthLen4.TabIndex = 33
        Me.TBSouthLen4.Text = "55"
        Me.TBSouthLen4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBEastLen4
        '
        Me.TBEastLen4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBEastLen4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBEastLen4.Location = New System.Drawing.Point(218, 236)
        Me.TBEastLen4.Margin = New System.Windows.Forms.Padding(2)
        Me.TBEastLen4.Name = "TBEastLen4"
        Me.TBEastLen4.Size = New System.Drawing.Size(52, 24)
        Me.TBEastLen4.TabIndex = 32
        Me.TBEastLen4.Text = "55"
        Me.TBEastLen4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBNorthLen4
        '
        Me.TBNorthLen4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBNorthLen4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBNorthLen4.Location = New System.Drawing.Point(130, 170)
        Me.TBNorthLen4.Margin = New System.Windows.Forms.Padding(2)
        Me.TBNorthLen4.Name = "TBNorthLen4"
        Me.TBNorthLen4.Size = New System.Drawing.Size(52, 24)
        Me.TBNorthLen4.TabIndex = 31
        Me.TBNorthLen4.Text = "55"
        Me.TBNorthLen4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PictureBox6
        '
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(102, 195)
        Me.PictureBox6.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(112, 90)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 40
        Me.PictureBox6.TabStop = False
        '
        'GroupBox20
        '
        Me.GroupBox20.BackColor = System.Drawing.Color.Khaki
        Me.GroupBox20.Controls.Add(Me.Panel14)
        Me.GroupBox20.Controls.Add(Me.Label63)
        Me.GroupBox20.Controls.Add(Me.Label64)
        Me.GroupBox20.Controls.Add(Me.txtTotCrops4)
        Me.GroupBox20.Controls.Add(Me.txtTotLines4)
        Me.GroupBox20.Controls.Add(Me.txtCropinLine4)
        Me.GroupBox20.Controls.Add(Me.Panel12)
        Me.GroupBox20.Controls.Add(Me.Label65)
        Me.GroupBox20.Location = New System.Drawing.Point(3, 107)
        Me.GroupBox20.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox20.Size = New System.Drawing.Size(297, 58)
        Me.GroupBox20.TabIndex = 47
        Me.GroupBox20.TabStop = False
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.LightYellow
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel14.Location = New System.Drawing.Point(101, 7)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(4, 47)
        Me.Panel14.TabIndex = 27
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(105, 11)
        Me.Label63.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(93, 20)
        Me.Label63.TabIndex = 25
        Me.Label63.Text = "ओळींची संख्या :"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(203, 11)
        Me.Label64.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(91, 20)
        Me.Label64.TabIndex = 24
        Me.Label64.Text = "एकूण झाडे :"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTotCrops4
        '
        Me.txtTotCrops4.Location = New System.Drawing.Point(219, 34)
        Me.txtTotCrops4.Margin = New System.Windows.Forms.Padding(2)
        Me.txtTotCrops4.Name = "txtTotCrops4"
        Me.txtTotCrops4.Size = New System.Drawing.Size(59, 21)
        Me.txtTotCrops4.TabIndex = 20
        '
        'txtTotLines4
        '
        Me.txtTotLines4.Location = New System.Drawing.Point(125, 34)
        Me.txtTotLines4.Margin = New System.Windows.Forms.Padding(2)
        Me.txtTotLines4.Name = "txtTotLines4"
        Me.txtTotLines4.Size = New System.Drawing.Size(53, 21)
        Me.txtTotLines4.TabIndex = 19
        Me.txtTotLines4.Text = "20"
        '
        'txtCropinLine4
        '
        Me.txtCropinLine4.Location = New System.Drawing.Point(25, 34)
        Me.txtCropinLine4.Margin = New System.Windows.Forms.Padding(2)
        Me.txtCropinLine4.Name = "txtCropinLine4"
        Me.txtCropinLine4.Size = New System.Drawing.Size(53, 21)
        Me.txtCropinLine4.TabIndex = 1
        Me.txtCropinLine4.Text = "30"
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.LightYellow
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel12.Location = New System.Drawing.Point(199, 7)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(4, 47)
        Me.Panel12.TabIndex = 26
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(2, 11)
        Me.Label65.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(98, 20)
        Me.Label65.TabIndex = 23
        Me.Label65.Text = "एका ओळीतील झाडे :"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage7.Controls.Add(Me.btn_Dishabadal5)
        Me.TabPage7.Controls.Add(Me.SplitSouth5)
        Me.TabPage7.Controls.Add(Me.SplitEast5)
        Me.TabPage7.Controls.Add(Me.SplitWest5)
        Me.TabPage7.Controls.Add(Me.SplitNorth5)
        Me.TabPage7.Controls.Add(Me.GroupBox28)
        Me.TabPage7.Controls.Add(Me.Label110)
        Me.TabPage7.Controls.Add(Me.Label111)
        Me.TabPage7.Controls.Add(Me.Label112)
        Me.TabPage7.Controls.Add(Me.Label113)
        Me.TabPage7.Controls.Add(Me.Btn_Show4Sides5)
        Me.TabPage7.Controls.Add(Me.TBWestLen5)
        Me.TabPage7.Controls.Add(Me.TBSouthLen5)
        Me.TabPage7.Controls.Add(Me.TBEastLen5)
        Me.TabPage7.Controls.Add(Me.TBNorthLen5)
        Me.TabPage7.Controls.Add(Me.PictureBox10)
        Me.TabPage7.Controls.Add(Me.GroupBox22)
        Me.TabPage7.Controls.Add(Me.GroupBox23)
        Me.TabPage7.Controls.Add(Me.Num_Dripper5)
        Me.TabPage7.Controls.Add(Me.cmb_Online5)
        Me.TabPage7.Controls.Add(Me.Label92)
        Me.TabPage7.Controls.Add(Me.cmb_Pik5)
        Me.TabPage7.Controls.Add(Me.Label93)
        Me.TabPage7.Controls.Add(Me.GroupBox24)
        Me.TabPage7.Location = New System.Drawing.Point(4, 24)
        Me.TabPage7.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(302, 390)
        Me.TabPage7.TabIndex = 4
        Me.TabPage7.Text = "Plot 5"
        '
        'btn_Dishabadal5
        '
        Me.btn_Dishabadal5.BackColor = System.Drawing.Color.White
        Me.btn_Dishabadal5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Dishabadal5.Image = CType(resources.GetObject("btn_Dishabadal5.Image"), System.Drawing.Image)
        Me.btn_Dishabadal5.Location = New System.Drawing.Point(243, 271)
        Me.btn_Dishabadal5.Name = "btn_Dishabadal5"
        Me.btn_Dishabadal5.Size = New System.Drawing.Size(58, 46)
        Me.btn_Dishabadal5.TabIndex = 55
        Me.btn_Dishabadal5.UseVisualStyleBackColor = False
        '
        'SplitSouth5
        '
        Me.SplitSouth5.Appearance = System.Windows.Forms.Appearance.Button
        Me.SplitSouth5.AutoSize = True
        Me.SplitSouth5.BackColor = System.Drawing.Color.White
        Me.SplitSouth5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SplitSouth5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitSouth5.ForeColor = System.Drawing.Color.Red
        Me.SplitSouth5.Location = New System.Drawing.Point(186, 289)
        Me.SplitSouth5.Name = "SplitSouth5"
        Me.SplitSouth5.Size = New System.Drawing.Size(37, 23)
        Me.SplitSouth5.TabIndex = 54
        Me.SplitSouth5.Text = "□ □"
        Me.SplitSouth5.UseVisualStyleBackColor = False
        Me.SplitSouth5.Visible = False
        '
        'SplitEast5
        '
        Me.SplitEast5.Appearance = System.Windows.Forms.Appearance.Button
        Me.SplitEast5.AutoSize = True
        Me.SplitEast5.BackColor = System.Drawing.Color.White
        Me.SplitEast5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SplitEast5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitEast5.ForeColor = System.Drawing.Color.Red
        Me.SplitEast5.Location = New System.Drawing.Point(265, 237)
        Me.SplitEast5.Name = "SplitEast5"
        Me.SplitEast5.Size = New System.Drawing.Size(37, 23)
        Me.SplitEast5.TabIndex = 53
        Me.SplitEast5.Text = "□ □"
        Me.SplitEast5.UseVisualStyleBackColor = False
        Me.SplitEast5.Visible = False
        '
        'SplitWest5
        '
        Me.SplitWest5.Appearance = System.Windows.Forms.Appearance.Button
        Me.SplitWest5.AutoSize = True
        Me.SplitWest5.BackColor = System.Drawing.Color.White
        Me.SplitWest5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SplitWest5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitWest5.ForeColor = System.Drawing.Color.Red
        Me.SplitWest5.Location = New System.Drawing.Point(4, 237)
        Me.SplitWest5.Name = "SplitWest5"
        Me.SplitWest5.Size = New System.Drawing.Size(37, 23)
        Me.SplitWest5.TabIndex = 52
        Me.SplitWest5.Text = "□ □"
        Me.SplitWest5.UseVisualStyleBackColor = False
        Me.SplitWest5.Visible = False
        '
        'SplitNorth5
        '
        Me.SplitNorth5.Appearance = System.Windows.Forms.Appearance.Button
        Me.SplitNorth5.AutoSize = True
        Me.SplitNorth5.BackColor = System.Drawing.Color.White
        Me.SplitNorth5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SplitNorth5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitNorth5.ForeColor = System.Drawing.Color.Red
        Me.SplitNorth5.Location = New System.Drawing.Point(186, 168)
        Me.SplitNorth5.Name = "SplitNorth5"
        Me.SplitNorth5.Size = New System.Drawing.Size(37, 23)
        Me.SplitNorth5.TabIndex = 51
        Me.SplitNorth5.Text = "□ □"
        Me.SplitNorth5.UseVisualStyleBackColor = False
        Me.SplitNorth5.Visible = False
        '
        'GroupBox28
        '
        Me.GroupBox28.BackColor = System.Drawing.Color.PaleGreen
        Me.GroupBox28.Controls.Add(Me.Panel26)
        Me.GroupBox28.Controls.Add(Me.txt_GatNo5)
        Me.GroupBox28.Controls.Add(Me.Label106)
        Me.GroupBox28.Controls.Add(Me.Label107)
        Me.GroupBox28.Controls.Add(Me.txtAcre5)
        Me.GroupBox28.Controls.Add(Me.Label108)
        Me.GroupBox28.Controls.Add(Me.txtHector5)
        Me.GroupBox28.Controls.Add(Me.Label109)
        Me.GroupBox28.Location = New System.Drawing.Point(2, 316)
        Me.GroupBox28.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox28.Size = New System.Drawing.Size(297, 44)
        Me.GroupBox28.TabIndex = 48
        Me.GroupBox28.TabStop = False
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.Honeydew
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel26.Location = New System.Drawing.Point(145, 7)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(4, 35)
        Me.Panel26.TabIndex = 28
        '
        'txt_GatNo5
        '
        Me.txt_GatNo5.Location = New System.Drawing.Point(205, 14)
        Me.txt_GatNo5.Margin = New System.Windows.Forms.Padding(2)
        Me.txt_GatNo5.Name = "txt_GatNo5"
        Me.txt_GatNo5.Size = New System.Drawing.Size(68, 21)
        Me.txt_GatNo5.TabIndex = 26
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(162, 17)
        Me.Label106.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(40, 15)
        Me.Label106.TabIndex = 25
        Me.Label106.Text = "गट नं :"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(95, 23)
        Me.Label107.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(30, 15)
        Me.Label107.TabIndex = 24
        Me.Label107.Text = "आर "
        '
        'txtAcre5
        '
        Me.txtAcre5.Location = New System.Drawing.Point(59, 20)
        Me.txtAcre5.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAcre5.Name = "txtAcre5"
        Me.txtAcre5.Size = New System.Drawing.Size(34, 21)
        Me.txtAcre5.TabIndex = 23
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(39, 23)
        Me.Label108.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(21, 15)
        Me.Label108.TabIndex = 22
        Me.Label108.Text = "हे. "
        '
        'txtHector5
        '
        Me.txtHector5.Location = New System.Drawing.Point(14, 20)
        Me.txtHector5.Margin = New System.Windows.Forms.Padding(2)
        Me.txtHector5.Name = "txtHector5"
        Me.txtHector5.Size = New System.Drawing.Size(24, 21)
        Me.txtHector5.TabIndex = 21
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(2, 2)
        Me.Label109.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(53, 15)
        Me.Label109.TabIndex = 20
        Me.Label109.Text = "क्षेत्रफळ :"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(57, 289)
        Me.Label110.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(66, 18)
        Me.Label110.TabIndex = 39
        Me.Label110.Text = "द . लांबी :"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(218, 216)
        Me.Label111.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(57, 18)
        Me.Label111.TabIndex = 38
        Me.Label111.Text = "पू . लांबी :"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(29, 216)
        Me.Label112.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(66, 18)
        Me.Label112.TabIndex = 37
        Me.Label112.Text = "प . लांबी :"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(57, 173)
        Me.Label113.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(66, 18)
        Me.Label113.TabIndex = 36
        Me.Label113.Text = "उ . लांबी :"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Btn_Show4Sides5
        '
        Me.Btn_Show4Sides5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Btn_Show4Sides5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show4Sides5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Show4Sides5.Location = New System.Drawing.Point(3, 361)
        Me.Btn_Show4Sides5.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_Show4Sides5.Name = "Btn_Show4Sides5"
        Me.Btn_Show4Sides5.Size = New System.Drawing.Size(143, 28)
        Me.Btn_Show4Sides5.TabIndex = 35
        Me.Btn_Show4Sides5.Text = "प्लॉट 5 दाखवा (ग्राफ वर)"
        Me.Btn_Show4Sides5.UseVisualStyleBackColor = False
        '
        'TBWestLen5
        '
        Me.TBWestLen5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBWestLen5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBWestLen5.Location = New System.Drawing.Point(44, 236)
        Me.TBWestLen5.Margin = New System.Windows.Forms.Padding(2)
        Me.TBWestLen5.Name = "TBWestLen5"
        Me.TBWestLen5.Size = New System.Drawing.Size(52, 24)
        Me.TBWestLen5.TabIndex = 34
        Me.TBWestLen5.Text = "55"
        Me.TBWestLen5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBSouthLen5
        '
        Me.TBSouthLen5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBSouthLen5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBSouthLen5.Location = New System.Drawing.Point(130, 287)
        Me.TBSouthLen5.Margin = New System.Windows.Forms.Padding(2)
        Me.TBSouthLen5.Name = "TBSouthLen5"
        Me.TBSouthLen5.Size = New System.Drawing.Size(52, 24)
        Me.TBSouthLen5.TabIndex = 33
        Me.TBSouthLen5.Text = "55"
        Me.TBSouthLen5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBEastLen5
        '
        Me.TBEastLen5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBEastLen5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBEastLen5.Location = New System.Drawing.Point(218, 236)
        Me.TBEastLen5.Margin = New System.Windows.Forms.Padding(2)
        Me.TBEastLen5.Name = "TBEastLen5"
        Me.TBEastLen5.Size = New System.Drawing.Size(52, 24)
        Me.TBEastLen5.TabIndex = 32
        Me.TBEastLen5.Text = "55"
        Me.TBEastLen5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBNorthLen5
        '
        Me.TBNorthLen5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBNorthLen5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBNorthLen5.Location = New System.Drawing.Point(130, 170)
        Me.TBNorthLen5.Margin = New System.Windows.Forms.Padding(2)
        Me.TBNorthLen5.Name = "TBNorthLen5"
        Me.TBNorthLen5.Size = New System.Drawing.Size(52, 24)
        Me.TBNorthLen5.TabIndex = 31
        Me.TBNorthLen5.Text = "55"
        Me.TBNorthLen5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PictureBox10
        '
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(102, 195)
        Me.PictureBox10.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(112, 90)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 40
        Me.PictureBox10.TabStop = False
        '
        'GroupBox22
        '
        Me.GroupBox22.BackColor = System.Drawing.Color.PaleGreen
        Me.GroupBox22.Controls.Add(Me.Rad_LatDirectionHori5)
        Me.GroupBox22.Controls.Add(Me.Rad_LatDirectionVert5)
        Me.GroupBox22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox22.Location = New System.Drawing.Point(203, 36)
        Me.GroupBox22.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox22.Size = New System.Drawing.Size(98, 69)
        Me.GroupBox22.TabIndex = 49
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "लॅटरल दिशा :"
        '
        'Rad_LatDirectionHori5
        '
        Me.Rad_LatDirectionHori5.AutoSize = True
        Me.Rad_LatDirectionHori5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rad_LatDirectionHori5.Location = New System.Drawing.Point(2, 47)
        Me.Rad_LatDirectionHori5.Margin = New System.Windows.Forms.Padding(2)
        Me.Rad_LatDirectionHori5.Name = "Rad_LatDirectionHori5"
        Me.Rad_LatDirectionHori5.Size = New System.Drawing.Size(92, 17)
        Me.Rad_LatDirectionHori5.TabIndex = 24
        Me.Rad_LatDirectionHori5.Text = "आडव्या ओळी "
        Me.Rad_LatDirectionHori5.UseVisualStyleBackColor = True
        '
        'Rad_LatDirectionVert5
        '
        Me.Rad_LatDirectionVert5.AutoSize = True
        Me.Rad_LatDirectionVert5.Checked = True
        Me.Rad_LatDirectionVert5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rad_LatDirectionVert5.Location = New System.Drawing.Point(2, 23)
        Me.Rad_LatDirectionVert5.Margin = New System.Windows.Forms.Padding(2)
        Me.Rad_LatDirectionVert5.Name = "Rad_LatDirectionVert5"
        Me.Rad_LatDirectionVert5.Size = New System.Drawing.Size(80, 17)
        Me.Rad_LatDirectionVert5.TabIndex = 23
        Me.Rad_LatDirectionVert5.TabStop = True
        Me.Rad_LatDirectionVert5.Text = "उभ्या ओळी "
        Me.Rad_LatDirectionVert5.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.BackColor = System.Drawing.Color.PaleGreen
        Me.GroupBox23.Controls.Add(Me.Label88)
        Me.GroupBox23.Controls.Add(Me.txtDist2Crops5)
        Me.GroupBox23.Controls.Add(Me.Label89)
        Me.GroupBox23.Controls.Add(Me.Label90)
        Me.GroupBox23.Controls.Add(Me.txtDist2lines5)
        Me.GroupBox23.Controls.Add(Me.Label91)
        Me.GroupBox23.Location = New System.Drawing.Point(3, 36)
        Me.GroupBox23.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox23.Size = New System.Drawing.Size(198, 69)
        Me.GroupBox23.TabIndex = 46
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "लागवड :"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(173, 44)
        Me.Label88.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(21, 13)
        Me.Label88.TabIndex = 20
        Me.Label88.Text = "मी."
        '
        'txtDist2Crops5
        '
        Me.txtDist2Crops5.Location = New System.Drawing.Point(123, 43)
        Me.txtDist2Crops5.Margin = New System.Windows.Forms.Padding(2)
        Me.txtDist2Crops5.Name = "txtDist2Crops5"
        Me.txtDist2Crops5.Size = New System.Drawing.Size(52, 21)
        Me.txtDist2Crops5.TabIndex = 19
        Me.txtDist2Crops5.Text = "1.82"
        Me.txtDist2Crops5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(3, 43)
        Me.Label89.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(117, 16)
        Me.Label89.TabIndex = 18
        Me.Label89.Text = "दोन झाडांतील अंतर :"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(173, 20)
        Me.Label90.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(21, 13)
        Me.Label90.TabIndex = 17
        Me.Label90.Text = "मी."
        '
        'txtDist2lines5
        '
        Me.txtDist2lines5.Location = New System.Drawing.Point(122, 17)
        Me.txtDist2lines5.Margin = New System.Windows.Forms.Padding(2)
        Me.txtDist2lines5.Name = "txtDist2lines5"
        Me.txtDist2lines5.Size = New System.Drawing.Size(52, 21)
        Me.txtDist2lines5.TabIndex = 1
        Me.txtDist2lines5.Text = "2.74"
        Me.txtDist2lines5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(2, 19)
        Me.Label91.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(117, 16)
        Me.Label91.TabIndex = 0
        Me.Label91.Text = "दोन ओळींतील अंतर :"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Num_Dripper5
        '
        Me.Num_Dripper5.Location = New System.Drawing.Point(266, 7)
        Me.Num_Dripper5.Margin = New System.Windows.Forms.Padding(2)
        Me.Num_Dripper5.Name = "Num_Dripper5"
        Me.Num_Dripper5.Size = New System.Drawing.Size(33, 21)
        Me.Num_Dripper5.TabIndex = 45
        Me.Num_Dripper5.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'cmb_Online5
        '
        Me.cmb_Online5.FormattingEnabled = True
        Me.cmb_Online5.Items.AddRange(New Object() {"ऑनलाईन", "इनलाईन"})
        Me.cmb_Online5.Location = New System.Drawing.Point(107, 7)
        Me.cmb_Online5.Margin = New System.Windows.Forms.Padding(2)
        Me.cmb_Online5.Name = "cmb_Online5"
        Me.cmb_Online5.Size = New System.Drawing.Size(83, 23)
        Me.cmb_Online5.TabIndex = 44
        Me.cmb_Online5.Text = "ऑनलाईन"
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Maroon
        Me.Label92.Location = New System.Drawing.Point(191, 0)
        Me.Label92.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(73, 34)
        Me.Label92.TabIndex = 43
        Me.Label92.Text = "ड्रिपर संख्या (प्रति झाड):"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmb_Pik5
        '
        Me.cmb_Pik5.FormattingEnabled = True
        Me.cmb_Pik5.Items.AddRange(New Object() {"ऊस", "केळी", "डाळिंब", "कपाशी", "मोसंबी", "सीताफळ", "कांदा", "टोमेटो", "संत्री", "द्राक्षे", "मका", "गहू"})
        Me.cmb_Pik5.Location = New System.Drawing.Point(40, 7)
        Me.cmb_Pik5.Margin = New System.Windows.Forms.Padding(2)
        Me.cmb_Pik5.Name = "cmb_Pik5"
        Me.cmb_Pik5.Size = New System.Drawing.Size(62, 23)
        Me.cmb_Pik5.TabIndex = 42
        '
        'Label93
        '
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Maroon
        Me.Label93.Location = New System.Drawing.Point(3, 5)
        Me.Label93.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(36, 23)
        Me.Label93.TabIndex = 41
        Me.Label93.Text = "पीक :"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox24
        '
        Me.GroupBox24.BackColor = System.Drawing.Color.PaleGreen
        Me.GroupBox24.Controls.Add(Me.Panel22)
        Me.GroupBox24.Controls.Add(Me.Label94)
        Me.GroupBox24.Controls.Add(Me.Label95)
        Me.GroupBox24.Controls.Add(Me.txtTotCrops5)
        Me.GroupBox24.Controls.Add(Me.txtTotLines5)
        Me.GroupBox24.Controls.Add(Me.txtCropinLine5)
        Me.GroupBox24.Controls.Add(Me.Panel23)
        Me.GroupBox24.Controls.Add(Me.Label96)
        Me.GroupBox24.Location = New System.Drawing.Point(3, 107)
        Me.GroupBox24.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox24.Size = New System.Drawing.Size(297, 58)
        Me.GroupBox24.TabIndex = 47
        Me.GroupBox24.TabStop = False
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Honeydew
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel22.Location = New System.Drawing.Point(101, 7)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(4, 47)
        Me.Panel22.TabIndex = 27
        '
        'Label94
        '
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(105, 11)
        Me.Label94.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(93, 20)
        Me.Label94.TabIndex = 25
        Me.Label94.Text = "ओळींची संख्या :"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(203, 11)
        Me.Label95.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(91, 20)
        Me.Label95.TabIndex = 24
        Me.Label95.Text = "एकूण झाडे :"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTotCrops5
        '
        Me.txtTotCrops5.Location = New System.Drawing.Point(219, 34)
        Me.txtTotCrops5.Margin = New System.Windows.Forms.Padding(2)
        Me.txtTotCrops5.Name = "txtTotCrops5"
        Me.txtTotCrops5.Size = New System.Drawing.Size(59, 21)
        Me.txtTotCrops5.TabIndex = 20
        '
        'txtTotLines5
        '
        Me.txtTotLines5.Location = New System.Drawing.Point(125, 34)
        Me.txtTotLines5.Margin = New System.Windows.Forms.Padding(2)
        Me.txtTotLines5.Name = "txtTotLines5"
        Me.txtTotLines5.Size = New System.Drawing.Size(53, 21)
        Me.txtTotLines5.TabIndex = 19
        Me.txtTotLines5.Text = "20"
        '
        'txtCropinLine5
        '
        Me.txtCropinLine5.Location = New System.Drawing.Point(25, 34)
        Me.txtCropinLine5.Margin = New System.Windows.Forms.Padding(2)
        Me.txtCropinLine5.Name = "txtCropinLine5"
        Me.txtCropinLine5.Size = New System.Drawing.Size(53, 21)
        Me.txtCropinLine5.TabIndex = 1
        Me.txtCropinLine5.Text = "30"
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Honeydew
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel23.Location = New System.Drawing.Point(199, 7)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(4, 47)
        Me.Panel23.TabIndex = 26
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(2, 11)
        Me.Label96.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(98, 20)
        Me.Label96.TabIndex = 23
        Me.Label96.Text = "एका ओळीतील झाडे :"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.Lavender
        Me.TabPage8.Controls.Add(Me.btn_Dishabadal6)
        Me.TabPage8.Controls.Add(Me.SplitSouth6)
        Me.TabPage8.Controls.Add(Me.SplitEast6)
        Me.TabPage8.Controls.Add(Me.SplitWest6)
        Me.TabPage8.Controls.Add(Me.SplitNorth6)
        Me.TabPage8.Controls.Add(Me.GroupBox29)
        Me.TabPage8.Controls.Add(Me.Label118)
        Me.TabPage8.Controls.Add(Me.Label119)
        Me.TabPage8.Controls.Add(Me.Label120)
        Me.TabPage8.Controls.Add(Me.Label121)
        Me.TabPage8.Controls.Add(Me.Btn_Show4Sides6)
        Me.TabPage8.Controls.Add(Me.TBWestLen6)
        Me.TabPage8.Controls.Add(Me.TBSouthLen6)
        Me.TabPage8.Controls.Add(Me.TBEastLen6)
        Me.TabPage8.Controls.Add(Me.TBNorthLen6)
        Me.TabPage8.Controls.Add(Me.PictureBox11)
        Me.TabPage8.Controls.Add(Me.GroupBox25)
        Me.TabPage8.Controls.Add(Me.GroupBox26)
        Me.TabPage8.Controls.Add(Me.Num_Dripper6)
        Me.TabPage8.Controls.Add(Me.cmb_Online6)
        Me.TabPage8.Controls.Add(Me.Label101)
        Me.TabPage8.Controls.Add(Me.cmb_Pik6)
        Me.TabPage8.Controls.Add(Me.Label102)
        Me.TabPage8.Controls.Add(Me.GroupBox27)
        Me.TabPage8.Location = New System.Drawing.Point(4, 24)
        Me.TabPage8.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(302, 390)
        Me.TabPage8.TabIndex = 5
        Me.TabPage8.Text = "Plot 6"
        '
        'btn_Dishabadal6
        '
        Me.btn_Dishabadal6.BackColor = System.Drawing.Color.White
        Me.btn_Dishabadal6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Dishabadal6.Image = CType(resources.GetObject("btn_Dishabadal6.Image"), System.Drawing.Image)
        Me.btn_Dishabadal6.Location = New System.Drawing.Point(243, 271)
        Me.btn_Dishabadal6.Name = "btn_Dishabadal6"
        Me.btn_Dishabadal6.Size = New System.Drawing.Size(58, 46)
        Me.btn_Dishabadal6.TabIndex = 55
        Me.btn_Dishabadal6.UseVisualStyleBackColor = False
        '
        'SplitSouth6
        '
        Me.SplitSouth6.Appearance = System.Windows.Forms.Appearance.Button
        Me.SplitSouth6.AutoSize = True
        Me.SplitSouth6.BackColor = System.Drawing.Color.White
        Me.SplitSouth6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SplitSouth6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitSouth6.ForeColor = System.Drawing.Color.Red
        Me.SplitSouth6.Location = New System.Drawing.Point(186, 289)
        Me.SplitSouth6.Name = "SplitSouth6"
        Me.SplitSouth6.Size = New System.Drawing.Size(37, 23)
        Me.SplitSouth6.TabIndex = 54
        Me.SplitSouth6.Text = "□ □"
        Me.SplitSouth6.UseVisualStyleBackColor = False
        Me.SplitSouth6.Visible = False
        '
        'SplitEast6
        '
        Me.SplitEast6.Appearance = System.Windows.Forms.Appearance.Button
        Me.SplitEast6.AutoSize = True
        Me.SplitEast6.BackColor = System.Drawing.Color.White
        Me.SplitEast6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SplitEast6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitEast6.ForeColor = System.Drawing.Color.Red
        Me.SplitEast6.Location = New System.Drawing.Point(265, 237)
        Me.SplitEast6.Name = "SplitEast6"
        Me.SplitEast6.Size = New System.Drawing.Size(37, 23)
        Me.SplitEast6.TabIndex = 53
        Me.SplitEast6.Text = "□ □"
        Me.SplitEast6.UseVisualStyleBackColor = False
        Me.SplitEast6.Visible = False
        '
        'SplitWest6
        '
        Me.SplitWest6.Appearance = System.Windows.Forms.Appearance.Button
        Me.SplitWest6.AutoSize = True
        Me.SplitWest6.BackColor = System.Drawing.Color.White
        Me.SplitWest6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SplitWest6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitWest6.ForeColor = System.Drawing.Color.Red
        Me.SplitWest6.Location = New System.Drawing.Point(4, 237)
        Me.SplitWest6.Name = "SplitWest6"
        Me.SplitWest6.Size = New System.Drawing.Size(37, 23)
        Me.SplitWest6.TabIndex = 52
        Me.SplitWest6.Text = "□ □"
        Me.SplitWest6.UseVisualStyleBackColor = False
        Me.SplitWest6.Visible = False
        '
        'SplitNorth6
        '
        Me.SplitNorth6.Appearance = System.Windows.Forms.Appearance.Button
        Me.SplitNorth6.AutoSize = True
        Me.SplitNorth6.BackColor = System.Drawing.Color.White
        Me.SplitNorth6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SplitNorth6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitNorth6.ForeColor = System.Drawing.Color.Red
        Me.SplitNorth6.Location = New System.Drawing.Point(186, 168)
        Me.SplitNorth6.Name = "SplitNorth6"
        Me.SplitNorth6.Size = New System.Drawing.Size(37, 23)
        Me.SplitNorth6.TabIndex = 51
        Me.SplitNorth6.Text = "□ □"
        Me.SplitNorth6.UseVisualStyleBackColor = False
        Me.SplitNorth6.Visible = False
        '
        'GroupBox29
        '
        Me.GroupBox29.BackColor = System.Drawing.Color.Thistle
        Me.GroupBox29.Controls.Add(Me.Panel27)
        Me.GroupBox29.Controls.Add(Me.txt_GatNo6)
        Me.GroupBox29.Controls.Add(Me.Label114)
        Me.GroupBox29.Controls.Add(Me.Label115)
        Me.GroupBox29.Controls.Add(Me.txtAcre6)
        Me.GroupBox29.Controls.Add(Me.Label116)
        Me.GroupBox29.Controls.Add(Me.txtHector6)
        Me.GroupBox29.Controls.Add(Me.Label117)
        Me.GroupBox29.Location = New System.Drawing.Point(2, 316)
        Me.GroupBox29.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox29.Size = New System.Drawing.Size(297, 44)
        Me.GroupBox29.TabIndex = 48
        Me.GroupBox29.TabStop = False
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.Lavender
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel27.Location = New System.Drawing.Point(145, 7)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(4, 35)
        Me.Panel27.TabIndex = 28
        '
        'txt_GatNo6
        '
        Me.txt_GatNo6.Location = New System.Drawing.Point(205, 14)
        Me.txt_GatNo6.Margin = New System.Windows.Forms.Padding(2)
        Me.txt_GatNo6.Name = "txt_GatNo6"
        Me.txt_GatNo6.Size = New System.Drawing.Size(68, 21)
        Me.txt_GatNo6.TabIndex = 26
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(162, 17)
        Me.Label114.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(40, 15)
        Me.Label114.TabIndex = 25
        Me.Label114.Text = "गट नं :"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(95, 23)
        Me.Label115.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(30, 15)
        Me.Label115.TabIndex = 24
        Me.Label115.Text = "आर "
        '
        'txtAcre6
        '
        Me.txtAcre6.Location = New System.Drawing.Point(59, 20)
        Me.txtAcre6.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAcre6.Name = "txtAcre6"
        Me.txtAcre6.Size = New System.Drawing.Size(34, 21)
        Me.txtAcre6.TabIndex = 23
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(39, 23)
        Me.Label116.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(21, 15)
        Me.Label116.TabIndex = 22
        Me.Label116.Text = "हे. "
        '
        'txtHector6
        '
        Me.txtHector6.Location = New System.Drawing.Point(14, 20)
        Me.txtHector6.Margin = New System.Windows.Forms.Padding(2)
        Me.txtHector6.Name = "txtHector6"
        Me.txtHector6.Size = New System.Drawing.Size(24, 21)
        Me.txtHector6.TabIndex = 21
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(2, 2)
        Me.Label117.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(53, 15)
        Me.Label117.TabIndex = 20
        Me.Label117.Text = "क्षेत्रफळ :"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(57, 289)
        Me.Label118.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(66, 18)
        Me.Label118.TabIndex = 39
        Me.Label118.Text = "द . लांबी :"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(218, 216)
        Me.Label119.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(57, 18)
        Me.Label119.TabIndex = 38
        Me.Label119.Text = "पू . लांबी :"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(29, 216)
        Me.Label120.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(66, 18)
        Me.Label120.TabIndex = 37
        Me.Label120.Text = "प . लांबी :"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(57, 173)
        Me.Label121.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(66, 18)
        Me.Label121.TabIndex = 36
        Me.Label121.Text = "उ . लांबी :"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Btn_Show4Sides6
        '
        Me.Btn_Show4Sides6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Btn_Show4Sides6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show4Sides6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Show4Sides6.Location = New System.Drawing.Point(3, 361)
        Me.Btn_Show4Sides6.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_Show4Sides6.Name = "Btn_Show4Sides6"
        Me.Btn_Show4Sides6.Size = New System.Drawing.Size(143, 28)
        Me.Btn_Show4Sides6.TabIndex = 35
        Me.Btn_Show4Sides6.Text = "प्लॉट 6 दाखवा (ग्राफ वर)"
        Me.Btn_Show4Sides6.UseVisualStyleBackColor = False
        '
        'TBWestLen6
        '
        Me.TBWestLen6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBWestLen6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBWestLen6.Location = New System.Drawing.Point(44, 236)
        Me.TBWestLen6.Margin = New System.Windows.Forms.Padding(2)
        Me.TBWestLen6.Name = "TBWestLen6"
        Me.TBWestLen6.Size = New System.Drawing.Size(52, 24)
        Me.TBWestLen6.TabIndex = 34
        Me.TBWestLen6.Text = "55"
        Me.TBWestLen6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBSouthLen6
        '
        Me.TBSouthLen6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBSouthLen6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBSouthLen6.Location = New System.Drawing.Point(130, 287)
        Me.TBSouthLen6.Margin = New System.Windows.Forms.Padding(2)
        Me.TBSouthLen6.Name = "TBSouthLen6"
        Me.TBSouthLen6.Size = New System.Drawing.Size(52, 24)
        Me.TBSouthLen6.TabIndex = 33
        Me.TBSouthLen6.Text = "55"
        Me.TBSouthLen6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBEastLen6
        '
        Me.TBEastLen6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBEastLen6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBEastLen6.Location = New System.Drawing.Point(218, 236)
        Me.TBEastLen6.Margin = New System.Windows.Forms.Padding(2)
        Me.TBEastLen6.Name = "TBEastLen6"
        Me.TBEastLen6.Size = New System.Drawing.Size(52, 24)
        Me.TBEastLen6.TabIndex = 32
        Me.TBEastLen6.Text = "55"
        Me.TBEastLen6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBNorthLen6
        '
        Me.TBNorthLen6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBNorthLen6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBNorthLen6.Location = New System.Drawing.Point(130, 170)
        Me.TBNorthLen6.Margin = New System.Windows.Forms.Padding(2)
        Me.TBNorthLen6.Name = "TBNorthLen6"
        Me.TBNorthLen6.Size = New System.Drawing.Size(52, 24)
        Me.TBNorthLen6.TabIndex = 31
        Me.TBNorthLen6.Text = "55"
        Me.TBNorthLen6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PictureBox11
        '
        Me.PictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(102, 195)
        Me.PictureBox11.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(112, 90)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 40
        Me.PictureBox11.TabStop = False
        '
        'GroupBox25
        '
        Me.GroupBox25.BackColor = System.Drawing.Color.Thistle
        Me.GroupBox25.Controls.Add(Me.Rad_LatDirectionHori6)
        Me.GroupBox25.Controls.Add(Me.Rad_LatDirectionVert6)
        Me.GroupBox25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox25.Location = New System.Drawing.Point(203, 36)
        Me.GroupBox25.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox25.Size = New System.Drawing.Size(98, 69)
        Me.GroupBox25.TabIndex = 49
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "लॅटरल दिशा :"
        '
        'Rad_LatDirectionHori6
        '
        Me.Rad_LatDirectionHori6.AutoSize = True
        Me.Rad_LatDirectionHori6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rad_LatDirectionHori6.Location = New System.Drawing.Point(2, 47)
        Me.Rad_LatDirectionHori6.Margin = New System.Windows.Forms.Padding(2)
        Me.Rad_LatDirectionHori6.Name = "Rad_LatDirectionHori6"
        Me.Rad_LatDirectionHori6.Size = New System.Drawing.Size(92, 17)
        Me.Rad_LatDirectionHori6.TabIndex = 24
        Me.Rad_LatDirectionHori6.Text = "आडव्या ओळी "
        Me.Rad_LatDirectionHori6.UseVisualStyleBackColor = True
        '
        'Rad_LatDirectionVert6
        '
        Me.Rad_LatDirectionVert6.AutoSize = True
        Me.Rad_LatDirectionVert6.Checked = True
        Me.Rad_LatDirectionVert6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rad_LatDirectionVert6.Location = New System.Drawing.Point(2, 23)
        Me.Rad_LatDirectionVert6.Margin = New System.Windows.Forms.Padding(2)
        Me.Rad_LatDirectionVert6.Name = "Rad_LatDirectionVert6"
        Me.Rad_LatDirectionVert6.Size = New System.Drawing.Size(80, 17)
        Me.Rad_LatDirectionVert6.TabIndex = 23
        Me.Rad_LatDirectionVert6.TabStop = True
        Me.Rad_LatDirectionVert6.Text = "उभ्या ओळी "
        Me.Rad_LatDirectionVert6.UseVisualStyleBackColor = True
        '
        'GroupBox26
        '
        Me.GroupBox26.BackColor = System.Drawing.Color.Thistle
        Me.GroupBox26.Controls.Add(Me.Label97)
        Me.GroupBox26.Controls.Add(Me.txtDist2Crops6)
        Me.GroupBox26.Controls.Add(Me.Label98)
        Me.GroupBox26.Controls.Add(Me.Label99)
        Me.GroupBox26.Controls.Add(Me.txtDist2lines6)
        Me.GroupBox26.Controls.Add(Me.Label100)
        Me.GroupBox26.Location = New System.Drawing.Point(3, 36)
        Me.GroupBox26.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox26.Size = New System.Drawing.Size(198, 69)
        Me.GroupBox26.TabIndex = 46
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "लागवड :"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(173, 44)
        Me.Label97.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(21, 13)
        Me.Label97.TabIndex = 20
        Me.Label97.Text = "मी."
        '
        'txtDist2Crops6
        '
        Me.txtDist2Crops6.Location = New System.Drawing.Point(123, 43)
        Me.txtDist2Crops6.Margin = New System.Windows.Forms.Padding(2)
        Me.txtDist2Crops6.Name = "txtDist2Crops6"
        Me.txtDist2Crops6.Size = New System.Drawing.Size(52, 21)
        Me.txtDist2Crops6.TabIndex = 19
        Me.txtDist2Crops6.Text = "1.82"
        Me.txtDist2Crops6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label98
        '
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(3, 43)
        Me.Label98.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(117, 16)
        Me.Label98.TabIndex = 18
        Me.Label98.Text = "दोन झाडांतील अंतर :"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(173, 20)
        Me.Label99.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(21, 13)
        Me.Label99.TabIndex = 17
        Me.Label99.Text = "मी."
        '
        'txtDist2lines6
        '
        Me.txtDist2lines6.Location = New System.Drawing.Point(122, 17)
        Me.txtDist2lines6.Margin = New System.Windows.Forms.Padding(2)
        Me.txtDist2lines6.Name = "txtDist2lines6"
        Me.txtDist2lines6.Size = New System.Drawing.Size(52, 21)
        Me.txtDist2lines6.TabIndex = 1
        Me.txtDist2lines6.Text = "2.74"
        Me.txtDist2lines6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label100
        '
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(2, 19)
        Me.Label100.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(117, 16)
        Me.Label100.TabIndex = 0
        Me.Label100.Text = "दोन ओळींतील अंतर :"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Num_Dripper6
        '
        Me.Num_Dripper6.Location = New System.Drawing.Point(266, 7)
        Me.Num_Dripper6.Margin = New System.Windows.Forms.Padding(2)
        Me.Num_Dripper6.Name = "Num_Dripper6"
        Me.Num_Dripper6.Size = New System.Drawing.Size(33, 21)
        Me.Num_Dripper6.TabIndex = 45
        Me.Num_Dripper6.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'cmb_Online6
        '
        Me.cmb_Online6.FormattingEnabled = True
        Me.cmb_Online6.Items.AddRange(New Object() {"ऑनलाईन", "इनलाईन"})
        Me.cmb_Online6.Location = New System.Drawing.Point(107, 7)
        Me.cmb_Online6.Margin = New System.Windows.Forms.Padding(2)
        Me.cmb_Online6.Name = "cmb_Online6"
        Me.cmb_Online6.Size = New System.Drawing.Size(83, 23)
        Me.cmb_Online6.TabIndex = 44
        Me.cmb_Online6.Text = "ऑनलाईन"
        '
        'Label101
        '
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Maroon
        Me.Label101.Location = New System.Drawing.Point(191, 0)
        Me.Label101.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(73, 34)
        Me.Label101.TabIndex = 43
        Me.Label101.Text = "ड्रिपर संख्या (प्रति झाड):"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmb_Pik6
        '
        Me.cmb_Pik6.FormattingEnabled = True
        Me.cmb_Pik6.Items.AddRange(New Object() {"ऊस", "केळी", "डाळिंब", "कपाशी", "मोसंबी", "सीताफळ", "कांदा", "टोमेटो", "संत्री", "द्राक्षे", "मका", "गहू"})
        Me.cmb_Pik6.Location = New System.Drawing.Point(40, 7)
        Me.cmb_Pik6.Margin = New System.Windows.Forms.Padding(2)
        Me.cmb_Pik6.Name = "cmb_Pik6"
        Me.cmb_Pik6.Size = New System.Drawing.Size(62, 23)
        Me.cmb_Pik6.TabIndex = 42
        '
        'Label102
        '
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Maroon
        Me.Label102.Location = New System.Drawing.Point(3, 5)
        Me.Label102.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(36, 23)
        Me.Label102.TabIndex = 41
        Me.Label102.Text = "पीक :"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox27
        '
        Me.GroupBox27.BackColor = System.Drawing.Color.Thistle
        Me.GroupBox27.Controls.Add(Me.Panel24)
        Me.GroupBox27.Controls.Add(Me.Label103)
        Me.GroupBox27.Controls.Add(Me.Label104)
        Me.GroupBox27.Controls.Add(Me.txtTotCrops6)
        Me.GroupBox27.Controls.Add(Me.txtTotLines6)
        Me.GroupBox27.Controls.Add(Me.txtCropinLine6)
        Me.GroupBox27.Controls.Add(Me.Panel25)
        Me.GroupBox27.Controls.Add(Me.Label105)
        Me.GroupBox27.Location = New System.Drawing.Point(3, 107)
        Me.GroupBox27.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox27.Size = New System.Drawing.Size(297, 58)
        Me.GroupBox27.TabIndex = 47
        Me.GroupBox27.TabStop = False
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Lavender
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel24.Location = New System.Drawing.Point(101, 7)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(4, 47)
        Me.Panel24.TabIndex = 27
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(105, 11)
        Me.Label103.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(93, 20)
        Me.Label103.TabIndex = 25
        Me.Label103.Text = "ओळींची संख्या :"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label104
        '
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(203, 11)
        Me.Label104.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(91, 20)
        Me.Label104.TabIndex = 24
        Me.Label104.Text = "एकूण झाडे :"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTotCrops6
        '
        Me.txtTotCrops6.Location = New System.Drawing.Point(219, 34)
        Me.txtTotCrops6.Margin = New System.Windows.Forms.Padding(2)
        Me.txtTotCrops6.Name = "txtTotCrops6"
        Me.txtTotCrops6.Size = New System.Drawing.Size(59, 21)
        Me.txtTotCrops6.TabIndex = 20
        '
        'txtTotLines6
        '
        Me.txtTotLines6.Location = New System.Drawing.Point(125, 34)
        Me.txtTotLines6.Margin = New System.Windows.Forms.Padding(2)
        Me.txtTotLines6.Name = "txtTotLines6"
        Me.txtTotLines6.Size = New System.Drawing.Size(53, 21)
        Me.txtTotLines6.TabIndex = 19
        Me.txtTotLines6.Text = "20"
        '
        'txtCropinLine6
        '
        Me.txtCropinLine6.Location = New System.Drawing.Point(25, 34)
        Me.txtCropinLine6.Margin = New System.Windows.Forms.Padding(2)
        Me.txtCropinLine6.Name = "txtCropinLine6"
        Me.txtCropinLine6.Size = New System.Drawing.Size(53, 21)
        Me.txtCropinLine6.TabIndex = 1
        Me.txtCropinLine6.Text = "30"
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Lavender
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel25.Location = New System.Drawing.Point(199, 7)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(4, 47)
        Me.Panel25.TabIndex = 26
        '
        'Label105
        '
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(2, 11)
        Me.Label105.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(98, 20)
        Me.Label105.TabIndex = 23
        Me.Label105.Text = "एका ओळीतील झाडे :"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnPrint1
        '
        Me.btnPrint1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint1.Location = New System.Drawing.Point(445, 572)
        Me.btnPrint1.Margin = New System.Windows.Forms.Padding(2)
        Me.btnPrint1.Name = "btnPrint1"
        Me.btnPrint1.Size = New System.Drawing.Size(140, 32)
        Me.btnPrint1.TabIndex = 4
        Me.btnPrint1.Text = "ग्राफ प्रिंट"
        Me.btnPrint1.UseVisualStyleBackColor = True
        '
        'Btn_fixPlot
        '
        Me.Btn_fixPlot.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_fixPlot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_fixPlot.Location = New System.Drawing.Point(10, 572)
        Me.Btn_fixPlot.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_fixPlot.Name = "Btn_fixPlot"
        Me.Btn_fixPlot.Size = New System.Drawing.Size(140, 32)
        Me.Btn_fixPlot.TabIndex = 1
        Me.Btn_fixPlot.Text = "प्लॉट फिक्स करा"
        Me.Btn_fixPlot.UseVisualStyleBackColor = True
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.LightYellow
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.Label82)
        Me.Panel21.Controls.Add(Me.Label83)
        Me.Panel21.Controls.Add(Me.Label84)
        Me.Panel21.Controls.Add(Me.Label81)
        Me.Panel21.Controls.Add(Me.Label80)
        Me.Panel21.Controls.Add(Me.Label79)
        Me.Panel21.Controls.Add(Me.PictureBox7)
        Me.Panel21.Controls.Add(Me.PictureBox9)
        Me.Panel21.Controls.Add(Me.PictureBox8)
        Me.Panel21.Location = New System.Drawing.Point(520, 412)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(250, 128)
        Me.Panel21.TabIndex = 9
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(58, 4)
        Me.Label82.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(186, 36)
        Me.Label82.TabIndex = 8
        Me.Label82.Text = "प्लॉटची मापे भरून 'प्लॉट दाखवा' दाबा"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(58, 44)
        Me.Label83.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(186, 36)
        Me.Label83.TabIndex = 7
        Me.Label83.Text = "कोपऱ्यावरील बिंदू ओढून प्लॉट जुळवा"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(58, 84)
        Me.Label84.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(186, 36)
        Me.Label84.TabIndex = 6
        Me.Label84.Text = "शेवटी 'प्लॉट फिक्स करा' दाबा"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(4, 93)
        Me.Label81.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(18, 18)
        Me.Label81.TabIndex = 5
        Me.Label81.Text = "3."
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(4, 53)
        Me.Label80.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(18, 18)
        Me.Label80.TabIndex = 4
        Me.Label80.Text = "2."
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(4, 13)
        Me.Label79.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(18, 18)
        Me.Label79.TabIndex = 3
        Me.Label79.Text = "1."
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(24, 7)
        Me.PictureBox7.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 0
        Me.PictureBox7.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(24, 87)
        Me.PictureBox9.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 2
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(24, 47)
        Me.PictureBox8.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 1
        Me.PictureBox8.TabStop = False
        '
        'PicSplitAnchor
        '
        Me.PicSplitAnchor.Image = CType(resources.GetObject("PicSplitAnchor.Image"), System.Drawing.Image)
        Me.PicSplitAnchor.Location = New System.Drawing.Point(860, 714)
        Me.PicSplitAnchor.Margin = New System.Windows.Forms.Padding(2)
        Me.PicSplitAnchor.Name = "PicSplitAnchor"
        Me.PicSplitAnchor.Size = New System.Drawing.Size(10, 10)
        Me.PicSplitAnchor.TabIndex = 65
        Me.PicSplitAnchor.TabStop = False
        Me.PicSplitAnchor.Visible = False
    End Sub

End Class
