' Adds one movable picture element to the Pic1 drawing surface, stored in the first empty slot of
' Pic_Control, with a matching Duplicatecntrl entry in the same slot. CreateMyControl finds the
' slot, works out a default position, then chooses size and SizeMode from controlname. Icon names
' copy the image size of the matching palette picture, pipe and line names get fixed stretched
' strips, and text names are measured in Arial Unicode MS. The slot number goes into
' currntcontrolinserted and both Tags, and the shared mouse and paint handlers are attached last.
' Because of On Error Resume Next, a failing step is skipped and the rest still runs.
Partial Public Class frm_graph
    Inherits System.Windows.Forms.Form

    Private Sub CreateMyControl(ByVal controlname)
        On Error Resume Next

        Dim emptycntrlslot As Integer

        ' The search stops at the first Nothing entry. If every slot is filled, the For counter
        ' ends at Pic_Control.Length, one past the last index.
        For emptycntrlslot = 0 To Pic_Control.Length - 1
            If Pic_Control(emptycntrlslot) Is Nothing Then
                Exit For
            End If
        Next
        ' Slot 1000 or higher means no room remains, so the method stops with a message before it
        ' creates anything.
        If emptycntrlslot > 999 Then
            MessageBox.Show("1000 पेक्षा जास्त control नाही बनवू शकत.")
            Exit Sub
        End If
        Dim xval As Integer
        Dim yval As Integer
        Dim xlocation As Integer = 0
        ' Slots 0 to 16 stack in one column at x=10, with y = slot*20+200, so slot 5 lands at
        ' (10,300). Higher slots shift right in steps of 50 using CInt, which rounds halves to
        ' even. Slot 20 gives xval=20-0*16=20 and xlocation=CInt(1.25)*50=50, placing it at
        ' (50,600). Slot 40 gives xval=40-CInt(1.5)*16=8 and xlocation=CInt(2.5)*50=100, placing
        ' it at (100,360).
        If emptycntrlslot > 16 Then
            xval = emptycntrlslot - CInt(emptycntrlslot / 16 - 1) * 16
            xlocation = CInt(emptycntrlslot / 16) * 50
        End If
        ' Keeps the slot of the newest element in form-level state for other code to read.
        currntcontrolinserted = emptycntrlslot
        Pic_Control(emptycntrlslot) = New PictureBox
        Duplicatecntrl(emptycntrlslot) = New PictureBox


        If Not emptycntrlslot > 16 Then
            Pic_Control(emptycntrlslot).Location = New Point(10, emptycntrlslot * 20 + 200)
        Else
            Pic_Control(emptycntrlslot).Location = New Point(xlocation, xval * 20 + 200)
        End If

        Pic_Control(emptycntrlslot).BackColor = Color.Transparent
        Pic1.Controls.Add(Pic_Control(emptycntrlslot))


        Pic_Control(emptycntrlslot).SizeMode = PictureBoxSizeMode.Normal
        Pic_Control(emptycntrlslot).Name = controlname
        ' Both Tags hold the slot index as a string, so a control reached through an event can be
        ' mapped back to its position in the arrays.
        Pic_Control(emptycntrlslot).Tag = emptycntrlslot.ToString
        Duplicatecntrl(emptycntrlslot).Tag = emptycntrlslot.ToString

        Pic_Control(emptycntrlslot).BringToFront()

        ' Icon elements keep SizeMode Normal and take the exact size of the matching palette
        ' image, so the picture is drawn at its natural size. A name that matches no branch keeps
        ' the default PictureBox size.
        If controlname = "Pic_Well" Then
            Pic_Control(emptycntrlslot).Size = PicWell.Image.Size
        ElseIf controlname = "Pic_Borewell" Then
            Pic_Control(emptycntrlslot).Size = PicBorewell.Image.Size
        ElseIf controlname = "Pic_Dam" Then
            Pic_Control(emptycntrlslot).Size = PicDam.Image.Size
        ElseIf controlname = "Pic_Bypass" Then
            Pic_Control(emptycntrlslot).Size = PicBypass.Image.Size
        ElseIf controlname = "Pic_Ventury" Then
            Pic_Control(emptycntrlslot).Size = PicVentury.Image.Size
        ElseIf controlname = "Pic_Fert" Then
            Pic_Control(emptycntrlslot).Size = PicFert.Image.Size
        ElseIf controlname = "Pic_Cock" Then
            Pic_Control(emptycntrlslot).Size = PicCock.Image.Size
        ElseIf controlname = "Pic_Flush" Then
            Pic_Control(emptycntrlslot).Size = PicFlush.Image.Size
        ElseIf controlname = "Pic_Screen" Then
            Pic_Control(emptycntrlslot).Size = PicScreen.Image.Size
        ElseIf controlname = "Pic_Sand" Then
            Pic_Control(emptycntrlslot).Size = PicSand.Image.Size
        ElseIf controlname = "Pic_Disk" Then
            Pic_Control(emptycntrlslot).Size = PicDisk.Image.Size
        ElseIf controlname = "Pic_Sprinkler" Then
            Pic_Control(emptycntrlslot).Size = PicSprinkler.Image.Size
        ElseIf controlname = "Pic_PumpC" Then
            Pic_Control(emptycntrlslot).Size = PicPumpC.Image.Size
        ElseIf controlname = "Pic_EndC" Then
            Pic_Control(emptycntrlslot).Size = PicEndC.Image.Size
        ElseIf controlname = "Pic_RainP" Then
            Pic_Control(emptycntrlslot).Size = PicRainP.Image.Size
        ElseIf controlname = "Pic_ServiceS" Then
            Pic_Control(emptycntrlslot).Size = PicServiceS.Image.Size
        ElseIf controlname = "Pic_Bend1" Then
            Pic_Control(emptycntrlslot).Size = PicBend1.Image.Size
        ElseIf controlname = "Pic_Bend2" Then
            Pic_Control(emptycntrlslot).Size = PicBend2.Image.Size
        ElseIf controlname = "Pic_Bend3" Then
            Pic_Control(emptycntrlslot).Size = PicBend3.Image.Size
        ElseIf controlname = "Pic_Bend4" Then
            Pic_Control(emptycntrlslot).Size = PicBend4.Image.Size


        ElseIf controlname = "Pic_SubmainH" Then
            Pic_Control(emptycntrlslot).SizeMode = PictureBoxSizeMode.StretchImage
            Pic_Control(emptycntrlslot).Size = New Size(150, 8)
        ElseIf controlname = "Pic_SubmainV" Then
            Pic_Control(emptycntrlslot).SizeMode = PictureBoxSizeMode.StretchImage
            Pic_Control(emptycntrlslot).Size = New Size(8, 150)

        ElseIf controlname = "Pic_MainH" Then
            Pic_Control(emptycntrlslot).SizeMode = PictureBoxSizeMode.StretchImage
            Pic_Control(emptycntrlslot).Size = New Size(150, 10)
        ElseIf controlname = "Pic_MainV" Then
            Pic_Control(emptycntrlslot).SizeMode = PictureBoxSizeMode.StretchImage
            Pic_Control(emptycntrlslot).Size = New Size(10, 150)


        ElseIf controlname = "Line_H" Then
            Pic_Control(emptycntrlslot).SizeMode = PictureBoxSizeMode.StretchImage
            Pic_Control(emptycntrlslot).Size = New Size(60, 10)
        ElseIf controlname = "Line_V" Then
            Pic_Control(emptycntrlslot).SizeMode = PictureBoxSizeMode.StretchImage
            Pic_Control(emptycntrlslot).Size = New Size(10, 60)

        ElseIf controlname = "Lateral_Up" Then
            Pic_Control(emptycntrlslot).SizeMode = PictureBoxSizeMode.StretchImage
            Pic_Control(emptycntrlslot).Size = New Size(10, 60)
        ElseIf controlname = "Lateral_Left" Then
            Pic_Control(emptycntrlslot).SizeMode = PictureBoxSizeMode.StretchImage
            Pic_Control(emptycntrlslot).Size = New Size(60, 10)
        ElseIf controlname = "Lateral_Right" Then
            Pic_Control(emptycntrlslot).SizeMode = PictureBoxSizeMode.StretchImage
            Pic_Control(emptycntrlslot).Size = New Size(60, 10)
        ElseIf controlname = "Lateral_Down" Then
            Pic_Control(emptycntrlslot).SizeMode = PictureBoxSizeMode.StretchImage
            Pic_Control(emptycntrlslot).Size = New Size(10, 60)

        ElseIf controlname = "MyText" Then

            ' Measures the current txtType text in the same font it will presumably be drawn with,
            ' using a Graphics made from the new box. The Graphics and Font are disposed once the
            ' width is known.
            Dim myfont As Font = New System.Drawing.Font("Arial Unicode MS", 10, FontStyle.Bold)

            Dim graphic As Graphics = (Pic_Control(emptycntrlslot)).CreateGraphics()
            Dim Width As SizeF = graphic.MeasureString(txtType.Text, myfont)
            graphic.Dispose()
            myfont.Dispose()
            Pic_Control(emptycntrlslot).SizeMode = PictureBoxSizeMode.StretchImage

            ' Only the measured width is used, converted from Single to Integer. The height is
            ' fixed at 20.
            Pic_Control(emptycntrlslot).Size = New Size(Width.Width, 20)

        ElseIf controlname = "akshansh" Then
            Dim myfont As Font = New System.Drawing.Font("Arial Unicode MS", 10, FontStyle.Bold)

            Dim graphic As Graphics = (Pic_Control(emptycntrlslot)).CreateGraphics()
            ' The measured string is a fixed label followed by the textbox value, so the width
            ' covers both parts.
            Dim Width As SizeF = graphic.MeasureString("अक्षांश: " + txt_akshansh.Text, myfont)
            graphic.Dispose()
            myfont.Dispose()
            Pic_Control(emptycntrlslot).SizeMode = PictureBoxSizeMode.StretchImage

            Pic_Control(emptycntrlslot).Size = New Size(Width.Width, 20)

        ElseIf controlname = "rekhansh" Then
            Dim myfont As Font = New System.Drawing.Font("Arial Unicode MS", 10, FontStyle.Bold)

            Dim graphic As Graphics = (Pic_Control(emptycntrlslot)).CreateGraphics()
            Dim Width As SizeF = graphic.MeasureString("रेखांश: " + txt_rekhansh.Text, myfont)
            graphic.Dispose()
            myfont.Dispose()
            Pic_Control(emptycntrlslot).SizeMode = PictureBoxSizeMode.StretchImage

            Pic_Control(emptycntrlslot).Size = New Size(Width.Width, 20)

        End If
        Pic_Control(emptycntrlslot).Cursor = Cursors.SizeAll

        ' RefreshControls runs before any of the four shared handlers are attached to this box.
        ' Each call to this method attaches them exactly once to its own new control.
        RefreshControls()
        AddHandler Pic_Control(emptycntrlslot).MouseDown, AddressOf Pic_Control_MouseDown
        AddHandler Pic_Control(emptycntrlslot).MouseMove, AddressOf Pic_Control_MouseMove
        AddHandler Pic_Control(emptycntrlslot).MouseUp, AddressOf Pic_Control_MouseUp
        AddHandler Pic_Control(emptycntrlslot).Paint, AddressOf Pic_Control_Paint

    End Sub

End Class
