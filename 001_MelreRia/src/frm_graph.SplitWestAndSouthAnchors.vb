' Builds and tears down groups of small hand-cursor split markers on the Pic1 surface, four
' markers per group, each group tied to one numbered set of anchor controls. The West creators
' place a vertical column of four markers at the midpoint between firstAnchorN and secondAnchorN.
' The South creators place a horizontal row at the midpoint between firstAnchorN and
' fourthAnchorN. Each marker is a PictureBox held in a form field, created on the first call and
' reused after that, showing the image taken from PicSplitAnchor. The South removers detach a
' group from Pic1 and hide it, and calling the matching creator again re-adds, repositions and
' shows the same four boxes.
Imports System.Data.SqlClient

Partial Public Class frm_graph
    Inherits Form

    ''' <summary>
    ''' Lays out West group 1 as a column. All four markers share one Left, and their Tops step 16
    ''' pixels apart around the midpoint of firstAnchor1 and secondAnchor1. Calling it again after
    ''' the anchors move recomputes the positions of the existing boxes instead of creating new
    ''' ones.
    ''' </summary>
    Private Sub createAnchorSplitWest1()
        ' Only WeAnchor1 is tested, so the four fields are expected to be set together: once
        ' WeAnchor1 exists, WeAnchor2 to WeAnchor4 are taken to exist as well.
        If WeAnchor1 Is Nothing Then
            WeAnchor1 = New PictureBox()
            WeAnchor2 = New PictureBox()
            WeAnchor3 = New PictureBox()
            WeAnchor4 = New PictureBox()
        End If

        ' As children of Pic1, the markers take their Left and Top below from Pic1's upper-left
        ' corner.
        Pic1.Controls.Add(WeAnchor1)
        Pic1.Controls.Add(WeAnchor2)
        Pic1.Controls.Add(WeAnchor3)
        Pic1.Controls.Add(WeAnchor4)

        ' The midpoint is taken between the anchors' upper-left corners. Example: firstAnchor1 at
        ' (100, 40) and secondAnchor1 at (100, 200) give (100, 120), so the Tops become 96, 112,
        ' 128 and 144. The / operator yields a Double, which is rounded to the nearest even
        ' integer on assignment, so 100.5 becomes 100 and 101.5 becomes 102.
        WeAnchor1.Left = (firstAnchor1.Left + secondAnchor1.Left) / 2
        ' The offsets -24, -8, +8 and +24 space the markers 16 pixels apart. With 10-pixel markers
        ' this leaves a 6-pixel gap between neighbours. Because each Top is a marker's upper edge,
        ' the column spans from midpoint-24 to midpoint+34.
        WeAnchor1.Top = (firstAnchor1.Top + secondAnchor1.Top) / 2 - 24
        WeAnchor2.Left = (firstAnchor1.Left + secondAnchor1.Left) / 2
        WeAnchor2.Top = (firstAnchor1.Top + secondAnchor1.Top) / 2 - 8
        WeAnchor3.Left = (firstAnchor1.Left + secondAnchor1.Left) / 2
        WeAnchor3.Top = (firstAnchor1.Top + secondAnchor1.Top) / 2 + 8
        WeAnchor4.Left = (firstAnchor1.Left + secondAnchor1.Left) / 2
        WeAnchor4.Top = (firstAnchor1.Top + secondAnchor1.Top) / 2 + 24


        ' A transparent BackColor in WinForms paints the parent Pic1 behind the image, not any
        ' sibling controls that lie underneath.
        WeAnchor1.BackColor = Color.Transparent
        WeAnchor1.Image = PicSplitAnchor.Image
        ' Size is set after positioning, and changing Size keeps Left and Top, so the computed
        ' point stays the upper-left corner.
        WeAnchor1.Size = New Size(10, 10)
        ' BringToFront runs for each marker in turn, so the group ends up above the other children
        ' of Pic1 and WeAnchor4 ends up topmost within it.
        WeAnchor1.BringToFront()
        ' No event handler is attached in this method; the hand cursor is its only interactive
        ' setting.
        WeAnchor1.Cursor = Cursors.Hand
        ' A reused box keeps whatever Visible state it had before, so Visible is set to True
        ' explicitly on each call.
        WeAnchor1.Visible = True

        WeAnchor2.BackColor = Color.Transparent
        WeAnchor2.Image = PicSplitAnchor.Image
        WeAnchor2.Size = New Size(10, 10)
        WeAnchor2.BringToFront()
        WeAnchor2.Cursor = Cursors.Hand
        WeAnchor2.Visible = True

        WeAnchor3.BackColor = Color.Transparent
        WeAnchor3.Image = PicSplitAnchor.Image
        WeAnchor3.Size = New Size(10, 10)
        WeAnchor3.BringToFront()
        WeAnchor3.Cursor = Cursors.Hand
        WeAnchor3.Visible = True

        WeAnchor4.BackColor = Color.Transparent
        WeAnchor4.Image = PicSplitAnchor.Image
        WeAnchor4.Size = New Size(10, 10)
        WeAnchor4.BringToFront()
        WeAnchor4.Cursor = Cursors.Hand
        WeAnchor4.Visible = True
    End Sub
    ''' <summary>
    ''' Same column layout as group 1, driven by firstAnchor2 and secondAnchor2, and filling
    ''' WeAnchor5 to WeAnchor8.
    ''' </summary>
    Private Sub createAnchorSplitWest2()
        ' Only WeAnchor5 guards creation, on the same all-or-none rule for the four fields.
        If WeAnchor5 Is Nothing Then
            WeAnchor5 = New PictureBox()
            WeAnchor6 = New PictureBox()
            WeAnchor7 = New PictureBox()
            WeAnchor8 = New PictureBox()
        End If

        Pic1.Controls.Add(WeAnchor5)
        Pic1.Controls.Add(WeAnchor6)
        Pic1.Controls.Add(WeAnchor7)
        Pic1.Controls.Add(WeAnchor8)

        ' Example: anchors at (60, 300) and (61, 100) give Left 60.5, stored as 60, and a midpoint
        ' Top of 200, so the Tops are 176, 192, 208 and 224. The column always stacks vertically,
        ' even if the two anchors sit side by side.
        WeAnchor5.Left = (firstAnchor2.Left + secondAnchor2.Left) / 2
        WeAnchor5.Top = (firstAnchor2.Top + secondAnchor2.Top) / 2 - 24
        WeAnchor6.Left = (firstAnchor2.Left + secondAnchor2.Left) / 2
        WeAnchor6.Top = (firstAnchor2.Top + secondAnchor2.Top) / 2 - 8
        WeAnchor7.Left = (firstAnchor2.Left + secondAnchor2.Left) / 2
        WeAnchor7.Top = (firstAnchor2.Top + secondAnchor2.Top) / 2 + 8
        WeAnchor8.Left = (firstAnchor2.Left + secondAnchor2.Left) / 2
        WeAnchor8.Top = (firstAnchor2.Top + secondAnchor2.Top) / 2 + 24


        WeAnchor5.BackColor = Color.Transparent
        WeAnchor5.Image = PicSplitAnchor.Image
        WeAnchor5.Size = New Size(10, 10)
        WeAnchor5.BringToFront()
        WeAnchor5.Cursor = Cursors.Hand
        WeAnchor5.Visible = True

        WeAnchor6.BackColor = Color.Transparent
        WeAnchor6.Image = PicSplitAnchor.Image
        WeAnchor6.Size = New Size(10, 10)
        WeAnchor6.BringToFront()
        WeAnchor6.Cursor = Cursors.Hand
        WeAnchor6.Visible = True

        WeAnchor7.BackColor = Color.Transparent
        WeAnchor7.Image = PicSplitAnchor.Image
        WeAnchor7.Size = New Size(10, 10)
        WeAnchor7.BringToFront()
        WeAnchor7.Cursor = Cursors.Hand
        WeAnchor7.Visible = True

        WeAnchor8.BackColor = Color.Transparent
        WeAnchor8.Image = PicSplitAnchor.Image
        WeAnchor8.Size = New Size(10, 10)
        WeAnchor8.BringToFront()
        WeAnchor8.Cursor = Cursors.Hand
        WeAnchor8.Visible = True

    End Sub
    ''' <summary>
    ''' Column layout for group 3 from firstAnchor3 and secondAnchor3, filling WeAnchor9 to
    ''' WeAnchor12. Each call re-adds the same boxes and recomputes their positions.
    ''' </summary>
    Private Sub createAnchorSplitWest3()
        If WeAnchor9 Is Nothing Then
            WeAnchor9 = New PictureBox()
            WeAnchor10 = New PictureBox()
            WeAnchor11 = New PictureBox()
            WeAnchor12 = New PictureBox()
        End If

        Pic1.Controls.Add(WeAnchor9)
        Pic1.Controls.Add(WeAnchor10)
        Pic1.Controls.Add(WeAnchor11)
        Pic1.Controls.Add(WeAnchor12)

        ' The shared Left and the four Tops follow the same midpoint-and-offset rule as group 1.
        WeAnchor9.Left = (firstAnchor3.Left + secondAnchor3.Left) / 2
        WeAnchor9.Top = (firstAnchor3.Top + secondAnchor3.Top) / 2 - 24
        WeAnchor10.Left = (firstAnchor3.Left + secondAnchor3.Left) / 2
        WeAnchor10.Top = (firstAnchor3.Top + secondAnchor3.Top) / 2 - 8
        WeAnchor11.Left = (firstAnchor3.Left + secondAnchor3.Left) / 2
        WeAnchor11.Top = (firstAnchor3.Top + secondAnchor3.Top) / 2 + 8
        WeAnchor12.Left = (firstAnchor3.Left + secondAnchor3.Left) / 2
        WeAnchor12.Top = (firstAnchor3.Top + secondAnchor3.Top) / 2 + 24


        WeAnchor9.BackColor = Color.Transparent
        WeAnchor9.Image = PicSplitAnchor.Image
        WeAnchor9.Size = New Size(10, 10)
        WeAnchor9.BringToFront()
        WeAnchor9.Cursor = Cursors.Hand
        WeAnchor9.Visible = True

        WeAnchor10.BackColor = Color.Transparent
        WeAnchor10.Image = PicSplitAnchor.Image
        WeAnchor10.Size = New Size(10, 10)
        WeAnchor10.BringToFront()
        WeAnchor10.Cursor = Cursors.Hand
        WeAnchor10.Visible = True

        WeAnchor11.BackColor = Color.Transparent
        WeAnchor11.Image = PicSplitAnchor.Image
        WeAnchor11.Size = New Size(10, 10)
        WeAnchor11.BringToFront()
        WeAnchor11.Cursor = Cursors.Hand
        WeAnchor11.Visible = True

        WeAnchor12.BackColor = Color.Transparent
        WeAnchor12.Image = PicSplitAnchor.Image
        WeAnchor12.Size = New Size(10, 10)
        WeAnchor12.BringToFront()
        WeAnchor12.Cursor = Cursors.Hand
        WeAnchor12.Visible = True

    End Sub
    ''' <summary>
    ''' Column layout for group 4 from firstAnchor4 and secondAnchor4, filling WeAnchor13 to
    ''' WeAnchor16.
    ''' </summary>
    Private Sub createAnchorSplitWest4()
        If WeAnchor13 Is Nothing Then
            WeAnchor13 = New PictureBox()
            WeAnchor14 = New PictureBox()
            WeAnchor15 = New PictureBox()
            WeAnchor16 = New PictureBox()
        End If

        Pic1.Controls.Add(WeAnchor13)
        Pic1.Controls.Add(WeAnchor14)
        Pic1.Controls.Add(WeAnchor15)
        Pic1.Controls.Add(WeAnchor16)

        ' Both anchors are read without a check, so firstAnchor4 and secondAnchor4 must be set
        ' before this runs.
        WeAnchor13.Left = (firstAnchor4.Left + secondAnchor4.Left) / 2
        WeAnchor13.Top = (firstAnchor4.Top + secondAnchor4.Top) / 2 - 24
        WeAnchor14.Left = (firstAnchor4.Left + secondAnchor4.Left) / 2
        WeAnchor14.Top = (firstAnchor4.Top + secondAnchor4.Top) / 2 - 8
        WeAnchor15.Left = (firstAnchor4.Left + secondAnchor4.Left) / 2
        WeAnchor15.Top = (firstAnchor4.Top + secondAnchor4.Top) / 2 + 8
        WeAnchor16.Left = (firstAnchor4.Left + secondAnchor4.Left) / 2
        WeAnchor16.Top = (firstAnchor4.Top + secondAnchor4.Top) / 2 + 24


        WeAnchor13.BackColor = Color.Transparent
        WeAnchor13.Image = PicSplitAnchor.Image
        WeAnchor13.Size = New Size(10, 10)
        WeAnchor13.BringToFront()
        WeAnchor13.Cursor = Cursors.Hand
        WeAnchor13.Visible = True

        WeAnchor14.BackColor = Color.Transparent
        WeAnchor14.Image = PicSplitAnchor.Image
        WeAnchor14.Size = New Size(10, 10)
        WeAnchor14.BringToFront()
        WeAnchor14.Cursor = Cursors.Hand
        WeAnchor14.Visible = True

        WeAnchor15.BackColor = Color.Transparent
        WeAnchor15.Image = PicSplitAnchor.Image
        WeAnchor15.Size = New Size(10, 10)
        WeAnchor15.BringToFront()
        WeAnchor15.Cursor = Cursors.Hand
        WeAnchor15.Visible = True

        WeAnchor16.BackColor = Color.Transparent
        WeAnchor16.Image = PicSplitAnchor.Image
        WeAnchor16.Size = New Size(10, 10)
        WeAnchor16.BringToFront()
        WeAnchor16.Cursor = Cursors.Hand
        WeAnchor16.Visible = True

    End Sub
    ''' <summary>
    ''' Column layout for group 5 from firstAnchor5 and secondAnchor5, filling WeAnchor17 to
    ''' WeAnchor20.
    ''' </summary>
    Private Sub createAnchorSplitWest5()
        ' WeAnchor17 alone decides whether the four boxes are created.
        If WeAnchor17 Is Nothing Then
            WeAnchor17 = New PictureBox()
            WeAnchor18 = New PictureBox()
            WeAnchor19 = New PictureBox()
            WeAnchor20 = New PictureBox()
        End If

        Pic1.Controls.Add(WeAnchor17)
        Pic1.Controls.Add(WeAnchor18)
        Pic1.Controls.Add(WeAnchor19)
        Pic1.Controls.Add(WeAnchor20)

        WeAnchor17.Left = (firstAnchor5.Left + secondAnchor5.Left) / 2
        WeAnchor17.Top = (firstAnchor5.Top + secondAnchor5.Top) / 2 - 24
        WeAnchor18.Left = (firstAnchor5.Left + secondAnchor5.Left) / 2
        WeAnchor18.Top = (firstAnchor5.Top + secondAnchor5.Top) / 2 - 8
        WeAnchor19.Left = (firstAnchor5.Left + secondAnchor5.Left) / 2
        WeAnchor19.Top = (firstAnchor5.Top + secondAnchor5.Top) / 2 + 8
        WeAnchor20.Left = (firstAnchor5.Left + secondAnchor5.Left) / 2
        WeAnchor20.Top = (firstAnchor5.Top + secondAnchor5.Top) / 2 + 24


        WeAnchor17.BackColor = Color.Transparent
        WeAnchor17.Image = PicSplitAnchor.Image
        WeAnchor17.Size = New Size(10, 10)
        WeAnchor17.BringToFront()
        WeAnchor17.Cursor = Cursors.Hand
        WeAnchor17.Visible = True

        WeAnchor18.BackColor = Color.Transparent
        WeAnchor18.Image = PicSplitAnchor.Image
        WeAnchor18.Size = New Size(10, 10)
        WeAnchor18.BringToFront()
        WeAnchor18.Cursor = Cursors.Hand
        WeAnchor18.Visible = True

        WeAnchor19.BackColor = Color.Transparent
        WeAnchor19.Image = PicSplitAnchor.Image
        WeAnchor19.Size = New Size(10, 10)
        WeAnchor19.BringToFront()
        WeAnchor19.Cursor = Cursors.Hand
        WeAnchor19.Visible = True

        WeAnchor20.BackColor = Color.Transparent
        WeAnchor20.Image = PicSplitAnchor.Image
        WeAnchor20.Size = New Size(10, 10)
        WeAnchor20.BringToFront()
        WeAnchor20.Cursor = Cursors.Hand
        WeAnchor20.Visible = True

    End Sub
    ''' <summary>
    ''' Column layout for group 6 from firstAnchor6 and secondAnchor6, filling WeAnchor21 to
    ''' WeAnchor24.
    ''' </summary>
    Private Sub createAnchorSplitWest6()
        If WeAnchor21 Is Nothing Then
            WeAnchor21 = New PictureBox()
            WeAnchor22 = New PictureBox()
            WeAnchor23 = New PictureBox()
            WeAnchor24 = New PictureBox()
        End If

        Pic1.Controls.Add(WeAnchor21)
        Pic1.Controls.Add(WeAnchor22)
        Pic1.Controls.Add(WeAnchor23)
        Pic1.Controls.Add(WeAnchor24)

        ' Example: anchors at (10, 10) and (30, 50) give a midpoint of (20, 30), so the Tops are
        ' 6, 22, 38 and 54 with Left 20.
        WeAnchor21.Left = (firstAnchor6.Left + secondAnchor6.Left) / 2
        WeAnchor21.Top = (firstAnchor6.Top + secondAnchor6.Top) / 2 - 24
        WeAnchor22.Left = (firstAnchor6.Left + secondAnchor6.Left) / 2
        WeAnchor22.Top = (firstAnchor6.Top + secondAnchor6.Top) / 2 - 8
        WeAnchor23.Left = (firstAnchor6.Left + secondAnchor6.Left) / 2
        WeAnchor23.Top = (firstAnchor6.Top + secondAnchor6.Top) / 2 + 8
        WeAnchor24.Left = (firstAnchor6.Left + secondAnchor6.Left) / 2
        WeAnchor24.Top = (firstAnchor6.Top + secondAnchor6.Top) / 2 + 24


        WeAnchor21.BackColor = Color.Transparent
        WeAnchor21.Image = PicSplitAnchor.Image
        WeAnchor21.Size = New Size(10, 10)
        WeAnchor21.BringToFront()
        WeAnchor21.Cursor = Cursors.Hand
        WeAnchor21.Visible = True

        WeAnchor22.BackColor = Color.Transparent
        WeAnchor22.Image = PicSplitAnchor.Image
        WeAnchor22.Size = New Size(10, 10)
        WeAnchor22.BringToFront()
        WeAnchor22.Cursor = Cursors.Hand
        WeAnchor22.Visible = True

        WeAnchor23.BackColor = Color.Transparent
        WeAnchor23.Image = PicSplitAnchor.Image
        WeAnchor23.Size = New Size(10, 10)
        WeAnchor23.BringToFront()
        WeAnchor23.Cursor = Cursors.Hand
        WeAnchor23.Visible = True

        WeAnchor24.BackColor = Color.Transparent
        WeAnchor24.Image = PicSplitAnchor.Image
        WeAnchor24.Size = New Size(10, 10)
        WeAnchor24.BringToFront()
        WeAnchor24.Cursor = Cursors.Hand
        WeAnchor24.Visible = True

    End Sub

    ''' <summary>
    ''' Detaches South group 1 from Pic1 and hides it. The fields keep their PictureBox objects, so
    ''' createAnchorSplitSouth1 later reuses them rather than allocating new ones.
    ''' </summary>
    Private Sub removeAnchorSplitSouth1()
        Pic1.Controls.Remove(SoAnchor1)
        Pic1.Controls.Remove(SoAnchor2)
        Pic1.Controls.Remove(SoAnchor3)
        Pic1.Controls.Remove(SoAnchor4)

        ' Only SoAnchor1 is checked before hiding, on the rule that the four fields are either all
        ' set or all Nothing.
        If Not SoAnchor1 Is Nothing Then
            ' A hidden box stays invisible even if it is added to a container again, until a
            ' creator sets Visible back to True.
            SoAnchor1.Visible = False
            SoAnchor2.Visible = False
            SoAnchor3.Visible = False
            SoAnchor4.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Detaches and hides South group 2 (SoAnchor5 to SoAnchor8), leaving the fields set for reuse
    ''' by createAnchorSplitSouth2.
    ''' </summary>
    Private Sub removeAnchorSplitSouth2()
        Pic1.Controls.Remove(SoAnchor5)
        Pic1.Controls.Remove(SoAnchor6)
        Pic1.Controls.Remove(SoAnchor7)
        Pic1.Controls.Remove(SoAnchor8)

        ' SoAnchor5 stands for the whole group in this check.
        If Not SoAnchor5 Is Nothing Then
            SoAnchor5.Visible = False
            SoAnchor6.Visible = False
            SoAnchor7.Visible = False
            SoAnchor8.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Detaches and hides South group 3 (SoAnchor9 to SoAnchor12); the objects stay in their
    ''' fields.
    ''' </summary>
    Private Sub removeAnchorSplitSouth3()
        Pic1.Controls.Remove(SoAnchor9)
        Pic1.Controls.Remove(SoAnchor10)
        Pic1.Controls.Remove(SoAnchor11)
        Pic1.Controls.Remove(SoAnchor12)

        If Not SoAnchor9 Is Nothing Then
            SoAnchor9.Visible = False
            SoAnchor10.Visible = False
            SoAnchor11.Visible = False
            SoAnchor12.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Detaches and hides South group 4 (SoAnchor13 to SoAnchor16); the objects stay in their
    ''' fields.
    ''' </summary>
    Private Sub removeAnchorSplitSouth4()
        Pic1.Controls.Remove(SoAnchor13)
        Pic1.Controls.Remove(SoAnchor14)
        Pic1.Controls.Remove(SoAnchor15)
        Pic1.Controls.Remove(SoAnchor16)

        If Not SoAnchor13 Is Nothing Then
            SoAnchor13.Visible = False
            SoAnchor14.Visible = False
            SoAnchor15.Visible = False
            SoAnchor16.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Detaches and hides South group 5 (SoAnchor17 to SoAnchor20); the objects stay in their
    ''' fields.
    ''' </summary>
    Private Sub removeAnchorSplitSouth5()
        Pic1.Controls.Remove(SoAnchor17)
        Pic1.Controls.Remove(SoAnchor18)
        Pic1.Controls.Remove(SoAnchor19)
        Pic1.Controls.Remove(SoAnchor20)

        If Not SoAnchor17 Is Nothing Then
            SoAnchor17.Visible = False
            SoAnchor18.Visible = False
            SoAnchor19.Visible = False
            SoAnchor20.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Detaches and hides South group 6 (SoAnchor21 to SoAnchor24); the objects stay in their
    ''' fields.
    ''' </summary>
    Private Sub removeAnchorSplitSouth6()
        Pic1.Controls.Remove(SoAnchor21)
        Pic1.Controls.Remove(SoAnchor22)
        Pic1.Controls.Remove(SoAnchor23)
        Pic1.Controls.Remove(SoAnchor24)

        If Not SoAnchor21 Is Nothing Then
            SoAnchor21.Visible = False
            SoAnchor22.Visible = False
            SoAnchor23.Visible = False
            SoAnchor24.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Lays out South group 1 as a horizontal row. All four markers share one Top, and their Lefts
    ''' step 16 pixels apart around the midpoint of firstAnchor1 and fourthAnchor1.
    ''' </summary>
    Private Sub createAnchorSplitSouth1()
        ' SoAnchor1 alone decides whether the four boxes are created. The same fields are emptied
        ' of their parent by removeAnchorSplitSouth1 but never set back to Nothing.
        If SoAnchor1 Is Nothing Then
            SoAnchor1 = New PictureBox()
            SoAnchor2 = New PictureBox()
            SoAnchor3 = New PictureBox()
            SoAnchor4 = New PictureBox()
        End If

        ' Re-adding the boxes here is what brings a removed group back onto Pic1.
        Pic1.Controls.Add(SoAnchor1)
        Pic1.Controls.Add(SoAnchor2)
        Pic1.Controls.Add(SoAnchor3)
        Pic1.Controls.Add(SoAnchor4)

        ' Example: firstAnchor1 at (100, 40) and fourthAnchor1 at (300, 40) give (200, 40), so the
        ' Lefts are 176, 192, 208 and 224 and every Top is 40. Because each Left is a marker's
        ' left edge, the row spans from midpoint-24 to midpoint+34.
        SoAnchor1.Left = (firstAnchor1.Left + fourthAnchor1.Left) / 2 - 24
        ' The Top uses the same half-to-even rounding of the Double midpoint as the West Lefts.
        SoAnchor1.Top = (firstAnchor1.Top + fourthAnchor1.Top) / 2
        SoAnchor2.Left = (firstAnchor1.Left + fourthAnchor1.Left) / 2 - 8
        SoAnchor2.Top = (firstAnchor1.Top + fourthAnchor1.Top) / 2
        SoAnchor3.Left = (firstAnchor1.Left + fourthAnchor1.Left) / 2 + 8
        SoAnchor3.Top = (firstAnchor1.Top + fourthAnchor1.Top) / 2
        SoAnchor4.Left = (firstAnchor1.Left + fourthAnchor1.Left) / 2 + 24
        SoAnchor4.Top = (firstAnchor1.Top + fourthAnchor1.Top) / 2


        ' The styling is the same as for the West markers, so only the arrangement, a row or a
        ' column, tells the two kinds apart.
        SoAnchor1.BackColor = Color.Transparent
        SoAnchor1.Image = PicSplitAnchor.Image
        SoAnchor1.Size = New Size(10, 10)
        ' Each BringToFront call lifts the group above the other children of Pic1, with SoAnchor4
        ' ending on top.
        SoAnchor1.BringToFront()
        SoAnchor1.Cursor = Cursors.Hand
        ' Visible is set to True here because removeAnchorSplitSouth1 leaves the boxes hidden.
        SoAnchor1.Visible = True

        SoAnchor2.BackColor = Color.Transparent
        SoAnchor2.Image = PicSplitAnchor.Image
        SoAnchor2.Size = New Size(10, 10)
        SoAnchor2.BringToFront()
        SoAnchor2.Cursor = Cursors.Hand
        SoAnchor2.Visible = True

        SoAnchor3.BackColor = Color.Transparent
        SoAnchor3.Image = PicSplitAnchor.Image
        SoAnchor3.Size = New Size(10, 10)
        SoAnchor3.BringToFront()
        SoAnchor3.Cursor = Cursors.Hand
        SoAnchor3.Visible = True

        SoAnchor4.BackColor = Color.Transparent
        SoAnchor4.Image = PicSplitAnchor.Image
        SoAnchor4.Size = New Size(10, 10)
        SoAnchor4.BringToFront()
        SoAnchor4.Cursor = Cursors.Hand
        SoAnchor4.Visible = True

    End Sub
    ''' <summary>
    ''' Row layout for group 2 from firstAnchor2 and fourthAnchor2, filling SoAnchor5 to SoAnchor8.
    ''' removeAnchorSplitSouth2 undoes it.
    ''' </summary>
    Private Sub createAnchorSplitSouth2()
        ' SoAnchor5 guards creation of all four boxes.
        If SoAnchor5 Is Nothing Then
            SoAnchor5 = New PictureBox()
            SoAnchor6 = New PictureBox()
            SoAnchor7 = New PictureBox()
            SoAnchor8 = New PictureBox()
        End If

        Pic1.Controls.Add(SoAnchor5)
        Pic1.Controls.Add(SoAnchor6)
        Pic1.Controls.Add(SoAnchor7)
        Pic1.Controls.Add(SoAnchor8)

        ' Example: firstAnchor2 at (50, 81) and fourthAnchor2 at (150, 80) give a Left midpoint of
        ' 100 and a Top of 80.5, stored as 80, so the Lefts are 76, 92, 108 and 124.
        SoAnchor5.Left = (firstAnchor2.Left + fourthAnchor2.Left) / 2 - 24
        SoAnchor5.Top = (firstAnchor2.Top + fourthAnchor2.Top) / 2
        SoAnchor6.Left = (firstAnchor2.Left + fourthAnchor2.Left) / 2 - 8
        SoAnchor6.Top = (firstAnchor2.Top + fourthAnchor2.Top) / 2
        SoAnchor7.Left = (firstAnchor2.Left + fourthAnchor2.Left) / 2 + 8
        SoAnchor7.Top = (firstAnchor2.Top + fourthAnchor2.Top) / 2
        SoAnchor8.Left = (firstAnchor2.Left + fourthAnchor2.Left) / 2 + 24
        SoAnchor8.Top = (firstAnchor2.Top + fourthAnchor2.Top) / 2


        SoAnchor5.BackColor = Color.Transparent
        SoAnchor5.Image = PicSplitAnchor.Image
        SoAnchor5.Size = New Size(10, 10)
        SoAnchor5.BringToFront()
        SoAnchor5.Cursor = Cursors.Hand
        SoAnchor5.Visible = True

        SoAnchor6.BackColor = Color.Transparent
        SoAnchor6.Image = PicSplitAnchor.Image
        SoAnchor6.Size = New Size(10, 10)
        SoAnchor6.BringToFront()
        SoAnchor6.Cursor = Cursors.Hand
        SoAnchor6.Visible = True

        SoAnchor7.BackColor = Color.Transparent
        SoAnchor7.Image = PicSplitAnchor.Image
        SoAnchor7.Size = New Size(10, 10)
        SoAnchor7.BringToFront()
        SoAnchor7.Cursor = Cursors.Hand
        SoAnchor7.Visible = True

        SoAnchor8.BackColor = Color.Transparent
        SoAnchor8.Image = PicSplitAnchor.Image
        SoAnchor8.Size = New Size(10, 10)
        SoAnchor8.BringToFront()
        SoAnchor8.Cursor = Cursors.Hand
        ' SoAnchor8 is the topmost box of the row, because its BringToFront call ran last.
        SoAnchor8.Visible = True

    End Sub


End Class
