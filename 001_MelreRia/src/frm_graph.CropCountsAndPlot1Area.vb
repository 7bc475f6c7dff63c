' Turns field dimensions typed on the form into crop-line and plant counts, turns counts back into
' side lengths, and works out a plot's area from those sides plus anchor controls placed around
' its edges. The calccrops routines read side lengths and spacings and write line, per-line and
' total counts. calcSides1 and calcSides2 go the other way, writing all four side boxes from the
' counts and then calling the matching area routine. calcArea1 starts from the four side lengths
' and adds or removes polygon pieces, found by comparing each edge's four anchors with the corner
' anchors, then writes the result as a whole part and a two-digit remainder. All state lives in
' the form's text boxes, radio buttons and anchor controls, so each routine must run after the
' boxes it reads are filled.
Partial Public Class frm_graph
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Splits plot 5 into crop lines. One side length, chosen by Rad_LatDirectionVert5, is divided
    ''' by the line spacing and the other by the plant spacing, each rounded by Math.Round's default
    ''' half-to-even rule. Example: north 30 at line spacing 1.2 and west 20 at plant spacing 0.5
    ''' give 25 lines of 40 plants, 1000 in all.
    ''' </summary>
    Public Sub calccrops5()
        Try
            ' Counts are filled in only when the set type on mdiForm is neither of the two listed
            ' values; for those two types the boxes keep whatever they already held.
            If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then
                ' With vertical lines the north length gives the number of lines and the west
                ' length gives the plants in each line; the other branch swaps the two sides.
                If Me.Rad_LatDirectionVert5.Checked = True Then
                    ' Val turns empty or non-numeric text into 0, and Double division by 0 gives
                    ' an infinite or NaN value rather than an exception, so the Catch does not see
                    ' a zero spacing and the box shows that value instead.
                    Me.txtTotLines5.Text = Math.Round(Val(Me.TBNorthLen5.Text) / Val(Me.txtDist2lines5.Text))
                    Me.txtCropinLine5.Text = Math.Round(Val(Me.TBWestLen5.Text) / Val(Me.txtDist2Crops5.Text))
                Else
                    Me.txtTotLines5.Text = Math.Round(Val(Me.TBWestLen5.Text) / Val(Me.txtDist2lines5.Text))
                    Me.txtCropinLine5.Text = Math.Round(Val(Me.TBNorthLen5.Text) / Val(Me.txtDist2Crops5.Text))
                End If


                ' The total is the product of the two rounded counts just written, so it matches
                ' the two numbers shown rather than the unrounded quotients.
                Me.txtTotCrops5.Text = Math.Round(Val(Me.txtTotLines5.Text) * Val(Me.txtCropinLine5.Text))
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same computation as calccrops5, using the plot 6 controls.
    ''' </summary>
    Public Sub calccrops6()
        Try
            If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then
                If Me.Rad_LatDirectionVert6.Checked = True Then
                    Me.txtTotLines6.Text = Math.Round(Val(Me.TBNorthLen6.Text) / Val(Me.txtDist2lines6.Text))
                    Me.txtCropinLine6.Text = Math.Round(Val(Me.TBWestLen6.Text) / Val(Me.txtDist2Crops6.Text))
                Else
                    Me.txtTotLines6.Text = Math.Round(Val(Me.TBWestLen6.Text) / Val(Me.txtDist2lines6.Text))
                    Me.txtCropinLine6.Text = Math.Round(Val(Me.TBNorthLen6.Text) / Val(Me.txtDist2Crops6.Text))
                End If


                Me.txtTotCrops6.Text = Math.Round(Val(Me.txtTotLines6.Text) * Val(Me.txtCropinLine6.Text))
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Reverses the crop count for plot 1: each side length is a count times its spacing, rounded,
    ''' and opposite sides are set equal so the plot is a rectangle. Example: with vertical lines,
    ''' 25 lines at 1.2 and 40 plants at 0.5 give north and south 30, east and west 20.
    ''' </summary>
    Public Sub calcSides1()
        On Error Resume Next
        ' When no lines are entered, the sides and the area are left untouched rather than reset
        ' to zero.
        If Val(Me.txtTotLines1.Text) <> 0 Then
            If Me.Rad_LatDirectionVert1.Checked = True Then
                Me.TBEastLen1.Text = Math.Round(Val(Me.txtCropinLine1.Text) * Val(Me.txtDist2Crops1.Text))
                Me.TBWestLen1.Text = TBEastLen1.Text
                Me.TBNorthLen1.Text = Math.Round(Val(Me.txtTotLines1.Text) * Val(Me.txtDist2lines1.Text))
                Me.TBSouthLen1.Text = TBNorthLen1.Text
            Else
                Me.TBEastLen1.Text = Math.Round(Val(Me.txtTotLines1.Text) * Val(Me.txtDist2lines1.Text))
                Me.TBWestLen1.Text = TBEastLen1.Text
                Me.TBNorthLen1.Text = Math.Round(Val(Me.txtCropinLine1.Text) * Val(Me.txtDist2Crops1.Text))
                Me.TBSouthLen1.Text = TBNorthLen1.Text
            End If

            ' The area is recalculated only when the sides were rewritten, which is why this call
            ' sits inside the line-count check.
            calcArea1()
        End If
    End Sub
    ''' <summary>
    ''' Computes plot 1's area. The base comes from the four side lengths. Then, for each edge whose
    ''' first anchor (WeAnchor1, EaAnchor1, NoAnchor1, SoAnchor1) exists, polygon areas measured
    ''' from anchor control positions are added or removed, after conversion with edpiX, edpiY and
    ''' TxtScale. Under On Error Resume Next a failing statement is skipped and the rest keep
    ''' running.
    ''' </summary>
    Public Sub calcArea1()
        On Error Resume Next
        Dim totalArea As Single
        Dim s, a, b, c, d As Single
        Dim eAcre, eHector As Integer
        Dim pieceArea As Double
        a = Val(Me.TBEastLen1.Text)
        b = Val(Me.TBWestLen1.Text)
        c = Val(Me.TBNorthLen1.Text)
        d = Val(Me.TBSouthLen1.Text)

        ' The semi-perimeter and Brahmagupta's product give the exact area of a rectangle. With
        ' east and west 20 and north and south 30, s is 50 and the product is 30·30·20·20, whose
        ' root is 600, the same as 20 × 30.
        s = (a + b + c + d) / 2
        ' If the sides cannot close, for example 100, 1, 1, 1, one factor is negative and
        ' Math.Sqrt returns NaN. That NaN carries through every addition and is caught by the
        ' check before the output.
        totalArea = Math.Sqrt(((s - a) * (s - b) * (s - c) * (s - d)))

        ' Only WeAnchor1 is tested for Nothing; the other west anchors and the corner anchors are
        ' used as they are.
        If Not WeAnchor1 Is Nothing Then
            ' And binds tighter than Or, so this is four alternative groups, and neither operator
            ' short-circuits, so every Left() call runs. A group holds when its outer west anchors
            ' lie left of the neighbouring corner: WeAnchor1 and WeAnchor2 past secondAnchor1, or
            ' WeAnchor3 and WeAnchor4 past firstAnchor1, or three in a row past either corner.
            If WeAnchor1.Left() < secondAnchor1.Left() And WeAnchor2.Left() < secondAnchor1.Left() Or WeAnchor3.Left() < firstAnchor1.Left() And WeAnchor4.Left() < firstAnchor1.Left() Or WeAnchor1.Left() < secondAnchor1.Left() And WeAnchor2.Left() < secondAnchor1.Left() And WeAnchor3.Left() < secondAnchor1.Left() Or WeAnchor2.Left() < firstAnchor1.Left() And WeAnchor3.Left() < firstAnchor1.Left() And WeAnchor4.Left() < firstAnchor1.Left() Then
                ' Shoelace sum over the six-point loop secondAnchor1, WeAnchor1 to WeAnchor4,
                ' firstAnchor1, using each control's Left and Top pixel position. The whole bulge
                ' is counted as added area.
                pieceArea = secondAnchor1.Left() * WeAnchor1.Top() + WeAnchor1.Left() * WeAnchor2.Top() + WeAnchor2.Left() * WeAnchor3.Top() + WeAnchor3.Left() * WeAnchor4.Top() + WeAnchor4.Left() * firstAnchor1.Top() + firstAnchor1.Left() * secondAnchor1.Top() - (secondAnchor1.Top() * WeAnchor1.Left() + WeAnchor1.Top() * WeAnchor2.Left() + WeAnchor2.Top() * WeAnchor3.Left() + WeAnchor3.Top() * WeAnchor4.Left() + WeAnchor4.Top() * firstAnchor1.Left() + firstAnchor1.Top() * secondAnchor1.Left())
                ' Taking the absolute value and halving gives the pixel area whatever the winding
                ' direction. It is then divided by the product of the two edpi factors, each
                ' rounded to a whole number by CInt, and multiplied by TxtScale over 10. Every
                ' shoelace sum below uses the same conversion.
                pieceArea = Math.Abs(pieceArea) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10

                totalArea = totalArea + pieceArea
            Else
                ' Otherwise the four west anchors on their own form a quadrilateral, and the next
                ' test decides its sign.
                pieceArea = WeAnchor1.Left() * WeAnchor2.Top() + WeAnchor2.Left() * WeAnchor3.Top() + WeAnchor3.Left() * WeAnchor4.Top() + WeAnchor4.Left() * WeAnchor1.Top() - (WeAnchor1.Top() * WeAnchor2.Left() + WeAnchor2.Top() * WeAnchor3.Left() + WeAnchor3.Top() * WeAnchor4.Left() + WeAnchor4.Top() * WeAnchor1.Left())
                pieceArea = Math.Abs(pieceArea) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10

                ' The quadrilateral is added if both middle anchors lie outside their corners and
                ' removed if both lie inside. If they straddle the corners it contributes nothing.
                If WeAnchor2.Left() < secondAnchor1.Left() And WeAnchor3.Left() < firstAnchor1.Left() Then
                    totalArea = totalArea + pieceArea
                ElseIf WeAnchor2.Left() > secondAnchor1.Left() And WeAnchor3.Left() > firstAnchor1.Left() Then
                    totalArea = totalArea - pieceArea
                End If


                ' A triangle between an end anchor and its neighbouring corner is added only when
                ' that end anchor lies outside. This test and the next run whichever sign the
                ' quadrilateral received.
                If WeAnchor1.Left() < secondAnchor1.Left() Then
                    pieceArea = WeAnchor1.Left() * WeAnchor2.Top() + WeAnchor2.Left() * secondAnchor1.Top() + secondAnchor1.Left() * WeAnchor1.Top() - (WeAnchor1.Top() * WeAnchor2.Left() + WeAnchor2.Top() * secondAnchor1.Left() + secondAnchor1.Top() * WeAnchor1.Left())
                    pieceArea = Math.Abs(pieceArea) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                    totalArea = totalArea + pieceArea
                End If

                ' The matching triangle at the firstAnchor1 end, built from WeAnchor4, WeAnchor3
                ' and that corner.
                If WeAnchor4.Left() < firstAnchor1.Left() Then
                    pieceArea = WeAnchor4.Left() * WeAnchor3.Top() + WeAnchor3.Left() * firstAnchor1.Top() + firstAnchor1.Left() * WeAnchor4.Top() - (WeAnchor4.Top() * WeAnchor3.Left() + WeAnchor3.Top() * firstAnchor1.Left() + firstAnchor1.Top() * WeAnchor4.Left())
                    pieceArea = Math.Abs(pieceArea) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                    totalArea = totalArea + pieceArea
                End If
            End If
        End If
        ' The east edge repeats the west logic with the comparisons mirrored: outside means a
        ' larger Left than thirdAnchor1 or fourthAnchor1.
        If Not EaAnchor1 Is Nothing Then
            If EaAnchor1.Left() > thirdAnchor1.Left() And EaAnchor2.Left() > thirdAnchor1.Left() Or EaAnchor3.Left() > fourthAnchor1.Left() And EaAnchor4.Left() > fourthAnchor1.Left() Or EaAnchor1.Left() > thirdAnchor1.Left() And EaAnchor2.Left() > thirdAnchor1.Left() And EaAnchor3.Left() > thirdAnchor1.Left() Or EaAnchor2.Left() > fourthAnchor1.Left() And EaAnchor3.Left() > fourthAnchor1.Left() And EaAnchor4.Left() > fourthAnchor1.Left() Then
                pieceArea = thirdAnchor1.Left() * EaAnchor1.Top() + EaAnchor1.Left() * EaAnchor2.Top() + EaAnchor2.Left() * EaAnchor3.Top() + EaAnchor3.Left() * EaAnchor4.Top() + EaAnchor4.Left() * fourthAnchor1.Top() + fourthAnchor1.Left() * thirdAnchor1.Top() - (thirdAnchor1.Top() * EaAnchor1.Left() + EaAnchor1.Top() * EaAnchor2.Left() + EaAnchor2.Top() * EaAnchor3.Left() + EaAnchor3.Top() * EaAnchor4.Left() + EaAnchor4.Top() * fourthAnchor1.Left() + fourthAnchor1.Top() * thirdAnchor1.Left())
                pieceArea = Math.Abs(pieceArea) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10

                totalArea = totalArea + pieceArea
            Else
                pieceArea = EaAnchor1.Left() * EaAnchor2.Top() + EaAnchor2.Left() * EaAnchor3.Top() + EaAnchor3.Left() * EaAnchor4.Top() + EaAnchor4.Left() * EaAnchor1.Top() - (EaAnchor1.Top() * EaAnchor2.Left() + EaAnchor2.Top() * EaAnchor3.Left() + EaAnchor3.Top() * EaAnchor4.Left() + EaAnchor4.Top() * EaAnchor1.Left())
                pieceArea = Math.Abs(pieceArea) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10


                If EaAnchor2.Left() > thirdAnchor1.Left() And EaAnchor3.Left() > fourthAnchor1.Left() Then
                    totalArea = totalArea + pieceArea
                ElseIf EaAnchor2.Left() < thirdAnchor1.Left() And EaAnchor3.Left() < fourthAnchor1.Left() Then
                    totalArea = totalArea - pieceArea
                End If


                If EaAnchor1.Left() > thirdAnchor1.Left() Then
                    pieceArea = EaAnchor1.Left() * EaAnchor2.Top() + EaAnchor2.Left() * thirdAnchor1.Top() + thirdAnchor1.Left() * EaAnchor1.Top() - (EaAnchor1.Top() * EaAnchor2.Left() + EaAnchor2.Top() * thirdAnchor1.Left() + thirdAnchor1.Top() * EaAnchor1.Left())
                    pieceArea = Math.Abs(pieceArea) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                    totalArea = totalArea + pieceArea
                End If

                If EaAnchor4.Left() > fourthAnchor1.Left() Then
                    pieceArea = EaAnchor4.Left() * EaAnchor3.Top() + EaAnchor3.Left() * fourthAnchor1.Top() + fourthAnchor1.Left() * EaAnchor4.Top() - (EaAnchor4.Top() * EaAnchor3.Left() + EaAnchor3.Top() * fourthAnchor1.Left() + fourthAnchor1.Top() * EaAnchor4.Left())
                    pieceArea = Math.Abs(pieceArea) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                    totalArea = totalArea + pieceArea
                End If
            End If
        End If
        ' The north edge compares Top instead of Left. Outside means a smaller Top than
        ' secondAnchor1 or thirdAnchor1, because a control's Top grows downward on the form.
        If Not NoAnchor1 Is Nothing Then
            If NoAnchor1.Top() < secondAnchor1.Top() And NoAnchor2.Top() < secondAnchor1.Top() Or NoAnchor3.Top() < thirdAnchor1.Top() And NoAnchor4.Top() < thirdAnchor1.Top() Or NoAnchor1.Top() < secondAnchor1.Top() And NoAnchor2.Top() < secondAnchor1.Top() And NoAnchor3.Top() < secondAnchor1.Top() Or NoAnchor2.Top() < thirdAnchor1.Top() And NoAnchor3.Top() < thirdAnchor1.Top() And NoAnchor4.Top() < thirdAnchor1.Top() Then
                pieceArea = secondAnchor1.Left() * NoAnchor1.Top() + NoAnchor1.Left() * NoAnchor2.Top() + NoAnchor2.Left() * NoAnchor3.Top() + NoAnchor3.Left() * NoAnchor4.Top() + NoAnchor4.Left() * thirdAnchor1.Top() + thirdAnchor1.Left() * secondAnchor1.Top() - (secondAnchor1.Top() * NoAnchor1.Left() + NoAnchor1.Top() * NoAnchor2.Left() + NoAnchor2.Top() * NoAnchor3.Left() + NoAnchor3.Top() * NoAnchor4.Left() + NoAnchor4.Top() * thirdAnchor1.Left() + thirdAnchor1.Top() * secondAnchor1.Left())
                pieceArea = Math.Abs(pieceArea) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10

                totalArea = totalArea + pieceArea
            Else
                pieceArea = NoAnchor1.Left() * NoAnchor2.Top() + NoAnchor2.Left() * NoAnchor3.Top() + NoAnchor3.Left() * NoAnchor4.Top() + NoAnchor4.Left() * NoAnchor1.Top() - (NoAnchor1.Top() * NoAnchor2.Left() + NoAnchor2.Top() * NoAnchor3.Left() + NoAnchor3.Top() * NoAnchor4.Left() + NoAnchor4.Top() * NoAnchor1.Left())
                pieceArea = Math.Abs(pieceArea) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10


                ' Same rule as the west edge with the branches in the other order: middle anchors
                ' below their corners remove the quadrilateral, and anchors above add it.
                If NoAnchor2.Top() > secondAnchor1.Top() And NoAnchor3.Top() > thirdAnchor1.Top() Then
                    totalArea = totalArea - pieceArea
                ElseIf NoAnchor2.Top() < secondAnchor1.Top() And NoAnchor3.Top() < thirdAnchor1.Top() Then
                    totalArea = totalArea + pieceArea
                End If


                If NoAnchor1.Top() < secondAnchor1.Top() Then
                    pieceArea = NoAnchor1.Left() * NoAnchor2.Top() + NoAnchor2.Left() * secondAnchor1.Top() + secondAnchor1.Left() * NoAnchor1.Top() - (NoAnchor1.Top() * NoAnchor2.Left() + NoAnchor2.Top() * secondAnchor1.Left() + secondAnchor1.Top() * NoAnchor1.Left())
                    pieceArea = Math.Abs(pieceArea) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                    totalArea = totalArea + pieceArea
                End If

                If NoAnchor4.Top() < thirdAnchor1.Top() Then
                    pieceArea = NoAnchor4.Left() * NoAnchor3.Top() + NoAnchor3.Left() * thirdAnchor1.Top() + thirdAnchor1.Left() * NoAnchor4.Top() - (NoAnchor4.Top() * NoAnchor3.Left() + NoAnchor3.Top() * thirdAnchor1.Left() + thirdAnchor1.Top() * NoAnchor4.Left())
                    pieceArea = Math.Abs(pieceArea) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                    totalArea = totalArea + pieceArea
                End If
            End If
        End If
        ' On the south edge, outside means a larger Top than firstAnchor1 or fourthAnchor1; the
        ' pieces are built exactly as for the other edges.
        If Not SoAnchor1 Is Nothing Then
            If SoAnchor1.Top() > firstAnchor1.Top() And SoAnchor2.Top() > firstAnchor1.Top() Or SoAnchor3.Top() > fourthAnchor1.Top() And SoAnchor4.Top() > fourthAnchor1.Top() Or SoAnchor1.Top() > firstAnchor1.Top() And SoAnchor2.Top() > firstAnchor1.Top() And SoAnchor3.Top() > firstAnchor1.Top() Or SoAnchor2.Top() > fourthAnchor1.Top() And SoAnchor3.Top() > fourthAnchor1.Top() And SoAnchor4.Top() > fourthAnchor1.Top() Then
                pieceArea = firstAnchor1.Left() * SoAnchor1.Top() + SoAnchor1.Left() * SoAnchor2.Top() + SoAnchor2.Left() * SoAnchor3.Top() + SoAnchor3.Left() * SoAnchor4.Top() + SoAnchor4.Left() * fourthAnchor1.Top() + fourthAnchor1.Left() * firstAnchor1.Top() - (firstAnchor1.Top() * SoAnchor1.Left() + SoAnchor1.Top() * SoAnchor2.Left() + SoAnchor2.Top() * SoAnchor3.Left() + SoAnchor3.Top() * SoAnchor4.Left() + SoAnchor4.Top() * fourthAnchor1.Left() + fourthAnchor1.Top() * firstAnchor1.Left())
                pieceArea = Math.Abs(pieceArea) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10

                totalArea = totalArea + pieceArea
            Else
                pieceArea = SoAnchor1.Left() * SoAnchor2.Top() + SoAnchor2.Left() * SoAnchor3.Top() + SoAnchor3.Left() * SoAnchor4.Top() + SoAnchor4.Left() * SoAnchor1.Top() - (SoAnchor1.Top() * SoAnchor2.Left() + SoAnchor2.Top() * SoAnchor3.Left() + SoAnchor3.Top() * SoAnchor4.Left() + SoAnchor4.Top() * SoAnchor1.Left())
                pieceArea = Math.Abs(pieceArea) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10


                If SoAnchor2.Top() > firstAnchor1.Top() And SoAnchor3.Top() > fourthAnchor1.Top() Then
                    totalArea = totalArea + pieceArea
                ElseIf SoAnchor2.Top() < firstAnchor1.Top() And SoAnchor3.Top() < fourthAnchor1.Top() Then
                    totalArea = totalArea - pieceArea
                End If


                If SoAnchor1.Top() > firstAnchor1.Top() Then
                    pieceArea = SoAnchor1.Left() * SoAnchor2.Top() + SoAnchor2.Left() * firstAnchor1.Top() + firstAnchor1.Left() * SoAnchor1.Top() - (SoAnchor1.Top() * SoAnchor2.Left() + SoAnchor2.Top() * firstAnchor1.Left() + firstAnchor1.Top() * SoAnchor1.Left())
                    pieceArea = Math.Abs(pieceArea) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                    totalArea = totalArea + pieceArea
                End If

                If SoAnchor4.Top() > fourthAnchor1.Top() Then
                    pieceArea = SoAnchor4.Left() * SoAnchor3.Top() + SoAnchor3.Left() * fourthAnchor1.Top() + fourthAnchor1.Left() * SoAnchor4.Top() - (SoAnchor4.Top() * SoAnchor3.Left() + SoAnchor3.Top() * fourthAnchor1.Left() + fourthAnchor1.Top() * SoAnchor4.Left())
                    pieceArea = Math.Abs(pieceArea) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                    totalArea = totalArea + pieceArea
                End If
            End If
        End If
        ' A NaN area leaves both result boxes showing their earlier values.
        If Double.IsNaN(totalArea) = True Then Exit Sub
        ' Splits the total into whole 10000-unit blocks and a remainder counted in hundreds.
        ' Example: 12345 gives 1 and a remainder of 2345, so 23.45 rounds to 23 and the boxes read
        ' 1 and 23. For 19960 the remainder 9960 gives 99.6, which rounds to 100 and is carried,
        ' giving 2 and 00.
        eHector = Int(totalArea / 10000)
        Dim remainder = totalArea - (eHector * 10000)
        ' CInt rounds halves to even and can reach 100, which is carried into the hectare count.
        eAcre = CInt(remainder / 100)
        If eAcre >= 100 Then
            eHector = eHector + 1
            eAcre = eAcre - 100
        End If

        Me.txtHector1.Text = eHector
        ' The "00" format pads single digits, so a remainder count of 5 shows as 05.
        Me.txtAcre1.Text = eAcre.ToString("00")
    End Sub
    ''' <summary>
    ''' Same side calculation as calcSides1, for plot 2, but without the zero-line check, so the
    ''' sides are rewritten and calcArea2 is called on every call.
    ''' </summary>
    Public Sub calcSides2()
        On Error Resume Next
        If Me.Rad_LatDirectionVert2.Checked = True Then
            Me.TBEastLen2.Text = Math.Round(Val(Me.txtCropinLine2.Text) * Val(Me.txtDist2Crops2.Text))
            Me.TBWestLen2.Text = TBEastLen2.Text
            Me.TBNorthLen2.Text = Math.Round(Val(Me.txtTotLines2.Text) * Val(Me.txtDist2lines2.Text))
            Me.TBSouthLen2.Text = TBNorthLen2.Text
        Else
            Me.TBEastLen2.Text = Math.Round(Val(Me.txtTotLines2.Text) * Val(Me.txtDist2lines2.Text))
            Me.TBWestLen2.Text = TBEastLen2.Text
            Me.TBNorthLen2.Text = Math.Round(Val(Me.txtCropinLine2.Text) * Val(Me.txtDist2Crops2.Text))
            Me.TBSouthLen2.Text = TBNorthLen2.Text
        End If
        calcArea2()
    End Sub
End Class
