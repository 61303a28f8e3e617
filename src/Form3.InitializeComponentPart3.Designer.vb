Partial Class Form3
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        '
        'PictureBox53
        '
        PictureBox53.Size = New System.Drawing.Size(24, 24)
        PictureBox53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox53.TabIndex = 93
        PictureBox53.TabStop = False
        '
        'MaterialCheckBox10
        '
        MaterialCheckBox10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        MaterialCheckBox10.AutoSize = True
        MaterialCheckBox10.Depth = 0
        MaterialCheckBox10.Font = New System.Drawing.Font("Roboto", 10.0!)
        MaterialCheckBox10.Location = New System.Drawing.Point(261, 206)
        MaterialCheckBox10.Margin = New System.Windows.Forms.Padding(0)
        MaterialCheckBox10.MouseLocation = New System.Drawing.Point(-1, -1)
        MaterialCheckBox10.MouseState = MaterialSkin.MouseState.HOVER
        MaterialCheckBox10.Name = "MaterialCheckBox10"
        MaterialCheckBox10.Ripple = True
        MaterialCheckBox10.Size = New System.Drawing.Size(26, 30)
        MaterialCheckBox10.TabIndex = 92
        MaterialCheckBox10.UseVisualStyleBackColor = True
        '
        'PictureBox50
        '
        PictureBox50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        PictureBox50.Image = CType(resources.GetObject("PictureBox50.Image"), System.Drawing.Image)
        PictureBox50.Location = New System.Drawing.Point(7, 168)
        PictureBox50.Name = "PictureBox50"
        PictureBox50.Size = New System.Drawing.Size(24, 24)
        PictureBox50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox50.TabIndex = 90
        PictureBox50.TabStop = False
        '
        'MaterialCheckBox3
        '
        MaterialCheckBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        MaterialCheckBox3.AutoSize = True
        MaterialCheckBox3.Depth = 0
        MaterialCheckBox3.Font = New System.Drawing.Font("Roboto", 10.0!)
        MaterialCheckBox3.Location = New System.Drawing.Point(261, 166)
        MaterialCheckBox3.Margin = New System.Windows.Forms.Padding(0)
        MaterialCheckBox3.MouseLocation = New System.Drawing.Point(-1, -1)
        MaterialCheckBox3.MouseState = MaterialSkin.MouseState.HOVER
        MaterialCheckBox3.Name = "MaterialCheckBox3"
        MaterialCheckBox3.Ripple = True
        MaterialCheckBox3.Size = New System.Drawing.Size(26, 30)
        MaterialCheckBox3.TabIndex = 89
        MaterialCheckBox3.UseVisualStyleBackColor = True
        '
        'PictureBox31
        '
        PictureBox31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        PictureBox31.Image = CType(resources.GetObject("PictureBox31.Image"), System.Drawing.Image)
        PictureBox31.Location = New System.Drawing.Point(7, 128)
        PictureBox31.Name = "PictureBox31"
        PictureBox31.Size = New System.Drawing.Size(24, 24)
        PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox31.TabIndex = 84
        PictureBox31.TabStop = False
        '
        'PictureBox12
        '
        PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        PictureBox12.Location = New System.Drawing.Point(7, 8)
        PictureBox12.Name = "PictureBox12"
        PictureBox12.Size = New System.Drawing.Size(24, 24)
        PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox12.TabIndex = 87
        PictureBox12.TabStop = False
        '
        'PictureBox32
        '
        PictureBox32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        PictureBox32.Image = CType(resources.GetObject("PictureBox32.Image"), System.Drawing.Image)
        PictureBox32.Location = New System.Drawing.Point(7, 88)
        PictureBox32.Name = "PictureBox32"
        PictureBox32.Size = New System.Drawing.Size(24, 24)
        PictureBox32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox32.TabIndex = 85
        PictureBox32.TabStop = False
        '
        'PictureBox34
        '
        PictureBox34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        PictureBox34.Image = CType(resources.GetObject("PictureBox34.Image"), System.Drawing.Image)
        PictureBox34.Location = New System.Drawing.Point(7, 48)
        PictureBox34.Name = "PictureBox34"
        PictureBox34.Size = New System.Drawing.Size(24, 24)
        PictureBox34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox34.TabIndex = 86
        PictureBox34.TabStop = False
        '
        'MaterialCheckBox9
        '
        MaterialCheckBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        MaterialCheckBox9.AutoSize = True
        MaterialCheckBox9.Depth = 0
        MaterialCheckBox9.Font = New System.Drawing.Font("Roboto", 10.0!)
        MaterialCheckBox9.Location = New System.Drawing.Point(261, 126)
        MaterialCheckBox9.Margin = New System.Windows.Forms.Padding(0)
        MaterialCheckBox9.MouseLocation = New System.Drawing.Point(-1, -1)
        MaterialCheckBox9.MouseState = MaterialSkin.MouseState.HOVER
        MaterialCheckBox9.Name = "MaterialCheckBox9"
        MaterialCheckBox9.Ripple = True
        MaterialCheckBox9.Size = New System.Drawing.Size(26, 30)
        MaterialCheckBox9.TabIndex = 19
        MaterialCheckBox9.UseVisualStyleBackColor = True
        '
        'MaterialRadioButton2
        '
        MaterialRadioButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        MaterialRadioButton2.AutoSize = True
        MaterialRadioButton2.Depth = 0
        MaterialRadioButton2.Font = New System.Drawing.Font("Roboto", 10.0!)
        MaterialRadioButton2.Location = New System.Drawing.Point(261, 45)
        MaterialRadioButton2.Margin = New System.Windows.Forms.Padding(0)
        MaterialRadioButton2.MouseLocation = New System.Drawing.Point(-1, -1)
        MaterialRadioButton2.MouseState = MaterialSkin.MouseState.HOVER
        MaterialRadioButton2.Name = "MaterialRadioButton2"
        MaterialRadioButton2.Ripple = True
        MaterialRadioButton2.Size = New System.Drawing.Size(25, 30)
        MaterialRadioButton2.TabIndex = 17
        MaterialRadioButton2.TabStop = True
        MaterialRadioButton2.UseVisualStyleBackColor = True
        '
        'MaterialRadioButton4
        '
        MaterialRadioButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        MaterialRadioButton4.AutoSize = True
        MaterialRadioButton4.Depth = 0
        MaterialRadioButton4.Font = New System.Drawing.Font("Roboto", 10.0!)
        MaterialRadioButton4.Location = New System.Drawing.Point(261, 5)
        MaterialRadioButton4.Margin = New System.Windows.Forms.Padding(0)
        MaterialRadioButton4.MouseLocation = New System.Drawing.Point(-1, -1)
        MaterialRadioButton4.MouseState = MaterialSkin.MouseState.HOVER
        MaterialRadioButton4.Name = "MaterialRadioButton4"
        MaterialRadioButton4.Ripple = True
        MaterialRadioButton4.Size = New System.Drawing.Size(25, 30)
        MaterialRadioButton4.TabIndex = 16
        MaterialRadioButton4.TabStop = True
        MaterialRadioButton4.UseVisualStyleBackColor = True
        '
        'MaterialCheckBox2
        '
        MaterialCheckBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        MaterialCheckBox2.AutoSize = True
        MaterialCheckBox2.Depth = 0
        MaterialCheckBox2.Font = New System.Drawing.Font("Roboto", 10.0!)
        MaterialCheckBox2.Location = New System.Drawing.Point(261, 86)
        MaterialCheckBox2.Margin = New System.Windows.Forms.Padding(0)
        MaterialCheckBox2.MouseLocation = New System.Drawing.Point(-1, -1)
        MaterialCheckBox2.MouseState = MaterialSkin.MouseState.HOVER
        MaterialCheckBox2.Name = "MaterialCheckBox2"
        MaterialCheckBox2.Ripple = True
        MaterialCheckBox2.Size = New System.Drawing.Size(26, 30)
        MaterialCheckBox2.TabIndex = 4
        MaterialCheckBox2.UseVisualStyleBackColor = True
        '
        'Panel_SETTINGS
        '
        Panel_SETTINGS.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Panel_SETTINGS.Controls.Add(Panel16)
        Panel_SETTINGS.Controls.Add(Settings_Copy)
        Panel_SETTINGS.Controls.Add(Panel8)
        Panel_SETTINGS.Controls.Add(PictureBox33)
        Panel_SETTINGS.Controls.Add(Label13)
        Panel_SETTINGS.Controls.Add(VersionLabel)
        Panel_SETTINGS.Controls.Add(PictureBox4)
        Panel_SETTINGS.Controls.Add(PictureBox3)
        Panel_SETTINGS.Controls.Add(PictureBox15)
        Panel_SETTINGS.Controls.Add(Settings_General)
        Panel_SETTINGS.Controls.Add(Settings_Theme)
        Panel_SETTINGS.Controls.Add(Settings_Scaling)
        Panel_SETTINGS.Controls.Add(Settings_Hotkey)
        Panel_SETTINGS.Controls.Add(Settings_Icon)
        Panel_SETTINGS.Location = New System.Drawing.Point(1, 31)
        Panel_SETTINGS.Name = "Panel_SETTINGS"
        Panel_SETTINGS.Size = New System.Drawing.Size(294, 314)
        Panel_SETTINGS.TabIndex = 2
        '
        'Panel16
        '
        Panel16.AutoScroll = True
        Panel16.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Panel16.Controls.Add(Panel4)
        Panel16.Controls.Add(Panel53)
        Panel16.Controls.Add(Panel52)
        Panel16.Controls.Add(Panel25)
        Panel16.Controls.Add(Panel19)
        Panel16.Controls.Add(Panel_General)
        Panel16.Location = New System.Drawing.Point(0, 0)
        Panel16.Name = "Panel16"
        Panel16.Size = New System.Drawing.Size(294, 215)
        Panel16.TabIndex = 18
        '
        'Panel4
        '
        Panel4.Controls.Add(PictureBox54)
        Panel4.Controls.Add(Label11)
        Panel4.Location = New System.Drawing.Point(0, 202)
        Panel4.Name = "Panel4"
        Panel4.Size = New System.Drawing.Size(275, 40)
        Panel4.TabIndex = 85
        Panel4.Visible = False
        '
        'PictureBox54
        '
        PictureBox54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        PictureBox54.Image = CType(resources.GetObject("PictureBox54.Image"), System.Drawing.Image)
        PictureBox54.Location = New System.Drawing.Point(7, 7)
        PictureBox54.Name = "PictureBox54"
        PictureBox54.Size = New System.Drawing.Size(24, 24)
        PictureBox54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox54.TabIndex = 84
        PictureBox54.TabStop = False
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Cursor = System.Windows.Forms.Cursors.Arrow
        Label11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.Location = New System.Drawing.Point(35, 10)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(91, 17)
        Label11.TabIndex = 69
        Label11.Text = "Scaling Mode"
        '
        'Panel53
        '
        Panel53.Controls.Add(PictureBox10)
        Panel53.Controls.Add(Label70)
        Panel53.Location = New System.Drawing.Point(0, 162)
        Panel53.Name = "Panel53"
        Panel53.Size = New System.Drawing.Size(275, 40)
        Panel53.TabIndex = 79
        '
        'PictureBox10
        '
        PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        PictureBox10.Location = New System.Drawing.Point(7, 7)
        PictureBox10.Name = "PictureBox10"
        PictureBox10.Size = New System.Drawing.Size(24, 24)
        PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox10.TabIndex = 84
        PictureBox10.TabStop = False
        '
        'Label70
        '
        Label70.AutoSize = True
        Label70.Cursor = System.Windows.Forms.Cursors.Arrow
        Label70.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label70.Location = New System.Drawing.Point(35, 10)
        Label70.Name = "Label70"
        Label70.Size = New System.Drawing.Size(138, 17)
        Label70.TabIndex = 69
        Label70.Text = "Colour Picker Hotkey"
        '
        'Panel52
        '
        Panel52.Controls.Add(PictureBox7)
        Panel52.Controls.Add(Label65)
        Panel52.Location = New System.Drawing.Point(0, 122)
        Panel52.Name = "Panel52"
        Panel52.Size = New System.Drawing.Size(275, 40)
        Panel52.TabIndex = 78
        '
        'PictureBox7
        '
        PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        PictureBox7.Location = New System.Drawing.Point(7, 7)
        PictureBox7.Name = "PictureBox7"
        PictureBox7.Size = New System.Drawing.Size(24, 24)
        PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox7.TabIndex = 83
        PictureBox7.TabStop = False
        '
        'Label65
        '
        Label65.AutoSize = True
        Label65.Cursor = System.Windows.Forms.Cursors.Arrow
        Label65.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label65.Location = New System.Drawing.Point(35, 10)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(112, 17)
        Label65.TabIndex = 67
        Label65.Text = "System Tray Icon"
        '
        'Panel25
        '
        Panel25.Controls.Add(PictureBox6)
        Panel25.Controls.Add(Label63)
        Panel25.Location = New System.Drawing.Point(0, 82)
        Panel25.Name = "Panel25"
        Panel25.Size = New System.Drawing.Size(275, 40)
        Panel25.TabIndex = 77
        '
        'PictureBox6
        '
        PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        PictureBox6.Location = New System.Drawing.Point(7, 7)
        PictureBox6.Name = "PictureBox6"
        PictureBox6.Size = New System.Drawing.Size(24, 24)
        PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox6.TabIndex = 82
        PictureBox6.TabStop = False
        '
        'Label63
        '
        Label63.AutoSize = True
        Label63.Cursor = System.Windows.Forms.Cursors.Arrow
        Label63.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label63.Location = New System.Drawing.Point(35, 10)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(92, 17)
        Label63.TabIndex = 65
        Label63.Text = "Copy Options"
        '
        'Panel19
        '
        Panel19.Controls.Add(PictureBox5)
        Panel19.Controls.Add(Label69)
        Panel19.Location = New System.Drawing.Point(0, 42)
        Panel19.Name = "Panel19"
        Panel19.Size = New System.Drawing.Size(275, 40)
        Panel19.TabIndex = 76
        '
        'PictureBox5
        '
        PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        PictureBox5.Location = New System.Drawing.Point(7, 7)
        PictureBox5.Name = "PictureBox5"
        PictureBox5.Size = New System.Drawing.Size(24, 24)
        PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox5.TabIndex = 81
        PictureBox5.TabStop = False
        '
        'Label69
        '
        Label69.AutoSize = True
        Label69.Cursor = System.Windows.Forms.Cursors.Arrow
        Label69.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label69.Location = New System.Drawing.Point(35, 10)
        Label69.Name = "Label69"
        Label69.Size = New System.Drawing.Size(108, 17)
        Label69.TabIndex = 63
        Label69.Text = "Interface Theme"
        '
        'Panel_General
        '
        Panel_General.Controls.Add(PictureBox1)
        Panel_General.Controls.Add(Label61)
        Panel_General.Location = New System.Drawing.Point(0, 2)
        Panel_General.Name = "Panel_General"
        Panel_General.Size = New System.Drawing.Size(275, 40)
        Panel_General.TabIndex = 74
        '
        'PictureBox1
        '
        PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        PictureBox1.Location = New System.Drawing.Point(7, 7)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New System.Drawing.Size(24, 24)
        PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox1.TabIndex = 80
        PictureBox1.TabStop = False
        '
        'Label61
        '
        Label61.AutoSize = True
        Label61.BackColor = System.Drawing.Color.Transparent
        Label61.Cursor = System.Windows.Forms.Cursors.Arrow
        Label61.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label61.Location = New System.Drawing.Point(35, 10)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(55, 17)
        Label61.TabIndex = 61
        Label61.Text = "General"
        '
        'Settings_Copy
        '
        Settings_Copy.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Settings_Copy.Controls.Add(Panel67)
        Settings_Copy.Controls.Add(Panel37)
        Settings_Copy.Location = New System.Drawing.Point(0, 0)
        Settings_Copy.Name = "Settings_Copy"
        Settings_Copy.Size = New System.Drawing.Size(294, 215)
        Settings_Copy.TabIndex = 72
        '
        'Panel67
        '
        Panel67.Location = New System.Drawing.Point(202, 472)
        Panel67.Name = "Panel67"
        Panel67.Size = New System.Drawing.Size(31, 1)
        Panel67.TabIndex = 64
        '
        'Panel8
        '
        Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer))
        Panel8.Location = New System.Drawing.Point(0, 215)
        Panel8.Name = "Panel8"
        Panel8.Size = New System.Drawing.Size(295, 1)
        Panel8.TabIndex = 113
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Cursor = System.Windows.Forms.Cursors.Arrow
        Label13.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Label13.Location = New System.Drawing.Point(5, 291)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(130, 17)
        Label13.TabIndex = 76
        Label13.Text = "Copyright 2016-2020"
        '
        'VersionLabel
        '
        VersionLabel.AutoSize = True
        VersionLabel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VersionLabel.Location = New System.Drawing.Point(4, 257)
        VersionLabel.Name = "VersionLabel"
        VersionLabel.Size = New System.Drawing.Size(174, 34)
        VersionLabel.TabIndex = 15
        VersionLabel.Text = "Version 3.1.1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Developed By Zalnera TorreTra"
        '
        'PictureBox15
        '
        PictureBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        PictureBox15.Location = New System.Drawing.Point(5, 216)
        PictureBox15.Name = "PictureBox15"
        PictureBox15.Size = New System.Drawing.Size(160, 48)
        PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox15.TabIndex = 14
        PictureBox15.TabStop = False
        '
        'Settings_General
        '
        Settings_General.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Settings_General.Controls.Add(Panel87)
        Settings_General.Controls.Add(Panel51)
        Settings_General.Location = New System.Drawing.Point(0, 0)
        Settings_General.Name = "Settings_General"
        Settings_General.Size = New System.Drawing.Size(294, 215)
        Settings_General.TabIndex = 69
        '
        'Panel87
        '
        Panel87.Location = New System.Drawing.Point(202, 472)
        Panel87.Name = "Panel87"
        Panel87.Size = New System.Drawing.Size(31, 1)
        Panel87.TabIndex = 64
        '
        'Panel51
        '
        Panel51.AutoScroll = True
        Panel51.Controls.Add(PictureBox39)
        Panel51.Controls.Add(PictureBox35)
        Panel51.Controls.Add(PictureBox36)
        Panel51.Controls.Add(PictureBox37)
        Panel51.Controls.Add(PictureBox38)
        Panel51.Controls.Add(MaterialCheckBox8)
        Panel51.Controls.Add(Label72)
        Panel51.Controls.Add(Label30)
        Panel51.Controls.Add(MaterialCheckBox7)
        Panel51.Controls.Add(Label38)
        Panel51.Controls.Add(MaterialCheckBox1)
        Panel51.Controls.Add(MaterialCheckBox6)
        Panel51.Controls.Add(MaterialCheckBox4)
        Panel51.Controls.Add(Label39)
        Panel51.Controls.Add(Label33)
        Panel51.Location = New System.Drawing.Point(0, 0)
        Panel51.Name = "Panel51"
        Panel51.Size = New System.Drawing.Size(294, 199)
        Panel51.TabIndex = 27
        '
        'PictureBox39
        '
        PictureBox39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        PictureBox39.Image = CType(resources.GetObject("PictureBox39.Image"), System.Drawing.Image)
        PictureBox39.Location = New System.Drawing.Point(7, 168)
        PictureBox39.Name = "PictureBox39"
        PictureBox39.Size = New System.Drawing.Size(24, 24)
        PictureBox39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox39.TabIndex = 92
        PictureBox39.TabStop = False
        '
        'PictureBox35
        '
        PictureBox35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        PictureBox35.Image = CType(resources.GetObject("PictureBox35.Image"), System.Drawing.Image)
        PictureBox35.Location = New System.Drawing.Point(7, 128)
        PictureBox35.Name = "PictureBox35"
        PictureBox35.Size = New System.Drawing.Size(24, 24)
        PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox35.TabIndex = 88
        PictureBox35.TabStop = False
        '
        'PictureBox36
        '
        PictureBox36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        PictureBox36.Image = CType(resources.GetObject("PictureBox36.Image"), System.Drawing.Image)
        PictureBox36.Location = New System.Drawing.Point(7, 8)
        PictureBox36.Name = "PictureBox36"
        PictureBox36.Size = New System.Drawing.Size(24, 24)
        PictureBox36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox36.TabIndex = 91
        PictureBox36.TabStop = False
        '
        'PictureBox37
        '
        PictureBox37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        PictureBox37.Image = CType(resources.GetObject("PictureBox37.Image"), System.Drawing.Image)
        PictureBox37.Location = New System.Drawing.Point(7, 88)
        PictureBox37.Name = "PictureBox37"
        PictureBox37.Size = New System.Drawing.Size(24, 24)
        PictureBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox37.TabIndex = 89
        PictureBox37.TabStop = False
        '
        'PictureBox38
        '
        PictureBox38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        PictureBox38.Image = CType(resources.GetObject("PictureBox38.Image"), System.Drawing.Image)
        PictureBox38.Location = New System.Drawing.Point(7, 48)
        PictureBox38.Name = "PictureBox38"
        PictureBox38.Size = New System.Drawing.Size(24, 24)
        PictureBox38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox38.TabIndex = 90
        PictureBox38.TabStop = False
        '
        'MaterialCheckBox8
        '
        MaterialCheckBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        MaterialCheckBox8.AutoSize = True
        MaterialCheckBox8.Depth = 0
        MaterialCheckBox8.Font = New System.Drawing.Font("Roboto", 10.0!)
        MaterialCheckBox8.Location = New System.Drawing.Point(245, 86)
        MaterialCheckBox8.Margin = New System.Windows.Forms.Padding(0)
        MaterialCheckBox8.MouseLocation = New System.Drawing.Point(-1, -1)
        MaterialCheckBox8.MouseState = MaterialSkin.MouseState.HOVER
        MaterialCheckBox8.Name = "MaterialCheckBox8"
        MaterialCheckBox8.Ripple = True
        MaterialCheckBox8.Size = New System.Drawing.Size(26, 30)
        MaterialCheckBox8.TabIndex = 28
        MaterialCheckBox8.UseVisualStyleBackColor = True
        '
        'MaterialCheckBox7
        '
        MaterialCheckBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        MaterialCheckBox7.AutoSize = True
        MaterialCheckBox7.Checked = True
        MaterialCheckBox7.CheckState = System.Windows.Forms.CheckState.Checked
        MaterialCheckBox7.Depth = 0
        MaterialCheckBox7.Font = New System.Drawing.Font("Roboto", 10.0!)
        MaterialCheckBox7.Location = New System.Drawing.Point(245, 166)
        MaterialCheckBox7.Margin = New System.Windows.Forms.Padding(0)
        MaterialCheckBox7.MouseLocation = New System.Drawing.Point(-1, -1)
        MaterialCheckBox7.MouseState = MaterialSkin.MouseState.HOVER
        MaterialCheckBox7.Name = "MaterialCheckBox7"
        MaterialCheckBox7.Ripple = True
        MaterialCheckBox7.Size = New System.Drawing.Size(26, 30)
        MaterialCheckBox7.TabIndex = 26
        MaterialCheckBox7.UseVisualStyleBackColor = True
        '
        'MaterialCheckBox1
        '
        MaterialCheckBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        MaterialCheckBox1.AutoSize = True
        MaterialCheckBox1.Depth = 0
        MaterialCheckBox1.Font = New System.Drawing.Font("Roboto", 10.0!)
        MaterialCheckBox1.Location = New System.Drawing.Point(245, 6)
        MaterialCheckBox1.Margin = New System.Windows.Forms.Padding(0)
        MaterialCheckBox1.MouseLocation = New System.Drawing.Point(-1, -1)
        MaterialCheckBox1.MouseState = MaterialSkin.MouseState.HOVER
        MaterialCheckBox1.Name = "MaterialCheckBox1"
        MaterialCheckBox1.Ripple = True
        MaterialCheckBox1.Size = New System.Drawing.Size(26, 30)
        MaterialCheckBox1.TabIndex = 2
        MaterialCheckBox1.UseVisualStyleBackColor = True
        '
        'MaterialCheckBox6
        '
        MaterialCheckBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        MaterialCheckBox6.AutoSize = True
        MaterialCheckBox6.Depth = 0
        MaterialCheckBox6.Font = New System.Drawing.Font("Roboto", 10.0!)
        MaterialCheckBox6.Location = New System.Drawing.Point(245, 126)
        MaterialCheckBox6.Margin = New System.Windows.Forms.Padding(0)
        MaterialCheckBox6.MouseLocation = New System.Drawing.Point(-1, -1)
        MaterialCheckBox6.MouseState = MaterialSkin.MouseState.HOVER
        MaterialCheckBox6.Name = "MaterialCheckBox6"
        MaterialCheckBox6.Ripple = True
        MaterialCheckBox6.Size = New System.Drawing.Size(26, 30)
        MaterialCheckBox6.TabIndex = 21
        MaterialCheckBox6.UseVisualStyleBackColor = True
        '
        'MaterialCheckBox4
        '
        MaterialCheckBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        MaterialCheckBox4.AutoSize = True
        MaterialCheckBox4.Depth = 0
        MaterialCheckBox4.Font = New System.Drawing.Font("Roboto", 10.0!)
        MaterialCheckBox4.Location = New System.Drawing.Point(245, 46)
        MaterialCheckBox4.Margin = New System.Windows.Forms.Padding(0)
        MaterialCheckBox4.MouseLocation = New System.Drawing.Point(-1, -1)
        MaterialCheckBox4.MouseState = MaterialSkin.MouseState.HOVER
        MaterialCheckBox4.Name = "MaterialCheckBox4"
        MaterialCheckBox4.Ripple = True
        MaterialCheckBox4.Size = New System.Drawing.Size(26, 30)
        MaterialCheckBox4.TabIndex = 21
        MaterialCheckBox4.UseVisualStyleBackColor = True
        '
        'Settings_Theme
        '
        Settings_Theme.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Settings_Theme.Controls.Add(Panel65)
        Settings_Theme.Controls.Add(Panel54)
        Settings_Theme.Location = New System.Drawing.Point(0, 0)
        Settings_Theme.Name = "Settings_Theme"
        Settings_Theme.Size = New System.Drawing.Size(294, 215)
        Settings_Theme.TabIndex = 71
        '
        'Panel65
        '
        Panel65.Location = New System.Drawing.Point(202, 472)
        Panel65.Name = "Panel65"
        Panel65.Size = New System.Drawing.Size(31, 1)
        Panel65.TabIndex = 64
        '
        'Panel54
        '
        Panel54.Controls.Add(PictureBox46)
        Panel54.Controls.Add(PictureBox41)
        Panel54.Controls.Add(PictureBox40)
        Panel54.Controls.Add(MaterialRadioButton3)
        Panel54.Controls.Add(Label4)
        Panel54.Controls.Add(Label6)
        Panel54.Controls.Add(MaterialRadioButton7)
        Panel54.Controls.Add(Label5)
        Panel54.Controls.Add(MaterialRadioButton8)
        Panel54.Location = New System.Drawing.Point(0, 0)
        Panel54.Name = "Panel54"
        Panel54.Size = New System.Drawing.Size(294, 122)
        Panel54.TabIndex = 27
        '
        'PictureBox46
        '
        PictureBox46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        PictureBox46.Image = CType(resources.GetObject("PictureBox46.Image"), System.Drawing.Image)
        PictureBox46.Location = New System.Drawing.Point(7, 88)
        PictureBox46.Name = "PictureBox46"
        PictureBox46.Size = New System.Drawing.Size(24, 24)
        PictureBox46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox46.TabIndex = 119
        PictureBox46.TabStop = False
        PictureBox46.Visible = False
        '
        'PictureBox41
        '
        PictureBox41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        PictureBox41.Image = CType(resources.GetObject("PictureBox41.Image"), System.Drawing.Image)
        PictureBox41.Location = New System.Drawing.Point(7, 8)
        PictureBox41.Name = "PictureBox41"
        PictureBox41.Size = New System.Drawing.Size(24, 24)
        PictureBox41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox41.TabIndex = 118
        PictureBox41.TabStop = False
        '
        'PictureBox40
        '
        PictureBox40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        PictureBox40.Image = CType(resources.GetObject("PictureBox40.Image"), System.Drawing.Image)
        PictureBox40.Location = New System.Drawing.Point(7, 48)
        PictureBox40.Name = "PictureBox40"
        PictureBox40.Size = New System.Drawing.Size(24, 24)
        PictureBox40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox40.TabIndex = 117
        PictureBox40.TabStop = False
        '
        'MaterialRadioButton3
        '
        MaterialRadioButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        MaterialRadioButton3.AutoSize = True
        MaterialRadioButton3.Depth = 0
        MaterialRadioButton3.Font = New System.Drawing.Font("Roboto", 10.0!)
        MaterialRadioButton3.Location = New System.Drawing.Point(261, 5)
        MaterialRadioButton3.Margin = New System.Windows.Forms.Padding(0)
        MaterialRadioButton3.MouseLocation = New System.Drawing.Point(-1, -1)
        MaterialRadioButton3.MouseState = MaterialSkin.MouseState.HOVER
        MaterialRadioButton3.Name = "MaterialRadioButton3"
        MaterialRadioButton3.Ripple = True
        MaterialRadioButton3.Size = New System.Drawing.Size(25, 30)
        MaterialRadioButton3.TabIndex = 116
        MaterialRadioButton3.TabStop = True
        MaterialRadioButton3.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Label4.Location = New System.Drawing.Point(35, 11)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(79, 17)
        Label4.TabIndex = 115
        Label4.Text = "Light Mode"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.Location = New System.Drawing.Point(35, 51)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(76, 17)
        Label6.TabIndex = 111
        Label6.Text = "Dark Mode"
        '
        'MaterialRadioButton7
        '
        MaterialRadioButton7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        MaterialRadioButton7.AutoSize = True
        MaterialRadioButton7.Depth = 0
        MaterialRadioButton7.Font = New System.Drawing.Font("Roboto", 10.0!)
        MaterialRadioButton7.Location = New System.Drawing.Point(261, 45)
        MaterialRadioButton7.Margin = New System.Windows.Forms.Padding(0)
        MaterialRadioButton7.MouseLocation = New System.Drawing.Point(-1, -1)
        MaterialRadioButton7.MouseState = MaterialSkin.MouseState.HOVER
        MaterialRadioButton7.Name = "MaterialRadioButton7"
        MaterialRadioButton7.Ripple = True
        MaterialRadioButton7.Size = New System.Drawing.Size(25, 30)
        MaterialRadioButton7.TabIndex = 114
        MaterialRadioButton7.TabStop = True
        MaterialRadioButton7.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Label5.Location = New System.Drawing.Point(35, 91)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(114, 17)
        Label5.TabIndex = 112
        Label5.Text = "Light/Dark Mode"
        Label5.Visible = False
        '
        'MaterialRadioButton8
        '
        MaterialRadioButton8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        MaterialRadioButton8.AutoSize = True
        MaterialRadioButton8.Depth = 0
        MaterialRadioButton8.Font = New System.Drawing.Font("Roboto", 10.0!)
        MaterialRadioButton8.Location = New System.Drawing.Point(261, 85)
        MaterialRadioButton8.Margin = New System.Windows.Forms.Padding(0)
        MaterialRadioButton8.MouseLocation = New System.Drawing.Point(-1, -1)
        MaterialRadioButton8.MouseState = MaterialSkin.MouseState.HOVER
        MaterialRadioButton8.Name = "MaterialRadioButton8"
        MaterialRadioButton8.Ripple = True
        MaterialRadioButton8.Size = New System.Drawing.Size(25, 30)
        MaterialRadioButton8.TabIndex = 113
        MaterialRadioButton8.TabStop = True
        MaterialRadioButton8.UseVisualStyleBackColor = True
        MaterialRadioButton8.Visible = False
        '
        'Settings_Scaling
        '
        Settings_Scaling.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Settings_Scaling.Controls.Add(Panel6)
        Settings_Scaling.Controls.Add(Panel7)
        Settings_Scaling.Location = New System.Drawing.Point(0, 0)
        Settings_Scaling.Name = "Settings_Scaling"
        Settings_Scaling.Size = New System.Drawing.Size(294, 215)
        Settings_Scaling.TabIndex = 75
        '
        'Panel6
        '
        Panel6.Controls.Add(Label12)
        Panel6.Controls.Add(ComboBox1)
        Panel6.Controls.Add(Button10)
        Panel6.Location = New System.Drawing.Point(0, 0)
        Panel6.Name = "Panel6"
        Panel6.Size = New System.Drawing.Size(294, 174)
        Panel6.TabIndex = 24
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Label12.ForeColor = System.Drawing.Color.Black
        Label12.Location = New System.Drawing.Point(13, 13)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(268, 51)
        Label12.TabIndex = 56
        Label12.Text = "If you have a high DPI display, or are using a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "scaling option other than 100%," &
    " please set" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "your scaling setting below."
        '
        'ComboBox1
        '
        ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        ComboBox1.FormattingEnabled = True
        ComboBox1.Items.AddRange(New Object() {"100%", "125%", "150%", "175%", "200%"})
        ComboBox1.Location = New System.Drawing.Point(9, 76)
        ComboBox1.Name = "ComboBox1"
        ComboBox1.Size = New System.Drawing.Size(277, 25)
        ComboBox1.TabIndex = 54
        '
        'Button10
        '
        Button10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Button10.BackColor = System.Drawing.Color.Gray
        Button10.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Button10.ForeColor = System.Drawing.Color.White
        Button10.Location = New System.Drawing.Point(9, 108)
        Button10.Name = "Button10"
        Button10.Size = New System.Drawing.Size(277, 27)
        Button10.TabIndex = 53
        Button10.Text = "APPLY SCALING MODE"
        Button10.UseVisualStyleBackColor = False
        '
        'Panel7
        '
        Panel7.Location = New System.Drawing.Point(202, 472)
        Panel7.Name = "Panel7"
        Panel7.Size = New System.Drawing.Size(31, 1)
        Panel7.TabIndex = 64
        '
        'Settings_Hotkey
        '
        Settings_Hotkey.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Settings_Hotkey.Controls.Add(Panel36)
        Settings_Hotkey.Controls.Add(Panel69)
        Settings_Hotkey.Location = New System.Drawing.Point(0, 0)
        Settings_Hotkey.Name = "Settings_Hotkey"
        Settings_Hotkey.Size = New System.Drawing.Size(294, 215)
        Settings_Hotkey.TabIndex = 74
        '
        'Panel36
        '
        Panel36.Controls.Add(PictureBox51)
        Panel36.Controls.Add(PictureBox52)
        Panel36.Controls.Add(Button6)
        Panel36.Controls.Add(TextBox2)
        Panel36.Controls.Add(Label43)
        Panel36.Controls.Add(MaterialCheckBox5)
        Panel36.Controls.Add(Label42)
        Panel36.Location = New System.Drawing.Point(0, 0)
        Panel36.Name = "Panel36"
        Panel36.Size = New System.Drawing.Size(294, 174)
        Panel36.TabIndex = 24
        '
        'PictureBox51
        '
        PictureBox51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        PictureBox51.Image = CType(resources.GetObject("PictureBox51.Image"), System.Drawing.Image)
        PictureBox51.Location = New System.Drawing.Point(7, 8)
        PictureBox51.Name = "PictureBox51"
        PictureBox51.Size = New System.Drawing.Size(24, 24)
        PictureBox51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox51.TabIndex = 121
        PictureBox51.TabStop = False
        '
        'PictureBox52
        '
        PictureBox52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        PictureBox52.Image = CType(resources.GetObject("PictureBox52.Image"), System.Drawing.Image)
        PictureBox52.Location = New System.Drawing.Point(7, 48)
        PictureBox52.Name = "PictureBox52"
        PictureBox52.Size = New System.Drawing.Size(24, 24)
        PictureBox52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox52.TabIndex = 120
        PictureBox52.TabStop = False
        '
        'Button6
        '
        Button6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Button6.BackColor = System.Drawing.Color.Gray
        Button6.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Button6.ForeColor = System.Drawing.Color.White
        Button6.Location = New System.Drawing.Point(9, 83)
        Button6.Name = "Button6"
        Button6.Size = New System.Drawing.Size(277, 27)
        Button6.TabIndex = 53
        Button6.Text = "SAVE HOTKEY"
        Button6.UseVisualStyleBackColor = False
        '
        'TextBox2
        '
        TextBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TextBox2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        TextBox2.Location = New System.Drawing.Point(75, 52)
        TextBox2.MaxLength = 1
        TextBox2.Name = "TextBox2"
        TextBox2.Size = New System.Drawing.Size(212, 20)
        TextBox2.TabIndex = 26
        TextBox2.Text = "C"
        TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Label43.Location = New System.Drawing.Point(35, 51)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(34, 17)
        Label43.TabIndex = 25
        Label43.Text = "Key:"
        '
        'MaterialCheckBox5
        '
        MaterialCheckBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        MaterialCheckBox5.AutoSize = True
        MaterialCheckBox5.Checked = True
        MaterialCheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        MaterialCheckBox5.Depth = 0
        MaterialCheckBox5.Enabled = False
        MaterialCheckBox5.Font = New System.Drawing.Font("Roboto", 10.0!)
        MaterialCheckBox5.Location = New System.Drawing.Point(261, 7)
        MaterialCheckBox5.Margin = New System.Windows.Forms.Padding(0)
        MaterialCheckBox5.MouseLocation = New System.Drawing.Point(-1, -1)
        MaterialCheckBox5.MouseState = MaterialSkin.MouseState.HOVER
        MaterialCheckBox5.Name = "MaterialCheckBox5"
        MaterialCheckBox5.Ripple = True
        MaterialCheckBox5.Size = New System.Drawing.Size(26, 30)
        MaterialCheckBox5.TabIndex = 24
    End Sub

End Class
