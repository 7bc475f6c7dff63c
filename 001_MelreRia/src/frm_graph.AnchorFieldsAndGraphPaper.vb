' Draws a millimetre-style grid background for the Pic1 drawing surface and lets the form add
' preset line shapes to a shared Shapes collection. DrawGraphPaper paints onto a Graphics it is
' given. It clears to white, draws the grid with colours picked from mdiForm.TB_r_lat, and then
' calls drawPlot when cmnd names one of the six "_4" plot commands. CreateShape appends a
' configured LineShape to Shapes and invalidates Pic1 so the next paint can draw it.
Imports System.Data.OleDb
Imports System.Math
Imports System.Drawing.Drawing2D
Partial Public Class frm_graph
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Anchor picture boxes are declared WithEvents so that handlers using Handles clauses can bind
    ''' to them; the Ea series here starts at 18, while We and So run from 1 to 24.
    ''' </summary>
    Public WithEvents EaAnchor18 As PictureBox
    Public WithEvents EaAnchor19 As PictureBox
    Public WithEvents EaAnchor20 As PictureBox
    Public WithEvents EaAnchor21 As PictureBox
    Public WithEvents EaAnchor22 As PictureBox
    Public WithEvents EaAnchor23 As PictureBox
    Public WithEvents EaAnchor24 As PictureBox
    Public WithEvents WeAnchor1 As PictureBox
    Public WithEvents WeAnchor2 As PictureBox
    Public WithEvents WeAnchor3 As PictureBox
    Public WithEvents WeAnchor4 As PictureBox
    Public WithEvents WeAnchor5 As PictureBox
    Public WithEvents WeAnchor6 As PictureBox
    Public WithEvents WeAnchor7 As PictureBox
    Public WithEvents WeAnchor8 As PictureBox
    Public WithEvents WeAnchor9 As PictureBox
    Public WithEvents WeAnchor10 As PictureBox
    Public WithEvents WeAnchor11 As PictureBox
    Public WithEvents WeAnchor12 As PictureBox
    Public WithEvents WeAnchor13 As PictureBox
    Public WithEvents WeAnchor14 As PictureBox
    Public WithEvents WeAnchor15 As PictureBox
    Public WithEvents WeAnchor16 As PictureBox
    Public WithEvents WeAnchor17 As PictureBox
    Public WithEvents WeAnchor18 As PictureBox
    Public WithEvents WeAnchor19 As PictureBox
    Public WithEvents WeAnchor20 As PictureBox
    Public WithEvents WeAnchor21 As PictureBox
    Public WithEvents WeAnchor22 As PictureBox
    Public WithEvents WeAnchor23 As PictureBox
    Public WithEvents WeAnchor24 As PictureBox
    Public WithEvents SoAnchor1 As PictureBox
    Public WithEvents SoAnchor2 As PictureBox
    Public WithEvents SoAnchor3 As PictureBox
    Public WithEvents SoAnchor4 As PictureBox
    Public WithEvents SoAnchor5 As PictureBox
    Public WithEvents SoAnchor6 As PictureBox
    Public WithEvents SoAnchor7 As PictureBox
    Public WithEvents SoAnchor8 As PictureBox
    Public WithEvents SoAnchor9 As PictureBox
    Public WithEvents SoAnchor10 As PictureBox
    Public WithEvents SoAnchor11 As PictureBox
    Public WithEvents SoAnchor12 As PictureBox
    Public WithEvents SoAnchor13 As PictureBox
    Public WithEvents SoAnchor14 As PictureBox
    Public WithEvents SoAnchor15 As PictureBox
    Public WithEvents SoAnchor16 As PictureBox
    Public WithEvents SoAnchor17 As PictureBox
    Public WithEvents SoAnchor18 As PictureBox
    Public WithEvents SoAnchor19 As PictureBox
    Public WithEvents SoAnchor20 As PictureBox
    Public WithEvents SoAnchor21 As PictureBox
    Public WithEvents SoAnchor22 As PictureBox
    Public WithEvents SoAnchor23 As PictureBox
    Public WithEvents SoAnchor24 As PictureBox

    Private Sub DrawGraphPaper(ByVal g As Graphics)
        ' Any failing statement is skipped rather than thrown, so a failure partway through still
        ' lets the rest of the grid and the plot be drawn.
        On Error Resume Next
        If hidegraphpaper = False Then
            g.Clear(Color.White)

            g.SmoothingMode = SmoothingMode.AntiAlias

            ' Draw the rulers.
            Dim pen1 As New Pen(Color.Green, 1)
            Dim pen2 As New Pen(Color.Green, 2)
            ' TB_r_lat values "0" to "4" pick progressively darker pairs of thin and heavy pens;
            ' any other text leaves both pens at the plain green set above.
            If mdiForm.TB_r_lat.Text = "0" Then
                pen1.Color = Color.FromArgb(150, 250, 180)
                pen2.Color = Color.FromArgb(120, 200, 150)
            ElseIf mdiForm.TB_r_lat.Text = "1" Then
                pen1.Color = Color.FromArgb(150, 220, 180)
                pen2.Color = Color.FromArgb(10, 180, 80)
            ElseIf mdiForm.TB_r_lat.Text = "2" Then
                pen1.Color = Color.FromArgb(150, 200, 180)
                pen2.Color = Color.FromArgb(10, 140, 80)
            ElseIf mdiForm.TB_r_lat.Text = "3" Then
                pen1.Color = Color.FromArgb(0, 180, 120)
                pen2.Color = Color.FromArgb(0, 120, 80)
            ElseIf mdiForm.TB_r_lat.Text = "4" Then
                pen1.Color = Color.FromArgb(0, 130, 100)
                pen2.Color = Color.FromArgb(0, 80, 80)
            End If


            Dim x As Integer
            Dim i As Integer = 0
            ' The spacing is edpiX × 0.0394, rounded by CInt; for example, 96 gives 3.78, which
            ' rounds to 4 pixels between vertical lines.
            For x = 0 To Pic1.Width Step CInt(edpiX * 0.0394)
                If i Mod 10 = 0 Then
                    g.DrawLine(pen2, x, 0, x, Pic1.Height)
                Else
                    g.DrawLine(pen1, x, 0, x, Pic1.Height)
                End If
                i += 1
            Next x

            Dim y As Integer
            i = 0
            ' Stepping down from Pic1.Height puts the first heavy line on the bottom edge, so
            ' heavy horizontal lines are counted from the bottom rather than the top.
            For y = Pic1.Height To 0 Step -CInt(edpiY * 0.0394)
                If i Mod 10 = 0 Then
                    g.DrawLine(pen2, 0, y, Pic1.Width, y)
                Else
                    g.DrawLine(pen1, 0, y, Pic1.Width, y)
                End If
                i += 1
            Next y

            pen1.Dispose()
            pen2.Dispose()
        End If
        ' This check sits outside the hidegraphpaper test, so the plot is still drawn when the
        ' paper is hidden; it comes after the grid, so it paints on top.
        If cmnd = "Plot1_4" Or cmnd = "Plot2_4" Or cmnd = "Plot3_4" Or cmnd = "Plot4_4" Or cmnd = "Plot5_4" Or cmnd = "Plot6_4" Then
            drawPlot(g)
        End If

    End Sub
    ''' <summary>
    ''' The name chooses fixed coordinates, colour and thickness; the name is also stored as
    ''' LineType before the Select runs.
    ''' </summary>
    Private Sub CreateShape(shapeName As String)
        ' Create a new shape and set its properties based on shapeName
        Dim newShape As Shape = Nothing

        ' Create a line shape
        Dim newLine As New LineShape
        newLine.LineType = shapeName
        ' For a name not listed here, only LineType has been set on the line before it is added.
        Select Case shapeName
            Case "Pic_MainH"
                newLine.StartPoint = New Point(10, 200)
                newLine.EndPoint = New Point(140, 200)
                newLine.Color = Color.Red
                newLine.Thickness = 3
            Case "Pic_SubmainH"
                newLine.StartPoint = New Point(10, 250)
                newLine.EndPoint = New Point(140, 250)
                newLine.Color = Color.Blue
                newLine.Thickness = 2
            Case "Pic_MainV"
                newLine.StartPoint = New Point(10, 200)
                newLine.EndPoint = New Point(10, 350)
                newLine.Color = Color.Red
                newLine.Thickness = 3
            Case "Pic_SubmainV"
                newLine.StartPoint = New Point(50, 200)
                newLine.EndPoint = New Point(50, 350)
                newLine.Color = Color.Blue
                newLine.Thickness = 2
            Case "MyText"
                ' The text shape takes its content from txtType and is kept only in newShape,
                ' which is not added to Shapes here.
                Dim myText As New TextShape
                myText.Text = txtType.Text
                myText.Font = New Font("Arial Unicode MS", 10, FontStyle.Bold)
                myText.TextColor = Color.Black
                myText.Location = New Point(50, 200)
                myText.Size = New Size(100, 20)

                newShape = myText
        End Select

        ' newLine is added whichever case matched, and invalidating Pic1 requests a repaint so the
        ' new shape appears.
        Shapes.Add(newLine)
        Pic1.Invalidate()
    End Sub
End Class
