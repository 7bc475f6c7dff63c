Imports MelreRia.Polygon_Form
Partial Public Class frm_graph
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Relabels the spacing and count captions to match the emitter type chosen in cmb_Online6.
    ''' Only the online choice shows Label101 and Num_Dripper6; the inline choice and each
    ''' sprinkler-type choice hide them. Any other text leaves every label as it was.
    ''' </summary>
    Private Sub cmb_Online6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_Online6.SelectedIndexChanged
        ' With On Error Resume Next, a failing assignment is skipped and the remaining assignments
        ' still run.
        On Error Resume Next
        If cmb_Online6.Text = "ऑनलाईन" Then
            Label101.Visible = True
            Num_Dripper6.Visible = True
            Label100.Text = "दोन ओळींतील अंतर:"
            Label98.Text = "दोन झाडांतील अंतर:"
            Label104.Text = "एकूण झाडे:"
        ElseIf cmb_Online6.Text = "इनलाईन" Then
            Label101.Visible = False
            Num_Dripper6.Visible = False
            Label100.Text = "दोन लॅटरल मधील अंतर:"
            Label98.Text = "दोन ड्रीपर मधील अंतर:"
            Label104.Text = "एकूण ड्रीपर:"
        ElseIf cmb_Online6.Text = "स्प्रिंकलर" Or cmb_Online6.Text = "मायक्रो-स्प्रिंकलर" Or cmb_Online6.Text = "मिनी-स्प्रिंकलर" Or cmb_Online6.Text = "रेनपोर्ट" Then
            Label101.Visible = False
            Num_Dripper6.Visible = False
            Label100.Text = "दोन ओळींतील अंतर:"
            Label98.Text = "दोन स्प्रिंकलर मधील अंतर:"
            Label104.Text = "एकूण स्प्रिंकलर:"
        End If
    End Sub

    Private Sub TBNorthLen2_ReadOnlyChanged(sender As Object, e As EventArgs) Handles TBNorthLen2.ReadOnlyChanged
    End Sub

    ''' <summary>
    ''' Subclasses share Location and Size and render themselves onto whatever Graphics the caller
    ''' passes to Draw.
    ''' </summary>
    Public MustInherit Class Shape
        Public Property Location As Point
        Public Property Size As Size
        Public MustOverride Sub Draw(g As Graphics)
    End Class


    Public Class LineShape
        Inherits Shape
        Public Property LineType As String
        Public Property StartPoint As Point
        Public Property EndPoint As Point
        Public Property Color As Color = System.Drawing.Color.Black
        Public Property Thickness As Integer = 2

        ''' <summary>
        ''' Draws only from StartPoint to EndPoint, so the inherited Location, Size and LineType
        ''' have no effect here; Using disposes the pen after each call.
        ''' </summary>
        Public Overrides Sub Draw(g As Graphics)
            Using pen As New Pen(Color, Thickness)
                g.DrawLine(pen, StartPoint, EndPoint)
            End Using
        End Sub
    End Class


    Public Class TextShape
        Inherits Shape
        Public Property Text As String
        Public Property Font As Font
        Public Property TextColor As Color

        ''' <summary>
        ''' Text is drawn with its top-left corner at the inherited Location, and Font must be
        ''' assigned before Draw is called.
        ''' </summary>
        Public Overrides Sub Draw(g As Graphics)
            Using brush As New SolidBrush(TextColor)
                g.DrawString(Text, Font, brush, Location)
            End Using
        End Sub
    End Class

End Class
