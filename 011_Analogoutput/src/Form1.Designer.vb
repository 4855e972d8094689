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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblTotalBoard = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.nudActiveBoard = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.btnCH1_Output = New System.Windows.Forms.Button()
        Me.tbxCH1_Output = New System.Windows.Forms.TextBox()
        Me.rdbCH1_OutputV = New System.Windows.Forms.RadioButton()
        Me.rdbCH1_OutputmA = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.rdbCH1_10V = New System.Windows.Forms.RadioButton()
        Me.rdbCH1_5V = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rdbCH1_BP = New System.Windows.Forms.RadioButton()
        Me.rdbCH1_UP = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.rdbCH1_0_20mA = New System.Windows.Forms.RadioButton()
        Me.rdbCH1_4_20mA = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.btnCH2_Output = New System.Windows.Forms.Button()
        Me.tbxCH2_Output = New System.Windows.Forms.TextBox()
        Me.rdbCH2_OutputV = New System.Windows.Forms.RadioButton()
        Me.rdbCH2_OutputmA = New System.Windows.Forms.RadioButton()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.rdbCH2_10V = New System.Windows.Forms.RadioButton()
        Me.rdbCH2_5V = New System.Windows.Forms.RadioButton()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.rdbCH2_BP = New System.Windows.Forms.RadioButton()
        Me.rdbCH2_UP = New System.Windows.Forms.RadioButton()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.rdbCH2_0_20mA = New System.Windows.Forms.RadioButton()
        Me.rdbCH2_4_20mA = New System.Windows.Forms.RadioButton()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        CType(Me.nudActiveBoard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "TotalBoard :"
        '
        'lblTotalBoard
        '
        Me.lblTotalBoard.AutoSize = True
        Me.lblTotalBoard.Location = New System.Drawing.Point(82, 9)
        Me.lblTotalBoard.Name = "lblTotalBoard"
        Me.lblTotalBoard.Size = New System.Drawing.Size(43, 12)
        Me.lblTotalBoard.TabIndex = 1
        Me.lblTotalBoard.Text = "EMPTY"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(358, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "ActiveBoard :"
        '
        'nudActiveBoard
        '
        Me.nudActiveBoard.Location = New System.Drawing.Point(434, 7)
        Me.nudActiveBoard.Name = "nudActiveBoard"
        Me.nudActiveBoard.Size = New System.Drawing.Size(36, 22)
        Me.nudActiveBoard.TabIndex = 3
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 35)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(456, 117)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Channel1"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.btnCH1_Output)
        Me.GroupBox5.Controls.Add(Me.tbxCH1_Output)
        Me.GroupBox5.Controls.Add(Me.rdbCH1_OutputV)
        Me.GroupBox5.Controls.Add(Me.rdbCH1_OutputmA)
        Me.GroupBox5.Location = New System.Drawing.Point(240, 21)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(200, 75)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Analog Output"
        '
        'btnCH1_Output
        '
        Me.btnCH1_Output.Location = New System.Drawing.Point(118, 21)
        Me.btnCH1_Output.Name = "btnCH1_Output"
        Me.btnCH1_Output.Size = New System.Drawing.Size(75, 38)
        Me.btnCH1_Output.TabIndex = 5
        Me.btnCH1_Output.Text = "Output"
        Me.btnCH1_Output.UseVisualStyleBackColor = True
        '
        'tbxCH1_Output
        '
        Me.tbxCH1_Output.Location = New System.Drawing.Point(54, 28)
        Me.tbxCH1_Output.Name = "tbxCH1_Output"
        Me.tbxCH1_Output.Size = New System.Drawing.Size(58, 22)
        Me.tbxCH1_Output.TabIndex = 4
        Me.tbxCH1_Output.Text = "4.5"
        '
        'rdbCH1_OutputV
        '
        Me.rdbCH1_OutputV.AutoSize = True
        Me.rdbCH1_OutputV.Checked = True
        Me.rdbCH1_OutputV.Location = New System.Drawing.Point(6, 21)
        Me.rdbCH1_OutputV.Name = "rdbCH1_OutputV"
        Me.rdbCH1_OutputV.Size = New System.Drawing.Size(31, 16)
        Me.rdbCH1_OutputV.TabIndex = 3
        Me.rdbCH1_OutputV.TabStop = True
        Me.rdbCH1_OutputV.Text = "V"
        Me.rdbCH1_OutputV.UseVisualStyleBackColor = True
        '
        'rdbCH1_OutputmA
        '
        Me.rdbCH1_OutputmA.AutoSize = True
        Me.rdbCH1_OutputmA.Location = New System.Drawing.Point(6, 43)
        Me.rdbCH1_OutputmA.Name = "rdbCH1_OutputmA"
        Me.rdbCH1_OutputmA.Size = New System.Drawing.Size(40, 16)
        Me.rdbCH1_OutputmA.TabIndex = 2
        Me.rdbCH1_OutputmA.Text = "mA"
        Me.rdbCH1_OutputmA.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.rdbCH1_10V)
        Me.GroupBox4.Controls.Add(Me.rdbCH1_5V)
        Me.GroupBox4.Location = New System.Drawing.Point(90, 21)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(69, 75)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "JP4"
        '
        'rdbCH1_10V
        '
        Me.rdbCH1_10V.AutoSize = True
        Me.rdbCH1_10V.Location = New System.Drawing.Point(6, 21)
        Me.rdbCH1_10V.Name = "rdbCH1_10V"
        Me.rdbCH1_10V.Size = New System.Drawing.Size(43, 16)
        Me.rdbCH1_10V.TabIndex = 1
        Me.rdbCH1_10V.TabStop = True
        Me.rdbCH1_10V.Text = "10V"
        Me.rdbCH1_10V.UseVisualStyleBackColor = True
        '
        'rdbCH1_5V
        '
        Me.rdbCH1_5V.AutoSize = True
        Me.rdbCH1_5V.Location = New System.Drawing.Point(6, 43)
        Me.rdbCH1_5V.Name = "rdbCH1_5V"
        Me.rdbCH1_5V.Size = New System.Drawing.Size(37, 16)
        Me.rdbCH1_5V.TabIndex = 0
        Me.rdbCH1_5V.TabStop = True
        Me.rdbCH1_5V.Text = "5V"
        Me.rdbCH1_5V.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rdbCH1_BP)
        Me.GroupBox2.Controls.Add(Me.rdbCH1_UP)
        Me.GroupBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox2.Location = New System.Drawing.Point(15, 21)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(69, 75)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "JP5"
        '
        'rdbCH1_BP
        '
        Me.rdbCH1_BP.AutoSize = True
        Me.rdbCH1_BP.Location = New System.Drawing.Point(6, 21)
        Me.rdbCH1_BP.Name = "rdbCH1_BP"
        Me.rdbCH1_BP.Size = New System.Drawing.Size(37, 16)
        Me.rdbCH1_BP.TabIndex = 1
        Me.rdbCH1_BP.TabStop = True
        Me.rdbCH1_BP.Text = "BP"
        Me.rdbCH1_BP.UseVisualStyleBackColor = True
        '
        'rdbCH1_UP
        '
        Me.rdbCH1_UP.AutoSize = True
        Me.rdbCH1_UP.Location = New System.Drawing.Point(6, 43)
        Me.rdbCH1_UP.Name = "rdbCH1_UP"
        Me.rdbCH1_UP.Size = New System.Drawing.Size(37, 16)
        Me.rdbCH1_UP.TabIndex = 0
        Me.rdbCH1_UP.TabStop = True
        Me.rdbCH1_UP.Text = "UP"
        Me.rdbCH1_UP.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rdbCH1_0_20mA)
        Me.GroupBox3.Controls.Add(Me.rdbCH1_4_20mA)
        Me.GroupBox3.Location = New System.Drawing.Point(165, 21)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(69, 75)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "JP3"
        '
        'rdbCH1_0_20mA
        '
        Me.rdbCH1_0_20mA.AutoSize = True
        Me.rdbCH1_0_20mA.Location = New System.Drawing.Point(6, 21)
        Me.rdbCH1_0_20mA.Name = "rdbCH1_0_20mA"
        Me.rdbCH1_0_20mA.Size = New System.Drawing.Size(62, 16)
        Me.rdbCH1_0_20mA.TabIndex = 1
        Me.rdbCH1_0_20mA.TabStop = True
        Me.rdbCH1_0_20mA.Text = "0-20mA"
        Me.rdbCH1_0_20mA.UseVisualStyleBackColor = True
        '
        'rdbCH1_4_20mA
        '
        Me.rdbCH1_4_20mA.AutoSize = True
        Me.rdbCH1_4_20mA.Location = New System.Drawing.Point(6, 43)
        Me.rdbCH1_4_20mA.Name = "rdbCH1_4_20mA"
        Me.rdbCH1_4_20mA.Size = New System.Drawing.Size(62, 16)
        Me.rdbCH1_4_20mA.TabIndex = 0
        Me.rdbCH1_4_20mA.TabStop = True
        Me.rdbCH1_4_20mA.Text = "4-20mA"
        Me.rdbCH1_4_20mA.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(Me.GroupBox8)
        Me.GroupBox6.Controls.Add(Me.GroupBox9)
        Me.GroupBox6.Controls.Add(Me.GroupBox10)
        Me.GroupBox6.Location = New System.Drawing.Point(14, 158)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(456, 117)
        Me.GroupBox6.TabIndex = 5
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Channel2"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.btnCH2_Output)
        Me.GroupBox7.Controls.Add(Me.tbxCH2_Output)
        Me.GroupBox7.Controls.Add(Me.rdbCH2_OutputV)
        Me.GroupBox7.Controls.Add(Me.rdbCH2_OutputmA)
        Me.GroupBox7.Location = New System.Drawing.Point(240, 21)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(200, 75)
        Me.GroupBox7.TabIndex = 3
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Analog Output"
        '
        'btnCH2_Output
        '
        Me.btnCH2_Output.Location = New System.Drawing.Point(118, 21)
        Me.btnCH2_Output.Name = "btnCH2_Output"
        Me.btnCH2_Output.Size = New System.Drawing.Size(75, 38)
        Me.btnCH2_Output.TabIndex = 5
        Me.btnCH2_Output.Text = "Output"
        Me.btnCH2_Output.UseVisualStyleBackColor = True
        '
        'tbxCH2_Output
        '
        Me.tbxCH2_Output.Location = New System.Drawing.Point(54, 28)
        Me.tbxCH2_Output.Name = "tbxCH2_Output"
        Me.tbxCH2_Output.Size = New System.Drawing.Size(58, 22)
        Me.tbxCH2_Output.TabIndex = 4
        Me.tbxCH2_Output.Text = "4.2"
        '
        'rdbCH2_OutputV
        '
        Me.rdbCH2_OutputV.AutoSize = True
        Me.rdbCH2_OutputV.Checked = True
        Me.rdbCH2_OutputV.Location = New System.Drawing.Point(6, 21)
        Me.rdbCH2_OutputV.Name = "rdbCH2_OutputV"
        Me.rdbCH2_OutputV.Size = New System.Drawing.Size(31, 16)
        Me.rdbCH2_OutputV.TabIndex = 3
        Me.rdbCH2_OutputV.TabStop = True
        Me.rdbCH2_OutputV.Text = "V"
        Me.rdbCH2_OutputV.UseVisualStyleBackColor = True
        '
        'rdbCH2_OutputmA
        '
        Me.rdbCH2_OutputmA.AutoSize = True
        Me.rdbCH2_OutputmA.Location = New System.Drawing.Point(6, 43)
        Me.rdbCH2_OutputmA.Name = "rdbCH2_OutputmA"
        Me.rdbCH2_OutputmA.Size = New System.Drawing.Size(40, 16)
        Me.rdbCH2_OutputmA.TabIndex = 2
        Me.rdbCH2_OutputmA.Text = "mA"
        Me.rdbCH2_OutputmA.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.rdbCH2_10V)
        Me.GroupBox8.Controls.Add(Me.rdbCH2_5V)
        Me.GroupBox8.Location = New System.Drawing.Point(90, 21)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(69, 75)
        Me.GroupBox8.TabIndex = 2
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "JP8"
        '
        'rdbCH2_10V
        '
        Me.rdbCH2_10V.AutoSize = True
        Me.rdbCH2_10V.Location = New System.Drawing.Point(6, 21)
        Me.rdbCH2_10V.Name = "rdbCH2_10V"
        Me.rdbCH2_10V.Size = New System.Drawing.Size(43, 16)
        Me.rdbCH2_10V.TabIndex = 1
        Me.rdbCH2_10V.TabStop = True
        Me.rdbCH2_10V.Text = "10V"
        Me.rdbCH2_10V.UseVisualStyleBackColor = True
        '
        'rdbCH2_5V
        '
        Me.rdbCH2_5V.AutoSize = True
        Me.rdbCH2_5V.Location = New System.Drawing.Point(6, 43)
        Me.rdbCH2_5V.Name = "rdbCH2_5V"
        Me.rdbCH2_5V.Size = New System.Drawing.Size(37, 16)
        Me.rdbCH2_5V.TabIndex = 0
        Me.rdbCH2_5V.TabStop = True
        Me.rdbCH2_5V.Text = "5V"
        Me.rdbCH2_5V.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.rdbCH2_BP)
        Me.GroupBox9.Controls.Add(Me.rdbCH2_UP)
        Me.GroupBox9.Location = New System.Drawing.Point(15, 21)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(69, 75)
        Me.GroupBox9.TabIndex = 2
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "JP9"
        '
        'rdbCH2_BP
        '
        Me.rdbCH2_BP.AutoSize = True
        Me.rdbCH2_BP.Location = New System.Drawing.Point(6, 21)
        Me.rdbCH2_BP.Name = "rdbCH2_BP"
        Me.rdbCH2_BP.Size = New System.Drawing.Size(37, 16)
        Me.rdbCH2_BP.TabIndex = 1
        Me.rdbCH2_BP.TabStop = True
        Me.rdbCH2_BP.Text = "BP"
        Me.rdbCH2_BP.UseVisualStyleBackColor = True
        '
        'rdbCH2_UP
        '
        Me.rdbCH2_UP.AutoSize = True
        Me.rdbCH2_UP.Location = New System.Drawing.Point(6, 43)
        Me.rdbCH2_UP.Name = "rdbCH2_UP"
        Me.rdbCH2_UP.Size = New System.Drawing.Size(37, 16)
        Me.rdbCH2_UP.TabIndex = 0
        Me.rdbCH2_UP.TabStop = True
        Me.rdbCH2_UP.Text = "UP"
        Me.rdbCH2_UP.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.rdbCH2_0_20mA)
        Me.GroupBox10.Controls.Add(Me.rdbCH2_4_20mA)
        Me.GroupBox10.Location = New System.Drawing.Point(165, 21)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(69, 75)
        Me.GroupBox10.TabIndex = 1
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "JP7"
        '
        'rdbCH2_0_20mA
        '
        Me.rdbCH2_0_20mA.AutoSize = True
        Me.rdbCH2_0_20mA.Location = New System.Drawing.Point(6, 21)
        Me.rdbCH2_0_20mA.Name = "rdbCH2_0_20mA"
        Me.rdbCH2_0_20mA.Size = New System.Drawing.Size(62, 16)
        Me.rdbCH2_0_20mA.TabIndex = 1
        Me.rdbCH2_0_20mA.TabStop = True
        Me.rdbCH2_0_20mA.Text = "0-20mA"
        Me.rdbCH2_0_20mA.UseVisualStyleBackColor = True
        '
        'rdbCH2_4_20mA
        '
        Me.rdbCH2_4_20mA.AutoSize = True
        Me.rdbCH2_4_20mA.Location = New System.Drawing.Point(6, 43)
        Me.rdbCH2_4_20mA.Name = "rdbCH2_4_20mA"
        Me.rdbCH2_4_20mA.Size = New System.Drawing.Size(62, 16)
        Me.rdbCH2_4_20mA.TabIndex = 0
        Me.rdbCH2_4_20mA.TabStop = True
        Me.rdbCH2_4_20mA.Text = "4-20mA"
        Me.rdbCH2_4_20mA.UseVisualStyleBackColor = True
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(14, 281)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(75, 23)
        Me.btnRefresh.TabIndex = 6
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(395, 281)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 7
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 315)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.nudActiveBoard)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblTotalBoard)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form1"
        Me.Text = "PISO-DA2 Output V & Output mA"
        CType(Me.nudActiveBoard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblTotalBoard As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents nudActiveBoard As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbCH1_0_20mA As System.Windows.Forms.RadioButton
    Friend WithEvents rdbCH1_4_20mA As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbCH1_10V As System.Windows.Forms.RadioButton
    Friend WithEvents rdbCH1_5V As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbCH1_UP As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbCH1_OutputV As System.Windows.Forms.RadioButton
    Friend WithEvents rdbCH1_OutputmA As System.Windows.Forms.RadioButton
    Friend WithEvents btnCH1_Output As System.Windows.Forms.Button
    Friend WithEvents tbxCH1_Output As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCH2_Output As System.Windows.Forms.Button
    Friend WithEvents tbxCH2_Output As System.Windows.Forms.TextBox
    Friend WithEvents rdbCH2_OutputV As System.Windows.Forms.RadioButton
    Friend WithEvents rdbCH2_OutputmA As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbCH2_10V As System.Windows.Forms.RadioButton
    Friend WithEvents rdbCH2_5V As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbCH2_BP As System.Windows.Forms.RadioButton
    Friend WithEvents rdbCH2_UP As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbCH2_0_20mA As System.Windows.Forms.RadioButton
    Friend WithEvents rdbCH2_4_20mA As System.Windows.Forms.RadioButton
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents rdbCH1_BP As System.Windows.Forms.RadioButton

End Class
