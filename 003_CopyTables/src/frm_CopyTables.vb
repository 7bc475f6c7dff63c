Imports System.Data.OleDb

''' <summary>
''' Copies table data from an old database file (TextBox1) into a blank one (TextBox2). The file
''' paths come from the text boxes, but the table names come from ListBox1 and ListBox2.
''' </summary>
Public Class frm_CopyTables

    Private sourceConnectionString As String
    Private targetConnectionString As String
    ''' <summary>
    ''' Picking a file immediately reloads ListBox1 from it.
    ''' </summary>
    Private Sub Btn_Browse1_Click(sender As Object, e As EventArgs) Handles Btn_Browse1.Click
        Dim openFileDialog As New OpenFileDialog()
        openFileDialog.Filter = "Access Database Files (*.accdb)|*.accdb"
        openFileDialog.Title = "Select an Access Database"
        If openFileDialog.ShowDialog() = DialogResult.OK Then
            TextBox1.Text = openFileDialog.FileName
            showlist1()
        End If
    End Sub

    ''' <summary>
    ''' Lists the tables of the file in TextBox1. No schema restriction is passed, so every entry is
    ''' listed except names starting with MSys, which are Access's own system tables.
    ''' </summary>
    Private Sub showlist1()
        Dim connectionString As String = $"Provider=Microsoft.ACE.OLEDB.12.0;Data Source={TextBox1.Text};Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;"
        Try
            Using connection As New OleDbConnection(connectionString)
                ' The list is cleared before Open, so a failed open leaves it empty rather than
                ' showing the previous file's tables.
                ListBox1.Items.Clear()
                connection.Open()
                Dim tables As DataTable = connection.GetOleDbSchemaTable(OleDb.OleDbSchemaGuid.Tables, Nothing)
                For Each row As DataRow In tables.Rows
                    Dim tableName As String = row("TABLE_NAME").ToString()
                    If Not tableName.StartsWith("MSys", StringComparison.OrdinalIgnoreCase) Then
                        ListBox1.Items.Add(tableName)
                    End If
                Next
                connection.Close()
            End Using
        Catch ex As Exception
            ' Any failure gets this same message, including a missing file, a wrong password or a
            ' locked file.
            MessageBox.Show("Invalid database or password.")
        End Try
    End Sub

    Private Sub Btn_Browse2_Click(sender As Object, e As EventArgs) Handles Btn_Browse2.Click
        Dim openFileDialog As New OpenFileDialog()
        openFileDialog.Filter = "Access Database Files (*.accdb)|*.accdb"
        openFileDialog.Title = "Select New Database"
        If openFileDialog.ShowDialog() = DialogResult.OK Then
            TextBox2.Text = openFileDialog.FileName
            showlist2()
        End If
    End Sub

    ''' <summary>
    ''' Same as showlist1, but for TextBox2 into ListBox2.
    ''' </summary>
    Private Sub showlist2()
        Dim connectionString As String = $"Provider=Microsoft.ACE.OLEDB.12.0;Data Source={TextBox2.Text};Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;"
        Try
            Using connection As New OleDbConnection(connectionString)
                ListBox2.Items.Clear()
                connection.Open()
                Dim tables As DataTable = connection.GetOleDbSchemaTable(OleDb.OleDbSchemaGuid.Tables, Nothing)
                For Each row As DataRow In tables.Rows
                    Dim tableName As String = row("TABLE_NAME").ToString()
                    If Not tableName.StartsWith("MSys", StringComparison.OrdinalIgnoreCase) Then
                        ListBox2.Items.Add(tableName)
                    End If
                Next
                connection.Close()
            End Using
        Catch ex As Exception
            MessageBox.Show("Invalid database or password.")
        End Try
    End Sub

    ''' <summary>
    ''' Runs the four copies in order. Irrig has to go first because the other three look up their
    ''' Bill_No in the mapping it fills. A failed Irrig step stops the later ones. The other steps
    ''' catch their own exceptions, so a failure in one of them does not stop the rest, and the
    ''' final message below is still added.
    ''' </summary>
    Private Sub CopyRecordTables(sourceConnection As OleDbConnection, targetConnection As OleDbConnection)
        Try
            ' Mapping dictionary to maintain relationships between Bill_No values
            Dim billNoMapping As New Dictionary(Of Long, Long)()


            ' Step 1: Copy the Irrig table
            CopyTableIrrig(sourceConnection, targetConnection, billNoMapping)

            ' Step 2: Copy the Bill table
            CopyTableBill(sourceConnection, targetConnection, billNoMapping)

            ' Step 3: Copy the PlotDetails table
            CopyTablePlotDetails(sourceConnection, targetConnection, billNoMapping)
            ' Step 4: Copy the GraphControls table
            CopyTableGraphControls(sourceConnection, targetConnection, billNoMapping)
            ListBox3.Items.Add("Tables copied successfully.")
        Catch ex As Exception
            MessageBox.Show(ex.Message & ", " & ex.StackTrace, "Error")
            Console.Write(ex.Message & ", " & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Must run before the Bill, PlotDetails and GraphControls copies. It fills billNoMapping with
    ''' each source Bill_No and the value read back from the matching target row.
    ''' </summary>
    Private Sub CopyTableIrrig(sourceConnection As OleDbConnection, targetConnection As OleDbConnection, billNoMapping As Dictionary(Of Long, Long))
        Try
            ' Create data tables and adapters for the current and new files
            Dim sourceTable As New DataTable()
            Dim targetTable As New DataTable()
            Dim sourceAdapter As New OleDbDataAdapter("SELECT * FROM Irrig", sourceConnection)
            ' WHERE 1=0 fetches the target's column schema without any rows. The command builder
            ' needs this select to build the insert, and NewRow needs it for the target's columns.
            Dim targetAdapter As New OleDbDataAdapter("SELECT * FROM Irrig WHERE 1=0", targetConnection)

            ' Fill the data tables from the data adapters
            sourceAdapter.Fill(sourceTable)
            targetAdapter.Fill(targetTable)

            ' Delete all records from the target table
            Dim deleteQuery As String = "DELETE FROM Irrig"
            Dim deleteCommand As New OleDbCommand(deleteQuery, targetConnection)
            ' The target is emptied before any insert and no transaction is used. If the loop
            ' fails partway, the target is left holding only the rows inserted so far.
            deleteCommand.ExecuteNonQuery()

            ' Configure the command builder to generate insert commands
            Dim commandBuilder As New OleDbCommandBuilder(targetAdapter)
            targetAdapter.InsertCommand = commandBuilder.GetInsertCommand()

            ' Copy the data from the sourceTable to the targetTable
            For Each sourceRow As DataRow In sourceTable.Rows
                Dim newRow As DataRow = targetTable.NewRow()

                For Each column As DataColumn In sourceTable.Columns
                    ' A source column the target lacks is skipped here. In the other copy methods
                    ' the same case throws instead.
                    If targetTable.Columns.Contains(column.ColumnName) Then
                        If sourceRow.IsNull(column.ColumnName) Then
                            newRow(column.ColumnName) = DBNull.Value
                        Else
                            newRow(column.ColumnName) = sourceRow(column.ColumnName)
                        End If
                    End If
                Next

                targetTable.Rows.Add(newRow)
                ' Update runs once per row so that newRow can be read right after its own insert,
                ' before the next row is added.
                targetAdapter.Update(targetTable)

                Dim newBillNo As Long = Convert.ToInt64(newRow("Bill_No"))
                Dim oldBillNo As Long = Convert.ToInt64(sourceRow("Bill_No"))
                ' If the same source Bill_No appears twice, the later row's value overwrites the
                ' earlier mapping.
                billNoMapping(oldBillNo) = newBillNo
                ' After Update the row is Unchanged, so clearing it does not delete anything. It
                ' only keeps the table at one row per pass.
                targetTable.Clear()
            Next

            ' Show the number of records copied
            ListBox3.Items.Add($"Irrig - {sourceTable.Rows.Count} records copied.")
        Catch ex As Exception
            MessageBox.Show(ex.Message & ", " & ex.StackTrace, "Irrig")
            Console.Write(ex.Message & ", " & ex.StackTrace)
            Throw
        End Try
    End Sub

    Private Sub CopyTableBill(sourceConnection As OleDbConnection, targetConnection As OleDbConnection, billNoMapping As Dictionary(Of Long, Long))
        Try
            ' Create data tables and adapters for the current and new files
            Dim sourceTable As New DataTable()
            Dim targetTable As New DataTable()
            Dim sourceAdapter As New OleDbDataAdapter("SELECT * FROM Bill", sourceConnection)
            Dim targetAdapter As New OleDbDataAdapter("SELECT * FROM Bill WHERE 1=0", targetConnection)

            ' Fill the data tables from the data adapters
            sourceAdapter.Fill(sourceTable)
            targetAdapter.Fill(targetTable)

            ' Delete all records from the target table
            Dim deleteQuery As String = "DELETE FROM Bill"
            Dim deleteCommand As New OleDbCommand(deleteQuery, targetConnection)
            deleteCommand.ExecuteNonQuery()

            ' Configure the command builder to generate insert commands
            Dim commandBuilder As New OleDbCommandBuilder(targetAdapter)
            targetAdapter.InsertCommand = commandBuilder.GetInsertCommand()

            ' Copy the data from the sourceTable to the targetTable
            For Each sourceRow As DataRow In sourceTable.Rows
                Dim newRow As DataRow = targetTable.NewRow()

                For Each column As DataColumn In sourceTable.Columns
                    If column.ColumnName = "Bill_No" Then
                        ' Update the Bill_No value using the mapped value from the mapping dictionary
                        newRow(column.ColumnName) = billNoMapping(Convert.ToInt64(sourceRow(column.ColumnName)))
                    Else
                        ' Every source column is written by name, so the target must have a column
                        ' of the same name for each one.
                        newRow(column.ColumnName) = sourceRow(column.ColumnName)
                    End If
                Next

                targetTable.Rows.Add(newRow)
                targetAdapter.Update(targetTable)
                ' Clearing the accepted row keeps the table at a single row, so each Update sends
                ' only the new insert.
                targetTable.Clear()
            Next
            ' Show the number of records copied
            ListBox3.Items.Add($"Bill - {sourceTable.Rows.Count} records copied.")
        Catch ex As Exception
            MessageBox.Show(ex.Message & ", " & ex.StackTrace, "Bill")
            Console.Write(ex.Message & ", " & ex.StackTrace)
        End Try
    End Sub

    Private Sub CopyTablePlotDetails(sourceConnection As OleDbConnection, targetConnection As OleDbConnection, billNoMapping As Dictionary(Of Long, Long))
        Try
            ' Create data tables and adapters for the current and new files
            Dim sourceTable As New DataTable()
            Dim targetTable As New DataTable()
            Dim sourceAdapter As New OleDbDataAdapter("SELECT * FROM PlotDetails", sourceConnection)
            Dim targetAdapter As New OleDbDataAdapter("SELECT * FROM PlotDetails WHERE 1=0", targetConnection)

            ' Fill the data tables from the data adapters
            sourceAdapter.Fill(sourceTable)
            targetAdapter.Fill(targetTable)

            ' Delete all records from the target table
            Dim deleteQuery As String = "DELETE FROM PlotDetails"
            Dim deleteCommand As New OleDbCommand(deleteQuery, targetConnection)
            deleteCommand.ExecuteNonQuery()

            ' Configure the command builder to generate insert commands
            Dim commandBuilder As New OleDbCommandBuilder(targetAdapter)
            targetAdapter.InsertCommand = commandBuilder.GetInsertCommand()

            ' Copy the data from the sourceTable to the targetTable
            For Each sourceRow As DataRow In sourceTable.Rows
                Dim newRow As DataRow = targetTable.NewRow()

                For Each column As DataColumn In sourceTable.Columns
                    ' Sr_No is left unset in the new row, so the target supplies its own value or
                    ' a null.
                    If column.ColumnName = "Sr_No" Then
                        ' Skip copying the Sr_No field
                    ElseIf column.ColumnName = "Bill_No" Then
                        ' Update the Bill_No value using the mapped value from the mapping dictionary
                        newRow(column.ColumnName) = billNoMapping(Convert.ToInt64(sourceRow(column.ColumnName)))
                    Else
                        newRow(column.ColumnName) = sourceRow(column.ColumnName)
                    End If
                Next

                targetTable.Rows.Add(newRow)
                targetAdapter.Update(targetTable)
                targetTable.Clear()
            Next
            ' Show the number of records copied
            ListBox3.Items.Add($"PlotDetails - {sourceTable.Rows.Count} records copied.")
        Catch ex As Exception
            MessageBox.Show(ex.Message & ", " & ex.StackTrace, "PlotDetails")
            Console.Write(ex.Message & ", " & ex.StackTrace)
        End Try
    End Sub

    Private Sub CopyTableGraphControls(sourceConnection As OleDbConnection, targetConnection As OleDbConnection, billNoMapping As Dictionary(Of Long, Long))
        Try
            ' Create data tables and adapters for the current and new files
            Dim sourceTable As New DataTable()
            Dim targetTable As New DataTable()
            Dim sourceAdapter As New OleDbDataAdapter("SELECT * FROM GraphControls", sourceConnection)
            Dim targetAdapter As New OleDbDataAdapter("SELECT * FROM GraphControls WHERE 1=0", targetConnection)

            ' Fill the data tables from the data adapters
            sourceAdapter.Fill(sourceTable)
            targetAdapter.Fill(targetTable)

            ' Delete all records from the target table
            Dim deleteQuery As String = "DELETE FROM GraphControls"
            Dim deleteCommand As New OleDbCommand(deleteQuery, targetConnection)
            deleteCommand.ExecuteNonQuery()

            ' Configure the command builder to generate insert commands
            Dim commandBuilder As New OleDbCommandBuilder(targetAdapter)
            targetAdapter.InsertCommand = commandBuilder.GetInsertCommand()

            ' Copy the data from the sourceTable to the targetTable
            For Each sourceRow As DataRow In sourceTable.Rows
                Dim newRow As DataRow = targetTable.NewRow()

                For Each column As DataColumn In sourceTable.Columns
                    If column.ColumnName = "Sr_No" Then
                        ' Skip copying the Sr_No field
                    ElseIf column.ColumnName = "Bill_No" Then
                        ' Update the Bill_No value using the mapped value from the mapping dictionary
                        newRow(column.ColumnName) = billNoMapping(Convert.ToInt64(sourceRow(column.ColumnName)))
                    Else
                        newRow(column.ColumnName) = sourceRow(column.ColumnName)
                    End If
                Next

                targetTable.Rows.Add(newRow)
                targetAdapter.Update(targetTable)
                targetTable.Clear()
            Next
            ' Show the number of records copied
            ListBox3.Items.Add($"PlotDetails - {sourceTable.Rows.Count} records copied.")
        Catch ex As Exception
            MessageBox.Show(ex.Message & ", " & ex.StackTrace, "PlotDetails")
            Console.Write(ex.Message & ", " & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Copies every table listed in ListBox1 that has a matching name in ListBox2. The lists are
    ''' not re-read here, so they must already have been loaded by browsing or at form load. Empty
    ''' lists copy nothing, and the "Done" message still appears.
    ''' </summary>
    Private Sub Btn_CopyAllTables_Click(sender As Object, e As EventArgs) Handles Btn_CopyAllTables.Click
        If Trim(TextBox1.Text) = "" OrElse Trim(TextBox2.Text) = "" Then
            MessageBox.Show("Please browse correct database to convert.")
            Exit Sub
        End If
        ' Both connections stay open for the whole loop, and every table shares them.
        sourceConnectionString = $"Provider=Microsoft.ACE.OLEDB.12.0;Data Source={TextBox1.Text};Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;"
        targetConnectionString = $"Provider=Microsoft.ACE.OLEDB.12.0;Data Source={TextBox2.Text};Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;"
        ' Create connections for the source and target data sources
        Using sourceConnection As New OleDbConnection(sourceConnectionString)
            Using targetConnection As New OleDbConnection(targetConnectionString)
                ' Open the connections
                Try
                    sourceConnection.Open()
                    targetConnection.Open()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Copy All Tables")
                    Exit Sub
                End Try
                ' Loop through each table in the source data
                ListBox3.Items.Clear()
                For Each tableName In ListBox1.Items
                    Dim tName = tableName.ToString
                    Try
                        ' Check if the table exists in the target data
                        Dim idx As Integer = ListBox2.FindStringExact(tName)
                        If idx <> -1 Then
                            Dim destTable = ListBox2.Items(idx).ToString

                            ' Create data tables and adapters for the source and target tables
                            Dim sourceTable As New DataTable()
                            Dim targetTable As New DataTable()
                            ' The brackets let names with spaces or reserved words be used in the
                            ' SQL.
                            Dim sourceAdapter As New OleDbDataAdapter("SELECT * FROM [" & tName & "]", sourceConnection)
                            Dim targetAdapter As New OleDbDataAdapter("SELECT * FROM [" & destTable & "] WHERE 1=0", targetConnection)

                            ' Fill the data tables from the data adapters
                            sourceAdapter.Fill(sourceTable)
                            targetAdapter.Fill(targetTable)

                            Dim deleteQuery As String = "DELETE FROM [" & destTable & "]"
                            Dim deleteCommand As New OleDbCommand(deleteQuery, targetConnection)
                            deleteCommand.ExecuteNonQuery()

                            ' Configure the command builder to generate insert commands
                            Dim commandBuilder As New OleDbCommandBuilder(targetAdapter)
                            targetAdapter.InsertCommand = commandBuilder.GetInsertCommand()

                            ' Copy the data from the sourceTable to the targetTable
                            For Each sourceRow As DataRow In sourceTable.Rows
                                Dim newRow As DataRow = targetTable.NewRow()

                                ' A source column missing from the target throws. The catch below
                                ' logs it and the loop moves on to the next table.
                                For Each column As DataColumn In sourceTable.Columns
                                    If column.ColumnName = "Sr_No" Then
                                        ' Sr_No is copied only for the tables named here. In every
                                        ' other table it is left unset in the new row.
                                        If destTable = "default_company_master" Or destTable = "default_company_trans" Or destTable = "default_company_trans" Or destTable = "default_item_master" Or destTable = "default_item_trans" Then
                                            newRow(column.ColumnName) = sourceRow(column.ColumnName)
                                        End If
                                    Else
                                        newRow(column.ColumnName) = sourceRow(column.ColumnName)
                                    End If
                                Next

                                targetTable.Rows.Add(newRow)
                                targetAdapter.Update(targetTable)
                                targetTable.Clear()
                            Next
                            ' Show the number of records copied
                            ListBox3.Items.Add($"{destTable} - {sourceTable.Rows.Count} records copied.")
                        End If
                    Catch ex As Exception
                        ListBox3.Items.Add("Error in copying :" & tName & ex.Message)
                    End Try
                Next
                ' Close the connections
                sourceConnection.Close()
                targetConnection.Close()
            End Using
        End Using
        MessageBox.Show("Done", "Copy All Tables")
    End Sub

    ''' <summary>
    ''' Works only on the target's default_item_trans. It clears Sr_No by dropping and re-adding the
    ''' column, refills the rows from the source through temp_default_item_trans, then swaps that
    ''' table in under the original name.
    ''' </summary>
    Private Sub copytranstables()
        sourceConnectionString = $"Provider=Microsoft.ACE.OLEDB.12.0;Data Source={TextBox1.Text};Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;"
        targetConnectionString = $"Provider=Microsoft.ACE.OLEDB.12.0;Data Source={TextBox2.Text};Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;"

        ' Create connections for the source and target data sources
        Using sourceConnection As New OleDbConnection(sourceConnectionString)
            Using targetConnection As New OleDbConnection(targetConnectionString)
                ' Open the connections
                sourceConnection.Open()
                targetConnection.Open()

                ' Drop the Sr_No column in the target table
                Dim sqlquery As String = "ALTER TABLE default_item_trans DROP COLUMN Sr_No"
                ' Dropping the column discards all existing Sr_No values in the target table.
                ExecuteNonQuery(targetConnection, sqlquery)
                Dim createColumnQuery As String = $"ALTER TABLE default_item_trans ADD COLUMN Sr_No LONG "
                ' Execute the ALTER TABLE statement to create the column with the specified data type
                ExecuteNonQuery(targetConnection, createColumnQuery)

                ' Create a new command to retrieve data from the source table
                Dim command As New OleDbCommand($"SELECT Sr_No, itemMast_sr, comp_sr, company_name, item_name, display_name, set_type, m_set_type, Bill_seq, CMLNo, HSN, BIS FROM default_item_trans", sourceConnection)

                ' Execute the command to retrieve the data
                Dim reader As OleDbDataReader = command.ExecuteReader()
                ' Loop through the retrieved data and insert it into the temporary table
                While reader.Read()
                    ' Insert the row into the temporary table
                    Dim insertQuery As String = $"INSERT INTO temp_default_item_trans (Sr_No, itemMast_sr, comp_sr, company_name, item_name, display_name, set_type, m_set_type, Bill_seq, CMLNo, HSN, BIS) VALUES (@Sr_No, @itemMast_sr, @comp_sr, @company_name, @item_name, @display_name, @set_type, @m_set_type, @Bill_seq, @CMLNo, @HSN, @BIS)"
                    ' OLE DB binds parameters by their position in the Parameters collection, not
                    ' by name. The order of the AddWithValue calls is what decides which value
                    ' fills each placeholder.
                    Using insertCommand As New OleDbCommand(insertQuery, targetConnection)
                        insertCommand.Parameters.AddWithValue("@Sr_No", reader("Sr_No"))
                        insertCommand.Parameters.AddWithValue("@itemMast_sr", reader("itemMast_sr"))
                        insertCommand.Parameters.AddWithValue("@comp_sr", reader("comp_sr"))
                        insertCommand.Parameters.AddWithValue("@company_name", reader("company_name"))
                        insertCommand.Parameters.AddWithValue("@item_name", reader("item_name"))
                        insertCommand.Parameters.AddWithValue("@display_name", reader("display_name"))
                        insertCommand.Parameters.AddWithValue("@set_type", reader("set_type"))
                        insertCommand.Parameters.AddWithValue("@m_set_type", reader("m_set_type"))
                        insertCommand.Parameters.AddWithValue("@Bill_seq", reader("Bill_seq"))
                        insertCommand.Parameters.AddWithValue("@CMLNo", reader("CMLNo"))
                        insertCommand.Parameters.AddWithValue("@HSN", reader("HSN"))
                        insertCommand.Parameters.AddWithValue("@BIS", reader("BIS"))
                        insertCommand.ExecuteNonQuery()
                    End Using
                End While
                ' Close the data reader
                reader.Close()
                ' Delete the default_item_trans table
                Dim deleteQuery As String = $"DROP TABLE default_item_trans"
                ExecuteNonQuery(targetConnection, deleteQuery)

                ' Rename the temp_default_item_trans to default_item_trans
                Dim renametableQuery As String = $"ALTER TABLE temp_default_item_trans RENAME TO default_item_trans"
                ExecuteNonQuery(targetConnection, renametableQuery)

            End Using
        End Using
    End Sub

    ''' <summary>
    ''' The connection must already be open. The command is disposed after it runs, but the
    ''' connection is not.
    ''' </summary>
    Private Sub ExecuteNonQuery(connection As OleDb.OleDbConnection, query As String)
        Using command As New OleDb.OleDbCommand(query, connection)
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' The lists are kept in step by index, not by table name. When ListBox2 is shorter, the
    ''' out-of-range assignment is swallowed by On Error Resume Next. Setting the same index again
    ''' raises no event, so the two handlers do not loop.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        On Error Resume Next
        ListBox2.SelectedIndex = ListBox1.SelectedIndex
    End Sub


    Private Sub ListBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox2.SelectedIndexChanged
        On Error Resume Next
        ListBox1.SelectedIndex = ListBox2.SelectedIndex
    End Sub

    ''' <summary>
    ''' The lists are only filled here when the text boxes already hold a path. Otherwise they stay
    ''' empty until a file is browsed.
    ''' </summary>
    Private Sub frm_CopyTables_Load(sender As Object, e As EventArgs) Handles Me.Load
        If TextBox1.Text <> "" Then
            showlist1()
        End If
        If TextBox2.Text <> "" Then
            showlist2()
        End If
    End Sub
End Class
