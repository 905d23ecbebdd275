Imports Xunit
Imports System.Threading

' The display's side of a serial job: the display stand-in (stubs/display) started as a user starts
' it, or a test's own small peer on a pseudo-terminal. Each links Com3 in a new working folder,
' which is the folder the program's port scan looks in.
Friend Class DisplayProcess
    Implements IDisposable

    Private ReadOnly process As Process
    ' What the stand-in printed, a line each.
    Public ReadOnly Output As New List(Of String)

    Public Sub New()
        Dim start As New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Display.exe") & """") With {
            .WorkingDirectory = Environment.CurrentDirectory, .UseShellExecute = False, .RedirectStandardOutput = True}
        start.EnvironmentVariables.Remove("LD_PRELOAD")
        process = Diagnostics.Process.Start(start)
        AddHandler process.OutputDataReceived, Sub(sender, e)
                                                   If e.Data IsNot Nothing Then SyncLock Output : Output.Add(e.Data) : End SyncLock
                                               End Sub
        process.BeginOutputReadLine()
        Line("Display stand-in on Com3")
    End Sub

    ' Waits for the first line that starts so, and gives it.
    Public Function Line(ByVal start As String) As String
        For tries = 1 To 100
            SyncLock Output
                Dim found = Output.FirstOrDefault(Function(l) l.StartsWith(start))
                If found IsNot Nothing Then Return found
            End SyncLock
            Thread.Sleep(50)
        Next
        Throw New TimeoutException("The display stand-in did not print """ & start & """: " & String.Join(" / ", Output))
    End Function

    ' The 126 setting bytes it printed as kept after a download.
    Public Function Kept() As Byte()
        Dim text = Line("Got AA and 126 setting bytes; kept: ").Split({": "}, StringSplitOptions.None)(1)
        Return text.Split(" "c).Select(Function(h) Convert.ToByte(h, 16)).ToArray()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        process.Kill()
        process.WaitForExit()
    End Sub
End Class

Friend Module Peers
    ' Makes a new folder the working folder, as a user starts both programs in one folder.
    Sub NewWorkingFolder()
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
    End Sub

    ' A test's own peer on Com3, run on a thread of its own while the program talks to it.
    Function Peer(ByVal talk As Action(Of Global.Display.Pty)) As Thread
        Dim port As New Global.Display.Pty("Com3")
        Dim thread As New Thread(Sub() talk(port)) With {.IsBackground = True}
        thread.Start()
        Return thread
    End Function

    ' Picks Com3 in the Com Port list.
    Sub ChooseCom3(ByVal form As VFD.Form1)
        form.Comm.SelectedIndex = form.Comm.Items.IndexOf("Com3")
        Assert.True(form.Comm.SelectedIndex > 0)
    End Sub
End Module
