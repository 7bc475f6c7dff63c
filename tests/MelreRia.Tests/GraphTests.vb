Imports System.Reflection
Imports Xunit

''' <summary>
''' frm_graph, the field drawing of a subsidy case: the plot's sides and area, its outline with
''' handles and bends, the ready-made layout, symbols, pipe lines and text on the drawing, fix and
''' clear. Mouse actions go through the controls' own events, so the program's joins are tested too.
''' </summary>
Public Class GraphTests

    ''' <summary>The graph screen of a new subsidy case, as MDIParent1's New shows it.</summary>
    Private Shared Function NewCase(program As TestProgram) As frm_graph
        ' A dealer and a registration are set up before the subsidy mode is opened.
        program.AddDealer()
        program.GiveRegistration()
        Dim mdi As MDIParent1 = program.OpenMode("btn_Subsidy")
        mdi.btn_New.PerformClick()
        ' OpenForms spans the whole application, so Single requires that exactly one drawing form
        ' is open.
        Dim graph As frm_graph = Application.OpenForms.OfType(Of frm_graph)().Single()
        ' The drawing measures with the screen's DPI, which its first paint records.
        program.Driver.WaitUntil(Function() edpiY <> 0)
        Return graph
    End Function

    ''' <summary>Raises a mouse event on a control, as the pointer would.</summary>
    Private Shared Sub Mouse(target As Control, action As String, x As Integer, y As Integer)
        ' Left button, one click and zero wheel delta. x and y are in the target control's own
        ' coordinates, as the drag tests use them.
        FormDriver.Raise(target, "OnMouse" & action, New MouseEventArgs(MouseButtons.Left, 1, x, y, 0))
    End Sub

    ''' <summary>Presses and releases the mouse on a control.</summary>
    Private Shared Sub Click(target As Control, x As Integer, y As Integer)
        ' Down and then Up at the same point, with no Move between.
        Mouse(target, "Down", x, y)
        Mouse(target, "Up", x, y)
    End Sub

    ''' <summary>Pixels per metre on the drawing at its scale of 10.</summary>
    Private Shared Function PixelsPerMetre() As Integer
        ' CInt rounds to the nearest whole number; at 96 DPI, 96 × 0.0394 = 3.78 gives 4 pixels a
        ' metre.
        Return CInt(edpiY * 0.0394)
    End Function

    ''' <summary>The handle at the right end of the selected pipe (a private field of the form).</summary>
    Private Shared Function RightHandle(graph As frm_graph) As PictureBox
        ' Reflection reads the private rightAnchor field; if the field is renamed, GetField
        ' returns Nothing and the call throws.
        Return CType(GetType(frm_graph).GetField("rightAnchor", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(graph), PictureBox)
    End Function

    ''' <summary>Plot 1 of the given sides, shown and placed by a click on the drawing.</summary>
    Private Shared Sub PlacePlot1(graph As frm_graph, north As String, west As String, x As Integer, y As Integer)
        ' Opposite sides are set equal, giving a rectangle of north by west.
        graph.TBNorthLen1.Text = north
        graph.TBSouthLen1.Text = north
        graph.TBWestLen1.Text = west
        graph.TBEastLen1.Text = west
        graph.Btn_Show4Sides1.PerformClick()
        ' The click after the show button places the outline with its first corner at this point.
        Click(graph.Pic1, x, y)
        ' Refresh paints Pic1 at once, so whatever the paint records is current before the
        ' asserts.
        graph.Pic1.Refresh()
    End Sub

    <Fact>
    Public Sub ThePlotsSidesGiveItsAreaLinesAndPlants()
        Using program As New TestProgram()
            Dim graph As frm_graph = NewCase(program)
            ' A new case starts with a 55 m square: 0.30 ha, 20 lines of 30 plants.
            Assert.Equal({"55", "55", "55", "55"}, {graph.TBNorthLen1.Text, graph.TBSouthLen1.Text, graph.TBEastLen1.Text, graph.TBWestLen1.Text})
            ' 55 × 55 = 3025 m², which is 0.30 ha: 0 whole hectares and 30 ares.
            Assert.Equal({"0", "30"}, {graph.txtHector1.Text, graph.txtAcre1.Text})
            ' 20 × 30 = 600 plants.
            Assert.Equal({"20", "30", "600"}, {graph.txtTotLines1.Text, graph.txtCropinLine1.Text, graph.txtTotCrops1.Text})
            graph.TBNorthLen1.Text = "150"
            graph.TBSouthLen1.Text = "150"
            graph.TBEastLen1.Text = "80"
            graph.TBWestLen1.Text = "80"
            ' 150 × 80 = 12000 m², which is 1 ha and 20 ares.
            Assert.Equal({"1", "20"}, {graph.txtHector1.Text, graph.txtAcre1.Text})
            ' The direction button turns the plot and its laterals: 55 lines along the 150 m west
            ' side, 44 plants on each.
            graph.btn_Dishabadal.PerformClick()
            ' The laterals are horizontal after the button.
            Assert.True(graph.Rad_LatDirectionHori1.Checked)
            ' The north and west sides swap, to 80 and 150.
            Assert.Equal({"80", "150"}, {graph.TBNorthLen1.Text, graph.TBWestLen1.Text})
            ' 55 × 44 = 2420 plants.
            Assert.Equal({"55", "44", "2420"}, {graph.txtTotLines1.Text, graph.txtCropinLine1.Text, graph.txtTotCrops1.Text})
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub AresThatRoundToAHundredMakeOneMoreHectare()
        Using program As New TestProgram()
            Dim graph As frm_graph = NewCase(program)
            ' 120 m by 83 m is 9960 m², 99.6 ares, which round to a whole hectare.
            graph.TBNorthLen1.Text = "120"
            graph.TBSouthLen1.Text = "120"
            graph.TBEastLen1.Text = "83"
            graph.TBWestLen1.Text = "83"
            ' 99.6 ares round to 100, which carries as one hectare and leaves the ares shown as
            ' two zeros.
            Assert.Equal({"1", "00"}, {graph.txtHector1.Text, graph.txtAcre1.Text})
        End Using
    End Sub

    <Fact>
    Public Sub SidesThatCannotCloseLeaveTheAreaAsItWas()
        Using program As New TestProgram()
            Dim graph As frm_graph = NewCase(program)
            ' 500 m is longer than the other three 55 m sides together (165 m), so no four-sided
            ' shape can close.
            graph.TBWestLen1.Text = "500"
            ' The 0.30 ha of the 55 m square is kept.
            Assert.Equal({"0", "30"}, {graph.txtHector1.Text, graph.txtAcre1.Text})
        End Using
    End Sub

    <Fact>
    Public Sub ShowPlotDrawsTheOutlineWhereTheFieldIsClickedAndItsHandlesReshapeIt()
        Using program As New TestProgram()
            Dim graph As frm_graph = NewCase(program)
            ' A plot of 50 m north by 40 m west, placed at 100, 600.
            PlacePlot1(graph, "50", "40", 100, 600)
            Dim px As Integer = PixelsPerMetre()
            ' The corners run from the clicked south-west one to north-west 40 m up (y falls),
            ' then north-east 50 m right, then south-east.
            Assert.Equal(New Point(100, 600), graph.firstAnchor1.Location)
            Assert.Equal(New Point(100, 600 - 40 * px), graph.secondAnchor1.Location)
            Assert.Equal(New Point(100 + 50 * px, 600 - 40 * px), graph.thirdAnchor1.Location)
            Assert.Equal(New Point(100 + 50 * px, 600), graph.fourthAnchor1.Location)
            ' Btn_fixPlot becomes visible once a plot is on the drawing.
            Assert.True(graph.Btn_fixPlot.Visible)
            ' Dragging the north-east corner 10 m east lengthens the north side.
            Mouse(graph.thirdAnchor1, "Move", 5 + 10 * px, 5)
            graph.Pic1.Refresh()
            ' A 60 m north side with 50 m south and 40 m west gives (60 + 50) / 2 × 40 = 2200 m²,
            ' which is 22 ares.
            Assert.Equal("60", graph.TBNorthLen1.Text)
            Assert.Equal("50", graph.TBSouthLen1.Text)
            Assert.Equal("40", graph.TBWestLen1.Text)
            Assert.Equal({"0", "22"}, {graph.txtHector1.Text, graph.txtAcre1.Text})
        End Using
    End Sub

    <Fact>
    Public Sub ABendPulledOutOfASideAddsItsArea()
        Using program As New TestProgram()
            Dim graph As frm_graph = NewCase(program)
            PlacePlot1(graph, "50", "40", 100, 600)
            graph.SplitNorth1.Checked = True
            ' The checked box reads " - ".
            Assert.Equal(" - ", graph.SplitNorth1.Text)
            Dim bends = {graph.NoAnchor1, graph.NoAnchor2, graph.NoAnchor3, graph.NoAnchor4}
            ' The four bend points sit on Pic1, on the line of the north side.
            Assert.All(bends, Sub(b) Assert.Same(graph.Pic1, b.Parent))
            Assert.All(bends, Sub(b) Assert.Equal(graph.secondAnchor1.Top, b.Top))
            ' The two middle bend points pulled 10 m north add an 80 m² trapezoid to the 0.20 ha.
            Dim px As Integer = PixelsPerMetre()
            Mouse(graph.NoAnchor2, "Move", 5, 5 - 10 * px)
            Mouse(graph.NoAnchor3, "Move", 5, 5 - 10 * px)
            ' 2000 + 80 = 2080 m², which is 20.8 ares, shown as 21.
            Assert.Equal({"0", "21"}, {graph.txtHector1.Text, graph.txtAcre1.Text})
            graph.SplitNorth1.Checked = False
            ' Unchecking sets the bend fields to Nothing and detaches the old controls from Pic1.
            Assert.Null(graph.NoAnchor1)
            Assert.Null(bends(1).Parent)
        End Using
    End Sub

    <Fact>
    Public Sub AnEastBendEndPulledOutAddsItsCornerTriangle()
        Using program As New TestProgram()
            Dim graph As frm_graph = NewCase(program)
            PlacePlot1(graph, "50", "40", 100, 600)
            graph.SplitEast1.Checked = True
            ' The first bend point pulled 10 m east adds its triangle with the north-east corner
            ' and the next bend point (90 m² at 4 pixels a metre) to the 0.20 ha.
            Mouse(graph.EaAnchor1, "Move", 5 + 10 * PixelsPerMetre(), 5)
            ' 2000 + 90 = 2090 m², which is 20.9 ares, shown as 21.
            Assert.Equal({"0", "21"}, {graph.txtHector1.Text, graph.txtAcre1.Text})
        End Using
    End Sub

    <Fact>
    Public Sub SplittingAnotherPlotsSideLeavesPlot1sBendAlone()
        Using program As New TestProgram()
            Dim graph As frm_graph = NewCase(program)
            PlacePlot1(graph, "50", "40", 100, 600)
            ' Plot 1's north side is split first.
            graph.SplitNorth1.Checked = True
            ' Switches to the second plot's tab.
            graph.TabControl2.SelectedTab = graph.TabPage4
            graph.TBNorthLen2.Text = "30"
            graph.TBSouthLen2.Text = "30"
            graph.TBWestLen2.Text = "20"
            graph.TBEastLen2.Text = "20"
            graph.Btn_Show4Sides2.PerformClick()
            ' Plot 2 is placed at 400, 600.
            Click(graph.Pic1, 400, 600)
            graph.Pic1.Refresh()
            Assert.Equal(New Point(400, 600), graph.firstAnchor2.Location)
            ' Plot 1's corner stays where it was placed.
            Assert.Equal(New Point(100, 600), graph.firstAnchor1.Location)
            ' 30 × 20 = 600 m², which is 6 ares, written with two digits.
            Assert.Equal({"0", "06"}, {graph.txtHector2.Text, graph.txtAcre2.Text})
            graph.SplitNorth2.Checked = True
            ' Plot 2's north bend points begin at NoAnchor5.
            Assert.NotNull(graph.NoAnchor5)
            graph.SplitNorth2.Checked = False
            ' Plot 2's bend points are gone (Save writes none), plot 1's stay on its outline.
            Assert.Null(graph.NoAnchor5)
            ' Plot 1's bend point is still there.
            Assert.NotNull(graph.NoAnchor2)
            Assert.Same(graph.Pic1, graph.NoAnchor2.Parent)
        End Using
    End Sub

    <Fact>
    Public Sub ReadyGraphLaysOutTheDripSetOnThePlot()
        Using program As New TestProgram()
            Dim graph As frm_graph = NewCase(program)
            ' Ready graph on the new case's default 55 m square.
            graph.btn_ReadyGraph.PerformClick()
            Dim px As Integer = PixelsPerMetre()
            ' The plot is placed at 120, 560.
            Assert.Equal(New Point(120, 560), graph.firstAnchor1.Location)
            ' The opposite corner is 55 m east and 55 m north.
            Assert.Equal(New Point(120 + 55 * px, 560 - 55 * px), graph.thirdAnchor1.Location)
            ' Shapes holds the two lines in order: the vertical main, then the horizontal submain.
            Assert.Equal({"Pic_MainV", "Pic_SubmainH"}, graph.Shapes.Select(Function(s) CType(s, frm_graph.LineShape).LineType))
            ' Pic_Control has empty slots, so the names are taken from the filled ones.
            Dim placed = graph.Pic_Control.Where(Function(p) p IsNot Nothing).Select(Function(p) p.Name).ToList()
            ' The first eight are the set's symbols in placement order.
            Assert.Equal({"Pic_Well", "Pic_Ventury", "Pic_Fert", "Pic_Cock", "Pic_Flush", "Lateral_Up", "Lateral_Down", "Pic_Screen"}, placed.Take(8))
            ' Each side gets its dimension: two end ticks, two arrows and the length.
            Assert.Equal(28, placed.Count)
            ' 28 = 8 symbols + 4 sides × 5 (two ticks, two arrows, one length). The label's text
            ' lives in the Name of the parallel Duplicatecntrl slot, and the range 0 to 27 covers
            ' all 28 controls only if they fill the first slots.
            Assert.Equal(4, Enumerable.Range(0, 28).Count(Function(i) graph.Pic_Control(i).Name = "MyText" AndAlso graph.Duplicatecntrl(i).Name = "55 mtr."))
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub FixShowsThePaletteAndClearEmptiesTheDrawing()
        Using program As New TestProgram()
            Dim graph As frm_graph = NewCase(program)
            graph.btn_ReadyGraph.PerformClick()
            ' Btn_fixPlot removes the corner handles and the split boxes and shows the symbol
            ' palette and the clear button.
            graph.Btn_fixPlot.PerformClick()
            Assert.Null(graph.firstAnchor1.Parent)
            Assert.False(graph.Btn_fixPlot.Visible)
            Assert.False(graph.SplitNorth1.Visible)
            Assert.True(graph.Panel2.Visible)
            Assert.True(graph.btn_ClearPlot.Visible)
            ' Clear empties every symbol slot, every line and every PictureBox on Pic1, and puts
            ' the drawing back to its unfixed state.
            graph.btn_ClearPlot.PerformClick()
            Assert.All(graph.Pic_Control, Sub(p) Assert.Null(p))
            Assert.Empty(graph.Shapes)
            Assert.Empty(graph.Pic1.Controls.OfType(Of PictureBox)())
            Assert.True(graph.Btn_fixPlot.Visible)
            Assert.False(graph.Panel2.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub SymbolsArePlacedMovedCopiedAndDeleted()
        Using program As New TestProgram()
            Dim graph As frm_graph = NewCase(program)
            ' The palette is shown by Btn_fixPlot, as the previous test checks.
            graph.Btn_fixPlot.PerformClick()
            graph.Btn_Well.PerformClick()
            ' The first symbol goes into slot 0.
            Dim well As PictureBox = graph.Pic_Control(0)
            Assert.Equal("Pic_Well", well.Name)
            Assert.Same(graph.Pic1, well.Parent)
            ' The placed symbol takes the palette picture's image size.
            Assert.Equal(graph.PicWell.Image.Size, well.Size)
            Assert.True(well.Width > 1 AndAlso well.Height > 1)
            Dim start As Point = well.Location
            ' Dragged by 50, 20 and then one arrow key to the right.
            Mouse(well, "Down", 5, 5)
            ' From 5, 5 to 55, 25 on the symbol: a drag of 50 right and 20 down.
            Mouse(well, "Move", 55, 25)
            Mouse(well, "Up", 55, 25)
            Assert.Equal(New Point(start.X + 50, start.Y + 20), well.Location)
            ' The selection panel shows the symbol's slot, 0.
            Assert.True(graph.PanelSelected.Visible)
            Assert.Equal("0", graph.lblSelected.Text)
            ' A Right arrow on the form nudges the selected symbol 5 pixels.
            FormDriver.Raise(graph, "OnKeyDown", New KeyEventArgs(Keys.Right))
            Assert.Equal(New Point(start.X + 55, start.Y + 20), well.Location)
            ' Copy puts a same-named symbol into the next slot, 25 pixels right of and below the
            ' original.
            graph.btnCopy.PerformClick()
            Dim copy As PictureBox = graph.Pic_Control(1)
            Assert.Equal("Pic_Well", copy.Name)
            Assert.Equal(New Point(well.Left + 25, well.Top + 25), copy.Location)
            ' The original is selected again before Delete.
            Click(well, 5, 5)
            graph.Btn_Delete.PerformClick()
            ' Delete empties the slot and detaches the control; the copy keeps slot 1, because the
            ' slots are not compacted.
            Assert.Null(graph.Pic_Control(0))
            Assert.Null(well.Parent)
            Assert.Same(copy, graph.Pic_Control(1))
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub NoMoreThanAThousandSymbolsArePlaced()
        Using program As New TestProgram()
            Dim graph As frm_graph = NewCase(program)
            graph.Btn_fixPlot.PerformClick()
            ' Slots 0 to 999 are filled with plain PictureBoxes, so the next symbol would be the
            ' 1001st.
            For i = 0 To 999
                graph.Pic_Control(i) = New PictureBox With {.Name = "Pic_Cock"}
            Next
            graph.Btn_Well.PerformClick()
            ' The limit message is recorded, and no symbol is placed.
            Assert.Equal({"1000 पेक्षा जास्त control नाही बनवू शकत."}, program.Driver.Messages)
            ' Slot 1000 exists and stays empty.
            Assert.Null(graph.Pic_Control(1000))
        End Using
    End Sub

    <Fact>
    Public Sub PipeLinesArePlacedMovedStretchedAndDeleted()
        Using program As New TestProgram()
            Dim graph As frm_graph = NewCase(program)
            graph.Btn_fixPlot.PerformClick()
            ' One horizontal main and one vertical submain; the main is Shapes(0).
            graph.Btn_MainH.PerformClick()
            graph.Btn_SubmainV.PerformClick()
            Dim main = CType(graph.Shapes(0), frm_graph.LineShape)
            Assert.Equal({"Pic_MainH", "Pic_SubmainV"}, graph.Shapes.Select(Function(s) CType(s, frm_graph.LineShape).LineType))
            ' Main lines are drawn in red.
            Assert.Equal(Color.Red, main.Color)
            ' Grabbed in the middle, the whole line moves by 100, 40.
            Mouse(graph.Pic1, "Down", main.StartPoint.X + 60, main.StartPoint.Y)
            ' A drag of 100 right and 40 down from a point 60 pixels along the line, away from
            ' both ends.
            Mouse(graph.Pic1, "Move", main.StartPoint.X + 160, main.StartPoint.Y + 40)
            Mouse(graph.Pic1, "Up", main.StartPoint.X + 160, main.StartPoint.Y + 40)
            ' The line therefore ran from 10, 200 to 140, 200 and moved as a whole.
            Assert.Equal({New Point(110, 240), New Point(240, 240)}, {main.StartPoint, main.EndPoint})
            ' Grabbed at its end, only that end follows.
            Mouse(graph.Pic1, "Down", 241, 239)
            Mouse(graph.Pic1, "Move", 301, 239)
            ' Pressed one pixel off the end at 240, 240 and dragged 60 right: only that end moves,
            ' to 300, 240.
            Mouse(graph.Pic1, "Up", 301, 239)
            Assert.Equal({New Point(110, 240), New Point(300, 240)}, {main.StartPoint, main.EndPoint})
            ' The label shows the 190-pixel length (300 − 110) times 2.35 over edpiX times 10, to
            ' two decimals.
            Assert.Equal(Math.Round(190 * 2.35 / edpiX * 10, 2).ToString(), graph.lblLen.Text)
            ' The selected line's index in Shapes, 0.
            Assert.Equal("0", graph.lblSelectedLine.Text)
            Assert.True(graph.PanelSelected.Visible)
            ' Delete takes the selected line out of Shapes and hides the selection panel.
            graph.Btn_Delete.PerformClick()
            Assert.Equal({"Pic_SubmainV"}, graph.Shapes.Select(Function(s) CType(s, frm_graph.LineShape).LineType))
            Assert.False(graph.PanelSelected.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ALateralIsStretchedByItsEndHandle()
        Using program As New TestProgram()
            Dim graph As frm_graph = NewCase(program)
            graph.Btn_fixPlot.PerformClick()
            ' A left lateral symbol, 60 by 10.
            graph.Btn_LatLeft.PerformClick()
            Dim lateral As PictureBox = graph.Pic_Control(0)
            Assert.Equal(New Size(60, 10), lateral.Size)
            ' A click selects it and puts the stretch handles on Pic1.
            Click(lateral, 5, 5)
            Dim handle As PictureBox = RightHandle(graph)
            Assert.Same(graph.Pic1, handle.Parent)
            ' The right handle starts at the lateral's right edge.
            Assert.Equal(lateral.Right, handle.Left)
            Dim handleLeft As Integer = handle.Left
            ' The pointer moves from the handle's centre to 40 pixels right of it.
            Mouse(handle, "Move", handle.Width \ 2 + 40, handle.Height \ 2)
            Assert.Equal(handleLeft + 40, handle.Left)
            ' 60 + 40 = 100: the width follows the handle, and the right edges stay together.
            Assert.Equal(100, lateral.Width)
            Assert.Equal(handle.Left, lateral.Right)
        End Using
    End Sub

    <Fact>
    Public Sub ALateralMovedByAnArrowKeyKeepsItsSizeWhenStretched()
        Using program As New TestProgram()
            Dim graph As frm_graph = NewCase(program)
            graph.Btn_fixPlot.PerformClick()
            graph.Btn_LatLeft.PerformClick()
            Dim lateral As PictureBox = graph.Pic_Control(0)
            Click(lateral, 5, 5)
            ' The arrow key moves the selected lateral before it is stretched.
            FormDriver.Raise(graph, "OnKeyDown", New KeyEventArgs(Keys.Right))
            Dim left As Integer = lateral.Left
            Dim handle As PictureBox = RightHandle(graph)
            Mouse(handle, "Move", handle.Width \ 2 + 40, handle.Height \ 2)
            ' The stretch starts from where the arrow key left the lateral, and the width grows
            ' from 60 to 100 as before.
            Assert.Equal(left, lateral.Left)
            Assert.Equal(100, lateral.Width)
        End Using
    End Sub

    <Fact>
    Public Sub DeletingAPipeLineTakesAwayTheHandlesShownOnTheDrawing()
        Using program As New TestProgram()
            Dim graph As frm_graph = NewCase(program)
            graph.Btn_fixPlot.PerformClick()
            graph.Btn_LatLeft.PerformClick()
            graph.Btn_MainH.PerformClick()
            ' Selecting the lateral puts its handles on the drawing.
            Click(graph.Pic_Control(0), 5, 5)
            Dim handle As PictureBox = RightHandle(graph)
            Assert.Same(graph.Pic1, handle.Parent)
            Dim main = CType(graph.Shapes(0), frm_graph.LineShape)
            ' A click 60 pixels along the main line selects it in place of the lateral.
            Click(graph.Pic1, main.StartPoint.X + 60, main.StartPoint.Y)
            graph.Btn_Delete.PerformClick()
            Assert.Empty(graph.Shapes)
            ' Deleting the line also detaches the lateral's handles from Pic1.
            Assert.Null(handle.Parent)
        End Using
    End Sub

    <Fact>
    Public Sub TextAndCoordinatesArePlacedAsLabels()
        Using program As New TestProgram()
            Dim graph As frm_graph = NewCase(program)
            graph.Btn_fixPlot.PerformClick()
            graph.txtType.Text = "Well of Ram"
            ' The typed text becomes a MyText label.
            graph.btn_textType.PerformClick()
            graph.txt_akshansh.Text = "18.52"
            ' The coordinate value becomes an akshansh label with its prefix.
            graph.btn_akshansh.PerformClick()
            Assert.Equal({"MyText", "akshansh"}, {graph.Pic_Control(0).Name, graph.Pic_Control(1).Name})
            ' The text shown is kept in the Name of the matching Duplicatecntrl slot.
            Assert.Equal({"Well of Ram", "अक्षांश: 18.52"}, {graph.Duplicatecntrl(0).Name, graph.Duplicatecntrl(1).Name})
            ' The label widens to fit its text.
            Assert.True(graph.Pic_Control(0).Width > 20)
            ' The text box is emptied after placing.
            Assert.Equal("", graph.txtType.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingInlineForPlot3RelabelsItsSpacingNotItsWestSide()
        Using program As New TestProgram()
            Dim graph As frm_graph = NewCase(program)
            ' IndexOf finds the inline entry, and setting SelectedIndex raises the change.
            graph.cmb_Online3.SelectedIndex = graph.cmb_Online3.Items.IndexOf("इनलाईन")
            ' Label50 takes the spacing wording.
            Assert.Equal("दोन ड्रीपर मधील अंतर :", graph.Label50.Text)
            ' Label57 keeps the west-length wording.
            Assert.Equal("प . लांबी :", graph.Label57.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EachPlotsGatNumberAndCropJoinTheSummary()
        Using program As New TestProgram()
            Dim graph As frm_graph = NewCase(program)
            graph.txt_GatNo1.Text = "101"
            graph.cmb_Pik1.Text = "ऊस"
            graph.txt_GatNo5.Text = "105"
            graph.cmb_Pik5.Text = "केळी"
            ' Plots 2 to 4 have no Gat number and add nothing, not even an empty entry; the others
            ' are joined with ", " in plot order.
            Assert.Equal("101, 105", graph.txt_AllGatNo.Text)
            ' Crops are joined the same way.
            Assert.Equal("ऊस, केळी", graph.txt_AllCrops.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesTheDrawingAsShown()
        Using program As New TestProgram()
            Dim graph As frm_graph = NewCase(program)
            ' The single MDI parent, whose Save writes the drawing.
            Dim mdi As MDIParent1 = Application.OpenForms.OfType(Of MDIParent1)().Single()
            PlacePlot1(graph, "50", "40", 100, 600)
            ' Splitting plot 1's west side creates the WeAnchor bend points, whose position Save
            ' writes.
            graph.SplitWest1.Checked = True
            graph.Btn_fixPlot.PerformClick()
            graph.Btn_Well.PerformClick()
            graph.Btn_SubmainH.PerformClick()
            mdi.cmb_Farmer.Text = "Ram"
            mdi.btn_Save.PerformClick()
            ' || is SQL string concatenation; the horizontal submain is saved at 10, 250 with
            ' width 130 and height 0.
            Assert.Equal("Pic_SubmainH 10 250 130 0", program.Sql("SELECT controlname || ' ' || x1 || ' ' || y1 || ' ' || w1 || ' ' || h1 FROM GraphControls WHERE controlname = 'Pic_SubmainH'"))
            ' The well's saved size is 30 × 30.
            Assert.Equal("Pic_Well 30 30", program.Sql("SELECT controlname || ' ' || w1 || ' ' || h1 FROM GraphControls WHERE controlname = 'Pic_Well'"))
            ' PlotDetails holds the first corner as clicked and the x of the first west bend point
            ' as the form shows it.
            Assert.Equal("100 600 " & graph.WeAnchor1.Left, program.Sql("SELECT FiA_x1 || ' ' || FiA_y1 || ' ' || We1_x1 FROM PlotDetails"))
        End Using
    End Sub

    <Fact>
    Public Sub AReopenedDrawingHidesTheBendPointsOfPlot2()
        Using program As New TestProgram()
            Dim graph As frm_graph = NewCase(program)
            Dim mdi As MDIParent1 = Application.OpenForms.OfType(Of MDIParent1)().Single()
            PlacePlot1(graph, "50", "40", 100, 600)
            graph.TabControl2.SelectedTab = graph.TabPage4
            ' Plot 2 with its default sides.
            graph.Btn_Show4Sides2.PerformClick()
            Click(graph.Pic1, 400, 600)
            ' Splitting plot 2's west side creates WeAnchor5 to WeAnchor8.
            graph.SplitWest2.Checked = True
            ' Plot 2 gets a Gat number before saving.
            graph.txt_GatNo2.Text = "102"
            mdi.cmb_Farmer.Text = "Ram"
            mdi.btn_Save.PerformClick()
            mdi.btn_Closefile.PerformClick()
            ' WhileShown clicks Open and, once frm_open is up, its open-file button, which loads
            ' the saved record.
            FormDriver.WhileShown(Of frm_open)(AddressOf mdi.btn_Open.PerformClick, Sub(window) window.btn_OpenFile.PerformClick())
            graph = mdi.MdiChildren.OfType(Of frm_graph)().Single(Function(f) f.Visible)
            ' After reopening, plot 2's west bend points exist.
            Assert.NotNull(graph.WeAnchor8)
            ' None of the four is visible.
            Assert.All({graph.WeAnchor5, graph.WeAnchor6, graph.WeAnchor7, graph.WeAnchor8}, Sub(b) Assert.False(b.Visible))
        End Using
    End Sub
End Class
