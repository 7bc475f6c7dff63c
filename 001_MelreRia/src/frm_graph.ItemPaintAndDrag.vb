' Draws and reshapes the line, arrow and text items that sit as picture boxes on the canvas Pic1.
' Each item's Name picks the shape, and its Tag is an index into Duplicatecntrl, whose Name is
' either the text to draw or the flag "Oppo" that flips a diagonal's direction.
' Pic_Control_MouseDown sets drawinggraph to True and creates a pair of anchor handles for the
' clicked item: left and right for horizontal kinds, top and bottom for vertical ones.
' leftAnchor_MouseMove moves a handle, rebuilds the selected item's bounds from the two handles
' and invalidates it. Pic_Control_Paint then draws the diagonal the way the handles lie, and it
' snaps the handles back to the item's corners only while drawinggraph is False.
Imports System.Math

Partial Public Class frm_graph
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Paints the picture box that raised the event. Its Name picks which block runs, and the
    ''' blocks are independent If statements, so a name that matches none draws nothing apart from
    ''' updating the size panel.
    ''' </summary>
    Private Sub Pic_Control_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs)
        ' A failing statement is skipped and execution goes on with the next one. A bad index or a
        ' missing anchor therefore never stops the handler, and the pens and font are still
        ' disposed at the end.
        On Error Resume Next
        Dim myPictureBox As PictureBox
        myPictureBox = CType(sender, PictureBox)
        ' Pen1 (blue, 2) draws submains and Pen2 (red, 3) draws mains. Pen3 (dashed black) draws
        ' laterals and plain lines, and Pen4 (solid black) draws arrowheads.
        Dim MyPen1 As Pen = New System.Drawing.Pen(Color.Blue, 2)
        Dim MyPen2 As Pen = New System.Drawing.Pen(Color.Red, 3)
        Dim MyPen3 As Pen = New System.Drawing.Pen(Color.Black, 2)
        MyPen3.DashStyle = Drawing2D.DashStyle.Dash
        Dim MyPen4 As Pen = New System.Drawing.Pen(Color.Black, 2)
        Dim MyFont As Font = New System.Drawing.Font("Arial Unicode MS", 10, FontStyle.Bold)
        ' Tag holds the item's index into Duplicatecntrl. If the conversion fails, the assignment
        ' is skipped and the index stays 0.
        Dim myPictureBoxIndex As Integer = CType(myPictureBox.Tag, Integer)
        ' The height/width/length panel GBHW is shown only for the four main and submain kinds and
        ' is hidden for every other item.
        If myPictureBox.Name = "Pic_SubmainH" Or myPictureBox.Name = "Pic_MainH" Or myPictureBox.Name = "Pic_SubmainV" Or myPictureBox.Name = "Pic_MainV" Then
            ' DPI times 0.0394 is pixels per millimetre, rounded by CInt. At 96 DPI, 96*0.0394 =
            ' 3.78 rounds to 4, so a 40 px tall box gives dy = 10.
            Dim dy As Single = myPictureBox.Height / CInt(e.Graphics.DpiY * 0.0394)
            Dim dx As Single = myPictureBox.Width / CInt(e.Graphics.DpiX * 0.0394)
            ' The length is the box's diagonal in millimetres. For a 200x40 box at 96 DPI, dx = 50
            ' and dy = 10, so dis = sqrt(2600) ≈ 50.99.
            Dim dis As Single = Math.Sqrt((dy * dy) + (dx * dx))
            ' Scales by TxtScale divided by 10. A scale of "10" leaves 50.99, and non-numeric text
            ' makes Val return 0, which shows 0.
            lblLen.Text = Math.Round(dis * Val(TxtScale.Text) / 10, 2)
            lblHeight.Text = Math.Round(myPictureBox.Height)
            lblWidth.Text = Math.Round(myPictureBox.Width)
            GBHW.Visible = True
        Else
            GBHW.Visible = False
        End If

        ' Until anchors exist, the "Oppo" flag alone chooses the direction: "Oppo" runs
        ' bottom-left to top-right, and anything else runs top-left to bottom-right. The 4 px
        ' inset keeps the 2 px pen inside the box.
        If myPictureBox.Name = "Pic_SubmainH" Then
            If rightAnchor Is Nothing Or leftAnchor Is Nothing Then
                If Duplicatecntrl(myPictureBoxIndex).Name = "Oppo" Then
                    e.Graphics.DrawLine(MyPen1, 0, myPictureBox.Height - 4, myPictureBox.Width, 4)
                Else
                    e.Graphics.DrawLine(MyPen1, 0, 4, myPictureBox.Width, myPictureBox.Height - 4)
                End If
            Else
                ' When no drag is in progress, the handles are snapped to the item's corners so
                ' that they follow a move or resize made some other way. During a drag,
                ' drawinggraph is True and the handles stay where the mouse put them.
                If Not drawinggraph Then
                    If Duplicatecntrl(myPictureBoxIndex).Name = "Oppo" Then
                        leftAnchor.Location = New Point(myPictureBox.Left, myPictureBox.Top + myPictureBox.Height - PicAnchor.Height)
                        rightAnchor.Location = New Point(myPictureBox.Left + myPictureBox.Width, myPictureBox.Top)
                    Else
                        leftAnchor.Location = New Point(myPictureBox.Left, myPictureBox.Top)
                        rightAnchor.Location = New Point(myPictureBox.Left + myPictureBox.Width, myPictureBox.Top + myPictureBox.Height - PicAnchor.Height)
                    End If
                End If
                ' With anchors present, the handles decide the direction rather than the flag. A
                ' right handle level with or below the left handle gives a descending line.
                If rightAnchor.Top >= leftAnchor.Top Then
                    e.Graphics.DrawLine(MyPen1, 0, 4, myPictureBox.Width, myPictureBox.Height - 4)
                Else
                    e.Graphics.DrawLine(MyPen1, 0, myPictureBox.Height - 4, myPictureBox.Width, 4)
                End If
            End If
        End If
        ' Works the same as the submain block but with the red pen and a 5 px inset to fit its 3
        ' px width.
        If myPictureBox.Name = "Pic_MainH" Then
            If rightAnchor Is Nothing Or leftAnchor Is Nothing Then
                If Duplicatecntrl(myPictureBoxIndex).Name = "Oppo" Then
                    e.Graphics.DrawLine(MyPen2, 0, myPictureBox.Height - 5, myPictureBox.Width, 5)
                Else
                    e.Graphics.DrawLine(MyPen2, 0, 5, myPictureBox.Width, myPictureBox.Height - 5)
                End If
            Else
                If Not drawinggraph Then
                    If Duplicatecntrl(myPictureBoxIndex).Name = "Oppo" Then
                        leftAnchor.Location = New Point(myPictureBox.Left, myPictureBox.Top + myPictureBox.Height - PicAnchor.Height)
                        rightAnchor.Location = New Point(myPictureBox.Left + myPictureBox.Width, myPictureBox.Top)
                    Else
                        leftAnchor.Location = New Point(myPictureBox.Left, myPictureBox.Top)
                        rightAnchor.Location = New Point(myPictureBox.Left + myPictureBox.Width, myPictureBox.Top + myPictureBox.Height - PicAnchor.Height)
                    End If
                End If
                If rightAnchor.Top >= leftAnchor.Top Then
                    e.Graphics.DrawLine(MyPen2, 0, 5, myPictureBox.Width, myPictureBox.Height - 5)
                Else
                    e.Graphics.DrawLine(MyPen2, 0, myPictureBox.Height - 5, myPictureBox.Width, 5)
                End If
            End If
        End If
        '*********************************************vertical
        If myPictureBox.Name = "Pic_SubmainV" Then
            ' Vertical kinds use the top and bottom handles. "Oppo" runs from top-right to
            ' bottom-left, and the handles sit just above and just below the box.
            If bottomAnchor Is Nothing Or topAnchor Is Nothing Then
                If Duplicatecntrl(myPictureBoxIndex).Name = "Oppo" Then
                    e.Graphics.DrawLine(MyPen1, myPictureBox.Width - 4, 0, 4, myPictureBox.Height)
                Else
                    e.Graphics.DrawLine(MyPen1, 4, 0, myPictureBox.Width - 4, myPictureBox.Height)
                End If
            Else
                If Not drawinggraph Then
                    If Duplicatecntrl(myPictureBoxIndex).Name = "Oppo" Then
                        topAnchor.Location = New Point(myPictureBox.Left + myPictureBox.Width - PicAnchor.Width, myPictureBox.Top - PicAnchor.Height)
                        bottomAnchor.Location = New Point(myPictureBox.Left, myPictureBox.Top + myPictureBox.Height)
                    Else
                        topAnchor.Location = New Point(myPictureBox.Left, myPictureBox.Top - PicAnchor.Height)
                        bottomAnchor.Location = New Point(myPictureBox.Left + myPictureBox.Width - PicAnchor.Width, myPictureBox.Top + myPictureBox.Height)
                    End If
                End If
                ' Here the horizontal order of the handles decides the direction. A bottom handle
                ' at or right of the top handle leans the line to the right.
                If bottomAnchor.Left >= topAnchor.Left Then
                    e.Graphics.DrawLine(MyPen1, 4, 0, myPictureBox.Width - 4, myPictureBox.Height)
                Else
                    e.Graphics.DrawLine(MyPen1, myPictureBox.Width - 4, 0, 4, myPictureBox.Height)
                End If
            End If
        End If
        If myPictureBox.Name = "Pic_MainV" Then
            If bottomAnchor Is Nothing Or topAnchor Is Nothing Then
                If Duplicatecntrl(myPictureBoxIndex).Name = "Oppo" Then
                    e.Graphics.DrawLine(MyPen2, myPictureBox.Width - 5, 0, 5, myPictureBox.Height)
                Else
                    e.Graphics.DrawLine(MyPen2, 5, 0, myPictureBox.Width - 5, myPictureBox.Height)
                End If
            Else
                If Not drawinggraph Then
                    If Duplicatecntrl(myPictureBoxIndex).Name = "Oppo" Then
                        topAnchor.Location = New Point(myPictureBox.Left + myPictureBox.Width - PicAnchor.Width, myPictureBox.Top - PicAnchor.Height)
                        bottomAnchor.Location = New Point(myPictureBox.Left, myPictureBox.Top + myPictureBox.Height)
                    Else
                        topAnchor.Location = New Point(myPictureBox.Left, myPictureBox.Top - PicAnchor.Height)
                        bottomAnchor.Location = New Point(myPictureBox.Left + myPictureBox.Width - PicAnchor.Width, myPictureBox.Top + myPictureBox.Height)
                    End If
                End If
                If bottomAnchor.Left >= topAnchor.Left Then
                    e.Graphics.DrawLine(MyPen2, 5, 0, myPictureBox.Width - 5, myPictureBox.Height)
                Else
                    e.Graphics.DrawLine(MyPen2, myPictureBox.Width - 5, 0, 5, myPictureBox.Height)
                End If
            End If
        End If

        ' A dashed lateral with an arrowhead at its left end. The two short strokes from (0,5) out
        ' to x = 5, five pixels up and down, form the V.
        If myPictureBox.Name = "Lateral_Left" Then
            If rightAnchor Is Nothing Or leftAnchor Is Nothing Then
                If Duplicatecntrl(myPictureBoxIndex).Name = "Oppo" Then
                    ' Reversed direction: the line rises to the right, so the arrow tip sits at
                    ' the lower-left end (0, Height-5).
                    e.Graphics.DrawLine(MyPen3, myPictureBox.Width, 5, 0, myPictureBox.Height - 5)
                    e.Graphics.DrawLine(MyPen3, 0, myPictureBox.Height - 5, 5, myPictureBox.Height - 10)
                    e.Graphics.DrawLine(MyPen3, 0, myPictureBox.Height - 5, 5, myPictureBox.Height)
                Else
                    e.Graphics.DrawLine(MyPen3, 0, 5, myPictureBox.Width, myPictureBox.Height - 5)
                    e.Graphics.DrawLine(MyPen3, 0, 5, 5, 0)
                    e.Graphics.DrawLine(MyPen3, 0, 5, 5, 10)
                End If
            Else
                ' Snaps the anchors to the corners exactly as the main and submain blocks do.
                If Not drawinggraph Then
                    If Duplicatecntrl(myPictureBoxIndex).Name = "Oppo" Then
                        leftAnchor.Location = New Point(myPictureBox.Left, myPictureBox.Top + myPictureBox.Height - PicAnchor.Height)
                        rightAnchor.Location = New Point(myPictureBox.Left + myPictureBox.Width, myPictureBox.Top)
                    Else
                        leftAnchor.Location = New Point(myPictureBox.Left, myPictureBox.Top)
                        rightAnchor.Location = New Point(myPictureBox.Left + myPictureBox.Width, myPictureBox.Top + myPictureBox.Height - PicAnchor.Height)
                    End If
                End If
                If rightAnchor.Top >= leftAnchor.Top Then
                    e.Graphics.DrawLine(MyPen3, 0, 5, myPictureBox.Width, myPictureBox.Height - 5)
                    e.Graphics.DrawLine(MyPen3, 0, 5, 5, 0)
                    e.Graphics.DrawLine(MyPen3, 0, 5, 5, 10)
                Else
                    e.Graphics.DrawLine(MyPen3, 0, myPictureBox.Height - 5, myPictureBox.Width, 5)
                    e.Graphics.DrawLine(MyPen3, 0, myPictureBox.Height - 5, 5, myPictureBox.Height)
                    e.Graphics.DrawLine(MyPen3, 0, myPictureBox.Height - 5, 5, myPictureBox.Height - 10)
                End If
            End If
        End If
        '************************Line  ****************
        If myPictureBox.Name = "Line_H" Then
            ' A plain dashed line has no "Oppo" case and never repositions the handles. Without
            ' anchors it is always drawn descending.
            If rightAnchor Is Nothing Or leftAnchor Is Nothing Then
                e.Graphics.DrawLine(MyPen3, 0, 5, myPictureBox.Width, myPictureBox.Height - 5)
            Else

                If rightAnchor.Top >= leftAnchor.Top Then
                    e.Graphics.DrawLine(MyPen3, 0, 5, myPictureBox.Width, myPictureBox.Height - 5)
                Else
                    e.Graphics.DrawLine(MyPen3, 0, myPictureBox.Height - 5, myPictureBox.Width, 5)
                End If
            End If
        End If
        ' Same shape as the left lateral, but the arrowhead is at the right end and drawn with the
        ' solid pen. This block does not snap the handles.
        If myPictureBox.Name = "Lateral_Right" Then
            If rightAnchor Is Nothing Or leftAnchor Is Nothing Then
                If Duplicatecntrl(myPictureBoxIndex).Name = "Oppo" Then
                    e.Graphics.DrawLine(MyPen3, myPictureBox.Width, 5, 5, myPictureBox.Height - 5)
                    e.Graphics.DrawLine(MyPen4, myPictureBox.Width, 5, myPictureBox.Width - 5, 0)
                    e.Graphics.DrawLine(MyPen4, myPictureBox.Width, 5, myPictureBox.Width - 5, 10)
                Else
                    e.Graphics.DrawLine(MyPen3, 0, 5, myPictureBox.Width, myPictureBox.Height - 5)
                    e.Graphics.DrawLine(MyPen4, myPictureBox.Width, myPictureBox.Height - 5, myPictureBox.Width - 5, myPictureBox.Height)
                    e.Graphics.DrawLine(MyPen4, myPictureBox.Width, myPictureBox.Height - 5, myPictureBox.Width - 5, myPictureBox.Height - 10)
                End If
            Else
                ' The arrow tip follows the right end of the line: it is at the bottom when the
                ' right handle is level or lower, and at the top otherwise.
                If rightAnchor.Top >= leftAnchor.Top Then
                    e.Graphics.DrawLine(MyPen3, 0, 5, myPictureBox.Width, myPictureBox.Height - 5)
                    e.Graphics.DrawLine(MyPen4, myPictureBox.Width, myPictureBox.Height - 5, myPictureBox.Width - 5, myPictureBox.Height)
                    e.Graphics.DrawLine(MyPen4, myPictureBox.Width, myPictureBox.Height - 5, myPictureBox.Width - 5, myPictureBox.Height - 10)
                Else
                    e.Graphics.DrawLine(MyPen3, 0, myPictureBox.Height - 5, myPictureBox.Width, 5)
                    e.Graphics.DrawLine(MyPen4, myPictureBox.Width, 5, myPictureBox.Width - 5, 0)
                    e.Graphics.DrawLine(MyPen4, myPictureBox.Width, 5, myPictureBox.Width - 5, 10)
                End If
            End If
        End If
        '************************************Vertical
        If myPictureBox.Name = "Lateral_Up" Then
            ' A vertical lateral with its arrowhead at the top end of the diagonal.
            If bottomAnchor Is Nothing Or topAnchor Is Nothing Then
                If Duplicatecntrl(myPictureBoxIndex).Name = "Oppo" Then
                    e.Graphics.DrawLine(MyPen3, myPictureBox.Width - 5, 0, 5, myPictureBox.Height)
                    e.Graphics.DrawLine(MyPen4, myPictureBox.Width - 5, 0, myPictureBox.Width - 10, 5)
                    e.Graphics.DrawLine(MyPen4, myPictureBox.Width - 5, 0, myPictureBox.Width, 5)
                Else
                    e.Graphics.DrawLine(MyPen3, 5, 0, myPictureBox.Width - 5, myPictureBox.Height)
                    e.Graphics.DrawLine(MyPen4, 5, 0, 0, 5)
                    e.Graphics.DrawLine(MyPen4, 5, 0, 10, 5)
                End If
            Else
                ' Snaps the top and bottom handles to the item as in the vertical main block.
                If Not drawinggraph Then
                    If Duplicatecntrl(myPictureBoxIndex).Name = "Oppo" Then
                        topAnchor.Location = New Point(myPictureBox.Left + myPictureBox.Width - PicAnchor.Width, myPictureBox.Top - PicAnchor.Height)
                        bottomAnchor.Location = New Point(myPictureBox.Left, myPictureBox.Top + myPictureBox.Height)
                    Else
                        topAnchor.Location = New Point(myPictureBox.Left, myPictureBox.Top - PicAnchor.Height)
                        bottomAnchor.Location = New Point(myPictureBox.Left + myPictureBox.Width - PicAnchor.Width, myPictureBox.Top + myPictureBox.Height)
                    End If
                End If
                ' The tip stays at the upper end of the line, which is top-left when the line
                ' leans right and top-right otherwise.
                If bottomAnchor.Left >= topAnchor.Left Then
                    e.Graphics.DrawLine(MyPen3, 5, 0, myPictureBox.Width - 5, myPictureBox.Height)
                    e.Graphics.DrawLine(MyPen4, 5, 0, 0, 5)
                    e.Graphics.DrawLine(MyPen4, 5, 0, 10, 5)
                Else
                    e.Graphics.DrawLine(MyPen3, myPictureBox.Width - 5, 0, 5, myPictureBox.Height)
                    e.Graphics.DrawLine(MyPen4, myPictureBox.Width - 5, 0, myPictureBox.Width - 0, 5)
                    e.Graphics.DrawLine(MyPen4, myPictureBox.Width - 5, 0, myPictureBox.Width - 10, 5)
                End If
            End If
        End If
        ' A plain vertical dashed line that never moves the handles.
        If myPictureBox.Name = "Line_V" Then
            If bottomAnchor Is Nothing Or topAnchor Is Nothing Then
                e.Graphics.DrawLine(MyPen3, 5, 0, myPictureBox.Width - 5, myPictureBox.Height)
            Else
                ' Normal order picks a diagonal by comparing the handles' Left values. If the
                ' bottom handle is above the top handle, a straight vertical stroke at x = 5 is
                ' drawn instead.
                If bottomAnchor.Top >= topAnchor.Top Then
                    If bottomAnchor.Left > topAnchor.Left Then
                        e.Graphics.DrawLine(MyPen3, 5, 0, myPictureBox.Width - 5, myPictureBox.Height)
                    Else
                        e.Graphics.DrawLine(MyPen3, myPictureBox.Width - 5, 0, 5, myPictureBox.Height)
                    End If
                Else
                    e.Graphics.DrawLine(MyPen3, 5, myPictureBox.Height, 5, 0)
                End If
            End If

        End If


        If myPictureBox.Name = "Lateral_Down" Then
            ' Like the up lateral, but the arrowhead sits at the bottom end of the diagonal.
            If bottomAnchor Is Nothing Or topAnchor Is Nothing Then
                If Duplicatecntrl(myPictureBoxIndex).Name = "Oppo" Then
                    e.Graphics.DrawLine(MyPen3, myPictureBox.Width - 5, 0, 5, myPictureBox.Height)
                    e.Graphics.DrawLine(MyPen4, 5, myPictureBox.Height, 0, myPictureBox.Height - 5)
                    e.Graphics.DrawLine(MyPen4, 5, myPictureBox.Height, 10, myPictureBox.Height - 5)
                Else
                    e.Graphics.DrawLine(MyPen3, 5, 0, myPictureBox.Width - 5, myPictureBox.Height)
                    e.Graphics.DrawLine(MyPen4, myPictureBox.Width - 5, myPictureBox.Height, myPictureBox.Width - 0, myPictureBox.Height - 5)
                    e.Graphics.DrawLine(MyPen4, myPictureBox.Width - 5, myPictureBox.Height, myPictureBox.Width - 10, myPictureBox.Height - 5)
                End If
            Else
                If Not drawinggraph Then
                    If Duplicatecntrl(myPictureBoxIndex).Name = "Oppo" Then
                        topAnchor.Location = New Point(myPictureBox.Left + myPictureBox.Width - PicAnchor.Width, myPictureBox.Top - PicAnchor.Height)
                        bottomAnchor.Location = New Point(myPictureBox.Left, myPictureBox.Top + myPictureBox.Height)
                    Else
                        topAnchor.Location = New Point(myPictureBox.Left, myPictureBox.Top - PicAnchor.Height)
                        bottomAnchor.Location = New Point(myPictureBox.Left + myPictureBox.Width - PicAnchor.Width, myPictureBox.Top + myPictureBox.Height)
                    End If
                End If
                ' The tip follows the lower end: bottom-right when the bottom handle is at or
                ' right of the top handle, bottom-left otherwise.
                If bottomAnchor.Left >= topAnchor.Left Then
                    e.Graphics.DrawLine(MyPen3, 5, 0, myPictureBox.Width - 5, myPictureBox.Height)
                    e.Graphics.DrawLine(MyPen4, myPictureBox.Width - 5, myPictureBox.Height, myPictureBox.Width - 0, myPictureBox.Height - 5)
                    e.Graphics.DrawLine(MyPen4, myPictureBox.Width - 5, myPictureBox.Height, myPictureBox.Width - 10, myPictureBox.Height - 5)
                Else
                    e.Graphics.DrawLine(MyPen3, myPictureBox.Width - 5, 0, 5, myPictureBox.Height)
                    e.Graphics.DrawLine(MyPen4, 5, myPictureBox.Height, 0, myPictureBox.Height - 5)
                    e.Graphics.DrawLine(MyPen4, 5, myPictureBox.Height, 10, myPictureBox.Height - 5)
                End If
            End If
        End If
        ' For text items, Duplicatecntrl(i).Name holds the text itself and is drawn at (1,1). The
        ' three text kinds are handled identically.
        If myPictureBox.Name = "MyText" Then
            Dim bg As String = Duplicatecntrl(myPictureBoxIndex).Name
            e.Graphics.DrawString(bg, MyFont, Brushes.Black, 1, 1)
        End If
        If myPictureBox.Name = "akshansh" Then
            Dim bg As String = Duplicatecntrl(myPictureBoxIndex).Name
            e.Graphics.DrawString(bg, MyFont, Brushes.Black, 1, 1)
        End If
        If myPictureBox.Name = "rekhansh" Then
            Dim bg As String = Duplicatecntrl(myPictureBoxIndex).Name
            e.Graphics.DrawString(bg, MyFont, Brushes.Black, 1, 1)
        End If
        ' The pens and font are created on every paint, so they are released here to avoid leaking
        ' GDI handles.
        MyPen1.Dispose()
        MyPen2.Dispose()
        MyPen3.Dispose()
        MyPen4.Dispose()
        MyFont.Dispose()
    End Sub


    ''' <summary>
    ''' Drags an anchor handle with the left button and reshapes the selected item between the left
    ''' and right handles. It reads only leftAnchor and rightAnchor, so it fits the horizontal
    ''' kinds.
    ''' </summary>
    Private Sub leftAnchor_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        On Error Resume Next
        ' Raised before the button check so that Paint does not snap the handles back over the
        ' dragged position.
        drawinggraph = True
        If e.Button = MouseButtons.Left Then
            Dim myPictureBox As PictureBox = CType(sender, PictureBox)
            With myPictureBox
                ' e.X and e.Y are relative to the handle, so this centres the handle under the
                ' cursor. For a 10 px handle with the mouse at X = 8, Left grows by 3.
                .Left += (e.X - myPictureBox.Width / 2)
                .Top += (e.Y - myPictureBox.Height / 2)
            End With
            ' The new bounds span the gap between the handles. With the left handle at (100,50),
            ' the right at (300,120) and a 10x10 anchor, the result is x = 110, width = 190, y =
            ' 50, height = 80.
            Dim nx = leftAnchor.Left + leftAnchor.Width
            Dim nw = Abs(rightAnchor.Left - leftAnchor.Left) - PicAnchor.Width
            Dim ny = leftAnchor.Top
            Dim nh = Abs(rightAnchor.Top - leftAnchor.Top) + PicAnchor.Height
            ' A right handle strictly lower clears the flag, and the box's top comes from the left
            ' handle. Equal or higher sets "Oppo", and the top comes from the right handle.
            If rightAnchor.Top > leftAnchor.Top Then
                ' lblSelected.Text must hold the selected item's index. If it does not parse, each
                ' statement that uses it fails and is skipped.
                Duplicatecntrl(CType(lblSelected.Text, Integer)).Name = ""
                Pic_Control(CType(lblSelected.Text, Integer)).Location = New Point(nx, ny)
                Pic_Control(CType(lblSelected.Text, Integer)).Size = New Size(nw, nh)
            Else
                Duplicatecntrl(CType(lblSelected.Text, Integer)).Name = "Oppo"
                Pic_Control(CType(lblSelected.Text, Integer)).Location = New Point(nx, rightAnchor.Top)
                Pic_Control(CType(lblSelected.Text, Integer)).Size = New Size(nw, nh)
            End If
            ' Forces a repaint so that Pic_Control_Paint redraws the diagonal for the new size.
            Pic_Control(CType(lblSelected.Text, Integer)).Invalidate()
        End If
    End Sub

    ''' <summary>
    ''' Selects an item: it creates new anchor handles for it and records the press point. This
    ''' handler has no On Error, so a bad Tag or index raises normally.
    ''' </summary>
    Private Sub Pic_Control_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Set before the handles are created, so that the next paint leaves them where this method
        ' places them.
        drawinggraph = True
        RefreshControls()
        Dim myPictureBox As PictureBox = CType(sender, PictureBox)
        Dim myPictureBoxClicked As PictureBox = CType(sender, PictureBox)

        myPictureBoxClicked.Focus()
        Dim myPictureBoxIndex As Integer = CType(myPictureBox.Tag, Integer)

        If myPictureBox.Name = "Pic_SubmainH" Or myPictureBox.Name = "Pic_MainH" Or myPictureBox.Name = "Lateral_Left" Or myPictureBox.Name = "Lateral_Right" Or myPictureBox.Name = "Line_H" Then
            ' A new pair of handle boxes is made on every press. The fields then point to the new
            ' pair, and the earlier boxes are not removed from Pic1 here.
            leftAnchor = New PictureBox
            leftAnchor.BackColor = Color.Transparent
            Pic1.Controls.Add(leftAnchor)
            leftAnchor.Image = PicAnchor.Image
            ' Each handle copies PicAnchor's image and size, and PicAnchor's width and height
            ' serve as the offset unit everywhere handles are placed.
            leftAnchor.Size = New Size(PicAnchor.Width, PicAnchor.Height)
            leftAnchor.Cursor = Cursors.Hand
            leftAnchor.BringToFront()
            rightAnchor = New PictureBox
            rightAnchor.BackColor = Color.Transparent
            Pic1.Controls.Add(rightAnchor)
            rightAnchor.Image = PicAnchor.Image
            rightAnchor.Size = New Size(PicAnchor.Width, PicAnchor.Height)
            rightAnchor.Cursor = Cursors.Hand
            rightAnchor.BringToFront()
            ' The left handle sits just outside the item's left edge, matching the nx = Left +
            ' Width rule in the drag handler. "Oppo" puts it at the bottom with the right handle
            ' at the top, and otherwise the reverse.
            If Duplicatecntrl(myPictureBoxIndex).Name = "Oppo" Then
                leftAnchor.Location = New Point(myPictureBox.Left - PicAnchor.Width, myPictureBox.Top + myPictureBox.Height - PicAnchor.Height)
                rightAnchor.Location = New Point(myPictureBox.Left + myPictureBox.Width, myPictureBox.Top)
            Else
                leftAnchor.Location = New Point(myPictureBox.Left - PicAnchor.Width, myPictureBox.Top)
                rightAnchor.Location = New Point(myPictureBox.Left + myPictureBox.Width, myPictureBox.Top + myPictureBox.Height - PicAnchor.Height)
            End If
        End If
        '****************************************************vertical
        If myPictureBox.Name = "Pic_SubmainV" Or myPictureBox.Name = "Pic_MainV" Or myPictureBox.Name = "Lateral_Up" Or myPictureBox.Name = "Lateral_Down" Or myPictureBox.Name = "Line_V" Then
            ' Vertical kinds get a top/bottom pair built the same way.
            topAnchor = New PictureBox
            topAnchor.BackColor = Color.Transparent
            Pic1.Controls.Add(topAnchor)
            topAnchor.Image = PicAnchor.Image
            topAnchor.Size = New Size(PicAnchor.Width, PicAnchor.Height)
            topAnchor.Cursor = Cursors.Hand
            topAnchor.BringToFront()
            bottomAnchor = New PictureBox
            bottomAnchor.BackColor = Color.Transparent
            Pic1.Controls.Add(bottomAnchor)
            bottomAnchor.Image = PicAnchor.Image
            bottomAnchor.Size = New Size(PicAnchor.Width, PicAnchor.Height)
            bottomAnchor.Cursor = Cursors.Hand
            bottomAnchor.BringToFront()
            ' "Oppo" puts the top handle above the top-right corner and the bottom handle below
            ' the bottom-left corner. Otherwise it mirrors them.
            If Duplicatecntrl(myPictureBoxIndex).Name = "Oppo" Then
                topAnchor.Location = New Point(myPictureBox.Left + myPictureBox.Width - PicAnchor.Width, myPictureBox.Top - PicAnchor.Height)
                bottomAnchor.Location = New Point(myPictureBox.Left, myPictureBox.Top + myPictureBox.Height)
            Else
                topAnchor.Location = New Point(myPictureBox.Left, myPictureBox.Top - PicAnchor.Height)
                bottomAnchor.Location = New Point(myPictureBox.Left + myPictureBox.Width - PicAnchor.Width, myPictureBox.Top + myPictureBox.Height)

            End If
        End If
        ' On a left press, Pic1.Tag keeps the click point in the clicked item's own coordinates.
        If e.Button = MouseButtons.Left Then
            Dim StartPoint As New Point(e.X, e.Y)
            Pic1.Tag = StartPoint
        End If

    End Sub

End Class
