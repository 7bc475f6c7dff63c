' Recalculates the line-1 crop total when the per-line crop count changes, except for the two set
' types excluded below.
Imports System.Data.SqlClient
Imports System.Math
Imports Microsoft.Reporting.WinForms
Partial Public Class frm_graph
    Inherits System.Windows.Forms.Form

    Private Sub txtCropinLine1_TextChanged(sender As Object, e As EventArgs) Handles txtCropinLine1.TextChanged
        On Error Resume Next
        If mdiForm.cmb_SetType.Text <> "तुषार" And mdiForm.cmb_SetType.Text <> "रेन गन" Then

            Dim convertedWord As String = ConvertGoogleNumericToEnglish(txtCropinLine1.Text)
            Dim num As Decimal
            ' The converted text replaces the typed text only if it parses as a decimal.
            If Decimal.TryParse(convertedWord, num) Then
                txtCropinLine1.Text = convertedWord
            End If
            ' Puts the caret at the end after the text is replaced.
            txtCropinLine1.SelectionStart = txtCropinLine1.Text.Length
            txtCropinLine1.SelectionLength = 0

            ' Val reads blank or non-numeric text as 0, so 12 lines times 8.5 gives 102.
            txtTotCrops1.Text = Math.Round((Val(txtTotLines1.Text) * Val(txtCropinLine1.Text)), 0)
        End If
    End Sub

End Class
