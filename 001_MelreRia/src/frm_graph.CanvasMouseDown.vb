' Handles a mouse press on the plot picture box in one of two modes. When the plot is fixed, a
' left click picks a line shape by its start point, end point or body, stores the drag state,
' shows the line's index, and recomputes and displays its scaled length. Otherwise it stores the
' current text of each side-length text box in its Tag and anchors the plot at the click through
' AnchorPosPlot. IsPointNear supplies the square hit test for endpoints.
Imports System.IO.Ports
Imports Microsoft.Reporting.WinForms
Imports iTextSharp.text.pdf
Imports iTextSharp.text
Imports System.Management

Partial Public Class frm_graph
    Inherits System.Windows.Forms.Form


    Private Sub Pic1_MouseDown(sender As Object, e As MouseEventArgs) Handles Pic1.MouseDown
        ' Any runtime error in this handler is skipped and execution resumes at the next
        ' statement, so a failed step does not stop the rest of the handler.
        On Error Resume Next
        If fixPlot Then
            If e.Button = MouseButtons.Left Then
                ' Shapes are scanned in list order. A hit on a start or end point exits at once.
                For Each shape In Shapes
                    If TypeOf shape Is LineShape Then

                        Dim line As LineShape = DirectCast(shape, LineShape)
                        If IsPointNear(e.Location, line.StartPoint) Then
                            selectedShape = line
                            dragging = True
                            draggingAnchor = "Start"
                            originalStart = line.StartPoint
                            originalEnd = line.EndPoint
                            dragStartPoint = e.Location
                            Exit Sub
                        ElseIf IsPointNear(e.Location, line.EndPoint) Then
                            selectedShape = line
                            dragging = True
                            draggingAnchor = "End"
                            originalStart = line.StartPoint
                            originalEnd = line.EndPoint
                            dragStartPoint = e.Location
                            Exit Sub
                        ElseIf IsPointNearLine(e.Location, line) Then
                            selectedShape = line
                            dragging = True
                            draggingAnchor = "" ' Free movement
                            originalStart = line.StartPoint
                            originalEnd = line.EndPoint
                            dragStartPoint = e.Location
                        End If
                    End If
                Next
                ' selectedShape is not cleared before the scan, so a shape selected on an earlier
                ' click still reaches this branch when nothing new is hit.
                If selectedShape IsNot Nothing AndAlso TypeOf selectedShape Is LineShape Then
                    Dim line As LineShape = DirectCast(selectedShape, LineShape)
                    Dim idx As Integer = Shapes.IndexOf(line)
                    If idx >= 0 Then
                        lblSelectedLine.Text = idx.ToString()
                    End If
                    ' Move the line based on mouse movement
                    Dim deltaX As Integer = e.X - dragStartPoint.X
                    Dim deltaY As Integer = e.Y - dragStartPoint.Y

                    ' Depending on drag anchor (start/end) move accordingly
                    If draggingAnchor = "Start" Then
                        line.StartPoint = New Point(originalStart.X + deltaX, originalStart.Y + deltaY)
                        line.EndPoint = originalEnd
                    ElseIf draggingAnchor = "End" Then
                        line.StartPoint = originalStart
                        line.EndPoint = New Point(originalEnd.X + deltaX, originalEnd.Y + deltaY)
                    Else
                        ' Free movement
                        line.StartPoint = New Point(originalStart.X + deltaX, originalStart.Y + deltaY)
                        line.EndPoint = New Point(originalEnd.X + deltaX, originalEnd.Y + deltaY)
                    End If
                    ' Recalculate length
                    Dim dx As Double = line.EndPoint.X - line.StartPoint.X
                    Dim dy As Double = line.EndPoint.Y - line.StartPoint.Y
                    Dim lengthInPixels As Double = Math.Sqrt(dx * dx + dy * dy)

                    ' Convert pixel length to meters
                    Dim scaleFactor As Double = 2.35 / edpiX
                    Dim lengthInMeters As Double = (lengthInPixels * scaleFactor)

                    ' Val reads the leading number of the text and yields 0 for non-numeric text,
                    ' which makes the shown length 0.
                    Dim lengthInFoot As Double = lengthInMeters * Val(TxtScale.Text)

                    ' Show length
                    lblLen.Text = Math.Round(lengthInFoot, 2).ToString()

                    ' Redraw the shape
                    Pic1.Invalidate()
                Else
                    ' -1 marks that no line is selected.
                    lblSelectedLine.Text = "-1"
                    PanelSelected.Visible = False
                End If
            End If
        Else

            clicktoshowgraph = True

            ' Each side-length text box keeps its current text in its Tag before AnchorPosPlot
            ' runs, so the values as they stood at the click stay available.
            TBEastLen1.Tag = TBEastLen1.Text
            TBSouthLen1.Tag = TBSouthLen1.Text
            TBNorthLen1.Tag = TBNorthLen1.Text
            TBWestLen1.Tag = TBWestLen1.Text

            TBEastLen2.Tag = TBEastLen2.Text
            TBSouthLen2.Tag = TBSouthLen2.Text
            TBNorthLen2.Tag = TBNorthLen2.Text
            TBWestLen2.Tag = TBWestLen2.Text

            TBEastLen3.Tag = TBEastLen3.Text
            TBSouthLen3.Tag = TBSouthLen3.Text
            TBNorthLen3.Tag = TBNorthLen3.Text
            TBWestLen3.Tag = TBWestLen3.Text

            TBEastLen4.Tag = TBEastLen4.Text
            TBSouthLen4.Tag = TBSouthLen4.Text
            TBNorthLen4.Tag = TBNorthLen4.Text
            TBWestLen4.Tag = TBWestLen4.Text

            TBEastLen5.Tag = TBEastLen5.Text
            TBSouthLen5.Tag = TBSouthLen5.Text
            TBNorthLen5.Tag = TBNorthLen5.Text
            TBWestLen5.Tag = TBWestLen5.Text

            TBEastLen6.Tag = TBEastLen6.Text
            TBSouthLen6.Tag = TBSouthLen6.Text
            TBNorthLen6.Tag = TBNorthLen6.Text
            TBWestLen6.Tag = TBWestLen6.Text

            AnchorPosPlot(e.X, e.Y)
        End If
    End Sub
    Private Function IsPointNear(p As Point, target As Point) As Boolean
        ' The test uses a square box, not a circle. An offset of (6,6) counts as near even though
        ' its straight-line distance is about 8.5 pixels.
        Return Math.Abs(p.X - target.X) <= 6 AndAlso Math.Abs(p.Y - target.Y) <= 6 ' Tolerance of 6 pixels
    End Function
End Class
