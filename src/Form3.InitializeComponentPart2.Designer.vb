Partial Class Form3
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.PictureBox13.BackgroundImage = CType(resources.GetObject("PictureBox13.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(51, 273)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 69
        Me.PictureBox13.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox13, "Deep Purple")
        Me.PictureBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.PictureBox14.BackgroundImage = CType(resources.GetObject("PictureBox14.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(37, 245)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 68
        Me.PictureBox14.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox14, "Purple")
        Me.PictureBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.PictureBox9.BackgroundImage = CType(resources.GetObject("PictureBox9.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(23, 273)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 67
        Me.PictureBox9.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox9, "Pink")
        Me.PictureBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.PictureBox8.BackgroundImage = CType(resources.GetObject("PictureBox8.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(9, 245)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 66
        Me.PictureBox8.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox8, "Red")
        Me.PictureBox33.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox33.Image = CType(resources.GetObject("PictureBox33.Image"), System.Drawing.Image)
        Me.PictureBox33.Location = New System.Drawing.Point(192, 280)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox33.TabIndex = 53
        Me.PictureBox33.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox33, "Download Update")
        Me.PictureBox33.Visible = False
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(35, 11)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(117, 17)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "Launch at Startup" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip1.SetToolTip(Me.Label30, "Load ColourDock when Windows starts up")
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(35, 91)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(124, 17)
        Me.Label31.TabIndex = 3
        Me.Label31.Text = "Hide When Copied" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip1.SetToolTip(Me.Label31, "Hide ColourDock when a colour is copied")
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(35, 51)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(129, 17)
        Me.Label39.TabIndex = 20
        Me.Label39.Text = "Remember Position"
        Me.ToolTip1.SetToolTip(Me.Label39, "Remember the position of ColourDock when moved around screen")
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(35, 11)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(104, 17)
        Me.Label36.TabIndex = 15
        Me.Label36.Text = "Copy HEX Code"
        Me.ToolTip1.SetToolTip(Me.Label36, "Automatically copy the HEX code when using the colour grabber")
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(35, 51)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(106, 17)
        Me.Label37.TabIndex = 14
        Me.Label37.Text = "Copy RGB Value"
        Me.ToolTip1.SetToolTip(Me.Label37, "Automatically copy the RGB code when using the colour grabber")
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(35, 131)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(137, 17)
        Me.Label17.TabIndex = 18
        Me.Label17.Text = "Show When Grabbed"
        Me.ToolTip1.SetToolTip(Me.Label17, "Show ColourDock after grabbing a colour" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Dropper.BackColor = System.Drawing.Color.White
        Me.Dropper.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Dropper.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Dropper.Location = New System.Drawing.Point(34, 31)
        Me.Dropper.Name = "Dropper"
        Me.Dropper.Size = New System.Drawing.Size(28, 28)
        Me.Dropper.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Dropper.TabIndex = 109
        Me.Dropper.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Dropper, "Grab Colour")
        Me.PictureBox45.BackColor = System.Drawing.Color.White
        Me.PictureBox45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox45.Image = CType(resources.GetObject("PictureBox45.Image"), System.Drawing.Image)
        Me.PictureBox45.Location = New System.Drawing.Point(238, 106)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox45.TabIndex = 107
        Me.PictureBox45.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox45, "Copy RGB Code")
        Me.PictureBox44.BackColor = System.Drawing.Color.White
        Me.PictureBox44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox44.Image = CType(resources.GetObject("PictureBox44.Image"), System.Drawing.Image)
        Me.PictureBox44.Location = New System.Drawing.Point(238, 71)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox44.TabIndex = 106
        Me.PictureBox44.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox44, "Copy HEX Code")
        Me.A400Label.AutoSize = True
        Me.A400Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.A400Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.A400Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.A400Label.Location = New System.Drawing.Point(7, 5)
        Me.A400Label.Name = "A400Label"
        Me.A400Label.Size = New System.Drawing.Size(38, 17)
        Me.A400Label.TabIndex = 16
        Me.A400Label.Text = "A400"
        Me.ToolTip1.SetToolTip(Me.A400Label, "Click to Copy")
        Me.A400HEX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.A400HEX.AutoSize = True
        Me.A400HEX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.A400HEX.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.A400HEX.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.A400HEX.Location = New System.Drawing.Point(67, 5)
        Me.A400HEX.Name = "A400HEX"
        Me.A400HEX.Size = New System.Drawing.Size(34, 17)
        Me.A400HEX.TabIndex = 14
        Me.A400HEX.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.A400HEX, "Click to Copy")
        Me.A700Label.AutoSize = True
        Me.A700Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.A700Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.A700Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.A700Label.Location = New System.Drawing.Point(7, 5)
        Me.A700Label.Name = "A700Label"
        Me.A700Label.Size = New System.Drawing.Size(38, 17)
        Me.A700Label.TabIndex = 16
        Me.A700Label.Text = "A700"
        Me.ToolTip1.SetToolTip(Me.A700Label, "Click to Copy")
        Me.A700HEX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.A700HEX.AutoSize = True
        Me.A700HEX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.A700HEX.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.A700HEX.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.A700HEX.Location = New System.Drawing.Point(67, 5)
        Me.A700HEX.Name = "A700HEX"
        Me.A700HEX.Size = New System.Drawing.Size(34, 17)
        Me.A700HEX.TabIndex = 14
        Me.A700HEX.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.A700HEX, "Click to Copy")
        Me.A100Label.AutoSize = True
        Me.A100Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.A100Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.A100Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.A100Label.Location = New System.Drawing.Point(7, 5)
        Me.A100Label.Name = "A100Label"
        Me.A100Label.Size = New System.Drawing.Size(38, 17)
        Me.A100Label.TabIndex = 16
        Me.A100Label.Text = "A100"
        Me.ToolTip1.SetToolTip(Me.A100Label, "Click to Copy")
        Me.A100HEX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.A100HEX.AutoSize = True
        Me.A100HEX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.A100HEX.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.A100HEX.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.A100HEX.Location = New System.Drawing.Point(67, 5)
        Me.A100HEX.Name = "A100HEX"
        Me.A100HEX.Size = New System.Drawing.Size(34, 17)
        Me.A100HEX.TabIndex = 14
        Me.A100HEX.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.A100HEX, "Click to Copy")
        Me.A200Label.AutoSize = True
        Me.A200Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.A200Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.A200Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.A200Label.Location = New System.Drawing.Point(7, 5)
        Me.A200Label.Name = "A200Label"
        Me.A200Label.Size = New System.Drawing.Size(38, 17)
        Me.A200Label.TabIndex = 15
        Me.A200Label.Text = "A200"
        Me.ToolTip1.SetToolTip(Me.A200Label, "Click to Copy")
        Me.A200HEX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.A200HEX.AutoSize = True
        Me.A200HEX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.A200HEX.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.A200HEX.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.A200HEX.Location = New System.Drawing.Point(67, 5)
        Me.A200HEX.Name = "A200HEX"
        Me.A200HEX.Size = New System.Drawing.Size(34, 17)
        Me.A200HEX.TabIndex = 14
        Me.A200HEX.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.A200HEX, "Click to Copy")
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(35, 171)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(162, 17)
        Me.Label9.TabIndex = 88
        Me.Label9.Text = "Copy Code When Clicked"
        Me.ToolTip1.SetToolTip(Me.Label9, "Copy either the HEX or RGB (depends on your settings) by clicking" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the colour icon itself, saving you from an extra click" &
        " on the copy icon" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "beside the code.")
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(35, 211)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(123, 17)
        Me.Label10.TabIndex = 91
        Me.Label10.Text = "Copy HEX With '#'"
        Me.ToolTip1.SetToolTip(Me.Label10, "Show the '#' sign at the beginning of copied HEX codes")
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(35, 91)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(90, 17)
        Me.Label72.TabIndex = 27
        Me.Label72.Text = "Laptop Mode"
        Me.ToolTip1.SetToolTip(Me.Label72, "Disables the keyboard shortcut to save battery. Colour" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "grabber can still be quickly accessed by double-clicking" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the sys" &
        "tem tray icon")
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(35, 171)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(101, 17)
        Me.Label38.TabIndex = 25
        Me.Label38.Text = "Always On-Top"
        Me.ToolTip1.SetToolTip(Me.Label38, "Always display ColourGrab on top of all windows")
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(35, 131)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(135, 17)
        Me.Label33.TabIndex = 20
        Me.Label33.Text = "Multi-Monitor Mode"
        Me.ToolTip1.SetToolTip(Me.Label33, "Solves issues that may occur when using multiple monitors")
        Me.MC50RGB.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC50RGB.AutoSize = True
        Me.MC50RGB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MC50RGB.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MC50RGB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.MC50RGB.Location = New System.Drawing.Point(100, 5)
        Me.MC50RGB.Name = "MC50RGB"
        Me.MC50RGB.Size = New System.Drawing.Size(33, 17)
        Me.MC50RGB.TabIndex = 17
        Me.MC50RGB.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.MC50RGB, "Click to Copy")
        Me.MC100RGB.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC100RGB.AutoSize = True
        Me.MC100RGB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MC100RGB.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MC100RGB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.MC100RGB.Location = New System.Drawing.Point(100, 5)
        Me.MC100RGB.Name = "MC100RGB"
        Me.MC100RGB.Size = New System.Drawing.Size(33, 17)
        Me.MC100RGB.TabIndex = 18
        Me.MC100RGB.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.MC100RGB, "Click to Copy")
        Me.MC200RGB.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC200RGB.AutoSize = True
        Me.MC200RGB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MC200RGB.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MC200RGB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.MC200RGB.Location = New System.Drawing.Point(100, 5)
        Me.MC200RGB.Name = "MC200RGB"
        Me.MC200RGB.Size = New System.Drawing.Size(33, 17)
        Me.MC200RGB.TabIndex = 19
        Me.MC200RGB.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.MC200RGB, "Click to Copy")
        Me.MC300RGB.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC300RGB.AutoSize = True
        Me.MC300RGB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MC300RGB.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MC300RGB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.MC300RGB.Location = New System.Drawing.Point(100, 5)
        Me.MC300RGB.Name = "MC300RGB"
        Me.MC300RGB.Size = New System.Drawing.Size(33, 17)
        Me.MC300RGB.TabIndex = 19
        Me.MC300RGB.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.MC300RGB, "Click to Copy")
        Me.MC400RGB.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC400RGB.AutoSize = True
        Me.MC400RGB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MC400RGB.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MC400RGB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.MC400RGB.Location = New System.Drawing.Point(100, 5)
        Me.MC400RGB.Name = "MC400RGB"
        Me.MC400RGB.Size = New System.Drawing.Size(33, 17)
        Me.MC400RGB.TabIndex = 19
        Me.MC400RGB.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.MC400RGB, "Click to Copy")
        Me.MC500RGB.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC500RGB.AutoSize = True
        Me.MC500RGB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MC500RGB.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MC500RGB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.MC500RGB.Location = New System.Drawing.Point(100, 5)
        Me.MC500RGB.Name = "MC500RGB"
        Me.MC500RGB.Size = New System.Drawing.Size(33, 17)
        Me.MC500RGB.TabIndex = 19
        Me.MC500RGB.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.MC500RGB, "Click to Copy")
        Me.MC600RGB.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC600RGB.AutoSize = True
        Me.MC600RGB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MC600RGB.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MC600RGB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.MC600RGB.Location = New System.Drawing.Point(100, 5)
        Me.MC600RGB.Name = "MC600RGB"
        Me.MC600RGB.Size = New System.Drawing.Size(33, 17)
        Me.MC600RGB.TabIndex = 19
        Me.MC600RGB.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.MC600RGB, "Click to Copy")
        Me.MC700RGB.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC700RGB.AutoSize = True
        Me.MC700RGB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MC700RGB.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MC700RGB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.MC700RGB.Location = New System.Drawing.Point(100, 5)
        Me.MC700RGB.Name = "MC700RGB"
        Me.MC700RGB.Size = New System.Drawing.Size(33, 17)
        Me.MC700RGB.TabIndex = 19
        Me.MC700RGB.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.MC700RGB, "Click to Copy")
        Me.MC800RGB.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC800RGB.AutoSize = True
        Me.MC800RGB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MC800RGB.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MC800RGB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.MC800RGB.Location = New System.Drawing.Point(100, 5)
        Me.MC800RGB.Name = "MC800RGB"
        Me.MC800RGB.Size = New System.Drawing.Size(33, 17)
        Me.MC800RGB.TabIndex = 19
        Me.MC800RGB.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.MC800RGB, "Click to Copy")
        Me.MC900RGB.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC900RGB.AutoSize = True
        Me.MC900RGB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MC900RGB.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MC900RGB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.MC900RGB.Location = New System.Drawing.Point(100, 5)
        Me.MC900RGB.Name = "MC900RGB"
        Me.MC900RGB.Size = New System.Drawing.Size(33, 17)
        Me.MC900RGB.TabIndex = 19
        Me.MC900RGB.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.MC900RGB, "Click to Copy")
        Me.A100RGB.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.A100RGB.AutoSize = True
        Me.A100RGB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.A100RGB.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.A100RGB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.A100RGB.Location = New System.Drawing.Point(100, 5)
        Me.A100RGB.Name = "A100RGB"
        Me.A100RGB.Size = New System.Drawing.Size(33, 17)
        Me.A100RGB.TabIndex = 19
        Me.A100RGB.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.A100RGB, "Click to Copy")
        Me.A200RGB.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.A200RGB.AutoSize = True
        Me.A200RGB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.A200RGB.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.A200RGB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.A200RGB.Location = New System.Drawing.Point(100, 5)
        Me.A200RGB.Name = "A200RGB"
        Me.A200RGB.Size = New System.Drawing.Size(33, 17)
        Me.A200RGB.TabIndex = 19
        Me.A200RGB.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.A200RGB, "Click to Copy")
        Me.A400RGB.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.A400RGB.AutoSize = True
        Me.A400RGB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.A400RGB.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.A400RGB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.A400RGB.Location = New System.Drawing.Point(100, 5)
        Me.A400RGB.Name = "A400RGB"
        Me.A400RGB.Size = New System.Drawing.Size(33, 17)
        Me.A400RGB.TabIndex = 19
        Me.A400RGB.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.A400RGB, "Click to Copy")
        Me.A700RGB.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.A700RGB.AutoSize = True
        Me.A700RGB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.A700RGB.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.A700RGB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.A700RGB.Location = New System.Drawing.Point(100, 5)
        Me.A700RGB.Name = "A700RGB"
        Me.A700RGB.Size = New System.Drawing.Size(33, 17)
        Me.A700RGB.TabIndex = 19
        Me.A700RGB.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.A700RGB, "Click to Copy")
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.AutoSize = True
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(100, 5)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(33, 17)
        Me.Label15.TabIndex = 19
        Me.Label15.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.Label15, "Click to Copy")
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label18.AutoSize = True
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(67, 5)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(34, 17)
        Me.Label18.TabIndex = 14
        Me.Label18.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.Label18, "Click to Copy")
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label20.AutoSize = True
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(100, 5)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(33, 17)
        Me.Label20.TabIndex = 19
        Me.Label20.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.Label20, "Click to Copy")
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label22.AutoSize = True
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(67, 5)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(34, 17)
        Me.Label22.TabIndex = 14
        Me.Label22.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.Label22, "Click to Copy")
        Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label23.AutoSize = True
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(100, 5)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(33, 17)
        Me.Label23.TabIndex = 19
        Me.Label23.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.Label23, "Click to Copy")
        Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label25.AutoSize = True
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(67, 5)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(34, 17)
        Me.Label25.TabIndex = 14
        Me.Label25.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.Label25, "Click to Copy")
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label26.AutoSize = True
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(100, 5)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(33, 17)
        Me.Label26.TabIndex = 19
        Me.Label26.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.Label26, "Click to Copy")
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label28.AutoSize = True
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(67, 5)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(34, 17)
        Me.Label28.TabIndex = 14
        Me.Label28.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.Label28, "Click to Copy")
        Me.Label29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label29.AutoSize = True
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label29.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(100, 5)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(33, 17)
        Me.Label29.TabIndex = 19
        Me.Label29.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.Label29, "Click to Copy")
        Me.Label35.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label35.AutoSize = True
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label35.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(67, 5)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(34, 17)
        Me.Label35.TabIndex = 14
        Me.Label35.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.Label35, "Click to Copy")
        Me.Label44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label44.AutoSize = True
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label44.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(100, 5)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(33, 17)
        Me.Label44.TabIndex = 19
        Me.Label44.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.Label44, "Click to Copy")
        Me.Label46.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label46.AutoSize = True
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label46.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(67, 5)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(34, 17)
        Me.Label46.TabIndex = 14
        Me.Label46.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.Label46, "Click to Copy")
        Me.Label47.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label47.AutoSize = True
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label47.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(100, 5)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(33, 17)
        Me.Label47.TabIndex = 19
        Me.Label47.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.Label47, "Click to Copy")
        Me.Label49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label49.AutoSize = True
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label49.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(67, 5)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(34, 17)
        Me.Label49.TabIndex = 14
        Me.Label49.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.Label49, "Click to Copy")
        Me.Label50.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label50.AutoSize = True
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label50.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(100, 5)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(33, 17)
        Me.Label50.TabIndex = 19
        Me.Label50.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.Label50, "Click to Copy")
        Me.Label52.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label52.AutoSize = True
        Me.Label52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label52.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(67, 5)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(34, 17)
        Me.Label52.TabIndex = 14
        Me.Label52.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.Label52, "Click to Copy")
        Me.Label53.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label53.AutoSize = True
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label53.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(100, 5)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(33, 17)
        Me.Label53.TabIndex = 19
        Me.Label53.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.Label53, "Click to Copy")
        Me.Label56.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label56.AutoSize = True
        Me.Label56.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label56.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(67, 5)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(34, 17)
        Me.Label56.TabIndex = 14
        Me.Label56.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.Label56, "Click to Copy")
        Me.Label58.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label58.AutoSize = True
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label58.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Location = New System.Drawing.Point(100, 5)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(33, 17)
        Me.Label58.TabIndex = 17
        Me.Label58.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.Label58, "Click to Copy")
        Me.Label64.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label64.AutoSize = True
        Me.Label64.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label64.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Location = New System.Drawing.Point(67, 5)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(34, 17)
        Me.Label64.TabIndex = 14
        Me.Label64.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.Label64, "Click to Copy")
        Me.Label66.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label66.AutoSize = True
        Me.Label66.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label66.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Location = New System.Drawing.Point(100, 5)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(33, 17)
        Me.Label66.TabIndex = 19
        Me.Label66.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.Label66, "Click to Copy")
        Me.Label73.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label73.AutoSize = True
        Me.Label73.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label73.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Location = New System.Drawing.Point(67, 5)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(34, 17)
        Me.Label73.TabIndex = 14
        Me.Label73.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.Label73, "Click to Copy")
        Me.Label74.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label74.AutoSize = True
        Me.Label74.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label74.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Location = New System.Drawing.Point(100, 5)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(33, 17)
        Me.Label74.TabIndex = 18
        Me.Label74.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.Label74, "Click to Copy")
        Me.Label76.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label76.AutoSize = True
        Me.Label76.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label76.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Location = New System.Drawing.Point(67, 5)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(34, 17)
        Me.Label76.TabIndex = 14
        Me.Label76.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.Label76, "Click to Copy")
        Me.Label77.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label77.AutoSize = True
        Me.Label77.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label77.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Location = New System.Drawing.Point(100, 5)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(33, 17)
        Me.Label77.TabIndex = 19
        Me.Label77.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.Label77, "Click to Copy")
        Me.Label79.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label79.AutoSize = True
        Me.Label79.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label79.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label79.ForeColor = System.Drawing.Color.White
        Me.Label79.Location = New System.Drawing.Point(67, 5)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(34, 17)
        Me.Label79.TabIndex = 14
        Me.Label79.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.Label79, "Click to Copy")
        Me.Label80.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label80.AutoSize = True
        Me.Label80.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label80.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label80.ForeColor = System.Drawing.Color.White
        Me.Label80.Location = New System.Drawing.Point(100, 5)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(33, 17)
        Me.Label80.TabIndex = 19
        Me.Label80.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.Label80, "Click to Copy")
        Me.Label82.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label82.AutoSize = True
        Me.Label82.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label82.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label82.ForeColor = System.Drawing.Color.White
        Me.Label82.Location = New System.Drawing.Point(67, 5)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(34, 17)
        Me.Label82.TabIndex = 14
        Me.Label82.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.Label82, "Click to Copy")
        Me.Label84.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label84.AutoSize = True
        Me.Label84.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label84.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.Location = New System.Drawing.Point(100, 5)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(33, 17)
        Me.Label84.TabIndex = 19
        Me.Label84.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.Label84, "Click to Copy")
        Me.Label86.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label86.AutoSize = True
        Me.Label86.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label86.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label86.ForeColor = System.Drawing.Color.White
        Me.Label86.Location = New System.Drawing.Point(67, 5)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(34, 17)
        Me.Label86.TabIndex = 14
        Me.Label86.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.Label86, "Click to Copy")
        Me.Label87.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label87.AutoSize = True
        Me.Label87.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label87.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label87.ForeColor = System.Drawing.Color.White
        Me.Label87.Location = New System.Drawing.Point(100, 5)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(33, 17)
        Me.Label87.TabIndex = 19
        Me.Label87.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.Label87, "Click to Copy")
        Me.Label89.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label89.AutoSize = True
        Me.Label89.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label89.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label89.ForeColor = System.Drawing.Color.White
        Me.Label89.Location = New System.Drawing.Point(67, 5)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(34, 17)
        Me.Label89.TabIndex = 14
        Me.Label89.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.Label89, "Click to Copy")
        Me.Label90.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label90.AutoSize = True
        Me.Label90.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label90.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label90.ForeColor = System.Drawing.Color.White
        Me.Label90.Location = New System.Drawing.Point(100, 5)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(33, 17)
        Me.Label90.TabIndex = 19
        Me.Label90.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.Label90, "Click to Copy")
        Me.Label92.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label92.AutoSize = True
        Me.Label92.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label92.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label92.ForeColor = System.Drawing.Color.White
        Me.Label92.Location = New System.Drawing.Point(67, 5)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(34, 17)
        Me.Label92.TabIndex = 14
        Me.Label92.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.Label92, "Click to Copy")
        Me.Label93.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label93.AutoSize = True
        Me.Label93.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label93.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label93.ForeColor = System.Drawing.Color.White
        Me.Label93.Location = New System.Drawing.Point(100, 5)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(33, 17)
        Me.Label93.TabIndex = 19
        Me.Label93.Text = "RGB"
        Me.ToolTip1.SetToolTip(Me.Label93, "Click to Copy")
        Me.Label95.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label95.AutoSize = True
        Me.Label95.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label95.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label95.ForeColor = System.Drawing.Color.White
        Me.Label95.Location = New System.Drawing.Point(67, 5)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(34, 17)
        Me.Label95.TabIndex = 14
        Me.Label95.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.Label95, "Click to Copy")
        Me.Panel37.AutoScroll = True
        Me.Panel37.Controls.Add(Me.PictureBox53)
        Me.Panel37.Controls.Add(Me.Label10)
        Me.Panel37.Controls.Add(Me.MaterialCheckBox10)
        Me.Panel37.Controls.Add(Me.PictureBox50)
        Me.Panel37.Controls.Add(Me.Label9)
        Me.Panel37.Controls.Add(Me.MaterialCheckBox3)
        Me.Panel37.Controls.Add(Me.PictureBox31)
        Me.Panel37.Controls.Add(Me.PictureBox12)
        Me.Panel37.Controls.Add(Me.PictureBox32)
        Me.Panel37.Controls.Add(Me.Label17)
        Me.Panel37.Controls.Add(Me.PictureBox34)
        Me.Panel37.Controls.Add(Me.MaterialCheckBox9)
        Me.Panel37.Controls.Add(Me.MaterialRadioButton2)
        Me.Panel37.Controls.Add(Me.MaterialRadioButton4)
        Me.Panel37.Controls.Add(Me.Label31)
        Me.Panel37.Controls.Add(Me.MaterialCheckBox2)
        Me.Panel37.Controls.Add(Me.Label36)
        Me.Panel37.Controls.Add(Me.Label37)
        Me.Panel37.Location = New System.Drawing.Point(0, 1)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(294, 214)
        Me.Panel37.TabIndex = 17
        Me.PictureBox53.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox53.Image = CType(resources.GetObject("PictureBox53.Image"), System.Drawing.Image)
        Me.PictureBox53.Location = New System.Drawing.Point(7, 208)
        Me.PictureBox53.Name = "PictureBox53"
    End Sub
End Class
