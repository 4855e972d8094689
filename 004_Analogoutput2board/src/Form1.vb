''' <summary>
''' Sets up one or two analog output boards through the PISODA_ driver calls and sends output values
''' to them. On load it counts the boards, activates each one, disables the second board's group
''' when there is only one board, and then runs the refresh handler. Refresh reads each board's
''' jumper byte and sets the radio buttons from it. Those radio buttons then choose the output type
''' that the four output buttons pass to PISODA_DA. Closing the form closes every board, using the
''' TotalBoard count stored at load. Board and ret are shared fields that each handler overwrites.
''' </summary>
Public Class Form1
    Dim ret As Short
    Dim Board As Byte
    Dim TotalBoard As Byte

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Byte

        ' With zero boards the form shows a message and closes, and Exit Sub skips the rest of the
        ' setup.
        TotalBoard = PISODA_TotalBoard()
        If (TotalBoard = 0) Then
            MsgBox("Can't find any PISO-DA2 card!", MsgBoxStyle.Critical, "Error Massage")
            Close()
            Exit Sub
        End If
        lblTotalBoard.Text = TotalBoard.ToString()

        ' Initial all board
        If (TotalBoard > 0) Then
            For i = 0 To (TotalBoard - 1)
                ret = PISODA_ActiveBoard(i)
            Next i
        End If

        If (TotalBoard = 1) Then
            ' The refresh handler checks the same count (TotalBoard <> 1) and then skips reading
            ' board 1.
            gbxBoard2.Enabled = False
        End If

        ' Uses the refresh handler to fill the radio buttons from the jumpers as soon as the form
        ' opens.
        btnRefresh_Click(sender, e)

    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        Dim JumperSetting As Byte
        Dim ret As Short

        JumperSetting = 0
        Board = 0
        ' Board 0 is read first. If that read fails, the handler exits before it reads board 1.
        ret = PISODA_ReadJumper(Board, JumperSetting)
        If (ret <> 0) Then
            MsgBox("Error Code: " + Str(ret), MsgBoxStyle.Critical, "PISODA_ReadJumper( )")
            Exit Sub
        End If

        ' Bits 0 to 2 describe channel 1: 4 selects UP or BP, 2 selects 5V or 10V, and 1 selects
        ' 4mA or 0mA. Bits 3 to 5 describe channel 2 in the same order, using 32, 16 and 8.
        If (JumperSetting And 4) Then
            rdbB1CH1_UP.Checked = True
        Else
            rdbB1CH1_BP.Checked = True
        End If

        If (JumperSetting And 2) Then
            rdbB1CH1_5V.Checked = True
        Else
            rdbB1CH1_10V.Checked = True
        End If

        If (JumperSetting And 1) Then
            rdbB1CH1_4mA.Checked = True
        Else
            rdbB1CH1_0mA.Checked = True
        End If

        ' The mA choice is enabled only when both bit 2 (UP) and bit 1 (5V) are set. Otherwise
        ' the V button is checked and the mA button disabled.
        If ((JumperSetting And &H6) = &H6) Then
            rdbB1CH1_OutputV.Enabled = True
            rdbB1CH1_OutputmA.Enabled = True
        Else
            rdbB1CH1_OutputV.Checked = True
            rdbB1CH1_OutputmA.Enabled = False
        End If

        If (JumperSetting And 32) Then
            rdbB1CH2_UP.Checked = True
        Else
            rdbB1CH2_BP.Checked = True
        End If

        If (JumperSetting And 16) Then
            rdbB1CH2_5V.Checked = True
        Else
            rdbB1CH2_10V.Checked = True
        End If

        If (JumperSetting And 8) Then
            rdbB1CH2_4mA.Checked = True
        Else
            rdbB1CH2_0mA.Checked = True
        End If

        ' For example, with JumperSetting = 22 (16+4+2), channel 1 is UP and 5V, so 22 And 6 = 6
        ' and the mA button is enabled. For channel 2, 22 And &H30 = &H10, so V is forced on and
        ' mA is disabled.
        If ((JumperSetting And &H30) = &H30) Then
            rdbB1CH2_OutputV.Enabled = True
            rdbB1CH2_OutputmA.Enabled = True
        Else
            rdbB1CH2_OutputV.Checked = True
            rdbB1CH2_OutputmA.Enabled = False
        End If

        ' Only board index 1 is read after board 0. A count of zero never reaches this point,
        ' because the load handler closes the form first.
        If (TotalBoard <> 1) Then
            JumperSetting = 0
            Board = 1
            ret = PISODA_ReadJumper(Board, JumperSetting)
            If (ret <> 0) Then
                MsgBox("Error Code: " + Str(ret), MsgBoxStyle.Critical, "PISODA_ReadJumper( )")
                Exit Sub
            End If
            If (JumperSetting And 4) Then
                rdbB2CH1_UP.Checked = True
            Else
                rdbB2CH1_BP.Checked = True
            End If

            If (JumperSetting And 2) Then
                rdbB2CH1_5V.Checked = True
            Else
                rdbB2CH1_10V.Checked = True
            End If

            If (JumperSetting And 1) Then
                rdbB2CH1_4mA.Checked = True
            Else
                rdbB2CH1_0mA.Checked = True
            End If

            If ((JumperSetting And &H6) = &H6) Then
                rdbB2CH1_OutputV.Enabled = True
                rdbB2CH1_OutputmA.Enabled = True
            Else
                rdbB2CH1_OutputV.Checked = True
                rdbB2CH1_OutputmA.Enabled = False
            End If

            If (JumperSetting And 32) Then
                rdbB2CH2_UP.Checked = True
            Else
                rdbB2CH2_BP.Checked = True
            End If

            If (JumperSetting And 16) Then
                rdbB2CH2_5V.Checked = True
            Else
                rdbB2CH2_10V.Checked = True
            End If

            If (JumperSetting And 8) Then
                rdbB2CH2_4mA.Checked = True
            Else
                rdbB2CH2_0mA.Checked = True
            End If

            If ((JumperSetting And &H30) = &H30) Then
                rdbB2CH2_OutputV.Enabled = True
                rdbB2CH2_OutputmA.Enabled = True
            Else
                rdbB2CH2_OutputV.Checked = True
                rdbB2CH2_OutputmA.Enabled = False
            End If

        End If

    End Sub

    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Dim i As Byte
        ' Mirrors the activation loop at load, using the same indices. A count of zero skips the
        ' loop.
        If (TotalBoard > 0) Then
            For i = 0 To (TotalBoard - 1)
                ret = PISODA_CloseBoard(i)
            Next i
        End If
    End Sub

    Private Sub btnB1CH1_Output_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnB1CH1_Output.Click
        Dim Channel, OutputType As Byte

        ' OutputType 0 means voltage and 1 means current. The refresh handler disables the mA
        ' button and checks V whenever the jumpers lack both UP and 5V, so in that case only 0 is
        ' sent.
        If (rdbB1CH1_OutputV.Checked = True) Then
            OutputType = 0
        Else
            OutputType = 1
        End If

        ' Channel numbers start at 1, while board indices start at 0.
        Channel = 1
        Board = 0
        ' Val reads the leading number in the text. For example, "2.5V" gives 2.5, and empty or
        ' non-numeric text gives 0, which is then sent to the output.
        ret = PISODA_DA(Board, Channel, OutputType, Val(txbB1CH1_Output.Text))
        If (ret <> 0) Then
            MsgBox("Error Code:" & ret, MsgBoxStyle.Critical, "PISODA_DA( )")
        End If

    End Sub

    ''' <summary>
    ''' Same steps as the channel 1 handler, for board 0 channel 2. The V/mA choice comes from bits
    ''' 3 to 5 of the jumpers.
    ''' </summary>
    Private Sub btnB1CH2_Output_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnB1CH2_Output.Click
        Dim Channel, OutputType As Byte

        If (rdbB1CH2_OutputV.Checked = True) Then
            OutputType = 0
        Else
            OutputType = 1
        End If

        Channel = 2
        Board = 0
        ret = PISODA_DA(Board, Channel, OutputType, Val(txbB1CH2_Output.Text))
        If (ret <> 0) Then
            MsgBox("Error Code:" & ret, MsgBoxStyle.Critical, "PISODA_DA( )")
        End If

    End Sub

    ''' <summary>
    ''' Targets board index 1. Its group box is disabled when only one board was found, so this
    ''' handler runs only when there are two boards.
    ''' </summary>
    Private Sub btnB2CH1_Output_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnB2CH1_Output.Click
        Dim Channel, OutputType As Byte

        If (rdbB2CH1_OutputV.Checked = True) Then
            OutputType = 0
        Else
            OutputType = 1
        End If

        Channel = 1
        Board = 1
        ret = PISODA_DA(Board, Channel, OutputType, Val(txbB2CH1_Output.Text))
        If (ret <> 0) Then
            MsgBox("Error Code:" & ret, MsgBoxStyle.Critical, "PISODA_DA( )")
        End If

    End Sub

    Private Sub btnB2CH2_Output_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnB2CH2_Output.Click
        Dim Channel, OutputType As Byte

        If (rdbB2CH2_OutputV.Checked = True) Then
            OutputType = 0
        Else
            OutputType = 1
        End If

        Channel = 2
        Board = 1
        ret = PISODA_DA(Board, Channel, OutputType, Val(txbB2CH2_Output.Text))
        If (ret <> 0) Then
            MsgBox("Error Code:" & ret, MsgBoxStyle.Critical, "PISODA_DA( )")
        End If

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Close raises FormClosed, and that handler closes the boards.
        Close()
    End Sub
End Class
