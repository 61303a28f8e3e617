Partial Class Form3
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.MC50HEX = New System.Windows.Forms.Label()
        Me.MC100HEX = New System.Windows.Forms.Label()
        Me.MC200HEX = New System.Windows.Forms.Label()
        Me.MC500HEX = New System.Windows.Forms.Label()
        Me.MC400HEX = New System.Windows.Forms.Label()
        Me.MC300HEX = New System.Windows.Forms.Label()
        Me.MC800HEX = New System.Windows.Forms.Label()
        Me.MC700HEX = New System.Windows.Forms.Label()
        Me.MC600HEX = New System.Windows.Forms.Label()
        Me.MC900HEX = New System.Windows.Forms.Label()
        Me.MC400Label = New System.Windows.Forms.Label()
        Me.MC50Label = New System.Windows.Forms.Label()
        Me.MC100Label = New System.Windows.Forms.Label()
        Me.MC200Label = New System.Windows.Forms.Label()
        Me.MC300Label = New System.Windows.Forms.Label()
        Me.MC500Label = New System.Windows.Forms.Label()
        Me.MC600Label = New System.Windows.Forms.Label()
        Me.MC700Label = New System.Windows.Forms.Label()
        Me.MC800Label = New System.Windows.Forms.Label()
        Me.MC900Label = New System.Windows.Forms.Label()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Dropper = New System.Windows.Forms.PictureBox()
        Me.PictureBox45 = New System.Windows.Forms.PictureBox()
        Me.PictureBox44 = New System.Windows.Forms.PictureBox()
        Me.A400Label = New System.Windows.Forms.Label()
        Me.A400HEX = New System.Windows.Forms.Label()
        Me.A700Label = New System.Windows.Forms.Label()
        Me.A700HEX = New System.Windows.Forms.Label()
        Me.A100Label = New System.Windows.Forms.Label()
        Me.A100HEX = New System.Windows.Forms.Label()
        Me.A200Label = New System.Windows.Forms.Label()
        Me.A200HEX = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.MC50RGB = New System.Windows.Forms.Label()
        Me.MC100RGB = New System.Windows.Forms.Label()
        Me.MC200RGB = New System.Windows.Forms.Label()
        Me.MC300RGB = New System.Windows.Forms.Label()
        Me.MC400RGB = New System.Windows.Forms.Label()
        Me.MC500RGB = New System.Windows.Forms.Label()
        Me.MC600RGB = New System.Windows.Forms.Label()
        Me.MC700RGB = New System.Windows.Forms.Label()
        Me.MC800RGB = New System.Windows.Forms.Label()
        Me.MC900RGB = New System.Windows.Forms.Label()
        Me.A100RGB = New System.Windows.Forms.Label()
        Me.A200RGB = New System.Windows.Forms.Label()
        Me.A400RGB = New System.Windows.Forms.Label()
        Me.A700RGB = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.PictureBox53 = New System.Windows.Forms.PictureBox()
        Me.MaterialCheckBox10 = New MaterialSkin.Controls.MaterialCheckBox()
        Me.PictureBox50 = New System.Windows.Forms.PictureBox()
        Me.MaterialCheckBox3 = New MaterialSkin.Controls.MaterialCheckBox()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.PictureBox34 = New System.Windows.Forms.PictureBox()
        Me.MaterialCheckBox9 = New MaterialSkin.Controls.MaterialCheckBox()
        Me.MaterialRadioButton2 = New MaterialSkin.Controls.MaterialRadioButton()
        Me.MaterialRadioButton4 = New MaterialSkin.Controls.MaterialRadioButton()
        Me.MaterialCheckBox2 = New MaterialSkin.Controls.MaterialCheckBox()
        Me.Panel_SETTINGS = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PictureBox54 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel53 = New System.Windows.Forms.Panel()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Panel52 = New System.Windows.Forms.Panel()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Panel_General = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Settings_Copy = New System.Windows.Forms.Panel()
        Me.Panel67 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.VersionLabel = New System.Windows.Forms.Label()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.Settings_General = New System.Windows.Forms.Panel()
        Me.Panel87 = New System.Windows.Forms.Panel()
        Me.Panel51 = New System.Windows.Forms.Panel()
        Me.PictureBox39 = New System.Windows.Forms.PictureBox()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.PictureBox38 = New System.Windows.Forms.PictureBox()
        Me.MaterialCheckBox8 = New MaterialSkin.Controls.MaterialCheckBox()
        Me.MaterialCheckBox7 = New MaterialSkin.Controls.MaterialCheckBox()
        Me.MaterialCheckBox1 = New MaterialSkin.Controls.MaterialCheckBox()
        Me.MaterialCheckBox6 = New MaterialSkin.Controls.MaterialCheckBox()
        Me.MaterialCheckBox4 = New MaterialSkin.Controls.MaterialCheckBox()
        Me.Settings_Theme = New System.Windows.Forms.Panel()
        Me.Panel65 = New System.Windows.Forms.Panel()
        Me.Panel54 = New System.Windows.Forms.Panel()
        Me.PictureBox46 = New System.Windows.Forms.PictureBox()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.PictureBox40 = New System.Windows.Forms.PictureBox()
        Me.MaterialRadioButton3 = New MaterialSkin.Controls.MaterialRadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.MaterialRadioButton7 = New MaterialSkin.Controls.MaterialRadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.MaterialRadioButton8 = New MaterialSkin.Controls.MaterialRadioButton()
        Me.Settings_Scaling = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Settings_Hotkey = New System.Windows.Forms.Panel()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.PictureBox51 = New System.Windows.Forms.PictureBox()
        Me.PictureBox52 = New System.Windows.Forms.PictureBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.MaterialCheckBox5 = New MaterialSkin.Controls.MaterialCheckBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Panel69 = New System.Windows.Forms.Panel()
        Me.Settings_Icon = New System.Windows.Forms.Panel()
        Me.Panel68 = New System.Windows.Forms.Panel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.PictureBox47 = New System.Windows.Forms.PictureBox()
        Me.PictureBox48 = New System.Windows.Forms.PictureBox()
        Me.PictureBox49 = New System.Windows.Forms.PictureBox()
        Me.MaterialRadioButton1 = New MaterialSkin.Controls.MaterialRadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MaterialRadioButton5 = New MaterialSkin.Controls.MaterialRadioButton()
        Me.MaterialRadioButton6 = New MaterialSkin.Controls.MaterialRadioButton()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Panel50 = New System.Windows.Forms.PictureBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem9 = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.MenuItem7 = New System.Windows.Forms.MenuItem()
        Me.MenuItem8 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.PalettesBack = New System.Windows.Forms.PictureBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.SettingsBack = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.MC900 = New System.Windows.Forms.Panel()
        Me.MC800 = New System.Windows.Forms.Panel()
        Me.MC500 = New System.Windows.Forms.Panel()
        Me.MC700 = New System.Windows.Forms.Panel()
        Me.MC200 = New System.Windows.Forms.Panel()
        Me.MC600 = New System.Windows.Forms.Panel()
        Me.MC400 = New System.Windows.Forms.Panel()
        Me.MC100 = New System.Windows.Forms.Panel()
        Me.MC300 = New System.Windows.Forms.Panel()
        Me.MC50 = New System.Windows.Forms.Panel()
        Me.BottomButton_Colours = New System.Windows.Forms.Panel()
        Me.BottomLabel_Colours = New System.Windows.Forms.Label()
        Me.BottomButton_Palettes = New System.Windows.Forms.Panel()
        Me.BottomLabel_Palettes = New System.Windows.Forms.Label()
        Me.BottomButton_More = New System.Windows.Forms.Panel()
        Me.BottomLabel_More = New System.Windows.Forms.Label()
        Me.ButtonSelector = New System.Windows.Forms.Panel()
        Me.Panel_COLOURS = New System.Windows.Forms.Panel()
        Me.RC8_Panel = New System.Windows.Forms.PictureBox()
        Me.PC8_Panel = New System.Windows.Forms.PictureBox()
        Me.CODE_RGB = New System.Windows.Forms.Label()
        Me.CODE_HEX = New System.Windows.Forms.Label()
        Me.SelectedColour = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox43 = New System.Windows.Forms.PictureBox()
        Me.PictureBox42 = New System.Windows.Forms.PictureBox()
        Me.RC7_Panel = New System.Windows.Forms.PictureBox()
        Me.RC6_Panel = New System.Windows.Forms.PictureBox()
        Me.RC5_Panel = New System.Windows.Forms.PictureBox()
        Me.RC4_Panel = New System.Windows.Forms.PictureBox()
        Me.RC3_Panel = New System.Windows.Forms.PictureBox()
        Me.RC2_Panel = New System.Windows.Forms.PictureBox()
        Me.RC1_Panel = New System.Windows.Forms.PictureBox()
        Me.PC7_Panel = New System.Windows.Forms.PictureBox()
        Me.PC6_Panel = New System.Windows.Forms.PictureBox()
        Me.PC5_Panel = New System.Windows.Forms.PictureBox()
        Me.PC4_Panel = New System.Windows.Forms.PictureBox()
        Me.PC3_Panel = New System.Windows.Forms.PictureBox()
        Me.PC2_Panel = New System.Windows.Forms.PictureBox()
        Me.PC1_Panel = New System.Windows.Forms.PictureBox()
        Me.Panel_MATERIAL = New System.Windows.Forms.Panel()
        Me.A400 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.A700 = New System.Windows.Forms.Panel()
        Me.A100 = New System.Windows.Forms.Panel()
        Me.A200 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Panel_APPLE = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Panel_PALETTES = New System.Windows.Forms.Panel()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.PictureBox55 = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.PictureBox56 = New System.Windows.Forms.PictureBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Panel45 = New System.Windows.Forms.Panel()
        Me.PictureBox60 = New System.Windows.Forms.PictureBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Panel42 = New System.Windows.Forms.Panel()
        Me.PictureBox57 = New System.Windows.Forms.PictureBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.PictureBox59 = New System.Windows.Forms.PictureBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Panel43 = New System.Windows.Forms.Panel()
        Me.PictureBox58 = New System.Windows.Forms.PictureBox()
        Me.Label27 = New System.Windows.Forms.Label()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dropper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel37.SuspendLayout()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_SETTINGS.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel53.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel52.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel25.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel19.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_General.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Settings_Copy.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Settings_General.SuspendLayout()
        Me.Panel51.SuspendLayout()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Settings_Theme.SuspendLayout()
        Me.Panel54.SuspendLayout()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Settings_Scaling.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Settings_Hotkey.SuspendLayout()
        Me.Panel36.SuspendLayout()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Settings_Icon.SuspendLayout()
        Me.Panel26.SuspendLayout()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel24.SuspendLayout()
        CType(Me.Panel50, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel23.SuspendLayout()
        Me.Panel34.SuspendLayout()
        CType(Me.PalettesBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SettingsBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel38.SuspendLayout()
        Me.MC900.SuspendLayout()
        Me.MC800.SuspendLayout()
        Me.MC500.SuspendLayout()
        Me.MC700.SuspendLayout()
        Me.MC200.SuspendLayout()
        Me.MC600.SuspendLayout()
        Me.MC400.SuspendLayout()
        Me.MC100.SuspendLayout()
        Me.MC300.SuspendLayout()
        Me.MC50.SuspendLayout()
        Me.BottomButton_Colours.SuspendLayout()
        Me.BottomButton_Palettes.SuspendLayout()
        Me.BottomButton_More.SuspendLayout()
        Me.Panel_COLOURS.SuspendLayout()
        CType(Me.RC8_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC8_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectedColour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RC7_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RC6_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RC5_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RC4_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RC3_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RC2_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RC1_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC7_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC6_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC5_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC4_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC3_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC2_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC1_Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_MATERIAL.SuspendLayout()
        Me.A400.SuspendLayout()
        Me.A700.SuspendLayout()
        Me.A100.SuspendLayout()
        Me.A200.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel_APPLE.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel_PALETTES.SuspendLayout()
        Me.Panel40.SuspendLayout()
        CType(Me.PictureBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel41.SuspendLayout()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel45.SuspendLayout()
        CType(Me.PictureBox60, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel42.SuspendLayout()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel44.SuspendLayout()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel43.SuspendLayout()
        CType(Me.PictureBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'Label55
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Label55.Location = New System.Drawing.Point(6, 6)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(80, 17)
        Me.Label55.TabIndex = 60
        Me.Label55.Text = "ColourDock"
        'PictureBox3
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(260, 280)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 46
        Me.PictureBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox3, "Reset All Settings")
        'PictureBox4
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(226, 280)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 47
        Me.PictureBox4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox4, "Contact Support")
        'MC50HEX
        Me.MC50HEX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC50HEX.AutoSize = True
        Me.MC50HEX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MC50HEX.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MC50HEX.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.MC50HEX.Location = New System.Drawing.Point(67, 5)
        Me.MC50HEX.Name = "MC50HEX"
        Me.MC50HEX.Size = New System.Drawing.Size(34, 17)
        Me.MC50HEX.TabIndex = 14
        Me.MC50HEX.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.MC50HEX, "Click to Copy")
        'MC100HEX
        Me.MC100HEX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC100HEX.AutoSize = True
        Me.MC100HEX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MC100HEX.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MC100HEX.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.MC100HEX.Location = New System.Drawing.Point(67, 5)
        Me.MC100HEX.Name = "MC100HEX"
        Me.MC100HEX.Size = New System.Drawing.Size(34, 17)
        Me.MC100HEX.TabIndex = 14
        Me.MC100HEX.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.MC100HEX, "Click to Copy")
        'MC200HEX
        Me.MC200HEX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC200HEX.AutoSize = True
        Me.MC200HEX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MC200HEX.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MC200HEX.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.MC200HEX.Location = New System.Drawing.Point(67, 5)
        Me.MC200HEX.Name = "MC200HEX"
        Me.MC200HEX.Size = New System.Drawing.Size(34, 17)
        Me.MC200HEX.TabIndex = 14
        Me.MC200HEX.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.MC200HEX, "Click to Copy")
        'MC500HEX
        Me.MC500HEX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC500HEX.AutoSize = True
        Me.MC500HEX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MC500HEX.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MC500HEX.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.MC500HEX.Location = New System.Drawing.Point(67, 5)
        Me.MC500HEX.Name = "MC500HEX"
        Me.MC500HEX.Size = New System.Drawing.Size(34, 17)
        Me.MC500HEX.TabIndex = 14
        Me.MC500HEX.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.MC500HEX, "Click to Copy")
        'MC400HEX
        Me.MC400HEX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC400HEX.AutoSize = True
        Me.MC400HEX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MC400HEX.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MC400HEX.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.MC400HEX.Location = New System.Drawing.Point(67, 5)
        Me.MC400HEX.Name = "MC400HEX"
        Me.MC400HEX.Size = New System.Drawing.Size(34, 17)
        Me.MC400HEX.TabIndex = 14
        Me.MC400HEX.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.MC400HEX, "Click to Copy")
        'MC300HEX
        Me.MC300HEX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC300HEX.AutoSize = True
        Me.MC300HEX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MC300HEX.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MC300HEX.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.MC300HEX.Location = New System.Drawing.Point(67, 5)
        Me.MC300HEX.Name = "MC300HEX"
        Me.MC300HEX.Size = New System.Drawing.Size(34, 17)
        Me.MC300HEX.TabIndex = 14
        Me.MC300HEX.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.MC300HEX, "Click to Copy")
        'MC800HEX
        Me.MC800HEX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC800HEX.AutoSize = True
        Me.MC800HEX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MC800HEX.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MC800HEX.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.MC800HEX.Location = New System.Drawing.Point(67, 5)
        Me.MC800HEX.Name = "MC800HEX"
        Me.MC800HEX.Size = New System.Drawing.Size(34, 17)
        Me.MC800HEX.TabIndex = 14
        Me.MC800HEX.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.MC800HEX, "Click to Copy")
        'MC700HEX
        Me.MC700HEX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC700HEX.AutoSize = True
        Me.MC700HEX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MC700HEX.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MC700HEX.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.MC700HEX.Location = New System.Drawing.Point(67, 5)
        Me.MC700HEX.Name = "MC700HEX"
        Me.MC700HEX.Size = New System.Drawing.Size(34, 17)
        Me.MC700HEX.TabIndex = 14
        Me.MC700HEX.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.MC700HEX, "Click to Copy")
        'MC600HEX
        Me.MC600HEX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC600HEX.AutoSize = True
        Me.MC600HEX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MC600HEX.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MC600HEX.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.MC600HEX.Location = New System.Drawing.Point(67, 5)
        Me.MC600HEX.Name = "MC600HEX"
        Me.MC600HEX.Size = New System.Drawing.Size(34, 17)
        Me.MC600HEX.TabIndex = 14
        Me.MC600HEX.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.MC600HEX, "Click to Copy")
        'MC900HEX
        Me.MC900HEX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MC900HEX.AutoSize = True
        Me.MC900HEX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MC900HEX.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MC900HEX.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.MC900HEX.Location = New System.Drawing.Point(67, 5)
        Me.MC900HEX.Name = "MC900HEX"
        Me.MC900HEX.Size = New System.Drawing.Size(34, 17)
        Me.MC900HEX.TabIndex = 14
        Me.MC900HEX.Text = "HEX"
        Me.ToolTip1.SetToolTip(Me.MC900HEX, "Click to Copy")
        'MC400Label
        Me.MC400Label.AutoSize = True
        Me.MC400Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MC400Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MC400Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.MC400Label.Location = New System.Drawing.Point(7, 5)
        Me.MC400Label.Name = "MC400Label"
        Me.MC400Label.Size = New System.Drawing.Size(29, 17)
        Me.MC400Label.TabIndex = 15
        Me.MC400Label.Text = "400"
        Me.ToolTip1.SetToolTip(Me.MC400Label, "Click to Copy")
        'MC50Label
        Me.MC50Label.AutoSize = True
        Me.MC50Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MC50Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MC50Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.MC50Label.Location = New System.Drawing.Point(7, 5)
        Me.MC50Label.Name = "MC50Label"
        Me.MC50Label.Size = New System.Drawing.Size(22, 17)
        Me.MC50Label.TabIndex = 16
        Me.MC50Label.Text = "50"
        Me.ToolTip1.SetToolTip(Me.MC50Label, "Click to Copy")
        'MC100Label
        Me.MC100Label.AutoSize = True
        Me.MC100Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MC100Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MC100Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.MC100Label.Location = New System.Drawing.Point(7, 5)
        Me.MC100Label.Name = "MC100Label"
        Me.MC100Label.Size = New System.Drawing.Size(29, 17)
        Me.MC100Label.TabIndex = 16
        Me.MC100Label.Text = "100"
        Me.ToolTip1.SetToolTip(Me.MC100Label, "Click to Copy")
        'MC200Label
        Me.MC200Label.AutoSize = True
        Me.MC200Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MC200Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MC200Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.MC200Label.Location = New System.Drawing.Point(7, 5)
        Me.MC200Label.Name = "MC200Label"
        Me.MC200Label.Size = New System.Drawing.Size(29, 17)
        Me.MC200Label.TabIndex = 16
        Me.MC200Label.Text = "200"
        Me.ToolTip1.SetToolTip(Me.MC200Label, "Click to Copy")
        'MC300Label
        Me.MC300Label.AutoSize = True
        Me.MC300Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MC300Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MC300Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.MC300Label.Location = New System.Drawing.Point(7, 5)
        Me.MC300Label.Name = "MC300Label"
        Me.MC300Label.Size = New System.Drawing.Size(29, 17)
        Me.MC300Label.TabIndex = 16
        Me.MC300Label.Text = "300"
        Me.ToolTip1.SetToolTip(Me.MC300Label, "Click to Copy")
        'MC500Label
        Me.MC500Label.AutoSize = True
        Me.MC500Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MC500Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MC500Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.MC500Label.Location = New System.Drawing.Point(7, 5)
        Me.MC500Label.Name = "MC500Label"
        Me.MC500Label.Size = New System.Drawing.Size(29, 17)
        Me.MC500Label.TabIndex = 16
        Me.MC500Label.Text = "500"
        Me.ToolTip1.SetToolTip(Me.MC500Label, "Click to Copy")
        'MC600Label
        Me.MC600Label.AutoSize = True
        Me.MC600Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MC600Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MC600Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.MC600Label.Location = New System.Drawing.Point(7, 5)
        Me.MC600Label.Name = "MC600Label"
        Me.MC600Label.Size = New System.Drawing.Size(29, 17)
        Me.MC600Label.TabIndex = 16
        Me.MC600Label.Text = "600"
        Me.ToolTip1.SetToolTip(Me.MC600Label, "Click to Copy")
        'MC700Label
        Me.MC700Label.AutoSize = True
        Me.MC700Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MC700Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MC700Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.MC700Label.Location = New System.Drawing.Point(7, 5)
        Me.MC700Label.Name = "MC700Label"
        Me.MC700Label.Size = New System.Drawing.Size(29, 17)
        Me.MC700Label.TabIndex = 16
        Me.MC700Label.Text = "700"
        Me.ToolTip1.SetToolTip(Me.MC700Label, "Click to Copy")
        'MC800Label
        Me.MC800Label.AutoSize = True
        Me.MC800Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MC800Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MC800Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.MC800Label.Location = New System.Drawing.Point(7, 5)
        Me.MC800Label.Name = "MC800Label"
        Me.MC800Label.Size = New System.Drawing.Size(29, 17)
        Me.MC800Label.TabIndex = 16
        Me.MC800Label.Text = "800"
        Me.ToolTip1.SetToolTip(Me.MC800Label, "Click to Copy")
        'MC900Label
        Me.MC900Label.AutoSize = True
        Me.MC900Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MC900Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MC900Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.MC900Label.Location = New System.Drawing.Point(7, 5)
        Me.MC900Label.Name = "MC900Label"
        Me.MC900Label.Size = New System.Drawing.Size(29, 17)
        Me.MC900Label.TabIndex = 16
        Me.MC900Label.Text = "900"
        Me.ToolTip1.SetToolTip(Me.MC900Label, "Click to Copy")
        'PictureBox28
        Me.PictureBox28.BackColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.PictureBox28.BackgroundImage = CType(resources.GetObject("PictureBox28.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox28.Image = CType(resources.GetObject("PictureBox28.Image"), System.Drawing.Image)
        Me.PictureBox28.Location = New System.Drawing.Point(261, 245)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox28.TabIndex = 84
        Me.PictureBox28.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox28, "Blue Grey")
        'PictureBox29
        Me.PictureBox29.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.PictureBox29.BackgroundImage = CType(resources.GetObject("PictureBox29.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox29.Image = CType(resources.GetObject("PictureBox29.Image"), System.Drawing.Image)
        Me.PictureBox29.Location = New System.Drawing.Point(248, 273)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox29.TabIndex = 83
        Me.PictureBox29.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox29, "Grey")
        'PictureBox30
        Me.PictureBox30.BackColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.PictureBox30.BackgroundImage = CType(resources.GetObject("PictureBox30.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox30.Image = CType(resources.GetObject("PictureBox30.Image"), System.Drawing.Image)
        Me.PictureBox30.Location = New System.Drawing.Point(233, 245)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox30.TabIndex = 82
        Me.PictureBox30.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox30, "Brown")
        'PictureBox20
        Me.PictureBox20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PictureBox20.BackgroundImage = CType(resources.GetObject("PictureBox20.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
        Me.PictureBox20.Location = New System.Drawing.Point(220, 273)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox20.TabIndex = 81
        Me.PictureBox20.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox20, "Deep Orange")
        'PictureBox21
        Me.PictureBox21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox21.BackgroundImage = CType(resources.GetObject("PictureBox21.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(205, 245)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox21.TabIndex = 80
        Me.PictureBox21.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox21, "Orange")
        'PictureBox22
        Me.PictureBox22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(7, Byte), Integer))
        Me.PictureBox22.BackgroundImage = CType(resources.GetObject("PictureBox22.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox22.Image = CType(resources.GetObject("PictureBox22.Image"), System.Drawing.Image)
        Me.PictureBox22.Location = New System.Drawing.Point(192, 273)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox22.TabIndex = 79
        Me.PictureBox22.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox22, "Amber")
        'PictureBox23
        Me.PictureBox23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.PictureBox23.BackgroundImage = CType(resources.GetObject("PictureBox23.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox23.Image = CType(resources.GetObject("PictureBox23.Image"), System.Drawing.Image)
        Me.PictureBox23.Location = New System.Drawing.Point(177, 245)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox23.TabIndex = 78
        Me.PictureBox23.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox23, "Yellow")
        'PictureBox24
        Me.PictureBox24.BackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.PictureBox24.BackgroundImage = CType(resources.GetObject("PictureBox24.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox24.Image = CType(resources.GetObject("PictureBox24.Image"), System.Drawing.Image)
        Me.PictureBox24.Location = New System.Drawing.Point(163, 273)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox24.TabIndex = 77
        Me.PictureBox24.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox24, "Lime")
        'PictureBox25
        Me.PictureBox25.BackColor = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.PictureBox25.BackgroundImage = CType(resources.GetObject("PictureBox25.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox25.Image = CType(resources.GetObject("PictureBox25.Image"), System.Drawing.Image)
        Me.PictureBox25.Location = New System.Drawing.Point(149, 245)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox25.TabIndex = 76
        Me.PictureBox25.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox25, "Light Green")
        'PictureBox26
        Me.PictureBox26.BackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.PictureBox26.BackgroundImage = CType(resources.GetObject("PictureBox26.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox26.Image = CType(resources.GetObject("PictureBox26.Image"), System.Drawing.Image)
        Me.PictureBox26.Location = New System.Drawing.Point(135, 273)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox26.TabIndex = 75
        Me.PictureBox26.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox26, "Green")
        'PictureBox27
        Me.PictureBox27.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.PictureBox27.BackgroundImage = CType(resources.GetObject("PictureBox27.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox27.Image = CType(resources.GetObject("PictureBox27.Image"), System.Drawing.Image)
        Me.PictureBox27.Location = New System.Drawing.Point(121, 245)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox27.TabIndex = 74
        Me.PictureBox27.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox27, "Teal")
        'PictureBox16
        Me.PictureBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.PictureBox16.BackgroundImage = CType(resources.GetObject("PictureBox16.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(107, 273)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox16.TabIndex = 73
        Me.PictureBox16.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox16, "Cyan")
        'PictureBox17
        Me.PictureBox17.BackColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.PictureBox17.BackgroundImage = CType(resources.GetObject("PictureBox17.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(93, 245)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox17.TabIndex = 72
        Me.PictureBox17.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox17, "Light Blue")
        'PictureBox18
        Me.PictureBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.PictureBox18.BackgroundImage = CType(resources.GetObject("PictureBox18.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(79, 273)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox18.TabIndex = 71
        Me.PictureBox18.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox18, "Blue")
        'PictureBox19
        Me.PictureBox19.BackColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.PictureBox19.BackgroundImage = CType(resources.GetObject("PictureBox19.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(65, 245)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox19.TabIndex = 70
        Me.PictureBox19.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox19, "Indigo")
        'PictureBox13
        Me.PictureBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(183, Byte), Integer))
        Call InitializeComponentPart2()
        Call InitializeComponentPart3()
        Call InitializeComponentPart4()
        Call InitializeComponentPart5()

    End Sub

End Class
