' Handles interactive editing on the graph form: left-button drags move the small PictureBox
' anchors over Pic1 and reshape a selected LineShape, and spacing text boxes are normalised and
' turned into crop counts. Each anchor drag handler recentres the anchor under the cursor and then
' invalidates Pic1 so it repaints; the No/So and Ea/We handlers also call calcArea1 so the area
' figures follow the anchors. Spacing and count boxes pass through ConvertGoogleNumericToEnglish,
' which maps Devanagari digits to ASCII before parsing. The calccrops methods read side lengths
' and spacings from one numbered set of boxes and write back line count, crops per line and total
' crops, except when mdiForm.cmb_SetType holds one of two excluded set types.
Imports System.Drawing.Drawing2D
Partial Public Class frm_graph
    Inherits System.Windows.Forms.Form

#Region " --------- Draw graph and Design Area........ --------- "

#Region "  --------- Move Graph first anchor point Area........ --------- "

    ''' <summary>
    ''' This handler has no Handles clause, so it runs only once attached with AddHandler; like
    ''' every anchor handler here it moves the anchor control itself, and Pic1 repaints from the
    ''' anchor's new position.
    ''' </summary>
    Private Sub firstAnchor4_MouseMove(sender As Object, e As MouseEventArgs)
        On Error Resume Next
        ' Only a left-button drag moves the anchor; hovering or dragging with other buttons
        ' changes nothing.
        If e.Button <> MouseButtons.Left Then Exit Sub
        Dim picbx As PictureBox = sender
        With picbx
            ' e.X is relative to the anchor, so adding e.X minus half the width recentres it under
            ' the cursor: with Width 10 and e.X 8, Left grows by 3. The / yields a Double that is
            ' rounded when stored back into the integer Left.
            .Left += e.X - (.Width / 2)
            .Top += e.Y - (.Height / 2)
        End With
        ' Invalidate marks Pic1 for a later repaint rather than drawing immediately.
        Pic1.Invalidate()
    End Sub
    ''' <summary>
    ''' Same drag rule as firstAnchor4_MouseMove for another anchor, also attached only through
    ''' AddHandler.
    ''' </summary>
    Private Sub firstAnchor5_MouseMove(sender As Object, e As MouseEventArgs)
        On Error Resume Next
        If e.Button <> MouseButtons.Left Then Exit Sub
        Dim picbx As PictureBox = sender
        With picbx
            .Left += e.X - (.Width / 2)
            .Top += e.Y - (.Height / 2)
        End With
        Pic1.Invalidate()
    End Sub
    Private Sub firstAnchor6_MouseMove(sender As Object, e As MouseEventArgs)
        On Error Resume Next
        If e.Button <> MouseButtons.Left Then Exit Sub
        Dim picbx As PictureBox = sender
        With picbx
            .Left += e.X - (.Width / 2)
            .Top += e.Y - (.Height / 2)
        End With
        Pic1.Invalidate()
    End Sub
    ''' <summary>
    ''' One handler serves all eight So and No anchors; after the shared recentring drag it
    ''' recomputes through calcArea1.
    ''' </summary>
    Private Sub NoSoSplitAnchors_MouseMove(sender As Object, e As MouseEventArgs) Handles SoAnchor1.MouseMove, SoAnchor2.MouseMove, SoAnchor3.MouseMove,
        SoAnchor4.MouseMove, NoAnchor3.MouseMove, NoAnchor2.MouseMove, NoAnchor1.MouseMove, NoAnchor4.MouseMove

        ' With On Error Resume Next any failing statement, such as the cast when sender is not a
        ' PictureBox, is skipped and the next one runs.
        On Error Resume Next
        If e.Button <> MouseButtons.Left Then Exit Sub

        Dim picbx As PictureBox = sender

        With picbx
            .Left += e.X - (.Width / 2)
            .Top += e.Y - (.Height / 2)
        End With

        Pic1.Invalidate()

        ' Runs on every mouse move of the drag, not only on release, so area results track the
        ' anchor continuously.
        calcArea1()

    End Sub
#End Region

    ''' <summary>
    ''' Same drag and recompute steps as NoSoSplitAnchors_MouseMove, for the eight Ea and We
    ''' anchors.
    ''' </summary>
    Private Sub EaWeSplitAnchors_MouseMove(sender As Object, e As MouseEventArgs) Handles EaAnchor4.MouseMove, EaAnchor3.MouseMove, EaAnchor2.MouseMove,
        EaAnchor1.MouseMove, WeAnchor4.MouseMove, WeAnchor3.MouseMove, WeAnchor2.MouseMove, WeAnchor1.MouseMove
        On Error Resume Next
        If e.Button <> MouseButtons.Left Then Exit Sub

        Dim picbx As PictureBox = sender

        With picbx
            .Left += e.X - (.Width / 2)
            .Top += e.Y - (.Height / 2)
        End With

        Pic1.Invalidate()

        ' Only the four Ea anchors write their name into the form caption; dragging a We anchor
        ' leaves the caption unchanged. Sender is compared by reference with Is.
        If sender Is EaAnchor1 Then
            Me.Text = "EaAnchor1"
        ElseIf sender Is EaAnchor2 Then
            Me.Text = "EaAnchor2"
        ElseIf sender Is EaAnchor3 Then
            Me.Text = "EaAnchor3"
        ElseIf sender Is EaAnchor4 Then
            Me.Text = "EaAnchor4"
        End If


        calcArea1()
    End Sub

#Region " ----------- Move Graph second anchor point Area....---  "

    ''' <summary>
    ''' First of six second-anchor handlers, each identical to firstAnchor4_MouseMove and attached
    ''' only through AddHandler.
    ''' </summary>
    Private Sub secondAnchor1_MouseMove(sender As Object, e As MouseEventArgs)
        On Error Resume Next
        If e.Button <> MouseButtons.Left Then Exit Sub
        Dim picbx As PictureBox = sender
        With picbx
            .Left += e.X - (.Width / 2)
            .Top += e.Y - (.Height / 2)
        End With
        Pic1.Invalidate()
    End Sub
    Private Sub secondAnchor2_MouseMove(sender As Object, e As MouseEventArgs)
        On Error Resume Next
        If e.Button <> MouseButtons.Left Then Exit Sub
        Dim picbx As PictureBox = sender
        With picbx
            .Left += e.X - (.Width / 2)
            .Top += e.Y - (.Height / 2)
        End With
        Pic1.Invalidate()
    End Sub
    Private Sub secondAnchor3_MouseMove(sender As Object, e As MouseEventArgs)
        On Error Resume Next
        If e.Button <> MouseButtons.Left Then Exit Sub
        Dim picbx As PictureBox = sender
        With picbx
            .Left += e.X - (.Width / 2)
            .Top += e.Y - (.Height / 2)
        End With
        Pic1.Invalidate()
    End Sub
    Private Sub secondAnchor4_MouseMove(sender As Object, e As MouseEventArgs)
        On Error Resume Next
        If e.Button <> MouseButtons.Left Then Exit Sub
        Dim picbx As PictureBox = sender
        With picbx
            .Left += e.X - (.Width / 2)
            .Top += e.Y - (.Height / 2)
        End With
        Pic1.Invalidate()
    End Sub
    Private Sub secondAnchor5_MouseMove(sender As Object, e As MouseEventArgs)
        On Error Resume Next
        If e.Button <> MouseButtons.Left Then Exit Sub
        Dim picbx As PictureBox = sender
        With picbx
            .Left += e.X - (.Width / 2)
            .Top += e.Y - (.Height / 2)
        End With
        Pic1.Invalidate()
    End Sub
    Private Sub secondAnchor6_MouseMove(sender As Object, e As MouseEventArgs)
        On Error Resume Next
        If e.Button <> MouseButtons.Left Then Exit Sub
        Dim picbx As PictureBox = sender
        With picbx
            .Left += e.X - (.Width / 2)
            .Top += e.Y - (.Height / 2)
        End With
        Pic1.Invalidate()
    End Sub
#End Region

#Region " ----------- Move Graph third anchor point Area...."
    ''' <summary>
    ''' First of six third-anchor handlers with the same recentring drag and repaint.
    ''' </summary>
    Private Sub thirdAnchor1_MouseMove(sender As Object, e As MouseEventArgs)
        On Error Resume Next
        If e.Button <> MouseButtons.Left Then Exit Sub
        Dim picbx As PictureBox = sender
        With picbx
            .Left += e.X - (.Width / 2)
            .Top += e.Y - (.Height / 2)
        End With
        Pic1.Invalidate()
    End Sub
    Private Sub thirdAnchor2_MouseMove(sender As Object, e As MouseEventArgs)
        On Error Resume Next
        If e.Button <> MouseButtons.Left Then Exit Sub
        Dim picbx As PictureBox = sender
        With picbx
            .Left += e.X - (.Width / 2)
            .Top += e.Y - (.Height / 2)
        End With
        Pic1.Invalidate()
    End Sub
    Private Sub thirdAnchor3_MouseMove(sender As Object, e As MouseEventArgs)
        On Error Resume Next
        If e.Button <> MouseButtons.Left Then Exit Sub
        Dim picbx As PictureBox = sender
        With picbx
            .Left += e.X - (.Width / 2)
            .Top += e.Y - (.Height / 2)
        End With
        Pic1.Invalidate()
    End Sub
    Private Sub thirdAnchor4_MouseMove(sender As Object, e As MouseEventArgs)
        On Error Resume Next
        If e.Button <> MouseButtons.Left Then Exit Sub
        Dim picbx As PictureBox = sender
        With picbx
            .Left += e.X - (.Width / 2)
            .Top += e.Y - (.Height / 2)
        End With
        Pic1.Invalidate()
    End Sub
    Private Sub thirdAnchor5_MouseMove(sender As Object, e As MouseEventArgs)
        On Error Resume Next
        If e.Button <> MouseButtons.Left Then Exit Sub
        Dim picbx As PictureBox = sender
        With picbx
            .Left += e.X - (.Width / 2)
            .Top += e.Y - (.Height / 2)
        End With
        Pic1.Invalidate()
    End Sub
    Private Sub thirdAnchor6_MouseMove(sender As Object, e As MouseEventArgs)
        On Error Resume Next
        If e.Button <> MouseButtons.Left Then Exit Sub
        Dim picbx As PictureBox = sender
        With picbx
            .Left += e.X - (.Width / 2)
            .Top += e.Y - (.Height / 2)
        End With
        Pic1.Invalidate()
    End Sub

