<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.txt_R_Out = New System.Windows.Forms.TextBox
        Me.txt_G_Out = New System.Windows.Forms.TextBox
        Me.txt_B_Out = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txt_B_In = New System.Windows.Forms.TextBox
        Me.txt_G_In = New System.Windows.Forms.TextBox
        Me.txt_R_In = New System.Windows.Forms.TextBox
        Me.txt_KR_In = New System.Windows.Forms.TextBox
        Me.txt_KRGB_Out = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.txt_KB_In = New System.Windows.Forms.TextBox
        Me.txt_KG_In = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.btn_Reset = New System.Windows.Forms.Button
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.btn_License = New System.Windows.Forms.Button
        Me.btn_About = New System.Windows.Forms.Button
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt_R_Out
        '
        Me.txt_R_Out.Location = New System.Drawing.Point(70, 90)
        Me.txt_R_Out.Name = "txt_R_Out"
        Me.txt_R_Out.ReadOnly = True
        Me.txt_R_Out.Size = New System.Drawing.Size(60, 20)
        Me.txt_R_Out.TabIndex = 99
        Me.txt_R_Out.TabStop = False
        Me.txt_R_Out.Text = "0"
        Me.txt_R_Out.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_G_Out
        '
        Me.txt_G_Out.Location = New System.Drawing.Point(135, 91)
        Me.txt_G_Out.Name = "txt_G_Out"
        Me.txt_G_Out.ReadOnly = True
        Me.txt_G_Out.Size = New System.Drawing.Size(60, 20)
        Me.txt_G_Out.TabIndex = 99
        Me.txt_G_Out.TabStop = False
        Me.txt_G_Out.Text = "0"
        Me.txt_G_Out.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_B_Out
        '
        Me.txt_B_Out.Location = New System.Drawing.Point(199, 91)
        Me.txt_B_Out.Name = "txt_B_Out"
        Me.txt_B_Out.ReadOnly = True
        Me.txt_B_Out.Size = New System.Drawing.Size(60, 20)
        Me.txt_B_Out.TabIndex = 99
        Me.txt_B_Out.TabStop = False
        Me.txt_B_Out.Text = "0"
        Me.txt_B_Out.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(10, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(252, 24)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Kd,Ka,Ks  to  RGB  Converter"
        '
        'txt_B_In
        '
        Me.txt_B_In.Location = New System.Drawing.Point(199, 49)
        Me.txt_B_In.MaxLength = 3
        Me.txt_B_In.Name = "txt_B_In"
        Me.txt_B_In.Size = New System.Drawing.Size(60, 20)
        Me.txt_B_In.TabIndex = 2
        Me.txt_B_In.Text = "0"
        Me.txt_B_In.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_G_In
        '
        Me.txt_G_In.Location = New System.Drawing.Point(134, 49)
        Me.txt_G_In.MaxLength = 3
        Me.txt_G_In.Name = "txt_G_In"
        Me.txt_G_In.Size = New System.Drawing.Size(60, 20)
        Me.txt_G_In.TabIndex = 1
        Me.txt_G_In.Text = "0"
        Me.txt_G_In.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_R_In
        '
        Me.txt_R_In.Location = New System.Drawing.Point(69, 48)
        Me.txt_R_In.MaxLength = 3
        Me.txt_R_In.Name = "txt_R_In"
        Me.txt_R_In.Size = New System.Drawing.Size(60, 20)
        Me.txt_R_In.TabIndex = 0
        Me.txt_R_In.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_KR_In
        '
        Me.txt_KR_In.AcceptsReturn = True
        Me.txt_KR_In.AcceptsTab = True
        Me.txt_KR_In.Location = New System.Drawing.Point(67, 48)
        Me.txt_KR_In.MaxLength = 8
        Me.txt_KR_In.Name = "txt_KR_In"
        Me.txt_KR_In.Size = New System.Drawing.Size(61, 20)
        Me.txt_KR_In.TabIndex = 0
        Me.txt_KR_In.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_KR_In.WordWrap = False
        '
        'txt_KRGB_Out
        '
        Me.txt_KRGB_Out.Location = New System.Drawing.Point(69, 85)
        Me.txt_KRGB_Out.Name = "txt_KRGB_Out"
        Me.txt_KRGB_Out.ReadOnly = True
        Me.txt_KRGB_Out.Size = New System.Drawing.Size(192, 20)
        Me.txt_KRGB_Out.TabIndex = 99
        Me.txt_KRGB_Out.TabStop = False
        Me.txt_KRGB_Out.Text = "0.000000  0.000000  0.000000  1"
        Me.txt_KRGB_Out.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(11, 94)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "RESULT"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(9, 95)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(50, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "RESULT"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(15, 46)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "INPUT"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(14, 39)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 13)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "INPUT"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(0, 53)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 13)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "RGB Values"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Navy
        Me.Label13.Location = New System.Drawing.Point(9, 4)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(252, 24)
        Me.Label13.TabIndex = 21
        Me.Label13.Text = "RGB  to  Kd,Ka,Ks  Converter"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.txt_KRGB_Out)
        Me.Panel1.Controls.Add(Me.txt_B_In)
        Me.Panel1.Controls.Add(Me.txt_G_In)
        Me.Panel1.Controls.Add(Me.txt_R_In)
        Me.Panel1.Location = New System.Drawing.Point(7, 59)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(270, 120)
        Me.Panel1.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(3, 83)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(63, 13)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "Kd Ka or Ks"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(218, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(18, 16)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "B"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(154, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(19, 16)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "G"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(90, 31)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(19, 16)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "R"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.txt_KB_In)
        Me.Panel2.Controls.Add(Me.txt_KG_In)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.txt_R_Out)
        Me.Panel2.Controls.Add(Me.txt_G_Out)
        Me.Panel2.Controls.Add(Me.txt_B_Out)
        Me.Panel2.Controls.Add(Me.txt_KR_In)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Location = New System.Drawing.Point(350, 59)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(270, 120)
        Me.Panel2.TabIndex = 2
        '
        'txt_KB_In
        '
        Me.txt_KB_In.Location = New System.Drawing.Point(197, 49)
        Me.txt_KB_In.MaxLength = 8
        Me.txt_KB_In.Name = "txt_KB_In"
        Me.txt_KB_In.Size = New System.Drawing.Size(61, 20)
        Me.txt_KB_In.TabIndex = 2
        Me.txt_KB_In.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_KG_In
        '
        Me.txt_KG_In.Location = New System.Drawing.Point(132, 49)
        Me.txt_KG_In.MaxLength = 8
        Me.txt_KG_In.Name = "txt_KG_In"
        Me.txt_KG_In.Size = New System.Drawing.Size(61, 20)
        Me.txt_KG_In.TabIndex = 1
        Me.txt_KG_In.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(17, 71)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(39, 13)
        Me.Label15.TabIndex = 24
        Me.Label15.Text = "Values"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(1, 59)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(63, 13)
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "Kd Ka or Ks"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(220, 74)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(18, 16)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "B"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(92, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(19, 16)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "R"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(156, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(19, 16)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "G"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Prinodor_Logo
        Me.PictureBox1.Location = New System.Drawing.Point(181, 217)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(264, 45)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 24
        Me.PictureBox1.TabStop = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(249, 260)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(138, 13)
        Me.Label17.TabIndex = 25
        Me.Label17.Text = "www.BRIGHTFIELD.example"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(247, 190)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(139, 13)
        Me.Label18.TabIndex = 26
        Me.Label18.Text = "Copyright (c) 2011, Zephyr."
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(266, 204)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(103, 13)
        Me.Label19.TabIndex = 27
        Me.Label19.Text = "All Rights Reserved."
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(240, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(146, 37)
        Me.Label20.TabIndex = 28
        Me.Label20.Text = "das RGB"
        '
        'btn_Reset
        '
        Me.btn_Reset.Location = New System.Drawing.Point(290, 96)
        Me.btn_Reset.Name = "btn_Reset"
        Me.btn_Reset.Size = New System.Drawing.Size(46, 47)
        Me.btn_Reset.TabIndex = 31
        Me.btn_Reset.TabStop = False
        Me.btn_Reset.Text = "Reset Input Fields"
        Me.btn_Reset.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(395, 46)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(180, 13)
        Me.Label21.TabIndex = 32
        Me.Label21.Text = "Diffuse/Ambient/Specular  to  R-G-B"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(51, 46)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(180, 13)
        Me.Label22.TabIndex = 33
        Me.Label22.Text = "R-G-B  to  Diffuse/Ambient/Specular"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(26, 41)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(90, 13)
        Me.Label23.TabIndex = 34
        Me.Label23.Text = "* 6-Digit Precision"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(6, 8)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(76, 13)
        Me.Label24.TabIndex = 35
        Me.Label24.Text = "FEATURES:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(26, 58)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(104, 13)
        Me.Label25.TabIndex = 36
        Me.Label25.Text = "* On-screen Controls"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(25, 24)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(81, 13)
        Me.Label26.TabIndex = 37
        Me.Label26.Text = "* Fast and Easy"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label24)
        Me.Panel3.Controls.Add(Me.Label25)
        Me.Panel3.Controls.Add(Me.Label26)
        Me.Panel3.Controls.Add(Me.Label23)
        Me.Panel3.Location = New System.Drawing.Point(8, 192)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(153, 80)
        Me.Panel3.TabIndex = 38
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label27)
        Me.Panel4.Controls.Add(Me.Label28)
        Me.Panel4.Controls.Add(Me.Label29)
        Me.Panel4.Controls.Add(Me.Label30)
        Me.Panel4.Location = New System.Drawing.Point(466, 192)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(153, 80)
        Me.Panel4.TabIndex = 39
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(33, 43)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(90, 13)
        Me.Label27.TabIndex = 38
        Me.Label27.Text = "Operating System"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(30, 60)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(100, 13)
        Me.Label28.TabIndex = 36
        Me.Label28.Text = "WinXP, Vista, Win7"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(22, 10)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(114, 13)
        Me.Label29.TabIndex = 37
        Me.Label29.Text = "Designed for Use with:"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(47, 28)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(70, 13)
        Me.Label30.TabIndex = 34
        Me.Label30.Text = "WINDOWS"
        '
        'btn_License
        '
        Me.btn_License.Location = New System.Drawing.Point(286, 149)
        Me.btn_License.Name = "btn_License"
        Me.btn_License.Size = New System.Drawing.Size(54, 23)
        Me.btn_License.TabIndex = 41
        Me.btn_License.TabStop = False
        Me.btn_License.Text = "License"
        Me.btn_License.UseVisualStyleBackColor = True
        '
        'btn_About
        '
        Me.btn_About.Location = New System.Drawing.Point(286, 67)
        Me.btn_About.Name = "btn_About"
        Me.btn_About.Size = New System.Drawing.Size(54, 23)
        Me.btn_About.TabIndex = 42
        Me.btn_About.TabStop = False
        Me.btn_About.Text = "About"
        Me.btn_About.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(384, 9)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(28, 13)
        Me.Label31.TabIndex = 43
        Me.Label31.Text = "v1.0"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(250, 36)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(119, 20)
        Me.Label32.TabIndex = 44
        Me.Label32.Text = "Color Converter"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(627, 282)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.btn_About)
        Me.Controls.Add(Me.btn_License)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.btn_Reset)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "das RGB"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_R_Out As System.Windows.Forms.TextBox
    Friend WithEvents txt_G_Out As System.Windows.Forms.TextBox
    Friend WithEvents txt_B_Out As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_B_In As System.Windows.Forms.TextBox
    Friend WithEvents txt_G_In As System.Windows.Forms.TextBox
    Friend WithEvents txt_R_In As System.Windows.Forms.TextBox
    Friend WithEvents txt_KR_In As System.Windows.Forms.TextBox
    Friend WithEvents txt_KRGB_Out As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txt_KB_In As System.Windows.Forms.TextBox
    Friend WithEvents txt_KG_In As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents btn_Reset As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents btn_License As System.Windows.Forms.Button
    Friend WithEvents btn_About As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label

End Class
