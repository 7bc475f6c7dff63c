Partial Class frm_graph
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_graph))
        Me.Btn_Cock.Size = New System.Drawing.Size(184, 30)
        Me.Btn_Cock.TabIndex = 18
        Me.Btn_Cock.Text = "कॉक"
        Me.Btn_Cock.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Cock.UseVisualStyleBackColor = False
        '
        'Btn_Fert
        '
        Me.Btn_Fert.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_Fert.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Fert.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Fert.Image = CType(resources.GetObject("Btn_Fert.Image"), System.Drawing.Image)
        Me.Btn_Fert.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Fert.Location = New System.Drawing.Point(1, 122)
        Me.Btn_Fert.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Fert.Name = "Btn_Fert"
        Me.Btn_Fert.Size = New System.Drawing.Size(184, 30)
        Me.Btn_Fert.TabIndex = 17
        Me.Btn_Fert.Text = "फर्टिलायझर टँक"
        Me.Btn_Fert.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Fert.UseVisualStyleBackColor = False
        '
        'Btn_Bypass
        '
        Me.Btn_Bypass.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_Bypass.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Bypass.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Bypass.Image = CType(resources.GetObject("Btn_Bypass.Image"), System.Drawing.Image)
        Me.Btn_Bypass.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Bypass.Location = New System.Drawing.Point(1, 61)
        Me.Btn_Bypass.Margin = New System.Windows.Forms.Padding(0)
        Me.Btn_Bypass.Name = "Btn_Bypass"
        Me.Btn_Bypass.Size = New System.Drawing.Size(184, 29)
        Me.Btn_Bypass.TabIndex = 16
        Me.Btn_Bypass.Text = "बायपास"
        Me.Btn_Bypass.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Bypass.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Controls.Add(Me.Btn_ServiceS)
        Me.TabPage2.Controls.Add(Me.Btn_RainP)
        Me.TabPage2.Controls.Add(Me.Btn_EndC)
        Me.TabPage2.Controls.Add(Me.Btn_PumpC)
        Me.TabPage2.Controls.Add(Me.Btn_Sprinkler)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage2.Size = New System.Drawing.Size(185, 340)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "तुषार "
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Turquoise
        Me.GroupBox8.Controls.Add(Me.Btn_Bend4)
        Me.GroupBox8.Controls.Add(Me.Btn_Bend3)
        Me.GroupBox8.Controls.Add(Me.Btn_Bend2)
        Me.GroupBox8.Controls.Add(Me.Label1)
        Me.GroupBox8.Controls.Add(Me.Btn_Bend1)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(4, 143)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox8.Size = New System.Drawing.Size(178, 90)
        Me.GroupBox8.TabIndex = 5
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "बेंड"
        '
        'Btn_Bend4
        '
        Me.Btn_Bend4.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_Bend4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Bend4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Bend4.Image = CType(resources.GetObject("Btn_Bend4.Image"), System.Drawing.Image)
        Me.Btn_Bend4.Location = New System.Drawing.Point(133, 40)
        Me.Btn_Bend4.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_Bend4.Name = "Btn_Bend4"
        Me.Btn_Bend4.Size = New System.Drawing.Size(40, 40)
        Me.Btn_Bend4.TabIndex = 4
        Me.Btn_Bend4.UseVisualStyleBackColor = False
        '
        'Btn_Bend3
        '
        Me.Btn_Bend3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_Bend3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Bend3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Bend3.Image = CType(resources.GetObject("Btn_Bend3.Image"), System.Drawing.Image)
        Me.Btn_Bend3.Location = New System.Drawing.Point(91, 40)
        Me.Btn_Bend3.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_Bend3.Name = "Btn_Bend3"
        Me.Btn_Bend3.Size = New System.Drawing.Size(40, 40)
        Me.Btn_Bend3.TabIndex = 3
        Me.Btn_Bend3.UseVisualStyleBackColor = False
        '
        'Btn_Bend2
        '
        Me.Btn_Bend2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_Bend2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Bend2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Bend2.Image = CType(resources.GetObject("Btn_Bend2.Image"), System.Drawing.Image)
        Me.Btn_Bend2.Location = New System.Drawing.Point(49, 40)
        Me.Btn_Bend2.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_Bend2.Name = "Btn_Bend2"
        Me.Btn_Bend2.Size = New System.Drawing.Size(40, 40)
        Me.Btn_Bend2.TabIndex = 2
        Me.Btn_Bend2.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 19)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "दिशा निवडा :"
        '
        'Btn_Bend1
        '
        Me.Btn_Bend1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_Bend1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Bend1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Bend1.Image = CType(resources.GetObject("Btn_Bend1.Image"), System.Drawing.Image)
        Me.Btn_Bend1.Location = New System.Drawing.Point(7, 40)
        Me.Btn_Bend1.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_Bend1.Name = "Btn_Bend1"
        Me.Btn_Bend1.Size = New System.Drawing.Size(40, 40)
        Me.Btn_Bend1.TabIndex = 0
        Me.Btn_Bend1.UseVisualStyleBackColor = False
        '
        'Btn_ServiceS
        '
        Me.Btn_ServiceS.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_ServiceS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_ServiceS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_ServiceS.Image = CType(resources.GetObject("Btn_ServiceS.Image"), System.Drawing.Image)
        Me.Btn_ServiceS.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_ServiceS.Location = New System.Drawing.Point(96, 98)
        Me.Btn_ServiceS.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_ServiceS.Name = "Btn_ServiceS"
        Me.Btn_ServiceS.Size = New System.Drawing.Size(86, 41)
        Me.Btn_ServiceS.TabIndex = 4
        Me.Btn_ServiceS.Text = "सर्व्हिस" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "सॅडल"
        Me.Btn_ServiceS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_ServiceS.UseVisualStyleBackColor = False
        '
        'Btn_RainP
        '
        Me.Btn_RainP.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_RainP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_RainP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_RainP.Image = CType(resources.GetObject("Btn_RainP.Image"), System.Drawing.Image)
        Me.Btn_RainP.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_RainP.Location = New System.Drawing.Point(4, 98)
        Me.Btn_RainP.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_RainP.Name = "Btn_RainP"
        Me.Btn_RainP.Size = New System.Drawing.Size(86, 41)
        Me.Btn_RainP.TabIndex = 3
        Me.Btn_RainP.Text = "रेन" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "पाईप"
        Me.Btn_RainP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_RainP.UseVisualStyleBackColor = False
        '
        'Btn_EndC
        '
        Me.Btn_EndC.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_EndC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_EndC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_EndC.Image = CType(resources.GetObject("Btn_EndC.Image"), System.Drawing.Image)
        Me.Btn_EndC.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_EndC.Location = New System.Drawing.Point(96, 53)
        Me.Btn_EndC.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_EndC.Name = "Btn_EndC"
        Me.Btn_EndC.Size = New System.Drawing.Size(86, 41)
        Me.Btn_EndC.TabIndex = 2
        Me.Btn_EndC.Text = "एंड" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "कॅप"
        Me.Btn_EndC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_EndC.UseVisualStyleBackColor = False
        '
        'Btn_PumpC
        '
        Me.Btn_PumpC.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_PumpC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_PumpC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_PumpC.Image = CType(resources.GetObject("Btn_PumpC.Image"), System.Drawing.Image)
        Me.Btn_PumpC.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_PumpC.Location = New System.Drawing.Point(4, 53)
        Me.Btn_PumpC.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_PumpC.Name = "Btn_PumpC"
        Me.Btn_PumpC.Size = New System.Drawing.Size(86, 41)
        Me.Btn_PumpC.TabIndex = 1
        Me.Btn_PumpC.Text = "पंप" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "कनेक्टर"
        Me.Btn_PumpC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_PumpC.UseVisualStyleBackColor = False
        '
        'Btn_Sprinkler
        '
        Me.Btn_Sprinkler.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Btn_Sprinkler.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sprinkler.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Sprinkler.Image = CType(resources.GetObject("Btn_Sprinkler.Image"), System.Drawing.Image)
        Me.Btn_Sprinkler.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Sprinkler.Location = New System.Drawing.Point(4, 8)
        Me.Btn_Sprinkler.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_Sprinkler.Name = "Btn_Sprinkler"
        Me.Btn_Sprinkler.Size = New System.Drawing.Size(178, 41)
        Me.Btn_Sprinkler.TabIndex = 0
        Me.Btn_Sprinkler.Text = "स्प्रिंकलर"
        Me.Btn_Sprinkler.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Sprinkler.UseVisualStyleBackColor = False
        '
        'btn_ReadyGraph
        '
        Me.btn_ReadyGraph.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_ReadyGraph.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ReadyGraph.Location = New System.Drawing.Point(155, 572)
        Me.btn_ReadyGraph.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_ReadyGraph.Name = "btn_ReadyGraph"
        Me.btn_ReadyGraph.Size = New System.Drawing.Size(140, 32)
        Me.btn_ReadyGraph.TabIndex = 2
        Me.btn_ReadyGraph.Text = "तयार ग्राफ"
        Me.btn_ReadyGraph.UseVisualStyleBackColor = True
        '
        'btn_ClearPlot
        '
        Me.btn_ClearPlot.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_ClearPlot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ClearPlot.Location = New System.Drawing.Point(300, 572)
        Me.btn_ClearPlot.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_ClearPlot.Name = "btn_ClearPlot"
        Me.btn_ClearPlot.Size = New System.Drawing.Size(140, 32)
        Me.btn_ClearPlot.TabIndex = 3
        Me.btn_ClearPlot.Text = "प्लॉट पुसा"
        Me.btn_ClearPlot.UseVisualStyleBackColor = True
        '
        'PicDam
        '
        Me.PicDam.Image = CType(resources.GetObject("PicDam.Image"), System.Drawing.Image)
        Me.PicDam.Location = New System.Drawing.Point(10, 714)
        Me.PicDam.Margin = New System.Windows.Forms.Padding(2)
        Me.PicDam.Name = "PicDam"
        Me.PicDam.Size = New System.Drawing.Size(30, 30)
        Me.PicDam.TabIndex = 40
        Me.PicDam.TabStop = False
        Me.PicDam.Visible = False
        '
        'PicBorewell
        '
        Me.PicBorewell.Image = CType(resources.GetObject("PicBorewell.Image"), System.Drawing.Image)
        Me.PicBorewell.Location = New System.Drawing.Point(44, 714)
        Me.PicBorewell.Margin = New System.Windows.Forms.Padding(2)
        Me.PicBorewell.Name = "PicBorewell"
        Me.PicBorewell.Size = New System.Drawing.Size(30, 30)
        Me.PicBorewell.TabIndex = 41
        Me.PicBorewell.TabStop = False
        Me.PicBorewell.Visible = False
        '
        'PicWell
        '
        Me.PicWell.Image = CType(resources.GetObject("PicWell.Image"), System.Drawing.Image)
        Me.PicWell.Location = New System.Drawing.Point(78, 714)
        Me.PicWell.Margin = New System.Windows.Forms.Padding(2)
        Me.PicWell.Name = "PicWell"
        Me.PicWell.Size = New System.Drawing.Size(30, 30)
        Me.PicWell.TabIndex = 42
        Me.PicWell.TabStop = False
        Me.PicWell.Visible = False
        '
        'PicVentury
        '
        Me.PicVentury.Image = CType(resources.GetObject("PicVentury.Image"), System.Drawing.Image)
        Me.PicVentury.Location = New System.Drawing.Point(112, 714)
        Me.PicVentury.Margin = New System.Windows.Forms.Padding(2)
        Me.PicVentury.Name = "PicVentury"
        Me.PicVentury.Size = New System.Drawing.Size(30, 30)
        Me.PicVentury.TabIndex = 43
        Me.PicVentury.TabStop = False
        Me.PicVentury.Visible = False
        '
        'PicBypass
        '
        Me.PicBypass.Image = CType(resources.GetObject("PicBypass.Image"), System.Drawing.Image)
        Me.PicBypass.Location = New System.Drawing.Point(146, 714)
        Me.PicBypass.Margin = New System.Windows.Forms.Padding(2)
        Me.PicBypass.Name = "PicBypass"
        Me.PicBypass.Size = New System.Drawing.Size(30, 30)
        Me.PicBypass.TabIndex = 44
        Me.PicBypass.TabStop = False
        Me.PicBypass.Visible = False
        '
        'PicSand
        '
        Me.PicSand.Image = CType(resources.GetObject("PicSand.Image"), System.Drawing.Image)
        Me.PicSand.Location = New System.Drawing.Point(180, 714)
        Me.PicSand.Margin = New System.Windows.Forms.Padding(2)
        Me.PicSand.Name = "PicSand"
        Me.PicSand.Size = New System.Drawing.Size(30, 30)
        Me.PicSand.TabIndex = 45
        Me.PicSand.TabStop = False
        Me.PicSand.Visible = False
        '
        'PicScreen
        '
        Me.PicScreen.Image = CType(resources.GetObject("PicScreen.Image"), System.Drawing.Image)
        Me.PicScreen.Location = New System.Drawing.Point(214, 714)
        Me.PicScreen.Margin = New System.Windows.Forms.Padding(2)
        Me.PicScreen.Name = "PicScreen"
        Me.PicScreen.Size = New System.Drawing.Size(30, 30)
        Me.PicScreen.TabIndex = 46
        Me.PicScreen.TabStop = False
        Me.PicScreen.Visible = False
        '
        'PicFlush
        '
        Me.PicFlush.Image = CType(resources.GetObject("PicFlush.Image"), System.Drawing.Image)
        Me.PicFlush.Location = New System.Drawing.Point(248, 714)
        Me.PicFlush.Margin = New System.Windows.Forms.Padding(2)
        Me.PicFlush.Name = "PicFlush"
        Me.PicFlush.Size = New System.Drawing.Size(30, 30)
        Me.PicFlush.TabIndex = 47
        Me.PicFlush.TabStop = False
        Me.PicFlush.Visible = False
        '
        'PicFert
        '
        Me.PicFert.Image = CType(resources.GetObject("PicFert.Image"), System.Drawing.Image)
        Me.PicFert.Location = New System.Drawing.Point(282, 714)
        Me.PicFert.Margin = New System.Windows.Forms.Padding(2)
        Me.PicFert.Name = "PicFert"
        Me.PicFert.Size = New System.Drawing.Size(30, 30)
        Me.PicFert.TabIndex = 48
        Me.PicFert.TabStop = False
        Me.PicFert.Visible = False
        '
        'PicCock
        '
        Me.PicCock.Image = CType(resources.GetObject("PicCock.Image"), System.Drawing.Image)
        Me.PicCock.Location = New System.Drawing.Point(316, 714)
        Me.PicCock.Margin = New System.Windows.Forms.Padding(2)
        Me.PicCock.Name = "PicCock"
        Me.PicCock.Size = New System.Drawing.Size(30, 30)
        Me.PicCock.TabIndex = 49
        Me.PicCock.TabStop = False
        Me.PicCock.Visible = False
        '
        'PicDisk
        '
        Me.PicDisk.Image = CType(resources.GetObject("PicDisk.Image"), System.Drawing.Image)
        Me.PicDisk.Location = New System.Drawing.Point(350, 714)
        Me.PicDisk.Margin = New System.Windows.Forms.Padding(2)
        Me.PicDisk.Name = "PicDisk"
        Me.PicDisk.Size = New System.Drawing.Size(30, 30)
        Me.PicDisk.TabIndex = 50
        Me.PicDisk.TabStop = False
        Me.PicDisk.Visible = False
        '
        'PicEndC
        '
        Me.PicEndC.Image = CType(resources.GetObject("PicEndC.Image"), System.Drawing.Image)
        Me.PicEndC.Location = New System.Drawing.Point(384, 714)
        Me.PicEndC.Margin = New System.Windows.Forms.Padding(2)
        Me.PicEndC.Name = "PicEndC"
        Me.PicEndC.Size = New System.Drawing.Size(30, 30)
        Me.PicEndC.TabIndex = 51
        Me.PicEndC.TabStop = False
        Me.PicEndC.Visible = False
        '
        'PicSprinkler
        '
        Me.PicSprinkler.Image = CType(resources.GetObject("PicSprinkler.Image"), System.Drawing.Image)
        Me.PicSprinkler.Location = New System.Drawing.Point(418, 714)
        Me.PicSprinkler.Margin = New System.Windows.Forms.Padding(2)
        Me.PicSprinkler.Name = "PicSprinkler"
        Me.PicSprinkler.Size = New System.Drawing.Size(30, 30)
        Me.PicSprinkler.TabIndex = 52
        Me.PicSprinkler.TabStop = False
        Me.PicSprinkler.Visible = False
        '
        'PicPumpC
        '
        Me.PicPumpC.Image = CType(resources.GetObject("PicPumpC.Image"), System.Drawing.Image)
        Me.PicPumpC.Location = New System.Drawing.Point(452, 714)
        Me.PicPumpC.Margin = New System.Windows.Forms.Padding(2)
        Me.PicPumpC.Name = "PicPumpC"
        Me.PicPumpC.Size = New System.Drawing.Size(30, 30)
        Me.PicPumpC.TabIndex = 53
        Me.PicPumpC.TabStop = False
        Me.PicPumpC.Visible = False
        '
        'PicRainP
        '
        Me.PicRainP.Image = CType(resources.GetObject("PicRainP.Image"), System.Drawing.Image)
        Me.PicRainP.Location = New System.Drawing.Point(486, 714)
        Me.PicRainP.Margin = New System.Windows.Forms.Padding(2)
        Me.PicRainP.Name = "PicRainP"
        Me.PicRainP.Size = New System.Drawing.Size(30, 30)
        Me.PicRainP.TabIndex = 54
        Me.PicRainP.TabStop = False
        Me.PicRainP.Visible = False
        '
        'PicServiceS
        '
        Me.PicServiceS.Image = CType(resources.GetObject("PicServiceS.Image"), System.Drawing.Image)
        Me.PicServiceS.Location = New System.Drawing.Point(520, 714)
        Me.PicServiceS.Margin = New System.Windows.Forms.Padding(2)
        Me.PicServiceS.Name = "PicServiceS"
        Me.PicServiceS.Size = New System.Drawing.Size(30, 30)
        Me.PicServiceS.TabIndex = 55
        Me.PicServiceS.TabStop = False
        Me.PicServiceS.Visible = False
        '
        'PicBend3
        '
        Me.PicBend3.Image = CType(resources.GetObject("PicBend3.Image"), System.Drawing.Image)
        Me.PicBend3.Location = New System.Drawing.Point(554, 714)
        Me.PicBend3.Margin = New System.Windows.Forms.Padding(2)
        Me.PicBend3.Name = "PicBend3"
        Me.PicBend3.Size = New System.Drawing.Size(30, 30)
        Me.PicBend3.TabIndex = 56
        Me.PicBend3.TabStop = False
        Me.PicBend3.Visible = False
        '
        'PicBend1
        '
        Me.PicBend1.Image = CType(resources.GetObject("PicBend1.Image"), System.Drawing.Image)
        Me.PicBend1.Location = New System.Drawing.Point(588, 714)
        Me.PicBend1.Margin = New System.Windows.Forms.Padding(2)
        Me.PicBend1.Name = "PicBend1"
        Me.PicBend1.Size = New System.Drawing.Size(30, 30)
        Me.PicBend1.TabIndex = 57
        Me.PicBend1.TabStop = False
        Me.PicBend1.Visible = False
        '
        'PicBend2
        '
        Me.PicBend2.Image = CType(resources.GetObject("PicBend2.Image"), System.Drawing.Image)
        Me.PicBend2.Location = New System.Drawing.Point(622, 714)
        Me.PicBend2.Margin = New System.Windows.Forms.Padding(2)
        Me.PicBend2.Name = "PicBend2"
        Me.PicBend2.Size = New System.Drawing.Size(30, 30)
        Me.PicBend2.TabIndex = 58
        Me.PicBend2.TabStop = False
        Me.PicBend2.Visible = False
        '
        'PicBend4
        '
        Me.PicBend4.Image = CType(resources.GetObject("PicBend4.Image"), System.Drawing.Image)
        Me.PicBend4.Location = New System.Drawing.Point(656, 714)
        Me.PicBend4.Margin = New System.Windows.Forms.Padding(2)
        Me.PicBend4.Name = "PicBend4"
        Me.PicBend4.Size = New System.Drawing.Size(30, 30)
        Me.PicBend4.TabIndex = 59
        Me.PicBend4.TabStop = False
        Me.PicBend4.Visible = False
        '
        'PicMainH
        '
        Me.PicMainH.Image = CType(resources.GetObject("PicMainH.Image"), System.Drawing.Image)
        Me.PicMainH.Location = New System.Drawing.Point(690, 714)
        Me.PicMainH.Margin = New System.Windows.Forms.Padding(2)
        Me.PicMainH.Name = "PicMainH"
        Me.PicMainH.Size = New System.Drawing.Size(30, 30)
        Me.PicMainH.TabIndex = 60
        Me.PicMainH.TabStop = False
        Me.PicMainH.Visible = False
        '
        'PicSubmainH
        '
        Me.PicSubmainH.Image = CType(resources.GetObject("PicSubmainH.Image"), System.Drawing.Image)
        Me.PicSubmainH.Location = New System.Drawing.Point(724, 714)
        Me.PicSubmainH.Margin = New System.Windows.Forms.Padding(2)
        Me.PicSubmainH.Name = "PicSubmainH"
        Me.PicSubmainH.Size = New System.Drawing.Size(30, 30)
        Me.PicSubmainH.TabIndex = 61
        Me.PicSubmainH.TabStop = False
        Me.PicSubmainH.Visible = False
        '
        'PicSubmainV
        '
        Me.PicSubmainV.Image = CType(resources.GetObject("PicSubmainV.Image"), System.Drawing.Image)
        Me.PicSubmainV.Location = New System.Drawing.Point(758, 714)
        Me.PicSubmainV.Margin = New System.Windows.Forms.Padding(2)
        Me.PicSubmainV.Name = "PicSubmainV"
        Me.PicSubmainV.Size = New System.Drawing.Size(30, 30)
        Me.PicSubmainV.TabIndex = 62
        Me.PicSubmainV.TabStop = False
        Me.PicSubmainV.Visible = False
        '
        'PicMainV
        '
        Me.PicMainV.Image = CType(resources.GetObject("PicMainV.Image"), System.Drawing.Image)
        Me.PicMainV.Location = New System.Drawing.Point(792, 714)
        Me.PicMainV.Margin = New System.Windows.Forms.Padding(2)
        Me.PicMainV.Name = "PicMainV"
        Me.PicMainV.Size = New System.Drawing.Size(30, 30)
        Me.PicMainV.TabIndex = 63
        Me.PicMainV.TabStop = False
        Me.PicMainV.Visible = False
        '
        'PicAnchor
        '
        Me.PicAnchor.Image = CType(resources.GetObject("PicAnchor.Image"), System.Drawing.Image)
        Me.PicAnchor.Location = New System.Drawing.Point(826, 714)
        Me.PicAnchor.Margin = New System.Windows.Forms.Padding(2)
        Me.PicAnchor.Name = "PicAnchor"
        Me.PicAnchor.Size = New System.Drawing.Size(10, 10)
        Me.PicAnchor.TabIndex = 64
        Me.PicAnchor.TabStop = False
        Me.PicAnchor.Visible = False
        '
        'PanelSelected
        '
        Me.PanelSelected.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelSelected.Controls.Add(Me.btnCopy)
        Me.PanelSelected.Controls.Add(Me.GBHW)
        Me.PanelSelected.Controls.Add(Me.Btn_Delete)
        Me.PanelSelected.Controls.Add(Me.lblSelected)
        Me.PanelSelected.Location = New System.Drawing.Point(10, 608)
        Me.PanelSelected.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelSelected.Name = "PanelSelected"
        Me.PanelSelected.Size = New System.Drawing.Size(580, 62)
        Me.PanelSelected.TabIndex = 6
        Me.PanelSelected.Visible = False
        '
        'btnCopy
        '
        Me.btnCopy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCopy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCopy.Location = New System.Drawing.Point(6, 14)
        Me.btnCopy.Margin = New System.Windows.Forms.Padding(2)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(90, 32)
        Me.btnCopy.TabIndex = 0
        Me.btnCopy.Text = "कॉपी"
        Me.btnCopy.UseVisualStyleBackColor = True
        '
        'GBHW
        '
        Me.GBHW.BackColor = System.Drawing.Color.Gainsboro
        Me.GBHW.Controls.Add(Me.lblWidth)
        Me.GBHW.Controls.Add(Me.Label10)
        Me.GBHW.Controls.Add(Me.lblHeight)
        Me.GBHW.Controls.Add(Me.Label8)
        Me.GBHW.Controls.Add(Me.lblLen)
        Me.GBHW.Controls.Add(Me.Label2)
        Me.GBHW.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBHW.Location = New System.Drawing.Point(200, 1)
        Me.GBHW.Margin = New System.Windows.Forms.Padding(2)
        Me.GBHW.Name = "GBHW"
        Me.GBHW.Padding = New System.Windows.Forms.Padding(2)
        Me.GBHW.Size = New System.Drawing.Size(370, 56)
        Me.GBHW.TabIndex = 2
        Me.GBHW.TabStop = False
        Me.GBHW.Text = "माप"
        '
        'lblWidth
        '
        Me.lblWidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWidth.Location = New System.Drawing.Point(300, 24)
        Me.lblWidth.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblWidth.Name = "lblWidth"
        Me.lblWidth.Size = New System.Drawing.Size(60, 18)
        Me.lblWidth.TabIndex = 5
        Me.lblWidth.Text = "0"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(245, 24)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 18)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "रुंदी :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHeight
        '
        Me.lblHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeight.Location = New System.Drawing.Point(180, 24)
        Me.lblHeight.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblHeight.Name = "lblHeight"
        Me.lblHeight.Size = New System.Drawing.Size(60, 18)
        Me.lblHeight.TabIndex = 3
        Me.lblHeight.Text = "0"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(125, 24)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 18)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "उंची :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLen
        '
        Me.lblLen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLen.Location = New System.Drawing.Point(60, 24)
        Me.lblLen.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLen.Name = "lblLen"
        Me.lblLen.Size = New System.Drawing.Size(60, 18)
        Me.lblLen.TabIndex = 1
        Me.lblLen.Text = "0"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(5, 24)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 18)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "लांबी :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Btn_Delete
        '
        Me.Btn_Delete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Delete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Delete.Location = New System.Drawing.Point(102, 14)
        Me.Btn_Delete.Margin = New System.Windows.Forms.Padding(2)
        Me.Btn_Delete.Name = "Btn_Delete"
        Me.Btn_Delete.Size = New System.Drawing.Size(90, 32)
        Me.Btn_Delete.TabIndex = 1
        Me.Btn_Delete.Text = "डिलीट"
        Me.Btn_Delete.UseVisualStyleBackColor = True
        '
        'lblSelected
        '
        Me.lblSelected.Location = New System.Drawing.Point(6, 48)
        Me.lblSelected.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblSelected.Name = "lblSelected"
        Me.lblSelected.Size = New System.Drawing.Size(30, 12)
        Me.lblSelected.TabIndex = 3
        Me.lblSelected.Text = "0"
        Me.lblSelected.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lblSelectedLine)
        Me.Panel3.Controls.Add(Me.Label87)
        Me.Panel3.Controls.Add(Me.Label77)
        Me.Panel3.Controls.Add(Me.txt_AllCrops)
        Me.Panel3.Controls.Add(Me.Label76)
        Me.Panel3.Controls.Add(Me.txt_AllGatNo)
        Me.Panel3.Controls.Add(Me.btnPrint2)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.TxtScale)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.TabControl2)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.Location = New System.Drawing.Point(770, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(318, 749)
        Me.Panel3.TabIndex = 8
        '
        'lblSelectedLine
        '
        Me.lblSelectedLine.AutoSize = True
        Me.lblSelectedLine.Location = New System.Drawing.Point(170, 538)
        Me.lblSelectedLine.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblSelectedLine.Name = "lblSelectedLine"
        Me.lblSelectedLine.Size = New System.Drawing.Size(17, 15)
        Me.lblSelectedLine.TabIndex = 11
        Me.lblSelectedLine.Text = "-1"
        Me.lblSelectedLine.Visible = False
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(4, 454)
        Me.Label87.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(72, 15)
        Me.Label87.TabIndex = 10
        Me.Label87.Text = "सर्व प्लॉट :"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(4, 504)
        Me.Label77.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(37, 15)
        Me.Label77.TabIndex = 9
        Me.Label77.Text = "पिके :"
        '
        'txt_AllCrops
        '
        Me.txt_AllCrops.Location = New System.Drawing.Point(60, 501)
        Me.txt_AllCrops.Margin = New System.Windows.Forms.Padding(2)
        Me.txt_AllCrops.Name = "txt_AllCrops"
        Me.txt_AllCrops.Size = New System.Drawing.Size(250, 21)
        Me.txt_AllCrops.TabIndex = 8
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(4, 478)
        Me.Label76.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(40, 15)
        Me.Label76.TabIndex = 7
        Me.Label76.Text = "गट नं :"
        '
        'txt_AllGatNo
        '
        Me.txt_AllGatNo.Location = New System.Drawing.Point(60, 475)
        Me.txt_AllGatNo.Margin = New System.Windows.Forms.Padding(2)
        Me.txt_AllGatNo.Name = "txt_AllGatNo"
        Me.txt_AllGatNo.Size = New System.Drawing.Size(250, 21)
        Me.txt_AllGatNo.TabIndex = 6
        '
        'btnPrint2
        '
        Me.btnPrint2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint2.Location = New System.Drawing.Point(4, 530)
        Me.btnPrint2.Margin = New System.Windows.Forms.Padding(2)
        Me.btnPrint2.Name = "btnPrint2"
        Me.btnPrint2.Size = New System.Drawing.Size(150, 30)
        Me.btnPrint2.TabIndex = 5
        Me.btnPrint2.Text = "कोरा ग्राफ प्रिंट"
        Me.btnPrint2.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(56, 7)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(62, 15)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "1 से.मी. ="
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(168, 7)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 15)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "मीटर"
        '
        'TxtScale
        '
        Me.TxtScale.Location = New System.Drawing.Point(125, 4)
        Me.TxtScale.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtScale.Name = "TxtScale"
        Me.TxtScale.Size = New System.Drawing.Size(40, 21)
        Me.TxtScale.TabIndex = 2
        Me.TxtScale.Text = "10"
        Me.TxtScale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(4, 7)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 15)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "स्केल :"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Location = New System.Drawing.Point(3, 30)
        Me.TabControl2.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(310, 418)
        Me.TabControl2.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TabPage3.Controls.Add(Me.btn_Dishabadal)
        Me.TabPage3.Controls.Add(Me.SplitSouth1)
        Me.TabPage3.Controls.Add(Me.SplitEast1)
        Me.TabPage3.Controls.Add(Me.SplitWest1)
        Me.TabPage3.Controls.Add(Me.SplitNorth1)
        Me.TabPage3.Controls.Add(Me.Panel16)
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Controls.Add(Me.Num_Dripper1)
        Me.TabPage3.Controls.Add(Me.cmb_Online1)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Controls.Add(Me.cmb_Pik1)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.Btn_Show4Sides1)
        Me.TabPage3.Controls.Add(Me.TBWestLen1)
        Me.TabPage3.Controls.Add(Me.TBSouthLen1)
        Me.TabPage3.Controls.Add(Me.TBEastLen1)
        Me.TabPage3.Controls.Add(Me.TBNorthLen1)
        Me.TabPage3.Controls.Add(Me.PictureBox3)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage3.Size = New System.Drawing.Size(302, 390)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Plot 1"
        '
        'btn_Dishabadal
        '
        Me.btn_Dishabadal.BackColor = System.Drawing.Color.White
        Me.btn_Dishabadal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Dishabadal.Image = CType(resources.GetObject("btn_Dishabadal.Image"), System.Drawing.Image)
        Me.btn_Dishabadal.Location = New System.Drawing.Point(243, 268)
        Me.btn_Dishabadal.Name = "btn_Dishabadal"
        Me.btn_Dishabadal.Size = New System.Drawing.Size(58, 46)
        Me.btn_Dishabadal.TabIndex = 55
        Me.btn_Dishabadal.UseVisualStyleBackColor = False
        '
        'SplitSouth1
        '
        Me.SplitSouth1.Appearance = System.Windows.Forms.Appearance.Button
        Me.SplitSouth1.AutoSize = True
        Me.SplitSouth1.BackColor = System.Drawing.Color.White
        Me.SplitSouth1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SplitSouth1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitSouth1.ForeColor = System.Drawing.Color.Red
        Me.SplitSouth1.Location = New System.Drawing.Point(181, 292)
        Me.SplitSouth1.Name = "SplitSouth1"
        Me.SplitSouth1.Size = New System.Drawing.Size(37, 23)
        Me.SplitSouth1.TabIndex = 54
        Me.SplitSouth1.Text = "□ □"
        Me.SplitSouth1.UseVisualStyleBackColor = False
        Me.SplitSouth1.Visible = False
        '
        'SplitEast1
        '
        Me.SplitEast1.Appearance = System.Windows.Forms.Appearance.Button
        Me.SplitEast1.AutoSize = True
        Me.SplitEast1.BackColor = System.Drawing.Color.White
        Me.SplitEast1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SplitEast1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitEast1.ForeColor = System.Drawing.Color.Red
        Me.SplitEast1.Location = New System.Drawing.Point(265, 240)
        Me.SplitEast1.Name = "SplitEast1"
        Me.SplitEast1.Size = New System.Drawing.Size(37, 23)
        Me.SplitEast1.TabIndex = 53
        Me.SplitEast1.Text = "□ □"
        Me.SplitEast1.UseVisualStyleBackColor = False
        Me.SplitEast1.Visible = False
        '
        'SplitWest1
        '
        Me.SplitWest1.Appearance = System.Windows.Forms.Appearance.Button
        Me.SplitWest1.AutoSize = True
        Me.SplitWest1.BackColor = System.Drawing.Color.White
        Me.SplitWest1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SplitWest1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitWest1.ForeColor = System.Drawing.Color.Red
        Me.SplitWest1.Location = New System.Drawing.Point(0, 240)
        Me.SplitWest1.Name = "SplitWest1"
        Me.SplitWest1.Size = New System.Drawing.Size(37, 23)
        Me.SplitWest1.TabIndex = 52
        Me.SplitWest1.Text = "□ □"
        Me.SplitWest1.UseVisualStyleBackColor = False
        Me.SplitWest1.Visible = False
        '
        'SplitNorth1
        '
        Me.SplitNorth1.Appearance = System.Windows.Forms.Appearance.Button
        Me.SplitNorth1.AutoSize = True
        Me.SplitNorth1.BackColor = System.Drawing.Color.White
        Me.SplitNorth1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SplitNorth1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitNorth1.ForeColor = System.Drawing.Color.Red
        Me.SplitNorth1.Location = New System.Drawing.Point(181, 173)
        Me.SplitNorth1.Name = "SplitNorth1"
        Me.SplitNorth1.Size = New System.Drawing.Size(37, 23)
        Me.SplitNorth1.TabIndex = 51
        Me.SplitNorth1.Text = "□ □"
        Me.SplitNorth1.UseVisualStyleBackColor = False
        Me.SplitNorth1.Visible = False
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel16.Location = New System.Drawing.Point(201, 40)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(4, 52)
        Me.Panel16.TabIndex = 50
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Turquoise
        Me.GroupBox7.Controls.Add(Me.Rad_LatDirectionHori1)
        Me.GroupBox7.Controls.Add(Me.Rad_LatDirectionVert1)
        Me.GroupBox7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox7.Location = New System.Drawing.Point(206, 32)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox7.Size = New System.Drawing.Size(94, 62)
        Me.GroupBox7.TabIndex = 49
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "लॅटरल दिशा :"
        '
        'Rad_LatDirectionHori1
        '
        Me.Rad_LatDirectionHori1.AutoSize = True
        Me.Rad_LatDirectionHori1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rad_LatDirectionHori1.Location = New System.Drawing.Point(2, 42)
        Me.Rad_LatDirectionHori1.Margin = New System.Windows.Forms.Padding(2)
        Me.Rad_LatDirectionHori1.Name = "Rad_LatDirectionHori1"
        Me.Rad_LatDirectionHori1.Size = New System.Drawing.Size(92, 17)
        Me.Rad_LatDirectionHori1.TabIndex = 24
        Me.Rad_LatDirectionHori1.Text = "आडव्या ओळी "
        Me.Rad_LatDirectionHori1.UseVisualStyleBackColor = True
        '
        'Rad_LatDirectionVert1
        '
        Me.Rad_LatDirectionVert1.AutoSize = True
        Me.Rad_LatDirectionVert1.Checked = True
        Me.Rad_LatDirectionVert1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rad_LatDirectionVert1.Location = New System.Drawing.Point(2, 18)
        Me.Rad_LatDirectionVert1.Margin = New System.Windows.Forms.Padding(2)
        Me.Rad_LatDirectionVert1.Name = "Rad_LatDirectionVert1"
        Me.Rad_LatDirectionVert1.Size = New System.Drawing.Size(80, 17)
        Me.Rad_LatDirectionVert1.TabIndex = 23
        Me.Rad_LatDirectionVert1.TabStop = True
        Me.Rad_LatDirectionVert1.Text = "उभ्या ओळी "
        Me.Rad_LatDirectionVert1.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Turquoise
        Me.GroupBox6.Controls.Add(Me.Panel6)
        Me.GroupBox6.Controls.Add(Me.txt_GatNo1)
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.Controls.Add(Me.txtAcre1)
        Me.GroupBox6.Controls.Add(Me.Label22)
        Me.GroupBox6.Controls.Add(Me.txtHector1)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Location = New System.Drawing.Point(2, 316)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox6.Size = New System.Drawing.Size(297, 44)
        Me.GroupBox6.TabIndex = 48
        Me.GroupBox6.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Location = New System.Drawing.Point(145, 7)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(4, 35)
        Me.Panel6.TabIndex = 28
        '
        'txt_GatNo1
        '
        Me.txt_GatNo1.Location = New System.Drawing.Point(205, 14)
        Me.txt_GatNo1.Margin = New System.Windows.Forms.Padding(2)
        Me.txt_GatNo1.Name = "txt_GatNo1"
        Me.txt_GatNo1.Size = New System.Drawing.Size(68, 21)
        Me.txt_GatNo1.TabIndex = 26
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(162, 17)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 15)
        Me.Label24.TabIndex = 25
        Me.Label24.Text = "गट नं :"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(95, 23)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(30, 15)
        Me.Label23.TabIndex = 24
        Me.Label23.Text = "आर "
        '
        'txtAcre1
        '
        Me.txtAcre1.Location = New System.Drawing.Point(59, 20)
        Me.txtAcre1.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAcre1.Name = "txtAcre1"
        Me.txtAcre1.Size = New System.Drawing.Size(34, 21)
        Me.txtAcre1.TabIndex = 23
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(39, 23)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(21, 15)
        Me.Label22.TabIndex = 22
        Me.Label22.Text = "हे. "
        '
        'txtHector1
        '
        Me.txtHector1.Location = New System.Drawing.Point(14, 20)
        Me.txtHector1.Margin = New System.Windows.Forms.Padding(2)
        Me.txtHector1.Name = "txtHector1"
        Me.txtHector1.Size = New System.Drawing.Size(24, 21)
        Me.txtHector1.TabIndex = 21
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(2, 2)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 15)
        Me.Label18.TabIndex = 20
        Me.Label18.Text = "क्षेत्रफळ :"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Turquoise
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.txtDist2Crops1)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.txtDist2lines1)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Location = New System.Drawing.Point(3, 32)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Size = New System.Drawing.Size(197, 62)
        Me.GroupBox4.TabIndex = 46
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "लागवड :"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(173, 39)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(21, 13)
        Me.Label16.TabIndex = 20
        Me.Label16.Text = "मी."
        '
        'txtDist2Crops1
        '
        Me.txtDist2Crops1.Location = New System.Drawing.Point(123, 38)
        Me.txtDist2Crops1.Margin = New System.Windows.Forms.Padding(2)
        Me.txtDist2Crops1.Name = "txtDist2Crops1"
        Me.txtDist2Crops1.Size = New System.Drawing.Size(52, 21)
        Me.txtDist2Crops1.TabIndex = 19
        Me.txtDist2Crops1.Text = "1.82"
        Me.txtDist2Crops1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(3, 38)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(117, 16)
        Me.Label17.TabIndex = 18
        Me.Label17.Text = "दोन झाडांतील अंतर :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(173, 20)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(21, 13)
        Me.Label15.TabIndex = 17
        Me.Label15.Text = "मी."
        '
        'txtDist2lines1
        '
        Me.txtDist2lines1.Location = New System.Drawing.Point(122, 17)
        Me.txtDist2lines1.Margin = New System.Windows.Forms.Padding(2)
        Me.txtDist2lines1.Name = "txtDist2lines1"
        Me.txtDist2lines1.Size = New System.Drawing.Size(52, 21)
        Me.txtDist2lines1.TabIndex = 1
        Me.txtDist2lines1.Text = "2.74"
        Me.txtDist2lines1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(2, 19)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(117, 16)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "दोन ओळींतील अंतर :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Num_Dripper1
        '
        Me.Num_Dripper1.Location = New System.Drawing.Point(266, 6)
        Me.Num_Dripper1.Margin = New System.Windows.Forms.Padding(2)
        Me.Num_Dripper1.Name = "Num_Dripper1"
        Me.Num_Dripper1.Size = New System.Drawing.Size(33, 21)
        Me.Num_Dripper1.TabIndex = 45
        Me.Num_Dripper1.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'cmb_Online1
        '
        Me.cmb_Online1.FormattingEnabled = True
        Me.cmb_Online1.Items.AddRange(New Object() {"ऑनलाईन", "इनलाईन"})
        Me.cmb_Online1.Location = New System.Drawing.Point(107, 6)
        Me.cmb_Online1.Margin = New System.Windows.Forms.Padding(2)
        Me.cmb_Online1.Name = "cmb_Online1"
        Me.cmb_Online1.Size = New System.Drawing.Size(83, 23)
        Me.cmb_Online1.TabIndex = 44
        Me.cmb_Online1.Text = "ऑनलाईन"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(191, 0)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(73, 32)
        Me.Label13.TabIndex = 43
        Me.Label13.Text = "ड्रिपर संख्या (प्रति झाड):"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmb_Pik1
        '
        Me.cmb_Pik1.FormattingEnabled = True
        Me.cmb_Pik1.Items.AddRange(New Object() {"ऊस", "केळी", "डाळिंब", "कपाशी", "मोसंबी", "सीताफळ", "कांदा", "टोमेटो", "संत्री", "द्राक्षे", "मका", "गहू"})
        Me.cmb_Pik1.Location = New System.Drawing.Point(40, 6)
        Me.cmb_Pik1.Margin = New System.Windows.Forms.Padding(2)
        Me.cmb_Pik1.Name = "cmb_Pik1"
        Me.cmb_Pik1.Size = New System.Drawing.Size(62, 23)
        Me.cmb_Pik1.TabIndex = 42
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
    End Sub

End Class
