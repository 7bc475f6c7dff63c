Imports System.Data.OleDb
Imports System.Math

Partial Public Class frm_graph
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the saved drawing for the current bill from two tables. GraphControls holds pipes
    ''' and other placed items, and PlotDetails holds up to six plot outlines. The method then hides
    ''' the edit handles and switches the form to its print state. The button and flag changes at
    ''' the end run even when both tables return no rows.
    ''' </summary>
    Public Sub showgraph()
        ' A runtime error skips only the failing statement and execution carries on with the next
        ' one. A bad value or a missing control therefore does not stop the redraw, and the final
        ' UI switch still runs.
        On Error Resume Next
        Dim counter, counter2 As Integer

        ' Each table gets its own adapter, command and DataSet, so the two loads share nothing but
        ' the connection and fill separate in-memory tables.
        Dim adapter As New OleDbDataAdapter, command As New OleDbCommand, ds As New DataSet
        Dim adapter2 As New OleDbDataAdapter, command2 As New OleDbCommand, ds2 As New DataSet
        ' Set before loading and not reset anywhere in this method.
        fileopening = True
        ' One open serves both queries, and the connection is closed right after both fills.
        ' Everything after that works on the in-memory DataSets only.
        con.Open()
        ' If con is already open when this method runs, Open raises an error that On Error Resume
        ' Next skips, and both commands still run on that open connection.
        command.Connection = con
        ' The bill number comes from the Tag of txt_SN when the Tag holds something, otherwise
        ' from its Text. CLng turns it into a whole number before it goes into the SQL, so it
        ' appears unquoted in the WHERE clause. Both queries make the same choice, so items and
        ' plots always belong to the same bill.
        If mdiForm.txt_SN.Tag = "" Then
            ' Tag is compared as an object, and a Tag of Nothing compares equal to "" here, so an
            ' unset Tag also falls back to the Text. Example: Text "1042" with an empty Tag gives
            ' the query Select * from GraphControls where Bill_No=1042.
            command.CommandText = "Select * from GraphControls where Bill_No=" & CLng(mdiForm.txt_SN.Text)
        Else
            ' When CLng cannot convert the Tag or Text, this assignment is skipped and the command
            ' keeps an empty CommandText. The fill below then fails too, its error is skipped, and
            ' no GraphControls rows are loaded.
            command.CommandText = "Select * from GraphControls where Bill_No=" & CLng(mdiForm.txt_SN.Tag)
        End If
        ' The adapter runs this command only when Fill is called, so CommandText must already be
        ' set by this point.
        adapter.SelectCommand = command
        ' The table name given to Fill is the same name looked up below. Renaming one side without
        ' the other makes those lookups fail.
        adapter.Fill(ds, "GraphControls")

        ' The second command uses the same connection, so it has to be wired up and filled before
        ' con.Close below.
        command2.Connection = con
        If mdiForm.txt_SN.Tag = "" Then
            ' Same choice of Tag or Text as the first query. CLng rounds a fractional value with
            ' halves going to the even number, so a Text of "7.5" selects bill 8 in both queries.
            command2.CommandText = "Select * from PlotDetails where Bill_No=" & CLng(mdiForm.txt_SN.Text)
        Else
            command2.CommandText = "Select * from PlotDetails where Bill_No=" & CLng(mdiForm.txt_SN.Tag)
        End If
        adapter2.SelectCommand = command2
        ' The name "PlotDetails" given here must match the name used for every lookup in the plot
        ' loop further down.
        adapter2.Fill(ds2, "PlotDetails")
        ' DataAdapter.Fill leaves a connection in the state it found it. Because con was opened
        ' above, it is still open after both fills, and this Close is what releases it.
        con.Close()

        ' This is the last row index. For an empty table it is -1, and the guard below skips the
        ' loop.
        counter = ds.Tables("GraphControls").Rows.Count - 1
        If ds.Tables("GraphControls").Rows.Count > 0 Then
            ' k starts at 0 on every call, so the first non-pipe row always writes to index 0 of
            ' Pic_Control and Duplicatecntrl, whatever those arrays held before.
            Dim k As Integer
            k = 0
            ' Rows are handled in the order the provider returns them, because the query has no
            ' ORDER BY.
            For p = 0 To counter
                ' Variables declared inside a VB loop body keep their value from the previous
                ' pass. If one of the conversions below fails and its assignment is skipped, the
                ' variable still holds the previous row's value. For example, a null w1 leaves the
                ' width of the row before.
                Dim c As String
                Dim x1, y1, width1, height1 As Integer
                Dim TS As String
                ' ToString on a DBNull value gives empty text, so a row with no controlname goes
                ' to the non-pipe branch.
                c = ds.Tables("GraphControls").Rows(p).Item("controlname").ToString
                ' CInt rounds a fractional coordinate to the nearest whole number, with halves
                ' going to the even one, so 12.5 becomes 12.
                x1 = CInt(ds.Tables("GraphControls").Rows(p).Item("x1"))
                ' y1 is the top edge of the stored box. For a horizontal pipe it is moved to the
                ' box's centre line below, and for every other row it is used as it stands.
                y1 = CInt(ds.Tables("GraphControls").Rows(p).Item("y1"))
                ' w1 and h1 are the stored box size. For a pipe, one of them is normally its
                ' thickness, which the checks below compare with 10 and 8.
                width1 = CInt(ds.Tables("GraphControls").Rows(p).Item("w1"))
                height1 = CInt(ds.Tables("GraphControls").Rows(p).Item("h1"))
                ' textStr is read for every row, but only the non-pipe branch uses it.
                TS = ds.Tables("GraphControls").Rows(p).Item("textStr").ToString

                ' The four pipe kinds become line shapes. Every other controlname is rebuilt as a
                ' control further down.
                If c = "Pic_MainV" Or c = "Pic_MainH" Or c = "Pic_SubmainH" Or c = "Pic_SubmainV" Then
                    ' Pipes are stored as thin boxes, and a height of 10 or 8 marks a horizontal
                    ' pipe. The line is drawn through the middle of the box and the height is
                    ' dropped. Example: y1 = 100 and height1 = 10 give y1 = 105 and a line from
                    ' (x1, 105) to (x1 + width1, 105). Both 10 and 8 are even, so halving them
                    ' gives a whole number and no rounding happens.
                    If height1 = 10 Or height1 = 8 Then
                        ' height1 / 2 gives a Double, which is turned back into an Integer when it
                        ' is assigned. Example: y1 = 250 and height1 = 8 give y1 = 254.
                        y1 = y1 + height1 / 2
                        ' With height1 at 0, the end point built below has the same y as the start
                        ' point, so the line is horizontal.
                        height1 = 0
                    End If
                    ' Vertical pipes follow the same rule across the width. Example: x1 = 40 and
                    ' width1 = 8 give x1 = 44 and a line from (44, y1) to (44, y1 + height1). A
                    ' box saved as 10 by 10 or 8 by 8 passes both checks and ends as a single
                    ' point. Any other thickness keeps its full width and height, so the line runs
                    ' from one corner of the box to the opposite one.
                    If width1 = 10 Or width1 = 8 Then
                        ' The same kind of conversion as for y1. Example: x1 = 120 and width1 = 10
                        ' give x1 = 125.
                        x1 = x1 + width1 / 2
                        ' With width1 at 0, the end point keeps the start point's x, so the line
                        ' is vertical.
                        width1 = 0
                    End If
                    ' A new LineShape is made for every pipe row, and this method never clears
                    ' Shapes. Calling it twice for the same bill therefore adds each pipe to the
                    ' list twice.
                    Dim shapeLine As New LineShape()
                    ' LineType receives the stored controlname text itself, so the shape still
                    ' carries which of the four pipe kinds it came from.
                    shapeLine.LineType = c
                    shapeLine.StartPoint = New Point(x1, y1)
                    ' The end point is the start point plus whatever size is left. Example: a
                    ' horizontal main with x1 = 20, y1 = 105, width1 = 300 and height1 = 0 runs
                    ' from (20, 105) to (320, 105).
                    shapeLine.EndPoint = New Point(x1 + width1, y1 + height1)
                    ' Main pipes fall through to red with thickness 3, and sub-main pipes jump to
                    ' blue with thickness 2. Both paths end at AL, so every pipe shape is added to
                    ' Shapes exactly once.
                    If c <> "Pic_MainV" And c <> "Pic_MainH" Then
                        If c <> "Pic_SubmainH" And c <> "Pic_SubmainV" Then
                            GoTo AL
                        Else
                            GoTo blue
                        End If
                    End If
                    ' This is reached by falling through the checks above, which happens for
                    ' Pic_MainV and Pic_MainH.
                    shapeLine.Color = Color.Red
                    shapeLine.Thickness = 3
                    GoTo AL
