Public Class frm_Receipt

    ''' <summary>
    ''' Enter steps through receipt number, date, amount, details; txt_Details has no handler, so
    ''' Enter there moves nowhere.
    ''' </summary>
    Private Sub txt_Ref_No_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_Ref_No.KeyDown
        If e.KeyCode = Keys.Enter Then
            DateTimePicker1.Focus()
        End If
    End Sub

    Private Sub DateTimePicker1_KeyDown(sender As Object, e As KeyEventArgs) Handles DateTimePicker1.KeyDown
        If e.KeyCode = Keys.Enter Then
            txt_Rcpt_Amount.Focus()
        End If
    End Sub

    Private Sub txt_Rcpt_Amount_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_Rcpt_Amount.KeyDown
        If e.KeyCode = Keys.Enter Then
            txt_Details.Focus()
        End If
    End Sub

End Class
