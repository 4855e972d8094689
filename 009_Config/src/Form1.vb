''' <summary>
''' Shows identification details for one PCI-M512 board chosen by number. On load, the count of
''' detected boards sets the range of the board selector. The config button initializes the driver,
''' reads the IDs and version of the selected board, shows them, then closes that board. All boards
''' are closed when the form closes. The class fields are scratch variables reused by these
''' handlers.
''' </summary>
Public Class Form1
    Dim nA As Short, nB As Short, nC As Short
    Dim i As Integer, dwBoardNo As Integer, dwVendorId As Integer, dwDeviceId As Integer, dwSubVendorId As Integer, dwSubDeviceId As Integer
    Dim rtn As Integer

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub Form1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        PCIM512.PCIM512_CloseAll()
    End Sub

    Private Sub btnGetConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetConfig.Click
        nA = 1
        nB = 3
        nC = PCIM512.PCIM512_ShortSub(nA, nB)
        lblShortSub.Text = nC.ToString

        i = PCIM512.PCIM512_GetDllVersion()
        ' Base-16 text without a prefix, so 255 shows as "ff".
        lblDllVer.Text = Convert.ToString(i, 16)

        i = PCIM512.PCIM512_DriverInit()
        ' Any nonzero result stops here, before any board is opened or read.
        If Not i = 0 Then
            MessageBox.Show("DriverInit error!!!")
            Exit Sub
        End If

        ' The selector value is a Decimal; it is passed as the 1-based board number.
        dwBoardNo = Convert.ToInt32(nudActiveBoard.Value)
        dwVendorId = 0
        dwDeviceId = 0
        dwSubVendorId = 0
        dwSubDeviceId = 0
        i = PCIM512.PCIM512_ReadBoardId(dwBoardNo, dwVendorId, dwDeviceId, dwSubVendorId, dwSubDeviceId)

        rtn = PCIM512.PCIM512_ReadBoardVersion(dwBoardNo)
        ' A result of 0 selects the "(U)" label; any other value gives the plain name.
        If rtn = 0 Then
            lblBoardVer.Text = "PCI-M512(U)"
        Else
            lblBoardVer.Text = "PCI-M512"
        End If

        lblVendor.Text = Convert.ToString(dwVendorId, 16)
        lblDevice.Text = Convert.ToString(dwDeviceId, 16)
        lblSubVendor.Text = Convert.ToString(dwSubVendorId, 16)
        lblSubDevice.Text = Convert.ToString(dwSubDeviceId, 16)
        PCIM512.PCIM512_CloseBoard(dwBoardNo)
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        i = PCIM512.PCIM512_DetectBoards()
        If i = 0 Then
            MessageBox.Show("Can't Found any PCI-M512")
            Me.Close()
        End If
        lblTotalBoard.Text = i.ToString()
        ' The selector is limited to 1 through the detected count, so with 3 boards only 1, 2 and
        ' 3 can be chosen.
        nudActiveBoard.Maximum = i
        nudActiveBoard.Minimum = 1
    End Sub
End Class
