' Form1: the ASCII and Hex options, Save of a .vfd file, Set All Default, the user-defined
' character slots and the Com Port scan.
Imports System.Windows.Forms

Partial Friend Class Form1
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Runs only for the button that becomes checked, since CheckedChanged also fires on uncheck.
	''' It hides the five hex header labels and turns each two-digit hex box L1H(I) into one
	''' character in L1A(I): the high digit times 16 plus the low digit, passed through Chr. For
	''' example, "41" gives 4*16+1 = 65, which is "A". It then empties and hides the hex boxes and
	''' shows the ASCII header labels.
	''' </summary>
	Private Sub Op_L1A_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Op_L1A.CheckedChanged
		If eventSender.Checked Then
            Label_L1H1(0).Visible = False
            Label_L1H1(1).Visible = False
            Label_L1H1(2).Visible = False
            Label_L1H1(3).Visible = False
            Label_L1H1(4).Visible = False
            For I = 1 To 20
                L1A(I).Visible = True
                str2 = Mid(Me.L1H(I).Text, 1, 1)
                str3 = Mid(Me.L1H(I).Text, 2, 1)
                Me.L1A(I).Text = Chr(StrToDec(str2) * 16 + StrToDec(str3))
                L1H(I).Text = ""
                L1H(I).Visible = False
            Next I
            Label_L1A1(0).Visible = True
            Label_L1A1(1).Visible = True
            Label_L1A1(2).Visible = True
            Label_L1A1(3).Visible = True
            Label_L1A1(4).Visible = True

		End If
	End Sub

	Private Sub Op_L2H_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Op_L2H.CheckedChanged
		If eventSender.Checked Then
            For j = 0 To 9
                Label_L2A1(j).Visible = False
            Next j
            For I = 1 To 40
                L2H(I).Visible = True
                If Me.L2A(I).Text <> "" Then
                    c_data = Asc(Me.L2A(I).Text)
                    If c_data <= &HF Then
                        Me.L2H(I).Text = "0" & Hex(c_data)
                    Else
                        Me.L2H(I).Text = Hex(c_data)
                    End If
                End If
                L2A(I).Text = ""
                L2A(I).Visible = False
            Next I
            For j = 0 To 9
                Label_L2H1(j).Visible = True
            Next j
		End If
	End Sub

	Private Sub Op_L2A_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Op_L2A.CheckedChanged
		If eventSender.Checked Then
            For j = 0 To 9
                Label_L2H1(j).Visible = False
            Next j
            For I = 1 To 40
                L2A(I).Visible = True
                str2 = Mid(Me.L2H(I).Text, 1, 1)
                str3 = Mid(Me.L2H(I).Text, 2, 1)
                Me.L2A(I).Text = Chr(StrToDec(str2) * 16 + StrToDec(str3))
                L2H(I).Text = ""
                L2H(I).Visible = False
            Next I
            For j = 0 To 9
                Label_L2A1(j).Visible = True
            Next j
		End If
	End Sub

	Private Sub Save_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Save.Click
        OpenFileOpen.Filter = "VFD Files(*.bin) | *.vfd"
        OpenFileSave.Filter = "VFD Files(*.bin) | *.vfd"
        If OpenFileSave.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        OpenFileOpen.FileName = OpenFileSave.FileName
        file_name = OpenFileOpen.FileName

        ' A file named VFD.vfd is refused in any folder, because only the name part is compared.
        If System.IO.Path.GetFileName(OpenFileOpen.FileName) = "VFD.vfd" Then
            MsgBox("VFD.vfd can't be saved")
            Exit Sub
        End If

        If file_name = "" Then Exit Sub
        rec_data(1) = standby.SelectedIndex
        rec_data(2) = BaudRate.SelectedIndex
        rec_data(4) = Char_Renamed.SelectedIndex
        rec_data(6) = Command_Renamed.SelectedIndex
        rec_data(68) = Passthru.SelectedIndex
        ' Bit 0 is set when upper-line scrolling is off, and bit 1 when lower-line scrolling is
        ' off. Both unchecked gives 1+2 = 3, and both checked gives 0.
        welcom_scroll = 0
        If Scrollupline.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            welcom_scroll = welcom_scroll + 1
        End If
        If Scrolllowline.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            welcom_scroll = welcom_scroll + 2
        End If
        rec_data(3) = welcom_scroll
        str1 = ""
        ' The bytes are read from the hex boxes, so an ASCII view is switched to hex before they
        ' are joined.
        If Op_L1A.Checked Then Op_L1H.Checked = True
        For I = 1 To 20
            str1 = str1 & L1H(I).Text
        Next I
        ' Hex pairs are taken from the joined string, and any cell past its end is stored as 0.
        ' For example, boxes "41", "42", "" give "4142" with length 4, so I = 1 and 2 fill
        ' rec_data(7) and rec_data(8), and rec_data(9..26) become 0.
        length = Len(str1)
        j = 1
        q = 7
        For I = 1 To 20
            If (I * 2) <= length Then
                str2 = Mid(str1, j, 1)
                str3 = Mid(str1, j + 1, 1)
                rec_data(q) = StrToDec(str2) * 16 + StrToDec(str3)
            Else
                rec_data(q) = 0
            End If
            j = j + 2
            q = q + 1
        Next I
        str1 = ""
        ' Checking Op_L2H runs Op_L2H_CheckedChanged, which fills L2H with hex before the same
        ' packing into rec_data(27..66).
        If Op_L2A.Checked Then Op_L2H.Checked = True
        For I = 1 To 40
            str1 = str1 & L2H(I).Text
        Next I
        length = Len(str1)
        j = 1
        q = 27
        For I = 1 To 40
            If (I * 2) <= length Then
                str2 = Mid(str1, j, 1)
                str3 = Mid(str1, j + 1, 1)
                rec_data(q) = StrToDec(str2) * 16 + StrToDec(str3)
            Else
                rec_data(q) = 0
            End If
            j = j + 2
            q = q + 1
        Next I

        ' Writes rec_data(1) through rec_data(126) in order from the start of file number 2.
        FileOpen(2, file_name, OpenMode.Binary)
        For Rcont = 1 To 126
            FilePut(2, rec_data(Rcont))
        Next Rcont
        FileClose(2)
	End Sub

	''' <summary>
	''' Restores the default options, switches both lines to ASCII view and writes the default
	''' greeting text. It resets only the first user-defined character slot and returns the editor
	''' to slot 1.
	''' </summary>
	Private Sub SetAllDefault_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SetAllDefault.Click
		BaudRate.SelectedIndex = 0
        Char_Renamed.SelectedIndex = 0
        Command_Renamed.SelectedIndex = 1
		Passthru.SelectedIndex = 0
		standby.SelectedIndex = 0
		Op_L1A.Checked = True
		Op_L2A.Checked = True

		str1 = "*** VFD DISPLAY  ***"
		str2 = "**HAVE A NICE DAY AND THANK YOU**"
        For I = 1 To 20
			L1A(I).Text = Mid(str1, I, 1)
        Next I
        For I = 1 To 40
            L2A(I).Text = Mid(str2, I, 1)
        Next I

        ' Only slot 1 (rec_data 69-74) is cleared; slots 2-9 keep their stored bytes.
        For I = 69 To 74
            rec_data(I) = 0
        Next I
        udc_addr = 69
        udc_cont = 1
		UDC_TEXT.Text = ""
		UDC_label.Text = "User Defined Character  1"
		MAP_Clear_Click(MAP_Clear, New System.EventArgs())
		Scrollupline.CheckState = System.Windows.Forms.CheckState.Checked
		Scrolllowline.CheckState = System.Windows.Forms.CheckState.Checked

	End Sub

	''' <summary>
	''' Checks the code typed for the current slot, stores it with map_save, and moves to the next
	''' slot. Slots run from 1 to 9, each 6 bytes from address 69, so slot 9 sits at 117-122. An
	''' empty box skips validation and saving, and the slot's earlier bytes stay as they were.
	''' </summary>
	Private Sub UDC_NEXT_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UDC_NEXT.Click
        If udc_cont = 9 Then Exit Sub
        If Len(Me.UDC_TEXT.Text) <> 0 Then
            str1 = Me.UDC_TEXT.Text
            ' Only the first and last characters are read. "4A" gives 4*16+10 = 74, and one
            ' character is a single digit. "123" reads as "13".
            If Len(str1) > 1 Then
                x1 = Asc(Strings.Left(str1, 1))
            End If
            x2 = Asc(Strings.Right(str1, 1))
            x3 = 0
            If Len(str1) > 1 Then
                If (x1 >= Asc("0")) And (x1 <= Asc("9")) Then
                    x3 = (x1 - Asc("0")) * 16
                ElseIf (x1 >= Asc("A")) And (x1 <= Asc("F")) Then
                    x3 = (x1 - Asc("A") + 10) * 16
                ElseIf (x1 >= Asc("a")) And (x1 <= Asc("f")) Then
                    x3 = (x1 - Asc("a") + 10) * 16
                Else
                    MsgBox("Hex Value Error !!")
                    Me.UDC_TEXT.Text = ""
                    Exit Sub
                End If
            End If
            If (x2 >= Asc("0")) And (x2 <= Asc("9")) Then
                x3 = x3 + (x2 - Asc("0"))
            ElseIf (x2 >= Asc("A")) And (x2 <= Asc("F")) Then
                x3 = x3 + (x2 - Asc("A") + 10)
            ElseIf (x2 >= Asc("a")) And (x2 <= Asc("f")) Then
                x3 = x3 + (x2 - Asc("a") + 10)
            Else
                MsgBox("Hex Value Error !!")
                Me.UDC_TEXT.Text = ""
                Exit Sub
            End If
            ' The code must be printable ASCII. For example, "7F" = 127 and "1F" = 31 are both
            ' rejected, and the box is cleared.
            If (x3 > &H7E) Or (x3 < &H20) Then
                MsgBox("Error !! Range is 0x20~0x7E !!")
                Me.UDC_TEXT.Text = ""
                Exit Sub
            End If
            Call map_save()

        End If
        udc_cont = udc_cont + 1
        Me.UDC_label.Text = "User Defined Character " & Hex(udc_cont)
        udc_addr = udc_addr + 6
        map_reset()
	End Sub

	Sub map_save()
		rec_data(udc_addr) = x3
		rec_data(udc_addr + 1) = 0
        For I = 0 To 6
            If (map1(I).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000008)) Then rec_data(udc_addr + 1) = rec_data(udc_addr + 1) + (2 ^ I)
        Next I
		rec_data(udc_addr + 2) = 0
        For I = 0 To 6
            If (map2(I).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000008)) Then rec_data(udc_addr + 2) = rec_data(udc_addr + 2) + (2 ^ I)
        Next I
		rec_data(udc_addr + 3) = 0
        For I = 0 To 6
            If (map3(I).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000008)) Then rec_data(udc_addr + 3) = rec_data(udc_addr + 3) + (2 ^ I)
        Next I
		rec_data(udc_addr + 4) = 0
        For I = 0 To 6
            If (map4(I).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000008)) Then rec_data(udc_addr + 4) = rec_data(udc_addr + 4) + (2 ^ I)
        Next I
		rec_data(udc_addr + 5) = 0
        For I = 0 To 6
            If (map5(I).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000008)) Then rec_data(udc_addr + 5) = rec_data(udc_addr + 5) + (2 ^ I)
        Next I
	End Sub

    ''' <summary>
    ''' Does the inverse of map_save for the slot at udc_addr. It first paints all 35 cells with the
    ''' &amp;H8000000F colour, then shows the stored code in hex, or a blank when it is 0. It then
    ''' relights each cell whose bit is set in the slot's column bytes.
    ''' </summary>
    Sub map_reset()
        For I = 0 To 6
            map1(I).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
            map2(I).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
            map3(I).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
            map4(I).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
            map5(I).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
        Next I
        If rec_data(udc_addr) = 0 Then
            Me.UDC_TEXT.Text = ""
        Else
            Me.UDC_TEXT.Text = Hex(rec_data(udc_addr))
        End If
        For I = 0 To 6
            If ((rec_data(udc_addr + 1) And (2 ^ I)) <> 0) Then
                map1(I).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
            End If
            If ((rec_data(udc_addr + 2) And (2 ^ I)) <> 0) Then
                map2(I).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
            End If
            If ((rec_data(udc_addr + 3) And (2 ^ I)) <> 0) Then
                map3(I).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
            End If
            If ((rec_data(udc_addr + 4) And (2 ^ I)) <> 0) Then
                map4(I).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
            End If
            If ((rec_data(udc_addr + 5) And (2 ^ I)) <> 0) Then
                map5(I).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
            End If
        Next I
    End Sub

    ''' <summary>
    ''' Mirrors UDC_NEXT_Click with the same validation and save, but steps back 6 bytes to the
    ''' previous slot. It stops at slot 1.
    ''' </summary>
    Private Sub UDC_UP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UDC_UP.Click
        If udc_cont = 1 Then Exit Sub
        If Len(Me.UDC_TEXT.Text) <> 0 Then
            str1 = Me.UDC_TEXT.Text
            If Len(str1) > 1 Then
                x1 = Asc(Strings.Left(str1, 1))
            End If
            x2 = Asc(Strings.Right(str1, 1))
            x3 = 0
            If Len(str1) > 1 Then
                If (x1 >= Asc("0")) And (x1 <= Asc("9")) Then
                    x3 = (x1 - Asc("0")) * 16
                ElseIf (x1 >= Asc("A")) And (x1 <= Asc("F")) Then
                    x3 = (x1 - Asc("A") + 10) * 16
                ElseIf (x1 >= Asc("a")) And (x1 <= Asc("f")) Then
                    x3 = (x1 - Asc("a") + 10) * 16
                Else
                    MsgBox("Hex Value Error !!")
                    Me.UDC_TEXT.Text = ""
                    Exit Sub
                End If
            End If
            If (x2 >= Asc("0")) And (x2 <= Asc("9")) Then
                x3 = x3 + (x2 - Asc("0"))
            ElseIf (x2 >= Asc("A")) And (x2 <= Asc("F")) Then
                x3 = x3 + (x2 - Asc("A") + 10)
            ElseIf (x2 >= Asc("a")) And (x2 <= Asc("f")) Then
                x3 = x3 + (x2 - Asc("a") + 10)
            Else
                MsgBox("Hex Value Error !!")
                Me.UDC_TEXT.Text = ""
                Exit Sub
            End If
            If (x3 > &H7E) Or (x3 < &H20) Then
                MsgBox("Error !! Range is 0x20~0x7E !!")
                Me.UDC_TEXT.Text = ""
                Exit Sub
            End If
            Call map_save()
        End If
        udc_cont = udc_cont - 1
        Me.UDC_label.Text = "User Defined Character " & Hex(udc_cont)
        udc_addr = udc_addr - 6
        map_reset()
    End Sub

    ''' <summary>
    ''' Rebuilds the Comm list by trying to open Com1 through Com255 with SerialPort1. On Error
    ''' Resume Next lets a port that fails to open, because it is absent or busy, fall through so
    ''' that only openable ports are listed. A blank entry always comes first, so index 0 selected
    ''' after a hit is the blank one.
    ''' </summary>
    Function auto_search_comport() As Boolean
        Me.Comm.Items.Clear()
        On Error Resume Next
        Me.Comm.Items.Add("")
        Dim Temp As Integer
        Temp = 0
        Dim portNumber As Integer
        For portNumber = 1 To 255
            Me.SerialPort1.PortName = "Com" & portNumber.ToString
            Me.SerialPort1.Open()
            If Me.SerialPort1.IsOpen = True Then
                Me.Comm.Items.Add("Com" & portNumber.ToString)
                Temp = Temp + 1
            End If
            Me.SerialPort1.Close()
        Next portNumber
        If Temp > 0 Then Me.Comm.SelectedIndex = 0
    End Function

    ''' <summary>
    ''' Every click rescans, briefly opening and closing each available port.
    ''' </summary>
    Private Sub Comm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Comm.Click
        auto_search_comport()
    End Sub
End Class