#End Region

#Region " ------------- Move Graph fourth anchor point Area.... "

    ''' <summary>
    ''' First of six fourth-anchor handlers with the same recentring drag and repaint.
    ''' </summary>
    Private Sub fourthAnchor1_MouseMove(sender As Object, e As MouseEventArgs)
        On Error Resume Next
        If e.Button <> MouseButtons.Left Then Exit Sub
        Dim picbx As PictureBox = sender
        With picbx
            .Left += e.X - (.Width / 2)
            .Top += e.Y - (.Height / 2)
        End With
        Pic1.Invalidate()
    End Sub
    Private Sub fourthAnchor2_MouseMove(sender As Object, e As MouseEventArgs)
        On Error Resume Next
        If e.Button <> MouseButtons.Left Then Exit Sub
        Dim picbx As PictureBox = sender
        With picbx
            .Left += e.X - (.Width / 2)
            .Top += e.Y - (.Height / 2)
        End With
        Pic1.Invalidate()
    End Sub
    Private Sub fourthAnchor3_MouseMove(sender As Object, e As MouseEventArgs)
        On Error Resume Next
        If e.Button <> MouseButtons.Left Then Exit Sub
        Dim picbx As PictureBox = sender
        With picbx
            .Left += e.X - (.Width / 2)
            .Top += e.Y - (.Height / 2)
        End With
        Pic1.Invalidate()
    End Sub
    Private Sub fourthAnchor4_MouseMove(sender As Object, e As MouseEventArgs)
        On Error Resume Next
        If e.Button <> MouseButtons.Left Then Exit Sub
        Dim picbx As PictureBox = sender
        With picbx
            .Left += e.X - (.Width / 2)
            .Top += e.Y - (.Height / 2)
        End With
        Pic1.Invalidate()
    End Sub
    Private Sub fourthAnchor5_MouseMove(sender As Object, e As MouseEventArgs)
        On Error Resume Next
        If e.Button <> MouseButtons.Left Then Exit Sub
        Dim picbx As PictureBox = sender
        With picbx
            .Left += e.X - (.Width / 2)
            .Top += e.Y - (.Height / 2)
        End With
        Pic1.Invalidate()
    End Sub
    Private Sub fourthAnchor6_MouseMove(sender As Object, e As MouseEventArgs)
        On Error Resume Next
        If e.Button <> MouseButtons.Left Then Exit Sub
        Dim picbx As PictureBox = sender
        With picbx
            .Left += e.X - (.Width / 2)
            .Top += e.Y - (.Height / 2)
        End With
        Pic1.Invalidate()
    End Sub

#End Region

    ''' <summary>
    ''' Each lateral button passes a fixed direction key to CreateMyControl; the four keys differ
    ''' only in the suffix Up, Left, Right or Down.
    ''' </summary>
    Private Sub Btn_LatUp_Click(sender As Object, e As EventArgs) Handles Btn_LatUp.Click
        CreateMyControl("Lateral_Up")
    End Sub
    Private Sub Btn_LatLeft_Click(sender As Object, e As EventArgs) Handles Btn_LatLeft.Click
        CreateMyControl("Lateral_Left")
    End Sub
    Private Sub Btn_LatRight_Click(sender As Object, e As EventArgs) Handles Btn_LatRight.Click
        CreateMyControl("Lateral_Right")
    End Sub
    Private Sub Btn_LatDown_Click(sender As Object, e As EventArgs) Handles Btn_LatDown.Click
        CreateMyControl("Lateral_Down")
    End Sub


    Private Sub txtTotLines1_TextChanged(sender As Object, e As EventArgs) Handles txtTotLines1.TextChanged
        On Error Resume Next
        ' Count editing is skipped entirely for the two set types compared here, the same two that
        ' calccrops1 to calccrops4 exclude.
        If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then

            '*** नवीन नियम :- Replase All Marathi / Dgit into English digit ***
            Dim CorrectMarathi As String
            ' Digits are converted first, and the text is written back only if the converted form
            ' parses as a Decimal, so partial input such as a lone minus sign stays as typed.
            CorrectMarathi = ConvertGoogleNumericToEnglish(txtTotLines1.Text)
            Dim number As Decimal
            If Decimal.TryParse(CorrectMarathi, number) Then
                txtTotLines1.Text = CorrectMarathi
            End If

            ' Replacing Text moves the caret to the start, so it is put back at the end to let
            ' typing continue where it was.
            txtTotLines1.SelectionStart = txtTotLines1.Text.Length
            txtTotLines1.SelectionLength = 0

            ' Val reads the leading number and gives 0 for text without one, so an empty
            ' crops-per-line box yields 0; 12 lines with 40 per line gives 480. Math.Round to 0
            ' places rounds halves to the even neighbour.
            txtTotCrops1.Text = Math.Round(Val(txtTotLines1.Text) * Val(txtCropinLine1.Text), 0)
        End If
    End Sub

    Private Sub Pic1_MouseMove(sender As Object, e As MouseEventArgs) Handles Pic1.MouseMove
        ' The cross cursor appears for any of the six Plot n_4 commands while fixPlot is False;
        ' every other state shows the arrow.
        If (cmnd = "Plot1_4" Or cmnd = "Plot2_4" Or cmnd = "Plot3_4" Or cmnd = "Plot4_4" Or cmnd = "Plot5_4" Or cmnd = "Plot6_4") And fixPlot = False Then
            Pic1.Cursor = Cursors.Cross
        Else
            Pic1.Cursor = Cursors.Arrow
        End If
        ' Line editing happens only while a drag is active on a LineShape; the cursor update above
        ' still runs on every move.
        If dragging AndAlso selectedShape IsNot Nothing AndAlso TypeOf selectedShape Is LineShape Then
            Dim l As LineShape = DirectCast(selectedShape, LineShape)
            ' Offsets are measured from dragStartPoint and applied to the saved originalStart and
            ' originalEnd, not to the current points, so each move recomputes from the same base
            ' and small steps do not accumulate.
            Dim dx As Integer = e.X - dragStartPoint.X
            Dim dy As Integer = e.Y - dragStartPoint.Y
            ' "Start" moves only the start point and "End" only the end point, the other being
            ' restored from its saved value; any other draggingAnchor value translates the whole
            ' line by the same offset.
            If draggingAnchor = "Start" Then
                l.StartPoint = New Point(originalStart.X + dx, originalStart.Y + dy)
                l.EndPoint = originalEnd
            ElseIf draggingAnchor = "End" Then
                l.StartPoint = originalStart
                l.EndPoint = New Point(originalEnd.X + dx, originalEnd.Y + dy)
            Else
                l.StartPoint = New Point(originalStart.X + dx, originalStart.Y + dy)
                l.EndPoint = New Point(originalEnd.X + dx, originalEnd.Y + dy)
            End If
            ' Pixel length is the Euclidean distance: ends 30 apart in X and 40 in Y give 50
            ' pixels. That is scaled by 2.35 divided by Module1.edpiX, then by TxtScale, and
            ' rounded to two decimals; with edpiX 47 and scale 10, 50 pixels show as 25.
            Dim deltaX As Double = l.EndPoint.X - l.StartPoint.X
            Dim deltaY As Double = l.EndPoint.Y - l.StartPoint.Y
            Dim edPixels As Double = Math.Sqrt(deltaX * deltaX + deltaY * deltaY)
            Dim keXMeters As Double = 2.35 / Module1.edpiX
            Dim edMeters As Double = edPixels * keXMeters
            lblLen.Text = Math.Round(edMeters * Val(TxtScale.Text), 2).ToString()
            ' The selection panel and GBHW are shown on each drag step, and Pic1 is queued to
            ' repaint the moved line.
            PanelSelected.Visible = True
            GBHW.Visible = True
            Pic1.Invalidate()
        End If
    End Sub

    Private Sub txtDist2lines1_TextChanged(sender As Object, e As EventArgs) Handles txtDist2lines1.TextChanged
        On Error Resume Next

        Dim CorrectMarathi As String
        CorrectMarathi = ConvertGoogleNumericToEnglish(txtDist2lines1.Text)
        Dim number As Decimal
        ' Only parsable text is written back; values above 50 are replaced by the fixed value
        ' 2.74, otherwise the converted digits are kept, so typing 60 turns the box into 2.74.
        If Decimal.TryParse(CorrectMarathi, number) Then
            If number > 50 Then
                txtDist2lines1.Text = "2.74"
            Else
                txtDist2lines1.Text = CorrectMarathi
            End If
        End If
        ' Caret goes back to the end after any rewrite, as in txtTotLines1_TextChanged.
        txtDist2lines1.SelectionStart = txtDist2lines1.Text.Length
        txtDist2lines1.SelectionLength = 0
    End Sub

    ''' <summary>
    ''' Walks the string once, swapping each digit character for its ASCII form and copying
    ''' everything else, such as a decimal point, unchanged.
    ''' </summary>
    Private Function ConvertGoogleNumericToEnglish(googleText As String) As String
        On Error Resume Next
        Dim builder As New System.Text.StringBuilder()
        For Each ch As Char In googleText
            ' Char.IsDigit is true for any Unicode decimal digit, so Devanagari digits reach
            ' ConvertDigitToEnglish; ASCII digits also go through it and come back unchanged.
            If Char.IsDigit(ch) Then
                builder.Append(ConvertDigitToEnglish(ch))
            Else
                builder.Append(ch)
            End If
        Next
        Return builder.ToString()
    End Function

    ''' <summary>
    ''' Maps the ten Devanagari digits to ASCII 0 to 9; any other character, including digits of
    ''' other scripts, is returned as itself, so the result may still hold non-ASCII digits.
    ''' </summary>
    Private Function ConvertDigitToEnglish(digit As Char) As String
        On Error Resume Next
        Select Case digit
            Case "०"c
                Return "0"
            Case "१"c
                Return "1"
            Case "२"c
                Return "2"
            Case "३"c
                Return "3"
            Case "४"c
                Return "4"
            Case "५"c
                Return "5"
            Case "६"c
                Return "6"
            Case "७"c
                Return "7"
            Case "८"c
                Return "8"
            Case "९"c
                Return "9"
            Case Else
                Return digit.ToString()
        End Select
    End Function

    ''' <summary>
    ''' Same pattern as txtDist2lines1_TextChanged, with 1.82 substituted when the entry exceeds 50.
    ''' </summary>
    Private Sub txtDist2Crops1_TextChanged(sender As Object, e As EventArgs) Handles txtDist2Crops1.TextChanged
        On Error Resume Next

        Dim CorrectMarathi As String
        CorrectMarathi = ConvertGoogleNumericToEnglish(txtDist2Crops1.Text)
        Dim number As Decimal
        If Decimal.TryParse(CorrectMarathi, number) Then
            If number > 50 Then
                txtDist2Crops1.Text = "1.82"
            Else
                txtDist2Crops1.Text = CorrectMarathi
            End If
        End If
        txtDist2Crops1.SelectionStart = txtDist2Crops1.Text.Length
        txtDist2Crops1.SelectionLength = 0
    End Sub

    ''' <summary>
    ''' Derives the counts for the boxes numbered 1. The vertical lateral option picks which side is
    ''' divided by the line spacing: vertical uses the North length for lines and the West length
    ''' for crops per line, otherwise the two swap. Example, vertical: North 100 over spacing 2.5
    ''' gives 40 lines, West 60 over 1.5 gives 40 per line, 1600 total.
    ''' </summary>
    Public Sub calccrops1()
        ' Any exception ends the calculation silently, leaving boxes not yet written with their
        ' earlier values.
        Try
            If (mdiForm.cmb_SetType.Text <> "तुषार") And (mdiForm.cmb_SetType.Text <> "रेन गन") Then

                If (Rad_LatDirectionVert1.Checked = True) Then
                    ' Writing txtTotLines1 raises its TextChanged handler, which computes a total
                    ' from the old crops-per-line value; the total is recomputed below once
                    ' txtCropinLine1 is updated.
                    txtTotLines1.Text = Math.Round(Val(TBNorthLen1.Text) / Val(txtDist2lines1.Text), 0)
                    txtCropinLine1.Text = Math.Round(Val(TBWestLen1.Text) / Val(txtDist2Crops1.Text), 0)

                Else
                    txtTotLines1.Text = Math.Round(Val(TBWestLen1.Text) / Val(txtDist2lines1.Text), 0)
                    txtCropinLine1.Text = Math.Round(Val(TBNorthLen1.Text) / Val(txtDist2Crops1.Text), 0)


                End If
                txtTotCrops1.Text = Math.Round(Val(txtTotLines1.Text) * Val(txtCropinLine1.Text), 0)

            End If
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Same calculation as calccrops1 for the boxes numbered 2, chosen by Rad_LatDirectionVert2.
    ''' </summary>
    Public Sub calccrops2()
        Try
            If (mdiForm.cmb_SetType.Text <> "तुषार") And (mdiForm.cmb_SetType.Text <> "रेन गन") Then

                If Rad_LatDirectionVert2.Checked = True Then
                    txtTotLines2.Text = Math.Round(Val(TBNorthLen2.Text) / Val(txtDist2lines2.Text), 0)
                    txtCropinLine2.Text = Math.Round(Val(TBWestLen2.Text) / Val(txtDist2Crops2.Text), 0)

                Else
                    txtTotLines2.Text = Math.Round(Val(TBWestLen2.Text) / Val(txtDist2lines2.Text), 0)
                    txtCropinLine2.Text = Math.Round(Val(TBNorthLen2.Text) / Val(txtDist2Crops2.Text), 0)

                End If

                txtTotCrops2.Text = Math.Round(Val(txtTotLines2.Text) * Val(txtCropinLine2.Text), 0)

            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same calculation as calccrops1 for the boxes numbered 3, chosen by Rad_LatDirectionVert3.
    ''' </summary>
    Public Sub calccrops3()
        Try
            If (mdiForm.cmb_SetType.Text <> "तुषार") And (mdiForm.cmb_SetType.Text <> "रेन गन") Then

                If (Rad_LatDirectionVert3.Checked = True) Then
                    txtTotLines3.Text = Math.Round(Val(TBNorthLen3.Text) / Val(txtDist2lines3.Text), 0)
                    txtCropinLine3.Text = Math.Round(Val(TBWestLen3.Text) / Val(txtDist2Crops3.Text), 0)

                Else
                    txtTotLines3.Text = Math.Round(Val(TBWestLen3.Text) / Val(txtDist2lines3.Text), 0)
                    txtCropinLine3.Text = Math.Round(Val(TBNorthLen3.Text) / Val(txtDist2Crops3.Text), 0)


                End If

                txtTotCrops3.Text = Math.Round(Val(txtTotLines3.Text) * Val(txtCropinLine3.Text), 0)

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same calculation as calccrops1 for the boxes numbered 4, chosen by Rad_LatDirectionVert4.
    ''' </summary>
    Public Sub calccrops4()
        Try
            If (mdiForm.cmb_SetType.Text <> "तुषार") And (mdiForm.cmb_SetType.Text <> "रेन गन") Then

                If (Rad_LatDirectionVert4.Checked = True) Then
                    txtTotLines4.Text = Math.Round(Val(TBNorthLen4.Text) / Val(txtDist2lines4.Text), 0)
                    txtCropinLine4.Text = Math.Round(Val(TBWestLen4.Text) / Val(txtDist2Crops4.Text), 0)

                Else
                    txtTotLines4.Text = Math.Round(Val(TBWestLen4.Text) / Val(txtDist2lines4.Text), 0)
                    txtCropinLine4.Text = Math.Round(Val(TBNorthLen4.Text) / Val(txtDist2Crops4.Text), 0)


                End If

                ' Total is lines times crops per line, each read back through Val, so a
                ' non-numeric count yields 0.
                txtTotCrops4.Text = Math.Round(Val(txtTotLines4.Text) * Val(txtCropinLine4.Text), 0)

            End If
        Catch ex As Exception

        End Try
    End Sub
#End Region
End Class
