''' <summary>
''' Writes and reads one value in a board's SRAM through the PCIM512 driver declarations. Loading
''' the form starts the driver and sets the board selector's range from the number of boards
''' detected, and closing the form closes all boards. Each button click takes the board, mode and
''' offset from the selectors. It opens the board when its status call returns NoError, does one
''' byte, word or dword access, reports a failing status and then closes the board again. dwBoardNo
''' only carries the board number of the click in progress.
''' </summary>
Public Class Form1

    Private dwBoardNo As Integer


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dwStatus As Integer
        Dim dwTotalBoard As Integer

        ' The driver must be started before boards are detected or accessed. If it fails, the form
        ' closes before any board call is made.
        dwStatus = PCIM512_DriverInit()
        If dwStatus <> PCIM512.NoError Then
            MessageBox.Show("PCI-M512 INITIAL ERROR!!")
            Me.Close()
            Exit Sub
        End If
        dwTotalBoard = PCIM512_DetectBoards()
        Me.lblTotalBoard.Text = dwTotalBoard.ToString
        ' Board numbers start at 1 here, so with three boards found the selector runs from 1 to 3.
        nudActiveBoard.Maximum = dwTotalBoard
        nudActiveBoard.Minimum = 1
    End Sub

    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Releases all boards on exit, whatever state the last click left them in.
        PCIM512_CloseAll()
    End Sub

    Private Sub btnWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite.Click
        Dim dwStatus As Integer

        Dim dwMode As Integer
        Dim dwOffset As Integer
        Dim dwData As Integer

        dwBoardNo = Convert.ToInt32(nudActiveBoard.Value)

        ' The board is opened, with 0 passed for its interrupt argument, only when the status call
        ' returns NoError. Any other status skips the open and goes straight on to the access.
        dwStatus = PCIM512_ReadBoardStatus(dwBoardNo)
        If dwStatus = PCIM512.NoError Then
            dwStatus = PCIM512_OpenBoard(dwBoardNo, 0)
            If dwStatus <> PCIM512.NoError Then
                MessageBox.Show("Open Board error on Board " & dwBoardNo.ToString)
                Exit Sub
            End If
        End If

        dwMode = Convert.ToInt32(nudMode.Value)
        dwOffset = Convert.ToInt32(nudOffset.Value)
        ' Parsed as hexadecimal. Up to eight digits fit, and values of 80000000 or above come out
        ' negative with the same bits, e.g. a5a5a5a5 gives -1515870811. Text that is not hex, or
        ' is longer than eight digits, is refused and the board closed again.
        Try
            dwData = Convert.ToInt32(tbxSRAMWrite.Text, 16)
        Catch
            MessageBox.Show("Please enter 1 to 8 hex digits")
            dwStatus = PCIM512_CloseBoard(dwBoardNo)
            Exit Sub
        End Try

        ' The mode selects the access width: 1 is byte, 2 is word and 3 is dword. The value is
        ' masked to that width, so hex 1234abcd writes cd in mode 1 and abcd in mode 2. With any
        ' other mode, nothing is written and dwStatus keeps the result of the status or open call.
        Select Case dwMode
            Case 1
                dwStatus = PCIM512_WriteSramByte(dwBoardNo, dwOffset, CByte(dwData And &HFF))
            Case 2
                dwStatus = PCIM512_WriteSramWord(dwBoardNo, dwOffset, dwData And &HFFFF)
            Case 3
                ' &HFFFFFFFF is the Integer literal -1, so this mask keeps all 32 bits.
                dwStatus = PCIM512_WriteSramDword(dwBoardNo, dwOffset, dwData And &HFFFFFFFF)
        End Select
        If dwStatus <> PCIM512.NoError Then
            MessageBox.Show("Write SRAM error on Board " & dwBoardNo.ToString)
        End If


        ' The board is closed after every write attempt, including failed ones. The close status
        ' is not checked.
        dwStatus = PCIM512_CloseBoard(dwBoardNo)

    End Sub

    Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead.Click
        Dim dwStatus As Integer

        Dim dwMode As Integer
        Dim dwOffset As Integer
        Dim bData As Byte
        Dim iData As Integer
        Dim sData As Int16

        dwBoardNo = Convert.ToInt32(nudActiveBoard.Value)
        dwStatus = PCIM512_ReadBoardStatus(dwBoardNo)
        If dwStatus = PCIM512.NoError Then
            dwStatus = PCIM512_OpenBoard(dwBoardNo, 0)
            If dwStatus <> PCIM512.NoError Then
                MessageBox.Show("Open Board error on Board " & dwBoardNo.ToString)
                Exit Sub
            End If
        End If

        dwMode = Convert.ToInt32(nudMode.Value)
        dwOffset = Convert.ToInt32(nudOffset.Value)

        Select Case dwMode
            Case 1
                dwStatus = PCIM512_ReadSramByte(dwBoardNo, dwOffset, bData)
                ' Base-16 conversion gives lowercase hex without leading zeros, so byte 10 shows
                ' as a.
                lblSRAMRead.Text = Convert.ToString(bData, 16)
            Case 2
                dwStatus = PCIM512_ReadSramWord(dwBoardNo, dwOffset, sData)
                ' The word arrives in a signed Int16, but base-16 conversion shows its 16 raw
                ' bits, so -1 appears as ffff.
                lblSRAMRead.Text = Convert.ToString(sData, 16)
            Case 3
                dwStatus = PCIM512_ReadSramDword(dwBoardNo, dwOffset, iData)
                ' Likewise a negative dword shows all 32 bits, so -1 appears as ffffffff.
                lblSRAMRead.Text = Convert.ToString(iData, 16)

        End Select
        If dwStatus <> PCIM512.NoError Then
            ' The label is blanked so that hex converted from a buffer the failed read may not
            ' have filled is not shown.
            lblSRAMRead.Text = ""
            MessageBox.Show("Read SRAM error on Board " & dwBoardNo.ToString)
        End If
        ' As with writes, the board is closed after every read attempt.
        dwStatus = PCIM512_CloseBoard(dwBoardNo)
    End Sub
End Class
