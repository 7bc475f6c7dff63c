Imports System.IO
Imports Mono.Data.Sqlite

''' <summary>
''' Test helper: sets the program up as Module1.Main does (appPath beside MelreRia.exe, the
''' connections `con` and `conreports`), but on the test's own copy of the two data files; and
''' writes the rows that only a test may write (a helper number, a payment).
''' </summary>
Public Class TestProgram
    Implements IDisposable

    Public Shared ReadOnly ProgramFolder As String = Path.GetDirectoryName(GetType(Module1).Assembly.Location)
    Public ReadOnly DataFolder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    Public ReadOnly Driver As New FormDriver()

    Public Sub New()
        For Each name As String In {"Irrigati.accdb", "Reports.accdb"}
            File.Copy(Path.Combine(ProgramFolder, name), Path.Combine(DataFolder, name))
        Next
        appPath = ProgramFolder
        ' The connection type is the program's own (stubs/OleDb), which the test cannot name.
        Dim connectionType As Type = GetType(Module1).Assembly.GetType("System.Data.OleDb.OleDbConnection")
        con = Activator.CreateInstance(connectionType, "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & DataFolder & "\Irrigati.accdb;")
        conreports = Activator.CreateInstance(connectionType, "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & DataFolder & "\Reports.accdb;")
    End Sub

    ''' <summary>Runs SQL on the test's copy of Irrigati.accdb (or Reports.accdb) and returns the first value.</summary>
    Public Function Sql(text As String, Optional reports As Boolean = False) As Object
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(DataFolder, If(reports, "Reports.accdb", "Irrigati.accdb")))
            connection.Open()
            Using command As New SqliteCommand(text, connection)
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>Gives the owner a helper number, as the vendor's helper-code look-up would.</summary>
    Public Sub GiveHelperNumber()
        Sql("UPDATE User_M SET UserName = 'Test Owner', Dealer_Code = 'T1', Helpno = '9000000001'")
    End Sub

    ''' <summary>A dealer of the owner, as frm_Registration adds one; MDIParent1 needs one to load.</summary>
    Public Sub AddDealer(Optional name As String = "Test Dealer")
        Sql("INSERT INTO Dealer_Mast (Dealer_Name, D_Add, Jurisdiction, Dist, cnt) VALUES ('" & name & "', 'Pune', 'Haveli', 'Pune', 1)")
    End Sub

    ''' <summary>
    ''' Records a payment for the dealer, as only a test may: a one-time registration for both
    ''' schemes, valid from today, which MDIParent1's payment check (showpaymentstatus) accepts.
    ''' </summary>
    Public Sub GiveRegistration(Optional dealer As String = "Test Dealer")
        Sql("INSERT INTO Payment_Mast (Dealer_Name, pDate, amount, mahadbt, pokra, pfor) VALUES ('" & dealer & "', '" & Date.Now.ToString("yyyy-MM-dd HH:mm:ss") & "', 0, -1, -1, 'One Time Registration')")
    End Sub

    ''' <summary>Opens MDIParent1 in a mode from the menu, as the owner does, and waits until it has loaded.</summary>
    Public Function OpenMode(menuButton As String) As MDIParent1
        Dim menu As frm_menu = Global.MelreRia.My.MyProject.Forms.frm_menu
        menu.Show()
        FormDriver.Find(Of Button)(menu, menuButton).PerformClick()
        Return Application.OpenForms.OfType(Of MDIParent1)().Single()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Driver.Dispose()
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            form.Dispose()
        Next
        If con IsNot Nothing Then con.Close()
        If conreports IsNot Nothing Then conreports.Close()
        Directory.Delete(DataFolder, True)
    End Sub
End Class
