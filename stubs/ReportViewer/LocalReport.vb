' Stand-in for LocalReport of Microsoft.Reporting.WinForms (see ReportViewer.vb). It reads the .rdlc
' at ReportPath (RDL XML) for the names it declares: ReportParameters/ReportParameter/@Name and
' DataSets/DataSet/@Name with its Fields/Field/@Name (DataField: the column read). Layout and
' expressions are not read. Render("PDF") writes the content as page images (PdfPig).
Imports System.Collections.ObjectModel
Imports System.IO
Imports System.Xml
Imports UglyToad.PdfPig.Writer

Namespace Global.Microsoft.Reporting.WinForms

    Public Class LocalReport

        Private ReportFile As String
        Private Definition As XmlDocument
        Private ReadOnly Parameters As New List(Of ReportParameter)

        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
        Public Property EnableExternalImages As Boolean

        ''' <summary>Another file drops the parameters set for the one before.</summary>
        Public Property ReportPath As String
            Get
                Return ReportFile
            End Get
            Set(value As String)
                If value <> ReportFile Then
                    ReportFile = value
                    Definition = Nothing
                    Parameters.Clear()
                End If
            End Set
        End Property

        Public Sub SetParameters(parameter As ReportParameter)
            If Not Declared("//*[local-name()='ReportParameter']/@Name").Contains(parameter.Name) Then
                Throw New LocalProcessingException("The report parameter '" & parameter.Name & "' is not defined in this report.")
            End If
            Parameters.RemoveAll(Function(p) p.Name = parameter.Name)
            Parameters.Add(parameter)
        End Sub

        ''' <summary>The content as a PDF file: one image per page.</summary>
        Public Function Render(format As String) As Byte()
            ' Only "PDF" is rendered in this stub; the library's LocalReport also renders other
            ' formats, such as "EXCEL", "WORD" and "IMAGE".
            If format <> "PDF" Then Throw New LocalProcessingException("The rendering format '" & format & "' is not supported.")
            ' This stub draws the parameters and rows as plain text and images, without the
            ' report's layout or expressions, and puts each page into the PDF as one PNG image.
            ' The library lays out the report as it was designed.
            Dim items As List(Of Object) = PageItems()
            Dim builder As New PdfDocumentBuilder
            Dim nextItem As Integer = 0
            Do
                ' A4 in points, drawn at twice that many pixels.
                Using bmp As New Bitmap(1190, 1684), g As Graphics = Graphics.FromImage(bmp), png As New MemoryStream
                    g.Clear(Color.White)
                    g.ScaleTransform(2, 2)
                    nextItem = DrawPage(g, New Rectangle(30, 30, 535, 782), items, nextItem)
                    bmp.Save(png, Imaging.ImageFormat.Png)
                    builder.AddPage(UglyToad.PdfPig.Content.PageSize.A4).AddPng(png.ToArray(), New UglyToad.PdfPig.Core.PdfRectangle(0, 0, 595, 842))
                End Using
            Loop While nextItem < items.Count
            Return builder.Build()
        End Function

        Private Function Load() As XmlDocument
            If Definition Is Nothing Then
                If String.IsNullOrEmpty(ReportFile) OrElse Not File.Exists(ReportFile) Then
                    Throw New LocalProcessingException("The report definition '" & ReportFile & "' could not be found.")
                End If
                Dim doc As New XmlDocument
                Try
                    Using stream As FileStream = File.OpenRead(ReportFile)
                        doc.Load(stream)
                    End Using
                Catch ex As XmlException
                    Throw New LocalProcessingException("The report definition '" & ReportFile & "' is not valid: " & ex.Message, ex)
                End Try
                Definition = doc
            End If
            Return Definition
        End Function

        Private Function Declared(xpath As String) As List(Of String)
            Return Load().SelectNodes(xpath).Cast(Of XmlNode)().Select(Function(n) n.Value).ToList()
        End Function

        ''' <summary>
        ''' Checks the parameters set and the data sets given against the file. Returns each declared
        ''' parameter with its value (Name, Value) and the rows of the data sets, one column per field.
        ''' </summary>
        Friend Sub Process(ByRef parameterTable As DataTable, ByRef rowTable As DataTable)
            Dim parameterNames As List(Of String) = Declared("//*[local-name()='ReportParameter']/@Name")
            For Each parameter As ReportParameter In Parameters
                If Not parameterNames.Contains(parameter.Name) Then
                    Throw New LocalProcessingException("The report parameter '" & parameter.Name & "' is not defined in this report.")
                End If
            Next
            parameterTable = New DataTable
            parameterTable.Columns.Add("Name")
            parameterTable.Columns.Add("Value")
            For Each name As String In parameterNames
                Dim parameter As ReportParameter = Parameters.Find(Function(p) p.Name = name)
                parameterTable.Rows.Add(name, If(parameter Is Nothing, "", String.Join(", ", parameter.Values.Cast(Of String)())))
            Next

            Dim dataSets As XmlNodeList = Load().SelectNodes("//*[local-name()='DataSet'][@Name]")
            rowTable = New DataTable
            For Each source As ReportDataSource In DataSources
                Dim dataSet As XmlElement = dataSets.Cast(Of XmlElement)().FirstOrDefault(Function(d) d.GetAttribute("Name") = source.Name)
                If dataSet Is Nothing Then
                    Throw New LocalProcessingException("The data set '" & source.Name & "' is not defined in this report.")
                End If
                ' This stub takes only a DataTable or a DataView and fails this cast on anything
                ' else. The library's ReportDataSource also accepts other sources, such as an
                ' IEnumerable of objects.
                Dim view As DataView = If(TypeOf source.Value Is DataTable, CType(source.Value, DataTable).DefaultView, CType(source.Value, DataView))
                Dim fields As New List(Of KeyValuePair(Of String, String))
                For Each field As XmlElement In dataSet.SelectNodes("*[local-name()='Fields']/*[local-name()='Field']")
                    Dim column As XmlNode = field.SelectSingleNode("*[local-name()='DataField']")
                    fields.Add(New KeyValuePair(Of String, String)(field.GetAttribute("Name"), If(column Is Nothing, field.GetAttribute("Name"), column.InnerText)))
                Next
                For Each field As KeyValuePair(Of String, String) In fields
                    If Not rowTable.Columns.Contains(field.Key) Then
                        Dim type As Type = If(view.Table.Columns.Contains(field.Value), view.Table.Columns(field.Value).DataType, GetType(String))
                        ' Image data (a byte array) is shown as the image.
                        rowTable.Columns.Add(field.Key, If(type Is GetType(Byte()), GetType(Image), type))
                    End If
                Next
                For Each sourceRow As DataRowView In view
                    Dim row As DataRow = rowTable.NewRow()
                    For Each field As KeyValuePair(Of String, String) In fields
                        If Not view.Table.Columns.Contains(field.Value) Then Continue For
                        Dim value As Object = sourceRow(field.Value)
                        row(field.Key) = If(TypeOf value Is Byte(), Image.FromStream(New MemoryStream(CType(value, Byte()))), value)
                    Next
                    rowTable.Rows.Add(row)
                Next
            Next
            For Each dataSet As XmlElement In dataSets
                If Not DataSources.Any(Function(s) s.Name = dataSet.GetAttribute("Name")) Then
                    Throw New LocalProcessingException("A data source instance has not been supplied for the data set '" & dataSet.GetAttribute("Name") & "'.")
                End If
            Next
        End Sub

        ''' <summary>The content for paper: the file name, "name = value" lines, then the rows (images on their own).</summary>
        Friend Function PageItems() As List(Of Object)
            Dim parameterTable As DataTable = Nothing
            Dim rowTable As DataTable = Nothing
            Process(parameterTable, rowTable)
            Dim items As New List(Of Object) From {Path.GetFileName(ReportFile.Replace("\", "/"))}
            For Each parameter As DataRow In parameterTable.Rows
                items.Add(parameter("Name") & " = " & parameter("Value"))
            Next
            items.Add(String.Join(" | ", rowTable.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName)))
            For Each row As DataRow In rowTable.Rows
                items.Add(String.Join(" | ", row.ItemArray.Select(Function(v) If(TypeOf v Is Image, "", v.ToString()))))
                items.AddRange(row.ItemArray.OfType(Of Image)())
            Next
            Return items
        End Function

        ''' <summary>Draws the items from the first given until the page is full; returns the next one.</summary>
        Friend Shared Function DrawPage(g As Graphics, bounds As Rectangle, items As List(Of Object), first As Integer) As Integer
            Dim y As Single = bounds.Top
            Dim i As Integer = first
            Using font As New Font(FontFamily.GenericSansSerif, 9)
                While i < items.Count
                    Dim img As Image = TryCast(items(i), Image)
                    Dim scale As Single = If(img Is Nothing, 1, Math.Min(1, bounds.Width / img.Width))
                    Dim height As Single = If(img Is Nothing, g.MeasureString(CStr(items(i)), font, bounds.Width).Height, img.Height * scale)
                    ' Each page takes at least one item, so an item taller than a page cannot stop the printing.
                    If y + height > bounds.Bottom AndAlso i > first Then Exit While
                    If img Is Nothing Then
                        g.DrawString(CStr(items(i)), font, Brushes.Black, New RectangleF(bounds.Left, y, bounds.Width, height))
                    Else
                        g.DrawImage(img, bounds.Left, y, img.Width * scale, height)
                    End If
                    y += height
                    i += 1
                End While
            End Using
            Return i
        End Function

    End Class

End Namespace
