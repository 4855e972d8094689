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
        Me.lblTotalBoard = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnRefresh = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.btnB1CH1_Output = New System.Windows.Forms.Button
        Me.txbB1CH1_Output = New System.Windows.Forms.TextBox
        Me.rdbB1CH1_OutputV = New System.Windows.Forms.RadioButton
        Me.rdbB1CH1_OutputmA = New System.Windows.Forms.RadioButton
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.rdbB1CH1_10V = New System.Windows.Forms.RadioButton
        Me.rdbB1CH1_5V = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rdbB1CH1_BP = New System.Windows.Forms.RadioButton
        Me.rdbB1CH1_UP = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.rdbB1CH1_0mA = New System.Windows.Forms.RadioButton
        Me.rdbB1CH1_4mA = New System.Windows.Forms.RadioButton
        Me.gbxBoard1 = New System.Windows.Forms.GroupBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.btnB1CH2_Output = New System.Windows.Forms.Button
        Me.txbB1CH2_Output = New System.Windows.Forms.TextBox
        Me.rdbB1CH2_OutputV = New System.Windows.Forms.RadioButton
        Me.rdbB1CH2_OutputmA = New System.Windows.Forms.RadioButton
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.rdbB1CH2_10V = New System.Windows.Forms.RadioButton
        Me.rdbB1CH2_5V = New System.Windows.Forms.RadioButton
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.rdbB1CH2_BP = New System.Windows.Forms.RadioButton
        Me.rdbB1CH2_UP = New System.Windows.Forms.RadioButton
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.rdbB1CH2_0mA = New System.Windows.Forms.RadioButton
        Me.rdbB1CH2_4mA = New System.Windows.Forms.RadioButton
        Me.gbxBoard2 = New System.Windows.Forms.GroupBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.btnB2CH2_Output = New System.Windows.Forms.Button
        Me.txbB2CH2_Output = New System.Windows.Forms.TextBox
        Me.rdbB2CH2_OutputV = New System.Windows.Forms.RadioButton
        Me.rdbB2CH2_OutputmA = New System.Windows.Forms.RadioButton
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.rdbB2CH2_10V = New System.Windows.Forms.RadioButton
        Me.rdbB2CH2_5V = New System.Windows.Forms.RadioButton
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.rdbB2CH2_BP = New System.Windows.Forms.RadioButton
        Me.rdbB2CH2_UP = New System.Windows.Forms.RadioButton
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.rdbB2CH2_0mA = New System.Windows.Forms.RadioButton
        Me.rdbB2CH2_4mA = New System.Windows.Forms.RadioButton
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.btnB2CH1_Output = New System.Windows.Forms.Button
        Me.txbB2CH1_Output = New System.Windows.Forms.TextBox
        Me.rdbB2CH1_OutputV = New System.Windows.Forms.RadioButton
        Me.rdbB2CH1_OutputmA = New System.Windows.Forms.RadioButton
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.rdbB2CH1_10V = New System.Windows.Forms.RadioButton
        Me.rdbB2CH1_5V = New System.Windows.Forms.RadioButton
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.rdbB2CH1_BP = New System.Windows.Forms.RadioButton
        Me.rdbB2CH1_UP = New System.Windows.Forms.RadioButton
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.rdbB2CH1_0mA = New System.Windows.Forms.RadioButton
        Me.rdbB2CH1_4mA = New System.Windows.Forms.RadioButton
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.gbxBoard1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.gbxBoard2.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTotalBoard
        '
        Me.lblTotalBoard.AutoSize = True
        Me.lblTotalBoard.Location = New System.Drawing.Point(82, 9)
        Me.lblTotalBoard.Name = "lblTotalBoard"
        Me.lblTotalBoard.Size = New System.Drawing.Size(43, 12)
        Me.lblTotalBoard.TabIndex = 3
        Me.lblTotalBoard.Text = "EMPTY"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "TotalBoard :"
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(385, 4)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 11
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(304, 4)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(75, 23)
        Me.btnRefresh.TabIndex = 10
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 21)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(433, 80)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Channel1"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.btnB1CH1_Output)
        Me.GroupBox5.Controls.Add(Me.txbB1CH1_Output)
        Me.GroupBox5.Controls.Add(Me.rdbB1CH1_OutputV)
        Me.GroupBox5.Controls.Add(Me.rdbB1CH1_OutputmA)
        Me.GroupBox5.Location = New System.Drawing.Point(240, 14)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(185, 59)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Analog Output"
        '
        'btnB1CH1_Output
        '
        Me.btnB1CH1_Output.Location = New System.Drawing.Point(106, 15)
        Me.btnB1CH1_Output.Name = "btnB1CH1_Output"
        Me.btnB1CH1_Output.Size = New System.Drawing.Size(75, 38)
        Me.btnB1CH1_Output.TabIndex = 5
        Me.btnB1CH1_Output.Text = "Output"
        Me.btnB1CH1_Output.UseVisualStyleBackColor = True
        '
        'txbB1CH1_Output
        '
        Me.txbB1CH1_Output.Location = New System.Drawing.Point(54, 23)
        Me.txbB1CH1_Output.Name = "txbB1CH1_Output"
        Me.txbB1CH1_Output.Size = New System.Drawing.Size(46, 22)
        Me.txbB1CH1_Output.TabIndex = 4
        Me.txbB1CH1_Output.Text = "4.5"
        '
        'rdbB1CH1_OutputV
        '
        Me.rdbB1CH1_OutputV.AutoSize = True
        Me.rdbB1CH1_OutputV.Checked = True
        Me.rdbB1CH1_OutputV.Location = New System.Drawing.Point(6, 16)
        Me.rdbB1CH1_OutputV.Name = "rdbB1CH1_OutputV"
        Me.rdbB1CH1_OutputV.Size = New System.Drawing.Size(31, 16)
        Me.rdbB1CH1_OutputV.TabIndex = 3
        Me.rdbB1CH1_OutputV.TabStop = True
        Me.rdbB1CH1_OutputV.Text = "V"
        Me.rdbB1CH1_OutputV.UseVisualStyleBackColor = True
        '
        'rdbB1CH1_OutputmA
        '
        Me.rdbB1CH1_OutputmA.AutoSize = True
        Me.rdbB1CH1_OutputmA.Location = New System.Drawing.Point(6, 38)
        Me.rdbB1CH1_OutputmA.Name = "rdbB1CH1_OutputmA"
        Me.rdbB1CH1_OutputmA.Size = New System.Drawing.Size(40, 16)
        Me.rdbB1CH1_OutputmA.TabIndex = 2
        Me.rdbB1CH1_OutputmA.Text = "mA"
        Me.rdbB1CH1_OutputmA.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.rdbB1CH1_10V)
        Me.GroupBox4.Controls.Add(Me.rdbB1CH1_5V)
        Me.GroupBox4.Location = New System.Drawing.Point(90, 14)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(69, 59)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "JP4"
        '
        'rdbB1CH1_10V
        '
        Me.rdbB1CH1_10V.AutoSize = True
        Me.rdbB1CH1_10V.Location = New System.Drawing.Point(6, 15)
        Me.rdbB1CH1_10V.Name = "rdbB1CH1_10V"
        Me.rdbB1CH1_10V.Size = New System.Drawing.Size(43, 16)
        Me.rdbB1CH1_10V.TabIndex = 1
        Me.rdbB1CH1_10V.TabStop = True
        Me.rdbB1CH1_10V.Text = "10V"
        Me.rdbB1CH1_10V.UseVisualStyleBackColor = True
        '
        'rdbB1CH1_5V
        '
        Me.rdbB1CH1_5V.AutoSize = True
        Me.rdbB1CH1_5V.Location = New System.Drawing.Point(6, 37)
        Me.rdbB1CH1_5V.Name = "rdbB1CH1_5V"
        Me.rdbB1CH1_5V.Size = New System.Drawing.Size(37, 16)
        Me.rdbB1CH1_5V.TabIndex = 0
        Me.rdbB1CH1_5V.TabStop = True
        Me.rdbB1CH1_5V.Text = "5V"
        Me.rdbB1CH1_5V.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rdbB1CH1_BP)
        Me.GroupBox2.Controls.Add(Me.rdbB1CH1_UP)
        Me.GroupBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox2.Location = New System.Drawing.Point(15, 14)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(69, 59)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "JP5"
        '
        'rdbB1CH1_BP
        '
        Me.rdbB1CH1_BP.AutoSize = True
        Me.rdbB1CH1_BP.Location = New System.Drawing.Point(6, 14)
        Me.rdbB1CH1_BP.Name = "rdbB1CH1_BP"
        Me.rdbB1CH1_BP.Size = New System.Drawing.Size(37, 16)
        Me.rdbB1CH1_BP.TabIndex = 1
        Me.rdbB1CH1_BP.TabStop = True
        Me.rdbB1CH1_BP.Text = "BP"
        Me.rdbB1CH1_BP.UseVisualStyleBackColor = True
        '
        'rdbB1CH1_UP
        '
        Me.rdbB1CH1_UP.AutoSize = True
        Me.rdbB1CH1_UP.Location = New System.Drawing.Point(6, 36)
        Me.rdbB1CH1_UP.Name = "rdbB1CH1_UP"
        Me.rdbB1CH1_UP.Size = New System.Drawing.Size(37, 16)
        Me.rdbB1CH1_UP.TabIndex = 0
        Me.rdbB1CH1_UP.TabStop = True
        Me.rdbB1CH1_UP.Text = "UP"
        Me.rdbB1CH1_UP.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rdbB1CH1_0mA)
        Me.GroupBox3.Controls.Add(Me.rdbB1CH1_4mA)
        Me.GroupBox3.Location = New System.Drawing.Point(165, 14)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(69, 59)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "JP3"
        '
        'rdbB1CH1_0mA
        '
        Me.rdbB1CH1_0mA.AutoSize = True
        Me.rdbB1CH1_0mA.Location = New System.Drawing.Point(6, 16)
        Me.rdbB1CH1_0mA.Name = "rdbB1CH1_0mA"
        Me.rdbB1CH1_0mA.Size = New System.Drawing.Size(62, 16)
        Me.rdbB1CH1_0mA.TabIndex = 1
        Me.rdbB1CH1_0mA.TabStop = True
        Me.rdbB1CH1_0mA.Text = "0-20mA"
        Me.rdbB1CH1_0mA.UseVisualStyleBackColor = True
        '
        'rdbB1CH1_4mA
        '
        Me.rdbB1CH1_4mA.AutoSize = True
        Me.rdbB1CH1_4mA.Location = New System.Drawing.Point(6, 38)
        Me.rdbB1CH1_4mA.Name = "rdbB1CH1_4mA"
        Me.rdbB1CH1_4mA.Size = New System.Drawing.Size(62, 16)
        Me.rdbB1CH1_4mA.TabIndex = 0
        Me.rdbB1CH1_4mA.TabStop = True
        Me.rdbB1CH1_4mA.Text = "4-20mA"
        Me.rdbB1CH1_4mA.UseVisualStyleBackColor = True
        '
        'gbxBoard1
        '
        Me.gbxBoard1.BackColor = System.Drawing.SystemColors.GrayText
        Me.gbxBoard1.Controls.Add(Me.GroupBox6)
        Me.gbxBoard1.Controls.Add(Me.GroupBox1)
        Me.gbxBoard1.ForeColor = System.Drawing.Color.Red
        Me.gbxBoard1.Location = New System.Drawing.Point(14, 32)
        Me.gbxBoard1.Name = "gbxBoard1"
        Me.gbxBoard1.Size = New System.Drawing.Size(446, 194)
        Me.gbxBoard1.TabIndex = 12
        Me.gbxBoard1.TabStop = False
        Me.gbxBoard1.Text = "Board1"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(Me.GroupBox8)
        Me.GroupBox6.Controls.Add(Me.GroupBox9)
        Me.GroupBox6.Controls.Add(Me.GroupBox10)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 107)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(433, 80)
        Me.GroupBox6.TabIndex = 9
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Channel2"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.btnB1CH2_Output)
        Me.GroupBox7.Controls.Add(Me.txbB1CH2_Output)
        Me.GroupBox7.Controls.Add(Me.rdbB1CH2_OutputV)
        Me.GroupBox7.Controls.Add(Me.rdbB1CH2_OutputmA)
        Me.GroupBox7.Location = New System.Drawing.Point(240, 14)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(185, 59)
        Me.GroupBox7.TabIndex = 3
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Analog Output"
        '
        'btnB1CH2_Output
        '
        Me.btnB1CH2_Output.Location = New System.Drawing.Point(106, 15)
        Me.btnB1CH2_Output.Name = "btnB1CH2_Output"
        Me.btnB1CH2_Output.Size = New System.Drawing.Size(75, 38)
        Me.btnB1CH2_Output.TabIndex = 5
        Me.btnB1CH2_Output.Text = "Output"
        Me.btnB1CH2_Output.UseVisualStyleBackColor = True
        '
        'txbB1CH2_Output
        '
        Me.txbB1CH2_Output.Location = New System.Drawing.Point(54, 23)
        Me.txbB1CH2_Output.Name = "txbB1CH2_Output"
        Me.txbB1CH2_Output.Size = New System.Drawing.Size(46, 22)
        Me.txbB1CH2_Output.TabIndex = 4
        Me.txbB1CH2_Output.Text = "4.5"
        '
        'rdbB1CH2_OutputV
        '
        Me.rdbB1CH2_OutputV.AutoSize = True
        Me.rdbB1CH2_OutputV.Checked = True
        Me.rdbB1CH2_OutputV.Location = New System.Drawing.Point(6, 16)
        Me.rdbB1CH2_OutputV.Name = "rdbB1CH2_OutputV"
        Me.rdbB1CH2_OutputV.Size = New System.Drawing.Size(31, 16)
        Me.rdbB1CH2_OutputV.TabIndex = 3
        Me.rdbB1CH2_OutputV.TabStop = True
        Me.rdbB1CH2_OutputV.Text = "V"
        Me.rdbB1CH2_OutputV.UseVisualStyleBackColor = True
        '
        'rdbB1CH2_OutputmA
        '
        Me.rdbB1CH2_OutputmA.AutoSize = True
        Me.rdbB1CH2_OutputmA.Location = New System.Drawing.Point(6, 38)
        Me.rdbB1CH2_OutputmA.Name = "rdbB1CH2_OutputmA"
        Me.rdbB1CH2_OutputmA.Size = New System.Drawing.Size(40, 16)
        Me.rdbB1CH2_OutputmA.TabIndex = 2
        Me.rdbB1CH2_OutputmA.Text = "mA"
        Me.rdbB1CH2_OutputmA.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.rdbB1CH2_10V)
        Me.GroupBox8.Controls.Add(Me.rdbB1CH2_5V)
        Me.GroupBox8.Location = New System.Drawing.Point(90, 14)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(69, 59)
        Me.GroupBox8.TabIndex = 2
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "JP4"
        '
        'rdbB1CH2_10V
        '
        Me.rdbB1CH2_10V.AutoSize = True
        Me.rdbB1CH2_10V.Location = New System.Drawing.Point(6, 15)
        Me.rdbB1CH2_10V.Name = "rdbB1CH2_10V"
        Me.rdbB1CH2_10V.Size = New System.Drawing.Size(43, 16)
        Me.rdbB1CH2_10V.TabIndex = 1
        Me.rdbB1CH2_10V.TabStop = True
        Me.rdbB1CH2_10V.Text = "10V"
        Me.rdbB1CH2_10V.UseVisualStyleBackColor = True
        '
        'rdbB1CH2_5V
        '
        Me.rdbB1CH2_5V.AutoSize = True
        Me.rdbB1CH2_5V.Location = New System.Drawing.Point(6, 37)
        Me.rdbB1CH2_5V.Name = "rdbB1CH2_5V"
        Me.rdbB1CH2_5V.Size = New System.Drawing.Size(37, 16)
        Me.rdbB1CH2_5V.TabIndex = 0
        Me.rdbB1CH2_5V.TabStop = True
        Me.rdbB1CH2_5V.Text = "5V"
        Me.rdbB1CH2_5V.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.rdbB1CH2_BP)
        Me.GroupBox9.Controls.Add(Me.rdbB1CH2_UP)
        Me.GroupBox9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox9.Location = New System.Drawing.Point(15, 14)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(69, 59)
        Me.GroupBox9.TabIndex = 2
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "JP5"
        '
        'rdbB1CH2_BP
        '
        Me.rdbB1CH2_BP.AutoSize = True
        Me.rdbB1CH2_BP.Location = New System.Drawing.Point(6, 14)
        Me.rdbB1CH2_BP.Name = "rdbB1CH2_BP"
        Me.rdbB1CH2_BP.Size = New System.Drawing.Size(37, 16)
        Me.rdbB1CH2_BP.TabIndex = 1
        Me.rdbB1CH2_BP.TabStop = True
        Me.rdbB1CH2_BP.Text = "BP"
        Me.rdbB1CH2_BP.UseVisualStyleBackColor = True
        '
        'rdbB1CH2_UP
        '
        Me.rdbB1CH2_UP.AutoSize = True
        Me.rdbB1CH2_UP.Location = New System.Drawing.Point(6, 36)
        Me.rdbB1CH2_UP.Name = "rdbB1CH2_UP"
        Me.rdbB1CH2_UP.Size = New System.Drawing.Size(37, 16)
        Me.rdbB1CH2_UP.TabIndex = 0
        Me.rdbB1CH2_UP.TabStop = True
        Me.rdbB1CH2_UP.Text = "UP"
        Me.rdbB1CH2_UP.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.rdbB1CH2_0mA)
        Me.GroupBox10.Controls.Add(Me.rdbB1CH2_4mA)
        Me.GroupBox10.Location = New System.Drawing.Point(165, 14)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(69, 59)
        Me.GroupBox10.TabIndex = 1
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "JP3"
        '
        'rdbB1CH2_0mA
        '
        Me.rdbB1CH2_0mA.AutoSize = True
        Me.rdbB1CH2_0mA.Location = New System.Drawing.Point(6, 16)
        Me.rdbB1CH2_0mA.Name = "rdbB1CH2_0mA"
        Me.rdbB1CH2_0mA.Size = New System.Drawing.Size(62, 16)
        Me.rdbB1CH2_0mA.TabIndex = 1
        Me.rdbB1CH2_0mA.TabStop = True
        Me.rdbB1CH2_0mA.Text = "0-20mA"
        Me.rdbB1CH2_0mA.UseVisualStyleBackColor = True
        '
        'rdbB1CH2_4mA
        '
        Me.rdbB1CH2_4mA.AutoSize = True
        Me.rdbB1CH2_4mA.Location = New System.Drawing.Point(6, 38)
        Me.rdbB1CH2_4mA.Name = "rdbB1CH2_4mA"
        Me.rdbB1CH2_4mA.Size = New System.Drawing.Size(62, 16)
        Me.rdbB1CH2_4mA.TabIndex = 0
        Me.rdbB1CH2_4mA.TabStop = True
        Me.rdbB1CH2_4mA.Text = "4-20mA"
        Me.rdbB1CH2_4mA.UseVisualStyleBackColor = True
        '
        'gbxBoard2
        '
        Me.gbxBoard2.BackColor = System.Drawing.SystemColors.GrayText
        Me.gbxBoard2.Controls.Add(Me.GroupBox13)
        Me.gbxBoard2.Controls.Add(Me.GroupBox18)
        Me.gbxBoard2.ForeColor = System.Drawing.Color.Red
        Me.gbxBoard2.Location = New System.Drawing.Point(14, 232)
        Me.gbxBoard2.Name = "gbxBoard2"
        Me.gbxBoard2.Size = New System.Drawing.Size(446, 194)
        Me.gbxBoard2.TabIndex = 13
        Me.gbxBoard2.TabStop = False
        Me.gbxBoard2.Text = "Board2"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.GroupBox14)
        Me.GroupBox13.Controls.Add(Me.GroupBox15)
        Me.GroupBox13.Controls.Add(Me.GroupBox16)
        Me.GroupBox13.Controls.Add(Me.GroupBox17)
        Me.GroupBox13.Location = New System.Drawing.Point(6, 107)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(433, 80)
        Me.GroupBox13.TabIndex = 9
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Channel2"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.btnB2CH2_Output)
        Me.GroupBox14.Controls.Add(Me.txbB2CH2_Output)
        Me.GroupBox14.Controls.Add(Me.rdbB2CH2_OutputV)
        Me.GroupBox14.Controls.Add(Me.rdbB2CH2_OutputmA)
        Me.GroupBox14.Location = New System.Drawing.Point(240, 14)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(185, 59)
        Me.GroupBox14.TabIndex = 3
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Analog Output"
        '
        'btnB2CH2_Output
        '
        Me.btnB2CH2_Output.Location = New System.Drawing.Point(106, 15)
        Me.btnB2CH2_Output.Name = "btnB2CH2_Output"
        Me.btnB2CH2_Output.Size = New System.Drawing.Size(75, 38)
        Me.btnB2CH2_Output.TabIndex = 5
        Me.btnB2CH2_Output.Text = "Output"
        Me.btnB2CH2_Output.UseVisualStyleBackColor = True
        '
        'txbB2CH2_Output
        '
        Me.txbB2CH2_Output.Location = New System.Drawing.Point(54, 23)
        Me.txbB2CH2_Output.Name = "txbB2CH2_Output"
        Me.txbB2CH2_Output.Size = New System.Drawing.Size(46, 22)
        Me.txbB2CH2_Output.TabIndex = 4
        Me.txbB2CH2_Output.Text = "4.5"
        '
        'rdbB2CH2_OutputV
        '
        Me.rdbB2CH2_OutputV.AutoSize = True
        Me.rdbB2CH2_OutputV.Checked = True
        Me.rdbB2CH2_OutputV.Location = New System.Drawing.Point(6, 16)
        Me.rdbB2CH2_OutputV.Name = "rdbB2CH2_OutputV"
        Me.rdbB2CH2_OutputV.Size = New System.Drawing.Size(31, 16)
        Me.rdbB2CH2_OutputV.TabIndex = 3
        Me.rdbB2CH2_OutputV.TabStop = True
        Me.rdbB2CH2_OutputV.Text = "V"
        Me.rdbB2CH2_OutputV.UseVisualStyleBackColor = True
        '
        'rdbB2CH2_OutputmA
        '
        Me.rdbB2CH2_OutputmA.AutoSize = True
        Me.rdbB2CH2_OutputmA.Location = New System.Drawing.Point(6, 38)
        Me.rdbB2CH2_OutputmA.Name = "rdbB2CH2_OutputmA"
        Me.rdbB2CH2_OutputmA.Size = New System.Drawing.Size(40, 16)
        Me.rdbB2CH2_OutputmA.TabIndex = 2
        Me.rdbB2CH2_OutputmA.Text = "mA"
        Me.rdbB2CH2_OutputmA.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.rdbB2CH2_10V)
        Me.GroupBox15.Controls.Add(Me.rdbB2CH2_5V)
        Me.GroupBox15.Location = New System.Drawing.Point(90, 14)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(69, 59)
        Me.GroupBox15.TabIndex = 2
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "JP4"
        '
        'rdbB2CH2_10V
        '
        Me.rdbB2CH2_10V.AutoSize = True
        Me.rdbB2CH2_10V.Location = New System.Drawing.Point(6, 15)
        Me.rdbB2CH2_10V.Name = "rdbB2CH2_10V"
        Me.rdbB2CH2_10V.Size = New System.Drawing.Size(43, 16)
        Me.rdbB2CH2_10V.TabIndex = 1
        Me.rdbB2CH2_10V.TabStop = True
        Me.rdbB2CH2_10V.Text = "10V"
        Me.rdbB2CH2_10V.UseVisualStyleBackColor = True
        '
        'rdbB2CH2_5V
        '
        Me.rdbB2CH2_5V.AutoSize = True
        Me.rdbB2CH2_5V.Location = New System.Drawing.Point(6, 37)
        Me.rdbB2CH2_5V.Name = "rdbB2CH2_5V"
        Me.rdbB2CH2_5V.Size = New System.Drawing.Size(37, 16)
        Me.rdbB2CH2_5V.TabIndex = 0
        Me.rdbB2CH2_5V.TabStop = True
        Me.rdbB2CH2_5V.Text = "5V"
        Me.rdbB2CH2_5V.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.rdbB2CH2_BP)
        Me.GroupBox16.Controls.Add(Me.rdbB2CH2_UP)
        Me.GroupBox16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox16.Location = New System.Drawing.Point(15, 14)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(69, 59)
        Me.GroupBox16.TabIndex = 2
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "JP5"
        '
        'rdbB2CH2_BP
        '
        Me.rdbB2CH2_BP.AutoSize = True
        Me.rdbB2CH2_BP.Location = New System.Drawing.Point(6, 14)
        Me.rdbB2CH2_BP.Name = "rdbB2CH2_BP"
        Me.rdbB2CH2_BP.Size = New System.Drawing.Size(37, 16)
        Me.rdbB2CH2_BP.TabIndex = 1
        Me.rdbB2CH2_BP.TabStop = True
        Me.rdbB2CH2_BP.Text = "BP"
        Me.rdbB2CH2_BP.UseVisualStyleBackColor = True
        '
        'rdbB2CH2_UP
        '
        Me.rdbB2CH2_UP.AutoSize = True
        Me.rdbB2CH2_UP.Location = New System.Drawing.Point(6, 36)
        Me.rdbB2CH2_UP.Name = "rdbB2CH2_UP"
        Me.rdbB2CH2_UP.Size = New System.Drawing.Size(37, 16)
        Me.rdbB2CH2_UP.TabIndex = 0
        Me.rdbB2CH2_UP.TabStop = True
        Me.rdbB2CH2_UP.Text = "UP"
        Me.rdbB2CH2_UP.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.rdbB2CH2_0mA)
        Me.GroupBox17.Controls.Add(Me.rdbB2CH2_4mA)
        Me.GroupBox17.Location = New System.Drawing.Point(165, 14)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(69, 59)
        Me.GroupBox17.TabIndex = 1
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "JP3"
        '
        'rdbB2CH2_0mA
        '
        Me.rdbB2CH2_0mA.AutoSize = True
        Me.rdbB2CH2_0mA.Location = New System.Drawing.Point(6, 16)
        Me.rdbB2CH2_0mA.Name = "rdbB2CH2_0mA"
        Me.rdbB2CH2_0mA.Size = New System.Drawing.Size(62, 16)
        Me.rdbB2CH2_0mA.TabIndex = 1
        Me.rdbB2CH2_0mA.TabStop = True
        Me.rdbB2CH2_0mA.Text = "0-20mA"
        Me.rdbB2CH2_0mA.UseVisualStyleBackColor = True
        '
        'rdbB2CH2_4mA
        '
        Me.rdbB2CH2_4mA.AutoSize = True
        Me.rdbB2CH2_4mA.Location = New System.Drawing.Point(6, 38)
        Me.rdbB2CH2_4mA.Name = "rdbB2CH2_4mA"
        Me.rdbB2CH2_4mA.Size = New System.Drawing.Size(62, 16)
        Me.rdbB2CH2_4mA.TabIndex = 0
        Me.rdbB2CH2_4mA.TabStop = True
        Me.rdbB2CH2_4mA.Text = "4-20mA"
        Me.rdbB2CH2_4mA.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.GroupBox19)
        Me.GroupBox18.Controls.Add(Me.GroupBox20)
        Me.GroupBox18.Controls.Add(Me.GroupBox21)
        Me.GroupBox18.Controls.Add(Me.GroupBox22)
        Me.GroupBox18.Location = New System.Drawing.Point(6, 21)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(433, 80)
        Me.GroupBox18.TabIndex = 8
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Channel1"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.btnB2CH1_Output)
        Me.GroupBox19.Controls.Add(Me.txbB2CH1_Output)
        Me.GroupBox19.Controls.Add(Me.rdbB2CH1_OutputV)
        Me.GroupBox19.Controls.Add(Me.rdbB2CH1_OutputmA)
        Me.GroupBox19.Location = New System.Drawing.Point(240, 14)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(185, 59)
        Me.GroupBox19.TabIndex = 3
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Analog Output"
        '
        'btnB2CH1_Output
        '
        Me.btnB2CH1_Output.Location = New System.Drawing.Point(106, 15)
        Me.btnB2CH1_Output.Name = "btnB2CH1_Output"
        Me.btnB2CH1_Output.Size = New System.Drawing.Size(75, 38)
        Me.btnB2CH1_Output.TabIndex = 5
        Me.btnB2CH1_Output.Text = "Output"
        Me.btnB2CH1_Output.UseVisualStyleBackColor = True
        '
        'txbB2CH1_Output
        '
        Me.txbB2CH1_Output.Location = New System.Drawing.Point(54, 23)
        Me.txbB2CH1_Output.Name = "txbB2CH1_Output"
        Me.txbB2CH1_Output.Size = New System.Drawing.Size(46, 22)
        Me.txbB2CH1_Output.TabIndex = 4
        Me.txbB2CH1_Output.Text = "4.5"
        '
        'rdbB2CH1_OutputV
        '
        Me.rdbB2CH1_OutputV.AutoSize = True
        Me.rdbB2CH1_OutputV.Checked = True
        Me.rdbB2CH1_OutputV.Location = New System.Drawing.Point(6, 16)
        Me.rdbB2CH1_OutputV.Name = "rdbB2CH1_OutputV"
        Me.rdbB2CH1_OutputV.Size = New System.Drawing.Size(31, 16)
        Me.rdbB2CH1_OutputV.TabIndex = 3
        Me.rdbB2CH1_OutputV.TabStop = True
        Me.rdbB2CH1_OutputV.Text = "V"
        Me.rdbB2CH1_OutputV.UseVisualStyleBackColor = True
        '
        'rdbB2CH1_OutputmA
        '
        Me.rdbB2CH1_OutputmA.AutoSize = True
        Me.rdbB2CH1_OutputmA.Location = New System.Drawing.Point(6, 38)
        Me.rdbB2CH1_OutputmA.Name = "rdbB2CH1_OutputmA"
        Me.rdbB2CH1_OutputmA.Size = New System.Drawing.Size(40, 16)
        Me.rdbB2CH1_OutputmA.TabIndex = 2
        Me.rdbB2CH1_OutputmA.Text = "mA"
        Me.rdbB2CH1_OutputmA.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.rdbB2CH1_10V)
        Me.GroupBox20.Controls.Add(Me.rdbB2CH1_5V)
        Me.GroupBox20.Location = New System.Drawing.Point(90, 14)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(69, 59)
        Me.GroupBox20.TabIndex = 2
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "JP4"
        '
        'rdbB2CH1_10V
        '
        Me.rdbB2CH1_10V.AutoSize = True
        Me.rdbB2CH1_10V.Location = New System.Drawing.Point(6, 15)
        Me.rdbB2CH1_10V.Name = "rdbB2CH1_10V"
        Me.rdbB2CH1_10V.Size = New System.Drawing.Size(43, 16)
        Me.rdbB2CH1_10V.TabIndex = 1
        Me.rdbB2CH1_10V.TabStop = True
        Me.rdbB2CH1_10V.Text = "10V"
        Me.rdbB2CH1_10V.UseVisualStyleBackColor = True
        '
        'rdbB2CH1_5V
        '
        Me.rdbB2CH1_5V.AutoSize = True
        Me.rdbB2CH1_5V.Location = New System.Drawing.Point(6, 37)
        Me.rdbB2CH1_5V.Name = "rdbB2CH1_5V"
        Me.rdbB2CH1_5V.Size = New System.Drawing.Size(37, 16)
        Me.rdbB2CH1_5V.TabIndex = 0
        Me.rdbB2CH1_5V.TabStop = True
        Me.rdbB2CH1_5V.Text = "5V"
        Me.rdbB2CH1_5V.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.rdbB2CH1_BP)
        Me.GroupBox21.Controls.Add(Me.rdbB2CH1_UP)
        Me.GroupBox21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox21.Location = New System.Drawing.Point(15, 14)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(69, 59)
        Me.GroupBox21.TabIndex = 2
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "JP5"
        '
        'rdbB2CH1_BP
        '
        Me.rdbB2CH1_BP.AutoSize = True
        Me.rdbB2CH1_BP.Location = New System.Drawing.Point(6, 14)
        Me.rdbB2CH1_BP.Name = "rdbB2CH1_BP"
        Me.rdbB2CH1_BP.Size = New System.Drawing.Size(37, 16)
        Me.rdbB2CH1_BP.TabIndex = 1
        Me.rdbB2CH1_BP.TabStop = True
        Me.rdbB2CH1_BP.Text = "BP"
        Me.rdbB2CH1_BP.UseVisualStyleBackColor = True
        '
        'rdbB2CH1_UP
        '
        Me.rdbB2CH1_UP.AutoSize = True
        Me.rdbB2CH1_UP.Location = New System.Drawing.Point(6, 36)
        Me.rdbB2CH1_UP.Name = "rdbB2CH1_UP"
        Me.rdbB2CH1_UP.Size = New System.Drawing.Size(37, 16)
        Me.rdbB2CH1_UP.TabIndex = 0
        Me.rdbB2CH1_UP.TabStop = True
        Me.rdbB2CH1_UP.Text = "UP"
        Me.rdbB2CH1_UP.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.rdbB2CH1_0mA)
        Me.GroupBox22.Controls.Add(Me.rdbB2CH1_4mA)
        Me.GroupBox22.Location = New System.Drawing.Point(165, 14)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(69, 59)
        Me.GroupBox22.TabIndex = 1
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "JP3"
        '
        'rdbB2CH1_0mA
        '
        Me.rdbB2CH1_0mA.AutoSize = True
        Me.rdbB2CH1_0mA.Location = New System.Drawing.Point(6, 16)
        Me.rdbB2CH1_0mA.Name = "rdbB2CH1_0mA"
        Me.rdbB2CH1_0mA.Size = New System.Drawing.Size(62, 16)
        Me.rdbB2CH1_0mA.TabIndex = 1
        Me.rdbB2CH1_0mA.TabStop = True
        Me.rdbB2CH1_0mA.Text = "0-20mA"
        Me.rdbB2CH1_0mA.UseVisualStyleBackColor = True
        '
        'rdbB2CH1_4mA
        '
        Me.rdbB2CH1_4mA.AutoSize = True
        Me.rdbB2CH1_4mA.Location = New System.Drawing.Point(6, 38)
        Me.rdbB2CH1_4mA.Name = "rdbB2CH1_4mA"
        Me.rdbB2CH1_4mA.Size = New System.Drawing.Size(62, 16)
        Me.rdbB2CH1_4mA.TabIndex = 0
        Me.rdbB2CH1_4mA.TabStop = True
        Me.rdbB2CH1_4mA.Text = "4-20mA"
        Me.rdbB2CH1_4mA.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(476, 434)
        Me.Controls.Add(Me.gbxBoard2)
        Me.Controls.Add(Me.gbxBoard1)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.lblTotalBoard)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form1"
        Me.Text = "PISO-DA2 Analog Output 2 Board"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.gbxBoard1.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.gbxBoard2.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTotalBoard As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents btnB1CH1_Output As System.Windows.Forms.Button
    Friend WithEvents txbB1CH1_Output As System.Windows.Forms.TextBox
    Friend WithEvents rdbB1CH1_OutputV As System.Windows.Forms.RadioButton
    Friend WithEvents rdbB1CH1_OutputmA As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbB1CH1_10V As System.Windows.Forms.RadioButton
    Friend WithEvents rdbB1CH1_5V As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbB1CH1_BP As System.Windows.Forms.RadioButton
    Friend WithEvents rdbB1CH1_UP As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbB1CH1_0mA As System.Windows.Forms.RadioButton
    Friend WithEvents rdbB1CH1_4mA As System.Windows.Forms.RadioButton
    Friend WithEvents gbxBoard1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents btnB1CH2_Output As System.Windows.Forms.Button
    Friend WithEvents txbB1CH2_Output As System.Windows.Forms.TextBox
    Friend WithEvents rdbB1CH2_OutputV As System.Windows.Forms.RadioButton
    Friend WithEvents rdbB1CH2_OutputmA As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbB1CH2_10V As System.Windows.Forms.RadioButton
    Friend WithEvents rdbB1CH2_5V As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbB1CH2_BP As System.Windows.Forms.RadioButton
    Friend WithEvents rdbB1CH2_UP As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbB1CH2_0mA As System.Windows.Forms.RadioButton
    Friend WithEvents rdbB1CH2_4mA As System.Windows.Forms.RadioButton
    Friend WithEvents gbxBoard2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents btnB2CH2_Output As System.Windows.Forms.Button
    Friend WithEvents txbB2CH2_Output As System.Windows.Forms.TextBox
    Friend WithEvents rdbB2CH2_OutputV As System.Windows.Forms.RadioButton
    Friend WithEvents rdbB2CH2_OutputmA As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbB2CH2_10V As System.Windows.Forms.RadioButton
    Friend WithEvents rdbB2CH2_5V As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbB2CH2_BP As System.Windows.Forms.RadioButton
    Friend WithEvents rdbB2CH2_UP As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbB2CH2_0mA As System.Windows.Forms.RadioButton
    Friend WithEvents rdbB2CH2_4mA As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents btnB2CH1_Output As System.Windows.Forms.Button
    Friend WithEvents txbB2CH1_Output As System.Windows.Forms.TextBox
    Friend WithEvents rdbB2CH1_OutputV As System.Windows.Forms.RadioButton
    Friend WithEvents rdbB2CH1_OutputmA As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbB2CH1_10V As System.Windows.Forms.RadioButton
    Friend WithEvents rdbB2CH1_5V As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbB2CH1_BP As System.Windows.Forms.RadioButton
    Friend WithEvents rdbB2CH1_UP As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbB2CH1_0mA As System.Windows.Forms.RadioButton
    Friend WithEvents rdbB2CH1_4mA As System.Windows.Forms.RadioButton

End Class
