' Computes a plot's area on the graph form and shows it in two text boxes, and fills the sixth
' plot's side lengths from planting counts and spacings. calcArea5 starts from Brahmagupta's
' formula on the four typed side lengths. For each side whose extra anchor controls exist, it
' takes shoelace areas of polygons traced through those anchors and two corner anchors, and adds
' or subtracts them depending on where the anchors sit relative to the corners. Each pixel area is
' divided by a factor built from edpiX and edpiY and multiplied by the TxtScale value over 10
' before being combined. calcSides6 writes the four side boxes and then calls calcArea6.
Imports MelreRia.Module1

Partial Public Class frm_graph
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps a Single running total in Area and writes txtHector5 and txtAcre5 only when that total
    ''' is a number; callers read the result from those boxes.
    ''' </summary>
    Public Sub calcArea5()

        ' A runtime error, such as WeAnchor18 missing while WeAnchor17 exists, does not stop the
        ' method: the failing statement is skipped and later steps run with whatever values were
        ' left.
        On Error Resume Next

        Dim S As Single
        Dim Area As Single

        Dim E, W, N, S1 As Single
        ' Val reads the leading number of each box and gives 0 for empty or non-numeric text.
        E = Val(TBEastLen5.Text)
        W = Val(TBWestLen5.Text)
        N = Val(TBNorthLen5.Text)
        S1 = Val(TBSouthLen5.Text)


        ' Semi-perimeter for Brahmagupta's formula, which is exact for a quadrilateral whose
        ' corners lie on one circle and otherwise gives the largest area possible for these sides.
        ' Example: sides 100, 100, 100, 100 give S = 200 and Area = sqrt(100^4) = 10000.
        S = (E + W + N + S1) / 2
        ' If one side exceeds the sum of the other three, exactly one factor is negative,
        ' Math.Sqrt returns NaN, and the NaN check near the end leaves the output boxes untouched.
        ' Example: 10, 1, 1, 1 gives S = 6.5 and S - E = -3.5.
        Area = Math.Sqrt((S - E) * (S - W) * (S - N) * (S - S1))


        Dim Acr As Integer

        'irregualar Q1
        If WeAnchor17 IsNot Nothing Then
            Dim A As Double


            ' Chooses the whole-hexagon path when two or three west anchors lie left of the corner
            ' anchor they start or end next to. The hexagon secondAnchor5, WeAnchor17 to 20,
            ' firstAnchor5 is then added as one piece.
            If (WeAnchor17.Left < secondAnchor5.Left And WeAnchor18.Left < secondAnchor5.Left) Or (WeAnchor19.Left < firstAnchor5.Left And WeAnchor20.Left < firstAnchor5.Left) Or (WeAnchor17.Left < secondAnchor5.Left And WeAnchor18.Left < secondAnchor5.Left And WeAnchor19.Left < secondAnchor5.Left) Or (WeAnchor18.Left < firstAnchor5.Left And WeAnchor19.Left < firstAnchor5.Left And WeAnchor20.Left < firstAnchor5.Left) Then

                ' Shoelace sum with Left as x and Top as y, visiting second, 17, 18, 19, 20, first
                ' and back to second. Its sign depends on the direction of travel, which Math.Abs
                ' removes next.
                A = secondAnchor5.Left * WeAnchor17.Top + WeAnchor17.Left * WeAnchor18.Top + WeAnchor18.Left * WeAnchor19.Top + WeAnchor19.Left * WeAnchor20.Top + WeAnchor20.Left * firstAnchor5.Top + firstAnchor5.Left * secondAnchor5.Top - secondAnchor5.Top * WeAnchor17.Left - WeAnchor17.Top * WeAnchor18.Left - WeAnchor18.Top * WeAnchor19.Left - WeAnchor19.Top * WeAnchor20.Left - WeAnchor20.Top * firstAnchor5.Left - firstAnchor5.Top * secondAnchor5.Left
                ' Half the absolute sum is divided by the product of edpiY and edpiX, each
                ' multiplied by 0.0394 and rounded by CInt, then multiplied by TxtScale over 10.
                ' Example: sum 20000, both rounded factors 4 and scale 10 give 10000 / 16 = 625.
                ' If either factor rounds to 0, the result is infinity or NaN.
                A = Math.Abs(A) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10

                Area += A

            Else

                Dim A1 As Double
                ' Piecewise path: first the quadrilateral of the four west anchors alone; the
                ' triangles at each end are handled further down.
                A1 = WeAnchor17.Left * WeAnchor18.Top + WeAnchor18.Left * WeAnchor19.Top + WeAnchor19.Left * WeAnchor20.Top + WeAnchor20.Left * WeAnchor17.Top - WeAnchor17.Top * WeAnchor18.Left - WeAnchor18.Top * WeAnchor19.Left - WeAnchor19.Top * WeAnchor20.Left - WeAnchor20.Top * WeAnchor17.Left
                A1 = Math.Abs(A1) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10

                'SCALE VALUE ADDED CONVERT PIXEL TO REAL SIZES


                If WeAnchor18.Left < secondAnchor5.Left And WeAnchor19.Left < firstAnchor5.Left Then

                    'caution for minus area

                    Area += A1

                ElseIf WeAnchor18.Left > secondAnchor5.Left And WeAnchor19.Left > firstAnchor5.Left Then

                    ' With both middle anchors right of their corners, A1 is subtracted. When they
                    ' fall on different sides, or either is level with its corner, A1 is neither
                    ' added nor subtracted.
                    Area -= A1
                End If


                ' Adds the triangle secondAnchor5, WeAnchor17, WeAnchor18 only when WeAnchor17
                ' lies left of secondAnchor5; this happens whatever was done with A1.
                If WeAnchor17.Left < secondAnchor5.Left Then


                    Dim A2 As Double


                    A2 = WeAnchor17.Left * WeAnchor18.Top + WeAnchor18.Left * secondAnchor5.Top + secondAnchor5.Left * WeAnchor17.Top - WeAnchor17.Top * WeAnchor18.Left - WeAnchor18.Top * secondAnchor5.Left - secondAnchor5.Top * WeAnchor17.Left
                    A2 = Math.Abs(A2) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10

                    Area += A2

                End If

                ' Same test at the other end: the triangle WeAnchor20, WeAnchor19, firstAnchor5 is
                ' added only when WeAnchor20 lies left of firstAnchor5.
                If WeAnchor20.Left < firstAnchor5.Left Then

                    Dim A3 As Double


                    A3 = WeAnchor20.Left * WeAnchor19.Top + WeAnchor19.Left * firstAnchor5.Top + firstAnchor5.Left * WeAnchor20.Top - WeAnchor20.Top * WeAnchor19.Left - WeAnchor19.Top * firstAnchor5.Left - firstAnchor5.Top * WeAnchor20.Left
                    A3 = Math.Abs(A3) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10

                    Area += A3

                End If

            End If

        End If


        ' East side mirrors the west block with thirdAnchor5 and fourthAnchor5 and every Left
        ' comparison reversed, so anchors right of the corners count as added area.
        If EaAnchor17 IsNot Nothing Then

            Dim A As Double

            If (EaAnchor17.Left > thirdAnchor5.Left And EaAnchor18.Left > thirdAnchor5.Left) Or (EaAnchor19.Left > fourthAnchor5.Left And EaAnchor20.Left > fourthAnchor5.Left) Or (EaAnchor17.Left > thirdAnchor5.Left And EaAnchor18.Left > thirdAnchor5.Left And EaAnchor19.Left > thirdAnchor5.Left) Or (EaAnchor18.Left > fourthAnchor5.Left And EaAnchor19.Left > fourthAnchor5.Left And EaAnchor20.Left > fourthAnchor5.Left) Then

                A = thirdAnchor5.Left * EaAnchor17.Top + EaAnchor17.Left * EaAnchor18.Top + EaAnchor18.Left * EaAnchor19.Top + EaAnchor19.Left * EaAnchor20.Top + EaAnchor20.Left * fourthAnchor5.Top + fourthAnchor5.Left * thirdAnchor5.Top - thirdAnchor5.Top * EaAnchor17.Left - EaAnchor17.Top * EaAnchor18.Left - EaAnchor18.Top * EaAnchor19.Left - EaAnchor19.Top * EaAnchor20.Left - EaAnchor20.Top * fourthAnchor5.Left - fourthAnchor5.Top * thirdAnchor5.Left

                A = Math.Abs(A) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                Area += A

            Else

                Dim A1 As Double
                A1 = EaAnchor17.Left * EaAnchor18.Top + EaAnchor18.Left * EaAnchor19.Top + EaAnchor19.Left * EaAnchor20.Top + EaAnchor20.Left * EaAnchor17.Top - EaAnchor17.Top * EaAnchor18.Left - EaAnchor18.Top * EaAnchor19.Left - EaAnchor19.Top * EaAnchor20.Left - EaAnchor20.Top * EaAnchor17.Left
                A1 = Math.Abs(A1) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10


                If EaAnchor18.Left > thirdAnchor5.Left And EaAnchor19.Left > fourthAnchor5.Left Then

                    Area += A1
                ElseIf EaAnchor18.Left < thirdAnchor5.Left And EaAnchor19.Left < fourthAnchor5.Left Then

                    Area -= A1
                End If


                If EaAnchor17.Left > thirdAnchor5.Left Then


                    Dim A2 As Double


                    A2 = EaAnchor17.Left * EaAnchor18.Top + EaAnchor18.Left * thirdAnchor5.Top + thirdAnchor5.Left * EaAnchor17.Top - EaAnchor17.Top * EaAnchor18.Left - EaAnchor18.Top * thirdAnchor5.Left - thirdAnchor5.Top * EaAnchor17.Left
                    A2 = Math.Abs(A2) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10

                    Area += A2


                End If


                If EaAnchor20.Left > fourthAnchor5.Left Then

                    Dim A3 As Double


                    A3 = EaAnchor20.Left * EaAnchor19.Top + EaAnchor19.Left * fourthAnchor5.Top + fourthAnchor5.Left * EaAnchor20.Top - EaAnchor20.Top * EaAnchor19.Left - EaAnchor19.Top * fourthAnchor5.Left - fourthAnchor5.Top * EaAnchor20.Left
                    A3 = Math.Abs(A3) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10


                    Area += A3
                End If

            End If

        End If

        ' North side compares Top between secondAnchor5 and thirdAnchor5. A smaller Top is higher
        ' on the form, so anchors above the corners count as added area. In the piecewise path, A1
        ' is subtracted when both middle anchors are below.
        If NoAnchor17 IsNot Nothing Then

            Dim A As Double

            If (NoAnchor17.Top < secondAnchor5.Top And NoAnchor18.Top < secondAnchor5.Top) Or (NoAnchor19.Top < thirdAnchor5.Top And NoAnchor20.Top < thirdAnchor5.Top) Or (NoAnchor17.Top < secondAnchor5.Top And NoAnchor18.Top < secondAnchor5.Top And NoAnchor19.Top < secondAnchor5.Top) Or (NoAnchor18.Top < thirdAnchor5.Top And NoAnchor19.Top < thirdAnchor5.Top And NoAnchor20.Top < thirdAnchor5.Top) Then

                A = secondAnchor5.Left * NoAnchor17.Top + NoAnchor17.Left * NoAnchor18.Top + NoAnchor18.Left * NoAnchor19.Top + NoAnchor19.Left * NoAnchor20.Top + NoAnchor20.Left * thirdAnchor5.Top + thirdAnchor5.Left * secondAnchor5.Top - secondAnchor5.Top * NoAnchor17.Left - NoAnchor17.Top * NoAnchor18.Left - NoAnchor18.Top * NoAnchor19.Left - NoAnchor19.Top * NoAnchor20.Left - NoAnchor20.Top * thirdAnchor5.Left - thirdAnchor5.Top * secondAnchor5.Left
                A = Math.Abs(A) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                Area += A

            Else

                Dim A1 As Double
                A1 = NoAnchor17.Left * NoAnchor18.Top + NoAnchor18.Left * NoAnchor19.Top + NoAnchor19.Left * NoAnchor20.Top + NoAnchor20.Left * NoAnchor17.Top - NoAnchor17.Top * NoAnchor18.Left - NoAnchor18.Top * NoAnchor19.Left - NoAnchor19.Top * NoAnchor20.Left - NoAnchor20.Top * NoAnchor17.Left
                A1 = Math.Abs(A1) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10

                If NoAnchor18.Top > secondAnchor5.Top And NoAnchor19.Top > thirdAnchor5.Top Then

                    Area -= A1
                ElseIf NoAnchor18.Top < secondAnchor5.Top And NoAnchor19.Top < thirdAnchor5.Top Then

                    Area += A1
                End If


                If NoAnchor17.Top < secondAnchor5.Top Then


                    Dim A2 As Double


                    A2 = NoAnchor17.Left * NoAnchor18.Top + NoAnchor18.Left * secondAnchor5.Top + secondAnchor5.Left * NoAnchor17.Top - NoAnchor17.Top * NoAnchor18.Left - NoAnchor18.Top * secondAnchor5.Left - secondAnchor5.Top * NoAnchor17.Left
                    A2 = Math.Abs(A2) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10


                    Area += A2


                End If


                If NoAnchor20.Top < thirdAnchor5.Top Then

                    Dim A3 As Double


                    A3 = NoAnchor20.Left * NoAnchor19.Top + NoAnchor19.Left * thirdAnchor5.Top + thirdAnchor5.Left * NoAnchor20.Top - NoAnchor20.Top * NoAnchor19.Left - NoAnchor19.Top * thirdAnchor5.Left - thirdAnchor5.Top * NoAnchor20.Left
                    A3 = Math.Abs(A3) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10


                    Area += A3


                End If

            End If

        End If


        ' South side compares Top between firstAnchor5 and fourthAnchor5, and anchors below the
        ' corners (larger Top) count as added area.
        If SoAnchor17 IsNot Nothing Then

            Dim A As Double

            If (SoAnchor17.Top > firstAnchor5.Top And SoAnchor18.Top > firstAnchor5.Top) Or (SoAnchor19.Top > fourthAnchor5.Top And SoAnchor20.Top > fourthAnchor5.Top) Or (SoAnchor17.Top > firstAnchor5.Top And SoAnchor18.Top > firstAnchor5.Top And SoAnchor19.Top > firstAnchor5.Top) Or (SoAnchor18.Top > fourthAnchor5.Top And SoAnchor19.Top > fourthAnchor5.Top And SoAnchor20.Top > fourthAnchor5.Top) Then


                A = firstAnchor5.Left * SoAnchor17.Top + SoAnchor17.Left * SoAnchor18.Top + SoAnchor18.Left * SoAnchor19.Top + SoAnchor19.Left * SoAnchor20.Top + SoAnchor20.Left * fourthAnchor5.Top + fourthAnchor5.Left * firstAnchor5.Top - firstAnchor5.Top * SoAnchor17.Left - SoAnchor17.Top * SoAnchor18.Left - SoAnchor18.Top * SoAnchor19.Left - SoAnchor19.Top * SoAnchor20.Left - SoAnchor20.Top * fourthAnchor5.Left - fourthAnchor5.Top * firstAnchor5.Left
                A = Math.Abs(A) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10
                Area += A

            Else

                Dim A1 As Double
                A1 = SoAnchor17.Left * SoAnchor18.Top + SoAnchor18.Left * SoAnchor19.Top + SoAnchor19.Left * SoAnchor20.Top + SoAnchor20.Left * SoAnchor17.Top - SoAnchor17.Top * SoAnchor18.Left - SoAnchor18.Top * SoAnchor19.Left - SoAnchor19.Top * SoAnchor20.Left - SoAnchor20.Top * SoAnchor17.Left
                A1 = Math.Abs(A1) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10


                If SoAnchor18.Top > firstAnchor5.Top And SoAnchor19.Top > fourthAnchor5.Top Then

                    Area += A1


                ElseIf SoAnchor18.Top < firstAnchor5.Top And SoAnchor19.Top < fourthAnchor5.Top Then

                    Area -= A1
                End If


                If SoAnchor17.Top > firstAnchor5.Top Then


                    Dim A2 As Double


                    A2 = SoAnchor17.Left * SoAnchor18.Top + SoAnchor18.Left * firstAnchor5.Top + firstAnchor5.Left * SoAnchor17.Top - SoAnchor17.Top * SoAnchor18.Left - SoAnchor18.Top * firstAnchor5.Left - firstAnchor5.Top * SoAnchor17.Left
                    A2 = Math.Abs(A2) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10


                    Area += A2


                End If


                If SoAnchor20.Top > fourthAnchor5.Top Then

                    Dim A3 As Double


                    A3 = SoAnchor20.Left * SoAnchor19.Top + SoAnchor19.Left * fourthAnchor5.Top + fourthAnchor5.Left * SoAnchor20.Top - SoAnchor20.Top * SoAnchor19.Left - SoAnchor19.Top * fourthAnchor5.Left - fourthAnchor5.Top * SoAnchor20.Left
                    A3 = Math.Abs(A3) / 2 / (CInt(edpiY * 0.0394) * CInt(edpiX * 0.0394)) * Val(TxtScale.Text) / 10


                    Area += A3


                End If

            End If

        End If


        'showing been calculated area
        If Double.IsNaN(Area) Then Exit Sub

        Dim IInt As Integer
        ' Int floors the total divided by 10000; Area 12345 gives IInt 1 and F 2345.
        IInt = Int(Area / 10000)

        Dim F As Single
        F = Area - IInt * 10000

        ' CInt rounds to the nearest integer with ties to even, so F 2345 gives Acr 23 while F
        ' 9960 gives 100.
        Acr = CInt(F / 100)
        ' A remainder that rounds up to 100 carries into the whole part. Example: Area 19960 first
        ' gives IInt 1 and Acr 100, then IInt 2 and Acr 0.
        If Acr >= 100 Then
            IInt = IInt + 1
            Acr = Acr - 100
        End If
        txtHector5.Text = IInt
        ' The two-digit format keeps a leading zero, so 5 shows as 05.
        txtAcre5.Text = Acr.ToString("00")

    End Sub
    ''' <summary>
    ''' One pair of opposite sides gets crops per line times crop spacing and the other gets line
    ''' count times line spacing, so opposite sides always come out equal.
    ''' </summary>
    Public Sub calcSides6()

        ' A failing assignment is skipped instead of aborting, so calcArea6 is still reached at
        ' the end.
        On Error Resume Next

        ' The radio button decides which pair runs along the lines. Example: 40 crops at 2.5 and
        ' 10 lines at 3 give east/west 100 and north/south 30 when checked, and the reverse when
        ' unchecked.
        If Rad_LatDirectionVert6.Checked = True Then

            ' Math.Round to 0 digits sends halves to the even integer, so 12.5 becomes 12 and 13.5
            ' becomes 14.
            TBEastLen6.Text = Math.Round(Val(txtCropinLine6.Text) * Val(txtDist2Crops6.Text), 0)
            ' Copying the text keeps the opposite side identical to the rounded value just
            ' written.
            TBWestLen6.Text = TBEastLen6.Text


            TBNorthLen6.Text = Math.Round(Val(txtTotLines6.Text) * Val(txtDist2lines6.Text), 0)
            TBSouthLen6.Text = TBNorthLen6.Text

        Else

            TBEastLen6.Text = Math.Round(Val(txtTotLines6.Text) * Val(txtDist2lines6.Text), 0)
            TBWestLen6.Text = TBEastLen6.Text

            TBNorthLen6.Text = Math.Round(Val(txtCropinLine6.Text) * Val(txtDist2Crops6.Text), 0)
            TBSouthLen6.Text = TBNorthLen6.Text


        End If


        ' Called after all four side boxes are rewritten, so anything it reads from them already
        ' holds the new values.
        calcArea6()
    End Sub
End Class
