Imports System.Net.NetworkInformation
''' <summary>
''' Registration form for the local user and the dealers. On load it reads User_M and fills the
''' dealer grid. The user details are validated online through a dealer code and saved into row 0 of
''' User_M. Dealers are added or edited in Panel2, which works through the shared table_Dealer and
''' Adptr_Dealer pair, with a logo and signature saved as JPEG files in a folder for each dealer.
''' The payment buttons first save the dealer and then open a payment dialog, with the payment kind
''' passed in the dialog's Tag.
''' </summary>
Public Class frm_Registration
    ''' <summary>
    ''' Reads User_M through a select command set in the load handler; that command is the one the
    ''' command builder in btn_SaveOwner_Click builds its update from.
    ''' </summary>
    Private Adptr_Irrigation As New OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Reused for each Payment_Mast query; showpaymentstatus clears ds3 before each fill so one
    ''' dealer's payments never mix with another's.
    ''' </summary>
    Private Adptr_Irrigation3 As New OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Created once, together with builderDealer, the first time createtableDealer runs, and
    ''' replaced on no later call, so the generated insert and update commands persist for the
    ''' form's lifetime.
    ''' </summary>
    Private Adptr_Dealer As New OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Rebuilt as a fresh table on every createtableDealer call, so any DataRow reference taken
    ''' before that call belongs to the old table.
    ''' </summary>
    Private table_Dealer As DataTable
    Private builderDealer As OleDb.OleDbCommandBuilder
    Private ds As New DataSet()
    Private ds3 As New DataSet()
    ''' <summary>
    ''' Index of the last User_M row, so -1 when the table is empty; ShowUserInfo uses that to skip
    ''' filling the boxes.
    ''' </summary>
    Private n As Integer
    ''' <summary>
    ''' Dealer panel mode: "A" adds a new row, "E" edits the row picked in DataGridView1, and ""
    ''' means the panel is closed. saveDealer picks how to get its row from this value.
    ''' </summary>
    Private useractivity As String
    Private rowIndex As Integer
    ''' <summary>
    ''' Set only at the end of a successful saveDealer update; the callers read it to decide whether
    ''' to close the panel or open a payment dialog.
    ''' </summary>
    Private savedealerflag As Boolean

    Private Sub btn_SaveOwner_Click(sender As Object, e As EventArgs) Handles btn_SaveOwner.Click

        ' Saving is blocked until Btn_DealerCd_Click has put a service reply into lblHelpNo that
        ' is not the rejection text.
        If Trim(lblHelpNo.Text) = "" Or lblHelpNo.Text = "Invalid Code" Then
            MessageBox.Show("Error: योग्य मदतनीस कोड टाका.")
            Exit Sub
        End If

        If Trim(tbUsername.Text) = "" Or Trim(tbDealercode.Text) = "" Or Trim(tbUseradd.Text) = "" Or Trim(tbUsermob.Text) = "" Then
            MessageBox.Show("Error: माहिती अपूर्ण आहे.")
            Exit Sub
        Else
            ' The builder generates the UPDATE for User_M from the adapter's select command, so
            ' the table needs a key for GetUpdateCommand to succeed.
            Dim cb_Owner As New OleDb.OleDbCommandBuilder
            cb_Owner.DataAdapter = Adptr_Irrigation
            ' Always writes into the first row, so User_M must already hold at least one row; this
            ' form never inserts a user row.
            With ds.Tables("User_M").Rows(0)
                .Item("UserName") = tbUsername.Text
                .Item("Pswd") = tbPassword.Text
                .Item("Dealer_Code") = tbDealercode.Text
                .Item("Address") = tbUseradd.Text
                .Item("MobileNo") = tbUsermob.Text
                Try
                    ' A failure to read the adapter address leaves Mac unchanged rather than
                    ' stopping the save.
                    .Item("Mac") = GetMACAddress()
                Catch ex As Exception
                End Try

                If lblHelpNo.Text = "" Or lblHelpNo.Text = "Invalid Code" Then
                Else
                    .Item("Helpno") = lblHelpNo.Text
                End If
            End With
            Try
                con.Open()
                Adptr_Irrigation.UpdateCommand = cb_Owner.GetUpdateCommand
                ' Update writes only rows whose state changed, here row 0, and then the fields are
                ' locked again and adding dealers becomes available.
                Adptr_Irrigation.Update(ds, "User_M")
                con.Close()
                disableUser()
                btn_AddNewDealer.Enabled = True
            Catch ex As Exception
                MessageBox.Show(ex.Message + ", Table:User_M, Source:" + ex.Source)
            Finally
                If con.State = ConnectionState.Open Then con.Close()
            End Try
            If con.State = ConnectionState.Open Then con.Close()
            btn_EditUser.Visible = True
            btn_EditUser.Enabled = True
        End If
    End Sub

    Private Sub btn_CloseDealer_Click(sender As Object, e As EventArgs) Handles btn_CloseDealer.Click
        Panel2.Visible = False
        Panel1.Visible = True
        ' Clearing the mode stops a later saveDealer call from treating the closed panel as an add
        ' or an edit.
        useractivity = ""
        btn_AddNewDealer.Enabled = True
    End Sub
    Private Sub frm_Registration_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            con.Open()
            Dim select_cmd As OleDb.OleDbCommand = New OleDb.OleDbCommand
            select_cmd.Connection = con
            select_cmd.CommandText = "Select * from User_M"
            Adptr_Irrigation.SelectCommand = select_cmd
            ' n is taken from the filled row count, so ShowUserInfo shows row 0 only when at least
            ' one user row exists.
            Adptr_Irrigation.Fill(ds, "User_M")
            n = ds.Tables("User_M").Rows.Count - 1
            con.Close()
            disableUser()
            ShowUserInfo()
            btn_EditUser.Enabled = True
            btn_EditUser.BringToFront()
            ' Also loads table_Dealer and restores the grid selection to the dealer last marked
            ' with cnt = 1.
            showdatagrid()
        Catch ex As Exception
            MessageBox.Show("Error: " + ex.Message)
        Finally
            If con.State = ConnectionState.Open Then con.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Asks WMI for the network adapter configurations and keeps the MacAddress of the first one
    ''' whose IPEnabled is true. The colons are removed, so "00:1A:2B:3C:4D:5E" becomes
    ''' "001A2B3C4D5E". If no adapter qualifies, the result is an empty string; if WMI throws, the
    ''' exception is swallowed and the function returns Nothing.
    ''' </summary>
    Public Function GetMACAddress() As String
        Try
            Dim MC As New Management.ManagementClass("Win32_NetworkAdapterConfiguration")
            Dim MOC As Management.ManagementObjectCollection = MC.GetInstances
            Dim MACAddress As String = ""
            For Each MO As Management.ManagementObject In MOC
                ' Once an address is found, later adapters are skipped, but each object is still
                ' disposed.
                If MACAddress.Equals("") Then
                    If CBool(MO("IPEnabled")) = True Then MACAddress = MO("MacAddress").ToString
                End If
                MO.Dispose()
            Next
            MACAddress = MACAddress.Replace(":", "")
            Return MACAddress
        Catch ex As Exception
        End Try
    End Function
    Public Sub showdatagrid()
        ' Reloads Dealer_Mast from the database on each call, so the grid reflects whatever
        ' saveDealer or the delete just wrote.
        createtableDealer()
        DataGridView1.DataSource = table_Dealer
        For Each col As DataGridViewColumn In DataGridView1.Columns
            ' Only these six columns are shown; cnt and the other columns stay in the data source,
            ' so the selection code below can still read them.
            If col.Name = "Dealer_Name" Or col.Name = "D_Add" Or col.Name = "Jurisdiction" Or col.Name = "Dist" Or col.Name = "MobNo" Or col.Name = "GST_no" Then
                col.Visible = True
            Else
                col.Visible = False
            End If
        Next
        DataGridView1.Columns("Dealer_Name").HeaderText = "डिलर चे नांव "
        DataGridView1.Columns("D_Add").HeaderText = "संपूर्ण पत्ता "
        DataGridView1.Columns("Jurisdiction").HeaderText = "न्याय अधिकार क्षेत्र  "
        DataGridView1.Columns("Dist").HeaderText = "जिल्हा  "
        DataGridView1.Columns("MobNo").HeaderText = "Mobile No.  "
        DataGridView1.Columns("GST_no").HeaderText = "GST No."

        DataGridView1.Columns("Dealer_Name").Width = 240
        DataGridView1.Columns("D_Add").Width = 230

        ' select the row marked with cnt = 1
        Dim showRowIndex As Integer = -1
        ' Only the first row with cnt "1" is selected; saveDealer and ShowDealer keep at most one
        ' such row by zeroing every other row first.
        For Each row As DataGridViewRow In DataGridView1.Rows
            If row.Cells("cnt").Value IsNot Nothing AndAlso row.Cells("cnt").Value.ToString() = "1" Then
                showRowIndex = row.Index
                Exit For
            End If
        Next
        If showRowIndex >= 0 AndAlso showRowIndex < DataGridView1.Rows.Count Then
            DataGridView1.Rows(showRowIndex).Selected = True
            DataGridView1.CurrentCell = DataGridView1.Rows(showRowIndex).Cells(0)
        End If

    End Sub


    ''' <summary>
    ''' Locks the user detail boxes and the save button; tbDealercode is left alone, because its
    ''' state follows the help code in ShowUserInfo.
    ''' </summary>
    Public Sub disableUser()
        tbUsername.Enabled = False
        tbUseradd.Enabled = False
        tbPassword.Enabled = False
        tbUsermob.Enabled = False
        btn_SaveOwner.Enabled = False

    End Sub

    ''' <summary>
    ''' Opens the user boxes for editing but keeps btn_SaveOwner disabled; btn_EditUser_Click
    ''' enables it right after this call.
    ''' </summary>
    Public Sub enableUser()
        tbUsername.Enabled = True
        tbUseradd.Enabled = True
        tbPassword.Enabled = True
        tbUsermob.Enabled = True
        btn_EditUser.Enabled = False
        btn_SaveOwner.Enabled = False
    End Sub

    Public Sub ShowUserInfo()
        ' With Resume Next, a field that cannot be converted to text, such as a DBNull, is skipped
        ' and that box keeps its earlier text while the rest still load.
        On Error Resume Next
        If n >= 0 Then
            With ds.Tables("User_M").Rows(0)

                tbUsername.Text = .Item("UserName")
                tbPassword.Text = .Item("Pswd")
                tbDealercode.Text = .Item("Dealer_Code")
                tbUseradd.Text = .Item("Address")
                tbUsermob.Text = .Item("MobileNo")
                lblHelpNo.Text = .Item("Helpno")

                ' An empty help code means no dealer code has been validated yet, so the code box,
                ' the lookup button and the save button are opened for the first registration.
                If lblHelpNo.Text = "" Then
                    tbDealercode.Enabled = True
                    Btn_DealerCd.Visible = True
                    btn_SaveOwner.Visible = True
                    btn_SaveOwner.Enabled = True
                Else
                    ' Once a help code is stored, the dealer code can no longer be changed from
                    ' this form.
                    tbDealercode.Enabled = False
                    Btn_DealerCd.Visible = False
                End If
            End With
        End If


    End Sub

    Private Sub btn_EditUser_Click(sender As Object, e As EventArgs) Handles btn_EditUser.Click
        ' Adding dealers is blocked while the user record is being edited; btn_SaveOwner_Click
        ' turns it back on after a successful save.
        btn_AddNewDealer.Enabled = False
        enableUser()
        tbUsername.Focus()
        btn_EditUser.Visible = False

        btn_SaveOwner.Visible = True
        btn_SaveOwner.Enabled = True

    End Sub

    Private Sub frm_Registration_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        If con.State <> ConnectionState.Closed Then con.Close()
        ' End stops the whole application, so closing this form without a validated help code
        ' quits rather than returning to the menu.
        If Trim(lblHelpNo.Text) = "" Or lblHelpNo.Text = "Invalid Code" Then End
    End Sub

    Private Sub btn_AddNewDealer_Click(sender As Object, e As EventArgs) Handles btn_AddNewDealer.Click
        Panel2.Top = 0
        Panel2.Visible = True
        Panel2.BringToFront()
        useractivity = "A"
        btn_AddNewDealer.Enabled = False
        ' Empties the boxes and flags left from a previously shown dealer, so the new row starts
        ' blank.
        cleardealerText()
        PicLogo.Image = Nothing
        PicSign.Image = Nothing
        txtDealer.Focus()
    End Sub

    Private Sub btn_SaveDealer_Click(sender As Object, e As EventArgs) Handles btn_SaveDealer.Click
        saveDealer()
        ' The panel closes and the grid reloads only when the database update succeeded; on a
        ' validation or database error the panel stays open with the entered data.
        If savedealerflag = True Then
            Panel2.Visible = False
            Panel1.Visible = True
            useractivity = ""
            btn_AddNewDealer.Enabled = True
            showdatagrid()
        End If
    End Sub
    ''' <summary>
    ''' Validates the panel, fills either a new row or the edited row of a freshly loaded
    ''' table_Dealer, saves the logo and signature images, and then writes the table through
    ''' Adptr_Dealer. savedealerflag becomes true only when that last update succeeds.
    ''' </summary>
    Public Sub saveDealer()
        savedealerflag = False
        txtDealer.Text = Trim(txtDealer.Text)
        Dim dr_Dealer As DataRow
        ' Minimum trimmed lengths: name 6, address 2, district 1, jurisdiction 2, mobile 10, owner
        ' 4 and GST 15 characters. For example, a 9-digit mobile number fails here.
        If Trim(txtDealer.Text).Length <= 5 Or Trim(txtDAdd.Text).Length <= 1 Or Trim(txtDist.Text).Length < 1 Or Trim(txtJuris.Text).Length <= 1 Or Trim(txtMobile.Text).Length <= 9 Or Trim(txtProp.Text).Length <= 3 Or Trim(txtGst.Text).Length <= 14 Then
            MessageBox.Show("Error: डिलरची माहिती अपूर्ण आहे. किंवा चुकीची आहे.", Me.Text)
            ' Each failing field takes focus in turn, so the last failing one keeps it; when both
            ' the name and the GST are short, the cursor ends in the GST box.
            If Trim(txtDealer.Text).Length <= 5 Then
                txtDealer.Focus()
            End If
            If Trim(txtDAdd.Text).Length <= 1 Then
                txtDAdd.Focus()
            End If
            If Trim(txtDist.Text).Length < 1 Then
                txtDist.Focus()
            End If
            If Trim(txtJuris.Text).Length <= 1 Then
                txtJuris.Focus()
            End If
            If Trim(txtMobile.Text).Length <= 9 Then
                txtMobile.Focus()
            End If
            If Trim(txtProp.Text).Length <= 3 Then
                txtProp.Focus()
            End If
            If Trim(txtGst.Text).Length <= 14 Then
                txtGst.Focus()
            End If
            Exit Sub

        End If
        ' The table is reloaded before editing, so the row found below comes from current database
        ' data and not from an older copy.
        createtableDealer()

        If useractivity = "A" Then
            dr_Dealer = table_Dealer.NewRow
        ElseIf useractivity = "E" Then
            Dim mydDealer As String
            mydDealer = DataGridView1.CurrentRow.Cells.Item(0).Value.ToString
            Dim r_dealer() As DataRow = table_Dealer.Select("Dealer_Name = '" + mydDealer.Replace("'", "''") + "'")
            dr_Dealer = r_dealer(0)

        End If
        With dr_Dealer
            .Item("Dealer_Name") = Trim(txtDealer.Text)
            .Item("D_Add") = Trim(txtDAdd.Text)
            .Item("Jurisdiction") = Trim(txtJuris.Text)
            .Item("upvibhagiyaAdhi") = Trim(txtUpvibhagiya.Text)
            .Item("Dist") = Trim(txtDist.Text)
            .Item("MobNo") = Trim(txtMobile.Text)
            .Item("GST_no") = Trim(txtGst.Text)
            .Item("BankName") = Trim(txtBankname.Text)
            .Item("Account_Name") = Trim(txtAcname.Text)
            .Item("Account_Number") = Trim(txtAcnum.Text)
            .Item("IFSC_Code") = Trim(txtIfsc.Text)
            .Item("scheme") = Trim(txtYojna.Text)
            .Item("OwnerName") = Trim(txtProp.Text)

            If CheckComposition.Checked = True Then
                .Item("Composition") = True
            Else
                .Item("Composition") = False
            End If

            If CheckPrinthead.Checked = True Then
                .Item("PrintLabel") = True
            Else
                .Item("PrintLabel") = False
            End If

            If CheckHsn.Checked = True Then
                .Item("HSNCode") = True
            Else
                .Item("HSNCode") = False
            End If

            If CheckInstChargeOn.Checked = True Then
                .Item("InstChargeOn") = True
            Else
                .Item("InstChargeOn") = False
            End If

            If CheckShowBIS.Checked = True Then
                .Item("ShowBIS") = True
            Else
                .Item("ShowBIS") = False
            End If

            ' Takes the first checked radio button in GroupBox2. Its caption parsed as a number
            ' becomes r_lat, a caption that doesn't parse stores 0, and with none checked r_lat
            ' keeps its old value.
            Dim selectedRadio As RadioButton = GroupBox2.Controls.OfType(Of RadioButton)() _
                 .FirstOrDefault(Function(r) r.Checked)
            If selectedRadio IsNot Nothing Then
                Dim name As Single
                If Single.TryParse(selectedRadio.Text, name) Then
                    .Item("r_lat") = name
                Else
                    .Item("r_lat") = 0 ' Default value
                End If
            End If

            If CheckEbzt.Checked = True Then
                .Item("Ebzt") = 1
            Else
                .Item("Ebzt") = 0
            End If

            If Check_Disc.Checked = True Then
                .Item("r_pipe60") = 1
            Else
                .Item("r_pipe60") = 0
            End If
            If Chk_Zfbs.Checked = True Then
                .Item("Zfbs") = 1
            Else
                .Item("Zfbs") = 0
            End If

            If Chkr_inline.Checked = True Then
                .Item("r_inline") = 1
            Else
                .Item("r_inline") = 0
            End If
            ' With neither option checked, RegOption keeps whatever the row already held.
            If RadioButton1.Checked = True Then
                .Item("RegOption") = 1
            ElseIf RadioButton2.Checked = True Then
                .Item("RegOption") = 2
            End If

            Try
                .Item("mac_add") = GetMACAddress()
            Catch ex As Exception
            End Try

            ' Every row's cnt is set to 0 and only this row's to 1, so showdatagrid reselects this
            ' dealer after the reload.
            .Item("folder_loc") = appPath
            For Each drCnt As DataRow In table_Dealer.Rows
                drCnt("cnt") = 0
            Next
            .Item("cnt") = 1
        End With
        Try

            ' Images go into a folder named after the trimmed dealer name under appPath;
            ' ShowDealer reads them back from the same path.
            Dim dir As String = appPath + "\" + Trim(txtDealer.Text)
            If Not IO.Directory.Exists(dir) Then IO.Directory.CreateDirectory(dir)
            Dim ImageLogoPath As String = appPath + "\" + Trim(txtDealer.Text) + "\logo.jpg"
            Dim ImageSignPath As String = appPath + "\" + Trim(txtDealer.Text) + "\sign.jpg"

            ' The old file is deleted before the check, so a cleared picture box also removes the
            ' stored image.
            If IO.File.Exists(ImageLogoPath) Then IO.File.Delete(ImageLogoPath)
            If PicLogo.Image IsNot Nothing Then

                ' Convert ImageBox.Image to Bitmap

                Using bmp As Bitmap = New Bitmap(PicLogo.Width, PicLogo.Height)

                    ' DrawToBitmap renders the PictureBox control at its current size, so the JPEG
                    ' has the control's dimensions and appearance, not the loaded image's original
                    ' pixels.
                    PicLogo.DrawToBitmap(bmp, New Rectangle(0, 0, PicLogo.Width, PicLogo.Height))

                    ' Save image to ImagePath with JPEG format

                    bmp.Save(ImageLogoPath.Replace("\"c, IO.Path.DirectorySeparatorChar), System.Drawing.Imaging.ImageFormat.Jpeg)

                End Using

            End If

            If IO.File.Exists(ImageSignPath) Then IO.File.Delete(ImageSignPath)
            If PicSign.Image IsNot Nothing Then

                ' Convert ImageBox.Image to Bitmap

                Using bmp As Bitmap = New Bitmap(PicSign.Width, PicSign.Height)

                    PicSign.DrawToBitmap(bmp, New Rectangle(0, 0, PicSign.Width, PicSign.Height))

                    ' Save image to ImagePath with JPEG format

                    bmp.Save(ImageSignPath.Replace("\"c, IO.Path.DirectorySeparatorChar), System.Drawing.Imaging.ImageFormat.Jpeg)

                End Using

            End If

        Catch ex As Exception

            ' A failure saving the images is only reported; the database update below still runs.
            MessageBox.Show(ex.Message, "Logo Save")

        End Try

        Try

            ' An edited row already belongs to table_Dealer, so only a new row is added before the
            ' update.
            If useractivity = "A" Then
                table_Dealer.Rows.Add(dr_Dealer)
            End If

            ' The command builder's generated commands write both the added or changed dealer row
            ' and the cnt changes on the other rows.
            Adptr_Dealer.Update(table_Dealer)
            btn_AddNewDealer.Enabled = True
            savedealerflag = True

        Catch ex As OleDb.OleDbException
            ' Only OleDbException is caught here; any other exception from the update goes up to
            ' the calling click handler.
            MessageBox.Show(ex.Message + ", Table:Dealer_Mast, Source:" + ex.Errors.ToString)
        Finally
            If con.State = ConnectionState.Open Then con.Close()
        End Try
        If con.State = ConnectionState.Open Then con.Close()
    End Sub

    Private Sub btn_ShowDealerDetails_Click(sender As Object, e As EventArgs) Handles btn_ShowDealerDetails.Click
        ShowDealer()
    End Sub
    ''' <summary>
    ''' Opens the selected grid dealer in edit mode, fills the panel from its row, marks it with cnt
    ''' = 1 and saves that mark at once. It then loads the stored images and refreshes the payment
    ''' state. Under Resume Next, a field that fails to convert is skipped and the remaining steps
    ''' still run.
    ''' </summary>
    Public Sub ShowDealer()
        On Error Resume Next
        savedealerflag = False
        Panel1.Visible = False
        Panel2.Top = 0
        Panel2.Visible = True
        Panel2.BringToFront()
        useractivity = "E"
        btn_AddNewDealer.Enabled = False
        Dim mydDealer As String
        ' Zeroing every row before marking the chosen one keeps a single cnt = 1 row, which
        ' showdatagrid uses to restore the selection.
        If table_Dealer.Rows.Count > 0 Then
            For Each drCnt As DataRow In table_Dealer.Rows
                drCnt("cnt") = 0
            Next
        End If

        mydDealer = DataGridView1.CurrentRow.Cells.Item(0).Value.ToString
        Dim r_dealer() As DataRow = table_Dealer.Select("Dealer_Name = '" & mydDealer.Replace("'", "''") & "'")
        Dim dr As DataRow
        Dim lfloat As Single
        dr = r_dealer(0)
        Dim logoPath As String
        Dim signPath As String

        ' Clearing runs before filling, so panels and checkboxes disabled for the previous dealer
        ' are enabled again before showpaymentstatus decides afresh.
        cleardealerText()
        With dr
            txtDealer.Text = .Item("Dealer_Name")
            txtDAdd.Text = .Item("D_Add")
            txtJuris.Text = .Item("Jurisdiction")
            txtUpvibhagiya.Text = .Item("upvibhagiyaAdhi")
            txtDist.Text = .Item("Dist")
            txtMobile.Text = .Item("MobNo")
            txtGst.Text = .Item("GST_no")
            txtBankname.Text = .Item("BankName")
            txtAcname.Text = .Item("Account_Name")
            txtAcnum.Text = .Item("Account_Number")
            txtIfsc.Text = .Item("IFSC_Code")
            txtYojna.Text = .Item("scheme")
            txtProp.Text = .Item("OwnerName")

            .Item("cnt") = 1
            If .Item("PrintLabel") = True Then
                CheckPrinthead.Checked = True
            Else
                CheckPrinthead.Checked = False
            End If

            If .Item("Composition") = True Then
                CheckComposition.Checked = True
            Else
                CheckComposition.Checked = False
            End If

            If .Item("HSNCode") = True Then
                CheckHsn.Checked = True
            Else
                CheckHsn.Checked = False
            End If

            If .Item("InstChargeOn") = True Then
                CheckInstChargeOn.Checked = True
            Else
                CheckInstChargeOn.Checked = False
            End If

            If .Item("ShowBIS") = True Then
                CheckShowBIS.Checked = True
            Else
                CheckShowBIS.Checked = False
            End If

            ' A missing r_lat is treated as 1 when choosing the radio button to check.
            If IsDBNull(.Item("r_lat")) Then
                lfloat = 1
            Else
                lfloat = .Item("r_lat")

            End If

            ' A button whose caption is a number matches by caption; one with a non-numeric
            ' caption matches by its Tag instead. For example, r_lat 1.5 checks the button
            ' captioned "1.5".
            For Each rb As RadioButton In GroupBox2.Controls.OfType(Of RadioButton)()
                Dim buttonText As String = rb.Text
                Dim num As Single = 0.0
                If Single.TryParse(buttonText, num) Then
                    If CSng(rb.Text) = lfloat Then
                        rb.Checked = True
                        Exit For
                    End If
                Else
                    If Not rb.Tag Is Nothing Then
                        If CSng(rb.Tag) = lfloat Then
                            rb.Checked = True
                            Exit For
                        End If
                    End If
                End If

            Next
            If .Item("Ebzt") = 1 Then
                CheckEbzt.Checked = True
            Else
                CheckEbzt.Checked = False
            End If
            If .Item("r_pipe60") = 1 Then
                Check_Disc.Checked = True
            Else
                Check_Disc.Checked = False
            End If
            Dim myvar As Integer
            ' r_inline is checked against DBNull before conversion; a null value shows unchecked.
            If Not IsDBNull(dr.Item("r_inline")) Then
                ' Reading a database column from the record set
                myvar = Convert.ToInt32(dr.Item("r_inline"))
                If myvar = 1 Then
                    Chkr_inline.Checked = True
                Else
                    Chkr_inline.Checked = False
                End If
            Else
                Chkr_inline.Checked = False
            End If

            If .Item("RegOption") = 1 Then
                RadioButton1.Checked = True
            End If
            If .Item("RegOption") = 2 Then
                RadioButton2.Checked = True
            End If

            ' Reg_No is compared with the code calcRegNo builds from the details now in the boxes.
            ' A match locks the registration options and shows the second tab; any difference
            ' unlocks them and shows the first tab.
            If .Item("Reg_No") <> calcRegNo() Then
                TabControl1.SelectedIndex = 0
                unlockRegistration()
                If .Item("RegOption") = 1 Then
                    If .Item("RegOption") = 2 Then

                    End If
                End If
            Else
                TabControl1.SelectedIndex = 1
                lockRegistration()
            End If
        End With
        ' Writes the cnt changes made above, so the shown dealer is the one reselected after the
        ' next grid reload.
        Adptr_Dealer.Update(table_Dealer)
        logoPath = appPath + "\" + txtDealer.Text + "\logo.jpg"
        signPath = appPath + "\" + txtDealer.Text + "\sign.jpg"
        If IO.File.Exists(logoPath) Then
            ' The file bytes are copied into memory and then into a new Bitmap, so the file on
            ' disk is not held open and saveDealer can later delete and rewrite it.
            Using ms = New IO.MemoryStream(IO.File.ReadAllBytes(logoPath))
                Using srcimage As Image = Bitmap.FromStream(ms)
                    Dim myimage As Image = New Bitmap(srcimage)
                    PicLogo.Image = myimage
                End Using
            End Using
        Else
            PicLogo.Image = Nothing
        End If
        If IO.File.Exists(signPath) Then
            Using ms = New IO.MemoryStream(IO.File.ReadAllBytes(signPath))
                Using srcimage As Image = Bitmap.FromStream(ms)
                    Dim myimage As Image = New Bitmap(srcimage)
                    PicSign.Image = myimage
                End Using
            End Using
        Else
            PicSign.Image = Nothing
        End If
        showpaymentstatus()

    End Sub
    ''' <summary>
    ''' Loads this dealer's Payment_Mast rows into ds3 and shows them in DataGridView2. It then sets
    ''' which panels and checkboxes stay editable, based on whether any payment exists and whether a
    ''' One Time Registration has been paid.
    ''' </summary>
    Private Sub showpaymentstatus()
        Try


            ds3.Clear()
            con.Open()
            Dim select_cmd As OleDb.OleDbCommand = New OleDb.OleDbCommand
            select_cmd.Connection = con
            select_cmd.CommandText = "Select * from Payment_Mast where Dealer_Name=?"
            ' The dealer name is passed as a positional parameter; OleDb binds by the order of the
            ' question marks, not by the parameter's name.
            select_cmd.Parameters.AddWithValue("@Dealer_Name", txtDealer.Text)
            Adptr_Irrigation3.SelectCommand = select_cmd
            Adptr_Irrigation3.Fill(ds3, "payment")
            con.Close()
            ' Any payment record freezes the dealer detail group, so its details can no longer be
            ' edited once payments exist.
            If ds3.Tables("payment").Rows.Count > 0 Then
                GroupBox1.Enabled = False
            Else
                GroupBox1.Enabled = True
            End If

            DataGridView2.DataSource = Nothing
            DataGridView2.DataSource = ds3.Tables("payment")
            For Each col As DataGridViewColumn In DataGridView2.Columns
                If col.Name = "Dealer_Name" Or col.Name = "Sr_No" Or col.Name = "Jurisdiction" Or col.Name = "Dist" Or col.Name = "MobNo" Or col.Name = "GST_no" Then
                    col.Visible = False
                Else
                    col.Visible = True
                End If
            Next
            DataGridView2.Columns("pDate").HeaderText = "दिनांक"
            DataGridView2.Columns("amount").HeaderText = "रक्कम"
            DataGridView2.Columns("mahadbt").HeaderText = "महा dbt"
            DataGridView2.Columns("pokra").HeaderText = "पोकरा"
            DataGridView2.Columns("pfor").HeaderText = "तपशील"
            DataGridView2.Columns("orderId").HeaderText = "Order Id"
            DataGridView2.Columns("reg_no").HeaderText = "Reg. No."

            DataGridView2.Columns("amount").Width = 70
            DataGridView2.Columns("mahadbt").Width = 50
            DataGridView2.Columns("pokra").Width = 50
            DataGridView2.Columns("pfor").Width = 130
            Dim myPaidOneTimeFlag As Boolean = False
            cmb_reg_no.Items.Clear()
            Dim max_ind As Integer = ds3.Tables("payment").Rows.Count - 1
            If ds3.Tables("payment").Rows.Count > 0 Then
                Dim mydate As Integer
                ' Walks the rows from last to first, so the combo box entries from the last
                ' payment row in table order come first, and that entry is selected below.
                For mydate = max_ind To 0 Step -1
                    If ds3.Tables("payment").Rows(mydate)("pfor").ToString = "One Time Registration" Then
                        myPaidOneTimeFlag = True

                        Dim mytext2charge As String = ""
                        ' The label shows which schemes that row paid for: both flags give
                        ' "MahaDBT + Pokra", one flag gives that scheme's name, and neither gives
                        ' an empty label.
                        If ds3.Tables("payment").Rows(mydate)("mahadbt") = True And ds3.Tables("payment").Rows(mydate)("pokra") = True Then
                            mytext2charge = "MahaDBT + Pokra"
                        Else
                            If ds3.Tables("payment").Rows(mydate)("mahadbt") = True Then
                                mytext2charge = "MahaDBT"
                            End If
                            If ds3.Tables("payment").Rows(mydate)("pokra") = True Then
                                mytext2charge = "Pokra"
                            End If
                        End If
                        Dim myvalue As Integer = ds3.Tables("payment").Rows(mydate)("reg_no")
                        ' Each registration row adds two entries with the same reg_no, one for the
                        ' schemes paid and one for both. The AMC renewal buttons pass the chosen
                        ' entry's text and value to the payment dialog.
                        cmb_reg_no.Items.Add(New ListItem(mytext2charge, myvalue))
                        cmb_reg_no.Items.Add(New ListItem("MahaDBT + Pokra", myvalue))

                        ' A scheme already paid for stays checked and locked, so it can't be paid
                        ' for again through the registration dialog.
                        If ds3.Tables("payment").Rows(mydate)("mahadbt") = True Then
                            CheckBox1.Checked = True
                            CheckBox1.Enabled = False
                        End If
                        If ds3.Tables("payment").Rows(mydate)("pokra") = True Then
                            CheckBox2.Checked = True
                            CheckBox2.Enabled = False
                        End If
                        Panel7.Enabled = False
                    End If

                Next mydate
                If cmb_reg_no.Items.Count > 0 Then
                    cmb_reg_no.SelectedIndex = 0
                End If
            End If
            ' Without a One Time Registration payment, Panel6 is disabled; this overrides the
            ' enabling done by unlockRegistration in ShowDealer.
            If myPaidOneTimeFlag = False Then
                Panel6.Enabled = False
            End If

        Catch ex As Exception
            MessageBox.Show("Error: " + ex.Message, "showpaymentstatus")
        Finally
            If con.State = ConnectionState.Open Then con.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Concatenates the character codes of the first two characters of the name, address, mobile,
    ''' jurisdiction and district. For example, "Shree", "Pune", "98…", "Ha…" and "Pu…" give 83 104
    ''' 80 117 57 56 72 97 80 117, written together as "83104801175756729780117". Any of those boxes
    ''' with fewer than two characters makes Substring throw.
    ''' </summary>
    Public Function calcRegNo() As String
        calcRegNo = Asc(txtDealer.Text.Substring(0, 1)) & Asc(txtDealer.Text.Substring(1, 1)) & Asc(txtDAdd.Text.Substring(0, 1)) & Asc(txtDAdd.Text.Substring(1, 1)) & Asc(txtMobile.Text.Substring(0, 1)) & Asc(txtMobile.Text.Substring(1, 1)) & Asc(txtJuris.Text.Substring(0, 1)) & Asc(txtJuris.Text.Substring(1, 1)) & Asc(txtDist.Text.Substring(0, 1)) & Asc(txtDist.Text.Substring(1, 1))
    End Function

    Public Sub lockRegistration()
        RadioButton1.Enabled = False
        RadioButton2.Enabled = False
        Panel5.Enabled = False
        Panel6.Enabled = False
    End Sub

    Public Sub unlockRegistration()
        RadioButton1.Enabled = True
        RadioButton2.Enabled = True
        Panel5.Enabled = True
        Panel6.Enabled = True
    End Sub


    Public Sub cleardealerText()
        ' Only text boxes placed directly in GroupBox1 are cleared; boxes inside nested containers
        ' keep their text.
        For Each txt As TextBox In GroupBox1.Controls.OfType(Of TextBox)()
            txt.Text = ""
        Next
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        CheckBox1.Checked = False
        CheckBox2.Checked = False
        CheckPrinthead.Checked = False
        CheckComposition.Checked = False
        CheckHsn.Checked = False

        ' Undoes the locks that showpaymentstatus may have applied for the previously shown
        ' dealer.
        CheckBox1.Enabled = True
        CheckBox2.Enabled = True
        Panel5.Enabled = True
        Panel6.Enabled = True
        Panel7.Enabled = True
    End Sub


    Private Sub btn_browseLogo_Click(sender As Object, e As EventArgs) Handles btn_browseLogo.Click
        Dim dialog As New OpenFileDialog
        dialog.Filter = "Image Files (*.bmp;*.jpg;*.jpeg,*.png)|*.bmp;*.jpg;*.jpeg;*.png"
        If dialog.ShowDialog() = DialogResult.OK Then
            ' The image is copied through a memory stream into a new Bitmap, so the chosen file is
            ' not left locked once the using block ends.
            Using ms As New IO.MemoryStream(IO.File.ReadAllBytes(dialog.FileName)), srcimage As Image = Image.FromStream(ms)
                Me.PicLogo.Image = New Bitmap(srcimage)
            End Using
        End If

    End Sub
    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ShowDealer()
        End If
    End Sub

    Private Sub DataGridView1_DoubleClick(sender As Object, e As EventArgs) Handles DataGridView1.DoubleClick
        ShowDealer()
    End Sub
    ''' <summary>
    ''' Pings the host in the ServerIP setting and reports whether the reply status is Success;
    ''' Resume Next keeps a failed ping from raising an error here.
    ''' </summary>
    Public Function checkInternetConnection() As Boolean
        On Error Resume Next
        Dim ping As New Ping
        Dim server As String = My.Settings.ServerIP
        Dim pr As PingReply = ping.Send(server)
        If pr.Status = IPStatus.Success Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub Btn_DealerCd_Click(sender As Object, e As EventArgs) Handles Btn_DealerCd.Click
        ' A ping check runs first, so the dealer code lookup is never attempted while the server
        ' does not answer.
        If checkInternetConnection() = False Then
            MessageBox.Show("No Internet Connection or Server is down", "https://dealer-service.example")
            Exit Sub
        End If
        Try
            Using client As New Net.WebClient()
                ' The code is URL-escaped before it goes into the query string, so spaces or & in
                ' the code cannot break the request.
                Dim myDealer As String = Uri.EscapeDataString(tbDealercode.Text)
                Dim htmlCode As String = client.DownloadString(My.Settings.DealerServiceUrl & "/getdealermob2.php?dcode=" & myDealer)
                ' The raw service reply becomes the help number. Any reply other than the exact
                ' "Invalid Code" text counts as success, locks the code and runs the owner save.
                lblHelpNo.Text = htmlCode
                If Not htmlCode = "Invalid Code" Then
                    tbDealercode.Enabled = False
                    Btn_DealerCd.Enabled = False
                    btn_SaveOwner.PerformClick()
                Else
                    tbDealercode.Enabled = True
                    Btn_DealerCd.Enabled = True
                End If
            End Using
        Catch ex As Exception
            MessageBox.Show("Error: " + ex.Message, "https://dealer-service.example")
        End Try

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Each payment button saves the dealer first and opens the dialog only on success, so a
        ' payment is never started for unsaved details.
        saveDealer()
        If savedealerflag = False Then
            Exit Sub
        Else
            btn_AddNewDealer.Enabled = True
            frm_payment.lblDealer.Text = txtDealer.Text
            RadioButton1.Checked = True
            frm_payment.CheckBox1.Checked = CheckBox1.Checked
            frm_payment.CheckBox2.Checked = CheckBox2.Checked
            ' The Tag string tells the dialog which kind of payment to take.
            frm_payment.Tag = "One time Registration"
            frm_payment.ShowDialog()
        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        saveDealer()
        If savedealerflag = False Then
            Exit Sub
        Else
            frm_payment.lblDealer.Text = txtDealer.Text
            RadioButton2.Checked = True
            frm_payment.Tag = "Per File Recharge"
            frm_payment.ShowDialog()
        End If

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' An AMC renewal needs a reg_no entry, which showpaymentstatus adds only for dealers with
        ' a One Time Registration payment.
        If cmb_reg_no.SelectedItem Is Nothing Then
            MessageBox.Show("Not valid AMC", Me.Text)
            Exit Sub
        End If

        saveDealer()
        If savedealerflag = False Then
            Exit Sub
        Else
            btn_AddNewDealer.Enabled = True
            frm_payment.lblDealer.Text = txtDealer.Text
            RadioButton3.Checked = True
            frm_payment.LblAMCType.Text = cmb_reg_no.SelectedItem.Text
            ' The dialog receives the selected entry's reg_no through the label's Tag.
            frm_payment.LblAMCType.Tag = cmb_reg_no.SelectedItem.value
            frm_payment.Tag = "AMC Renewal"
            frm_payment.ShowDialog()
        End If
    End Sub
    Private Sub createtableDealer()

        Try
            ' The connection is opened only when it isn't open already, and it is closed in every
            ' path before returning.
            If con.State <> ConnectionState.Open Then con.Open()
            table_Dealer = New DataTable()
            Dim query As String = "Select * from Dealer_Mast"

            ' Both statements follow Then on this single line, so the adapter and its command
            ' builder are created together, only while builderDealer is still Nothing.
            If builderDealer Is Nothing Then Adptr_Dealer = New OleDb.OleDbDataAdapter(query, con) : builderDealer = New OleDb.OleDbCommandBuilder(Adptr_Dealer)
            Adptr_Dealer.Fill(table_Dealer)
            con.Close()

        Catch ex As Exception
            MessageBox.Show("Error: " + ex.Message, "createtableirrig")
        Finally
            If con.State <> ConnectionState.Closed Then con.Close()
        End Try

    End Sub

    Private Sub btn_DeleteDealer_Click(sender As Object, e As EventArgs) Handles btn_DeleteDealer.Click
        ' Returns at once when no grid row is current, for example when the dealer list is empty.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        Dim mydDealer As String
        mydDealer = DataGridView1.CurrentRow.Cells.Item(0).Value.ToString
        Dim query As String = "SELECT * FROM Payment_Mast WHERE Dealer_Name=?"
        Dim hasRows As Boolean = False

        ' Only checks whether any payment row exists for this name; the reader is closed before
        ' the connection.
        Using command As New OleDb.OleDbCommand(query, con)
            command.Parameters.AddWithValue("@Dealer_Name", mydDealer)
            con.Open()
            Dim reader As OleDb.OleDbDataReader = command.ExecuteReader()
            hasRows = reader.HasRows
            reader.Close()
            con.Close()
        End Using
        ' Dealers with payment records can't be deleted, except the one dealer whose name is given
        ' literally here.
        If Not mydDealer = "भारत इरिगेशन" Then
            If hasRows = True Then
                MessageBox.Show("'" & mydDealer & "' ह्या डीलर चे रेकॉर्ड delete करू शकत नाही.", "Delete Dealer ?")
                Exit Sub
            End If
        End If

        If MessageBox.Show("खरंच '" & mydDealer & "' ह्या डीलर ची files सहित सर्व माहिती नष्ट करायची आहे का?", "Delete Dealer?", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            ' Deletes every Dealer_Mast row with this name, after the user confirms, and then
            ' reloads the grid.
            Dim myString As String = "DELETE FROM Dealer_Mast WHERE Dealer_Name = ?"
            con.Open()
            Dim myCommand As New OleDb.OleDbCommand(myString, con)
            myCommand.Parameters.AddWithValue("@Dealer_Name", mydDealer)
            myCommand.ExecuteNonQuery()
            con.Close()
            showdatagrid()
        End If

    End Sub

    Private Sub frm_Registration_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Shows the menu form again whenever this form closes; the Closed handler may still end
        ' the application afterwards.
        frm_menu.Show()
    End Sub
    ''' <summary>
    ''' Item for cmb_reg_no: Text is what the combo box shows through ToString, and Value carries
    ''' the payment row's reg_no.
    ''' </summary>
    Public Class ListItem
        Public Property Text As String
        Public Property Value As Integer
        Public Sub New(text As String, value As Integer)
            Me.Text = text
            Me.Value = value
        End Sub
        Public Overrides Function ToString() As String
            Return Me.Text
        End Function
    End Class
    ''' <summary>
    ''' Pressing Enter moves through the dealer boxes in this order: name, sub-division,
    ''' jurisdiction, address, GST, district, owner, mobile, then the save button.
    ''' </summary>
    Private Sub txtDealer_KeyDown(sender As Object, e As KeyEventArgs) Handles txtDealer.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtUpvibhagiya.Focus()
        End If
    End Sub

    Private Sub txtUpvibhagiya_KeyDown(sender As Object, e As KeyEventArgs) Handles txtUpvibhagiya.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtJuris.Focus()
        End If
    End Sub

    Private Sub txtJuris_KeyDown(sender As Object, e As KeyEventArgs) Handles txtJuris.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtDAdd.Focus()
        End If
    End Sub

    Private Sub txtDAdd_KeyDown(sender As Object, e As KeyEventArgs) Handles txtDAdd.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtGst.Focus()
        End If
    End Sub

    Private Sub txtGst_KeyDown(sender As Object, e As KeyEventArgs) Handles txtGst.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtDist.Focus()
        End If
    End Sub

    Private Sub txtDist_KeyDown(sender As Object, e As KeyEventArgs) Handles txtDist.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtProp.Focus()
        End If
    End Sub

    Private Sub txtProp_KeyDown(sender As Object, e As KeyEventArgs) Handles txtProp.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            txtMobile.Focus()
        End If
    End Sub

    Private Sub txtMobile_KeyDown(sender As Object, e As KeyEventArgs) Handles txtMobile.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            btn_SaveDealer.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same save-then-open flow as the other payment buttons, tagged for a reports recharge; no
    ''' Handles clause ties this handler to a control.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs)
        saveDealer()
        If savedealerflag = False Then
            Exit Sub
        Else
            frm_payment.lblDealer.Text = txtDealer.Text
            frm_payment.Tag = "Reports Recharge"
            frm_payment.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Same one-time registration flow as Button1_Click, but through frm_payment2, which also
    ''' receives the enabled state of the scheme checkboxes.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        saveDealer()
        If savedealerflag = False Then
            Exit Sub
        Else
            btn_AddNewDealer.Enabled = True
            frm_payment2.lblDealer.Text = txtDealer.Text
            RadioButton1.Checked = True
            frm_payment2.CheckBox1.Checked = CheckBox1.Checked
            frm_payment2.CheckBox2.Checked = CheckBox2.Checked
            ' Handed over before the dialog: while it shows, Mono reports this form's controls as disabled.
            frm_payment2.CheckBox1.Enabled = CheckBox1.Enabled
            frm_payment2.CheckBox2.Enabled = CheckBox2.Enabled
            frm_payment2.Tag = "One time Registration"
            frm_payment2.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' AMC renewal through frm_payment2; it needs a selected reg_no entry, just as Button3_Click
    ''' does.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If cmb_reg_no.SelectedItem Is Nothing Then
            MessageBox.Show("Not valid AMC", Me.Text)
            Exit Sub
        End If

        saveDealer()
        If savedealerflag = False Then
            Exit Sub
        Else
            btn_AddNewDealer.Enabled = True
            frm_payment2.lblDealer.Text = txtDealer.Text
            RadioButton3.Checked = True
            frm_payment2.LblAMCType.Text = cmb_reg_no.SelectedItem.Text
            frm_payment2.LblAMCType.Tag = cmb_reg_no.SelectedItem.value
            frm_payment2.Tag = "AMC Renewal"
            frm_payment2.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Per-file recharge through frm_payment2, marking RadioButton2 as the chosen option before the
    ''' dialog opens.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        saveDealer()
        If savedealerflag = False Then
            Exit Sub
        Else
            frm_payment2.lblDealer.Text = txtDealer.Text
            RadioButton2.Checked = True
            frm_payment2.Tag = "Per File Recharge"
            frm_payment2.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Reports recharge through frm_payment2, with no Handles clause, like Button4_Click.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs)
        saveDealer()
        If savedealerflag = False Then
            Exit Sub
        Else
            frm_payment2.lblDealer.Text = txtDealer.Text
            frm_payment2.Tag = "Reports Recharge"
            frm_payment2.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Each of these buttons sets its own background colour for GroupBox2 when checked; unchecking
    ''' does nothing, so the colour always follows the last button checked.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked = True Then
            GroupBox2.BackColor = Color.FromArgb(150, 250, 180)
        End If
    End Sub
    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked = True Then
            GroupBox2.BackColor = Color.FromArgb(150, 220, 180)
        End If
    End Sub
    Private Sub RadioButton6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked = True Then
            GroupBox2.BackColor = Color.FromArgb(150, 200, 180)
        End If
    End Sub

    Private Sub RadioButton7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton7.CheckedChanged
        If RadioButton7.Checked = True Then
            GroupBox2.BackColor = Color.FromArgb(0, 180, 120)
        End If
    End Sub

    Private Sub RadioButton8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton8.CheckedChanged
        If RadioButton8.Checked = True Then
            GroupBox2.BackColor = Color.FromArgb(0, 130, 100)
        End If
    End Sub
    ''' <summary>
    ''' Loads the signature the same way as btn_browseLogo_Click loads the logo, so the file isn't
    ''' kept locked.
    ''' </summary>
    Private Sub btn_browseSign_Click(sender As Object, e As EventArgs) Handles btn_browseSign.Click
        Dim dialog As New OpenFileDialog
        dialog.Filter = "Image Files (*.bmp;*.jpg;*.jpeg,*.png)|*.bmp;*.jpg;*.jpeg;*.png"
        If dialog.ShowDialog() = DialogResult.OK Then
            Using ms As New IO.MemoryStream(IO.File.ReadAllBytes(dialog.FileName)), srcimage As Image = Image.FromStream(ms)
                Me.PicSign.Image = New Bitmap(srcimage)
            End Using
        End If

    End Sub
    ''' <summary>
    ''' Clearing the picture removes the stored logo at the next saveDealer, which deletes the file
    ''' and writes no new one.
    ''' </summary>
    Private Sub Btn_clearLogo_Click(sender As Object, e As EventArgs) Handles Btn_clearLogo.Click
        PicLogo.Image = Nothing
    End Sub

    ''' <summary>
    ''' Clearing the picture removes the stored signature at the next saveDealer, which deletes the
    ''' file and writes no new one.
    ''' </summary>
    Private Sub Btn_clearSign_Click(sender As Object, e As EventArgs) Handles Btn_clearSign.Click
        PicSign.Image = Nothing
    End Sub
End Class
