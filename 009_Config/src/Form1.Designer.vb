<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.groupBox2 = New System.Windows.Forms.GroupBox
        Me.label5 = New System.Windows.Forms.Label
        Me.label6 = New System.Windows.Forms.Label
        Me.lblSubDevice = New System.Windows.Forms.Label
        Me.label7 = New System.Windows.Forms.Label
        Me.lblSubVendor = New System.Windows.Forms.Label
        Me.label8 = New System.Windows.Forms.Label
        Me.lblDevice = New System.Windows.Forms.Label
        Me.lblVendor = New System.Windows.Forms.Label
        Me.groupBox1 = New System.Windows.Forms.GroupBox
        Me.lblBoardVer = New System.Windows.Forms.Label
        Me.label9 = New System.Windows.Forms.Label
        Me.label3 = New System.Windows.Forms.Label
        Me.lblShortSub = New System.Windows.Forms.Label
        Me.lblDllVer = New System.Windows.Forms.Label
        Me.label4 = New System.Windows.Forms.Label
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnGetConfig = New System.Windows.Forms.Button
        Me.nudActiveBoard = New System.Windows.Forms.NumericUpDown
        Me.label2 = New System.Windows.Forms.Label
        Me.lblTotalBoard = New System.Windows.Forms.Label
        Me.label1 = New System.Windows.Forms.Label
        Me.groupBox2.SuspendLayout()
        Me.groupBox1.SuspendLayout()
        CType(Me.nudActiveBoard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'groupBox2
        '
        Me.groupBox2.Controls.Add(Me.label5)
        Me.groupBox2.Controls.Add(Me.label6)
        Me.groupBox2.Controls.Add(Me.lblSubDevice)
        Me.groupBox2.Controls.Add(Me.label7)
        Me.groupBox2.Controls.Add(Me.lblSubVendor)
        Me.groupBox2.Controls.Add(Me.label8)
        Me.groupBox2.Controls.Add(Me.lblDevice)
        Me.groupBox2.Controls.Add(Me.lblVendor)
        Me.groupBox2.Location = New System.Drawing.Point(172, 40)
        Me.groupBox2.Name = "groupBox2"
        Me.groupBox2.Size = New System.Drawing.Size(141, 152)
        Me.groupBox2.TabIndex = 27
        Me.groupBox2.TabStop = False
        Me.groupBox2.Text = "ID Test"
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.Location = New System.Drawing.Point(6, 18)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(46, 12)
        Me.label5.TabIndex = 10
        Me.label5.Text = "Vendor :"
        '
        'label6
        '
        Me.label6.AutoSize = True
        Me.label6.Location = New System.Drawing.Point(6, 45)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(43, 12)
        Me.label6.TabIndex = 11
        Me.label6.Text = "Device :"
        '
        'lblSubDevice
        '
        Me.lblSubDevice.AutoSize = True
        Me.lblSubDevice.Location = New System.Drawing.Point(82, 99)
        Me.lblSubDevice.Name = "lblSubDevice"
        Me.lblSubDevice.Size = New System.Drawing.Size(36, 12)
        Me.lblSubDevice.TabIndex = 17
        Me.lblSubDevice.Text = "Empty"
        '
        'label7
        '
        Me.label7.AutoSize = True
        Me.label7.Location = New System.Drawing.Point(6, 72)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(67, 12)
        Me.label7.TabIndex = 12
        Me.label7.Text = "Sub Vendor :"
        '
        'lblSubVendor
        '
        Me.lblSubVendor.AutoSize = True
        Me.lblSubVendor.Location = New System.Drawing.Point(82, 72)
        Me.lblSubVendor.Name = "lblSubVendor"
        Me.lblSubVendor.Size = New System.Drawing.Size(36, 12)
        Me.lblSubVendor.TabIndex = 16
        Me.lblSubVendor.Text = "Empty"
        '
        'label8
        '
        Me.label8.AutoSize = True
        Me.label8.Location = New System.Drawing.Point(6, 99)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(64, 12)
        Me.label8.TabIndex = 13
        Me.label8.Text = "Sub Device :"
        '
        'lblDevice
        '
        Me.lblDevice.AutoSize = True
        Me.lblDevice.Location = New System.Drawing.Point(82, 45)
        Me.lblDevice.Name = "lblDevice"
        Me.lblDevice.Size = New System.Drawing.Size(36, 12)
        Me.lblDevice.TabIndex = 15
        Me.lblDevice.Text = "Empty"
        '
        'lblVendor
        '
        Me.lblVendor.AutoSize = True
        Me.lblVendor.Location = New System.Drawing.Point(82, 18)
        Me.lblVendor.Name = "lblVendor"
        Me.lblVendor.Size = New System.Drawing.Size(36, 12)
        Me.lblVendor.TabIndex = 14
        Me.lblVendor.Text = "Empty"
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.lblBoardVer)
        Me.groupBox1.Controls.Add(Me.label9)
        Me.groupBox1.Controls.Add(Me.label3)
        Me.groupBox1.Controls.Add(Me.lblShortSub)
        Me.groupBox1.Controls.Add(Me.lblDllVer)
        Me.groupBox1.Controls.Add(Me.label4)
        Me.groupBox1.Location = New System.Drawing.Point(14, 40)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(141, 152)
        Me.groupBox1.TabIndex = 26
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "DLL Test"
        '
        'lblBoardVer
        '
        Me.lblBoardVer.AutoSize = True
        Me.lblBoardVer.Location = New System.Drawing.Point(76, 72)
        Me.lblBoardVer.Name = "lblBoardVer"
        Me.lblBoardVer.Size = New System.Drawing.Size(36, 12)
        Me.lblBoardVer.TabIndex = 11
        Me.lblBoardVer.Text = "Empty"
        '
        'label9
        '
        Me.label9.AutoSize = True
        Me.label9.Location = New System.Drawing.Point(6, 72)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(60, 12)
        Me.label9.TabIndex = 10
        Me.label9.Text = "Board Ver :"
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(6, 18)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(57, 12)
        Me.label3.TabIndex = 6
        Me.label3.Text = "Short Sub :"
        '
        'lblShortSub
        '
        Me.lblShortSub.AutoSize = True
        Me.lblShortSub.Location = New System.Drawing.Point(76, 18)
        Me.lblShortSub.Name = "lblShortSub"
        Me.lblShortSub.Size = New System.Drawing.Size(36, 12)
        Me.lblShortSub.TabIndex = 7
        Me.lblShortSub.Text = "Empty"
        '
        'lblDllVer
        '
        Me.lblDllVer.AutoSize = True
        Me.lblDllVer.Location = New System.Drawing.Point(76, 45)
        Me.lblDllVer.Name = "lblDllVer"
        Me.lblDllVer.Size = New System.Drawing.Size(36, 12)
        Me.lblDllVer.TabIndex = 8
        Me.lblDllVer.Text = "Empty"
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(6, 45)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(45, 12)
        Me.label4.TabIndex = 9
        Me.label4.Text = "Dll Ver :"
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(172, 211)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(141, 27)
        Me.btnExit.TabIndex = 25
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnGetConfig
        '
        Me.btnGetConfig.Location = New System.Drawing.Point(14, 211)
        Me.btnGetConfig.Name = "btnGetConfig"
        Me.btnGetConfig.Size = New System.Drawing.Size(141, 27)
        Me.btnGetConfig.TabIndex = 24
        Me.btnGetConfig.Text = "Get Config"
        Me.btnGetConfig.UseVisualStyleBackColor = True
        '
        'nudActiveBoard
        '
        Me.nudActiveBoard.Location = New System.Drawing.Point(274, 7)
        Me.nudActiveBoard.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudActiveBoard.Name = "nudActiveBoard"
        Me.nudActiveBoard.Size = New System.Drawing.Size(39, 22)
        Me.nudActiveBoard.TabIndex = 23
        Me.nudActiveBoard.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(198, 9)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(70, 12)
        Me.label2.TabIndex = 22
        Me.label2.Text = "ActiveBoard :"
        '
        'lblTotalBoard
        '
        Me.lblTotalBoard.AutoSize = True
        Me.lblTotalBoard.Location = New System.Drawing.Point(82, 9)
        Me.lblTotalBoard.Name = "lblTotalBoard"
        Me.lblTotalBoard.Size = New System.Drawing.Size(43, 12)
        Me.lblTotalBoard.TabIndex = 21
        Me.lblTotalBoard.Text = "EMPTY"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(12, 9)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(64, 12)
        Me.label1.TabIndex = 20
        Me.label1.Text = "TotalBoard :"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(327, 249)
        Me.Controls.Add(Me.groupBox2)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnGetConfig)
        Me.Controls.Add(Me.nudActiveBoard)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.lblTotalBoard)
        Me.Controls.Add(Me.label1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.groupBox2.ResumeLayout(False)
        Me.groupBox2.PerformLayout()
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        CType(Me.nudActiveBoard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents groupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents lblSubDevice As System.Windows.Forms.Label
    Private WithEvents label7 As System.Windows.Forms.Label
    Private WithEvents lblSubVendor As System.Windows.Forms.Label
    Private WithEvents label8 As System.Windows.Forms.Label
    Private WithEvents lblDevice As System.Windows.Forms.Label
    Private WithEvents lblVendor As System.Windows.Forms.Label
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents lblBoardVer As System.Windows.Forms.Label
    Private WithEvents label9 As System.Windows.Forms.Label
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents lblShortSub As System.Windows.Forms.Label
    Private WithEvents lblDllVer As System.Windows.Forms.Label
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents btnExit As System.Windows.Forms.Button
    Private WithEvents btnGetConfig As System.Windows.Forms.Button
    Private WithEvents nudActiveBoard As System.Windows.Forms.NumericUpDown
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents lblTotalBoard As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label

End Class
