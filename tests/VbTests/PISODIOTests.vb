Imports System.Drawing

''' <summary>The PISO digital I/O parts: 006, 007, 010's Event_APC and 013.</summary>
Public Class PISODIOTests
    <Fact>
    Public Sub InterruptCountsTenPulses()
        Using f = Start(Of interrupt.Form1)()
            Dim boards = Find(Of ComboBox)(f, "cbxActiveBoard")
            ' Each item is the board's index within its card type, followed by the card name, with
            ' two boards of each type.
            Assert.Equal({"0: PISO-730", "1: PISO-730", "2: PISO-730A", "3: PISO-730A"}, boards.Items.Cast(Of String)().ToArray())
            ' Index 3 is the second PISO-730A.
            boards.SelectedIndex = 3
            Assert.Empty(Boxes(Sub() Click(f, "btnActive")))
            Dim shown = Find(Of ListBox)(f, "lxbShow").Items.Cast(Of String)().ToList()
            Assert.Contains("Interrupt Install OK!!", shown)
            ' Exactly ten "Got Event" lines must appear, and the counter line must sit second to
            ' last.
            Assert.Equal(10, shown.Where(Function(s) s = "   Got Event !!").Count())
            Assert.Equal("Interrupt Counter: 10", shown(shown.Count - 2))
        End Using
    End Sub

    ''' <summary>Lamps 1 to count that show red.</summary>
    Shared Function RedLamps(f As Form, count As Integer) As Integer()
        ' Lamps are compared with pbRed's image by reference (Is), so a lamp counts as red only if
        ' it holds that same Image object.
        Dim red = Find(Of PictureBox)(f, "pbRed").Image
        Return Enumerable.Range(1, count).Where(Function(i) Find(Of PictureBox)(f, "DI" & i).Image Is red).ToArray()
    End Function

    <Fact>
    Public Sub Demo1LightsTheLampsOfTheCheckedOutputs()
        Using f = Start(Of DEMO1.Form1)()
            Dim do1 = Find(Of CheckBox)(f, "DO1")
            ' The outputs stay disabled until Active is clicked.
            Assert.False(do1.Enabled)
            Click(f, "btnActive")
            Assert.True(do1.Enabled)
            Toggle(do1)
            Toggle(Find(Of CheckBox)(f, "DO3"))
            ' Pumping for 400 ms lets the form's timers tick, so the lamps catch up with the
            ' toggled outputs.
            Pump(400)
            Assert.Equal({1, 3}, RedLamps(f, 8))
            ' A second Active click turns the board off and disables the outputs again.
            Click(f, "btnActive")
            Assert.False(do1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub EventApcCountsEachSimulatedInterruptUntilStop()
        Using f = Start(Of Event_APC.Form1)()
            Find(Of ComboBox)(f, "cbxActiveBoard").SelectedIndex = 1
            Click(f, "btnActive")
            Dim shown = Find(Of ListBox)(f, "lxbShow").Items
            Assert.Contains(" Register APC OK!!!", shown.Cast(Of String)())
            Assert.Contains("Interrupt Install OK!!", shown.Cast(Of String)())
            For i = 1 To 3
                ' Each simulated interrupt must raise both counters by one. Pumping gives the
                ' callback's update time to reach the labels.
                Click(f, "btnInterrupt")
                Pump(300)
                Assert.Equal(i.ToString(), Find(Of Label)(f, "lblTimes").Text)
                Assert.Equal(i.ToString(), Find(Of Label)(f, "lblInterruptTimes").Text)
            Next
            Click(f, "btnActive")
            ' Clicking Active again removes the event: the list's last line and the button's
            ' caption confirm it.
            Assert.Equal("Remove Event!!", shown(shown.Count - 1))
            Assert.Equal("Active", Find(Of Button)(f, "btnActive").Text)
        End Using
    End Sub

    <Fact>
    Public Sub DIO2DrivesTheCheckedBitsAndLightsTheirLamps()
        Using f = Start(Of DIO2.Form1)()
            Dim boards = Find(Of ComboBox)(f, "cbxActiveBoard")
            Assert.Equal({"0: PISO-P32A32", "1: PISO-P32A32", "2: PISO-P32C32", "3: PISO-P32C32"}, boards.Items.Cast(Of String)().ToArray())
            ' Index 2 is the first PISO-P32C32.
            boards.SelectedIndex = 2
            Find(Of CheckBox)(f, "DO5").Checked = True
            Click(f, "btnActive")
            Assert.True(Find(Of CheckBox)(f, "DO32").Enabled)
            ' DO5 was checked before activation and is cleared afterwards, so activating resets
            ' the outputs.
            Assert.False(Find(Of CheckBox)(f, "DO5").Checked)
            Toggle(Find(Of CheckBox)(f, "DO10"))
            Toggle(Find(Of CheckBox)(f, "DO17"))
            Pump(400)
            ' Only lamps 10 and 17 of the 32 are red, matching the two toggled outputs.
            Assert.Equal({10, 17}, RedLamps(f, 32))
            Click(f, "btnActive")
            Assert.False(Find(Of CheckBox)(f, "DO32").Enabled)
        End Using
    End Sub
End Class
