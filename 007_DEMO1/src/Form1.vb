''' <summary>
''' Initializes the PISODIO driver on load, searches for PCI cards and lets the user pick a
''' zero-based board index. Pressing Active reads that board's base address, enables output, and
''' starts a timer that reads the input byte at base plus &amp;HC0 and shows each of its eight bits
''' on a lamp. Clicking any of the eight output boxes writes their combined bit pattern to that same
''' offset. The base address is only valid after Active has run, so the output boxes stay disabled
''' until then. Stop halts polling and disables the boxes again, and closing the form stops the
''' timer and closes the driver.
''' </summary>
Public Class Form1

    Dim DILamps() As PictureBox
    Dim DOBoxes() As CheckBox

    Dim wBaseAddr As Int32
    Dim wIrq As Int16
    Dim wSubVendor As Int16
    Dim wSubDevice As Int16
    Dim wSubAux As Int16
    Dim wSlotBus As Int16
    Dim wSlotDevice As Int16
    Dim wTotalBoards As Int16
    Dim wInitialCode As Int16
    ''' <summary>
    ''' Stops a timer tick from running while an earlier tick is still working.
    ''' </summary>
    Dim timer1busy As Boolean = False
    Private Sub btnActive_Click(sender As Object, e As EventArgs) Handles btnActive.Click
        Dim i, wRetCode As Int16
        ' The button caption stores the state: "Active" means idle, and "Stop" means polling is
        ' running.
        If btnActive.Text = "Active" Then
            txbShow.Visible = False
            'Caution!!! Get Configuration information first before doing the I/O write/read
            wRetCode = PISODIO_GetConfigAddressSpace(CType(nudChooseActiveBoard.Value, Int16), wBaseAddr, wIrq, wSubVendor,
            wSubDevice, wSubAux, wSlotBus, wSlotDevice)
            If wRetCode <> 0 Then
                MessageBox.Show("Get Config-Address-Space Error !!")
                Me.Close()
                Exit Sub
            End If

            'Enable all Digital Outputs function
            PISODIO_OutputByte(wBaseAddr, 1)
            For i = 1 To 8
                DOBoxes(i).Enabled = True
            Next
            btnActive.Text = "Stop"
            ' Clears the flag so a flag left set cannot skip every later tick.
            timer1busy = False
            Timer1.Start()
            btnExit.Enabled = False
            Exit Sub
        End If

        'Disable all DO function
        btnActive.Text = "Active"
        Timer1.Stop()
        btnExit.Enabled = True
        For i = 1 To 8
            DOBoxes(i).Enabled = False
        Next
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub Form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        'Close driver-handle of PISODIO Driver
        Timer1.Stop()
        PISODIO_DriverClose()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        wInitialCode = PISODIO.PISODIO_DriverInit()

        DILamps = CType(getControlArray(Me, "DI", ""), PictureBox())
        DOBoxes = CType(getControlArray(Me, "DO", ""), CheckBox())
        Dim i As Integer

        For i = 1 To 8
            DILamps(i).Image = pbGray.Image
            DOBoxes(i).Enabled = False
            AddHandler DOBoxes(i).Click, AddressOf DOCLICK
        Next

        'Initialize PISODIO Driver when IntializeDriver() has called
        If (wInitialCode <> 0) Then
            MessageBox.Show("Driver initialize error!!!")
            Me.Close()
            Exit Sub
        End If
        'Search PCI-bus card
        Dim wRetCode As Int16
        wRetCode = PISODIO_SearchCard(wTotalBoards, &H800830)
        If (wRetCode <> 0) Then
            MessageBox.Show("Search Card Error!!")
            Me.Close()
        End If

        lblTotalBoard.Text = wTotalBoards.ToString()
        ' Board indices start at zero, so with 2 boards found the chooser ranges from 0 to 1.
        nudChooseActiveBoard.Maximum = wTotalBoards - 1
        nudChooseActiveBoard.Minimum = 0

    End Sub
    Private Sub DOCLICK(sender As Object, e As EventArgs)
        Dim wDoValue As Int32 = 0
        Dim i As Integer
        For i = 1 To 8
            ' Box i sets bit i-1, so with boxes 1 and 3 checked the value is 1 Or 4 = 5.
            If (DOBoxes(i).Checked) Then wDoValue = wDoValue Or ((2 ^ (i - 1)))
        Next
        'Write value to digital output
        wDoValue = (wDoValue And &HFF)
        PISODIO_OutputByte(wBaseAddr + &HC0, CType(wDoValue, Int16))
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If timer1busy = True Then Exit Sub
        timer1busy = True
        Dim wValue As Int32
        'Read value from digital input
        wValue = PISODIO_InputByte(wBaseAddr + &HC0)
        Dim i As Integer
        For i = 1 To 8
            ' Lamp i shows bit i-1, so an input of &H05 lights lamps 1 and 3 red and leaves the
            ' others gray.
            If (wValue And (2 ^ (i - 1))) <> 0 Then
                DILamps(i).Image = pbRed.Image
            Else
                DILamps(i).Image = pbGray.Image
            End If
        Next
        timer1busy = False
    End Sub
End Class
