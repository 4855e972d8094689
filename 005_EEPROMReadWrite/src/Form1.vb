''' <summary>
''' Lets the user view and edit EEPROM words on a detected PISO-DA2 board. On load every board is
''' activated, addresses 16 to 63 are listed and a first read fills ReadEEP. ReadEEP then acts as
''' the working copy, since text box edits go straight into it. A write copies that copy to
''' WriteEEP, sends it to the board and reads back.
''' </summary>
Public Class Form1
    Dim ret As Int16

    Dim Board As Byte
    Dim TotalBoard As Byte

    ''' <summary>
    ''' Upper bound 64 gives 65 elements; only indexes 0 to 63 are used.
    ''' </summary>
    Dim ReadEEP(64) As Int16
    Dim WriteEEP(64) As Int16

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Byte

        TotalBoard = PISODA_TotalBoard()
        ' End stops the application before any board index is used.
        If TotalBoard = 0 Then
            MsgBox("Can't find any PISO-DA2 card!", MsgBoxStyle.Critical, "Error Massage")
            End
        End If

        lblTotalBoard.Text = TotalBoard.ToString

        If TotalBoard > 0 Then
            For i = 0 To TotalBoard - 1
                ret = PISODA_ActiveBoard(i)
            Next
        End If

        nudActiveBoard.Minimum = 0
        ' Three boards, for example, give selectable indexes 0 to 2.
        nudActiveBoard.Maximum = TotalBoard - 1
        Board = nudActiveBoard.Value

        ' The list index is offset from the address by 16, so handlers get the address from the
        ' item text with Val.
        For i = 16 To 63
            cbxAddress.Items.Add(i)
        Next

        cbxAddress.SelectedIndex = 0

        ' The first read fills the text box for address 16.
        btnRead_Click(sender, e)
    End Sub

    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim i As Byte

        If TotalBoard > 0 Then
            For i = 0 To TotalBoard - 1
                ret = PISODA2.PISODA_CloseBoard(i)
            Next
        End If
    End Sub

    Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead.Click
        ret = PISODA_ReadEEP(Board, ReadEEP(0))
        If ret <> 0 Then
            MsgBox("Read EEPROM error!", MsgBoxStyle.Critical, "Massage")
        End If

        txbValue.Text = ReadEEP(Val(cbxAddress.Text))
    End Sub

    Private Sub btnWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite.Click
        Dim i As Byte

        'Get current value
        For i = 0 To 63
            ' This copy carries any edits made through txbValue.
            WriteEEP(i) = ReadEEP(i)
        Next

        ret = PISODA_WriteEEP(Board, WriteEEP(0))
        If ret <> 0 Then
            MsgBox("Write to EEPROM error!", MsgBoxStyle.Critical, "Massage")
        End If

        'Get actual value
        btnRead_Click(sender, e)
    End Sub

    Private Sub txbValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txbValue.TextChanged
        ' Val returns 0 for text that is not numeric, so "abc" stores 0.
        ReadEEP(Val(cbxAddress.Text)) = Val(txbValue.Text)
    End Sub

    Private Sub nudActiveBoard_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudActiveBoard.ValueChanged
        Board = nudActiveBoard.Value

        ' The read reloads the working copy from the newly chosen board.
        btnRead_Click(sender, e)
    End Sub

    Private Sub cbxAddress_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxAddress.SelectedIndexChanged
        ' Setting the text raises TextChanged, which stores the same value back into ReadEEP.
        txbValue.Text = ReadEEP(Val(cbxAddress.Text)).ToString
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
End Class
