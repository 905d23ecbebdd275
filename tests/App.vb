Imports System.Threading
Imports System.Windows.Forms

' Every test runs the one program's window; Mono's Application.OpenForms is shared by all threads.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

' Starts the program as Form1.Main does, on a thread of its own, runs a test's body inside its
' message loop, and answers its modal dialogs the way a user does (shared/NOTES.md): a message box
' through its AcceptButton or CancelButton, a file dialog by typing the file's name and accepting.
Friend Class App
    ' What the test answers to each dialog in turn; with none left, a dialog is accepted.
    Public ReadOnly Answers As New Queue(Of Action(Of Form))
    ' The text of each message box shown, in order.
    Public ReadOnly Shown As New List(Of String)

    Public Shared Sub Run(ByVal body As Action(Of VFD.Form1, App))
        Dim app As New App
        Dim failure As Exception = Nothing
        Dim start As ThreadStart =
            Sub()
                ' Two timers: Mono fires no timer again while its own Tick runs, and the body
                ' runs inside the first one's Tick.
                Dim answerer As New System.Windows.Forms.Timer With {.Interval = 50}
                Dim starter As New System.Windows.Forms.Timer With {.Interval = 50}
                AddHandler answerer.Tick,
                    Sub()
                        Dim dialog = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) TypeOf f IsNot VFD.Form1)
                        If dialog IsNot Nothing Then app.Answer(dialog)
                    End Sub
                AddHandler starter.Tick,
                    Sub()
                        starter.Stop()
                        Dim form = CType(Application.OpenForms(0), VFD.Form1)
                        Try
                            body(form, app)
                        Catch ex As Exception
                            failure = ex
                        End Try
                        form.Close()
                    End Sub
                answerer.Start()
                starter.Start()
                VFD.Form1.Main()
                answerer.Dispose()
                starter.Dispose()
            End Sub
        Dim thread As New Thread(start)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        If Not thread.Join(60000) Then Throw New TimeoutException("The program did not close within a minute.")
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Private Sub Answer(ByVal dialog As Form)
        Dim text = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If text IsNot Nothing Then Shown.Add(CStr(text.GetValue(dialog)))
        If Answers.Count > 0 Then
            Answers.Dequeue()(dialog)
        Else
            Accept(dialog)
        End If
    End Sub

    Public Shared Sub Accept(ByVal dialog As Form)
        CType(dialog.AcceptButton, Button).PerformClick()
    End Sub

    Public Shared Sub Cancel(ByVal dialog As Form)
        CType(dialog.CancelButton, Button).PerformClick()
    End Sub

    ' Types a file's name into a file dialog and accepts it.
    Public Shared Function FileName(ByVal path As String) As Action(Of Form)
        Return Sub(dialog)
                   Dim box = Controls(dialog).First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown)
                   box.Text = path
                   Accept(dialog)
               End Sub
    End Function

    Private Shared Function Controls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(Controls(c)))
    End Function

    ' Raises a control's Click as a mouse click does; this reaches the hidden controls too.
    Public Shared Sub Click(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub
End Class

' Reading and typing the form's boxes and the .vfd files as a user sees them.
Friend Module Boxes
    ' The text of boxes 1 to count of a line, joined.
    Function Line(ByVal boxes As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray, ByVal count As Integer) As String
        Return String.Concat(Enumerable.Range(1, count).Select(Function(i) boxes(CShort(i)).Text))
    End Function

    ' Types one character a box, from box 1 on.
    Sub Type(ByVal boxes As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray, ByVal text As String)
        For i = 1 To Len(text)
            boxes(CShort(i)).Text = Mid(text, i, 1)
        Next
    End Sub

    ' Two hex digits a character, padded with "00" to count characters.
    Function HexOf(ByVal text As String, ByVal count As Integer) As String
        Return String.Concat(text.PadRight(count, Chr(0)).Select(Function(c) Asc(c).ToString("X2")))
    End Function

    ' Setting bytes from..till of a .vfd file; byte n of the 126 is at n - 1.
    Function Bytes(ByVal file As Byte(), ByVal from As Integer, ByVal till As Integer) As Byte()
        Return file.Skip(from - 1).Take(till - from + 1).ToArray()
    End Function

    Function NewPath() As String
        Return IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".vfd")
    End Function

    ' Saves through the Save button and its dialog to a new file, and returns the file's name.
    Function SaveFile(ByVal form As VFD.Form1, ByVal app As App) As String
        Dim path = NewPath()
        app.Answers.Enqueue(App.FileName(path))
        form.Save.PerformClick()
        Return path
    End Function

    ' Loads through the Load button: its dialog, then OK or Cancel in the question.
    Sub LoadFile(ByVal form As VFD.Form1, ByVal app As App, ByVal path As String, ByVal answer As Action(Of Windows.Forms.Form))
        app.Answers.Enqueue(App.FileName(path))
        app.Answers.Enqueue(answer)
        form.Load_Renamed.PerformClick()
    End Sub
End Module
