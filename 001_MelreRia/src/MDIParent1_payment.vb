' Works out the selected dealer's payment status and shows it on the main MDI form. It also routes
' this form's menu, button and keyboard events to child forms and data fields. showpaymentstatus
' reads the dealer's Payment_Mast rows and derives yearly registration dates and purchased file
' counts. It subtracts the subsidy cases already stored in Irrig and writes the result to
' lblExpiry and the status bar; it runs on every scheme change. store_yojana saves the chosen
' scheme index in sentemail when the user commits a choice. Both data methods share the
' class-level connection con and open and close it themselves, so con must be closed when they
' start.
Imports System.Data.OleDb
Imports System.IO
Partial Public Class MDIParent1
    Inherits Form

    ''' <summary>
    ''' Walks the dealer's payment rows once to collect two kinds of facts: registration dates per
    ''' scheme from "One Time Registration" and "AMC Renewal" rows, and purchased file counts from
    ''' the "Recharge N files" rows. A registration counts as valid for 365 days from its payment
    ''' date. For the scheme selected in cmb_Yojna, it either reports validity and returns, or
    ''' reports expiry or absence and goes on to the file balance: purchased total minus matching
    ''' Irrig rows. Every Exit Sub still passes through Finally, which closes con.
    ''' </summary>
    Private Sub showpaymentstatus()

        Try

            Dim adp As New OleDbDataAdapter
            Dim cmd As New OleDbCommand
            Dim ds As New DataSet

            Dim maharegdate, pokraregdate As Date

            ds.Clear()
            ' con is shared with the rest of the form; OleDbConnection.Open throws if it is
            ' already open, and the Catch below would then show that error instead of a status.
            con.Open()

            cmd.Connection = con
            cmd.CommandText = "SELECT * FROM Payment_Mast WHERE Dealer_Name=@Dealer"
            ' OleDb binds parameters by position, not by name, so "@Dealer" matches only because
            ' it is the single placeholder in the command text.
            cmd.Parameters.AddWithValue("@Dealer", cmbDealer.Text)
            adp.SelectCommand = cmd
            adp.Fill(ds, "payment")
            con.Close()

            ' Set to True once any registration or renewal row for that scheme is seen; the
            ' matching date variable is assigned only together with its flag.
            Dim is_REG_mahadbt_paympara, is_REG_pokra_paympara As Boolean
            is_REG_mahadbt_paympara = False
            is_REG_pokra_paympara = False

            Dim maha15_30_50_100 As Integer = 0 'मग%ति तारीख गणना आवश्यक नाही.. एवढ्या फाईल्स स्वीकारल्यासनंतरही आपण गणना करत आहोत.. त्यामुळे एकदा एवढ्या फाईल्स स्वीकारल्यात की एवढ्या फाईल्स संपलेल्या आहेत.
            ' Three counters of purchased files: maha15_30_50_100 holds recharges bought for both
            ' schemes in one row, while the two ...Filesremainingstatus counters hold recharges
            ' bought for a single scheme.
            Dim maha15_30_50Filesremainingstatus As Integer = 0
            Dim pokra15_30_50Filesremainingstatus As Integer = 0

            ' ddate is never reassigned below, so Lbl_DateR always shows this fixed value; the
            ' same literal is the cut-off that the registration date checks compare against.
            Dim ddate As Date
            ddate = "01/01/1977"

            ' Read once, so every expiry comparison in this call uses the same moment.
            Dim TdyDate As Date
            TdyDate = Date.Now

            Dim ISMAHADBT_REGISTERED, ISPOKRA_REGISTERED As Boolean
            ISMAHADBT_REGISTERED = False
            ISPOKRA_REGISTERED = False
            ' Outputs are reset first, so a dealer with no rows or an early exit never shows text
            ' left over from the previous dealer or scheme.
            lblExpiry.Visible = False
            ToolStripStatusLabel.Text = ""
            dealerregtype = ""

            ' A dealer with no payment rows at all skips everything below and gets "Not
            ' Registered" from the final Else.
            If ds.Tables("payment").Rows.Count > 0 Then

                For Each row As DataRow In ds.Tables("payment").Rows
                    ' Trim lets values with stray surrounding spaces still match the exact
                    ' literals tested below.
                    Dim paymentfor As String = row("pfor").ToString().Trim()
                    ' A null pDate cannot convert to Date, so such a row throws and the Catch
                    ' reports it as an error.
                    Dim paymentDate As Date = row("pDate")

                    ' Rows arrive in whatever order the provider returns them, since the query has
                    ' no ORDER BY; with several registration or renewal rows, the one read last
                    ' sets the date, not necessarily the newest.
                    If paymentfor = "One Time Registration" Or paymentfor = "AMC Renewal" Then
                        ' The flag column is converted to Boolean implicitly; a null flag throws
                        ' and ends the method through the Catch.
                        If row("mahadbt") Then
                            dealerregtype = "महा DBT"
                            maharegdate = paymentDate
                            is_REG_mahadbt_paympara = True
                        End If
                        ' Tested independently of the mahadbt flag, so one row with both flags
                        ' registers both schemes with the same date, and dealerregtype ends as
                        ' "पोकरा" because this assignment comes second.
                        If row("pokra") Then
                            dealerregtype = "पोकरा"
                            pokraregdate = paymentDate
                            is_REG_pokra_paympara = True
                        End If
                    End If
                    ' A row with both flags goes only to the shared counter, never to the
                    ' per-scheme ones. Example: "Recharge 15 files" with both flags, "Recharge 30
                    ' files" with mahadbt only and "Recharge 50 files" with pokra only give 15, 30
                    ' and 50 in the three counters. A pfor value outside the five listed sizes
                    ' adds nothing.
                    If paymentfor = "Recharge 15 files" Then
                        If CBool(row("mahadbt")) And CBool(row("pokra")) Then
                            maha15_30_50_100 += 15
                        Else
                            If row("mahadbt") Then
                                maha15_30_50Filesremainingstatus += 15
                            End If
                            If row("pokra") Then
                                pokra15_30_50Filesremainingstatus += 15
                            End If
                        End If

                    ElseIf paymentfor = "Recharge 30 files" Then
                        If CBool(row("mahadbt")) And CBool(row("pokra")) Then
                            maha15_30_50_100 += 30
                        Else
                            If row("mahadbt") Then
                                maha15_30_50Filesremainingstatus += 30
                            End If
                            If row("pokra") Then
                                pokra15_30_50Filesremainingstatus += 30
                            End If
                        End If
                    ElseIf paymentfor = "Recharge 50 files" Then
                        If CBool(row("mahadbt")) And CBool(row("pokra")) Then
                            maha15_30_50_100 += 50
                        Else
                            If row("mahadbt") Then
                                maha15_30_50Filesremainingstatus += 50
                            End If
                            If row("pokra") Then
                                pokra15_30_50Filesremainingstatus += 50
                            End If
                        End If
                    ElseIf paymentfor = "Recharge 100 files" Then
                        If CBool(row("mahadbt")) And CBool(row("pokra")) Then
                            maha15_30_50_100 += 100
                        Else
                            If row("mahadbt") Then
                                maha15_30_50Filesremainingstatus += 100
                            End If
                            If row("pokra") Then
                                pokra15_30_50Filesremainingstatus += 100
                            End If
                        End If
                    ElseIf paymentfor = "Recharge 81 files" Then
                        If CBool(row("mahadbt")) And CBool(row("pokra")) Then
                            maha15_30_50_100 += 81
                        Else
                            If row("mahadbt") Then
                                maha15_30_50Filesremainingstatus += 81
                            End If
                            If row("pokra") Then
                                pokra15_30_50Filesremainingstatus += 81
                            End If
                        End If
                    End If

                Next row

                Lbl_DateR.Text = ddate.ToString()

                ' An unassigned Date holds Date.MinValue, which is earlier than the cut-off, so
                ' each picker moves only when a registration row supplied a date; the value shown
                ' is the expiry, 365 days after payment.
                If maharegdate > #01/01/1977# Then
                    DateTimePicker1.Value = maharegdate.AddDays(365)
                End If

                If pokraregdate > #01/01/1977# Then
                    DateTimePicker2.Value = pokraregdate.AddDays(365)

                End If

                ToolStripStatusLabel.Text = ""
                ' Reached only with at least one registration row; each scheme block acts only
                ' when cmb_Yojna names that scheme, so a registration for the other scheme alone
                ' falls through to the file check.
                If is_REG_mahadbt_paympara Or is_REG_pokra_paympara Then
                    If is_REG_mahadbt_paympara Then
                        If cmb_Yojna.Text = "महा DBT" Then
                            dealerregtype = "महा DBT"

                            ' The flag guarantees maharegdate came from a row, so this fires only
                            ' when that row's pDate is earlier than the cut-off.
                            If maharegdate < #01/01/1977# Then
                                lblExpiry.Text = "Not Registered for महा DBT"
                                lblExpiry.Visible = True
                                ToolStripStatusLabel.Text = lblExpiry.Text
                                Exit Sub
                            End If

                            ' Example: paid at moment D, any time after D plus 365 days counts as
                            ' expired. An expired registration does not return, so the पोकरा
                            ' block, the title check and the file balance still run and may
                            ' overwrite the status bar.
                            If TdyDate > maharegdate.AddDays(365) Then
                                lblExpiry.Text = "महा DBT Registration Expired"
                                lblExpiry.Visible = True
                            Else
                                ' A valid registration returns here, so the file balance is
                                ' neither computed nor shown for that scheme.
                                ToolStripStatusLabel.Text = "महा DBT Valid till: " & maharegdate.AddDays(365).ToString("dd/MM/yyyy")
                                ISMAHADBT_REGISTERED = True
                                Exit Sub
                            End If
                        End If
                    End If
                    ' Mirrors the महा DBT block, using pokraregdate and the पोकरा entry of
                    ' cmb_Yojna.
                    If is_REG_pokra_paympara Then
                        If cmb_Yojna.Text = "पोकरा" Then
                            dealerregtype = "पोकरा"

                            If pokraregdate < #01/01/1977# Then
                                lblExpiry.Text = "Not Registered for पोकरा"
                                lblExpiry.Visible = True
                                ToolStripStatusLabel.Text = lblExpiry.Text
                                Exit Sub
                            End If

                            If TdyDate > pokraregdate.AddDays(365) Then
                                lblExpiry.Text = "पोकरा Registration Expired"
                                lblExpiry.Visible = True
                            Else
                                ToolStripStatusLabel.Text = "पोकरा Valid till: " & pokraregdate.AddDays(365).ToString("dd/MM/yyyy")
                                ISPOKRA_REGISTERED = True
                                Exit Sub
                            End If
                        End If
                    End If

                    ' Only for these two form titles does a lapse of both schemes show
                    ' "Registration Expired"; a scheme never registered counts as lapsed here,
                    ' since Date.MinValue plus 365 days is long past.
                    If Trim(lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Or Trim(lblTitle.Text) = "किरकोळ विक्री" Then
                        If TdyDate > maharegdate.AddDays(365) And TdyDate > pokraregdate.AddDays(365) Then
                            lblExpiry.Text = "Registration Expired"
                            lblExpiry.Visible = True
                        Else

                        End If
                    Else

                    End If
                Else

                End If

                ' Reached after an expired registration, a registration for the other scheme, or
                ' no registration at all; the file balance is checked only when at least one
                ' recharge was bought.
                If maha15_30_50_100 + maha15_30_50Filesremainingstatus + pokra15_30_50Filesremainingstatus > 0 Then
                    Dim maha15_30_50ds As New DataSet
                    Dim maha15_30_50Adapter As OleDbDataAdapter
                    Dim maha15_30_50Command As New OleDbCommand


                    ' Each following If replaces the command, so the last positive counter picks
                    ' the query: पोकरा-only beats महा DBT-only, which beats the shared one. That
                    ' filter decides which Irrig rows count as used files.
                    If maha15_30_50_100 > 0 Then
                        maha15_30_50Command = New OleDbCommand("SELECT * FROM Irrig WHERE Dukan_name=@Dealer AND ProjectType='सबसिडी प्रकरणे'", con)
                        maha15_30_50Command.Parameters.AddWithValue("@Dealer", cmbDealer.Text)
                    End If
                    If maha15_30_50Filesremainingstatus > 0 Then
                        maha15_30_50Command = New OleDbCommand("SELECT * FROM Irrig WHERE Dukan_name=@Dealer AND ProjectType='सबसिडी प्रकरणे' AND Yojna='महा DBT'", con)
                        maha15_30_50Command.Parameters.AddWithValue("@Dealer", cmbDealer.Text)
                    End If
                    If pokra15_30_50Filesremainingstatus > 0 Then
                        maha15_30_50Command = New OleDbCommand("SELECT * FROM Irrig WHERE Dukan_name=@Dealer AND ProjectType='सबसिडी प्रकरणे' AND Yojna='पोकरा'", con)
                        maha15_30_50Command.Parameters.AddWithValue("@Dealer", cmbDealer.Text)
                    End If
                    ' con was closed above; Fill opens a closed connection itself and closes it
                    ' again when done.
                    maha15_30_50Adapter = New OleDbDataAdapter(maha15_30_50Command)
                    maha15_30_50Adapter.Fill(maha15_30_50ds, "Irrig") 'केवढा १५, ३०, ५० नाही

                    ' Each Irrig row that passed the chosen filter counts as one file already
                    ' used.
                    Dim dealer_sevafile_entry As Integer = maha15_30_50ds.Tables("Irrig").Rows.Count

                    ' Subtracts from the sum of all three counters, whichever query was chosen.
                    ' Example: 15 shared plus 30 महा DBT-only files give 45; with 12 matching
                    ' Irrig rows the balance is 33. The result can go below zero and is displayed
                    ' as it is.
                    Dim dealer_15_30_50_remainingfiles As Integer = maha15_30_50_100 + maha15_30_50Filesremainingstatus + pokra15_30_50Filesremainingstatus - dealer_sevafile_entry
                    ' For महा DBT only shared and महा DBT-only recharges count; if both are zero
                    ' the method stops with "No File Recharge Found", even when पोकरा-only files
                    ' exist.
                    If cmb_Yojna.Text = "महा DBT" Then
                        If maha15_30_50_100 + maha15_30_50Filesremainingstatus = 0 And cmb_Yojna.Text = "महा DBT" Then
                            lblExpiry.Text = "No File Recharge Found"
                            lblExpiry.Visible = True
                            ToolStripStatusLabel.Text = lblExpiry.Text
                            Exit Sub
                        Else
                            ToolStripStatusLabel.Text = "Remaining Files: " & dealer_15_30_50_remainingfiles.ToString
                        End If
                    End If
                    ' Same test for पोकरा, using the shared and पोकरा-only counters.
                    If cmb_Yojna.Text = "पोकरा" Then
                        If maha15_30_50_100 + pokra15_30_50Filesremainingstatus = 0 Then
                            lblExpiry.Text = "No File Recharge Found"
                            lblExpiry.Visible = True
                            ToolStripStatusLabel.Text = lblExpiry.Text
                            Exit Sub
                        Else
                            ToolStripStatusLabel.Text = "Remaining Files: " & dealer_15_30_50_remainingfiles.ToString
                        End If
                    End If

                    ' Zero or fewer remaining files marks the recharge as used up, while the
                    ' status bar still shows the number itself.
                    If dealer_15_30_50_remainingfiles <= 0 Then
                        lblExpiry.Text = "File Recharge Expired"
                        lblExpiry.Visible = True
                    End If
                    ' Written on every path that reaches this point, including a cmb_Yojna text
                    ' matching neither scheme.
                    ToolStripStatusLabel.Text = "Remaining Files: " & dealer_15_30_50_remainingfiles.ToString
                Else
                    ' With no recharges, a registration row for the selected scheme leaves
                    ' whatever the registration checks already showed; every other case becomes
                    ' "Not Registered".
                    If cmb_Yojna.Text = "महा DBT" And is_REG_mahadbt_paympara = True Then
                        Exit Sub
                    End If
                    If cmb_Yojna.Text = "पोकरा" And is_REG_pokra_paympara = True Then
                        Exit Sub
                    End If
                    lblExpiry.Text = "Not Registered"
                    lblExpiry.Visible = True
                    ToolStripStatusLabel.Text = lblExpiry.Text
                End If

            Else
                lblExpiry.Text = "Not Registered"
                lblExpiry.Visible = True
                ToolStripStatusLabel.Text = lblExpiry.Text
            End If

        Catch ex As Exception
            ' Any failure, such as a failed query or a null flag or date, shows this box; labels
            ' keep whatever was set before the failure.
            MessageBox.Show("Error: " & ex.Message, "Payment Status", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The state check closes con after an exception thrown while it was open, and leaves
            ' it alone when it was already closed.
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' SelectedIndexChanged also fires when the index is set from code, whereas store_yojana
    ''' handles SelectionChangeCommitted, which fires only on a user choice; a programmatic change
    ''' therefore refreshes the status without saving it. The status check runs before
    ''' changesettype.
    ''' </summary>
    Private Sub cmb_Yojna_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_Yojna.SelectedIndexChanged
        showpaymentstatus()
        changesettype()
    End Sub
    ''' <summary>
    ''' Stores the selected scheme index in sentemail.emailid, which is used as a one-value settings
    ''' table. SelectedIndex is −1 when nothing is selected, and that value is stored too. get_yojna
    ''' reads it back at Load.
    ''' </summary>
    Sub store_yojana() Handles cmb_Yojna.SelectionChangeCommitted
        Try

            ' con must be closed on entry; if Open throws, the Catch shows the error and the Close
            ' in Finally has nothing to undo.
            con.Open()

            ' --- Step 1: Check row count ---
            Dim countQuery As String = "SELECT COUNT(*) FROM sentemail"
            Dim rowCount As Integer

            Using cmd As New OleDbCommand(countQuery, con)
                ' COUNT(*) always yields one row, so ExecuteScalar returns a number, which CInt
                ' converts from the provider's numeric type.
                rowCount = CInt(cmd.ExecuteScalar())
            End Using

            ' The UPDATE has no WHERE clause, so every existing row receives the same value and
            ' the table reads back as one value however many rows it holds.
            If rowCount > 0 Then
                ' --- Step 2: Update all existing rows with the new value ---
                Dim clearAll As String = "UPDATE sentemail SET emailid = @val"
                Using cmd As New OleDbCommand(clearAll, con)
                    cmd.Parameters.AddWithValue("@val", Me.cmb_Yojna.SelectedIndex)
                    cmd.ExecuteNonQuery()
                End Using

            Else
                ' --- Step 3: Insert the value as the first row ---
                Dim insertValue As String = "INSERT INTO sentemail (emailid) VALUES (@val)"
                ' Runs only on an empty table, so the first commit creates the row and later
                ' commits update it.
                Using cmd As New OleDbCommand(insertValue, con)
                    cmd.Parameters.AddWithValue("@val", Me.cmb_Yojna.SelectedIndex)
                    cmd.ExecuteNonQuery()
                End Using
            End If

        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        Finally
            con.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Starts ShowLoaderForm on its own thread, then blocks the UI thread on loaderReady until that
    ''' handle is signalled, so the button styling and form switch begin only after that point.
    ''' loaderForm.CloseForm is set to True last, once frm_Receipt is in front.
    ''' </summary>
    Private Sub btn_Rcpt_Click(sender As Object, e As EventArgs) Handles btn_Rcpt.Click

        Dim thread As New System.Threading.Thread(AddressOf ShowLoaderForm)

        ' Start the thread
        thread.Start()
        loaderReady.WaitOne()
        ' Marks the receipt button as the active one: gray, flat, white text, while the other
        ' three return to the standard look.
        btn_Graph.BackColor = DefaultBackColor
        btn_Bill.BackColor = DefaultBackColor
        btn_Rcpt.BackColor = Color.Gray
        btn_Print.BackColor = DefaultBackColor
        btn_Graph.ForeColor = Color.Black
        btn_Bill.ForeColor = Color.Black
        btn_Rcpt.ForeColor = Color.White
        btn_Print.ForeColor = Color.Black
        btn_Graph.FlatStyle = FlatStyle.Standard
        btn_Bill.FlatStyle = FlatStyle.Standard
        btn_Print.FlatStyle = FlatStyle.Standard
        btn_Rcpt.FlatStyle = FlatStyle.Flat

        ' frm_Receipt is used through its default instance and attached as a maximized MDI child
        ' of this form before being brought forward.
        frm_Receipt.WindowState = FormWindowState.Maximized
        frm_Receipt.MdiParent = Me
        frm_Receipt.BringToFront()
        loaderForm.CloseForm = True
    End Sub

    Private Sub cmb_SetType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_SetType.SelectedIndexChanged
        setwisesetting()
    End Sub


    Private Sub cmb_Farmer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_Farmer.SelectedIndexChanged
        Try
            ' Takes the first table_Irrig row for the chosen farmer; apostrophes are doubled so a
            ' name containing one still forms a valid filter expression.
            Dim filteredrows() As DataRow = table_Irrig.Select("farmer_name = '" & cmb_Farmer.Text.Replace("'", "''") & "'")
            If filteredrows.Length > 0 Then
                Dim row As DataRow = filteredrows(0)


                ' Cleared before filling so a null column leaves the field blank instead of
                ' keeping the previous farmer's value.
                cmb_Village.Text = ""
                cmb_Shivar.Text = ""
                cmb_Taluka.Text = ""
                cmb_Dist.Text = ""
                txt_Mob.Text = ""

                With row

                    If Not row("Village") Is DBNull.Value Then cmb_Village.Text = row("Village")
                    If Not row("Shivar") Is DBNull.Value Then cmb_Shivar.Text = row("Shivar")
                    If Not row("taluka") Is DBNull.Value Then cmb_Taluka.Text = row("taluka")
                    If Not row("dist") Is DBNull.Value Then cmb_Dist.Text = row("dist")
                    If Not row("FarmerMobile") Is DBNull.Value Then txt_Mob.Text = row("FarmerMobile")
                    ' ToString turns a null Aadhaar column into an empty string, so no DBNull test
                    ' is needed; the field is only filled while its box is visible.
                    If txt_Adharno.Visible Then txt_Adharno.Text = row("AdharCardNo").ToString()

                End With
            End If
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Disposechildforms runs first, then the default instance of frm_menu is shown as this form
    ''' closes; the close is never cancelled here.
    ''' </summary>
    Private Sub MDIParent1_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        Disposechildforms()

        frm_menu.Show()
    End Sub
    Private Sub Cmb_PurParty_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cmb_PurParty.SelectedIndexChanged
        ' Same lookup as for the farmer, keyed on the purchase party; this handler has no Try, so
        ' errors here are not caught.
        Dim filteredrows() As DataRow = table_Irrig.Select("Pur_Party = '" & Cmb_PurParty.Text.Replace("'", "''") & "'")
        If filteredrows.Length > 0 Then
            Dim row As DataRow = filteredrows(0)

            ' With no matching row the GSTIN box keeps its old text; only a match clears and
            ' refills it.
            txt_PurGSTN.Text = ""
            With row
                txt_PurGSTN.Text = row("Pur_Party_GSTN").ToString()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Enter moves through fixed entry orders: purchase bill number, party, GSTIN, NumericUD, set
    ''' type; and string bill number, bill number, farmer, village, shivar, taluka, district,
    ''' mobile, set type, Aadhaar.
    ''' </summary>
    Private Sub cmb_PurBillNo_KeyDown(sender As Object, e As KeyEventArgs) Handles cmb_PurBillNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            Cmb_PurParty.Focus()
        End If
    End Sub

    Private Sub Cmb_PurParty_KeyDown(sender As Object, e As KeyEventArgs) Handles Cmb_PurParty.KeyDown
        If e.KeyCode = Keys.Enter Then
            txt_PurGSTN.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Empty handlers such as this one keep the control's event wired without doing anything.
    ''' </summary>
    Private Sub txt_PurGSTN_TextChanged(sender As Object, e As EventArgs) Handles txt_PurGSTN.TextChanged

    End Sub

    Private Sub txt_PurGSTN_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_PurGSTN.KeyDown
        If e.KeyCode = Keys.Enter Then
            NumericUD.Focus()
        End If
    End Sub

    Private Sub NumericUD_ValueChanged(sender As Object, e As EventArgs) Handles NumericUD.ValueChanged

    End Sub

    Private Sub NumericUD_KeyDown(sender As Object, e As KeyEventArgs) Handles NumericUD.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmb_SetType.Focus()
        End If
    End Sub

    Private Sub txtStringBillNo_TextChanged(sender As Object, e As EventArgs) Handles txtStringBillNo.TextChanged

    End Sub

    Private Sub txtStringBillNo_KeyDown(sender As Object, e As KeyEventArgs) Handles txtStringBillNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            txt_BillNo.Focus()
        End If
    End Sub

    Private Sub txt_BillNo_TextChanged(sender As Object, e As EventArgs) Handles txt_BillNo.TextChanged

    End Sub

    Private Sub txt_BillNo_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_BillNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmb_Farmer.Focus()
        End If
    End Sub

    Private Sub cmb_Farmer_KeyDown(sender As Object, e As KeyEventArgs) Handles cmb_Farmer.KeyDown

        ' On Error Resume Next makes any error while moving focus pass silently.
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            cmb_Village.Focus()

        End If
    End Sub

    Private Sub cmb_Village_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_Village.SelectedIndexChanged

    End Sub

    Private Sub cmb_Village_KeyDown(sender As Object, e As KeyEventArgs) Handles cmb_Village.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' When cmb_Shivar is hidden, Enter leaves focus on the village box; the path does not
            ' skip ahead to cmb_Taluka.
            If cmb_Shivar.Visible = True Then
                cmb_Shivar.Focus()
            End If
        End If
    End Sub

    Private Sub cmb_Shivar_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_Shivar.SelectedIndexChanged

    End Sub

    Private Sub cmb_Shivar_KeyDown(sender As Object, e As KeyEventArgs) Handles cmb_Shivar.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmb_Taluka.Focus()
        End If
    End Sub

    Private Sub cmb_Taluka_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_Taluka.SelectedIndexChanged

    End Sub

    Private Sub cmb_Taluka_KeyDown(sender As Object, e As KeyEventArgs) Handles cmb_Taluka.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmb_Dist.Focus()
        End If
    End Sub

    Private Sub cmb_Dist_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_Dist.SelectedIndexChanged

    End Sub

    Private Sub cmb_Dist_KeyDown(sender As Object, e As KeyEventArgs) Handles cmb_Dist.KeyDown
        If e.KeyCode = Keys.Enter Then
            txt_Mob.Focus()
        End If
    End Sub

    Private Sub txt_Mob_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_Mob.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmb_SetType.Focus()
        End If
    End Sub

    Private Sub lbl_quotwise_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lbl_quotwise.LinkClicked
        ' Prepares the default instance of frm_open for the quotation list and shows it modally;
        ' because that instance is reused, these property values remain on it after the dialog
        ' closes.
        frm_open.lblTitle.Text = "कोटेशन"
        frm_open.Tag = "कोटेशन"
        frm_open.picTitle.Image = PictureBox1.Image
        frm_open.lbl_Dealer.Text = cmbDealer.Text
        frm_open.lbl_Yojna.Visible = False
        frm_open.ShowDialog()

    End Sub


    Private Sub cmb_SetType_KeyDown(sender As Object, e As KeyEventArgs) Handles cmb_SetType.KeyDown
        If e.KeyCode = Keys.Enter Then

            ' With the Aadhaar box hidden, Enter on set type does nothing.
            If txt_Adharno.Visible = True Then
                txt_Adharno.Focus()
            End If
        End If

    End Sub

    Private Sub MDIParent1_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Ctrl shortcuts: N new, O open, S save, B close file, D delete. Each clicks its button
        ' only while that button is enabled, so shortcuts follow the toolbar's enable state, and
        ' Handled is set only when a click happened.
        If e.Control AndAlso e.KeyCode = Keys.N Then
            If btn_New.Enabled Then
                btn_New.PerformClick()
                e.Handled = True
            End If
        End If

        If e.Control AndAlso e.KeyCode = Keys.O Then
            If btn_Open.Enabled Then
                btn_Open.PerformClick()
                e.Handled = True
            End If
        End If
        If e.Control AndAlso e.KeyCode = Keys.S Then
            If btn_Save.Enabled Then
                btn_Save.PerformClick()
                e.Handled = True
            End If
        End If
        If e.Control AndAlso e.KeyCode = Keys.B Then
            If btn_Closefile.Enabled Then
                btn_Closefile.PerformClick()
                e.Handled = True
            End If
        End If
        If e.Control AndAlso e.KeyCode = Keys.D Then
            If btn_Delete.Enabled Then
                btn_Delete.PerformClick()
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Closes the first frm_PreReport among the MDI children and stops; every report item below
    ''' calls this first, so opening a report from these menus replaces the current report window
    ''' instead of stacking another.
    ''' </summary>
    Private Sub closefrm_PreReport()
        For Each frm As Form In Me.MdiChildren
            If TypeOf frm Is frm_PreReport Then
                frm.Close()
                Exit Sub
            End If
        Next
    End Sub
    ''' <summary>
    ''' Every report item follows this pattern; the Tag string is the only difference and the only
    ''' input the code here hands to frm_PreReport, so a new report item needs only its own Tag
    ''' text.
    ''' </summary>
    Private Sub PrastavReport1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrastavReport1ToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "अनुदान प्रस्ताव यादी १"
        frm.Show()
    End Sub

    Private Sub PrastavReport2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrastavReport2ToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "अनुदान प्रस्ताव यादी २"
        frm.Show()
    End Sub

    Private Sub PrastavReport3ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrastavReport3ToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "अनुदान प्रस्ताव यादी ३"
        frm.Show()
    End Sub

    Private Sub PrastavReport4ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrastavReport4ToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "अनुदान प्रस्ताव यादी ४"
        frm.Show()
    End Sub

    ''' <summary>
    ''' Same pattern, with a form letter in the Tag text.
    ''' </summary>
    Private Sub PrapatraCToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrapatraCToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "प्रपत्र - क"
        frm.Show()
    End Sub

    Private Sub PrapatraDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrapatraDToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "प्रपत्र - ड"
        frm.Show()
    End Sub

    Private Sub ParishishtaAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ParishishtaAToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "परिशिष्ट - अ"
        frm.Show()
    End Sub

    ''' <summary>
    ''' Shows the default instance of frm_unitconverter as a modal dialog, not as an MDI child, so
    ''' the main form waits until it closes.
    ''' </summary>
    Private Sub Btn_UnitConverter_Click(sender As Object, e As EventArgs) Handles Btn_UnitConverter.Click
        frm_unitconverter.ShowDialog()
    End Sub

    Private Sub QuotRegToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuotRegToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "कोटेशन रजिस्टर"
        frm.Show()
    End Sub

    Private Sub Pari9ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Pari9ToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "परिशिष्ट - ९"
        frm.Show()
    End Sub

    Private Sub Pari22ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Pari22ToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "परिशिष्ट - २२"
        frm.Show()
    End Sub

    Private Sub PrapatraEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrapatraEToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "प्रपत्र - इ"
        frm.Show()
    End Sub

    Private Sub SubsidyRegToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SubsidyRegToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "सबसिडी प्रकरणे रजिस्टर"
        frm.Show()
    End Sub

    Private Sub PurchaseChallanRegisterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PurchaseChallanRegisterToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "खरेदी डिलीव्हरी चलन रजिस्टर"
        frm.Show()
    End Sub

    Private Sub RetailSaleRegisterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RetailSaleRegisterToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "किरकोळ विक्री रजिस्टर"
        frm.Show()
    End Sub

    Private Sub ExtraRcptRegToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExtraRcptRegToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "एक्स्ट्रा जमा पावती रजिस्टर"
        frm.Show()
    End Sub

    Private Sub ParishishtaBToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ParishishtaBToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "परिशिष्ट - ब"
        frm.Show()
    End Sub

    Private Sub ParishishtaEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ParishishtaEToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "परिशिष्ट - इ"
        frm.Show()
    End Sub

    Private Sub ParishishtaCToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ParishishtaCToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "परिशिष्ट - क"
        frm.Show()
    End Sub

    Private Sub ParishishtaDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ParishishtaDToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "परिशिष्ट - ड"
        frm.Show()
    End Sub

    Private Sub Parsishisht16AToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Parsishisht16AToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "परिशिष्ट १६ - अ"
        frm.Show()
    End Sub

    Private Sub Parsishisht16BToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Parsishisht16BToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "परिशिष्ट १६ - ब"
        frm.Show()
    End Sub

    Private Sub Parsishisht16CToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Parsishisht16CToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "परिशिष्ट १६ - क"
        frm.Show()
    End Sub

    Private Sub GhoshwaraToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GhoshwaraToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "घोषवारा"
        frm.Show()
    End Sub

    ''' <summary>
    ''' The stock report items differ only in the column-count text inside the Tag.
    ''' </summary>
    Private Sub Columns48StockReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Columns48StockReportToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "48 - Columns Stock Report"
        frm.Show()
    End Sub

    Private Sub Columns39StockReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Columns39StockReportToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "39 - Columns Stock Report"
        frm.Show()
    End Sub

    Private Sub Columns42StockReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Columns42StockReportToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "42 - Columns Stock Report (Sprinkler)"
        frm.Show()
    End Sub

    Private Sub Columns28StockReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Columns28StockReportToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "28 - Columns Stock Report"
        frm.Show()
    End Sub

    Private Sub Columns41StockReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Columns41StockReportToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "41 - Columns Stock Report"
        frm.Show()
    End Sub

    Private Sub Parishishta17StockRegisterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Parishishta17StockRegisterToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "Parishishta - 17 Stock Register"
        frm.Show()
    End Sub

    Private Sub SathaNondToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SathaNondToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "साठा नोंदवही तपासणी प्रमाणपत्र"
        frm.Show()
    End Sub

    Private Sub ItemwiseStockReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ItemwiseStockReportToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "Item-wise Stock Report"
        frm.Show()
    End Sub

    ''' <summary>
    ''' The file status reports reuse the same frm_PreReport path, closing any report window already
    ''' open.
    ''' </summary>
    Private Sub SupervisorwiseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SupervisorwiseToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "Supervisor-wise File Status"
        frm.Show()
    End Sub

    Private Sub TablewiseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TablewiseToolStripMenuItem.Click
        closefrm_PreReport()
        Dim frm As New frm_PreReport
        frm.WindowState = FormWindowState.Maximized
        frm.MdiParent = Me
        frm.Tag = "Table-wise File Status"
        frm.Show()
    End Sub
End Class
