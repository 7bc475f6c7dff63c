Imports System.Data.OleDb
Imports System.IO

Module Module1

    Public con As OleDbConnection
    Public conreports As OleDbConnection
    Public currentfileindex As Integer = 0
    Public appPath As String
    Public edpiX As Single
    Public edpiY As Single

    Sub Main()
        Dim assemblyLocation = System.Reflection.Assembly.GetExecutingAssembly().Location
        ' Files resolve beside the executable, not the working directory; GetDirectoryName drops
        ' the trailing separator, hence the leading backslash below.
        appPath = Path.GetDirectoryName(assemblyLocation)

        ' Connections are configured but not opened here.
        con = New OleDbConnection
        con.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & appPath & "\Irrigati.accdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"

        conreports = New OleDbConnection
        conreports.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & appPath & "\Reports.accdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
        Dim registration As New frm_Registration
        Dim closed As Boolean = False
        AddHandler registration.Closed, Sub() closed = True
        Application.Run(registration)
        ' Closed with a helper number, frm_Registration has shown the menu (without one, its Closed
        ' ends the program); the program goes on with the menu until it closes. When the window
        ' went without Closed (Mono closes all windows after an unhandled error), the program ends.
        If closed Then Application.Run(frm_menu)
    End Sub

End Module
