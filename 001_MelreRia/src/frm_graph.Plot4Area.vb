' Works out a four-sided plot's area from four typed side lengths and writes it into txtHector4
' and txtAcre4. The base area comes from the side lengths alone. For each edge (west, east, north,
' south) whose first anchor control exists, it then adds or subtracts shoelace areas of the
' polygons traced by that edge's four anchor controls and the plot's corner controls. These pixel
' areas are converted with the form's edpiX, edpiY and TxtScale values. calcSides5 fills the side
' boxes of a second plot from line and crop counts and spacings, then hands off to calcArea5.
Partial Public Class frm_graph
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads control positions and text at call time, so the anchors and corner controls must
    ''' already be placed before this runs. The area stays a Single, and each correction is rounded
    ''' back to Single when it is added.
    ''' </summary>
    Public Sub calcArea4()

        ' Any runtime error is suppressed and execution moves on to the next statement, so a bad
        ' conversion or a missing control does not stop the method.
        On Error Resume Next
        Dim Side1Len As Single
        Dim Side2Len As Single
        Dim Side3Len As Single
        Dim Side4Len As Single
        Dim SemiPerimeter As Single
        Dim totalArea As Single

        ' Val takes only the leading number of the text, so an empty or non-numeric box gives 0
        ' rather than an error.
        Side1Len = Val(TBEastLen4.Text)
        Side2Len = Val(TBWestLen4.Text)
        Side3Len = Val(TBNorthLen4.Text)
        Side4Len = Val(TBSouthLen4.Text)

        ' Example: sides 30, 40, 30, 40 give a semiperimeter of 70.
        SemiPerimeter = (Side1Len + Side2Len + Side3Len + Side4Len) / 2

        ' Brahmagupta's formula, exact for a quadrilateral whose corners lie on a circle. Example:
        ' 30, 40, 30, 40 gives sqrt(40·30·40·30) = 1200. Impossible sides such as 1, 1, 1, 10 give
        ' a negative product (5.5·5.5·5.5·−3.5), so the result is NaN.
        totalArea = CSng(Math.Sqrt((SemiPerimeter - Side1Len) * (SemiPerimeter - Side2Len) * (SemiPerimeter - Side3Len) * (SemiPerimeter - Side4Len)))

        ' Only the first west anchor is null-checked, and the other three are read as if present.
        ' Smaller Left means further west, so west anchors lying left of the corners bulge
        ' outward.
        If WeAnchor13 IsNot Nothing Then
            ' When both anchors at either end lie outward of their nearest corner, the whole edge
            ' is treated as bulging out. In that case one six-point polygon is measured from the
            ' second corner, through anchors 13 to 16, to the first corner.
            If (WeAnchor13.Left < secondAnchor4.Left And WeAnchor14.Left < secondAnchor4.Left) Or (WeAnchor15.Left < firstAnchor4.Left And WeAnchor16.Left < firstAnchor4.Left) Or (WeAnchor13.Left < secondAnchor4.Left And WeAnchor14.Left < secondAnchor4.Left And WeAnchor15.Left < secondAnchor4.Left) Or (WeAnchor14.Left < firstAnchor4.Left And WeAnchor15.Left < firstAnchor4.Left And WeAnchor16.Left < firstAnchor4.Left) Then

                ' Shoelace formula: the sum of x_i·y_(i+1) minus y_i·x_(i+1) around the closed
                ' polygon, using control Left as x and Top as y. Halving its absolute value gives
                ' the area in square pixels whatever the winding order.
                Dim AreaX3 = CDbl(secondAnchor4.Left * WeAnchor13.Top + WeAnchor13.Left * WeAnchor14.Top + WeAnchor14.Left * WeAnchor15.Top + WeAnchor15.Left * WeAnchor16.Top + WeAnchor16.Left * firstAnchor4.Top + firstAnchor4.Left * secondAnchor4.Top - secondAnchor4.Top * WeAnchor13.Left - WeAnchor13.Top * WeAnchor14.Left - WeAnchor14.Top * WeAnchor15.Left - WeAnchor15.Top * WeAnchor16.Left - WeAnchor16.Top * firstAnchor4.Left - firstAnchor4.Top * secondAnchor4.Left)
                AreaX3 = Math.Abs(AreaX3) / 2
                ' Converts square pixels by dividing by the product of edpiY·0.0394 and
                ' edpiX·0.0394, each rounded to an integer, then scaling by TxtScale/10. Example:
                ' both values 96 give 3.7824, rounded to 4, so the divisor is 16. A 1600 px²
                ' polygon with scale 10 becomes 100.
                AreaX3 = AreaX3 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                totalArea = CSng(totalArea + AreaX3)
            Else
                ' Mixed case: the quadrilateral of the four anchors alone is measured first. Its
                ' sign is then chosen from where the two middle anchors sit.
                Dim AreaX2 = CDbl(WeAnchor13.Left * WeAnchor14.Top + WeAnchor14.Left * WeAnchor15.Top + WeAnchor15.Left * WeAnchor16.Top + WeAnchor16.Left * WeAnchor13.Top - WeAnchor13.Top * WeAnchor14.Left - WeAnchor14.Top * WeAnchor15.Left - WeAnchor15.Top * WeAnchor16.Left - WeAnchor16.Top * WeAnchor13.Left)
                AreaX2 = Math.Abs(AreaX2) / 2
                AreaX2 = AreaX2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10

                ' Both middle anchors outward adds the quadrilateral, and both inward subtracts
                ' it. If one is each way, neither happens and only the end triangles below count.
                If WeAnchor14.Left < secondAnchor4.Left And WeAnchor15.Left < firstAnchor4.Left Then
                    totalArea = CSng(totalArea + AreaX2)
                ElseIf WeAnchor14.Left > secondAnchor4.Left And WeAnchor15.Left > firstAnchor4.Left Then
                    totalArea = CSng(totalArea - AreaX2)
                End If

                ' If the first anchor pokes outward past the second corner, the triangle formed by
                ' anchor 13, anchor 14 and that corner is added.
                If WeAnchor13.Left < secondAnchor4.Left Then
                    Dim AreaX1 = CDbl(WeAnchor13.Left * WeAnchor14.Top + WeAnchor14.Left * secondAnchor4.Top + secondAnchor4.Left * WeAnchor13.Top - WeAnchor13.Top * WeAnchor14.Left - WeAnchor14.Top * secondAnchor4.Left - secondAnchor4.Top * WeAnchor13.Left)
                    AreaX1 = Math.Abs(AreaX1) / 2
                    AreaX1 = AreaX1 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                    totalArea = CSng(totalArea + AreaX1)
                End If

                ' Same for the last anchor against the first corner, using the triangle of anchors
                ' 16 and 15 with that corner.
                If WeAnchor16.Left < firstAnchor4.Left Then
                    Dim AreaX4 = CDbl(WeAnchor16.Left * WeAnchor15.Top + WeAnchor15.Left * firstAnchor4.Top + firstAnchor4.Left * WeAnchor16.Top - WeAnchor16.Top * WeAnchor15.Left - WeAnchor15.Top * firstAnchor4.Left - firstAnchor4.Top * WeAnchor16.Left)
                    AreaX4 = Math.Abs(AreaX4) / 2
                    AreaX4 = AreaX4 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10

                    totalArea = CSng(totalArea + AreaX4)
                End If

            End If
        End If

        ' East edge mirrors the west logic using thirdAnchor4 and fourthAnchor4. Here a larger
        ' Left is outward, so every comparison is reversed.
        If EaAnchor13 IsNot Nothing Then
            ' All-outward test for the east edge; when true, a single six-point polygon runs from
            ' the third corner, through anchors 13 to 16, to the fourth corner.
            If (EaAnchor13.Left > thirdAnchor4.Left And EaAnchor14.Left > thirdAnchor4.Left) Or (EaAnchor15.Left > fourthAnchor4.Left And EaAnchor16.Left > fourthAnchor4.Left) Or (EaAnchor13.Left > thirdAnchor4.Left And EaAnchor14.Left > thirdAnchor4.Left And EaAnchor15.Left > thirdAnchor4.Left) Or (EaAnchor14.Left > fourthAnchor4.Left And EaAnchor15.Left > fourthAnchor4.Left And EaAnchor16.Left > fourthAnchor4.Left) Then
                Dim AreaX3 = CDbl(thirdAnchor4.Left * EaAnchor13.Top + EaAnchor13.Left * EaAnchor14.Top + EaAnchor14.Left * EaAnchor15.Top + EaAnchor15.Left * EaAnchor16.Top + EaAnchor16.Left * fourthAnchor4.Top + fourthAnchor4.Left * thirdAnchor4.Top - thirdAnchor4.Top * EaAnchor13.Left - EaAnchor13.Top * EaAnchor14.Left - EaAnchor14.Top * EaAnchor15.Left - EaAnchor15.Top * EaAnchor16.Left - EaAnchor16.Top * fourthAnchor4.Left - fourthAnchor4.Top * thirdAnchor4.Left)
                AreaX3 = Math.Abs(AreaX3) / 2
                AreaX3 = AreaX3 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                totalArea = CSng(totalArea + AreaX3)
            Else
                Dim AreaX2 = CDbl(EaAnchor13.Left * EaAnchor14.Top + EaAnchor14.Left * EaAnchor15.Top + EaAnchor15.Left * EaAnchor16.Top + EaAnchor16.Left * EaAnchor13.Top - EaAnchor13.Top * EaAnchor14.Left - EaAnchor14.Top * EaAnchor15.Left - EaAnchor15.Top * EaAnchor16.Left - EaAnchor16.Top * EaAnchor13.Left)
                AreaX2 = Math.Abs(AreaX2) / 2
                AreaX2 = AreaX2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10

                ' Both middle anchors right of their corners adds the quadrilateral; both left of
                ' them subtracts it.
                If EaAnchor14.Left > thirdAnchor4.Left And EaAnchor15.Left > fourthAnchor4.Left Then
                    totalArea = CSng(totalArea + AreaX2)
                ElseIf EaAnchor14.Left < thirdAnchor4.Left And EaAnchor15.Left < fourthAnchor4.Left Then
                    totalArea = CSng(totalArea - AreaX2)
                End If

                If EaAnchor13.Left > thirdAnchor4.Left Then
                    Dim AreaX1 = CDbl(EaAnchor13.Left * EaAnchor14.Top + EaAnchor14.Left * thirdAnchor4.Top + thirdAnchor4.Left * EaAnchor13.Top - EaAnchor13.Top * EaAnchor14.Left - EaAnchor14.Top * thirdAnchor4.Left - thirdAnchor4.Top * EaAnchor13.Left)
                    AreaX1 = Math.Abs(AreaX1) / 2
                    AreaX1 = AreaX1 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                    totalArea = CSng(totalArea + AreaX1)
                End If

                If EaAnchor16.Left > fourthAnchor4.Left Then
                    Dim AreaX4 = CDbl(EaAnchor16.Left * EaAnchor15.Top + EaAnchor15.Left * fourthAnchor4.Top + fourthAnchor4.Left * EaAnchor16.Top - EaAnchor16.Top * EaAnchor15.Left - EaAnchor15.Top * fourthAnchor4.Left - fourthAnchor4.Top * EaAnchor16.Left)
                    AreaX4 = Math.Abs(AreaX4) / 2
                    AreaX4 = AreaX4 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10

                    totalArea = CSng(totalArea + AreaX4)
                End If

            End If
        End If

        ' North edge uses Top instead of Left, between secondAnchor4 and thirdAnchor4. A smaller
        ' Top, higher on screen, counts as outward.
        If NoAnchor13 IsNot Nothing Then
            ' All-outward test for the north edge; when true, a six-point polygon from the second
            ' corner through the anchors to the third corner is measured.
            If (NoAnchor13.Top < secondAnchor4.Top And NoAnchor14.Top < secondAnchor4.Top) Or (NoAnchor15.Top < thirdAnchor4.Top And NoAnchor16.Top < thirdAnchor4.Top) Or (NoAnchor13.Top < secondAnchor4.Top And NoAnchor14.Top < secondAnchor4.Top And NoAnchor15.Top < secondAnchor4.Top) Or (NoAnchor14.Top < thirdAnchor4.Top And NoAnchor15.Top < thirdAnchor4.Top And NoAnchor16.Top < thirdAnchor4.Top) Then
                Dim AreaX3 = CDbl(secondAnchor4.Left * NoAnchor13.Top + NoAnchor13.Left * NoAnchor14.Top + NoAnchor14.Left * NoAnchor15.Top + NoAnchor15.Left * NoAnchor16.Top + NoAnchor16.Left * thirdAnchor4.Top + thirdAnchor4.Left * secondAnchor4.Top - secondAnchor4.Top * NoAnchor13.Left - NoAnchor13.Top * NoAnchor14.Left - NoAnchor14.Top * NoAnchor15.Left - NoAnchor15.Top * NoAnchor16.Left - NoAnchor16.Top * thirdAnchor4.Left - thirdAnchor4.Top * secondAnchor4.Left)
                AreaX3 = Math.Abs(AreaX3) / 2
                AreaX3 = AreaX3 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                totalArea = CSng(totalArea + AreaX3)
            Else
                Dim AreaX2 = CDbl(NoAnchor13.Left * NoAnchor14.Top + NoAnchor14.Left * NoAnchor15.Top + NoAnchor15.Left * NoAnchor16.Top + NoAnchor16.Left * NoAnchor13.Top - NoAnchor13.Top * NoAnchor14.Left - NoAnchor14.Top * NoAnchor15.Left - NoAnchor15.Top * NoAnchor16.Left - NoAnchor16.Top * NoAnchor13.Left)
                AreaX2 = Math.Abs(AreaX2) / 2
                AreaX2 = AreaX2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                ' Both middle anchors below their corners subtracts the quadrilateral; both above
                ' adds it.
                If NoAnchor14.Top > secondAnchor4.Top And NoAnchor15.Top > thirdAnchor4.Top Then
                    totalArea = CSng(totalArea - AreaX2)
                ElseIf NoAnchor14.Top < secondAnchor4.Top And NoAnchor15.Top < thirdAnchor4.Top Then
                    totalArea = CSng(totalArea + AreaX2)
                End If

                If NoAnchor13.Top < secondAnchor4.Top Then
                    Dim AreaX1 = CDbl(NoAnchor13.Left * NoAnchor14.Top + NoAnchor14.Left * secondAnchor4.Top + secondAnchor4.Left * NoAnchor13.Top - NoAnchor13.Top * NoAnchor14.Left - NoAnchor14.Top * secondAnchor4.Left - secondAnchor4.Top * NoAnchor13.Left)
                    AreaX1 = Math.Abs(AreaX1) / 2
                    AreaX1 = AreaX1 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                    totalArea = CSng(totalArea + AreaX1)
                End If

                If NoAnchor16.Top < thirdAnchor4.Top Then
                    Dim AreaX4 = CDbl(NoAnchor16.Left * NoAnchor15.Top + NoAnchor15.Left * thirdAnchor4.Top + thirdAnchor4.Left * NoAnchor16.Top - NoAnchor16.Top * NoAnchor15.Left - NoAnchor15.Top * thirdAnchor4.Left - thirdAnchor4.Top * NoAnchor16.Left)
                    AreaX4 = Math.Abs(AreaX4) / 2
                    AreaX4 = AreaX4 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                    totalArea = CSng(totalArea + AreaX4)
                End If
            End If
        End If

        ' South edge runs between firstAnchor4 and fourthAnchor4, and a larger Top, lower on
        ' screen, counts as outward.
        If SoAnchor13 IsNot Nothing Then
            If (SoAnchor13.Top > firstAnchor4.Top And SoAnchor14.Top > firstAnchor4.Top) Or (SoAnchor15.Top > fourthAnchor4.Top And SoAnchor16.Top > fourthAnchor4.Top) Or (SoAnchor13.Top > firstAnchor4.Top And SoAnchor14.Top > firstAnchor4.Top And SoAnchor15.Top > firstAnchor4.Top) Or (SoAnchor14.Top > fourthAnchor4.Top And SoAnchor15.Top > fourthAnchor4.Top And SoAnchor16.Top > fourthAnchor4.Top) Then
                Dim AreaX3 = CDbl(firstAnchor4.Left * SoAnchor13.Top + SoAnchor13.Left * SoAnchor14.Top + SoAnchor14.Left * SoAnchor15.Top + SoAnchor15.Left * SoAnchor16.Top + SoAnchor16.Left * fourthAnchor4.Top + fourthAnchor4.Left * firstAnchor4.Top - firstAnchor4.Top * SoAnchor13.Left - SoAnchor13.Top * SoAnchor14.Left - SoAnchor14.Top * SoAnchor15.Left - SoAnchor15.Top * SoAnchor16.Left - SoAnchor16.Top * fourthAnchor4.Left - fourthAnchor4.Top * firstAnchor4.Left)
                AreaX3 = Math.Abs(AreaX3) / 2
                AreaX3 = AreaX3 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                totalArea = CSng(totalArea + AreaX3)
            Else
                Dim AreaX2 = CDbl(SoAnchor13.Left * SoAnchor14.Top + SoAnchor14.Left * SoAnchor15.Top + SoAnchor15.Left * SoAnchor16.Top + SoAnchor16.Left * SoAnchor13.Top - SoAnchor13.Top * SoAnchor14.Left - SoAnchor14.Top * SoAnchor15.Left - SoAnchor15.Top * SoAnchor16.Left - SoAnchor16.Top * SoAnchor13.Left)
                AreaX2 = Math.Abs(AreaX2) / 2
                AreaX2 = AreaX2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                ' Both middle anchors below their corners adds the quadrilateral; both above
                ' subtracts it.
                If SoAnchor14.Top > firstAnchor4.Top And SoAnchor15.Top > fourthAnchor4.Top Then
                    totalArea = CSng(totalArea + AreaX2)
                ElseIf SoAnchor14.Top < firstAnchor4.Top And SoAnchor15.Top < fourthAnchor4.Top Then
                    totalArea = CSng(totalArea - AreaX2)
                End If

                If SoAnchor13.Top > firstAnchor4.Top Then
                    Dim AreaX1 = CDbl(SoAnchor13.Left * SoAnchor14.Top + SoAnchor14.Left * firstAnchor4.Top + firstAnchor4.Left * SoAnchor13.Top - SoAnchor13.Top * SoAnchor14.Left - SoAnchor14.Top * firstAnchor4.Left - firstAnchor4.Top * SoAnchor13.Left)
                    AreaX1 = Math.Abs(AreaX1) / 2
                    AreaX1 = AreaX1 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                    totalArea = CSng(totalArea + AreaX1)
                End If

                If SoAnchor16.Top > fourthAnchor4.Top Then
                    Dim AreaX4 = CDbl(SoAnchor16.Left * SoAnchor15.Top + SoAnchor15.Left * fourthAnchor4.Top + fourthAnchor4.Left * SoAnchor16.Top - SoAnchor16.Top * SoAnchor15.Left - SoAnchor15.Top * fourthAnchor4.Left - fourthAnchor4.Top * SoAnchor16.Left)
                    AreaX4 = Math.Abs(AreaX4) / 2
                    AreaX4 = AreaX4 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                    totalArea = CSng(totalArea + AreaX4)
                End If
            End If
        End If

        ' NaN from the side-length formula carries through every addition. When it appears, the
        ' output boxes keep their previous values.
        If Double.IsNaN(totalArea) = True Then Return

        Dim tempHectare As Integer, PT As Single
        Dim TempAcres As Integer

        ' Int floors the area to whole units of 10000, and PT keeps the remainder. Example: 23456
        ' gives 2 and a remainder of 3456.
        tempHectare = CInt(Int(totalArea / 10000))
        PT = totalArea - (tempHectare * 10000)
        ' The remainder is counted in hundreds and rounded, with midpoints going to the even
        ' value. Example: 3456 gives 34.56, which rounds to 35.
        TempAcres = CInt(Math.Round((PT / 100)))
        ' Rounding can reach 100, so it carries into the larger unit. Example: 19960 gives 1 and
        ' 99.6, which rounds to 100 and becomes 2 and 0.
        If TempAcres >= 100 Then
            tempHectare = tempHectare + 1
            TempAcres = TempAcres - 100
        End If
        ' The second box is always padded to two digits, so 5 shows as "05".
        txtHector4.Text = CStr(tempHectare)
        txtAcre4.Text = TempAcres.ToString("00")

    End Sub

    ''' <summary>
    ''' Fills plot 5's four side boxes from crop and line counts. Opposite sides are always set
    ''' equal, so the shape is a rectangle. Each product is rounded to a whole number with midpoints
    ''' going to even. Errors are suppressed as in calcArea4.
    ''' </summary>
    Public Sub calcSides5()

        On Error Resume Next


        ' With the vertical option checked, east/west come from crops per line × crop spacing and
        ' north/south from line count × line spacing. Example: 12 × 2.5 = 30 and 8 × 3 = 24. The
        ' else branch swaps the two products between the pairs.
        If Rad_LatDirectionVert5.Checked = True Then
            TBEastLen5.Text = CStr(Math.Round(Val(txtCropinLine5.Text) * Val(txtDist2Crops5.Text), 0))
            TBWestLen5.Text = TBEastLen5.Text
            TBNorthLen5.Text = CStr(Math.Round((Val(txtTotLines5.Text) * Val(txtDist2lines5.Text)), 0))
            TBSouthLen5.Text = TBNorthLen5.Text
        Else
            TBEastLen5.Text = CStr(Math.Round((Val(txtTotLines5.Text) * Val(txtDist2lines5.Text)), 0))
            TBWestLen5.Text = TBEastLen5.Text
            TBNorthLen5.Text = CStr(Math.Round(Val(txtCropinLine5.Text) * Val(txtDist2Crops5.Text), 0))
            TBSouthLen5.Text = TBNorthLen5.Text
        End If

        ' Recalculates plot 5 only after all four side boxes hold their new values.
        calcArea5()

    End Sub
End Class
