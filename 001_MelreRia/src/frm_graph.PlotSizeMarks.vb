' Draws dimension marks around a plot outlined by four anchor picture boxes, and handles the
' form's input events. For each side of the plot, giveplotsize creates two end ticks, two arrow
' halves and a length caption through CreateMyControl, then places them through Pic_Control
' indices counted from lastcontrl. The caption text goes into CreateMyControl through txtType, and
' the new control is renamed through Duplicatecntrl(currntcontrolinserted), so txtType must be
' filled before the call and cleared after it. The event handlers merge gat numbers and crop names
' into summary boxes, relabel the spacing fields by emitter type, rerun the crop calculations when
' the lateral direction changes, and convert numeric input.
Imports System.Management
Partial Public Class frm_graph
    Inherits System.Windows.Forms.Form
#Region "Functions"
    ''' <summary>
    ''' The five controls created for each side are addressed as Pic_Control(lastcontrl + 1) to
    ''' (lastcontrl + 5), so lastcontrl must be the index just before them. lastcontrl is ByVal, so
    ''' the += 5 steps only move this method's own cursor from side to side. On Error Resume Next
    ''' skips any failing statement, for example when an anchor is Nothing, and leaves that mark
    ''' where it was.
    ''' </summary>
    Private Sub giveplotsize(ByVal lastcontrl As Integer)
        On Error Resume Next

        'Line V1 Left
        CreateMyControl("Line_V")

        'Line V2 Right
        CreateMyControl("Line_V")

        'Lateral Left
        CreateMyControl("Lateral_Left")

        'Lateral Right
        CreateMyControl("Lateral_Right")
        ' The side length plus the unit suffix becomes the caption text that CreateMyControl reads
        ' from txtType, and the same text is then used as the control's Name.
        txtType.Text = TBNorthLen1.Text & " mtr."
        CreateMyControl("MyText")
        Duplicatecntrl(currntcontrolinserted).Name = txtType.Text
        txtType.Text = ""

        ' Ankar23 is the smaller Top of the second and third anchors, which is the higher one on
        ' screen. The top marks sit 25 px above it, so they clear both anchors.
        Dim Ankar23 As Integer = secondAnchor1.Top
        If secondAnchor1.Top > thirdAnchor1.Top Then
            Ankar23 = thirdAnchor1.Top
        End If
        ' The two end ticks are 10x18 and centred on each anchor's Left, with 5 px on each side.
        Pic_Control(lastcontrl + 1).Location = New Point(secondAnchor1.Left - 5, (Ankar23) - 25)
        Pic_Control(lastcontrl + 1).Size = New Size(10, 18)
        Pic_Control(lastcontrl + 2).Location = New Point(thirdAnchor1.Left - 5, (Ankar23) - 25)
        Pic_Control(lastcontrl + 2).Size = New Size(10, 18)

        Pic_Control(lastcontrl + 3).Location = New Point(secondAnchor1.Left + 3, (Ankar23) - 25)
        ' Each arrow half is half the span minus 30. For second.Left = 100 and third.Left = 300
        ' the width is 200 / 2 - 30 = 70. The "/" gives a Double that is rounded when it becomes
        ' an Integer. Third must be to the right of second, or the width goes negative.
        Pic_Control(lastcontrl + 3).Size = New Size(((thirdAnchor1.Left - secondAnchor1.Left) / 2) - 30, 10)
        Pic_Control(lastcontrl + 4).Size = New Size(((thirdAnchor1.Left - secondAnchor1.Left) / 2) - 30, 10)

        ' The right half is aligned so its right edge ends 3 px before the third anchor. With the
        ' numbers above, x = 97 + 200 - 70 = 227 and it spans 227 to 297, which leaves a gap from
        ' 173 to 227 for the caption.
        Pic_Control(lastcontrl + 4).Location = New Point((secondAnchor1.Left - 3) + ((thirdAnchor1.Left - secondAnchor1.Left)) - Pic_Control(lastcontrl + 4).Width, (Ankar23) - 25)
        ' The caption is centred on the span midpoint minus 5. With the example it is centred on
        ' 95 + 100 = 195, and it sits 5 px higher than the arrows.
        Pic_Control(lastcontrl + 5).Location = New Point(secondAnchor1.Left - 5 + ((thirdAnchor1.Left - secondAnchor1.Left) / 2) - (Pic_Control(lastcontrl + 5).Width / 2), (Ankar23) - 30)

        lastcontrl += 5

        CreateMyControl("Line_V")

        CreateMyControl("Line_V")

        CreateMyControl("Lateral_Left")

        CreateMyControl("Lateral_Right")
        txtType.Text = TBSouthLen1.Text & " mtr."
        CreateMyControl("MyText")
        Duplicatecntrl(currntcontrolinserted).Name = txtType.Text
        txtType.Text = ""

        ' Ankar14 is the larger Top of the first and fourth anchors, which is the lower one on
        ' screen. The bottom marks are hung below it.
        Dim Ankar14 As Integer = fourthAnchor1.Top
        If firstAnchor1.Top > fourthAnchor1.Top Then
            Ankar14 = firstAnchor1.Top
        End If
        ' With vertical laterals the bottom marks sit just under the anchors (+5 and +10).
        ' Otherwise the whole group is pushed 45 px down, and the caption 40 px down.
        If Rad_LatDirectionVert1.Checked = True Then
            Pic_Control(lastcontrl + 1).Location = New Point(firstAnchor1.Left - 5, (Ankar14) + 5)
            Pic_Control(lastcontrl + 1).Size = New Size(10, 18)
            Pic_Control(lastcontrl + 2).Location = New Point(fourthAnchor1.Left - 5, (Ankar14) + 5)
            Pic_Control(lastcontrl + 2).Size = New Size(10, 18)

            Pic_Control(lastcontrl + 3).Location = New Point(firstAnchor1.Left + 3, (Ankar14) + 10)
            Pic_Control(lastcontrl + 3).Size = New Size(((fourthAnchor1.Left - firstAnchor1.Left) / 2) - 30, 10)
            Pic_Control(lastcontrl + 4).Size = New Size(((fourthAnchor1.Left - firstAnchor1.Left) / 2) - 30, 10)

            Pic_Control(lastcontrl + 4).Location = New Point((firstAnchor1.Left - 3) + ((fourthAnchor1.Left - firstAnchor1.Left)) - Pic_Control(lastcontrl + 4).Width, (Ankar14) + 10)
            Pic_Control(lastcontrl + 5).Location = New Point(firstAnchor1.Left - 5 + ((fourthAnchor1.Left - firstAnchor1.Left) / 2) - (Pic_Control(lastcontrl + 5).Width / 2), (Ankar14) + 5)

            lastcontrl += 5
        Else
            Pic_Control(lastcontrl + 1).Location = New Point(firstAnchor1.Left - 5, (Ankar14) + 45)
            Pic_Control(lastcontrl + 1).Size = New Size(10, 18)
            Pic_Control(lastcontrl + 2).Location = New Point(fourthAnchor1.Left - 5, (Ankar14) + 45)
            Pic_Control(lastcontrl + 2).Size = New Size(10, 18)

            Pic_Control(lastcontrl + 3).Location = New Point(firstAnchor1.Left + 3, (Ankar14) + 45)
            Pic_Control(lastcontrl + 3).Size = New Size(((fourthAnchor1.Left - firstAnchor1.Left) / 2) - 30, 10)
            Pic_Control(lastcontrl + 4).Size = New Size(((fourthAnchor1.Left - firstAnchor1.Left) / 2) - 30, 10)

            Pic_Control(lastcontrl + 4).Location = New Point((firstAnchor1.Left - 3) + ((fourthAnchor1.Left - firstAnchor1.Left)) - Pic_Control(lastcontrl + 4).Width, (Ankar14) + 45)
            Pic_Control(lastcontrl + 5).Location = New Point(firstAnchor1.Left - 5 + ((fourthAnchor1.Left - firstAnchor1.Left) / 2) - (Pic_Control(lastcontrl + 5).Width / 2), (Ankar14) + 40)

            lastcontrl += 5
        End If

        'Line H1 Top
        CreateMyControl("Line_H")

        'Line H2 Bottom
        CreateMyControl("Line_H")

        'Lateral Up
        CreateMyControl("Lateral_Up")

        'Lateral Down
        CreateMyControl("Lateral_Down")
        ' The west side uses the first and second anchors. Its ticks are 18x10 and its arrows are
        ' vertical, so the width and height roles swap compared with the top and bottom sides.
        txtType.Text = TBWestLen1.Text & " mtr."
        CreateMyControl("MyText")
        Duplicatecntrl(currntcontrolinserted).Name = txtType.Text
        txtType.Text = ""

        ' The west marks are placed a fixed 95 px to the left of each anchor. They follow that
        ' anchor's own Left, not the leftmost of the two.
        Pic_Control(lastcontrl + 1).Location = New Point(firstAnchor1.Left - 95, firstAnchor1.Top - 5)
        Pic_Control(lastcontrl + 1).Size = New Size(18, 10)
        Pic_Control(lastcontrl + 2).Location = New Point(secondAnchor1.Left - 95, secondAnchor1.Top - 5)
        Pic_Control(lastcontrl + 2).Size = New Size(18, 10)

        Pic_Control(lastcontrl + 3).Location = New Point(secondAnchor1.Left - 92, secondAnchor1.Top + 2)
        ' The height is half the vertical span minus 20, which needs first.Top > second.Top. For
        ' first.Top = 400 and second.Top = 100 it is 300 / 2 - 20 = 130, and the upper half spans
        ' 102 to 232.
        Pic_Control(lastcontrl + 3).Size = New Size(10, ((firstAnchor1.Top - secondAnchor1.Top) / 2) - 20)
        Pic_Control(lastcontrl + 4).Size = New Size(10, ((firstAnchor1.Top - secondAnchor1.Top) / 2) - 20)

        ' The lower half ends 3 px above the first anchor. With the example its Top = 400 - 130 -
        ' 3 = 267, and the caption then sits at 267 - 29 = 238, 115 px left of the anchor.
        Pic_Control(lastcontrl + 4).Location = New Point(firstAnchor1.Left - 92, (firstAnchor1.Top) - Pic_Control(lastcontrl + 4).Height - 3)
        Pic_Control(lastcontrl + 5).Location = New Point(firstAnchor1.Left - 115, Pic_Control(lastcontrl + 4).Top - 29)


        lastcontrl += 5
        'Line H1 Top
        CreateMyControl("Line_H")

        'Line H2 Bottom
        CreateMyControl("Line_H")

        'Lateral Up
        CreateMyControl("Lateral_Up")

        'Lateral Down
        CreateMyControl("Lateral_Down")
        txtType.Text = TBEastLen1.Text & " mtr."
        CreateMyControl("MyText")
        Duplicatecntrl(currntcontrolinserted).Name = txtType.Text
        txtType.Text = ""


        ' Ankar34 is the larger Left of the third and fourth anchors, so all east marks stand 30
        ' px to the right of the rightmost one.
        Dim Ankar34 As Integer = fourthAnchor1.Left
        If thirdAnchor1.Left > fourthAnchor1.Left Then
            Ankar34 = thirdAnchor1.Left
        End If
        Pic_Control(lastcontrl + 1).Location = New Point(Ankar34 + 30, fourthAnchor1.Top - 5)
        Pic_Control(lastcontrl + 1).Size = New Size(18, 10)
        Pic_Control(lastcontrl + 2).Location = New Point(Ankar34 + 30, thirdAnchor1.Top - 5)
        Pic_Control(lastcontrl + 2).Size = New Size(18, 10)

        Pic_Control(lastcontrl + 3).Location = New Point(Ankar34 + 33, thirdAnchor1.Top + 2)
        ' This works the same way as the west side, with fourth.Top - third.Top as the span, so
        ' fourth must be below third for a positive height.
        Pic_Control(lastcontrl + 3).Size = New Size(10, ((fourthAnchor1.Top - thirdAnchor1.Top) / 2) - 20)
        Pic_Control(lastcontrl + 4).Size = New Size(10, ((fourthAnchor1.Top - thirdAnchor1.Top) / 2) - 20)

        Pic_Control(lastcontrl + 4).Location = New Point(Ankar34 + 33, (fourthAnchor1.Top) - Pic_Control(lastcontrl + 4).Height - 3)
        ' The east caption is placed 20 px right of Ankar34 and 29 px above the lower arrow.
        ' Unlike the west caption, it is not moved left of the marks.
        Pic_Control(lastcontrl + 5).Location = New Point(Ankar34 + 20, Pic_Control(lastcontrl + 4).Top - 29)
        lastcontrl += 5
    End Sub
#End Region

#Region "Botton Click Events"
    ''' <summary>
    ''' One handler serves all six gat number boxes, so editing any of them rebuilds the whole list.
    ''' </summary>
    Private Sub txt_GatNo_TextChanged(sender As Object, e As EventArgs) Handles txt_GatNo1.TextChanged, txt_GatNo2.TextChanged, txt_GatNo3.TextChanged, txt_GatNo4.TextChanged, txt_GatNo5.TextChanged, txt_GatNo6.TextChanged
        On Error Resume Next

        ' The first box is always taken, even when blank. The others are added with ", " only when
        ' their trimmed text is non-blank, but they are added untrimmed. For example, "12", "",
        ' "15" gives "12, 15".
        Dim newtext As String = txt_GatNo1.Text
        If Trim(txt_GatNo2.Text) <> "" Then
            newtext = newtext & ", " & txt_GatNo2.Text
        End If
        If Trim(txt_GatNo3.Text) <> "" Then
            newtext = newtext & ", " & txt_GatNo3.Text
        End If
        If Trim(txt_GatNo4.Text) <> "" Then
            newtext = newtext & ", " & txt_GatNo4.Text
        End If
        If Trim(txt_GatNo5.Text) <> "" Then
            newtext = newtext & ", " & txt_GatNo5.Text
        End If
        If Trim(txt_GatNo6.Text) <> "" Then
            newtext = newtext & ", " & txt_GatNo6.Text
        End If
        txt_AllGatNo.Text = newtext
    End Sub

    ''' <summary>
    ''' Each crop from rows 2 to 6 is added only when both its crop box and its matching gat number
    ''' box are non-blank. Editing a gat number box alone does not rerun this handler.
    ''' </summary>
    Private Sub cmb_Pik_TextChanged(sender As Object, e As EventArgs) Handles cmb_Pik1.TextChanged, cmb_Pik2.TextChanged, cmb_Pik3.TextChanged, cmb_Pik4.TextChanged, cmb_Pik5.TextChanged, cmb_Pik6.TextChanged
        On Error Resume Next

        Dim newtext As String = cmb_Pik1.Text
        If Trim(cmb_Pik2.Text) <> "" And Trim(txt_GatNo2.Text) <> "" Then
            ' Contains is a substring test, so a crop name that already appears anywhere in the
            ' list, even inside a longer name, is skipped. This stops duplicates such as "A, A".
            If newtext.ToString.Contains(cmb_Pik2.Text) Then
            Else : newtext = newtext & ", " & cmb_Pik2.Text
            End If
        End If
        If Trim(cmb_Pik3.Text) <> "" And Trim(txt_GatNo3.Text) <> "" Then
            If newtext.ToString.Contains(cmb_Pik3.Text) Then
            Else : newtext = newtext & ", " & cmb_Pik3.Text
            End If
        End If
        If Trim(cmb_Pik4.Text) <> "" And Trim(txt_GatNo4.Text) <> "" Then
            If newtext.ToString.Contains(cmb_Pik4.Text) Then
            Else : newtext = newtext & ", " & cmb_Pik4.Text
            End If
        End If
        If Trim(cmb_Pik5.Text) <> "" And Trim(txt_GatNo5.Text) <> "" Then
            If newtext.ToString.Contains(cmb_Pik5.Text) Then
            Else : newtext = newtext & ", " & cmb_Pik5.Text
            End If
        End If
        If Trim(cmb_Pik6.Text) <> "" And Trim(txt_GatNo6.Text) <> "" Then
            If newtext.ToString.Contains(cmb_Pik6.Text) Then
            Else : newtext = newtext & ", " & cmb_Pik6.Text
            End If
        End If
        txt_AllCrops.Text = newtext
    End Sub

    Private Sub Btn_LineH_Click(sender As Object, e As EventArgs) Handles Btn_LineH.Click
        CreateMyControl("Line_H")
    End Sub

    Private Sub Btn_LineV_Click(sender As Object, e As EventArgs) Handles Btn_LineV.Click
        CreateMyControl("Line_V")
    End Sub
    Private Sub Rad_LatDirectionVert1_CheckedChanged(sender As Object, e As EventArgs) Handles Rad_LatDirectionVert1.CheckedChanged
        On Error Resume Next
        ' The crop recount is skipped when the main form's set type is either of these two values.
        ' For every other set type, switching the lateral direction reruns calccrops1.
        If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then
            Call calccrops1()
        End If
    End Sub

    Private Sub txtHector1_TextChanged(sender As Object, e As EventArgs) Handles txtHector1.TextChanged
    End Sub
    ''' <summary>
    ''' The created control's Name carries the prefix plus the typed value, and the input box is
    ''' cleared afterwards so the next mark starts empty.
    ''' </summary>
    Private Sub btn_rekhansh_Click(sender As Object, e As EventArgs) Handles btn_rekhansh.Click
        On Error Resume Next
        CreateMyControl("rekhansh")
        Duplicatecntrl(currntcontrolinserted).Name = "रेखांश: " & txt_rekhansh.Text
        txt_rekhansh.Text = ""
    End Sub
    ''' <summary>
    ''' Each listed emitter type chooses whether the dripper count is shown and which captions the
    ''' spacing and total labels carry. Any other text leaves the labels as they were. Handlers 2 to
    ''' 4 repeat this for their own label set.
    ''' </summary>
    Private Sub cmb_Online1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_Online1.SelectedIndexChanged
        On Error Resume Next
        If cmb_Online1.Text = "ऑनलाईन" Then
            Label13.Visible = True
            Num_Dripper1.Visible = True
            Label14.Text = "दोन ओळींतील अंतर:"
            Label17.Text = "दोन झाडांतील अंतर:"
            Label20.Text = "एकूण झाडे:"
        ElseIf cmb_Online1.Text = "इनलाईन" Then
            Label13.Visible = False
            Num_Dripper1.Visible = False
            Label14.Text = "दोन लॅटरल मधील अंतर:"
            Label17.Text = "दोन ड्रीपर मधील अंतर:"
            Label20.Text = "एकूण ड्रीपर:"
        ElseIf cmb_Online1.Text = "स्प्रिंकलर" Or cmb_Online1.Text = "मायक्रो-स्प्रिंकलर" Or cmb_Online1.Text = "मिनी-स्प्रिंकलर" Or cmb_Online1.Text = "रेनपोर्ट" Then
            Label13.Visible = False
            Num_Dripper1.Visible = False
            Label14.Text = "दोन ओळींतील अंतर:"
            Label17.Text = "दोन स्प्रिंकलर मधील अंतर:"
            Label20.Text = "एकूण स्प्रिंकलर:"
        End If
    End Sub
    Private Sub cmb_Online2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_Online2.SelectedIndexChanged
        On Error Resume Next
        If cmb_Online2.Text = "ऑनलाईन" Then
            Label36.Visible = True
            Num_Dripper2.Visible = True
            Label35.Text = "दोन ओळींतील अंतर :"
            Label33.Text = "दोन झाडांतील अंतर :"
            Label30.Text = "एकूण झाडे :"
        ElseIf cmb_Online2.Text = "इनलाईन" Then
            Label36.Visible = False
            Num_Dripper2.Visible = False
            Label35.Text = "दोन लॅटरल मधील अंतर :"
            Label33.Text = "दोन ड्रीपर मधील अंतर :"
            Label30.Text = "एकूण ड्रीपर :"
        ElseIf cmb_Online2.Text = "स्प्रिंकलर" Or cmb_Online2.Text = "मायक्रो-स्प्रिंकलर" Or cmb_Online2.Text = "मिनी-स्प्रिंकलर" Or cmb_Online2.Text = "रेनपोर्ट" Then
            Label36.Visible = False
            Num_Dripper2.Visible = False
            Label35.Text = "दोन ओळींतील अंतर:"
            Label33.Text = "दोन स्प्रिंकलर मधील अंतर:"
            Label30.Text = "एकूण स्प्रिंकलर:"
        End If
    End Sub
    Private Sub cmb_Online3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_Online3.SelectedIndexChanged
        On Error Resume Next
        If cmb_Online3.Text = "ऑनलाईन" Then
            Label53.Visible = True
            Num_Dripper3.Visible = True
            Label52.Text = "दोन ओळींतील अंतर :"
            Label50.Text = "दोन झाडांतील अंतर :"
            Label47.Text = "एकूण झाडे :"
        ElseIf cmb_Online3.Text = "इनलाईन" Then
            Label53.Visible = False
            Num_Dripper3.Visible = False
            Label52.Text = "दोन लॅटरल मधील अंतर :"
            Label50.Text = "दोन ड्रीपर मधील अंतर :"
            Label47.Text = "एकूण ड्रीपर :"
        ElseIf cmb_Online3.Text = "स्प्रिंकलर" Or cmb_Online3.Text = "मायक्रो-स्प्रिंकलर" Or cmb_Online3.Text = "मिनी-स्प्रिंकलर" Or cmb_Online3.Text = "रेनपोर्ट" Then
            Label53.Visible = False
            Num_Dripper3.Visible = False
            Label52.Text = "दोन ओळींतील अंतर:"
            Label50.Text = "दोन स्प्रिंकलर मधील अंतर:"
            Label47.Text = "एकूण स्प्रिंकलर:"
        End If
    End Sub
    Private Sub cmb_Online4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_Online4.SelectedIndexChanged
        On Error Resume Next
        If cmb_Online4.Text = "ऑनलाईन" Then
            Label70.Visible = True
            Num_Dripper4.Visible = True
            Label69.Text = "दोन ओळींतील अंतर :"
            Label67.Text = "दोन झाडांतील अंतर :"
            Label64.Text = "एकूण झाडे :"
        ElseIf cmb_Online4.Text = "इनलाईन" Then
            Label70.Visible = False
            Num_Dripper4.Visible = False
            Label69.Text = "दोन लॅटरल मधील अंतर :"
            Label67.Text = "दोन ड्रीपर मधील अंतर :"
            Label64.Text = "एकूण ड्रीपर :"
        ElseIf cmb_Online4.Text = "स्प्रिंकलर" Or cmb_Online4.Text = "मायक्रो-स्प्रिंकलर" Or cmb_Online4.Text = "मिनी-स्प्रिंकलर" Or cmb_Online4.Text = "रेनपोर्ट" Then
            Label70.Visible = False
            Num_Dripper4.Visible = False
            Label69.Text = "दोन ओळींतील अंतर:"
            Label67.Text = "दोन स्प्रिंकलर मधील अंतर:"
            Label64.Text = "एकूण स्प्रिंकलर:"
        End If
    End Sub
    ''' <summary>
    ''' Both radio buttons of each pair are wired to the same recalculation. CheckedChanged fires on
    ''' unchecking as well as checking, so one switch can raise both handlers.
    ''' </summary>
    Private Sub Rad_LatDirectionHori1_CheckedChanged(sender As Object, e As EventArgs) Handles Rad_LatDirectionHori1.CheckedChanged
        On Error Resume Next
        If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then
            Call calccrops1()
        End If
    End Sub
    Private Sub Rad_LatDirectionVert2_CheckedChanged(sender As Object, e As EventArgs) Handles Rad_LatDirectionVert2.CheckedChanged
        On Error Resume Next
        If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then
            Call calccrops2()
        End If
    End Sub
    Private Sub Rad_LatDirectionHori2_CheckedChanged(sender As Object, e As EventArgs) Handles Rad_LatDirectionHori2.CheckedChanged
        On Error Resume Next
        If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then
            Call calccrops2()
        End If
    End Sub
    Private Sub txtTotCrops1_TextChanged(sender As Object, e As EventArgs) Handles txtTotCrops1.TextChanged
        On Error Resume Next
        Dim totalCrops As String
        ' The converted text replaces the box content only when it parses as a Decimal. Otherwise
        ' the typed text is kept unchanged.
        totalCrops = ConvertGoogleNumericToEnglish(txtTotCrops1.Text)
        Dim TotCrop As Decimal
        If Decimal.TryParse(totalCrops, TotCrop) Then
            txtTotCrops1.Text = totalCrops
        End If
        ' Assigning Text puts the caret back at the start. Moving it to the end lets typing
        ' continue in order.
        txtTotCrops1.SelectionStart = txtTotCrops1.Text.Length
        txtTotCrops1.SelectionLength = 0
    End Sub
    Private Sub Rad_LatDirectionVert3_CheckedChanged(sender As Object, e As EventArgs) Handles Rad_LatDirectionVert3.CheckedChanged
        On Error Resume Next
        If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then
            Call calccrops3()
        End If
    End Sub
    Private Sub Rad_LatDirectionHori3_CheckedChanged(sender As Object, e As EventArgs) Handles Rad_LatDirectionHori3.CheckedChanged
        On Error Resume Next
        If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then
            Call calccrops3()
        End If
    End Sub

    Private Sub Rad_LatDirectionVert4_CheckedChanged(sender As Object, e As EventArgs) Handles Rad_LatDirectionVert4.CheckedChanged
        On Error Resume Next
        If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then
            Call calccrops4()
        End If
    End Sub
    Private Sub Rad_LatDirectionHori4_CheckedChanged(sender As Object, e As EventArgs) Handles Rad_LatDirectionHori4.CheckedChanged
        On Error Resume Next
        If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then
            Call calccrops4()
        End If
    End Sub
    Private Sub Rad_LatDirectionVert5_CheckedChanged(sender As Object, e As EventArgs) Handles Rad_LatDirectionVert5.CheckedChanged
        On Error Resume Next
        If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then
            Call calccrops5()
        End If
    End Sub
    Private Sub Rad_LatDirectionHori5_CheckedChanged(sender As Object, e As EventArgs) Handles Rad_LatDirectionHori5.CheckedChanged
        On Error Resume Next
        If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then
            Call calccrops5()
        End If
    End Sub
    Private Sub Rad_LatDirectionVert6_CheckedChanged(sender As Object, e As EventArgs) Handles Rad_LatDirectionVert6.CheckedChanged
        On Error Resume Next
        If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then
            Call calccrops6()
        End If
    End Sub
    Private Sub Rad_LatDirectionHori6_CheckedChanged(sender As Object, e As EventArgs) Handles Rad_LatDirectionHori6.CheckedChanged
        On Error Resume Next
        If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then
            Call calccrops6()
        End If
    End Sub
    Private Sub Btn_Show4Sides2_Click(sender As Object, e As EventArgs) Handles Btn_Show4Sides2.Click
        cmnd = "Plot2_4"
        fixPlot = False
    End Sub
    ''' <summary>
    ''' The blank drawing is saved before the report opens. The viewer reads its report path from
    ''' Tag, and Dispose runs once the modal dialog closes.
    ''' </summary>
    Private Sub btnPrint2_Click(sender As Object, e As EventArgs) Handles btnPrint2.Click
        On Error Resume Next
        saveblankdrawing()
        Dim frmReport As New frm_ReportViewer()
        frmReport.Text = "Graph Paper"
        frmReport.Tag = "ReportsM\Rpt_graph.rdlc"
        frmReport.ShowDialog()
        frmReport.Dispose()
    End Sub
    ''' <summary>
    ''' Unlike txtTotCrops1, the converted text is always written back. A parsed value above 100 is
    ''' replaced with "10", so 150 becomes 10, while 100 itself is kept.
    ''' </summary>
    Private Sub TxtScale_TextChanged(sender As Object, e As EventArgs) Handles TxtScale.TextChanged
        On Error Resume Next
        Dim totalCrops As String
        totalCrops = ConvertGoogleNumericToEnglish(TxtScale.Text)
        Dim TotCrop As Decimal
        If Decimal.TryParse(totalCrops, TotCrop) Then
            If TotCrop > 100 Then
                totalCrops = "10"
            End If
        End If
        TxtScale.Text = totalCrops
        TxtScale.SelectionStart = TxtScale.Text.Length
        TxtScale.SelectionLength = 0
    End Sub
    Private Sub Btn_Show4Sides3_Click(sender As Object, e As EventArgs) Handles Btn_Show4Sides3.Click
        cmnd = "Plot3_4"
        fixPlot = False
    End Sub
    ''' <summary>
    ''' Each anchor is created once, as a child of Pic1, on the first call. Later calls reuse the
    ''' same boxes and only reset their size to 10x10, so the positions set elsewhere survive.
    ''' </summary>
    Private Sub createAnchors1()
        On Error Resume Next
        'Create the PiCbox
        If firstAnchor1 Is Nothing Then
            firstAnchor1 = New PictureBox
            Pic1.Controls.Add(firstAnchor1)
        End If
        firstAnchor1.Size = New Size(10, 10)

        If secondAnchor1 Is Nothing Then
            secondAnchor1 = New PictureBox
            Pic1.Controls.Add(secondAnchor1)
        End If
        secondAnchor1.Size = New Size(10, 10)

        If thirdAnchor1 Is Nothing Then
            thirdAnchor1 = New PictureBox
            Pic1.Controls.Add(thirdAnchor1)
        End If
        thirdAnchor1.Size = New Size(10, 10)

        If fourthAnchor1 Is Nothing Then
            fourthAnchor1 = New PictureBox
            Pic1.Controls.Add(fourthAnchor1)
        End If
        fourthAnchor1.Size = New Size(10, 10)

    End Sub

    ''' <summary>
    ''' The second plot's anchors are also added to Pic1. This method has no On Error Resume Next,
    ''' so a failure here reaches the caller.
    ''' </summary>
    Private Sub createAnchors2()
        'Create the PiCbox
        If firstAnchor2 Is Nothing Then
            firstAnchor2 = New PictureBox
            Pic1.Controls.Add(firstAnchor2)
        End If
        firstAnchor2.Size = New Size(10, 10)

        If secondAnchor2 Is Nothing Then
            secondAnchor2 = New PictureBox
            Pic1.Controls.Add(secondAnchor2)
        End If
        secondAnchor2.Size = New Size(10, 10)

        If thirdAnchor2 Is Nothing Then
            thirdAnchor2 = New PictureBox
            Pic1.Controls.Add(thirdAnchor2)
        End If
        thirdAnchor2.Size = New Size(10, 10)

        If fourthAnchor2 Is Nothing Then
            fourthAnchor2 = New PictureBox
            Pic1.Controls.Add(fourthAnchor2)
        End If
        fourthAnchor2.Size = New Size(10, 10)

    End Sub

#End Region

End Class
