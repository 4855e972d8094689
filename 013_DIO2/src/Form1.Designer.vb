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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.DO1 = New System.Windows.Forms.CheckBox
        Me.DO2 = New System.Windows.Forms.CheckBox
        Me.DO3 = New System.Windows.Forms.CheckBox
        Me.DO4 = New System.Windows.Forms.CheckBox
        Me.DO5 = New System.Windows.Forms.CheckBox
        Me.DO6 = New System.Windows.Forms.CheckBox
        Me.DO7 = New System.Windows.Forms.CheckBox
        Me.DO8 = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.DO9 = New System.Windows.Forms.CheckBox
        Me.DO10 = New System.Windows.Forms.CheckBox
        Me.DO11 = New System.Windows.Forms.CheckBox
        Me.DO12 = New System.Windows.Forms.CheckBox
        Me.DO13 = New System.Windows.Forms.CheckBox
        Me.DO14 = New System.Windows.Forms.CheckBox
        Me.DO15 = New System.Windows.Forms.CheckBox
        Me.DO16 = New System.Windows.Forms.CheckBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.DO25 = New System.Windows.Forms.CheckBox
        Me.DO26 = New System.Windows.Forms.CheckBox
        Me.DO27 = New System.Windows.Forms.CheckBox
        Me.DO28 = New System.Windows.Forms.CheckBox
        Me.DO29 = New System.Windows.Forms.CheckBox
        Me.DO30 = New System.Windows.Forms.CheckBox
        Me.DO31 = New System.Windows.Forms.CheckBox
        Me.DO32 = New System.Windows.Forms.CheckBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.DO17 = New System.Windows.Forms.CheckBox
        Me.DO18 = New System.Windows.Forms.CheckBox
        Me.DO19 = New System.Windows.Forms.CheckBox
        Me.DO20 = New System.Windows.Forms.CheckBox
        Me.DO21 = New System.Windows.Forms.CheckBox
        Me.DO22 = New System.Windows.Forms.CheckBox
        Me.DO23 = New System.Windows.Forms.CheckBox
        Me.DO24 = New System.Windows.Forms.CheckBox
        Me.DI5 = New System.Windows.Forms.PictureBox
        Me.DI1 = New System.Windows.Forms.PictureBox
        Me.DI2 = New System.Windows.Forms.PictureBox
        Me.DI3 = New System.Windows.Forms.PictureBox
        Me.DI4 = New System.Windows.Forms.PictureBox
        Me.DI6 = New System.Windows.Forms.PictureBox
        Me.DI7 = New System.Windows.Forms.PictureBox
        Me.DI8 = New System.Windows.Forms.PictureBox
        Me.DI16 = New System.Windows.Forms.PictureBox
        Me.DI9 = New System.Windows.Forms.PictureBox
        Me.DI15 = New System.Windows.Forms.PictureBox
        Me.DI10 = New System.Windows.Forms.PictureBox
        Me.DI14 = New System.Windows.Forms.PictureBox
        Me.DI11 = New System.Windows.Forms.PictureBox
        Me.DI13 = New System.Windows.Forms.PictureBox
        Me.DI12 = New System.Windows.Forms.PictureBox
        Me.DI32 = New System.Windows.Forms.PictureBox
        Me.DI25 = New System.Windows.Forms.PictureBox
        Me.DI31 = New System.Windows.Forms.PictureBox
        Me.DI26 = New System.Windows.Forms.PictureBox
        Me.DI30 = New System.Windows.Forms.PictureBox
        Me.DI27 = New System.Windows.Forms.PictureBox
        Me.DI29 = New System.Windows.Forms.PictureBox
        Me.DI28 = New System.Windows.Forms.PictureBox
        Me.DI21 = New System.Windows.Forms.PictureBox
        Me.DI17 = New System.Windows.Forms.PictureBox
        Me.DI18 = New System.Windows.Forms.PictureBox
        Me.DI19 = New System.Windows.Forms.PictureBox
        Me.DI20 = New System.Windows.Forms.PictureBox
        Me.DI22 = New System.Windows.Forms.PictureBox
        Me.DI23 = New System.Windows.Forms.PictureBox
        Me.DI24 = New System.Windows.Forms.PictureBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.btnActive = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.pbRed = New System.Windows.Forms.PictureBox
        Me.pbGray = New System.Windows.Forms.PictureBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.txbP32C32 = New System.Windows.Forms.TextBox
        Me.txbP32A32 = New System.Windows.Forms.TextBox
        Me.cbxActiveBoard = New System.Windows.Forms.ComboBox
        Me.lblTotalBoard_PISO_P32C32 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.lblTotalBoard_PISO_P32A32 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        CType(Me.DI5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DI24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbGray, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(258, 48)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(11, 12)
        Me.Label16.TabIndex = 63
        Me.Label16.Text = "7"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(228, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(11, 12)
        Me.Label9.TabIndex = 62
        Me.Label9.Text = "6"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(196, 48)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(11, 12)
        Me.Label8.TabIndex = 61
        Me.Label8.Text = "5"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(170, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(11, 12)
        Me.Label7.TabIndex = 60
        Me.Label7.Text = "4"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(139, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(11, 12)
        Me.Label6.TabIndex = 59
        Me.Label6.Text = "3"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(106, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(11, 12)
        Me.Label5.TabIndex = 58
        Me.Label5.Text = "2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(76, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(11, 12)
        Me.Label4.TabIndex = 57
        Me.Label4.Text = "1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(48, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(11, 12)
        Me.Label2.TabIndex = 56
        Me.Label2.Text = "0"
        '
        'DO1
        '
        Me.DO1.AutoSize = True
        Me.DO1.Location = New System.Drawing.Point(47, 63)
        Me.DO1.Name = "DO1"
        Me.DO1.Size = New System.Drawing.Size(24, 16)
        Me.DO1.TabIndex = 48
        Me.DO1.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO1.UseVisualStyleBackColor = True
        '
        'DO2
        '
        Me.DO2.AutoSize = True
        Me.DO2.Location = New System.Drawing.Point(77, 63)
        Me.DO2.Name = "DO2"
        Me.DO2.Size = New System.Drawing.Size(24, 16)
        Me.DO2.TabIndex = 49
        Me.DO2.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO2.UseVisualStyleBackColor = True
        '
        'DO3
        '
        Me.DO3.AutoSize = True
        Me.DO3.Location = New System.Drawing.Point(107, 63)
        Me.DO3.Name = "DO3"
        Me.DO3.Size = New System.Drawing.Size(24, 16)
        Me.DO3.TabIndex = 50
        Me.DO3.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO3.UseVisualStyleBackColor = True
        '
        'DO4
        '
        Me.DO4.AutoSize = True
        Me.DO4.Location = New System.Drawing.Point(137, 63)
        Me.DO4.Name = "DO4"
        Me.DO4.Size = New System.Drawing.Size(24, 16)
        Me.DO4.TabIndex = 51
        Me.DO4.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO4.UseVisualStyleBackColor = True
        '
        'DO5
        '
        Me.DO5.AutoSize = True
        Me.DO5.Location = New System.Drawing.Point(167, 63)
        Me.DO5.Name = "DO5"
        Me.DO5.Size = New System.Drawing.Size(24, 16)
        Me.DO5.TabIndex = 52
        Me.DO5.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO5.UseVisualStyleBackColor = True
        '
        'DO6
        '
        Me.DO6.AutoSize = True
        Me.DO6.Location = New System.Drawing.Point(197, 63)
        Me.DO6.Name = "DO6"
        Me.DO6.Size = New System.Drawing.Size(24, 16)
        Me.DO6.TabIndex = 53
        Me.DO6.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO6.UseVisualStyleBackColor = True
        '
        'DO7
        '
        Me.DO7.AutoSize = True
        Me.DO7.Location = New System.Drawing.Point(227, 63)
        Me.DO7.Name = "DO7"
        Me.DO7.Size = New System.Drawing.Size(24, 16)
        Me.DO7.TabIndex = 54
        Me.DO7.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO7.UseVisualStyleBackColor = True
        '
        'DO8
        '
        Me.DO8.AutoSize = True
        Me.DO8.Location = New System.Drawing.Point(257, 63)
        Me.DO8.Name = "DO8"
        Me.DO8.Size = New System.Drawing.Size(24, 16)
        Me.DO8.TabIndex = 55
        Me.DO8.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO8.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(495, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(17, 12)
        Me.Label1.TabIndex = 79
        Me.Label1.Text = "15"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(465, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 12)
        Me.Label3.TabIndex = 78
        Me.Label3.Text = "14"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(435, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(17, 12)
        Me.Label10.TabIndex = 77
        Me.Label10.Text = "13"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(405, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(17, 12)
        Me.Label11.TabIndex = 76
        Me.Label11.Text = "12"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(375, 48)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(17, 12)
        Me.Label12.TabIndex = 75
        Me.Label12.Text = "11"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(345, 48)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(17, 12)
        Me.Label13.TabIndex = 74
        Me.Label13.Text = "10"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(318, 48)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(11, 12)
        Me.Label14.TabIndex = 73
        Me.Label14.Text = "9"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(288, 48)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(11, 12)
        Me.Label15.TabIndex = 72
        Me.Label15.Text = "8"
        '
        'DO9
        '
        Me.DO9.AutoSize = True
        Me.DO9.Location = New System.Drawing.Point(287, 63)
        Me.DO9.Name = "DO9"
        Me.DO9.Size = New System.Drawing.Size(24, 16)
        Me.DO9.TabIndex = 64
        Me.DO9.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO9.UseVisualStyleBackColor = True
        '
        'DO10
        '
        Me.DO10.AutoSize = True
        Me.DO10.Location = New System.Drawing.Point(317, 63)
        Me.DO10.Name = "DO10"
        Me.DO10.Size = New System.Drawing.Size(24, 16)
        Me.DO10.TabIndex = 65
        Me.DO10.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO10.UseVisualStyleBackColor = True
        '
        'DO11
        '
        Me.DO11.AutoSize = True
        Me.DO11.Location = New System.Drawing.Point(347, 63)
        Me.DO11.Name = "DO11"
        Me.DO11.Size = New System.Drawing.Size(24, 16)
        Me.DO11.TabIndex = 66
        Me.DO11.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO11.UseVisualStyleBackColor = True
        '
        'DO12
        '
        Me.DO12.AutoSize = True
        Me.DO12.Location = New System.Drawing.Point(377, 63)
        Me.DO12.Name = "DO12"
        Me.DO12.Size = New System.Drawing.Size(24, 16)
        Me.DO12.TabIndex = 67
        Me.DO12.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO12.UseVisualStyleBackColor = True
        '
        'DO13
        '
        Me.DO13.AutoSize = True
        Me.DO13.Location = New System.Drawing.Point(407, 63)
        Me.DO13.Name = "DO13"
        Me.DO13.Size = New System.Drawing.Size(24, 16)
        Me.DO13.TabIndex = 68
        Me.DO13.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO13.UseVisualStyleBackColor = True
        '
        'DO14
        '
        Me.DO14.AutoSize = True
        Me.DO14.Location = New System.Drawing.Point(437, 63)
        Me.DO14.Name = "DO14"
        Me.DO14.Size = New System.Drawing.Size(24, 16)
        Me.DO14.TabIndex = 69
        Me.DO14.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO14.UseVisualStyleBackColor = True
        '
        'DO15
        '
        Me.DO15.AutoSize = True
        Me.DO15.Location = New System.Drawing.Point(467, 63)
        Me.DO15.Name = "DO15"
        Me.DO15.Size = New System.Drawing.Size(24, 16)
        Me.DO15.TabIndex = 70
        Me.DO15.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO15.UseVisualStyleBackColor = True
        '
        'DO16
        '
        Me.DO16.AutoSize = True
        Me.DO16.Location = New System.Drawing.Point(497, 63)
        Me.DO16.Name = "DO16"
        Me.DO16.Size = New System.Drawing.Size(24, 16)
        Me.DO16.TabIndex = 71
        Me.DO16.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO16.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(495, 88)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(17, 12)
        Me.Label17.TabIndex = 111
        Me.Label17.Text = "31"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(465, 88)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(17, 12)
        Me.Label18.TabIndex = 110
        Me.Label18.Text = "30"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(435, 88)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(17, 12)
        Me.Label19.TabIndex = 109
        Me.Label19.Text = "29"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(405, 88)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(17, 12)
        Me.Label20.TabIndex = 108
        Me.Label20.Text = "28"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(375, 88)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(17, 12)
        Me.Label21.TabIndex = 107
        Me.Label21.Text = "27"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(345, 88)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(17, 12)
        Me.Label22.TabIndex = 106
        Me.Label22.Text = "26"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(315, 88)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(17, 12)
        Me.Label23.TabIndex = 105
        Me.Label23.Text = "25"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(285, 88)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(17, 12)
        Me.Label24.TabIndex = 104
        Me.Label24.Text = "24"
        '
        'DO25
        '
        Me.DO25.AutoSize = True
        Me.DO25.Location = New System.Drawing.Point(287, 103)
        Me.DO25.Name = "DO25"
        Me.DO25.Size = New System.Drawing.Size(24, 16)
        Me.DO25.TabIndex = 96
        Me.DO25.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO25.UseVisualStyleBackColor = True
        '
        'DO26
        '
        Me.DO26.AutoSize = True
        Me.DO26.Location = New System.Drawing.Point(317, 103)
        Me.DO26.Name = "DO26"
        Me.DO26.Size = New System.Drawing.Size(24, 16)
        Me.DO26.TabIndex = 97
        Me.DO26.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO26.UseVisualStyleBackColor = True
        '
        'DO27
        '
        Me.DO27.AutoSize = True
        Me.DO27.Location = New System.Drawing.Point(347, 103)
        Me.DO27.Name = "DO27"
        Me.DO27.Size = New System.Drawing.Size(24, 16)
        Me.DO27.TabIndex = 98
        Me.DO27.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO27.UseVisualStyleBackColor = True
        '
        'DO28
        '
        Me.DO28.AutoSize = True
        Me.DO28.Location = New System.Drawing.Point(377, 103)
        Me.DO28.Name = "DO28"
        Me.DO28.Size = New System.Drawing.Size(24, 16)
        Me.DO28.TabIndex = 99
        Me.DO28.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO28.UseVisualStyleBackColor = True
        '
        'DO29
        '
        Me.DO29.AutoSize = True
        Me.DO29.Location = New System.Drawing.Point(407, 103)
        Me.DO29.Name = "DO29"
        Me.DO29.Size = New System.Drawing.Size(24, 16)
        Me.DO29.TabIndex = 100
        Me.DO29.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO29.UseVisualStyleBackColor = True
        '
        'DO30
        '
        Me.DO30.AutoSize = True
        Me.DO30.Location = New System.Drawing.Point(437, 103)
        Me.DO30.Name = "DO30"
        Me.DO30.Size = New System.Drawing.Size(24, 16)
        Me.DO30.TabIndex = 101
        Me.DO30.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO30.UseVisualStyleBackColor = True
        '
        'DO31
        '
        Me.DO31.AutoSize = True
        Me.DO31.Location = New System.Drawing.Point(467, 103)
        Me.DO31.Name = "DO31"
        Me.DO31.Size = New System.Drawing.Size(24, 16)
        Me.DO31.TabIndex = 102
        Me.DO31.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO31.UseVisualStyleBackColor = True
        '
        'DO32
        '
        Me.DO32.AutoSize = True
        Me.DO32.Location = New System.Drawing.Point(497, 103)
        Me.DO32.Name = "DO32"
        Me.DO32.Size = New System.Drawing.Size(24, 16)
        Me.DO32.TabIndex = 103
        Me.DO32.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO32.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(255, 88)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(17, 12)
        Me.Label25.TabIndex = 95
        Me.Label25.Text = "23"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(225, 88)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(17, 12)
        Me.Label26.TabIndex = 94
        Me.Label26.Text = "22"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(195, 88)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(17, 12)
        Me.Label27.TabIndex = 93
        Me.Label27.Text = "21"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(165, 88)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(17, 12)
        Me.Label28.TabIndex = 92
        Me.Label28.Text = "20"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(135, 88)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(17, 12)
        Me.Label29.TabIndex = 91
        Me.Label29.Text = "19"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(105, 88)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(17, 12)
        Me.Label30.TabIndex = 90
        Me.Label30.Text = "18"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(75, 88)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(17, 12)
        Me.Label31.TabIndex = 89
        Me.Label31.Text = "17"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(45, 88)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(17, 12)
        Me.Label32.TabIndex = 88
        Me.Label32.Text = "16"
        '
        'DO17
        '
        Me.DO17.AutoSize = True
        Me.DO17.Location = New System.Drawing.Point(47, 103)
        Me.DO17.Name = "DO17"
        Me.DO17.Size = New System.Drawing.Size(24, 16)
        Me.DO17.TabIndex = 80
        Me.DO17.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO17.UseVisualStyleBackColor = True
        '
        'DO18
        '
        Me.DO18.AutoSize = True
        Me.DO18.Location = New System.Drawing.Point(77, 103)
        Me.DO18.Name = "DO18"
        Me.DO18.Size = New System.Drawing.Size(24, 16)
        Me.DO18.TabIndex = 81
        Me.DO18.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO18.UseVisualStyleBackColor = True
        '
        'DO19
        '
        Me.DO19.AutoSize = True
        Me.DO19.Location = New System.Drawing.Point(107, 103)
        Me.DO19.Name = "DO19"
        Me.DO19.Size = New System.Drawing.Size(24, 16)
        Me.DO19.TabIndex = 82
        Me.DO19.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO19.UseVisualStyleBackColor = True
        '
        'DO20
        '
        Me.DO20.AutoSize = True
        Me.DO20.Location = New System.Drawing.Point(137, 103)
        Me.DO20.Name = "DO20"
        Me.DO20.Size = New System.Drawing.Size(24, 16)
        Me.DO20.TabIndex = 83
        Me.DO20.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO20.UseVisualStyleBackColor = True
        '
        'DO21
        '
        Me.DO21.AutoSize = True
        Me.DO21.Location = New System.Drawing.Point(167, 103)
        Me.DO21.Name = "DO21"
        Me.DO21.Size = New System.Drawing.Size(24, 16)
        Me.DO21.TabIndex = 84
        Me.DO21.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO21.UseVisualStyleBackColor = True
        '
        'DO22
        '
        Me.DO22.AutoSize = True
        Me.DO22.Location = New System.Drawing.Point(197, 103)
        Me.DO22.Name = "DO22"
        Me.DO22.Size = New System.Drawing.Size(24, 16)
        Me.DO22.TabIndex = 85
        Me.DO22.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO22.UseVisualStyleBackColor = True
        '
        'DO23
        '
        Me.DO23.AutoSize = True
        Me.DO23.Location = New System.Drawing.Point(227, 103)
        Me.DO23.Name = "DO23"
        Me.DO23.Size = New System.Drawing.Size(24, 16)
        Me.DO23.TabIndex = 86
        Me.DO23.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO23.UseVisualStyleBackColor = True
        '
        'DO24
        '
        Me.DO24.AutoSize = True
        Me.DO24.Location = New System.Drawing.Point(257, 103)
        Me.DO24.Name = "DO24"
        Me.DO24.Size = New System.Drawing.Size(24, 16)
        Me.DO24.TabIndex = 87
        Me.DO24.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DO24.UseVisualStyleBackColor = True
        '
        'DI5
        '
        Me.DI5.Location = New System.Drawing.Point(167, 155)
        Me.DI5.Name = "DI5"
        Me.DI5.Size = New System.Drawing.Size(20, 20)
        Me.DI5.TabIndex = 116
        Me.DI5.TabStop = False
        '
        'DI1
        '
        Me.DI1.Location = New System.Drawing.Point(47, 155)
        Me.DI1.Name = "DI1"
        Me.DI1.Size = New System.Drawing.Size(20, 20)
        Me.DI1.TabIndex = 112
        Me.DI1.TabStop = False
        '
        'DI2
        '
        Me.DI2.Location = New System.Drawing.Point(77, 155)
        Me.DI2.Name = "DI2"
        Me.DI2.Size = New System.Drawing.Size(20, 20)
        Me.DI2.TabIndex = 113
        Me.DI2.TabStop = False
        '
        'DI3
        '
        Me.DI3.Location = New System.Drawing.Point(107, 155)
        Me.DI3.Name = "DI3"
        Me.DI3.Size = New System.Drawing.Size(20, 20)
        Me.DI3.TabIndex = 114
        Me.DI3.TabStop = False
        '
        'DI4
        '
        Me.DI4.Location = New System.Drawing.Point(137, 155)
        Me.DI4.Name = "DI4"
        Me.DI4.Size = New System.Drawing.Size(20, 20)
        Me.DI4.TabIndex = 115
        Me.DI4.TabStop = False
        '
        'DI6
        '
        Me.DI6.Location = New System.Drawing.Point(197, 155)
        Me.DI6.Name = "DI6"
        Me.DI6.Size = New System.Drawing.Size(20, 20)
        Me.DI6.TabIndex = 117
        Me.DI6.TabStop = False
        '
        'DI7
        '
        Me.DI7.Location = New System.Drawing.Point(227, 155)
        Me.DI7.Name = "DI7"
        Me.DI7.Size = New System.Drawing.Size(20, 20)
        Me.DI7.TabIndex = 118
        Me.DI7.TabStop = False
        '
        'DI8
        '
        Me.DI8.Location = New System.Drawing.Point(257, 155)
        Me.DI8.Name = "DI8"
        Me.DI8.Size = New System.Drawing.Size(20, 20)
        Me.DI8.TabIndex = 119
        Me.DI8.TabStop = False
        '
        'DI16
        '
        Me.DI16.Location = New System.Drawing.Point(497, 155)
        Me.DI16.Name = "DI16"
        Me.DI16.Size = New System.Drawing.Size(20, 20)
        Me.DI16.TabIndex = 120
        Me.DI16.TabStop = False
        '
        'DI9
        '
        Me.DI9.Location = New System.Drawing.Point(287, 155)
        Me.DI9.Name = "DI9"
        Me.DI9.Size = New System.Drawing.Size(20, 20)
        Me.DI9.TabIndex = 121
        Me.DI9.TabStop = False
        '
        'DI15
        '
        Me.DI15.Location = New System.Drawing.Point(467, 155)
        Me.DI15.Name = "DI15"
        Me.DI15.Size = New System.Drawing.Size(20, 20)
        Me.DI15.TabIndex = 127
        Me.DI15.TabStop = False
        '
        'DI10
        '
        Me.DI10.Location = New System.Drawing.Point(317, 155)
        Me.DI10.Name = "DI10"
        Me.DI10.Size = New System.Drawing.Size(20, 20)
        Me.DI10.TabIndex = 122
        Me.DI10.TabStop = False
        '
        'DI14
        '
        Me.DI14.Location = New System.Drawing.Point(437, 155)
        Me.DI14.Name = "DI14"
        Me.DI14.Size = New System.Drawing.Size(20, 20)
        Me.DI14.TabIndex = 126
        Me.DI14.TabStop = False
        '
        'DI11
        '
        Me.DI11.Location = New System.Drawing.Point(347, 155)
        Me.DI11.Name = "DI11"
        Me.DI11.Size = New System.Drawing.Size(20, 20)
        Me.DI11.TabIndex = 123
        Me.DI11.TabStop = False
        '
        'DI13
        '
        Me.DI13.Location = New System.Drawing.Point(407, 155)
        Me.DI13.Name = "DI13"
        Me.DI13.Size = New System.Drawing.Size(20, 20)
        Me.DI13.TabIndex = 125
        Me.DI13.TabStop = False
        '
        'DI12
        '
        Me.DI12.Location = New System.Drawing.Point(377, 155)
        Me.DI12.Name = "DI12"
        Me.DI12.Size = New System.Drawing.Size(20, 20)
        Me.DI12.TabIndex = 124
        Me.DI12.TabStop = False
        '
        'DI32
        '
        Me.DI32.Location = New System.Drawing.Point(497, 195)
        Me.DI32.Name = "DI32"
        Me.DI32.Size = New System.Drawing.Size(20, 20)
        Me.DI32.TabIndex = 136
        Me.DI32.TabStop = False
        '
        'DI25
        '
        Me.DI25.Location = New System.Drawing.Point(287, 195)
        Me.DI25.Name = "DI25"
        Me.DI25.Size = New System.Drawing.Size(20, 20)
        Me.DI25.TabIndex = 137
        Me.DI25.TabStop = False
        '
        'DI31
        '
        Me.DI31.Location = New System.Drawing.Point(467, 195)
        Me.DI31.Name = "DI31"
        Me.DI31.Size = New System.Drawing.Size(20, 20)
        Me.DI31.TabIndex = 143
        Me.DI31.TabStop = False
        '
        'DI26
        '
        Me.DI26.Location = New System.Drawing.Point(317, 195)
        Me.DI26.Name = "DI26"
        Me.DI26.Size = New System.Drawing.Size(20, 20)
        Me.DI26.TabIndex = 138
        Me.DI26.TabStop = False
        '
        'DI30
        '
        Me.DI30.Location = New System.Drawing.Point(437, 195)
        Me.DI30.Name = "DI30"
        Me.DI30.Size = New System.Drawing.Size(20, 20)
        Me.DI30.TabIndex = 142
        Me.DI30.TabStop = False
        '
        'DI27
        '
        Me.DI27.Location = New System.Drawing.Point(347, 195)
        Me.DI27.Name = "DI27"
        Me.DI27.Size = New System.Drawing.Size(20, 20)
        Me.DI27.TabIndex = 139
        Me.DI27.TabStop = False
        '
        'DI29
        '
        Me.DI29.Location = New System.Drawing.Point(407, 195)
        Me.DI29.Name = "DI29"
        Me.DI29.Size = New System.Drawing.Size(20, 20)
        Me.DI29.TabIndex = 141
        Me.DI29.TabStop = False
        '
        'DI28
        '
        Me.DI28.Location = New System.Drawing.Point(377, 195)
        Me.DI28.Name = "DI28"
        Me.DI28.Size = New System.Drawing.Size(20, 20)
        Me.DI28.TabIndex = 140
        Me.DI28.TabStop = False
        '
        'DI21
        '
        Me.DI21.Location = New System.Drawing.Point(167, 195)
        Me.DI21.Name = "DI21"
        Me.DI21.Size = New System.Drawing.Size(20, 20)
        Me.DI21.TabIndex = 132
        Me.DI21.TabStop = False
        '
        'DI17
        '
        Me.DI17.Location = New System.Drawing.Point(47, 195)
        Me.DI17.Name = "DI17"
        Me.DI17.Size = New System.Drawing.Size(20, 20)
        Me.DI17.TabIndex = 128
        Me.DI17.TabStop = False
        '
        'DI18
        '
        Me.DI18.Location = New System.Drawing.Point(77, 195)
        Me.DI18.Name = "DI18"
        Me.DI18.Size = New System.Drawing.Size(20, 20)
        Me.DI18.TabIndex = 129
        Me.DI18.TabStop = False
        '
        'DI19
        '
        Me.DI19.Location = New System.Drawing.Point(107, 195)
        Me.DI19.Name = "DI19"
        Me.DI19.Size = New System.Drawing.Size(20, 20)
        Me.DI19.TabIndex = 130
        Me.DI19.TabStop = False
        '
        'DI20
        '
        Me.DI20.Location = New System.Drawing.Point(137, 195)
        Me.DI20.Name = "DI20"
        Me.DI20.Size = New System.Drawing.Size(20, 20)
        Me.DI20.TabIndex = 131
        Me.DI20.TabStop = False
        '
        'DI22
        '
        Me.DI22.Location = New System.Drawing.Point(197, 195)
        Me.DI22.Name = "DI22"
        Me.DI22.Size = New System.Drawing.Size(20, 20)
        Me.DI22.TabIndex = 133
        Me.DI22.TabStop = False
        '
        'DI23
        '
        Me.DI23.Location = New System.Drawing.Point(227, 195)
        Me.DI23.Name = "DI23"
        Me.DI23.Size = New System.Drawing.Size(20, 20)
        Me.DI23.TabIndex = 134
        Me.DI23.TabStop = False
        '
        'DI24
        '
        Me.DI24.Location = New System.Drawing.Point(257, 195)
        Me.DI24.Name = "DI24"
        Me.DI24.Size = New System.Drawing.Size(20, 20)
        Me.DI24.TabIndex = 135
        Me.DI24.TabStop = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(500, 140)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(17, 12)
        Me.Label33.TabIndex = 159
        Me.Label33.Text = "15"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(471, 140)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(17, 12)
        Me.Label34.TabIndex = 158
        Me.Label34.Text = "14"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(441, 140)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(17, 12)
        Me.Label35.TabIndex = 157
        Me.Label35.Text = "13"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(411, 140)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(17, 12)
        Me.Label36.TabIndex = 156
        Me.Label36.Text = "12"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(381, 140)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(17, 12)
        Me.Label37.TabIndex = 155
        Me.Label37.Text = "11"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(351, 140)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(17, 12)
        Me.Label38.TabIndex = 154
        Me.Label38.Text = "10"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(325, 140)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(11, 12)
        Me.Label39.TabIndex = 153
        Me.Label39.Text = "9"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(293, 140)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(11, 12)
        Me.Label40.TabIndex = 152
        Me.Label40.Text = "8"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(261, 140)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(11, 12)
        Me.Label41.TabIndex = 151
        Me.Label41.Text = "7"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(233, 140)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(11, 12)
        Me.Label42.TabIndex = 150
        Me.Label42.Text = "6"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(202, 140)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(11, 12)
        Me.Label43.TabIndex = 149
        Me.Label43.Text = "5"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(172, 140)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(11, 12)
        Me.Label44.TabIndex = 148
        Me.Label44.Text = "4"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(142, 140)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(11, 12)
        Me.Label45.TabIndex = 147
        Me.Label45.Text = "3"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(112, 140)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(11, 12)
        Me.Label46.TabIndex = 146
        Me.Label46.Text = "2"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(82, 140)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(11, 12)
        Me.Label47.TabIndex = 145
        Me.Label47.Text = "1"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(52, 140)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(11, 12)
        Me.Label48.TabIndex = 144
        Me.Label48.Text = "0"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(501, 180)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(17, 12)
        Me.Label49.TabIndex = 175
        Me.Label49.Text = "31"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(470, 180)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(17, 12)
        Me.Label50.TabIndex = 174
        Me.Label50.Text = "30"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(441, 180)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(17, 12)
        Me.Label51.TabIndex = 173
        Me.Label51.Text = "29"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(411, 180)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(17, 12)
        Me.Label52.TabIndex = 172
        Me.Label52.Text = "28"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(381, 180)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(17, 12)
        Me.Label53.TabIndex = 171
        Me.Label53.Text = "27"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(351, 180)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(17, 12)
        Me.Label54.TabIndex = 170
        Me.Label54.Text = "26"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(321, 180)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(17, 12)
        Me.Label55.TabIndex = 169
        Me.Label55.Text = "25"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(290, 180)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(17, 12)
        Me.Label56.TabIndex = 168
        Me.Label56.Text = "24"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(259, 180)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(17, 12)
        Me.Label57.TabIndex = 167
        Me.Label57.Text = "23"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(229, 180)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(17, 12)
        Me.Label58.TabIndex = 166
        Me.Label58.Text = "22"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(199, 180)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(17, 12)
        Me.Label59.TabIndex = 165
        Me.Label59.Text = "21"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(169, 180)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(17, 12)
        Me.Label60.TabIndex = 164
        Me.Label60.Text = "20"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(139, 180)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(17, 12)
        Me.Label61.TabIndex = 163
        Me.Label61.Text = "19"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(108, 180)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(17, 12)
        Me.Label62.TabIndex = 162
        Me.Label62.Text = "18"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(79, 180)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(17, 12)
        Me.Label63.TabIndex = 161
        Me.Label63.Text = "17"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(47, 180)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(17, 12)
        Me.Label64.TabIndex = 160
        Me.Label64.Text = "16"
        '
        'btnActive
        '
        Me.btnActive.Enabled = False
        Me.btnActive.Location = New System.Drawing.Point(47, 222)
        Me.btnActive.Name = "btnActive"
        Me.btnActive.Size = New System.Drawing.Size(75, 23)
        Me.btnActive.TabIndex = 176
        Me.btnActive.Text = "Active"
        Me.btnActive.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(442, 221)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 177
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(4, 88)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(21, 12)
        Me.Label65.TabIndex = 178
        Me.Label65.Text = "DO"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(4, 180)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(17, 12)
        Me.Label66.TabIndex = 179
        Me.Label66.Text = "DI"
        '
        'pbRed
        '
        Me.pbRed.Image = CType(resources.GetObject("pbRed.Image"), System.Drawing.Image)
        Me.pbRed.Location = New System.Drawing.Point(21, 4)
        Me.pbRed.Name = "pbRed"
        Me.pbRed.Size = New System.Drawing.Size(20, 20)
        Me.pbRed.TabIndex = 185
        Me.pbRed.TabStop = False
        Me.pbRed.Visible = False
        '
        'pbGray
        '
        Me.pbGray.Image = CType(resources.GetObject("pbGray.Image"), System.Drawing.Image)
        Me.pbGray.Location = New System.Drawing.Point(1, 4)
        Me.pbGray.Name = "pbGray"
        Me.pbGray.Size = New System.Drawing.Size(20, 20)
        Me.pbGray.TabIndex = 186
        Me.pbGray.TabStop = False
        Me.pbGray.Visible = False
        '
        'Timer1
        '
        '
        'txbP32C32
        '
        Me.txbP32C32.BackColor = System.Drawing.SystemColors.Window
        Me.txbP32C32.Location = New System.Drawing.Point(21, 140)
        Me.txbP32C32.Multiline = True
        Me.txbP32C32.Name = "txbP32C32"
        Me.txbP32C32.Size = New System.Drawing.Size(526, 72)
        Me.txbP32C32.TabIndex = 187
        Me.txbP32C32.Text = resources.GetString("txbP32C32.Text")
        '
        'txbP32A32
        '
        Me.txbP32A32.BackColor = System.Drawing.SystemColors.Window
        Me.txbP32A32.Location = New System.Drawing.Point(21, 48)
        Me.txbP32A32.Multiline = True
        Me.txbP32A32.Name = "txbP32A32"
        Me.txbP32A32.Size = New System.Drawing.Size(526, 79)
        Me.txbP32A32.TabIndex = 188
        Me.txbP32A32.Text = resources.GetString("txbP32A32.Text")
        '
        'cbxActiveBoard
        '
        Me.cbxActiveBoard.FormattingEnabled = True
        Me.cbxActiveBoard.Location = New System.Drawing.Point(383, 19)
        Me.cbxActiveBoard.Name = "cbxActiveBoard"
        Me.cbxActiveBoard.Size = New System.Drawing.Size(121, 20)
        Me.cbxActiveBoard.TabIndex = 516
        '
        'lblTotalBoard_PISO_P32C32
        '
        Me.lblTotalBoard_PISO_P32C32.AutoSize = True
        Me.lblTotalBoard_PISO_P32C32.Location = New System.Drawing.Point(189, 22)
        Me.lblTotalBoard_PISO_P32C32.Name = "lblTotalBoard_PISO_P32C32"
        Me.lblTotalBoard_PISO_P32C32.Size = New System.Drawing.Size(43, 12)
        Me.lblTotalBoard_PISO_P32C32.TabIndex = 515
        Me.lblTotalBoard_PISO_P32C32.Text = "EMPTY"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(107, 22)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(77, 12)
        Me.Label71.TabIndex = 514
        Me.Label71.Text = "PISO-P32C32 :"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(307, 22)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(64, 12)
        Me.Label67.TabIndex = 513
        Me.Label67.Text = "ActiveBoard"
        '
        'lblTotalBoard_PISO_P32A32
        '
        Me.lblTotalBoard_PISO_P32A32.AutoSize = True
        Me.lblTotalBoard_PISO_P32A32.Location = New System.Drawing.Point(189, 10)
        Me.lblTotalBoard_PISO_P32A32.Name = "lblTotalBoard_PISO_P32A32"
        Me.lblTotalBoard_PISO_P32A32.Size = New System.Drawing.Size(43, 12)
        Me.lblTotalBoard_PISO_P32A32.TabIndex = 512
        Me.lblTotalBoard_PISO_P32A32.Text = "EMPTY"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(67, 10)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(116, 12)
        Me.Label68.TabIndex = 511
        Me.Label68.Text = "Found   PISO-P32A32 :"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(553, 266)
        Me.Controls.Add(Me.cbxActiveBoard)
        Me.Controls.Add(Me.lblTotalBoard_PISO_P32C32)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.lblTotalBoard_PISO_P32A32)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.txbP32A32)
        Me.Controls.Add(Me.txbP32C32)
        Me.Controls.Add(Me.pbGray)
        Me.Controls.Add(Me.pbRed)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnActive)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.DI32)
        Me.Controls.Add(Me.DI25)
        Me.Controls.Add(Me.DI31)
        Me.Controls.Add(Me.DI26)
        Me.Controls.Add(Me.DI30)
        Me.Controls.Add(Me.DI27)
        Me.Controls.Add(Me.DI29)
        Me.Controls.Add(Me.DI28)
        Me.Controls.Add(Me.DI21)
        Me.Controls.Add(Me.DI17)
        Me.Controls.Add(Me.DI18)
        Me.Controls.Add(Me.DI19)
        Me.Controls.Add(Me.DI20)
        Me.Controls.Add(Me.DI22)
        Me.Controls.Add(Me.DI23)
        Me.Controls.Add(Me.DI24)
        Me.Controls.Add(Me.DI16)
        Me.Controls.Add(Me.DI9)
        Me.Controls.Add(Me.DI15)
        Me.Controls.Add(Me.DI10)
        Me.Controls.Add(Me.DI14)
        Me.Controls.Add(Me.DI11)
        Me.Controls.Add(Me.DI13)
        Me.Controls.Add(Me.DI12)
        Me.Controls.Add(Me.DI5)
        Me.Controls.Add(Me.DI1)
        Me.Controls.Add(Me.DI2)
        Me.Controls.Add(Me.DI3)
        Me.Controls.Add(Me.DI4)
        Me.Controls.Add(Me.DI6)
        Me.Controls.Add(Me.DI7)
        Me.Controls.Add(Me.DI8)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.DO25)
        Me.Controls.Add(Me.DO26)
        Me.Controls.Add(Me.DO27)
        Me.Controls.Add(Me.DO28)
        Me.Controls.Add(Me.DO29)
        Me.Controls.Add(Me.DO30)
        Me.Controls.Add(Me.DO31)
        Me.Controls.Add(Me.DO32)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.DO17)
        Me.Controls.Add(Me.DO18)
        Me.Controls.Add(Me.DO19)
        Me.Controls.Add(Me.DO20)
        Me.Controls.Add(Me.DO21)
        Me.Controls.Add(Me.DO22)
        Me.Controls.Add(Me.DO23)
        Me.Controls.Add(Me.DO24)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.DO9)
        Me.Controls.Add(Me.DO10)
        Me.Controls.Add(Me.DO11)
        Me.Controls.Add(Me.DO12)
        Me.Controls.Add(Me.DO13)
        Me.Controls.Add(Me.DO14)
        Me.Controls.Add(Me.DO15)
        Me.Controls.Add(Me.DO16)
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
        Me.Name = "Form1"
        Me.Text = "PISO-P32A32 & PISO-P32C32 Digital Input/OutPut Test"
        CType(Me.DI5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbGray, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents DO9 As System.Windows.Forms.CheckBox
    Friend WithEvents DO10 As System.Windows.Forms.CheckBox
    Friend WithEvents DO11 As System.Windows.Forms.CheckBox
    Friend WithEvents DO12 As System.Windows.Forms.CheckBox
    Friend WithEvents DO13 As System.Windows.Forms.CheckBox
    Friend WithEvents DO14 As System.Windows.Forms.CheckBox
    Friend WithEvents DO15 As System.Windows.Forms.CheckBox
    Friend WithEvents DO16 As System.Windows.Forms.CheckBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents DO25 As System.Windows.Forms.CheckBox
    Friend WithEvents DO26 As System.Windows.Forms.CheckBox
    Friend WithEvents DO27 As System.Windows.Forms.CheckBox
    Friend WithEvents DO28 As System.Windows.Forms.CheckBox
    Friend WithEvents DO29 As System.Windows.Forms.CheckBox
    Friend WithEvents DO30 As System.Windows.Forms.CheckBox
    Friend WithEvents DO31 As System.Windows.Forms.CheckBox
    Friend WithEvents DO32 As System.Windows.Forms.CheckBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents DO17 As System.Windows.Forms.CheckBox
    Friend WithEvents DO18 As System.Windows.Forms.CheckBox
    Friend WithEvents DO19 As System.Windows.Forms.CheckBox
    Friend WithEvents DO20 As System.Windows.Forms.CheckBox
    Friend WithEvents DO21 As System.Windows.Forms.CheckBox
    Friend WithEvents DO22 As System.Windows.Forms.CheckBox
    Friend WithEvents DO23 As System.Windows.Forms.CheckBox
    Friend WithEvents DO24 As System.Windows.Forms.CheckBox
    Friend WithEvents DI5 As System.Windows.Forms.PictureBox
    Friend WithEvents DI1 As System.Windows.Forms.PictureBox
    Friend WithEvents DI2 As System.Windows.Forms.PictureBox
    Friend WithEvents DI3 As System.Windows.Forms.PictureBox
    Friend WithEvents DI4 As System.Windows.Forms.PictureBox
    Friend WithEvents DI6 As System.Windows.Forms.PictureBox
    Friend WithEvents DI7 As System.Windows.Forms.PictureBox
    Friend WithEvents DI8 As System.Windows.Forms.PictureBox
    Friend WithEvents DI16 As System.Windows.Forms.PictureBox
    Friend WithEvents DI9 As System.Windows.Forms.PictureBox
    Friend WithEvents DI15 As System.Windows.Forms.PictureBox
    Friend WithEvents DI10 As System.Windows.Forms.PictureBox
    Friend WithEvents DI14 As System.Windows.Forms.PictureBox
    Friend WithEvents DI11 As System.Windows.Forms.PictureBox
    Friend WithEvents DI13 As System.Windows.Forms.PictureBox
    Friend WithEvents DI12 As System.Windows.Forms.PictureBox
    Friend WithEvents DI32 As System.Windows.Forms.PictureBox
    Friend WithEvents DI25 As System.Windows.Forms.PictureBox
    Friend WithEvents DI31 As System.Windows.Forms.PictureBox
    Friend WithEvents DI26 As System.Windows.Forms.PictureBox
    Friend WithEvents DI30 As System.Windows.Forms.PictureBox
    Friend WithEvents DI27 As System.Windows.Forms.PictureBox
    Friend WithEvents DI29 As System.Windows.Forms.PictureBox
    Friend WithEvents DI28 As System.Windows.Forms.PictureBox
    Friend WithEvents DI21 As System.Windows.Forms.PictureBox
    Friend WithEvents DI17 As System.Windows.Forms.PictureBox
    Friend WithEvents DI18 As System.Windows.Forms.PictureBox
    Friend WithEvents DI19 As System.Windows.Forms.PictureBox
    Friend WithEvents DI20 As System.Windows.Forms.PictureBox
    Friend WithEvents DI22 As System.Windows.Forms.PictureBox
    Friend WithEvents DI23 As System.Windows.Forms.PictureBox
    Friend WithEvents DI24 As System.Windows.Forms.PictureBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents btnActive As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents pbRed As System.Windows.Forms.PictureBox
    Friend WithEvents pbGray As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents txbP32C32 As System.Windows.Forms.TextBox
    Friend WithEvents txbP32A32 As System.Windows.Forms.TextBox
    Friend WithEvents cbxActiveBoard As System.Windows.Forms.ComboBox
    Friend WithEvents lblTotalBoard_PISO_P32C32 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents lblTotalBoard_PISO_P32A32 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label

End Class
