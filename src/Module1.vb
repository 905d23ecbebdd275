' Waits DT milliseconds by polling the system tick count while pumping window messages.
Imports Microsoft.VisualBasic.Compatibility
Module Module1
    Public Declare Function GetTickCount Lib "kernel32" () As Int32
    Public Sub TimeDelay(ByRef DT As Int32)
        Dim Start_Time As Int64
        Start_Time = GetTickCount()
        Do
            System.Windows.Forms.Application.DoEvents()
            ' If the tick counter wraps to a smaller value, the wait restarts from the new count.
            If GetTickCount() - Start_Time < 0 Then
                Start_Time = GetTickCount()
            End If
        Loop While GetTickCount() - Start_Time < DT
    End Sub
End Module
