<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Designer variable used to keep track of non-visual components.
	''' </summary>
	Private components As System.ComponentModel.IContainer
	
	''' <summary>
	''' Disposes resources used by the form.
	''' </summary>
	''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
	Protected Overrides Sub Dispose(disposing As Boolean)
		If disposing AndAlso (components IsNot Nothing) Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub
	
	''' <summary>
	''' This method is required for Windows Forms designer support.
	''' Do not change the method contents inside the source code editor. The Forms designer might
	''' not be able to load this method if it was changed manually.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.btnExit = New System.Windows.Forms.Button
		Me.btnActive = New System.Windows.Forms.Button
		Me.groupBox2 = New System.Windows.Forms.GroupBox
		Me.label3 = New System.Windows.Forms.Label
		Me.tbxDigitalOut2 = New System.Windows.Forms.TextBox
		Me.lblDigitalIn2 = New System.Windows.Forms.Label
		Me.label4 = New System.Windows.Forms.Label
		Me.label5 = New System.Windows.Forms.Label
		Me.groupBox1 = New System.Windows.Forms.GroupBox
		Me.label6 = New System.Windows.Forms.Label
		Me.tbxDigitalOut1 = New System.Windows.Forms.TextBox
		Me.lblDigitalIn1 = New System.Windows.Forms.Label
		Me.label2 = New System.Windows.Forms.Label
		Me.label1 = New System.Windows.Forms.Label
		Me.groupBox2.SuspendLayout
		Me.groupBox1.SuspendLayout
		Me.SuspendLayout
		'
		'btnExit
		'
		Me.btnExit.Location = New System.Drawing.Point(176, 102)
		Me.btnExit.Name = "btnExit"
		Me.btnExit.Size = New System.Drawing.Size(158, 23)
		Me.btnExit.TabIndex = 7
		Me.btnExit.Text = "Exit"
		Me.btnExit.UseVisualStyleBackColor = true
		'
		'btnActive
		'
		Me.btnActive.Location = New System.Drawing.Point(12, 102)
		Me.btnActive.Name = "btnActive"
		Me.btnActive.Size = New System.Drawing.Size(158, 23)
		Me.btnActive.TabIndex = 6
		Me.btnActive.Text = "Active"
		Me.btnActive.UseVisualStyleBackColor = true
		'
		'groupBox2
		'
		Me.groupBox2.Controls.Add(Me.label3)
		Me.groupBox2.Controls.Add(Me.tbxDigitalOut2)
		Me.groupBox2.Controls.Add(Me.lblDigitalIn2)
		Me.groupBox2.Controls.Add(Me.label4)
		Me.groupBox2.Controls.Add(Me.label5)
		Me.groupBox2.Location = New System.Drawing.Point(176, 12)
		Me.groupBox2.Name = "groupBox2"
		Me.groupBox2.Size = New System.Drawing.Size(158, 71)
		Me.groupBox2.TabIndex = 5
		Me.groupBox2.TabStop = false
		Me.groupBox2.Text = "Board 2"
		'
		'label3
		'
		Me.label3.AutoSize = true
		Me.label3.Location = New System.Drawing.Point(123, 25)
		Me.label3.Name = "label3"
		Me.label3.Size = New System.Drawing.Size(24, 12)
		Me.label3.TabIndex = 4
		Me.label3.Text = "Hex"
		'
		'tbxDigitalOut2
		'
		Me.tbxDigitalOut2.Location = New System.Drawing.Point(74, 15)
		Me.tbxDigitalOut2.Name = "tbxDigitalOut2"
		Me.tbxDigitalOut2.Size = New System.Drawing.Size(43, 22)
		Me.tbxDigitalOut2.TabIndex = 3
		Me.tbxDigitalOut2.Text = "5555"
		'
		'lblDigitalIn2
		'
		Me.lblDigitalIn2.AutoSize = true
		Me.lblDigitalIn2.Location = New System.Drawing.Point(72, 47)
		Me.lblDigitalIn2.Name = "lblDigitalIn2"
		Me.lblDigitalIn2.Size = New System.Drawing.Size(36, 12)
		Me.lblDigitalIn2.TabIndex = 2
		Me.lblDigitalIn2.Text = "Empty"
		'
		'label4
		'
		Me.label4.AutoSize = true
		Me.label4.Location = New System.Drawing.Point(6, 47)
		Me.label4.Name = "label4"
		Me.label4.Size = New System.Drawing.Size(55, 12)
		Me.label4.TabIndex = 1
		Me.label4.Text = "Digital In :"
		'
		'label5
		'
		Me.label5.AutoSize = true
		Me.label5.Location = New System.Drawing.Point(6, 18)
		Me.label5.Name = "label5"
		Me.label5.Size = New System.Drawing.Size(62, 12)
		Me.label5.TabIndex = 0
		Me.label5.Text = "Digital Out :"
		'
		'groupBox1
		'
		Me.groupBox1.Controls.Add(Me.label6)
		Me.groupBox1.Controls.Add(Me.tbxDigitalOut1)
		Me.groupBox1.Controls.Add(Me.lblDigitalIn1)
		Me.groupBox1.Controls.Add(Me.label2)
		Me.groupBox1.Controls.Add(Me.label1)
		Me.groupBox1.Location = New System.Drawing.Point(12, 12)
		Me.groupBox1.Name = "groupBox1"
		Me.groupBox1.Size = New System.Drawing.Size(158, 71)
		Me.groupBox1.TabIndex = 4
		Me.groupBox1.TabStop = false
		Me.groupBox1.Text = "Board 1"
		'
		'label6
		'
		Me.label6.AutoSize = true
		Me.label6.Location = New System.Drawing.Point(123, 25)
		Me.label6.Name = "label6"
		Me.label6.Size = New System.Drawing.Size(24, 12)
		Me.label6.TabIndex = 5
		Me.label6.Text = "Hex"
		'
		'tbxDigitalOut1
		'
		Me.tbxDigitalOut1.Location = New System.Drawing.Point(74, 15)
		Me.tbxDigitalOut1.Name = "tbxDigitalOut1"
		Me.tbxDigitalOut1.Size = New System.Drawing.Size(43, 22)
		Me.tbxDigitalOut1.TabIndex = 3
		Me.tbxDigitalOut1.Text = "AAAA"
		'
		'lblDigitalIn1
		'
		Me.lblDigitalIn1.AutoSize = true
		Me.lblDigitalIn1.Location = New System.Drawing.Point(72, 47)
		Me.lblDigitalIn1.Name = "lblDigitalIn1"
		Me.lblDigitalIn1.Size = New System.Drawing.Size(36, 12)
		Me.lblDigitalIn1.TabIndex = 2
		Me.lblDigitalIn1.Text = "Empty"
		'
		'label2
		'
		Me.label2.AutoSize = true
		Me.label2.Location = New System.Drawing.Point(6, 47)
		Me.label2.Name = "label2"
		Me.label2.Size = New System.Drawing.Size(55, 12)
		Me.label2.TabIndex = 1
		Me.label2.Text = "Digital In :"
		'
		'label1
		'
		Me.label1.AutoSize = true
		Me.label1.Location = New System.Drawing.Point(6, 18)
		Me.label1.Name = "label1"
		Me.label1.Size = New System.Drawing.Size(62, 12)
		Me.label1.TabIndex = 0
		Me.label1.Text = "Digital Out :"
		'
		'Form1
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 12!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(349, 137)
		Me.Controls.Add(Me.btnExit)
		Me.Controls.Add(Me.btnActive)
		Me.Controls.Add(Me.groupBox2)
		Me.Controls.Add(Me.groupBox1)
		Me.Name = "Form1"
		Me.Text = "PCI-M512 Digital Input Output on 2 Board"
		Me.groupBox2.ResumeLayout(false)
		Me.groupBox2.PerformLayout
		Me.groupBox1.ResumeLayout(false)
		Me.groupBox1.PerformLayout
		Me.ResumeLayout(false)
	End Sub
	Private WithEvents btnExit As System.Windows.Forms.Button
	Private WithEvents btnActive As System.Windows.Forms.Button
	Private WithEvents groupBox2 As System.Windows.Forms.GroupBox
	Private WithEvents label3 As System.Windows.Forms.Label
	Private WithEvents tbxDigitalOut2 As System.Windows.Forms.TextBox
	Private WithEvents lblDigitalIn2 As System.Windows.Forms.Label
	Private WithEvents label4 As System.Windows.Forms.Label
	Private WithEvents label5 As System.Windows.Forms.Label
	Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
	Private WithEvents label6 As System.Windows.Forms.Label
	Private WithEvents tbxDigitalOut1 As System.Windows.Forms.TextBox
	Private WithEvents lblDigitalIn1 As System.Windows.Forms.Label
	Private WithEvents label2 As System.Windows.Forms.Label
	Private WithEvents label1 As System.Windows.Forms.Label
End Class
