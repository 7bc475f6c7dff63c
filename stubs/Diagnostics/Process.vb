' Stand-in for one member of System.Diagnostics.Process that fails under Mono 6.8: Start(url).
' For a web address Mono finds xdg-open but never runs it, and throws "Cannot find the specified
' file". frm_payment2 opens the payment page this way; under Mono the address goes to xdg-open
' (package xdg-utils), which opens the user's browser. Otherwise it is the framework's own Start.
Public Class Process
    Inherits System.Diagnostics.Process

    Public Shared Shadows Function Start(fileName As String) As Process
        Dim started As New Process
        started.StartInfo.FileName = fileName
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso fileName.Contains("://") Then
            started.StartInfo = New ProcessStartInfo("xdg-open", """" & fileName & """") With {.UseShellExecute = False}
        End If
        DirectCast(started, System.Diagnostics.Process).Start()
        Return started
    End Function
End Class
