Imports Xunit

' Jobs 2, 8, 9 and 11 of shared/JOBS.md: the port list, Download Setting To VFD, Get Setting From
' VFD and the close, against the display stand-in or a test's own peer on Com3.
Public Class SerialTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own working folder and its
    ''' own Com3 link.
    ''' </summary>
    Public Sub New()
        NewWorkingFolder()
    End Sub

    ' The form as the Download and Get Setting tests set it before the download.
    Private Shared Sub SetTheForm(ByVal form As VFD.Form1)
        form.standby.SelectedIndex = 3
        form.BaudRate.SelectedIndex = 1
        form.Char_Renamed.SelectedIndex = 2
        form.Command_Renamed.SelectedIndex = 7
        form.Passthru.SelectedIndex = 2
        form.SSTab1.SelectedIndex = 1
        form.Op_L1A.PerformClick()
        form.CLR_MSG1.PerformClick()
        Type(form.L1A, "HELLO")
        ' With the lower scroll line off, settings byte 67 is expected to be 2.
        form.Scrolllowline.Checked = False
    End Sub

    <Fact>
    Public Sub Download_TheDisplayKeepsThe126BytesTheFormStandsFor()
        Using display As New DisplayProcess
            App.Run(Sub(form, app)
                        SetTheForm(form)
                        ChooseCom3(form)
                        form.Download.PerformClick()
                        Assert.Equal({"Download O.K ! Please restart !"}, app.Shown)
                    End Sub)
            ' Read once App.Run has returned; Kept polls up to 100 times at 50 ms, about five
            ' seconds.
            Dim kept = display.Kept()
            ' Positions 1 to 6 carry SetTheForm's choices: standby 3, baud rate 1, character set
            ' 2, pass-through 2, a 0, then command mode 7.
            Assert.Equal(New Byte() {3, 1, 2, 2, 0, 7}, Bytes(kept, 1, 6))
            Assert.Equal(2, kept(67))
            Assert.Equal(Text.Encoding.ASCII.GetBytes("HELLO").Concat(New Byte(14) {}), Bytes(kept, 7, 26))
            Assert.Equal(Text.Encoding.ASCII.GetBytes("**HAVE A NICE DAY AND THANK YOU**").Concat(New Byte(6) {}), Bytes(kept, 27, 66))
        End Using
    End Sub

    <Fact>
    Public Sub GetSetting_BringsTheDownloadedSettingsBackIntoTheForm()
        Using display As New DisplayProcess
            App.Run(Sub(form, app)
                        SetTheForm(form)
                        ChooseCom3(form)
                        form.Download.PerformClick()
                        ' Resetting between the download and Get Setting means the checked values
                        ' can only come back from the display.
                        form.SetAllDefault.PerformClick()

                        form.GetSetting_Renamed.PerformClick()

                        Assert.Equal({"Download O.K ! Please restart !", "Upload O.K!"}, app.Shown)
                        Assert.Equal({3, 1, 2, 7, 2}, {form.standby.SelectedIndex, form.BaudRate.SelectedIndex, form.Char_Renamed.SelectedIndex,
                                                      form.Command_Renamed.SelectedIndex, form.Passthru.SelectedIndex})
                        Assert.True(form.Scrollupline.Checked)
                        Assert.False(form.Scrolllowline.Checked)
                        Assert.True(form.Op_L1H.Checked And form.Op_L2H.Checked)
                        Assert.Equal(HexOf("HELLO", 20), Line(form.L1H, 20))
                        Assert.Equal(HexOf("**HAVE A NICE DAY AND THANK YOU**", 40), Line(form.L2H, 40))
                    End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub PortList_AClickScansAgainAndListsCom3WhileTheDisplayRuns()
        App.Run(Sub(form, app)
                    Assert.Equal({""}, form.Comm.Items.Cast(Of String))
                    ' A scan that finds no port leaves no port chosen.
                    App.Click(form.Comm)
                    form.Download.PerformClick()
                    Assert.Equal({"Please select COM Port!!"}, app.Shown)
                    Using display As New DisplayProcess
                        App.Click(form.Comm)
                        Assert.Equal({"", "Com3"}, form.Comm.Items.Cast(Of String))
                    End Using
                End Sub)
    End Sub

    <Fact>
    Public Sub WithNoPortChosen_DownloadAndGetSettingSendNothing()
        Using display As New DisplayProcess
            App.Run(Sub(form, app)
                        form.Download.PerformClick()
                        form.GetSetting_Renamed.PerformClick()
                        Assert.Equal({"Please select COM Port!!", "Please select COM Port!!"}, app.Shown)
                    End Sub)
            Threading.Thread.Sleep(500)
            Assert.Equal(1, display.Output.Count)
        End Using
    End Sub

    <Fact>
    Public Sub AWrongHandshakeAnswer_Sends55AndNoSettings()
        Dim got As Byte() = Nothing
        Dim peerThread = Peer(Sub(port)
                                  ' Takes the 10-byte handshake frame and answers the expected
                                  ' reply plus 1, Mod 256 keeping it a byte: an expected 255
                                  ' becomes 0, so the answer is always wrong.
                                  Dim frame = port.Receive(10)
                                  port.Send({CByte((Global.Display.Display.Handshake(frame.Skip(2).ToArray()) + 1) Mod 256)})
                                  got = port.Receive(1)
                              End Sub)
        App.Run(Sub(form, app)
                    ChooseCom3(form)
                    form.Download.PerformClick()
                    Assert.Equal({"IRC check error ! Please retry again !"}, app.Shown)
                End Sub)
        ' Join ensures the peer thread has set got before it is checked.
        Assert.True(peerThread.Join(5000))
        Assert.Equal(New Byte() {&H55}, got)
    End Sub

    <Fact>
    Public Sub AnAnswerBlockWithoutAA_LeavesTheFormAsItWas()
        Peer(Sub(port)
                 ' Takes the two-byte request, then answers 127 bytes: a lead byte and 126
                 ' settings bytes.
                 port.Receive(2)
                 Dim block(126) As Byte
                 block(0) = &H55
                 block(6) = 7
                 block(7) = &H41
                 port.Send(block)
             End Sub)
        App.Run(Sub(form, app)
                    ChooseCom3(form)
                    form.GetSetting_Renamed.PerformClick()
                    Assert.Equal({"Receive Check bit Error !!"}, app.Shown)
                    Assert.Equal(1, form.Command_Renamed.SelectedIndex)
                    Assert.Equal(HexOf("*** VFD DISPLAY  ***", 20), Line(form.L1H, 20))
                End Sub)
    End Sub

    <Fact>
    Public Sub ASilentDisplay_FailsBothJobsAfterTheirWait()
        ' The peer reads but never answers.
        Peer(Sub(port) port.Receive(1000))
        App.Run(Sub(form, app)
                    ChooseCom3(form)
                    form.Download.PerformClick()
                    form.GetSetting_Renamed.PerformClick()
                    Assert.Equal({"Download Fail ! Please retry again !", "Com3 can't be open !!"}, app.Shown)
                End Sub)
    End Sub

    <Fact>
    Public Sub Close_ClosesAnOpenPort()
        ' Starts True so the test fails if the FormClosed handler never runs.
        Dim openAfterClose As Boolean = True
        Peer(Sub(port) port.Receive(1000))
        App.Run(Sub(form, app)
                    form.SerialPort1.PortName = "Com3"
                    form.SerialPort1.Open()
                    AddHandler form.FormClosed, Sub() openAfterClose = form.SerialPort1.IsOpen
                End Sub)
        Assert.False(openAfterClose)
    End Sub
End Class
