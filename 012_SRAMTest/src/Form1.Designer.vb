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
        Me.btnRead = New System.Windows.Forms.Button
        Me.btnWrite = New System.Windows.Forms.Button
        Me.lblSRAMRead = New System.Windows.Forms.Label
        Me.tbxSRAMWrite = New System.Windows.Forms.TextBox
        Me.label7 = New System.Windows.Forms.Label
        Me.label6 = New System.Windows.Forms.Label
        Me.label5 = New System.Windows.Forms.Label
        Me.nudOffset = New System.Windows.Forms.NumericUpDown
        Me.label4 = New System.Windows.Forms.Label
        Me.nudMode = New System.Windows.Forms.NumericUpDown
        Me.label3 = New System.Windows.Forms.Label
        Me.nudActiveBoard = New System.Windows.Forms.NumericUpDown
        Me.label2 = New System.Windows.Forms.Label
        Me.lblTotalBoard = New System.Windows.Forms.Label
        Me.label1 = New System.Windows.Forms.Label
        CType(Me.nudOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudActiveBoard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnRead
        '
        Me.btnRead.Location = New System.Drawing.Point(132, 137)
        Me.btnRead.Name = "btnRead"
        Me.btnRead.Size = New System.Drawing.Size(113, 23)
        Me.btnRead.TabIndex = 29
        Me.btnRead.Text = "Read SRAM"
        Me.btnRead.UseVisualStyleBackColor = True
        '
        'btnWrite
        '
        Me.btnWrite.Location = New System.Drawing.Point(12, 137)
        Me.btnWrite.Name = "btnWrite"
        Me.btnWrite.Size = New System.Drawing.Size(113, 23)
        Me.btnWrite.TabIndex = 28
        Me.btnWrite.Text = "Write SRAM"
        Me.btnWrite.UseVisualStyleBackColor = True
        '
        'lblSRAMRead
        '
        Me.lblSRAMRead.AutoSize = True
        Me.lblSRAMRead.Location = New System.Drawing.Point(173, 105)
        Me.lblSRAMRead.Name = "lblSRAMRead"
        Me.lblSRAMRead.Size = New System.Drawing.Size(43, 12)
        Me.lblSRAMRead.TabIndex = 27
        Me.lblSRAMRead.Text = "EMPTY"
        '
        'tbxSRAMWrite
        '
        Me.tbxSRAMWrite.Location = New System.Drawing.Point(55, 102)
        Me.tbxSRAMWrite.Name = "tbxSRAMWrite"
        Me.tbxSRAMWrite.Size = New System.Drawing.Size(70, 22)
        Me.tbxSRAMWrite.TabIndex = 26
        Me.tbxSRAMWrite.Text = "a5a5a5a5"
        '
        'label7
        '
        Me.label7.AutoSize = True
        Me.label7.Location = New System.Drawing.Point(132, 105)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(35, 12)
        Me.label7.TabIndex = 25
        Me.label7.Text = "Read :"
        '
        'label6
        '
        Me.label6.AutoSize = True
        Me.label6.Location = New System.Drawing.Point(12, 105)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(37, 12)
        Me.label6.TabIndex = 24
        Me.label6.Text = "Write :"
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.Location = New System.Drawing.Point(12, 81)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(98, 12)
        Me.label5.TabIndex = 23
        Me.label5.Text = "SRAM Data (HEX )"
        '
        'nudOffset
        '
        Me.nudOffset.Location = New System.Drawing.Point(207, 38)
        Me.nudOffset.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudOffset.Name = "nudOffset"
        Me.nudOffset.Size = New System.Drawing.Size(38, 22)
        Me.nudOffset.TabIndex = 22
        Me.nudOffset.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(132, 40)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(64, 12)
        Me.label4.TabIndex = 21
        Me.label4.Text = "R/W Offset :"
        '
        'nudMode
        '
        Me.nudMode.Location = New System.Drawing.Point(87, 38)
        Me.nudMode.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudMode.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudMode.Name = "nudMode"
        Me.nudMode.Size = New System.Drawing.Size(38, 22)
        Me.nudMode.TabIndex = 20
        Me.nudMode.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(12, 40)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(44, 12)
        Me.label3.TabIndex = 19
        Me.label3.Text = "MODE :"
        '
        'nudActiveBoard
        '
        Me.nudActiveBoard.Location = New System.Drawing.Point(207, 7)
        Me.nudActiveBoard.Name = "nudActiveBoard"
        Me.nudActiveBoard.Size = New System.Drawing.Size(39, 22)
        Me.nudActiveBoard.TabIndex = 18
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(131, 9)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(70, 12)
        Me.label2.TabIndex = 17
        Me.label2.Text = "ActiveBoard :"
        '
        'lblTotalBoard
        '
        Me.lblTotalBoard.AutoSize = True
        Me.lblTotalBoard.Location = New System.Drawing.Point(82, 9)
        Me.lblTotalBoard.Name = "lblTotalBoard"
        Me.lblTotalBoard.Size = New System.Drawing.Size(43, 12)
        Me.lblTotalBoard.TabIndex = 16
        Me.lblTotalBoard.Text = "EMPTY"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(12, 9)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(64, 12)
        Me.label1.TabIndex = 15
        Me.label1.Text = "TotalBoard :"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(256, 169)
        Me.Controls.Add(Me.btnRead)
        Me.Controls.Add(Me.btnWrite)
        Me.Controls.Add(Me.lblSRAMRead)
        Me.Controls.Add(Me.tbxSRAMWrite)
        Me.Controls.Add(Me.label7)
        Me.Controls.Add(Me.label6)
        Me.Controls.Add(Me.label5)
        Me.Controls.Add(Me.nudOffset)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.nudMode)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.nudActiveBoard)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.lblTotalBoard)
        Me.Controls.Add(Me.label1)
        Me.Name = "Form1"
        Me.Text = "PCI-M512 SRAM Test"
        CType(Me.nudOffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudActiveBoard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents btnRead As System.Windows.Forms.Button
    Private WithEvents btnWrite As System.Windows.Forms.Button
    Private WithEvents lblSRAMRead As System.Windows.Forms.Label
    Private WithEvents tbxSRAMWrite As System.Windows.Forms.TextBox
    Private WithEvents label7 As System.Windows.Forms.Label
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents nudOffset As System.Windows.Forms.NumericUpDown
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents nudMode As System.Windows.Forms.NumericUpDown
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents nudActiveBoard As System.Windows.Forms.NumericUpDown
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents lblTotalBoard As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label

End Class
