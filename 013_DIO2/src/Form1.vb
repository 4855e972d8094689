''' <summary>
''' Drives a 32-in/32-out digital I/O card through the PISODIO driver. On load, it starts the
''' driver, counts boards of two card types and lists them in one combo box. Choosing a board and
''' pressing Active reads that board's base address, enables its outputs and drives them low, then
''' starts the timer. On each tick, the timer reads four input bytes into 32 lamps. Each output
''' checkbox click rewrites all four output bytes from the checkbox states.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Filled by PISODIO_GetConfigAddressSpace when Active is pressed; inputs and outputs both sit
    ''' at offset &amp;HC0 + 4 * n from it.
    ''' </summary>
    Dim wBaseAddr As Integer
    Dim wIrq As Short
    Dim wSubVendor, wSubDevice, wSubAux, wSlotBus, wSlotDevice As Short

    ''' <summary>
    ''' The combo box lists these boards first (indexes 0 to count - 1), then the PISO-P32C32 boards
    ''' after them.
    ''' </summary>
    Dim wTotalBoards_PISO_P32A32 As Short
    Dim wTotalBoards_PISO_P32C32 As Short


    ''' <summary>
    ''' Index within the selected card type, not the combo box index.
    ''' </summary>
    Dim ActiveBoard As Short
    Dim wInitialCode As Short
    Dim i As Short
    Dim DILamps() As PictureBox
    Dim DOBoxes() As System.Windows.Forms.CheckBox

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The loops below use elements 1 to 32 of both arrays.
        DILamps = ControlArrayUtils.getControlArray(Me, "DI", "")
        DOBoxes = ControlArrayUtils.getControlArray(Me, "DO", "")

        For i = 1 To 32
            DILamps(i).Image = pbGray.Image
            DOBoxes(i).Enabled = False
            AddHandler DOBoxes(i).Click, AddressOf DOCLICK
        Next i

        wInitialCode = PISODIO.PISODIO_DriverInit()
        ' On failure the combo box stays empty, so Active cannot be reached through a selection.
        If (wInitialCode <> 0) Then
            MsgBox("Driver initialize error!!!", , "PISODIO Card Error")
            Return
        Else
        End If

        If (PISODIO.PISODIO_SearchCard(wTotalBoards_PISO_P32A32, &H800870) = 0) Then
            For i = 0 To wTotalBoards_PISO_P32A32 - 1
                cbxActiveBoard.Items.Add(i.ToString + ": PISO-P32A32")
            Next
        End If
        lblTotalBoard_PISO_P32A32.Text = wTotalBoards_PISO_P32A32

        If (PISODIO.PISODIO_SearchCard(wTotalBoards_PISO_P32C32, &H800820) = 0) Then
            For i = 0 To wTotalBoards_PISO_P32C32 - 1
                ' Example: with two P32A32 boards and one P32C32, the items are numbered 0, 1 and
                ' 2.
                cbxActiveBoard.Items.Add((i + wTotalBoards_PISO_P32A32).ToString + ": PISO-P32C32")
            Next
        End If
        lblTotalBoard_PISO_P32C32.Text = wTotalBoards_PISO_P32C32


        If (wTotalBoards_PISO_P32C32 + wTotalBoards_PISO_P32A32 = 0) Then
            MessageBox.Show("No PISO-P32A32 & PISO-P32C32 in your system")
            Me.Close()
        End If
    End Sub

    Private Sub DOCLICK(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim j As Integer
        Dim Lvalue As Long

        For j = 1 To 32
            If (DOBoxes(j).Checked = True) Then
                ' Checkbox j sets bit j - 1; checking DO1 and DO9 gives 1 + 256 = 257.
                Lvalue = Lvalue Or Math.Pow(2, (j - 1))
            End If
        Next j

        For j = 0 To 3
            ' Byte j of the value goes to port base + &HC0 + 4j; for 257, the bytes 1, 1, 0, 0 go
            ' to offsets &HC0, &HC4, &HC8 and &HCC.
            PISODIO.PISODIO_OutputByte(wBaseAddr + &HC0 + 4 * j, ((Lvalue \ Math.Pow(2, 8 * j)) And &HFF))
        Next j
    End Sub

    Private Sub btnActive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActive.Click
        txbP32A32.Visible = False
        txbP32C32.Visible = False

        If (btnActive.Text = "Active") Then
            Dim wRetCode As Integer
            wRetCode = PISODIO.PISODIO_GetConfigAddressSpace(Me.ActiveBoard, wBaseAddr, wIrq, wSubVendor, wSubDevice, wSubAux, wSlotBus, wSlotDevice)
            ' On failure the button keeps its Active text and the controls stay disabled.
            If wRetCode <> 0 Then
                MsgBox("Get Config-Address-Space Error !!")
                Return
            End If
            btnActive.Text = "Stop"
            btnExit.Enabled = False
            cbxActiveBoard.Enabled = False
            For i = 1 To 32
                DOBoxes(i).Enabled = True
                DOBoxes(i).Checked = False
            Next
            PISODIO.PISODIO_OutputByte(wBaseAddr, 1)  'Enable All Output Ports
            For i = 0 To 3
                PISODIO.PISODIO_OutputByte(wBaseAddr + &HC0 + 4 * i, 0) 'Set all Output Ports to Low
            Next
            ' Cleared before the timer starts so the first tick is not skipped.
            timer1busy = False
            Me.Timer1.Enabled = True
        Else
            btnActive.Text = "Active"
            btnExit.Enabled = True
            cbxActiveBoard.Enabled = True
            Me.Timer1.Enabled = False
            For i = 1 To 32
                DOBoxes(i).Enabled = False
            Next
        End If
    End Sub

    ''' <summary>
    ''' Set during a tick so a tick that arrives while one is still running returns at once.
    ''' </summary>
    Dim timer1busy As Boolean = False
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Read the DI data port, and map the bit to the corresponding set of the Picture box

        If (timer1busy = True) Then Return
        timer1busy = True
        Dim i1, i2, Lvalue As Integer
        For i1 = 0 To 3
            Lvalue = PISODIO.PISODIO_InputByte(wBaseAddr + &HC0 + 4 * i1)
            ' Inverted so that a low input bit lights its lamp red.
            Lvalue = Not Lvalue
            For i2 = 1 To 8
                If (Lvalue And (Math.Pow(2, (i2 - 1)))) Then
                    ' Lamp number is 8 * byte + bit; bit 4 of byte 2 maps to lamp 20.
                    DILamps(8 * i1 + i2).Image = pbRed.Image
                Else
                    DILamps(8 * i1 + i2).Image = pbGray.Image
                End If
            Next i2
        Next i1
        timer1busy = False
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub Form1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Runs on every close, including the close in Form1_Load when no board is found.
        PISODIO.PISODIO_DriverClose()
    End Sub

    Private Sub cbxActiveBoard_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxActiveBoard.SelectedIndexChanged

        ' The search for the chosen type runs again before the board index is stored.
        If (cbxActiveBoard.SelectedIndex <= wTotalBoards_PISO_P32A32 - 1) Then
            PISODIO.PISODIO_SearchCard(wTotalBoards_PISO_P32A32, &H800870)
            ActiveBoard = cbxActiveBoard.SelectedIndex
        Else
            PISODIO.PISODIO_SearchCard(wTotalBoards_PISO_P32C32, &H800820)
            ' With two P32A32 boards, combo index 2 becomes P32C32 board 0.
            ActiveBoard = cbxActiveBoard.SelectedIndex - wTotalBoards_PISO_P32A32
        End If
        btnActive.Enabled = True
    End Sub
End Class
