Imports Xunit

' Jobs 1, 3, 4 and 5 of shared/JOBS.md: the start, Set All Default and both welcome-message lines.
Public Class FormTests
    Const Line1 = "*** VFD DISPLAY  ***"
    Const Line2 = "**HAVE A NICE DAY AND THANK YOU**"

    <Fact>
    Public Sub Start_FillsTheListsAndShowsBothDefaultMessagesInHex()
        App.Run(Sub(form, app)
                    Assert.Equal("VFD_setup_V5.1", form.Text)
                    Assert.Equal({16, 10, 2, 3, 11, 2},
                                 {form.Char_Renamed.Items.Count, form.Command_Renamed.Items.Count, form.BaudRate.Items.Count,
                                  form.Passthru.Items.Count, form.standby.Items.Count, form.Baud.Items.Count})
                    Assert.Equal("EPSON (Default)", form.Command_Renamed.Text)
                    ' The Com Port list starts with one empty entry chosen, which Download and Get
                    ' Setting treat as no port chosen.
                    Assert.Equal("", form.Comm.Items(0))
                    Assert.Equal(0, form.Comm.SelectedIndex)
                    Assert.True(form.Op_L1H.Checked And form.Op_L2H.Checked)
                    Assert.Equal(HexOf(Line1, 20), Line(form.L1H, 20))
                    Assert.Equal(HexOf(Line2, Len(Line2)), Line(form.L2H, 40))
                    Assert.Equal(3, form.SSTab1.TabPages.Count)
                End Sub)
    End Sub

    <Fact>
    Public Sub SetAllDefault_BringsBackTheDefaultsAndClearsSlot1()
        Dim path = NewPath()
        ' New Byte(125) gives 126 bytes, the size of the settings block.
        Dim file = New Byte(125) {}
        file(1) = 1 : file(2) = 3 : file(3) = 5 : file(5) = 7 : file(67) = 2
        ' The loops count 1-based positions and store at n - 1, so positions 7 to 66 fill indices
        ' 6 to 65, the 20 + 40 message bytes.
        For n = 7 To 66 : file(n - 1) = Asc("X") : Next
        file(68) = &H41
        ' Five 0x7F bytes at indices 69 to 73 follow the 0x41 at index 68, which loads as "41" in
        ' UDC_TEXT.
        For n = 70 To 74 : file(n - 1) = &H7F : Next
        IO.File.WriteAllBytes(path, file)
        App.Run(Sub(form, app)
                    LoadFile(form, app, path, AddressOf App.Accept)
                    ' Standby loads as 0 from the file, so a non-zero choice is made here for the
                    ' reset to be seen.
                    form.standby.SelectedIndex = 5
                    Assert.Equal("41", form.UDC_TEXT.Text)

                    form.SetAllDefault.PerformClick()

                    Assert.Equal({0, 0, 1, 0, 0}, {form.BaudRate.SelectedIndex, form.Char_Renamed.SelectedIndex,
                                                   form.Command_Renamed.SelectedIndex, form.Passthru.SelectedIndex, form.standby.SelectedIndex})
                    Assert.True(form.Scrollupline.Checked And form.Scrolllowline.Checked)
                    Assert.True(form.Op_L1A.Checked And form.Op_L2A.Checked)
                    Assert.Equal(Line1, Line(form.L1A, 20))
                    Assert.Equal(Line2, Line(form.L2A, 40))
                    Assert.Equal("", form.UDC_TEXT.Text)
                    Dim saved = IO.File.ReadAllBytes(SaveFile(form, app))
                    ' Six zero bytes are expected for positions 69 to 74, the span written with
                    ' 0x41 and 0x7F above.
                    Assert.Equal(New Byte(5) {}, Bytes(saved, 69, 74))
                    ' The file held 1, 5, 7 and 2 at indices 1, 3, 5 and 67; after the reset only
                    ' index 5 is non-zero, the default command index 1.
                    Assert.Equal(New Byte() {0, 0, 0, 1, 0}, {saved(0), saved(1), saved(3), saved(5), saved(67)})
                End Sub)
    End Sub

    ' Line 1 has 20 boxes, line 2 has 40, each with its own ASCII and Hex options and Clear button.
    <Theory, InlineData(1), InlineData(2)>
    Public Sub EachLine_SwitchesEachBoxBetweenAsciiAndHex_AndClearEmptiesTheShownBoxes(ByVal number As Integer)
        App.Run(Sub(form, app)
                    Dim hexBoxes = If(number = 1, form.L1H, form.L2H), asciiBoxes = If(number = 1, form.L1A, form.L2A)
                    Dim hexOption = If(number = 1, form.Op_L1H, form.Op_L2H), asciiOption = If(number = 1, form.Op_L1A, form.Op_L2A)
                    Dim clear = If(number = 1, form.CLR_MSG1, form.CLR_MSG2)
                    Dim last = CShort(20 * number)
                    ' WinForms reports Visible as false for controls on a tab page that is not
                    ' shown, so this page is selected before the visibility check.
                    form.SSTab1.SelectedIndex = 1
                    hexBoxes(1).Text = "41"
                    hexBoxes(2).Text = "07"
                    ' Lower-case hex is accepted: 0x7E becomes "~" and returns upper-case as "7E".
                    hexBoxes(last).Text = "7e"
                    ' Each hex pair becomes its character, 0x41 to "A" and 0x07 to Chr(7), and the
                    ' hex boxes are emptied.
                    asciiOption.PerformClick()
                    Assert.Equal("A" & Chr(7), asciiBoxes(1).Text & asciiBoxes(2).Text)
                    Assert.Equal("~", asciiBoxes(last).Text)
                    Assert.Equal("", Line(hexBoxes, last))
                    Assert.True(asciiBoxes(last).Visible And Not hexBoxes(last).Visible)

                    ' Box 3 was empty in hex, so the reverse switch shows here: "z" becomes 7A.
                    asciiBoxes(3).Text = "z"
                    hexOption.PerformClick()
                    Assert.Equal("41077A", hexBoxes(1).Text & hexBoxes(2).Text & hexBoxes(3).Text)
                    Assert.Equal("7E", hexBoxes(last).Text)
                    Assert.Equal("", Line(asciiBoxes, last))

                    ' Clear empties only the boxes of the shown kind, so it is checked once in hex
                    ' and once in ASCII.
                    clear.PerformClick()
                    Assert.Equal("", Line(hexBoxes, last))
                    asciiOption.PerformClick()
                    Type(asciiBoxes, "AB")
                    clear.PerformClick()
                    Assert.Equal("", Line(asciiBoxes, last))
                End Sub)
    End Sub
End Class
