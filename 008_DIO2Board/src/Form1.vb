Public Partial Class Form1
	Private DiValue1 As Integer
	Private DiValue2 As Integer
	Private DoValue1 As Integer
	Private DoValue2 As Integer
	Private dwBoardNo As Integer
	
	
	
	Public Sub New()
		'
		' The Me.InitializeComponent call is required for Windows Forms designer support.
		'
		InitializeComponent()
	End Sub
	Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
		If PCIM512_DriverInit() <> 0 Then
			MessageBox.Show("PCI-M512 INITIAL ERROR!!", "ERROR")
			Me.Close()
			Return
		End If

		If PCIM512_DetectBoards() < 2 Then
			MessageBox.Show("Please plug at least 2 PCI-M512", "ERROR")
			Me.Close()
			Return
		End If


		dwBoardNo = 1
		' A board is opened only when its status reads 0.
		If PCIM512_ReadBoardStatus(dwBoardNo) = 0 Then
			If PCIM512_OpenBoard(dwBoardNo, 0) <> 0 Then
				MessageBox.Show("Open Board error on Board " & dwBoardNo.ToString(), "ERROR")
				' Returning here skips opening board 2.
				Return
			End If
		End If

		dwBoardNo = 2
		If PCIM512_ReadBoardStatus(dwBoardNo) = 0 Then
			If PCIM512_OpenBoard(dwBoardNo, 0) <> 0 Then
				MessageBox.Show("Open Board error on Board " & dwBoardNo.ToString(), "ERROR")
				'working with 2 boards
				'if 1 board have an error , still run the board that it work correctly
				'you can also close the program....
			End If
		Else
			'working with 2 boards
			'if 1 board have an error , still run the board that it work correctly
			'you can also close the program....
		End If
	End Sub

	Private Sub Form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
		' Releases the boards when the window closes.
		PCIM512_CloseAll()
	End Sub

	Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
		Me.Close()
	End Sub

	Private Sub btnActive_Click(sender As Object, e As EventArgs) Handles btnActive.Click
		' The hex text is parsed as a signed 16-bit value, so "AAAA" gives -21846. The mask keeps
		' the low 16 bits, giving 43690 (&HAAAA). Empty or non-hex text, or more than four hex
		' digits, is refused before either board is written.
		Try
			DoValue1 = Convert.ToInt16(tbxDigitalOut1.Text, 16) And &HFFFF
			DoValue2 = Convert.ToInt16(tbxDigitalOut2.Text, 16) And &HFFFF
		Catch
			MessageBox.Show("Please enter 1 to 4 hex digits for each board", "ERROR")
			Return
		End Try

		dwBoardNo = 1
		' Each board's outputs are written before its inputs are read.
		Dim ret As Integer = PCIM512_WriteToDo(dwBoardNo, DoValue1)
		ret = PCIM512_ReadFromDi(dwBoardNo, DiValue1)
		' Shown in lowercase hex without leading zeros, so 255 reads "ff".
		lblDigitalIn1.Text = Convert.ToString(DiValue1, 16)

		dwBoardNo = 2
		ret = PCIM512_WriteToDo(dwBoardNo, DoValue2)
		ret = PCIM512_ReadFromDi(dwBoardNo, DiValue2)
		lblDigitalIn2.Text = Convert.ToString(DiValue2, 16)
	End Sub

End Class
