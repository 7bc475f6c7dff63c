' Works out a plot's area from its four typed side lengths and shows it split into whole Hec and a
' two-digit Acre part. calcArea3 first applies Brahmagupta's formula to the four sides. It then
' corrects that figure with shoelace polygon areas taken from the on-screen Left/Top positions of
' optional anchor groups along the west, east, north and south sides. Each pixel area is converted
' to plot units through edpiX, edpiY and TxtScale. calcSides4 fills a second set of side boxes
' from planting-line counts and spacings, then hands off to calcArea4.
Imports System.Math
Partial Public Class frm_graph
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each edge group adds or removes area in one of two ways: a single polygon closed through two
    ''' corner anchors, or a quadrilateral of the four edge anchors plus up to two corner triangles.
    ''' Groups whose ninth anchor is Nothing contribute nothing.
    ''' </summary>
    Sub calcArea3()
        ' With Resume Next, a statement that raises an error is skipped and the method carries on,
        ' so a failed step leaves a as it was before that step.
        On Error Resume Next

        Dim a, S As Single
        Dim Hec, Acre As Integer
        Dim englSq As Single
        Dim EastLen, WestLen, NorthLen, SouthLen As Single
        ' Val reads leading digits and ignores the rest, so an empty box gives 0 and "12m" gives
        ' 12.
        EastLen = Val(TBEastLen3.Text)
        WestLen = Val(TBWestLen3.Text)
        NorthLen = Val(TBNorthLen3.Text)
        SouthLen = Val(TBSouthLen3.Text)


        ' S is half the perimeter. For sides 30, 30, 20, 20, S = 50 and the product is 20*20*30*30
        ' = 360000, giving a = 600, which is the area of a 30 by 20 rectangle.
        S = (EastLen + WestLen + NorthLen + SouthLen) / 2
        a = Sqrt((S - EastLen) * (S - WestLen) * (S - NorthLen) * (S - SouthLen))  ' Area of the square

        ' Calcul of diffrent anchors
        Dim SurfaceEnSm, SurfaceEnM As Double
        ' Only WeAnchor9 is tested for Nothing; WeAnchor10 to WeAnchor12 are then read without a
        ' check. This group runs between secondAnchor3 and firstAnchor3, and Left serves as x and
        ' Top as y in every formula below.
        If WeAnchor9 IsNot Nothing Then  ' Westending

            ' This branch is taken when the anchors near each end of the side lie to the left of
            ' the corner next to them. The whole bulge is then measured as one region and added.
            If (WeAnchor9.Left < secondAnchor3.Left And WeAnchor10.Left < secondAnchor3.Left) Or (WeAnchor11.Left < firstAnchor3.Left And WeAnchor12.Left < firstAnchor3.Left) Or
                            (WeAnchor9.Left < secondAnchor3.Left And WeAnchor10.Left < secondAnchor3.Left And WeAnchor11.Left < secondAnchor3.Left) Or
                   (WeAnchor10.Left < firstAnchor3.Left And WeAnchor11.Left < firstAnchor3.Left And WeAnchor12.Left < firstAnchor3.Left) Then


                ' Shoelace sum over the closed chain secondAnchor3, WeAnchor9 to WeAnchor12,
                ' firstAnchor3. Because the chain returns through the two corners, the area is the
                ' region between the straight side and the anchor path.
                SurfaceEnSm = secondAnchor3.Left * WeAnchor9.Top + WeAnchor9.Left * WeAnchor10.Top + WeAnchor10.Left * WeAnchor11.Top + WeAnchor11.Left * WeAnchor12.Top +
                              WeAnchor12.Left * firstAnchor3.Top + firstAnchor3.Left * secondAnchor3.Top - secondAnchor3.Top * WeAnchor9.Left - WeAnchor9.Top * WeAnchor10.Left -
                              WeAnchor10.Top * WeAnchor11.Left - WeAnchor11.Top * WeAnchor12.Left - WeAnchor12.Top * firstAnchor3.Left - firstAnchor3.Top * secondAnchor3.Left
                ' Abs makes the result independent of whether the vertices run clockwise or
                ' anticlockwise.
                SurfaceEnSm = Abs(SurfaceEnSm)
                ' Halving completes the shoelace formula, and the divisor is the product of the
                ' two rounded values edpiY*0.0394 and edpiX*0.0394. With both DPI values at 96,
                ' each rounds to 4, so a sum of 3200 gives 3200/2/16 = 100, and a scale of 50 then
                ' gives 100*50/10 = 500.
                SurfaceEnM = SurfaceEnSm / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                a = a + SurfaceEnM

            Else
                ' Otherwise the quadrilateral of the four anchors alone is measured first. Whether
                ' it counts depends on which side of the corners its middle anchors sit.
                SurfaceEnSm = WeAnchor9.Left * WeAnchor10.Top + WeAnchor10.Left * WeAnchor11.Top + WeAnchor11.Left * WeAnchor12.Top + WeAnchor12.Left * WeAnchor9.Top - WeAnchor9.Top * WeAnchor10.Left - WeAnchor10.Top * WeAnchor11.Left - WeAnchor11.Top * WeAnchor12.Left - WeAnchor12.Top * WeAnchor9.Left
                SurfaceEnSm = Abs(SurfaceEnSm)
                SurfaceEnM = SurfaceEnSm / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10

                ' The quadrilateral is added when both middle anchors are left of their corners
                ' and subtracted when both are right. If they straddle, it is ignored.
                If (WeAnchor10.Left < secondAnchor3.Left) And (WeAnchor11.Left < firstAnchor3.Left) Then
                    a = a + SurfaceEnM
                Else
                    If (WeAnchor10.Left > secondAnchor3.Left) And (WeAnchor11.Left > firstAnchor3.Left) Then
                        a = a - SurfaceEnM
                    End If

                End If

                ' The triangle between the first two anchors and secondAnchor3 is added only when
                ' WeAnchor9 pokes out to the left of that corner.
                If (WeAnchor9.Left < secondAnchor3.Left) Then
                    SurfaceEnSm = WeAnchor9.Left * WeAnchor10.Top + WeAnchor10.Left * secondAnchor3.Top + secondAnchor3.Left * WeAnchor9.Top - WeAnchor9.Top * WeAnchor10.Left - WeAnchor10.Top * secondAnchor3.Left - secondAnchor3.Top * WeAnchor9.Left
                    SurfaceEnSm = Abs(SurfaceEnSm)
                    SurfaceEnM = SurfaceEnSm / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                    a = a + SurfaceEnM

                End If

                ' This is the same triangle test at the other end, using WeAnchor12, WeAnchor11
                ' and firstAnchor3.
                If (WeAnchor12.Left < firstAnchor3.Left) Then
                    SurfaceEnSm = WeAnchor12.Left * WeAnchor11.Top + WeAnchor11.Left * firstAnchor3.Top + firstAnchor3.Left * WeAnchor12.Top - WeAnchor12.Top * WeAnchor11.Left - WeAnchor11.Top * firstAnchor3.Left - firstAnchor3.Top * WeAnchor12.Left
                    SurfaceEnSm = Abs(SurfaceEnSm)
                    SurfaceEnM = SurfaceEnSm / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                    a = a + SurfaceEnM
                End If
            End If
        End If

        ' The east group mirrors the west one between thirdAnchor3 and fourthAnchor3, with every
        ' Left comparison reversed so that lying further right counts as outward.
        If EaAnchor9 IsNot Nothing Then  ' Eastending


            ' The whole chain is taken as one outward region when the anchor pairs lie right of
            ' their nearby corners.
            If (EaAnchor9.Left > thirdAnchor3.Left And EaAnchor10.Left > thirdAnchor3.Left) Or (EaAnchor11.Left > fourthAnchor3.Left And EaAnchor12.Left > fourthAnchor3.Left) Or
                            (EaAnchor9.Left > thirdAnchor3.Left And EaAnchor10.Left > thirdAnchor3.Left And EaAnchor11.Left > thirdAnchor3.Left) Or
                   (EaAnchor10.Left > fourthAnchor3.Left And EaAnchor11.Left > fourthAnchor3.Left And EaAnchor12.Left > fourthAnchor3.Left) Then


                SurfaceEnSm = thirdAnchor3.Left * EaAnchor9.Top + EaAnchor9.Left * EaAnchor10.Top + EaAnchor10.Left * EaAnchor11.Top + EaAnchor11.Left * EaAnchor12.Top +
                              EaAnchor12.Left * fourthAnchor3.Top + fourthAnchor3.Left * thirdAnchor3.Top - thirdAnchor3.Top * EaAnchor9.Left - EaAnchor9.Top * EaAnchor10.Left -
                              EaAnchor10.Top * EaAnchor11.Left - EaAnchor11.Top * EaAnchor12.Left - EaAnchor12.Top * fourthAnchor3.Left - fourthAnchor3.Top * thirdAnchor3.Left
                SurfaceEnSm = Abs(SurfaceEnSm)
                SurfaceEnM = SurfaceEnSm / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                a = a + SurfaceEnM

            Else

                ' Here the quadrilateral of the four EaAnchors is added if both middle anchors are
                ' right of their corners and subtracted if both are left.
                SurfaceEnSm = EaAnchor9.Left * EaAnchor10.Top + EaAnchor10.Left * EaAnchor11.Top + EaAnchor11.Left * EaAnchor12.Top + EaAnchor12.Left * EaAnchor9.Top - EaAnchor9.Top * EaAnchor10.Left - EaAnchor10.Top * EaAnchor11.Left - EaAnchor11.Top * EaAnchor12.Left - EaAnchor12.Top * EaAnchor9.Left
                SurfaceEnSm = Abs(SurfaceEnSm)
                SurfaceEnM = SurfaceEnSm / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10

                If (EaAnchor10.Left > thirdAnchor3.Left) And (EaAnchor11.Left > fourthAnchor3.Left) Then
                    a = a + SurfaceEnM
                Else
                    If (EaAnchor10.Left < thirdAnchor3.Left) And (EaAnchor11.Left < fourthAnchor3.Left) Then
                        a = a - SurfaceEnM
                    End If

                End If

                ' The end triangles are added only for anchors that stick out right of
                ' thirdAnchor3 or fourthAnchor3 respectively.
                If (EaAnchor9.Left > thirdAnchor3.Left) Then
                    SurfaceEnSm = EaAnchor9.Left * EaAnchor10.Top + EaAnchor10.Left * thirdAnchor3.Top + thirdAnchor3.Left * EaAnchor9.Top - EaAnchor9.Top * EaAnchor10.Left - EaAnchor10.Top * thirdAnchor3.Left - thirdAnchor3.Top * EaAnchor9.Left
                    SurfaceEnSm = Abs(SurfaceEnSm)
                    SurfaceEnM = SurfaceEnSm / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                    a = a + SurfaceEnM

                End If

                If (EaAnchor12.Left > fourthAnchor3.Left) Then
                    SurfaceEnSm = EaAnchor12.Left * EaAnchor11.Top + EaAnchor11.Left * fourthAnchor3.Top + fourthAnchor3.Left * EaAnchor12.Top - EaAnchor12.Top * EaAnchor11.Left - EaAnchor11.Top * fourthAnchor3.Left - fourthAnchor3.Top * EaAnchor12.Left
                    SurfaceEnSm = Abs(SurfaceEnSm)
                    SurfaceEnM = SurfaceEnSm / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                    a = a + SurfaceEnM
                End If
            End If
        End If

        ' The north group runs between secondAnchor3 and thirdAnchor3 and is tested on Top instead
        ' of Left. A smaller Top, meaning higher on screen, counts as outward.
        If NoAnchor9 IsNot Nothing Then  ' Northending


            If (NoAnchor9.Top < secondAnchor3.Top And NoAnchor10.Top < secondAnchor3.Top) Or (NoAnchor11.Top < thirdAnchor3.Top And NoAnchor12.Top < thirdAnchor3.Top) Or
                            (NoAnchor9.Top < secondAnchor3.Top And NoAnchor10.Top < secondAnchor3.Top And NoAnchor11.Top < secondAnchor3.Top) Or
                   (NoAnchor10.Top < thirdAnchor3.Top And NoAnchor11.Top < thirdAnchor3.Top And NoAnchor12.Top < thirdAnchor3.Top) Then


                SurfaceEnSm = secondAnchor3.Left * NoAnchor9.Top + NoAnchor9.Left * NoAnchor10.Top + NoAnchor10.Left * NoAnchor11.Top + NoAnchor11.Left * NoAnchor12.Top +
                              NoAnchor12.Left * thirdAnchor3.Top + thirdAnchor3.Left * secondAnchor3.Top - secondAnchor3.Top * NoAnchor9.Left - NoAnchor9.Top * NoAnchor10.Left -
                              NoAnchor10.Top * NoAnchor11.Left - NoAnchor11.Top * NoAnchor12.Left - NoAnchor12.Top * thirdAnchor3.Left - thirdAnchor3.Top * secondAnchor3.Left
                SurfaceEnSm = Abs(SurfaceEnSm)
                SurfaceEnM = SurfaceEnSm / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                a = a + SurfaceEnM

            Else

                SurfaceEnSm = NoAnchor9.Left * NoAnchor10.Top + NoAnchor10.Left * NoAnchor11.Top + NoAnchor11.Left * NoAnchor12.Top + NoAnchor12.Left * NoAnchor9.Top - NoAnchor9.Top * NoAnchor10.Left - NoAnchor10.Top * NoAnchor11.Left - NoAnchor11.Top * NoAnchor12.Left - NoAnchor12.Top * NoAnchor9.Left
                SurfaceEnSm = Abs(SurfaceEnSm)
                SurfaceEnM = SurfaceEnSm / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10

                ' The tests are written in the opposite order to the west block, but the rule is
                ' the same: both middle anchors below their corners subtract the quadrilateral,
                ' and both above add it.
                If (NoAnchor10.Top > secondAnchor3.Top) And (NoAnchor11.Top > thirdAnchor3.Top) Then
                    a = a - SurfaceEnM
                Else
                    If (NoAnchor10.Top < secondAnchor3.Top) And (NoAnchor11.Top < thirdAnchor3.Top) Then
                        a = a + SurfaceEnM
                    End If

                End If

                ' The corner triangles are added only when NoAnchor9 or NoAnchor12 sits above its
                ' corner.
                If (NoAnchor9.Top < secondAnchor3.Top) Then
                    SurfaceEnSm = NoAnchor9.Left * NoAnchor10.Top + NoAnchor10.Left * secondAnchor3.Top + secondAnchor3.Left * NoAnchor9.Top - NoAnchor9.Top * NoAnchor10.Left - NoAnchor10.Top * secondAnchor3.Left - secondAnchor3.Top * NoAnchor9.Left
                    SurfaceEnSm = Abs(SurfaceEnSm)
                    SurfaceEnM = SurfaceEnSm / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                    a = a + SurfaceEnM

                End If

                If (NoAnchor12.Top < thirdAnchor3.Top) Then
                    SurfaceEnSm = NoAnchor12.Left * NoAnchor11.Top + NoAnchor11.Left * thirdAnchor3.Top + thirdAnchor3.Left * NoAnchor12.Top - NoAnchor12.Top * NoAnchor11.Left - NoAnchor11.Top * thirdAnchor3.Left - thirdAnchor3.Top * NoAnchor12.Left
                    SurfaceEnSm = Abs(SurfaceEnSm)
                    SurfaceEnM = SurfaceEnSm / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                    a = a + SurfaceEnM
                End If
            End If
        End If


        ' The south group runs between firstAnchor3 and fourthAnchor3. Here a larger Top, meaning
        ' lower on screen, counts as outward, mirroring the north block.
        If SoAnchor9 IsNot Nothing Then  ' Southending


            If (SoAnchor9.Top > firstAnchor3.Top And SoAnchor10.Top > firstAnchor3.Top) Or (SoAnchor11.Top > fourthAnchor3.Top And SoAnchor12.Top > fourthAnchor3.Top) Or
                            (SoAnchor9.Top > firstAnchor3.Top And SoAnchor10.Top > firstAnchor3.Top And SoAnchor11.Top > firstAnchor3.Top) Or
                   (SoAnchor10.Top > fourthAnchor3.Top And SoAnchor11.Top > fourthAnchor3.Top And SoAnchor12.Top > fourthAnchor3.Top) Then


                SurfaceEnSm = firstAnchor3.Left * SoAnchor9.Top + SoAnchor9.Left * SoAnchor10.Top + SoAnchor10.Left * SoAnchor11.Top + SoAnchor11.Left * SoAnchor12.Top +
                              SoAnchor12.Left * fourthAnchor3.Top + fourthAnchor3.Left * firstAnchor3.Top - firstAnchor3.Top * SoAnchor9.Left - SoAnchor9.Top * SoAnchor10.Left -
                              SoAnchor10.Top * SoAnchor11.Left - SoAnchor11.Top * SoAnchor12.Left - SoAnchor12.Top * fourthAnchor3.Left - fourthAnchor3.Top * firstAnchor3.Left
                SurfaceEnSm = Abs(SurfaceEnSm)
                SurfaceEnM = SurfaceEnSm / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                a = a + SurfaceEnM

            Else

                SurfaceEnSm = SoAnchor9.Left * SoAnchor10.Top + SoAnchor10.Left * SoAnchor11.Top + SoAnchor11.Left * SoAnchor12.Top + SoAnchor12.Left * SoAnchor9.Top - SoAnchor9.Top * SoAnchor10.Left - SoAnchor10.Top * SoAnchor11.Left - SoAnchor11.Top * SoAnchor12.Left - SoAnchor12.Top * SoAnchor9.Left
                SurfaceEnSm = Abs(SurfaceEnSm)
                SurfaceEnM = SurfaceEnSm / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10

                ' Both middle anchors below their corners add the quadrilateral, and both above
                ' subtract it.
                If (SoAnchor10.Top > firstAnchor3.Top) And (SoAnchor11.Top > fourthAnchor3.Top) Then
                    a = a + SurfaceEnM
                Else
                    If (SoAnchor10.Top < firstAnchor3.Top) And (SoAnchor11.Top < fourthAnchor3.Top) Then
                        a = a - SurfaceEnM
                    End If
                End If
                ' The end triangles are added only for anchors lying below firstAnchor3 or
                ' fourthAnchor3.
                If (SoAnchor9.Top > firstAnchor3.Top) Then
                    SurfaceEnSm = SoAnchor9.Left * SoAnchor10.Top + SoAnchor10.Left * firstAnchor3.Top + firstAnchor3.Left * SoAnchor9.Top - SoAnchor9.Top * SoAnchor10.Left - SoAnchor10.Top * firstAnchor3.Left - firstAnchor3.Top * SoAnchor9.Left
                    SurfaceEnSm = Abs(SurfaceEnSm)
                    SurfaceEnM = SurfaceEnSm / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                    a = a + SurfaceEnM
                End If
                If (SoAnchor12.Top > fourthAnchor3.Top) Then
                    SurfaceEnSm = SoAnchor12.Left * SoAnchor11.Top + SoAnchor11.Left * fourthAnchor3.Top + fourthAnchor3.Left * SoAnchor12.Top - SoAnchor12.Top * SoAnchor11.Left - SoAnchor11.Top * fourthAnchor3.Left - fourthAnchor3.Top * SoAnchor12.Left
                    SurfaceEnSm = Abs(SurfaceEnSm)
                    SurfaceEnM = SurfaceEnSm / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                    a = a + SurfaceEnM
                End If
            End If
        End If

        ' The square root gives NaN when the sides cannot close, for example 10, 1, 1, 1: S = 6.5
        ' and only S - 10 is negative. In that case the output boxes keep their previous values.
        If Double.IsNaN(a) Then
            Return
        End If
        ' Hec is the whole number of 10000-unit blocks, and englSq keeps the remainder. For a =
        ' 5070.5, Hec = 0 and englSq = 5070.5.
        Hec = Int(a / 10000)
        englSq = a - Hec * 10000
        ' Assigning to an Integer rounds half to even: 2345 / 100 = 23.45 gives 23. A remainder of
        ' 9960 gives 100, which is carried into Hec as one more hectare.
        Acre = englSq / 100
        If Acre >= 100 Then
            Hec = Hec + 1
            Acre = Acre - 100
        End If
        ' The "00" format pads single digits, so an Acre of 5 is shown as "05".
        txtHector3.Text = Hec
        txtAcre3.Text = Acre.ToString("00")

    End Sub

    ''' <summary>
    ''' The side lengths are rectangle dimensions, so east always equals west and north always
    ''' equals south.
    ''' </summary>
    Sub calcSides4()


        On Error Resume Next

        ' In the vertical layout, the crops in one line run along the east and west sides, and the
        ' line count with its spacing sets the north and south sides.
        If Rad_LatDirectionVert4.Checked = True Then 'Vertical Direction
            ' Math.Round with no rounding mode rounds halves to even. For 25 crops at a spacing of
            ' 0.5, the result is 12.5, which becomes 12.
            TBEastLen4.Text = Math.Round(Val(txtCropinLine4.Text) * Val(txtDist2Crops4.Text), 0)
            TBWestLen4.Text = TBEastLen4.Text
            TBNorthLen4.Text = Math.Round(Val(txtTotLines4.Text) * Val(txtDist2lines4.Text), 0)
            TBSouthLen4.Text = TBNorthLen4.Text

        Else 'Horizintal direction

            ' The horizontal layout swaps the two products, so the line count now sets the east
            ' and west sides.
            TBEastLen4.Text = Math.Round(Val(txtTotLines4.Text) * Val(txtDist2lines4.Text), 0)
            TBWestLen4.Text = TBEastLen4.Text
            TBNorthLen4.Text = Math.Round(Val(txtCropinLine4.Text) * Val(txtDist2Crops4.Text), 0)
            TBSouthLen4.Text = TBNorthLen4.Text

        End If

        ' calcArea4 is called only after all four side boxes have been written.
        calcArea4()

    End Sub
End Class
