' Stand-in for the VFD display, a serial device this machine lacks. Run under Mono in the folder
' that VFD setup starts in, it links Com3 (or the name given as its argument) to a pseudo-terminal,
' where the program's Com Port list finds it, and does the display's side of the two serial jobs:
' - Download: 1B EF and the date's eight digit values y1 y2 y3 y4 m1 m2 d1 d2 come in; it answers
'   the byte |min(255, ((10*y1 + y2) - (y3 + y4)) * (10*m1 + m2)) - (10*d1 + d2)|, then keeps the
'   126 setting bytes that follow AA, or keeps what it had on 55.
' - Get Setting: 1B EE comes in; it answers AA and the 126 setting bytes it keeps (zeros at first).
' It prints each frame it gets, what it answers and the bytes it keeps.
Public Module Display
    Private kept(125) As Byte

    Sub Main(ByVal args As String())
        Dim name = If(args.Length > 0, args(0), "Com3")
        Dim port As New Pty(name)
        Console.WriteLine("Display stand-in on " & name & " (" & port.Slave & ")")
        Do
            Dim command = port.Receive(1)
            If command(0) = &H1B Then command = command.Concat(port.Receive(1)).ToArray()
            Dim frame = Pty.Show(command)
            If frame = "1B EF" Then
                Dim digits = port.Receive(8)
                Dim answer = Handshake(digits)
                Console.WriteLine("Got 1B EF " & Pty.Show(digits) & " (download, date " & String.Concat(digits) & "); answer " & Pty.Show({answer}))
                port.Send({answer})
                Dim reply = port.Receive(1)
                If reply(0) = &HAA Then
                    kept = port.Receive(126)
                    Console.WriteLine("Got AA and 126 setting bytes; kept: " & Pty.Show(kept))
                Else
                    Console.WriteLine("Got " & Pty.Show(reply) & " (download refused); kept what it had")
                End If
            ElseIf frame = "1B EE" Then
                Console.WriteLine("Got 1B EE (get setting); answer AA and the 126 setting bytes kept")
                port.Send(New Byte() {&HAA}.Concat(kept).ToArray())
            Else
                Console.WriteLine("Got " & frame & " (not a command); ignored")
            End If
        Loop
    End Sub

    ' The display's answer to the date digits y1 y2 y3 y4 m1 m2 d1 d2 of a download.
    Public Function Handshake(ByVal digits As Byte()) As Byte
        Return CByte(Math.Abs(Math.Min(255, ((10 * digits(0) + digits(1)) - (digits(2) + digits(3))) * (10 * digits(4) + digits(5))) - (10 * digits(6) + digits(7))))
    End Function
End Module
