Public Class frm_menu

    ''' <summary>
    ''' Opens a new MDIParent1 in the mode named by the button's text, which MDIParent1_Load reads
    ''' from lblTitle. The button's image goes to picTitle, which frm_open shows. The menu hides
    ''' until MDIParent1 closes and shows it again.
    ''' </summary>
    Private Sub btn_Mode_Click(sender As Object, e As EventArgs) Handles btn_Subsidy.Click, btn_Quotation.Click, btn_Retail.Click, btn_PurChallan.Click, btn_ExtraRcpt.Click, btn_Voucher.Click, btn_Reports.Click
        Dim btn As Button = CType(sender, Button)
        Dim frm As New MDIParent1
        frm.lblTitle.Text = btn.Text
        frm.picTitle.Image = btn.Image
        frm.Show()
        Me.Hide()
    End Sub

    Private Sub btn_Rates_Click(sender As Object, e As EventArgs) Handles btn_Rates.Click
        Dim frm As New frm_rate
        frm.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' frm_Registration keeps its own check: closed without a helper number, it ends the program.
    ''' </summary>
    Private Sub btn_Dealers_Click(sender As Object, e As EventArgs) Handles btn_Dealers.Click
        Dim frm As New frm_Registration
        frm.Show()
        Me.Hide()
    End Sub

End Class
