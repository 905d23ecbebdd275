' Form1: the setting lists, Download Setting To VFD, Get Setting From VFD, Load of a .vfd file, the
' Clear buttons, the character grid's clicks and line 1's Hex option.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.IO.Ports
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Empty handler: changing the port speed text does nothing until a transfer reads
    ''' Baud.SelectedIndex.
    ''' </summary>
    Private Sub Baud_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Baud.TextChanged

    End Sub
    ''' <summary>
    ''' Only the boxes of the mode now shown (ASCII when Op_L1A is checked, Hex otherwise) are
    ''' emptied, so the hidden mode's 20 boxes keep their text.
    ''' </summary>
    Private Sub CLR_MSG1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CLR_MSG1.Click

        If Op_L1A.Checked = True Then
            For I = 1 To 20
                L1A(I).Text = ""
            Next I
        Else
            For I = 1 To 20
                L1H(I).Text = ""
            Next I
        End If

    End Sub
    Private Sub CLR_MSG2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CLR_MSG2.Click

        If Op_L2A.Checked = True Then
            For I = 1 To 40
                L2A(I).Text = ""
            Next I
        Else
            For I = 1 To 40
                L2H(I).Text = ""
            Next I
        End If

    End Sub
    ''' <summary>
    ''' Sends the form's settings as a 126-byte block. Order: fill rec_data from the controls, open
    ''' the port, exchange a date-based handshake, answer it with one accept or reject byte, then
    ''' write rec_data elements 1 to 126. Element 0 is not sent; GetSetting_Renamed expects the
    ''' device to put its marker there.
    ''' </summary>
    Private Sub Download_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Download.Click
        Dim tmp_data() As Byte = New Byte(1024) {}
        Dim command_part() As Byte = New Byte(15) {}
        Dim cmp_data, start_addr, out_addr, out_len As Short
        Dim sc_n5c, sc_n5d, sc_n4c, sc_n4d, sc_n3c, sc_n3d, sc_n2c, sc_n2d As Byte
        Dim wrk_1, wrk_2 As String
        Array.Clear(tmp_data, 0, tmp_data.Length)
        '********************  Prepare the Download Parameter ***************************
        rec_data(2) = BaudRate.SelectedIndex
        ' Each list's SelectedIndex is stored as the setting byte, so the item order in
        ' SettingTable is the value the device gets: index 1 in Command_Renamed sends 1. Index -1
        ' cannot fit a Byte.
        rec_data(4) = Char_Renamed.SelectedIndex
        rec_data(6) = Command_Renamed.SelectedIndex
        rec_data(68) = Passthru.SelectedIndex
        rec_data(1) = standby.SelectedIndex
        ' Bit 0 is set when the upper line's box is unchecked and bit 1 when the lower line's is,
        ' giving 0 to 3. Both unchecked gives 3. GetSetting_Renamed and Refresh_AP map the same
        ' four values back to the boxes.
        welcom_scroll = 0
        If Scrollupline.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            welcom_scroll = welcom_scroll + 1
        End If
        If Scrolllowline.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            welcom_scroll = welcom_scroll + 2
        End If
        rec_data(3) = welcom_scroll
        'Line1 data
        tmp_text = ""
        ' The bytes are always read from the hex boxes. Checking Op_L1H runs
        ' Op_L1H_CheckedChanged, which copies each ASCII character into L1H as two hex digits
        ' before the loop below reads them.
        If Op_L1A.Checked = True Then
            Op_L1H.Checked = True
        End If
        For I = 1 To 20
            tmp_text = tmp_text & L1H(I).Text
        Next I
        length = Len(tmp_text)
        start_addr = 1
        out_addr = 7
        For I = 1 To 20
            If (I * 2) <= length Then
                wrk_1 = Mid(tmp_text, start_addr, 1)
                wrk_2 = Mid(tmp_text, (start_addr + 1), 1)
                rec_data(out_addr) = StrToDec(wrk_1) * 16 + StrToDec(wrk_2)
            Else
                rec_data(out_addr) = 0
            End If
            start_addr = start_addr + 2
            out_addr = out_addr + 1
        Next I
        'Line2 data
        tmp_text = ""
        If Op_L2A.Checked = True Then
            Op_L2H.Checked = True
        End If
        For I = 1 To 40
            tmp_text = tmp_text & L2H(I).Text
        Next I
        length = Len(tmp_text)
        start_addr = 1
        out_addr = 27
        For I = 1 To 40
            If (I * 2) <= length Then
                wrk_1 = Mid(tmp_text, start_addr, 1)
                wrk_2 = Mid(tmp_text, (start_addr + 1), 1)
                rec_data(out_addr) = StrToDec(wrk_1) * 16 + StrToDec(wrk_2)

            Else
                rec_data(out_addr) = 0
            End If
            start_addr = start_addr + 2
            out_addr = out_addr + 1
        Next I

        ' Index 0 of the port list, or no entry at all, counts as no port chosen.
        If Comm.SelectedIndex <= 0 Then
            MsgBox("Please select COM Port!!")
            Exit Sub
        Else
            ' Baud sets the PC port speed for this exchange; BaudRate above is a device setting
            ' sent in element 2. Index 0 of Baud gives 9600 and any other index 19200.
            SerialPort1.PortName = Comm.Text
        End If

        If Baud.SelectedIndex = 0 Then
            SerialPort1.BaudRate = 9600
        Else
            SerialPort1.BaudRate = 19200
        End If

        SerialPort1.Open()

        Array.Clear(tmp_data, 0, tmp_data.Length)
        ' Any bytes already waiting are read out and dropped, so the reply checked below comes
        ' from this exchange.
        If SerialPort1.BytesToRead = 0 Then
        Else
            SerialPort1.Read(tmp_data, 0, SerialPort1.BytesToRead)

        End If
        command_part(0) = &H1B
        command_part(1) = &HEF
        'compute and send download date
        tmp_text = Year(Now)
        ' Each digit of the year, month and day is turned from a character into its number, not
        ' its character code. A one-digit month or day gets a leading 0, so all eight values lie
        ' from 0 to 9.
        sc_n5c = VB.Left(tmp_text, 1)
        sc_n5d = Mid(tmp_text, 2, 1)
        sc_n4c = Mid(tmp_text, 3, 1)
        sc_n4d = Mid(tmp_text, 4, 1)
        tmp_text = Month(Now)
        If Len(tmp_text) = 2 Then
            sc_n3c = VB.Left(tmp_text, 1)
            sc_n3d = Mid(tmp_text, 2, 1)
        Else
            sc_n3c = 0
            sc_n3d = VB.Left(tmp_text, 1)
        End If
        tmp_text = Day(Now)
        If Len(tmp_text) = 2 Then
            sc_n2c = VB.Left(tmp_text, 1)
            sc_n2d = Mid(tmp_text, 2, 1)
        Else
            sc_n2c = 0
            sc_n2d = VB.Left(tmp_text, 1)
        End If

        ' Expected reply: the first two year digits as a number, minus the sum of the last two,
        ' times the month, capped at 255. The day is then taken away or added in the other order
        ' so the result is never negative. For example, a base of 14 in month 12 gives 168; on day
        ' 9 the device must answer 159. A base of 30 in month 12 gives 360, which is capped at
        ' 255.
        cmp_data = ((sc_n5c * 10) + sc_n5d) - (sc_n4c + sc_n4d)
        cmp_data = cmp_data * ((sc_n3c * 10) + sc_n3d)
        If cmp_data > 255 Then
            cmp_data = 255
        End If

        '********************************************************************************************************
        start_addr = (sc_n2c * 10) + sc_n2d
        If cmp_data > start_addr Then
            out_len = cmp_data - (start_addr)
        Else
            out_len = start_addr - cmp_data
        End If
        ' The packet is the two header bytes then the eight date digits, year first; 10 bytes are
        ' sent in all.
        command_part(2) = sc_n5c
        command_part(3) = sc_n5d
        command_part(4) = sc_n4c
        command_part(5) = sc_n4d
        command_part(6) = sc_n3c
        command_part(7) = sc_n3d
        command_part(8) = sc_n2c
        command_part(9) = sc_n2d

        ' Busy-waits until the output buffer is empty before timing the reply.
        SerialPort1.Write(command_part, 0, 10)
        Do Until SerialPort1.BytesToWrite < 1
        Loop
        '********************************************************************************************************
        T = GetTickCount
        ' Waits up to 2000 ms for any reply byte. With none, the port is closed before the message
        ' box so the next try can open it again.
        Do Until (((GetTickCount - T) > 2000) Or (SerialPort1.BytesToRead > 0))
        Loop
        If (SerialPort1.BytesToRead = 0) Then
            SerialPort1.Close()
            MsgBox("Download Fail ! Please retry again !")
            Exit Sub
        Else
            SerialPort1.Read(tmp_data, 0, SerialPort1.BytesToRead)
        End If
        '********************************************************************************************************
        ' Only the first received byte is compared.
        cmp_data = tmp_data(0)

        ' A wrong reply is answered with the single byte &H55 before closing. A correct one is
        ' answered with &HAA, then the settings block follows.
        If cmp_data <> out_len Then
            command_part(0) = &H55
            SerialPort1.Write(command_part, 0, 1)
            Do Until SerialPort1.BytesToWrite < 1
            Loop

            SerialPort1.Close()
            MsgBox("IRC check error ! Please retry again !")
            Exit Sub
        End If
        '********************************************************************************************************
        command_part(0) = &HAA
        SerialPort1.Write(command_part, 0, 1)
        Do Until SerialPort1.BytesToWrite < 1
        Loop
        '********************************************************************************************************
        tmp_data = Nothing
        ' Writes rec_data elements 1 to 126, the same span Refresh_AP fills from a file.
        SerialPort1.Write(rec_data, 1, 126)
        Do Until SerialPort1.BytesToWrite < 1
        Loop
        '********************************************************************************************************
        If SerialPort1.BytesToRead > 0 Then
            ' The buffer was released above, so a new one is made before any waiting bytes are
            ' read out.
            tmp_data = New Byte(1024) {}
            SerialPort1.Read(tmp_data, 0, SerialPort1.BytesToRead)
            cmp_data = tmp_data(0)
        End If
        SerialPort1.Close() '關閉連接埠 
        ' The port is closed and the program waits 1000 ms before reporting success.
        TimeDelay(1000)
        MsgBox("Download O.K ! Please restart !")
    End Sub
    ''' <summary>
    ''' Turns one hex digit character into its value: "0" to "9" through Val, and A to F in either
    ''' case as 10 to 15. Download_Click combines two such values as high*16+low.
    ''' </summary>
    Public Function StrToDec(ByRef ss As String) As Byte
        Select Case ss
            Case 0 To 9
                StrToDec = Val(ss)
            Case "A", "a"
                StrToDec = 10
            Case "B", "b"
                StrToDec = 11
            Case "C", "c"
                StrToDec = 12
            Case "D", "d"
                StrToDec = 13
            Case "E", "e"
                StrToDec = 14
            Case "F", "f"
                StrToDec = 15
        End Select
    End Function
    ''' <summary>
    ''' SettingTable must run first so the lists hold their items before SetAllDefault_Click, called
    ''' directly with a new EventArgs, works on them. Both lines then start in Hex mode.
    ''' </summary>
    Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        SettingTable()
        SetAllDefault_Click(SetAllDefault, New System.EventArgs())
        Op_L1H.Checked = True
        Op_L2H.Checked = True
        udc_addr = &H45
        udc_cont = 1

        SSTab1.SelectedIndex = 0
    End Sub

    Private Sub Form1_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        '免得用戶忘關+電腦重新啟動--Com完全從OS Unload
        If SerialPort1.IsOpen Then
            SerialPort1.Close()
        End If
    End Sub
    ''' <summary>
    ''' Fills every list. The item counts here (16, 10, 2, 3 and 11) are the bounds
    ''' GetSetting_Renamed checks before applying a received byte. Each list starts on the item
    ''' marked Default.
    ''' </summary>
    Private Sub SettingTable()
        Char_Renamed.Items.Add("USA/Eurpope  (Default)")
        Char_Renamed.Items.Add("FRANCE")
        Char_Renamed.Items.Add("GERMANY")
        Char_Renamed.Items.Add("U.K")
        Char_Renamed.Items.Add("DENMARK I")
        Char_Renamed.Items.Add("SWEDEN")
        Char_Renamed.Items.Add("ITALY")
        Char_Renamed.Items.Add("SPAIN")
        Char_Renamed.Items.Add("JAPAN")
        Char_Renamed.Items.Add("NORWAY")
        Char_Renamed.Items.Add("DENMARK II")
        Char_Renamed.Items.Add("SLAVONIC/RUSSIA")
        Char_Renamed.Items.Add("RUSSIA")
        Char_Renamed.Items.Add("GREEK")
        Char_Renamed.Items.Add("CZECH")
        Char_Renamed.Items.Add("LATIVAIN")
        Char_Renamed.SelectedIndex = 0
        '********************************************************************************************************
        Command_Renamed.Items.Add("LD220")
        Command_Renamed.Items.Add("EPSON (Default)")
        Command_Renamed.Items.Add("UTC/S")
        Command_Renamed.Items.Add("UTC/P")
        Command_Renamed.Items.Add("AEDEX")
        Command_Renamed.Items.Add("ADM788")
        Command_Renamed.Items.Add("DSP800")
        Command_Renamed.Items.Add("CD5220")
        Command_Renamed.Items.Add("EMAX")
        Command_Renamed.Items.Add("LogicControl")
        Command_Renamed.SelectedIndex = 1
        '********************************************************************************************************
        BaudRate.Items.Add("9600,n,8,1 (Default)")
        BaudRate.Items.Add("19200,n,8,1")
        BaudRate.SelectedIndex = 0
        '********************************************************************************************************
        Baud.Items.Add("9600,n,8,1")
        Baud.Items.Add("19200,n,8,1")
        Baud.SelectedIndex = 0
        ' auto_search_comport fills Comm. Selecting index 0 means a port must still be picked
        ' before either transfer will run.
        auto_search_comport()
        Comm.SelectedIndex = 0
        Passthru.Items.Add("None     (Default)")
        Passthru.Items.Add("with ESC/POS command")
        Passthru.Items.Add("without ESC/POS command")
        Passthru.SelectedIndex = 0
        standby.Items.Add("No Stand-by Status (Default)")
        standby.Items.Add("1 minute")
        standby.Items.Add("2 minutes")
        standby.Items.Add("3 minutes")
        standby.Items.Add("4 minutes")
        standby.Items.Add("5 minutes")
        standby.Items.Add("6 minutes")
        standby.Items.Add("7 minutes")
        standby.Items.Add("8 minutes")
        standby.Items.Add("9 minutes")
        standby.Items.Add("10 minutes")
        standby.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Asks the device for its settings. It sends the two header bytes &amp;H1B &amp;HEE and waits
    ''' up to 3000 ms for any reply. It then waits up to 3000 ms more for 127 bytes, copies them
    ''' into rec_data 0 to 126, and shows them on the form.
    ''' </summary>
    Private Sub GetSetting_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GetSetting_Renamed.Click
        Dim command_part() As Byte
        Dim tmp_data() As Byte = New Byte(1024) {}
        ' rec_data is cleared first so a short reply cannot leave values from an earlier transfer
        ' behind.
        Array.Clear(rec_data, 0, rec_data.Length)

        If Comm.SelectedIndex <= 0 Then
            MsgBox("Please select COM Port!!")
            Exit Sub
        Else
            SerialPort1.PortName = Comm.Text
        End If

        If Baud.SelectedIndex = 0 Then
            SerialPort1.BaudRate = 9600
        Else
            SerialPort1.BaudRate = 19200
        End If

        SerialPort1.Open()
        ''''********************************************************************************************************

        '**********Get Setting Value**********************************************************************************
        ReDim command_part(15)
        command_part(0) = &H1B
        command_part(1) = &HEE
        SerialPort1.Write(command_part, 0, 2)
        Do Until SerialPort1.BytesToWrite < 1
        Loop
        '********************************************************************************************************      
        T = GetTickCount
        ' No byte within 3000 ms is reported as the port failing to open, and the port is closed
        ' before the message.
        Do Until (((SerialPort1.BytesToRead > 0)) Or (((GetTickCount - T) > 3000)))
        Loop
        If SerialPort1.BytesToRead > 0 Then
        Else
            tmp_text = Comm.Text + " can't be open !!"
            SerialPort1.Close()
            MsgBox(tmp_text)
            Exit Sub
        End If
        '********************************************************************************************************
        T = GetTickCount
        ' The loop ends early once 127 bytes wait; after a timeout, Read returns fewer, and length
        ' catches that in the check below.
        Do Until (((SerialPort1.BytesToRead >= 127) Or ((GetTickCount - T) > 3000)))
        Loop
        '********************************************************************************************************

        length = SerialPort1.Read(tmp_data, 0, 127)

        For I = 0 To 126 Step 1
            rec_data(I) = tmp_data(I)
        Next I

        SerialPort1.Close()

        ' The block is accepted only when all 127 bytes came and element 0 is AA.
        If (rec_data(0) <> &HAA) Or (length < 127) Then
            MsgBox("Receive Check bit Error !!")
            Exit Sub
        End If
        '********************************************************************************************************
        MsgBox("Upload O.K!")
        ' Each value is applied only when it is a valid index of its list. For example,
        ' rec_data(4) = 16 is ignored because Char_Renamed holds 16 items, 0 to 15; the list then
        ' keeps its current choice.
        If rec_data(2) < 2 Then
            BaudRate.SelectedIndex = rec_data(2)
        End If
        If rec_data(4) < 16 Then
            Char_Renamed.SelectedIndex = rec_data(4)
        End If
        If rec_data(6) < 10 Then
            Command_Renamed.SelectedIndex = rec_data(6)
        End If
        If rec_data(68) < 3 Then
            Passthru.SelectedIndex = rec_data(68)
        End If
        If rec_data(1) < 11 Then
            standby.SelectedIndex = rec_data(1)
        End If

        ' Values above 3 leave welcom_scroll and both boxes unchanged, because no case below
        ' matches them.
        If rec_data(3) < 4 Then
            welcom_scroll = rec_data(3)
        End If
        Select Case rec_data(3)
            Case 0
                Scrollupline.CheckState = System.Windows.Forms.CheckState.Checked
                Scrolllowline.CheckState = System.Windows.Forms.CheckState.Checked
            Case 1
                Scrollupline.CheckState = System.Windows.Forms.CheckState.Unchecked
                Scrolllowline.CheckState = System.Windows.Forms.CheckState.Checked
            Case 2
                Scrollupline.CheckState = System.Windows.Forms.CheckState.Checked
                Scrolllowline.CheckState = System.Windows.Forms.CheckState.Unchecked
            Case 3
                Scrollupline.CheckState = System.Windows.Forms.CheckState.Unchecked
                Scrolllowline.CheckState = System.Windows.Forms.CheckState.Unchecked
        End Select
        '********************************************************************************************************
        Op_L1H.Checked = True
        Op_L2H.Checked = True
        For I = 7 To 26
            If rec_data(I) <= 15 Then
                L1H(I - 6).Text = "0" + Hex(rec_data(I))
            Else
                L1H(I - 6).Text = Hex(rec_data(I))
            End If
        Next I
        '********************************************************************************************************
        For I = 27 To 66
            If rec_data(I) <= 15 Then
                L2H(I - 26).Text = "0" + Hex(rec_data(I))
            Else
                L2H(I - 26).Text = Hex(rec_data(I))
            End If
        Next I
    End Sub

    ''' <summary>
    ''' Writes the byte's decimal text, not the raw byte: 65 goes out as the two characters "65". It
    ''' then busy-waits until the output buffer is empty.
    ''' </summary>
    Private Sub RS_output(ByRef dat As Byte)
        Dim Tmp_Str As String

        Tmp_Str = dat.ToString()
        SerialPort1.Write(Tmp_Str)
        Do Until SerialPort1.BytesToWrite = 0
        Loop
    End Sub

    ''' <summary>
    ''' Asks for a .vfd file and a confirmation, then calls Refresh_AP. The error handler is set
    ''' after the confirmation, so any error from opening or reading the file, or from setting a
    ''' list, ends in the "Error" message. Cancel leaves the form unchanged.
    ''' </summary>
    Private Sub Load_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Load_Renamed.Click
        OpenFileOpen.Filter = "VFD Files(*.vfd) | *.vfd"
        OpenFileSave.Filter = "VFD Files(*.vfd) | *.vfd"
        If OpenFileOpen.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        ' The chosen name is copied into the save dialog as well, so a later save starts from the
        ' loaded file.
        OpenFileSave.FileName = OpenFileOpen.FileName
        file_name = OpenFileOpen.FileName
        ' An empty name loads nothing.
        If file_name = "" Then
            Exit Sub
        End If

        ' The file loads only on OK.
        I = MsgBox("Are you sure to Load ?", MsgBoxStyle.OkCancel, "Load File")
        udc_addr = &H45
        udc_cont = 1
        On Error GoTo ErrorHandler
        If I = MsgBoxResult.Ok Then
            Refresh_AP()
        End If
        Exit Sub
