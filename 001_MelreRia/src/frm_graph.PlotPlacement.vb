' Places four draggable 10-by-10 marker PictureBoxes inside Pic1 for whichever of six plots cmnd
' names, and lets the user drag them with the left mouse button. AnchorPosPlot reads four side
' lengths from that plot's text boxes and converts them to pixels using edpiX, edpiY and TxtScale.
' It throws away the plot's previous markers, builds new ones around the clicked point (X1, Y1),
' attaches MouseMove handlers, asks Pic1 to repaint and shows Btn_fixPlot. Plot 1 places its
' markers with a right-triangle calculation, while plots 2 to 6 use an axis-aligned layout. The
' MouseMove handlers move a marker so its centre follows the pointer, and they repaint Pic1 on
' every step of the drag.
Option Explicit On

Partial Public Class frm_graph
    Inherits Form


    ''' <summary>
    ''' Rebuilds the four markers of the plot selected by cmnd, with the first marker's top-left
    ''' corner at (X1, Y1). The If blocks are separate rather than ElseIf, but cmnd is not changed
    ''' inside them, so at most one block runs. Any other cmnd value leaves the form untouched.
    ''' Marker positions are top-left corners of the 10-by-10 boxes, not their centres.
    ''' </summary>
    Private Sub AnchorPosPlot(X1 As Integer, Y1 As Integer)
        ' Any statement that raises is skipped and the next one runs. Bad lengths or a bad scale
        ' therefore leave some markers at their default location instead of surfacing an error.
        On Error Resume Next
        ' Plot 1 differs from the other plots in two ways. The second and third markers are
        ' centred over the first and fourth, and the fourth marker's position comes from
        ' right-triangle legs.
        If cmnd = "Plot1_4" Then
            Pic1.Controls.Remove(firstAnchor1)
            Pic1.Controls.Remove(secondAnchor1)
            Pic1.Controls.Remove(thirdAnchor1)
            Pic1.Controls.Remove(fourthAnchor1)
            ' The old markers are detached from Pic1 and disposed before new ones are made, so
            ' repeated calls do not pile up child controls. The Nothing checks cover the first
            ' call, when no markers exist yet.
            If firstAnchor1 IsNot Nothing Then firstAnchor1.Dispose()
            If secondAnchor1 IsNot Nothing Then secondAnchor1.Dispose()
            If thirdAnchor1 IsNot Nothing Then thirdAnchor1.Dispose()
            If fourthAnchor1 IsNot Nothing Then fourthAnchor1.Dispose()
            ' Each length is the typed value times CInt(edpiY * 0.0394) times 10, divided by the
            ' scale. For example, with a typed 20, edpiY 96 (96 * 0.0394 = 3.78, rounded to 4) and
            ' scale 100, the result is 20 * 4 * 10 / 100 = 8 pixels. An empty or zero scale gives
            ' Val 0 and a non-finite length, so the Location assignments built from it raise and
            ' are skipped. In this block LEN2 is west and LEN3 is north; the other plots swap
            ' these two.
            Dim LEN1 As Single = Val(TBEastLen1.Text) * CInt(edpiY * 0.0394) * 10 / Val(TxtScale.Text)
            Dim LEN2 As Single = Val(TBWestLen1.Text) * CInt(edpiY * 0.0394) * 10 / Val(TxtScale.Text)
            Dim LEN3 As Single = Val(TBNorthLen1.Text) * CInt(edpiX * 0.0394) * 10 / Val(TxtScale.Text)
            Dim LEN4 As Single = Val(TBSouthLen1.Text) * CInt(edpiX * 0.0394) * 10 / Val(TxtScale.Text)
            ' A fresh PictureBox is added to Pic1 before it is positioned, so Location is measured
            ' in Pic1's client coordinates.
            firstAnchor1 = New PictureBox

            Pic1.Controls.Add(firstAnchor1)

            firstAnchor1.Location = New Point(X1, Y1)

            ' With Pic1 as parent, the transparent background lets Pic1 show through the parts of
            ' the anchor image that are not drawn.
            firstAnchor1.BackColor = Color.Transparent

            firstAnchor1.Image = PicAnchor.Image

            firstAnchor1.Size = New Size(10, 10)

            ' Moves the marker to the top of Pic1's child z-order, so it sits above any controls
            ' added earlier and can receive the mouse.
            firstAnchor1.BringToFront()

            firstAnchor1.Cursor = Cursors.Hand

            firstAnchor1.Visible = True
            secondAnchor1 = New PictureBox
            Pic1.Controls.Add(secondAnchor1)
            Dim xx As Integer
            ' Both branches come to X1 + (LEN4 - LEN3) / 2. This centres the north edge (LEN3)
            ' over the south edge (LEN4). With south 60 and north 50, xx = X1 + 5. Storing the
            ' result in the Integer xx rounds any half pixel.
            If LEN4 > LEN3 Then
                xx = X1 + (LEN4 - LEN3) / 2
            Else
                xx = X1 - (LEN3 - LEN4) / 2
            End If
            ' The second marker sits LEN2 (the west length) above the first marker, at the centred
            ' x.
            secondAnchor1.Location = New Point(xx, Y1 - LEN2)
            secondAnchor1.BackColor = Color.Transparent
            secondAnchor1.Image = PicAnchor.Image
            secondAnchor1.Size = New Size(10, 10)
            secondAnchor1.BringToFront()
            secondAnchor1.Cursor = Cursors.Hand
            secondAnchor1.Visible = True

            thirdAnchor1 = New PictureBox
            Pic1.Controls.Add(thirdAnchor1)
            Dim yy As Integer
            yy = Y1 - LEN2
            ' The third marker is LEN3 (the north length) to the right of the second, on the same
            ' row yy.
            thirdAnchor1.Location = New Point(xx + LEN3, yy)
            thirdAnchor1.BackColor = Color.Transparent
            thirdAnchor1.Image = PicAnchor.Image
            thirdAnchor1.Size = New Size(10, 10)
            thirdAnchor1.BringToFront()
            thirdAnchor1.Cursor = Cursors.Hand
            thirdAnchor1.Visible = True


            fourthAnchor1 = New PictureBox
            Pic1.Controls.Add(fourthAnchor1)

            Dim ax As Integer
            Dim ad As Integer
            Dim bx As Integer
            Dim by As Integer
            Dim bd As Integer
            Dim cx As Integer
            Dim cy As Integer
            Dim cd As Integer
            ' The fourth marker's horizontal offset from X1 is one leg of a right triangle. Its
            ' hypotenuse is the south length and its other leg is the west-east difference. The
            ' Integer variables round each intermediate value.
            ax = LEN4
            ad = Math.Abs(LEN2 - LEN1)
            cx = ax * ax - ad * ad
            ' If the south length is shorter than the west-east difference, cx is negative and
            ' Math.Sqrt returns NaN. Converting NaN to Integer raises, so the assignment is
            ' skipped and cd keeps its initial 0, which puts bx at X1.
            cd = Math.Sqrt(cx)
            bx = X1 + cd
            bd = LEN1
            ' The vertical offset uses the east length as hypotenuse and the north-south
            ' difference as the other leg, measured down from the second and third markers' row.
            by = Math.Abs(LEN3 - LEN4)
            cx = bd * bd - by * by
            ' If by is larger than the east length, cx is negative and is taken as 0, so the
            ' vertical offset is 0 and the corner sits on the second and third corners' row.
            cd = Math.Sqrt(Math.Max(cx, 0))
            cy = yy + cd
            ' Worked case: X1 100, Y1 200, east 30, west 40, north 50, south 60. Then xx = 105 and
            ' the second marker is at (105, 160), the third at (155, 160). bx = 100 +
            ' round(sqrt(3600 - 100)) = 159, cy = 160 + round(sqrt(900 - 100)) = 188, so the
            ' fourth marker is at (159, 188).
            fourthAnchor1.Location = New Point(bx, cy)
            fourthAnchor1.BackColor = Color.Transparent
            fourthAnchor1.Image = PicAnchor.Image
            fourthAnchor1.Size = New Size(10, 10)
            fourthAnchor1.BringToFront()
            fourthAnchor1.Cursor = Cursors.Hand
            fourthAnchor1.Visible = True
            ' Requests a repaint of Pic1 once all four markers are placed.
            Pic1.Invalidate()
            ' The handlers are attached to the newly created instances. Each call therefore gives
            ' every new marker exactly one handler from here, and the disposed markers take their
            ' handlers with them. Plot 1's markers each get their own named handler, while the
            ' other plots share Anchor_MouseMove.
            AddHandler firstAnchor1.MouseMove, AddressOf firstAnchor1_MouseMove
            AddHandler secondAnchor1.MouseMove, AddressOf secondAnchor1_MouseMove
            AddHandler thirdAnchor1.MouseMove, AddressOf thirdAnchor1_MouseMove
            AddHandler fourthAnchor1.MouseMove, AddressOf fourthAnchor1_MouseMove
            ' The button is shown after every successful rebuild of any plot's markers.
            Btn_fixPlot.Visible = True
        End If

        ' Plots 2 to 6 use an identical axis-aligned layout. Only the text boxes and marker fields
        ' differ between them.
        If cmnd = "Plot2_4" Then
            Pic1.Controls.Remove(firstAnchor2)
            Pic1.Controls.Remove(secondAnchor2)
            Pic1.Controls.Remove(thirdAnchor2)
            Pic1.Controls.Remove(fourthAnchor2)
            If firstAnchor2 IsNot Nothing Then firstAnchor2.Dispose()
            If secondAnchor2 IsNot Nothing Then secondAnchor2.Dispose()
            If thirdAnchor2 IsNot Nothing Then thirdAnchor2.Dispose()
            If fourthAnchor2 IsNot Nothing Then fourthAnchor2.Dispose()

            ' Here LEN2 is the north length and LEN3 the west length. LEN1 does not enter any
            ' marker position in this block.
            Dim LEN1 As Single = Val(TBEastLen2.Text) * CInt(edpiY * 0.0394) * 10 / Val(TxtScale.Text)
            Dim LEN2 As Single = Val(TBNorthLen2.Text) * CInt(edpiX * 0.0394) * 10 / Val(TxtScale.Text)
            Dim LEN3 As Single = Val(TBWestLen2.Text) * CInt(edpiY * 0.0394) * 10 / Val(TxtScale.Text)
            Dim LEN4 As Single = Val(TBSouthLen2.Text) * CInt(edpiX * 0.0394) * 10 / Val(TxtScale.Text)
            firstAnchor2 = New PictureBox

            Pic1.Controls.Add(firstAnchor2)

            firstAnchor2.Location = New Point(X1, Y1)

            firstAnchor2.BackColor = Color.Transparent

            firstAnchor2.Image = PicAnchor.Image

            firstAnchor2.Size = New Size(10, 10)

            firstAnchor2.BringToFront()

            firstAnchor2.Cursor = Cursors.Hand

            firstAnchor2.Visible = True
            secondAnchor2 = New PictureBox
            Pic1.Controls.Add(secondAnchor2)

            ' The second marker is straight above the first by the west length, the third is to
            ' the right of that by the north length, and the fourth is to the right of the first
            ' by the south length. For X1 100, Y1 200, west 40, north 50 and south 60, the markers
            ' are at (100, 200), (100, 160), (150, 160) and (160, 200).
            secondAnchor2.Location = New Point(X1, Y1 - LEN3)
            secondAnchor2.BackColor = Color.Transparent
            secondAnchor2.Image = PicAnchor.Image
            secondAnchor2.Size = New Size(10, 10)
            secondAnchor2.BringToFront()
            secondAnchor2.Cursor = Cursors.Hand
            secondAnchor2.Visible = True

            thirdAnchor2 = New PictureBox
            Pic1.Controls.Add(thirdAnchor2)

            thirdAnchor2.Location = New Point(X1 + LEN2, Y1 - LEN3)
            thirdAnchor2.BackColor = Color.Transparent
            thirdAnchor2.Image = PicAnchor.Image
            thirdAnchor2.Size = New Size(10, 10)
            thirdAnchor2.BringToFront()
            thirdAnchor2.Cursor = Cursors.Hand
            thirdAnchor2.Visible = True

            fourthAnchor2 = New PictureBox
            Pic1.Controls.Add(fourthAnchor2)

            fourthAnchor2.Location = New Point(X1 + LEN4, Y1)
            fourthAnchor2.BackColor = Color.Transparent
            fourthAnchor2.Image = PicAnchor.Image
            fourthAnchor2.Size = New Size(10, 10)
            fourthAnchor2.BringToFront()
            fourthAnchor2.Cursor = Cursors.Hand
            fourthAnchor2.Visible = True
            Pic1.Invalidate()
            ' All four markers of this plot share one drag handler, which works out the moved
            ' control from sender.
            AddHandler firstAnchor2.MouseMove, AddressOf Anchor_MouseMove
            AddHandler secondAnchor2.MouseMove, AddressOf Anchor_MouseMove
            AddHandler thirdAnchor2.MouseMove, AddressOf Anchor_MouseMove
            AddHandler fourthAnchor2.MouseMove, AddressOf Anchor_MouseMove
            Btn_fixPlot.Visible = True
        End If

        ' Same layout as plot 2, using the plot 3 text boxes and the firstAnchor3 to fourthAnchor3
        ' fields.
        If cmnd = "Plot3_4" Then
            Pic1.Controls.Remove(firstAnchor3)
            Pic1.Controls.Remove(secondAnchor3)
            Pic1.Controls.Remove(thirdAnchor3)
            Pic1.Controls.Remove(fourthAnchor3)
            If firstAnchor3 IsNot Nothing Then firstAnchor3.Dispose()
            If secondAnchor3 IsNot Nothing Then secondAnchor3.Dispose()
            If thirdAnchor3 IsNot Nothing Then thirdAnchor3.Dispose()
            If fourthAnchor3 IsNot Nothing Then fourthAnchor3.Dispose()

            Dim LEN1 As Single = Val(TBEastLen3.Text) * CInt(edpiY * 0.0394) * 10 / Val(TxtScale.Text)
            Dim LEN2 As Single = Val(TBNorthLen3.Text) * CInt(edpiX * 0.0394) * 10 / Val(TxtScale.Text)
            Dim LEN3 As Single = Val(TBWestLen3.Text) * CInt(edpiY * 0.0394) * 10 / Val(TxtScale.Text)
            Dim LEN4 As Single = Val(TBSouthLen3.Text) * CInt(edpiX * 0.0394) * 10 / Val(TxtScale.Text)
            firstAnchor3 = New PictureBox

            Pic1.Controls.Add(firstAnchor3)

            firstAnchor3.Location = New Point(X1, Y1)

            firstAnchor3.BackColor = Color.Transparent

            firstAnchor3.Image = PicAnchor.Image

            firstAnchor3.Size = New Size(10, 10)

            firstAnchor3.BringToFront()

            firstAnchor3.Cursor = Cursors.Hand

            firstAnchor3.Visible = True
            secondAnchor3 = New PictureBox
            Pic1.Controls.Add(secondAnchor3)

            secondAnchor3.Location = New Point(X1, Y1 - LEN3)
            secondAnchor3.BackColor = Color.Transparent
            secondAnchor3.Image = PicAnchor.Image
            secondAnchor3.Size = New Size(10, 10)
            secondAnchor3.BringToFront()
            secondAnchor3.Cursor = Cursors.Hand
            secondAnchor3.Visible = True

            thirdAnchor3 = New PictureBox
            Pic1.Controls.Add(thirdAnchor3)

            thirdAnchor3.Location = New Point(X1 + LEN2, Y1 - LEN3)
            thirdAnchor3.BackColor = Color.Transparent
            thirdAnchor3.Image = PicAnchor.Image
            thirdAnchor3.Size = New Size(10, 10)
            thirdAnchor3.BringToFront()
            thirdAnchor3.Cursor = Cursors.Hand
            thirdAnchor3.Visible = True

            fourthAnchor3 = New PictureBox
            Pic1.Controls.Add(fourthAnchor3)

            fourthAnchor3.Location = New Point(X1 + LEN4, Y1)
            fourthAnchor3.BackColor = Color.Transparent
            fourthAnchor3.Image = PicAnchor.Image
            fourthAnchor3.Size = New Size(10, 10)
            fourthAnchor3.BringToFront()
            fourthAnchor3.Cursor = Cursors.Hand
            fourthAnchor3.Visible = True
            Pic1.Invalidate()
            AddHandler firstAnchor3.MouseMove, AddressOf Anchor_MouseMove
            AddHandler secondAnchor3.MouseMove, AddressOf Anchor_MouseMove
            AddHandler thirdAnchor3.MouseMove, AddressOf Anchor_MouseMove
            AddHandler fourthAnchor3.MouseMove, AddressOf Anchor_MouseMove
            Btn_fixPlot.Visible = True
        End If

        ' Same layout as plot 2, using the plot 4 text boxes and marker fields.
        If cmnd = "Plot4_4" Then
            Pic1.Controls.Remove(firstAnchor4)
            Pic1.Controls.Remove(secondAnchor4)
            Pic1.Controls.Remove(thirdAnchor4)
            Pic1.Controls.Remove(fourthAnchor4)
            If firstAnchor4 IsNot Nothing Then firstAnchor4.Dispose()
            If secondAnchor4 IsNot Nothing Then secondAnchor4.Dispose()
            If thirdAnchor4 IsNot Nothing Then thirdAnchor4.Dispose()
            If fourthAnchor4 IsNot Nothing Then fourthAnchor4.Dispose()

            Dim LEN1 As Single = Val(TBEastLen4.Text) * CInt(edpiY * 0.0394) * 10 / Val(TxtScale.Text)
            Dim LEN2 As Single = Val(TBNorthLen4.Text) * CInt(edpiX * 0.0394) * 10 / Val(TxtScale.Text)
            Dim LEN3 As Single = Val(TBWestLen4.Text) * CInt(edpiY * 0.0394) * 10 / Val(TxtScale.Text)
            Dim LEN4 As Single = Val(TBSouthLen4.Text) * CInt(edpiX * 0.0394) * 10 / Val(TxtScale.Text)
            firstAnchor4 = New PictureBox

            Pic1.Controls.Add(firstAnchor4)

            firstAnchor4.Location = New Point(X1, Y1)

            firstAnchor4.BackColor = Color.Transparent

            firstAnchor4.Image = PicAnchor.Image

            firstAnchor4.Size = New Size(10, 10)

            firstAnchor4.BringToFront()

            firstAnchor4.Cursor = Cursors.Hand

            firstAnchor4.Visible = True
            secondAnchor4 = New PictureBox
            Pic1.Controls.Add(secondAnchor4)

            secondAnchor4.Location = New Point(X1, Y1 - LEN3)
            secondAnchor4.BackColor = Color.Transparent
            secondAnchor4.Image = PicAnchor.Image
            secondAnchor4.Size = New Size(10, 10)
            secondAnchor4.BringToFront()
            secondAnchor4.Cursor = Cursors.Hand
            secondAnchor4.Visible = True

            thirdAnchor4 = New PictureBox
            Pic1.Controls.Add(thirdAnchor4)

            thirdAnchor4.Location = New Point(X1 + LEN2, Y1 - LEN3)
            thirdAnchor4.BackColor = Color.Transparent
            thirdAnchor4.Image = PicAnchor.Image
            thirdAnchor4.Size = New Size(10, 10)
            thirdAnchor4.BringToFront()
            thirdAnchor4.Cursor = Cursors.Hand
            thirdAnchor4.Visible = True

            fourthAnchor4 = New PictureBox
            Pic1.Controls.Add(fourthAnchor4)

            fourthAnchor4.Location = New Point(X1 + LEN4, Y1)
            fourthAnchor4.BackColor = Color.Transparent
            fourthAnchor4.Image = PicAnchor.Image
            fourthAnchor4.Size = New Size(10, 10)
            fourthAnchor4.BringToFront()
            fourthAnchor4.Cursor = Cursors.Hand
            fourthAnchor4.Visible = True
            Pic1.Invalidate()
            AddHandler firstAnchor4.MouseMove, AddressOf Anchor_MouseMove
            AddHandler secondAnchor4.MouseMove, AddressOf Anchor_MouseMove
            AddHandler thirdAnchor4.MouseMove, AddressOf Anchor_MouseMove
            AddHandler fourthAnchor4.MouseMove, AddressOf Anchor_MouseMove
            Btn_fixPlot.Visible = True
        End If

        ' Same layout as plot 2, using the plot 5 text boxes and marker fields.
        If cmnd = "Plot5_4" Then
            Pic1.Controls.Remove(firstAnchor5)
            Pic1.Controls.Remove(secondAnchor5)
            Pic1.Controls.Remove(thirdAnchor5)
            Pic1.Controls.Remove(fourthAnchor5)
            If firstAnchor5 IsNot Nothing Then firstAnchor5.Dispose()
            If secondAnchor5 IsNot Nothing Then secondAnchor5.Dispose()
            If thirdAnchor5 IsNot Nothing Then thirdAnchor5.Dispose()
            If fourthAnchor5 IsNot Nothing Then fourthAnchor5.Dispose()

            Dim LEN1 As Single = Val(TBEastLen5.Text) * CInt(edpiY * 0.0394) * 10 / Val(TxtScale.Text)
            Dim LEN2 As Single = Val(TBNorthLen5.Text) * CInt(edpiX * 0.0394) * 10 / Val(TxtScale.Text)
            Dim LEN3 As Single = Val(TBWestLen5.Text) * CInt(edpiY * 0.0394) * 10 / Val(TxtScale.Text)
            Dim LEN4 As Single = Val(TBSouthLen5.Text) * CInt(edpiX * 0.0394) * 10 / Val(TxtScale.Text)
            firstAnchor5 = New PictureBox

            Pic1.Controls.Add(firstAnchor5)

            firstAnchor5.Location = New Point(X1, Y1)

            firstAnchor5.BackColor = Color.Transparent

            firstAnchor5.Image = PicAnchor.Image

            firstAnchor5.Size = New Size(10, 10)

            firstAnchor5.BringToFront()

            firstAnchor5.Cursor = Cursors.Hand

            firstAnchor5.Visible = True
            secondAnchor5 = New PictureBox
            Pic1.Controls.Add(secondAnchor5)

            secondAnchor5.Location = New Point(X1, Y1 - LEN3)
            secondAnchor5.BackColor = Color.Transparent
            secondAnchor5.Image = PicAnchor.Image
            secondAnchor5.Size = New Size(10, 10)
            secondAnchor5.BringToFront()
            secondAnchor5.Cursor = Cursors.Hand
            secondAnchor5.Visible = True

            thirdAnchor5 = New PictureBox
            Pic1.Controls.Add(thirdAnchor5)

            thirdAnchor5.Location = New Point(X1 + LEN2, Y1 - LEN3)
            thirdAnchor5.BackColor = Color.Transparent
            thirdAnchor5.Image = PicAnchor.Image
            thirdAnchor5.Size = New Size(10, 10)
            thirdAnchor5.BringToFront()
            thirdAnchor5.Cursor = Cursors.Hand
            thirdAnchor5.Visible = True

            fourthAnchor5 = New PictureBox
            Pic1.Controls.Add(fourthAnchor5)

            fourthAnchor5.Location = New Point(X1 + LEN4, Y1)
            fourthAnchor5.BackColor = Color.Transparent
            fourthAnchor5.Image = PicAnchor.Image
            fourthAnchor5.Size = New Size(10, 10)
            fourthAnchor5.BringToFront()
            fourthAnchor5.Cursor = Cursors.Hand
            fourthAnchor5.Visible = True
            Pic1.Invalidate()
            AddHandler firstAnchor5.MouseMove, AddressOf Anchor_MouseMove
            AddHandler secondAnchor5.MouseMove, AddressOf Anchor_MouseMove
            AddHandler thirdAnchor5.MouseMove, AddressOf Anchor_MouseMove
            AddHandler fourthAnchor5.MouseMove, AddressOf Anchor_MouseMove
            Btn_fixPlot.Visible = True
        End If

        ' Same layout as plot 2, using the plot 6 text boxes and marker fields.
        If cmnd = "Plot6_4" Then
            Pic1.Controls.Remove(firstAnchor6)
            Pic1.Controls.Remove(secondAnchor6)
            Pic1.Controls.Remove(thirdAnchor6)
            Pic1.Controls.Remove(fourthAnchor6)
            If firstAnchor6 IsNot Nothing Then firstAnchor6.Dispose()
            If secondAnchor6 IsNot Nothing Then secondAnchor6.Dispose()
            If thirdAnchor6 IsNot Nothing Then thirdAnchor6.Dispose()
            If fourthAnchor6 IsNot Nothing Then fourthAnchor6.Dispose()

            Dim LEN1 As Single = Val(TBEastLen6.Text) * CInt(edpiY * 0.0394) * 10 / Val(TxtScale.Text)
            Dim LEN2 As Single = Val(TBNorthLen6.Text) * CInt(edpiX * 0.0394) * 10 / Val(TxtScale.Text)
            Dim LEN3 As Single = Val(TBWestLen6.Text) * CInt(edpiY * 0.0394) * 10 / Val(TxtScale.Text)
            Dim LEN4 As Single = Val(TBSouthLen6.Text) * CInt(edpiX * 0.0394) * 10 / Val(TxtScale.Text)
            firstAnchor6 = New PictureBox

            Pic1.Controls.Add(firstAnchor6)

            firstAnchor6.Location = New Point(X1, Y1)

            firstAnchor6.BackColor = Color.Transparent

            firstAnchor6.Image = PicAnchor.Image

            firstAnchor6.Size = New Size(10, 10)

            firstAnchor6.BringToFront()

            firstAnchor6.Cursor = Cursors.Hand

            firstAnchor6.Visible = True
            secondAnchor6 = New PictureBox
            Pic1.Controls.Add(secondAnchor6)

            secondAnchor6.Location = New Point(X1, Y1 - LEN3)
            secondAnchor6.BackColor = Color.Transparent
            secondAnchor6.Image = PicAnchor.Image
            secondAnchor6.Size = New Size(10, 10)
            secondAnchor6.BringToFront()
            secondAnchor6.Cursor = Cursors.Hand
            secondAnchor6.Visible = True

            thirdAnchor6 = New PictureBox
            Pic1.Controls.Add(thirdAnchor6)

            thirdAnchor6.Location = New Point(X1 + LEN2, Y1 - LEN3)
            thirdAnchor6.BackColor = Color.Transparent
            thirdAnchor6.Image = PicAnchor.Image
            thirdAnchor6.Size = New Size(10, 10)
            thirdAnchor6.BringToFront()
            thirdAnchor6.Cursor = Cursors.Hand
            thirdAnchor6.Visible = True

            fourthAnchor6 = New PictureBox
            Pic1.Controls.Add(fourthAnchor6)

            fourthAnchor6.Location = New Point(X1 + LEN4, Y1)
            fourthAnchor6.BackColor = Color.Transparent
            fourthAnchor6.Image = PicAnchor.Image
            fourthAnchor6.Size = New Size(10, 10)
            fourthAnchor6.BringToFront()
            fourthAnchor6.Cursor = Cursors.Hand
            fourthAnchor6.Visible = True
            Pic1.Invalidate()
            AddHandler firstAnchor6.MouseMove, AddressOf Anchor_MouseMove
            AddHandler secondAnchor6.MouseMove, AddressOf Anchor_MouseMove
            AddHandler thirdAnchor6.MouseMove, AddressOf Anchor_MouseMove
            AddHandler fourthAnchor6.MouseMove, AddressOf Anchor_MouseMove
            Btn_fixPlot.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Drag handler shared by the plot 2 to 6 markers. It reacts only while the left button is
    ''' held, and it moves whichever PictureBox raised the event.
    ''' </summary>
    Private Sub Anchor_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' If sender is not a PictureBox, the cast raises and, under Resume Next, the moves that
        ' use PicControl raise too and are skipped.
        On Error Resume Next
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim PicControl As PictureBox = CType(sender, PictureBox)
            With PicControl
                ' e.X and e.Y are relative to the marker itself, so shifting by the pointer's
                ' offset from the marker's centre puts the centre under the pointer. With Width 10
                ' and e.X 8, Left grows by 3.
                .Left += (e.X - PicControl.Width / 2)
                .Top += (e.Y - PicControl.Height / 2)
            End With
            ' Repaints Pic1 on every move step while dragging, not only when the drag ends.
            Me.Pic1.Invalidate()
        End If
    End Sub
    ''' <summary>
    ''' Drag handler attached to Plot 1's first marker. It moves the marker the same way as
    ''' Anchor_MouseMove.
    ''' </summary>
    Private Sub firstAnchor1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        On Error Resume Next
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim PicControl As PictureBox = CType(sender, PictureBox)
            With PicControl
                .Left += (e.X - PicControl.Width / 2)
                .Top += (e.Y - PicControl.Height / 2)
            End With
            Me.Pic1.Invalidate()
        End If
    End Sub
    ''' <summary>
    ''' Same centring drag logic as Anchor_MouseMove. No AddHandler in AnchorPosPlot attaches it.
    ''' </summary>
    Private Sub firstAnchor2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        On Error Resume Next
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim PicControl As PictureBox = CType(sender, PictureBox)
            With PicControl
                .Left += (e.X - PicControl.Width / 2)
                .Top += (e.Y - PicControl.Height / 2)
            End With
            Me.Pic1.Invalidate()
        End If
    End Sub
    ''' <summary>
    ''' Same centring drag logic as Anchor_MouseMove. No AddHandler in AnchorPosPlot attaches it.
    ''' </summary>
    Private Sub firstAnchor3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        On Error Resume Next
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim PicControl As PictureBox = CType(sender, PictureBox)
            With PicControl
                .Left += (e.X - PicControl.Width / 2)
                .Top += (e.Y - PicControl.Height / 2)
            End With
            Me.Pic1.Invalidate()
        End If
    End Sub

End Class
