Imports Xunit

' Job 10 of shared/JOBS.md: the user-defined characters, whose controls the designer keeps hidden.
Public Class CharacterTests
    ''' <summary>
    ''' Lists the lit cells of the five-column, seven-row character map as "column,row", with
    ''' columns counted from 1 and rows from 0, column by column. A cell counts as lit when its
    ''' BackColor equals what FromOle gives for &amp;H80000008.
    ''' </summary>
    Private Shared Function Lit(ByVal form As VFD.Form1) As String
        Dim columns = {form.map1, form.map2, form.map3, form.map4, form.map5}
        Dim cells As New List(Of String)
        For column = 0 To 4
            For row As Short = 0 To 6
                If columns(column)(row).BackColor = Drawing.ColorTranslator.FromOle(&H80000008) Then cells.Add((column + 1) & "," & row)
            Next
        Next
        Return String.Join(" ", cells)
    End Function

    <Fact>
    Public Sub NextThenUp_GivesTheSlotsCodeAndBitmapBack_AndBadCodesAreRefused()
        App.Run(Sub(form, app)
                    ' Five clicks on four cells. The second click on map2(1) unlights it again, so
                    ' a click toggles a cell, and only 1,0, 3,6 and 5,3 stay lit.
                    App.Click(form.map1(0))
                    App.Click(form.map3(6))
                    App.Click(form.map5(3))
                    App.Click(form.map2(1))
                    App.Click(form.map2(1))
                    Assert.Equal("1,0 3,6 5,3", Lit(form))

                    ' "G1" and "1G" are not hex. "7F" is hex but lies outside 0x20 to 0x7E. Each
                    ' code is refused: the slot stays at 1, the code box is cleared, and one
                    ' message box is shown per code, in the order the assertion below expects.
                    For Each bad In {"G1", "1G", "7F"}
                        form.UDC_TEXT.Text = bad
                        App.Click(form.UDC_NEXT)
                        ' The first label for slot 1 has two spaces before the digit. After UP it
                        ' has one (see the later assertion), and the test checks both exact texts.
                        Assert.Equal("User Defined Character  1", form.UDC_label.Text)
                        Assert.Equal("", form.UDC_TEXT.Text)
                    Next
                    Assert.Equal({"Hex Value Error !!", "Hex Value Error !!", "Error !! Range is 0x20~0x7E !!"}, app.Shown)
                    Assert.Equal("1,0 3,6 5,3", Lit(form))

                    ' A lower-case code is accepted and moves on to slot 2. That slot starts with
                    ' an empty code and no lit cells, which one concatenated assertion checks at
                    ' once.
                    form.UDC_TEXT.Text = "4a"
                    App.Click(form.UDC_NEXT)
                    Assert.Equal("User Defined Character 2", form.UDC_label.Text)
                    Assert.Equal("", form.UDC_TEXT.Text & Lit(form))

                    ' Going back up restores slot 1's code, now in upper case, and its bitmap, so
                    ' each slot keeps its own code and cells.
                    App.Click(form.UDC_UP)
                    Assert.Equal("User Defined Character 1", form.UDC_label.Text)
                    Assert.Equal("4A", form.UDC_TEXT.Text)
                    Assert.Equal("1,0 3,6 5,3", Lit(form))
                End Sub)
    End Sub

    <Fact>
    Public Sub Slots_StopAt1And9_AndSlot9IsSavedAtBytes117To122()
        App.Run(Sub(form, app)
                    ' UP on slot 1 goes nowhere, and the label keeps its two-space form.
                    App.Click(form.UDC_UP)
                    Assert.Equal("User Defined Character  1", form.UDC_label.Text)
                    ' Eight NEXT clicks take slot 2 through slot 9.
                    For slot = 2 To 9
                        App.Click(form.UDC_NEXT)
                    Next
                    Assert.Equal("User Defined Character 9", form.UDC_label.Text)
                    form.UDC_TEXT.Text = "7E"
                    App.Click(form.map5(6))
                    ' NEXT on slot 9 stays on slot 9, even though it has a valid code.
                    App.Click(form.UDC_NEXT)
                    Assert.Equal("User Defined Character 9", form.UDC_label.Text)
                    App.Click(form.UDC_UP)
                    Assert.Equal("User Defined Character 8", form.UDC_label.Text)
                    ' Slot 9 is still saved after moving to slot 8. Its six bytes are the code
                    ' 0x7E, then one byte per column. Row 6 of column 5 gives 0x40 (bit 6) in the
                    ' last byte, so row r is bit r.
                    Assert.Equal(New Byte() {&H7E, 0, 0, 0, 0, &H40}, Bytes(IO.File.ReadAllBytes(SaveFile(form, app)), 117, 122))
                End Sub)
    End Sub
End Class
