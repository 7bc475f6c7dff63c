' Runs the print screen. createprintbuttons reads the enabled reports for the chosen scheme and
' set type from Reports_Mast, lays out one button per report, and stores the folder and RDLC name
' in each button's Tag. Clicking a button passes its Text and Tag to frm_ReportViewer. The same
' method totals the land entered on the latest open frm_graph into the two drip-area boxes. A
' settings grid switches reports and their effects on and off, and picture boxes take images from
' files. All methods read cmb_Yojna and cmb_SetType through mdiForm, which the Load handler sets,
' and they open and close the shared conreports connection around each query.
Imports System.Data.OleDb

Partial Public Class frm_Print
    Inherits System.Windows.Forms.Form

    Private Sub frm_Print_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Every other method reads the scheme and set-type combo boxes through mdiForm. It is
        ' Nothing when no form named MDIParent1 is open, so this handler must run before them.
        mdiForm = Application.OpenForms("MDIParent1")
        DateTimePicker1.CustomFormat = "dd/MM/yyyy"
    End Sub

    Sub createprintbuttons()

        ' The land total below is read from the latest frm_graph; with none open it is left as it is.
        Dim frmForm As frm_graph = Application.OpenForms.OfType(Of frm_graph)().LastOrDefault()

        Dim da As New OleDbDataAdapter
        Dim cmd As New OleDbCommand
        Dim ds As New DataSet
        Dim RecCount As Integer
        Dim Dripsettype As String

        Panel_Print.Controls.Clear()

        ' Open is outside the Try, so if it fails nothing is queried and the Finally that closes
        ' the connection never runs.
        conreports.Open()
        Try
        cmd.Connection = conreports
        ' An empty set type is queried as "ठिबक". Set types other than the six listed below are
        ' matched against their own Set_Type rows plus the 'Common' ones.
        If mdiForm.cmb_SetType.Text = "" Then
            Dripsettype = "ठिबक"
        Else
            Dripsettype = mdiForm.cmb_SetType.Text
        End If
        ' These six set types all select the same fixed group of four Set_Type values. "टोकन
        ' यंत्र", "कुट्टी यंत्र" and "चाफ कटर" are not among those values but still get that
        ' group. The single positional parameter is the scheme.
        If mdiForm.cmb_SetType.Text = "पॉवर विडर" Or mdiForm.cmb_SetType.Text = "स्प्रे-पंप" Or mdiForm.cmb_SetType.Text = "पॉवर टिलर" _
                              Or mdiForm.cmb_SetType.Text = "टोकन यंत्र" Or mdiForm.cmb_SetType.Text = "कुट्टी यंत्र" Or mdiForm.cmb_SetType.Text = "चाफ कटर" Then
            cmd.CommandText = "SELECT * FROM Reports_Mast where  yojna=? and (Set_Type='पॉवर टिलर' or  Set_Type='पॉवर विडर'  Or Set_Type = 'स्प्रे-पंप'  or  Set_Type='यांत्रिकीकरण') and On_Off=True order by Sr_No"
            cmd.Parameters.AddWithValue("@yojna", mdiForm.cmb_Yojna.Text)
        Else
            ' OleDb binds the two "?" markers by position, so yojna must be added before Set_Type.
            cmd.CommandText = "SELECT * FROM Reports_Mast where yojna=? and (Set_Type=? or Set_Type='Common') and On_Off=True order by Sr_No"
            cmd.Parameters.AddWithValue("@yojna", mdiForm.cmb_Yojna.Text)
            cmd.Parameters.AddWithValue("@Set_Type", Dripsettype)
        End If

        da.SelectCommand = cmd
        ds.Clear()
        da.Fill(ds, "Reports_Mast")
        ' RecCount is the last row index, so it is -1 when no report matches. The ReDim below then
        ' leaves Btn_Pages with no elements and both loops run zero times.
        RecCount = ds.Tables("Reports_Mast").Rows.Count() - 1
        Finally
            conreports.Close()
        End Try
        ' One slot per report button.
        ReDim Preserve Btn_Pages(RecCount)

        Dim btnwidth As Integer
        Dim btnheight As Integer
        Dim btnspace As Integer
        Dim btnperrow As Integer
        Dim btncount As Integer
        Dim btnrowcount As Integer
        Dim Reportpath As String
        Dim Parametre_Base_Acre As Integer

        For i = 0 To RecCount
            ' Panel_Print.Controls.Clear above has already removed the old buttons from the
            ' panel, so this loop only hides and drops the references.
            If Btn_Pages(i) Is Nothing Then
            Else
                Btn_Pages(i).Visible = False
                Btn_Pages(i) = Nothing
            End If
        Next i

        btnwidth = 82
        ' Integer division gives a 2-pixel gap (82 \ 38). Each cell is 84 wide and 40 tall.
        btnspace = btnwidth \ 38
        btnheight = 38
        ' This is how many buttons fit across the panel. For example, a 700-wide panel gives 700 \
        ' 84 = 8.
        btnperrow = Panel_Print.Width \ (btnwidth + btnspace)
        btncount = 0
        btnrowcount = 0

        ' The folder prefix follows the same six set types, then the scheme. When neither matches,
        ' the prefix stays empty and every Tag starts with a bare "\".
        Reportpath = ""
        If mdiForm.cmb_SetType.Text = "पॉवर विडर" Or mdiForm.cmb_SetType.Text = "स्प्रे-पंप" Or mdiForm.cmb_SetType.Text = "पॉवर टिलर" _
                              Or mdiForm.cmb_SetType.Text = "टोकन यंत्र" Or mdiForm.cmb_SetType.Text = "कुट्टी यंत्र" Or mdiForm.cmb_SetType.Text = "चाफ कटर" Then
            Reportpath = "ReportsM"
        Else
            If mdiForm.cmb_Yojna.Text = "महा DBT" Then
                Reportpath = "ReportsM"
            End If

            If mdiForm.cmb_Yojna.Text = "पोकरा" Then
                Reportpath = "ReportsP"
            End If
        End If

        If ds.Tables("Reports_Mast").Rows.Count > 0 Then

            ' Here btncount always equals ht, so each button goes in the Btn_Pages slot with its
            ' row's index.
            For ht = 0 To RecCount
                Dim btn As New Button
                btn.Text = ds.Tables("Reports_Mast").Rows(ht).Item("ReportTitle").ToString
                btn.Width = btnwidth
                btn.Tag = Reportpath + "\" + ds.Tables("Reports_Mast").Rows(ht).Item("RDLC_Name").ToString
                btn.Height = btnheight
                ' Position uses the count before it is incremented. With 8 per row, the ninth
                ' button (btncount 8) lands at Left 0. Row 1 was reached when btncount became 8,
                ' so its Top is 40.
                btn.Left = (btnwidth + btnspace) * (btncount Mod btnperrow)
                btn.Top = (btnheight + btnspace) * btnrowcount
                ' Setting Parent adds the button to Panel_Print's controls, which is what makes it
                ' show.
                btn.Parent = Panel_Print
                btn.BackColor = Color.Ivory
                btn.Cursor = Cursors.Hand
                Btn_Pages(btncount) = btn
                btncount += 1
                If btncount Mod btnperrow = 0 Then
                    btnrowcount += 1
                End If
                ' All report buttons share one handler, which tells them apart only by the Text
                ' and Tag set above.
                AddHandler btn.Click, AddressOf Button_Click
            Next
        End If

        ' Without an open frm_graph the drip-area boxes keep their current text.
        If frmForm Is Nothing Then Exit Sub
        Dim zamin_R As Integer

        ' The total is kept as hectares times 100 plus the second field, and Val turns an empty
        ' box into 0. For example, plot 1 with 1 and 50 plus plot 2 with 0 and 75 gives 100 + 50 +
        ' 75 = 225.
        zamin_R = (Val(frmForm.txtHector1.Text) * 100)
        zamin_R = zamin_R + Val(frmForm.txtAcre1.Text)
        ' Plots 2 to 6 are counted only when their gat number is filled in. Plot 1 is always
        ' counted.
        If frmForm.txt_GatNo2.Text <> "" Then
            zamin_R = zamin_R + (Val(frmForm.txtHector2.Text) * 100)
            zamin_R = zamin_R + (Val(frmForm.txtAcre2.Text))
        End If

        If frmForm.txt_GatNo3.Text <> "" Then
            zamin_R = zamin_R + (Val(frmForm.txtHector3.Text) * 100)
            zamin_R = zamin_R + (Val(frmForm.txtAcre3.Text))
        End If

        If frmForm.txt_GatNo4.Text <> "" Then
            zamin_R = zamin_R + (Val(frmForm.txtHector4.Text) * 100)
            zamin_R = zamin_R + (Val(frmForm.txtAcre4.Text))
        End If

        If frmForm.txt_GatNo5.Text <> "" Then
            zamin_R = zamin_R + (Val(frmForm.txtHector5.Text) * 100)
            zamin_R = zamin_R + (Val(frmForm.txtAcre5.Text))
        End If

        If frmForm.txt_GatNo6.Text <> "" Then
            zamin_R = zamin_R + (Val(frmForm.txtHector6.Text) * 100)
            zamin_R = zamin_R + (Val(frmForm.txtAcre6.Text))
        End If
        ' Int floors the quotient, so 225 gives "2" here.
        txt_DripArea_h.Text = Int(zamin_R / 100)
        ' The remainder is padded to two digits, so 225 gives "25" and 205 gives "05".
        txt_DripArea_r.Text = ((zamin_R - (Int(zamin_R / 100) * 100))).ToString("00")

    End Sub


    ''' <summary>
    ''' The viewer opens modally, so the button's Text becomes the viewer caption and its Tag the
    ''' report path. The form is disposed only after the user closes it.
    ''' </summary>
    Private Sub Button_Click(sender As Object, e As EventArgs)
        Dim Frm As New frm_ReportViewer
        Dim btn As Button
        btn = CType(sender, Button)
        Frm.Text = btn.Text
        Frm.Tag = btn.Tag
        Frm.ShowDialog()
        Frm.Dispose()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The "/" operator gives a Double that is rounded into the Integer property. A 1000-wide
        ' form and a 600-wide panel put the panel at Left 200.
        Panel10.Left = (Me.Width - Panel10.Width) / 2
        Panel10.Top = (Me.Height - Panel10.Height) / 2
        Panel10.BringToFront()
        Panel10.Visible = True
    End Sub

    Private Sub Btn_CloseVarasdar_Click(sender As Object, e As EventArgs) Handles Btn_CloseVarasdar.Click
        Panel10.Visible = False
    End Sub

    ''' <summary>
    ''' Unlike the report buttons, this opens the viewer modeless. The Tag is left unset when the
    ''' scheme is neither of the two named here.
    ''' </summary>
    Private Sub Btn_Print_Click(sender As Object, e As EventArgs)
        Dim Frm As New frm_ReportViewer

        Frm.Text = "Bill"
        If mdiForm.cmb_Yojna.Text = "महा DBT" Then
            Frm.Tag = "ReportsM\Rpt_Bill.rdlc"
        End If
        If mdiForm.cmb_Yojna.Text = "पोकरा" Then
            Frm.Tag = "ReportsP\Rpt_Bill.rdlc"
        End If
        Frm.Show()
    End Sub

    ''' <summary>
    ''' When the box is checked, the group box and the print-all button are hidden, and unchecking
    ''' shows them again.
    ''' </summary>
    Private Sub CheckBoxPrint_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPrint.CheckedChanged
        If CheckBoxPrint.Checked Then
            GroupBox1.Visible = False
            Btn_PrintAll.Visible = False
        Else
            GroupBox1.Visible = True
            Btn_PrintAll.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The viewer gets Tag "All" and a caption of "Print" or "PDF", taken from which radio button
    ''' is checked.
    ''' </summary>
    Private Sub Btn_PrintAll_Click(sender As Object, e As EventArgs) Handles Btn_PrintAll.Click
        Dim Frm As New frm_ReportViewer

        If RdbPrinter.Checked Then
            Frm.Text = "Print"
        Else
            Frm.Text = "PDF"
        End If
        Frm.Tag = "All"
        Frm.Show()
    End Sub

    Private Sub RdbPDF_CheckedChanged(sender As Object, e As EventArgs) Handles RdbPDF.CheckedChanged
        If RdbPDF.Checked Then
            Btn_PrintAll.Text = "One PDF for All"
        End If
    End Sub

    Private Sub RdbPrinter_CheckedChanged(sender As Object, e As EventArgs) Handles RdbPrinter.CheckedChanged
        If RdbPrinter.Checked Then
            Btn_PrintAll.Text = "Print All"
        End If
    End Sub

    ''' <summary>
    ''' The panel is centred and shown before the grid is filled, so it appears even if the query
    ''' then fails.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Panel11.Left = (Me.Width - Panel11.Width) / 2
        Panel11.Top = (Me.Height - Panel11.Height) / 2
        Panel11.BringToFront()
        Panel11.Visible = True
        showPrintSetting()
    End Sub

    Private Sub Btn_ClosePrintSetting_Click(sender As Object, e As EventArgs) Handles Btn_ClosePrintSetting.Click
        Panel11.Visible = False
    End Sub

    ''' <summary>
    ''' Fills DataGridView2 with the same reports createprintbuttons selects, but without the
    ''' On_Off=True filter. Reports that are switched off are therefore listed too and can be
    ''' switched back on. Values are added by position, so the grid's columns must follow the
    ''' SELECT's column order.
    ''' </summary>
    Private Sub showPrintSetting()

        ' Clear the DataGridView before populating
        DataGridView2.Rows.Clear()

        ' SQL query to retrieve data
        Dim query As String
        ' The values are added with "?" in list order. The scheme comes first and the set type
        ' second, matching the markers in the query.
        Dim queryParams As New List(Of String)
        ' The same six set types as in createprintbuttons take the fixed group here, filtered by
        ' the scheme.
        If mdiForm.cmb_SetType.Text = "पॉवर विडर" Or mdiForm.cmb_SetType.Text = "स्प्रे-पंप" Or mdiForm.cmb_SetType.Text = "पॉवर टिलर" _
                              Or mdiForm.cmb_SetType.Text = "टोकन यंत्र" Or mdiForm.cmb_SetType.Text = "कुट्टी यंत्र" Or mdiForm.cmb_SetType.Text = "चाफ कटर" Then
            query = "SELECT ReportTitle, On_Off, Effect1, EffectOn_Off1, Effect2, EffectOn_Off2, Effect3, EffectOn_Off3 FROM Reports_Mast WHERE yojna=? AND (Set_Type='पॉवर टिलर' or Set_Type='पॉवर विडर' or Set_Type='स्प्रे-पंप' or Set_Type='यांत्रिकीकरण') order by Sr_No"
            queryParams.Add(mdiForm.cmb_Yojna.Text)
        Else
            query = "SELECT ReportTitle, On_Off, Effect1, EffectOn_Off1, Effect2, EffectOn_Off2, Effect3, EffectOn_Off3 FROM Reports_Mast WHERE yojna=? AND (Set_Type=? OR Set_Type='Common') order by Sr_No"
            queryParams.Add(mdiForm.cmb_Yojna.Text)
            ' An empty set type falls back to "ठिबक", as in createprintbuttons.
            queryParams.Add(If(mdiForm.cmb_SetType.Text = "", "ठिबक", mdiForm.cmb_SetType.Text))
        End If

        ' Create the database command
        Using cmd As New OleDbCommand(query, conreports)
            For Each paramValue As String In queryParams
                cmd.Parameters.AddWithValue("?", paramValue)
            Next
            ' An error during Open or reading is reported in a message box rather than thrown. The
            ' grid keeps whatever rows were added before the failure.
            Try

                ' Open connection
                conreports.Open()

                ' Execute query and read data
                Dim reader As OleDbDataReader = cmd.ExecuteReader()
                While reader.Read()
                    ' Add data to DataGridView
                    DataGridView2.Rows.Add(reader("ReportTitle"), reader("On_Off"), reader("Effect1"), reader("EffectOn_Off1"), reader("Effect2"), reader("EffectOn_Off2"), reader("Effect3"), reader("EffectOn_Off3"))
                End While
            Catch ex As Exception
                ' Handle errors
                MessageBox.Show("Error occurred while retrieving data: " & ex.Message, "Print Setting")
            Finally

                ' Close connection
                conreports.Close()
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Writes each grid row's four check values back to Reports_Mast. The WHERE clause matches on
    ''' ReportTitle alone, so every row with that title is updated whatever its yojna or Set_Type.
    ''' </summary>
    Private Sub Btn_SavePrintSetting_Click(sender As Object, e As EventArgs) Handles Btn_SavePrintSetting.Click
        ' Loop through the DataGridView rows
        For Each newRow As DataGridViewRow In DataGridView2.Rows
            If Not newRow.IsNewRow Then
                ' A row is saved when either its On_Off cell or its first effect cell holds a
                ' value. CBool turns any empty cell among the four into False.
                If newRow.Cells("On_Off").Value IsNot Nothing Or newRow.Cells("EffectOn_Off1").Value IsNot Nothing Then

                    ' Get the values from the cells
                    Dim isCheckedValue As Boolean = CBool(newRow.Cells("On_Off").Value)
                    Dim effect2OnOFFValue As Boolean = CBool(newRow.Cells("EffectOn_Off1").Value)
                    Dim effect2OnOFFValue2 As Boolean = CBool(newRow.Cells("EffectOn_Off2").Value)
                    Dim effect2OnOFFValue3 As Boolean = CBool(newRow.Cells("EffectOn_Off3").Value)

                    ' Convert the boolean values to -1 for True and 0 for False for database storage
                    Dim onOffDatabaseValue As Integer = If(isCheckedValue, -1, 0)
                    Dim EffectOn_Off1DatabaseValue As Integer = If(effect2OnOFFValue, -1, 0)
                    Dim EffectOn_Off2DatabaseValue As Integer = If(effect2OnOFFValue2, -1, 0)
                    Dim EffectOn_Off3DatabaseValue As Integer = If(effect2OnOFFValue3, -1, 0)

                    ' Get the ReportTitle value to identify the record in the database
                    Dim reportTitleDatabaseValue As String = newRow.Cells("ReportTitle").Value.ToString()

                    ' SQL query to update data
                    Dim updateQuery As String = "UPDATE Reports_Mast SET On_Off = @onOffDatabaseValue, EffectOn_Off1=@EffectOn_Off1DatabaseValue, EffectOn_Off2=@EffectOn_Off2DatabaseValue, EffectOn_Off3=@EffectOn_Off3DatabaseValue  WHERE ReportTitle = @ReportTitle"

                    ' Create the database command
                    Using cmd As New OleDbCommand(updateQuery, conreports)

                        ' Add parameters to the command
                        cmd.Parameters.AddWithValue("@onOffDatabaseValue", onOffDatabaseValue)
                        ' OleDb ignores the "@" names and binds by the order of the Add calls.
                        ' That order must match the order of the markers in the UPDATE.
                        cmd.Parameters.AddWithValue("@EffectOn_Off1DatabaseValue", EffectOn_Off1DatabaseValue)
                        cmd.Parameters.AddWithValue("@EffectOn_Off2DatabaseValue", EffectOn_Off2DatabaseValue)
                        cmd.Parameters.AddWithValue("@EffectOn_Off3DatabaseValue", EffectOn_Off3DatabaseValue)
                        cmd.Parameters.AddWithValue("@ReportTitle", reportTitleDatabaseValue)

                        ' The connection is opened and closed for each row. A failed row shows its
                        ' own message, and the loop goes on to the next row.
                        Try

                            ' Open connection
                            conreports.Open()

                            ' Execute the command to update the database
                            cmd.ExecuteNonQuery()
                        Catch ex As Exception
                            ' Handle errors
                            MessageBox.Show("Error occurred while updating data: " & ex.Message, "Print Setting Save")

                        Finally
                            conreports.Close()

                        End Try
                    End Using
                End If
            End If
        Next
        ' This message and the hiding of the panel follow the loop whether or not any row failed.
        MessageBox.Show("Changes saved successfully!", "Save Changes")
        ' Hide the settings panel
        Panel11.Visible = False
    End Sub


    Private Sub PicPhoto_Click(sender As Object, e As EventArgs) Handles PicPhoto.Click
        Dim ofd As New OpenFileDialog
        ofd.Filter = "Image Files (*.bmp;*.jpg;*.jpeg,*.png)|*.bmp;*.jpg;*.jpeg;*.png"
        If ofd.ShowDialog = DialogResult.OK Then
            ' The previous image is kept so it can be disposed only after the box holds the new
            ' one, so the box never displays a disposed image.
            Dim oldImage As Image = PicPhoto.Image
            ' The loaded image is copied into a new Bitmap and then disposed inside the Using.
            ' This releases the lock that Image.FromFile holds on the file.
            Using img As Image = Image.FromFile(ofd.FileName)
                PicPhoto.Image = New Bitmap(img)
            End Using
            If oldImage IsNot Nothing Then oldImage.Dispose()
        End If
    End Sub

    Private Sub Btn_Close_companypages_Click(sender As Object, e As EventArgs) Handles Btn_Close_companypages.Click
        Panel15.Visible = False
    End Sub

    Private Sub Btn_Company_pages_Click(sender As Object, e As EventArgs) Handles Btn_Company_pages.Click
        Panel15.Left = (Me.Width - Panel15.Width) / 2
        Panel15.Top = (Me.Height - Panel15.Height) / 2
        Panel15.BringToFront()
        Panel15.Visible = True
    End Sub

    ''' <summary>
    ''' As with the generated report buttons, this button's own Text and Tag go to a modal viewer,
    ''' which is disposed when closed. The next three handlers do the same.
    ''' </summary>
    Private Sub Btn_CompanyAgreement_Click(sender As Object, e As EventArgs) Handles Btn_CompanyAgreement.Click

        Dim Frm As New frm_ReportViewer
        Dim btn As Button
        btn = CType(sender, Button)
        Frm.Text = btn.Text
        Frm.Tag = btn.Tag
        Frm.ShowDialog()
        Frm.Dispose()
    End Sub

    Private Sub Btn_DealerAgreement_Click(sender As Object, e As EventArgs) Handles Btn_DealerAgreement.Click

        Dim Frm As New frm_ReportViewer
        Dim btn As Button
        btn = CType(sender, Button)
        Frm.Text = btn.Text
        Frm.Tag = btn.Tag
        Frm.ShowDialog()
        Frm.Dispose()
    End Sub

    Private Sub Btn_SetActive_Click(sender As Object, e As EventArgs) Handles Btn_SetActive.Click

        Dim Frm As New frm_ReportViewer
        Dim btn As Button
        btn = CType(sender, Button)
        Frm.Text = btn.Text
        Frm.Tag = btn.Tag
        Frm.ShowDialog()
        Frm.Dispose()
    End Sub

    Private Sub BtnServiceCoupan_Click(sender As Object, e As EventArgs) Handles BtnServiceCoupan.Click
        Dim Frm As New frm_ReportViewer
        Dim btn As Button
        btn = CType(sender, Button)
        Frm.Text = btn.Text
        Frm.Tag = btn.Tag
        Frm.ShowDialog()
        Frm.Dispose()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Dim ofd As New OpenFileDialog
        ofd.Filter = "Image Files (*.bmp;*.jpg;*.jpeg,*.png)|*.bmp;*.jpg;*.jpeg;*.png"
        If ofd.ShowDialog = DialogResult.OK Then
            ' The file is read once and copied twice, so the two picture boxes hold separate Image objects.
            Dim oldImage2 As Image = PictureBox2.Image
            Dim oldImage3 As Image = PictureBox3.Image
            Using img As Image = Image.FromFile(ofd.FileName)
                PictureBox2.Image = New Bitmap(img)
                PictureBox3.Image = New Bitmap(img)
            End Using
            If oldImage2 IsNot Nothing Then oldImage2.Dispose()
            If oldImage3 IsNot Nothing Then oldImage3.Dispose()

        End If
    End Sub

    ''' <summary>
    ''' Works like PictureBox2_Click: one file fills both PictureBox4 and PictureBox5 with separate
    ''' copies, and both old images are disposed afterwards.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        Dim ofd As New OpenFileDialog
        ofd.Filter = "Image Files (*.bmp;*.jpg;*.jpeg,*.png)|*.bmp;*.jpg;*.jpeg;*.png"
        If ofd.ShowDialog = DialogResult.OK Then
            Dim oldImage4 As Image = PictureBox4.Image
            Dim oldImage5 As Image = PictureBox5.Image
            Using img As Image = Image.FromFile(ofd.FileName)
                PictureBox4.Image = New Bitmap(img)
                PictureBox5.Image = New Bitmap(img)
            End Using
            If oldImage4 IsNot Nothing Then oldImage4.Dispose()
            If oldImage5 IsNot Nothing Then oldImage5.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Works the same way for PictureBox6 and PictureBox7.
    ''' </summary>
    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        Dim ofd As New OpenFileDialog
        ofd.Filter = "Image Files (*.bmp;*.jpg;*.jpeg,*.png)|*.bmp;*.jpg;*.jpeg;*.png"
        If ofd.ShowDialog = DialogResult.OK Then
            Dim oldImage6 As Image = PictureBox6.Image
            Dim oldImage7 As Image = PictureBox7.Image
            Using img As Image = Image.FromFile(ofd.FileName)
                PictureBox6.Image = New Bitmap(img)
                PictureBox7.Image = New Bitmap(img)
            End Using
            If oldImage6 IsNot Nothing Then oldImage6.Dispose()
            If oldImage7 IsNot Nothing Then oldImage7.Dispose()

        End If
    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub cmb_bankBranch_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_bankBranch.SelectedIndexChanged

    End Sub

End Class
