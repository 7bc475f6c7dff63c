' Handles keyboard entry and derived numbers for the numbered input rows of frm_graph, and manages
' four small marker PictureBoxes per group on Pic1. In rows 2 to 6, pressing Enter moves focus
' along the chain CropinLine, TotLines, TotCrops, TBNorthLen. KeyPress filters let only digits,
' the period and Backspace into the numeric boxes. Releasing a key in a TotLines box writes the
' rounded product of lines and per-line count into TotCrops, whose TextChanged handler then
' normalises the text, and then calls that row's calcSides routine. The SplitNorth1 check box
' builds or tears down the first marker group through a create/remove pair. Each group shares its
' NoAnchor fields between its pair, and a Nothing in the group's first field means the group has
' not been built.
Imports System.Drawing.Imaging
Imports System.Management
Imports Microsoft.SqlServer.Server
Imports Microsoft.VisualBasic.ApplicationServices

Partial Public Class frm_graph
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Marks every typed character as handled except digits, the period and Backspace, so the box
    ''' only ever receives those characters. A second period is not blocked here.
    ''' </summary>
    Private Sub txtCropinLine6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCropinLine6.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Key code 13 is Enter. It moves focus from the per-line count to the same row's lines box;
    ''' the row 3 to 6 handlers below do the same with their own numbered controls.
    ''' </summary>
    Private Sub txtCropinLine2_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCropinLine2.KeyDown
        ' With On Error Resume Next, a runtime error in this handler is skipped and execution
        ' continues with the next statement, so nothing is raised to the user.
        On Error Resume Next

        If e.KeyCode = 13 Then
            txtTotLines2.Focus()
        End If
    End Sub

    Private Sub txtCropinLine3_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCropinLine3.KeyDown
        On Error Resume Next

        If e.KeyCode = 13 Then
            txtTotLines3.Focus()
        End If
    End Sub

    Private Sub txtCropinLine4_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCropinLine4.KeyDown
        On Error Resume Next

        If e.KeyCode = 13 Then
            txtTotLines4.Focus()
        End If
    End Sub

    Private Sub txtCropinLine5_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCropinLine5.KeyDown
        On Error Resume Next

        If e.KeyCode = 13 Then
            txtTotLines5.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Row 6 ends the same Enter step as rows 2 to 5; the next hop, from lines to crops, is handled
    ''' by the TotLines KeyDown handlers further down.
    ''' </summary>
    Private Sub txtCropinLine6_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCropinLine6.KeyDown
        On Error Resume Next

        If e.KeyCode = 13 Then
            txtTotLines6.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Normalises the crop total after every edit, whether it was typed or written by the TotLines
    ''' KeyUp handler.
    ''' </summary>
    Private Sub txtTotCrops2_TextChanged(sender As Object, e As EventArgs) Handles txtTotCrops2.TextChanged
        On Error Resume Next
        ' The text passes through ConvertGoogleNumericToEnglish first, and only that converted
        ' form is tested as a number.
        Dim converted As String = ConvertGoogleNumericToEnglish(txtTotCrops2.Text)
        Dim result As Decimal
        ' The converted text is written back only when it parses as a Decimal in the current
        ' culture. An empty box fails the parse and is left exactly as it is.
        If Decimal.TryParse(converted, result) Then
            ' Assigning Text raises TextChanged again whenever the value differs, so this handler
            ' re-enters once with the already converted text.
            txtTotCrops2.Text = converted
        End If
        ' Assigning Text puts the caret back at the start. Moving it to the end with nothing
        ' selected lets typing continue where the user left off.
        txtTotCrops2.SelectionStart = txtTotCrops2.Text.Length
        txtTotCrops2.SelectionLength = 0
    End Sub

    Private Sub txtTotCrops3_TextChanged(sender As Object, e As EventArgs) Handles txtTotCrops3.TextChanged
        On Error Resume Next
        Dim converted As String = ConvertGoogleNumericToEnglish(txtTotCrops3.Text)
        Dim result As Decimal
        If Decimal.TryParse(converted, result) Then
            txtTotCrops3.Text = converted
        End If
        txtTotCrops3.SelectionStart = txtTotCrops3.Text.Length
        txtTotCrops3.SelectionLength = 0
    End Sub

    Private Sub txtTotCrops4_TextChanged(sender As Object, e As EventArgs) Handles txtTotCrops4.TextChanged
        On Error Resume Next
        Dim converted As String = ConvertGoogleNumericToEnglish(txtTotCrops4.Text)
        Dim result As Decimal
        If Decimal.TryParse(converted, result) Then
            txtTotCrops4.Text = converted
        End If
        txtTotCrops4.SelectionStart = txtTotCrops4.Text.Length
        txtTotCrops4.SelectionLength = 0
    End Sub

    Private Sub txtTotCrops5_TextChanged(sender As Object, e As EventArgs) Handles txtTotCrops5.TextChanged
        On Error Resume Next
        Dim converted As String = ConvertGoogleNumericToEnglish(txtTotCrops5.Text)
        Dim result As Decimal
        If Decimal.TryParse(converted, result) Then
            txtTotCrops5.Text = converted
        End If
        txtTotCrops5.SelectionStart = txtTotCrops5.Text.Length
        txtTotCrops5.SelectionLength = 0
    End Sub

    Private Sub txtTotCrops6_TextChanged(sender As Object, e As EventArgs) Handles txtTotCrops6.TextChanged
        On Error Resume Next
        Dim converted As String = ConvertGoogleNumericToEnglish(txtTotCrops6.Text)
        Dim result As Decimal
        If Decimal.TryParse(converted, result) Then
            txtTotCrops6.Text = converted
        End If
        txtTotCrops6.SelectionStart = txtTotCrops6.Text.Length
        txtTotCrops6.SelectionLength = 0
    End Sub

    ''' <summary>
    ''' Enter in the crop total moves on to the row's north length box, the last stop of the per-row
    ''' focus chain.
    ''' </summary>
    Private Sub txtTotCrops2_KeyDown(sender As Object, e As KeyEventArgs) Handles txtTotCrops2.KeyDown
        On Error Resume Next

        If e.KeyCode = 13 Then
            TBNorthLen2.Focus()
        End If
    End Sub

    Private Sub txtTotCrops3_KeyDown(sender As Object, e As KeyEventArgs) Handles txtTotCrops3.KeyDown
        On Error Resume Next

        If e.KeyCode = 13 Then
            TBNorthLen3.Focus()
        End If
    End Sub

    Private Sub txtTotCrops4_KeyDown(sender As Object, e As KeyEventArgs) Handles txtTotCrops4.KeyDown
        On Error Resume Next

        If e.KeyCode = 13 Then
            TBNorthLen4.Focus()
        End If
    End Sub

    Private Sub txtTotCrops5_KeyDown(sender As Object, e As KeyEventArgs) Handles txtTotCrops5.KeyDown
        On Error Resume Next

        If e.KeyCode = 13 Then
            TBNorthLen5.Focus()
        End If
    End Sub

    Private Sub txtTotCrops6_KeyDown(sender As Object, e As KeyEventArgs) Handles txtTotCrops6.KeyDown
        On Error Resume Next

        If e.KeyCode = 13 Then
            TBNorthLen6.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same character filter as the per-line box: digits, period and Backspace pass, and every
    ''' other key press is swallowed. Rows 3 to 6 repeat it below.
    ''' </summary>
    Private Sub txtTotCrops2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTotCrops2.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtTotCrops3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTotCrops3.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtTotCrops5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTotCrops5.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtTotCrops6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTotCrops6.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtTotCrops4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTotCrops4.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the row's crop total on every key release in the lines box, so the total follows
    ''' the digits as they are typed.
    ''' </summary>
    Private Sub txtTotLines2_KeyUp(sender As Object, e As KeyEventArgs) Handles txtTotLines2.KeyUp
        On Error Resume Next
        ' Val reads the leading number of each box and gives 0 for empty or non-numeric text, so a
        ' blank field makes the total 0. Math.Round to 0 places rounds halves to even: 3 lines ×
        ' 2.5 = 7.5 gives 8, while 5 × 0.5 = 2.5 gives 2. The Double result is stored as text,
        ' which fires txtTotCrops2_TextChanged.
        txtTotCrops2.Text = Math.Round(Val(txtTotLines2.Text) * Val(txtCropinLine2.Text), 0)
        ' calcSides2 runs only after the new crop total has been written into the box.
        calcSides2()
    End Sub

    Private Sub txtTotLines3_KeyUp(sender As Object, e As KeyEventArgs) Handles txtTotLines3.KeyUp
        On Error Resume Next
        txtTotCrops3.Text = Math.Round(Val(txtTotLines3.Text) * Val(txtCropinLine3.Text), 0)
        calcSides3()
    End Sub

    Private Sub txtTotLines4_KeyUp(sender As Object, e As KeyEventArgs) Handles txtTotLines4.KeyUp
        On Error Resume Next
        txtTotCrops4.Text = Math.Round(Val(txtTotLines4.Text) * Val(txtCropinLine4.Text), 0)
        calcSides4()
    End Sub

    Private Sub txtTotLines5_KeyUp(sender As Object, e As KeyEventArgs) Handles txtTotLines5.KeyUp
        On Error Resume Next
        txtTotCrops5.Text = Math.Round(Val(txtTotLines5.Text) * Val(txtCropinLine5.Text), 0)
        calcSides5()
    End Sub

    Private Sub txtTotLines6_KeyUp(sender As Object, e As KeyEventArgs) Handles txtTotLines6.KeyUp
        On Error Resume Next
        txtTotCrops6.Text = Math.Round(Val(txtTotLines6.Text) * Val(txtCropinLine6.Text), 0)
        calcSides6()
    End Sub

    ''' <summary>
    ''' Enter in the lines box moves focus to the crop total. That box has just been filled by the
    ''' KeyUp handler for the same keystroke.
    ''' </summary>
    Private Sub txtTotLines2_KeyDown(sender As Object, e As KeyEventArgs) Handles txtTotLines2.KeyDown
        On Error Resume Next

        If e.KeyCode = 13 Then
            txtTotCrops2.Focus()
        End If
    End Sub

    Private Sub txtTotLines3_KeyDown(sender As Object, e As KeyEventArgs) Handles txtTotLines3.KeyDown
        On Error Resume Next

        If e.KeyCode = 13 Then
            txtTotCrops3.Focus()
        End If
    End Sub

    Private Sub txtTotLines4_KeyDown(sender As Object, e As KeyEventArgs) Handles txtTotLines4.KeyDown
        On Error Resume Next

        If e.KeyCode = 13 Then
            txtTotCrops4.Focus()
        End If
    End Sub

    Private Sub txtTotLines5_KeyDown(sender As Object, e As KeyEventArgs) Handles txtTotLines5.KeyDown
        On Error Resume Next

        If e.KeyCode = 13 Then
            txtTotCrops5.Focus()
        End If
    End Sub

    Private Sub txtTotLines6_KeyDown(sender As Object, e As KeyEventArgs) Handles txtTotLines6.KeyDown
        On Error Resume Next

        If e.KeyCode = 13 Then
            txtTotCrops6.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Turns plot 1 by a quarter. It flips the orientation radio buttons and exchanges the
    ''' north/south lengths with the west/east lengths.
    ''' </summary>
    Private Sub btn_Dishabadal_Click(sender As Object, e As EventArgs) Handles btn_Dishabadal.Click
        On Error Resume Next

        ' If the vertical option is checked, the horizontal one is checked. Otherwise the vertical
        ' one is checked, so repeated clicks alternate between the two.
        If Rad_LatDirectionVert1.Checked Then
            Rad_LatDirectionHori1.Checked = True
        Else
            Rad_LatDirectionVert1.Checked = True
        End If

        ' The old north and south texts are saved first, because the next two lines overwrite
        ' them.
        Dim num1 As String = TBNorthLen1.Text
        Dim num2 As String = TBSouthLen1.Text

        ' Example: N=40, S=38, W=25, E=27 becomes N=25, S=27, W=40, E=38. A second click restores
        ' the original values. The values are swapped as raw text, without any parsing.
        TBNorthLen1.Text = TBWestLen1.Text
        TBSouthLen1.Text = TBEastLen1.Text
        TBWestLen1.Text = num1
        TBEastLen1.Text = num2

        ' Recalculates plot 1 from the swapped lengths.
        calccrops1()
    End Sub

    ''' <summary>
    ''' The check box acts as a toggle for the first marker group. Its caption shows " - " while the
    ''' markers exist and "□ □" while they do not.
    ''' </summary>
    Private Sub SplitNorth1_CheckedChanged(sender As Object, e As EventArgs) Handles SplitNorth1.CheckedChanged
        If SplitNorth1.Checked Then
            SplitNorth1.Text = " - "
            createAnchorSplitNorth1()
        Else
            SplitNorth1.Text = "□ □"
            removeAnchorSplitNorth1()
            ' Because createAnchorSplitNorth1 tests only NoAnchor1, clearing it here makes the
            ' next check allocate four new PictureBoxes rather than reuse the removed ones.
            ' NoAnchor2 to NoAnchor4 keep their old references until then.
            NoAnchor1 = Nothing
            NoAnchor1 = Nothing
            NoAnchor1 = Nothing
            NoAnchor1 = Nothing
        End If
    End Sub

