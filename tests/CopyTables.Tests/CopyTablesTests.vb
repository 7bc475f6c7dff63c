Imports System.IO
Imports CopyTables
Imports Mono.Data.Sqlite
Imports Xunit

''' <summary>
''' xUnit makes a new instance for each test, so each test gets its own folder and two fresh files,
''' and Dispose removes them afterwards.
''' </summary>
Public Class CopyTablesTests
    Implements IDisposable

    ' The old and the new data file of each test: SQLite files, as the OleDb stand-in reads them.
    Private ReadOnly folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    Private ReadOnly oldFile As String = Path.Combine(folder, "old.accdb")
    Private ReadOnly newFile As String = Path.Combine(folder, "new.accdb")

    Public Sub New()
        ' Bill of the old file has a column that the new file's lacks; OldOnly is missing from the new file.
        Run(oldFile,
            "CREATE TABLE Irrig (Bill_No LONG NOT NULL PRIMARY KEY, farmer_name TEXT(150), IDate DATETIME)",
            "CREATE TABLE Bill (Bill_No LONG, Item_Name TEXT(120), Extra TEXT(10))",
            "CREATE TABLE default_item_trans (Sr_No INTEGER PRIMARY KEY AUTOINCREMENT, item_name TEXT(255))",
            "CREATE TABLE GraphControls (Sr_No INTEGER PRIMARY KEY AUTOINCREMENT, Bill_No LONG, controlname TEXT(50))",
            "CREATE TABLE OldOnly (x TEXT(10))",
            "INSERT INTO Irrig VALUES (7, 'Ramesh', '2024-04-10 00:00:00'), (12, 'Suresh', '2024-05-01 00:00:00')",
            "INSERT INTO Bill VALUES (7, 'Dripper', 'x')",
            "INSERT INTO default_item_trans VALUES (5, 'PVC Pipe'), (9, 'Dripper')",
            "INSERT INTO GraphControls VALUES (40, 7, 'Label1')",
            "INSERT INTO OldOnly VALUES ('a')")
        ' The stale rows in the new file show whether a copy empties a table before filling it.
        ' After Copy All Tables, Irrig holds only rows 7 and 12; after a copy that fails at the
        ' start, it still holds row 1.
        Run(newFile,
            "CREATE TABLE Irrig (Bill_No LONG NOT NULL PRIMARY KEY, farmer_name TEXT(150), IDate DATETIME)",
            "CREATE TABLE Bill (Bill_No LONG, Item_Name TEXT(120))",
            "CREATE TABLE default_item_trans (Sr_No INTEGER PRIMARY KEY AUTOINCREMENT, item_name TEXT(255))",
            "CREATE TABLE GraphControls (Sr_No INTEGER PRIMARY KEY AUTOINCREMENT, Bill_No LONG, controlname TEXT(50))",
            "INSERT INTO Irrig VALUES (1, 'Stale', '2020-01-01 00:00:00')",
            "INSERT INTO default_item_trans VALUES (1, 'Stale')")
    End Sub

    ''' <summary>
    ''' The statements run in the given order, each on its own command over one connection. Opening
    ''' the connection creates the file if it is not there yet.
    ''' </summary>
    Private Shared Sub Run(file As String, ParamArray statements As String())
        Using db As New SqliteConnection("Data Source=" & file)
            db.Open()
            For Each statement As String In statements
                Using cmd As New SqliteCommand(statement, db)
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Returns one string per row with the values joined by spaces, for example "7 Ramesh
    ''' 2024-04-10" for the date query on Irrig.
    ''' </summary>
    Private Shared Function Rows(file As String, sql As String) As String()
        Dim result As New List(Of String)
        Using db As New SqliteConnection("Data Source=" & file), cmd As New SqliteCommand(sql, db)
            db.Open()
            Using reader As SqliteDataReader = cmd.ExecuteReader()
                While reader.Read()
                    ' A null column value comes back as DBNull, which prints as an empty string.
                    result.Add(String.Join(" ", Enumerable.Range(0, reader.FieldCount).Select(Function(i) reader.GetValue(i).ToString())))
                End While
            End Using
        End Using
        Return result.ToArray()
    End Function

    ' The paths as the Browse buttons leave them; the form lists both files' tables as it loads.
    Private Function OpenForm() As frm_CopyTables
        Dim form As New frm_CopyTables()
        form.TextBox1.Text = oldFile
        form.TextBox2.Text = newFile
        ' The paths are set before Show, because the form lists the tables of both files as it
        ' loads.
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub ChoosingTheTwoDataFilesListsTheirTables()
        Using driver As New FormDriver(), form As frm_CopyTables = OpenForm()
            ' The expected order is alphabetical with case ignored, so default_item_trans comes
            ' before GraphControls. OldOnly appears only in the old file's list.
            Assert.Equal({"Bill", "default_item_trans", "GraphControls", "Irrig", "OldOnly"}, form.ListBox1.Items.Cast(Of String)())
            Assert.Equal({"Bill", "default_item_trans", "GraphControls", "Irrig"}, form.ListBox2.Items.Cast(Of String)())
            Assert.Empty(driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub CopyAllTablesRefillsEachSharedTableAndReportsTheOneThatFails()
        Using driver As New FormDriver(), form As frm_CopyTables = OpenForm()
            form.Btn_CopyAllTables.PerformClick()
            driver.WaitUntil(Function() driver.Messages.Count > 0)
            ' Even with one table failing, the single message is "Done".
            Assert.Equal({"Done"}, driver.Messages)
            Dim results As String() = form.ListBox3.Items.Cast(Of String)().ToArray()
            Assert.Equal(4, results.Length)
            ' Bill fails because its old table has the column Extra, which the new table lacks.
            ' Its result is listed first, ahead of the tables that were copied.
            Assert.StartsWith("Error in copying :Bill", results(0))
            ' Only the tables in both files are copied, so OldOnly never appears. The counts are
            ' the old file's rows: 2, 1 and 2.
            Assert.Equal({"default_item_trans - 2 records copied.", "GraphControls - 1 records copied.", "Irrig - 2 records copied."}, results.Skip(1))
        End Using
        ' The stale row 1 is gone. Ordering by IDate puts row 7, of April, before row 12, of May.
        Assert.Equal({"7 Ramesh 2024-04-10", "12 Suresh 2024-05-01"}, Rows(newFile, "SELECT Bill_No, farmer_name, date(IDate) FROM Irrig ORDER BY IDate"))
        ' Sr_No is kept for the tables that the code names, and numbered anew elsewhere.
        Assert.Equal({"5 PVC Pipe", "9 Dripper"}, Rows(newFile, "SELECT Sr_No, item_name FROM default_item_trans ORDER BY Sr_No"))
        ' Row 40 of the old file comes out as Sr_No 1, while Bill_No 7 and the control name keep
        ' their values.
        Assert.Equal({"1 7 Label1"}, Rows(newFile, "SELECT Sr_No, Bill_No, controlname FROM GraphControls"))
    End Sub

    <Fact>
    Public Sub CopyAllTablesWithTheOldFileGoneSaysSoAndCopiesNothing()
        Using driver As New FormDriver(), form As frm_CopyTables = OpenForm()
            ' The old file is deleted after the form has listed its tables, so only the copy finds
            ' it missing.
            File.Delete(oldFile)
            form.Btn_CopyAllTables.PerformClick()
            driver.WaitUntil(Function() driver.Messages.Count > 0)
            ' The message names the missing file by the full path that was typed in TextBox1.
            Assert.Equal({"Could not find file '" & oldFile & "'."}, driver.Messages)
        End Using
        ' Nothing was copied, so the new file's stale row is still there.
        Assert.Equal({"1 Stale"}, Rows(newFile, "SELECT Bill_No, farmer_name FROM Irrig"))
    End Sub

    ''' <summary>
    ''' Deleting the folder removes both files. This runs after each test, once its form has been
    ''' disposed.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(folder, True)
    End Sub
End Class
