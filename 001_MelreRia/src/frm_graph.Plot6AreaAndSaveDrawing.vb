' Computes the area of the sixth plot from its four side lengths plus polygon corrections for bent
' sides. It also saves the drawing surface Pic1 and its child controls as PNG files, resets the
' plot surface, copies or adds placed controls, and normalises side-length input for the first
' plot. calcArea6 reads the side text boxes, the corner anchors firstAnchor6–fourthAnchor6 and
' each side's bend-point anchors, then writes a whole part and a remainder to txtHector6 and
' txtAcre6. Pic_Control and Duplicatecntrl are parallel arrays: clearing and copying act on the
' same index in both. Every routine except the clear-button handler runs under On Error Resume
' Next, so a failing statement is skipped and the rest still runs.
Partial Public Class frm_graph
    Inherits Form

    ''' <summary>
    ''' Starts from Brahmagupta's formula on the four typed side lengths. Then, for each side whose
    ''' bend-point anchors exist, it adjusts the total by shoelace areas measured in screen pixels
    ''' and converted with the edpi factors and TxtScale. The side blocks pair the corners as
    ''' firstAnchor6 south-west, secondAnchor6 north-west, thirdAnchor6 north-east and fourthAnchor6
    ''' south-east. A NaN total leaves both result boxes unchanged.
    ''' </summary>
    Sub calcArea6()
        On Error Resume Next

        Dim s, l, b, h As Single
        ' Val reads the leading number and yields 0 for empty or non-numeric text, so a blank side
        ' counts as zero length.
        b = Val(TBEastLen6.Text)
        h = Val(TBWestLen6.Text)
        l = Val(TBNorthLen6.Text)
        s = Val(TBSouthLen6.Text)
        Dim v As Single
        ' Semiperimeter. Example: sides 3, 4, 5, 6 give v = 9, and the next line gives a =
        ' Sqrt(6·5·4·3) = Sqrt(360) ≈ 18.97.
        v = (b + h + l + s) / 2

        Dim a As Single
        ' If one side exceeds the sum of the other three, exactly one factor is negative.
        ' Math.Sqrt then returns NaN instead of throwing, and the NaN check at the end skips the
        ' output.
        a = Math.Sqrt((v - b) * (v - h) * (v - l) * (v - s))

        ' The west block runs only when WeAnchor21 exists; WeAnchor22–24 are then used as if
        ' present too.
        If Not WeAnchor21 Is Nothing Then
            ' And binds tighter than Or, so this holds when any one group holds: 21 and 22 left of
            ' secondAnchor6; 23 and 24 left of firstAnchor6; 21–23 left of secondAnchor6; or 22–24
            ' left of firstAnchor6. A smaller Left means outside the west edge.
            If WeAnchor21.Left < secondAnchor6.Left And WeAnchor22.Left < secondAnchor6.Left Or WeAnchor23.Left < firstAnchor6.Left And WeAnchor24.Left < firstAnchor6.Left Or WeAnchor21.Left < secondAnchor6.Left And WeAnchor22.Left < secondAnchor6.Left And WeAnchor23.Left < secondAnchor6.Left Or WeAnchor22.Left < firstAnchor6.Left And WeAnchor23.Left < firstAnchor6.Left And WeAnchor24.Left < firstAnchor6.Left Then

                Dim areaW As Double
                ' Shoelace sum over the hexagon secondAnchor6, 21, 22, 23, 24, firstAnchor6, with
                ' Left as x and Top as y, so the whole outward bulge between the two corners is
                ' added.
                areaW = secondAnchor6.Left * WeAnchor21.Top + WeAnchor21.Left * WeAnchor22.Top + WeAnchor22.Left * WeAnchor23.Top + WeAnchor23.Left * WeAnchor24.Top + WeAnchor24.Left * firstAnchor6.Top + firstAnchor6.Left * secondAnchor6.Top - secondAnchor6.Top * WeAnchor21.Left - WeAnchor21.Top * WeAnchor22.Left - WeAnchor22.Top * WeAnchor23.Left - WeAnchor23.Top * WeAnchor24.Left - WeAnchor24.Top * firstAnchor6.Left - firstAnchor6.Top * secondAnchor6.Left
                ' Abs removes the sign that depends on vertex order, since Top grows downward.
                ' Halving gives the pixel area, which is divided by the product of the two edpi
                ' factors, each rounded by CInt, then multiplied by TxtScale/10. Every piece below
                ' uses this same conversion.
                areaW = (Math.Abs(areaW) / 2) / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10

                a += areaW

            Else

                Dim areaW As Double
                ' Otherwise the bend points are handled piece by piece, starting with the
                ' quadrilateral 21–22–23–24 on its own.
                areaW = WeAnchor21.Left * WeAnchor22.Top + WeAnchor22.Left * WeAnchor23.Top + WeAnchor23.Left * WeAnchor24.Top + WeAnchor24.Left * WeAnchor21.Top - WeAnchor21.Top * WeAnchor22.Left - WeAnchor22.Top * WeAnchor23.Left - WeAnchor23.Top * WeAnchor24.Left - WeAnchor24.Top * WeAnchor21.Left
                areaW = (Math.Abs(areaW) / 2) / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                ' This middle piece is added when 22 and 23 both lie outside, subtracted when both
                ' lie inside, and left out when they straddle the edge.
                If WeAnchor22.Left < secondAnchor6.Left And WeAnchor23.Left < firstAnchor6.Left Then

                    a += areaW

                Else
                    If WeAnchor22.Left > secondAnchor6.Left And WeAnchor23.Left > firstAnchor6.Left Then
                        a -= areaW
                    End If
                End If

                ' The end triangle 21–22–secondAnchor6 counts only when 21 lies outside its
                ' corner.
                If WeAnchor21.Left < secondAnchor6.Left Then
                    Dim areaW21 As Double
                    areaW21 = WeAnchor21.Left * WeAnchor22.Top + WeAnchor22.Left * secondAnchor6.Top + secondAnchor6.Left * WeAnchor21.Top - WeAnchor21.Top * WeAnchor22.Left - WeAnchor22.Top * secondAnchor6.Left - secondAnchor6.Top * WeAnchor21.Left
                    areaW21 = (Math.Abs(areaW21) / 2) / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                    a += areaW21
                End If
                ' Likewise, the triangle 24–23–firstAnchor6 counts only when 24 lies outside
                ' firstAnchor6.
                If WeAnchor24.Left < firstAnchor6.Left Then
                    Dim areaW24 As Double
                    areaW24 = WeAnchor24.Left * WeAnchor23.Top + WeAnchor23.Left * firstAnchor6.Top + firstAnchor6.Left * WeAnchor24.Top - WeAnchor24.Top * WeAnchor23.Left - WeAnchor23.Top * firstAnchor6.Left - firstAnchor6.Top * WeAnchor24.Left
                    areaW24 = (Math.Abs(areaW24) / 2) / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                    a += areaW24
                End If


            End If
        End If
        ' The east block mirrors the west one between thirdAnchor6 and fourthAnchor6; here a
        ' greater Left means outside.
        If Not EaAnchor21 Is Nothing Then
            If EaAnchor21.Left > thirdAnchor6.Left And EaAnchor22.Left > thirdAnchor6.Left Or EaAnchor23.Left > fourthAnchor6.Left And EaAnchor24.Left > fourthAnchor6.Left Or EaAnchor21.Left > thirdAnchor6.Left And EaAnchor22.Left > thirdAnchor6.Left And EaAnchor23.Left > thirdAnchor6.Left Or EaAnchor22.Left > fourthAnchor6.Left And EaAnchor23.Left > fourthAnchor6.Left And EaAnchor24.Left > fourthAnchor6.Left Then

                Dim areaE As Double
                areaE = thirdAnchor6.Left * EaAnchor21.Top + EaAnchor21.Left * EaAnchor22.Top + EaAnchor22.Left * EaAnchor23.Top + EaAnchor23.Left * EaAnchor24.Top + EaAnchor24.Left * fourthAnchor6.Top + fourthAnchor6.Left * thirdAnchor6.Top - thirdAnchor6.Top * EaAnchor21.Left - EaAnchor21.Top * EaAnchor22.Left - EaAnchor22.Top * EaAnchor23.Left - EaAnchor23.Top * EaAnchor24.Left - EaAnchor24.Top * fourthAnchor6.Left - fourthAnchor6.Top * thirdAnchor6.Left
                areaE = (Math.Abs(areaE) / 2) / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10

                a += areaE

            Else

                Dim areaE As Double
                areaE = EaAnchor21.Left * EaAnchor22.Top + EaAnchor22.Left * EaAnchor23.Top + EaAnchor23.Left * EaAnchor24.Top + EaAnchor24.Left * EaAnchor21.Top - EaAnchor21.Top * EaAnchor22.Left - EaAnchor22.Top * EaAnchor23.Left - EaAnchor23.Top * EaAnchor24.Left - EaAnchor24.Top * EaAnchor21.Left
                areaE = (Math.Abs(areaE) / 2) / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                ' Added when 22 and 23 are both right of their corners, subtracted when both are
                ' left, ignored when they straddle.
                If EaAnchor22.Left > thirdAnchor6.Left And EaAnchor23.Left > fourthAnchor6.Left Then

                    a += areaE

                Else
                    If EaAnchor22.Left < thirdAnchor6.Left And EaAnchor23.Left < fourthAnchor6.Left Then
                        a -= areaE
                    End If
                End If

                If EaAnchor21.Left > thirdAnchor6.Left Then
                    Dim areaE21 As Double
                    areaE21 = EaAnchor21.Left * EaAnchor22.Top + EaAnchor22.Left * thirdAnchor6.Top + thirdAnchor6.Left * EaAnchor21.Top - EaAnchor21.Top * EaAnchor22.Left - EaAnchor22.Top * thirdAnchor6.Left - thirdAnchor6.Top * EaAnchor21.Left
                    areaE21 = (Math.Abs(areaE21) / 2) / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                    a += areaE21
                End If
                If EaAnchor24.Left > fourthAnchor6.Left Then
                    Dim areaE24 As Double
                    areaE24 = EaAnchor24.Left * EaAnchor23.Top + EaAnchor23.Left * fourthAnchor6.Top + fourthAnchor6.Left * EaAnchor24.Top - EaAnchor24.Top * EaAnchor23.Left - EaAnchor23.Top * fourthAnchor6.Left - fourthAnchor6.Top * EaAnchor24.Left
                    areaE24 = (Math.Abs(areaE24) / 2) / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                    a += areaE24
                End If


            End If
        End If

        ' The north block compares Top against secondAnchor6 and thirdAnchor6; a smaller Top,
        ' higher on screen, is outside.
        If Not NoAnchor21 Is Nothing Then
            If NoAnchor21.Top < secondAnchor6.Top And NoAnchor22.Top < secondAnchor6.Top Or NoAnchor23.Top < thirdAnchor6.Top And NoAnchor24.Top < thirdAnchor6.Top Or NoAnchor21.Top < secondAnchor6.Top And NoAnchor22.Top < secondAnchor6.Top And NoAnchor23.Top < secondAnchor6.Top Or NoAnchor22.Top < thirdAnchor6.Top And NoAnchor23.Top < thirdAnchor6.Top And NoAnchor24.Top < thirdAnchor6.Top Then

                Dim areaN As Double
                areaN = secondAnchor6.Left * NoAnchor21.Top + NoAnchor21.Left * NoAnchor22.Top + NoAnchor22.Left * NoAnchor23.Top + NoAnchor23.Left * NoAnchor24.Top + NoAnchor24.Left * thirdAnchor6.Top + thirdAnchor6.Left * secondAnchor6.Top - secondAnchor6.Top * NoAnchor21.Left - NoAnchor21.Top * NoAnchor22.Left - NoAnchor22.Top * NoAnchor23.Left - NoAnchor23.Top * NoAnchor24.Left - NoAnchor24.Top * thirdAnchor6.Left - thirdAnchor6.Top * secondAnchor6.Left
                areaN = (Math.Abs(areaN) / 2) / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10

                a += areaN
            Else

                Dim areaN As Double
                areaN = NoAnchor21.Left * NoAnchor22.Top + NoAnchor22.Left * NoAnchor23.Top + NoAnchor23.Left * NoAnchor24.Top + NoAnchor24.Left * NoAnchor21.Top - NoAnchor21.Top * NoAnchor22.Left - NoAnchor22.Top * NoAnchor23.Left - NoAnchor23.Top * NoAnchor24.Left - NoAnchor24.Top * NoAnchor21.Left
                areaN = (Math.Abs(areaN) / 2) / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                ' The tests are written inside-first here: a larger Top (inside) subtracts and a
                ' smaller Top (outside) adds.
                If NoAnchor22.Top > secondAnchor6.Top And NoAnchor23.Top > thirdAnchor6.Top Then

                    a -= areaN

                Else
                    If NoAnchor22.Top < secondAnchor6.Top And NoAnchor23.Top < thirdAnchor6.Top Then
                        a += areaN
                    End If
                End If

                ' End triangles again count only for bend points above their corner.
                If NoAnchor21.Top < secondAnchor6.Top Then
                    Dim areaN21 As Double
                    areaN21 = NoAnchor21.Left * NoAnchor22.Top + NoAnchor22.Left * secondAnchor6.Top + secondAnchor6.Left * NoAnchor21.Top - NoAnchor21.Top * NoAnchor22.Left - NoAnchor22.Top * secondAnchor6.Left - secondAnchor6.Top * NoAnchor21.Left
                    areaN21 = (Math.Abs(areaN21) / 2) / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                    a += areaN21
                End If
                If NoAnchor24.Top < thirdAnchor6.Top Then
                    Dim areaN24 As Double
                    areaN24 = NoAnchor24.Left * NoAnchor23.Top + NoAnchor23.Left * thirdAnchor6.Top + thirdAnchor6.Left * NoAnchor24.Top - NoAnchor24.Top * NoAnchor23.Left - NoAnchor23.Top * thirdAnchor6.Left - thirdAnchor6.Top * NoAnchor24.Left
                    areaN24 = (Math.Abs(areaN24) / 2) / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                    a += areaN24
                End If


            End If
        End If
        ' The south block spans firstAnchor6 to fourthAnchor6; a larger Top, lower on screen,
        ' counts as outside.
        If Not SoAnchor21 Is Nothing Then
            If SoAnchor21.Top > firstAnchor6.Top And SoAnchor22.Top > firstAnchor6.Top Or SoAnchor23.Top > fourthAnchor6.Top And SoAnchor24.Top > fourthAnchor6.Top Or SoAnchor21.Top > firstAnchor6.Top And SoAnchor22.Top > firstAnchor6.Top And SoAnchor23.Top > firstAnchor6.Top Or SoAnchor22.Top > fourthAnchor6.Top And SoAnchor23.Top > fourthAnchor6.Top And SoAnchor24.Top > fourthAnchor6.Top Then

                Dim areaS As Double
                areaS = firstAnchor6.Left * SoAnchor21.Top + SoAnchor21.Left * SoAnchor22.Top + SoAnchor22.Left * SoAnchor23.Top + SoAnchor23.Left * SoAnchor24.Top + SoAnchor24.Left * fourthAnchor6.Top + fourthAnchor6.Left * firstAnchor6.Top - firstAnchor6.Top * SoAnchor21.Left - SoAnchor21.Top * SoAnchor22.Left - SoAnchor22.Top * SoAnchor23.Left - SoAnchor23.Top * SoAnchor24.Left - SoAnchor24.Top * fourthAnchor6.Left - fourthAnchor6.Top * firstAnchor6.Left
                areaS = (Math.Abs(areaS) / 2) / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10

                a += areaS

            Else

                Dim areaS As Double
                areaS = SoAnchor21.Left * SoAnchor22.Top + SoAnchor22.Left * SoAnchor23.Top + SoAnchor23.Left * SoAnchor24.Top + SoAnchor24.Left * SoAnchor21.Top - SoAnchor21.Top * SoAnchor22.Left - SoAnchor22.Top * SoAnchor23.Left - SoAnchor23.Top * SoAnchor24.Left - SoAnchor24.Top * SoAnchor21.Left
                areaS = (Math.Abs(areaS) / 2) / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                ' Added when 22 and 23 both sit below their corners, subtracted when both sit
                ' above, ignored otherwise.
                If SoAnchor22.Top > firstAnchor6.Top And SoAnchor23.Top > fourthAnchor6.Top Then

                    a += areaS

                Else
                    If SoAnchor22.Top < firstAnchor6.Top And SoAnchor23.Top < fourthAnchor6.Top Then
                        a -= areaS
                    End If
                End If

                If SoAnchor21.Top > firstAnchor6.Top Then
                    Dim areaS21 As Double
                    areaS21 = SoAnchor21.Left * SoAnchor22.Top + SoAnchor22.Left * firstAnchor6.Top + firstAnchor6.Left * SoAnchor21.Top - SoAnchor21.Top * SoAnchor22.Left - SoAnchor22.Top * firstAnchor6.Left - firstAnchor6.Top * SoAnchor21.Left
                    areaS21 = (Math.Abs(areaS21) / 2) / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                    a += areaS21
                End If
                If SoAnchor24.Top > fourthAnchor6.Top Then
                    Dim areaS24 As Double
                    areaS24 = SoAnchor24.Left * SoAnchor23.Top + SoAnchor23.Left * fourthAnchor6.Top + fourthAnchor6.Left * SoAnchor24.Top - SoAnchor24.Top * SoAnchor23.Left - SoAnchor23.Top * fourthAnchor6.Left - fourthAnchor6.Top * SoAnchor24.Left
                    areaS24 = (Math.Abs(areaS24) / 2) / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                    a += areaS24
                End If


            End If
        End If
        Dim haact As Integer
        Dim acact As Integer

        ' Splits the total into a whole count of 10000 units and a two-digit remainder in
        ' hundreds. Example: a = 25340 gives haact 2, jh 5340 and acact 53, shown as "2" and "53".
        If Double.IsNaN(a) Then
        Else
            haact = Int(a / 10000)

            Dim jh As Single = (a - haact * 10000)
            ' Assigning to an Integer rounds instead of truncating, so a remainder of 9950 or more
            ' becomes 100. For example, a = 29995 gives 99.95, which rounds to 100.
            acact = (jh) / 100
            ' Carries that 100 into haact so the remainder box never shows 100; 29995 becomes 3
            ' and 00.
            If acact = 100 Then haact += 1 : acact = 0
            txtHector6.Text = haact
            ' Format "00" pads to two digits, so 5 shows as 05.
            txtAcre6.Text = acact.ToString("00")

        End If

    End Sub
    ''' <summary>
    ''' Captures Pic1's own rendering, then draws each placed control into the same bitmap at its
    ''' Left/Top so the PNG matches the on-screen layout. The file is written as drawing.png in the
    ''' current working directory.
    ''' </summary>
    Sub savedrawing()
        On Error Resume Next
        Dim bmp As New Bitmap(Pic1.Width, Pic1.Height)
        Pic1.DrawToBitmap(bmp, New Rectangle(0, 0, Pic1.Width, Pic1.Height))


        For i As Integer = 0 To Pic_Control.Length - 1
            If Not Pic_Control(i) Is Nothing Then
                ' A zero width or height is widened to 8 before drawing; this resizes the control
                ' on the form as well, not only in the capture.
                If Pic_Control(i).Width = 0 Then
                    Pic_Control(i).Width = 8
                End If
                If Pic_Control(i).Height = 0 Then
                    Pic_Control(i).Height = 8
                End If

                Pic_Control(i).DrawToBitmap(bmp, New Rectangle(Pic_Control(i).Left, Pic_Control(i).Top, Pic_Control(i).Width, Pic_Control(i).Height))
            End If
        Next

        ' Because of Resume Next, Save and Dispose are still reached after an earlier failing
        ' statement.
        bmp.Save("drawing.png", Imaging.ImageFormat.Png)
        bmp.Dispose()
    End Sub
    ''' <summary>
    ''' Same capture as savedrawing, but hidegraphpaper is raised while Pic1 renders, zero-sized
    ''' controls are not resized, and the output goes to drawingblank.png.
    ''' </summary>
    Sub saveblankdrawing()
        On Error Resume Next

        Dim bmp As New Bitmap(Pic1.Width, Pic1.Height)
        ' Set before DrawToBitmap, which paints Pic1 into the bitmap synchronously, so the capture
        ' is made while the flag is raised.
        hidegraphpaper = True
        Pic1.Invalidate()
        Pic1.DrawToBitmap(bmp, New Rectangle(0, 0, Pic1.Width, Pic1.Height))

        For i As Integer = 0 To Pic_Control.Length - 1
            If Not Pic_Control(i) Is Nothing Then

                Pic_Control(i).DrawToBitmap(bmp, New Rectangle(Pic_Control(i).Left, Pic_Control(i).Top, Pic_Control(i).Width, Pic_Control(i).Height))
            End If
        Next

        bmp.Save("drawingblank.png", Imaging.ImageFormat.Png)
        bmp.Dispose()
        ' Lowered and Pic1 invalidated afterwards so the screen repaints normally; Resume Next
        ' lets these lines run even if saving failed.
        hidegraphpaper = False
        Pic1.Invalidate()
    End Sub
    Private Sub btn_ClearPlot_Click(sender As Object, e As EventArgs) Handles btn_ClearPlot.Click
        ' Removes only the LineShape entries from Shapes and keeps other shapes. It then clears
        ' controls and anchors and calls removeallsplit.
        Shapes.RemoveAll(Function(s) TypeOf s Is LineShape)
        clearplotgraph()
        removeallsplit()


    End Sub
    ''' <summary>
    ''' Resets the plotting surface. It blanks cmnd, frees each placed control along with its
    ''' Duplicatecntrl partner, hides and detaches the corner anchors, detaches and forgets the side
    ''' anchors, and restores the button and panel layout.
    ''' </summary>
    Sub clearplotgraph()
        On Error Resume Next

        cmnd = ""
        ' Visits indexes 0 to 999. Each occupied Pic_Control slot is hidden, removed from Pic1 and
        ' set to Nothing, and the Duplicatecntrl slot with the same index is cleared with it.
        For i As Integer = 0 To 999
            If Not Pic_Control(i) Is Nothing Then
                Pic_Control(i).Visible = False
                Pic1.Controls.Remove(Pic_Control(i))
                Pic_Control(i) = Nothing
                Duplicatecntrl(i).Visible = False
                Pic1.Controls.Remove(Duplicatecntrl(i))
                Duplicatecntrl(i) = Nothing

            End If
        Next
        ' Each corner set is hidden only when its first anchor exists; the other three of that set
        ' are then used without their own checks.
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


        ' The edge and corner anchors are removed from Pic1 but their fields keep their
        ' references; the side anchors further down are both removed and set to Nothing.
        Pic1.Controls.Remove(leftAnchor)
        Pic1.Controls.Remove(rightAnchor)
        Pic1.Controls.Remove(topAnchor)
        Pic1.Controls.Remove(bottomAnchor)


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

        Pic1.Controls.Remove(NoAnchor1)
        Pic1.Controls.Remove(NoAnchor2)
        Pic1.Controls.Remove(NoAnchor3)
        Pic1.Controls.Remove(NoAnchor4)
        Pic1.Controls.Remove(NoAnchor5)
        Pic1.Controls.Remove(NoAnchor6)

        Pic1.Controls.Remove(SoAnchor1)
        Pic1.Controls.Remove(SoAnchor2)
        Pic1.Controls.Remove(SoAnchor3)
        Pic1.Controls.Remove(SoAnchor4)
        Pic1.Controls.Remove(SoAnchor5)
        Pic1.Controls.Remove(SoAnchor6)

        Pic1.Controls.Remove(EaAnchor1)
        Pic1.Controls.Remove(EaAnchor2)
        Pic1.Controls.Remove(EaAnchor3)
        Pic1.Controls.Remove(EaAnchor4)
        Pic1.Controls.Remove(EaAnchor5)
        Pic1.Controls.Remove(EaAnchor6)

        Pic1.Controls.Remove(WeAnchor1)
        Pic1.Controls.Remove(WeAnchor2)
        Pic1.Controls.Remove(WeAnchor3)
        Pic1.Controls.Remove(WeAnchor4)
        Pic1.Controls.Remove(WeAnchor5)
        Pic1.Controls.Remove(WeAnchor6)

        ' Only these side-anchor fields are reset; numbered bend points such as WeAnchor21, read
        ' by calcArea6, are not touched here.
        NoAnchor1 = Nothing
        NoAnchor2 = Nothing
        NoAnchor3 = Nothing
        NoAnchor4 = Nothing
        NoAnchor5 = Nothing
        NoAnchor6 = Nothing

        SoAnchor1 = Nothing
        SoAnchor2 = Nothing
        SoAnchor3 = Nothing
        SoAnchor4 = Nothing
        SoAnchor5 = Nothing
        SoAnchor6 = Nothing

        EaAnchor1 = Nothing
        EaAnchor2 = Nothing
        EaAnchor3 = Nothing
        EaAnchor4 = Nothing
        EaAnchor5 = Nothing
        EaAnchor6 = Nothing

        WeAnchor1 = Nothing
        WeAnchor2 = Nothing
        WeAnchor3 = Nothing
        WeAnchor4 = Nothing
        WeAnchor5 = Nothing
        WeAnchor6 = Nothing

        ' Restores the pre-plot controls: setup buttons shown, print buttons hidden, and the first
        ' plot's split checkboxes unchecked.
        Panel2.Visible = False
        Btn_fixPlot.Visible = True
        btn_ReadyGraph.Visible = True
        Btn_Show4Sides1.Visible = True
        Btn_Show4Sides2.Visible = True
        Btn_Show4Sides3.Visible = True
        Btn_Show4Sides4.Visible = True
        Btn_Show4Sides5.Visible = True
        Btn_Show4Sides6.Visible = True

        btnPrint1.Visible = False
        btnPrint2.Visible = False
        SplitEast1.Checked = False
        SplitWest1.Checked = False
        SplitNorth1.Checked = False
        SplitSouth1.Checked = False

        Pic1.Invalidate()

        ' Panel21 is placed 50 px below Btn_Show4Sides1, with its right edge against Panel3's left
        ' edge.
        Panel21.Visible = True
        Panel21.Top = Btn_Show4Sides1.Top + 50
        Panel21.Left = Panel3.Left - Panel21.Width
    End Sub

    Private Sub btnCopy_Click(sender As Object, e As EventArgs) Handles btnCopy.Click
        On Error Resume Next
        Dim cnt As Integer
        ' lblSelected holds the selected control's index as text, converted implicitly to Integer.
        cnt = lblSelected.Text
        Dim Ctrl As String = Pic_Control(cnt).Name
        ' CreateMyControl builds a new control of the same name. The loop then finds the first
        ' empty slot, and the copy is taken to sit just before it.
        CreateMyControl(Ctrl)
        Dim index As Integer
        For index = 0 To Pic_Control.Length - 1
            ' If no slot is empty, the loop ends with index = Pic_Control.Length, so index - 1 is
            ' the last slot.
            If Pic_Control(index) Is Nothing Then Exit For


        Next

        ' For these three kinds, the partner Duplicatecntrl's Name is copied too;
        ' btn_textType_Click stores typed text in that Name.
        If Ctrl = "MyText" Or Ctrl = "akshansh" Or Ctrl = "rekhansh" Then
            Duplicatecntrl(index - 1).Name = Duplicatecntrl(cnt).Name
        End If

        ' The copy is offset 25 px right and down from the original and given the same size.
        Pic_Control(index - 1).Left = Pic_Control(cnt).Left + 25
        Pic_Control(index - 1).Top = Pic_Control(cnt).Top + 25
        Pic_Control(index - 1).Width = Pic_Control(cnt).Width
        Pic_Control(index - 1).Height = Pic_Control(cnt).Height
    End Sub

    ''' <summary>
    ''' Adds a MyText control, stores the typed text as the Name of its partner at
    ''' currntcontrolinserted, then clears the input box.
    ''' </summary>
    Private Sub btn_textType_Click(sender As Object, e As EventArgs) Handles btn_textType.Click
        On Error Resume Next
        CreateMyControl("MyText")
        Duplicatecntrl(currntcontrolinserted).Name = txtType.Text
        txtType.Text = ""
    End Sub

    ''' <summary>
    ''' Runs ConvertGoogleNumericToEnglish on the entry and writes the result back only when it
    ''' parses as a Decimal, so empty or non-numeric input stays as typed. It then recalculates the
    ''' first plot's area.
    ''' </summary>
    Private Sub TBSouthLen_TextChanged(sender As Object, e As EventArgs) Handles TBSouthLen1.TextChanged
        On Error Resume Next
        Dim txtConverted As String = ConvertGoogleNumericToEnglish(TBSouthLen1.Text)
        Dim decimalResult As Decimal
        If Decimal.TryParse(txtConverted, decimalResult) Then
            TBSouthLen1.Text = txtConverted
        End If
        ' Replacing Text resets the caret to the start, so the caret is moved back to the end for
        ' continued typing; this runs on every change.
        TBSouthLen1.SelectionStart = TBSouthLen1.Text.Length
        TBSouthLen1.SelectionLength = 0

        calcArea1()
    End Sub

    ''' <summary>
    ''' Same normalise-and-recalculate steps as the south box, applied to the west length.
    ''' </summary>
    Private Sub TBWestLen_TextChanged(sender As Object, e As EventArgs) Handles TBWestLen1.TextChanged
        On Error Resume Next
        Dim txtConverted As String = ConvertGoogleNumericToEnglish(TBWestLen1.Text)
        Dim decimalResult As Decimal
        If Decimal.TryParse(txtConverted, decimalResult) Then
            TBWestLen1.Text = txtConverted
        End If
        TBWestLen1.SelectionStart = TBWestLen1.Text.Length
        TBWestLen1.SelectionLength = 0

        calcArea1()
    End Sub

    ''' <summary>
    ''' Same normalise-and-recalculate steps, applied to the east length.
    ''' </summary>
    Private Sub TBEastLen_TextChanged(sender As Object, e As EventArgs) Handles TBEastLen1.TextChanged
        On Error Resume Next
        Dim txtConverted As String = ConvertGoogleNumericToEnglish(TBEastLen1.Text)
        Dim decimalResult As Decimal
        If Decimal.TryParse(txtConverted, decimalResult) Then
            TBEastLen1.Text = txtConverted
        End If
        TBEastLen1.SelectionStart = TBEastLen1.Text.Length
        TBEastLen1.SelectionLength = 0

        calcArea1()
    End Sub

    ''' <summary>
    ''' Same normalise-and-recalculate steps, applied to the north length.
    ''' </summary>
    Private Sub TBNorthLen1_TextChanged(sender As Object, e As EventArgs) Handles TBNorthLen1.TextChanged
        On Error Resume Next
        Dim txtConverted As String = ConvertGoogleNumericToEnglish(TBNorthLen1.Text)
        Dim decimalResult As Decimal
        If Decimal.TryParse(txtConverted, decimalResult) Then
            TBNorthLen1.Text = txtConverted
        End If
        TBNorthLen1.SelectionStart = TBNorthLen1.Text.Length
        TBNorthLen1.SelectionLength = 0

        calcArea1()
    End Sub
End Class
