Imports System.IO
Imports System.Runtime.InteropServices

''' <summary>The PISO-DA2 parts: 004, 005 and 011. The stand-in writes each output on standard error.</summary>
Public Class PISODA2Tests
    ''' <summary>
    ''' These libc descriptor calls act at the native level, so they also catch what native code
    ''' writes to descriptor 2. Console.SetError only swaps .NET's writer and would miss those
    ''' writes.
    ''' </summary>
    Declare Function dup Lib "libc" (fd As Integer) As Integer
    Declare Function dup2 Lib "libc" (fd As Integer, fd2 As Integer) As Integer
    Declare Function open Lib "libc" (<MarshalAs(UnmanagedType.LPStr)> path As String, flags As Integer, mode As Integer) As Integer
    Declare Function close Lib "libc" (fd As Integer) As Integer

    ''' <summary>Runs action with standard error sent to a file; returns the lines written.</summary>
    Shared Function Outputs(action As Action) As String()
        Dim path = IO.Path.GetTempFileName()
        ' saved is a copy of the original standard error, kept so it can be restored; fd is the
        ' temp file.
        Dim saved = dup(2), fd = open(path, &H241, &O644)
        ' After dup2, descriptor 2 refers to the temp file, so every write to standard error goes
        ' there.
        dup2(fd, 2)
        Try
            action()
        Finally
            ' Finally restores descriptor 2 even when the action throws, for example on a failed
            ' assertion inside it. It then closes both extra descriptors so neither leaks.
            dup2(saved, 2)
            close(fd)
            close(saved)
        End Try
        ' The file is read only after the descriptors are restored and closed, so it holds every
        ' line the action wrote.
        Return File.ReadAllLines(path)
    End Function

    <Fact>
    Public Sub AnalogOutput2BoardShowsJumpersAndDrivesTheFourChannels()
        Using f = Start(Of Analog_output_2_board.Form1)()
            Assert.Equal("2", Find(Of Label)(f, "lblTotalBoard").Text)
            ' These radio buttons are set from the jumpers that the form reads when it loads.
            Assert.True(Find(Of RadioButton)(f, "rdbB1CH1_UP").Checked And Find(Of RadioButton)(f, "rdbB1CH1_5V").Checked)
            Assert.True(Find(Of RadioButton)(f, "rdbB1CH2_BP").Checked And Find(Of RadioButton)(f, "rdbB1CH2_10V").Checked)
            Assert.True(Find(Of RadioButton)(f, "rdbB2CH2_UP").Checked And Find(Of RadioButton)(f, "rdbB2CH2_4mA").Checked)
            ' The enabled states are checked in this name order: mA output is allowed only on
            ' board 0 channel 1 and board 1 channel 2.
            Assert.Equal({True, False, False, True},
                         {"rdbB1CH1_OutputmA", "rdbB1CH2_OutputmA", "rdbB2CH1_OutputmA", "rdbB2CH2_OutputmA"}.Select(Function(n) Find(Of RadioButton)(f, n).Enabled).ToArray())
            ' Only board 1 channel 2 is switched to mA and given 12. The other three channels keep
            ' their default text and all output 4.500 V.
            Find(Of RadioButton)(f, "rdbB2CH2_OutputmA").Checked = True
            Find(Of TextBox)(f, "txbB2CH2_Output").Text = "12"
            ' Outputs wraps Boxes, so the captured lines are exactly what the four clicks wrote,
            ' and the no-message check runs while capture is active.
            Dim lines = Outputs(Sub() Assert.Empty(Boxes(Sub()
                                                             For Each b In {"btnB1CH1_Output", "btnB1CH2_Output", "btnB2CH1_Output", "btnB2CH2_Output"}
                                                                 Click(f, b)
                                                             Next
                                                         End Sub)))
            ' There is one line per click, in click order. The same 4.500 V gives a different code
            ' on each channel, so each expected code pins down that channel's conversion.
            Assert.Equal({"PISO-DA2 board 0 channel 1: 4.500 V (code 3686)", "PISO-DA2 board 0 channel 2: 4.500 V (code 2969)",
                          "PISO-DA2 board 1 channel 1: 4.500 V (code 3890)", "PISO-DA2 board 1 channel 2: 12.000 mA (code 2048)"}, lines)
        End Using
    End Sub

    <Fact>
    Public Sub AnalogOutputOutOfItsRangeShowsTheErrorCode()
        Using f = Start(Of Analog_output_2_board.Form1)()
            ' -1 is outside channel 1's range.
            Find(Of TextBox)(f, "txbB1CH1_Output").Text = "-1"
            ' The form reports the driver's result as the single message "Error Code:4".
            Dim lines = Outputs(Sub() Assert.Equal({"Error Code:4"}, Boxes(Sub() Click(f, "btnB1CH1_Output"))))
            ' No line is written, so the rejected value never produced an output.
            Assert.Empty(lines)
        End Using
    End Sub

    <Fact>
    Public Sub EepromReadsWritesAndFollowsTheBoardNumber()
        Using f = Start(Of EEPROM_Read_Write.Form1)()
            Dim address = Find(Of ComboBox)(f, "cbxAddress"), value = Find(Of TextBox)(f, "txbValue")
            ' At load the address box shows 16 and the value box shows -1.
            Assert.Equal("16", address.Text)
            Assert.Equal("-1", value.Text)
            ' Field reads the form's private ReadEEP array. Word 1 is &H80B for board 0 and &H830
            ' after switching to board 1, which shows the array is reloaded when the board
            ' changes.
            Assert.Equal(&H80BS, Field(Of Short())(f, "ReadEEP")(1))
            address.SelectedIndex = 4
            value.Text = "1234"
            Assert.Empty(Boxes(Sub() Click(f, "btnWrite")))
            ' Moving the selection away and back makes the value box show what is stored rather
            ' than what was typed.
            address.SelectedIndex = 0
            address.SelectedIndex = 4
            Assert.Equal("1234", value.Text)
            Find(Of NumericUpDown)(f, "nudActiveBoard").Value = 1
            ' Board 1 shows -1 at the same address, and going back to board 0 shows 1234 again, so
            ' the write went only to board 0.
            Assert.Equal("-1", value.Text)
            Assert.Equal(&H830S, Field(Of Short())(f, "ReadEEP")(1))
            Find(Of NumericUpDown)(f, "nudActiveBoard").Value = 0
            Assert.Equal("1234", value.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AnalogOutputShowsTheChosenBoardAndDrivesItsChannels()
        Using f = Start(Of Analog_output.Form1)()
            Assert.True(Find(Of RadioButton)(f, "rdbCH1_UP").Checked And Find(Of RadioButton)(f, "rdbCH1_OutputmA").Enabled)
            Find(Of RadioButton)(f, "rdbCH1_OutputmA").Checked = True
            Find(Of NumericUpDown)(f, "nudActiveBoard").Value = 1
            ' Refresh reads board 1's jumpers and resets the channel choices to match them.
            Click(f, "btnRefresh")
            Assert.True(Find(Of RadioButton)(f, "rdbCH1_BP").Checked And Find(Of RadioButton)(f, "rdbCH2_4_20mA").Checked)
            ' Board 1's channel 1 is bipolar, so mA is disabled and the choice that had been mA
            ' falls back to volts.
            Assert.False(Find(Of RadioButton)(f, "rdbCH1_OutputmA").Enabled)
            Assert.True(Find(Of RadioButton)(f, "rdbCH1_OutputV").Checked)
            Find(Of TextBox)(f, "tbxCH1_Output").Text = "-2.5"
            Find(Of TextBox)(f, "tbxCH2_Output").Text = "5"
            Dim lines = Outputs(Sub() Assert.Empty(Boxes(Sub()
                                                             Click(f, "btnCH1_Output")
                                                             Click(f, "btnCH2_Output")
                                                         End Sub)))
            ' On board 1, -2.5 V on channel 1 gives code 1024, and 5 V on channel 2 gives 4095.
            Assert.Equal({"PISO-DA2 board 1 channel 1: -2.500 V (code 1024)", "PISO-DA2 board 1 channel 2: 5.000 V (code 4095)"}, lines)
        End Using
    End Sub
End Class
