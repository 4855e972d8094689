''' <summary>The PCI-M512 parts: 008, 009, 012 and 020.</summary>
Public Class PCIM512Tests
    ''' <summary>
    ''' The driver's status call is declared here so a test can query board 1 directly, outside the
    ''' form, after the form has refused some input.
    ''' </summary>
    Declare Function PCIM512_ReadBoardStatus Lib "pcim512.dll" (ByVal dwBoardNo As Integer) As Integer

    <Fact>
    Public Sub DIO2BoardWritesEachBoardsOutputsAndReadsThemBack()
        ' Start shows the form and pumps messages once, so the Load code has run before any
        ' control is read; Using disposes the form at the end.
        Using f = Start(Of DIO_2_Board.Form1)()
            Find(Of TextBox)(f, "tbxDigitalOut1").Text = "A5C3"
            Find(Of TextBox)(f, "tbxDigitalOut2").Text = "0F0F"
            ' Boxes returns the texts of the message boxes opened during the action, so Empty
            ' means the click raised none.
            Assert.Empty(Boxes(Sub() Click(f, "btnActive")))
            Assert.Equal("a5c3", Find(Of Label)(f, "lblDigitalIn1").Text)
            ' Read-backs are lowercase hex with leading zeros dropped: "0F0F" comes back as "f0f".
            Assert.Equal("f0f", Find(Of Label)(f, "lblDigitalIn2").Text)
            Find(Of TextBox)(f, "tbxDigitalOut1").Text = ""
            ' With an empty output box the click shows exactly one message box, and the next check
            ' shows that board 1's reading is left as it was.
            Assert.Single(Boxes(Sub() Click(f, "btnActive")))
            Assert.Equal("a5c3", Find(Of Label)(f, "lblDigitalIn1").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ConfigShowsTheChosenBoardsIdsAndVersions()
        Using f = Start(Of Config.Form1)()
            Assert.Equal("2", Find(Of Label)(f, "lblTotalBoard").Text)
            ' Board index 2 is chosen before GetConfig, so the labels checked below describe that
            ' board.
            Find(Of NumericUpDown)(f, "nudActiveBoard").Value = 2
            Assert.Empty(Boxes(Sub() Click(f, "btnGetConfig")))
            Assert.Equal("-2", Find(Of Label)(f, "lblShortSub").Text)
            Assert.Equal("100", Find(Of Label)(f, "lblDllVer").Text)
            Assert.Equal("PCI-M512", Find(Of Label)(f, "lblBoardVer").Text)
            ' The four ID labels are compared in one assertion by mapping their names to their
            ' texts, in the order given.
            Assert.Equal({"10b5", "9050", "2129", "512"},
                         {"lblVendor", "lblDevice", "lblSubVendor", "lblSubDevice"}.Select(Function(n) Find(Of Label)(f, n).Text).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub SramTestReadsBackWhatWasWrittenCutToTheMode()
        Using f = Start(Of SRAM_Test.Form1)()
            Find(Of NumericUpDown)(f, "nudOffset").Value = 40
            Find(Of TextBox)(f, "tbxSRAMWrite").Text = "a5b6c7d8"
            ' The read-back is cut to the mode: mode 1 keeps the last 2 hex digits, mode 2 the
            ' last 4 and mode 3 all 8. For example, a5b6c7d8 in mode 2 reads back as c7d8.
            Dim expected = {"d8", "c7d8", "a5b6c7d8"}
            For mode = 1 To 3
                Find(Of NumericUpDown)(f, "nudMode").Value = mode
                Click(f, "btnWrite")
                ' The label is cleared before each read so the assertion can only pass on text
                ' written by this read.
                Find(Of Label)(f, "lblSRAMRead").Text = ""
                Click(f, "btnRead")
                Assert.Equal(expected(mode - 1), Find(Of Label)(f, "lblSRAMRead").Text)
            Next
            ' 'g' is not a hex digit, so the write shows one box, and the read afterwards still
            ' returns the value stored by the loop's last mode-3 write.
            Find(Of TextBox)(f, "tbxSRAMWrite").Text = "a5b6c7g8"
            Assert.Single(Boxes(Sub() Click(f, "btnWrite")))
            Assert.Equal(0, PCIM512_ReadBoardStatus(1))
            Click(f, "btnRead")
            Assert.Equal("a5b6c7d8", Find(Of Label)(f, "lblSRAMRead").Text)
        End Using
    End Sub

    <Fact>
    Public Sub SramTest2BoardWritesAndReadsBothBoardsAtOnce()
        Using f = Start(Of SRAM_Test_2_Board.Form1)()
            ' Each board gets its own mode and offset: board 1 uses mode 2 at offset 7, and board
            ' 2 uses mode 3 at offset 9.
            Find(Of NumericUpDown)(f, "nudMode1").Value = 2
            Find(Of NumericUpDown)(f, "nudOffset1").Value = 7
            Find(Of TextBox)(f, "tbxSRAMWrite1").Text = "1234abcd"
            Find(Of NumericUpDown)(f, "nudMode2").Value = 3
            Find(Of NumericUpDown)(f, "nudOffset2").Value = 9
            Find(Of TextBox)(f, "tbxSRAMWrite2").Text = "87654321"
            ' Both clicks run inside one Boxes call, so a message from either the write or the
            ' read fails the Empty check.
            Assert.Empty(Boxes(Sub()
                                   Click(f, "btnWriteSRAM")
                                   Click(f, "btnReadSRAM")
                               End Sub))
            ' Mode 2 keeps the last four digits of "1234abcd", which gives "abcd".
            Assert.Equal("abcd", Find(Of Label)(f, "lblSRAMRead1").Text)
            Assert.Equal("87654321", Find(Of Label)(f, "lblSRAMRead2").Text)
            ' Nine hex digits make the write show exactly one message box.
            Find(Of TextBox)(f, "tbxSRAMWrite1").Text = "123456789"
            Assert.Single(Boxes(Sub() Click(f, "btnWriteSRAM")))
            Assert.Equal(0, PCIM512_ReadBoardStatus(1))
        End Using
    End Sub
End Class
