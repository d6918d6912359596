Imports System.IO
Imports System.Reflection

Friend Module Helpers

    ''' <summary>
    ''' Drops the default windows, so the test starts from new ones as the program does, and hands
    ''' the test any exception that Windows Forms would show in a dialog and wait on.
    ''' </summary>
    Friend Sub StartFresh()
        RemoveHandler Application.ThreadException, AddressOf Rethrow
        AddHandler Application.ThreadException, AddressOf Rethrow
        App.Forms.frmConnection = Nothing
        App.Forms.frmMain = Nothing
        App.Forms.frmMap = Nothing
        App.Forms.frmGraph = Nothing
    End Sub

    Private Sub Rethrow(ByVal sender As Object, ByVal e As Threading.ThreadExceptionEventArgs)
        Throw e.Exception
    End Sub

    ''' <summary>
    ''' Raises a timer's Tick as the timer itself does, so the handler the program wired runs.
    ''' </summary>
    Friend Sub Tick(ByVal timer As Timer)
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(timer, {EventArgs.Empty})
    End Sub

End Module

''' <summary>
''' The simulator stand-in, started on a free loopback port with its own copy of the tests' state file.
''' </summary>
Friend NotInheritable Class Simulator
    Implements IDisposable

    Private ReadOnly process As Process
    Friend ReadOnly StatePath As String = Path.GetTempFileName()
    Friend ReadOnly Port As String

    Friend Sub New()
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        File.Copy(Path.Combine(folder, "state.txt"), StatePath, True)
        Dim start As New ProcessStartInfo("mono", String.Format("""{0}"" ""{1}"" 0", Path.Combine(folder, "Simulator.exe"), StatePath)) With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        process = Process.Start(start)
        Port = WaitFor("listening on").Split(":"c).Last()
    End Sub

    ''' <summary>
    ''' Reads what the stand-in prints up to the line that starts with the text; Nothing after 10 s.
    ''' </summary>
    Friend Function WaitFor(ByVal text As String) As String
        Do
            Dim reading = process.StandardOutput.ReadLineAsync()
            If Not reading.Wait(10000) OrElse reading.Result Is Nothing Then Return Nothing
            If reading.Result.StartsWith(text) Then Return reading.Result
        Loop
    End Function

    ''' <summary>
    ''' Changes the value the stand-in answers to a request from now on.
    ''' </summary>
    Friend Sub SetAnswer(ByVal request As String, ByVal value As String)
        File.WriteAllLines(StatePath, File.ReadAllLines(StatePath).Select(Function(line) If(line.StartsWith(request & "="), request & "=" & value, line)))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        process.Kill()
        process.Dispose()
        File.Delete(StatePath)
    End Sub

End Class
