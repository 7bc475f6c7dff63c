' Handles part of the drawing form's plot editing across the numbered plots. It places four small
' clickable split handles along the south side of plots 3 to 6 and swaps the lateral direction and
' side lengths of plots 2 to 6. It also limits what can be typed into spacing and line-count
' boxes, and recalculates plot 1's line and crop counts as spacings are typed. For drawn lines it
' measures how close a point is to a segment, and on mouse-up it restores plot 1's side lengths
' and resets the drag state. Everything works through shared form fields (Pic1, the anchor picture
' boxes, dragging, draggingAnchor, selectedShape, clicktoshowgraph), so the firstAnchorN and
' fourthAnchorN handles must already exist and be placed before the matching south-split builder
' runs.
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Drawing2D
Imports System.Data.SqlClient
Partial Public Class frm_graph
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds or reuses four 10×10 handles for plot 3 and lines them up in a row centred near the
    ''' midpoint between firstAnchor3 and fourthAnchor3. Their left edges sit at the midpoint −24,
    ''' −8, +8 and +24, so they are 16 px apart with 6 px gaps between them. The row spans from
    ''' midpoint −24 to midpoint +34.
    ''' </summary>
    Private Sub createAnchorSplitSouth3()

        ' The four boxes are always allocated together, and only SoAnchor9 is tested. A repeat
        ' call therefore reuses the existing set and does not create new controls.
        If SoAnchor9 Is Nothing Then
            SoAnchor9 = New PictureBox
            SoAnchor10 = New PictureBox
            SoAnchor11 = New PictureBox
            SoAnchor12 = New PictureBox
        End If

        ' The boxes are added to Pic1 on every call, so the Left and Top values below are in
        ' Pic1's client coordinates, the same space as the firstAnchor3 and fourthAnchor3 handles.
        Pic1.Controls.Add(SoAnchor9)
        Pic1.Controls.Add(SoAnchor10)
        Pic1.Controls.Add(SoAnchor11)
        Pic1.Controls.Add(SoAnchor12)

        ' The `/` operator does floating-point division, and the result is then converted to the
        ' Integer Left, which rounds half to even. For example, lefts of 100 and 301 give 200.5,
        ' and 200.5 − 24 = 176.5, which becomes 176.
        SoAnchor9.Left = (firstAnchor3.Left + fourthAnchor3.Left) / 2 - 24
        ' All four boxes share one Top, the average of the two corner tops, so the row stays
        ' horizontal even when the plot's south edge is slanted.
        SoAnchor9.Top = (firstAnchor3.Top + fourthAnchor3.Top) / 2
        SoAnchor10.Left = (firstAnchor3.Left + fourthAnchor3.Left) / 2 - 8
        SoAnchor10.Top = (firstAnchor3.Top + fourthAnchor3.Top) / 2
        SoAnchor11.Left = (firstAnchor3.Left + fourthAnchor3.Left) / 2 + 8
        SoAnchor11.Top = (firstAnchor3.Top + fourthAnchor3.Top) / 2
        SoAnchor12.Left = (firstAnchor3.Left + fourthAnchor3.Left) / 2 + 24
        SoAnchor12.Top = (firstAnchor3.Top + fourthAnchor3.Top) / 2

        SoAnchor9.BackColor = Color.Transparent
        SoAnchor9.Image = PicSplitAnchor.Image
        SoAnchor9.Size = New Size(10, 10)
        ' BringToFront is needed so the handles draw above the plot outline and the other children
        ' of Pic1, and stay clickable.
        SoAnchor9.BringToFront()
        SoAnchor9.Cursor = System.Windows.Forms.Cursors.Hand
        SoAnchor9.Visible = True
        SoAnchor10.BackColor = Color.Transparent
        SoAnchor10.Image = PicSplitAnchor.Image
        SoAnchor10.Size = New Size(10, 10)
        SoAnchor10.BringToFront()
        SoAnchor10.Cursor = System.Windows.Forms.Cursors.Hand
        SoAnchor10.Visible = True
        SoAnchor11.BackColor = Color.Transparent
        SoAnchor11.Image = PicSplitAnchor.Image
        SoAnchor11.Size = New Size(10, 10)
        SoAnchor11.BringToFront()
        SoAnchor11.Cursor = System.Windows.Forms.Cursors.Hand
        SoAnchor11.Visible = True
        SoAnchor12.BackColor = Color.Transparent
        SoAnchor12.Image = PicSplitAnchor.Image
        SoAnchor12.Size = New Size(10, 10)
        SoAnchor12.BringToFront()
        SoAnchor12.Cursor = System.Windows.Forms.Cursors.Hand
        SoAnchor12.Visible = True

    End Sub

    ''' <summary>
    ''' Works the same way for plot 4, using SoAnchor13 to SoAnchor16 and the firstAnchor4 and
    ''' fourthAnchor4 handles as the reference corners.
    ''' </summary>
    Private Sub createAnchorSplitSouth4()

        If SoAnchor13 Is Nothing Then
            SoAnchor13 = New PictureBox
            SoAnchor14 = New PictureBox
            SoAnchor15 = New PictureBox
            SoAnchor16 = New PictureBox
        End If

        Pic1.Controls.Add(SoAnchor13)
        Pic1.Controls.Add(SoAnchor14)
        Pic1.Controls.Add(SoAnchor15)
        Pic1.Controls.Add(SoAnchor16)

        SoAnchor13.Left = (firstAnchor4.Left + fourthAnchor4.Left) / 2 - 24
        SoAnchor13.Top = (firstAnchor4.Top + fourthAnchor4.Top) / 2
        SoAnchor14.Left = (firstAnchor4.Left + fourthAnchor4.Left) / 2 - 8
        SoAnchor14.Top = (firstAnchor4.Top + fourthAnchor4.Top) / 2
        SoAnchor15.Left = (firstAnchor4.Left + fourthAnchor4.Left) / 2 + 8
        SoAnchor15.Top = (firstAnchor4.Top + fourthAnchor4.Top) / 2
        SoAnchor16.Left = (firstAnchor4.Left + fourthAnchor4.Left) / 2 + 24
        SoAnchor16.Top = (firstAnchor4.Top + fourthAnchor4.Top) / 2

        SoAnchor13.BackColor = Color.Transparent
        SoAnchor13.Image = PicSplitAnchor.Image
        SoAnchor13.Size = New Size(10, 10)
        SoAnchor13.BringToFront()
        SoAnchor13.Cursor = System.Windows.Forms.Cursors.Hand
        SoAnchor13.Visible = True
        SoAnchor14.BackColor = Color.Transparent
        SoAnchor14.Image = PicSplitAnchor.Image
        SoAnchor14.Size = New Size(10, 10)
        SoAnchor14.BringToFront()
        SoAnchor14.Cursor = System.Windows.Forms.Cursors.Hand
        SoAnchor14.Visible = True
        SoAnchor15.BackColor = Color.Transparent
        SoAnchor15.Image = PicSplitAnchor.Image
        SoAnchor15.Size = New Size(10, 10)
        SoAnchor15.BringToFront()
        SoAnchor15.Cursor = System.Windows.Forms.Cursors.Hand
        SoAnchor15.Visible = True
        SoAnchor16.BackColor = Color.Transparent
        SoAnchor16.Image = PicSplitAnchor.Image
        SoAnchor16.Size = New Size(10, 10)
        SoAnchor16.BringToFront()
        SoAnchor16.Cursor = System.Windows.Forms.Cursors.Hand
        SoAnchor16.Visible = True

    End Sub
    ''' <summary>
    ''' Switches plot 2 between vertical and horizontal laterals. It swaps the north/south lengths
    ''' with the west/east lengths, so the plot is described rotated by a quarter turn, and then
    ''' recomputes its crops.
    ''' </summary>
    Private Sub btn_Dishabadal2_Click(sender As Object, e As EventArgs) Handles btn_Dishabadal2.Click
        ' With On Error Resume Next, a failure in any step, including inside calccrops2, is
        ' skipped silently and the remaining steps still run.
        On Error Resume Next

        ' Checking the other option of the pair flips whichever direction is currently selected.
        If Rad_LatDirectionVert2.Checked Then
            Rad_LatDirectionHori2.Checked = True
        Else
            Rad_LatDirectionVert2.Checked = True
        End If

        ' North and south are saved first because the next two lines overwrite them. Without the
        ' temporaries, west and east would only get back their own old values.
        Dim tempstr As String = TBNorthLen2.Text
        Dim tempstr2 As String = TBSouthLen2.Text

        TBNorthLen2.Text = TBWestLen2.Text
        TBSouthLen2.Text = TBEastLen2.Text

        TBWestLen2.Text = tempstr
        TBEastLen2.Text = tempstr2

        ' Recalculation must come after both the swap and the direction flip, because it reads the
        ' new lengths and orientation.
        calccrops2()
    End Sub
    ''' <summary>
    ''' Same direction flip and length swap for plot 3, followed by calccrops3.
    ''' </summary>
    Private Sub btn_Dishabadal3_Click(sender As Object, e As EventArgs) Handles btn_Dishabadal3.Click
        On Error Resume Next

        If Rad_LatDirectionVert3.Checked Then
            Rad_LatDirectionHori3.Checked = True
        Else
            Rad_LatDirectionVert3.Checked = True
        End If

        Dim tempstr As String = TBNorthLen3.Text
        Dim tempstr2 As String = TBSouthLen3.Text

        TBNorthLen3.Text = TBWestLen3.Text
        TBSouthLen3.Text = TBEastLen3.Text

        TBWestLen3.Text = tempstr
        TBEastLen3.Text = tempstr2

        calccrops3()
    End Sub
    ''' <summary>
    ''' Same direction flip and length swap for plot 4, followed by calccrops4.
    ''' </summary>
    Private Sub btn_Dishabadal4_Click(sender As Object, e As EventArgs) Handles btn_Dishabadal4.Click
        On Error Resume Next

        If Rad_LatDirectionVert4.Checked Then
            Rad_LatDirectionHori4.Checked = True
        Else
            Rad_LatDirectionVert4.Checked = True
        End If

        Dim tempstr As String = TBNorthLen4.Text
        Dim tempstr2 As String = TBSouthLen4.Text

        TBNorthLen4.Text = TBWestLen4.Text
        TBSouthLen4.Text = TBEastLen4.Text

        TBWestLen4.Text = tempstr
        TBEastLen4.Text = tempstr2

        calccrops4()
    End Sub
    ''' <summary>
    ''' Same direction flip and length swap for plot 5, followed by calccrops5.
    ''' </summary>
    Private Sub btn_Dishabadal5_Click(sender As Object, e As EventArgs) Handles btn_Dishabadal5.Click
        On Error Resume Next

        If Rad_LatDirectionVert5.Checked Then
            Rad_LatDirectionHori5.Checked = True
        Else
            Rad_LatDirectionVert5.Checked = True
        End If

        Dim tempstr As String = TBNorthLen5.Text
        Dim tempstr2 As String = TBSouthLen5.Text

        TBNorthLen5.Text = TBWestLen5.Text
        TBSouthLen5.Text = TBEastLen5.Text

        TBWestLen5.Text = tempstr
        TBEastLen5.Text = tempstr2

        calccrops5()
    End Sub
    ''' <summary>
    ''' Same direction flip and length swap for plot 6, followed by calccrops6.
    ''' </summary>
    Private Sub btn_Dishabadal6_Click(sender As Object, e As EventArgs) Handles btn_Dishabadal6.Click
        On Error Resume Next

        If Rad_LatDirectionVert6.Checked Then
            Rad_LatDirectionHori6.Checked = True
        Else
            Rad_LatDirectionVert6.Checked = True
        End If

        Dim tempstr As String = TBNorthLen6.Text
        Dim tempstr2 As String = TBSouthLen6.Text

        TBNorthLen6.Text = TBWestLen6.Text
        TBSouthLen6.Text = TBEastLen6.Text

        TBWestLen6.Text = tempstr
        TBEastLen6.Text = tempstr2

        calccrops6()
    End Sub

    ''' <summary>
    ''' Builds or reuses the four south split handles for plot 5, SoAnchor17 to SoAnchor20, placed
    ''' around the midpoint of firstAnchor5 and fourthAnchor5.
    ''' </summary>
    Private Sub createAnchorSplitSouth5()

        If SoAnchor17 Is Nothing Then
            SoAnchor17 = New PictureBox
            SoAnchor18 = New PictureBox
            SoAnchor19 = New PictureBox
            SoAnchor20 = New PictureBox
        End If

        Pic1.Controls.Add(SoAnchor17)
        Pic1.Controls.Add(SoAnchor18)
        Pic1.Controls.Add(SoAnchor19)
        Pic1.Controls.Add(SoAnchor20)


        SoAnchor17.Left = (firstAnchor5.Left + fourthAnchor5.Left) / 2 - 24
        SoAnchor17.Top = (firstAnchor5.Top + fourthAnchor5.Top) / 2
        SoAnchor18.Left = (firstAnchor5.Left + fourthAnchor5.Left) / 2 - 8
        SoAnchor18.Top = (firstAnchor5.Top + fourthAnchor5.Top) / 2
        SoAnchor19.Left = (firstAnchor5.Left + fourthAnchor5.Left) / 2 + 8
        SoAnchor19.Top = (firstAnchor5.Top + fourthAnchor5.Top) / 2
        SoAnchor20.Left = (firstAnchor5.Left + fourthAnchor5.Left) / 2 + 24
        SoAnchor20.Top = (firstAnchor5.Top + fourthAnchor5.Top) / 2

        SoAnchor17.BackColor = Color.Transparent
        SoAnchor17.Image = PicSplitAnchor.Image
        SoAnchor17.Size = New Size(10, 10)
        SoAnchor17.BringToFront()
        SoAnchor17.Cursor = System.Windows.Forms.Cursors.Hand
        SoAnchor17.Visible = True
        SoAnchor18.BackColor = Color.Transparent
        SoAnchor18.Image = PicSplitAnchor.Image
        SoAnchor18.Size = New Size(10, 10)
        SoAnchor18.BringToFront()
        SoAnchor18.Cursor = System.Windows.Forms.Cursors.Hand
        SoAnchor18.Visible = True
        SoAnchor19.BackColor = Color.Transparent
        SoAnchor19.Image = PicSplitAnchor.Image
        SoAnchor19.Size = New Size(10, 10)
        SoAnchor19.BringToFront()
        SoAnchor19.Cursor = System.Windows.Forms.Cursors.Hand
        SoAnchor19.Visible = True
        SoAnchor20.BackColor = Color.Transparent
        SoAnchor20.Image = PicSplitAnchor.Image
        SoAnchor20.Size = New Size(10, 10)
        SoAnchor20.BringToFront()
        SoAnchor20.Cursor = System.Windows.Forms.Cursors.Hand
        SoAnchor20.Visible = True

    End Sub

    ''' <summary>
    ''' Builds or reuses the four south split handles for plot 6, SoAnchor21 to SoAnchor24, placed
    ''' around the midpoint of firstAnchor6 and fourthAnchor6.
    ''' </summary>
    Private Sub createAnchorSplitSouth6()

        If SoAnchor21 Is Nothing Then
            SoAnchor21 = New PictureBox
            SoAnchor22 = New PictureBox
            SoAnchor23 = New PictureBox
            SoAnchor24 = New PictureBox
        End If

        Pic1.Controls.Add(SoAnchor21)
        Pic1.Controls.Add(SoAnchor22)
        Pic1.Controls.Add(SoAnchor23)
        Pic1.Controls.Add(SoAnchor24)


        SoAnchor21.Left = (firstAnchor6.Left + fourthAnchor6.Left) / 2 - 24
        SoAnchor21.Top = (firstAnchor6.Top + fourthAnchor6.Top) / 2
        SoAnchor22.Left = (firstAnchor6.Left + fourthAnchor6.Left) / 2 - 8
        SoAnchor22.Top = (firstAnchor6.Top + fourthAnchor6.Top) / 2
        SoAnchor23.Left = (firstAnchor6.Left + fourthAnchor6.Left) / 2 + 8
        SoAnchor23.Top = (firstAnchor6.Top + fourthAnchor6.Top) / 2
        SoAnchor24.Left = (firstAnchor6.Left + fourthAnchor6.Left) / 2 + 24
        SoAnchor24.Top = (firstAnchor6.Top + fourthAnchor6.Top) / 2

        SoAnchor21.BackColor = Color.Transparent
        SoAnchor21.Image = PicSplitAnchor.Image
        SoAnchor21.Size = New Size(10, 10)
        SoAnchor21.BringToFront()
        SoAnchor21.Cursor = System.Windows.Forms.Cursors.Hand
        SoAnchor21.Visible = True
        SoAnchor22.BackColor = Color.Transparent
        SoAnchor22.Image = PicSplitAnchor.Image
        SoAnchor22.Size = New Size(10, 10)
        SoAnchor22.BringToFront()
        SoAnchor22.Cursor = System.Windows.Forms.Cursors.Hand
        SoAnchor22.Visible = True
        SoAnchor23.BackColor = Color.Transparent
        SoAnchor23.Image = PicSplitAnchor.Image
        SoAnchor23.Size = New Size(10, 10)
        SoAnchor23.BringToFront()
        SoAnchor23.Cursor = System.Windows.Forms.Cursors.Hand
        SoAnchor23.Visible = True
        SoAnchor24.BackColor = Color.Transparent
        SoAnchor24.Image = PicSplitAnchor.Image
        SoAnchor24.Size = New Size(10, 10)
        SoAnchor24.BringToFront()
        SoAnchor24.Cursor = System.Windows.Forms.Cursors.Hand
        SoAnchor24.Visible = True

    End Sub
    ''' <summary>
    ''' The toggle's caption shows the action it offers next. While checked it reads " - " and the
    ''' east split handles are created; when unchecked it shows the two-box symbol and the handles
    ''' are removed.
    ''' </summary>
    Private Sub SplitEast1_CheckedChanged(sender As Object, e As EventArgs) Handles SplitEast1.CheckedChanged

        If SplitEast1.Checked = True Then

            SplitEast1.Text = " - "
            createAnchorSplitEast1()

        Else

            SplitEast1.Text = "□ □"
            removeAnchorSplitEast1()
            ' Clearing the field after removal drops the form's reference to the removed handle.
            EaAnchor1 = Nothing
            EaAnchor1 = Nothing
            EaAnchor1 = Nothing
            EaAnchor1 = Nothing
        End If

    End Sub
    ''' <summary>
    ''' Same toggle for the south side of plot 1, creating or removing its split handles and
    ''' clearing SoAnchor1.
    ''' </summary>
    Private Sub SplitSouth1_CheckedChanged(sender As Object, e As EventArgs) Handles SplitSouth1.CheckedChanged
        If SplitSouth1.Checked = True Then
            SplitSouth1.Text = " - "
            createAnchorSplitSouth1()
        Else
            SplitSouth1.Text = "□ □"
            removeAnchorSplitSouth1()
            SoAnchor1 = Nothing
            SoAnchor1 = Nothing
            SoAnchor1 = Nothing
            SoAnchor1 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for the west side of plot 1, creating or removing its split handles and clearing
    ''' WeAnchor1.
    ''' </summary>
    Private Sub SplitWest1_CheckedChanged(sender As Object, e As EventArgs) Handles SplitWest1.CheckedChanged
        If SplitWest1.Checked = True Then
            SplitWest1.Text = " - "
            createAnchorSplitWest1()
        Else
            SplitWest1.Text = "□ □"
            removeAnchorSplitWest1()
            WeAnchor1 = Nothing
            WeAnchor1 = Nothing
            WeAnchor1 = Nothing
            WeAnchor1 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Lets through only digits, the decimal point and Backspace. Any other key is marked handled,
    ''' so it never reaches the box.
    ''' </summary>
    Private Sub txtTotLines2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTotLines2.KeyPress
        ' Backspace arrives in KeyPress as a character, so it has to be allowed explicitly or
        ' deleting would be blocked. Char.IsDigit also accepts decimal digits from non-Latin
        ' scripts.
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same keystroke filter, applied to the line-count boxes of plots 3 to 6.
    ''' </summary>
    Private Sub txtTotLines3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTotLines3.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtTotLines4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTotLines4.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtTotLines5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTotLines5.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtTotLines6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTotLines6.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Pressing Enter in the crop-spacing box moves focus to that plot's crops-per-line box, so
    ''' values can be entered one after another.
    ''' </summary>
    Private Sub txtDist2Crops2_KeyDown(sender As Object, e As KeyEventArgs) Handles txtDist2Crops2.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtCropinLine2.Focus()
        End If
    End Sub
    Private Sub txtDist2Crops3_KeyDown(sender As Object, e As KeyEventArgs) Handles txtDist2Crops3.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtCropinLine3.Focus()
        End If
    End Sub
    Private Sub txtDist2Crops4_KeyDown(sender As Object, e As KeyEventArgs) Handles txtDist2Crops4.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtCropinLine4.Focus()
        End If
    End Sub
    Private Sub txtDist2Crops5_KeyDown(sender As Object, e As KeyEventArgs) Handles txtDist2Crops5.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtCropinLine5.Focus()
        End If
    End Sub
    Private Sub txtDist2Crops6_KeyDown(sender As Object, e As KeyEventArgs) Handles txtDist2Crops6.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtCropinLine6.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same digits, decimal point and Backspace filter, applied to the crop-spacing boxes of plots
    ''' 2 to 6.
    ''' </summary>
    Private Sub txtDist2Crops2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDist2Crops2.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtDist2Crops3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDist2Crops3.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtDist2Crops4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDist2Crops4.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtDist2Crops5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDist2Crops5.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtDist2Crops6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDist2Crops6.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Runs on every key release in plot 1's line-spacing box. It copies the spacing to the next
    ''' plots and recomputes plot 1's line count and total crop count.
    ''' </summary>
    Private Sub txtDist2lines1_KeyUp(sender As Object, e As KeyEventArgs) Handles txtDist2lines1.KeyUp

        ' Nothing is copied or recalculated when the main form's set type is either of the two
        ' named set types. `And` evaluates both comparisons.
        If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then
            ' Only plots 2 to 4 receive the spacing; plots 5 and 6 keep their own values.
            txtDist2lines2.Text = txtDist2lines1.Text
            txtDist2lines3.Text = txtDist2lines1.Text
            txtDist2lines4.Text = txtDist2lines1.Text

            ' With vertical laterals the lines are counted along the north length, and otherwise
            ' along the west length.
            If Rad_LatDirectionVert1.Checked Then
                ' Val reads the leading number and gives 0 for blank text. Math.Round uses
                ' banker's rounding: north 100 with spacing 1.5 gives 66.67, rounded to 67, while
                ' north 10 with spacing 4 gives 2.5, rounded to 2. A spacing of 0 divides Doubles
                ' by zero and gives a non-finite value instead of throwing.
                txtTotLines1.Text = Math.Round(Val(TBNorthLen1.Text) / Val(txtDist2lines1.Text), 0)
            Else
                txtTotLines1.Text = Math.Round(Val(TBWestLen1.Text) / Val(txtDist2lines1.Text), 0)
            End If
            ' Total crops is lines × crops per line. For example, 67 lines with 40 crops per line
            ' gives 2680.
            txtTotCrops1.Text = Math.Round(Val(txtTotLines1.Text) * Val(txtCropinLine1.Text), 0)
        End If

    End Sub
    ''' <summary>
    ''' Mirrors the line-spacing handler for crop spacing. It copies the value to plots 2 to 4 and
    ''' recomputes crops per line and the total.
    ''' </summary>
    Private Sub txtDist2Crops1_KeyUp(sender As Object, e As KeyEventArgs) Handles txtDist2Crops1.KeyUp
        If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then
            txtDist2Crops2.Text = txtDist2Crops1.Text
            txtDist2Crops3.Text = txtDist2Crops1.Text
            txtDist2Crops4.Text = txtDist2Crops1.Text

            ' The length used here is the opposite one to the line count's. Vertical laterals
            ' divide the west length, and horizontal ones divide the north length.
            If Rad_LatDirectionVert1.Checked Then
                txtCropinLine1.Text = Math.Round(Val(TBWestLen1.Text) / Val(txtDist2Crops1.Text), 0)
            Else
                txtCropinLine1.Text = Math.Round(Val(TBNorthLen1.Text) / Val(txtDist2Crops1.Text), 0)
            End If
            txtTotCrops1.Text = Math.Round(Val(txtTotLines1.Text) * Val(txtCropinLine1.Text), 0)
        End If

    End Sub

    ''' <summary>
    ''' Ends any drag on Pic1. The displayed lengths are refreshed first, and then the drag flag,
    ''' the active anchor name and the selected shape are cleared, so the next mouse-down starts
    ''' fresh.
    ''' </summary>
    Private Sub Pic1_MouseUp(sender As Object, e As MouseEventArgs) Handles Pic1.MouseUp

        showlenwid()
        dragging = False
        draggingAnchor = ""
        selectedShape = Nothing
    End Sub
    ''' <summary>
    ''' A line counts as hit when the point lies within 8 px of the segment, not of the infinite
    ''' line through its ends.
    ''' </summary>
    Private Function IsPointNearLine(p As Point, line As LineShape) As Boolean

        Dim distance = DistancePointToLine(p, line.StartPoint, line.EndPoint)
        Return distance <= 8

    End Function

    ''' <summary>
    ''' Finds the shortest distance from p to the segment a–b. It projects p onto the line, clamps
    ''' the projection to the segment, and measures the gap. For a=(0,0), b=(10,0) and p=(5,3):
    ''' t=50/100=0.5, the projection is (5,0), and the distance is 3.
    ''' </summary>
    Private Function DistancePointToLine(p As Point, a As Point, b As Point) As Double

        Dim px As Double = p.X - a.X
        Dim py As Double = p.Y - a.Y

        Dim lx As Double = b.X - a.X
        Dim ly As Double = b.Y - a.Y

        Dim dot = px * lx + py * ly
        Dim lenSq = lx * lx + ly * ly

        ' t is p's position along the segment, where 0 is a and 1 is b. For a zero-length segment
        ' t is forced to −1, so the distance is simply to a.
        Dim t = If(lenSq <> 0, dot / lenSq, -1)

        Dim projX, projY As Double

        ' Clamping keeps points beyond the ends from matching the extended line. For a=(0,0),
        ' b=(10,0) and p=(15,4), t=1.5, the nearest point is b, and the distance is √41 ≈ 6.4.
        If t < 0 Then
            projX = a.X
            projY = a.Y
        ElseIf t > 1 Then
            projX = b.X
            projY = b.Y
        Else
            projX = a.X + t * lx
            projY = a.Y + t * ly
        End If

        Dim dx = p.X - projX
        Dim dy = p.Y - projY

        Return Math.Sqrt(dx * dx + dy * dy)

    End Function
    ''' <summary>
    ''' Refreshes plot 1's four side-length boxes from the values saved in their Tag properties.
    ''' This happens only once per setting of clicktoshowgraph.
    ''' </summary>
    Friend Sub showlenwid()
        On Error Resume Next

        If clicktoshowgraph Then
            TBEastLen1.Text = TBEastLen1.Tag()
            TBWestLen1.Text = TBWestLen1.Tag
            TBNorthLen1.Text = TBNorthLen1.Tag
            TBSouthLen1.Text = TBSouthLen1.Tag
            ' Resetting the flag stops later mouse-ups from overwriting any lengths typed after
            ' the restore.
            clicktoshowgraph = False
        End If
    End Sub

    Private Sub frm_graph_Activated(sender As Object, e As EventArgs) Handles Me.Activated
    End Sub

    Private Sub txtDist2lines1_Paint(sender As Object, e As PaintEventArgs) Handles txtDist2lines1.Paint
    End Sub

    ''' <summary>
    ''' Highlights the focused east-length box in white on red and selects all of its text, so
    ''' typing replaces the old value.
    ''' </summary>
    Private Sub TBEastLen2_GotFocus(sender As Object, e As EventArgs) Handles TBEastLen2.GotFocus
        TBEastLen2.BackColor = Color.Red
        TBEastLen2.ForeColor = Color.White
        ' The select-all is queued with BeginInvoke so it runs after focus handling finishes. A
        ' mouse click that gives focus would otherwise place the caret and clear the selection.
        BeginInvoke(Sub()
                        TBEastLen2.SelectionStart = 0
                        TBEastLen2.SelectionLength = TBEastLen2.Text.Length
                    End Sub)
    End Sub
    ''' <summary>
    ''' Restores the normal black-on-white look once the box loses focus.
    ''' </summary>
    Private Sub TBEastLen2_LostFocus(sender As Object, e As EventArgs) Handles TBEastLen2.LostFocus

        On Error Resume Next

        TBEastLen2.BackColor = Color.White
        TBEastLen2.ForeColor = Color.Black

    End Sub

    ''' <summary>
    ''' Same focus highlight and deferred select-all for plot 3's east length. Plots 4 to 6 below
    ''' repeat the same pair of handlers.
    ''' </summary>
    Private Sub TBEastLen3_GotFocus(sender As Object, e As EventArgs) Handles TBEastLen3.GotFocus
        TBEastLen3.BackColor = Color.Red
        TBEastLen3.ForeColor = Color.White
        BeginInvoke(Sub()
                        TBEastLen3.SelectionStart = 0
                        TBEastLen3.SelectionLength = TBEastLen3.Text.Length
                    End Sub)
    End Sub
    Private Sub TBEastLen3_LostFocus(sender As Object, e As EventArgs) Handles TBEastLen3.LostFocus

        On Error Resume Next

        TBEastLen3.BackColor = Color.White
        TBEastLen3.ForeColor = Color.Black

    End Sub

    Private Sub TBEastLen4_GotFocus(sender As Object, e As EventArgs) Handles TBEastLen4.GotFocus
        TBEastLen4.BackColor = Color.Red
        TBEastLen4.ForeColor = Color.White
        BeginInvoke(Sub()
                        TBEastLen4.SelectionStart = 0
                        TBEastLen4.SelectionLength = TBEastLen4.Text.Length
                    End Sub)
    End Sub
    Private Sub TBEastLen4_LostFocus(sender As Object, e As EventArgs) Handles TBEastLen4.LostFocus

        On Error Resume Next

        TBEastLen4.BackColor = Color.White
        TBEastLen4.ForeColor = Color.Black

    End Sub
    Private Sub TBEastLen5_GotFocus(sender As Object, e As EventArgs) Handles TBEastLen5.GotFocus
        TBEastLen5.BackColor = Color.Red
        TBEastLen5.ForeColor = Color.White
        BeginInvoke(Sub()
                        TBEastLen5.SelectionStart = 0
                        TBEastLen5.SelectionLength = TBEastLen5.Text.Length
                    End Sub)
    End Sub
    Private Sub TBEastLen5_LostFocus(sender As Object, e As EventArgs) Handles TBEastLen5.LostFocus

        On Error Resume Next

        TBEastLen5.BackColor = Color.White
        TBEastLen5.ForeColor = Color.Black

    End Sub
    Private Sub TBEastLen6_GotFocus(sender As Object, e As EventArgs) Handles TBEastLen6.GotFocus
        TBEastLen6.BackColor = Color.Red
        TBEastLen6.ForeColor = Color.White
        BeginInvoke(Sub()
                        TBEastLen6.SelectionStart = 0
                        TBEastLen6.SelectionLength = TBEastLen6.Text.Length
                    End Sub)
    End Sub
    Private Sub TBEastLen6_LostFocus(sender As Object, e As EventArgs) Handles TBEastLen6.LostFocus

        On Error Resume Next

        TBEastLen6.BackColor = Color.White
        TBEastLen6.ForeColor = Color.Black

    End Sub


End Class
