Imports System.Reflection

' The tests drive the programs' forms on one X display, one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helper: answers the message boxes that the program shows, as a person would, and keeps
''' their texts; finds a form's controls by name; pumps the message loop until a condition holds.
''' </summary>
Public Class FormDriver
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    ''' <summary>The button pressed on the next message boxes.</summary>
    Public Property Answer As DialogResult = DialogResult.OK
    Private WithEvents watch As New Timer With {.Interval = 50}

    Public Sub New()
        watch.Start()
    End Sub

    Private Sub watch_Tick(sender As Object, e As EventArgs) Handles watch.Tick
        For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            Messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
            box.DialogResult = Answer
        Next
    End Sub

    ''' <summary>Pumps the message loop until the condition holds; fails after the timeout.</summary>
    Public Sub WaitUntil(condition As Func(Of Boolean), Optional seconds As Integer = 20)
        Dim until As Date = Date.Now.AddSeconds(seconds)
        While Not condition()
            If Date.Now > until Then Throw New TimeoutException("Messages so far: " & String.Join(" | ", Messages))
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Raises a control's event through its protected On... method, as the control itself does.</summary>
    Public Shared Sub Raise(target As Object, method As String, e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    ''' <summary>
    ''' Answers the next open-file dialog as a person would: goes to the file's folder, then opens
    ''' the file (Mono's dialog may start in a folder that no longer exists).
    ''' </summary>
    Public Shared Sub ChooseFileInNextDialog(file As String)
        Dim typed As New Queue(Of String)({IO.Path.GetDirectoryName(file), IO.Path.GetFileName(file)})
        Dim chooser As New Timer With {.Interval = 100}
        AddHandler chooser.Tick,
            Sub()
                Dim dialog As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType().Name = "DialogForm")
                If dialog Is Nothing Then Return
                If typed.Count = 0 Then chooser.Dispose() : Return
                dialog.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = typed.Dequeue()
                Raise(dialog.Controls.OfType(Of Button).First(Function(b) b.Text = "Open"), "OnClick", EventArgs.Empty)
            End Sub
        chooser.Start()
    End Sub

    ''' <summary>
    ''' Runs open, which shows a modal window of type T, and while it shows, act on it; then closes it
    ''' if act has not. A failure in act fails the caller.
    ''' </summary>
    Public Shared Sub WhileShown(Of T As Form)(open As Action, act As Action(Of T))
        Dim failure As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Dim acted As Boolean = False
        Dim watch As New Timer With {.Interval = 50}
        AddHandler watch.Tick,
            Sub()
                Dim shown As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                If shown Is Nothing Then Return
                watch.Stop()
                acted = True
                Try
                    act(shown)
                Catch ex As Exception
                    failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                End Try
                If shown.Visible Then shown.Close()
            End Sub
        watch.Start()
        Try
            open()
        Finally
            watch.Dispose()
        End Try
        If failure IsNot Nothing Then failure.Throw()
        If Not acted Then Throw New Xunit.Sdk.XunitException(GetType(T).Name & " was not shown")
    End Sub

    Public Shared Function Find(Of T As Control)(parent As Control, name As String) As T
        Return CType(parent.Controls.Find(name, True).Single(), T)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        watch.Dispose()
    End Sub
End Class
