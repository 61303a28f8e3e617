Partial Class Form3
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        '
        'Panel_MATERIAL
        '
        Me.Panel_MATERIAL.Name = "Panel_MATERIAL"
        Me.Panel_MATERIAL.Size = New System.Drawing.Size(294, 314)
        Me.Panel_MATERIAL.TabIndex = 110
        '
        'A400
        '
        Me.A400.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.A400.BackColor = System.Drawing.Color.White
        Me.A400.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.A400.Controls.Add(Me.A400RGB)
        Me.A400.Controls.Add(Me.A400Label)
        Me.A400.Controls.Add(Me.A400HEX)
        Me.A400.Location = New System.Drawing.Point(147, 152)
        Me.A400.Name = "A400"
        Me.A400.Size = New System.Drawing.Size(137, 28)
        Me.A400.TabIndex = 77
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(9, 218)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(181, 17)
        Me.Label7.TabIndex = 99
        Me.Label7.Text = "MATERIAL DESIGN COLOURS"
        '
        'A700
        '
        Me.A700.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.A700.BackColor = System.Drawing.Color.White
        Me.A700.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.A700.Controls.Add(Me.A700RGB)
        Me.A700.Controls.Add(Me.A700Label)
        Me.A700.Controls.Add(Me.A700HEX)
        Me.A700.Location = New System.Drawing.Point(147, 180)
        Me.A700.Name = "A700"
        Me.A700.Size = New System.Drawing.Size(137, 28)
        Me.A700.TabIndex = 78
        '
        'A100
        '
        Me.A100.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.A100.BackColor = System.Drawing.Color.White
        Me.A100.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.A100.Controls.Add(Me.A100RGB)
        Me.A100.Controls.Add(Me.A100Label)
        Me.A100.Controls.Add(Me.A100HEX)
        Me.A100.Location = New System.Drawing.Point(10, 152)
        Me.A100.Name = "A100"
        Me.A100.Size = New System.Drawing.Size(137, 28)
        Me.A100.TabIndex = 75
        '
        'A200
        '
        Me.A200.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.A200.BackColor = System.Drawing.Color.White
        Me.A200.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.A200.Controls.Add(Me.A200RGB)
        Me.A200.Controls.Add(Me.A200Label)
        Me.A200.Controls.Add(Me.A200HEX)
        Me.A200.Location = New System.Drawing.Point(10, 180)
        Me.A200.Name = "A200"
        Me.A200.Size = New System.Drawing.Size(137, 28)
        Me.A200.TabIndex = 76
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(0, 30)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(295, 1)
        Me.Panel1.TabIndex = 111
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(1, 345)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(295, 1)
        Me.Panel2.TabIndex = 112
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.TextBox6)
        Me.Panel3.Controls.Add(Me.Button1)
        Me.Panel3.Controls.Add(Me.Button5)
        Me.Panel3.Location = New System.Drawing.Point(1, 31)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(294, 364)
        Me.Panel3.TabIndex = 113
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(20, 112)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(255, 34)
        Me.Label8.TabIndex = 57
        Me.Label8.Text = "Enter the name that you want to appear" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when you hover over this colour sl" & _
    "ot."
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(45, 162)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(205, 25)
        Me.TextBox6.TabIndex = 56
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gray
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(150, 202)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 50)
        Me.Button1.TabIndex = 28
        Me.Button1.Text = "SAVE"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Gray
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(45, 202)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(100, 50)
        Me.Button5.TabIndex = 27
        Me.Button5.Text = "CANCEL"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.Panel5.Controls.Add(Me.Label14)
        Me.Panel5.Controls.Add(Me.Button11)
        Me.Panel5.Controls.Add(Me.Button12)
        Me.Panel5.Location = New System.Drawing.Point(1, 31)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(294, 364)
        Me.Panel5.TabIndex = 114
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(17, 89)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(260, 119)
        Me.Label14.TabIndex = 57
        Me.Label14.Text = resources.GetString("Label14.Text")
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Gray
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(150, 226)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(100, 50)
        Me.Button11.TabIndex = 56
        Me.Button11.Text = "CANCEL"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Gray
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(45, 226)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(100, 50)
        Me.Button12.TabIndex = 55
        Me.Button12.Text = "DONATE"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Panel_APPLE
        '
        Me.Panel_APPLE.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.Panel_APPLE.Controls.Add(Me.Panel10)
        Me.Panel_APPLE.Controls.Add(Me.Label83)
        Me.Panel_APPLE.Controls.Add(Me.Panel31)
        Me.Panel_APPLE.Controls.Add(Me.Panel11)
        Me.Panel_APPLE.Controls.Add(Me.Panel32)
        Me.Panel_APPLE.Controls.Add(Me.Panel33)
        Me.Panel_APPLE.Controls.Add(Me.Label19)
        Me.Panel_APPLE.Controls.Add(Me.Panel12)
        Me.Panel_APPLE.Controls.Add(Me.Panel13)
        Me.Panel_APPLE.Controls.Add(Me.Panel14)
        Me.Panel_APPLE.Controls.Add(Me.Panel15)
        Me.Panel_APPLE.Controls.Add(Me.Panel17)
        Me.Panel_APPLE.Controls.Add(Me.Panel18)
        Me.Panel_APPLE.Controls.Add(Me.Panel20)
        Me.Panel_APPLE.Controls.Add(Me.Panel21)
        Me.Panel_APPLE.Controls.Add(Me.Panel22)
        Me.Panel_APPLE.Controls.Add(Me.Panel27)
        Me.Panel_APPLE.Controls.Add(Me.Panel28)
        Me.Panel_APPLE.Controls.Add(Me.Panel29)
        Me.Panel_APPLE.Controls.Add(Me.Panel30)
        Me.Panel_APPLE.Location = New System.Drawing.Point(1, 31)
        Me.Panel_APPLE.Name = "Panel_APPLE"
        Me.Panel_APPLE.Size = New System.Drawing.Size(294, 314)
        Me.Panel_APPLE.TabIndex = 115
        '
        'Panel10
        '
        Me.Panel10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel10.Controls.Add(Me.Label84)
        Me.Panel10.Controls.Add(Me.Label86)
        Me.Panel10.Location = New System.Drawing.Point(146, 235)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(137, 28)
        Me.Panel10.TabIndex = 81
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(147, 15)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(42, 17)
        Me.Label83.TabIndex = 100
        Me.Label83.Text = "DARK"
        '
        'Panel31
        '
        Me.Panel31.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.Panel31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel31.Controls.Add(Me.Label87)
        Me.Panel31.Controls.Add(Me.Label89)
        Me.Panel31.Location = New System.Drawing.Point(146, 263)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(137, 28)
        Me.Panel31.TabIndex = 82
        '
        'Panel11
        '
        Me.Panel11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Panel11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel11.Controls.Add(Me.Label15)
        Me.Panel11.Controls.Add(Me.Label18)
        Me.Panel11.Location = New System.Drawing.Point(146, 179)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(137, 28)
        Me.Panel11.TabIndex = 77
        '
        'Panel32
        '
        Me.Panel32.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel32.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.Panel32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel32.Controls.Add(Me.Label90)
        Me.Panel32.Controls.Add(Me.Label92)
        Me.Panel32.Location = New System.Drawing.Point(9, 235)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(137, 28)
        Me.Panel32.TabIndex = 79
        '
        'Panel33
        '
        Me.Panel33.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel33.Controls.Add(Me.Label93)
        Me.Panel33.Controls.Add(Me.Label95)
        Me.Panel33.Location = New System.Drawing.Point(9, 263)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(137, 28)
        Me.Panel33.TabIndex = 80
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(9, 15)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(44, 17)
        Me.Label19.TabIndex = 99
        Me.Label19.Text = "LIGHT"
        '
        'Panel12
        '
        Me.Panel12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.Panel12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel12.Controls.Add(Me.Label20)
        Me.Panel12.Controls.Add(Me.Label22)
        Me.Panel12.Location = New System.Drawing.Point(146, 207)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(137, 28)
        Me.Panel12.TabIndex = 78
        '
        'Panel13
        '
        Me.Panel13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Panel13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel13.Controls.Add(Me.Label23)
        Me.Panel13.Controls.Add(Me.Label25)
        Me.Panel13.Location = New System.Drawing.Point(9, 179)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(137, 28)
        Me.Panel13.TabIndex = 75
        '
        'Panel14
        '
        Me.Panel14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Panel14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel14.Controls.Add(Me.Label26)
        Me.Panel14.Controls.Add(Me.Label28)
        Me.Panel14.Location = New System.Drawing.Point(9, 207)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(137, 28)
        Me.Panel14.TabIndex = 76
        '
        'Panel15
        '
        Me.Panel15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel15.Controls.Add(Me.Label29)
        Me.Panel15.Controls.Add(Me.Label35)
        Me.Panel15.Location = New System.Drawing.Point(146, 39)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(137, 28)
        Me.Panel15.TabIndex = 73
        '
        'Panel17
        '
        Me.Panel17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel17.BackColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.Panel17.Controls.Add(Me.Label44)
        Me.Panel17.Controls.Add(Me.Label46)
        Me.Panel17.Location = New System.Drawing.Point(146, 67)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(137, 28)
        Me.Panel17.TabIndex = 71
        '
        'Panel18
        '
        Me.Panel18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Panel18.Controls.Add(Me.Label47)
        Me.Panel18.Controls.Add(Me.Label49)
        Me.Panel18.Location = New System.Drawing.Point(146, 95)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(137, 28)
        Me.Panel18.TabIndex = 72
        '
        'Panel20
        '
        Me.Panel20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.Panel20.Controls.Add(Me.Label50)
        Me.Panel20.Controls.Add(Me.Label52)
        Me.Panel20.Location = New System.Drawing.Point(146, 123)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(137, 28)
        Me.Panel20.TabIndex = 73
        '
        'Panel21
        '
        Me.Panel21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Panel21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel21.Controls.Add(Me.Label53)
        Me.Panel21.Controls.Add(Me.Label56)
        Me.Panel21.Location = New System.Drawing.Point(146, 151)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(137, 28)
        Me.Panel21.TabIndex = 74
        '
        'Panel22
        '
        Me.Panel22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel22.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel22.Controls.Add(Me.Label58)
        Me.Panel22.Controls.Add(Me.Label64)
        Me.Panel22.Location = New System.Drawing.Point(9, 39)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(137, 28)
        Me.Panel22.TabIndex = 68
        '
        'Panel27
        '
        Me.Panel27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel27.Controls.Add(Me.Label66)
        Me.Panel27.Controls.Add(Me.Label73)
        Me.Panel27.Location = New System.Drawing.Point(9, 123)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(137, 28)
        Me.Panel27.TabIndex = 71
        '
        'Panel28
        '
        Me.Panel28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel28.BackColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.Panel28.Controls.Add(Me.Label74)
        Me.Panel28.Controls.Add(Me.Label76)
        Me.Panel28.Location = New System.Drawing.Point(9, 67)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(137, 28)
        Me.Panel28.TabIndex = 69
        '
        'Panel29
        '
        Me.Panel29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel29.BackColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Panel29.Controls.Add(Me.Label77)
        Me.Panel29.Controls.Add(Me.Label79)
        Me.Panel29.Location = New System.Drawing.Point(9, 95)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(137, 28)
        Me.Panel29.TabIndex = 70
        '
        'Panel30
        '
        Me.Panel30.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Panel30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel30.Controls.Add(Me.Label80)
        Me.Panel30.Controls.Add(Me.Label82)
        Me.Panel30.Location = New System.Drawing.Point(9, 151)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(137, 28)
        Me.Panel30.TabIndex = 72
        '
        'Panel_PALETTES
        '
        Me.Panel_PALETTES.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.Panel_PALETTES.Controls.Add(Me.Panel40)
        Me.Panel_PALETTES.Controls.Add(Me.Panel41)
        Me.Panel_PALETTES.Controls.Add(Me.Panel45)
        Me.Panel_PALETTES.Controls.Add(Me.Panel42)
        Me.Panel_PALETTES.Controls.Add(Me.Panel44)
        Me.Panel_PALETTES.Controls.Add(Me.Panel43)
        Me.Panel_PALETTES.Location = New System.Drawing.Point(1, 31)
        Me.Panel_PALETTES.Name = "Panel_PALETTES"
        Me.Panel_PALETTES.Size = New System.Drawing.Size(294, 314)
        Me.Panel_PALETTES.TabIndex = 116
        '
        'Panel40
        '
        Me.Panel40.Controls.Add(Me.PictureBox55)
        Me.Panel40.Controls.Add(Me.Label16)
        Me.Panel40.Location = New System.Drawing.Point(0, 202)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(275, 40)
        Me.Panel40.TabIndex = 85
        Me.Panel40.Visible = False
        '
        'PictureBox55
        '
        Me.PictureBox55.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox55.Image = CType(resources.GetObject("PictureBox55.Image"), System.Drawing.Image)
        Me.PictureBox55.Location = New System.Drawing.Point(7, 7)
        Me.PictureBox55.Name = "PictureBox55"
        Me.PictureBox55.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox55.TabIndex = 84
        Me.PictureBox55.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(35, 10)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(91, 17)
        Me.Label16.TabIndex = 69
        Me.Label16.Text = "Scaling Mode"
        '
        'Panel41
        '
        Me.Panel41.Controls.Add(Me.PictureBox56)
        Me.Panel41.Controls.Add(Me.Label21)
        Me.Panel41.Location = New System.Drawing.Point(0, 162)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(275, 40)
        Me.Panel41.TabIndex = 79
        Me.Panel41.Visible = False
        '
        'PictureBox56
        '
        Me.PictureBox56.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox56.Image = CType(resources.GetObject("PictureBox56.Image"), System.Drawing.Image)
        Me.PictureBox56.Location = New System.Drawing.Point(7, 7)
        Me.PictureBox56.Name = "PictureBox56"
        Me.PictureBox56.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox56.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox56.TabIndex = 84
        Me.PictureBox56.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(35, 10)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(138, 17)
        Me.Label21.TabIndex = 69
        Me.Label21.Text = "Colour Picker Hotkey"
        '
        'Panel45
        '
        Me.Panel45.Controls.Add(Me.PictureBox60)
        Me.Panel45.Controls.Add(Me.Label45)
        Me.Panel45.Location = New System.Drawing.Point(0, 2)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(295, 40)
        Me.Panel45.TabIndex = 74
        '
        'PictureBox60
        '
        Me.PictureBox60.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox60.Image = CType(resources.GetObject("PictureBox60.Image"), System.Drawing.Image)
        Me.PictureBox60.Location = New System.Drawing.Point(7, 7)
        Me.PictureBox60.Name = "PictureBox60"
        Me.PictureBox60.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox60.TabIndex = 80
        Me.PictureBox60.TabStop = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label45.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(35, 10)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(106, 17)
        Me.Label45.TabIndex = 61
        Me.Label45.Text = "Material Design"
        '
        'Panel42
        '
        Me.Panel42.Controls.Add(Me.PictureBox57)
        Me.Panel42.Controls.Add(Me.Label24)
        Me.Panel42.Location = New System.Drawing.Point(0, 122)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(275, 40)
        Me.Panel42.TabIndex = 78
        Me.Panel42.Visible = False
        '
        'PictureBox57
        '
        Me.PictureBox57.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox57.Image = CType(resources.GetObject("PictureBox57.Image"), System.Drawing.Image)
        Me.PictureBox57.Location = New System.Drawing.Point(7, 7)
        Me.PictureBox57.Name = "PictureBox57"
        Me.PictureBox57.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox57.TabIndex = 83
        Me.PictureBox57.TabStop = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(35, 10)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(112, 17)
        Me.Label24.TabIndex = 67
        Me.Label24.Text = "System Tray Icon"
        '
        'Panel44
        '
        Me.Panel44.Controls.Add(Me.PictureBox59)
        Me.Panel44.Controls.Add(Me.Label32)
        Me.Panel44.Location = New System.Drawing.Point(0, 42)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(295, 40)
        Me.Panel44.TabIndex = 76
        '
        'PictureBox59
        '
        Me.PictureBox59.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox59.Image = CType(resources.GetObject("PictureBox59.Image"), System.Drawing.Image)
        Me.PictureBox59.Location = New System.Drawing.Point(7, 7)
        Me.PictureBox59.Name = "PictureBox59"
        Me.PictureBox59.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox59.TabIndex = 81
        Me.PictureBox59.TabStop = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label32.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(35, 10)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(133, 17)
        Me.Label32.TabIndex = 63
        Me.Label32.Text = "Apple Visual Design" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Panel43
        '
        Me.Panel43.Controls.Add(Me.PictureBox58)
        Me.Panel43.Controls.Add(Me.Label27)
        Me.Panel43.Location = New System.Drawing.Point(0, 82)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(295, 40)
        Me.Panel43.TabIndex = 77
        Me.Panel43.Visible = False
        '
        'PictureBox58
        '
        Me.PictureBox58.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox58.Image = CType(resources.GetObject("PictureBox58.Image"), System.Drawing.Image)
        Me.PictureBox58.Location = New System.Drawing.Point(7, 7)
        Me.PictureBox58.Name = "PictureBox58"
        Me.PictureBox58.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox58.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox58.TabIndex = 82
        Me.PictureBox58.TabStop = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(35, 10)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(157, 17)
        Me.Label27.TabIndex = 65
        Me.Label27.Text = "Microsoft Fluent Design"
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(296, 396)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ButtonSelector)
        Me.Controls.Add(Me.BottomButton_More)
        Me.Controls.Add(Me.BottomButton_Palettes)
        Me.Controls.Add(Me.BottomButton_Colours)
        Me.Controls.Add(Me.Panel34)
        Me.Controls.Add(Me.Panel_COLOURS)
        Me.Controls.Add(Me.Panel_APPLE)
        Me.Controls.Add(Me.Panel_MATERIAL)
        Me.Controls.Add(Me.Panel_SETTINGS)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel38)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel23)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Panel_PALETTES)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form3"
        Me.ShowIcon = False
        Me.Text = "ColourGrab"
        Me.TopMost = True
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dropper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel37.ResumeLayout(False)
        Me.Panel37.PerformLayout()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_SETTINGS.ResumeLayout(False)
        Me.Panel_SETTINGS.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel53.ResumeLayout(False)
        Me.Panel53.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel52.ResumeLayout(False)
        Me.Panel52.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_General.ResumeLayout(False)
        Me.Panel_General.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Settings_Copy.ResumeLayout(False)
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Settings_General.ResumeLayout(False)
        Me.Panel51.ResumeLayout(False)
        Me.Panel51.PerformLayout()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Settings_Theme.ResumeLayout(False)
        Me.Panel54.ResumeLayout(False)
        Me.Panel54.PerformLayout()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Settings_Scaling.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Settings_Hotkey.ResumeLayout(False)
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Settings_Icon.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        CType(Me.Panel50, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        CType(Me.PalettesBack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SettingsBack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel38.ResumeLayout(False)
        Me.Panel38.PerformLayout()
        Me.MC900.ResumeLayout(False)
        Me.MC900.PerformLayout()
        Me.MC800.ResumeLayout(False)
        Me.MC800.PerformLayout()
        Me.MC500.ResumeLayout(False)
        Me.MC500.PerformLayout()
        Me.MC700.ResumeLayout(False)
        Me.MC700.PerformLayout()
        Me.MC200.ResumeLayout(False)
        Me.MC200.PerformLayout()
        Me.MC600.ResumeLayout(False)
        Me.MC600.PerformLayout()
        Me.MC400.ResumeLayout(False)
        Me.MC400.PerformLayout()
        Me.MC100.ResumeLayout(False)
        Me.MC100.PerformLayout()
        Me.MC300.ResumeLayout(False)
        Me.MC300.PerformLayout()
        Me.MC50.ResumeLayout(False)
        Me.MC50.PerformLayout()
        Me.BottomButton_Colours.ResumeLayout(False)
        Me.BottomButton_Colours.PerformLayout()
        Me.BottomButton_Palettes.ResumeLayout(False)
        Me.BottomButton_Palettes.PerformLayout()
        Me.BottomButton_More.ResumeLayout(False)
        Me.BottomButton_More.PerformLayout()
        Me.Panel_COLOURS.ResumeLayout(False)
        Me.Panel_COLOURS.PerformLayout()
        CType(Me.RC8_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC8_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectedColour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RC7_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RC6_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RC5_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RC4_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RC3_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RC2_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RC1_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC7_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC6_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC5_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC4_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC3_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC2_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC1_Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_MATERIAL.ResumeLayout(False)
        Me.Panel_MATERIAL.PerformLayout()
        Me.A400.ResumeLayout(False)
        Me.A400.PerformLayout()
        Me.A700.ResumeLayout(False)
        Me.A700.PerformLayout()
        Me.A100.ResumeLayout(False)
        Me.A100.PerformLayout()
        Me.A200.ResumeLayout(False)
        Me.A200.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel_APPLE.ResumeLayout(False)
        Me.Panel_APPLE.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.Panel_PALETTES.ResumeLayout(False)
        Me.Panel40.ResumeLayout(False)
        Me.Panel40.PerformLayout()
        CType(Me.PictureBox55, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel41.ResumeLayout(False)
        Me.Panel41.PerformLayout()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel45.ResumeLayout(False)
        Me.Panel45.PerformLayout()
        CType(Me.PictureBox60, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel42.ResumeLayout(False)
        Me.Panel42.PerformLayout()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel44.ResumeLayout(False)
        Me.Panel44.PerformLayout()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel43.ResumeLayout(False)
        Me.Panel43.PerformLayout()
        CType(Me.PictureBox58, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
