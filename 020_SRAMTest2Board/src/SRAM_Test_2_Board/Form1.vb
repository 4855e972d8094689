' Writes or reads one value in the SRAM of two PCI-M512 boards, one board after the other, from a
' Windows Forms window. Load starts the driver and closes the form unless at least two boards are
' found, and FormClosed releases them all. Each button handler runs the same steps for board 1 and
' then board 2: open the board if its status reads 0, take the mode and offset from that board's
' numeric controls, do a byte, word or dword access, report a nonzero return, then close the
' board.
Namespace SRAM_Test_2_Board
Public Class Form1

    ''' <summary>
    ''' Holds the board being handled at the moment; each handler sets it to 1 and then to 2.
    ''' </summary>
    Dim dwBoardNo As Integer

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A nonzero return counts as failure, and the form closes before any board is touched.
        If (PCIM512.PCIM512_DriverInit() <> 0) Then
            MessageBox.Show("PCI-M512 INITIAL ERROR!!", "ERROR")
            Me.Close()
            Exit Sub
        End If

        ' Detect the number of installed PCI-M512 controller boards
        If (PCIM512.PCIM512_DetectBoards() < 2) Then
            ' Both handlers always address boards 1 and 2, so fewer than two detected boards ends
            ' the program.
            MessageBox.Show("Please plug at least 2 PCI-M512", "ERROR")
            Me.Close()
        End If

    End Sub

    Private Sub Form1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Runs on every close, including the early closes from Load.
        PCIM512.PCIM512_CloseAll()
    End Sub

    Private Sub btnWriteSRAM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWriteSRAM.Click
        Dim dwRet, dwMode, dwOffset, dwData As Integer

        dwBoardNo = 1 '1 For board 1
        ' The board is opened only when its status reads 0; otherwise it is used as it stands, and
        ' it is closed at the end either way.
        If (PCIM512.PCIM512_ReadBoardStatus(dwBoardNo) = 0) Then
            If (PCIM512.PCIM512_OpenBoard(dwBoardNo, 0) <> 0) Then
                MessageBox.Show("Open Board error on Board " & dwBoardNo.ToString)
                Exit Sub
            End If
        End If

        dwMode = CType(nudMode1.Value, Integer)
        dwOffset = CType(nudOffset1.Value, Integer)
        Try
            ' Parses the text as base 16, e.g. "1A2B" gives 6699. Non-hex text or more than 8
            ' digits throws, and "FFFFFFFF" becomes -1.
            dwData = System.Convert.ToInt32(tbxSRAMWrite1.Text, 16)
        Catch
            MessageBox.Show("Please enter 1 to 8 hex digits for Board " & dwBoardNo.ToString)
            ' Closes board 1 before leaving, so it is not left open. Board 2 is then skipped.
            dwRet = PCIM512.PCIM512_CloseBoard(dwBoardNo)
            Exit Sub
        End Try

        Select Case dwMode
            Case 1
                ' Mode 1 keeps the low 8 bits, e.g. data 0x1A2B writes 0x2B, and mode 2 keeps the
                ' low 16 bits.
                dwRet = PCIM512.PCIM512_WriteSramByte(dwBoardNo, dwOffset, CType(dwData And &HFF, Byte))
            Case 2
                dwRet = PCIM512.PCIM512_WriteSramWord(dwBoardNo, dwOffset, dwData And &HFFFF)
            Case 3
                ' &HFFFFFFFF is the Integer -1, so the whole 32-bit value passes unchanged.
                dwRet = PCIM512.PCIM512_WriteSramDword(dwBoardNo, dwOffset, dwData And &HFFFFFFFF)
        End Select
        If (dwRet <> 0) Then
            MessageBox.Show("Write SRAM error on Board " & dwBoardNo.ToString)
        End If

        ' Board 1 is closed before board 2 is opened, so only one board is open at a time.
        dwRet = PCIM512.PCIM512_CloseBoard(dwBoardNo)


        ' A write error on board 1 does not stop this part, but an open or parse failure on board
        ' 1 exits before it.
        dwBoardNo = 2
        If (PCIM512.PCIM512_ReadBoardStatus(dwBoardNo) = 0) Then
            If (PCIM512.PCIM512_OpenBoard(dwBoardNo, 0) <> 0) Then
                MessageBox.Show("Open Board error on Board " & dwBoardNo.ToString)
                Exit Sub
            End If
        End If

        dwMode = CType(nudMode2.Value, Integer)
        dwOffset = CType(nudOffset2.Value, Integer)
        Try
            dwData = System.Convert.ToInt32(tbxSRAMWrite2.Text, 16)
        Catch
            MessageBox.Show("Please enter 1 to 8 hex digits for Board " & dwBoardNo.ToString)
            dwRet = PCIM512.PCIM512_CloseBoard(dwBoardNo)
            Exit Sub
        End Try

        Select Case dwMode
            Case 1
                dwRet = PCIM512.PCIM512_WriteSramByte(dwBoardNo, dwOffset, CType(dwData And &HFF, Byte))
            Case 2
                dwRet = PCIM512.PCIM512_WriteSramWord(dwBoardNo, dwOffset, dwData And &HFFFF)
            Case 3
                dwRet = PCIM512.PCIM512_WriteSramDword(dwBoardNo, dwOffset, dwData And &HFFFFFFFF)
        End Select
        If (dwRet <> 0) Then
            MessageBox.Show("Write SRAM error on Board " & dwBoardNo.ToString)
        End If

        dwRet = PCIM512.PCIM512_CloseBoard(dwBoardNo)
    End Sub

    Private Sub btnReadSRAM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadSRAM.Click
        Dim dwRet, dwMode, dwOffset As Integer
        Dim DataByte As Byte
        ' Base-16 conversion prints the raw bits, so a word read as -1 shows "ffff".
        Dim DataWord As Int16
        Dim DataDword As Integer

        dwBoardNo = 1 '1 For board 1
        If (PCIM512.PCIM512_ReadBoardStatus(dwBoardNo) = 0) Then
            If (PCIM512.PCIM512_OpenBoard(dwBoardNo, 0) <> 0) Then
                MessageBox.Show("Open Board error on Board " & dwBoardNo.ToString)
                Exit Sub
            End If
        End If

        dwMode = CType(nudMode1.Value, Integer)
        dwOffset = CType(nudOffset1.Value, Integer)

        Select Case dwMode
            Case 1
                dwRet = PCIM512.PCIM512_ReadSramByte(dwBoardNo, dwOffset, DataByte)
                ' The hex is lowercase with no leading zeros, e.g. 0x0A shows "a".
                lblSRAMRead1.Text = System.Convert.ToString(DataByte, 16)
            Case 2
                dwRet = PCIM512.PCIM512_ReadSramWord(dwBoardNo, dwOffset, DataWord)
                lblSRAMRead1.Text = System.Convert.ToString(DataWord, 16)
            Case 3
                dwRet = PCIM512.PCIM512_ReadSramDword(dwBoardNo, dwOffset, DataDword)
                lblSRAMRead1.Text = System.Convert.ToString(DataDword, 16)
        End Select
        If (dwRet <> 0) Then
            ' Clears the value that was just shown from the failed read.
            lblSRAMRead1.Text = ""
            MessageBox.Show("Read SRAM error on Board " & dwBoardNo.ToString)
        End If

        dwRet = PCIM512.PCIM512_CloseBoard(dwBoardNo)

        dwBoardNo = 2
        If (PCIM512.PCIM512_ReadBoardStatus(dwBoardNo) = 0) Then
            If (PCIM512.PCIM512_OpenBoard(dwBoardNo, 0) <> 0) Then
                MessageBox.Show("Open Board error on Board " & dwBoardNo.ToString)
                Exit Sub
            End If
        End If

        dwMode = CType(nudMode2.Value, Integer)
        dwOffset = CType(nudOffset2.Value, Integer)

        Select Case dwMode
            Case 1
                dwRet = PCIM512.PCIM512_ReadSramByte(dwBoardNo, dwOffset, DataByte)
                lblSRAMRead2.Text = System.Convert.ToString(DataByte, 16)
            Case 2
                dwRet = PCIM512.PCIM512_ReadSramWord(dwBoardNo, dwOffset, DataWord)
                lblSRAMRead2.Text = System.Convert.ToString(DataWord, 16)
            Case 3
                dwRet = PCIM512.PCIM512_ReadSramDword(dwBoardNo, dwOffset, DataDword)
                lblSRAMRead2.Text = System.Convert.ToString(DataDword, 16)
        End Select
        If (dwRet <> 0) Then
            lblSRAMRead2.Text = ""
            MessageBox.Show("Read SRAM error on Board " & dwBoardNo.ToString)
        End If

        ' Closes board 2 after its read, as board 1 was closed above.
        dwRet = PCIM512.PCIM512_CloseBoard(dwBoardNo)
    End Sub

End Class
End Namespace
