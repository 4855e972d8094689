' Demonstrates interrupt handling on PISO-730 and PISO-730A boards through the PISODIO driver
' calls, counting triggers with an APC callback. On load the driver is opened and both board types
' are listed in one combo box; choosing an entry selects a board number within its type.
' Activating reads the board's address space, enables its I/O, registers MyApcFunction on hEvent
' and installs the interrupt. A timer shows the driver's interrupt count next to the callback
' count, and stopping undoes setup in reverse order.
Namespace Event_APC
Public Class Form1
    Dim wBaseAddr As Integer
    Dim wIrq As Short
    Dim wSubVendor As Short
    Dim wSubDevice As Short
    Dim wSubAux As Short
    Dim wSlotBus As Short
    Dim wSlotDevice As Short

    ''' <summary>
    ''' The combo box holds all PISO-730 entries first, then the PISO-730A entries, so these two
    ''' counts turn a combined index into a per-type board number.
    ''' </summary>
    Dim wTotalBoards_PISO_730 As Short
    Dim wTotalBoards_PISO_730A As Short
    Dim ActiveBoard As Short
    Dim wInitialCode As Short
    Dim dwIntCount As Integer
    Dim hEvent As Integer
    Dim ApcReg As Integer
    Dim wApcCount As Integer

    '********************************************************
    '**   wApcCount is for calculate the apc function called time.              **
    '********************************************************
    Dim FuncAddress As ApcCallback

    Private Sub btnActive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActive.Click
        If btnActive.Text = "Active" Then
            lxbShow.Items.Clear()
            btnActive.Text = "STOP"
            wApcCount = 0
            Timer1.Start()

            Dim wStatus As Short, wInterruptSource As Short
            ' Nothing is registered yet when this fails, so stopping the timer and restoring the
            ' caption is enough to allow another try.
            wStatus = PISODIO_GetConfigAddressSpace(ActiveBoard, wBaseAddr, wIrq, wSubVendor, wSubDevice, wSubAux, wSlotBus, wSlotDevice)
            If wStatus <> 0 Then
                MessageBox.Show("Get Config-Address-Space Error !!")
                Timer1.Stop()
                btnActive.Text = "Active"
                Exit Sub
            End If

            lxbShow.Items.Add("Enable all DI/DO")
            PISODIO_OutputByte(wBaseAddr, &H1)
            ' Zeroing the driver count here matches wApcCount being zeroed above, so both labels
            ' start from the same point.
            PISODIO_IntResetCount()

            ' A nonzero result is only reported and setup continues, so the interrupt is still
            ' installed after a registration error.
            ApcReg = RegisterApcFunc(hEvent, FuncAddress, 0&)
            If ApcReg <> 0 Then
                lxbShow.Items.Add("Register APC Error!!")
            Else
                lxbShow.Items.Add(" Register APC OK!!!")
            End If

            wInterruptSource = 0
            wStatus = PISODIO_IntInstall(ActiveBoard, hEvent, wInterruptSource, 1)
            If wStatus <> 0 Then
                lxbShow.Items.Add("Interrupt Install Error!!")
            Else
                lxbShow.Items.Add("Interrupt Install OK!!")
            End If

            lxbShow.Items.Add("")
            lxbShow.Items.Add("Please click 'Simulate interrupt' Button to")
            lxbShow.Items.Add("send the HIGH and LOW to the DO-0 to generate the TRIGGER")
            lxbShow.Items.Add("")
            lxbShow.Items.Add("The users can replace the internal-trigger by external-trigger.")

            ' Simulating is allowed only while active, because it needs the wBaseAddr read above.
            btnInterrupt.Enabled = True
        Else
            ' Teardown runs opposite to setup: interrupt first, then the APC registration, then
            ' the event handle.
            Timer1.Stop()
            btnInterrupt.Enabled = False
            PISODIO_IntRemove()
            lxbShow.Items.Add("Remove Interrupt!!")
            RemoveApcFunc(hEvent)
            lxbShow.Items.Add("Remove APC!!")
            CloseHandle(hEvent)
            lxbShow.Items.Add("Remove Event!!")
            btnActive.Text = "Active"
        End If
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub Form1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Runs on every close, including the closes from the failure paths in Form1_Load.
        PISODIO_DriverClose()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim i As Integer, wStatus As Short
        FuncAddress = New ApcCallback(AddressOf MyApcFunction)
        wInitialCode = PISODIO_DriverInit()
        If wInitialCode <> 0 Then
            MessageBox.Show("Driver initialize error!!!")
            ' Exit Sub stops the card searches from running after the form has been asked to
            ' close.
            Me.Close()
            Exit Sub
        End If

        '****************************************************
        '**   WARNING: Please DO NOT remove the assignment statement in form_load **
        '**   To maintain the function pointer to the correct memory              **
        '****************************************************

        wStatus = PISODIO_SearchCard(wTotalBoards_PISO_730, &H800840)
        If wStatus = 0 Then
            For i = 0 To wTotalBoards_PISO_730 - 1
                cbxActiveBoard.Items.Add(i.ToString + ": PISO-730")
            Next
        End If
        lblTotalBoard_PISO_730.Text = wTotalBoards_PISO_730

        wStatus = PISODIO_SearchCard(wTotalBoards_PISO_730A, &H800880)
        If wStatus = 0 Then
            For i = 0 To wTotalBoards_PISO_730A - 1
                ' Numbering continues after the PISO-730 entries, so with two PISO-730 boards the
                ' first PISO-730A shows as "2".
                cbxActiveBoard.Items.Add((i + wTotalBoards_PISO_730).ToString + ": PISO-730A")
            Next
        End If
        lblTotalBoard_PISO_730A.Text = wTotalBoards_PISO_730A

        If wTotalBoards_PISO_730A + wTotalBoards_PISO_730 = 0 Then
            MessageBox.Show("No PISO-730 & PISO-730A in your system")
            Me.Close()
        End If

    End Sub

    Private Sub cbxActiveBoard_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxActiveBoard.SelectedIndexChanged
        ' With two PISO-730 boards and one PISO-730A, index 2 fails this test, so ActiveBoard
        ' becomes 2 - 2 = 0 after the PISO-730A search.
        If cbxActiveBoard.SelectedIndex <= wTotalBoards_PISO_730 - 1 Then
            PISODIO_SearchCard(wTotalBoards_PISO_730, &H800840)
            ActiveBoard = cbxActiveBoard.SelectedIndex
        Else
            PISODIO_SearchCard(wTotalBoards_PISO_730A, &H800880)
            ActiveBoard = cbxActiveBoard.SelectedIndex - wTotalBoards_PISO_730
        End If

        btnActive.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The driver count and wApcCount are read on each tick, so the labels trail the callbacks
        ' by up to one timer interval.
        PISODIO_IntGetCount(dwIntCount)
        lblTimes.Text = wApcCount
        lblInterruptTimes.Text = dwIntCount
    End Sub

    Private Sub btnInterrupt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInterrupt.Click
        lxbShow.Items.Add(" ")
        lxbShow.Items.Add("   Output 0x01 to DO-0")
        ' Writing 1 and then 0 at this offset gives the high-then-low pulse on DO-0 that the
        ' messages describe as the trigger.
        PISODIO_OutputByte(wBaseAddr + 200, &H1)
        lxbShow.Items.Add("   Output 0x00 to DO-0")
        PISODIO_OutputByte(wBaseAddr + 200, &H0)
    End Sub

    ''' <summary>
    ''' Only raises the counter; Timer1_Tick reads it for display.
    ''' </summary>
    Public Sub MyApcFunction(ByVal Param As Integer)
        wApcCount = wApcCount + 1
    End Sub
End Class
End Namespace