#Region "Create Anchors Splitted line North Side 1"
    ''' <summary>
    ''' Detaches the four first-group markers from Pic1 and hides them. The objects stay in their
    ''' fields, so createAnchorSplitNorth1 can add them back.
    ''' </summary>
    Private Sub removeAnchorSplitNorth1()
        Pic1.Controls.Remove(NoAnchor1)
        Pic1.Controls.Remove(NoAnchor2)
        Pic1.Controls.Remove(NoAnchor3)
        Pic1.Controls.Remove(NoAnchor4)
        ' Only the group's first field is tested. This relies on createAnchorSplitNorth1 always
        ' allocating all four markers together.
        If Not NoAnchor1 Is Nothing Then
            NoAnchor1.Visible = False
            NoAnchor2.Visible = False
            NoAnchor3.Visible = False
            NoAnchor4.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Groups 2 to 6 follow the same pattern with NoAnchor5–8, 9–12, 13–16, 17–20 and 21–24. Every
    ''' group lives on Pic1, not on a picture box of its own.
    ''' </summary>
    Private Sub removeAnchorSplitNorth2()
        Pic1.Controls.Remove(NoAnchor5)
        Pic1.Controls.Remove(NoAnchor6)
        Pic1.Controls.Remove(NoAnchor7)
        Pic1.Controls.Remove(NoAnchor8)
        If Not NoAnchor5 Is Nothing Then
            NoAnchor5.Visible = False
            NoAnchor6.Visible = False
            NoAnchor7.Visible = False
            NoAnchor8.Visible = False
        End If
    End Sub

    Private Sub removeAnchorSplitNorth3()
        Pic1.Controls.Remove(NoAnchor9)
        Pic1.Controls.Remove(NoAnchor10)
        Pic1.Controls.Remove(NoAnchor11)
        Pic1.Controls.Remove(NoAnchor12)
        If Not NoAnchor9 Is Nothing Then
            NoAnchor9.Visible = False
            NoAnchor10.Visible = False
            NoAnchor11.Visible = False
            NoAnchor12.Visible = False
        End If
    End Sub

    Private Sub removeAnchorSplitNorth4()
        Pic1.Controls.Remove(NoAnchor13)
        Pic1.Controls.Remove(NoAnchor14)
        Pic1.Controls.Remove(NoAnchor15)
        Pic1.Controls.Remove(NoAnchor16)
        If Not NoAnchor13 Is Nothing Then
            NoAnchor13.Visible = False
            NoAnchor14.Visible = False
            NoAnchor15.Visible = False
            NoAnchor16.Visible = False
        End If
    End Sub

    Private Sub removeAnchorSplitNorth5()
        Pic1.Controls.Remove(NoAnchor17)
        Pic1.Controls.Remove(NoAnchor18)
        Pic1.Controls.Remove(NoAnchor19)
        Pic1.Controls.Remove(NoAnchor20)
        If Not NoAnchor17 Is Nothing Then
            NoAnchor17.Visible = False
            NoAnchor18.Visible = False
            NoAnchor19.Visible = False
            NoAnchor20.Visible = False
        End If
    End Sub

    Private Sub removeAnchorSplitNorth6()
        Pic1.Controls.Remove(NoAnchor21)
        Pic1.Controls.Remove(NoAnchor22)
        Pic1.Controls.Remove(NoAnchor23)
        Pic1.Controls.Remove(NoAnchor24)
        If Not NoAnchor21 Is Nothing Then
            NoAnchor21.Visible = False
            NoAnchor22.Visible = False
            NoAnchor23.Visible = False
            NoAnchor24.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Shows four markers in a horizontal row centred on the point halfway between secondAnchor1
    ''' and thirdAnchor1. The markers are reused on later calls once they exist.
    ''' </summary>
    Private Sub createAnchorSplitNorth1()
        ' Allocation is lazy and keyed on NoAnchor1 alone, so all four boxes are created together
        ' or not at all.
        If NoAnchor1 Is Nothing Then
            NoAnchor1 = New PictureBox
            NoAnchor2 = New PictureBox
            NoAnchor3 = New PictureBox
            NoAnchor4 = New PictureBox
        End If

        ' Each marker becomes a child of Pic1, so its Left and Top are measured in Pic1's client
        ' coordinates, the same space as the two anchors.
        Pic1.Controls.Add(NoAnchor1)
        Pic1.Controls.Add(NoAnchor2)
        Pic1.Controls.Add(NoAnchor3)
        Pic1.Controls.Add(NoAnchor4)

        ' The lefts sit at midpoint −24, −8, +8 and +24, 16 px apart, and all four share the
        ' midpoint top. CInt rounds halves to even: anchors at Left 101 and 200 give 150.5, so
        ' NoAnchor1.Left = CInt(126.5) = 126 and NoAnchor2.Left = CInt(142.5) = 142.
        NoAnchor1.Left = CInt((secondAnchor1.Left + thirdAnchor1.Left) / 2 - 24)
        NoAnchor1.Top = CInt((secondAnchor1.Top + thirdAnchor1.Top) / 2)
        NoAnchor2.Left = CInt((secondAnchor1.Left + thirdAnchor1.Left) / 2 - 8)
        NoAnchor2.Top = CInt((secondAnchor1.Top + thirdAnchor1.Top) / 2)
        NoAnchor3.Left = CInt((secondAnchor1.Left + thirdAnchor1.Left) / 2 + 8)
        NoAnchor3.Top = CInt((secondAnchor1.Top + thirdAnchor1.Top) / 2)
        NoAnchor4.Left = CInt((secondAnchor1.Left + thirdAnchor1.Left) / 2 + 24)
        NoAnchor4.Top = CInt((secondAnchor1.Top + thirdAnchor1.Top) / 2)

        ' Every marker gets the same look: a transparent back colour over Pic1, the image from
        ' PicSplitAnchor, and a 10×10 size. With 16 px spacing this leaves a 6 px gap between
        ' neighbours.
        NoAnchor1.BackColor = Color.Transparent
        NoAnchor1.Image = PicSplitAnchor.Image
        NoAnchor1.Size = New Size(10, 10)
        ' BringToFront puts the marker above Pic1's other children, such as the anchors it is
        ' placed between.
        NoAnchor1.BringToFront()
        NoAnchor1.Cursor = Cursors.Hand
        ' Visible must be set again here, because removeAnchorSplitNorth1 hides the markers and
        ' the same objects are reused.
        NoAnchor1.Visible = True

        NoAnchor2.BackColor = Color.Transparent
        NoAnchor2.Image = PicSplitAnchor.Image
        NoAnchor2.Size = New Size(10, 10)
        NoAnchor2.BringToFront()
        NoAnchor2.Cursor = Cursors.Hand
        NoAnchor2.Visible = True

        NoAnchor3.BackColor = Color.Transparent
        NoAnchor3.Image = PicSplitAnchor.Image
        NoAnchor3.Size = New Size(10, 10)
        NoAnchor3.BringToFront()
        NoAnchor3.Cursor = Cursors.Hand
        NoAnchor3.Visible = True

        NoAnchor4.BackColor = Color.Transparent
        NoAnchor4.Image = PicSplitAnchor.Image
        NoAnchor4.Size = New Size(10, 10)
        NoAnchor4.BringToFront()
        NoAnchor4.Cursor = Cursors.Hand
        NoAnchor4.Visible = True
    End Sub

    ''' <summary>
    ''' Same as group 1, but for NoAnchor5–8. They are centred between secondAnchor2 and
    ''' thirdAnchor2 and still added to Pic1.
    ''' </summary>
    Private Sub createAnchorSplitNorth2()
        ' Only NoAnchor5 is tested, so the four boxes of this group are always created together.
        If NoAnchor5 Is Nothing Then
            NoAnchor5 = New PictureBox
            NoAnchor6 = New PictureBox
            NoAnchor7 = New PictureBox
            NoAnchor8 = New PictureBox
        End If

        Pic1.Controls.Add(NoAnchor5)
        Pic1.Controls.Add(NoAnchor6)
        Pic1.Controls.Add(NoAnchor7)
        Pic1.Controls.Add(NoAnchor8)

        ' Same −24/−8/+8/+24 offsets around the midpoint. For example, anchors at Left 60 and 120
        ' give markers at 66, 82, 98 and 114.
        NoAnchor5.Left = CInt((secondAnchor2.Left + thirdAnchor2.Left) / 2 - 24)
        NoAnchor5.Top = CInt((secondAnchor2.Top + thirdAnchor2.Top) / 2)
        NoAnchor6.Left = CInt((secondAnchor2.Left + thirdAnchor2.Left) / 2 - 8)
        NoAnchor6.Top = CInt((secondAnchor2.Top + thirdAnchor2.Top) / 2)
        NoAnchor7.Left = CInt((secondAnchor2.Left + thirdAnchor2.Left) / 2 + 8)
        NoAnchor7.Top = CInt((secondAnchor2.Top + thirdAnchor2.Top) / 2)
        NoAnchor8.Left = CInt((secondAnchor2.Left + thirdAnchor2.Left) / 2 + 24)
        NoAnchor8.Top = CInt((secondAnchor2.Top + thirdAnchor2.Top) / 2)

        NoAnchor5.BackColor = Color.Transparent
        NoAnchor5.Image = PicSplitAnchor.Image
        NoAnchor5.Size = New Size(10, 10)
        NoAnchor5.BringToFront()
        NoAnchor5.Cursor = Cursors.Hand
        NoAnchor5.Visible = True

        NoAnchor6.BackColor = Color.Transparent
        NoAnchor6.Image = PicSplitAnchor.Image
        NoAnchor6.Size = New Size(10, 10)
        NoAnchor6.BringToFront()
        NoAnchor6.Cursor = Cursors.Hand
        NoAnchor6.Visible = True

        NoAnchor7.BackColor = Color.Transparent
        NoAnchor7.Image = PicSplitAnchor.Image
        NoAnchor7.Size = New Size(10, 10)
        NoAnchor7.BringToFront()
        NoAnchor7.Cursor = Cursors.Hand
        NoAnchor7.Visible = True

        NoAnchor8.BackColor = Color.Transparent
        NoAnchor8.Image = PicSplitAnchor.Image
        NoAnchor8.Size = New Size(10, 10)
        NoAnchor8.BringToFront()
        NoAnchor8.Cursor = Cursors.Hand
        NoAnchor8.Visible = True
    End Sub

    ''' <summary>
    ''' Third group, NoAnchor9–12, centred between secondAnchor3 and thirdAnchor3 on Pic1. It
    ''' follows the same lazy creation and layout as group 1.
    ''' </summary>
    Private Sub createAnchorSplitNorth3()
        If NoAnchor9 Is Nothing Then
            NoAnchor9 = New PictureBox
            NoAnchor10 = New PictureBox
            NoAnchor11 = New PictureBox
            NoAnchor12 = New PictureBox
        End If

        Pic1.Controls.Add(NoAnchor9)
        Pic1.Controls.Add(NoAnchor10)
        Pic1.Controls.Add(NoAnchor11)
        Pic1.Controls.Add(NoAnchor12)

        ' A midpoint that lands on .5 rounds to even through CInt, exactly as in group 1.
        NoAnchor9.Left = CInt((secondAnchor3.Left + thirdAnchor3.Left) / 2 - 24)
        NoAnchor9.Top = CInt((secondAnchor3.Top + thirdAnchor3.Top) / 2)
        NoAnchor10.Left = CInt((secondAnchor3.Left + thirdAnchor3.Left) / 2 - 8)
        NoAnchor10.Top = CInt((secondAnchor3.Top + thirdAnchor3.Top) / 2)
        NoAnchor11.Left = CInt((secondAnchor3.Left + thirdAnchor3.Left) / 2 + 8)
        NoAnchor11.Top = CInt((secondAnchor3.Top + thirdAnchor3.Top) / 2)
        NoAnchor12.Left = CInt((secondAnchor3.Left + thirdAnchor3.Left) / 2 + 24)
        NoAnchor12.Top = CInt((secondAnchor3.Top + thirdAnchor3.Top) / 2)

        NoAnchor9.BackColor = Color.Transparent
        NoAnchor9.Image = PicSplitAnchor.Image
        NoAnchor9.Size = New Size(10, 10)
        NoAnchor9.BringToFront()
        NoAnchor9.Cursor = Cursors.Hand
        NoAnchor9.Visible = True

        NoAnchor10.BackColor = Color.Transparent
        NoAnchor10.Image = PicSplitAnchor.Image
        NoAnchor10.Size = New Size(10, 10)
        NoAnchor10.BringToFront()
        NoAnchor10.Cursor = Cursors.Hand
        NoAnchor10.Visible = True

        NoAnchor11.BackColor = Color.Transparent
        NoAnchor11.Image = PicSplitAnchor.Image
        NoAnchor11.Size = New Size(10, 10)
        NoAnchor11.BringToFront()
        NoAnchor11.Cursor = Cursors.Hand
        NoAnchor11.Visible = True

        NoAnchor12.BackColor = Color.Transparent
        NoAnchor12.Image = PicSplitAnchor.Image
        NoAnchor12.Size = New Size(10, 10)
        NoAnchor12.BringToFront()
        NoAnchor12.Cursor = Cursors.Hand
        NoAnchor12.Visible = True
    End Sub

    ''' <summary>
    ''' Fourth group, NoAnchor13–16, centred between secondAnchor4 and thirdAnchor4.
    ''' removeAnchorSplitNorth4 undoes it by detaching and hiding the same four fields.
    ''' </summary>
    Private Sub createAnchorSplitNorth4()
        If NoAnchor13 Is Nothing Then
            NoAnchor13 = New PictureBox
            NoAnchor14 = New PictureBox
            NoAnchor15 = New PictureBox
            NoAnchor16 = New PictureBox
        End If

        Pic1.Controls.Add(NoAnchor13)
        Pic1.Controls.Add(NoAnchor14)
        Pic1.Controls.Add(NoAnchor15)
        Pic1.Controls.Add(NoAnchor16)

        ' The tops are the rounded average of the two anchor tops. With tops of 40 and 41, all
        ' four markers sit at CInt(40.5) = 40.
        NoAnchor13.Left = CInt((secondAnchor4.Left + thirdAnchor4.Left) / 2 - 24)
        NoAnchor13.Top = CInt((secondAnchor4.Top + thirdAnchor4.Top) / 2)
        NoAnchor14.Left = CInt((secondAnchor4.Left + thirdAnchor4.Left) / 2 - 8)
        NoAnchor14.Top = CInt((secondAnchor4.Top + thirdAnchor4.Top) / 2)
        NoAnchor15.Left = CInt((secondAnchor4.Left + thirdAnchor4.Left) / 2 + 8)
        NoAnchor15.Top = CInt((secondAnchor4.Top + thirdAnchor4.Top) / 2)
        NoAnchor16.Left = CInt((secondAnchor4.Left + thirdAnchor4.Left) / 2 + 24)
        NoAnchor16.Top = CInt((secondAnchor4.Top + thirdAnchor4.Top) / 2)

        NoAnchor13.BackColor = Color.Transparent
        NoAnchor13.Image = PicSplitAnchor.Image
        NoAnchor13.Size = New Size(10, 10)
        NoAnchor13.BringToFront()
        NoAnchor13.Cursor = Cursors.Hand
        NoAnchor13.Visible = True

        NoAnchor14.BackColor = Color.Transparent
        NoAnchor14.Image = PicSplitAnchor.Image
        NoAnchor14.Size = New Size(10, 10)
        NoAnchor14.BringToFront()
        NoAnchor14.Cursor = Cursors.Hand
        NoAnchor14.Visible = True

        NoAnchor15.BackColor = Color.Transparent
        NoAnchor15.Image = PicSplitAnchor.Image
        NoAnchor15.Size = New Size(10, 10)
        NoAnchor15.BringToFront()
        NoAnchor15.Cursor = Cursors.Hand
        NoAnchor15.Visible = True

        NoAnchor16.BackColor = Color.Transparent
        NoAnchor16.Image = PicSplitAnchor.Image
        NoAnchor16.Size = New Size(10, 10)
        NoAnchor16.BringToFront()
        NoAnchor16.Cursor = Cursors.Hand
        NoAnchor16.Visible = True
    End Sub

    ''' <summary>
    ''' Fifth group, NoAnchor17–20, centred between secondAnchor5 and thirdAnchor5 on Pic1. Its
    ''' counterpart is removeAnchorSplitNorth5.
    ''' </summary>
    Private Sub createAnchorSplitNorth5()
        ' As in every group, only the first field is tested, so clearing NoAnchor17 alone would
        ' make the next call build four new boxes.
        If NoAnchor17 Is Nothing Then
            NoAnchor17 = New PictureBox
            NoAnchor18 = New PictureBox
            NoAnchor19 = New PictureBox
            NoAnchor20 = New PictureBox
        End If

        Pic1.Controls.Add(NoAnchor17)
        Pic1.Controls.Add(NoAnchor18)
        Pic1.Controls.Add(NoAnchor19)
        Pic1.Controls.Add(NoAnchor20)

        NoAnchor17.Left = CInt((secondAnchor5.Left + thirdAnchor5.Left) / 2 - 24)
        NoAnchor17.Top = CInt((secondAnchor5.Top + thirdAnchor5.Top) / 2)
        NoAnchor18.Left = CInt((secondAnchor5.Left + thirdAnchor5.Left) / 2 - 8)
        NoAnchor18.Top = CInt((secondAnchor5.Top + thirdAnchor5.Top) / 2)
        NoAnchor19.Left = CInt((secondAnchor5.Left + thirdAnchor5.Left) / 2 + 8)
        NoAnchor19.Top = CInt((secondAnchor5.Top + thirdAnchor5.Top) / 2)
        NoAnchor20.Left = CInt((secondAnchor5.Left + thirdAnchor5.Left) / 2 + 24)
        NoAnchor20.Top = CInt((secondAnchor5.Top + thirdAnchor5.Top) / 2)

        NoAnchor17.BackColor = Color.Transparent
        NoAnchor17.Image = PicSplitAnchor.Image
        NoAnchor17.Size = New Size(10, 10)
        NoAnchor17.BringToFront()
        NoAnchor17.Cursor = Cursors.Hand
        NoAnchor17.Visible = True

        NoAnchor18.BackColor = Color.Transparent
        NoAnchor18.Image = PicSplitAnchor.Image
        NoAnchor18.Size = New Size(10, 10)
        NoAnchor18.BringToFront()
        NoAnchor18.Cursor = Cursors.Hand
        NoAnchor18.Visible = True

        NoAnchor19.BackColor = Color.Transparent
        NoAnchor19.Image = PicSplitAnchor.Image
        NoAnchor19.Size = New Size(10, 10)
        NoAnchor19.BringToFront()
        NoAnchor19.Cursor = Cursors.Hand
        NoAnchor19.Visible = True

        ' The last marker is brought to front last, so it ends up above the other three if they
        ' ever overlap.
        NoAnchor20.BackColor = Color.Transparent
        NoAnchor20.Image = PicSplitAnchor.Image
        NoAnchor20.Size = New Size(10, 10)
        NoAnchor20.BringToFront()
        NoAnchor20.Cursor = Cursors.Hand
        NoAnchor20.Visible = True
    End Sub

#End Region

End Class