' This label is reached only through the jump for the two sub-main kinds. The main-pipe path jumps
' past it straight to AL, so a main pipe never gets the blue settings.
blue:
                    shapeLine.Color = Color.Blue
                    shapeLine.Thickness = 2
AL:
                    ' Add the shape to the list
                    Shapes.Add(shapeLine)
                Else
                    ' k counts only the non-pipe rows, so the k-th non-pipe row is paired with
                    ' Pic_Control(k) and Duplicatecntrl(k). Position and size are applied after
                    ' CreateMyControl returns.
                    CreateMyControl(c)
                    ' Pipes are centred, but here nothing is. The saved x1 and y1 become the
                    ' control's top-left corner unchanged, and w1 and h1 become its size.
                    Pic_Control(k).Location = New Point(x1, y1)
                    Pic_Control(k).Width = width1
                    ' If the w1 or h1 conversion failed for this row, the size set here is the one
                    ' left over from an earlier row, as explained where the variables are
                    ' declared.
                    Pic_Control(k).Height = height1
                    ' The saved textStr is restored as the Name of the matching Duplicatecntrl
                    ' entry, not as its display text.
                    Duplicatecntrl(k).Name = TS
                    ' k moves on only here, after the control's position, size and name are set,
                    ' so pipe rows never use up an index.
                    k = k + 1
                End If
            Next

        End If

        ' Each PlotDetails row fills one plot slot by its position, so row 0 is plot 1 and row 5
        ' is plot 6. Rows past index 5 are still looped over, but they match no branch and are
        ' ignored.
        counter2 = ds2.Tables("PlotDetails").Rows.Count - 1
        If ds2.Tables("PlotDetails").Rows.Count > 0 Then
            ' grap11 is declared once for the whole plot block and is used only after the loop has
            ' finished.
            Dim grap11 As Graphics
            ' i runs from 0 up to the last row index. Example: three PlotDetails rows give i = 0,
            ' 1 and 2, so plots 1 to 3 are rebuilt and the blocks for rows 3 to 5 never match.
            For i = 0 To counter2
                ' Plot n uses the four corner anchors numbered n and the split anchors numbered
                ' 4n-3 to 4n on each side. Example: row 2 is plot 3, which uses firstAnchor3 to
                ' fourthAnchor3 and NoAnchor9 to NoAnchor12. The blocks for rows 1 to 5 repeat
                ' this pattern with their own numbers.
                If i = 0 Then
                    ' Corner anchors are always created and placed for a row that exists. Their
                    ' eight columns have no null check.
                    createAnchors1()
                    ' Saved x and y values go to Left and Top, so they place the anchor's top-left
                    ' corner within its parent.
                    firstAnchor1.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("FiA_x1"))
                    ' Each coordinate goes through CInt. A DBNull in one of these columns raises
                    ' an error that On Error Resume Next skips, so that anchor keeps the position
                    ' it had before the assignment.
                    firstAnchor1.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("FiA_y1"))
                    ' The same column names FiA, SeA, ThA and FoA are read from every row. Only
                    ' the anchor fields that receive the values change with the row index.
                    secondAnchor1.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("SeA_x1"))
                    secondAnchor1.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("SeA_y1"))
                    thirdAnchor1.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("ThA_x1"))
                    thirdAnchor1.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("ThA_y1"))
                    fourthAnchor1.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("FoA_x1"))
                    fourthAnchor1.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("FoA_y1"))

                    ' A split side is optional. It is created only when its first x column is
                    ' neither DBNull nor empty text, and only then are the other seven columns of
                    ' that side read. The empty Then branch is the path that skips the side.
                    If IsDBNull(ds2.Tables("PlotDetails").Rows(i).Item("No1_x1")) OrElse String.IsNullOrEmpty(ds2.Tables("PlotDetails").Rows(i).Item("No1_x1").ToString) Then
                    Else
                        ' The north anchors are positioned only after createAnchorSplitNorth1 has
                        ' run. Setting Left or Top before that call would act on whatever the
                        ' fields held before.
                        createAnchorSplitNorth1()
                        ' Column numbers 1 to 4 of a side map, in order, to that plot's four
                        ' anchors on that side. For plot 1, No1_x1 goes to NoAnchor1 and so on up
                        ' to No4_x1, which goes to NoAnchor4.
                        NoAnchor1.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No1_x1"))
                        NoAnchor1.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No1_y1"))
                        ' Only No1_x1 is tested above. A DBNull in any of the other seven north
                        ' columns makes its CInt fail, the error is skipped, and that anchor keeps
                        ' the position it had before.
                        NoAnchor2.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No2_x1"))
                        NoAnchor2.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No2_y1"))
                        NoAnchor3.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No3_x1"))
                        NoAnchor3.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No3_y1"))
                        NoAnchor4.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No4_x1"))
                        NoAnchor4.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No4_y1"))
                    End If
                    ' The south side is tested the same way, on So1_x1 alone. It is created
                    ' whether or not the north side was, so any mix of the four sides can be
                    ' rebuilt for a plot.
                    If IsDBNull(ds2.Tables("PlotDetails").Rows(i).Item("So1_x1")) OrElse String.IsNullOrEmpty(ds2.Tables("PlotDetails").Rows(i).Item("So1_x1").ToString) Then
                    Else
                        createAnchorSplitSouth1()
                        SoAnchor1.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So1_x1"))
                        SoAnchor1.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So1_y1"))
                        SoAnchor2.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So2_x1"))
                        SoAnchor2.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So2_y1"))
                        SoAnchor3.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So3_x1"))
                        SoAnchor3.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So3_y1"))
                        SoAnchor4.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So4_x1"))
                        SoAnchor4.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So4_y1"))
                    End If
                    ' The east side of plot 1 is tested on Ea1_x1 alone and fills EaAnchor1 to
                    ' EaAnchor4 when present.
                    If IsDBNull(ds2.Tables("PlotDetails").Rows(i).Item("Ea1_x1")) OrElse String.IsNullOrEmpty(ds2.Tables("PlotDetails").Rows(i).Item("Ea1_x1").ToString) Then
                    Else
                        createAnchorSplitEast1()
                        EaAnchor1.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea1_x1"))
                        EaAnchor1.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea1_y1"))
                        EaAnchor2.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea2_x1"))
                        EaAnchor2.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea2_y1"))
                        EaAnchor3.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea3_x1"))
                        EaAnchor3.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea3_y1"))
                        EaAnchor4.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea4_x1"))
                        EaAnchor4.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea4_y1"))
                    End If
                    ' The west side of plot 1 is tested on We1_x1 and fills WeAnchor1 to
                    ' WeAnchor4. It is the last optional side for row 0.
                    If IsDBNull(ds2.Tables("PlotDetails").Rows(i).Item("We1_x1")) OrElse String.IsNullOrEmpty(ds2.Tables("PlotDetails").Rows(i).Item("We1_x1").ToString) Then
                    Else
                        createAnchorSplitWest1()
                        WeAnchor1.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We1_x1"))
                        WeAnchor1.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We1_y1"))
                        WeAnchor2.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We2_x1"))
                        WeAnchor2.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We2_y1"))
                        WeAnchor3.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We3_x1"))
                        WeAnchor3.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We3_y1"))
                        WeAnchor4.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We4_x1"))
                        WeAnchor4.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We4_y1"))
                    End If
                End If
                ' Row 1 is plot 2. It uses the corner anchors numbered 2 and the split anchors 5
                ' to 8 on each side, since 4 × 2 − 3 = 5 and 4 × 2 = 8.
                If i = 1 Then
                    createAnchors2()
                    ' The blocks for rows 0 to 5 are separate If checks rather than ElseIf, but i
                    ' has one value per pass, so only one block runs for each row.
                    firstAnchor2.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("FiA_x1"))
                    firstAnchor2.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("FiA_y1"))
                    secondAnchor2.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("SeA_x1"))
                    secondAnchor2.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("SeA_y1"))
                    thirdAnchor2.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("ThA_x1"))
                    thirdAnchor2.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("ThA_y1"))
                    fourthAnchor2.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("FoA_x1"))
                    fourthAnchor2.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("FoA_y1"))

                    ' The optional-side rule is the same as for plot 1. Only the creation call and
                    ' the receiving fields change, here to createAnchorSplitNorth2 and NoAnchor5
                    ' to NoAnchor8.
                    If IsDBNull(ds2.Tables("PlotDetails").Rows(i).Item("No1_x1")) OrElse String.IsNullOrEmpty(ds2.Tables("PlotDetails").Rows(i).Item("No1_x1").ToString) Then
                    Else
                        createAnchorSplitNorth2()
                        ' Row 1's No1_x1 goes to NoAnchor5, the first of plot 2's north anchors,
                        ' not to NoAnchor1.
                        NoAnchor5.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No1_x1"))
                        NoAnchor5.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No1_y1"))
                        NoAnchor6.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No2_x1"))
                        NoAnchor6.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No2_y1"))
                        NoAnchor7.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No3_x1"))
                        NoAnchor7.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No3_y1"))
                        NoAnchor8.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No4_x1"))
                        NoAnchor8.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No4_y1"))
                    End If
                    ' The south side of plot 2 fills SoAnchor5 to SoAnchor8 when So1_x1 holds a
                    ' value.
                    If IsDBNull(ds2.Tables("PlotDetails").Rows(i).Item("So1_x1")) OrElse String.IsNullOrEmpty(ds2.Tables("PlotDetails").Rows(i).Item("So1_x1").ToString) Then
                    Else
                        createAnchorSplitSouth2()
                        SoAnchor5.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So1_x1"))
                        SoAnchor5.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So1_y1"))
                        SoAnchor6.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So2_x1"))
                        SoAnchor6.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So2_y1"))
                        SoAnchor7.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So3_x1"))
                        SoAnchor7.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So3_y1"))
                        SoAnchor8.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So4_x1"))
                        SoAnchor8.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So4_y1"))
                    End If
                    ' The east side of plot 2 fills EaAnchor5 to EaAnchor8 when Ea1_x1 holds a
                    ' value.
                    If IsDBNull(ds2.Tables("PlotDetails").Rows(i).Item("Ea1_x1")) OrElse String.IsNullOrEmpty(ds2.Tables("PlotDetails").Rows(i).Item("Ea1_x1").ToString) Then
                    Else
                        createAnchorSplitEast2()
                        EaAnchor5.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea1_x1"))
                        EaAnchor5.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea1_y1"))
                        EaAnchor6.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea2_x1"))
                        EaAnchor6.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea2_y1"))
                        EaAnchor7.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea3_x1"))
                        EaAnchor7.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea3_y1"))
                        EaAnchor8.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea4_x1"))
                        EaAnchor8.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea4_y1"))
                    End If
                    ' The west side of plot 2 fills WeAnchor5 to WeAnchor8. It is the last step
                    ' for row 1.
                    If IsDBNull(ds2.Tables("PlotDetails").Rows(i).Item("We1_x1")) OrElse String.IsNullOrEmpty(ds2.Tables("PlotDetails").Rows(i).Item("We1_x1").ToString) Then
                    Else
                        createAnchorSplitWest2()
                        WeAnchor5.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We1_x1"))
                        WeAnchor5.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We1_y1"))
                        WeAnchor6.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We2_x1"))
                        WeAnchor6.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We2_y1"))
                        WeAnchor7.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We3_x1"))
                        WeAnchor7.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We3_y1"))
                        WeAnchor8.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We4_x1"))
                        WeAnchor8.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We4_y1"))
                    End If
                End If
                ' Row 2 is plot 3. It uses the corner anchors numbered 3 and the split anchors 9
                ' to 12, since 4 × 3 − 3 = 9.
                If i = 2 Then
                    createAnchors3()
                    firstAnchor3.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("FiA_x1"))
                    firstAnchor3.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("FiA_y1"))
                    secondAnchor3.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("SeA_x1"))
                    secondAnchor3.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("SeA_y1"))
                    thirdAnchor3.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("ThA_x1"))
                    thirdAnchor3.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("ThA_y1"))
                    fourthAnchor3.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("FoA_x1"))
                    fourthAnchor3.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("FoA_y1"))

                    If IsDBNull(ds2.Tables("PlotDetails").Rows(i).Item("No1_x1")) OrElse String.IsNullOrEmpty(ds2.Tables("PlotDetails").Rows(i).Item("No1_x1").ToString) Then
                    Else
                        createAnchorSplitNorth3()
                        ' Row 2's No1_x1 goes to NoAnchor9, the first of plot 3's north anchors.
                        NoAnchor9.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No1_x1"))
                        NoAnchor9.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No1_y1"))
                        NoAnchor10.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No2_x1"))
                        NoAnchor10.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No2_y1"))
                        NoAnchor11.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No3_x1"))
                        NoAnchor11.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No3_y1"))
                        NoAnchor12.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No4_x1"))
                        NoAnchor12.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No4_y1"))
                    End If
                    ' The south side of plot 3 fills SoAnchor9 to SoAnchor12.
                    If IsDBNull(ds2.Tables("PlotDetails").Rows(i).Item("So1_x1")) OrElse String.IsNullOrEmpty(ds2.Tables("PlotDetails").Rows(i).Item("So1_x1").ToString) Then
                    Else
                        createAnchorSplitSouth3()
                        SoAnchor9.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So1_x1"))
                        SoAnchor9.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So1_y1"))
                        SoAnchor10.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So2_x1"))
                        SoAnchor10.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So2_y1"))
                        SoAnchor11.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So3_x1"))
                        SoAnchor11.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So3_y1"))
                        SoAnchor12.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So4_x1"))
                        SoAnchor12.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So4_y1"))
                    End If
                    ' The east side of plot 3 fills EaAnchor9 to EaAnchor12.
                    If IsDBNull(ds2.Tables("PlotDetails").Rows(i).Item("Ea1_x1")) OrElse String.IsNullOrEmpty(ds2.Tables("PlotDetails").Rows(i).Item("Ea1_x1").ToString) Then
                    Else
                        createAnchorSplitEast3()
                        EaAnchor9.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea1_x1"))
                        EaAnchor9.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea1_y1"))
                        EaAnchor10.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea2_x1"))
                        EaAnchor10.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea2_y1"))
                        EaAnchor11.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea3_x1"))
                        EaAnchor11.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea3_y1"))
                        EaAnchor12.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea4_x1"))
                        EaAnchor12.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea4_y1"))
                    End If
                    ' The west side of plot 3 fills WeAnchor9 to WeAnchor12.
                    If IsDBNull(ds2.Tables("PlotDetails").Rows(i).Item("We1_x1")) OrElse String.IsNullOrEmpty(ds2.Tables("PlotDetails").Rows(i).Item("We1_x1").ToString) Then
                    Else
                        createAnchorSplitWest3()
                        WeAnchor9.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We1_x1"))
                        WeAnchor9.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We1_y1"))
                        WeAnchor10.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We2_x1"))
                        WeAnchor10.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We2_y1"))
                        WeAnchor11.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We3_x1"))
                        WeAnchor11.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We3_y1"))
                        WeAnchor12.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We4_x1"))
                        WeAnchor12.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We4_y1"))
                    End If
                End If
                ' Row 3 is plot 4. It uses the corner anchors numbered 4 and the split anchors 13
                ' to 16, since 4 × 4 − 3 = 13.
                If i = 3 Then
                    createAnchors4()
                    firstAnchor4.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("FiA_x1"))
                    firstAnchor4.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("FiA_y1"))
                    secondAnchor4.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("SeA_x1"))
                    secondAnchor4.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("SeA_y1"))
                    thirdAnchor4.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("ThA_x1"))
                    thirdAnchor4.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("ThA_y1"))
                    fourthAnchor4.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("FoA_x1"))
                    fourthAnchor4.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("FoA_y1"))
                    ' The north side of plot 4 fills NoAnchor13 to NoAnchor16 when No1_x1 holds a
                    ' value.
                    If IsDBNull(ds2.Tables("PlotDetails").Rows(i).Item("No1_x1")) OrElse String.IsNullOrEmpty(ds2.Tables("PlotDetails").Rows(i).Item("No1_x1").ToString) Then
                    Else
                        createAnchorSplitNorth4()
                        NoAnchor13.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No1_x1"))
                        NoAnchor13.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No1_y1"))
                        NoAnchor14.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No2_x1"))
                        NoAnchor14.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No2_y1"))
                        NoAnchor15.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No3_x1"))
                        NoAnchor15.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No3_y1"))
                        NoAnchor16.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No4_x1"))
                        NoAnchor16.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No4_y1"))
                    End If
                    ' The south side of plot 4 fills SoAnchor13 to SoAnchor16.
                    If IsDBNull(ds2.Tables("PlotDetails").Rows(i).Item("So1_x1")) OrElse String.IsNullOrEmpty(ds2.Tables("PlotDetails").Rows(i).Item("So1_x1").ToString) Then
                    Else
                        createAnchorSplitSouth4()
                        SoAnchor13.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So1_x1"))
                        SoAnchor13.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So1_y1"))
                        SoAnchor14.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So2_x1"))
                        SoAnchor14.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So2_y1"))
                        SoAnchor15.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So3_x1"))
                        SoAnchor15.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So3_y1"))
                        SoAnchor16.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So4_x1"))
                        SoAnchor16.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So4_y1"))
                    End If
                    ' The east side of plot 4 fills EaAnchor13 to EaAnchor16.
                    If IsDBNull(ds2.Tables("PlotDetails").Rows(i).Item("Ea1_x1")) OrElse String.IsNullOrEmpty(ds2.Tables("PlotDetails").Rows(i).Item("Ea1_x1").ToString) Then
                    Else
                        createAnchorSplitEast4()
                        EaAnchor13.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea1_x1"))
                        EaAnchor13.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea1_y1"))
                        EaAnchor14.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea2_x1"))
                        EaAnchor14.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea2_y1"))
                        EaAnchor15.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea3_x1"))
                        EaAnchor15.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea3_y1"))
                        EaAnchor16.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea4_x1"))
                        EaAnchor16.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea4_y1"))
                    End If
                    ' The west side of plot 4 fills WeAnchor13 to WeAnchor16.
                    If IsDBNull(ds2.Tables("PlotDetails").Rows(i).Item("We1_x1")) OrElse String.IsNullOrEmpty(ds2.Tables("PlotDetails").Rows(i).Item("We1_x1").ToString) Then
                    Else
                        createAnchorSplitWest4()
                        WeAnchor13.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We1_x1"))
                        WeAnchor13.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We1_y1"))
                        WeAnchor14.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We2_x1"))
                        WeAnchor14.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We2_y1"))
                        WeAnchor15.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We3_x1"))
                        WeAnchor15.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We3_y1"))
                        WeAnchor16.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We4_x1"))
                        WeAnchor16.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We4_y1"))
                    End If
                End If
                ' Row 4 is plot 5. It uses the corner anchors numbered 5 and the split anchors 17
                ' to 20, since 4 × 5 − 3 = 17.
                If i = 4 Then
                    createAnchors5()
                    firstAnchor5.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("FiA_x1"))
                    firstAnchor5.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("FiA_y1"))
                    secondAnchor5.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("SeA_x1"))
                    secondAnchor5.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("SeA_y1"))
                    thirdAnchor5.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("ThA_x1"))
                    thirdAnchor5.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("ThA_y1"))
                    fourthAnchor5.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("FoA_x1"))
                    fourthAnchor5.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("FoA_y1"))

                    ' The north side of plot 5 fills NoAnchor17 to NoAnchor20.
                    If IsDBNull(ds2.Tables("PlotDetails").Rows(i).Item("No1_x1")) OrElse String.IsNullOrEmpty(ds2.Tables("PlotDetails").Rows(i).Item("No1_x1").ToString) Then
                    Else
                        createAnchorSplitNorth5()
                        NoAnchor17.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No1_x1"))
                        NoAnchor17.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No1_y1"))
                        NoAnchor18.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No2_x1"))
                        NoAnchor18.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No2_y1"))
                        NoAnchor19.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No3_x1"))
                        NoAnchor19.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No3_y1"))
                        NoAnchor20.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No4_x1"))
                        NoAnchor20.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No4_y1"))
                    End If
                    ' The south side of plot 5 fills SoAnchor17 to SoAnchor20.
                    If IsDBNull(ds2.Tables("PlotDetails").Rows(i).Item("So1_x1")) OrElse String.IsNullOrEmpty(ds2.Tables("PlotDetails").Rows(i).Item("So1_x1").ToString) Then
                    Else
                        createAnchorSplitSouth5()
                        SoAnchor17.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So1_x1"))
                        SoAnchor17.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So1_y1"))
                        SoAnchor18.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So2_x1"))
                        SoAnchor18.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So2_y1"))
                        SoAnchor19.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So3_x1"))
                        SoAnchor19.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So3_y1"))
                        SoAnchor20.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So4_x1"))
                        SoAnchor20.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So4_y1"))
                    End If
                    ' The east side of plot 5 fills EaAnchor17 to EaAnchor20.
                    If IsDBNull(ds2.Tables("PlotDetails").Rows(i).Item("Ea1_x1")) OrElse String.IsNullOrEmpty(ds2.Tables("PlotDetails").Rows(i).Item("Ea1_x1").ToString) Then
                    Else
                        createAnchorSplitEast5()
                        EaAnchor17.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea1_x1"))
                        EaAnchor17.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea1_y1"))
                        EaAnchor18.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea2_x1"))
                        EaAnchor18.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea2_y1"))
                        EaAnchor19.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea3_x1"))
                        EaAnchor19.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea3_y1"))
                        EaAnchor20.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea4_x1"))
                        EaAnchor20.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea4_y1"))
                    End If
                    ' The west side of plot 5 fills WeAnchor17 to WeAnchor20.
                    If IsDBNull(ds2.Tables("PlotDetails").Rows(i).Item("We1_x1")) OrElse String.IsNullOrEmpty(ds2.Tables("PlotDetails").Rows(i).Item("We1_x1").ToString) Then
                    Else
                        createAnchorSplitWest5()
                        WeAnchor17.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We1_x1"))
                        WeAnchor17.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We1_y1"))
                        WeAnchor18.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We2_x1"))
                        WeAnchor18.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We2_y1"))
                        WeAnchor19.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We3_x1"))
                        WeAnchor19.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We3_y1"))
                        WeAnchor20.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We4_x1"))
                        WeAnchor20.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We4_y1"))
                    End If
                End If
                ' Row 5 is plot 6. It uses the corner anchors numbered 6 and the split anchors 21
                ' to 24, the highest numbers any side has.
                If i = 5 Then
                    createAnchors6()
                    firstAnchor6.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("FiA_x1"))
                    firstAnchor6.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("FiA_y1"))
                    secondAnchor6.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("SeA_x1"))
                    secondAnchor6.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("SeA_y1"))
                    thirdAnchor6.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("ThA_x1"))
                    thirdAnchor6.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("ThA_y1"))
                    fourthAnchor6.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("FoA_x1"))
                    fourthAnchor6.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("FoA_y1"))

                    ' The north side of plot 6 fills NoAnchor21 to NoAnchor24.
                    If IsDBNull(ds2.Tables("PlotDetails").Rows(i).Item("No1_x1")) OrElse String.IsNullOrEmpty(ds2.Tables("PlotDetails").Rows(i).Item("No1_x1").ToString) Then
                    Else
                        createAnchorSplitNorth6()
                        NoAnchor21.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No1_x1"))
                        NoAnchor21.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No1_y1"))
                        NoAnchor22.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No2_x1"))
                        NoAnchor22.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No2_y1"))
                        NoAnchor23.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No3_x1"))
                        NoAnchor23.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No3_y1"))
                        NoAnchor24.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No4_x1"))
                        NoAnchor24.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("No4_y1"))
                    End If
                    ' The south side of plot 6 fills SoAnchor21 to SoAnchor24.
                    If IsDBNull(ds2.Tables("PlotDetails").Rows(i).Item("So1_x1")) OrElse String.IsNullOrEmpty(ds2.Tables("PlotDetails").Rows(i).Item("So1_x1").ToString) Then
                    Else
                        createAnchorSplitSouth6()
                        SoAnchor21.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So1_x1"))
                        SoAnchor21.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So1_y1"))
                        SoAnchor22.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So2_x1"))
                        SoAnchor22.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So2_y1"))
                        SoAnchor23.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So3_x1"))
                        SoAnchor23.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So3_y1"))
                        SoAnchor24.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So4_x1"))
                        SoAnchor24.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("So4_y1"))
                    End If
                    ' The east side of plot 6 fills EaAnchor21 to EaAnchor24.
                    If IsDBNull(ds2.Tables("PlotDetails").Rows(i).Item("Ea1_x1")) OrElse String.IsNullOrEmpty(ds2.Tables("PlotDetails").Rows(i).Item("Ea1_x1").ToString) Then
                    Else
                        createAnchorSplitEast6()
                        EaAnchor21.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea1_x1"))
                        EaAnchor21.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea1_y1"))
                        EaAnchor22.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea2_x1"))
                        EaAnchor22.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea2_y1"))
                        EaAnchor23.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea3_x1"))
                        EaAnchor23.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea3_y1"))
                        EaAnchor24.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea4_x1"))
                        EaAnchor24.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("Ea4_y1"))
                    End If
                    ' The west side of plot 6 fills WeAnchor21 to WeAnchor24. It is the last
                    ' anchor group any row can fill.
                    If IsDBNull(ds2.Tables("PlotDetails").Rows(i).Item("We1_x1")) OrElse String.IsNullOrEmpty(ds2.Tables("PlotDetails").Rows(i).Item("We1_x1").ToString) Then
                    Else
                        createAnchorSplitWest6()
                        WeAnchor21.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We1_x1"))
                        WeAnchor21.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We1_y1"))
                        WeAnchor22.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We2_x1"))
                        WeAnchor22.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We2_y1"))
                        WeAnchor23.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We3_x1"))
                        WeAnchor23.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We3_y1"))
                        WeAnchor24.Left = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We4_x1"))
                        WeAnchor24.Top = CInt(ds2.Tables("PlotDetails").Rows(i).Item("We4_y1"))
                    End If
                End If
            Next
            ' This runs once, after every plot row has been read and placed.
            grap11 = Pic1.CreateGraphics()
            grap11.Dispose()
            ' cmnd is set before Refresh, which repaints Pic1 at once, so that repaint sees the
            ' new value.
            cmnd = "Plot1_4"
            Pic1.Refresh()
            ' The area is worked out while the corner anchors are still on Pic1 at their restored
            ' positions. They are removed just after.
            calcArea1()
            ' fixPlot is set only inside this block, so a bill with no plot rows leaves it with
            ' whatever value it had before.
            fixPlot = True
            ' Row 0 always creates plot 1's corner anchors whenever this block runs, so they need
            ' no Nothing check. They are taken off Pic1 and then hidden.
            Pic1.Controls.Remove(firstAnchor1)
            ' ControlCollection.Remove does nothing for a control that is not in the collection,
            ' so these calls work whether or not the anchors are still children of Pic1.
            Pic1.Controls.Remove(secondAnchor1)
            Pic1.Controls.Remove(thirdAnchor1)
            Pic1.Controls.Remove(fourthAnchor1)
            ' The fields still refer to the removed anchors after they are taken off Pic1, so they
            ' are hidden as well as detached.
            firstAnchor1.Visible = False
            secondAnchor1.Visible = False
            thirdAnchor1.Visible = False
            fourthAnchor1.Visible = False

            ' Plots 2 to 6 only have anchors if a row for them was read. That is why each one is
            ' checked for Nothing before its anchors are removed and hidden.
            If Not firstAnchor2 Is Nothing Then
                ' This method never sets these fields back to Nothing. Anchors created for a
                ' higher plot number on an earlier call therefore also pass this check and are
                ' removed and hidden again.
                Pic1.Controls.Remove(firstAnchor2)
                Pic1.Controls.Remove(secondAnchor2)
                Pic1.Controls.Remove(thirdAnchor2)
                Pic1.Controls.Remove(fourthAnchor2)
                firstAnchor2.Visible = False
                secondAnchor2.Visible = False
                thirdAnchor2.Visible = False
                fourthAnchor2.Visible = False
            End If
            ' Plot 3's corners exist only if row 2 was read on this call or an earlier one.
            If Not firstAnchor3 Is Nothing Then
                Pic1.Controls.Remove(firstAnchor3)
                Pic1.Controls.Remove(secondAnchor3)
                Pic1.Controls.Remove(thirdAnchor3)
                Pic1.Controls.Remove(fourthAnchor3)
                firstAnchor3.Visible = False
                secondAnchor3.Visible = False
                thirdAnchor3.Visible = False
                fourthAnchor3.Visible = False
            End If
            ' Plot 4's corners exist only if row 3 was read on this call or an earlier one.
            If Not firstAnchor4 Is Nothing Then
                Pic1.Controls.Remove(firstAnchor4)
                Pic1.Controls.Remove(secondAnchor4)
                Pic1.Controls.Remove(thirdAnchor4)
                Pic1.Controls.Remove(fourthAnchor4)
                firstAnchor4.Visible = False
                secondAnchor4.Visible = False
                thirdAnchor4.Visible = False
                fourthAnchor4.Visible = False
            End If
            ' Plot 5's corners exist only if row 4 was read on this call or an earlier one.
            If Not firstAnchor5 Is Nothing Then
                Pic1.Controls.Remove(firstAnchor5)
                Pic1.Controls.Remove(secondAnchor5)
                Pic1.Controls.Remove(thirdAnchor5)
                Pic1.Controls.Remove(fourthAnchor5)
                firstAnchor5.Visible = False
                secondAnchor5.Visible = False
                thirdAnchor5.Visible = False
                fourthAnchor5.Visible = False
            End If
            ' Plot 6's corners exist only if row 5 was read on this call or an earlier one.
            If Not firstAnchor6 Is Nothing Then
                Pic1.Controls.Remove(firstAnchor6)
                Pic1.Controls.Remove(secondAnchor6)
                Pic1.Controls.Remove(thirdAnchor6)
                Pic1.Controls.Remove(fourthAnchor6)
                firstAnchor6.Visible = False
                secondAnchor6.Visible = False
                thirdAnchor6.Visible = False
                fourthAnchor6.Visible = False
            End If

            ' Split anchors are only hidden and stay in Pic1's Controls. Numbers 1 to 24 of each
            ' side are set here. That covers all four of every plot's split anchors.
            WeAnchor1.Visible = False
            ' The west anchors come first. Plot n owns WeAnchor(4n − 3) to WeAnchor(4n), so
            ' WeAnchor1 to WeAnchor4 belong to plot 1 and WeAnchor21 to WeAnchor24 belong to plot
            ' 6.
            WeAnchor2.Visible = False
            WeAnchor3.Visible = False
            WeAnchor4.Visible = False
            WeAnchor5.Visible = False
            WeAnchor6.Visible = False
            WeAnchor7.Visible = False
            WeAnchor8.Visible = False
            WeAnchor9.Visible = False
            WeAnchor10.Visible = False
            WeAnchor11.Visible = False
            WeAnchor12.Visible = False
            WeAnchor13.Visible = False
            WeAnchor14.Visible = False
            WeAnchor15.Visible = False
            WeAnchor16.Visible = False
            WeAnchor17.Visible = False
            WeAnchor18.Visible = False
            WeAnchor19.Visible = False
            WeAnchor20.Visible = False
            WeAnchor21.Visible = False
            WeAnchor22.Visible = False
            WeAnchor23.Visible = False
            WeAnchor24.Visible = False
            ' The east anchors 1 to 24 follow the same numbering. For example, EaAnchor9 to
            ' EaAnchor12 belong to plot 3.
            EaAnchor1.Visible = False
            EaAnchor2.Visible = False
            EaAnchor3.Visible = False
            EaAnchor4.Visible = False
            EaAnchor5.Visible = False
            EaAnchor6.Visible = False
            EaAnchor7.Visible = False
            EaAnchor8.Visible = False
            EaAnchor9.Visible = False
            EaAnchor10.Visible = False
            EaAnchor11.Visible = False
            EaAnchor12.Visible = False
            EaAnchor13.Visible = False
            EaAnchor14.Visible = False
            EaAnchor15.Visible = False
            EaAnchor16.Visible = False
            EaAnchor17.Visible = False
            EaAnchor18.Visible = False
            EaAnchor19.Visible = False
            EaAnchor20.Visible = False
            EaAnchor21.Visible = False
            EaAnchor22.Visible = False
            EaAnchor23.Visible = False
            EaAnchor24.Visible = False
            ' The north anchors 1 to 24 follow the same numbering. For example, NoAnchor13 to
            ' NoAnchor16 belong to plot 4.
            NoAnchor1.Visible = False
            NoAnchor2.Visible = False
            NoAnchor3.Visible = False
            NoAnchor4.Visible = False
            NoAnchor5.Visible = False
            NoAnchor6.Visible = False
            NoAnchor7.Visible = False
            NoAnchor8.Visible = False
            NoAnchor9.Visible = False
            NoAnchor10.Visible = False
            NoAnchor11.Visible = False
            NoAnchor12.Visible = False
            NoAnchor13.Visible = False
            NoAnchor14.Visible = False
            NoAnchor15.Visible = False
            NoAnchor16.Visible = False
            NoAnchor17.Visible = False
            NoAnchor18.Visible = False
            NoAnchor19.Visible = False
            NoAnchor20.Visible = False
            NoAnchor21.Visible = False
            NoAnchor22.Visible = False
            NoAnchor23.Visible = False
            NoAnchor24.Visible = False
            ' The south anchors 1 to 24 are the last group. For example, SoAnchor17 to SoAnchor20
            ' belong to plot 5.
            SoAnchor1.Visible = False
            SoAnchor2.Visible = False
            SoAnchor3.Visible = False
            SoAnchor4.Visible = False
            SoAnchor5.Visible = False
            SoAnchor6.Visible = False
            SoAnchor7.Visible = False
            SoAnchor8.Visible = False
            SoAnchor9.Visible = False
            SoAnchor10.Visible = False
            SoAnchor11.Visible = False
            SoAnchor12.Visible = False
            SoAnchor13.Visible = False
            SoAnchor14.Visible = False
            SoAnchor15.Visible = False
            SoAnchor16.Visible = False
            SoAnchor17.Visible = False
            SoAnchor18.Visible = False
            SoAnchor19.Visible = False
            SoAnchor20.Visible = False
            SoAnchor21.Visible = False
            SoAnchor22.Visible = False
            SoAnchor23.Visible = False
            SoAnchor24.Visible = False
        End If

        ' Switches to the finished view: the fix and ready buttons are hidden, and the clear and
        ' print buttons are shown.
        Btn_fixPlot.Visible = False
        ' This sits outside both row blocks, so it runs even when no GraphControls or PlotDetails
        ' rows were found.
        btn_ReadyGraph.Visible = False
        btn_ClearPlot.Visible = True
        ' Panel2 is shown and Panel21 is hidden together with the button changes, so the form ends
        ' in the same layout whichever rows were loaded.
        Panel2.Visible = True
        btnPrint1.Visible = True
        btnPrint2.Visible = True
        Panel21.Visible = False
        ' Both flags are set on every call, including when neither table returned rows.
        showngraph = True

        clicktoshowgraph = True

    End Sub

End Class
