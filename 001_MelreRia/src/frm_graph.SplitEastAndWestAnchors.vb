' Builds and tears down groups of four clickable 10×10 PictureBox markers inside Pic1, each
' showing PicSplitAnchor's image with a hand cursor. A create method makes its four boxes on first
' use, attaches them to Pic1, places them around the midpoint of two reference anchor controls and
' shows them. The east groups stack vertically, while the single north group lines up
' horizontally. A remove method detaches the same four boxes from Pic1 and hides them but keeps
' them, so a later create of that group reattaches and reuses those instances. East and west group
' N own anchor fields 4N−3 through 4N.
Partial Class frm_graph
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows four markers in a horizontal row around the midpoint of secondAnchor6 and
    ''' thirdAnchor6. The east create methods below follow the same steps but vary Top instead of
    ''' Left. Calling it again only recomputes the positions and re-shows the same four boxes.
    ''' </summary>
    Private Sub createAnchorSplitNorth6()
        ' Only NoAnchor21 is tested. The four boxes are created together in this block, so a
        ' non-Nothing first box means the other three exist too. Once created, the boxes are kept
        ' across calls rather than replaced.
        If NoAnchor21 Is Nothing Then
            NoAnchor21 = New PictureBox
            NoAnchor22 = New PictureBox
            NoAnchor23 = New PictureBox
            NoAnchor24 = New PictureBox
        End If

        ' Adding happens on every call, not only after creation, so boxes taken out of
        ' Pic1.Controls while their fields stayed set are attached again.
        Pic1.Controls.Add(NoAnchor21)
        Pic1.Controls.Add(NoAnchor22)
        Pic1.Controls.Add(NoAnchor23)
        Pic1.Controls.Add(NoAnchor24)

        ' Left is an Integer, so the Double produced by / is rounded, with halves going to the
        ' even number. Example: Lefts 100 and 200 give a midpoint of 150 and left edges of 126,
        ' 142, 158 and 174. Lefts 101 and 200 give 150.5, which rounds to 150.
        NoAnchor21.Left = (secondAnchor6.Left + thirdAnchor6.Left) / 2 - 24
        ' All four boxes share this Top, the midpoint of the two reference Tops, so only the Left
        ' offsets −24, −8, +8 and +24 separate them. With the 10-pixel width set below, neighbours
        ' are 6 pixels apart and the row covers midpoint−24 to midpoint+34.
        NoAnchor21.Top = (secondAnchor6.Top + thirdAnchor6.Top) / 2
        NoAnchor22.Left = (secondAnchor6.Left + thirdAnchor6.Left) / 2 - 8
        NoAnchor22.Top = (secondAnchor6.Top + thirdAnchor6.Top) / 2
        NoAnchor23.Left = (secondAnchor6.Left + thirdAnchor6.Left) / 2 + 8
        NoAnchor23.Top = (secondAnchor6.Top + thirdAnchor6.Top) / 2
        NoAnchor24.Left = (secondAnchor6.Left + thirdAnchor6.Left) / 2 + 24
        NoAnchor24.Top = (secondAnchor6.Top + thirdAnchor6.Top) / 2

        ' Each of the four boxes receives the same five settings on every call. A Transparent
        ' BackColor lets Pic1's background show around the image inside the 10×10 area.
        NoAnchor21.BackColor = Color.Transparent
        NoAnchor21.Image = PicSplitAnchor.Image
        NoAnchor21.Size = New Size(10, 10)
        ' BringToFront moves the box to the top of Pic1's z-order, so it is drawn over sibling
        ' controls added earlier and gets the mouse where they overlap.
        NoAnchor21.BringToFront()
        NoAnchor21.Cursor = Cursors.Hand
        ' Visible is set on every call because a reused box may have been hidden by an earlier
        ' remove step. Without this, a re-created group would be attached but not shown.
        NoAnchor21.Visible = True

        NoAnchor22.BackColor = Color.Transparent
        NoAnchor22.Image = PicSplitAnchor.Image
        NoAnchor22.Size = New Size(10, 10)
        NoAnchor22.BringToFront()
        NoAnchor22.Cursor = Cursors.Hand
        NoAnchor22.Visible = True

        NoAnchor23.BackColor = Color.Transparent
        NoAnchor23.Image = PicSplitAnchor.Image
        NoAnchor23.Size = New Size(10, 10)
        NoAnchor23.BringToFront()
        NoAnchor23.Cursor = Cursors.Hand
        NoAnchor23.Visible = True

        NoAnchor24.BackColor = Color.Transparent
        NoAnchor24.Image = PicSplitAnchor.Image
        NoAnchor24.Size = New Size(10, 10)
        NoAnchor24.BringToFront()
        NoAnchor24.Cursor = Cursors.Hand
        ' The fourth box ends the row. Changing the marker look means editing all four blocks here
        ' and the matching blocks in each east create method.
        NoAnchor24.Visible = True
    End Sub

    ''' <summary>
    ''' Detaches the first east group from Pic1 and hides it, keeping the four PictureBox objects so
    ''' createAnchorSplitEast1 can reuse them. The Controls.Remove calls come before the Nothing
    ''' test, so they also run when the group was never created.
    ''' </summary>
    Private Sub removeAnchorSplitEast1()
        Pic1.Controls.Remove(EaAnchor1)
        Pic1.Controls.Remove(EaAnchor2)
        Pic1.Controls.Remove(EaAnchor3)
        Pic1.Controls.Remove(EaAnchor4)

        ' Only EaAnchor1 is checked. createAnchorSplitEast1 assigns all four fields in one block,
        ' so the other three are set whenever this one is. Hiding as well as detaching means the
        ' boxes stay invisible until a create method sets Visible again.
        If Not EaAnchor1 Is Nothing Then
            EaAnchor1.Visible = False
            EaAnchor2.Visible = False
            EaAnchor3.Visible = False
            EaAnchor4.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same steps as removeAnchorSplitEast1, for the second group EaAnchor5 through EaAnchor8,
    ''' which createAnchorSplitEast2 places from thirdAnchor2 and fourthAnchor2.
    ''' </summary>
    Private Sub removeAnchorSplitEast2()
        Pic1.Controls.Remove(EaAnchor5)
        Pic1.Controls.Remove(EaAnchor6)
        Pic1.Controls.Remove(EaAnchor7)
        Pic1.Controls.Remove(EaAnchor8)

        ' EaAnchor5 stands for its group because createAnchorSplitEast2 creates all four boxes
        ' together.
        If Not EaAnchor5 Is Nothing Then
            EaAnchor5.Visible = False
            EaAnchor6.Visible = False
            EaAnchor7.Visible = False
            EaAnchor8.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Hides and detaches the third group, EaAnchor9 through EaAnchor12, the column
    ''' createAnchorSplitEast3 builds from thirdAnchor3 and fourthAnchor3.
    ''' </summary>
    Private Sub removeAnchorSplitEast3()
        Pic1.Controls.Remove(EaAnchor9)
        Pic1.Controls.Remove(EaAnchor10)
        Pic1.Controls.Remove(EaAnchor11)
        Pic1.Controls.Remove(EaAnchor12)

        If Not EaAnchor9 Is Nothing Then
            EaAnchor9.Visible = False
            EaAnchor10.Visible = False
            EaAnchor11.Visible = False
            EaAnchor12.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Hides and detaches the fourth group, EaAnchor13 through EaAnchor16, which
    ''' createAnchorSplitEast4 positions.
    ''' </summary>
    Private Sub removeAnchorSplitEast4()
        Pic1.Controls.Remove(EaAnchor13)
        Pic1.Controls.Remove(EaAnchor14)
        Pic1.Controls.Remove(EaAnchor15)
        Pic1.Controls.Remove(EaAnchor16)

        If Not EaAnchor13 Is Nothing Then
            EaAnchor13.Visible = False
            EaAnchor14.Visible = False
            EaAnchor15.Visible = False
            EaAnchor16.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Hides and detaches the fifth group, EaAnchor17 through EaAnchor20, the counterpart of
    ''' createAnchorSplitEast5.
    ''' </summary>
    Private Sub removeAnchorSplitEast5()
        Pic1.Controls.Remove(EaAnchor17)
        Pic1.Controls.Remove(EaAnchor18)
        Pic1.Controls.Remove(EaAnchor19)
        Pic1.Controls.Remove(EaAnchor20)

        If Not EaAnchor17 Is Nothing Then
            EaAnchor17.Visible = False
            EaAnchor18.Visible = False
            EaAnchor19.Visible = False
            EaAnchor20.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Hides and detaches the sixth group, EaAnchor21 through EaAnchor24. The objects stay
    ''' assigned, so createAnchorSplitEast6 skips its creation block next time.
    ''' </summary>
    Private Sub removeAnchorSplitEast6()
        Pic1.Controls.Remove(EaAnchor21)
        Pic1.Controls.Remove(EaAnchor22)
        Pic1.Controls.Remove(EaAnchor23)
        Pic1.Controls.Remove(EaAnchor24)

        If Not EaAnchor21 Is Nothing Then
            EaAnchor21.Visible = False
            EaAnchor22.Visible = False
            EaAnchor23.Visible = False
            EaAnchor24.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Shows the first east group as a vertical column of four markers at the midpoint of
    ''' thirdAnchor1 and fourthAnchor1; removeAnchorSplitEast1 undoes it. Each later east create
    ''' method repeats these steps with its own four fields and the reference pair of the same
    ''' number.
    ''' </summary>
    Private Sub createAnchorSplitEast1()
        ' Boxes are created only once. After removeAnchorSplitEast1 the fields still hold them, so
        ' this block is skipped and the old boxes come back.
        If EaAnchor1 Is Nothing Then
            EaAnchor1 = New PictureBox
            EaAnchor2 = New PictureBox
            EaAnchor3 = New PictureBox
            EaAnchor4 = New PictureBox
        End If

        ' Re-adding here undoes the Controls.Remove calls in removeAnchorSplitEast1.
        Pic1.Controls.Add(EaAnchor1)
        Pic1.Controls.Add(EaAnchor2)
        Pic1.Controls.Add(EaAnchor3)
        Pic1.Controls.Add(EaAnchor4)

        ' All four share one Left, the rounded midpoint of the two reference Lefts. Example: 75
        ' and 80 give 77.5, which rounds to the even 78.
        EaAnchor1.Left = (thirdAnchor1.Left + fourthAnchor1.Left) / 2
        ' Tops step by 16 around the vertical midpoint. Example: Tops of 40 and 120 give 80, so
        ' the boxes start at 56, 72, 88 and 104 and, being 10 pixels tall, sit 6 pixels apart.
        EaAnchor1.Top = (thirdAnchor1.Top + fourthAnchor1.Top) / 2 - 24
        EaAnchor2.Left = (thirdAnchor1.Left + fourthAnchor1.Left) / 2
        EaAnchor2.Top = (thirdAnchor1.Top + fourthAnchor1.Top) / 2 - 8
        EaAnchor3.Left = (thirdAnchor1.Left + fourthAnchor1.Left) / 2
        EaAnchor3.Top = (thirdAnchor1.Top + fourthAnchor1.Top) / 2 + 8
        EaAnchor4.Left = (thirdAnchor1.Left + fourthAnchor1.Left) / 2
        EaAnchor4.Top = (thirdAnchor1.Top + fourthAnchor1.Top) / 2 + 24

        ' Styling matches the north markers. The image is read from PicSplitAnchor on every call,
        ' so a re-shown group picks up whatever that control holds at that moment.
        EaAnchor1.BackColor = Color.Transparent
        EaAnchor1.Image = PicSplitAnchor.Image
        EaAnchor1.Size = New Size(10, 10)
        ' Keeps the marker above Pic1 children added earlier, so a click on the marker reaches it
        ' rather than a control beneath.
        EaAnchor1.BringToFront()
        EaAnchor1.Cursor = Cursors.Hand
        ' Needed after removeAnchorSplitEast1, which left this box hidden.
        EaAnchor1.Visible = True

        EaAnchor2.BackColor = Color.Transparent
        EaAnchor2.Image = PicSplitAnchor.Image
        EaAnchor2.Size = New Size(10, 10)
        EaAnchor2.BringToFront()
        EaAnchor2.Cursor = Cursors.Hand
        EaAnchor2.Visible = True

        EaAnchor3.BackColor = Color.Transparent
        EaAnchor3.Image = PicSplitAnchor.Image
        EaAnchor3.Size = New Size(10, 10)
        EaAnchor3.BringToFront()
        EaAnchor3.Cursor = Cursors.Hand
        EaAnchor3.Visible = True

        EaAnchor4.BackColor = Color.Transparent
        EaAnchor4.Image = PicSplitAnchor.Image
        EaAnchor4.Size = New Size(10, 10)
        EaAnchor4.BringToFront()
        EaAnchor4.Cursor = Cursors.Hand
        EaAnchor4.Visible = True
    End Sub

    ''' <summary>
    ''' Second east column, EaAnchor5 through EaAnchor8, built with the same steps as
    ''' createAnchorSplitEast1.
    ''' </summary>
    Private Sub createAnchorSplitEast2()
        If EaAnchor5 Is Nothing Then
            EaAnchor5 = New PictureBox
            EaAnchor6 = New PictureBox
            EaAnchor7 = New PictureBox
            EaAnchor8 = New PictureBox
        End If

        Pic1.Controls.Add(EaAnchor5)
        Pic1.Controls.Add(EaAnchor6)
        Pic1.Controls.Add(EaAnchor7)
        Pic1.Controls.Add(EaAnchor8)

        ' The reference pair is thirdAnchor2 and fourthAnchor2, matching the method's number. The
        ' offsets are identical to group 1, so equal reference positions would stack both columns
        ' on the same pixels.
        EaAnchor5.Left = (thirdAnchor2.Left + fourthAnchor2.Left) / 2
        EaAnchor5.Top = (thirdAnchor2.Top + fourthAnchor2.Top) / 2 - 24
        EaAnchor6.Left = (thirdAnchor2.Left + fourthAnchor2.Left) / 2
        EaAnchor6.Top = (thirdAnchor2.Top + fourthAnchor2.Top) / 2 - 8
        EaAnchor7.Left = (thirdAnchor2.Left + fourthAnchor2.Left) / 2
        EaAnchor7.Top = (thirdAnchor2.Top + fourthAnchor2.Top) / 2 + 8
        EaAnchor8.Left = (thirdAnchor2.Left + fourthAnchor2.Left) / 2
        EaAnchor8.Top = (thirdAnchor2.Top + fourthAnchor2.Top) / 2 + 24

        EaAnchor5.BackColor = Color.Transparent
        EaAnchor5.Image = PicSplitAnchor.Image
        EaAnchor5.Size = New Size(10, 10)
        EaAnchor5.BringToFront()
        EaAnchor5.Cursor = Cursors.Hand
        EaAnchor5.Visible = True

        EaAnchor6.BackColor = Color.Transparent
        EaAnchor6.Image = PicSplitAnchor.Image
        EaAnchor6.Size = New Size(10, 10)
        EaAnchor6.BringToFront()
        EaAnchor6.Cursor = Cursors.Hand
        EaAnchor6.Visible = True

        EaAnchor7.BackColor = Color.Transparent
        EaAnchor7.Image = PicSplitAnchor.Image
        EaAnchor7.Size = New Size(10, 10)
        EaAnchor7.BringToFront()
        EaAnchor7.Cursor = Cursors.Hand
        EaAnchor7.Visible = True

        EaAnchor8.BackColor = Color.Transparent
        EaAnchor8.Image = PicSplitAnchor.Image
        EaAnchor8.Size = New Size(10, 10)
        EaAnchor8.BringToFront()
        EaAnchor8.Cursor = Cursors.Hand
        EaAnchor8.Visible = True
    End Sub

    ''' <summary>
    ''' Third east column, EaAnchor9 through EaAnchor12, reversed by removeAnchorSplitEast3.
    ''' </summary>
    Private Sub createAnchorSplitEast3()
        If EaAnchor9 Is Nothing Then
            EaAnchor9 = New PictureBox
            EaAnchor10 = New PictureBox
            EaAnchor11 = New PictureBox
            EaAnchor12 = New PictureBox
        End If

        Pic1.Controls.Add(EaAnchor9)
        Pic1.Controls.Add(EaAnchor10)
        Pic1.Controls.Add(EaAnchor11)
        Pic1.Controls.Add(EaAnchor12)

        ' Positioned from thirdAnchor3 and fourthAnchor3, rounded the same way as the other
        ' groups.
        EaAnchor9.Left = (thirdAnchor3.Left + fourthAnchor3.Left) / 2
        EaAnchor9.Top = (thirdAnchor3.Top + fourthAnchor3.Top) / 2 - 24
        EaAnchor10.Left = (thirdAnchor3.Left + fourthAnchor3.Left) / 2
        EaAnchor10.Top = (thirdAnchor3.Top + fourthAnchor3.Top) / 2 - 8
        EaAnchor11.Left = (thirdAnchor3.Left + fourthAnchor3.Left) / 2
        EaAnchor11.Top = (thirdAnchor3.Top + fourthAnchor3.Top) / 2 + 8
        EaAnchor12.Left = (thirdAnchor3.Left + fourthAnchor3.Left) / 2
        EaAnchor12.Top = (thirdAnchor3.Top + fourthAnchor3.Top) / 2 + 24

        EaAnchor9.BackColor = Color.Transparent
        EaAnchor9.Image = PicSplitAnchor.Image
        EaAnchor9.Size = New Size(10, 10)
        EaAnchor9.BringToFront()
        EaAnchor9.Cursor = Cursors.Hand
        EaAnchor9.Visible = True

        EaAnchor10.BackColor = Color.Transparent
        EaAnchor10.Image = PicSplitAnchor.Image
        EaAnchor10.Size = New Size(10, 10)
        EaAnchor10.BringToFront()
        EaAnchor10.Cursor = Cursors.Hand
        EaAnchor10.Visible = True

        EaAnchor11.BackColor = Color.Transparent
        EaAnchor11.Image = PicSplitAnchor.Image
        EaAnchor11.Size = New Size(10, 10)
        EaAnchor11.BringToFront()
        EaAnchor11.Cursor = Cursors.Hand
        EaAnchor11.Visible = True

        EaAnchor12.BackColor = Color.Transparent
        EaAnchor12.Image = PicSplitAnchor.Image
        EaAnchor12.Size = New Size(10, 10)
        EaAnchor12.BringToFront()
        EaAnchor12.Cursor = Cursors.Hand
        EaAnchor12.Visible = True
    End Sub

    ''' <summary>
    ''' Fourth east column, EaAnchor13 through EaAnchor16, reversed by removeAnchorSplitEast4.
    ''' </summary>
    Private Sub createAnchorSplitEast4()
        If EaAnchor13 Is Nothing Then
            EaAnchor13 = New PictureBox
            EaAnchor14 = New PictureBox
            EaAnchor15 = New PictureBox
            EaAnchor16 = New PictureBox
        End If

        Pic1.Controls.Add(EaAnchor13)
        Pic1.Controls.Add(EaAnchor14)
        Pic1.Controls.Add(EaAnchor15)
        Pic1.Controls.Add(EaAnchor16)

        ' Midpoint of thirdAnchor4 and fourthAnchor4, with Top offsets of −24, −8, +8 and +24.
        EaAnchor13.Left = (thirdAnchor4.Left + fourthAnchor4.Left) / 2
        EaAnchor13.Top = (thirdAnchor4.Top + fourthAnchor4.Top) / 2 - 24
        EaAnchor14.Left = (thirdAnchor4.Left + fourthAnchor4.Left) / 2
        EaAnchor14.Top = (thirdAnchor4.Top + fourthAnchor4.Top) / 2 - 8
        EaAnchor15.Left = (thirdAnchor4.Left + fourthAnchor4.Left) / 2
        EaAnchor15.Top = (thirdAnchor4.Top + fourthAnchor4.Top) / 2 + 8
        EaAnchor16.Left = (thirdAnchor4.Left + fourthAnchor4.Left) / 2
        EaAnchor16.Top = (thirdAnchor4.Top + fourthAnchor4.Top) / 2 + 24

        EaAnchor13.BackColor = Color.Transparent
        EaAnchor13.Image = PicSplitAnchor.Image
        EaAnchor13.Size = New Size(10, 10)
        EaAnchor13.BringToFront()
        EaAnchor13.Cursor = Cursors.Hand
        EaAnchor13.Visible = True

        EaAnchor14.BackColor = Color.Transparent
        EaAnchor14.Image = PicSplitAnchor.Image
        EaAnchor14.Size = New Size(10, 10)
        EaAnchor14.BringToFront()
        EaAnchor14.Cursor = Cursors.Hand
        EaAnchor14.Visible = True

        EaAnchor15.BackColor = Color.Transparent
        EaAnchor15.Image = PicSplitAnchor.Image
        EaAnchor15.Size = New Size(10, 10)
        EaAnchor15.BringToFront()
        EaAnchor15.Cursor = Cursors.Hand
        EaAnchor15.Visible = True

        EaAnchor16.BackColor = Color.Transparent
        EaAnchor16.Image = PicSplitAnchor.Image
        EaAnchor16.Size = New Size(10, 10)
        EaAnchor16.BringToFront()
        EaAnchor16.Cursor = Cursors.Hand
        EaAnchor16.Visible = True

    End Sub

    ''' <summary>
    ''' Fifth east column, EaAnchor17 through EaAnchor20, reversed by removeAnchorSplitEast5.
    ''' </summary>
    Private Sub createAnchorSplitEast5()
        If EaAnchor17 Is Nothing Then
            EaAnchor17 = New PictureBox
            EaAnchor18 = New PictureBox
            EaAnchor19 = New PictureBox
            EaAnchor20 = New PictureBox
        End If

        Pic1.Controls.Add(EaAnchor17)
        Pic1.Controls.Add(EaAnchor18)
        Pic1.Controls.Add(EaAnchor19)
        Pic1.Controls.Add(EaAnchor20)

        ' Uses thirdAnchor5 and fourthAnchor5; moving either reference control changes where the
        ' column appears the next time this runs.
        EaAnchor17.Left = (thirdAnchor5.Left + fourthAnchor5.Left) / 2
        EaAnchor17.Top = (thirdAnchor5.Top + fourthAnchor5.Top) / 2 - 24
        EaAnchor18.Left = (thirdAnchor5.Left + fourthAnchor5.Left) / 2
        EaAnchor18.Top = (thirdAnchor5.Top + fourthAnchor5.Top) / 2 - 8
        EaAnchor19.Left = (thirdAnchor5.Left + fourthAnchor5.Left) / 2
        EaAnchor19.Top = (thirdAnchor5.Top + fourthAnchor5.Top) / 2 + 8
        EaAnchor20.Left = (thirdAnchor5.Left + fourthAnchor5.Left) / 2
        EaAnchor20.Top = (thirdAnchor5.Top + fourthAnchor5.Top) / 2 + 24

        EaAnchor17.BackColor = Color.Transparent
        EaAnchor17.Image = PicSplitAnchor.Image
        EaAnchor17.Size = New Size(10, 10)
        EaAnchor17.BringToFront()
        EaAnchor17.Cursor = Cursors.Hand
        EaAnchor17.Visible = True

        EaAnchor18.BackColor = Color.Transparent
        EaAnchor18.Image = PicSplitAnchor.Image
        EaAnchor18.Size = New Size(10, 10)
        EaAnchor18.BringToFront()
        EaAnchor18.Cursor = Cursors.Hand
        EaAnchor18.Visible = True

        EaAnchor19.BackColor = Color.Transparent
        EaAnchor19.Image = PicSplitAnchor.Image
        EaAnchor19.Size = New Size(10, 10)
        EaAnchor19.BringToFront()
        EaAnchor19.Cursor = Cursors.Hand
        EaAnchor19.Visible = True

        EaAnchor20.BackColor = Color.Transparent
        EaAnchor20.Image = PicSplitAnchor.Image
        EaAnchor20.Size = New Size(10, 10)
        EaAnchor20.BringToFront()
        EaAnchor20.Cursor = Cursors.Hand
        EaAnchor20.Visible = True
    End Sub

    ''' <summary>
    ''' Sixth east column, EaAnchor21 through EaAnchor24, reversed by removeAnchorSplitEast6.
    ''' </summary>
    Private Sub createAnchorSplitEast6()
        If EaAnchor21 Is Nothing Then
            EaAnchor21 = New PictureBox
            EaAnchor22 = New PictureBox
            EaAnchor23 = New PictureBox
            EaAnchor24 = New PictureBox
        End If

        Pic1.Controls.Add(EaAnchor21)
        Pic1.Controls.Add(EaAnchor22)
        Pic1.Controls.Add(EaAnchor23)
        Pic1.Controls.Add(EaAnchor24)

        ' Midpoint of thirdAnchor6 and fourthAnchor6. thirdAnchor6 also serves as a reference for
        ' the north row in createAnchorSplitNorth6, so moving it shifts both groups.
        EaAnchor21.Left = (thirdAnchor6.Left + fourthAnchor6.Left) / 2
        EaAnchor21.Top = (thirdAnchor6.Top + fourthAnchor6.Top) / 2 - 24
        EaAnchor22.Left = (thirdAnchor6.Left + fourthAnchor6.Left) / 2
        EaAnchor22.Top = (thirdAnchor6.Top + fourthAnchor6.Top) / 2 - 8
        EaAnchor23.Left = (thirdAnchor6.Left + fourthAnchor6.Left) / 2
        EaAnchor23.Top = (thirdAnchor6.Top + fourthAnchor6.Top) / 2 + 8
        EaAnchor24.Left = (thirdAnchor6.Left + fourthAnchor6.Left) / 2
        EaAnchor24.Top = (thirdAnchor6.Top + fourthAnchor6.Top) / 2 + 24

        EaAnchor21.BackColor = Color.Transparent
        EaAnchor21.Image = PicSplitAnchor.Image
        EaAnchor21.Size = New Size(10, 10)
        EaAnchor21.BringToFront()
        EaAnchor21.Cursor = Cursors.Hand
        EaAnchor21.Visible = True

        EaAnchor22.BackColor = Color.Transparent
        EaAnchor22.Image = PicSplitAnchor.Image
        EaAnchor22.Size = New Size(10, 10)
        EaAnchor22.BringToFront()
        EaAnchor22.Cursor = Cursors.Hand
        EaAnchor22.Visible = True

        EaAnchor23.BackColor = Color.Transparent
        EaAnchor23.Image = PicSplitAnchor.Image
        EaAnchor23.Size = New Size(10, 10)
        EaAnchor23.BringToFront()
        EaAnchor23.Cursor = Cursors.Hand
        EaAnchor23.Visible = True

        EaAnchor24.BackColor = Color.Transparent
        EaAnchor24.Image = PicSplitAnchor.Image
        EaAnchor24.Size = New Size(10, 10)
        EaAnchor24.BringToFront()
        EaAnchor24.Cursor = Cursors.Hand
        EaAnchor24.Visible = True
    End Sub

    ''' <summary>
    ''' Detaches and hides the first west group, WeAnchor1 through WeAnchor4, with the same steps as
    ''' the east remove methods, keeping the instances for reuse.
    ''' </summary>
    Private Sub removeAnchorSplitWest1()
        Pic1.Controls.Remove(WeAnchor1)
        Pic1.Controls.Remove(WeAnchor2)
        Pic1.Controls.Remove(WeAnchor3)
        Pic1.Controls.Remove(WeAnchor4)

        ' As in the east methods, only WeAnchor1 is tested, which relies on the four fields of a
        ' group being assigned together.
        If Not WeAnchor1 Is Nothing Then
            WeAnchor1.Visible = False
            WeAnchor2.Visible = False
            WeAnchor3.Visible = False
            WeAnchor4.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Second west group, WeAnchor5 through WeAnchor8, detached and hidden but kept.
    ''' </summary>
    Private Sub removeAnchorSplitWest2()
        Pic1.Controls.Remove(WeAnchor5)
        Pic1.Controls.Remove(WeAnchor6)
        Pic1.Controls.Remove(WeAnchor7)
        Pic1.Controls.Remove(WeAnchor8)

        If Not WeAnchor5 Is Nothing Then
            WeAnchor5.Visible = False
            WeAnchor6.Visible = False
            WeAnchor7.Visible = False
            WeAnchor8.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Third west group, WeAnchor9 through WeAnchor12, handled the same way.
    ''' </summary>
    Private Sub removeAnchorSplitWest3()
        Pic1.Controls.Remove(WeAnchor9)
        Pic1.Controls.Remove(WeAnchor10)
        Pic1.Controls.Remove(WeAnchor11)
        Pic1.Controls.Remove(WeAnchor12)

        If Not WeAnchor9 Is Nothing Then
            WeAnchor9.Visible = False
            WeAnchor10.Visible = False
            WeAnchor11.Visible = False
            WeAnchor12.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Fourth west group, WeAnchor13 through WeAnchor16, handled the same way.
    ''' </summary>
    Private Sub removeAnchorSplitWest4()
        Pic1.Controls.Remove(WeAnchor13)
        Pic1.Controls.Remove(WeAnchor14)
        Pic1.Controls.Remove(WeAnchor15)
        Pic1.Controls.Remove(WeAnchor16)

        If Not WeAnchor13 Is Nothing Then
            WeAnchor13.Visible = False
            WeAnchor14.Visible = False
            WeAnchor15.Visible = False
            WeAnchor16.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Fifth west group, WeAnchor17 through WeAnchor20, handled the same way.
    ''' </summary>
    Private Sub removeAnchorSplitWest5()
        Pic1.Controls.Remove(WeAnchor17)
        Pic1.Controls.Remove(WeAnchor18)
        Pic1.Controls.Remove(WeAnchor19)
        Pic1.Controls.Remove(WeAnchor20)

        If Not WeAnchor17 Is Nothing Then
            WeAnchor17.Visible = False
            WeAnchor18.Visible = False
            WeAnchor19.Visible = False
            WeAnchor20.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Sixth west group, WeAnchor21 through WeAnchor24, the last of the six west groups in this
    ''' file.
    ''' </summary>
    Private Sub removeAnchorSplitWest6()
        Pic1.Controls.Remove(WeAnchor21)
        Pic1.Controls.Remove(WeAnchor22)
        Pic1.Controls.Remove(WeAnchor23)
        Pic1.Controls.Remove(WeAnchor24)

        If Not WeAnchor21 Is Nothing Then
            WeAnchor21.Visible = False
            WeAnchor22.Visible = False
            WeAnchor23.Visible = False
            WeAnchor24.Visible = False
        End If
    End Sub

End Class
