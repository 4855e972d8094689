''' <summary>
''' Drives an analog-output card through the PISODA_ functions. On load it counts the boards,
''' activates each one and shows the selected board's jumper settings, and on close it releases each
''' board again. The shared Board field holds the board chosen in the numeric selector:
''' btnRefresh_Click updates it, and the output buttons send to it. The jumper byte sets each
''' channel's radio buttons for range and current mode, and mA output is allowed only when the
''' jumpers permit it. Each output button sends the textbox value as volts or mA to channel 1 or 2.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' ret keeps the last PISODA_ status, where nonzero means an error; Board is the selected board
    ''' index and TotalBoard is the count found at load.
    ''' </summary>
    Dim ret As Short, Board As Byte, TotalBoard As Byte

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TotalBoard = PISODA_TotalBoard()
        ' With no board the program ends at once, so later code can assume TotalBoard is at least
        ' 1.
        If TotalBoard = 0 Then
            MsgBox("Can't find any PISO-DA2 card!", MsgBoxStyle.Critical, "Error Massage")
            End
        End If

        lblTotalBoard.Text = TotalBoard.ToString

        If TotalBoard > 0 Then
            For i As Byte = 0 To TotalBoard - 1
                ret = PISODA_ActiveBoard(i)
            Next
        End If

        nudActiveBoard.Minimum = 0
        ' Board indexes start at 0, so three boards give selector values 0 to 2.
        nudActiveBoard.Maximum = TotalBoard - 1
        Board = Convert.ToByte(nudActiveBoard.Value)

        ' Shows the jumper settings of the selected board at start-up.
        btnRefresh_Click(sender, e)
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        Dim Jumper As Byte = 0, ret As Short

        Board = Convert.ToByte(nudActiveBoard.Value)
        ' The jumper byte read here keeps channel 1 settings in bits 0 to 2 and channel 2 settings
        ' in bits 3 to 5, as the tests below decode.
        ret = PISODA_ReadJumper(Board, Jumper)
        If ret <> 0 Then
            MsgBox("Error Code: " & Str(ret), MsgBoxStyle.Critical, "PISODA_ReadJumper( )")
            Exit Sub
        End If

        If (Jumper And &H4) <> 0 Then
            rdbCH1_UP.Checked = True
        Else
            rdbCH1_BP.Checked = True
        End If
        If (Jumper And &H2) <> 0 Then
            rdbCH1_5V.Checked = True
        Else
            rdbCH1_10V.Checked = True
        End If
        If (Jumper And &H1) <> 0 Then
            rdbCH1_4_20mA.Checked = True
        Else
            rdbCH1_0_20mA.Checked = True
        End If
        ' mA output is offered only when both the unipolar and 5 V bits are set. For example, &H07
        ' allows it, while &H03 disables it and forces volts.
        If (Jumper And &H6) = &H6 Then
            rdbCH1_OutputV.Enabled = True
            rdbCH1_OutputmA.Enabled = True
        Else
            rdbCH1_OutputV.Checked = True
            rdbCH1_OutputmA.Enabled = False
        End If

        If (Jumper And &H20) <> 0 Then
            rdbCH2_UP.Checked = True
        Else
            rdbCH2_BP.Checked = True
        End If
        If (Jumper And &H10) <> 0 Then
            rdbCH2_5V.Checked = True
        Else
            rdbCH2_10V.Checked = True
        End If
        If (Jumper And &H8) <> 0 Then
            rdbCH2_4_20mA.Checked = True
        Else
            rdbCH2_0_20mA.Checked = True
        End If
        ' Channel 2 uses the same rule with bits &H20 and &H10, so &H38 allows mA output.
        If (Jumper And &H30) = &H30 Then
            rdbCH2_OutputV.Enabled = True
            rdbCH2_OutputmA.Enabled = True
        Else
            rdbCH2_OutputV.Checked = True
            rdbCH2_OutputmA.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Changing boards re-reads the jumpers and updates Board, so later outputs go to the new
    ''' board.
    ''' </summary>
    Private Sub nudActiveBoard_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudActiveBoard.ValueChanged
        btnRefresh_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Closes each board that was activated at load.
    ''' </summary>
    Private Sub Form1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If TotalBoard > 0 Then
            For i As Byte = 0 To TotalBoard - 1
                ret = PISODA_CloseBoard(i)
            Next
        End If
    End Sub

    Private Sub btnCH1_Output_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCH1_Output.Click
        Dim Channel As Byte, OutputType As Byte

        If rdbCH1_OutputV.Checked Then
            ' OutputType 0 selects volts and 1 selects mA.
            OutputType = 0
        Else
            OutputType = 1
        End If
        Channel = 1
        ' Val reads only the leading number in the text, so an empty or non-numeric entry sends 0.
        ret = PISODA_DA(Board, Channel, OutputType, Val(tbxCH1_Output.Text))
        If ret <> 0 Then
            MsgBox("Error Code:" & ret, MsgBoxStyle.Critical, "PISODA_DA( )")
        End If
    End Sub

    Private Sub btnCH2_Output_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCH2_Output.Click
        Dim Channel As Byte, OutputType As Byte

        If rdbCH2_OutputV.Checked Then
            OutputType = 0
        Else
            OutputType = 1
        End If
        Channel = 2
        ret = PISODA_DA(Board, Channel, OutputType, Val(tbxCH2_Output.Text))
        If ret <> 0 Then
            MsgBox("Error Code:" & ret, MsgBoxStyle.Critical, "PISODA_DA( )")
        End If
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
End Class
