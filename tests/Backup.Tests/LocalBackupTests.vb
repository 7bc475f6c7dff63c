Imports System.IO
Imports Backup
Imports Xunit

''' <summary>
''' Each test here works on the one data file beside the running program. The tests with a Finally
''' delete it at the end, and the last test deletes it first.
''' </summary>
Public Class LocalBackupTests

    ' Where Frm_Backup looks for the data file: beside the program that runs it.
    Private ReadOnly dataFile As String = Path.Combine(Application.StartupPath, "Irrigati.accdb")

    <Fact>
    Public Sub StartBackupCopiesTheDataFileIntoTheChosenFolder()
        Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        ' The copy made by the backup is compared with these exact bytes at the end.
        Dim bytes As Byte() = {1, 2, 3, 4, 5, 250}
        File.WriteAllBytes(dataFile, bytes)
        Try
            Using form As New Frm_Backup(), driver As New FormDriver()
                form.Show()
                ' Both values are filled as the form is shown: the label gets the data file's
                ' path, and TextBox2 gets twelve uppercase hexadecimal digits, which the cloud
                ' test uses as the server folder name.
                Assert.EndsWith("Irrigati.accdb", form.Lbl_CurntLoc.Text)
                Assert.Matches("^[0-9A-F]{12}$", form.TextBox2.Text)
                form.TextBox1.Text = folder
                form.Btn_StartBackup1.PerformClick()
                ' The success message is waited for, because it may arrive after PerformClick
                ' returns.
                driver.WaitUntil(Function() driver.Messages.Count > 0)
                Assert.Equal({"Backup has been taken successfully."}, driver.Messages)
            End Using
            ' Single also fails if the backup wrote more than one file into the folder.
            Dim copy As String = Directory.GetFiles(folder).Single()
            ' The copy's name adds an eight-digit date and a six-digit time to the file name, for
            ' example Irrigati_20240410_153000.accdb.
            Assert.Matches("Irrigati_\d{8}_\d{6}\.accdb$", copy)
            Assert.Equal(bytes, File.ReadAllBytes(copy))
        Finally
            File.Delete(dataFile)
            Directory.Delete(folder, True)
        End Try
    End Sub

    ' The copy fails: the backup shows the error and the button can be pressed again with another folder.
    <Fact>
    Public Sub IntoAFolderThatDoesNotExistStartBackupShowsTheErrorAndCanBeStartedAgain()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        File.WriteAllBytes(dataFile, {1, 2, 3})
        Try
            Using form As New Frm_Backup(), driver As New FormDriver()
                form.Show()
                form.TextBox1.Text = folder
                form.Btn_StartBackup1.PerformClick()
                ' The error is read without waiting, so the test expects it to be shown before
                ' PerformClick returns.
                Assert.StartsWith("An error occurred: Could not find a part of the path", driver.Messages.Single())
                ' After the failed copy, the button is enabled again and the missing folder has
                ' not been created.
                Assert.True(form.Btn_StartBackup1.Enabled)
                Assert.False(Directory.Exists(folder))
                Directory.CreateDirectory(folder)
                form.Btn_StartBackup1.PerformClick()
                ' The count must pass 1, because the first message, the error, stays in the list.
                driver.WaitUntil(Function() driver.Messages.Count > 1)
                Assert.Equal("Backup has been taken successfully.", driver.Messages(1))
                Assert.Single(Directory.GetFiles(folder))
            End Using
        Finally
            File.Delete(dataFile)
            ' The folder exists here only if the test reached the line that creates it.
            If Directory.Exists(folder) Then Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub WithoutADataFileStartBackupSaysSoAndCopiesNothing()
        ' Deleting the file first means that a file left behind by an earlier test cannot be
        ' found.
        File.Delete(dataFile)
        Using form As New Frm_Backup(), driver As New FormDriver()
            form.Show()
            Assert.Equal("File does not exists in current folder.", form.Lbl_CurntLoc.Text)
            form.Btn_StartBackup1.PerformClick()
            ' The message is read at once, without waiting.
            Assert.Equal({"Data-file not found"}, driver.Messages)
            Assert.True(form.Btn_StartBackup1.Enabled)
        End Using
    End Sub
End Class
