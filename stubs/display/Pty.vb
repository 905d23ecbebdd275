' A pseudo-terminal whose slave side stands for a serial port: a part of the display stand-in
' (Display.vb). It keeps the slave open itself, so that reading the master does not fail once the
' program closes the port, and links the slave under a port name in the current folder.
Public Class Pty
    Private Declare Function posix_openpt Lib "libc" (ByVal flags As Integer) As Integer
    Private Declare Function grantpt Lib "libc" (ByVal fd As Integer) As Integer
    Private Declare Function unlockpt Lib "libc" (ByVal fd As Integer) As Integer
    Private Declare Function ptsname Lib "libc" (ByVal fd As Integer) As IntPtr
    Private Declare Function open Lib "libc" (ByVal path As String, ByVal flags As Integer) As Integer
    Private Declare Function read Lib "libc" (ByVal fd As Integer, ByVal buffer As Byte(), ByVal count As IntPtr) As IntPtr
    Private Declare Function write Lib "libc" (ByVal fd As Integer, ByVal buffer As Byte(), ByVal count As IntPtr) As IntPtr
    Private Declare Function symlink Lib "libc" (ByVal target As String, ByVal link As String) As Integer
    Const O_RDWR = 2, O_NOCTTY = &H100

    Private ReadOnly master As Integer
    Public ReadOnly Slave As String

    ' Opens a pseudo-terminal and links its slave as name (such as Com3) in the current folder.
    Public Sub New(ByVal name As String)
        master = posix_openpt(O_RDWR Or O_NOCTTY)
        If master < 0 OrElse grantpt(master) <> 0 OrElse unlockpt(master) <> 0 Then Throw New IO.IOException("No pseudo-terminal to be had")
        Slave = Runtime.InteropServices.Marshal.PtrToStringAnsi(ptsname(master))
        open(Slave, O_RDWR Or O_NOCTTY)
        IO.File.Delete(name)
        If symlink(Slave, name) <> 0 Then Throw New IO.IOException("Cannot link " & name & " to " & Slave)
    End Sub

    ' Waits for count bytes from the program.
    Public Function Receive(ByVal count As Integer) As Byte()
        Dim data(count - 1) As Byte
        Dim buffer(count - 1) As Byte
        Dim got = 0
        Do While got < count
            Dim n = read(master, buffer, New IntPtr(count - got)).ToInt32()
            If n <= 0 Then Throw New IO.IOException("The pseudo-terminal could not be read")
            Array.Copy(buffer, 0, data, got, n)
            got += n
        Loop
        Return data
    End Function

    Public Sub Send(ByVal data As Byte())
        write(master, data, New IntPtr(data.Length))
    End Sub

    Public Shared Function Show(ByVal data As Byte()) As String
        Return BitConverter.ToString(data).Replace("-", " ")
    End Function
End Class
