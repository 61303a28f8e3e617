Partial Class Form3
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        '
        'MaterialCheckBox5
        '
        Me.MaterialCheckBox5.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(35, 11)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(83, 17)
        Me.Label42.TabIndex = 14
        Me.Label42.Text = "Alt Modifier"
        '
        'Panel69
        '
        Me.Panel69.Location = New System.Drawing.Point(202, 472)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(31, 1)
        Me.Panel69.TabIndex = 64
        '
        'Settings_Icon
        '
        Me.Settings_Icon.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.Settings_Icon.Controls.Add(Me.Panel68)
        Me.Settings_Icon.Controls.Add(Me.Panel26)
        Me.Settings_Icon.Location = New System.Drawing.Point(0, 0)
        Me.Settings_Icon.Name = "Settings_Icon"
        Me.Settings_Icon.Size = New System.Drawing.Size(294, 215)
        Me.Settings_Icon.TabIndex = 73
        '
        'Panel68
        '
        Me.Panel68.Location = New System.Drawing.Point(202, 472)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(31, 1)
        Me.Panel68.TabIndex = 64
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(Me.PictureBox47)
        Me.Panel26.Controls.Add(Me.PictureBox48)
        Me.Panel26.Controls.Add(Me.PictureBox49)
        Me.Panel26.Controls.Add(Me.MaterialRadioButton1)
        Me.Panel26.Controls.Add(Me.Label1)
        Me.Panel26.Controls.Add(Me.MaterialRadioButton5)
        Me.Panel26.Controls.Add(Me.MaterialRadioButton6)
        Me.Panel26.Controls.Add(Me.Label40)
        Me.Panel26.Controls.Add(Me.Label41)
        Me.Panel26.Location = New System.Drawing.Point(0, 0)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(294, 137)
        Me.Panel26.TabIndex = 18
        '
        'PictureBox47
        '
        Me.PictureBox47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox47.Image = CType(resources.GetObject("PictureBox47.Image"), System.Drawing.Image)
        Me.PictureBox47.Location = New System.Drawing.Point(7, 48)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox47.TabIndex = 122
        Me.PictureBox47.TabStop = False
        '
        'PictureBox48
        '
        Me.PictureBox48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox48.Image = CType(resources.GetObject("PictureBox48.Image"), System.Drawing.Image)
        Me.PictureBox48.Location = New System.Drawing.Point(7, 8)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox48.TabIndex = 121
        Me.PictureBox48.TabStop = False
        '
        'PictureBox49
        '
        Me.PictureBox49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox49.Image = CType(resources.GetObject("PictureBox49.Image"), System.Drawing.Image)
        Me.PictureBox49.Location = New System.Drawing.Point(7, 88)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox49.TabIndex = 120
        Me.PictureBox49.TabStop = False
        '
        'MaterialRadioButton1
        '
        Me.MaterialRadioButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MaterialRadioButton1.AutoSize = True
        Me.MaterialRadioButton1.Depth = 0
        Me.MaterialRadioButton1.Font = New System.Drawing.Font("Roboto", 10.0!)
        Me.MaterialRadioButton1.Location = New System.Drawing.Point(261, 5)
        Me.MaterialRadioButton1.Margin = New System.Windows.Forms.Padding(0)
        Me.MaterialRadioButton1.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.MaterialRadioButton1.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialRadioButton1.Name = "MaterialRadioButton1"
        Me.MaterialRadioButton1.Ripple = True
        Me.MaterialRadioButton1.Size = New System.Drawing.Size(25, 30)
        Me.MaterialRadioButton1.TabIndex = 19
        Me.MaterialRadioButton1.TabStop = True
        Me.MaterialRadioButton1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(35, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 17)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Default Coloured Icon"
        '
        'MaterialRadioButton5
        '
        Me.MaterialRadioButton5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MaterialRadioButton5.AutoSize = True
        Me.MaterialRadioButton5.Depth = 0
        Me.MaterialRadioButton5.Font = New System.Drawing.Font("Roboto", 10.0!)
        Me.MaterialRadioButton5.Location = New System.Drawing.Point(261, 45)
        Me.MaterialRadioButton5.Margin = New System.Windows.Forms.Padding(0)
        Me.MaterialRadioButton5.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.MaterialRadioButton5.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialRadioButton5.Name = "MaterialRadioButton5"
        Me.MaterialRadioButton5.Ripple = True
        Me.MaterialRadioButton5.Size = New System.Drawing.Size(25, 30)
        Me.MaterialRadioButton5.TabIndex = 17
        Me.MaterialRadioButton5.TabStop = True
        Me.MaterialRadioButton5.UseVisualStyleBackColor = True
        '
        'MaterialRadioButton6
        '
        Me.MaterialRadioButton6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MaterialRadioButton6.AutoSize = True
        Me.MaterialRadioButton6.Depth = 0
        Me.MaterialRadioButton6.Font = New System.Drawing.Font("Roboto", 10.0!)
        Me.MaterialRadioButton6.Location = New System.Drawing.Point(261, 85)
        Me.MaterialRadioButton6.Margin = New System.Windows.Forms.Padding(0)
        Me.MaterialRadioButton6.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.MaterialRadioButton6.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialRadioButton6.Name = "MaterialRadioButton6"
        Me.MaterialRadioButton6.Ripple = True
        Me.MaterialRadioButton6.Size = New System.Drawing.Size(25, 30)
        Me.MaterialRadioButton6.TabIndex = 16
        Me.MaterialRadioButton6.TabStop = True
        Me.MaterialRadioButton6.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(35, 91)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(70, 17)
        Me.Label40.TabIndex = 15
        Me.Label40.Text = "Black Icon"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(35, 51)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(75, 17)
        Me.Label41.TabIndex = 14
        Me.Label41.Text = "White Icon"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(115, 152)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(128, 25)
        Me.TextBox1.TabIndex = 24
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Gray
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(149, 250)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(110, 50)
        Me.Button4.TabIndex = 25
        Me.Button4.Text = "CANCEL"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.Panel24.Controls.Add(Me.Button9)
        Me.Panel24.Controls.Add(Me.Panel50)
        Me.Panel24.Controls.Add(Me.Label60)
        Me.Panel24.Controls.Add(Me.TextBox5)
        Me.Panel24.Controls.Add(Me.Label59)
        Me.Panel24.Controls.Add(Me.TextBox4)
        Me.Panel24.Controls.Add(Me.Label57)
        Me.Panel24.Controls.Add(Me.TextBox3)
        Me.Panel24.Controls.Add(Me.Label68)
        Me.Panel24.Controls.Add(Me.Button4)
        Me.Panel24.Controls.Add(Me.TextBox1)
        Me.Panel24.Location = New System.Drawing.Point(1, 31)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(294, 364)
        Me.Panel24.TabIndex = 51
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Gray
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(35, 250)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(110, 50)
        Me.Button9.TabIndex = 101
        Me.Button9.Text = "SPECTRUM"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Panel50
        '
        Me.Panel50.BackColor = System.Drawing.Color.White
        Me.Panel50.Location = New System.Drawing.Point(24, 188)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(246, 50)
        Me.Panel50.TabIndex = 100
        Me.Panel50.TabStop = False
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(53, 120)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(20, 17)
        Me.Label60.TabIndex = 60
        Me.Label60.Text = "B:"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(115, 117)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(128, 25)
        Me.TextBox5.TabIndex = 59
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(53, 90)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(21, 17)
        Me.Label59.TabIndex = 58
        Me.Label59.Text = "G:"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(115, 87)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(128, 25)
        Me.TextBox4.TabIndex = 57
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(53, 61)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(20, 17)
        Me.Label57.TabIndex = 56
        Me.Label57.Text = "R:"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(115, 58)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(128, 25)
        Me.TextBox3.TabIndex = 55
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(53, 155)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(42, 17)
        Me.Label68.TabIndex = 52
        Me.Label68.Text = "HEX: "
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem4, Me.MenuItem1, Me.MenuItem9, Me.MenuItem5, Me.MenuItem6, Me.MenuItem7, Me.MenuItem8, Me.MenuItem2, Me.MenuItem3})
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 0
        Me.MenuItem4.Text = "Pin Colour"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 1
        Me.MenuItem1.Text = "Reset Colour"
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 2
        Me.MenuItem9.Text = "Assign Label"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 3
        Me.MenuItem5.Text = "-"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 4
        Me.MenuItem6.Text = "Copy HEX Code"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 5
        Me.MenuItem7.Text = "Copy RGB Code"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 6
        Me.MenuItem8.Text = "-"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 7
        Me.MenuItem2.Text = "Set Colour (Dropper)"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 8
        Me.MenuItem3.Text = "Set Colour (HEX/RGB)"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(46, 134)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(198, 34)
        Me.Label67.TabIndex = 26
        Me.Label67.Text = "Are you sure you want to reset" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "all saved colours?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Gray
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(45, 180)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 50)
        Me.Button2.TabIndex = 27
        Me.Button2.Text = "YES"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Gray
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(150, 180)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 50)
        Me.Button3.TabIndex = 28
        Me.Button3.Text = "NO"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.Panel23.Controls.Add(Me.Button3)
        Me.Panel23.Controls.Add(Me.Button2)
        Me.Panel23.Controls.Add(Me.Label67)
        Me.Panel23.Location = New System.Drawing.Point(1, 31)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(294, 364)
        Me.Panel23.TabIndex = 50
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.White
        Me.Panel34.Controls.Add(Me.PalettesBack)
        Me.Panel34.Controls.Add(Me.Panel9)
        Me.Panel34.Controls.Add(Me.Label55)
        Me.Panel34.Controls.Add(Me.SettingsBack)
        Me.Panel34.Controls.Add(Me.PictureBox11)
        Me.Panel34.Controls.Add(Me.PictureBox2)
        Me.Panel34.Location = New System.Drawing.Point(1, 1)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(294, 30)
        Me.Panel34.TabIndex = 52
        '
        'PalettesBack
        '
        Me.PalettesBack.BackColor = System.Drawing.Color.Transparent
        Me.PalettesBack.Cursor = System.Windows.Forms.Cursors.Default
        Me.PalettesBack.Image = My.Resources.Resources.Dark_Back_1
        Me.PalettesBack.Location = New System.Drawing.Point(-45, 0)
        Me.PalettesBack.Name = "PalettesBack"
        Me.PalettesBack.Size = New System.Drawing.Size(45, 29)
        Me.PalettesBack.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PalettesBack.TabIndex = 117
        Me.PalettesBack.TabStop = False
        Me.PalettesBack.Visible = False
        '
        'Panel9
        '
        Me.Panel9.Location = New System.Drawing.Point(50, 2)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(5, 5)
        Me.Panel9.TabIndex = 109
        '
        'SettingsBack
        '
        Me.SettingsBack.Cursor = System.Windows.Forms.Cursors.Default
        Me.SettingsBack.Image = My.Resources.Resources.Dark_Back_1
        Me.SettingsBack.Location = New System.Drawing.Point(-45, 0)
        Me.SettingsBack.Name = "SettingsBack"
        Me.SettingsBack.Size = New System.Drawing.Size(45, 29)
        Me.SettingsBack.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SettingsBack.TabIndex = 108
        Me.SettingsBack.TabStop = False
        Me.SettingsBack.Visible = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox11.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(205, 0)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(45, 29)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 2
        Me.PictureBox11.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(249, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(45, 29)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'Timer3
        '
        Me.Timer3.Interval = 10000
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.Panel38.Controls.Add(Me.Label34)
        Me.Panel38.Controls.Add(Me.Button7)
        Me.Panel38.Controls.Add(Me.Button8)
        Me.Panel38.Location = New System.Drawing.Point(1, 31)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(294, 364)
        Me.Panel38.TabIndex = 53
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(54, 127)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(186, 51)
        Me.Label34.TabIndex = 53
        Me.Label34.Text = "Are you sure you want to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "reset all settings, including" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "all saved and recent colours?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Gray
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(150, 188)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(100, 50)
        Me.Button7.TabIndex = 28
        Me.Button7.Text = "NO"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Gray
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(45, 188)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(100, 50)
        Me.Button8.TabIndex = 27
        Me.Button8.Text = "YES"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'MC900
        '
        Me.MC900.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC900.BackColor = System.Drawing.Color.White
        Me.MC900.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MC900.Controls.Add(Me.MC900RGB)
        Me.MC900.Controls.Add(Me.MC900Label)
        Me.MC900.Controls.Add(Me.MC900HEX)
        Me.MC900.Location = New System.Drawing.Point(147, 121)
        Me.MC900.Name = "MC900"
        Me.MC900.Size = New System.Drawing.Size(137, 28)
        Me.MC900.TabIndex = 74
        '
        'MC800
        '
        Me.MC800.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC800.BackColor = System.Drawing.Color.White
        Me.MC800.Controls.Add(Me.MC800RGB)
        Me.MC800.Controls.Add(Me.MC800Label)
        Me.MC800.Controls.Add(Me.MC800HEX)
        Me.MC800.Location = New System.Drawing.Point(147, 93)
        Me.MC800.Name = "MC800"
        Me.MC800.Size = New System.Drawing.Size(137, 28)
        Me.MC800.TabIndex = 73
        '
        'MC500
        '
        Me.MC500.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC500.BackColor = System.Drawing.Color.White
        Me.MC500.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MC500.Controls.Add(Me.MC500RGB)
        Me.MC500.Controls.Add(Me.MC500Label)
        Me.MC500.Controls.Add(Me.MC500HEX)
        Me.MC500.Location = New System.Drawing.Point(147, 9)
        Me.MC500.Name = "MC500"
        Me.MC500.Size = New System.Drawing.Size(137, 28)
        Me.MC500.TabIndex = 73
        '
        'MC700
        '
        Me.MC700.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC700.BackColor = System.Drawing.Color.White
        Me.MC700.Controls.Add(Me.MC700RGB)
        Me.MC700.Controls.Add(Me.MC700Label)
        Me.MC700.Controls.Add(Me.MC700HEX)
        Me.MC700.Location = New System.Drawing.Point(147, 65)
        Me.MC700.Name = "MC700"
        Me.MC700.Size = New System.Drawing.Size(137, 28)
        Me.MC700.TabIndex = 72
        '
        'MC200
        '
        Me.MC200.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC200.BackColor = System.Drawing.Color.White
        Me.MC200.Controls.Add(Me.MC200RGB)
        Me.MC200.Controls.Add(Me.MC200Label)
        Me.MC200.Controls.Add(Me.MC200HEX)
        Me.MC200.Location = New System.Drawing.Point(10, 65)
        Me.MC200.Name = "MC200"
        Me.MC200.Size = New System.Drawing.Size(137, 28)
        Me.MC200.TabIndex = 70
        '
        'MC600
        '
        Me.MC600.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC600.BackColor = System.Drawing.Color.White
        Me.MC600.Controls.Add(Me.MC600RGB)
        Me.MC600.Controls.Add(Me.MC600Label)
        Me.MC600.Controls.Add(Me.MC600HEX)
        Me.MC600.Location = New System.Drawing.Point(147, 37)
        Me.MC600.Name = "MC600"
        Me.MC600.Size = New System.Drawing.Size(137, 28)
        Me.MC600.TabIndex = 71
        '
        'MC400
        '
        Me.MC400.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC400.BackColor = System.Drawing.Color.White
        Me.MC400.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MC400.Controls.Add(Me.MC400RGB)
        Me.MC400.Controls.Add(Me.MC400Label)
        Me.MC400.Controls.Add(Me.MC400HEX)
        Me.MC400.Location = New System.Drawing.Point(10, 121)
        Me.MC400.Name = "MC400"
        Me.MC400.Size = New System.Drawing.Size(137, 28)
        Me.MC400.TabIndex = 72
        '
        'MC100
        '
        Me.MC100.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC100.BackColor = System.Drawing.Color.White
        Me.MC100.Controls.Add(Me.MC100RGB)
        Me.MC100.Controls.Add(Me.MC100Label)
        Me.MC100.Controls.Add(Me.MC100HEX)
        Me.MC100.Location = New System.Drawing.Point(10, 37)
        Me.MC100.Name = "MC100"
        Me.MC100.Size = New System.Drawing.Size(137, 28)
        Me.MC100.TabIndex = 69
        '
        'MC300
        '
        Me.MC300.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC300.BackColor = System.Drawing.Color.White
        Me.MC300.Controls.Add(Me.MC300RGB)
        Me.MC300.Controls.Add(Me.MC300Label)
        Me.MC300.Controls.Add(Me.MC300HEX)
        Me.MC300.Location = New System.Drawing.Point(10, 93)
        Me.MC300.Name = "MC300"
        Me.MC300.Size = New System.Drawing.Size(137, 28)
        Me.MC300.TabIndex = 71
        '
        'MC50
        '
        Me.MC50.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC50.BackColor = System.Drawing.Color.White
        Me.MC50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MC50.Controls.Add(Me.MC50RGB)
        Me.MC50.Controls.Add(Me.MC50Label)
        Me.MC50.Controls.Add(Me.MC50HEX)
        Me.MC50.Location = New System.Drawing.Point(10, 9)
        Me.MC50.Name = "MC50"
        Me.MC50.Size = New System.Drawing.Size(137, 28)
        Me.MC50.TabIndex = 68
        '
        'BottomButton_Colours
        '
        Me.BottomButton_Colours.BackColor = System.Drawing.Color.White
        Me.BottomButton_Colours.Controls.Add(Me.BottomLabel_Colours)
        Me.BottomButton_Colours.Location = New System.Drawing.Point(1, 345)
        Me.BottomButton_Colours.Name = "BottomButton_Colours"
        Me.BottomButton_Colours.Size = New System.Drawing.Size(98, 50)
        Me.BottomButton_Colours.TabIndex = 69
        '
        'BottomLabel_Colours
        '
        Me.BottomLabel_Colours.AutoSize = True
        Me.BottomLabel_Colours.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BottomLabel_Colours.Location = New System.Drawing.Point(16, 17)
        Me.BottomLabel_Colours.Name = "BottomLabel_Colours"
        Me.BottomLabel_Colours.Size = New System.Drawing.Size(66, 17)
        Me.BottomLabel_Colours.TabIndex = 2
        Me.BottomLabel_Colours.Text = "COLOURS"
        '
        'BottomButton_Palettes
        '
        Me.BottomButton_Palettes.BackColor = System.Drawing.Color.White
        Me.BottomButton_Palettes.Controls.Add(Me.BottomLabel_Palettes)
        Me.BottomButton_Palettes.Location = New System.Drawing.Point(99, 345)
        Me.BottomButton_Palettes.Name = "BottomButton_Palettes"
        Me.BottomButton_Palettes.Size = New System.Drawing.Size(98, 50)
        Me.BottomButton_Palettes.TabIndex = 70
        '
        'BottomLabel_Palettes
        '
        Me.BottomLabel_Palettes.AutoSize = True
        Me.BottomLabel_Palettes.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BottomLabel_Palettes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.BottomLabel_Palettes.Location = New System.Drawing.Point(17, 17)
        Me.BottomLabel_Palettes.Name = "BottomLabel_Palettes"
        Me.BottomLabel_Palettes.Size = New System.Drawing.Size(65, 17)
        Me.BottomLabel_Palettes.TabIndex = 3
        Me.BottomLabel_Palettes.Text = "PALETTES"
        '
        'BottomButton_More
        '
        Me.BottomButton_More.BackColor = System.Drawing.Color.White
        Me.BottomButton_More.Controls.Add(Me.BottomLabel_More)
        Me.BottomButton_More.Location = New System.Drawing.Point(197, 345)
        Me.BottomButton_More.Name = "BottomButton_More"
        Me.BottomButton_More.Size = New System.Drawing.Size(98, 50)
        Me.BottomButton_More.TabIndex = 71
        '
        'BottomLabel_More
        '
        Me.BottomLabel_More.AutoSize = True
        Me.BottomLabel_More.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BottomLabel_More.ForeColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.BottomLabel_More.Location = New System.Drawing.Point(16, 17)
        Me.BottomLabel_More.Name = "BottomLabel_More"
        Me.BottomLabel_More.Size = New System.Drawing.Size(66, 17)
        Me.BottomLabel_More.TabIndex = 5
        Me.BottomLabel_More.Text = "SETTINGS"
        '
        'ButtonSelector
        '
        Me.ButtonSelector.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(7, Byte), Integer))
        Me.ButtonSelector.Location = New System.Drawing.Point(1, 345)
        Me.ButtonSelector.Name = "ButtonSelector"
        Me.ButtonSelector.Size = New System.Drawing.Size(98, 2)
        Me.ButtonSelector.TabIndex = 72
        '
        'Panel_COLOURS
        '
        Me.Panel_COLOURS.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.Panel_COLOURS.Controls.Add(Me.RC8_Panel)
        Me.Panel_COLOURS.Controls.Add(Me.PC8_Panel)
        Me.Panel_COLOURS.Controls.Add(Me.Dropper)
        Me.Panel_COLOURS.Controls.Add(Me.CODE_RGB)
        Me.Panel_COLOURS.Controls.Add(Me.PictureBox45)
        Me.Panel_COLOURS.Controls.Add(Me.PictureBox44)
        Me.Panel_COLOURS.Controls.Add(Me.CODE_HEX)
        Me.Panel_COLOURS.Controls.Add(Me.SelectedColour)
        Me.Panel_COLOURS.Controls.Add(Me.Label3)
        Me.Panel_COLOURS.Controls.Add(Me.Label2)
        Me.Panel_COLOURS.Controls.Add(Me.PictureBox43)
        Me.Panel_COLOURS.Controls.Add(Me.PictureBox42)
        Me.Panel_COLOURS.Controls.Add(Me.RC7_Panel)
        Me.Panel_COLOURS.Controls.Add(Me.RC6_Panel)
        Me.Panel_COLOURS.Controls.Add(Me.RC5_Panel)
        Me.Panel_COLOURS.Controls.Add(Me.RC4_Panel)
        Me.Panel_COLOURS.Controls.Add(Me.RC3_Panel)
        Me.Panel_COLOURS.Controls.Add(Me.RC2_Panel)
        Me.Panel_COLOURS.Controls.Add(Me.RC1_Panel)
        Me.Panel_COLOURS.Controls.Add(Me.PC7_Panel)
        Me.Panel_COLOURS.Controls.Add(Me.PC6_Panel)
        Me.Panel_COLOURS.Controls.Add(Me.PC5_Panel)
        Me.Panel_COLOURS.Controls.Add(Me.PC4_Panel)
        Me.Panel_COLOURS.Controls.Add(Me.PC3_Panel)
        Me.Panel_COLOURS.Controls.Add(Me.PC2_Panel)
        Me.Panel_COLOURS.Controls.Add(Me.PC1_Panel)
        Me.Panel_COLOURS.Location = New System.Drawing.Point(1, 31)
        Me.Panel_COLOURS.Name = "Panel_COLOURS"
        Me.Panel_COLOURS.Size = New System.Drawing.Size(294, 314)
        Me.Panel_COLOURS.TabIndex = 73
        '
        'RC8_Panel
        '
        Me.RC8_Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.RC8_Panel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RC8_Panel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RC8_Panel.Location = New System.Drawing.Point(244, 255)
        Me.RC8_Panel.Name = "RC8_Panel"
        Me.RC8_Panel.Size = New System.Drawing.Size(30, 30)
        Me.RC8_Panel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RC8_Panel.TabIndex = 111
        Me.RC8_Panel.TabStop = False
        '
        'PC8_Panel
        '
        Me.PC8_Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.PC8_Panel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PC8_Panel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PC8_Panel.Location = New System.Drawing.Point(244, 186)
        Me.PC8_Panel.Name = "PC8_Panel"
        Me.PC8_Panel.Size = New System.Drawing.Size(30, 30)
        Me.PC8_Panel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PC8_Panel.TabIndex = 110
        Me.PC8_Panel.TabStop = False
        '
        'CODE_RGB
        '
        Me.CODE_RGB.BackColor = System.Drawing.Color.White
        Me.CODE_RGB.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CODE_RGB.Location = New System.Drawing.Point(38, 109)
        Me.CODE_RGB.Name = "CODE_RGB"
        Me.CODE_RGB.Size = New System.Drawing.Size(188, 22)
        Me.CODE_RGB.TabIndex = 108
        Me.CODE_RGB.Text = "255, 255, 255"
        Me.CODE_RGB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CODE_HEX
        '
        Me.CODE_HEX.BackColor = System.Drawing.Color.White
        Me.CODE_HEX.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CODE_HEX.Location = New System.Drawing.Point(42, 74)
        Me.CODE_HEX.Name = "CODE_HEX"
        Me.CODE_HEX.Size = New System.Drawing.Size(184, 22)
        Me.CODE_HEX.TabIndex = 103
        Me.CODE_HEX.Text = "FFFFFF"
        Me.CODE_HEX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SelectedColour
        '
        Me.SelectedColour.BackColor = System.Drawing.Color.White
        Me.SelectedColour.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SelectedColour.Location = New System.Drawing.Point(20, 20)
        Me.SelectedColour.Name = "SelectedColour"
        Me.SelectedColour.Size = New System.Drawing.Size(254, 48)
        Me.SelectedColour.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SelectedColour.TabIndex = 99
        Me.SelectedColour.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(19, 231)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(117, 17)
        Me.Label3.TabIndex = 98
        Me.Label3.Text = "RECENT COLOURS"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(19, 162)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 17)
        Me.Label2.TabIndex = 90
        Me.Label2.Text = "PINNED COLOURS"
        '
        'PictureBox43
        '
        Me.PictureBox43.BackColor = System.Drawing.Color.White
        Me.PictureBox43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox43.Location = New System.Drawing.Point(20, 103)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(254, 35)
        Me.PictureBox43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox43.TabIndex = 105
        Me.PictureBox43.TabStop = False
        '
        'PictureBox42
        '
        Me.PictureBox42.BackColor = System.Drawing.Color.White
        Me.PictureBox42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox42.Location = New System.Drawing.Point(20, 68)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(254, 35)
        Me.PictureBox42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox42.TabIndex = 104
        Me.PictureBox42.TabStop = False
        '
        'RC7_Panel
        '
        Me.RC7_Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.RC7_Panel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RC7_Panel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RC7_Panel.Location = New System.Drawing.Point(212, 255)
        Me.RC7_Panel.Name = "RC7_Panel"
        Me.RC7_Panel.Size = New System.Drawing.Size(30, 30)
        Me.RC7_Panel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RC7_Panel.TabIndex = 97
        Me.RC7_Panel.TabStop = False
        '
        'RC6_Panel
        '
        Me.RC6_Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.RC6_Panel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RC6_Panel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RC6_Panel.Location = New System.Drawing.Point(180, 255)
        Me.RC6_Panel.Name = "RC6_Panel"
        Me.RC6_Panel.Size = New System.Drawing.Size(30, 30)
        Me.RC6_Panel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RC6_Panel.TabIndex = 96
        Me.RC6_Panel.TabStop = False
        '
        'RC5_Panel
        '
        Me.RC5_Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.RC5_Panel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RC5_Panel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RC5_Panel.Location = New System.Drawing.Point(148, 255)
        Me.RC5_Panel.Name = "RC5_Panel"
        Me.RC5_Panel.Size = New System.Drawing.Size(30, 30)
        Me.RC5_Panel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RC5_Panel.TabIndex = 95
        Me.RC5_Panel.TabStop = False
        '
        'RC4_Panel
        '
        Me.RC4_Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.RC4_Panel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RC4_Panel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RC4_Panel.Location = New System.Drawing.Point(116, 255)
        Me.RC4_Panel.Name = "RC4_Panel"
        Me.RC4_Panel.Size = New System.Drawing.Size(30, 30)
        Me.RC4_Panel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RC4_Panel.TabIndex = 94
        Me.RC4_Panel.TabStop = False
        '
        'RC3_Panel
        '
        Me.RC3_Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.RC3_Panel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RC3_Panel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RC3_Panel.Location = New System.Drawing.Point(84, 255)
        Me.RC3_Panel.Name = "RC3_Panel"
        Me.RC3_Panel.Size = New System.Drawing.Size(30, 30)
        Me.RC3_Panel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RC3_Panel.TabIndex = 93
        Me.RC3_Panel.TabStop = False
        '
        'RC2_Panel
        '
        Me.RC2_Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.RC2_Panel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RC2_Panel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RC2_Panel.Location = New System.Drawing.Point(52, 255)
        Me.RC2_Panel.Name = "RC2_Panel"
        Me.RC2_Panel.Size = New System.Drawing.Size(30, 30)
        Me.RC2_Panel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RC2_Panel.TabIndex = 92
        Me.RC2_Panel.TabStop = False
        '
        'RC1_Panel
        '
        Me.RC1_Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.RC1_Panel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RC1_Panel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RC1_Panel.Location = New System.Drawing.Point(20, 255)
        Me.RC1_Panel.Name = "RC1_Panel"
        Me.RC1_Panel.Size = New System.Drawing.Size(30, 30)
        Me.RC1_Panel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RC1_Panel.TabIndex = 91
        Me.RC1_Panel.TabStop = False
        '
        'PC7_Panel
        '
        Me.PC7_Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.PC7_Panel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PC7_Panel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PC7_Panel.Location = New System.Drawing.Point(212, 186)
        Me.PC7_Panel.Name = "PC7_Panel"
        Me.PC7_Panel.Size = New System.Drawing.Size(30, 30)
        Me.PC7_Panel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PC7_Panel.TabIndex = 89
        Me.PC7_Panel.TabStop = False
        '
        'PC6_Panel
        '
        Me.PC6_Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.PC6_Panel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PC6_Panel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PC6_Panel.Location = New System.Drawing.Point(180, 186)
        Me.PC6_Panel.Name = "PC6_Panel"
        Me.PC6_Panel.Size = New System.Drawing.Size(30, 30)
        Me.PC6_Panel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PC6_Panel.TabIndex = 88
        Me.PC6_Panel.TabStop = False
        '
        'PC5_Panel
        '
        Me.PC5_Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.PC5_Panel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PC5_Panel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PC5_Panel.Location = New System.Drawing.Point(148, 186)
        Me.PC5_Panel.Name = "PC5_Panel"
        Me.PC5_Panel.Size = New System.Drawing.Size(30, 30)
        Me.PC5_Panel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PC5_Panel.TabIndex = 87
        Me.PC5_Panel.TabStop = False
        '
        'PC4_Panel
        '
        Me.PC4_Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.PC4_Panel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PC4_Panel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PC4_Panel.Location = New System.Drawing.Point(116, 186)
        Me.PC4_Panel.Name = "PC4_Panel"
        Me.PC4_Panel.Size = New System.Drawing.Size(30, 30)
        Me.PC4_Panel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PC4_Panel.TabIndex = 86
        Me.PC4_Panel.TabStop = False
        '
        'PC3_Panel
        '
        Me.PC3_Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.PC3_Panel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PC3_Panel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PC3_Panel.Location = New System.Drawing.Point(84, 186)
        Me.PC3_Panel.Name = "PC3_Panel"
        Me.PC3_Panel.Size = New System.Drawing.Size(30, 30)
        Me.PC3_Panel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PC3_Panel.TabIndex = 85
        Me.PC3_Panel.TabStop = False
        '
        'PC2_Panel
        '
        Me.PC2_Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.PC2_Panel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PC2_Panel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PC2_Panel.Location = New System.Drawing.Point(52, 186)
        Me.PC2_Panel.Name = "PC2_Panel"
        Me.PC2_Panel.Size = New System.Drawing.Size(30, 30)
        Me.PC2_Panel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PC2_Panel.TabIndex = 84
        Me.PC2_Panel.TabStop = False
        '
        'PC1_Panel
        '
        Me.PC1_Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.PC1_Panel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PC1_Panel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PC1_Panel.Location = New System.Drawing.Point(20, 186)
        Me.PC1_Panel.Name = "PC1_Panel"
        Me.PC1_Panel.Size = New System.Drawing.Size(30, 30)
        Me.PC1_Panel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PC1_Panel.TabIndex = 83
        Me.PC1_Panel.TabStop = False
        '
        'Panel_MATERIAL
        '
        Me.Panel_MATERIAL.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.Panel_MATERIAL.Controls.Add(Me.A400)
        Me.Panel_MATERIAL.Controls.Add(Me.Label7)
        Me.Panel_MATERIAL.Controls.Add(Me.A700)
        Me.Panel_MATERIAL.Controls.Add(Me.PictureBox29)
        Me.Panel_MATERIAL.Controls.Add(Me.A100)
        Me.Panel_MATERIAL.Controls.Add(Me.A200)
        Me.Panel_MATERIAL.Controls.Add(Me.PictureBox28)
        Me.Panel_MATERIAL.Controls.Add(Me.MC500)
        Me.Panel_MATERIAL.Controls.Add(Me.MC600)
        Me.Panel_MATERIAL.Controls.Add(Me.PictureBox20)
        Me.Panel_MATERIAL.Controls.Add(Me.MC700)
        Me.Panel_MATERIAL.Controls.Add(Me.PictureBox9)
        Me.Panel_MATERIAL.Controls.Add(Me.MC800)
        Me.Panel_MATERIAL.Controls.Add(Me.PictureBox22)
        Me.Panel_MATERIAL.Controls.Add(Me.MC900)
        Me.Panel_MATERIAL.Controls.Add(Me.PictureBox13)
        Me.Panel_MATERIAL.Controls.Add(Me.PictureBox24)
        Me.Panel_MATERIAL.Controls.Add(Me.PictureBox18)
        Me.Panel_MATERIAL.Controls.Add(Me.PictureBox26)
        Me.Panel_MATERIAL.Controls.Add(Me.PictureBox16)
        Me.Panel_MATERIAL.Controls.Add(Me.PictureBox8)
        Me.Panel_MATERIAL.Controls.Add(Me.PictureBox30)
        Me.Panel_MATERIAL.Controls.Add(Me.PictureBox14)
        Me.Panel_MATERIAL.Controls.Add(Me.MC50)
        Me.Panel_MATERIAL.Controls.Add(Me.PictureBox21)
        Me.Panel_MATERIAL.Controls.Add(Me.PictureBox19)
        Me.Panel_MATERIAL.Controls.Add(Me.MC300)
        Me.Panel_MATERIAL.Controls.Add(Me.PictureBox23)
        Me.Panel_MATERIAL.Controls.Add(Me.PictureBox17)
        Me.Panel_MATERIAL.Controls.Add(Me.MC100)
        Me.Panel_MATERIAL.Controls.Add(Me.PictureBox25)
        Me.Panel_MATERIAL.Controls.Add(Me.MC200)
        Me.Panel_MATERIAL.Controls.Add(Me.PictureBox27)
        Me.Panel_MATERIAL.Controls.Add(Me.MC400)
        Me.Panel_MATERIAL.Location = New System.Drawing.Point(1, 31)
    End Sub

End Class
