' Handles part of a billing form: the discount, charge and tax boxes, an item grid filled from a
' shared item table, a fitting-charge panel that adds a row to that grid, and buttons that open
' report templates. Each numeric text box converts its own text with ConvertGoogleNumericToEnglish
' and puts the caret back at the end, and the discount and charge boxes then call Calc_tot to
' refresh the bill totals. The grid is rebuilt from defaultItemsTransTable and numbered through
' the shared rowi counter. Each report button sets the Text and Tag of the frm_ReportViewer
' default instance and then opens it modally, so Tag must hold the report path before ShowDialog
' runs.
Imports System
Imports System.Data.SqlClient

Partial Public Class frm_Bill
    Inherits System.Windows.Forms.Form

    Private Sub txt_discount_tot_TextChanged(sender As Object, e As EventArgs) Handles txt_discount_tot.TextChanged
        ' Assigning the converted string raises TextChanged again whenever the conversion changed
        ' the text. Replacing Text moves the caret to the start, so it is put back at the end to
        ' let typing continue.
        Dim str As String = ConvertGoogleNumericToEnglish(txt_discount_tot.Text)
        txt_discount_tot.Text = str
        txt_discount_tot.SelectionStart = txt_discount_tot.Text.Length
        txt_discount_tot.SelectionLength = 0

        Calc_tot()
    End Sub

    Private Sub txt_discp_TextChanged(sender As Object, e As EventArgs) Handles txt_discp.TextChanged
        Dim str As String = ConvertGoogleNumericToEnglish(txt_discp.Text)
        txt_discp.Text = str
        txt_discp.SelectionStart = txt_discp.Text.Length
        txt_discp.SelectionLength = 0
        ' Val reads the leading number and gives 0 for text that is not numeric. With a total of
        ' 2000 and 5 percent, the discount becomes 2000 * 5 / 100 = 100. Writing it raises
        ' txt_discount_tot_TextChanged, which runs Calc_tot before the call below runs it again.
        txt_discount_tot.Text = Val(txt_total.Text) * Val(txt_discp.Text) / 100
        Calc_tot()
    End Sub

    Private Sub txt_total_TextChanged(sender As Object, e As EventArgs) Handles txt_total.TextChanged
        ' Unlike the discount and charge boxes, this handler only normalises the digits and does
        ' not recalculate.
        Dim str As String = ConvertGoogleNumericToEnglish(txt_total.Text)
        txt_total.Text = str
        txt_total.SelectionStart = txt_total.Text.Length
        txt_total.SelectionLength = 0
    End Sub

    Private Sub txt_install_chrg_TextChanged(sender As Object, e As EventArgs) Handles txt_install_chrg.TextChanged
        Dim str As String = ConvertGoogleNumericToEnglish(txt_install_chrg.Text)
        txt_install_chrg.Text = str
        txt_install_chrg.SelectionStart = txt_install_chrg.Text.Length
        txt_install_chrg.SelectionLength = 0

        Calc_tot()
    End Sub

    Private Sub txt_sgst_TextChanged(sender As Object, e As EventArgs) Handles txt_sgst.TextChanged
        Dim str As String = ConvertGoogleNumericToEnglish(txt_sgst.Text)
        txt_sgst.Text = str
        txt_sgst.SelectionStart = txt_sgst.Text.Length
        txt_sgst.SelectionLength = 0
    End Sub

    Private Sub txt_cgst_TextChanged(sender As Object, e As EventArgs) Handles txt_cgst.TextChanged
        Dim str As String = ConvertGoogleNumericToEnglish(txt_cgst.Text)
        txt_cgst.Text = str
        txt_cgst.SelectionStart = txt_cgst.Text.Length
        txt_cgst.SelectionLength = 0
    End Sub

    Private Sub txt_roundoff_TextChanged(sender As Object, e As EventArgs) Handles txt_roundoff.TextChanged
        Dim str As String = ConvertGoogleNumericToEnglish(txt_roundoff.Text)
        txt_roundoff.Text = str
        txt_roundoff.SelectionStart = txt_roundoff.Text.Length
        txt_roundoff.SelectionLength = 0
    End Sub

    Private Sub txt_net_tot_TextChanged(sender As Object, e As EventArgs) Handles txt_net_tot.TextChanged
        Dim str As String = ConvertGoogleNumericToEnglish(txt_net_tot.Text)
        txt_net_tot.Text = str
        txt_net_tot.SelectionStart = txt_net_tot.Text.Length
        txt_net_tot.SelectionLength = 0
    End Sub

    Private Sub cmb_MainItem_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmb_MainItem.SelectionChangeCommitted

        ' Removing before adding keeps exactly one subscription. The handler is attached only once
        ' the user commits a pick, not by code that sets the index.
        RemoveHandler cmb_MainItem.SelectedIndexChanged, AddressOf cmb_MainItem__SelectedIndexChanged
        AddHandler cmb_MainItem.SelectedIndexChanged, AddressOf cmb_MainItem__SelectedIndexChanged
        ' Mono raises the pick's index change before this commit: the grid is built for it here too.
        cmb_MainItem__SelectedIndexChanged(sender, e)

    End Sub

    Private Sub cmb_MainItem__SelectedIndexChanged(sender As Object, e As EventArgs)
        ' On Error Resume Next skips any failing line and carries on. If no company is selected,
        ' later lines can run with values left over from earlier calls, such as the previous
        ' foundAllItemsRows.
        On Error Resume Next
        Me.DataGridView1.Rows.Clear()
        rowi = 0
        cmb_itms.Items.Clear()
        ' SelectedItem is read late-bound through value and text. The filter for the table's
        ' Select is built from the key, so a key of 3 gives "comp_sr=3".
        Dim comp_sr = cmb_Company.SelectedItem.value.ToString
        Dim comp_name = cmb_Company.SelectedItem.text.ToString
        Dim FilterCondition As String = "comp_sr=" & comp_sr

        foundAllItemsRows = defaultItemsTransTable.Select(FilterCondition)

        ' The shared dupliitem flag is cleared before any rows are created for the newly chosen
        ' item.
        dupliitem = False
        For Each row As DataRow In foundAllItemsRows
            ' Only rows whose item_name exactly matches the main item text are added. Numbering
            ' continues from rowi, which is reset to 0 above after clearing the grid.
            If row("item_name") = (Me.cmb_MainItem.Text) Then

                create_New_row_Size(rowi, row, comp_sr)
                rowi += 1
            End If
        Next

    End Sub

    ''' <summary>
    ''' Runs every time the form regains focus, so a set type changed on the MDI parent takes effect
    ''' here on the next activation.
    ''' </summary>
    Private Sub frm_Bill_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        If mdiForm.cmb_SetType.Text = "तुषार" Then
            cmb_MainItem.Visible = True
        Else
            cmb_MainItem.Visible = False
        End If
        ' For one particular set type, the item name column is hidden and the size column is
        ' retitled and widened to 350. For any other type, the item column is shown again and the
        ' width goes back to 250.
        If mdiForm.cmb_SetType.Text = "तुषार" Then
            Label14.Visible = True
            cmb_MainItem.Visible = True
            DataGridView1.Columns("ItemName").Visible = False
            DataGridView1.Columns("size_name").HeaderText = "तपशील"
            DataGridView1.Columns("size_name").Width = 350
        Else
            Label14.Visible = False
            cmb_MainItem.Visible = False
            DataGridView1.Columns("ItemName").Visible = True
            DataGridView1.Columns("size_name").Width = 250
        End If

    End Sub
    Private Sub cmb_fittingPerc_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_fittingPerc.SelectedIndexChanged
        On Error Resume Next
        ' The result is rounded to two decimals with Math.Round's default to-even rule. For
        ' example, 1234.56 * 7.5 / 100 = 92.592 becomes 92.59.
        txt_fittingAmt.Text = Math.Round(Val(txt_total.Text) * Val(cmb_fittingPerc.Text) / 100, 2)
    End Sub

    Private Sub btn_CloseFitting_Click(sender As Object, e As EventArgs) Handles btn_CloseFitting.Click
        Panel_Fitting.Visible = False
        ' Panel5 and Panel7 are turned back on here because Btn_Fitting_Click disabled them while
        ' the fitting panel was open. PictureBox2_Click repeats these same closing steps.
        Panel_Fitting.SendToBack()
        Panel5.Enabled = True
        Panel7.Enabled = True
    End Sub

    Private Sub Btn_Fitting_Click(sender As Object, e As EventArgs) Handles Btn_Fitting.Click
        ' The list must hold at least one entry, or this line throws. Setting the index it already
        ' has raises no SelectedIndexChanged, so the amount is worked out from the current total here.
        cmb_fittingPerc.SelectedIndex = 0
        cmb_fittingPerc_SelectedIndexChanged(sender, e)
        Panel_Fitting.Visible = True
        Panel_Fitting.BringToFront()
        ' The default GST rate for the fitting row depends on whether the bill date falls before a
        ' fixed cutoff date. The user can still change cmb_GST before adding the row.
        If DateTimePicker1.Value < DateSerial(2025, 9, 22) Then
            cmb_GST.Text = "12"
        Else
            cmb_GST.Text = "5"
        End If

        ' Disabling the two panels keeps the rest of the bill from being edited while the fitting
        ' panel is open.
        Panel5.Enabled = False
        Panel7.Enabled = False
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Panel_Fitting.Visible = False
        Panel_Fitting.SendToBack()
        Panel5.Enabled = True
        Panel7.Enabled = True
    End Sub

    Private Sub btn_AddFitting_Click(sender As Object, e As EventArgs) Handles btn_AddFitting.Click
        Try
            Dim row As New DataGridViewRow

            ' CreateCells gives the row one cell per grid column, so the index-based assignments
            ' below depend on the grid's column order. Cell 3 is left unset.
            row.CreateCells(DataGridView1)
            Dim rowCount As Integer = DataGridView1.RowCount

            ' The serial number follows the grid's current RowCount. In a grid already holding 4
            ' rows, the new row gets 5.
            row.Cells(0).Value = rowCount + 1 'Sr 
            row.Cells(1).Value = 0 'Makedoc_num 
            row.Cells(2).Value = 0 'MakeDoc_sr 
            row.Cells(4).Value = "Fitting and Accessories: " & cmb_fittingPerc.Text & "%" 'name/Description
            row.Cells(5).Value = "" 'model
            row.Cells(6).Value = "" 'size
            row.Cells(6).Tag = "" 'size_sr
            row.Cells(7).Value = 0 'mrp
            row.Cells(8).Value = "" 'Original Invoice number
            row.Cells(9).Value = "" 'Original Invoice Date
            row.Cells(10).Value = 1 'Dispatch Quantity
            row.Cells(11).Value = 0 'Delivered Qty
            ' The fitting amount goes into both the relief_gst_incl and subsidy cells, with a
            ' quantity of 1 and a rate of 0, so Calc_tot picks it up through those cells.
            row.Cells(12).Value = Val(txt_fittingAmt.Text) ' relief_gst_incl 
            row.Cells(13).Value = 0 'rate
            row.Cells(14).Value = 0    'relief 
            row.Cells(15).Value = Val(txt_fittingAmt.Text) 'subsidy 
            row.Cells(16).Value = Val(cmb_GST.Text)    'gst_percent 
            row.Cells(17).Value = "x"    'selection_sign 
            row.Cells(18).Value = ""    'DiscAmt 
            DataGridView1.Rows.Add(row)
            Calc_tot()
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "Add Fitting and Acce.")
        End Try
        ' These steps sit after the Try block, so the panel closes and the bill panels are
        ' re-enabled whether the row was added or an error was shown.
        Panel_Fitting.Visible = False
        Panel_Fitting.SendToBack()
        Panel5.Enabled = True
        Panel7.Enabled = True
    End Sub
    Private Sub txt_discp2_TextChanged(sender As Object, e As EventArgs) Handles txt_discp2.TextChanged
        Dim str As String = ConvertGoogleNumericToEnglish(txt_discp2.Text)
        txt_discp2.Text = str
        txt_discp2.SelectionStart = txt_discp2.Text.Length
        txt_discp2.SelectionLength = 0
        Calc_tot()
    End Sub
    Private Sub txt_discount_tot2_TextChanged(sender As Object, e As EventArgs) Handles txt_discount_tot2.TextChanged
        Dim str As String = ConvertGoogleNumericToEnglish(txt_discount_tot2.Text)
        txt_discount_tot2.Text = str
        txt_discount_tot2.SelectionStart = txt_discount_tot2.Text.Length
        txt_discount_tot2.SelectionLength = 0
        Calc_tot()
    End Sub

    Private Sub txt_fittingAmt_TextChanged(sender As Object, e As EventArgs) Handles txt_fittingAmt.TextChanged
        Dim str As String = ConvertGoogleNumericToEnglish(txt_fittingAmt.Text)
        txt_fittingAmt.Text = str
        txt_fittingAmt.SelectionStart = txt_fittingAmt.Text.Length
        txt_fittingAmt.SelectionLength = 0
    End Sub

    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        ' Only combo-box columns are handled. A value the combo cannot show is replaced with an
        ' empty string, and ThrowException is set to false so the grid carries on without raising
        ' the error.
        If TypeOf DataGridView1.Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
            Dim combo As DataGridViewComboBoxColumn
            combo = DataGridView1.Columns(e.ColumnIndex)

            Dim value As Object = ""
            DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = value
            e.ThrowException = False
        End If
    End Sub

    Private Sub cmb_comp2_TextChanged(sender As Object, e As EventArgs) Handles cmb_comp2.TextChanged
        ' Forwards typed text to the selection handler, so editing the combo text runs the same
        ' logic as picking an entry.
        cmb_comp2_SelectedIndexChanged(sender, e)
    End Sub

    Private Sub DataGridView1_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles DataGridView1.CellValidating
        If e.ColumnIndex = DataGridView1.Columns("DiscAmt").Index Then
            If Not isDGVLoading Then
            End If
        End If
    End Sub
    Private Sub btnHamiPatra_Click(sender As Object, e As EventArgs) Handles btnHamiPatra.Click
        frm_ReportViewer.Text = "हमीपत्र"
        ' Tag carries the report's relative path for frm_ReportViewer to load, and Text becomes
        ' the viewer's title.
        frm_ReportViewer.Tag = "ReportsM\Rpt_Parishist7_Q.rdlc"
        frm_ReportViewer.ShowDialog()
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        frm_ReportViewer.Text = "अपाक शपथपत्र"
        frm_ReportViewer.Tag = "ReportsM\Rpt_Parishist_Apak.rdlc"
        frm_ReportViewer.ShowDialog()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        frm_ReportViewer.Text = "स्वयं घोषणापत्र"
        frm_ReportViewer.Tag = "ReportsM\Rpt_Praptra-A-SelfDeclaration.rdlc"
        frm_ReportViewer.ShowDialog()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        frm_ReportViewer.Text = "सामाईक क्षेत्र संमतीपत्र"
        ' The scheme selected on the MDI parent decides the folder: one scheme value uses the
        ' ReportsM template, and any other value uses the ReportsP template.
        If mdiForm.cmb_Yojna.Text = "महा DBT" Then
            frm_ReportViewer.Tag = "ReportsM\Rpt_Parishisht15_sammatiPatra.rdlc"
        Else
            frm_ReportViewer.Tag = "ReportsP\PRpt_Parishisht15_sammatiPatra.rdlc"
        End If

        frm_ReportViewer.ShowDialog()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        frm_ReportViewer.Text = "सा. क्षे. सं. मागील पान"
        frm_ReportViewer.Tag = "ReportsM\Rpt_Parishisht15_sammatiPatra2.rdlc"
        frm_ReportViewer.ShowDialog()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' Width and Height are the form's outer size, and "/" yields a Double that is rounded when
        ' stored into the Integer Left. A 1000-wide form with a 401-wide panel gives 299.5, which
        ' becomes 300.
        Panel10.Left = (Me.Width - Panel10.Width) / 2
        Panel10.Top = (Me.Height - Panel10.Height) / 2
        Panel10.BringToFront()
        Panel10.Visible = True
    End Sub
    Private Sub Btn_CloseVarasdar_Click(sender As Object, e As EventArgs) Handles Btn_CloseVarasdar.Click
        Panel10.Visible = False
    End Sub

    Private Sub CheckBoxPrint_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPrint.CheckedChanged
        ' When printing is checked, GroupBox2 is hidden, and it is shown again when printing is
        ' unchecked.
        If CheckBoxPrint.Checked Then
            GroupBox2.Visible = False
        Else
            GroupBox2.Visible = True
        End If
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        frm_ReportViewer.Text = "हमीपत्र"
        frm_ReportViewer.Tag = "ReportsM\Rpt_Parishist7_Q2.rdlc"
        frm_ReportViewer.ShowDialog()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        frm_ReportViewer.Text = "सामाईक क्षेत्र संमतीपत्र"
        frm_ReportViewer.Tag = "ReportsM\Rpt_Parishisht15_sammatipatraFront.rdlc"
        frm_ReportViewer.ShowDialog()
    End Sub

    Private Sub PicPhoto_Click(sender As Object, e As EventArgs) Handles PicPhoto.Click
        Dim openFileDialog1 As New OpenFileDialog()


        openFileDialog1.Filter = "Image Files (*.bmp;*.jpg;*.jpeg,*.png)|*.bmp;*.jpg;*.jpeg;*.png"

        If openFileDialog1.ShowDialog() = DialogResult.OK Then
            ' Image.FromFile keeps the file locked until the image is disposed, so a copy is shown.
            Dim oldImage As Image = PicPhoto.Image
            ' The new image is assigned before the old one is disposed, so the picture box never
            ' holds a disposed image.
            Using img As Image = Image.FromFile(openFileDialog1.FileName)
                PicPhoto.Image = New Bitmap(img)
            End Using
            If oldImage IsNot Nothing Then oldImage.Dispose()
        End If
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        frm_ReportViewer.Text = "ओलिताचे घोषणापत्र"
        frm_ReportViewer.Tag = "ReportsM\Rpt_Olita_SelfDeclaration.rdlc"
        frm_ReportViewer.ShowDialog()
    End Sub

    Private Sub Btn_PrintDC_Click(sender As Object, e As EventArgs) Handles Btn_PrintDC.Click
        frm_ReportViewer.Text = "DC"
        frm_ReportViewer.Tag = "ReportsM\Rpt_d.c.rdlc"
        frm_ReportViewer.ShowDialog()
    End Sub
    Private Sub Btn_PrintDC2_Click(sender As Object, e As EventArgs) Handles Btn_PrintDC2.Click
        frm_ReportViewer.Text = "DC"
        ' Six set-type values share the Rpt_dc_PT template, and every other set type uses Rpt_dc2.
        If mdiForm.cmb_SetType.Text = "पॉवर टिलर" Or mdiForm.cmb_SetType.Text = "पॉवर विडर" Or mdiForm.cmb_SetType.Text = "स्प्रे-पंप" Or mdiForm.cmb_SetType.Text = "टोकन यंत्र" Or mdiForm.cmb_SetType.Text = "कुट्टी यंत्र" Or mdiForm.cmb_SetType.Text = "चाफ कटर" Then
            frm_ReportViewer.Tag = "ReportsM\Rpt_dc_PT.rdlc"
        Else
            frm_ReportViewer.Tag = "ReportsM\Rpt_dc2.rdlc"
        End If
        frm_ReportViewer.ShowDialog()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        frm_ReportViewer.Text = "हमीपत्र यांत्रिकीकरण"
        frm_ReportViewer.Tag = "ReportsM\Rpt_PT_Hamipatra5.rdlc"
        frm_ReportViewer.ShowDialog()
    End Sub

    Private Sub cmb_Company_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_Company.SelectedIndexChanged

    End Sub

#Region "Combobox Custom Class"


    ''' <summary>
    ''' Pairs a display string with an integer key for combo boxes. Because ToString returns Text, a
    ''' ComboBox showing ListItem objects displays Text while code reads Value from SelectedItem.
    ''' </summary>
    Public Class ListItem

        Public Property Text() As String
        Public Property Value() As Integer

        Public Sub New(text As String, value As Integer)
            Me.Text = text
            Me.Value = value
        End Sub

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class
#End Region


End Class
