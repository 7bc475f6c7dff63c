''' <summary>
''' Lets the user step through the voucher entry fields with Enter, in the order reference number,
''' date, expense name, paid amount, then details. The Print button opens a modal report viewer for
''' the voucher report.
''' </summary>
Public Class frm_Voucher

    Private Sub txt_Ref_No_TextChanged(sender As Object, e As EventArgs) Handles txt_Ref_No.TextChanged

    End Sub

    Private Sub txt_Ref_No_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_Ref_No.KeyDown
        ' Only Enter moves focus; any other key is left for the control to handle as usual.
        If e.KeyCode = Keys.Enter Then
            DateTimePicker1.Focus()
        End If
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub

    Private Sub DateTimePicker1_KeyDown(sender As Object, e As KeyEventArgs) Handles DateTimePicker1.KeyDown
        If e.KeyCode = Keys.Enter Then
            Cmb_Exp_Name.Focus()
        End If
    End Sub

    Private Sub Cmb_Exp_Name_KeyDown(sender As Object, e As KeyEventArgs) Handles Cmb_Exp_Name.KeyDown
        If e.KeyCode = Keys.Enter Then
            txt_Paid_Amount.Focus()
        End If
    End Sub

    Private Sub txt_Paid_Amount_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_Paid_Amount.KeyDown
        If e.KeyCode = Keys.Enter Then
            txt_Details.Focus()
        End If
    End Sub

    Private Sub frm_Voucher_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        Dim frm As New frm_ReportViewer
        ' Tag carries the relative report path to the viewer and is set before ShowDialog, so it
        ' is already in place when the dialog opens.
        frm.Tag = ("ReportsM\Rpt_voucher.rdlc")
        frm.ShowDialog()
        ' ShowDialog blocks until the viewer closes, and a form shown modally is not disposed on
        ' close, so it is disposed here.
        frm.Dispose()
    End Sub

End Class
