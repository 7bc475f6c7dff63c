' Collects report options before opening frm_ReportsRegister, and sets itself up entirely from the
' report title passed in its Tag. On Load it fills the year and company lists through the shared
' connection con. It then shows or hides option group boxes and check boxes by matching the Tag
' against report titles, and later checks override earlier ones. Picking a year, period mode or
' month recomputes the from and to dates in the two date pickers through changedate_month. The
' area-type and company selections reload their dependent lists from the database.
Imports System.Data.OleDb
Public Class frm_PreReport
    ''' <summary>
    ''' The open MDI parent, found in the constructor; ComboBox2's handler filters area lists by its
    ''' dealer combo, and if no parent is open this stays Nothing.
    ''' </summary>
    Dim mdiForm As MDIParent1
    Public Sub New()
        mdiForm = Application.OpenForms.OfType(Of MDIParent1)().FirstOrDefault()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' The caller must set Tag before showing the form, because FillCombos and every rule below
    ''' read it. The checks run top to bottom, so a later match overrides an earlier one.
    ''' </summary>
    Private Sub frm_PreReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.LblReportTitle.Text = Me.Tag
        FillCombos()
        ' These titles, and any title containing "Stock Re", hide GroupBox3 and GroupBox4; stock
        ' reports also show Chk_OpST.
        If Me.Tag = "अनुदान प्रस्ताव यादी ४" Or Me.Tag = "प्रपत्र - क" Or Me.Tag = "प्रपत्र - ड" Or Me.Tag = "प्रपत्र - इ" Or Me.Tag = "परिशिष्ट - ब" Or Me.Tag = "परिशिष्ट - अ" Or Me.Tag = "परिशिष्ट - क" Or Me.Tag = "परिशिष्ट १६ - अ" Or Me.Tag.ToString.Contains("Stock Re") Or Me.Tag = "घोषवारा" Then
            Me.GroupBox3.Visible = False
            Me.GroupBox4.Visible = False
            If Me.Tag = "प्रपत्र - इ" Or Me.Tag = "परिशिष्ट - ब" Then Me.GroupBox2.Visible = False
            If Me.Tag.ToString.Contains("Stock Re") Then
                Me.Chk_OpST.Visible = True
            End If
        End If
        If Me.Tag = "48 - Columns Stock Report" Then
            Me.Chk_Thibak.Visible = True
        Else
            Me.Chk_Thibak.Visible = False
        End If
        ' Register titles show only GroupBox4 of these three boxes, whatever earlier checks set.
        If Me.Tag.ToString.Contains("रजिस्टर") Then
            Me.GroupBox2.Visible = False
            Me.GroupBox3.Visible = False
            Me.GroupBox4.Visible = True
        End If
        If Me.Tag.ToString.Contains("साठा नोंदवही तपासणी प्रमाणपत्र") Then
            Me.GroupBox2.Visible = True
            Me.GroupBox3.Visible = False
            Me.GroupBox4.Visible = False
        End If
        If Me.Tag = "परिशिष्ट - ९" Or Me.Tag = "परिशिष्ट - २२" Then Me.GroupBox2.Visible = False
        ' Setting the index raises ComboBox1_SelectedIndexChanged when the value changes, which
        ' switches between yearly and monthly mode and fills the date pickers.
        If Me.Tag = "परिशिष्ट - अ" Or Me.Tag = "परिशिष्ट - ब" Or Me.Tag = "परिशिष्ट - क" Or Me.Tag = "परिशिष्ट - ड" Or Me.Tag = "परिशिष्ट - इ" Then
            Me.ComboBox1.SelectedIndex = 1
        Else
            Me.ComboBox1.SelectedIndex = 0
        End If
        If Me.Tag = "प्रपत्र - क" Or Me.Tag = "प्रपत्र - ड" Or Me.Tag = "परिशिष्ट - अ" Or Me.Tag = "परिशिष्ट - क" Or Me.Tag = "परिशिष्ट १६ - अ" Or Me.Tag = "परिशिष्ट १६ - ब" Or Me.Tag = "परिशिष्ट १६ - क" Or Me.Tag = "परिशिष्ट - ड" Or Me.Tag = "परिशिष्ट - इ" Or Me.Tag = "खरेदी डिलीव्हरी चलन रजिस्टर" Or Me.Tag = "किरकोळ विक्री रजिस्टर" Or Me.Tag.ToString.Contains("Stock Re") Or Me.Tag = "घोषवारा" Then
            ' Item-wise Stock Report matches the outer condition through its "Stock Re" substring,
            ' so this inner test is what keeps ChkbNonISI hidden for it while other stock reports
            ' show it.
            If Me.Tag = "Item-wise Stock Report" Then
                Me.ChkbNonISI.Visible = False
            Else
                Me.ChkbNonISI.Visible = True
            End If
        Else
            Me.ChkbNonISI.Visible = False
        End If

        If Me.Tag = "प्रपत्र - क" Or Me.Tag = "परिशिष्ट - क" Or Me.Tag = "परिशिष्ट १६ - अ" Then
            Me.ChkbIncRetailSale.Visible = False
        Else
            Me.ChkbIncRetailSale.Visible = True
        End If

        If Me.Tag = "Item-wise Stock Report" Then
            Me.GroupBox8.Visible = True
        End If

        ' This branch fills ComboBox5 with each distinct non-blank HName. The data adapter opens
        ' con itself when it is closed and closes it again, so no explicit Open is needed.
        If Me.Tag = "Supervisor-wise File Status" Then
            Me.GroupBox6.Visible = True
            Me.GroupBox2.Visible = False
            Me.GroupBox3.Visible = False
            Me.GroupBox4.Visible = False
            Try
                Dim Cmd5 As New OleDbCommand
                Dim Da5 As New OleDbDataAdapter
                Dim Ds5 As New DataSet

                Me.ComboBox5.Items.Clear()
                Cmd5.Connection = con

                Cmd5.CommandText = "SELECT distinct HName FROM Irrig ORDER BY HName"
                Da5.SelectCommand = Cmd5
                Da5.Fill(Ds5, "HName")
                ' This is the last row index; with zero rows the guard below skips the loop.
                Dim RowTables5 As Integer = Ds5.Tables("HName").Rows.Count - 1
                If Ds5.Tables("HName").Rows.Count > 0 Then
                    For m As Integer = 0 To RowTables5
                        If Ds5.Tables("HName").Rows(m)("HName").ToString <> "" Then
                            Me.ComboBox5.Items.Add(Ds5.Tables("HName").Rows(m)("HName").ToString)
                        End If
                    Next
                End If
            Catch ex As Exception
                MessageBox.Show("Error: " & ex.Message, "Fillcombos-HName (file Status)")
            End Try
        Else
            Me.GroupBox6.Visible = False
        End If

        ' The stage list is added during Load, which runs once per form instance, so the entries
        ' are not duplicated.
        If Me.Tag = "Table-wise File Status" Then
            Me.GroupBox7.Visible = True
            Me.GroupBox2.Visible = False
            Me.GroupBox3.Visible = False
            Me.GroupBox4.Visible = False
            Me.ComboBox6.Items.Add("Desk-4 (Supervisor)")
            Me.ComboBox6.Items.Add("Desk-5 (Account Officer)")
            Me.ComboBox6.Items.Add("Desk-6 (SDAO)")
            Me.ComboBox6.Items.Add("Desk-7 (Checker)")
            Me.ComboBox6.Items.Add("Desk-8 (मुंबई)")
            Me.ComboBox6.Items.Add("Desk-5 (मंडळ अधिकारी)")
            Me.ComboBox6.Items.Add("Desk-6 (TAO)")
            Me.ComboBox6.Items.Add("Disburse Pending")
            Me.ComboBox6.Items.Add("Payment Pending")
            Me.ComboBox6.Items.Add("Payment जमा")

        Else
            Me.GroupBox7.Visible = False
        End If

        ' This repeats the hiding for the परिशिष्ट १६ titles, and also covers ब and क, which the
        ' first block does not list.
        If Me.Tag = "परिशिष्ट १६ - अ" Or Me.Tag = "परिशिष्ट १६ - ब" Or Me.Tag = "परिशिष्ट १६ - क" Then
            Me.GroupBox3.Visible = False
            Me.GroupBox4.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Runs before the Tag rules in Load. It opens con for both readers and closes it in Finally
    ''' even if a query throws; the exception still reaches Load.
    ''' </summary>
    Private Sub FillCombos()
        con.Open()
        Try
        Me.Cmb_Year.Items.Clear()
        ' Every group has at least one row, so the HAVING clause keeps each distinct IYear.
        Dim Str As String = "SELECT IYear, COUNT(*) as CountYear FROM Irrig GROUP BY IYear HAVING COUNT(*) > 0"
        Dim cmd As New OleDbCommand(Str, con)
        Dim dr As OleDbDataReader = cmd.ExecuteReader()
        While dr.Read()
            Me.Cmb_Year.Items.Add(dr("IYear").ToString())
        End While
        ' Selects the last year read, or -1 when there are none, and this raises
        ' Cmb_Year_SelectedIndexChanged to recompute the dates.
        Me.Cmb_Year.SelectedIndex = Me.Cmb_Year.Items.Count - 1

        Dim Star As String = "SELECT * FROM default_company_trans"
        Dim cmd2 As New OleDbCommand(Star, con)
        Dim dr2 As OleDbDataReader = cmd2.ExecuteReader()
        Me.Cmb_Company.Items.Clear()
        ' Item-wise Stock Report gets no "सर्व" entry, so index 0 is a real company there, and its
        ' handler loads that company's items.
        If Me.Tag <> "Item-wise Stock Report" Then
            Me.Cmb_Company.Items.Add("सर्व")
        End If
        While dr2.Read()
            Me.Cmb_Company.Items.Add(dr2("company_name").ToString())
        End While
        Me.Cmb_Company.SelectedIndex = 0
        Finally
            con.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Centres each group box horizontally. For example, a width of 800 and a box of 300 give Left
    ''' = 250. If one line fails, On Error Resume Next moves on to the next box.
    ''' </summary>
    Private Sub frm_PreReport_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        On Error Resume Next
        Me.GroupBox1.Left = (Me.Width - Me.GroupBox1.Width) / 2
        Me.GroupBox2.Left = (Me.Width - Me.GroupBox2.Width) / 2
        Me.GroupBox3.Left = (Me.Width - Me.GroupBox3.Width) / 2
        Me.GroupBox4.Left = (Me.Width - Me.GroupBox4.Width) / 2
        Me.GroupBox5.Left = (Me.Width - Me.GroupBox5.Width) / 2
        Me.GroupBox6.Left = (Me.Width - Me.GroupBox6.Width) / 2
        Me.GroupBox7.Left = (Me.Width - Me.GroupBox7.Width) / 2
        Me.GroupBox8.Left = (Me.Width - Me.GroupBox8.Width) / 2

    End Sub

    ''' <summary>
    ''' Opens the report modally with the same Tag and disposes it once the dialog closes.
    ''' </summary>
    Private Sub Btn_ShowReport_Click(sender As Object, e As EventArgs) Handles Btn_ShowReport.Click
        Me.Btn_ShowReport.Enabled = True
        Dim ShowReport As New frm_ReportsRegister
        ShowReport.Tag = Me.Tag
        ShowReport.ShowDialog()
        ShowReport.Dispose()
    End Sub

    Private Sub Btn_Close_Click(sender As Object, e As EventArgs) Handles Btn_Close.Click
        Me.Close()
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' Runs the query only while the area filter box is visible, so reports that hide GroupBox3
        ' never query here.
        If GroupBox3.Visible = True Then
            con.Open()
            Dim Str As String
            Try

                ' The chosen area type picks the grouped column: taluka, mandal, village, district
                ' or subdivision. Each query lists distinct values for the current dealer.
                If Me.ComboBox2.Text = "तालुका" Then
                    Str = "SELECT taluka, COUNT(*) as Counts FROM Irrig where Dukan_name=? GROUP BY taluka HAVING COUNT(*) > 0"
                End If

                If Me.ComboBox2.Text = "मंडळ" Then
                    Str = "SELECT Mandal_KrushiAdhi, COUNT(*) as Counts FROM Irrig where Dukan_name=? GROUP BY Mandal_KrushiAdhi HAVING COUNT(*) > 0"
                End If

                If Me.ComboBox2.Text = "गांव" Then
                    Str = "SELECT Village, COUNT(*) as Counts FROM Irrig where Dukan_name=? GROUP BY Village HAVING COUNT(*) > 0"
                End If

                If Me.ComboBox2.Text = "जिल्हा" Then
                    Str = "SELECT dist, COUNT(*) as Counts FROM Irrig where Dukan_name=? GROUP BY dist HAVING COUNT(*) > 0"
                End If

                If Me.ComboBox2.Text = "उपविभागीय" Then
                    Str = "SELECT up_adhikari, COUNT(*) as Counts FROM Irrig where Dukan_name=? GROUP BY up_adhikari HAVING COUNT(*) > 0"
                End If

                Dim cmd As New OleDbCommand(Str, con)
                ' OleDb binds ? placeholders by position, so only the order of parameters matters,
                ' not the "@Dukan_name" name.
                cmd.Parameters.AddWithValue("@Dukan_name", mdiForm.cmbDealer.Text)
                Dim dr As OleDbDataReader = cmd.ExecuteReader()
                Me.ComboBox3.Items.Clear()
                ' "सर्व" goes first and is selected below, so the default filter covers every
                ' area; blank values are skipped.
                Me.ComboBox3.Items.Add("सर्व")
                While dr.Read()
                    If Trim(dr(0).ToString()) <> "" Then
                        Me.ComboBox3.Items.Add(dr(0).ToString())
                    End If
                End While
                If Me.ComboBox3.Items.Count > 0 Then
                    Me.ComboBox3.SelectedIndex = 0
                End If
            Catch ex As Exception
                MessageBox.Show("Error: " & ex.Message, Me.ComboBox2.Text)
            End Try
            ' Sits outside Try, so the connection is closed after a caught error as well.
            con.Close()
        End If
    End Sub


    Private Sub Cmb_Year_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cmb_Year.SelectedIndexChanged
        changedate_month()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Yearly mode hides the month list and moves the year combo next to ComboBox1. Monthly
        ' mode places it after the month list instead.
        If Me.ComboBox1.Text = "सन :" Then
            Me.Cmb_Month.Visible = False
            Me.Cmb_Year.Left = Me.ComboBox1.Left + Me.ComboBox1.Width + 5
        ElseIf Me.ComboBox1.Text = "महिना :" Then
            Me.Cmb_Month.Visible = True
            Me.Cmb_Year.Left = Me.Cmb_Month.Left + Me.Cmb_Month.Width + 5
            ' Preselects the month before the current one. In May (5) it picks एप्रिल, which
            ' changedate_month maps to month 04; in January it picks डिसेंबर.
            Dim monthn As Integer = Month(Now)
            Select Case monthn
                Case 5
                    Me.Cmb_Month.Text = "एप्रिल"
                Case 6
                    Me.Cmb_Month.Text = "मे"
                Case 7
                    Me.Cmb_Month.Text = "जून"
                Case 8
                    Me.Cmb_Month.Text = "जुलै"
                Case 9
                    Me.Cmb_Month.Text = "ऑगस्ट"
                Case 10
                    Me.Cmb_Month.Text = "सप्टेंबर"
                Case 11
                    Me.Cmb_Month.Text = "ऑक्टोबर"
                Case 12
                    Me.Cmb_Month.Text = "नोव्हेंबर"
                Case 1
                    Me.Cmb_Month.Text = "डिसेंबर"
                Case 2
                    Me.Cmb_Month.Text = "जानेवारी"
                Case 3
                    Me.Cmb_Month.Text = "फेब्रुवारी"
                Case 4
                    Me.Cmb_Month.Text = "मार्च"
            End Select
        End If
        ' This runs even when setting Cmb_Month.Text already triggered a recompute, so the pickers
        ' always match the final mode.
        changedate_month()
    End Sub

    Private Sub Cmb_Month_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cmb_Month.SelectedIndexChanged
        changedate_month()
    End Sub

    ''' <summary>
    ''' Derives the date range from the year text and the chosen mode, then writes it to
    ''' DateTimePicker1 (from) and DateTimePicker2 (to). It exits when no year is selected.
    ''' </summary>
    Private Sub changedate_month()
        Dim year, yearn As String
        ' For a year text such as "2023-24", year becomes "2023" and yearn becomes "20" + "24" =
        ' "2024".
        year = Mid(Me.Cmb_Year.Text, 1, 4)
        Dim F_date As Date
        Dim L_date As Date
        Dim Temp1 As String
        Temp1 = Mid(Me.Cmb_Year.Text, 1, 2)
        yearn = Temp1 + Mid(Me.Cmb_Year.Text, 6, 2)
        If year = "" Then
            Exit Sub
        ElseIf Me.ComboBox1.Text = "सन :" Then
            Me.Cmb_Month.Visible = False
            Me.Cmb_Year.Left = Me.ComboBox1.Left + Me.ComboBox1.Width + 5
            F_date = CDate(year + "/" + "04/" + "01")
            L_date = CDate(yearn + "/" + "03/" + "31")
        ElseIf Me.ComboBox1.Text = "महिना :" Then
            Me.Cmb_Month.Visible = True
            Me.Cmb_Year.Left = Me.Cmb_Month.Left + Me.Cmb_Month.Width + 5

            ' April to December use the first year, and January to March use the following year,
            ' matching the April–March span above.
            Select Case Cmb_Month.Text
                Case "एप्रिल"
                    F_date = CDate(year + "/" + "04/" + "01")
                    L_date = CDate(year + "/" + "04/" + "30")
                Case "मे"
                    F_date = CDate(year + "/" + "05/" + "01")
                    L_date = CDate(year + "/" + "05/" + "31")
                Case "जून"
                    F_date = CDate(year + "/" + "06/" + "01")
                    L_date = CDate(year + "/" + "06/" + "30")
                Case "जुलै"
                    F_date = CDate(year + "/" + "07/" + "01")
                    L_date = CDate(year + "/" + "07/" + "31")
                Case "ऑगस्ट"
                    F_date = CDate(year + "/" + "08/" + "01")
                    L_date = CDate(year + "/" + "08/" + "31")
                Case "सप्टेंबर"
                    F_date = CDate(year + "/" + "09/" + "01")
                    L_date = CDate(year + "/" + "09/" + "30")
                Case "ऑक्टोबर"
                    F_date = CDate(year + "/" + "10/" + "01")
                    L_date = CDate(year + "/" + "10/" + "31")
                Case "नोव्हेंबर"
                    F_date = CDate(year + "/" + "11/" + "01")
                    L_date = CDate(year + "/" + "11/" + "30")
                Case "डिसेंबर"
                    F_date = CDate(year + "/" + "12/" + "01")
                    L_date = CDate(year + "/" + "12/" + "31")
                Case "जानेवारी"
                    F_date = CDate(yearn + "/" + "01/" + "01")
                    L_date = CDate(yearn + "/" + "01/" + "31")
                Case "फेब्रुवारी"
                    F_date = CDate(yearn + "/" + "02/" + "01")
                    ' February's end is one month after its first day, minus a day, which handles
                    ' leap years. For example, 2024/02/01 gives 2024/03/01 and then 2024/02/29.
                    L_date = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, F_date))
                Case "मार्च"
                    F_date = CDate(yearn + "/" + "03/" + "01")
                    L_date = CDate(yearn + "/" + "03/" + "31")
            End Select
        End If
        Me.DateTimePicker1.Value = F_date
        Me.DateTimePicker2.Value = L_date
    End Sub

    ''' <summary>
    ''' Only Item-wise Stock Report reloads ComboBox4 with the chosen company's item display names
    ''' and selects the first one. On Error Resume Next skips any failing statement and carries on.
    ''' </summary>
    Private Sub Cmb_Company_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cmb_Company.SelectedIndexChanged
        On Error Resume Next
        If Me.Tag = "Item-wise Stock Report" Then
            con.Open()
            Dim Stri As String
            Stri = "SELECT * FROM default_item_trans where company_name=?"
            Dim cmd3 As New OleDbCommand(Stri, con)
            cmd3.Parameters.AddWithValue("@company_name", Me.Cmb_Company.Text)
            Dim dr3 As OleDbDataReader = cmd3.ExecuteReader()
            Me.ComboBox4.Items.Clear()
            While dr3.Read()
                Me.ComboBox4.Items.Add(dr3("display_name").ToString())
            End While
            Me.ComboBox4.SelectedIndex = 0
            con.Close()
        End If
    End Sub
End Class
