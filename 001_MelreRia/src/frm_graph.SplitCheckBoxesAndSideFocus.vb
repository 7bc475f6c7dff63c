' Highlights the numbered side entry boxes while they have focus, toggles the numbered split check
' boxes, and triggers recalculation from a few of the boxes. The entry boxes turn red with white
' text on GotFocus and go back to white with black text on LostFocus. The TBNorthLen, TBSouthLen
' and TBWestLen GotFocus handlers here also queue a select-all that runs after the focus event has
' finished. Each SplitWest, SplitNorth, SplitEast and SplitSouth check box swaps its caption,
' calls its own create or remove routine, and on uncheck clears that split's four anchor fields
' after the remove call returns. Key releases in TBWestLen2 to TBWestLen6 and a margin change on
' TBNorthLen2 call the matching calccrops routine, while cmb_Online5 shows or hides Num_Dripper5
' and Label92 and rewrites three captions to match its text.
Imports iTextSharp.text
Imports iTextSharp.text.html
Imports iTextSharp.text.pdf
Partial Public Class frm_graph
    Inherits Form

    ''' <summary>
    ''' Highlights the box, then posts the select-all through BeginInvoke instead of doing it
    ''' inline. A selection made inside GotFocus can be undone when the mouse click that gave the
    ''' focus places the caret after this handler returns. The posted delegate runs on the UI thread
    ''' after the messages already queued ahead of it, so the whole text ends up selected and the
    ''' first keystroke replaces it.
    ''' </summary>
    Private Sub TBNorthLen2_GotFocus(sender As Object, e As EventArgs) Handles TBNorthLen2.GotFocus
        TBNorthLen2.BackColor = Color.Red
        TBNorthLen2.ForeColor = Color.White
        Me.BeginInvoke(New MethodInvoker(Sub()
                                             TBNorthLen2.SelectionStart = 0
                                             ' Text.Length is read when the delegate runs, not
                                             ' when focus arrived, so text changed in between is
                                             ' still fully selected. An empty box gives a
                                             ' selection of length zero, which just places the
                                             ' caret at the start.
                                             TBNorthLen2.SelectionLength = TBNorthLen2.Text.Length
                                         End Sub))
    End Sub

    ''' <summary>
    ''' Same red highlight and deferred select-all as TBNorthLen2, applied to TBNorthLen3.
    ''' </summary>
    Private Sub TBNorthLen3_GotFocus(sender As Object, e As EventArgs) Handles TBNorthLen3.GotFocus
        TBNorthLen3.BackColor = Color.Red
        TBNorthLen3.ForeColor = Color.White
        Me.BeginInvoke(New MethodInvoker(Sub()
                                             TBNorthLen3.SelectionStart = 0
                                             TBNorthLen3.SelectionLength = TBNorthLen3.Text.Length
                                         End Sub))
    End Sub

    ''' <summary>
    ''' Same highlight and deferred select-all for TBNorthLen4. Each box's lambda names its own
    ''' control, so copying a handler means renaming all four references inside it.
    ''' </summary>
    Private Sub TBNorthLen4_GotFocus(sender As Object, e As EventArgs) Handles TBNorthLen4.GotFocus
        TBNorthLen4.BackColor = Color.Red
        TBNorthLen4.ForeColor = Color.White
        Me.BeginInvoke(New MethodInvoker(Sub()
                                             TBNorthLen4.SelectionStart = 0
                                             TBNorthLen4.SelectionLength = TBNorthLen4.Text.Length
                                         End Sub))
    End Sub

    ''' <summary>
    ''' Restores the normal white background and black text when the box loses focus. With On Error
    ''' Resume Next, an exception from either property set skips to the next statement instead of
    ''' leaving the handler, so the foreground is still reset if the background set fails.
    ''' </summary>
    Private Sub TBNorthLen2_LostFocus(sender As Object, e As EventArgs) Handles TBNorthLen2.LostFocus
        On Error Resume Next
        TBNorthLen2.BackColor = Color.White
        TBNorthLen2.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Same colour reset for TBNorthLen3, with errors skipped line by line.
    ''' </summary>
    Private Sub TBNorthLen3_LostFocus(sender As Object, e As EventArgs) Handles TBNorthLen3.LostFocus
        On Error Resume Next
        TBNorthLen3.BackColor = Color.White
        TBNorthLen3.ForeColor = Color.Black
    End Sub

    Private Sub TBNorthLen4_LostFocus(sender As Object, e As EventArgs) Handles TBNorthLen4.LostFocus
        On Error Resume Next
        TBNorthLen4.BackColor = Color.White
        TBNorthLen4.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' TBNorthLen5 and TBNorthLen6 get the same white-and-black reset when focus leaves them.
    ''' Setting colours they already have changes nothing visible.
    ''' </summary>
    Private Sub TBNorthLen5_LostFocus(sender As Object, e As EventArgs) Handles TBNorthLen5.LostFocus
        On Error Resume Next
        TBNorthLen5.BackColor = Color.White
        TBNorthLen5.ForeColor = Color.Black
    End Sub

    Private Sub TBNorthLen6_LostFocus(sender As Object, e As EventArgs) Handles TBNorthLen6.LostFocus
        On Error Resume Next
        TBNorthLen6.BackColor = Color.White
        TBNorthLen6.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Toggles the second west split. When checked, the caption becomes " - " and
    ''' createAnchorSplitWest2 runs. When unchecked, the caption becomes "□ □",
    ''' removeAnchorSplitWest2 runs, and only then are WeAnchor5 to WeAnchor8 set to Nothing, so the
    ''' remove routine runs while those fields still hold their values. CheckedChanged fires only
    ''' when Checked really changes, whether by a click or by code, so this handler calls create and
    ''' remove in turn and never calls either one twice in a row.
    ''' </summary>
    Private Sub SplitWest2_CheckedChanged(sender As Object, e As EventArgs) Handles SplitWest2.CheckedChanged
        If SplitWest2.Checked = True Then
            SplitWest2.Text = " - "
            ' The caption is set before the create call, so the box already reads " - " while
            ' createAnchorSplitWest2 runs.
            createAnchorSplitWest2()
        Else
            SplitWest2.Text = "□ □"
            removeAnchorSplitWest2()
            ' Split n clears anchors 4n−3 to 4n. For n = 2 that gives 5 to 8, and for n = 6 it
            ' gives 21 to 24, so the five west splits cover WeAnchor5 to WeAnchor24 with no
            ' overlap. Setting a field to Nothing only drops this form's reference to the object.
            WeAnchor5 = Nothing
            WeAnchor6 = Nothing
            WeAnchor7 = Nothing
            WeAnchor8 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for the third west split. With n = 3, 4·3−3 = 9 and 4·3 = 12 give WeAnchor9 to
    ''' WeAnchor12.
    ''' </summary>
    Private Sub SplitWest3_CheckedChanged(sender As Object, e As EventArgs) Handles SplitWest3.CheckedChanged
        If SplitWest3.Checked = True Then
            SplitWest3.Text = " - "
            createAnchorSplitWest3()
        Else
            SplitWest3.Text = "□ □"
            removeAnchorSplitWest3()
            WeAnchor9 = Nothing
            WeAnchor10 = Nothing
            WeAnchor11 = Nothing
            WeAnchor12 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for the fourth west split. With n = 4, it clears WeAnchor13 to WeAnchor16 after
    ''' removeAnchorSplitWest4.
    ''' </summary>
    Private Sub SplitWest4_CheckedChanged(sender As Object, e As EventArgs) Handles SplitWest4.CheckedChanged
        If SplitWest4.Checked = True Then
            SplitWest4.Text = " - "
            createAnchorSplitWest4()
        Else
            SplitWest4.Text = "□ □"
            removeAnchorSplitWest4()
            WeAnchor13 = Nothing
            WeAnchor14 = Nothing
            WeAnchor15 = Nothing
            WeAnchor16 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for the fifth west split, clearing WeAnchor17 to WeAnchor20 once
    ''' removeAnchorSplitWest5 has returned.
    ''' </summary>
    Private Sub SplitWest5_CheckedChanged(sender As Object, e As EventArgs) Handles SplitWest5.CheckedChanged
        If SplitWest5.Checked = True Then
            SplitWest5.Text = " - "
            createAnchorSplitWest5()
        Else
            SplitWest5.Text = "□ □"
            removeAnchorSplitWest5()
            WeAnchor17 = Nothing
            WeAnchor18 = Nothing
            WeAnchor19 = Nothing
            WeAnchor20 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for the sixth and highest west split, whose block WeAnchor21 to WeAnchor24 ends
    ''' the 4n−3 to 4n sequence.
    ''' </summary>
    Private Sub SplitWest6_CheckedChanged(sender As Object, e As EventArgs) Handles SplitWest6.CheckedChanged
        If SplitWest6.Checked = True Then
            SplitWest6.Text = " - "
            createAnchorSplitWest6()
        Else
            SplitWest6.Text = "□ □"
            removeAnchorSplitWest6()
            WeAnchor21 = Nothing
            WeAnchor22 = Nothing
            WeAnchor23 = Nothing
            WeAnchor24 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' The north split shows " - " while checked. When unchecked it shows "□ □", runs
    ''' removeAnchorSplitNorth2, and only then clears NoAnchor5 to NoAnchor8.
    ''' </summary>
    Private Sub SplitNorth2_CheckedChanged(sender As Object, e As EventArgs) Handles SplitNorth2.CheckedChanged
        If SplitNorth2.Checked = True Then
            SplitNorth2.Text = " - "
            ' The caption is already " - " when createAnchorSplitNorth2 runs, matching the order
            ' used by every split toggle here.
            createAnchorSplitNorth2()
        Else
            SplitNorth2.Text = "□ □"
            removeAnchorSplitNorth2()
            NoAnchor5 = Nothing
            NoAnchor6 = Nothing
            NoAnchor7 = Nothing
            NoAnchor8 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' This north split toggle clears NoAnchor9 to NoAnchor12 after its remove call.
    ''' </summary>
    Private Sub SplitNorth3_CheckedChanged(sender As Object, e As EventArgs) Handles SplitNorth3.CheckedChanged
        If SplitNorth3.Checked = True Then
            SplitNorth3.Text = " - "
            createAnchorSplitNorth3()
        Else
            SplitNorth3.Text = "□ □"
            ' The NoAnchor block follows the same 4n−3 to 4n rule as the west splits, here with n
            ' = 3.
            removeAnchorSplitNorth3()
            NoAnchor9 = Nothing
            NoAnchor10 = Nothing
            NoAnchor11 = Nothing
            NoAnchor12 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' This north split toggle clears NoAnchor13 to NoAnchor16 after its remove call.
    ''' </summary>
    Private Sub SplitNorth4_CheckedChanged(sender As Object, e As EventArgs) Handles SplitNorth4.CheckedChanged
        If SplitNorth4.Checked = True Then
            SplitNorth4.Text = " - "
            createAnchorSplitNorth4()
        Else
            SplitNorth4.Text = "□ □"
            removeAnchorSplitNorth4()
            NoAnchor13 = Nothing
            NoAnchor14 = Nothing
            NoAnchor15 = Nothing
            NoAnchor16 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' This north split toggle clears NoAnchor17 to NoAnchor20 after its remove call.
    ''' </summary>
    Private Sub SplitNorth5_CheckedChanged(sender As Object, e As EventArgs) Handles SplitNorth5.CheckedChanged
        If SplitNorth5.Checked = True Then
            SplitNorth5.Text = " - "
            createAnchorSplitNorth5()
        Else
            SplitNorth5.Text = "□ □"
            removeAnchorSplitNorth5()
            NoAnchor17 = Nothing
            NoAnchor18 = Nothing
            NoAnchor19 = Nothing
            NoAnchor20 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' This north split toggle clears NoAnchor21 to NoAnchor24 after its remove call.
    ''' </summary>
    Private Sub SplitNorth6_CheckedChanged(sender As Object, e As EventArgs) Handles SplitNorth6.CheckedChanged
        If SplitNorth6.Checked = True Then
            SplitNorth6.Text = " - "
            createAnchorSplitNorth6()
        Else
            SplitNorth6.Text = "□ □"
            removeAnchorSplitNorth6()
            NoAnchor21 = Nothing
            NoAnchor22 = Nothing
            NoAnchor23 = Nothing
            NoAnchor24 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' The east split uses the same caption swap as the others. When unchecked, EaAnchor5
    ''' to EaAnchor8 are cleared after removeAnchorSplitEast2 runs.
    ''' </summary>
    Private Sub SplitEast2_CheckedChanged(sender As Object, e As EventArgs) Handles SplitEast2.CheckedChanged
        If SplitEast2.Checked = True Then
            SplitEast2.Text = " - "
            ' The caption is changed before the create call, as in the other directions.
            createAnchorSplitEast2()
        Else
            SplitEast2.Text = "□ □"
            ' The remove call must stay ahead of the four assignments below, so it still runs
            ' while EaAnchor5 to EaAnchor8 hold their values.
            removeAnchorSplitEast2()
            EaAnchor5 = Nothing
            EaAnchor6 = Nothing
            EaAnchor7 = Nothing
            EaAnchor8 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' This east split toggle clears EaAnchor9 to EaAnchor12 after its remove call.
    ''' </summary>
    Private Sub SplitEast3_CheckedChanged(sender As Object, e As EventArgs) Handles SplitEast3.CheckedChanged
        If SplitEast3.Checked = True Then
            SplitEast3.Text = " - "
            createAnchorSplitEast3()
        Else
            SplitEast3.Text = "□ □"
            removeAnchorSplitEast3()
            EaAnchor9 = Nothing
            EaAnchor10 = Nothing
            EaAnchor11 = Nothing
            EaAnchor12 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' This east split toggle clears EaAnchor13 to EaAnchor16 after its remove call.
    ''' </summary>
    Private Sub SplitEast4_CheckedChanged(sender As Object, e As EventArgs) Handles SplitEast4.CheckedChanged
        If SplitEast4.Checked = True Then
            SplitEast4.Text = " - "
            createAnchorSplitEast4()
        Else
            SplitEast4.Text = "□ □"
            removeAnchorSplitEast4()
            EaAnchor13 = Nothing
            EaAnchor14 = Nothing
            EaAnchor15 = Nothing
            EaAnchor16 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' This east split toggle clears EaAnchor17 to EaAnchor20 after its remove call.
    ''' </summary>
    Private Sub SplitEast5_CheckedChanged(sender As Object, e As EventArgs) Handles SplitEast5.CheckedChanged
        If SplitEast5.Checked = True Then
            SplitEast5.Text = " - "
            createAnchorSplitEast5()
        Else
            SplitEast5.Text = "□ □"
            removeAnchorSplitEast5()
            EaAnchor17 = Nothing
            EaAnchor18 = Nothing
            EaAnchor19 = Nothing
            EaAnchor20 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' This east split toggle clears EaAnchor21 to EaAnchor24 after its remove call.
    ''' </summary>
    Private Sub SplitEast6_CheckedChanged(sender As Object, e As EventArgs) Handles SplitEast6.CheckedChanged
        If SplitEast6.Checked = True Then
            SplitEast6.Text = " - "
            createAnchorSplitEast6()
        Else
            SplitEast6.Text = "□ □"
            removeAnchorSplitEast6()
            EaAnchor21 = Nothing
            EaAnchor22 = Nothing
            EaAnchor23 = Nothing
            EaAnchor24 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' The south split uses the same caption swap as the others. When unchecked, SoAnchor5
    ''' to SoAnchor8 are cleared after removeAnchorSplitSouth2 runs.
    ''' </summary>
    Private Sub SplitSouth2_CheckedChanged(sender As Object, e As EventArgs) Handles SplitSouth2.CheckedChanged
        If SplitSouth2.Checked = True Then
            SplitSouth2.Text = " - "
            ' The caption is set first and the create routine runs second, matching the north,
            ' east and west toggles.
            createAnchorSplitSouth2()
        Else
            SplitSouth2.Text = "□ □"
            removeAnchorSplitSouth2()
            ' Cleared only after removeAnchorSplitSouth2 has returned. SoAnchor blocks follow the
            ' same 4n−3 to 4n rule as the other directions.
            SoAnchor5 = Nothing
            SoAnchor6 = Nothing
            SoAnchor7 = Nothing
            SoAnchor8 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' This south split toggle clears SoAnchor9 to SoAnchor12 after its remove call.
    ''' </summary>
    Private Sub SplitSouth3_CheckedChanged(sender As Object, e As EventArgs) Handles SplitSouth3.CheckedChanged
        If SplitSouth3.Checked = True Then
            SplitSouth3.Text = " - "
            createAnchorSplitSouth3()
        Else
            SplitSouth3.Text = "□ □"
            removeAnchorSplitSouth3()
            SoAnchor9 = Nothing
            SoAnchor10 = Nothing
            SoAnchor11 = Nothing
            SoAnchor12 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' This south split toggle clears SoAnchor13 to SoAnchor16 after its remove call.
    ''' </summary>
    Private Sub SplitSouth4_CheckedChanged(sender As Object, e As EventArgs) Handles SplitSouth4.CheckedChanged
        If SplitSouth4.Checked = True Then
            SplitSouth4.Text = " - "
            createAnchorSplitSouth4()
        Else
            SplitSouth4.Text = "□ □"
            removeAnchorSplitSouth4()
            SoAnchor13 = Nothing
            SoAnchor14 = Nothing
            SoAnchor15 = Nothing
            SoAnchor16 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' This south split toggle clears SoAnchor17 to SoAnchor20 after its remove call.
    ''' </summary>
    Private Sub SplitSouth5_CheckedChanged(sender As Object, e As EventArgs) Handles SplitSouth5.CheckedChanged
        If SplitSouth5.Checked = True Then
            SplitSouth5.Text = " - "
            createAnchorSplitSouth5()
        Else
            SplitSouth5.Text = "□ □"
            removeAnchorSplitSouth5()
            SoAnchor17 = Nothing
            SoAnchor18 = Nothing
            SoAnchor19 = Nothing
            SoAnchor20 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' This south split toggle clears SoAnchor21 to SoAnchor24 after its remove call.
    ''' </summary>
    Private Sub SplitSouth6_CheckedChanged(sender As Object, e As EventArgs) Handles SplitSouth6.CheckedChanged
        If SplitSouth6.Checked = True Then
            SplitSouth6.Text = " - "
            createAnchorSplitSouth6()
        Else
            SplitSouth6.Text = "□ □"
            removeAnchorSplitSouth6()
            SoAnchor21 = Nothing
            SoAnchor22 = Nothing
            SoAnchor23 = Nothing
            SoAnchor24 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' South length boxes use the same red highlight and deferred select-all as the north ones, so
    ''' clicking into a box selects its whole value.
    ''' </summary>
    Private Sub TBSouthLen2_GotFocus(sender As Object, e As EventArgs) Handles TBSouthLen2.GotFocus
        TBSouthLen2.BackColor = Color.Red
        TBSouthLen2.ForeColor = Color.White
        Me.BeginInvoke(New MethodInvoker(Sub()
                                             TBSouthLen2.SelectionStart = 0
                                             TBSouthLen2.SelectionLength = TBSouthLen2.Text.Length
                                         End Sub))
    End Sub

    ''' <summary>
    ''' Same pattern for TBSouthLen3; the queued lambda reads TBSouthLen3's own text length when it
    ''' runs.
    ''' </summary>
    Private Sub TBSouthLen3_GotFocus(sender As Object, e As EventArgs) Handles TBSouthLen3.GotFocus
        TBSouthLen3.BackColor = Color.Red
        TBSouthLen3.ForeColor = Color.White
        Me.BeginInvoke(New MethodInvoker(Sub()
                                             TBSouthLen3.SelectionStart = 0
                                             TBSouthLen3.SelectionLength = TBSouthLen3.Text.Length
                                         End Sub))
    End Sub

    Private Sub TBSouthLen4_GotFocus(sender As Object, e As EventArgs) Handles TBSouthLen4.GotFocus
        TBSouthLen4.BackColor = Color.Red
        TBSouthLen4.ForeColor = Color.White
        Me.BeginInvoke(New MethodInvoker(Sub()
                                             TBSouthLen4.SelectionStart = 0
                                             TBSouthLen4.SelectionLength = TBSouthLen4.Text.Length
                                         End Sub))
    End Sub

    Private Sub TBSouthLen5_GotFocus(sender As Object, e As EventArgs) Handles TBSouthLen5.GotFocus
        TBSouthLen5.BackColor = Color.Red
        TBSouthLen5.ForeColor = Color.White
        Me.BeginInvoke(New MethodInvoker(Sub()
                                             TBSouthLen5.SelectionStart = 0
                                             TBSouthLen5.SelectionLength = TBSouthLen5.Text.Length
                                         End Sub))
    End Sub

    ''' <summary>
    ''' TBSouthLen6 follows the same pattern and is the last of the south length boxes handled here.
    ''' </summary>
    Private Sub TBSouthLen6_GotFocus(sender As Object, e As EventArgs) Handles TBSouthLen6.GotFocus
        TBSouthLen6.BackColor = Color.Red
        TBSouthLen6.ForeColor = Color.White
        Me.BeginInvoke(New MethodInvoker(Sub()
                                             TBSouthLen6.SelectionStart = 0
                                             TBSouthLen6.SelectionLength = TBSouthLen6.Text.Length
                                         End Sub))
    End Sub

    ''' <summary>
    ''' West length boxes get the same highlight and deferred select-all. Their KeyUp handlers
    ''' further down also drive the calccrops routines.
    ''' </summary>
    Private Sub TBWestLen2_GotFocus(sender As Object, e As EventArgs) Handles TBWestLen2.GotFocus
        TBWestLen2.BackColor = Color.Red
        TBWestLen2.ForeColor = Color.White
        Me.BeginInvoke(New MethodInvoker(Sub()
                                             TBWestLen2.SelectionStart = 0
                                             TBWestLen2.SelectionLength = TBWestLen2.Text.Length
                                         End Sub))
    End Sub

    Private Sub TBWestLen3_GotFocus(sender As Object, e As EventArgs) Handles TBWestLen3.GotFocus
        TBWestLen3.BackColor = Color.Red
        TBWestLen3.ForeColor = Color.White
        Me.BeginInvoke(New MethodInvoker(Sub()
                                             TBWestLen3.SelectionStart = 0
                                             TBWestLen3.SelectionLength = TBWestLen3.Text.Length
                                         End Sub))
    End Sub

    Private Sub TBWestLen4_GotFocus(sender As Object, e As EventArgs) Handles TBWestLen4.GotFocus
        TBWestLen4.BackColor = Color.Red
        TBWestLen4.ForeColor = Color.White
        Me.BeginInvoke(New MethodInvoker(Sub()
                                             TBWestLen4.SelectionStart = 0
                                             TBWestLen4.SelectionLength = TBWestLen4.Text.Length
                                         End Sub))
    End Sub

    Private Sub TBWestLen5_GotFocus(sender As Object, e As EventArgs) Handles TBWestLen5.GotFocus
        TBWestLen5.BackColor = Color.Red
        TBWestLen5.ForeColor = Color.White
        Me.BeginInvoke(New MethodInvoker(Sub()
                                             TBWestLen5.SelectionStart = 0
                                             TBWestLen5.SelectionLength = TBWestLen5.Text.Length
                                         End Sub))
    End Sub

    ''' <summary>
    ''' TBWestLen6's select-all is queued the same way, so it also runs after the focus change has
    ''' been processed.
    ''' </summary>
    Private Sub TBWestLen6_GotFocus(sender As Object, e As EventArgs) Handles TBWestLen6.GotFocus
        TBWestLen6.BackColor = Color.Red
        TBWestLen6.ForeColor = Color.White
        Me.BeginInvoke(New MethodInvoker(Sub()
                                             TBWestLen6.SelectionStart = 0
                                             TBWestLen6.SelectionLength = TBWestLen6.Text.Length
                                         End Sub))
    End Sub

    ''' <summary>
    ''' Resets TBSouthLen2 to white with black text on leaving. Errors from the two property sets
    ''' are skipped one statement at a time.
    ''' </summary>
    Private Sub TBSouthLen2_LostFocus(sender As Object, e As EventArgs) Handles TBSouthLen2.LostFocus
        On Error Resume Next
        TBSouthLen2.BackColor = Color.White
        TBSouthLen2.ForeColor = Color.Black
    End Sub

    Private Sub TBSouthLen3_LostFocus(sender As Object, e As EventArgs) Handles TBSouthLen3.LostFocus
        On Error Resume Next
        TBSouthLen3.BackColor = Color.White
        TBSouthLen3.ForeColor = Color.Black
    End Sub

    Private Sub TBSouthLen4_LostFocus(sender As Object, e As EventArgs) Handles TBSouthLen4.LostFocus
        On Error Resume Next
        TBSouthLen4.BackColor = Color.White
        TBSouthLen4.ForeColor = Color.Black
    End Sub

    Private Sub TBSouthLen5_LostFocus(sender As Object, e As EventArgs) Handles TBSouthLen5.LostFocus
        On Error Resume Next
        TBSouthLen5.BackColor = Color.White
        TBSouthLen5.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Same reset for TBSouthLen6.
    ''' </summary>
    Private Sub TBSouthLen6_LostFocus(sender As Object, e As EventArgs) Handles TBSouthLen6.LostFocus
        On Error Resume Next
        TBSouthLen6.BackColor = Color.White
        TBSouthLen6.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' West length boxes return to white and black on LostFocus, undoing the red set in their
    ''' GotFocus handlers.
    ''' </summary>
    Private Sub TBWestLen2_LostFocus(sender As Object, e As EventArgs) Handles TBWestLen2.LostFocus
        On Error Resume Next
        TBWestLen2.BackColor = Color.White
        TBWestLen2.ForeColor = Color.Black
    End Sub

    Private Sub TBWestLen3_LostFocus(sender As Object, e As EventArgs) Handles TBWestLen3.LostFocus
        On Error Resume Next
        TBWestLen3.BackColor = Color.White
        TBWestLen3.ForeColor = Color.Black
    End Sub

    Private Sub TBWestLen4_LostFocus(sender As Object, e As EventArgs) Handles TBWestLen4.LostFocus
        On Error Resume Next
        TBWestLen4.BackColor = Color.White
        TBWestLen4.ForeColor = Color.Black
    End Sub

    Private Sub TBWestLen5_LostFocus(sender As Object, e As EventArgs) Handles TBWestLen5.LostFocus
        On Error Resume Next
        TBWestLen5.BackColor = Color.White
        TBWestLen5.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Same reset for TBWestLen6.
    ''' </summary>
    Private Sub TBWestLen6_LostFocus(sender As Object, e As EventArgs) Handles TBWestLen6.LostFocus
        On Error Resume Next
        TBWestLen6.BackColor = Color.White
        TBWestLen6.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' The txtHector boxes only get the colour change; no select-all is queued, so the caret stays
    ''' wherever the focus change put it. On Error Resume Next lets the foreground set run even if
    ''' the background set throws.
    ''' </summary>
    Private Sub txtHector2_GotFocus(sender As Object, e As EventArgs) Handles txtHector2.GotFocus
        On Error Resume Next
        txtHector2.BackColor = Color.Red
        txtHector2.ForeColor = Color.White
    End Sub

    Private Sub txtHector3_GotFocus(sender As Object, e As EventArgs) Handles txtHector3.GotFocus
        On Error Resume Next
        txtHector3.BackColor = Color.Red
        txtHector3.ForeColor = Color.White
    End Sub

    Private Sub txtHector4_GotFocus(sender As Object, e As EventArgs) Handles txtHector4.GotFocus
        On Error Resume Next
        txtHector4.BackColor = Color.Red
        txtHector4.ForeColor = Color.White
    End Sub

    Private Sub txtHector5_GotFocus(sender As Object, e As EventArgs) Handles txtHector5.GotFocus
        On Error Resume Next
        txtHector5.BackColor = Color.Red
        txtHector5.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Same highlight-only handling for txtHector6.
    ''' </summary>
    Private Sub txtHector6_GotFocus(sender As Object, e As EventArgs) Handles txtHector6.GotFocus
        On Error Resume Next
        txtHector6.BackColor = Color.Red
        txtHector6.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Puts txtHector2 back to white and black when focus leaves, pairing with its GotFocus handler
    ''' above.
    ''' </summary>
    Private Sub txtHector2_LostFocus(sender As Object, e As EventArgs) Handles txtHector2.LostFocus
        On Error Resume Next
        txtHector2.BackColor = Color.White
        txtHector2.ForeColor = Color.Black
    End Sub

    Private Sub txtHector3_LostFocus(sender As Object, e As EventArgs) Handles txtHector3.LostFocus
        On Error Resume Next
        txtHector3.BackColor = Color.White
        txtHector3.ForeColor = Color.Black
    End Sub

    Private Sub txtHector4_LostFocus(sender As Object, e As EventArgs) Handles txtHector4.LostFocus
        On Error Resume Next
        txtHector4.BackColor = Color.White
        txtHector4.ForeColor = Color.Black
    End Sub

    Private Sub txtHector5_LostFocus(sender As Object, e As EventArgs) Handles txtHector5.LostFocus
        On Error Resume Next
        txtHector5.BackColor = Color.White
        txtHector5.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Same reset for txtHector6.
    ''' </summary>
    Private Sub txtHector6_LostFocus(sender As Object, e As EventArgs) Handles txtHector6.LostFocus
        On Error Resume Next
        txtHector6.BackColor = Color.White
        txtHector6.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' The txt_GatNo boxes are handled like the txtHector ones: red and white on focus, with no
    ''' selection change and errors skipped line by line.
    ''' </summary>
    Private Sub txt_GatNo2_GotFocus(sender As Object, e As EventArgs) Handles txt_GatNo2.GotFocus
        On Error Resume Next
        txt_GatNo2.BackColor = Color.Red
        txt_GatNo2.ForeColor = Color.White
    End Sub

    Private Sub txt_GatNo3_GotFocus(sender As Object, e As EventArgs) Handles txt_GatNo3.GotFocus
        On Error Resume Next
        txt_GatNo3.BackColor = Color.Red
        txt_GatNo3.ForeColor = Color.White
    End Sub

    Private Sub txt_GatNo4_GotFocus(sender As Object, e As EventArgs) Handles txt_GatNo4.GotFocus
        On Error Resume Next
        txt_GatNo4.BackColor = Color.Red
        txt_GatNo4.ForeColor = Color.White
    End Sub

    Private Sub txt_GatNo5_GotFocus(sender As Object, e As EventArgs) Handles txt_GatNo5.GotFocus
        On Error Resume Next
        txt_GatNo5.BackColor = Color.Red
        txt_GatNo5.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Same highlight for txt_GatNo6.
    ''' </summary>
    Private Sub txt_GatNo6_GotFocus(sender As Object, e As EventArgs) Handles txt_GatNo6.GotFocus
        On Error Resume Next
        txt_GatNo6.BackColor = Color.Red
        txt_GatNo6.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Restores txt_GatNo2 to white and black when it loses focus.
    ''' </summary>
    Private Sub txt_GatNo2_LostFocus(sender As Object, e As EventArgs) Handles txt_GatNo2.LostFocus
        On Error Resume Next
        txt_GatNo2.BackColor = Color.White
        txt_GatNo2.ForeColor = Color.Black
    End Sub

    Private Sub txt_GatNo3_LostFocus(sender As Object, e As EventArgs) Handles txt_GatNo3.LostFocus
        On Error Resume Next
        txt_GatNo3.BackColor = Color.White
        txt_GatNo3.ForeColor = Color.Black
    End Sub

    Private Sub txt_GatNo4_LostFocus(sender As Object, e As EventArgs) Handles txt_GatNo4.LostFocus
        On Error Resume Next
        txt_GatNo4.BackColor = Color.White
        txt_GatNo4.ForeColor = Color.Black
    End Sub

    Private Sub txt_GatNo5_LostFocus(sender As Object, e As EventArgs) Handles txt_GatNo5.LostFocus
        On Error Resume Next
        txt_GatNo5.BackColor = Color.White
        txt_GatNo5.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Same reset for txt_GatNo6, the last of the paired focus handlers.
    ''' </summary>
    Private Sub txt_GatNo6_LostFocus(sender As Object, e As EventArgs) Handles txt_GatNo6.LostFocus
        On Error Resume Next
        txt_GatNo6.BackColor = Color.White
        txt_GatNo6.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Runs on every key release in TBWestLen2, including keys that leave the text unchanged, such
    ''' as arrows or Shift, so the recalculation can repeat with the same value. The work is skipped
    ''' when mdiForm.cmb_SetType's text equals either of the two set types in the test. VB's And
    ''' evaluates both comparisons; because both sides are plain string reads, the result matches
    ''' AndAlso.
    ''' </summary>
    Private Sub TBWestLen2_KeyUp(sender As Object, e As KeyEventArgs) Handles TBWestLen2.KeyUp
        If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then
            ' The west length is copied into TBEastLen2 before calccrops2 is called, so any read
            ' of TBEastLen2 inside it sees the new value. The copy replaces the east text
            ' outright, even when the west box is empty.
            TBEastLen2.Text = TBWestLen2.Text
            calccrops2()
        End If
    End Sub

    ''' <summary>
    ''' MarginChanged fires when TBNorthLen2's Margin property changes, not when its text is edited.
    ''' Val reads the leading number of txtTotLines2: "12" and "12abc" both give 12, while "" or
    ''' "abc" give 0, which skips the recalculation.
    ''' </summary>
    Private Sub TBNorthLen2_MarginChanged(sender As Object, e As EventArgs) Handles TBNorthLen2.MarginChanged
        If Val(txtTotLines2.Text) <> 0 Then
            calccrops2()
        End If
    End Sub

    ''' <summary>
    ''' Unlike TBWestLen2, nothing is copied into an east box here. Only calccrops3 is called, under
    ''' the same set-type test, and it runs on every key release.
    ''' </summary>
    Private Sub TBWestLen3_KeyUp(sender As Object, e As KeyEventArgs) Handles TBWestLen3.KeyUp
        If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then
            calccrops3()
        End If
    End Sub

    ''' <summary>
    ''' Same set-type test, calling calccrops4 for the fourth west length.
    ''' </summary>
    Private Sub TBWestLen4_KeyUp(sender As Object, e As KeyEventArgs) Handles TBWestLen4.KeyUp
        If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then
            calccrops4()
        End If
    End Sub

    Private Sub TBWestLen5_KeyUp(sender As Object, e As KeyEventArgs) Handles TBWestLen5.KeyUp
        If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then
            calccrops5()
        End If
    End Sub

    ''' <summary>
    ''' Same set-type test, calling calccrops6 for the sixth west length.
    ''' </summary>
    Private Sub TBWestLen6_KeyUp(sender As Object, e As KeyEventArgs) Handles TBWestLen6.KeyUp
        If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then
            calccrops6()
        End If
    End Sub

    ''' <summary>
    ''' Sets up Num_Dripper5 and three captions to match cmb_Online5's text. The first option shows
    ''' Label92 and Num_Dripper5, while the second option and the four-string third group hide them.
    ''' Text that matches none of the tests, such as an empty box, falls through every branch and
    ''' leaves visibility and captions as they were.
    ''' </summary>
    Private Sub cmb_Online5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_Online5.SelectedIndexChanged
        ' Any failing property set below is skipped and the remaining assignments in the branch
        ' still run.
        On Error Resume Next
        If cmb_Online5.Text = "ऑनलाईन" Then
            Label92.Visible = True
            Num_Dripper5.Visible = True
            Label91.Text = "दोन ओळींतील अंतर:"
            Label89.Text = "दोन झाडांतील अंतर:"
            Label95.Text = "एकूण झाडे:"
        ElseIf cmb_Online5.Text = "इनलाईन" Then

            ' Hides the same two controls as the third branch, but gives Label91 its own caption.
            ' The first and third branches set Label91 to the same text.
            Label92.Visible = False
            Num_Dripper5.Visible = False
            Label91.Text = "दोन लॅटरल मधील अंतर:"
            Label89.Text = "दोन ड्रीपर मधील अंतर:"
            Label95.Text = "एकूण ड्रीपर:"
        ElseIf cmb_Online5.Text = "स्प्रिंकलर" Or cmb_Online5.Text = "मायक्रो-स्प्रिंकलर" Or cmb_Online5.Text = "मिनी-स्प्रिंकलर" Or cmb_Online5.Text = "रेनपोर्ट" Then

            ' The Or test evaluates all four comparisons, and a single match is enough. The
            ' matches are exact, so text with extra spaces selects no branch.
            Label92.Visible = False
            Num_Dripper5.Visible = False
            Label91.Text = "दोन ओळींतील अंतर:"
            Label89.Text = "दोन स्प्रिंकलर मधील अंतर:"
            Label95.Text = "एकूण स्प्रिंकलर:"
        End If


    End Sub
End Class
