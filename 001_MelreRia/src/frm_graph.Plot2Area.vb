' Computes the land area for the second plot and fills in the side lengths for the third plot.
' calcArea2 starts from the four side lengths typed into the plot-2 text boxes and applies a
' semi-perimeter square-root formula for a quadrilateral. Then, for each of west, east, north and
' south whose fifth side anchor control exists, it adds or subtracts shoelace areas of polygons
' traced through the anchor controls' Left and Top positions, converted from screen pixels using
' edpiX, edpiY and TxtScale. The total is split into whole units of 10000 and a two-digit
' remainder, written to txtHector2 and txtAcre2. calcSides3 derives the plot-3 side lengths from
' crop and line counts and spacings, then calls calcArea3 so that area follows the new sides.
Partial Public Class frm_graph
    Inherits System.Windows.Forms.Form

    Public Sub calcArea2()
        ' With On Error Resume Next, any runtime error makes execution continue at the next
        ' statement, so a failed step leaves its variable at its earlier value instead of stopping
        ' the calculation.
        On Error Resume Next
        Dim c As Single
        Dim hypen As Single
        Dim a As Single
        Dim b As Single
        Dim area As Single
        Dim side1 As Single
        Dim side2 As Single
        Dim side3 As Single
        Dim side4 As Single
        Dim totalArea As Single
        Dim Hect As Integer
        Dim acre As Integer
        Dim j As Single
        ' Val reads the leading number in each box and gives 0 for empty or non-numeric text, so a
        ' blank side counts as zero length.
        side1 = Val(TBEastLen2.Text)
        side2 = Val(TBWestLen2.Text)
        side3 = Val(TBNorthLen2.Text)
        side4 = Val(TBSouthLen2.Text)
        'calculate area (4 sides quadrilateral)
        a = side1
        b = side2
        c = side3
        hypen = side4
        ' area holds half the perimeter s, and the next line takes the square root of
        ' (s-a)(s-b)(s-c)(s-d). For four sides of 100, s is 200 and the result is the square root
        ' of 100^4, which is 10000. A negative product gives NaN, which carries through every
        ' later addition.
        area = (a + b + c + hypen) / 2
        totalArea = Math.Sqrt((area - a) * (area - b) * (area - c) * (area - hypen))
        Dim AreaShape2 As Double
        'West
        If Not WeAnchor5 Is Nothing Then
            ' And binds tighter than Or, so this is true when any of the four And groups holds,
            ' meaning anchors near a west corner lie left of it. VB And and Or do not
            ' short-circuit, so every comparison is evaluated.
            If WeAnchor5.Left < secondAnchor2.Left And WeAnchor6.Left < secondAnchor2.Left Or _
                   WeAnchor7.Left < firstAnchor2.Left And WeAnchor8.Left < firstAnchor2.Left Or _
                   WeAnchor5.Left < secondAnchor2.Left And WeAnchor6.Left < secondAnchor2.Left And WeAnchor7.Left < secondAnchor2.Left Or _
                   WeAnchor6.Left < firstAnchor2.Left And WeAnchor7.Left < firstAnchor2.Left And WeAnchor8.Left < firstAnchor2.Left Then


                ' Shoelace sum over six points in order, secondAnchor2, WeAnchor5 to WeAnchor8 and
                ' firstAnchor2, closing back to secondAnchor2. Half its absolute value is the
                ' polygon area in square pixels.
                AreaShape2 = (secondAnchor2.Left * WeAnchor5.Top + WeAnchor5.Left * WeAnchor6.Top + WeAnchor6.Left * WeAnchor7.Top + WeAnchor7.Left * WeAnchor8.Top + WeAnchor8.Left * firstAnchor2.Top + firstAnchor2.Left * secondAnchor2.Top) - _
                (secondAnchor2.Top * WeAnchor5.Left + WeAnchor5.Top * WeAnchor6.Left + WeAnchor6.Top * WeAnchor7.Left + WeAnchor7.Top * WeAnchor8.Left + WeAnchor8.Top * firstAnchor2.Left + firstAnchor2.Top * secondAnchor2.Left)
                ' The divisor is edpiY*0.0394 times edpiX*0.0394, each rounded by CInt, and the
                ' result is then multiplied by TxtScale over 10. With both values at 96, 96*0.0394
                ' is 3.7824, which rounds to 4, so 1600 square pixels become 100, and a scale of
                ' 1000 turns that into 10000. Every shoelace sum below uses the same conversion.
                AreaShape2 = Math.Abs(AreaShape2) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10 'get real area
                totalArea = totalArea + AreaShape2
            Else
                ' Otherwise the quadrilateral of the four west anchors alone is measured first.
                ' Whether it counts toward the total depends on where WeAnchor6 and WeAnchor7 sit.
                AreaShape2 = WeAnchor5.Left * WeAnchor6.Top + WeAnchor6.Left * WeAnchor7.Top + WeAnchor7.Left * WeAnchor8.Top + WeAnchor8.Left * WeAnchor5.Top - _
                (WeAnchor5.Top * WeAnchor6.Left + WeAnchor6.Top * WeAnchor7.Left + WeAnchor7.Top * WeAnchor8.Left + WeAnchor8.Top * WeAnchor5.Left)
                AreaShape2 = Math.Abs(AreaShape2) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10 'get real area


                ' If both middle anchors are left of their corners, the quadrilateral is added. If
                ' both are right, it is subtracted. A mixed case leaves the total unchanged.
                If WeAnchor6.Left < secondAnchor2.Left And WeAnchor7.Left < firstAnchor2.Left Then
                    totalArea = totalArea + AreaShape2
                Else
                    If WeAnchor6.Left > secondAnchor2.Left And WeAnchor7.Left > firstAnchor2.Left Then
                        totalArea = totalArea - AreaShape2
                    End If
                End If


                ' Each end triangle joins an end anchor, its neighbour and the nearby corner. It
                ' is added only when that end anchor lies left of the corner, and is never
                ' subtracted.
                If WeAnchor5.Left < secondAnchor2.Left Then
                    AreaShape2 = WeAnchor5.Left * WeAnchor6.Top + WeAnchor6.Left * secondAnchor2.Top + secondAnchor2.Left * WeAnchor5.Top - _
                    (WeAnchor5.Top * WeAnchor6.Left + WeAnchor6.Top * secondAnchor2.Left + secondAnchor2.Top * WeAnchor5.Left)
                    AreaShape2 = Math.Abs(AreaShape2) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10 'get real area
                    totalArea = totalArea + AreaShape2
                End If
                If WeAnchor8.Left < firstAnchor2.Left Then
                    AreaShape2 = WeAnchor8.Left * WeAnchor7.Top + WeAnchor7.Left * firstAnchor2.Top + firstAnchor2.Left * WeAnchor8.Top - _
                    (WeAnchor8.Top * WeAnchor7.Left + WeAnchor7.Top * firstAnchor2.Left + firstAnchor2.Top * WeAnchor8.Left)
                    AreaShape2 = Math.Abs(AreaShape2) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10 'get real area
                    totalArea = totalArea + AreaShape2
                End If
            End If
        End If
        'East
        If Not EaAnchor5 Is Nothing Then
            ' East mirrors the west logic with the comparisons reversed, because outward on this
            ' side means a larger Left. thirdAnchor2 and fourthAnchor2 act as the corners.
            If EaAnchor5.Left > thirdAnchor2.Left And EaAnchor6.Left > thirdAnchor2.Left Or _
                   EaAnchor7.Left > fourthAnchor2.Left And EaAnchor8.Left > fourthAnchor2.Left Or _
                   EaAnchor5.Left > thirdAnchor2.Left And EaAnchor6.Left > thirdAnchor2.Left And EaAnchor7.Left > thirdAnchor2.Left Or _
                   EaAnchor6.Left > fourthAnchor2.Left And EaAnchor7.Left > fourthAnchor2.Left And EaAnchor8.Left > fourthAnchor2.Left Then
                AreaShape2 = (thirdAnchor2.Left * EaAnchor5.Top + EaAnchor5.Left * EaAnchor6.Top + EaAnchor6.Left * EaAnchor7.Top + EaAnchor7.Left * EaAnchor8.Top + EaAnchor8.Left * fourthAnchor2.Top + fourthAnchor2.Left * thirdAnchor2.Top) - _
                    (thirdAnchor2.Top * EaAnchor5.Left + EaAnchor5.Top * EaAnchor6.Left + EaAnchor6.Top * EaAnchor7.Left + EaAnchor7.Top * EaAnchor8.Left + EaAnchor8.Top * fourthAnchor2.Left + fourthAnchor2.Top * thirdAnchor2.Left)
                AreaShape2 = Math.Abs(AreaShape2) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10 'get real area
                totalArea = totalArea + AreaShape2
            Else
                ' Quadrilateral of the four east anchors alone, whose sign is decided by EaAnchor6
                ' and EaAnchor7 just below.
                AreaShape2 = EaAnchor5.Left * EaAnchor6.Top + EaAnchor6.Left * EaAnchor7.Top + EaAnchor7.Left * EaAnchor8.Top + EaAnchor8.Left * EaAnchor5.Top - _
                (EaAnchor5.Top * EaAnchor6.Left + EaAnchor6.Top * EaAnchor7.Left + EaAnchor7.Top * EaAnchor8.Left + EaAnchor8.Top * EaAnchor5.Left)
                AreaShape2 = Math.Abs(AreaShape2) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10 'get real area

                If EaAnchor6.Left > thirdAnchor2.Left And EaAnchor7.Left > fourthAnchor2.Left Then
                    totalArea = totalArea + AreaShape2
                Else
                    If EaAnchor6.Left < thirdAnchor2.Left And EaAnchor7.Left < fourthAnchor2.Left Then
                        totalArea = totalArea - AreaShape2
                    End If
                End If
                ' End triangles are added only when EaAnchor5 or EaAnchor8 lies right of its
                ' corner.
                If EaAnchor5.Left > thirdAnchor2.Left Then
                    AreaShape2 = EaAnchor5.Left * EaAnchor6.Top + EaAnchor6.Left * thirdAnchor2.Top + thirdAnchor2.Left * EaAnchor5.Top - _
                               (EaAnchor5.Top * EaAnchor6.Left + EaAnchor6.Top * thirdAnchor2.Left + thirdAnchor2.Top * EaAnchor5.Left)
                    AreaShape2 = Math.Abs(AreaShape2) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10 'get real area
                    totalArea = totalArea + AreaShape2
                End If
                If EaAnchor8.Left > fourthAnchor2.Left Then
                    AreaShape2 = EaAnchor8.Left * EaAnchor7.Top + EaAnchor7.Left * fourthAnchor2.Top + fourthAnchor2.Left * EaAnchor8.Top - _
                       (EaAnchor8.Top * EaAnchor7.Left + EaAnchor7.Top * fourthAnchor2.Left + fourthAnchor2.Top * EaAnchor8.Left)
                    AreaShape2 = Math.Abs(AreaShape2) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10 'get real area
                    totalArea = totalArea + AreaShape2
                End If
            End If
        End If
        'North
        If Not NoAnchor5 Is Nothing Then
            ' North mirrors west using Top in place of Left. Outward means a smaller Top because
            ' screen y grows downward, and secondAnchor2 and thirdAnchor2 are the corners.
            If NoAnchor5.Top < secondAnchor2.Top And NoAnchor6.Top < secondAnchor2.Top Or _
                   NoAnchor7.Top < thirdAnchor2.Top And NoAnchor8.Top < thirdAnchor2.Top Or _
                   NoAnchor5.Top < secondAnchor2.Top And NoAnchor6.Top < secondAnchor2.Top And NoAnchor7.Top < secondAnchor2.Top Or _
                   NoAnchor6.Top < thirdAnchor2.Top And NoAnchor7.Top < thirdAnchor2.Top And NoAnchor8.Top < thirdAnchor2.Top Then

                AreaShape2 = (secondAnchor2.Left * NoAnchor5.Top + NoAnchor5.Left * NoAnchor6.Top + NoAnchor6.Left * NoAnchor7.Top + NoAnchor7.Left * NoAnchor8.Top + NoAnchor8.Left * thirdAnchor2.Top + thirdAnchor2.Left * secondAnchor2.Top) - _
                    (secondAnchor2.Top * NoAnchor5.Left + NoAnchor5.Top * NoAnchor6.Left + NoAnchor6.Top * NoAnchor7.Left + NoAnchor7.Top * NoAnchor8.Left + NoAnchor8.Top * thirdAnchor2.Left + thirdAnchor2.Top * secondAnchor2.Left)
                AreaShape2 = Math.Abs(AreaShape2) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10 'get real area
                totalArea = totalArea + AreaShape2

            Else

                AreaShape2 = NoAnchor5.Left * NoAnchor6.Top + NoAnchor6.Left * NoAnchor7.Top + NoAnchor7.Left * NoAnchor8.Top + NoAnchor8.Left * NoAnchor5.Top - _
                (NoAnchor5.Top * NoAnchor6.Left + NoAnchor6.Top * NoAnchor7.Left + NoAnchor7.Top * NoAnchor8.Left + NoAnchor8.Top * NoAnchor5.Left)
                AreaShape2 = Math.Abs(AreaShape2) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10 'get real area

                ' Here the subtract test comes first: both middle anchors below their corners
                ' removes the quadrilateral, and both above adds it.
                If NoAnchor6.Top > secondAnchor2.Top And NoAnchor7.Top > thirdAnchor2.Top Then
                    totalArea = totalArea - AreaShape2
                Else
                    If NoAnchor6.Top < secondAnchor2.Top And NoAnchor7.Top < thirdAnchor2.Top Then
                        totalArea = totalArea + AreaShape2
                    End If
                End If

                ' End triangles are added only when the end anchor lies above its corner.
                If NoAnchor5.Top < secondAnchor2.Top Then
                    AreaShape2 = (NoAnchor5.Left * NoAnchor6.Top + NoAnchor6.Left * secondAnchor2.Top + secondAnchor2.Left * NoAnchor5.Top) - _
                    (NoAnchor5.Top * NoAnchor6.Left + NoAnchor6.Top * secondAnchor2.Left + secondAnchor2.Top * NoAnchor5.Left)
                    AreaShape2 = Math.Abs(AreaShape2) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10 'get real area
                    totalArea = totalArea + AreaShape2

                End If
                If NoAnchor8.Top < thirdAnchor2.Top Then
                    AreaShape2 = (NoAnchor8.Left * NoAnchor7.Top + NoAnchor7.Left * thirdAnchor2.Top + thirdAnchor2.Left * NoAnchor8.Top) - _
                    (NoAnchor8.Top * NoAnchor7.Left + NoAnchor7.Top * thirdAnchor2.Left + thirdAnchor2.Top * NoAnchor8.Left)
                    AreaShape2 = Math.Abs(AreaShape2) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10 'get real area
                    totalArea = totalArea + AreaShape2
                End If

            End If
        End If

        'South
        If Not SoAnchor5 Is Nothing Then
            ' South uses firstAnchor2 and fourthAnchor2 as corners, and outward means a larger
            ' Top.
            If SoAnchor5.Top > firstAnchor2.Top And SoAnchor6.Top > firstAnchor2.Top Or _
                   SoAnchor7.Top > fourthAnchor2.Top And SoAnchor8.Top > fourthAnchor2.Top Or _
                   SoAnchor5.Top > firstAnchor2.Top And SoAnchor6.Top > firstAnchor2.Top And SoAnchor7.Top > firstAnchor2.Top Or _
                   SoAnchor6.Top > fourthAnchor2.Top And SoAnchor7.Top > fourthAnchor2.Top And SoAnchor8.Top > fourthAnchor2.Top Then
                AreaShape2 = (firstAnchor2.Left * SoAnchor5.Top + SoAnchor5.Left * SoAnchor6.Top + SoAnchor6.Left * SoAnchor7.Top + SoAnchor7.Left * SoAnchor8.Top + SoAnchor8.Left * fourthAnchor2.Top + fourthAnchor2.Left * firstAnchor2.Top) - _
                 (firstAnchor2.Top * SoAnchor5.Left + SoAnchor5.Top * SoAnchor6.Left + SoAnchor6.Top * SoAnchor7.Left + SoAnchor7.Top * SoAnchor8.Left + SoAnchor8.Top * fourthAnchor2.Left + fourthAnchor2.Top * firstAnchor2.Left)
                AreaShape2 = Math.Abs(AreaShape2) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10 'get real area
                totalArea = totalArea + AreaShape2
            Else
                AreaShape2 = SoAnchor5.Left * SoAnchor6.Top + SoAnchor6.Left * SoAnchor7.Top + SoAnchor7.Left * SoAnchor8.Top + SoAnchor8.Left * SoAnchor5.Top - _
                            (SoAnchor5.Top * SoAnchor6.Left + SoAnchor6.Top * SoAnchor7.Left + SoAnchor7.Top * SoAnchor8.Left + SoAnchor8.Top * SoAnchor5.Left)
                AreaShape2 = Math.Abs(AreaShape2) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10 'get real area

                If SoAnchor6.Top > firstAnchor2.Top And SoAnchor7.Top > fourthAnchor2.Top Then
                    totalArea = totalArea + AreaShape2
                Else
                    If SoAnchor6.Top < firstAnchor2.Top And SoAnchor7.Top < fourthAnchor2.Top Then
                        totalArea = totalArea - AreaShape2
                    End If
                End If
                ' As on the other sides, each end triangle is only ever added, here when the end
                ' anchor sits below its corner.
                If SoAnchor5.Top > firstAnchor2.Top Then
                    AreaShape2 = (SoAnchor5.Left * SoAnchor6.Top + SoAnchor6.Left * firstAnchor2.Top + firstAnchor2.Left * SoAnchor5.Top) - _
                            (SoAnchor5.Top * SoAnchor6.Left + SoAnchor6.Top * firstAnchor2.Left + firstAnchor2.Top * SoAnchor5.Left)
                    AreaShape2 = Math.Abs(AreaShape2) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10 'get real area
                    totalArea = totalArea + AreaShape2
                End If
                If SoAnchor8.Top > fourthAnchor2.Top Then
                    AreaShape2 = (SoAnchor8.Left * SoAnchor7.Top + SoAnchor7.Left * fourthAnchor2.Top + fourthAnchor2.Left * SoAnchor8.Top) - _
                            (SoAnchor8.Top * SoAnchor7.Left + SoAnchor7.Top * fourthAnchor2.Left + fourthAnchor2.Top * SoAnchor8.Left)
                    AreaShape2 = Math.Abs(AreaShape2) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10 'get real area
                    totalArea = totalArea + AreaShape2
                End If

            End If
        End If
        ' A NaN total, such as one from the square root of a negative product, exits early and
        ' leaves both result boxes with their earlier text.
        If Double.IsNaN(totalArea) Then
            Exit Sub
        End If
        ' Int floors the total, and j is what is left after the whole hectares. 23456 gives Hect
        ' 2, j 3456 and acre CInt(34.56) = 35. CInt rounds halves to even, so 34.5 gives 34, and a
        ' remainder of 9950 or more carries into one more hectare.
        Hect = Int(totalArea / 10000)  'retrieve integer value not floating
        j = totalArea - (Hect * 10000)
        acre = CInt(j / 100)
        ' The rounding in CInt can reach 100, so the carry keeps acre in the range 0 to 99.
        If acre >= 100 Then
            Hect = Hect + 1
            acre = acre - 100
        End If

        txtHector2.Text = CStr(Hect)
        ' The format pads to two digits, so 5 shows as "05".
        txtAcre2.Text = acre.ToString("00")
    End Sub
    ''' <summary>
    ''' Fills the four plot-3 side boxes from counts and spacings, keeping opposite sides equal,
    ''' then recalculates through calcArea3.
    ''' </summary>
    Public Sub calcSides3()
        On Error Resume Next
        ' When Rad_LatDirectionVert3 is checked, east and west get crops per line times crop
        ' spacing, and north and south get line count times line spacing. Otherwise the two
        ' products swap. For 20 crops spaced 50 apart the product is 1000. Math.Round to 0 digits
        ' rounds halves to even, so 12.5 becomes 12.
        If Rad_LatDirectionVert3.Checked = True Then
            TBEastLen3.Text = Math.Round((Val(txtCropinLine3.Text) * Val(txtDist2Crops3.Text)), 0)
            ' West copies the east text instead of recomputing it, so the two boxes always match,
            ' and the same holds for south and north.
            TBWestLen3.Text = TBEastLen3.Text
            TBNorthLen3.Text = Math.Round((Val(txtTotLines3.Text) * Val(txtDist2lines3.Text)), 0)
            TBSouthLen3.Text = TBNorthLen3.Text
        Else
            TBEastLen3.Text = Math.Round((Val(txtTotLines3.Text) * Val(txtDist2lines3.Text)), 0)
            TBWestLen3.Text = TBEastLen3.Text
            TBNorthLen3.Text = Math.Round((Val(txtCropinLine3.Text) * Val(txtDist2Crops3.Text)), 0)
            TBSouthLen3.Text = TBNorthLen3.Text
        End If
        ' calcArea3 runs only after all four boxes are set, so it reads the new lengths.
        calcArea3()
    End Sub

End Class
