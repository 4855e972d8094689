<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lxbShow = New System.Windows.Forms.ListBox()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnActive = New System.Windows.Forms.Button()
        Me.cbxActiveBoard = New System.Windows.Forms.ComboBox()
        Me.lblTotalBoard_PISO_730A = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblTotalBoard_PISO_730 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lxbShow
        '
        Me.lxbShow.FormattingEnabled = True
        Me.lxbShow.ItemHeight = 12
        Me.lxbShow.Items.AddRange(New Object() {"Please connect the CON2 with CON3"})
        Me.lxbShow.Location = New System.Drawing.Point(14, 49)
        Me.lxbShow.Name = "lxbShow"
        Me.lxbShow.Size = New System.Drawing.Size(365, 256)
        Me.lxbShow.TabIndex = 49
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(304, 306)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 48
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnActive
        '
        Me.btnActive.Enabled = False
        Me.btnActive.Location = New System.Drawing.Point(14, 307)
        Me.btnActive.Name = "btnActive"
        Me.btnActive.Size = New System.Drawing.Size(75, 23)
        Me.btnActive.TabIndex = 47
        Me.btnActive.Text = "Active"
        Me.btnActive.UseVisualStyleBackColor = True
        '
        'cbxActiveBoard
        '
        Me.cbxActiveBoard.FormattingEnabled = True
        Me.cbxActiveBoard.Location = New System.Drawing.Point(258, 18)
        Me.cbxActiveBoard.Name = "cbxActiveBoard"
        Me.cbxActiveBoard.Size = New System.Drawing.Size(121, 20)
        Me.cbxActiveBoard.TabIndex = 516
        '
        'lblTotalBoard_PISO_730A
        '
        Me.lblTotalBoard_PISO_730A.AutoSize = True
        Me.lblTotalBoard_PISO_730A.Location = New System.Drawing.Point(123, 21)
        Me.lblTotalBoard_PISO_730A.Name = "lblTotalBoard_PISO_730A"
        Me.lblTotalBoard_PISO_730A.Size = New System.Drawing.Size(43, 12)
        Me.lblTotalBoard_PISO_730A.TabIndex = 515
        Me.lblTotalBoard_PISO_730A.Text = "EMPTY"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(52, 21)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(65, 12)
        Me.Label71.TabIndex = 514
        Me.Label71.Text = "PISO-730A :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(182, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 12)
        Me.Label3.TabIndex = 513
        Me.Label3.Text = "ActiveBoard"
        '
        'lblTotalBoard_PISO_730
        '
        Me.lblTotalBoard_PISO_730.AutoSize = True
        Me.lblTotalBoard_PISO_730.Location = New System.Drawing.Point(123, 9)
        Me.lblTotalBoard_PISO_730.Name = "lblTotalBoard_PISO_730"
        Me.lblTotalBoard_PISO_730.Size = New System.Drawing.Size(43, 12)
        Me.lblTotalBoard_PISO_730.TabIndex = 512
        Me.lblTotalBoard_PISO_730.Text = "EMPTY"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 12)
        Me.Label1.TabIndex = 511
        Me.Label1.Text = "Found   PISO-730    :"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(393, 333)
        Me.Controls.Add(Me.cbxActiveBoard)
        Me.Controls.Add(Me.lblTotalBoard_PISO_730A)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblTotalBoard_PISO_730)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lxbShow)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnActive)
        Me.Name = "Form1"
        Me.Text = "PISO-730 & PISO-730A Interrupt Test"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lxbShow As System.Windows.Forms.ListBox
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnActive As System.Windows.Forms.Button
    Friend WithEvents cbxActiveBoard As System.Windows.Forms.ComboBox
    Friend WithEvents lblTotalBoard_PISO_730A As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblTotalBoard_PISO_730 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
