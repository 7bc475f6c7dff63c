' Handles user interaction on the frm_graph form. It lazily creates sets of four small anchor
' picture boxes on Pic1. Arrow keys nudge the drawing control selected through lblSelected, and
' the handler then moves the two end anchors around it or outlines it. When a lateral direction
' radio button is pressed, the handler either recalculates or swaps the crop-count fields. The
' print button saves the drawing and opens the graph report. Enter moves focus along a fixed field
' order, and focused fields are highlighted. Every handler with a body begins with On Error Resume
' Next, so a failing statement is skipped and the rest of the handler still runs.
Imports Microsoft.ReportingServices.RdlExpressions.ExpressionHostObjectModel
Imports System.Data.OleDb
Partial Public Class frm_graph
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Makes sure the third set of four anchor boxes exists inside Pic1 and is 10 by 10 pixels.
    ''' Each box is created and added to Pic1's controls only while its field is Nothing, so
    ''' repeated calls reuse the same boxes and never add a second copy. No location is set here, so
    ''' a newly created box sits at Pic1's default origin (0,0).
    ''' </summary>
    Private Sub createAnchors3()
        If firstAnchor3 Is Nothing Then
            firstAnchor3 = New PictureBox
            Pic1.Controls.Add(firstAnchor3)
        End If

        ' The size is applied outside the If, so a box that already existed is also reset to 10 by
        ' 10 on every call.
        firstAnchor3.Size = New Size(10, 10)

        If secondAnchor3 Is Nothing Then
            secondAnchor3 = New PictureBox
            Pic1.Controls.Add(secondAnchor3)
        End If
        secondAnchor3.Size = New Size(10, 10)

        If thirdAnchor3 Is Nothing Then
            thirdAnchor3 = New PictureBox
            Pic1.Controls.Add(thirdAnchor3)
        End If
        thirdAnchor3.Size = New Size(10, 10)

        If fourthAnchor3 Is Nothing Then
            fourthAnchor3 = New PictureBox
            Pic1.Controls.Add(fourthAnchor3)
        End If

        fourthAnchor3.Size = New Size(10, 10)
    End Sub
    ''' <summary>
    ''' Same create-once-then-resize pattern as createAnchors3, applied to the fourth set of anchor
    ''' fields; calling it twice leaves exactly four boxes for this set in Pic1.
    ''' </summary>
    Private Sub createAnchors4()
        If firstAnchor4 Is Nothing Then
            firstAnchor4 = New PictureBox
            Pic1.Controls.Add(firstAnchor4)
        End If

        firstAnchor4.Size = New Size(10, 10)

        If secondAnchor4 Is Nothing Then
            secondAnchor4 = New PictureBox
            Pic1.Controls.Add(secondAnchor4)
        End If
        secondAnchor4.Size = New Size(10, 10)

        If thirdAnchor4 Is Nothing Then
            thirdAnchor4 = New PictureBox
            Pic1.Controls.Add(thirdAnchor4)
        End If
        thirdAnchor4.Size = New Size(10, 10)

        If fourthAnchor4 Is Nothing Then
            fourthAnchor4 = New PictureBox
            Pic1.Controls.Add(fourthAnchor4)
        End If

        fourthAnchor4.Size = New Size(10, 10)
    End Sub
    ''' <summary>
    ''' Same create-once-then-resize pattern for the fifth set of anchor fields.
    ''' </summary>
    Private Sub createAnchors5()
        If firstAnchor5 Is Nothing Then
            firstAnchor5 = New PictureBox
            Pic1.Controls.Add(firstAnchor5)
        End If

        firstAnchor5.Size = New Size(10, 10)

        If secondAnchor5 Is Nothing Then
            secondAnchor5 = New PictureBox
            Pic1.Controls.Add(secondAnchor5)
        End If
        secondAnchor5.Size = New Size(10, 10)

        If thirdAnchor5 Is Nothing Then
            thirdAnchor5 = New PictureBox
            Pic1.Controls.Add(thirdAnchor5)
        End If
        thirdAnchor5.Size = New Size(10, 10)

        If fourthAnchor5 Is Nothing Then
            fourthAnchor5 = New PictureBox
            Pic1.Controls.Add(fourthAnchor5)
        End If

        fourthAnchor5.Size = New Size(10, 10)
    End Sub
    ''' <summary>
    ''' Same create-once-then-resize pattern for the sixth set of anchor fields.
    ''' </summary>
    Private Sub createAnchors6()
        If firstAnchor6 Is Nothing Then
            firstAnchor6 = New PictureBox
            Pic1.Controls.Add(firstAnchor6)
        End If

        firstAnchor6.Size = New Size(10, 10)

        If secondAnchor6 Is Nothing Then
            secondAnchor6 = New PictureBox
            Pic1.Controls.Add(secondAnchor6)
        End If
        secondAnchor6.Size = New Size(10, 10)

        If thirdAnchor6 Is Nothing Then
            thirdAnchor6 = New PictureBox
            Pic1.Controls.Add(thirdAnchor6)
        End If
        thirdAnchor6.Size = New Size(10, 10)

        If fourthAnchor6 Is Nothing Then
            fourthAnchor6 = New PictureBox
            Pic1.Controls.Add(fourthAnchor6)
        End If

        fourthAnchor6.Size = New Size(10, 10)
    End Sub
    ''' <summary>
    ''' Moves the selected drawing control 5 pixels per arrow key. Afterwards it either places the
    ''' two end anchors around that control or draws an outline on it. Any other key skips the move
    ''' but still re-runs the anchor or outline step for the current position.
    ''' </summary>
    Private Sub frm_graph_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Errors such as an index outside Pic_Control's range are swallowed, and execution
        ' continues with the following statement instead of raising.
        On Error Resume Next
        ' A blank or all-space label means nothing is selected, so nothing is moved or drawn.
        If Trim(lblSelected.Text) = "" Then Exit Sub
        ' Val reads the leading number of the label text. For example, "7" and "7 pipe" both give
        ' 7, while text that starts with a letter gives 0. The result is then converted to
        ' Integer.
        Dim contno As Integer = Val(lblSelected.Text)
        If e.KeyCode = Keys.Left Then  'left arrow

            ' Location is a structure returned by a property, so a whole new Point must be
            ' assigned; changing X in place would not move the control. For example, a control at
            ' (100,50) goes to (95,50) on Left and to (100,55) on Down.
            Pic_Control(contno).Location = New Point(Pic_Control(contno).Location.X - 5, Pic_Control(contno).Location.Y)
        End If

        If e.KeyCode = Keys.Right Then 'right arrow
            Pic_Control(contno).Location = New Point(Pic_Control(contno).Location.X + 5, Pic_Control(contno).Location.Y)
        End If

        If e.KeyCode = Keys.Up Then  'up arrow
            Pic_Control(contno).Location = New Point(Pic_Control(contno).Location.X, Pic_Control(contno).Location.Y - 5)
        End If

        If e.KeyCode = Keys.Down Then  'down arrow
            Pic_Control(contno).Location = New Point(Pic_Control(contno).Location.X, Pic_Control(contno).Location.Y + 5)
        End If
        ' The client rectangle is in the control's own coordinates starting at (0,0), so it does
        ' not change with the move above.
        Dim rctArea As Rectangle = Pic_Control(contno).ClientRectangle

        ' CreateGraphics draws straight onto the control's current surface. Anything drawn this
        ' way is not kept and vanishes the next time the control repaints. The pen and the
        ' graphics object are disposed at the end of the method whichever branch runs.
        Dim g As Graphics = Pic_Control(contno).CreateGraphics()
        Dim p As New Pen(Color.Black, 2)
        ' Only controls whose Name is one of these ten values get end anchors; any other selected
        ' control gets a 2-pixel black outline instead. Or evaluates every comparison, with no
        ' short-circuit.
        If Pic_Control(contno).Name = "Pic_SubmainH" Or Pic_Control(contno).Name = "Pic_MainH" Or Pic_Control(contno).Name = "Pic_SubmainV" Or Pic_Control(contno).Name = "Pic_MainV" Or Pic_Control(contno).Name = "Lateral_Up" Or Pic_Control(contno).Name = "Lateral_Left" Or Pic_Control(contno).Name = "Lateral_Right" Or Pic_Control(contno).Name = "Lateral_Down" Or Pic_Control(contno).Name = "Line_H" Or Pic_Control(contno).Name = "Line_V" Then
            ' The five horizontal-type names get left and right anchors, both sized by PicAnchor
            ' rather than by their own sizes. Take a control at (100,50) that is 200 by 10, with
            ' PicAnchor 10 by 10: the left anchor goes to (90,50) and the right anchor to
            ' (300,50), just past the right edge and aligned to the bottom.
            If Pic_Control(contno).Name = "Pic_SubmainH" Or Pic_Control(contno).Name = "Pic_MainH" Or Pic_Control(contno).Name = "Lateral_Left" Or Pic_Control(contno).Name = "Lateral_Right" Or Pic_Control(contno).Name = "Line_H" Then
                ' The left anchor sits just left of the drawing's top-left corner.
                leftAnchor.Location = New Point(Pic_Control(contno).Left - PicAnchor.Width, Pic_Control(contno).Top)
                ' BringToFront lifts the anchor above the moved control in the z-order, so it
                ' stays visible where the two overlap.
                leftAnchor.BringToFront()
                rightAnchor.Location = New Point(Pic_Control(contno).Left + Pic_Control(contno).Width, Pic_Control(contno).Top + Pic_Control(contno).Height - PicAnchor.Height)
                rightAnchor.BringToFront()
            Else
                ' The five vertical-type names get top and bottom anchors instead. Take a control
                ' at (100,50) that is 10 by 200, with PicAnchor 10 by 10: the top anchor goes to
                ' (100,40) and the bottom anchor to (100,250), which is right-aligned under the
                ' bottom edge.
                If Pic_Control(contno).Name = "Pic_SubmainV" Or Pic_Control(contno).Name = "Pic_MainV" Or Pic_Control(contno).Name = "Lateral_Up" Or Pic_Control(contno).Name = "Lateral_Down" Or Pic_Control(contno).Name = "Line_V" Then
                    topAnchor.Location = New Point(Pic_Control(contno).Left, Pic_Control(contno).Top - PicAnchor.Height)
                    topAnchor.BringToFront()
                    bottomAnchor.Location = New Point(Pic_Control(contno).Left + Pic_Control(contno).Width - PicAnchor.Width, Pic_Control(contno).Top + Pic_Control(contno).Height)
                    bottomAnchor.BringToFront()
                End If
            End If
        Else
            ' Reached only for a selected control whose name is not in the list, so no anchors
            ' move in this case.
            g.DrawRectangle(p, rctArea)
        End If
        p.Dispose()
        g.Dispose()
    End Sub
    ''' <summary>
    ''' Lateral group 1 does not swap fields like the other groups. It calls calccrops1, but only
    ''' when mdiForm.cmb_SetType shows neither of the two listed set types. MouseDown fires on the
    ''' press, before the radio button's Checked value changes, so the buttons still show the old
    ''' direction at this point.
    ''' </summary>
    Private Sub Rad_LatDirectionVert1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Rad_LatDirectionVert1.MouseDown
        On Error Resume Next
        ' And evaluates both comparisons; the condition is true only when the text differs from
        ' both values.
        If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then
            calccrops1()
        End If
    End Sub
    ''' <summary>
    ''' Swaps the crops-in-line and total-lines texts of group 2 when the direction switches from
    ''' horizontal to vertical. Checked has not changed yet on MouseDown, so the swap happens only
    ''' if the horizontal button is still the checked one. Pressing the already-checked vertical
    ''' button leaves both fields alone. For example, "40" and "12" become "12" and "40".
    ''' </summary>
    Private Sub Rad_LatDirectionVert2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Rad_LatDirectionVert2.MouseDown
        On Error Resume Next
        If Rad_LatDirectionHori2.Checked = True Then
            ' The temporary keeps the old crops-in-line text, which would otherwise be lost when
            ' that box is overwritten.
            Dim a As String
            a = txtCropinLine2.Text
            txtCropinLine2.Text = txtTotLines2.Text
            txtTotLines2.Text = a
        End If
    End Sub
    ''' <summary>
    ''' Same direction-change swap for group 3, using the same check against the horizontal button.
    ''' </summary>
    Private Sub Rad_LatDirectionVert3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Rad_LatDirectionVert3.MouseDown
        On Error Resume Next
        If Rad_LatDirectionHori3.Checked = True Then
            Dim a As String
            a = txtCropinLine3.Text
            txtCropinLine3.Text = txtTotLines3.Text
            txtTotLines3.Text = a
        End If
    End Sub
    ''' <summary>
    ''' Same direction-change swap for group 4.
    ''' </summary>
    Private Sub Rad_LatDirectionVert4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Rad_LatDirectionVert4.MouseDown
        On Error Resume Next
        If Rad_LatDirectionHori4.Checked = True Then
            Dim a As String
            a = txtCropinLine4.Text
            txtCropinLine4.Text = txtTotLines4.Text
            txtTotLines4.Text = a
        End If
    End Sub
    ''' <summary>
    ''' Same direction-change swap for group 5.
    ''' </summary>
    Private Sub Rad_LatDirectionVert5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Rad_LatDirectionVert5.MouseDown
        On Error Resume Next
        If Rad_LatDirectionHori5.Checked = True Then
            Dim a As String
            a = txtCropinLine5.Text
            txtCropinLine5.Text = txtTotLines5.Text
            txtTotLines5.Text = a
        End If
    End Sub
    ''' <summary>
    ''' Same direction-change swap for group 6.
    ''' </summary>
    Private Sub Rad_LatDirectionVert6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Rad_LatDirectionVert6.MouseDown
        On Error Resume Next
        If Rad_LatDirectionHori6.Checked = True Then
            Dim a As String
            a = txtCropinLine6.Text
            txtCropinLine6.Text = txtTotLines6.Text
            txtTotLines6.Text = a
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the Vert1 handler. Pressing either direction button of group 1 triggers calccrops1
    ''' under the same set-type condition, whichever button is currently checked.
    ''' </summary>
    Private Sub Rad_LatDirectionHori1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Rad_LatDirectionHori1.MouseDown
        On Error Resume Next
        If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then
            calccrops1()
        End If

    End Sub
    ''' <summary>
    ''' Mirror of the Vert2 handler: it swaps when switching from vertical to horizontal. Together
    ''' the two handlers exchange the pair exactly once per real direction change, so switching back
    ''' restores the original pairing. For example, "12"/"40" returns to "40"/"12".
    ''' </summary>
    Private Sub Rad_LatDirectionHori2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Rad_LatDirectionHori2.MouseDown
        On Error Resume Next
        If Rad_LatDirectionVert2.Checked = True Then
            Dim a As String
            a = txtCropinLine2.Text
            txtCropinLine2.Text = txtTotLines2.Text
            txtTotLines2.Text = a
        End If
    End Sub
    ''' <summary>
    ''' Same reverse swap for group 3, triggered only while the vertical button is still checked.
    ''' </summary>
    Private Sub Rad_LatDirectionHori3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Rad_LatDirectionHori3.MouseDown
        On Error Resume Next
        If Rad_LatDirectionVert3.Checked = True Then
            Dim a As String
            a = txtCropinLine3.Text
            txtCropinLine3.Text = txtTotLines3.Text
            txtTotLines3.Text = a
        End If
    End Sub
    ''' <summary>
    ''' Same reverse swap for group 4.
    ''' </summary>
    Private Sub Rad_LatDirectionHori4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Rad_LatDirectionHori4.MouseDown
        On Error Resume Next
        If Rad_LatDirectionVert4.Checked = True Then
            Dim a As String
            a = txtCropinLine4.Text
            txtCropinLine4.Text = txtTotLines4.Text
            txtTotLines4.Text = a
        End If
    End Sub
    ''' <summary>
    ''' Same reverse swap for group 5.
    ''' </summary>
    Private Sub Rad_LatDirectionHori5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Rad_LatDirectionHori5.MouseDown
        On Error Resume Next
        If Rad_LatDirectionVert5.Checked = True Then
            Dim a As String
            a = txtCropinLine5.Text
            txtCropinLine5.Text = txtTotLines5.Text
            txtTotLines5.Text = a
        End If
    End Sub
    ''' <summary>
    ''' Same reverse swap for group 6.
    ''' </summary>
    Private Sub Rad_LatDirectionHori6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Rad_LatDirectionHori6.MouseDown
        On Error Resume Next
        If Rad_LatDirectionVert6.Checked = True Then
            Dim a As String
            a = txtCropinLine6.Text
            txtCropinLine6.Text = txtTotLines6.Text
            txtTotLines6.Text = a
        End If
    End Sub

    ''' <summary>
    ''' Calls savedrawing before the viewer is created, so whatever it stores is written before the
    ''' report opens. Because of On Error Resume Next, a failure inside savedrawing does not stop
    ''' the report from being shown.
    ''' </summary>
    Private Sub btnPrint1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint1.Click
        On Error Resume Next
        savedrawing()

        Dim frmReport As New frm_ReportViewer

        frmReport.Text = "Graph"
        ' Tag is set to the relative .rdlc report path before the dialog is shown.
        frmReport.Tag = "ReportsM\Rpt_graph.rdlc"
        frmReport.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
        ' explicitly once the blocking ShowDialog call returns.
        frmReport.Dispose()
    End Sub

    ''' <summary>
    ''' Starts group 1's Enter chain: cmb_Pik1, cmb_Online1, txtDist2lines1, txtDist2Crops1,
    ''' txtCropinLine1, txtTotLines1, txtTotCrops1, TBNorthLen1, TBWestLen1, TBEastLen1,
    ''' TBSouthLen1, txtHector1, txtAcre1, then txt_GatNo1. Other keys pass through untouched, and
    ''' e.Handled is not set.
    ''' </summary>
    Private Sub cmb_Pik1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmb_Pik1.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            cmb_Online1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Moves focus from the group 1 on-line combo to its line-distance box.
    ''' </summary>
    Private Sub cmb_Online1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmb_Online1.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtDist2lines1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Groups 2 to 6 link only their on-line combo to their line-distance box; their chains pick up
    ''' again at the south length box.
    ''' </summary>
    Private Sub cmb_Online2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmb_Online2.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtDist2lines2.Focus()
        End If
    End Sub

    Private Sub cmb_Online3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmb_Online3.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtDist2lines3.Focus()
        End If
    End Sub

    Private Sub cmb_Online4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmb_Online4.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtDist2lines4.Focus()
        End If
    End Sub

    Private Sub cmb_Online5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmb_Online5.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtDist2lines5.Focus()
        End If
    End Sub

    Private Sub cmb_Online6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmb_Online6.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtDist2lines6.Focus()
        End If
    End Sub

    ''' <summary>
    ''' From the group 1 line-distance box, Enter moves on to the crop-distance box.
    ''' </summary>
    Private Sub txtDist2lines1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDist2lines1.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtDist2Crops1.Focus()
        End If
    End Sub
    Private Sub txtDist2Crops1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDist2Crops1.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtCropinLine1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' From crops-in-line, Enter moves to the total-lines box, the other field that the direction
    ''' swap exchanges.
    ''' </summary>
    Private Sub txtCropinLine1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCropinLine1.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtTotLines1.Focus()
        End If
    End Sub

    Private Sub txtTotLines1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTotLines1.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtTotCrops1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' From total crops, Enter leads into the side lengths, taken in the order north, west, east,
    ''' then south.
    ''' </summary>
    Private Sub txtTotCrops1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTotCrops1.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            TBNorthLen1.Focus()
        End If
    End Sub

    Private Sub TBNorthLen1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBNorthLen1.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            TBWestLen1.Focus()
        End If
    End Sub

    Private Sub TBWestLen1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBWestLen1.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            TBEastLen1.Focus()
        End If
    End Sub
    Private Sub Num_Dripper1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Num_Dripper1.ValueChanged

    End Sub
    ''' <summary>
    ''' From the east length, Enter goes to the south length, whose handler then moves focus to the
    ''' hectare box.
    ''' </summary>
    Private Sub TBEastLen1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBEastLen1.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            TBSouthLen1.Focus()
        End If
    End Sub
    ''' <summary>
    ''' South length leads to the hectare box in groups 2 to 6 as well as in group 1.
    ''' </summary>
    Private Sub TBSouthLen2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBSouthLen2.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtHector2.Focus()
        End If
    End Sub
    Private Sub TBSouthLen3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBSouthLen3.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtHector3.Focus()
        End If
    End Sub
    Private Sub TBSouthLen4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBSouthLen4.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtHector4.Focus()
        End If
    End Sub
    Private Sub TBSouthLen5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBSouthLen5.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtHector5.Focus()
        End If
    End Sub
    Private Sub TBSouthLen6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBSouthLen6.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtHector6.Focus()
        End If
    End Sub
    Private Sub TBSouthLen1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBSouthLen1.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtHector1.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Hectare leads to acre, and acre leads to the gat number box; this pair of links exists for
    ''' groups 1 to 4.
    ''' </summary>
    Private Sub txtHector1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHector1.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtAcre1.Focus()
        End If
    End Sub
    Private Sub txtAcre1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAcre1.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txt_GatNo1.Focus()
        End If
    End Sub
    Private Sub txtHector2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHector2.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtAcre2.Focus()
        End If
    End Sub
    Private Sub txtAcre2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAcre2.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txt_GatNo2.Focus()
        End If
    End Sub
    Private Sub txtHector3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHector3.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtAcre3.Focus()
        End If
    End Sub
    Private Sub txtAcre3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAcre3.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txt_GatNo3.Focus()
        End If
    End Sub
    Private Sub txtHector4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHector4.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtAcre4.Focus()
        End If
    End Sub
    Private Sub txtAcre4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAcre4.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txt_GatNo4.Focus()
        End If
    End Sub
    ''' <summary>
    ''' The focused field is highlighted with a red background and white text.
    ''' </summary>
    Private Sub cmb_Pik1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_Pik1.GotFocus
        On Error Resume Next
        cmb_Pik1.BackColor = Color.Red
        cmb_Pik1.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' On leaving, fixed white and black colors are applied rather than the colors the field had
    ''' before, so any other designer colors are replaced after the first focus.
    ''' </summary>
    Private Sub cmb_Pik1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_Pik1.LostFocus
        On Error Resume Next
        cmb_Pik1.BackColor = Color.White
        cmb_Pik1.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' The same highlight and restore pair is repeated for cmb_Online1 to cmb_Online6.
    ''' </summary>
    Private Sub cmb_Online1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_Online1.GotFocus
        On Error Resume Next
        cmb_Online1.BackColor = Color.Red
        cmb_Online1.ForeColor = Color.White
    End Sub
    Private Sub cmb_Online1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_Online1.LostFocus
        On Error Resume Next
        cmb_Online1.BackColor = Color.White
        cmb_Online1.ForeColor = Color.Black
    End Sub

    Private Sub cmb_Online2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_Online2.GotFocus
        On Error Resume Next
        cmb_Online2.BackColor = Color.Red
        cmb_Online2.ForeColor = Color.White
    End Sub

    Private Sub cmb_Online2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_Online2.LostFocus
        On Error Resume Next
        cmb_Online2.BackColor = Color.White
        cmb_Online2.ForeColor = Color.Black
    End Sub
    Private Sub cmb_Online3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_Online3.GotFocus
        On Error Resume Next
        cmb_Online3.BackColor = Color.Red
        cmb_Online3.ForeColor = Color.White
    End Sub

    Private Sub cmb_Online3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_Online3.LostFocus
        On Error Resume Next
        cmb_Online3.BackColor = Color.White
        cmb_Online3.ForeColor = Color.Black
    End Sub
    Private Sub cmb_Online4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_Online4.GotFocus
        On Error Resume Next
        cmb_Online4.BackColor = Color.Red
        cmb_Online4.ForeColor = Color.White
    End Sub

    Private Sub cmb_Online4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_Online4.LostFocus
        On Error Resume Next
        cmb_Online4.BackColor = Color.White
        cmb_Online4.ForeColor = Color.Black
    End Sub

    Private Sub cmb_Online5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_Online5.GotFocus
        On Error Resume Next
        cmb_Online5.BackColor = Color.Red
        cmb_Online5.ForeColor = Color.White
    End Sub

    Private Sub cmb_Online5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_Online5.LostFocus
        On Error Resume Next
        cmb_Online5.BackColor = Color.White
        cmb_Online5.ForeColor = Color.Black
    End Sub
    Private Sub cmb_Online6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_Online6.GotFocus
        On Error Resume Next
        cmb_Online6.BackColor = Color.Red
        cmb_Online6.ForeColor = Color.White
    End Sub

    Private Sub cmb_Online6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_Online6.LostFocus
        On Error Resume Next
        cmb_Online6.BackColor = Color.White
        cmb_Online6.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' The same highlight and restore pair is repeated for txtDist2lines1 to txtDist2lines6.
    ''' </summary>
    Private Sub txtDist2lines1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDist2lines1.GotFocus
        On Error Resume Next
        txtDist2lines1.BackColor = Color.Red
        txtDist2lines1.ForeColor = Color.White
    End Sub

    Private Sub txtDist2lines1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDist2lines1.LostFocus
        On Error Resume Next
        txtDist2lines1.BackColor = Color.White
        txtDist2lines1.ForeColor = Color.Black
    End Sub

    Private Sub txtDist2lines2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDist2lines2.GotFocus
        On Error Resume Next
        txtDist2lines2.BackColor = Color.Red
        txtDist2lines2.ForeColor = Color.White
    End Sub

    Private Sub txtDist2lines2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDist2lines2.LostFocus
        On Error Resume Next
        txtDist2lines2.BackColor = Color.White
        txtDist2lines2.ForeColor = Color.Black
    End Sub
    Private Sub txtDist2lines3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDist2lines3.GotFocus
        On Error Resume Next
        txtDist2lines3.BackColor = Color.Red
        txtDist2lines3.ForeColor = Color.White
    End Sub

    Private Sub txtDist2lines3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDist2lines3.LostFocus
        On Error Resume Next
        txtDist2lines3.BackColor = Color.White
        txtDist2lines3.ForeColor = Color.Black
    End Sub

    Private Sub txtDist2lines4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDist2lines4.GotFocus
        On Error Resume Next
        txtDist2lines4.BackColor = Color.Red
        txtDist2lines4.ForeColor = Color.White
    End Sub

    Private Sub txtDist2lines4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDist2lines4.LostFocus
        On Error Resume Next
        txtDist2lines4.BackColor = Color.White
        txtDist2lines4.ForeColor = Color.Black
    End Sub

    Private Sub txtDist2lines5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDist2lines5.GotFocus
        On Error Resume Next
        txtDist2lines5.BackColor = Color.Red
        txtDist2lines5.ForeColor = Color.White
    End Sub

    Private Sub txtDist2lines5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDist2lines5.LostFocus
        On Error Resume Next
        txtDist2lines5.BackColor = Color.White
        txtDist2lines5.ForeColor = Color.Black
    End Sub
    Private Sub txtDist2lines6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDist2lines6.GotFocus
        On Error Resume Next
        txtDist2lines6.BackColor = Color.Red
        txtDist2lines6.ForeColor = Color.White
    End Sub

    Private Sub txtDist2lines6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDist2lines6.LostFocus
        On Error Resume Next
        txtDist2lines6.BackColor = Color.White
        txtDist2lines6.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' The same highlight and restore pair is repeated for Num_Dripper1 to Num_Dripper3.
    ''' </summary>
    Private Sub Num_Dripper1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num_Dripper1.GotFocus
        On Error Resume Next
        Num_Dripper1.BackColor = Color.Red
        Num_Dripper1.ForeColor = Color.White
    End Sub

    Private Sub Num_Dripper1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num_Dripper1.LostFocus
        On Error Resume Next
        Num_Dripper1.BackColor = Color.White
        Num_Dripper1.ForeColor = Color.Black
    End Sub

    Private Sub Num_Dripper2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num_Dripper2.GotFocus
        On Error Resume Next
        Num_Dripper2.BackColor = Color.Red
        Num_Dripper2.ForeColor = Color.White
    End Sub

    Private Sub Num_Dripper2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num_Dripper2.LostFocus
        On Error Resume Next
        Num_Dripper2.BackColor = Color.White
        Num_Dripper2.ForeColor = Color.Black
    End Sub
    Private Sub Num_Dripper3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num_Dripper3.GotFocus
        On Error Resume Next
        Num_Dripper3.BackColor = Color.Red
        Num_Dripper3.ForeColor = Color.White
    End Sub
    Private Sub Num_Dripper3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num_Dripper3.LostFocus
        On Error Resume Next
        Num_Dripper3.BackColor = Color.White
        Num_Dripper3.ForeColor = Color.Black
    End Sub

End Class
