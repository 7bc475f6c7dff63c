' Stand-in for the report viewer control of Microsoft.Reporting.WinForms, which is not served for
' Mono. Only the members that the program calls. RefreshReport shows, without layout or
' expressions, what LocalReport makes of its .rdlc: the parameters set (name = value) in one grid
' and the rows of the data set given, with the fields that the file names for it, in another (or
' the processing error, where the file does not match what it is given).
' PrintDialog prints that same content.
Imports System.Drawing.Printing

Namespace Global.Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly ParameterGrid As New DataGridView With {.Name = "Parameters", .Dock = DockStyle.Top}
        Private ReadOnly RowGrid As New DataGridView With {.Name = "Rows", .Dock = DockStyle.Fill}
        Private PageSettings As PageSettings

        Public ReadOnly Property LocalReport As New LocalReport
        Public ReadOnly Property ServerReport As New ServerReport

        Public Sub New()
            For Each grid As DataGridView In {ParameterGrid, RowGrid}
                grid.ReadOnly = True
                grid.AllowUserToAddRows = False
                grid.AllowUserToDeleteRows = False
                grid.RowHeadersVisible = False
                grid.AutoGenerateColumns = False
                AddHandler grid.DataBindingComplete, Sub(sender As Object, e As DataGridViewBindingCompleteEventArgs)
                                                         CType(sender, DataGridView).AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
                                                         CType(sender, DataGridView).AutoResizeRows(DataGridViewAutoSizeRowsMode.AllCells)
                                                     End Sub
                ' A row without an image shows an empty cell.
                AddHandler grid.CellFormatting, Sub(sender As Object, e As DataGridViewCellFormattingEventArgs)
                                                    If e.Value Is DBNull.Value AndAlso e.DesiredType Is GetType(Image) Then
                                                        e.Value = Nothing
                                                        e.FormattingApplied = True
                                                    End If
                                                End Sub
            Next
            ' The grid that fills is added first, so the docked-top one keeps its place above it.
            Controls.Add(RowGrid)
            Controls.Add(ParameterGrid)
        End Sub

        Public Sub SetPageSettings(pageSettings As PageSettings)
            Me.PageSettings = pageSettings
        End Sub

        ''' <summary>
        ''' Processes the report and shows its parameters and rows. Where the file, a parameter or a
        ''' data set given does not match it, the viewer shows the LocalProcessingException's message
        ''' in place of the rows, as the report viewer shows a processing error in its report area.
        ''' </summary>
        Public Sub RefreshReport()
            Dim parameterTable As New DataTable
            Dim rowTable As New DataTable
            Try
                LocalReport.Process(parameterTable, rowTable)
            Catch ex As LocalProcessingException
                parameterTable = New DataTable
                rowTable = New DataTable
                rowTable.Columns.Add("Error")
                rowTable.Rows.Add(ex.Message)
            End Try
            ShowTable(ParameterGrid, parameterTable)
            ShowTable(RowGrid, rowTable)
            ' At most half the control, so that the rows stay in view beside many parameters.
            ParameterGrid.Height = Math.Min(ParameterGrid.ColumnHeadersHeight + ParameterGrid.RowTemplate.Height * parameterTable.Rows.Count + 3, Height \ 2)
        End Sub

        ' One column per field, images as images.
        Private Sub ShowTable(grid As DataGridView, table As DataTable)
            grid.Columns.Clear()
            For Each column As DataColumn In table.Columns
                Dim gridColumn As DataGridViewColumn = If(column.DataType Is GetType(Image), New DataGridViewImageColumn, New DataGridViewTextBoxColumn)
                gridColumn.Name = column.ColumnName
                gridColumn.DataPropertyName = column.ColumnName
                grid.Columns.Add(gridColumn)
            Next
            grid.DataSource = table
        End Sub

        ''' <summary>
        ''' Asks for a printer and prints the report's content page by page.
        ''' </summary>
        Public Function PrintDialog() As DialogResult
            Dim items As List(Of Object) = LocalReport.PageItems()
            Using document As New PrintDocument, dialog As New Global.System.Windows.Forms.PrintDialog
                dialog.Document = document
                Dim result As DialogResult = dialog.ShowDialog(Me)
                If result = DialogResult.OK Then
                    If PageSettings IsNot Nothing Then document.DefaultPageSettings.Margins = PageSettings.Margins
                    Dim nextItem As Integer = 0
                    AddHandler document.PrintPage,
                        Sub(sender As Object, e As PrintPageEventArgs)
                            nextItem = LocalReport.DrawPage(e.Graphics, e.MarginBounds, items, nextItem)
                            e.HasMorePages = nextItem < items.Count
                        End Sub
                    document.Print()
                End If
                Return result
            End Using
        End Function
    End Class

    Public Class ServerReport
        Public Property BearerToken As String
    End Class

    Public Class ReportDataSource
        Public Sub New(name As String, value As Object)
            Me.Name = name
            Me.Value = value
        End Sub

        Public Property Name As String
        ''' <summary>A DataTable or a DataView.</summary>
        Public Property Value As Object
    End Class

    Public Class ReportParameter
        Public Sub New(name As String, value As String, visible As Boolean)
            Me.Name = name
            Values.Add(value)
            Me.Visible = visible
        End Sub

        Public Property Name As String
        Public ReadOnly Property Values As New Specialized.StringCollection
        Public Property Visible As Boolean
    End Class

    Public Class LocalProcessingException
        Inherits Exception

        Public Sub New(message As String)
            MyBase.New(message)
        End Sub

        Public Sub New(message As String, innerException As Exception)
            MyBase.New(message, innerException)
        End Sub
    End Class

End Namespace
