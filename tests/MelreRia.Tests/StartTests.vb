Imports System.IO
Imports Mono.Data.Sqlite
Imports Xunit

''' <summary>The start: Module1.Main, frm_Registration's helper-number check, and the menu.</summary>
Public Class StartTests

    ''' <summary>
    ''' Sets Helpno on every row of User_M, since the UPDATE has no WHERE clause. The data file is
    ''' opened with SQLite despite its .accdb name, and the parameter stores an empty string as
    ''' given.
    ''' </summary>
    Private Shared Sub SetHelperNumber(dataFile As String, helpNo As String)
        Using connection As New SqliteConnection("Data Source=" & dataFile)
            connection.Open()
            Using command As New SqliteCommand("UPDATE User_M SET Helpno = @h", connection)
                command.Parameters.AddWithValue("@h", helpNo)
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub WithAHelperNumberClosingRegistrationGoesOnWithTheMenu()
        ' Main opens the data files beside the program: this test gives them a helper number for a while.
        Dim dataFile As String = Path.Combine(TestProgram.ProgramFolder, "Irrigati.accdb")
        ' The file's bytes are kept so that the Finally block can put the program folder's data
        ' file back, even when an assertion fails.
        Dim original As Byte() = File.ReadAllBytes(dataFile)
        SetHelperNumber(dataFile, "9000000001")
        Dim seen As New List(Of String)
        ' This Windows Forms timer ticks on the message loop that Main runs. Each tick closes at
        ' most one visible form, checking registration before menu, so seen records the order in
        ' which they appeared.
        Dim steps As New Timer With {.Interval = 100}
        AddHandler steps.Tick,
            Sub()
                Dim registration = Application.OpenForms.OfType(Of frm_Registration)().FirstOrDefault(Function(f) f.Visible)
                Dim menu = Application.OpenForms.OfType(Of frm_menu)().FirstOrDefault(Function(f) f.Visible)
                If registration IsNot Nothing Then
                    seen.Add("registration " & registration.lblHelpNo.Text)
                    registration.Close()
                ElseIf menu IsNot Nothing Then
                    seen.Add("menu")
                    menu.Close()
                End If
            End Sub
        Try
            Using driver As New FormDriver()
                ' The timer must start before Main, because Main does not return until its forms
                ' have closed.
                steps.Start()
                Module1.Main()
                ' Main has returned here, so disposing the timer stops any further closing of
                ' forms.
                steps.Dispose()
                driver.WaitUntil(Function() Application.OpenForms.Count = 0)
                ' An empty list means no message box was shown at any point during the run.
                Assert.Empty(driver.Messages)
            End Using
            Assert.Equal({"registration 9000000001", "menu"}, seen)
            ' Main's connections must point at the files beside the program, and the connection
            ' string ends with a semicolon.
            Assert.Contains("Data Source=" & TestProgram.ProgramFolder & "\Irrigati.accdb;", con.ConnectionString)
            Assert.Contains("Data Source=" & TestProgram.ProgramFolder & "\Reports.accdb;", conreports.ConnectionString)
        Finally
            File.WriteAllBytes(dataFile, original)
        End Try
    End Sub

    <Fact>
    Public Sub WithoutAHelperNumberClosingRegistrationEndsTheProgram()
        ' frm_Registration ends the whole process, so the program runs as its own process here,
        ' from a copy of its folder whose data file has no helper number.
        Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        For Each file As String In Directory.GetFiles(TestProgram.ProgramFolder)
            IO.File.Copy(file, Path.Combine(folder, Path.GetFileName(file)))
        Next
        ' Only the temporary copy loses its helper number, so the program folder's data file is
        ' left untouched.
        SetHelperNumber(Path.Combine(folder, "Irrigati.accdb"), "")
        Dim program As Diagnostics.Process = Diagnostics.Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(folder, "MelreRia.exe") & """") With {.UseShellExecute = False})
        Try
            Dim closer As Diagnostics.Process = Diagnostics.Process.Start("/usr/bin/python3", """" & Path.Combine(TestProgram.ProgramFolder, "close_window.py") & """ ""माझे डीलर्स""")
            closer.WaitForExit()
            Assert.Equal(0, closer.ExitCode)
            ' The program must exit within 20 seconds once the window is closed; otherwise the
            ' assertion fails with this text.
            Assert.True(program.WaitForExit(20000), "the program goes on")
        Finally
            ' The program is killed if still running so that the folder can be deleted.
            If Not program.HasExited Then program.Kill()
            Directory.Delete(folder, True)
        End Try
    End Sub
End Class
