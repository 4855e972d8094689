''' <summary>
''' Runs an interrupt demo for a digital I/O card from a form, and declares the kernel32 calls the
''' form uses for sleeping, waiting and event handles. On load, the form starts the driver and lists
''' the boards of two card types in one combo box. Choosing an entry searches that card type again
''' and turns the combined index into a board number within the type. Active reads the board's
''' config space, makes an auto-reset event and installs the interrupt with it. It then pulses an
''' output ten times, blocking on the event after each pulse. Afterwards it removes the interrupt,
''' closes the event and shows the driver's interrupt count, and the driver is closed when the form
''' closes.
''' </summary>
Module Module1

    Public Declare Sub Sleep Lib "kernel32" Alias "Sleep" (ByVal dwMilliseconds As Integer)
    ''' <summary>
    ''' As an Integer this is -1, whose bits passed as dwMilliseconds make a wait with no timeout.
    ''' </summary>
    Public Const INFINITE = &HFFFFFFFF
    ''' <summary>
    ''' WaitForSingleObject returns this when the handle became signalled.
    ''' </summary>
    Public Const WAIT_OBJECT_0 = 0

    Public Declare Function SleepEx Lib "kernel32" Alias "SleepEx" (ByVal dwMilliseconds As Integer, ByVal bAlertable As Integer) As Integer
    Declare Function WaitForSingleObject Lib "kernel32" Alias "WaitForSingleObject" (ByVal hHandle As Integer, ByVal dwMilliseconds As Integer) As Integer
    ''' <summary>
    ''' All arguments are passed as Integer, so 0 gives default security and an unnamed event.
    ''' </summary>
    Public Declare Function CreateEvent Lib "kernel32" Alias "CreateEvent" (ByVal lpEventAttributes As Integer, ByVal bManualReset As Integer, ByVal bInitialState As Integer, ByVal lpName As Integer) As Integer
    Public Declare Function CloseHandle Lib "kernel32" Alias "CloseHandle" (ByVal hObject As Integer) As Integer


    '  DWORD WINAPI WaitForSingleObject(HANDLE hHandle,DWORD dwMilliseconds)
    '  HANDLE WINAPI CreateEvent(
    '                       LPSECURITY_ATTRIBUTES lpEventAttributes,
    '                           BOOL bManualReset,
    '                           BOOL bInitialState,
    '                           LPCTSTR lpName
    '                           );
    '  BOOL CloseHandle(HANDLE hObject)
End Module


Public Class Form1
    ''' <summary>
    ''' Passed to the config-space call in btnActive_Click, then used as the base address for every
    ''' output write.
    ''' </summary>
    Dim wBaseAddr As Integer          '0xa000 0000
    Dim wIrq As Short                   '0x0d
    Dim wSubVendor As Short           '0x13c5
    Dim wSubDevice As Short           '0x019F
    Dim wSubAux As Short              '0x00
    Dim wSlotBus As Short             '0x04
    Dim wSlotDevice As Short          '0x00
    Dim wTotalBoards_PISO_730 As Short
    Dim wTotalBoards_PISO_730A As Short
    ''' <summary>
    ''' Board number within its own card type, not the combo box index.
    ''' </summary>
    Dim ActiveBoard As Short
    Dim wInitialCode As Short         '0x0000(0)
  


    ''' <summary>
    ''' Set to zero before each run, then read back from the driver's interrupt counter at the end.
    ''' </summary>
    Dim dwIntCount As Integer
    Dim hEvent As Integer


    ''' <summary>
    ''' The combo box is disabled for the whole run so the board cannot change, and every exit path
    ''' enables it again.
    ''' </summary>
    Private Sub btnActive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActive.Click
        lxbShow.Items.Clear()

        cbxActiveBoard.Enabled = False

        Dim dwWaitRet As Integer
        Dim wRetVal As Short
        wRetVal = PISODIO_GetConfigAddressSpace(ActiveBoard, wBaseAddr, wIrq, wSubVendor, wSubDevice, wSubAux, wSlotBus, wSlotDevice)
        If (wRetVal <> 0) Then
            MessageBox.Show("Get Config-Address-Space Error !!")
            cbxActiveBoard.Enabled = True
            Exit Sub
        Else

            lxbShow.Items.Add("Enable all DI/DO")
            ' Written before any pulse so the outputs are enabled when DO-0 is driven.
            PISODIO_OutputByte(wBaseAddr, &H1)

            dwIntCount = 0
            ' Auto-reset and initially unsignalled, so each wait uses up one signal and the next
            ' wait blocks until a new interrupt.
            hEvent = CreateEvent(0, 0, 0, 0)
           

            If (hEvent = 0) Then
                lxbShow.Items.Add("Create Event Error!!")
                cbxActiveBoard.Enabled = True
                Exit Sub
            Else
                lxbShow.Items.Add("Create Event OK!!")
            End If

            ' Reset before install so the final count covers only this run.
            PISODIO_IntResetCount()
            Dim PortA As Short = 0           '0 Mean Port-A for enable interrupt
            wRetVal = PISODIO_IntInstall(ActiveBoard, hEvent, PortA, 1)
            If (wRetVal <> 0) Then
                lxbShow.Items.Add("Interrupt Install Error!!")
                ' No interrupt would set the event, so the pulses and waits below are skipped.
                CloseHandle(hEvent)
                cbxActiveBoard.Enabled = True
                Exit Sub
            Else
                lxbShow.Items.Add("Interrupt Install OK!!")
            End If

            lxbShow.Items.Add("")
            lxbShow.Items.Add("Send the HIGH and LOW to the DO-0 to generate the TRIGGER")
            lxbShow.Items.Add("The users can replace the internal-trigger by external-trigger.")

            Dim i As Short
            ' Ten passes, each sleeping 200 ms in total before waiting.
            For i = 0 To 9
                lxbShow.Items.Add(" ")
                Sleep(100)
                lxbShow.Items.Add("   Output 0x01 to DO-0")
                ' Offset &HC8 from the base is where DO-0 is written, and the high-then-low edge
                ' below acts as the trigger.
                PISODIO_OutputByte(wBaseAddr + &HC8, 1)

                Sleep(100)
                lxbShow.Items.Add("   Output 0x00 to DO-0")
                PISODIO_OutputByte(wBaseAddr + &HC8, 0)

                lxbShow.Items.Add("   Wait Event .....")
                ' The handler runs on the UI thread, so the list box gets a chance to repaint
                ' before the blocking wait.
                Application.DoEvents()
                ' With no timeout, this returns only once the event is signalled or the wait
                ' fails.
                dwWaitRet = WaitForSingleObject(hEvent, INFINITE)
                If dwWaitRet = WAIT_OBJECT_0 Then
                    lxbShow.Items.Add("   Got Event !!")
                Else
                    lxbShow.Items.Add("   Wait Event Error!!")
                End If
                lxbShow.Items.Add("  ")
                Application.DoEvents()
            Next i

            lxbShow.Items.Add(" ")
            ' Removed before CloseHandle so the driver is no longer holding the event when its
            ' handle is closed.
            PISODIO_IntRemove()
            lxbShow.Items.Add("Stop Interrupt!!")
            CloseHandle(hEvent)

            ' Read after removal, so the count is final.
            wRetVal = PISODIO_IntGetCount(dwIntCount)
            If wRetVal <> 0 Then
                lxbShow.Items.Add("Get Interrupt Counter Error!!")
            Else
                lxbShow.Items.Add("Interrupt Counter:" + Str(dwIntCount))
            End If
            lxbShow.Items.Add("end")

            cbxActiveBoard.Enabled = True

        End If
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Close()
    End Sub

    Private Sub Form1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Runs on every close, including the closes from failures in Form1_Load.
        PISODIO_DriverClose()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Initial Driver
        wInitialCode = PISODIO_DriverInit()
        If (wInitialCode <> 0) Then
            MessageBox.Show("Driver initialize error!!!")
            Me.Close()
            Exit Sub
        End If

        Dim i As Integer
        ' A zero return means success, and each board found gets a combo entry with a running
        ' index.
        If PISODIO_SearchCard(wTotalBoards_PISO_730, &H800840) = 0 Then
            For i = 0 To wTotalBoards_PISO_730 - 1
                cbxActiveBoard.Items.Add(i.ToString + ": PISO-730")
            Next
        End If
        lblTotalBoard_PISO_730.Text = wTotalBoards_PISO_730

        If PISODIO_SearchCard(wTotalBoards_PISO_730A, &H800880) = 0 Then
            For i = 0 To wTotalBoards_PISO_730A - 1
                ' Numbering continues after the first type: with 2 boards of the first type and 1
                ' of the second, the entries are 0, 1 and 2.
                cbxActiveBoard.Items.Add((i + wTotalBoards_PISO_730).ToString + ": PISO-730A")
            Next
        End If
        lblTotalBoard_PISO_730A.Text = wTotalBoards_PISO_730A

        ' With no boards of either type there is nothing to select, so the form closes.
        If wTotalBoards_PISO_730A + wTotalBoards_PISO_730 = 0 Then
            MessageBox.Show("No PISO-730 & PISO-730A in your system")
            Me.Close()
        End If

    End Sub

    Private Sub cbxActiveBoard_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxActiveBoard.SelectedIndexChanged
        ' With 2 first-type boards, index 2 fails this test and gives ActiveBoard = 2 - 2 = 0 of
        ' the second type, and with none, index 0 fails 0 <= -1.
        If cbxActiveBoard.SelectedIndex <= wTotalBoards_PISO_730 - 1 Then
            PISODIO_SearchCard(wTotalBoards_PISO_730, &H800840)
            ActiveBoard = cbxActiveBoard.SelectedIndex
        Else
            PISODIO_SearchCard(wTotalBoards_PISO_730A, &H800880)
            ActiveBoard = (cbxActiveBoard.SelectedIndex - wTotalBoards_PISO_730)
        End If

        ' Active stays unusable until a board has been chosen.
        btnActive.Enabled = True
    End Sub
End Class
