' Event handlers for the numeric entry boxes on this form. While a box has focus it shows red with
' white text, and it goes back to white with black text when focus leaves. The four side-length
' boxes of row 1 also select their whole text on entry. KeyPress filters keep out every typed
' character except digits, the dot and backspace. KeyDown sends the Enter key along fixed pairs of
' boxes. KeyUp recomputes as the user types: total crops is lines times crops per line, and unless
' mdiForm.cmb_SetType shows one of two excluded set types, a side length is copied to its opposite
' side before calccrops runs.
Imports System.Data.OleDb
Imports Microsoft.CSharp
Imports Microsoft.Reporting.WinForms
Imports System.IO.Ports
Imports System.Resources
Imports System.Reflection
Imports System.Drawing

Partial Public Class frm_graph
    Inherits Form

    ''' <summary>
    ''' Each GotFocus/LostFocus pair swaps both colours together, so a box is never left with white
    ''' text on a white background. On Error Resume Next makes any failure while setting a colour
    ''' skip silently to the next statement, so focus handling itself is never interrupted.
    ''' </summary>
    Private Sub Num_Dripper4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num_Dripper4.GotFocus
        On Error Resume Next
        Num_Dripper4.BackColor = Color.Red
        Num_Dripper4.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' These are the default colours that every LostFocus handler here restores. Changing the
    ''' form's resting look means editing each LostFocus handler, plus the matching GotFocus
    ''' highlight if contrast is to be kept.
    ''' </summary>
    Private Sub Num_Dripper4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num_Dripper4.LostFocus
        On Error Resume Next
        Num_Dripper4.BackColor = Color.White
        Num_Dripper4.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' This is the same red highlight as Num_Dripper4, wired to the fifth dripper box by its own
    ''' Handles clause.
    ''' </summary>
    Private Sub Num_Dripper5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num_Dripper5.GotFocus
        On Error Resume Next
        Num_Dripper5.BackColor = Color.Red
        Num_Dripper5.ForeColor = Color.White
    End Sub

    Private Sub Num_Dripper5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num_Dripper5.LostFocus
        On Error Resume Next
        Num_Dripper5.BackColor = Color.White
        Num_Dripper5.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' The sixth dripper box gets its own pair of handlers. The rows are not shared through one
    ''' handler, so each new row needs a new pair.
    ''' </summary>
    Private Sub Num_Dripper6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num_Dripper6.GotFocus
        On Error Resume Next
        Num_Dripper6.BackColor = Color.Red
        Num_Dripper6.ForeColor = Color.White
    End Sub

    Private Sub Num_Dripper6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num_Dripper6.LostFocus
        On Error Resume Next
        Num_Dripper6.BackColor = Color.White
        Num_Dripper6.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' KeyCode 13 is Keys.Enter. Pressing Enter in dripper box N moves focus to txtDist2linesN with
    ''' the same suffix, so 1 goes to 1 and 6 goes to 6. Every other key, Tab included, keeps its
    ''' normal behaviour, because the event is not marked handled.
    ''' </summary>
    Private Sub Num_Dripper1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Num_Dripper1.KeyDown
        On Error Resume Next
        If e.KeyCode = 13 Then
            txtDist2lines1.Focus()
        End If
    End Sub

    Private Sub Num_Dripper2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Num_Dripper2.KeyDown
        On Error Resume Next
        If e.KeyCode = 13 Then
            txtDist2lines2.Focus()
        End If
    End Sub

    Private Sub Num_Dripper3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Num_Dripper3.KeyDown
        On Error Resume Next
        If e.KeyCode = 13 Then
            txtDist2lines3.Focus()
        End If
    End Sub

    Private Sub Num_Dripper4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Num_Dripper4.KeyDown
        On Error Resume Next
        If e.KeyCode = 13 Then
            txtDist2lines4.Focus()
        End If
    End Sub

    Private Sub Num_Dripper5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Num_Dripper5.KeyDown
        On Error Resume Next
        If e.KeyCode = 13 Then
            txtDist2lines5.Focus()
        End If
    End Sub

    ''' <summary>
    ''' This is the last of the six Enter hops from a dripper box to its line-distance box. Each
    ''' index is wired by hand, so renumbering a row means updating both the Handles clause and the
    ''' Focus target.
    ''' </summary>
    Private Sub Num_Dripper6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Num_Dripper6.KeyDown
        On Error Resume Next
        If e.KeyCode = 13 Then
            txtDist2lines6.Focus()
        End If
    End Sub

    ''' <summary>
    ''' This starts the same highlight pattern for the row-1 crop and area boxes. Only the colours
    ''' change; the text and selection are left alone.
    ''' </summary>
    Private Sub txtDist2Crops1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDist2Crops1.GotFocus
        On Error Resume Next
        txtDist2Crops1.BackColor = Color.Red
        txtDist2Crops1.ForeColor = Color.White
    End Sub

    Private Sub txtDist2Crops1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDist2Crops1.LostFocus
        On Error Resume Next
        txtDist2Crops1.BackColor = Color.White
        txtDist2Crops1.ForeColor = Color.Black
    End Sub

    Private Sub txtCropinLine1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCropinLine1.GotFocus
        On Error Resume Next
        txtCropinLine1.BackColor = Color.Red
        txtCropinLine1.ForeColor = Color.White
    End Sub

    Private Sub txtCropinLine1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCropinLine1.LostFocus
        On Error Resume Next
        txtCropinLine1.BackColor = Color.White
        txtCropinLine1.ForeColor = Color.Black
    End Sub

    Private Sub txtTotLines1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTotLines1.GotFocus
        On Error Resume Next
        txtTotLines1.BackColor = Color.Red
        txtTotLines1.ForeColor = Color.White
    End Sub

    Private Sub txtTotLines1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTotLines1.LostFocus
        On Error Resume Next
        txtTotLines1.BackColor = Color.White
        txtTotLines1.ForeColor = Color.Black
    End Sub

    Private Sub txtTotCrops1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTotCrops1.GotFocus
        On Error Resume Next
        txtTotCrops1.BackColor = Color.Red
        txtTotCrops1.ForeColor = Color.White
    End Sub

    Private Sub txtTotCrops1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTotCrops1.LostFocus
        On Error Resume Next
        txtTotCrops1.BackColor = Color.White
        txtTotCrops1.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' This GotFocus handler has no On Error Resume Next. The select-all is posted with BeginInvoke
    ''' instead of being set directly. It then runs after the pending focus and mouse messages are
    ''' processed, so the caret placed by the click that gave focus cannot undo the selection. With
    ''' empty text, Length is 0 and the selection is simply empty.
    ''' </summary>
    Private Sub TBNorthLen1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBNorthLen1.GotFocus
        TBNorthLen1.BackColor = Color.Red
        TBNorthLen1.ForeColor = Color.White
        BeginInvoke(New MethodInvoker(Sub()
                                          TBNorthLen1.SelectionStart = 0
                                          TBNorthLen1.SelectionLength = TBNorthLen1.Text.Length
                                      End Sub))
    End Sub

    Private Sub TBNorthLen1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBNorthLen1.LostFocus
        On Error Resume Next
        TBNorthLen1.BackColor = Color.White
        TBNorthLen1.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' This uses the same deferred select-all as TBNorthLen1, so typing over an existing west
    ''' length replaces it instead of appending to it.
    ''' </summary>
    Private Sub TBWestLen1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBWestLen1.GotFocus
        TBWestLen1.BackColor = Color.Red
        TBWestLen1.ForeColor = Color.White
        BeginInvoke(New MethodInvoker(Sub()
                                          TBWestLen1.SelectionStart = 0
                                          TBWestLen1.SelectionLength = TBWestLen1.Text.Length
                                      End Sub))
    End Sub

    ''' <summary>
    ''' CreateMyControl runs first. The Name is then set on the Duplicatecntrl entry picked by
    ''' currntcontrolinserted once that call returns, as a fixed Devanagari label followed by
    ''' whatever is in txt_akshansh. Under On Error Resume Next, a failure in either step skips that
    ''' step, but the text box is still cleared.
    ''' </summary>
    Private Sub btn_akshansh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_akshansh.Click
        On Error Resume Next
        CreateMyControl("akshansh")
        Duplicatecntrl(currntcontrolinserted).Name = "अक्षांश: " & txt_akshansh.Text
        txt_akshansh.Text = ""
    End Sub

    Private Sub TBWestLen1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBWestLen1.LostFocus
        On Error Resume Next
        TBWestLen1.BackColor = Color.White
        TBWestLen1.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' This is the deferred select-all again, for the row-1 east side.
    ''' </summary>
    Private Sub TBEastLen1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBEastLen1.GotFocus
        TBEastLen1.BackColor = Color.Red
        TBEastLen1.ForeColor = Color.White
        BeginInvoke(New MethodInvoker(Sub()
                                          TBEastLen1.SelectionStart = 0
                                          TBEastLen1.SelectionLength = TBEastLen1.Text.Length
                                      End Sub))
    End Sub

    Private Sub TBEastLen1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBEastLen1.LostFocus
        On Error Resume Next
        TBEastLen1.BackColor = Color.White
        TBEastLen1.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' This is the deferred select-all for the row-1 south side. The south box can also be
    ''' overwritten by TBNorthLen1_KeyUp, so a value typed here may be replaced when the north box
    ''' is edited again.
    ''' </summary>
    Private Sub TBSouthLen1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBSouthLen1.GotFocus
        TBSouthLen1.BackColor = Color.Red
        TBSouthLen1.ForeColor = Color.White
        BeginInvoke(New MethodInvoker(Sub()
                                          TBSouthLen1.SelectionStart = 0
                                          TBSouthLen1.SelectionLength = TBSouthLen1.Text.Length
                                      End Sub))
    End Sub

    Private Sub TBSouthLen1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBSouthLen1.LostFocus
        On Error Resume Next
        TBSouthLen1.BackColor = Color.White
        TBSouthLen1.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' The area boxes, txtHector1 and txtAcre1, only get the focus colours here. No key filter or
    ''' recalculation for them appears in this set of handlers.
    ''' </summary>
    Private Sub txtHector1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHector1.GotFocus
        On Error Resume Next
        txtHector1.BackColor = Color.Red
        txtHector1.ForeColor = Color.White
    End Sub

    Private Sub txtHector1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHector1.LostFocus
        On Error Resume Next
        txtHector1.BackColor = Color.White
        txtHector1.ForeColor = Color.Black
    End Sub

    Private Sub txtAcre1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAcre1.GotFocus
        On Error Resume Next
        txtAcre1.BackColor = Color.Red
        txtAcre1.ForeColor = Color.White
    End Sub

    Private Sub txtAcre1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAcre1.LostFocus
        On Error Resume Next
        txtAcre1.BackColor = Color.White
        txtAcre1.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' This is the same highlight pair for the row-1 number box.
    ''' </summary>
    Private Sub txt_GatNo1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_GatNo1.GotFocus
        On Error Resume Next
        txt_GatNo1.BackColor = Color.Red
        txt_GatNo1.ForeColor = Color.White
    End Sub

    Private Sub txt_GatNo1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_GatNo1.LostFocus
        On Error Resume Next
        txt_GatNo1.BackColor = Color.White
        txt_GatNo1.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' This runs on every key release, arrows included, so the south box is overwritten even when
    ''' the north text did not change. The copy is made before calccrops1 runs, so that method sees
    ''' equal north and south values. When either excluded set type is selected, nothing is copied
    ''' or recalculated, and the two sides stay independent.
    ''' </summary>
    Private Sub TBNorthLen1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBNorthLen1.KeyUp
        On Error Resume Next
        If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then
            TBSouthLen1.Text = TBNorthLen1.Text
            calccrops1()
        End If
    End Sub

    ''' <summary>
    ''' Val reads the leading number and gives 0 for empty text, so a blank factor makes the total
    ''' 0. Math.Round uses banker's rounding: 3 × 2.5 = 7.5 becomes 8, but 2 × 1.25 = 2.5 becomes 2.
    ''' The total is written before calcSides1 runs, so that method sees the new value in
    ''' txtTotCrops1.
    ''' </summary>
    Private Sub txtTotLines1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTotLines1.KeyUp
        On Error Resume Next
        txtTotCrops1.Text = Math.Round(Val(txtTotLines1.Text) * Val(txtCropinLine1.Text), 0)
        calcSides1()
    End Sub

    ''' <summary>
    ''' This is the same product as in txtTotLines1_KeyUp. Because both factor boxes recompute it,
    ''' the total always follows whichever factor was edited last. Editing txtTotCrops1 by hand is
    ''' overwritten on the next key release in either factor box.
    ''' </summary>
    Private Sub txtCropinLine1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCropinLine1.KeyUp
        On Error Resume Next
        txtTotCrops1.Text = Math.Round(Val(txtTotLines1.Text) * Val(txtCropinLine1.Text), 0)
        calcSides1()
    End Sub

    ''' <summary>
    ''' Setting Handled to True drops the character before it reaches the box. Only digits, "." and
    ''' backspace (Keys.Back, char 8) get through, so a minus sign cannot be typed and typed values
    ''' are never negative. More than one dot can still be entered; Val then reads "1.2.3" as 1.2.
    ''' </summary>
    Private Sub txtDist2lines1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDist2lines1.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' This is the same digit, dot and backspace filter, applied separately to each box through its
    ''' own Handles clause.
    ''' </summary>
    Private Sub txtDist2Crops1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDist2Crops1.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then e.Handled = True
    End Sub

    Private Sub txtCropinLine1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCropinLine1.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then e.Handled = True
    End Sub

    Private Sub txtTotLines1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTotLines1.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then e.Handled = True
    End Sub

    Private Sub txtTotCrops1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTotCrops1.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' The north-length filter runs on KeyPress, before the KeyUp handler above copies the text.
    ''' The south box therefore receives only characters that passed this filter.
    ''' </summary>
    Private Sub TBNorthLen1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TBNorthLen1.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then e.Handled = True
    End Sub

    Private Sub TBWestLen1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TBWestLen1.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then e.Handled = True
    End Sub

    Private Sub TBSouthLen1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TBSouthLen1.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then e.Handled = True
    End Sub

    Private Sub TBEastLen1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TBEastLen1.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' West-to-east mirror for row 1. It follows the same rule as the north-to-south copy: it is
    ''' skipped for the two excluded set types, and otherwise the copy is made before calccrops1
    ''' runs.
    ''' </summary>
    Private Sub TBWestLen1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBWestLen1.KeyUp
        On Error Resume Next
        If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then
            TBEastLen1.Text = TBWestLen1.Text
            calccrops1()
        End If
    End Sub

    ''' <summary>
    ''' Row 2 copies north into south and then calls calccrops2. Like row 1, it runs under On Error
    ''' Resume Next, so an error in the copy does not stop the recalculation.
    ''' </summary>
    Private Sub TBNorthLen2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBNorthLen2.KeyUp
        On Error Resume Next
        If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then
            TBSouthLen2.Text = TBNorthLen2.Text
            calccrops2()
        End If
    End Sub

    ''' <summary>
    ''' Row 3 recalculates without copying north into south, so its south box keeps whatever was
    ''' typed there.
    ''' </summary>
    Private Sub TBNorthLen3_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBNorthLen3.KeyUp
        On Error Resume Next
        If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then
            calccrops3()
        End If
    End Sub

    ''' <summary>
    ''' Rows 4 to 6 use a single-line If without On Error Resume Next. An error raised while reading
    ''' mdiForm.cmb_SetType, or inside calccrops4, is therefore not suppressed here the way it is
    ''' for rows 1 to 3.
    ''' </summary>
    Private Sub TBNorthLen4_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBNorthLen4.KeyUp
        If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then calccrops4()
    End Sub

    Private Sub TBNorthLen5_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBNorthLen5.KeyUp
        If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then calccrops5()
    End Sub

    ''' <summary>
    ''' Row 6 follows the same single-line pattern. It neither copies to the south box nor
    ''' suppresses errors.
    ''' </summary>
    Private Sub TBNorthLen6_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBNorthLen6.KeyUp
        If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then calccrops6()
    End Sub

    ''' <summary>
    ''' This is the same character filter for the south boxes of rows 2 to 6.
    ''' </summary>
    Private Sub TBSouthLen2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TBSouthLen2.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then e.Handled = True
    End Sub

    Private Sub TBSouthLen3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TBSouthLen3.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then e.Handled = True
    End Sub

    Private Sub TBSouthLen4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TBSouthLen4.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then e.Handled = True
    End Sub

    Private Sub TBSouthLen5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TBSouthLen5.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then e.Handled = True
    End Sub

    Private Sub TBSouthLen6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TBSouthLen6.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' This is the same character filter for the west boxes of rows 2 to 6.
    ''' </summary>
    Private Sub TBWestLen2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TBWestLen2.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then e.Handled = True
    End Sub

    Private Sub TBWestLen3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TBWestLen3.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then e.Handled = True
    End Sub

    Private Sub TBWestLen4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TBWestLen4.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then e.Handled = True
    End Sub

    Private Sub TBWestLen5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TBWestLen5.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then e.Handled = True
    End Sub

    Private Sub TBWestLen6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TBWestLen6.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Enter (char 13) is not a digit, so this filter swallows it as a character. KeyDown fires
    ''' before KeyPress, however, so the Enter jump in TBEastLen2_KeyDown has already happened by
    ''' then.
    ''' </summary>
    Private Sub TBEastLen2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TBEastLen2.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then e.Handled = True
    End Sub

    Private Sub TBEastLen3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TBEastLen3.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then e.Handled = True
    End Sub

    Private Sub TBEastLen4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TBEastLen4.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then e.Handled = True
    End Sub

    Private Sub TBEastLen5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TBEastLen5.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then e.Handled = True
    End Sub

    Private Sub TBEastLen6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TBEastLen6.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Pressing Enter in an east box moves focus to the south box of the same row, for rows 2 to 6.
    ''' </summary>
    Private Sub TBEastLen2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBEastLen2.KeyDown
        On Error Resume Next
        If e.KeyCode = 13 Then
            TBSouthLen2.Focus()
        End If
    End Sub

    Private Sub TBEastLen3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBEastLen3.KeyDown
        On Error Resume Next
        If e.KeyCode = 13 Then
            TBSouthLen3.Focus()
        End If
    End Sub

    Private Sub TBEastLen4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBEastLen4.KeyDown
        On Error Resume Next
        If e.KeyCode = 13 Then
            TBSouthLen4.Focus()
        End If
    End Sub

    Private Sub TBEastLen5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBEastLen5.KeyDown
        On Error Resume Next
        If e.KeyCode = 13 Then
            TBSouthLen5.Focus()
        End If
    End Sub

    ''' <summary>
    ''' This is the last east-to-south hop. Its target index matches its own row, the same as the
    ''' other east handlers.
    ''' </summary>
    Private Sub TBEastLen6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TBEastLen6.KeyDown
        On Error Resume Next
        If e.KeyCode = 13 Then
            TBSouthLen6.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Row 2 crop total works like row 1: Val of each factor, rounded to a whole number with
    ''' banker's rounding, and then calcSides2. Only the crops-per-line box triggers it here.
    ''' </summary>
    Private Sub txtCropinLine2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCropinLine2.KeyUp
        On Error Resume Next
        txtTotCrops2.Text = Math.Round(Val(txtTotLines2.Text) * Val(txtCropinLine2.Text), 0)
        calcSides2()
    End Sub

    Private Sub txtCropinLine3_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCropinLine3.KeyUp
        On Error Resume Next
        txtTotCrops3.Text = Math.Round(Val(txtTotLines3.Text) * Val(txtCropinLine3.Text), 0)
        calcSides3()
    End Sub

    Private Sub txtCropinLine4_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCropinLine4.KeyUp
        On Error Resume Next
        txtTotCrops4.Text = Math.Round(Val(txtTotLines4.Text) * Val(txtCropinLine4.Text), 0)
        calcSides4()
    End Sub

    Private Sub txtCropinLine5_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCropinLine5.KeyUp
        On Error Resume Next
        txtTotCrops5.Text = Math.Round(Val(txtTotLines5.Text) * Val(txtCropinLine5.Text), 0)
        calcSides5()
    End Sub

    ''' <summary>
    ''' Row 6 is the last of the per-row total recalculations. Each row writes only its own
    ''' txtTotCrops box and calls only its own calcSides method.
    ''' </summary>
    Private Sub txtCropinLine6_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCropinLine6.KeyUp
        On Error Resume Next
        txtTotCrops6.Text = Math.Round(Val(txtTotLines6.Text) * Val(txtCropinLine6.Text), 0)
        calcSides6()
    End Sub

    ''' <summary>
    ''' This is the digit, dot and backspace filter for the crops-per-line boxes of rows 2 to 5.
    ''' </summary>
    Private Sub txtCropinLine2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCropinLine2.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then e.Handled = True
    End Sub

    Private Sub txtCropinLine3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCropinLine3.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then e.Handled = True
    End Sub

    Private Sub txtCropinLine4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCropinLine4.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' This is the row-5 crops-per-line filter, the last handler in this set.
    ''' </summary>
    Private Sub txtCropinLine5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCropinLine5.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) Then e.Handled = True
    End Sub

End Class
