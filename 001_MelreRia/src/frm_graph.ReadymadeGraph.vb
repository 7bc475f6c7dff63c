' Builds a scaled sketch of a field layout on Pic1 for the first set, and cleans up numeric input
' in the text boxes for sets 2 to 6. ReadymadeGraph sets the shared flags cmnd, fixPlot and
' clicktoshowgraph. It then copies each side-length box's text into its Tag and turns the first
' set's North and West lengths into pixel sizes. Next it creates controls and line shapes through
' CreateMyControl and CreateShape and places them by index in Pic_Control and Shapes, which only
' works when the Create calls run first and in the order written. The TextChanged handlers all
' follow one pattern: convert the text with ConvertGoogleNumericToEnglish, keep it if it parses as
' a Decimal, move the caret to the end, then call the matching calcSides or calcArea routine where
' there is one.
Partial Public Class frm_graph
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Only forwards to ReadymadeGraph, so a click and a direct call to the Public method produce
    ''' the same drawing.
    ''' </summary>
    Private Sub btn_ReadyGraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ReadyGraph.Click
        ReadymadeGraph()
    End Sub

    ''' <summary>
    ''' Places every piece at a fixed pixel offset from the point passed to AnchorPosPlot, with
    ''' lengths stretched by PicHoriz and PicVert. It ends by passing the highest Pic_Control index
    ''' it placed to giveplotsize.
    ''' </summary>
    Public Sub ReadymadeGraph()
        ' Any line that throws is skipped and the method carries on. A blank or non-numeric side
        ' box therefore leaves PicHoriz or PicVert at 0, and the layout is still drawn with
        ' zero-length pipes instead of stopping.
        On Error Resume Next
        Dim i As Integer
        ' These shared fields are set before any control is built, so code that reads them during
        ' creation already sees cmnd = "Plot1_4", fixPlot off and clicktoshowgraph on.
        cmnd = "Plot1_4"
        fixPlot = False
        clicktoshowgraph = True

        ' Stores the current text of all 24 side boxes (four sides for each of six sets) in their
        ' Tag properties. This keeps a snapshot of the values in force when this graph was drawn,
        ' even if the boxes are edited later.
        TBEastLen1.Tag = TBEastLen1.Text
        TBSouthLen1.Tag = TBSouthLen1.Text
        TBNorthLen1.Tag = TBNorthLen1.Text
        TBWestLen1.Tag = TBWestLen1.Text

        TBEastLen2.Tag = TBEastLen2.Text
        TBSouthLen2.Tag = TBSouthLen2.Text
        TBNorthLen2.Tag = TBNorthLen2.Text
        TBWestLen2.Tag = TBWestLen2.Text

        TBEastLen3.Tag = TBEastLen3.Text
        TBSouthLen3.Tag = TBSouthLen3.Text
        TBNorthLen3.Tag = TBNorthLen3.Text
        TBWestLen3.Tag = TBWestLen3.Text

        TBEastLen4.Tag = TBEastLen4.Text
        TBSouthLen4.Tag = TBSouthLen4.Text
        TBNorthLen4.Tag = TBNorthLen4.Text
        TBWestLen4.Tag = TBWestLen4.Text

        TBEastLen5.Tag = TBEastLen5.Text
        TBSouthLen5.Tag = TBSouthLen5.Text
        TBNorthLen5.Tag = TBNorthLen5.Text
        TBWestLen5.Tag = TBWestLen5.Text

        TBEastLen6.Tag = TBEastLen6.Text
        TBSouthLen6.Tag = TBSouthLen6.Text
        TBNorthLen6.Tag = TBNorthLen6.Text
        TBWestLen6.Tag = TBWestLen6.Text


        ' Called once, before any control or shape is created for this drawing.
        AnchorPosPlot(120, 560)
        ' With TxtScale at 10 the factor is 1, and at 5 it is 2, so smaller scale entries draw
        ' larger. Val of "0" or blank gives 0, which makes the Single division infinite. The
        ' Integer conversions below then fail and, under Resume Next, PicHoriz and PicVert stay 0.
        Dim scaleFac As Single = 10 / Val(TxtScale.Text)  '10 meter width of field
        ' Horizontal pixel length comes from TBNorthLen1 and vertical from TBWestLen1. The DPI
        ' term is rounded to an Integer before multiplying: with edpiX = 96, 96 * 0.0394 = 3.78
        ' rounds to 4, so a North length of 50 at scaleFac 1 gives PicHoriz = 200.
        Dim PicHoriz As Integer = CInt(TBNorthLen1.Text) * CInt(edpiX * 0.0394) * scaleFac
        Dim PicVert As Integer = CInt(TBWestLen1.Text) * CInt(edpiY * 0.0394) * scaleFac

        ' The two set types "तुषार" and "रेन गन" share one layout with a bend, a vertical main and
        ' a horizontal submain. Every other type takes the Else branch with the control chain and
        ' two laterals.
        If mdiForm.cmb_SetType.Text = "तुषार" Or mdiForm.cmb_SetType.Text = "रेन गन" Then
            CreateMyControl("Pic_Bend2") 'well bend outside field area
            CreateShape("Pic_MainV") 'drawing vertical main pipeline
            CreateMyControl("Pic_PumpC") 'well circle inside the field
            CreateShape("Pic_MainV") 'drawing vertical main pipeline inside field
            CreateShape("Pic_SubmainH") 'drawing horizontal main pipeline
            CreateMyControl("Pic_Well") 'circle of the well
            CreateMyControl("Pic_EndC") 'circle of the end of line

            ' Pic_Control(0..3) and Shapes(0..2) are addressed by index right after the Create
            ' calls above. Reordering or removing any of those calls shifts which piece each index
            ' moves.
            Pic_Control(0).Location = New Point(91, 513) 'bend well
            Dim SHP As LineShape = Shapes(0)        'joining bend well with vertical main pipe
            SHP.StartPoint = New Point(95, 518)
            SHP.EndPoint = New Point(95, 560)
            ' Each shape change is followed by Pic1.Invalidate so the picture box repaints with
            ' the new line ends.
            Pic1.Invalidate()
            Pic_Control(1).Location = New Point(88, 560) 'circle well
            SHP = Shapes(1)
            SHP.StartPoint = New Point(95, 580)               'vertical pipe immediately after the well circle till submain
            SHP.EndPoint = New Point(95, 620)
            Pic1.Invalidate()
            SHP = Shapes(2)
            SHP.StartPoint = New Point(98, 518)                       'horizontal submain pipeline drawing for the scale of TBNorthLen
            ' The submain starts at x 98 and runs PicHoriz + 10 pixels. It ends at 108 + PicHoriz,
            ' the same x where the end-of-submain circle is placed two lines below, so the circle
            ' sits on the pipe end. With PicHoriz 200 both are at 308.
            SHP.EndPoint = New Point(98 + PicHoriz + 10, 518)
            Pic1.Invalidate()
            Pic_Control(2).Location = New Point(89, 622) 'end of row circle
            Pic_Control(3).Location = New Point(108 + PicHoriz, 518) 'end of submain circle
            If mdiForm.cmb_SetType.Text = "रेन गन" Then
                CreateMyControl("Pic_Sprinkler")
                ' A single sprinkler is centred over the submain at 100 + PicHoriz / 2, for
                ' example x 200 when PicHoriz is 200. Index 4 is the last one placed, so i = 4.
                Pic_Control(4).Location = New Point(100 + PicHoriz / 2, 495) 'circle of rain gun
                i = 4
            Else
                ' Spacing is (PicHoriz - 15) divided by the crop count from txtCropinLine1. For
                ' PicHoriz 200 and 4 crops that is 46.25, stored as 46. A count of 0 makes this
                ' division fail, and Resume Next skips it.
                Dim gap As Integer = (PicHoriz - 15) / CInt(txtCropinLine1.Text)
                Dim j As Integer
                ' Sprinkler j goes to Pic_Control(3 + j), after the four fixed pieces. gap adds
                ' the unrounded spacing to the rounded running value each pass: with 4 crops the x
                ' positions are 146, 192, 239 and 285, since 46 + 46.25 rounds to 92, then 92 +
                ' 46.25 rounds to 138, then 138 + 46.25 rounds to 185.
                For j = 1 To txtCropinLine1.Text

                    CreateMyControl("Pic_Sprinkler")
                    Pic_Control(3 + j).Location = New Point(100 + gap, 495) 'immediate sprinkler in a line
                    gap = gap + ((PicHoriz - 15) / CInt(txtCropinLine1.Text))
                Next
                ' After For ends, j is one past the count, so 2 + j equals 3 + count, the index of
                ' the last sprinkler placed. With 4 crops j is 5 and i is 7.
                i = 2 + j
            End If

        Else
            CreateMyControl("Pic_Well") 'circle of the well
            CreateShape("Pic_MainV") 'drawing vertical main pipeline
            CreateShape("Pic_SubmainH") 'drawing horizontal main pipeline
            CreateMyControl("Pic_Ventury") 'control ventury
            CreateMyControl("Pic_Fert") 'control fertilizer
            CreateMyControl("Pic_Cock") 'control cock
            CreateMyControl("Pic_Flush") 'control flush
            ' The lateral direction radio button picks which pair of lateral controls is created.
            ' In both cases they become Pic_Control(5) and (6), with Pic_Screen after them at
            ' index 7.
            If Rad_LatDirectionVert1.Checked Then
                CreateMyControl("Lateral_Up") 'control lateral up
                CreateMyControl("Lateral_Down") 'control lateral down
            Else
                CreateMyControl("Lateral_Left") 'control lateral left
                CreateMyControl("Lateral_Right") 'control lateral right
            End If
            CreateMyControl("Pic_Screen") 'control screen
            ' Vertical laterals: the main rises at x 110 from y 650 to half the field height above
            ' 555. The submain then runs from 111 + PicHoriz back to 111 at that height. With
            ' PicVert 150 both meet at y 480.
            If Rad_LatDirectionVert1.Checked Then
                Pic_Control(0).Location = New Point(100, 650) 'circle well
                Dim SHP As LineShape = Shapes(0)        'joining well with main pipe
                SHP.StartPoint = New Point(110, 650)
                SHP.EndPoint = New Point(110, 555 - (PicVert / 2))
                Pic1.Invalidate()
                SHP = Shapes(1)
                SHP.StartPoint = New Point(111 + PicHoriz, 555 - (PicVert / 2))
                SHP.EndPoint = New Point(111, 555 - (PicVert / 2))
                Pic1.Invalidate()
                Pic_Control(1).Location = New Point(100, 630) 'control well
                ' Index 7 is placed among the control chain in the fixed column at x 100, between
                ' the pieces at y 630 and y 580.
                Pic_Control(7).Location = New Point(100, 605) 'control rich
                Pic_Control(2).Location = New Point(100, 580) 'controller
                Pic_Control(3).Location = New Point(105, 550 - (PicVert / 2)) 'circle main bend
                Pic_Control(4).Location = New Point(105 + PicHoriz, 550 - (PicVert / 2)) 'circle submain bend
                ' Each lateral is 10 pixels wide and half the field height minus a margin tall.
                ' With PicVert 150 the up lateral is 68 high and the down lateral 70; the Double
                ' result of PicVert / 2 is rounded when the Size is built.
                Pic_Control(5).Location = New Point(150, 565 - PicVert) 'lateral up
                Pic_Control(5).Size = New System.Drawing.Size(10, PicVert / 2 - 7) 'lateral up
                Pic_Control(6).Location = New Point(70 + PicHoriz, 560 - (PicVert / 2)) 'lateral down
                Pic_Control(6).Size = New System.Drawing.Size(10, PicVert / 2 - 5) 'lateral down
                ' 7 is the highest index positioned in this branch, so giveplotsize gets the same
                ' value in both lateral directions.
                i = 7
            Else
                ' Horizontal laterals: the well sits at the left, and the main runs along y 570 to
                ' the field's horizontal middle at 120 + PicHoriz / 2. From there it rises to 560
                ' - PicVert. With PicHoriz 200 the turn is at x 220.
                Pic_Control(0).Location = New Point(40, 560) 'circle well
                Dim SHP As LineShape = Shapes(0)        'joining well with main pipe
                SHP.StartPoint = New Point(50, 570)
                SHP.EndPoint = New Point(120 + (PicHoriz) / 2, 570)
                Pic1.Invalidate()
                SHP = Shapes(1)
                SHP.StartPoint = New Point(120 + (PicHoriz / 2), 570)
                SHP.EndPoint = New Point(120 + (PicHoriz / 2), 560 - (PicVert))
                Pic1.Invalidate()
                Pic_Control(1).Location = New Point(65, 560) 'control well
                Pic_Control(7).Location = New Point(90, 560) 'control rich
                Pic_Control(2).Location = New Point(120, 560) 'controller
                Pic_Control(3).Location = New Point(110 + (PicHoriz / 2), 550) 'circle main bend
                Pic_Control(4).Location = New Point(110 + (PicHoriz / 2), 550 - (PicVert)) 'circle submain bend
                ' The two laterals sit at three quarters and one quarter of the field height. Each
                ' is 10 pixels tall and PicHoriz / 2 - 7 wide (93 for PicHoriz 200), one on each
                ' side of the vertical main.
                Pic_Control(5).Location = New Point(125, 560 - (PicVert * 3) / 4) 'lateral on left
                Pic_Control(5).Size = New System.Drawing.Size(PicHoriz / 2 - 7, 10) 'lateral left
                Pic_Control(6).Location = New Point(120 + (PicHoriz / 2), 560 - (PicVert / 4)) 'right lateral
                Pic_Control(6).Size = New System.Drawing.Size(PicHoriz / 2 - 7, 10) 'right lateral
                i = 7
            End If
        End If
        ' i is the highest Pic_Control index placed by the branch that ran: 4 for the
        ' single-sprinkler case, 3 plus the crop count for the multi-sprinkler case, and 7
        ' otherwise.
        giveplotsize(i)


    End Sub

    ''' <summary>
    ''' These three buttons only set cmnd to the plot name for sets 4, 5 and 6 and clear fixPlot;
    ''' nothing in these handlers draws.
    ''' </summary>
    Private Sub Btn_Show4Sides4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Show4Sides4.Click
        cmnd = "Plot4_4"
        fixPlot = False
    End Sub

    Private Sub Btn_Show4Sides5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Show4Sides5.Click
        cmnd = "Plot5_4"
        fixPlot = False
    End Sub

    Private Sub Btn_Show4Sides6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Show4Sides6.Click
        cmnd = "Plot6_4"
        fixPlot = False
    End Sub

    ''' <summary>
    ''' Line spacing for set 3. A parsed value above 50 is replaced by "2.74", and a value of 50 or
    ''' less is kept in its converted form. Text that does not parse is left untouched.
    ''' </summary>
    Private Sub txtDist2lines3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDist2lines3.TextChanged
        On Error Resume Next
        Dim result As Decimal
        ' The text is converted first so that digits typed in another script still parse with
        ' Decimal.TryParse.
        Dim v As String = ConvertGoogleNumericToEnglish(txtDist2lines3.Text)
        If Decimal.TryParse(v, result) Then
            If result > 50 Then
                txtDist2lines3.Text = "2.74"
            Else
                ' Writing the converted text back raises TextChanged again when it differs. On
                ' that second pass the text is already converted, so it settles.
                txtDist2lines3.Text = v
            End If
        End If
        ' Assigning Text moves the caret to the start. Putting it back at the end lets typing
        ' continue where the user left off.
        txtDist2lines3.SelectionStart = txtDist2lines3.Text.Length
        txtDist2lines3.SelectionLength = 0
        ' calcSides3 runs on every change, including when the text did not parse or was just
        ' replaced by the default.
        calcSides3()
    End Sub

    ''' <summary>
    ''' Same pattern for set 2's line spacing: over 50 becomes "2.74", then calcSides2 recalculates.
    ''' </summary>
    Private Sub txtDist2lines2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDist2lines2.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(txtDist2lines2.Text)
        If Decimal.TryParse(v, result) Then
            If result > 50 Then
                txtDist2lines2.Text = "2.74"
            Else
                txtDist2lines2.Text = v
            End If
        End If
        txtDist2lines2.SelectionStart = txtDist2lines2.Text.Length
        txtDist2lines2.SelectionLength = 0
        calcSides2()
    End Sub

    ''' <summary>
    ''' Crop spacing boxes use "1.82" as their replacement above 50, where the line spacing boxes
    ''' use "2.74".
    ''' </summary>
    Private Sub txtDist2Crops2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDist2Crops2.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(txtDist2Crops2.Text)
        If Decimal.TryParse(v, result) Then
            If result > 50 Then
                txtDist2Crops2.Text = "1.82"
            Else
                txtDist2Crops2.Text = v
            End If
        End If
        txtDist2Crops2.SelectionStart = txtDist2Crops2.Text.Length
        txtDist2Crops2.SelectionLength = 0
        calcSides2()
    End Sub

    ''' <summary>
    ''' Crops-per-line boxes for sets 2 to 6 are only normalised. They apply no upper limit and
    ''' trigger no recalculation, so dependent totals update only when another box's handler runs.
    ''' </summary>
    Private Sub txtCropinLine2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCropinLine2.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(txtCropinLine2.Text)
        If Decimal.TryParse(v, result) Then
            txtCropinLine2.Text = v
        End If
        txtCropinLine2.SelectionStart = txtCropinLine2.Text.Length
        txtCropinLine2.SelectionLength = 0
    End Sub

    Private Sub txtCropinLine3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCropinLine3.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(txtCropinLine3.Text)
        If Decimal.TryParse(v, result) Then
            txtCropinLine3.Text = v
        End If
        txtCropinLine3.SelectionStart = txtCropinLine3.Text.Length
        txtCropinLine3.SelectionLength = 0
    End Sub


    Private Sub txtCropinLine4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCropinLine4.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(txtCropinLine4.Text)
        If Decimal.TryParse(v, result) Then
            txtCropinLine4.Text = v
        End If
        txtCropinLine4.SelectionStart = txtCropinLine4.Text.Length
        txtCropinLine4.SelectionLength = 0
    End Sub

    Private Sub txtCropinLine5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCropinLine5.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(txtCropinLine5.Text)
        If Decimal.TryParse(v, result) Then
            txtCropinLine5.Text = v
        End If
        txtCropinLine5.SelectionStart = txtCropinLine5.Text.Length
        txtCropinLine5.SelectionLength = 0
    End Sub

    Private Sub txtCropinLine6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCropinLine6.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(txtCropinLine6.Text)
        If Decimal.TryParse(v, result) Then
            txtCropinLine6.Text = v
        End If
        txtCropinLine6.SelectionStart = txtCropinLine6.Text.Length
        txtCropinLine6.SelectionLength = 0
    End Sub

    Private Sub txtDist2Crops3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDist2Crops3.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(txtDist2Crops3.Text)
        If Decimal.TryParse(v, result) Then
            If result > 50 Then
                txtDist2Crops3.Text = "1.82"
            Else
                txtDist2Crops3.Text = v
            End If
        End If
        txtDist2Crops3.SelectionStart = txtDist2Crops3.Text.Length
        txtDist2Crops3.SelectionLength = 0
        calcSides3()
    End Sub

    Private Sub txtTotLines2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotLines2.TextChanged
        On Error Resume Next
        ' The conversion and the total below run only for set types other than "तुषार" and "रेन
        ' गन". For those two types, typing in this box changes nothing here.
        If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then
            Dim result As Decimal
            Dim v As String = ConvertGoogleNumericToEnglish(txtTotLines2.Text)
            If Decimal.TryParse(v, result) Then
                txtTotLines2.Text = v
            End If
            txtTotLines2.SelectionStart = txtTotLines2.Text.Length
            txtTotLines2.SelectionLength = 0
            ' Total crops for set 2 is lines times crops per line, rounded to a whole number. 12
            ' lines of 25 gives 300. Val reads a blank box as 0, so the total becomes 0 instead of
            ' failing.
            txtTotCrops2.Text = Math.Round(Val(txtTotLines2.Text) * Val(txtCropinLine2.Text), 0)
        End If
    End Sub

    ''' <summary>
    ''' Line counts for sets 3 and 4 are normalised only; unlike set 2, no crop total is computed
    ''' from them.
    ''' </summary>
    Private Sub txtTotLines3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotLines3.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(txtTotLines3.Text)
        If Decimal.TryParse(v, result) Then
            txtTotLines3.Text = v
        End If
        txtTotLines3.SelectionStart = txtTotLines3.Text.Length
        txtTotLines3.SelectionLength = 0
    End Sub


    Private Sub txtTotLines4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotLines4.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(txtTotLines4.Text)
        If Decimal.TryParse(v, result) Then
            txtTotLines4.Text = v
        End If
        txtTotLines4.SelectionStart = txtTotLines4.Text.Length
        txtTotLines4.SelectionLength = 0
    End Sub

    ''' <summary>
    ''' Set 4 line spacing: the same over-50 rule with "2.74", followed by calcSides4.
    ''' </summary>
    Private Sub txtDist2lines4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDist2lines4.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(txtDist2lines4.Text)
        If Decimal.TryParse(v, result) Then
            If result > 50 Then
                txtDist2lines4.Text = "2.74"
            Else
                txtDist2lines4.Text = v
            End If
        End If
        txtDist2lines4.SelectionStart = txtDist2lines4.Text.Length
        txtDist2lines4.SelectionLength = 0
        calcSides4()
    End Sub

    Private Sub txtDist2Crops4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDist2Crops4.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(txtDist2Crops4.Text)
        If Decimal.TryParse(v, result) Then
            If result > 50 Then
                txtDist2Crops4.Text = "1.82"
            Else
                txtDist2Crops4.Text = v
            End If
        End If
        txtDist2Crops4.SelectionStart = txtDist2Crops4.Text.Length
        txtDist2Crops4.SelectionLength = 0
        calcSides4()
    End Sub

    ''' <summary>
    ''' Sets 5 and 6 have crop spacing handlers here but no line spacing handlers; each ends by
    ''' calling its own calcSides routine.
    ''' </summary>
    Private Sub txtDist2Crops5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDist2Crops5.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(txtDist2Crops5.Text)
        If Decimal.TryParse(v, result) Then
            If result > 50 Then
                txtDist2Crops5.Text = "1.82"
            Else
                txtDist2Crops5.Text = v
            End If
        End If
        txtDist2Crops5.SelectionStart = txtDist2Crops5.Text.Length
        txtDist2Crops5.SelectionLength = 0
        calcSides5()
    End Sub

    Private Sub txtDist2Crops6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDist2Crops6.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(txtDist2Crops6.Text)
        If Decimal.TryParse(v, result) Then
            If result > 50 Then
                txtDist2Crops6.Text = "1.82"
            Else
                txtDist2Crops6.Text = v
            End If
        End If
        txtDist2Crops6.SelectionStart = txtDist2Crops6.Text.Length
        txtDist2Crops6.SelectionLength = 0
        calcSides6()
    End Sub

    ''' <summary>
    ''' Each of the four side boxes for set 2 normalises its text and then calls calcArea2, so the
    ''' area follows every edit to any side. There is no upper limit on side lengths.
    ''' </summary>
    Private Sub TBNorthLen2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBNorthLen2.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(TBNorthLen2.Text)
        If Decimal.TryParse(v, result) Then
            TBNorthLen2.Text = v
        End If
        TBNorthLen2.SelectionStart = TBNorthLen2.Text.Length
        TBNorthLen2.SelectionLength = 0
        calcArea2()
    End Sub

    Private Sub TBWestLen2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBWestLen2.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(TBWestLen2.Text)
        If Decimal.TryParse(v, result) Then
            TBWestLen2.Text = v
        End If
        TBWestLen2.SelectionStart = TBWestLen2.Text.Length
        TBWestLen2.SelectionLength = 0
        calcArea2()
    End Sub

    Private Sub TBEastLen2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBEastLen2.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(TBEastLen2.Text)
        If Decimal.TryParse(v, result) Then
            TBEastLen2.Text = v
        End If
        TBEastLen2.SelectionStart = TBEastLen2.Text.Length
        TBEastLen2.SelectionLength = 0
        calcArea2()
    End Sub

    Private Sub TBSouthLen2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBSouthLen2.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(TBSouthLen2.Text)
        If Decimal.TryParse(v, result) Then
            TBSouthLen2.Text = v
        End If
        TBSouthLen2.SelectionStart = TBSouthLen2.Text.Length
        TBSouthLen2.SelectionLength = 0
        calcArea2()
    End Sub

    ''' <summary>
    ''' Set 3 side boxes repeat the set 2 pattern and recalculate through calcArea3.
    ''' </summary>
    Private Sub TBNorthLen3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBNorthLen3.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(TBNorthLen3.Text)
        If Decimal.TryParse(v, result) Then
            TBNorthLen3.Text = v
        End If
        TBNorthLen3.SelectionStart = TBNorthLen3.Text.Length
        TBNorthLen3.SelectionLength = 0
        calcArea3()
    End Sub

    Private Sub TBWestLen3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBWestLen3.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(TBWestLen3.Text)
        If Decimal.TryParse(v, result) Then
            TBWestLen3.Text = v
        End If
        TBWestLen3.SelectionStart = TBWestLen3.Text.Length
        TBWestLen3.SelectionLength = 0
        calcArea3()
    End Sub

    Private Sub TBEastLen3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBEastLen3.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(TBEastLen3.Text)
        If Decimal.TryParse(v, result) Then
            TBEastLen3.Text = v
        End If
        TBEastLen3.SelectionStart = TBEastLen3.Text.Length
        TBEastLen3.SelectionLength = 0
        calcArea3()
    End Sub

    Private Sub TBSouthLen3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBSouthLen3.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(TBSouthLen3.Text)
        If Decimal.TryParse(v, result) Then
            TBSouthLen3.Text = v
        End If
        TBSouthLen3.SelectionStart = TBSouthLen3.Text.Length
        TBSouthLen3.SelectionLength = 0
        calcArea3()
    End Sub

    ''' <summary>
    ''' Set 4 side boxes recalculate through calcArea4 after normalising.
    ''' </summary>
    Private Sub TBNorthLen4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBNorthLen4.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(TBNorthLen4.Text)
        If Decimal.TryParse(v, result) Then
            TBNorthLen4.Text = v
        End If
        TBNorthLen4.SelectionStart = TBNorthLen4.Text.Length
        TBNorthLen4.SelectionLength = 0
        calcArea4()
    End Sub

    Private Sub TBWestLen4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBWestLen4.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(TBWestLen4.Text)
        If Decimal.TryParse(v, result) Then
            TBWestLen4.Text = v
        End If
        TBWestLen4.SelectionStart = TBWestLen4.Text.Length
        TBWestLen4.SelectionLength = 0
        calcArea4()
    End Sub

    Private Sub TBEastLen4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBEastLen4.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(TBEastLen4.Text)
        If Decimal.TryParse(v, result) Then
            TBEastLen4.Text = v
        End If
        TBEastLen4.SelectionStart = TBEastLen4.Text.Length
        TBEastLen4.SelectionLength = 0
        calcArea4()
    End Sub

    Private Sub TBSouthLen4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBSouthLen4.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(TBSouthLen4.Text)
        If Decimal.TryParse(v, result) Then
            TBSouthLen4.Text = v
        End If
        TBSouthLen4.SelectionStart = TBSouthLen4.Text.Length
        TBSouthLen4.SelectionLength = 0
        calcArea4()
    End Sub

    ''' <summary>
    ''' Set 5 side boxes recalculate through calcArea5 after normalising.
    ''' </summary>
    Private Sub TBNorthLen5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBNorthLen5.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(TBNorthLen5.Text)
        If Decimal.TryParse(v, result) Then
            TBNorthLen5.Text = v
        End If
        TBNorthLen5.SelectionStart = TBNorthLen5.Text.Length
        TBNorthLen5.SelectionLength = 0
        calcArea5()
    End Sub

    Private Sub TBWestLen5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBWestLen5.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(TBWestLen5.Text)
        If Decimal.TryParse(v, result) Then
            TBWestLen5.Text = v
        End If
        TBWestLen5.SelectionStart = TBWestLen5.Text.Length
        TBWestLen5.SelectionLength = 0
        calcArea5()
    End Sub

    Private Sub TBEastLen5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBEastLen5.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(TBEastLen5.Text)
        If Decimal.TryParse(v, result) Then
            TBEastLen5.Text = v
        End If
        TBEastLen5.SelectionStart = TBEastLen5.Text.Length
        TBEastLen5.SelectionLength = 0
        calcArea5()
    End Sub

    Private Sub TBSouthLen5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBSouthLen5.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(TBSouthLen5.Text)
        If Decimal.TryParse(v, result) Then
            TBSouthLen5.Text = v
        End If
        TBSouthLen5.SelectionStart = TBSouthLen5.Text.Length
        TBSouthLen5.SelectionLength = 0
        calcArea5()
    End Sub

    ''' <summary>
    ''' Set 6 side boxes recalculate through calcArea6. The first set's side boxes have no handler
    ''' here; their values are only read when ReadymadeGraph runs.
    ''' </summary>
    Private Sub TBNorthLen6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBNorthLen6.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(TBNorthLen6.Text)
        If Decimal.TryParse(v, result) Then
            TBNorthLen6.Text = v
        End If
        TBNorthLen6.SelectionStart = TBNorthLen6.Text.Length
        TBNorthLen6.SelectionLength = 0
        calcArea6()
    End Sub

    Private Sub TBWestLen6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBWestLen6.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(TBWestLen6.Text)
        If Decimal.TryParse(v, result) Then
            TBWestLen6.Text = v
        End If
        TBWestLen6.SelectionStart = TBWestLen6.Text.Length
        TBWestLen6.SelectionLength = 0
        calcArea6()
    End Sub

    Private Sub TBEastLen6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBEastLen6.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(TBEastLen6.Text)
        If Decimal.TryParse(v, result) Then
            TBEastLen6.Text = v
        End If
        TBEastLen6.SelectionStart = TBEastLen6.Text.Length
        TBEastLen6.SelectionLength = 0
        calcArea6()
    End Sub

    Private Sub TBSouthLen6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBSouthLen6.TextChanged
        On Error Resume Next
        Dim result As Decimal
        Dim v As String = ConvertGoogleNumericToEnglish(TBSouthLen6.Text)
        If Decimal.TryParse(v, result) Then
            TBSouthLen6.Text = v
        End If
        TBSouthLen6.SelectionStart = TBSouthLen6.Text.Length
        TBSouthLen6.SelectionLength = 0
        calcArea6()
    End Sub


End Class
