' Manages the items placed on the Pic1 picture box of frm_graph: creating them from palette
' buttons, selecting, dragging and resizing them, deleting them, and fixing the plot layout.
' Palette buttons pass a name string to CreateMyControl or CreateShape, and RefreshControls and
' the mouse handlers later compare that name to choose an image or to decide whether a control is
' treated as a line. Placed controls live in Pic_Control, and the handlers treat each control's
' Tag as its index there. A companion Duplicatecntrl entry at the same index has the Name "Oppo"
' when a line's resize anchors sit on the opposite diagonal. A MouseUp on a control stores its
' index in lblSelected and -1 in lblSelectedLine and places the anchors; the anchor MouseMove
' handlers then rewrite that control's bounds, and Btn_Delete reads both labels to decide what to
' remove.
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlClient
Partial Public Class frm_graph
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Re-applies each placed control's image from the palette picture box that matches the
    ''' control's Name, then takes the four resize anchors off Pic1 and hides the selection panel,
    ''' which clears any visible selection.
    ''' </summary>
    Private Sub RefreshControls()
        ' Any runtime error in a statement is ignored and execution carries on with the next
        ' statement; every handler below that has this line behaves the same way.
        On Error Resume Next

        Dim a As Integer

        ' Walks every slot of Pic_Control, including slots whose controls were deleted.
        For a = 0 To Pic_Control.Length - 1

            ' Empty slots, such as those cleared by Btn_Delete_Click, are skipped so later
            ' entries are still visited.
            If Pic_Control(a) Is Nothing Then
                Continue For
            End If

            ' Names are the strings the palette buttons pass to CreateMyControl; Pic_SubmainH,
            ' Pic_SubmainV, Pic_MainH, Pic_MainV and MyText reach empty branches, so those
            ' controls keep whatever image they already have.
            If Pic_Control(a).Name = "Pic_Well" Then
                Pic_Control(a).Image = PicWell.Image
            ElseIf Pic_Control(a).Name = "Pic_Borewell" Then
                Pic_Control(a).Image = PicBorewell.Image
            ElseIf Pic_Control(a).Name = "Pic_Dam" Then
                Pic_Control(a).Image = PicDam.Image
            ElseIf Pic_Control(a).Name = "Pic_Bypass" Then
                Pic_Control(a).Image = PicBypass.Image
            ElseIf Pic_Control(a).Name = "Pic_Ventury" Then
                Pic_Control(a).Image = PicVentury.Image
            ElseIf Pic_Control(a).Name = "Pic_Fert" Then
                Pic_Control(a).Image = PicFert.Image
            ElseIf Pic_Control(a).Name = "Pic_Cock" Then
                Pic_Control(a).Image = PicCock.Image
            ElseIf Pic_Control(a).Name = "Pic_Flush" Then
                Pic_Control(a).Image = PicFlush.Image
            ElseIf Pic_Control(a).Name = "Pic_Screen" Then
                Pic_Control(a).Image = PicScreen.Image
            ElseIf Pic_Control(a).Name = "Pic_Sand" Then
                Pic_Control(a).Image = PicSand.Image
            ElseIf Pic_Control(a).Name = "Pic_Disk" Then
                Pic_Control(a).Image = PicDisk.Image
            ElseIf Pic_Control(a).Name = "Pic_Sprinkler" Then
                Pic_Control(a).Image = PicSprinkler.Image
            ElseIf Pic_Control(a).Name = "Pic_PumpC" Then
                Pic_Control(a).Image = PicPumpC.Image
            ElseIf Pic_Control(a).Name = "Pic_EndC" Then
                Pic_Control(a).Image = PicEndC.Image
            ElseIf Pic_Control(a).Name = "Pic_RainP" Then
                Pic_Control(a).Image = PicRainP.Image
            ElseIf Pic_Control(a).Name = "Pic_ServiceS" Then
                Pic_Control(a).Image = PicServiceS.Image
            ElseIf Pic_Control(a).Name = "Pic_Bend1" Then
                Pic_Control(a).Image = PicBend1.Image
            ElseIf Pic_Control(a).Name = "Pic_Bend2" Then
                Pic_Control(a).Image = PicBend2.Image
            ElseIf Pic_Control(a).Name = "Pic_Bend3" Then
                Pic_Control(a).Image = PicBend3.Image
            ElseIf Pic_Control(a).Name = "Pic_Bend4" Then
                Pic_Control(a).Image = PicBend4.Image
            ElseIf Pic_Control(a).Name = "Pic_SubmainH" Then

            ElseIf Pic_Control(a).Name = "Pic_SubmainV" Then

            ElseIf Pic_Control(a).Name = "Pic_MainH" Then

            ElseIf Pic_Control(a).Name = "Pic_MainV" Then

            ElseIf Pic_Control(a).Name = "MyText" Then


            End If

        Next

        ' Controls.Remove detaches the resize handles from Pic1 without disposing them, and the
        ' anchor fields still reference them.
        Pic1.Controls.Remove(leftAnchor)
        Pic1.Controls.Remove(rightAnchor)
        Pic1.Controls.Remove(topAnchor)
        Pic1.Controls.Remove(bottomAnchor)

        PanelSelected.Visible = False

    End Sub

    ''' <summary>
    ''' When the mouse is released over a placed control, marks it as selected. Line-type controls
    ''' get two resize anchors placed at their ends, other controls get a black outline, and the
    ''' control's index goes into lblSelected.
    ''' </summary>
    Private Sub Pic_Control_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        On Error Resume Next

        drawinggraph = True

        Cursor.Current = Cursors.SizeAll

        Dim t As PictureBox = CType(sender, PictureBox)

        Dim r As Rectangle = t.ClientRectangle

        ' The outline is drawn through CreateGraphics rather than in a Paint handler, so the next
        ' repaint of the control erases it; the Graphics and the Pen are disposed once drawing
        ' ends.
        Dim g As Graphics = t.CreateGraphics
        Dim p As New Pen(Color.Black, 2)
        ' Tag holds the control's index, which also selects its Duplicatecntrl companion; VB
        ' converts it to Integer implicitly.
        Dim startt As Integer = t.Tag
        ' The outer test covers every line-type name. The inner branches split them into
        ' horizontal names, which use leftAnchor and rightAnchor, and vertical names, which use
        ' topAnchor and bottomAnchor.
        If t.Name = "Pic_SubmainH" Or t.Name = "Pic_MainH" Or t.Name = "Pic_SubmainV" Or t.Name = "Pic_MainV" Or t.Name = "Lateral_Up" Or t.Name = "Lateral_Left" Or t.Name = "Lateral_Right" Or t.Name = "Lateral_Down" Or t.Name = "Line_H" Or t.Name = "Line_V" Then
            If t.Name = "Pic_SubmainH" Or t.Name = "Pic_MainH" Or t.Name = "Lateral_Left" Or t.Name = "Lateral_Right" Or t.Name = "Line_H" Then
                ' Oppo puts leftAnchor at the bottom-left and rightAnchor at the top-right, each
                ' just outside the control. In the plain case, a control at (100,50) sized 200x20
                ' with 10x10 anchors gets leftAnchor at (90,50) and rightAnchor at (300,60).
                If Duplicatecntrl(startt).Name = "Oppo" Then
                    leftAnchor.Location = New Point(t.Left - PicAnchor.Width, t.Top + t.Height - PicAnchor.Height)
                    rightAnchor.Location = New Point(t.Left + t.Width, t.Top)
                Else
                    leftAnchor.Location = New Point(t.Left - PicAnchor.Width, t.Top)
                    rightAnchor.Location = New Point(t.Left + t.Width, t.Top + t.Height - PicAnchor.Height)
                End If
                ' Hooks the drag handlers to the anchors, so that dragging one rewrites the
                ' selected control's bounds.
                AddHandler leftAnchor.MouseMove, AddressOf leftAnchor_MouseMove
                AddHandler rightAnchor.MouseMove, AddressOf rightAnchor_MouseMove
            ElseIf t.Name = "Pic_SubmainV" Or t.Name = "Pic_MainV" Or t.Name = "Lateral_Up" Or t.Name = "Lateral_Down" Or t.Name = "Line_V" Then
                ' Vertical lines mirror this layout: Oppo puts topAnchor above the right edge and
                ' bottomAnchor below the left edge. Otherwise topAnchor sits above the left edge
                ' and bottomAnchor below the right edge.
                If Duplicatecntrl(startt).Name = "Oppo" Then
                    topAnchor.Location = New Point(t.Left + t.Width - PicAnchor.Width, t.Top - PicAnchor.Height)
                    bottomAnchor.Location = New Point(t.Left, t.Top + t.Height)
                Else
                    topAnchor.Location = New Point(t.Left, t.Top - PicAnchor.Height)
                    bottomAnchor.Location = New Point(t.Left + t.Width - PicAnchor.Width, t.Top + t.Height)
                End If
                AddHandler topAnchor.MouseMove, AddressOf topAnchor_MouseMove
                AddHandler bottomAnchor.MouseMove, AddressOf bottomAnchor_MouseMove
            End If
        Else
            g.DrawRectangle(p, r)
        End If
        g.Dispose()
        p.Dispose()

        PanelSelected.Visible = True

        ' lblSelected gives the anchor handlers and Btn_Delete the control's index. Setting
        ' lblSelectedLine to -1 tells Btn_Delete that a control, not a Shapes entry, is selected.
        lblSelected.Text = t.Tag
        lblSelectedLine.Text = "-1"

        TxtScale.Focus()

    End Sub

    ''' <summary>
    ''' Drags a placed control while the left button is held and keeps any line anchors attached to
    ''' it, using the same anchor layout as Pic_Control_MouseUp but adding no handlers.
    ''' </summary>
    Private Sub Pic_Control_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        On Error Resume Next

        drawinggraph = True

        If e.Button = MouseButtons.Left Then

            Dim t As PictureBox = CType(sender, PictureBox)

            ' Pic1.Tag is read as a Point in the control's own coordinates. The control moves by
            ' the cursor's distance from that point, so the point stays under the cursor; for
            ' example, Left 100, pt.X 15 and e.X 25 give a new Left of 110.
            Dim pt As Point = Pic1.Tag

            Dim p As New Point(e.X - pt.X + t.Left, e.Y - pt.Y + t.Top)

            t.Left = p.X
            t.Top = p.Y

            t.Focus()
            Dim startt As Integer = t.Tag

            ' The horizontal line names use the same left/right anchor placement as in
            ' Pic_Control_MouseUp.
            If t.Name = "Pic_SubmainH" Or t.Name = "Pic_MainH" Or t.Name = "Lateral_Left" Or t.Name = "Lateral_Right" Or t.Name = "Line_H" Then
                If Duplicatecntrl(startt).Name = "Oppo" Then
                    leftAnchor.Location = New Point(t.Left - PicAnchor.Width, t.Top + t.Height - PicAnchor.Height)
                    rightAnchor.Location = New Point(t.Left + t.Width, t.Top)
                Else
                    leftAnchor.Location = New Point(t.Left - PicAnchor.Width, t.Top)
                    rightAnchor.Location = New Point(t.Left + t.Width, t.Top + t.Height - PicAnchor.Height)
                End If
            End If

            ' The vertical line names use the same top/bottom anchor placement as in
            ' Pic_Control_MouseUp.
            If t.Name = "Pic_SubmainV" Or t.Name = "Pic_MainV" Or t.Name = "Lateral_Up" Or t.Name = "Lateral_Down" Or t.Name = "Line_V" Then
                If Duplicatecntrl(startt).Name = "Oppo" Then
                    topAnchor.Location = New Point(t.Left + t.Width - PicAnchor.Width, t.Top - PicAnchor.Height)
                    bottomAnchor.Location = New Point(t.Left, t.Top + t.Height)
                Else
                    topAnchor.Location = New Point(t.Left, t.Top - PicAnchor.Height)
                    bottomAnchor.Location = New Point(t.Left + t.Width - PicAnchor.Width, t.Top + t.Height)
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Dragging the right anchor resizes the selected horizontal line so that it spans from the
    ''' left anchor to this one, and records in Duplicatecntrl which diagonal the line now runs
    ''' along.
    ''' </summary>
    Private Sub rightAnchor_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        On Error Resume Next

        drawinggraph = True

        If e.Button = MouseButtons.Left Then

            Dim r As PictureBox = CType(sender, PictureBox)

            ' Centres the anchor on the cursor. r.Width / 2 is floating-point division, and the
            ' sum is rounded back to Integer on assignment.
            r.Left += (e.X - r.Width / 2)
            r.Top += (e.Y - r.Height / 2)

            ' Val turns lblSelected.Text into the index set by Pic_Control_MouseUp; text that is
            ' not numeric gives 0.
            Dim selectedline As Integer = Val(lblSelected.Text)

            ' a is the left anchor's right edge and c is its top. b is the gap between the
            ' anchors' left edges less one anchor width, and d is their vertical gap plus one
            ' anchor height. With leftAnchor at (90,50), rightAnchor at (300,60) and 10x10
            ' anchors, a=100, b=200, c=50 and d=20, which rebuilds the 200x20 control at (100,50).
            Dim a As Integer = leftAnchor.Left + leftAnchor.Width
            Dim b As Integer = Math.Abs(rightAnchor.Left - leftAnchor.Left) - PicAnchor.Width
            Dim c As Integer = leftAnchor.Top
            Dim d As Integer = Math.Abs(rightAnchor.Top - leftAnchor.Top) + PicAnchor.Height

            ' A right anchor lower than the left one gives the plain layout, so the Oppo flag is
            ' cleared. Equal or higher tops set Oppo, and the control's top moves up to the right
            ' anchor's top.
            If rightAnchor.Top > leftAnchor.Top Then
                Duplicatecntrl(selectedline).Name = ""
                Pic_Control(selectedline).Location = New Point(a, c)
                Pic_Control(selectedline).Size = New Size(b, d)
            Else
                Duplicatecntrl(selectedline).Name = "Oppo"
                Pic_Control(selectedline).Location = New Point(a, rightAnchor.Top)
                Pic_Control(selectedline).Size = New Size(b, d)
            End If
            Pic_Control(selectedline).Invalidate()

        End If

    End Sub

    ''' <summary>
    ''' The vertical counterpart of rightAnchor_MouseMove: the line spans from just below topAnchor
    ''' to bottomAnchor, and its width covers both anchors' left edges. lblSelected.Text is used
    ''' directly as the index through VB's implicit string-to-Integer conversion.
    ''' </summary>
    Private Sub topAnchor_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        On Error Resume Next

        drawinggraph = True

        If e.Button = MouseButtons.Left Then

            Dim r As PictureBox = CType(sender, PictureBox)

            r.Left += (e.X - r.Width / 2)
            r.Top += (e.Y - r.Height / 2)

            ' With topAnchor at (100,40), bottomAnchor at (110,250) and 10x10 anchors, a=50,
            ' b=200, c=100 and d=20, which gives a 20x200 control at (100,50).
            Dim a As Integer = topAnchor.Top + PicAnchor.Height
            Dim b As Integer = Math.Abs(bottomAnchor.Top - topAnchor.Top) - PicAnchor.Height
            Dim c As Integer = topAnchor.Left
            Dim d As Integer = Math.Abs(bottomAnchor.Left - topAnchor.Left) + PicAnchor.Width

            ' A bottom anchor to the right of the top one is the plain layout. Otherwise Oppo is
            ' set and the control's left edge moves to bottomAnchor.Left.
            If bottomAnchor.Left > topAnchor.Left Then
                Duplicatecntrl(lblSelected.Text).Name = ""
                Pic_Control(lblSelected.Text).Location = New Point(c, a)
                Pic_Control(lblSelected.Text).Size = New Size(d, b)
            Else
                Duplicatecntrl(lblSelected.Text).Name = "Oppo"
                Pic_Control(lblSelected.Text).Location = New Point(bottomAnchor.Left, a)
                Pic_Control(lblSelected.Text).Size = New Size(d, b)
            End If
            Pic_Control(lblSelected.Text).Invalidate()

        End If

    End Sub
    ''' <summary>
    ''' Performs the same resize as topAnchor_MouseMove, driven by the bottom anchor; the one
    ''' difference is that a and b use topAnchor's own Height instead of PicAnchor.Height.
    ''' </summary>
    Private Sub bottomAnchor_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        On Error Resume Next

        drawinggraph = True

        If e.Button = MouseButtons.Left Then

            Dim r As PictureBox = CType(sender, PictureBox)

            r.Left += (e.X - r.Width / 2)
            r.Top += (e.Y - r.Height / 2)

            Dim a As Integer = topAnchor.Top + topAnchor.Height
            Dim b As Integer = Math.Abs(bottomAnchor.Top - topAnchor.Top) - topAnchor.Height
            Dim c As Integer = topAnchor.Left
            Dim d As Integer = Math.Abs(bottomAnchor.Left - topAnchor.Left) + PicAnchor.Width

            If bottomAnchor.Left > topAnchor.Left Then
                Duplicatecntrl(lblSelected.Text).Name = ""
                Pic_Control(lblSelected.Text).Location = New Point(c, a)
                Pic_Control(lblSelected.Text).Size = New Size(d, b)
            Else
                Duplicatecntrl(lblSelected.Text).Name = "Oppo"
                Pic_Control(lblSelected.Text).Location = New Point(bottomAnchor.Left, a)
                Pic_Control(lblSelected.Text).Size = New Size(d, b)
            End If
            Pic_Control(lblSelected.Text).Invalidate()

        End If

    End Sub
    ''' <summary>
    ''' Each palette button passes the name string that RefreshControls and the mouse handlers later
    ''' match against.
    ''' </summary>
    Private Sub Btn_Borewell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Borewell.Click
        CreateMyControl("Pic_Borewell")
    End Sub

    Private Sub frm_graph_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Looks up the open form named MDIParent1 in Application.OpenForms and keeps it in mdiForm
        ' before calcSides1 runs.
        mdiForm = Application.OpenForms().Item("MDIParent1")
        calcSides1()
    End Sub

    Private Sub Btn_Dam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Dam.Click
        CreateMyControl("Pic_Dam")
    End Sub

    Private Sub Btn_Bypass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Bypass.Click
        CreateMyControl("Pic_Bypass")
    End Sub

    Private Sub Btn_Ventury_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Ventury.Click
        CreateMyControl("Pic_Ventury")
    End Sub


    Private Sub Btn_Fert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Fert.Click
        CreateMyControl("Pic_Fert")
    End Sub


    Private Sub Btn_Cock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cock.Click
        CreateMyControl("Pic_Cock")
    End Sub

    Private Sub Btn_Flush_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Flush.Click
        CreateMyControl("Pic_Flush")
    End Sub

    Private Sub Btn_Screen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Screen.Click
        CreateMyControl("Pic_Screen")
    End Sub

    Private Sub Btn_Sand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Sand.Click
        CreateMyControl("Pic_Sand")
    End Sub

    Private Sub Btn_Disk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Disk.Click
        CreateMyControl("Pic_Disk")
    End Sub


    Private Sub Btn_Sprinkler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Sprinkler.Click
        CreateMyControl("Pic_Sprinkler")
    End Sub

    Private Sub Btn_PumpC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_PumpC.Click
        CreateMyControl("Pic_PumpC")
    End Sub

    Private Sub Btn_EndC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_EndC.Click
        CreateMyControl("Pic_EndC")
    End Sub

    Private Sub Btn_RainP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_RainP.Click
        CreateMyControl("Pic_RainP")
    End Sub

    Private Sub Btn_ServiceS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ServiceS.Click
        CreateMyControl("Pic_ServiceS")
    End Sub


    Private Sub Btn_Bend1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Bend1.Click
        CreateMyControl("Pic_Bend1")
    End Sub

    Private Sub Btn_Bend2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Bend2.Click
        CreateMyControl("Pic_Bend2")
    End Sub

    Private Sub Btn_Bend3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Bend3.Click
        CreateMyControl("Pic_Bend3")
    End Sub

    Private Sub Btn_Bend4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Bend4.Click
        CreateMyControl("Pic_Bend4")
    End Sub


    ''' <summary>
    ''' This method has no Handles clause, and neither do the three like it; Btn_SubmainH.Click is
    ''' bound to Btn_SubmainH_Click_1, which calls CreateShape, so these run only if attached with
    ''' AddHandler.
    ''' </summary>
    Private Sub Btn_SubmainH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CreateMyControl("Pic_SubmainH")
    End Sub

    Private Sub Btn_SubmainV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CreateMyControl("Pic_SubmainV")
    End Sub

    Private Sub Btn_MainH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CreateMyControl("Pic_MainH")
    End Sub

    Private Sub Btn_MainV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CreateMyControl("Pic_MainV")
    End Sub

    Private Sub Pic1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic1.Click

    End Sub

    ''' <summary>
    ''' Deletes whatever the labels mark as selected: a Shapes entry when lblSelectedLine is 0 or
    ''' more, otherwise the control whose index is in lblSelected.
    ''' </summary>
    Private Sub Btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Delete.Click
        On Error Resume Next

        If Val(lblSelectedLine.Text) >= 0 Then
            Dim s As Integer = lblSelectedLine.Text
            ' The index is checked against Shapes.Count, so an out-of-range value leaves the list
            ' untouched.
            If s >= 0 AndAlso s < Shapes.Count Then
                Shapes.RemoveAt(s)
                PanelSelected.Visible = False
                Pic1.Controls.Remove(leftAnchor)
                Pic1.Controls.Remove(rightAnchor)
                Pic1.Controls.Remove(topAnchor)
                Pic1.Controls.Remove(bottomAnchor)
                ' In this branch the anchor fields are set to Nothing after removal, while the
                ' control branch below only hides them.
                leftAnchor = Nothing
                rightAnchor = Nothing
                topAnchor = Nothing
                bottomAnchor = Nothing
                Pic1.Invalidate()
                PanelSelected.Visible = False
                ' Resetting lblSelectedLine to -1 makes the next press of Btn_Delete take the
                ' control branch.
                lblSelectedLine.Text = "-1"
            End If
        Else
            ' Slots are set to Nothing rather than removed, so every other control keeps the index
            ' stored in its Tag; RefreshControls skips these empty slots.
            Dim sel As Integer = lblSelected.Text
            Pic1.Controls.Remove(Pic_Control(sel))
            Pic_Control(sel) = Nothing

            Pic1.Controls.Remove(Duplicatecntrl(sel))
            Duplicatecntrl(sel) = Nothing

            PanelSelected.Visible = False
            ' The anchors may already be Nothing after a shape deletion, so each one is checked
            ' before it is hidden.
            If Not leftAnchor Is Nothing Then
                leftAnchor.Visible = False
            End If
            If Not rightAnchor Is Nothing Then
                rightAnchor.Visible = False
            End If
            If Not topAnchor Is Nothing Then
                topAnchor.Visible = False
            End If
            If Not bottomAnchor Is Nothing Then
                bottomAnchor.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' These line buttons are the Handles-bound ones, and they create entries through CreateShape
    ''' rather than CreateMyControl.
    ''' </summary>
    Private Sub Btn_SubmainH_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_SubmainH.Click
        CreateShape("Pic_SubmainH")
    End Sub

    Private Sub Btn_SubmainV_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_SubmainV.Click
        CreateShape("Pic_SubmainV")
    End Sub

    Private Sub Btn_MainH_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_MainH.Click
        CreateShape("Pic_MainH")
    End Sub

    Private Sub Btn_MainV_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_MainV.Click
        CreateShape("Pic_MainV")
    End Sub


    ''' <summary>
    ''' Only stores "Plot1_4" in cmnd and clears fixPlot; FixPlotG sets fixPlot back to True.
    ''' </summary>
    Private Sub Btn_Show4Sides1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Show4Sides1.Click
        cmnd = "Plot1_4"

        fixPlot = False

    End Sub

    Private Sub Btn_fixPlot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_fixPlot.Click
        FixPlotG()
    End Sub
    ''' <summary>
    ''' Finishes plot editing. It sets fixPlot, takes all 24 plot anchors (four for each of six
    ''' plots) off Pic1 and hides them, resets the split controls, then swaps the editing buttons
    ''' for the print and clear buttons.
    ''' </summary>
    Private Sub FixPlotG()
        On Error Resume Next

        fixPlot = True
        Pic1.Controls.Remove(firstAnchor1)
        Pic1.Controls.Remove(secondAnchor1)
        Pic1.Controls.Remove(thirdAnchor1)
        Pic1.Controls.Remove(fourthAnchor1)

        Pic1.Controls.Remove(firstAnchor2)
        Pic1.Controls.Remove(secondAnchor2)
        Pic1.Controls.Remove(thirdAnchor2)
        Pic1.Controls.Remove(fourthAnchor2)

        Pic1.Controls.Remove(firstAnchor3)
        Pic1.Controls.Remove(secondAnchor3)
        Pic1.Controls.Remove(thirdAnchor3)
        Pic1.Controls.Remove(fourthAnchor3)

        Pic1.Controls.Remove(firstAnchor4)
        Pic1.Controls.Remove(secondAnchor4)
        Pic1.Controls.Remove(thirdAnchor4)
        Pic1.Controls.Remove(fourthAnchor4)

        Pic1.Controls.Remove(firstAnchor5)
        Pic1.Controls.Remove(secondAnchor5)
        Pic1.Controls.Remove(thirdAnchor5)
        Pic1.Controls.Remove(fourthAnchor5)

        Pic1.Controls.Remove(firstAnchor6)
        Pic1.Controls.Remove(secondAnchor6)
        Pic1.Controls.Remove(thirdAnchor6)
        Pic1.Controls.Remove(fourthAnchor6)

        ' Each group is hidden only when its first anchor exists; the other three in that group
        ' are then hidden without their own check.
        If Not firstAnchor1 Is Nothing Then

            firstAnchor1.Visible = False
            secondAnchor1.Visible = False
            thirdAnchor1.Visible = False
            fourthAnchor1.Visible = False
        End If

        If Not firstAnchor2 Is Nothing Then


            firstAnchor2.Visible = False
            secondAnchor2.Visible = False
            thirdAnchor2.Visible = False
            fourthAnchor2.Visible = False
        End If

        If Not firstAnchor3 Is Nothing Then


            firstAnchor3.Visible = False
            secondAnchor3.Visible = False
            thirdAnchor3.Visible = False
            fourthAnchor3.Visible = False
        End If

        If Not firstAnchor4 Is Nothing Then

            firstAnchor4.Visible = False
            secondAnchor4.Visible = False
            thirdAnchor4.Visible = False
            fourthAnchor4.Visible = False
        End If

        If Not firstAnchor5 Is Nothing Then

            firstAnchor5.Visible = False
            secondAnchor5.Visible = False
            thirdAnchor5.Visible = False
            fourthAnchor5.Visible = False
        End If

        If Not firstAnchor6 Is Nothing Then

            firstAnchor6.Visible = False
            secondAnchor6.Visible = False
            thirdAnchor6.Visible = False
            fourthAnchor6.Visible = False
        End If

        removeallsplit()


        ' All six Show4Sides buttons, btn_ReadyGraph and Btn_fixPlot are hidden here, and the
        ' print and clear buttons take their place.
        Btn_Show4Sides1.Visible = False
        Btn_Show4Sides2.Visible = False
        Btn_Show4Sides3.Visible = False
        Btn_Show4Sides4.Visible = False
        Btn_Show4Sides5.Visible = False
        Btn_Show4Sides6.Visible = False
        btn_ReadyGraph.Visible = False
        Btn_fixPlot.Visible = False
        Panel2.Visible = True
        btnPrint1.Visible = True
        btnPrint2.Visible = True

        btn_ClearPlot.Visible = True

        Panel21.Visible = False

    End Sub
    ''' <summary>
    ''' Resets each of the four split controls to its default "□ □" text and calls its matching
    ''' removeAnchorSplit routine, then hides all four controls.
    ''' </summary>
    Private Sub removeallsplit()

        SplitNorth1.Text = "□ □"
        removeAnchorSplitNorth1()

        SplitSouth1.Text = "□ □"
        removeAnchorSplitSouth1()

        SplitEast1.Text = "□ □"
        removeAnchorSplitEast1()

        SplitWest1.Text = "□ □"
        removeAnchorSplitWest1()

        SplitNorth1.Visible = False
        SplitSouth1.Visible = False
        SplitEast1.Visible = False
        SplitWest1.Visible = False

    End Sub


End Class
