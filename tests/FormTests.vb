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
        Dim file = New Byte(125) {}
        file(1) = 1 : file(2) = 3 : file(3) = 5 : file(5) = 7 : file(67) = 2
        For n = 7 To 66 : file(n - 1) = Asc("X") : Next
        file(68) = &H41
        For n = 70 To 74 : file(n - 1) = &H7F : Next
        IO.File.WriteAllBytes(path, file)
        App.Run(Sub(form, app)
                    LoadFile(form, app, path, AddressOf App.Accept)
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
                    Assert.Equal(New Byte(5) {}, Bytes(saved, 69, 74))
                    Assert.Equal(New Byte() {0, 0, 0, 1, 0}, {saved(0), saved(1), saved(3), saved(5), saved(67)})
                End Sub)
    End Sub

    <Fact>
    Public Sub Line1_SwitchesEachBoxBetweenAsciiAndHex_AndClearEmptiesTheShownBoxes()
        App.Run(Sub(form, app)
                    form.SSTab1.SelectedIndex = 1
                    form.L1H(1).Text = "41"
                    form.L1H(2).Text = "07"
                    form.L1H(20).Text = "7e"
                    form.Op_L1A.PerformClick()
                    Assert.Equal("A" & Chr(7), form.L1A(1).Text & form.L1A(2).Text)
                    Assert.Equal("~", form.L1A(20).Text)
                    Assert.Equal("", Line(form.L1H, 20))
                    Assert.True(form.L1A(1).Visible And Not form.L1H(1).Visible)

                    form.L1A(3).Text = "z"
                    form.Op_L1H.PerformClick()
                    Assert.Equal("41077A", form.L1H(1).Text & form.L1H(2).Text & form.L1H(3).Text)
                    Assert.Equal("7E", form.L1H(20).Text)
                    Assert.Equal("", Line(form.L1A, 20))

                    form.CLR_MSG1.PerformClick()
                    Assert.Equal("", Line(form.L1H, 20))
                    form.Op_L1A.PerformClick()
                    Type(form.L1A, "AB")
                    form.CLR_MSG1.PerformClick()
                    Assert.Equal("", Line(form.L1A, 20))
                End Sub)
    End Sub

    <Fact>
    Public Sub Line2_SwitchesEachBoxBetweenAsciiAndHex_AndClearEmptiesTheShownBoxes()
        App.Run(Sub(form, app)
                    form.SSTab1.SelectedIndex = 1
                    form.L2H(1).Text = "41"
                    form.L2H(2).Text = "07"
                    form.L2H(40).Text = "7e"
                    form.Op_L2A.PerformClick()
                    Assert.Equal("A" & Chr(7), form.L2A(1).Text & form.L2A(2).Text)
                    Assert.Equal("~", form.L2A(40).Text)
                    Assert.Equal("", Line(form.L2H, 40))
                    Assert.True(form.L2A(40).Visible And Not form.L2H(40).Visible)

                    form.L2A(3).Text = "z"
                    form.Op_L2H.PerformClick()
                    Assert.Equal("41077A", form.L2H(1).Text & form.L2H(2).Text & form.L2H(3).Text)
                    Assert.Equal("7E", form.L2H(40).Text)
                    Assert.Equal("", Line(form.L2A, 40))

                    form.CLR_MSG2.PerformClick()
                    Assert.Equal("", Line(form.L2H, 40))
                    form.Op_L2A.PerformClick()
                    Type(form.L2A, "AB")
                    form.CLR_MSG2.PerformClick()
                    Assert.Equal("", Line(form.L2A, 40))
                End Sub)
    End Sub
End Class
