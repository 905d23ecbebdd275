Imports Xunit

' Jobs 6 and 7 of shared/JOBS.md: Save and Load of a .vfd file, and the rules the 126 bytes follow.
Public Class FileTests
    <Fact>
    Public Sub SaveThenLoad_KeepsWhatTheFormShowed_AndCancelKeepsTheForm()
        App.Run(Sub(form, app)
                    form.BaudRate.SelectedIndex = 1
                    form.Char_Renamed.SelectedIndex = 2
                    form.Command_Renamed.SelectedIndex = 7
                    form.Passthru.SelectedIndex = 1
                    form.SSTab1.SelectedIndex = 1
                    form.Scrollupline.Checked = False
                    form.Op_L1A.PerformClick()
                    form.CLR_MSG1.PerformClick()
                    Type(form.L1A, "HELLO")
                    form.CLR_MSG2.PerformClick()
                    form.L2H(1).Text = "31"
                    form.L2H(2).Text = "32"

                    Dim path = SaveFile(form, app)
                    Dim saved = IO.File.ReadAllBytes(path)

                    Assert.Equal(126, saved.Length)
                    ' The indexes are 0-based. Index 1 holds BaudRate's index. Index 2 is the
                    ' scroll flag byte, where an unchecked upper line sets bit 0, giving 1. Index
                    ' 3 holds Char, index 5 Command and index 67 Passthru.
                    Assert.Equal(New Byte() {1, 1, 2, 7, 1}, {saved(1), saved(2), saved(3), saved(5), saved(67)})
                    Assert.Equal(Text.Encoding.ASCII.GetBytes("HELLO").Concat(New Byte(14) {}), Bytes(saved, 7, 26))
                    Assert.Equal(New Byte() {&H31, &H32}.Concat(New Byte(37) {}), Bytes(saved, 27, 66))

                    ' A cancelled save dialog writes nothing, not even to the file saved before.
                    form.Command_Renamed.SelectedIndex = 3
                    ' Cancelling the save dialog must leave the earlier file byte for byte as it
                    ' was, even though Command has changed since.
                    app.Answers.Enqueue(AddressOf App.Cancel)
                    form.Save.PerformClick()
                    Assert.Equal(saved, IO.File.ReadAllBytes(path))
                    ' The default file VFD.vfd is never written, whichever folder the dialog is in.
                    Dim protectedFile = IO.Path.Combine(IO.Path.GetDirectoryName(path), "VFD.vfd")
                    ' The file is deleted first, so the later check that it does not exist shows
                    ' that no save happened.
                    IO.File.Delete(protectedFile)
                    app.Answers.Enqueue(App.FileName(protectedFile))
                    form.Save.PerformClick()
                    Assert.Equal({"VFD.vfd can't be saved"}, app.Shown)
                    Assert.False(IO.File.Exists(protectedFile))
                    app.Shown.Clear()

                    form.SetAllDefault.PerformClick()
                    ' Cancelling the "Are you sure to Load ?" question after picking the file
                    ' loads nothing.
                    LoadFile(form, app, path, AddressOf App.Cancel)
                    Assert.Equal({"Are you sure to Load ?"}, app.Shown)
                    ' A cancelled open dialog asks nothing and loads nothing.
                    app.Answers.Enqueue(AddressOf App.Cancel)
                    ' With the open dialog cancelled, no question is added to Shown, and the
                    ' defaults stay.
                    form.Load_Renamed.PerformClick()
                    Assert.Equal({"Are you sure to Load ?"}, app.Shown)
                    Assert.Equal(1, form.Command_Renamed.SelectedIndex)
                    Assert.True(form.Op_L1A.Checked)

                    LoadFile(form, app, path, AddressOf App.Accept)
                    Assert.Equal({1, 2, 7, 1}, {form.BaudRate.SelectedIndex, form.Char_Renamed.SelectedIndex,
                                               form.Command_Renamed.SelectedIndex, form.Passthru.SelectedIndex})
                    Assert.False(form.Scrollupline.Checked)
                    Assert.True(form.Scrolllowline.Checked)
                    Assert.True(form.Op_L1H.Checked And form.Op_L2H.Checked)
                    Assert.Equal(HexOf("HELLO", 20), Line(form.L1H, 20))
                    Assert.Equal(HexOf("12", 40), Line(form.L2H, 40))
                End Sub)
    End Sub

    <Fact>
    Public Sub HexBoxesArePairedAcrossBoxes_AndTheRestOfEachLineIsZero()
        App.Run(Sub(form, app)
                    form.SSTab1.SelectedIndex = 1
                    form.CLR_MSG1.PerformClick()
                    form.CLR_MSG2.PerformClick()
                    ' Digits are joined across boxes before pairing. "4", "14" and "2" make
                    ' "4142", which saves as 0x41 and 0x42.
                    form.L1H(1).Text = "4"
                    form.L1H(2).Text = "14"
                    form.L1H(3).Text = "2"
                    form.L2H(40).Text = "7e"
                    Dim saved = IO.File.ReadAllBytes(SaveFile(form, app))
                    Assert.Equal(New Byte() {&H41, &H42}.Concat(New Byte(17) {}), Bytes(saved, 7, 26))
                    Assert.Equal(New Byte() {&H7E}.Concat(New Byte(38) {}), Bytes(saved, 27, 66))
                End Sub)
    End Sub

    <Fact>
    Public Sub ScrollFlags_AreBit0ForTheUpperLineAndBit1ForTheLower_BothWays()
        App.Run(Sub(form, app)
                    ' A checked box gives a 0 bit. For example, flags = 2 leaves the upper line
                    ' checked and the lower unchecked, and index 2 of the file must then hold 2.
                    For flags = 0 To 3
                        form.Scrollupline.Checked = (flags And 1) = 0
                        form.Scrolllowline.Checked = (flags And 2) = 0
                        Dim path = SaveFile(form, app)
                        Assert.Equal(flags, CInt(IO.File.ReadAllBytes(path)(2)))

                        ' Both boxes are flipped before loading, so the assertion only passes if
                        ' Load sets each box back from the file.
                        form.Scrollupline.Checked = Not form.Scrollupline.Checked
                        form.Scrolllowline.Checked = Not form.Scrolllowline.Checked
                        LoadFile(form, app, path, AddressOf App.Accept)
                        Assert.Equal({(flags And 1) = 0, (flags And 2) = 0}, {form.Scrollupline.Checked, form.Scrolllowline.Checked})
                    Next
                End Sub)
    End Sub
End Class
