Public Class frm_unitconverter

    ' Size of one unit in metres (length) or square metres (area), in the order of the combo
    ' items: 1 ft = 0.3048 m, 1 guntha = 1089 sq ft, 1 acre = 43560 sq ft, 1 are = 100 sq m.
    Private ReadOnly lenFactor() As Double = {1, 0.3048}
    Private ReadOnly areaFactor() As Double = {1, 0.09290304, 100, 101.17141056, 4046.8564224, 10000}

    Private Sub frm_unitconverter_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cmb_LenFrom.SelectedIndex = 0
        cmb_LenTo.SelectedIndex = 1
        cmb_AreaFrom.SelectedIndex = 4
        cmb_AreaTo.SelectedIndex = 5
    End Sub

    Private Sub Length_Changed(sender As Object, e As EventArgs) Handles txt_Len.TextChanged, cmb_LenFrom.SelectedIndexChanged, cmb_LenTo.SelectedIndexChanged
        txt_LenResult.Text = convertunit(txt_Len.Text, lenFactor, cmb_LenFrom, cmb_LenTo)
    End Sub

    Private Sub Area_Changed(sender As Object, e As EventArgs) Handles txt_Area.TextChanged, cmb_AreaFrom.SelectedIndexChanged, cmb_AreaTo.SelectedIndexChanged
        txt_AreaResult.Text = convertunit(txt_Area.Text, areaFactor, cmb_AreaFrom, cmb_AreaTo)
    End Sub

    ''' <summary>
    ''' Converts through the base unit, rounded to 4 places. Val reads a blank or non-numeric
    ''' value as 0.
    ''' </summary>
    Private Function convertunit(value As String, factor() As Double, cmbFrom As ComboBox, cmbTo As ComboBox) As String
        If cmbFrom.SelectedIndex < 0 Or cmbTo.SelectedIndex < 0 Then Return ""
        Return Math.Round(Val(value) * factor(cmbFrom.SelectedIndex) / factor(cmbTo.SelectedIndex), 4).ToString()
    End Function

End Class
