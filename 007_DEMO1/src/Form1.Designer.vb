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

    '注意:  以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnActive = New System.Windows.Forms.Button()
        Me.nudChooseActiveBoard = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblTotalBoard = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DO1 = New System.Windows.Forms.CheckBox()
        Me.DO2 = New System.Windows.Forms.CheckBox()
        Me.DO3 = New System.Windows.Forms.CheckBox()
        Me.DO4 = New System.Windows.Forms.CheckBox()
        Me.DO5 = New System.Windows.Forms.CheckBox()
        Me.DO6 = New System.Windows.Forms.CheckBox()
        Me.DO7 = New System.Windows.Forms.CheckBox()
        Me.DO8 = New System.Windows.Forms.CheckBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.DI5 = New System.Windows.Forms.PictureBox()
        Me.DI1 = New System.Windows.Forms.PictureBox()
        Me.DI2 = New System.Windows.Forms.PictureBox()
        Me.DI3 = New System.Windows.Forms.PictureBox()
        Me.DI4 = New System.Windows.Forms.PictureBox()
        Me.DI6 = New System.Windows.Forms.PictureBox()
        Me.DI7 = New System.Windows.Forms.PictureBox()
        Me.DI8 = New System.Windows.Forms.PictureBox()
        Me.pbRed = New System.Windows.Forms.PictureBox()
        Me.pbGray = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.txbShow = New System.Windows.Forms.TextBox()
        CType(Me.nudChooseActiveBoard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbGray, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(183, 149)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 48
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnActive
        '
        Me.btnActive.Location = New System.Drawing.Point(27, 149)
        Me.btnActive.Name = "btnActive"
        Me.btnActive.Size = New System.Drawing.Size(75, 23)
        Me.btnActive.TabIndex = 47
        Me.btnActive.Text = "Active"
        Me.btnActive.UseVisualStyleBackColor = True
        '
        'nudChooseActiveBoard
        '
        Me.nudChooseActiveBoard.Location = New System.Drawing.Point(241, 2)
        Me.nudChooseActiveBoard.Name = "nudChooseActiveBoard"
        Me.nudChooseActiveBoard.ReadOnly = True
        Me.nudChooseActiveBoard.Size = New System.Drawing.Size(43, 22)
        Me.nudChooseActiveBoard.TabIndex = 46
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(136, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 12)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = "ChooseActiveBoard"
        '
        'lblTotalBoard
        '
        Me.lblTotalBoard.AutoSize = True
        Me.lblTotalBoard.Location = New System.Drawing.Point(79, 6)
        Me.lblTotalBoard.Name = "lblTotalBoard"
        Me.lblTotalBoard.Size = New System.Drawing.Size(43, 12)
        Me.lblTotalBoard.TabIndex = 44
        Me.lblTotalBoard.Text = "EMPTY"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 12)
        Me.Label1.TabIndex = 43
        Me.Label1.Text = "TotalBoard:"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(29, 30)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(88, 12)
        Me.Label35.TabIndex = 163
        Me.Label35.Text = "Digital Output Set"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(241, 42)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(11, 12)
        Me.Label16.TabIndex = 162
        Me.Label16.Text = "7"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(211, 42)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(11, 12)
        Me.Label9.TabIndex = 161
        Me.Label9.Text = "6"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(181, 42)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(11, 12)
        Me.Label8.TabIndex = 160
        Me.Label8.Text = "5"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(151, 42)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(11, 12)
        Me.Label7.TabIndex = 159
        Me.Label7.Text = "4"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(121, 42)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(11, 12)
        Me.Label6.TabIndex = 158
        Me.Label6.Text = "3"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(89, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(11, 12)
        Me.Label5.TabIndex = 157
        Me.Label5.Text = "2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(61, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(11, 12)
        Me.Label4.TabIndex = 156
        Me.Label4.Text = "1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(29, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(11, 12)
        Me.Label2.TabIndex = 155
        Me.Label2.Text = "0"
        '
        'DO1
        '
        Me.DO1.AutoSize = True
        Me.DO1.Location = New System.Drawing.Point(31, 57)
        Me.DO1.Name = "DO1"
        Me.DO1.Size = New System.Drawing.Size(24, 16)
        Me.DO1.TabIndex = 147
        Me.DO1.Text = vbCrLf
        Me.DO1.UseVisualStyleBackColor = True
        '
        'DO2
        '
        Me.DO2.AutoSize = True
        Me.DO2.Location = New System.Drawing.Point(61, 57)
        Me.DO2.Name = "DO2"
        Me.DO2.Size = New System.Drawing.Size(24, 16)
        Me.DO2.TabIndex = 148
        Me.DO2.Text = vbCrLf
        Me.DO2.UseVisualStyleBackColor = True
        '
        'DO3
        '
        Me.DO3.AutoSize = True
        Me.DO3.Location = New System.Drawing.Point(91, 57)
        Me.DO3.Name = "DO3"
        Me.DO3.Size = New System.Drawing.Size(24, 16)
        Me.DO3.TabIndex = 149
        Me.DO3.Text = vbCrLf
        Me.DO3.UseVisualStyleBackColor = True
        '
        'DO4
        '
        Me.DO4.AutoSize = True
        Me.DO4.Location = New System.Drawing.Point(121, 57)
        Me.DO4.Name = "DO4"
        Me.DO4.Size = New System.Drawing.Size(24, 16)
        Me.DO4.TabIndex = 150
        Me.DO4.Text = vbCrLf
        Me.DO4.UseVisualStyleBackColor = True
        '
        'DO5
        '
        Me.DO5.AutoSize = True
        Me.DO5.Location = New System.Drawing.Point(151, 57)
        Me.DO5.Name = "DO5"
        Me.DO5.Size = New System.Drawing.Size(24, 16)
        Me.DO5.TabIndex = 151
        Me.DO5.Text = vbCrLf
        Me.DO5.UseVisualStyleBackColor = True
        '
        'DO6
        '
        Me.DO6.AutoSize = True
        Me.DO6.Location = New System.Drawing.Point(181, 57)
        Me.DO6.Name = "DO6"
        Me.DO6.Size = New System.Drawing.Size(24, 16)
        Me.DO6.TabIndex = 152
        Me.DO6.Text = vbCrLf
        Me.DO6.UseVisualStyleBackColor = True
        '
        'DO7
        '
        Me.DO7.AutoSize = True
        Me.DO7.Location = New System.Drawing.Point(211, 57)
        Me.DO7.Name = "DO7"
        Me.DO7.Size = New System.Drawing.Size(24, 16)
        Me.DO7.TabIndex = 153
        Me.DO7.Text = vbCrLf
        Me.DO7.UseVisualStyleBackColor = True
        '
        'DO8
        '
        Me.DO8.AutoSize = True
        Me.DO8.Location = New System.Drawing.Point(239, 57)
        Me.DO8.Name = "DO8"
        Me.DO8.Size = New System.Drawing.Size(24, 16)
        Me.DO8.TabIndex = 154
        Me.DO8.Text = vbCrLf
        Me.DO8.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(25, 86)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(81, 12)
        Me.Label36.TabIndex = 180
        Me.Label36.Text = "Digital Input Set"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(241, 98)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(11, 12)
        Me.Label19.TabIndex = 179
        Me.Label19.Text = "7"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(211, 98)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(11, 12)
        Me.Label20.TabIndex = 178
        Me.Label20.Text = "6"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(181, 98)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(11, 12)
        Me.Label21.TabIndex = 177
        Me.Label21.Text = "5"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(151, 98)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(11, 12)
        Me.Label22.TabIndex = 176
        Me.Label22.Text = "4"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(121, 98)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(11, 12)
        Me.Label23.TabIndex = 175
        Me.Label23.Text = "3"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(89, 98)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(11, 12)
        Me.Label24.TabIndex = 174
        Me.Label24.Text = "2"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(61, 98)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(11, 12)
        Me.Label25.TabIndex = 173
        Me.Label25.Text = "1"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(29, 98)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(11, 12)
        Me.Label26.TabIndex = 172
        Me.Label26.Text = "0"
        '
        'DI5
        '
        Me.DI5.Location = New System.Drawing.Point(147, 113)
        Me.DI5.Name = "DI5"
        Me.DI5.Size = New System.Drawing.Size(20, 20)
        Me.DI5.TabIndex = 168
        Me.DI5.TabStop = False
        '
        'DI1
        '
        Me.DI1.Location = New System.Drawing.Point(27, 113)
        Me.DI1.Name = "DI1"
        Me.DI1.Size = New System.Drawing.Size(20, 20)
        Me.DI1.TabIndex = 164
        Me.DI1.TabStop = False
        '
        'DI2
        '
        Me.DI2.Location = New System.Drawing.Point(57, 113)
        Me.DI2.Name = "DI2"
        Me.DI2.Size = New System.Drawing.Size(20, 20)
        Me.DI2.TabIndex = 165
        Me.DI2.TabStop = False
        '
        'DI3
        '
        Me.DI3.Location = New System.Drawing.Point(87, 113)
        Me.DI3.Name = "DI3"
        Me.DI3.Size = New System.Drawing.Size(20, 20)
        Me.DI3.TabIndex = 166
        Me.DI3.TabStop = False
        '
        'DI4
        '
        Me.DI4.Location = New System.Drawing.Point(117, 113)
        Me.DI4.Name = "DI4"
        Me.DI4.Size = New System.Drawing.Size(20, 20)
        Me.DI4.TabIndex = 167
        Me.DI4.TabStop = False
        '
        'DI6
        '
        Me.DI6.Location = New System.Drawing.Point(177, 113)
        Me.DI6.Name = "DI6"
        Me.DI6.Size = New System.Drawing.Size(20, 20)
        Me.DI6.TabIndex = 169
        Me.DI6.TabStop = False
        '
        'DI7
        '
        Me.DI7.Location = New System.Drawing.Point(207, 113)
        Me.DI7.Name = "DI7"
        Me.DI7.Size = New System.Drawing.Size(20, 20)
        Me.DI7.TabIndex = 170
        Me.DI7.TabStop = False
        '
        'DI8
        '
        Me.DI8.Location = New System.Drawing.Point(237, 113)
        Me.DI8.Name = "DI8"
        Me.DI8.Size = New System.Drawing.Size(20, 20)
        Me.DI8.TabIndex = 171
        Me.DI8.TabStop = False
        '
        'pbRed
        '
        Me.pbRed.Image = CType(resources.GetObject("pbRed.Image"), System.Drawing.Image)
        Me.pbRed.Location = New System.Drawing.Point(142, 152)
        Me.pbRed.Name = "pbRed"
        Me.pbRed.Size = New System.Drawing.Size(20, 20)
        Me.pbRed.TabIndex = 182
        Me.pbRed.TabStop = False
        Me.pbRed.Visible = False
        '
        'pbGray
        '
        Me.pbGray.Image = CType(resources.GetObject("pbGray.Image"), System.Drawing.Image)
        Me.pbGray.Location = New System.Drawing.Point(125, 152)
        Me.pbGray.Name = "pbGray"
        Me.pbGray.Size = New System.Drawing.Size(20, 20)
        Me.pbGray.TabIndex = 181
        Me.pbGray.TabStop = False
        Me.pbGray.Visible = False
        '
        'txbShow
        '
        Me.txbShow.Location = New System.Drawing.Point(22, 1)
        Me.txbShow.Multiline = True
        Me.txbShow.Name = "txbShow"
        Me.txbShow.Size = New System.Drawing.Size(256, 139)
        Me.txbShow.TabIndex = 183
        Me.txbShow.Text = resources.GetString("txbShow.Text")
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(290, 189)
        Me.Controls.Add(Me.txbShow)
        Me.Controls.Add(Me.pbRed)
        Me.Controls.Add(Me.pbGray)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.DI5)
        Me.Controls.Add(Me.DI1)
        Me.Controls.Add(Me.DI2)
        Me.Controls.Add(Me.DI3)
        Me.Controls.Add(Me.DI4)
        Me.Controls.Add(Me.DI6)
        Me.Controls.Add(Me.DI7)
        Me.Controls.Add(Me.DI8)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DO1)
        Me.Controls.Add(Me.DO2)
        Me.Controls.Add(Me.DO3)
        Me.Controls.Add(Me.DO4)
        Me.Controls.Add(Me.DO5)
        Me.Controls.Add(Me.DO6)
        Me.Controls.Add(Me.DO7)
        Me.Controls.Add(Me.DO8)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnActive)
        Me.Controls.Add(Me.nudChooseActiveBoard)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblTotalBoard)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form1"
        Me.Text = "PISO-P8R8 Digital Input/Output Test"
        CType(Me.nudChooseActiveBoard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbGray, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnActive As System.Windows.Forms.Button
    Friend WithEvents nudChooseActiveBoard As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblTotalBoard As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DO1 As System.Windows.Forms.CheckBox
    Friend WithEvents DO2 As System.Windows.Forms.CheckBox
    Friend WithEvents DO3 As System.Windows.Forms.CheckBox
    Friend WithEvents DO4 As System.Windows.Forms.CheckBox
    Friend WithEvents DO5 As System.Windows.Forms.CheckBox
    Friend WithEvents DO6 As System.Windows.Forms.CheckBox
    Friend WithEvents DO7 As System.Windows.Forms.CheckBox
    Friend WithEvents DO8 As System.Windows.Forms.CheckBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents DI5 As System.Windows.Forms.PictureBox
    Friend WithEvents DI1 As System.Windows.Forms.PictureBox
    Friend WithEvents DI2 As System.Windows.Forms.PictureBox
    Friend WithEvents DI3 As System.Windows.Forms.PictureBox
    Friend WithEvents DI4 As System.Windows.Forms.PictureBox
    Friend WithEvents DI6 As System.Windows.Forms.PictureBox
    Friend WithEvents DI7 As System.Windows.Forms.PictureBox
    Friend WithEvents DI8 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRed As System.Windows.Forms.PictureBox
    Friend WithEvents pbGray As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents txbShow As System.Windows.Forms.TextBox

End Class
