' Builds and shows a register of saved records for the dealer, year, company and scheme chosen on
' frm_open. frm_open_report picks one of several parameterised OLE DB queries by the form's title
' text and fills Table_Report through Adptr_Irrig on the shared connection con. It then binds that
' table to the RDLC report as "DataSet1" and passes the on-screen selections as report parameters.
' The data source, report path and parameters are all set before RefreshReport renders the report.
Imports System.data.oledb
Imports Microsoft.Reporting.WinForms
Imports iTextSharp.text.pdf
Imports iTextSharp.text
Imports System.Drawing.Printing

Partial Public Class frm_ReportsRegister
    Inherits System.Windows.Forms.Form

    Private Sub frm_open_report()
        ' These captured values feed only the report parameters, while the query reads the
        ' controls directly; the dealer shown comes from mdiForm.cmbDealer, but the query filters
        ' on frm_open.lbl_Dealer.
        Dim dealername As String = mdiForm.cmbDealer.Text
        Dim iyear As String = frm_open.cmb_Year.Text
        Dim companyname As String = frm_open.cmb_Company.Text
        Dim title1 As String = frm_open.lblTitle.Text
        Dim yojna1 As String = frm_open.lbl_Yojna.Text
        Dim ssql As String
        Dim paramValues As New List(Of String)
        ' The trimmed title picks both the table and the filters. Two titles read their own tables
        ' by dealer and year, three titles read Irrig by project type, and any other title also
        ' filters Irrig by Yojna.
        If Trim(frm_open.lblTitle.Text) = "एक्स्ट्रा जमा पावती" Then
            ssql = "Select * from Extra_Rcpt where Dukan_name=? and Iyear=? Order by Ref_No"
            paramValues.Add(frm_open.lbl_Dealer.Text)
            paramValues.Add(frm_open.cmb_Year.Text)
        ElseIf Trim(frm_open.lblTitle.Text) = "कॅश व्हाउचर" Then
            ssql = "Select * from CashPmnt where Dukan_name=? and Iyear=? Order by Ref_No"
            paramValues.Add(frm_open.lbl_Dealer.Text)
            paramValues.Add(frm_open.cmb_Year.Text)
        ElseIf Trim(frm_open.lblTitle.Text) = "कोटेशन" Or Trim(frm_open.lblTitle.Text) = "किरकोळ विक्री" Or
               Trim(frm_open.lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
            ' "All" drops the comp_name filter, so rows for every company under that dealer and
            ' year are returned.
            If frm_open.cmb_Company.Text = "All" Then
                ' Val(BillNo) sorts numerically, so bill 10 follows bill 9 rather than bill 1;
                ' Bill_No and IDate then order the rows that tie.
                ssql = "Select * from Irrig where Dukan_name=? and Iyear=? and  ProjectType=? Order by Val(Irrig.BillNo), Irrig.Bill_No,  Irrig.IDate"
                paramValues.Add(frm_open.lbl_Dealer.Text)
                paramValues.Add(frm_open.cmb_Year.Text)
                ' The title text itself is matched against the ProjectType column.
                paramValues.Add(frm_open.lblTitle.Text)
            Else
                ssql = "Select * from Irrig where Dukan_name=? and Iyear=? and  ProjectType=? and comp_name=? Order by Val(Irrig.BillNo), Irrig.Bill_No,  Irrig.IDate"
                paramValues.Add(frm_open.lbl_Dealer.Text)
                paramValues.Add(frm_open.cmb_Year.Text)
                paramValues.Add(frm_open.lblTitle.Text)
                paramValues.Add(frm_open.cmb_Company.Text)
            End If
        Else

            If frm_open.cmb_Company.Text = "All" Then
                ssql = "Select * from Irrig where Dukan_name=? and Iyear=? and  ProjectType=? and Yojna=? Order by Val(Irrig.BillNo), Irrig.Bill_No,  Irrig.IDate"
                paramValues.Add(frm_open.lbl_Dealer.Text)
                paramValues.Add(frm_open.cmb_Year.Text)
                paramValues.Add(frm_open.lblTitle.Text)
                paramValues.Add(frm_open.lbl_Yojna.Text)
            Else 'if only company selected
                ssql = "Select * from Irrig where Dukan_name=? and Iyear=? and  ProjectType=? and Yojna=? and comp_name=? Order by Val(Irrig.BillNo), Irrig.Bill_No,  Irrig.IDate"
                paramValues.Add(frm_open.lbl_Dealer.Text)
                paramValues.Add(frm_open.cmb_Year.Text)
                paramValues.Add(frm_open.lblTitle.Text)
                paramValues.Add(frm_open.lbl_Yojna.Text)
                paramValues.Add(frm_open.cmb_Company.Text)
            End If
        End If
        con.Open()
        Dim cmd As New OleDbCommand(ssql, con)
        ' OLE DB binds "?" placeholders by position, so the list order must match the order of the
        ' ? marks in ssql; the name passed is ignored.
        For Each paramValue As String In paramValues
            cmd.Parameters.AddWithValue("?", paramValue)
        Next

        Me.Adptr_Irrig.SelectCommand = cmd
        Me.Adptr_Irrig.Fill(Me.Table_Report)
        con.Close()

        ' "DataSet1" must match the dataset name defined inside the RDLC file for the report to
        ' receive these rows.
        Dim rDS As New ReportDataSource("DataSet1", Me.Table_Report)

        Me.ReportViewer1.LocalReport.DataSources.Clear()
        Me.ReportViewer1.LocalReport.DataSources().Add(rDS)  ' pass the table to report -- Data source in report
        Me.ReportViewer1.LocalReport.ReportPath = appPath & "\Reports\open_records_subsidy.rdlc"


        ' The third argument marks each parameter as visible in the viewer's parameter area.
        Dim Param() As ReportParameter = New ReportParameter() {New ReportParameter("dealername", dealername, True),
                                                                New ReportParameter("companyname", companyname, True),
                                                                New ReportParameter("iyear", iyear, True),
                                                                New ReportParameter("title1", title1, True),
                                                                New ReportParameter("yojna1", yojna1, True)
                                                                }

        ' set parameter to report
        For i As Integer = 0 To Param.Length - 1
            ' Each parameter is set on its own, so one the report does not define raises
            ' LocalProcessingException for that parameter only, and the rest are still set.
            Try

                Me.ReportViewer1.LocalReport.SetParameters(Param(i))
            Catch ex As LocalProcessingException

                If ex.GetType() = GetType(LocalProcessingException) Then
                    'Invalid Report Parameters
                    Dim errorMsg As String = ex.Message
                    If errorMsg.Contains("An attempt was made To Set a report parameter") AndAlso errorMsg.Contains("that Is Not defined In this report.") Then
                    End If
                End If
            End Try

        Next
        ' This lets the report load images from external file paths or URLs.
        ReportViewer1.LocalReport.EnableExternalImages = True
        Dim ps As PageSettings = New PageSettings()
        ' Zero margins are applied to the page layout the viewer uses when printing.
        ps.Margins = New Margins(0, 0, 0, 0)
        ReportViewer1.SetPageSettings(ps)

        ' Renders the report with the data source, path and parameters set above.
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
