Namespace Event_APC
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
        Me.components = New System.ComponentModel.Container
        Me.cbxActiveBoard = New System.Windows.Forms.ComboBox
        Me.lblTotalBoard_PISO_730A = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblTotalBoard_PISO_730 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lxbShow = New System.Windows.Forms.ListBox
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnActive = New System.Windows.Forms.Button
        Me.btnInterrupt = New System.Windows.Forms.Button
        Me.lblTimes = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblInterruptTimes = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'cbxActiveBoard
        '
        Me.cbxActiveBoard.FormattingEnabled = True
        Me.cbxActiveBoard.Location = New System.Drawing.Point(256, 19)
        Me.cbxActiveBoard.Name = "cbxActiveBoard"
        Me.cbxActiveBoard.Size = New System.Drawing.Size(121, 20)
        Me.cbxActiveBoard.TabIndex = 525
        '
        'lblTotalBoard_PISO_730A
        '
        Me.lblTotalBoard_PISO_730A.AutoSize = True
        Me.lblTotalBoard_PISO_730A.Location = New System.Drawing.Point(121, 22)
        Me.lblTotalBoard_PISO_730A.Name = "lblTotalBoard_PISO_730A"
        Me.lblTotalBoard_PISO_730A.Size = New System.Drawing.Size(43, 12)
        Me.lblTotalBoard_PISO_730A.TabIndex = 524
        Me.lblTotalBoard_PISO_730A.Text = "EMPTY"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(50, 22)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(65, 12)
        Me.Label71.TabIndex = 523
        Me.Label71.Text = "PISO-730A :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(180, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 12)
        Me.Label3.TabIndex = 522
        Me.Label3.Text = "ActiveBoard"
        '
        'lblTotalBoard_PISO_730
        '
        Me.lblTotalBoard_PISO_730.AutoSize = True
        Me.lblTotalBoard_PISO_730.Location = New System.Drawing.Point(121, 10)
        Me.lblTotalBoard_PISO_730.Name = "lblTotalBoard_PISO_730"
        Me.lblTotalBoard_PISO_730.Size = New System.Drawing.Size(43, 12)
        Me.lblTotalBoard_PISO_730.TabIndex = 521
        Me.lblTotalBoard_PISO_730.Text = "EMPTY"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 12)
        Me.Label1.TabIndex = 520
        Me.Label1.Text = "Found   PISO-730    :"
        '
        'lxbShow
        '
        Me.lxbShow.FormattingEnabled = True
        Me.lxbShow.ItemHeight = 12
        Me.lxbShow.Items.AddRange(New Object() {"Use interrupt to call function", "Please connect the CON2 with CON3"})
        Me.lxbShow.Location = New System.Drawing.Point(12, 50)
        Me.lxbShow.Name = "lxbShow"
        Me.lxbShow.Size = New System.Drawing.Size(365, 112)
        Me.lxbShow.TabIndex = 519
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(304, 214)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 518
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnActive
        '
        Me.btnActive.Enabled = False
        Me.btnActive.Location = New System.Drawing.Point(14, 215)
        Me.btnActive.Name = "btnActive"
        Me.btnActive.Size = New System.Drawing.Size(75, 23)
        Me.btnActive.TabIndex = 517
        Me.btnActive.Text = "Active"
        Me.btnActive.UseVisualStyleBackColor = True
        '
        'btnInterrupt
        '
        Me.btnInterrupt.Enabled = False
        Me.btnInterrupt.Location = New System.Drawing.Point(95, 215)
        Me.btnInterrupt.Name = "btnInterrupt"
        Me.btnInterrupt.Size = New System.Drawing.Size(99, 23)
        Me.btnInterrupt.TabIndex = 526
        Me.btnInterrupt.Text = "Simulate interrupt"
        Me.btnInterrupt.UseVisualStyleBackColor = True
        '
        'lblTimes
        '
        Me.lblTimes.AutoSize = True
        Me.lblTimes.Font = New System.Drawing.Font("PMingLiU", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTimes.Location = New System.Drawing.Point(141, 165)
        Me.lblTimes.Name = "lblTimes"
        Me.lblTimes.Size = New System.Drawing.Size(32, 35)
        Me.lblTimes.TabIndex = 527
        Me.lblTimes.Text = "0"
        '
        'Timer1
        '
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 180)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(122, 12)
        Me.Label4.TabIndex = 528
        Me.Label4.Text = "Run MyFunction Times :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(202, 180)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 12)
        Me.Label2.TabIndex = 529
        Me.Label2.Text = "Interrupt count :"
        '
        'lblInterruptTimes
        '
        Me.lblInterruptTimes.AutoSize = True
        Me.lblInterruptTimes.Font = New System.Drawing.Font("PMingLiU", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblInterruptTimes.Location = New System.Drawing.Point(298, 165)
        Me.lblInterruptTimes.Name = "lblInterruptTimes"
        Me.lblInterruptTimes.Size = New System.Drawing.Size(32, 35)
        Me.lblInterruptTimes.TabIndex = 530
        Me.lblInterruptTimes.Text = "0"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(387, 253)
        Me.Controls.Add(Me.lblInterruptTimes)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblTimes)
        Me.Controls.Add(Me.btnInterrupt)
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
        Me.Text = "PISO-730(A) EventAPC"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cbxActiveBoard As System.Windows.Forms.ComboBox
    Friend WithEvents lblTotalBoard_PISO_730A As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblTotalBoard_PISO_730 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lxbShow As System.Windows.Forms.ListBox
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnActive As System.Windows.Forms.Button
    Friend WithEvents btnInterrupt As System.Windows.Forms.Button
    Friend WithEvents lblTimes As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblInterruptTimes As System.Windows.Forms.Label

End Class
End Namespace
