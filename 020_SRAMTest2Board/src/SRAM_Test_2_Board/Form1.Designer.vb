Namespace SRAM_Test_2_Board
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
        Me.btnReadSRAM = New System.Windows.Forms.Button
        Me.btnWriteSRAM = New System.Windows.Forms.Button
        Me.groupBox2 = New System.Windows.Forms.GroupBox
        Me.lblSRAMRead2 = New System.Windows.Forms.Label
        Me.tbxSRAMWrite2 = New System.Windows.Forms.TextBox
        Me.label2 = New System.Windows.Forms.Label
        Me.label8 = New System.Windows.Forms.Label
        Me.label9 = New System.Windows.Forms.Label
        Me.nudOffset2 = New System.Windows.Forms.NumericUpDown
        Me.label10 = New System.Windows.Forms.Label
        Me.nudMode2 = New System.Windows.Forms.NumericUpDown
        Me.label11 = New System.Windows.Forms.Label
        Me.groupBox1 = New System.Windows.Forms.GroupBox
        Me.lblSRAMRead1 = New System.Windows.Forms.Label
        Me.tbxSRAMWrite1 = New System.Windows.Forms.TextBox
        Me.label7 = New System.Windows.Forms.Label
        Me.label6 = New System.Windows.Forms.Label
        Me.label5 = New System.Windows.Forms.Label
        Me.nudOffset1 = New System.Windows.Forms.NumericUpDown
        Me.label4 = New System.Windows.Forms.Label
        Me.nudMode1 = New System.Windows.Forms.NumericUpDown
        Me.label3 = New System.Windows.Forms.Label
        Me.groupBox2.SuspendLayout()
        CType(Me.nudOffset2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMode2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBox1.SuspendLayout()
        CType(Me.nudOffset1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMode1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnReadSRAM
        '
        Me.btnReadSRAM.Location = New System.Drawing.Point(265, 129)
        Me.btnReadSRAM.Name = "btnReadSRAM"
        Me.btnReadSRAM.Size = New System.Drawing.Size(247, 23)
        Me.btnReadSRAM.TabIndex = 7
        Me.btnReadSRAM.Text = "Read SRAM"
        Me.btnReadSRAM.UseVisualStyleBackColor = True
        '
        'btnWriteSRAM
        '
        Me.btnWriteSRAM.Location = New System.Drawing.Point(12, 129)
        Me.btnWriteSRAM.Name = "btnWriteSRAM"
        Me.btnWriteSRAM.Size = New System.Drawing.Size(247, 23)
        Me.btnWriteSRAM.TabIndex = 6
        Me.btnWriteSRAM.Text = "Write SRAM"
        Me.btnWriteSRAM.UseVisualStyleBackColor = True
        '
        'groupBox2
        '
        Me.groupBox2.Controls.Add(Me.lblSRAMRead2)
        Me.groupBox2.Controls.Add(Me.tbxSRAMWrite2)
        Me.groupBox2.Controls.Add(Me.label2)
        Me.groupBox2.Controls.Add(Me.label8)
        Me.groupBox2.Controls.Add(Me.label9)
        Me.groupBox2.Controls.Add(Me.nudOffset2)
        Me.groupBox2.Controls.Add(Me.label10)
        Me.groupBox2.Controls.Add(Me.nudMode2)
        Me.groupBox2.Controls.Add(Me.label11)
        Me.groupBox2.Location = New System.Drawing.Point(265, 12)
        Me.groupBox2.Name = "groupBox2"
        Me.groupBox2.Size = New System.Drawing.Size(247, 111)
        Me.groupBox2.TabIndex = 5
        Me.groupBox2.TabStop = False
        Me.groupBox2.Text = "Board 2"
        '
        'lblSRAMRead2
        '
        Me.lblSRAMRead2.AutoSize = True
        Me.lblSRAMRead2.Location = New System.Drawing.Point(167, 83)
        Me.lblSRAMRead2.Name = "lblSRAMRead2"
        Me.lblSRAMRead2.Size = New System.Drawing.Size(43, 12)
        Me.lblSRAMRead2.TabIndex = 21
        Me.lblSRAMRead2.Text = "EMPTY"
        '
        'tbxSRAMWrite2
        '
        Me.tbxSRAMWrite2.Location = New System.Drawing.Point(49, 80)
        Me.tbxSRAMWrite2.Name = "tbxSRAMWrite2"
        Me.tbxSRAMWrite2.Size = New System.Drawing.Size(70, 22)
        Me.tbxSRAMWrite2.TabIndex = 20
        Me.tbxSRAMWrite2.Text = "a5a5a5a5"
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(126, 83)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(35, 12)
        Me.label2.TabIndex = 19
        Me.label2.Text = "Read :"
        '
        'label8
        '
        Me.label8.AutoSize = True
        Me.label8.Location = New System.Drawing.Point(6, 83)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(37, 12)
        Me.label8.TabIndex = 18
        Me.label8.Text = "Write :"
        '
        'label9
        '
        Me.label9.AutoSize = True
        Me.label9.Location = New System.Drawing.Point(6, 59)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(98, 12)
        Me.label9.TabIndex = 17
        Me.label9.Text = "SRAM Data (HEX )"
        '
        'nudOffset2
        '
        Me.nudOffset2.Location = New System.Drawing.Point(201, 16)
        Me.nudOffset2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudOffset2.Name = "nudOffset2"
        Me.nudOffset2.Size = New System.Drawing.Size(38, 22)
        Me.nudOffset2.TabIndex = 16
        Me.nudOffset2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'label10
        '
        Me.label10.AutoSize = True
        Me.label10.Location = New System.Drawing.Point(126, 18)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(64, 12)
        Me.label10.TabIndex = 15
        Me.label10.Text = "R/W Offset :"
        '
        'nudMode2
        '
        Me.nudMode2.Location = New System.Drawing.Point(81, 16)
        Me.nudMode2.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudMode2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudMode2.Name = "nudMode2"
        Me.nudMode2.Size = New System.Drawing.Size(38, 22)
        Me.nudMode2.TabIndex = 14
        Me.nudMode2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'label11
        '
        Me.label11.AutoSize = True
        Me.label11.Location = New System.Drawing.Point(6, 18)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(44, 12)
        Me.label11.TabIndex = 13
        Me.label11.Text = "MODE :"
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.lblSRAMRead1)
        Me.groupBox1.Controls.Add(Me.tbxSRAMWrite1)
        Me.groupBox1.Controls.Add(Me.label7)
        Me.groupBox1.Controls.Add(Me.label6)
        Me.groupBox1.Controls.Add(Me.label5)
        Me.groupBox1.Controls.Add(Me.nudOffset1)
        Me.groupBox1.Controls.Add(Me.label4)
        Me.groupBox1.Controls.Add(Me.nudMode1)
        Me.groupBox1.Controls.Add(Me.label3)
        Me.groupBox1.Location = New System.Drawing.Point(12, 12)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(247, 111)
        Me.groupBox1.TabIndex = 4
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Board 1"
        '
        'lblSRAMRead1
        '
        Me.lblSRAMRead1.AutoSize = True
        Me.lblSRAMRead1.Location = New System.Drawing.Point(167, 83)
        Me.lblSRAMRead1.Name = "lblSRAMRead1"
        Me.lblSRAMRead1.Size = New System.Drawing.Size(43, 12)
        Me.lblSRAMRead1.TabIndex = 21
        Me.lblSRAMRead1.Text = "EMPTY"
        '
        'tbxSRAMWrite1
        '
        Me.tbxSRAMWrite1.Location = New System.Drawing.Point(49, 80)
        Me.tbxSRAMWrite1.Name = "tbxSRAMWrite1"
        Me.tbxSRAMWrite1.Size = New System.Drawing.Size(70, 22)
        Me.tbxSRAMWrite1.TabIndex = 20
        Me.tbxSRAMWrite1.Text = "a5a5a5a5"
        '
        'label7
        '
        Me.label7.AutoSize = True
        Me.label7.Location = New System.Drawing.Point(126, 83)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(35, 12)
        Me.label7.TabIndex = 19
        Me.label7.Text = "Read :"
        '
        'label6
        '
        Me.label6.AutoSize = True
        Me.label6.Location = New System.Drawing.Point(6, 83)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(37, 12)
        Me.label6.TabIndex = 18
        Me.label6.Text = "Write :"
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.Location = New System.Drawing.Point(6, 59)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(98, 12)
        Me.label5.TabIndex = 17
        Me.label5.Text = "SRAM Data (HEX )"
        '
        'nudOffset1
        '
        Me.nudOffset1.Location = New System.Drawing.Point(201, 16)
        Me.nudOffset1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudOffset1.Name = "nudOffset1"
        Me.nudOffset1.Size = New System.Drawing.Size(38, 22)
        Me.nudOffset1.TabIndex = 16
        Me.nudOffset1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(126, 18)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(64, 12)
        Me.label4.TabIndex = 15
        Me.label4.Text = "R/W Offset :"
        '
        'nudMode1
        '
        Me.nudMode1.Location = New System.Drawing.Point(81, 16)
        Me.nudMode1.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudMode1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudMode1.Name = "nudMode1"
        Me.nudMode1.Size = New System.Drawing.Size(38, 22)
        Me.nudMode1.TabIndex = 14
        Me.nudMode1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(6, 18)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(44, 12)
        Me.label3.TabIndex = 13
        Me.label3.Text = "MODE :"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(526, 163)
        Me.Controls.Add(Me.btnReadSRAM)
        Me.Controls.Add(Me.btnWriteSRAM)
        Me.Controls.Add(Me.groupBox2)
        Me.Controls.Add(Me.groupBox1)
        Me.Name = "Form1"
        Me.Text = "PCI-M512 SRAM Test On 2 Board"
        Me.groupBox2.ResumeLayout(False)
        Me.groupBox2.PerformLayout()
        CType(Me.nudOffset2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMode2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        CType(Me.nudOffset1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMode1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents btnReadSRAM As System.Windows.Forms.Button
    Private WithEvents btnWriteSRAM As System.Windows.Forms.Button
    Private WithEvents groupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents lblSRAMRead2 As System.Windows.Forms.Label
    Private WithEvents tbxSRAMWrite2 As System.Windows.Forms.TextBox
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label8 As System.Windows.Forms.Label
    Private WithEvents label9 As System.Windows.Forms.Label
    Private WithEvents nudOffset2 As System.Windows.Forms.NumericUpDown
    Private WithEvents label10 As System.Windows.Forms.Label
    Private WithEvents nudMode2 As System.Windows.Forms.NumericUpDown
    Private WithEvents label11 As System.Windows.Forms.Label
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents lblSRAMRead1 As System.Windows.Forms.Label
    Private WithEvents tbxSRAMWrite1 As System.Windows.Forms.TextBox
    Private WithEvents label7 As System.Windows.Forms.Label
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents nudOffset1 As System.Windows.Forms.NumericUpDown
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents nudMode1 As System.Windows.Forms.NumericUpDown
    Private WithEvents label3 As System.Windows.Forms.Label

End Class
End Namespace
