' Fills the bill grid's quantity column from the layout drawn on the open graph form, and sets
' which bill controls and colours show for the current document type. When CheckBox2 is ticked,
' its handler counts the graph's picture controls by name, measures its drawn lines, and totals
' lateral lengths and emitter counts from the per-plot fields. It then walks DataGridView1 once,
' matching each row's item text to one of those totals. changebillcolor reads the title and set
' type on mdiForm, and runs each time this form's visibility changes.
Imports System.Data.OleDb
Partial Public Class frm_Bill
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the ticking of the box does work; clearing it does nothing, so rows already filled keep
    ''' their quantities. The bill must already have rows, and a graph form must be open, before any
    ''' quantity is computed.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        ' Takes the last frm_graph in Application.OpenForms, so with several graph forms open,
        ' quantities come from that one only; Nothing when none is open.
        Dim frmg As frm_graph = Application.OpenForms.OfType(Of frm_graph)().LastOrDefault()
        If CheckBox2.Checked = True Then
            ' Clearing the box here raises CheckedChanged again, but with Checked False that
            ' second call does nothing, so the check does not loop.
            If DataGridView1.RowCount = 0 Then
                MessageBox.Show("First select Company", Me.Text)
                CheckBox2.Checked = False
                cmb_Company.Focus()
                Exit Sub
            End If
            ' Checked before any member of frmg is read, since every step below reads from the
            ' graph form.
            If frmg Is Nothing Then
                MessageBox.Show("First open Graph", Me.Text)
                CheckBox2.Checked = False
                Exit Sub
            End If

            Dim cntt, i As Integer
            ' All counters are locals starting at zero, so each tick recounts from scratch rather
            ' than adding to an earlier run.
            Dim BPassCnt, VentCnt, FertCnt, CockCnt, FlushCnt, ScrCnt, SandCnt, DiscCnt, SprinklerCnt, PumpCCnt As Integer
            Dim EndCCnt, RainPCnt, ServiceSCnt, Bend1Cnt, Bend2Cnt, Bend3Cnt, Bend4Cnt, SubmainHLen As Integer
            Dim SubmainVLen, MainHLen, MainVLen As Integer
            ' Pic_Control is scanned over its whole length, and empty slots are skipped. A control
            ' counts only when its Name matches a case string exactly; any other name is ignored.
            cntt = frmg.Pic_Control.Length - 1
            For i = 0 To cntt
                If Not frmg.Pic_Control(i) Is Nothing Then
                    Select Case frmg.Pic_Control(i).Name
                        Case "Pic_Bypass" : BPassCnt += 1
                        Case "Pic_Ventury" : VentCnt += 1
                        Case "Pic_Fert" : FertCnt += 1
                        Case "Pic_Cock" : CockCnt += 1
                        Case "Pic_Flush" : FlushCnt += 1
                        Case "Pic_Screen" : ScrCnt += 1
                        Case "Pic_Sand" : SandCnt += 1
                        Case "Pic_Disk" : DiscCnt += 1
                        Case "Pic_Sprinkler" : SprinklerCnt += 1
                        Case "Pic_PumpC" : PumpCCnt += 1
                        Case "Pic_EndC" : EndCCnt += 1
                        Case "Pic_RainP" : RainPCnt += 1
                        Case "Pic_ServiceS" : ServiceSCnt += 1
                        Case "Pic_Bend1" : Bend1Cnt += 1
                        Case "Pic_Bend2" : Bend2Cnt += 1
                        Case "Pic_Bend3" : Bend3Cnt += 1
                        Case "Pic_Bend4" : Bend4Cnt += 1
                    End Select
                End If
            Next

            ' Each drawn line adds its scaled length to one of four totals, chosen by LineType;
            ' other line types are measured but not added.
            Dim shp As frm_graph.LineShape
            Dim xDist As Double
            Dim yDist As Double
            Dim LineSize As Double
            Dim TotLinePix As Double
            For Each shp In frmg.Shapes
                xDist = shp.EndPoint.X - shp.StartPoint.X
                yDist = shp.EndPoint.Y - shp.StartPoint.Y
                ' Straight-line pixel length from the start point to the end point. For example,
                ' (0,0) to (30,40) gives sqrt(900+1600) = 50.
                LineSize = Math.Sqrt(xDist * xDist + yDist * yDist)
                ' Scales the pixel length by the graph's scale text divided by 10. With the
                ' 50-pixel line and a scale of "2", this is 50*2/10 = 10. Val returns 0 for blank
                ' or non-numeric text, so such a scale makes every length zero.
                TotLinePix = LineSize * Val(frmg.TxtScale.Text) / 10
                Select Case shp.LineType
                    ' The totals are Integer, so each line's Double length is converted to a whole
                    ' number as it is added, before summing.
                    Case "Pic_SubmainH" : SubmainHLen += TotLinePix
                    Case "Pic_SubmainV" : SubmainVLen += TotLinePix
                    Case "Pic_MainH" : MainHLen += TotLinePix
                    Case "Pic_MainV" : MainVLen += TotLinePix
                End Select

            Next

            ' PlainLatLen and EmitPipeLen are mutually exclusive per plot. The item type chosen in
            ' cmb_Online1 sends length times line count to one or the other, and EmmTotQty is only
            ' filled for those same three item types.
            Dim PlainLatLen, EmitPipeLen, EmmTotQty As Integer
            ' The direction radio button picks which side lengths are used: TBWestLen fields when
            ' checked, TBNorthLen fields otherwise. The plot structure is the same in both
            ' branches.
            If frmg.Rad_LatDirectionVert1.Checked = True Then
                If frmg.cmb_Online1.Text = "ऑनलाईन" Or frmg.cmb_Online1.Text = "मिनी-स्प्रिंकलर" Or frmg.cmb_Online1.Text = "मायक्रो-स्प्रिंकलर" Then
                    ' Plot 1 is always included. For example, a length of "50" and "20" lines
                    ' gives 1000 added to the total chosen by cmb_Online1.
                    PlainLatLen = Val(frmg.TBWestLen1.Text) * Val(frmg.txtTotLines1.Text)
                Else
                    EmitPipeLen = Val(frmg.TBWestLen1.Text) * Val(frmg.txtTotLines1.Text)
                End If

                ' Plots 2 to 6 are added only when their txt_GatNo field has text. A plot with a
                ' length but a blank number adds nothing.
                If frmg.txt_GatNo2.Text <> "" Then
                    If frmg.cmb_Online1.Text = "ऑनलाईन" Or frmg.cmb_Online1.Text = "मिनी-स्प्रिंकलर" Or frmg.cmb_Online1.Text = "मायक्रो-स्प्रिंकलर" Then
                        PlainLatLen = PlainLatLen + Val(frmg.TBWestLen2.Text) * Val(frmg.txtTotLines2.Text)
                    Else
                        EmitPipeLen = EmitPipeLen + Val(frmg.TBWestLen2.Text) * Val(frmg.txtTotLines2.Text)
                    End If
                End If
                If frmg.txt_GatNo3.Text <> "" Then
                    If frmg.cmb_Online1.Text = "ऑनलाईन" Or frmg.cmb_Online1.Text = "मिनी-स्प्रिंकलर" Or frmg.cmb_Online1.Text = "मायक्रो-स्प्रिंकलर" Then
                        PlainLatLen = PlainLatLen + Val(frmg.TBWestLen3.Text) * Val(frmg.txtTotLines3.Text)
                    Else
                        EmitPipeLen = EmitPipeLen + Val(frmg.TBWestLen3.Text) * Val(frmg.txtTotLines3.Text)
                    End If
                End If
                If frmg.txt_GatNo4.Text <> "" Then
                    If frmg.cmb_Online1.Text = "ऑनलाईन" Or frmg.cmb_Online1.Text = "मिनी-स्प्रिंकलर" Or frmg.cmb_Online1.Text = "मायक्रो-स्प्रिंकलर" Then
                        PlainLatLen = PlainLatLen + Val(frmg.TBWestLen4.Text) * Val(frmg.txtTotLines4.Text)
                    Else
                        EmitPipeLen = EmitPipeLen + Val(frmg.TBWestLen4.Text) * Val(frmg.txtTotLines4.Text)
                    End If
                End If
                If frmg.txt_GatNo5.Text <> "" Then
                    If frmg.cmb_Online1.Text = "ऑनलाईन" Or frmg.cmb_Online1.Text = "मिनी-स्प्रिंकलर" Or frmg.cmb_Online1.Text = "मायक्रो-स्प्रिंकलर" Then
                        PlainLatLen = PlainLatLen + Val(frmg.TBWestLen5.Text) * Val(frmg.txtTotLines5.Text)
                    Else
                        EmitPipeLen = EmitPipeLen + Val(frmg.TBWestLen5.Text) * Val(frmg.txtTotLines5.Text)
                    End If
                End If
                If frmg.txt_GatNo6.Text <> "" Then
                    If frmg.cmb_Online1.Text = "ऑनलाईन" Or frmg.cmb_Online1.Text = "मिनी-स्प्रिंकलर" Or frmg.cmb_Online1.Text = "मायक्रो-स्प्रिंकलर" Then
                        PlainLatLen = PlainLatLen + Val(frmg.TBWestLen6.Text) * Val(frmg.txtTotLines6.Text)
                    Else
                        EmitPipeLen = EmitPipeLen + Val(frmg.TBWestLen6.Text) * Val(frmg.txtTotLines6.Text)
                    End If
                End If

            Else
                ' Same accumulation as the branch above, but using the TBNorthLen fields.
                If frmg.cmb_Online1.Text = "ऑनलाईन" Or frmg.cmb_Online1.Text = "मिनी-स्प्रिंकलर" Or frmg.cmb_Online1.Text = "मायक्रो-स्प्रिंकलर" Then
                    PlainLatLen = Val(frmg.TBNorthLen1.Text) * Val(frmg.txtTotLines1.Text)
                Else
                    EmitPipeLen = Val(frmg.TBNorthLen1.Text) * Val(frmg.txtTotLines1.Text)
                End If

                If frmg.txt_GatNo2.Text <> "" Then
                    If frmg.cmb_Online1.Text = "ऑनलाईन" Or frmg.cmb_Online1.Text = "मिनी-स्प्रिंकलर" Or frmg.cmb_Online1.Text = "मायक्रो-स्प्रिंकलर" Then
                        PlainLatLen = PlainLatLen + Val(frmg.TBNorthLen2.Text) * Val(frmg.txtTotLines2.Text)
                    Else
                        EmitPipeLen = EmitPipeLen + Val(frmg.TBNorthLen2.Text) * Val(frmg.txtTotLines2.Text)
                    End If
                End If
                If frmg.txt_GatNo3.Text <> "" Then
                    If frmg.cmb_Online1.Text = "ऑनलाईन" Or frmg.cmb_Online1.Text = "मिनी-स्प्रिंकलर" Or frmg.cmb_Online1.Text = "मायक्रो-स्प्रिंकलर" Then
                        PlainLatLen = PlainLatLen + Val(frmg.TBNorthLen3.Text) * Val(frmg.txtTotLines3.Text)
                    Else
                        EmitPipeLen = EmitPipeLen + Val(frmg.TBNorthLen3.Text) * Val(frmg.txtTotLines3.Text)
                    End If
                End If
                If frmg.txt_GatNo4.Text <> "" Then
                    If frmg.cmb_Online1.Text = "ऑनलाईन" Or frmg.cmb_Online1.Text = "मिनी-स्प्रिंकलर" Or frmg.cmb_Online1.Text = "मायक्रो-स्प्रिंकलर" Then
                        PlainLatLen = PlainLatLen + Val(frmg.TBNorthLen4.Text) * Val(frmg.txtTotLines4.Text)
                    Else
                        EmitPipeLen = EmitPipeLen + Val(frmg.TBNorthLen4.Text) * Val(frmg.txtTotLines4.Text)
                    End If
                End If
                If frmg.txt_GatNo5.Text <> "" Then
                    If frmg.cmb_Online1.Text = "ऑनलाईन" Or frmg.cmb_Online1.Text = "मिनी-स्प्रिंकलर" Or frmg.cmb_Online1.Text = "मायक्रो-स्प्रिंकलर" Then
                        PlainLatLen = PlainLatLen + Val(frmg.TBNorthLen5.Text) * Val(frmg.txtTotLines5.Text)
                    Else
                        EmitPipeLen = EmitPipeLen + Val(frmg.TBNorthLen5.Text) * Val(frmg.txtTotLines5.Text)
                    End If
                End If
                If frmg.txt_GatNo6.Text <> "" Then
                    If frmg.cmb_Online1.Text = "ऑनलाईन" Or frmg.cmb_Online1.Text = "मिनी-स्प्रिंकलर" Or frmg.cmb_Online1.Text = "मायक्रो-स्प्रिंकलर" Then
                        PlainLatLen = PlainLatLen + Val(frmg.TBNorthLen6.Text) * Val(frmg.txtTotLines6.Text)
                    Else
                        EmitPipeLen = EmitPipeLen + Val(frmg.TBNorthLen6.Text) * Val(frmg.txtTotLines6.Text)
                    End If
                End If

            End If

            ' The emitter total is crops times drippers per plot, summed under the same plot rules
            ' as the laterals. For any other item type in cmb_Online1 it stays 0.
            If frmg.cmb_Online1.Text = "ऑनलाईन" Or frmg.cmb_Online1.Text = "मिनी-स्प्रिंकलर" Or frmg.cmb_Online1.Text = "मायक्रो-स्प्रिंकलर" Then
                ' Num_Dripper1.Value is passed through Val, so it is read as a number. For
                ' example, 400 crops times 2 drippers gives 800.
                EmmTotQty = Val(frmg.txtTotCrops1.Text) * Val(frmg.Num_Dripper1.Value)
            End If
            If frmg.txt_GatNo2.Text <> "" Then
                If frmg.cmb_Online1.Text = "ऑनलाईन" Or frmg.cmb_Online1.Text = "मिनी-स्प्रिंकलर" Or frmg.cmb_Online1.Text = "मायक्रो-स्प्रिंकलर" Then
                    EmmTotQty = EmmTotQty + Val(frmg.txtTotCrops2.Text) * Val(frmg.Num_Dripper2.Value)
                End If
            End If
            If frmg.txt_GatNo3.Text <> "" Then
                If frmg.cmb_Online1.Text = "ऑनलाईन" Or frmg.cmb_Online1.Text = "मिनी-स्प्रिंकलर" Or frmg.cmb_Online1.Text = "मायक्रो-स्प्रिंकलर" Then
                    EmmTotQty = EmmTotQty + Val(frmg.txtTotCrops3.Text) * Val(frmg.Num_Dripper3.Value)
                End If
            End If
            If frmg.txt_GatNo4.Text <> "" Then
                If frmg.cmb_Online1.Text = "ऑनलाईन" Or frmg.cmb_Online1.Text = "मिनी-स्प्रिंकलर" Or frmg.cmb_Online1.Text = "मायक्रो-स्प्रिंकलर" Then
                    EmmTotQty = EmmTotQty + Val(frmg.txtTotCrops4.Text) * Val(frmg.Num_Dripper4.Value)
                End If
            End If
            If frmg.txt_GatNo5.Text <> "" Then
                If frmg.cmb_Online1.Text = "ऑनलाईन" Or frmg.cmb_Online1.Text = "मिनी-स्प्रिंकलर" Or frmg.cmb_Online1.Text = "मायक्रो-स्प्रिंकलर" Then
                    EmmTotQty = EmmTotQty + Val(frmg.txtTotCrops5.Text) * Val(frmg.Num_Dripper5.Value)
                End If
            End If
            If frmg.txt_GatNo6.Text <> "" Then
                If frmg.cmb_Online1.Text = "ऑनलाईन" Or frmg.cmb_Online1.Text = "मिनी-स्प्रिंकलर" Or frmg.cmb_Online1.Text = "मायक्रो-स्प्रिंकलर" Then
                    EmmTotQty = EmmTotQty + Val(frmg.txtTotCrops6.Text) * Val(frmg.Num_Dripper6.Value)
                End If
            End If


            ' These flags are local to one run. Each sprinkler-part flag makes only the first
            ' matching row receive its quantity, and later rows of the same part keep their old
            ' value. IsPVC instead flips as PVC rows are met.
            Dim IsPVC, IsHdPe, IsSprinkler, IsRiser, IsServiceS, IsBend, IsEndPlug, IsNipple, IsTee As Boolean

            ' One pass over the rows: the PVC rows alternate between main and submain lengths.
            For Each row As DataGridViewRow In DataGridView1.Rows
                    ' Rows whose ItemName cell is Nothing are skipped completely, so their qty is
                    ' left untouched.
                    If Not row.Cells("ItemName").Value Is Nothing Then
                        Dim ItemName As String = row.Cells("ItemName").Value.ToString()

                        ' Each check is a separate If with a case-sensitive substring test, in
                        ' English or Marathi text. A name matching several checks ends with the
                        ' value from the last match, because later assignments overwrite earlier
                        ' ones.
                        If ItemName.Contains("By Pass Assembly") Or ItemName.Contains("बायपास असेंब्ली") Then
                            row.Cells("qty").Value = BPassCnt
                        End If
                        If ItemName.Contains("Ventury") Or ItemName.Contains("संपूर्ण व्हेन्चुरी असेंब्ली") Then
                            row.Cells("qty").Value = VentCnt
                        End If

                        If ItemName.Contains("Fertilizer Tank") Or ItemName.Contains("फर्टिलायझर टँक") Then
                            row.Cells("qty").Value = FertCnt
                        End If

                        ' "Ball Valve" and "Control Valve" rows both take the count of Pic_Cock
                        ' controls.
                        If ItemName.Contains("Ball Valve") Or ItemName.Contains("Control Valve") Or ItemName.Contains("कंट्रोल व्हाल्व") Then
                            row.Cells("qty").Value = CockCnt
                        End If

                        If ItemName.Contains("Flush Valve") Or ItemName.Contains("फ्लश व्हाल्व") Then
                            row.Cells("qty").Value = FlushCnt
                        End If

                        If ItemName.Contains("Screen Filter") Or ItemName.Contains("स्क्रीन फिल्टर") Then
                            row.Cells("qty").Value = ScrCnt
                        End If

                        If ItemName.Contains("Sand Filter") Or ItemName.Contains("सॅण्ड फिल्टर") Then
                            row.Cells("qty").Value = SandCnt
                        End If

                        If ItemName.Contains("Disc filter") Or ItemName.Contains("डिस्क फिल्टर") Then
                            row.Cells("qty").Value = DiscCnt
                        End If

                        ' Portable sprinkler rows are told apart by their size_name text, not
                        ' their item name. A row with a missing or DBNull size_name gets no
                        ' quantity here.
                        If ItemName.Contains("Portable Sprinkler") Or ItemName.Contains("तुषार सिंचन सेट") Then
                            If row.Cells("size_name").Value IsNot Nothing AndAlso Not IsDBNull(row.Cells("size_name").Value) Then
                                ' The first pipe row gets a fixed 30. The nozzle, riser and saddle
                                ' rows each take the sprinkler count. Bend, nipple and tee rows
                                ' get 1, and end plug rows get 2.
                                If (row.Cells("size_name").Value.ToString().Contains("HDPE Pipes") Or row.Cells("size_name").Value.ToString().Contains("स्प्रिंकलर पाईप")) And Not IsHdPe Then
                                    row.Cells("qty").Value = 30
                                    IsHdPe = True
                                End If
                                If (row.Cells("size_name").Value.ToString().Contains("Sprinkler Nozzle") Or row.Cells("size_name").Value.ToString().Contains("नोझल")) And Not IsSprinkler Then
                                    row.Cells("qty").Value = SprinklerCnt
                                    IsSprinkler = True
                                End If
                                If (row.Cells("size_name").Value.ToString().Contains("Riser Pipe") Or row.Cells("size_name").Value.ToString().Contains("रायझर")) And Not IsRiser Then
                                    row.Cells("qty").Value = SprinklerCnt
                                    IsRiser = True
                                End If
                                If (row.Cells("size_name").Value.ToString().Contains("Service Saddle") Or row.Cells("size_name").Value.ToString().Contains("बेस बॅटन")) And Not IsServiceS Then
                                    row.Cells("qty").Value = SprinklerCnt
                                    IsServiceS = True
                                End If
                                ' Some Marathi search strings here carry a leading or trailing
                                ' space, so they match only where that space appears in size_name.
                                If (row.Cells("size_name").Value.ToString().Contains("Bend") Or row.Cells("size_name").Value.ToString().Contains("बेंड ")) And Not IsBend Then
                                    row.Cells("qty").Value = 1
                                    IsBend = True
                                End If
                                If (row.Cells("size_name").Value.ToString().Contains("Nipple") Or row.Cells("size_name").Value.ToString().Contains(" निप्पल")) And Not IsNipple Then
                                    row.Cells("qty").Value = 1
                                    IsNipple = True
                                End If
                                If (row.Cells("size_name").Value.ToString().Contains("Tee") Or row.Cells("size_name").Value.ToString().Contains("टी ")) And Not IsTee Then
                                    row.Cells("qty").Value = 1
                                    IsTee = True
                                End If
                                If (row.Cells("size_name").Value.ToString().Contains("End Plug") Or row.Cells("size_name").Value.ToString().Contains("एंड प्लग")) And Not IsEndPlug Then
                                    row.Cells("qty").Value = 2
                                    IsEndPlug = True
                                End If
                            End If
                        End If

                        ' For this set type, every row with an item name is set to 30 if it is an
                        ' HDPE pipe, and 1 otherwise. This overwrites what was set above; the PVC,
                        ' emitter and lateral checks below can still overwrite it again.
                        If mdiForm.cmb_SetType.Text = "रेन गन" Then
                            If ItemName.Contains("HDPE Pipe") Or ItemName.Contains("HDPE पाईप") Then
                                row.Cells("qty").Value = 30
                            Else
                                row.Cells("qty").Value = 1
                            End If
                        End If
                        ' The first PVC row takes the main length and sets IsPVC; the next PVC row
                        ' takes the submain length and clears it. So with three PVC rows, they
                        ' receive main, submain, main.
                        If ItemName.Contains("PVC Pipe") Or ItemName.Contains("पीव्हीसी पाईप") Then
                            If IsPVC = False Then
                                ' The summed length is divided by CInt(edpiX * 0.0394) and rounded
                                ' to Integer. For example, a main total of 1200 with a divisor
                                ' that rounds to 4 gives 300.
                                row.Cells("qty").Value = CInt((MainHLen + MainVLen) / CInt(edpiX * 0.0394))
                                IsPVC = True
                            Else
                                row.Cells("qty").Value = CInt((SubmainHLen + SubmainVLen) / CInt(edpiX * 0.0394))
                                IsPVC = False
                            End If
                            ' When no main line was drawn, this overrides the alternation. Every
                            ' PVC row gets the submain quantity and the flag stays cleared.
                            If MainHLen + MainVLen = 0 Then
                                row.Cells("qty").Value = CInt((SubmainHLen + SubmainVLen) / CInt(edpiX * 0.0394))
                                IsPVC = False
                            End If
                        End If

                        ' All emitter or dripper rows get the same total, and so do the
                        ' emitting-pipe and plain-lateral rows below. None of these use a
                        ' first-row-only flag.
                        If ItemName.Contains("Emitter") Or ItemName.Contains("Dripper") Or ItemName.Contains("ड्रीपर") Then
                            row.Cells("qty").Value = EmmTotQty
                        End If

                        If ItemName.Contains("Emitting Pipe") Or ItemName.Contains("इनलाईन लॅटरल") Then
                            row.Cells("qty").Value = EmitPipeLen
                        End If

                        If ItemName.Contains("Plain Lateral") Or ItemName.Contains("प्लेन लॅटरल") Then
                            row.Cells("qty").Value = PlainLatLen
                        End If

                    End If
            Next


        End If
    End Sub

    ''' <summary>
    ''' Starts by hiding the delivery-challan buttons, the extra group and the second date, and
    ''' resetting the date label. Each title branch then turns back on only what it needs, so a
    ''' title matching no branch is left with those items hidden.
    ''' </summary>
    Private Sub changebillcolor()
        Btn_PrintDC.Visible = False
        Btn_PrintDC2.Visible = False
        Button7.Visible = False
        GroupBox4.Visible = False
        Label1.Text = "बिल दिनांक"
        LblArjDate.Visible = False
        DateTimePicker2.Visible = False

        ' The title is trimmed before comparing, so surrounding spaces in lblTitle do not change
        ' the branch taken.
        If Trim(mdiForm.lblTitle.Text) = "सबसिडी प्रकरणे" Then
            ' For the set types listed here, the bill prints directly and CheckBox2 is hidden. Any
            ' other set type hides the print button and offers CheckBox2 instead, so its
            ' quantities can be filled from the graph.
            If mdiForm.cmb_SetType.Text = "एचडीपीई पाईप" Or mdiForm.cmb_SetType.Text = "पिव्हीसी पाईप" Or mdiForm.cmb_SetType.Text = "मोटर पंप" Or mdiForm.cmb_SetType.Text = "पॉवर टिलर" Or mdiForm.cmb_SetType.Text = "पॉवर विडर" Or mdiForm.cmb_SetType.Text = "स्प्रे-पंप" Or mdiForm.cmb_SetType.Text = "टोकन यंत्र" Or mdiForm.cmb_SetType.Text = "कुट्टी यंत्र" Or mdiForm.cmb_SetType.Text = "चाफ कटर" Or mdiForm.cmb_SetType.Text = "इतर" Then
                Btn_Print.Visible = True
                Btn_Print.Text = "Print Bill"
                Btn_PrintDC.Visible = True
                Btn_PrintDC2.Visible = True
                CheckBox2.Visible = False
            Else
                Btn_Print.Visible = False
                CheckBox2.Visible = True
            End If

            ' The colour and the hidden print-options group apply to both set-type branches above.
            Me.BackColor = Color.LightSkyBlue
            Panel5.BackColor = Color.LightSkyBlue
            GrpbPrint.Visible = False
            PictureBox3.Visible = False
            GroupBox3.Visible = False
        ElseIf Trim(mdiForm.lblTitle.Text) = "कोटेशन" Then
            ' The quotation mode is the only branch that shows every control hidden at the top of
            ' this method, including the second date and its label.
            Btn_Print.Visible = True
            Btn_Print.Text = "Print Quotation"
            CheckBox2.Visible = True
            Btn_PrintDC.Visible = True
            Btn_PrintDC2.Visible = True
            Me.BackColor = Color.LightGoldenrodYellow
            Panel5.BackColor = Color.LightGoldenrodYellow
            GrpbPrint.Visible = True
            PictureBox3.Visible = True
            GroupBox3.Visible = True
            Button7.Visible = True
            GroupBox4.Visible = True
            Label1.Text = "कोटेशन दिनांक"
            LblArjDate.Visible = True
            DateTimePicker2.Visible = True
        Else
            ' Titles other than subsidy or quotation fall through to these two independent checks.
            ' Whichever matches sets its own colour and print button.
            If Trim(mdiForm.lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
                Btn_Print.Visible = False
                Me.BackColor = Color.PeachPuff
                Panel5.BackColor = Color.PeachPuff
                GroupBox3.Visible = False
                PictureBox3.Visible = False
                GrpbPrint.Visible = False
            End If
            If Trim(mdiForm.lblTitle.Text) = "किरकोळ विक्री" Then
                Btn_Print.Visible = True
                Btn_Print.Text = "Print Bill"
                Me.BackColor = Color.LightBlue
                Panel5.BackColor = Color.LightBlue
                GroupBox3.Visible = True
                PictureBox3.Visible = False
                GrpbPrint.Visible = False
            End If
            ' Outside the subsidy and quotation modes, CheckBox2 is always hidden, whichever title
            ' matched.
            CheckBox2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' VisibleChanged fires when the form is shown and again when it is hidden, so the layout is
    ''' recomputed from mdiForm's current title both times.
    ''' </summary>
    Private Sub frm_Bill_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        changebillcolor()
    End Sub
End Class
