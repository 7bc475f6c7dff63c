Imports System.IO
Imports Backup
Imports Xunit

Public Class CloudBackupTests

    ' Where Frm_Backup looks for the data file: beside the program that runs it.
    Private ReadOnly dataFile As String = Path.Combine(Application.StartupPath, "Irrigati.accdb")

    ' The cloud backup uploads the data file to customerDataBackup/<MAC address>/ on the backup server's
    ' FTP site; here that server is a real FTP server on this machine, where the setting points.
    <Fact>
    Public Sub StartBackupUploadsTheDataFileIntoTheMachinesFolderOnTheServer()
        Dim site As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Directory.CreateDirectory(Path.Combine(site, "public_html/irrigation/customerDataBackup"))
        File.WriteAllBytes(dataFile, {7, 8, 9})
        Dim server As Process = Process.Start(New ProcessStartInfo("/usr/bin/python3", $"-m pyftpdlib -i 127.0.0.1 -p 21 -w -d ""{site}"" -u uploader@files.example -P ""<FTP_PASSWORD>""") With {.UseShellExecute = False, .RedirectStandardError = True})
        Global.Backup.My.MySettings.Default("ServerIP") = "127.0.0.1"
        Try
            For attempt As Integer = 1 To 100
                Try
                    Using New Net.Sockets.TcpClient("127.0.0.1", 21)
                    End Using
                    Exit For
                Catch ex As Net.Sockets.SocketException
                    Threading.Thread.Sleep(100)
                End Try
            Next
            Using form As New Frm_Backup(), driver As New FormDriver()
                form.Show()
                form.Btn_StartBackup2.PerformClick()
                driver.WaitUntil(Function() driver.Messages.Count > 0)
                Assert.Equal({"File copied successfully to the server."}, driver.Messages)
                Dim uploaded As String = Directory.GetFiles(Path.Combine(site, "public_html/irrigation/customerDataBackup", form.TextBox2.Text)).Single()
                Assert.Matches("Irrigati_\d{8}_\d{6}\.accdb$", uploaded)
                Assert.Equal({CByte(7), CByte(8), CByte(9)}, File.ReadAllBytes(uploaded))
            End Using
        Finally
            server.Kill()
            server.WaitForExit()
            File.Delete(dataFile)
            Directory.Delete(site, True)
        End Try
    End Sub

    ' The server answers pings but runs no FTP server: the backup stops at the folder check with the code's error.
    <Fact>
    Public Sub WithoutAnFtpServerStartBackupShowsTheConnectionError()
        File.WriteAllBytes(dataFile, {7, 8, 9})
        Global.Backup.My.MySettings.Default("ServerIP") = "127.0.0.1"
        Try
            Using form As New Frm_Backup(), driver As New FormDriver()
                form.Show()
                form.Btn_StartBackup2.PerformClick()
                Assert.Equal({"An error occurred: Unable to connect to the remote server"}, driver.Messages)
            End Using
        Finally
            File.Delete(dataFile)
        End Try
    End Sub
End Class