ErrorHandler:
        MsgBox("Error")
    End Sub
    ''' <summary>
    ''' Reads the file's first 126 bytes, in order, into rec_data 1 to 126, so the file's first byte
    ''' is element 1 and element 0 is untouched. Unlike GetSetting_Renamed, no value is
    ''' range-checked before it goes to a list. A byte past a list's last index raises an error,
    ''' which reaches the handler in Load_Renamed_Click.
    ''' </summary>
    Private Sub Refresh_AP()
        FileOpen(1, file_name, OpenMode.Binary)
        '***********************************************************************   
        For I = 1 To 126
            FileGet(1, rec_data(I))
        Next
        FileClose(1)

        standby.SelectedIndex = rec_data(1)
        BaudRate.SelectedIndex = rec_data(2)
        Char_Renamed.SelectedIndex = rec_data(4)
        Command_Renamed.SelectedIndex = rec_data(6)
        Passthru.SelectedIndex = rec_data(68)
        welcom_scroll = rec_data(3)
        ' Same bit mapping as Download_Click: 1 means the upper line's box is unchecked and 2 the
        ' lower line's.
        Select Case welcom_scroll
            Case 0
                Scrollupline.CheckState = System.Windows.Forms.CheckState.Checked
                Scrolllowline.CheckState = System.Windows.Forms.CheckState.Checked
            Case 1
                Scrollupline.CheckState = System.Windows.Forms.CheckState.Unchecked
                Scrolllowline.CheckState = System.Windows.Forms.CheckState.Checked
            Case 2
                Scrollupline.CheckState = System.Windows.Forms.CheckState.Checked
                Scrolllowline.CheckState = System.Windows.Forms.CheckState.Unchecked
            Case 3
                Scrollupline.CheckState = System.Windows.Forms.CheckState.Unchecked
                Scrolllowline.CheckState = System.Windows.Forms.CheckState.Unchecked
        End Select
        Op_L1H.Checked = True
        Op_L2H.Checked = True
        ' Same two-digit hex display and element-to-box mapping as in GetSetting_Renamed.
        For I = 7 To 26
            If rec_data(I) <= 15 Then
                L1H(I - 6).Text = "0" + Hex(rec_data(I))
            Else
                L1H(I - 6).Text = Hex(rec_data(I))
            End If
        Next I
        For I = 27 To 66
            If rec_data(I) <= 15 Then
                L2H(I - 26).Text = "0" + Hex(rec_data(I))
            Else
                L2H(I - 26).Text = Hex(rec_data(I))
            End If
        Next I

        ' map_reset runs only after the settings and both lines have been shown.
        map_reset()

    End Sub

    ''' <summary>
    ''' Sets the seven cells, indices 0 to 6, of each of the five grid rows back to the first color.
    ''' The click handlers below treat that color as the off state.
    ''' </summary>
    Private Sub MAP_Clear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MAP_Clear.Click
        For I = 0 To 6
            map1(I).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
            map2(I).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
            map3(I).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
            map4(I).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
            map5(I).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
        Next I

    End Sub

    ''' <summary>
    ''' Each click flips a cell between two colors. A cell showing &amp;H8000000F changes to
    ''' &amp;H80000008; any other color changes back to &amp;H8000000F.
    ''' </summary>
    Private Sub map1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles map1.Click
        Dim Index As Short = map1.GetIndex(eventSender)

        If map1(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F) Then
            map1(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
        Else
            map1(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
        End If
    End Sub

    Private Sub map2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles map2.Click
        Dim Index As Short = map2.GetIndex(eventSender)

        If map2(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F) Then
            map2(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
        Else
            map2(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
        End If
    End Sub

    Private Sub map3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles map3.Click
        Dim Index As Short = map3.GetIndex(eventSender)

        If map3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F) Then
            map3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
        Else
            map3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
        End If
    End Sub

    Private Sub map4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles map4.Click
        Dim Index As Short = map4.GetIndex(eventSender)

        If map4(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F) Then
            map4(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
        Else
            map4(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
        End If
    End Sub

    Private Sub map5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles map5.Click
        Dim Index As Short = map5.GetIndex(eventSender)

        If map5(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F) Then
            map5(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
        Else
            map5(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
        End If
    End Sub

    ''' <summary>
    ''' Runs only when Hex becomes checked; unchecking it does nothing here. Each non-empty ASCII
    ''' box gives the code of its first character as two hex digits: "A" becomes 65, shown as "41".
    ''' The ASCII box is then emptied and hidden. Boxes whose ASCII text is empty keep their old hex
    ''' text.
    ''' </summary>
    Private Sub Op_L1H_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Op_L1H.CheckedChanged
        If eventSender.Checked Then
            ' The five ASCII column labels are hidden and the five hex labels are shown below, so
            ' the headings match the visible boxes.
            Label_L1A1(0).Visible = False
            Label_L1A1(1).Visible = False
            Label_L1A1(2).Visible = False
            Label_L1A1(3).Visible = False
            Label_L1A1(4).Visible = False
            For I = 1 To 20
                L1H(I).Visible = True
                If L1A(I).Text <> "" Then
                    c_data = Asc(L1A(I).Text)
                    If c_data <= 15 Then
                        L1H(I).Text = "0" + Hex(c_data)
                    Else
                        L1H(I).Text = Hex(c_data)
                    End If
                End If
                L1A(I).Text = ""
                L1A(I).Visible = False
            Next I
            Label_L1H1(0).Visible = True
            Label_L1H1(1).Visible = True
            Label_L1H1(2).Visible = True
            Label_L1H1(3).Visible = True
            Label_L1H1(4).Visible = True
        End If
    End Sub

End Class
