' Builds bill grid rows from item and rate data and keeps the bill's totals in step with the grid.
' The row builders take an item DataRow and a company serial, look up matching rows in
' defaultRatesTransTable, and fill fixed cell positions, including two combo cells, from the first
' or second match. Cell edits flow through DataGridView1_CellValueChanged, which converts
' Devanagari digits, recomputes the row's discount and total, and then calls Calc_tot to rewrite
' the summary text boxes. The shared flags dupliitem and isInternalChange and the counter rowi
' carry state between calls.
Imports System.Data.OleDb


Partial Public Class frm_Bill
    Inherits Form

    ''' <summary>
    ''' Builds one grid row without adding it to DataGridView1, with serial cell 0 set to 0. When no
    ''' rate row matches, both combo cells stay empty and rate, sale rate, GST and the fallback CML
    ''' number stay 0 or blank. Any exception is shown in a message box.
    ''' </summary>
    Private Function create_New_row_object(row As DataRow, selectedValue As String) As DataGridViewRow
        Try
            Dim pstrFilter As String

            pstrFilter = ""
            ' Keeps every rate row for this item and company in the shared foundAllItemsRows, for
            ' example item_sr '12' and comp_sr 3.
            pstrFilter = "item_sr='" & row("Sr_No") & "' and comp_sr=" & selectedValue
            foundAllItemsRows = defaultRatesTransTable.Select(pstrFilter)
            Dim newRow As New DataGridViewRow()

            newRow.CreateCells(DataGridView1)
            Dim defItem As Double = 0
            Dim defrate As Double = 0
            Dim defsrate As Double = 0
            Dim defgst As Double = 0
            Dim defCMLNo As String = ""
            Dim dgcSize As DataGridViewComboBoxCell = newRow.Cells(7)
            Dim dgcCom As DataGridViewComboBoxCell = newRow.Cells(8)
            Dim defpf As String = ""
            Dim defSize As Object
            Dim defComp As Object
            'the item query already satisfied condition of where comp_sr=""  which is now if default company is running so  appropriate sr_no will be selected


            If foundAllItemsRows.Length > 0 Then
                Dim pstritemFilter As String
                Dim foundItem As DataRow
                For Each sr As DataRow In foundAllItemsRows
                    ' Cell 7 lists the rate rows' Sr_No values and cell 8 lists their item_size
                    ' texts, in the same order, so index n in one matches index n in the other.
                    dgcSize.Items.Add(sr("Sr_No"))
                    dgcCom.Items.Add(sr("item_size").ToString)
                Next
                ' When dupliitem is set and a second match exists, the second rate row becomes the
                ' default. The flag is cleared after one use, so only the next built row is
                ' affected.
                If Not dupliitem Then
                    defSize = dgcSize.Items(0)
                    defComp = dgcCom.Items(0)
                Else
                    If dgcSize.Items.Count > 1 Then
                        defSize = dgcSize.Items(1)
                        defComp = dgcCom.Items(1)
                    Else
                        defSize = dgcSize.Items(0)
                        defComp = dgcCom.Items(0)
                    End If


                    dupliitem = False
                End If

                dgcCom.Value = defComp
                dgcSize.Value = defSize

                pstritemFilter = "Sr_No=" & defSize
                ' Reads the chosen rate row back by its Sr_No to take rate, sale rate, GST and CML
                ' number from it.
                foundItem = defaultRatesTransTable.Select(pstritemFilter)(0)
                defItem = foundItem("Sr_No")
                defrate = foundItem("rate")
                defsrate = foundItem("sale_rate")
                defgst = foundItem("gst")
                defCMLNo = foundItem("CMLNo").ToString()

            End If

            newRow.Cells(0).Value = 0
            newRow.Cells(1).Value = row("Sr_No")


            newRow.Cells(2).Value = row("comp_sr")

            newRow.Cells(3).Value = row("company_name")
            If mdiForm.ChkEbzt.Checked Then
                newRow.Cells(4).Value = row("display_name")
            Else
                newRow.Cells(4).Value = row("item_name")
            End If

            newRow.Cells(5).Value = row("HSN")
            ' A non-blank CML number on the item wins and is tagged "cml". Otherwise the rate
            ' row's CML number is used and the tag is left empty.
            If Not IsDBNull(row("CMLNo")) AndAlso row("CMLNo").ToString().Trim() <> "" Then
                newRow.Cells(6).Value = row("CMLNo").ToString
                newRow.Cells(6).Tag = "cml"
            Else
                newRow.Cells(6).Value = defCMLNo
                newRow.Cells(6).Tag = ""
            End If

            newRow.Cells(9).Value = ""
            newRow.Cells(10).Value = 0
            newRow.Cells(11).Value = defrate
            newRow.Cells(12).Value = defsrate
            newRow.Cells(13).Value = 0
            newRow.Cells(14).Value = 0
            ' GST is filled from the rate row for this one window title even in composition mode.
            ' Otherwise composition mode puts 0 in cell 16.
            If Trim(mdiForm.lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
                newRow.Cells(16).Value = defgst
            Else
                If mdiForm.ChkComposition.Checked Then
                    newRow.Cells(16).Value = 0
                Else
                    newRow.Cells(16).Value = defgst
                End If

            End If

            newRow.Cells(17).Value = "x"
            If Not IsDBNull(row("BIS")) Then
                If row("BIS").ToString() <> "" Then newRow.Cells(18).Value = row("BIS").ToString()
            End If
            Return newRow
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "create_New_row_object")
        End Try

    End Function

    ''' <summary>
    ''' Same row building as create_New_row_object, but the serial in cell 0 is i + 1 and the row is
    ''' added straight to DataGridView1 instead of being returned.
    ''' </summary>
    Public Function create_New_row(i As Integer, row As DataRow, selectedValue As String)

        Try
            Dim pstrFilter As String

            pstrFilter = ""
            pstrFilter = "item_sr='" & row("Sr_No") & "' and comp_sr=" & selectedValue
            foundAllItemsRows = defaultRatesTransTable.Select(pstrFilter)
            Dim newRow As New DataGridViewRow()

            newRow.CreateCells(DataGridView1)
            Dim defItem As Double = 0
            Dim defrate As Double = 0
            Dim defsrate As Double = 0
            Dim defgst As Double = 0
            Dim defCMLNo As String = ""
            Dim dgcSize As DataGridViewComboBoxCell = newRow.Cells(7)
            Dim dgcCom As DataGridViewComboBoxCell = newRow.Cells(8)
            Dim defpf As String = ""
            Dim defSize As Object
            Dim defComp As Object

            If foundAllItemsRows.Length > 0 Then
                Dim pstritemFilter As String
                Dim foundItem As DataRow
                For Each sr As DataRow In foundAllItemsRows
                    dgcSize.Items.Add(sr("Sr_No"))
                    dgcCom.Items.Add(sr("item_size").ToString)

                Next
                If dupliitem = False Then
                    defSize = dgcSize.Items(0)
                    defComp = dgcCom.Items(0)
                Else
                    If dgcSize.Items.Count > 1 Then
                        defSize = dgcSize.Items(1)
                        defComp = dgcCom.Items(1)
                    Else
                        defSize = dgcSize.Items(0)
                        defComp = dgcCom.Items(0)

                    End If
                    dupliitem = False
                End If

                dgcCom.Value = defComp
                dgcSize.Value = defSize

                pstritemFilter = "Sr_No=" & defSize
                foundItem = defaultRatesTransTable.Select(pstritemFilter)(0)
                defItem = foundItem("Sr_No")
                defrate = foundItem("rate")
                defsrate = foundItem("sale_rate")
                defgst = foundItem("gst")
                defCMLNo = foundItem("CMLNo").ToString()

            End If

            newRow.Cells(0).Value = i + 1
            newRow.Cells(1).Value = row("Sr_No")

            newRow.Cells(2).Value = row("comp_sr")

            newRow.Cells(3).Value = row("company_name")
            If mdiForm.ChkEbzt.Checked Then
                newRow.Cells(4).Value = row("display_name")
            Else
                newRow.Cells(4).Value = row("item_name")
            End If

            newRow.Cells(5).Value = row("HSN")
            If Not IsDBNull(row("CMLNo")) AndAlso row("CMLNo").ToString().Trim() <> "" Then
                newRow.Cells(6).Value = row("CMLNo").ToString
                newRow.Cells(6).Tag = "cml"
            Else
                newRow.Cells(6).Value = defCMLNo
                newRow.Cells(6).Tag = ""
            End If

            newRow.Cells(9).Value = ""
            newRow.Cells(10).Value = 0
            newRow.Cells(11).Value = defrate
            newRow.Cells(12).Value = defsrate
            newRow.Cells(13).Value = 0
            newRow.Cells(14).Value = 0
            If Trim(mdiForm.lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
                newRow.Cells(16).Value = defgst
            Else
                If mdiForm.ChkComposition.Checked Then
                    newRow.Cells(16).Value = 0
                Else
                    newRow.Cells(16).Value = defgst
                End If

            End If

            newRow.Cells(17).Value = "x"
            If Not IsDBNull(row("BIS")) Then
                If row("BIS").ToString() <> "" Then newRow.Cells(18).Value = row("BIS").ToString()
            End If


            DataGridView1.Rows.Add(newRow)
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "create_New_row")
        End Try


    End Function
    ''' <summary>
    ''' Adds one grid row per matching rate row, so every size of the item gets its own line. Each
    ''' row's combos hold only that rate row's Sr_No and size. Serials come from the shared counter
    ''' rowi: starting at 5 with two matches, rows get 6 and 7, and rowi ends at 6.
    ''' </summary>
    Public Function create_New_row_Size(i As Integer, row As DataRow, selectedValue As String)

        Try
            Dim pstrFilter As String

            pstrFilter = ""
            pstrFilter = "item_sr='" & row("Sr_No") & "' and comp_sr=" & selectedValue
            foundAllItemsRows = defaultRatesTransTable.Select(pstrFilter)

            If foundAllItemsRows.Length > 0 Then

                For Each sr As DataRow In foundAllItemsRows
                    Dim newRow As New DataGridViewRow()

                    newRow.CreateCells(DataGridView1)
                    Dim defparty As String = ""
                    Dim defItem As Double = 0
                    Dim defrate As Double = 0
                    Dim defsrate As Double = 0
                    Dim defgst As Double = 0
                    Dim defCMLNo As String = ""
                    Dim defBIS As String = ""
                    Dim dgcSize As DataGridViewComboBoxCell = newRow.Cells(7)
                    Dim dgcCom As DataGridViewComboBoxCell = newRow.Cells(8)
                    Dim defpf As String = ""
                    Dim defSize As Object
                    Dim defComp As Object
                    dgcSize.Items.Add(sr("Sr_No"))
                    dgcCom.Items.Add(sr("item_size").ToString)

                    defSize = dgcSize.Items(0)
                    defComp = dgcCom.Items(0)

                    dgcCom.Value = defComp
                    dgcSize.Value = defSize

                    Dim pstritemFilter As String
                    Dim foundItem As DataRow
                    pstritemFilter = "Sr_No=" & defSize
                    foundItem = defaultRatesTransTable.Select(pstritemFilter)(0)
                    defItem = foundItem("Sr_No")
                    defrate = foundItem("rate")
                    defsrate = foundItem("sale_rate")
                    defgst = foundItem("gst")
                    defCMLNo = foundItem("CMLNo").ToString()


                    newRow.Cells(0).Value = (rowi + 1)

                    newRow.Cells(1).Value = row("Sr_No")

                    newRow.Cells(2).Value = row("comp_sr")

                    newRow.Cells(3).Value = row("company_name")
                    If mdiForm.ChkEbzt.Checked Then
                        newRow.Cells(4).Value = row("display_name")
                    Else
                        newRow.Cells(4).Value = row("item_name")
                    End If

                    newRow.Cells(5).Value = row("HSN")
                    ' The item's CML number is compared without trimming here, so a blank-looking
                    ' value with spaces is kept. A DBNull CML number leaves cell 6 untouched.
                    If Not IsDBNull(row("CMLNo")) Then
                        If row("CMLNo").ToString <> "" Then
                            newRow.Cells(6).Value = row("CMLNo").ToString
                            newRow.Cells(6).Tag = "cml"
                        Else
                            newRow.Cells(6).Value = defCMLNo
                            newRow.Cells(6).Tag = ""
                        End If
                    End If
                    If Not IsDBNull(row("BIS")) Then
                        If row("BIS").ToString() <> "" Then
                            newRow.Cells(18).Value = row("BIS").ToString
                        Else
                            ' defBIS is never assigned, so an empty item BIS writes an empty
                            ' string to cell 18.
                            newRow.Cells(18).Value = defBIS
                        End If

                    End If

                    newRow.Cells(9).Value = ""
                    newRow.Cells(10).Value = 0
                    newRow.Cells(11).Value = defrate
                    newRow.Cells(12).Value = defsrate
                    newRow.Cells(13).Value = 0
                    newRow.Cells(14).Value = 0
                    ' Only this builder sets cell 15 to 0.
                    newRow.Cells(15).Value = 0
                    If Trim(mdiForm.lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
                        newRow.Cells(16).Value = defgst
                    Else
                        If mdiForm.ChkComposition.Checked Then
                            newRow.Cells(16).Value = 0
                        Else
                            newRow.Cells(16).Value = defgst
                        End If

                    End If

                    newRow.Cells(17).Value = "x"

                    DataGridView1.Rows.Add(newRow)
                    rowi += 1
                Next

                ' Steps rowi back by one after the loop, so it holds one less than the last serial
                ' written.
                rowi -= 1
            End If
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "create_New_row_Size")
        End Try


    End Function
    ''' <summary>
    ''' Recomputes every line total and the bill's summary boxes from the grid. Rows with qty 0 are
    ''' skipped in every pass. Exceptions are shown in a message box.
    ''' </summary>
    Public Function Calc_tot()
        Try
            Dim new_cgst_total
            Dim new_sgst_total


            Dim newCGST As Double = 0
            Dim newSGST As Double = 0
            Dim newtotal As Double = 0
            Dim itemtotal As Double = 0
            Dim newFinalDiscp As Double = 0
            Dim newFinalDiscp2 As Double = 0

            If txt_discp.Text = "" Then txt_discp.Text = "0"
            If txt_discp2.Text = "" Then txt_discp2.Text = "0"

            newFinalDiscp = Convert.ToDouble(txt_discp.Text)
            newFinalDiscp2 = Convert.ToDouble(txt_discp2.Text)

            'principal total before item discounts
            Dim princamount As Double = 0
            ' The first pass sums qty times sale_rate before any discount into princamount, which
            ' later splits the flat bill discounts across lines. It also writes each row's total
            ' as gross minus its DiscAmt cell.
            For Each row As DataGridViewRow In DataGridView1.Rows

                Dim princ_qty = Val(row.Cells("qty").Value)

                If princ_qty <> 0 Then

                    Dim princ_rate = Val(row.Cells("sale_rate").Value)
                    Dim princ_discp = Val(row.Cells("discp").Value)
                    Dim princ_total As Double = princ_qty * princ_rate

                    princamount += princ_total


                    Dim discAmt As Double = Val(IIf(IsDBNull(row.Cells("DiscAmt").Value), 0, row.Cells("DiscAmt").Value))
                    princ_total = princ_total - discAmt
                    row.Cells("total").Value = princ_total
                    itemtotal += princ_total
                End If


            Next


            newtotal = 0
            For Each row As DataGridViewRow In DataGridView1.Rows

                Dim qty = Val(row.Cells("qty").Value)
                If qty <> 0 Then
                    Dim srate = Val(row.Cells("sale_rate").Value)
                    Dim discp = Val(row.Cells("discp").Value)
                    Dim amount As Double = qty * srate
                    Dim discAmount As Double = amount * discp / 100

                    amount = amount - discAmount

                    newtotal += amount
                    Dim cat2discp As Double
                    If newFinalDiscp = 0 Then
                        ' With no bill percentage, the flat discount is spread in proportion to
                        ' the line. For a flat discount of 40, princamount 400 and a line of 180
                        ' after item discount, the line's share is 40 / (400 / 180) = 18.
                        cat2discp = (Val(txt_discount_tot.Text) / (princamount / amount))
                    Else
                        cat2discp = amount * newFinalDiscp / 100
                    End If
                    amount = amount - cat2discp
                    Dim cat3discp As Double
                    If newFinalDiscp2 = 0 Then
                        ' The second flat discount is shared out as txt_discount_tot2 times the
                        ' pre-second-discount amount over princamount. For example, 30 × 180 / 400
                        ' = 13.5.
                        cat3discp = Val(txt_discount_tot2.Text) * (amount + cat2discp) / princamount
                    Else
                        cat3discp = amount * newFinalDiscp2 / 100
                    End If
                    amount = amount - cat3discp

                    If mdiForm IsNot Nothing AndAlso mdiForm.lblTitle IsNot Nothing Then

                        ' Line GST is split evenly into CGST and SGST. For example, 157.5 at 18%
                        ' adds 14.175 to each. In composition mode no GST is added, except under
                        ' the special title.
                        If ((Not mdiForm.ChkComposition.Checked) Or Trim(mdiForm.lblTitle.Text) = "खरेदी डिलीव्हरी चलन") Then
                            Dim Discgst As Double = Val(row.Cells("gst").Value)
                            Dim DiscCGST As Double = Discgst / 2
                            Dim DiscSGST As Double = DiscCGST
                            newCGST += amount * DiscCGST / 100
                            newSGST += amount * DiscSGST / 100

                        End If

                    End If

                End If

            Next
            Dim installation As Double = Val(txt_install_chrg.Text)

            If mdiForm IsNot Nothing AndAlso mdiForm.lblTitle IsNot Nothing Then

                ' Under this title, installation charges attract GST at the average rate of lines
                ' with qty and GST above zero, or 18 when there are none. For example, lines at 5%
                ' and 18% give 11.5%, and an installation charge of 200 adds 11.5 each to CGST and
                ' SGST.
                If Trim(mdiForm.lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
                    Dim gstSum As Double = 0
                    Dim rowCount As Integer = 0

                    For Each row As DataGridViewRow In DataGridView1.Rows
                        If Val(row.Cells("qty").Value) > 0 Then
                            Dim gst As Double = Val(row.Cells("gst").Value)
                            If gst > 0 Then
                                gstSum += gst
                                rowCount += 1
                            End If
                        End If
                    Next
                    Dim avgGst As Double = If(rowCount > 0, gstSum / rowCount, 18)

                    ' Calculate install GST dynamically based on actual lines
                    Dim installTotalGST As Double = installation * avgGst / 100
                    newCGST += installTotalGST / 2
                    newSGST += installTotalGST / 2

                End If
            End If

            new_cgst_total = newCGST
            new_sgst_total = newSGST


            ' txt_total shows the sum after item discounts only. The flat and percentage bill
            ' discounts affect only the GST base here.
            txt_total.Text = String.Format("{0:0.00}", newtotal)
            txt_cgst.Text = String.Format("{0:0.00}", new_cgst_total)
            txt_sgst.Text = String.Format("{0:0.00}", new_sgst_total)


            ' The net total subtracts the two flat discount boxes but not the percentage-based
            ' discounts.
            Dim pr_nettot As Double = newtotal + newCGST + newSGST + installation - Val(txt_discount_tot.Text) - Val(txt_discount_tot2.Text)
            ' Math.Round with no mode rounds halves to even. A net of 1234.56 shows as 1235.00,
            ' with a round-off of -0.44.
            Dim pr_nettot_inRs As Double = Math.Round(pr_nettot, 0)
            txt_net_tot.Text = pr_nettot_inRs.ToString("F2")
            txt_roundoff.Text = (pr_nettot - pr_nettot_inRs).ToString("F2")
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "Calc_tot")
        End Try
    End Function

    ''' <summary>
    ''' Derives DiscAmt from the percentage. For qty 3, rate 50 and discp 10, DiscAmt is 15.00 and
    ''' total is 135.00.
    ''' </summary>
    Private Sub RecalcFromDiscp(row As DataGridViewRow)
        Dim qty As Double = Val(row.Cells("qty").Value)
        Dim srate As Double = Val(row.Cells("sale_rate").Value)
        Dim discp As Double = Val(row.Cells("discp").Value)

        Dim amount As Double = qty * srate
        Dim discAmt As Double = amount * discp / 100

        ' isInternalChange makes the grid's CellValueChanged handler ignore these writes, so they
        ' do not trigger a recalculation loop.
        isInternalChange = True
        row.Cells("DiscAmt").Value = discAmt.ToString("F2")
        row.Cells("total").Value = (amount - discAmt).ToString("F2")
        isInternalChange = False
    End Sub

    ''' <summary>
    ''' Derives the percentage from DiscAmt, to three decimals. For an amount of 150 and DiscAmt 20,
    ''' discp is 13.333. A zero amount gives 0 instead of dividing by zero.
    ''' </summary>
    Private Sub RecalcFromDiscAmt(row As DataGridViewRow)
        Dim qty As Double = Val(row.Cells("qty").Value)
        Dim srate As Double = Val(row.Cells("sale_rate").Value)
        Dim discAmt As Double = Val(row.Cells("DiscAmt").Value)

        Dim amount As Double = qty * srate
        Dim discp As Double = If(amount = 0, 0, discAmt * 100 / amount)

        isInternalChange = True
        row.Cells("discp").Value = discp.ToString("F3")
        row.Cells("total").Value = (amount - discAmt).ToString("F2")
        isInternalChange = False
    End Sub

    Private Sub DataGridView1_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        ' Header-row events and values written by this code itself are ignored.
        If e.RowIndex < 0 OrElse isInternalChange Then Return

        Dim row = DataGridView1.Rows(e.RowIndex)
        Try
            If DataGridView1.Columns(e.ColumnIndex).Name = "qty" Or DataGridView1.Columns(e.ColumnIndex).Name = "com_rate" Or DataGridView1.Columns(e.ColumnIndex).Name = "sale_rate" Or
               DataGridView1.Columns(e.ColumnIndex).Name = "discp" Or DataGridView1.Columns(e.ColumnIndex).Name = "DiscAmt" Then

                ' Rewrites typed Devanagari digits as ASCII digits so that Val can read them. The
                ' flag stops this write from re-entering the handler.
                If row.Cells(e.ColumnIndex).Value IsNot Nothing Then
                    isInternalChange = True
                    Dim googleText As String = row.Cells(e.ColumnIndex).Value.ToString()
                    Dim englishNumber As String = ConvertGoogleNumericToEnglish(googleText)
                    row.Cells(e.ColumnIndex).Value = englishNumber
                    isInternalChange = False
                End If

                ' com_rate edits only convert digits and recompute the bill totals. The row's
                ' discount and total are left unchanged.
                Select Case DataGridView1.Columns(e.ColumnIndex).Name
                    Case "qty", "sale_rate"
                        RecalcFromDiscp(row)
                    Case "discp"
                        RecalcFromDiscp(row)
                    Case "DiscAmt"
                        RecalcFromDiscAmt(row)
                End Select
                Calc_tot()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CellValueChanged")
        End Try
    End Sub
    Private Function ConvertGoogleNumericToEnglish(ByVal googleText As String) As String
        Dim sb As New System.Text.StringBuilder()
        ' Replace Marathi numbers with corresponding English digits
        For Each ch As Char In googleText
            ' Char.IsDigit is true for any Unicode decimal digit, so digits from other scripts
            ' reach ConvertDigitToEnglish and pass through unchanged.
            If Char.IsDigit(ch) Then
                ' Append English numeric equivalent for each character
                sb.Append(ConvertDigitToEnglish(ch))
            Else
                ' Append the character as is (in case of non-digit characters)
                sb.Append(ch)
            End If
        Next
        ' Return the converted English numeric value as a string
        Return sb.ToString()
    End Function
    ''' <summary>
    ''' Maps the ten Devanagari digits to their ASCII digits one-to-one.
    ''' </summary>
    Private Function ConvertDigitToEnglish(ByVal digit As Char) As String
        ' Replace Marathi digits with English digits
        Select Case digit
            Case "०"c : Return "0"
            Case "१"c : Return "1"
            Case "२"c : Return "2"
            Case "३"c : Return "3"
            Case "४"c : Return "4"
            Case "५"c : Return "5"
            Case "६"c : Return "6"
            Case "७"c : Return "7"
            Case "८"c : Return "8"
            Case "९"c : Return "9"
            Case Else : Return digit.ToString() ' Keep as is for other digit characters
        End Select
    End Function
    ''' <summary>
    ''' Starts the system calculator. If it cannot start, the error is shown in a message box.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' Open Windows Calculator
            System.Diagnostics.Process.Start("calc.exe")
        Catch ex As Exception
            MessageBox.Show("Error opening calculator: " & ex.Message)
        End Try
    End Sub

End Class
