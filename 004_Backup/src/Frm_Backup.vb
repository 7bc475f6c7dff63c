Imports System.IO
Imports System.Net
Imports System.Windows.Forms
Imports System.Net.NetworkInformation
Imports System.Management
''' <summary>
''' Backs up the Irrigati.accdb data file found beside the executable in two ways: as a timestamped
''' copy in a local folder, or as an FTP upload into a server folder named after this machine's MAC
''' address, with panels that are widened to act as progress bars.
''' </summary>
Public Class Frm_Backup
    ''' <summary>
    ''' The label's text does two jobs: both backup buttons use it as the source path, and they
    ''' compare it with the not-found message to decide whether to continue.
    ''' </summary>
    Private Sub Frm_Backup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        appPath = Application.StartupPath

        Dim fileName As String = "Irrigati.accdb"
        Dim filePath As String = Path.Combine(appPath, fileName)

        If File.Exists(filePath) Then
            Lbl_CurntLoc.Text = appPath & "\" & fileName
        Else
            ' Both Btn_StartBackup1_Click and Btn_StartBackup2_Click compare against this exact
            ' text, so any change here must be made in all three places.
            Lbl_CurntLoc.Text = "File does not exists in current folder."
        End If


        ' The root comes from the current directory, not the startup path, so the two can be on
        ' different drives. For example, a current directory of D:\Apps\Tool gives D:\ as the
        ' root, and the backup folder is created directly under it.
        Dim driveLetter As String = Path.GetPathRoot(Environment.CurrentDirectory)
        Dim BackupfolderPath As String = Path.Combine(driveLetter, "GreenfieldIrrigBackupfiles")

        If Not Directory.Exists(BackupfolderPath) Then
            Directory.CreateDirectory(BackupfolderPath)
        End If

        TextBox1.Text = BackupfolderPath
        ' The upload code uses this value as the name of the per-machine folder on the FTP server.
        TextBox2.Text = GetMACAddress()
    End Sub

    ''' <summary>
    ''' Queries the WMI adapter configurations and keeps the MacAddress of the first adapter whose
    ''' IPEnabled is true, with colons removed: 00:1A:2B:3C:4D:5E becomes 001A2B3C4D5E. It returns
    ''' an empty string if no adapter qualifies.
    ''' </summary>
    Public Function GetMACAddress() As String
        Dim mc As ManagementClass = New ManagementClass("Win32_NetworkAdapterConfiguration")
        Dim moc As ManagementObjectCollection = mc.GetInstances()
        Dim MACAddress As String = ""
        For Each mo As ManagementObject In moc

            ' Once a MAC is found, later adapters are skipped, but each is still disposed.
            If MACAddress.Equals("") Then

                If CBool(mo("IPEnabled")) Then MACAddress = mo("MacAddress").ToString()

            End If

            mo.Dispose()

        Next

        MACAddress = MACAddress.Replace(":", "")

        Return MACAddress

    End Function

    Private Sub Btn_Select_Click(sender As Object, e As EventArgs) Handles Btn_Select.Click
        Dim folderBrowserDialog As New FolderBrowserDialog()
        folderBrowserDialog.SelectedPath = "C:\"
        ' Show the dialog and check if the user clicked OK
        If folderBrowserDialog.ShowDialog() = DialogResult.OK Then
            ' Get the selected folder path
            Dim selectedFolder As String = folderBrowserDialog.SelectedPath
            ' Display the selected folder in a text box or label
            TextBox1.Text = selectedFolder
        End If

    End Sub
    ''' <summary>
    ''' These fields are shared between the backup click handlers and the timer tick.
    ''' destinationFilePath is written by the local copy and read when the animation ends.
    ''' </summary>
    Private fillingTimer As Timer
    ''' <summary>
    ''' With the 100 ms interval set in startmytimer1, this makes the animation about 30 ticks long.
    ''' </summary>
    Private animationDuration As Integer = 3 ' Duration in seconds
    Private targetWidth As Integer = 0
    Private appPath As String
    Dim destinationFilePath As String

    ''' <summary>
    ''' On Error Resume Next means a failure sets Err instead of throwing, so Err is checked only
    ''' after File.Copy. The button is enabled again only on that error path.
    ''' </summary>
    Private Sub Btn_StartBackup1_Click(sender As Object, e As EventArgs) Handles Btn_StartBackup1.Click
        On Error Resume Next
        If Lbl_CurntLoc.Text = "File does not exists in current folder." Then
            MessageBox.Show("Data-file not found", Me.Text)
            Return
        End If

        Btn_StartBackup1.Enabled = False

        Dim sourceFile As String = Lbl_CurntLoc.Text
        Dim destinationFolder As String = TextBox1.Text
        Dim fileNameWithoutExtension As String = System.IO.Path.GetFileNameWithoutExtension(sourceFile)
        Dim fileExtension As String = System.IO.Path.GetExtension(sourceFile)
        ' The name is the original name plus _ddMMyyyy_HHmmss before the extension. Because the
        ' resolution is one second and overwrite is True, two copies made in the same second
        ' replace each other.
        Dim newFileName As String = $"{fileNameWithoutExtension}_{DateTime.Now.ToString("ddMMyyyy_HHmmss")}{fileExtension}"
        destinationFilePath = System.IO.Path.Combine(destinationFolder, newFileName)
        File.Copy(sourceFile, destinationFilePath, True)
        If Err.Number <> 0 Then
            MessageBox.Show("An error occurred: " & Err.Description, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Btn_StartBackup1.Enabled = True
            Return
        End If
        ' The copy has already finished by this point, so the animation that follows only signals
        ' completion.
        startmytimer1()
    End Sub
    ''' <summary>
    ''' Each call creates a new Timer and resets Panel4 to zero width, so filling always starts from
    ''' empty. The target width is Panel2's current width.
    ''' </summary>
    Private Sub startmytimer1()

        targetWidth = Panel2.Width

        Panel4.Width = 0

        ' Set up the timer
        fillingTimer = New Timer()
        fillingTimer.Interval = 100 ' Adjust the interval as needed
        AddHandler fillingTimer.Tick, AddressOf FillingTimer_Tick

        ' Start the animation
        fillingTimer.Start()
    End Sub

    ''' <summary>
    ''' The increment is the target width divided by the tick count and rounded up. With Panel2 at
    ''' 200 px, 200/30 = 6.67 rounds up to 7, and the bar reaches 203 ≥ 200 on tick 29.
    ''' </summary>
    Private Sub FillingTimer_Tick(sender As Object, e As EventArgs)
        ' Calculate the increment for each tick
        Dim increment As Integer = Math.Ceiling(targetWidth / (animationDuration * 1000 / fillingTimer.Interval))

        ' Increase the width of the progress bar
        Panel4.Width += increment

        ' Check if the full width is reached
        If Panel4.Width >= targetWidth Then
            ' Stop the timer
            fillingTimer.Stop()
            ' The timer is disposed before any restart, because startmytimer1 creates a fresh one.
            fillingTimer.Dispose()
            If File.Exists(destinationFilePath) Then
                MessageBox.Show("Backup has been taken successfully.")
            Else
                ' If the copied file is not found, the animation runs again from zero and repeats
                ' until the file exists.
                startmytimer1()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uploads the data file by FTP. The order is: check the file, ping the server, make sure the
    ''' per-MAC folder exists, then upload.
    ''' </summary>
    Private Sub Btn_StartBackup2_Click(sender As Object, e As EventArgs) Handles Btn_StartBackup2.Click
        If Lbl_CurntLoc.Text = "File does not exists in current folder." Then
            MessageBox.Show("Data-file not found", Me.Text)
            Return
        End If

        If (checkInternetConnection()) = False Then
            MessageBox.Show("No Internet Connection or Server is down")
            ' Closing the form fires Frm_Backup_Closed, which exits the whole application.
            Me.Close()
            Return
        End If

        Btn_StartBackup2.Enabled = False

        Dim sourceFile As String = Lbl_CurntLoc.Text
        Dim ftpServerFolder As String = "ftp://" & My.Settings.ServerIP & "/public_html/irrigation/customerDataBackup/" & TextBox2.Text
        Dim username As String = My.Settings.FtpUserName
        Dim password As String = My.Settings.FtpPassword

        Dim folderCreated As Boolean = False

        ' Errors from CheckFolderExists other than "not found" are rethrown and land in this
        ' Catch. In that case folderCreated stays False and no upload happens.
        Try
            If CheckFolderExists(ftpServerFolder, username, password) Then
                ' Folder exists
                folderCreated = True
            Else
                If CreateFolder(ftpServerFolder, username, password) Then
                    ' Folder created successfully
                    folderCreated = True
                Else
                    MessageBox.Show("Failed to create the folder on the server.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("An error occurred: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        If folderCreated Then
            uploadMyfile()
        End If

    End Sub
    ''' <summary>
    ''' Returns True only if a single ping to ServerIP reports Success.
    ''' </summary>
    Public Function checkInternetConnection() As Boolean
        On Error Resume Next
        Dim ping As New Ping()
        Dim host As String = My.Settings.ServerIP
        Dim reply As PingReply = ping.Send(host)

        If reply.Status = IPStatus.Success Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Builds its own timestamp from a separate DateTime.Now call, so the uploaded name can differ
    ''' by a second from a local backup taken at about the same time.
    ''' </summary>
    Private Function uploadMyfile()
        Dim sourceFile As String = Lbl_CurntLoc.Text
        Dim sourceFileNameWithoutExtension As String = System.IO.Path.GetFileNameWithoutExtension(sourceFile)
        Dim sourceFileExtension As String = System.IO.Path.GetExtension(sourceFile)
        Dim newSourceFileName As String = $"{sourceFileNameWithoutExtension}_{DateTime.Now.ToString("ddMMyyyy_HHmmss")}{sourceFileExtension}"

        Dim ftpDestination As String = "ftp://" & My.Settings.ServerIP & "/public_html/irrigation/customerDataBackup/" & TextBox2.Text & "/" & newSourceFileName

        Dim ftpUsername As String = My.Settings.FtpUserName
        Dim ftpPassword As String = My.Settings.FtpPassword

        ' Copy the file to the FTP server
        Panel5.Width = 0

        Try
            Dim ftpRequest As FtpWebRequest = CType(WebRequest.Create(ftpDestination), FtpWebRequest)
            ftpRequest.Method = WebRequestMethods.Ftp.UploadFile
            ftpRequest.Credentials = New NetworkCredential(ftpUsername, ftpPassword)

            Using fileStream As New FileStream(sourceFile, FileMode.Open, FileAccess.Read)
                Using ftpStream As Stream = ftpRequest.GetRequestStream()
                    ' The file is sent in 1024-byte chunks. Progress is updated after each write.
                    Dim buffer As Byte() = New Byte(1023) {}

                    Dim totalRead As Long = 0
                    Dim bytesRead As Integer = fileStream.Read(buffer, 0, buffer.Length)

                    While bytesRead > 0
                        ftpStream.Write(buffer, 0, bytesRead)
                        totalRead += bytesRead

                        ' For a 5000-byte file after 2048 bytes: 204800/5000 = 40.96, and CInt
                        ' rounds it to 41. With Panel3 at 300 px, Panel5 becomes 123 px. An empty
                        ' file never enters the loop, so this division is never reached with a
                        ' zero length.
                        Dim progress As Integer = CInt((totalRead * 100) / fileStream.Length)
                        Panel5.Width = CInt((progress * Panel3.Width) / 100)

                        bytesRead = fileStream.Read(buffer, 0, buffer.Length)
                    End While
                End Using
            End Using

            MessageBox.Show("File copied successfully to the server.", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("An error occurred while copying the file: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function
    ''' <summary>
    ''' Returns True if listing the folder succeeds and False on a 550 ActionNotTakenFileUnavailable
    ''' reply. Any other WebException is rethrown to the caller.
    ''' </summary>
    Private Function CheckFolderExists(serverFolderPath As String, username As String, password As String) As Boolean
        ' Check if the folder exists on the server
        Dim checkDirectoryRequest As FtpWebRequest = CType(WebRequest.Create(serverFolderPath), FtpWebRequest)
        checkDirectoryRequest.Method = WebRequestMethods.Ftp.ListDirectory
        checkDirectoryRequest.Credentials = New NetworkCredential(username, password)

        Try
            Dim checkDirectoryResponse As FtpWebResponse = CType(checkDirectoryRequest.GetResponse(), FtpWebResponse)
            checkDirectoryResponse.Close()
            Return True ' Folder exists
        Catch ex As WebException
            Dim response As FtpWebResponse = CType(ex.Response, FtpWebResponse)
            If response.StatusCode = FtpStatusCode.ActionNotTakenFileUnavailable Then
                response.Close()

                Return False ' Folder does not exist
            Else
                Throw
            End If
        End Try
    End Function

    ' Function to create the folder on the server
    Private Function CreateFolder(serverFolderPath As String, username As String, password As String) As Boolean
        ' Create the folder on the server
        Dim createDirectoryRequest As FtpWebRequest = CType(WebRequest.Create(serverFolderPath), FtpWebRequest)
        ' Any exception, including one for a folder that already exists, is turned into False
        ' rather than being passed on.
        createDirectoryRequest.Method = WebRequestMethods.Ftp.MakeDirectory
        createDirectoryRequest.Credentials = New NetworkCredential(username, password)

        Try
            Dim createDirectoryResponse As FtpWebResponse = CType(createDirectoryRequest.GetResponse(), FtpWebResponse)
            createDirectoryResponse.Close()
            Return True ' Folder created successfully
        Catch ex As Exception
            Return False ' Folder creation failed
        End Try
    End Function

    Private Sub Frm_Backup_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        Application.Exit()
    End Sub

End Class
