Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.IO
Imports Microsoft.Reporting.WinForms
Imports UglyToad.PdfPig.Writer

''' <summary>
''' Shows the report that Tag names (a path relative to the program's folder) with the open record
''' as DataSet1 and the dealer's details as parameters. Tag "All" sends every report of frm_Print's
''' list to the printer (Text "Print") or into one PDF (Text "PDF"). Where the form it was opened
''' from has Print Preview unticked, the report goes to the printer or to a PDF (RdbPrinter/RdbPDF)
''' and the window closes.
''' </summary>
Public Class frm_ReportViewer

    Dim mdiForm As MDIParent1
    Dim Adptr_Report As New OleDbDataAdapter

    ' Load runs on every ShowDialog, so the default instance shows the Tag set before each call.
    Private Sub frm_ReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        mdiForm = Application.OpenForms.OfType(Of MDIParent1)().FirstOrDefault()
        ' With no report named the viewer stays empty.
        If Me.Tag Is Nothing Then Exit Sub

        Dim preview As Boolean = True
        Dim toPdf As Boolean = False
        Dim caller As Form = If(mdiForm Is Nothing, Nothing, mdiForm.ActiveMdiChild)
        If TypeOf caller Is frm_Bill Then
            preview = CType(caller, frm_Bill).CheckBoxPrint.Checked
            toPdf = CType(caller, frm_Bill).RdbPDF.Checked
        ElseIf TypeOf caller Is frm_Print Then
            preview = CType(caller, frm_Print).CheckBoxPrint.Checked
            toPdf = CType(caller, frm_Print).RdbPDF.Checked
        End If

        Dim reports As New List(Of String)
        If Me.Tag = "All" Then
            ' The report buttons that frm_Print.createprintbuttons put on Panel_Print, in their order.
            For Each btn As Button In Application.OpenForms.OfType(Of frm_Print)().Last().Panel_Print.Controls.OfType(Of Button)()
                reports.Add(btn.Tag)
            Next
            preview = False
            toPdf = (Me.Text = "PDF")
        Else
            reports.Add(Me.Tag)
        End If

        Dim pdfs As New List(Of Byte())
        For Each rdlc As String In reports
            Try
                ShowReport(rdlc)
                If Not preview Then
                    If toPdf Then
                        pdfs.Add(ReportViewer1.LocalReport.Render("PDF"))
                    Else
                        ReportViewer1.PrintDialog()
                    End If
                End If
            Catch ex As Exception
                ' A report that does not match its data, or no printer.
                MessageBox.Show(ex.Message, Me.Text)
            End Try
        Next

        If pdfs.Count > 0 Then
            ' One file for all the reports, in the PDF folder beside the program, named after the report.
            Dim pdfFile As String = appPath & "\PDF\" & If(Me.Tag = "All", "All", Path.GetFileNameWithoutExtension(Me.Tag.Replace("\", "/"))) & ".pdf"
            Directory.CreateDirectory(appPath & "\PDF")
            File.WriteAllBytes(pdfFile, PdfMerger.Merge(pdfs.ToArray()))
            MessageBox.Show(pdfFile, "PDF")
        End If
        ' Closed once Load is over: Show, which runs Load, still uses the form after it.
        If Not preview Then BeginInvoke(New MethodInvoker(AddressOf Close))
    End Sub

    ''' <summary>
    ''' Loads the report at appPath\rdlc with its data as DataSet1: frm_Voucher's CashPmnt row for
    ''' Rpt_voucher; for Rpt_graph the Irrig row of MDIParent1's txt_SN with the drawing that frm_graph
    ''' saved; for any other report that record's Bill lines, each carrying the Irrig row's fields.
    ''' </summary>
    Private Sub ShowReport(rdlc As String)
        Dim Table_Report As New DataTable
        Dim Dealer_Table As New DataTable
        Dim dealerName As String = If(mdiForm Is Nothing, "", mdiForm.cmbDealer.Text)
        Try
            con.Open()
            If rdlc.EndsWith("Rpt_voucher.rdlc") Then
                FillTable(Table_Report, "SELECT * FROM CashPmnt WHERE Sr_No=?", CLng(Application.OpenForms.OfType(Of frm_Voucher)().Last().txt_SN.Text))
            Else
                Dim Irrig_Table As New DataTable
                FillTable(Irrig_Table, "SELECT * FROM Irrig WHERE Bill_No=?", CLng(mdiForm.txt_SN.Text))
                If Not rdlc.EndsWith("Rpt_graph.rdlc") Then
                    FillTable(Table_Report, "SELECT * FROM Bill WHERE Bill_No=? ORDER BY SN", CLng(mdiForm.txt_SN.Text))
                End If
                ' A record without lines still gives one row. Where both tables have a column
                ' (Bill_No, Comp_Name, discp) the line's value stays.
                If Table_Report.Rows.Count = 0 Then Table_Report.Rows.Add()
                For Each column As DataColumn In Irrig_Table.Columns
                    If Not Table_Report.Columns.Contains(column.ColumnName) Then
                        Table_Report.Columns.Add(column.ColumnName, column.DataType)
                        For Each row As DataRow In Table_Report.Rows
                            If Irrig_Table.Rows.Count > 0 Then row(column.ColumnName) = Irrig_Table.Rows(0)(column)
                        Next
                    End If
                Next
                If rdlc.EndsWith("Rpt_graph.rdlc") Then
                    ' frm_graph saves drawing.png (Graph) or drawingblank.png (Graph Paper) just before
                    ' it opens the report, so the newer file is the one asked for.
                    Dim drawing As String = If(File.GetLastWriteTime("drawingblank.png") > File.GetLastWriteTime("drawing.png"), "drawingblank.png", "drawing.png")
                    Table_Report.Columns.Add("drawing", GetType(Byte()))
                    If File.Exists(drawing) Then Table_Report.Rows(0)("drawing") = File.ReadAllBytes(drawing)
                End If
            End If
            FillTable(Dealer_Table, "SELECT * FROM Dealer_Mast WHERE Dealer_Name=?", dealerName)
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        Finally
            con.Close()
        End Try

        ' "DataSet1" must match the data set name declared in the RDLC file.
        ReportViewer1.LocalReport.DataSources.Clear()
        ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", Table_Report))
        ' ReportPath is set before SetParameters because parameter names are checked against it.
        ReportViewer1.LocalReport.ReportPath = appPath & "\" & rdlc

        Dim dealer As DataRow = If(Dealer_Table.Rows.Count > 0, Dealer_Table.Rows(0), Nothing)
        Dim param() As ReportParameter = {New ReportParameter("dealername", dealerName, True),
                                          New ReportParameter("shop_full_address", If(dealer Is Nothing, "", dealer("D_Add").ToString()), True),
                                          New ReportParameter("dealerjurisd", If(dealer Is Nothing, "", dealer("Jurisdiction").ToString()), True),
                                          New ReportParameter("dealerdist", If(dealer Is Nothing, "", dealer("Dist").ToString()), True),
                                          New ReportParameter("GST_noofdealer", If(dealer Is Nothing, "", dealer("GST_no").ToString()), True)}
        ' As in frm_ReportsRegister: a report that does not define a parameter skips it.
        For i As Integer = 0 To param.Length - 1
            Try
                ReportViewer1.LocalReport.SetParameters(param(i))
            Catch ex As LocalProcessingException
            End Try
        Next

        ReportViewer1.LocalReport.EnableExternalImages = True
        Dim ps As New PageSettings
        ps.Margins = New Margins(0, 0, 0, 0)
        ReportViewer1.SetPageSettings(ps)
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub FillTable(table As DataTable, sql As String, value As Object)
        Dim cmd As New OleDbCommand(sql, con)
        cmd.Parameters.AddWithValue("?", value)
        Adptr_Report.SelectCommand = cmd
        Adptr_Report.Fill(table)
    End Sub

End Class
