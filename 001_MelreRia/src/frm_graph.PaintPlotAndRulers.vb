' Paints the drawing surface, the two rulers and the box outlines, and moves the plot with its
' scroll bars. Pic1's paint handler saves the screen DPI in edpiX/edpiY and draws the graph paper
' and the stored shapes. drawPlot reads edpiY, so it does nothing until Pic1 has painted at least
' once. For each anchor set (1 to 6) whose firstAnchor exists, drawPlot outlines a four-corner box
' and writes the scaled side lengths into the form's text boxes. The rulers put a tick every ten
' steps of about one millimetre, and each scroll handler moves Pic1 and its matching ruler by the
' same amount so they stay aligned.
Imports System.Drawing.Drawing2D

Partial Public Class frm_graph
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' On Error Resume Next means a failing statement is skipped and painting carries on with the
    ''' next one, so one bad shape does not stop the rest from drawing.
    ''' </summary>
    Private Sub Pic1_Paint(sender As Object, e As PaintEventArgs) Handles Pic1.Paint

        On Error Resume Next
        ' edpiY is shared with drawPlot, which exits while it is 0; this line is the only place
        ' shown that sets it.
        edpiX = e.Graphics.DpiX
        edpiY = e.Graphics.DpiY

        Dim g As Graphics = e.Graphics
        g.SmoothingMode = SmoothingMode.AntiAlias

        ' Draw your graph paper
        DrawGraphPaper(g)

        ' Draw stored shapes
        For Each s As Shape In Shapes
            ' Shapes are drawn in list order, so later shapes paint over earlier ones. The
            ' selected line's handles are drawn straight after it, so a shape later in the list
            ' can cover them.
            s.Draw(g)
            ' Only a selected LineShape gets handles; a selected shape of any other type is drawn
            ' with none.
            If s Is selectedShape AndAlso TypeOf s Is LineShape Then
                Dim ls As LineShape = DirectCast(s, LineShape)
                DrawAnchor(g, ls.StartPoint)
                DrawAnchor(g, ls.EndPoint)
            End If

        Next


    End Sub

    ''' <summary>
    ''' Draws an 8-pixel red square with a black border, centred on pt, as a drag handle.
    ''' </summary>
    Private Sub DrawAnchor(ByVal g As Graphics, ByVal pt As Point)
        Dim anchorSize As Integer = 8
        ' Integer division keeps the square centred on whole pixels: pt (100, 50) gives the
        ' rectangle (96, 46, 8, 8).
        Dim r As New Rectangle(pt.X - anchorSize \ 2, pt.Y - anchorSize \ 2, anchorSize, anchorSize)
        Using b As New SolidBrush(Color.Red)
            g.FillRectangle(b, r)
        End Using
        ' The border is drawn after the fill so it stays visible; Pens.Black is a shared system
        ' pen, so it is not disposed here.
        g.DrawRectangle(Pens.Black, r)
    End Sub


    ''' <summary>
    ''' Outlines each box whose first corner anchor exists, using the Left/Top of its anchor
    ''' controls as pixel points, then turns side lengths into scaled numbers for the text boxes.
    ''' </summary>
    Private Sub drawPlot(ByVal g As System.Drawing.Graphics)

        ' If an anchor other than the first is Nothing, its DrawLine throws and the error is
        ' skipped, so a half-placed box draws only the sides whose ends exist.
        On Error Resume Next
        ' With no DPI yet, the pixel-to-millimetre divisor below would be 0, so the method waits
        ' for Pic1_Paint to have run.
        If edpiY = 0 Then
            Exit Sub
        End If

        g.SmoothingMode = SmoothingMode.AntiAlias

        ' Box 1 is the only box whose sides can bend through four extra anchors each; every other
        ' box is a plain quadrilateral.
        If firstAnchor1 IsNot Nothing Then
            Dim widths_gd As New Pen(Color.Black, 2)
            If WeAnchor1 IsNot Nothing Then
                ' The We anchors are walked from 4 down to 1, so WeAnchor4 joins firstAnchor1 and
                ' WeAnchor1 joins secondAnchor1.
                g.DrawLine(widths_gd, firstAnchor1.Left, firstAnchor1.Top, WeAnchor4.Left, WeAnchor4.Top)
                g.DrawLine(widths_gd, WeAnchor4.Left, WeAnchor4.Top, WeAnchor3.Left, WeAnchor3.Top)
                g.DrawLine(widths_gd, WeAnchor3.Left, WeAnchor3.Top, WeAnchor2.Left, WeAnchor2.Top)
                g.DrawLine(widths_gd, WeAnchor2.Left, WeAnchor2.Top, WeAnchor1.Left, WeAnchor1.Top)
                g.DrawLine(widths_gd, WeAnchor1.Left, WeAnchor1.Top, secondAnchor1.Left, secondAnchor1.Top)
            Else
                ' Without We anchors this side is one straight segment.
                g.DrawLine(widths_gd, firstAnchor1.Left, firstAnchor1.Top, secondAnchor1.Left, secondAnchor1.Top)
            End If
            If NoAnchor1 IsNot Nothing Then
                ' The No anchors run 1 to 4, from secondAnchor1 towards thirdAnchor1.
                g.DrawLine(widths_gd, secondAnchor1.Left, secondAnchor1.Top, NoAnchor1.Left, NoAnchor1.Top)
                g.DrawLine(widths_gd, NoAnchor1.Left, NoAnchor1.Top, NoAnchor2.Left, NoAnchor2.Top)
                g.DrawLine(widths_gd, NoAnchor2.Left, NoAnchor2.Top, NoAnchor3.Left, NoAnchor3.Top)
                g.DrawLine(widths_gd, NoAnchor3.Left, NoAnchor3.Top, NoAnchor4.Left, NoAnchor4.Top)
                g.DrawLine(widths_gd, NoAnchor4.Left, NoAnchor4.Top, thirdAnchor1.Left, thirdAnchor1.Top)
            Else
                g.DrawLine(widths_gd, secondAnchor1.Left, secondAnchor1.Top, thirdAnchor1.Left, thirdAnchor1.Top)
            End If
            If EaAnchor1 IsNot Nothing Then
                ' The Ea anchors run 1 to 4, from thirdAnchor1 towards fourthAnchor1.
                g.DrawLine(widths_gd, thirdAnchor1.Left, thirdAnchor1.Top, EaAnchor1.Left, EaAnchor1.Top)
                g.DrawLine(widths_gd, EaAnchor1.Left, EaAnchor1.Top, EaAnchor2.Left, EaAnchor2.Top)
                g.DrawLine(widths_gd, EaAnchor2.Left, EaAnchor2.Top, EaAnchor3.Left, EaAnchor3.Top)
                g.DrawLine(widths_gd, EaAnchor3.Left, EaAnchor3.Top, EaAnchor4.Left, EaAnchor4.Top)
                g.DrawLine(widths_gd, EaAnchor4.Left, EaAnchor4.Top, fourthAnchor1.Left, fourthAnchor1.Top)
            Else
                g.DrawLine(widths_gd, thirdAnchor1.Left, thirdAnchor1.Top, fourthAnchor1.Left, fourthAnchor1.Top)
            End If
            If SoAnchor1 IsNot Nothing Then
                ' The So anchors run 4 down to 1, closing the outline back at firstAnchor1.
                g.DrawLine(widths_gd, fourthAnchor1.Left, fourthAnchor1.Top, SoAnchor4.Left, SoAnchor4.Top)
                g.DrawLine(widths_gd, SoAnchor4.Left, SoAnchor4.Top, SoAnchor3.Left, SoAnchor3.Top)
                g.DrawLine(widths_gd, SoAnchor3.Left, SoAnchor3.Top, SoAnchor2.Left, SoAnchor2.Top)
                g.DrawLine(widths_gd, SoAnchor2.Left, SoAnchor2.Top, SoAnchor1.Left, SoAnchor1.Top)
                g.DrawLine(widths_gd, SoAnchor1.Left, SoAnchor1.Top, firstAnchor1.Left, firstAnchor1.Top)
            Else
                g.DrawLine(widths_gd, fourthAnchor1.Left, fourthAnchor1.Top, firstAnchor1.Left, firstAnchor1.Top)
            End If

            ' Lengths use only the four corners, so a side bent through extra anchors still
            ' reports its straight corner-to-corner distance.
            Dim p1 As New Point(firstAnchor1.Left, firstAnchor1.Top)
            Dim p2 As New Point(secondAnchor1.Left, secondAnchor1.Top)
            Dim p3 As New Point(thirdAnchor1.Left, thirdAnchor1.Top)
            Dim p4 As New Point(fourthAnchor1.Left, fourthAnchor1.Top)
            ' Each side is a Euclidean pixel distance: p1→p2 feeds the West box, p2→p3 North,
            ' p3→p4 East and p4→p1 South.
            Dim side1 As Double = Math.Sqrt(Math.Pow((p2.X - p1.X), 2) + Math.Pow((p2.Y - p1.Y), 2))
            Dim side2 As Double = Math.Sqrt(Math.Pow((p3.X - p2.X), 2) + Math.Pow((p2.Y - p3.Y), 2))
            Dim side3 As Double = Math.Sqrt(Math.Pow((p3.X - p4.X), 2) + Math.Pow((p3.Y - p4.Y), 2))
            Dim side4 As Double = Math.Sqrt(Math.Pow((p4.X - p1.X), 2) + Math.Pow((p4.Y - p1.Y), 2))
            ' When fileopening is False, the length boxes keep their current text for this pass;
            ' the flag is set True at the end, so every later pass overwrites them.
            If fileopening Then
                ' edpiY * 0.0394 is pixels per millimetre, rounded by CInt. At 96 DPI, 3.78
                ' becomes 4. A 200-pixel side gives 50.0, and with TxtScale "100" that gives 50 *
                ' 100 / 10 = 500. Val of non-numeric text is 0, which makes the length 0.
                TBWestLen1.Text = Math.Round(Math.Round(side1 / CInt(edpiY * 0.0394), 1) * Val(TxtScale.Text) / 10, 0)
                TBNorthLen1.Text = Math.Round(Math.Round(side2 / CInt(edpiY * 0.0394), 1) * Val(TxtScale.Text) / 10, 0)
                TBEastLen1.Text = Math.Round(Math.Round(side3 / CInt(edpiY * 0.0394), 1) * Val(TxtScale.Text) / 10, 0)
                TBSouthLen1.Text = Math.Round(Math.Round(side4 / CInt(edpiY * 0.0394), 1) * Val(TxtScale.Text) / 10, 0)
            End If
            ' The Split controls for box 1 are made visible on every pass in which box 1 exists.
            SplitNorth1.Visible = True
            SplitSouth1.Visible = True
            SplitEast1.Visible = True
            SplitWest1.Visible = True
            ' The pen is created and disposed within each box's block; a skipped error above still
            ' reaches this line.
            widths_gd.Dispose()
        End If

        If firstAnchor2 IsNot Nothing Then
            ' VB names are case-insensitive, so widths_GD and widths_gd below are the same pen.
            Dim widths_GD As New Pen(Color.Black, 2)

            g.DrawLine(widths_gd, firstAnchor2.Left, firstAnchor2.Top, secondAnchor2.Left, secondAnchor2.Top)

            g.DrawLine(widths_gd, secondAnchor2.Left, secondAnchor2.Top, thirdAnchor2.Left, thirdAnchor2.Top)
            g.DrawLine(widths_gd, thirdAnchor2.Left, thirdAnchor2.Top, fourthAnchor2.Left, fourthAnchor2.Top)
            g.DrawLine(widths_gd, fourthAnchor2.Left, fourthAnchor2.Top, firstAnchor2.Left, firstAnchor2.Top)

            ' Same corner-distance and scaling steps as box 1.
            Dim Point1 As New Point(firstAnchor2.Left, firstAnchor2.Top)
            Dim Point2 As New Point(secondAnchor2.Left, secondAnchor2.Top)
            Dim Point3 As New Point(thirdAnchor2.Left, thirdAnchor2.Top)
            Dim Point4 As New Point(fourthAnchor2.Left, fourthAnchor2.Top)
            Dim box2Side1 As Double = Math.Sqrt(Math.Pow((Point2.X - Point1.X), 2) + Math.Pow((Point2.Y - Point1.Y), 2))
            Dim box2side2 As Double = Math.Sqrt(Math.Pow((Point3.X - Point2.X), 2) + Math.Pow((Point2.Y - Point3.Y), 2))
            Dim box2side3 As Double = Math.Sqrt(Math.Pow((Point3.X - Point4.X), 2) + Math.Pow((Point3.Y - Point4.Y), 2))
            Dim box2side4 As Double = Math.Sqrt(Math.Pow((Point4.X - Point1.X), 2) + Math.Pow((Point4.Y - Point1.Y), 2))
            If fileopening Then
                TBWestLen2.Text = Math.Round(Math.Round(box2Side1 / CInt(edpiY * 0.0394), 1) * Val(TxtScale.Text) / 10, 0)
                TBNorthLen2.Text = Math.Round(Math.Round(box2side2 / CInt(edpiY * 0.0394), 1) * Val(TxtScale.Text) / 10, 0)
                TBEastLen2.Text = Math.Round(Math.Round(box2side3 / CInt(edpiY * 0.0394), 1) * Val(TxtScale.Text) / 10, 0)
                TBSouthLen2.Text = Math.Round(Math.Round(box2side4 / CInt(edpiY * 0.0394), 1) * Val(TxtScale.Text) / 10, 0)
            End If
            ' Runs after the length boxes for box 2 have been written in this pass.
            calccrops2()
            SplitNorth2.Visible = True
            SplitSouth2.Visible = True
            SplitEast2.Visible = True
            SplitWest2.Visible = True
            widths_gd.Dispose()

        End If

        ' Box 3 repeats box 2's steps with its own anchors, text boxes and calccrops3.
        If firstAnchor3 IsNot Nothing Then
            Dim widths_gd As New Pen(Color.Black, 2)

            g.DrawLine(widths_gd, firstAnchor3.Left, firstAnchor3.Top, secondAnchor3.Left, secondAnchor3.Top)
            g.DrawLine(widths_gd, secondAnchor3.Left, secondAnchor3.Top, thirdAnchor3.Left, thirdAnchor3.Top)
            g.DrawLine(widths_gd, thirdAnchor3.Left, thirdAnchor3.Top, fourthAnchor3.Left, fourthAnchor3.Top)
            g.DrawLine(widths_gd, fourthAnchor3.Left, fourthAnchor3.Top, firstAnchor3.Left, firstAnchor3.Top)

            Dim Point1 As New Point(firstAnchor3.Left, firstAnchor3.Top)
            Dim Point2 As New Point(secondAnchor3.Left, secondAnchor3.Top)
            Dim Point3 As New Point(thirdAnchor3.Left, thirdAnchor3.Top)
            Dim Point4 As New Point(fourthAnchor3.Left, fourthAnchor3.Top)
            Dim box3Side1 As Double = Math.Sqrt(Math.Pow((Point2.X - Point1.X), 2) + Math.Pow((Point2.Y - Point1.Y), 2))
            Dim box3side2 As Double = Math.Sqrt(Math.Pow((Point3.X - Point2.X), 2) + Math.Pow((Point2.Y - Point3.Y), 2))
            Dim box3side3 As Double = Math.Sqrt(Math.Pow((Point3.X - Point4.X), 2) + Math.Pow((Point3.Y - Point4.Y), 2))
            Dim box3side4 As Double = Math.Sqrt(Math.Pow((Point4.X - Point1.X), 2) + Math.Pow((Point4.Y - Point1.Y), 2))

            If fileopening Then
                TBWestLen3.Text = Math.Round(Math.Round(box3Side1 / CInt(edpiY * 0.0394), 1) * Val(TxtScale.Text) / 10, 0)
                TBNorthLen3.Text = Math.Round(Math.Round(box3side2 / CInt(edpiY * 0.0394), 1) * Val(TxtScale.Text) / 10, 0)
                TBEastLen3.Text = Math.Round(Math.Round(box3side3 / CInt(edpiY * 0.0394), 1) * Val(TxtScale.Text) / 10, 0)
                TBSouthLen3.Text = Math.Round(Math.Round(box3side4 / CInt(edpiY * 0.0394), 1) * Val(TxtScale.Text) / 10, 0)
            End If
            calccrops3()
            SplitNorth3.Visible = True
            SplitSouth3.Visible = True
            SplitEast3.Visible = True
            SplitWest3.Visible = True
            widths_gd.Dispose()
        End If

        ' Box 4 repeats the same steps with its own anchors, text boxes and calccrops4.
        If firstAnchor4 IsNot Nothing Then
            Dim widths_gd As New Pen(Color.Black, 2)

            g.DrawLine(widths_gd, firstAnchor4.Left, firstAnchor4.Top, secondAnchor4.Left, secondAnchor4.Top)
            g.DrawLine(widths_gd, secondAnchor4.Left, secondAnchor4.Top, thirdAnchor4.Left, thirdAnchor4.Top)
            g.DrawLine(widths_gd, thirdAnchor4.Left, thirdAnchor4.Top, fourthAnchor4.Left, fourthAnchor4.Top)
            g.DrawLine(widths_gd, fourthAnchor4.Left, fourthAnchor4.Top, firstAnchor4.Left, firstAnchor4.Top)

            Dim Point1 As New Point(firstAnchor4.Left, firstAnchor4.Top)
            Dim Point2 As New Point(secondAnchor4.Left, secondAnchor4.Top)
            Dim Point3 As New Point(thirdAnchor4.Left, thirdAnchor4.Top)
            Dim Point4 As New Point(fourthAnchor4.Left, fourthAnchor4.Top)
            Dim box4Side1 As Double = Math.Sqrt(Math.Pow((Point2.X - Point1.X), 2) + Math.Pow((Point2.Y - Point1.Y), 2))
            Dim box4side2 As Double = Math.Sqrt(Math.Pow((Point3.X - Point2.X), 2) + Math.Pow((Point2.Y - Point3.Y), 2))
            Dim box4side3 As Double = Math.Sqrt(Math.Pow((Point3.X - Point4.X), 2) + Math.Pow((Point3.Y - Point4.Y), 2))
            Dim box4side4 As Double = Math.Sqrt(Math.Pow((Point4.X - Point1.X), 2) + Math.Pow((Point4.Y - Point1.Y), 2))

            If fileopening Then

                TBWestLen4.Text = Math.Round(Math.Round(box4Side1 / CInt(edpiY * 0.0394), 1) * Val(TxtScale.Text) / 10, 0)
                TBNorthLen4.Text = Math.Round(Math.Round(box4side2 / CInt(edpiY * 0.0394), 1) * Val(TxtScale.Text) / 10, 0)
                TBEastLen4.Text = Math.Round(Math.Round(box4side3 / CInt(edpiY * 0.0394), 1) * Val(TxtScale.Text) / 10, 0)
                TBSouthLen4.Text = Math.Round(Math.Round(box4side4 / CInt(edpiY * 0.0394), 1) * Val(TxtScale.Text) / 10, 0)
            End If

            calccrops4()
            SplitNorth4.Visible = True
            SplitSouth4.Visible = True
            SplitEast4.Visible = True
            SplitWest4.Visible = True
            widths_gd.Dispose()
        End If

        ' Box 5 follows the same steps but changes no Split control visibility.
        If firstAnchor5 IsNot Nothing Then
            Dim widths_gd As New Pen(Color.Black, 2)

            g.DrawLine(widths_gd, firstAnchor5.Left, firstAnchor5.Top, secondAnchor5.Left, secondAnchor5.Top)
            g.DrawLine(widths_gd, secondAnchor5.Left, secondAnchor5.Top, thirdAnchor5.Left, thirdAnchor5.Top)
            g.DrawLine(widths_gd, thirdAnchor5.Left, thirdAnchor5.Top, fourthAnchor5.Left, fourthAnchor5.Top)
            g.DrawLine(widths_gd, fourthAnchor5.Left, fourthAnchor5.Top, firstAnchor5.Left, firstAnchor5.Top)

            Dim Point1 As New Point(firstAnchor5.Left, firstAnchor5.Top)
            Dim Point2 As New Point(secondAnchor5.Left, secondAnchor5.Top)
            Dim Point3 As New Point(thirdAnchor5.Left, thirdAnchor5.Top)
            Dim Point4 As New Point(fourthAnchor5.Left, fourthAnchor5.Top)
            Dim box5Side1 As Double = Math.Sqrt(Math.Pow((Point2.X - Point1.X), 2) + Math.Pow((Point2.Y - Point1.Y), 2))
            Dim box5side2 As Double = Math.Sqrt(Math.Pow((Point3.X - Point2.X), 2) + Math.Pow((Point2.Y - Point3.Y), 2))
            Dim box5side3 As Double = Math.Sqrt(Math.Pow((Point3.X - Point4.X), 2) + Math.Pow((Point3.Y - Point4.Y), 2))
            Dim box5side4 As Double = Math.Sqrt(Math.Pow((Point4.X - Point1.X), 2) + Math.Pow((Point4.Y - Point1.Y), 2))

            If fileopening Then

                TBWestLen5.Text = Math.Round(Math.Round(box5Side1 / CInt(edpiY * 0.0394), 1) * Val(TxtScale.Text) / 10, 0)
                TBNorthLen5.Text = Math.Round(Math.Round(box5side2 / CInt(edpiY * 0.0394), 1) * Val(TxtScale.Text) / 10, 0)
                TBEastLen5.Text = Math.Round(Math.Round(box5side3 / CInt(edpiY * 0.0394), 1) * Val(TxtScale.Text) / 10, 0)
                TBSouthLen5.Text = Math.Round(Math.Round(box5side4 / CInt(edpiY * 0.0394), 1) * Val(TxtScale.Text) / 10, 0)
            End If
            calccrops5()
            widths_gd.Dispose()

        End If

        ' Box 6 repeats the same steps with its own anchors, text boxes, calccrops6 and Split
        ' controls.
        If firstAnchor6 IsNot Nothing Then
            Dim widths_gd As New Pen(Color.Black, 2)

            g.DrawLine(widths_gd, firstAnchor6.Left, firstAnchor6.Top, secondAnchor6.Left, secondAnchor6.Top)
            g.DrawLine(widths_gd, secondAnchor6.Left, secondAnchor6.Top, thirdAnchor6.Left, thirdAnchor6.Top)
            g.DrawLine(widths_gd, thirdAnchor6.Left, thirdAnchor6.Top, fourthAnchor6.Left, fourthAnchor6.Top)
            g.DrawLine(widths_gd, fourthAnchor6.Left, fourthAnchor6.Top, firstAnchor6.Left, firstAnchor6.Top)

            Dim Point1 As New Point(firstAnchor6.Left, firstAnchor6.Top)
            Dim Point2 As New Point(secondAnchor6.Left, secondAnchor6.Top)
            Dim Point3 As New Point(thirdAnchor6.Left, thirdAnchor6.Top)
            Dim Point4 As New Point(fourthAnchor6.Left, fourthAnchor6.Top)
            Dim box6Side1 As Double = Math.Sqrt(Math.Pow((Point2.X - Point1.X), 2) + Math.Pow((Point2.Y - Point1.Y), 2))
            Dim box6side2 As Double = Math.Sqrt(Math.Pow((Point3.X - Point2.X), 2) + Math.Pow((Point2.Y - Point3.Y), 2))
            Dim box6side3 As Double = Math.Sqrt(Math.Pow((Point3.X - Point4.X), 2) + Math.Pow((Point3.Y - Point4.Y), 2))
            Dim box6side4 As Double = Math.Sqrt(Math.Pow((Point4.X - Point1.X), 2) + Math.Pow((Point4.Y - Point1.Y), 2))

            If fileopening Then

                TBWestLen6.Text = Math.Round(Math.Round(box6Side1 / CInt(edpiY * 0.0394), 1) * Val(TxtScale.Text) / 10, 0)
                TBNorthLen6.Text = Math.Round(Math.Round(box6side2 / CInt(edpiY * 0.0394), 1) * Val(TxtScale.Text) / 10, 0)
                TBEastLen6.Text = Math.Round(Math.Round(box6side3 / CInt(edpiY * 0.0394), 1) * Val(TxtScale.Text) / 10, 0)
                TBSouthLen6.Text = Math.Round(Math.Round(box6side4 / CInt(edpiY * 0.0394), 1) * Val(TxtScale.Text) / 10, 0)

            End If


            calccrops6()
            SplitNorth6.Visible = True
            SplitSouth6.Visible = True
            SplitEast6.Visible = True
            SplitWest6.Visible = True
            widths_gd.Dispose()
        End If

        ' From here on, every drawPlot pass recomputes the lengths until something sets
        ' fileopening False again.
        fileopening = True

    End Sub

    ''' <summary>
    ''' Draws the horizontal ruler: a tick and a label every ten steps, where one step is the
    ''' DPI-based millimetre used for the lengths.
    ''' </summary>
    Private Sub PicScaleX_Paint(sender As Object, e As PaintEventArgs) Handles PicScaleX.Paint

        On Error Resume Next

        Dim g As Graphics = e.Graphics
        g.Clear(Color.LightGray)
        g.SmoothingMode = SmoothingMode.AntiAlias

        ' The assignment to Integer rounds to the nearest whole pixel: 0.0394 * 96 = 3.78 becomes
        ' 4, matching the divisor in drawPlot.
        Dim inch As Integer = 0.0394 * e.Graphics.DpiX

        Dim myPen As New Pen(Color.Blue, 2) ' Choose color and width as needed
        Dim myFont As New Font("Arial", 8, FontStyle.Regular) ' Choose font and size as needed
        Dim myBrush As New SolidBrush(Color.Black) ' Choose text color

        Dim i As Integer = 0
        ' i counts steps from the left edge, so at 96 DPI the labels 10, 20, 30 land at x = 40,
        ' 80, 120.
        For x As Integer = 0 To PicScaleX.Width Step inch
            If (i Mod 10 = 0) Then
                ' The 0 mark at the left edge is skipped, so the first tick is at step 10.
                If i <> 0 Then
                    g.DrawLine(myPen, x, 0, x, 5)
                    ' The label is shifted 5 pixels left so it sits roughly centred under its
                    ' 5-pixel tick.
                    g.DrawString(i, myFont, myBrush, x - 5, 5)
                End If
            End If
            i += 1
        Next
        ' The pen, font and brush are created on each paint, so they are disposed here.
        myPen.Dispose()
        myFont.Dispose()
        myBrush.Dispose()

    End Sub

    ''' <summary>
    ''' Draws the vertical ruler counting upward from the bottom edge, with a tick and a label every
    ''' ten steps on the right side.
    ''' </summary>
    Private Sub PicScaleY_Paint(sender As Object, e As PaintEventArgs) Handles PicScaleY.Paint

        On Error Resume Next

        Dim g As Graphics = e.Graphics
        g.Clear(Color.LightGray)
        g.SmoothingMode = SmoothingMode.AntiAlias
        ' Rounded the same way as the horizontal ruler, but from DpiY, which is also the DPI
        ' drawPlot uses.
        Dim inch As Integer = 0.0394 * e.Graphics.DpiY

        Dim myPen As New Pen(Color.Blue, 2) ' Choose color and width as needed
        Dim myFont As New Font("Arial", 8, FontStyle.Regular) ' Choose font and size as needed
        Dim myBrush As New SolidBrush(Color.Black) ' Choose text color


        Dim i As Integer = 0
        ' The loop starts at the bottom, so step 0 is the bottom edge. With a 400-pixel height at
        ' 96 DPI, label 10 sits at Y = 360.
        For Y As Integer = PicScaleY.Height To 0 Step -inch
            If (i Mod 10 = 0) Then
                g.DrawLine(myPen, PicScaleY.Width - 5, Y, PicScaleY.Width, Y)

                ' Only 0 has one digit, so it gets a tick but no label; values of four or more
                ' digits also get no label.
                If i.ToString().Length = 1 Then

                ElseIf i.ToString().Length = 2 Then
                    ' Labels are right-aligned by hand: two-digit numbers start 20 pixels left of
                    ' the edge and three-digit numbers 25. The -7 roughly centres the 8-point text
                    ' on the tick.
                    g.DrawString(i, myFont, myBrush, PicScaleY.Width - 20, Y - 7)

                ElseIf i.ToString().Length = 3 Then
                    g.DrawString(i, myFont, myBrush, PicScaleY.Width - 25, Y - 7)
                End If
            End If
            i += 1
        Next
        myPen.Dispose()
        myFont.Dispose()
        myBrush.Dispose()

    End Sub
    ''' <summary>
    ''' Scroll units move Pic1 and the horizontal ruler together by 10 pixels each, keeping their x
    ''' positions matched.
    ''' </summary>
    Private Sub HScrollBar1_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBar1.Scroll

        ' The offset starts at PicScaleY.Width so the vertical ruler's column stays clear;
        ' NewValue 5 puts the left edge 50 pixels further left.
        Pic1.Left = PicScaleY.Width - e.NewValue * 10

        PicScaleX.Left = PicScaleY.Width - e.NewValue * 10

    End Sub
    ''' <summary>
    ''' Scroll units move Pic1 and the vertical ruler together by 4.8 pixels each.
    ''' </summary>
    Private Sub VScrollBar1_Scroll(sender As Object, e As ScrollEventArgs) Handles VScrollBar1.Scroll
        '  This line changes the y-coordinate of the panel to the current value of the scroll bar

        Pic1.Top = CInt(Panel1.Height - (PicScaleX.Height + HScrollBar1.Height) - e.NewValue * 4.8)

        ' The same expression as Pic1.Top keeps the ruler aligned with the plot. For example,
        ' Panel1 600, PicScaleX 30 and HScrollBar1 17 tall give 553 - 4.8 * NewValue, which is 73
        ' at NewValue 100.
        PicScaleY.Top = CInt(Panel1.Height - (PicScaleX.Height + HScrollBar1.Height) - e.NewValue * 4.8)

    End Sub

    ''' <summary>
    ''' Passes the name "Pic_Well" to CreateMyControl when the well button is clicked.
    ''' </summary>
    Private Sub Btn_Well_Click(sender As Object, e As EventArgs) Handles Btn_Well.Click
        CreateMyControl("Pic_Well")
    End Sub
End Class
