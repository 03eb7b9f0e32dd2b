Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.RatesBox = New System.Windows.Forms.GroupBox()
        Me.PressEnter_lbl = New System.Windows.Forms.PictureBox()
        Me.RateBox = New System.Windows.Forms.GroupBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Rates_Box = New System.Windows.Forms.GroupBox()
        Me.ThirdRate = New System.Windows.Forms.PictureBox()
        Me.Rates_Num = New System.Windows.Forms.TextBox()
        Me.SecondRate = New System.Windows.Forms.PictureBox()
        Me.FirstRate = New System.Windows.Forms.PictureBox()
        Me.SpeedBar = New System.Windows.Forms.TrackBar()
        Me.Rates_Main_lbl = New System.Windows.Forms.Label()
        Me.TargetBox = New System.Windows.Forms.GroupBox()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Photo_Opacity = New System.Windows.Forms.TrackBar()
        Me.Target_Photo2 = New System.Windows.Forms.PictureBox()
        Me.Settings_btn = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.LBRPBox = New System.Windows.Forms.GroupBox()
        Me.LBRP_btn = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.ColorsBox = New System.Windows.Forms.GroupBox()
        Me.Spirit_clr = New System.Windows.Forms.Label()
        Me.Air_clr = New System.Windows.Forms.Label()
        Me.Fire_clr = New System.Windows.Forms.Label()
        Me.Water_clr = New System.Windows.Forms.Label()
        Me.Earth_clr = New System.Windows.Forms.Label()
        Me.Zaphkie_clr = New System.Windows.Forms.Label()
        Me.Zadkiel_clr = New System.Windows.Forms.Label()
        Me.Camaiel_clr = New System.Windows.Forms.Label()
        Me.Haniel_clr = New System.Windows.Forms.Label()
        Me.Raphael_clr = New System.Windows.Forms.Label()
        Me.Gabriel_clr = New System.Windows.Forms.Label()
        Me.Michael_clr = New System.Windows.Forms.Label()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.Run_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.LBRP_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.LBRP_Settings = New System.Windows.Forms.GroupBox()
        Me.LBRP_ok = New System.Windows.Forms.Button()
        Me.Archangels_Invocation = New System.Windows.Forms.TextBox()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.Invocation_North = New System.Windows.Forms.TextBox()
        Me.Invocation_West = New System.Windows.Forms.TextBox()
        Me.Invocation_South = New System.Windows.Forms.TextBox()
        Me.Invocation_East = New System.Windows.Forms.TextBox()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.Qabalistic_Cross = New System.Windows.Forms.TextBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Run_Settings = New System.Windows.Forms.GroupBox()
        Me.WishText = New System.Windows.Forms.TextBox()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.EnochianPhonetic = New System.Windows.Forms.TextBox()
        Me.EnochianText = New System.Windows.Forms.TextBox()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.PictureBox34 = New System.Windows.Forms.PictureBox()
        Me.EnochianKey = New System.Windows.Forms.ComboBox()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox39 = New System.Windows.Forms.PictureBox()
        Me.BossBtn = New System.Windows.Forms.Button()
        Me.HelpBtn = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.OnOff = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.BottomSeal = New System.Windows.Forms.PictureBox()
        Me.TopSeal = New System.Windows.Forms.PictureBox()
        Me.Target_Photo = New System.Windows.Forms.PictureBox()
        Me.Rates_btn = New System.Windows.Forms.PictureBox()
        Me.Run_btn = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.CopyrightTag = New System.Windows.Forms.PictureBox()
        Me.Settings_lbl = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.WishLabel = New System.Windows.Forms.Label()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.RatesBox.SuspendLayout()
        CType(Me.PressEnter_lbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThirdRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SecondRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirstRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpeedBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TargetBox.SuspendLayout()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Photo_Opacity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Target_Photo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Settings_btn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LBRPBox.SuspendLayout()
        CType(Me.LBRP_btn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ColorsBox.SuspendLayout()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LBRP_Settings.SuspendLayout()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Run_Settings.SuspendLayout()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HelpBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OnOff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomSeal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopSeal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Target_Photo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rates_btn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Run_btn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CopyrightTag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Settings_lbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RatesBox
        '
        Me.RatesBox.Controls.Add(Me.PressEnter_lbl)
        Me.RatesBox.Controls.Add(Me.RateBox)
        Me.RatesBox.Controls.Add(Me.PictureBox5)
        Me.RatesBox.Controls.Add(Me.Rates_Box)
        Me.RatesBox.Controls.Add(Me.ThirdRate)
        Me.RatesBox.Controls.Add(Me.Rates_Num)
        Me.RatesBox.Controls.Add(Me.SecondRate)
        Me.RatesBox.Controls.Add(Me.FirstRate)
        Me.RatesBox.Location = New System.Drawing.Point(12, 133)
        Me.RatesBox.Name = "RatesBox"
        Me.RatesBox.Size = New System.Drawing.Size(292, 383)
        Me.RatesBox.TabIndex = 1
        Me.RatesBox.TabStop = False
        '
        'PressEnter_lbl
        '
        Me.PressEnter_lbl.Image = My.Resources.Resources.Press_enter
        Me.PressEnter_lbl.Location = New System.Drawing.Point(19, 227)
        Me.PressEnter_lbl.Name = "PressEnter_lbl"
        Me.PressEnter_lbl.Size = New System.Drawing.Size(256, 26)
        Me.PressEnter_lbl.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PressEnter_lbl.TabIndex = 8
        Me.PressEnter_lbl.TabStop = False
        '
        'RateBox
        '
        Me.RateBox.Cursor = System.Windows.Forms.Cursors.Cross
        Me.RateBox.Location = New System.Drawing.Point(19, 256)
        Me.RateBox.Name = "RateBox"
        Me.RateBox.Size = New System.Drawing.Size(256, 116)
        Me.RateBox.TabIndex = 7
        Me.RateBox.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.psionic_rates
        Me.PictureBox5.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(148, 32)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox5.TabIndex = 5
        Me.PictureBox5.TabStop = False
        '
        'Rates_Box
        '
        Me.Rates_Box.Location = New System.Drawing.Point(32, 446)
        Me.Rates_Box.Name = "Rates_Box"
        Me.Rates_Box.Size = New System.Drawing.Size(236, 100)
        Me.Rates_Box.TabIndex = 4
        Me.Rates_Box.TabStop = False
        '
        'ThirdRate
        '
        Me.ThirdRate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ThirdRate.Image = My.Resources.Resources.Third_Rate
        Me.ThirdRate.Location = New System.Drawing.Point(71, 171)
        Me.ThirdRate.Name = "ThirdRate"
        Me.ThirdRate.Size = New System.Drawing.Size(149, 50)
        Me.ThirdRate.TabIndex = 3
        Me.ThirdRate.TabStop = False
        '
        'Rates_Num
        '
        Me.Rates_Num.BackColor = System.Drawing.Color.Black
        Me.Rates_Num.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Rates_Num.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Rates_Num.Location = New System.Drawing.Point(177, 22)
        Me.Rates_Num.Name = "Rates_Num"
        Me.Rates_Num.Size = New System.Drawing.Size(100, 29)
        Me.Rates_Num.TabIndex = 6
        Me.Rates_Num.Text = "000"
        '
        'SecondRate
        '
        Me.SecondRate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SecondRate.Image = My.Resources.Resources.Second_Rate
        Me.SecondRate.Location = New System.Drawing.Point(71, 114)
        Me.SecondRate.Name = "SecondRate"
        Me.SecondRate.Size = New System.Drawing.Size(149, 50)
        Me.SecondRate.TabIndex = 2
        Me.SecondRate.TabStop = False
        '
        'FirstRate
        '
        Me.FirstRate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FirstRate.Image = My.Resources.Resources.First_Rate
        Me.FirstRate.Location = New System.Drawing.Point(71, 57)
        Me.FirstRate.Name = "FirstRate"
        Me.FirstRate.Size = New System.Drawing.Size(149, 50)
        Me.FirstRate.TabIndex = 1
        Me.FirstRate.TabStop = False
        '
        'SpeedBar
        '
        Me.SpeedBar.Location = New System.Drawing.Point(12, 564)
        Me.SpeedBar.Minimum = 1
        Me.SpeedBar.Name = "SpeedBar"
        Me.SpeedBar.Size = New System.Drawing.Size(201, 45)
        Me.SpeedBar.TabIndex = 7
        Me.SpeedBar.Value = 1
        '
        'Rates_Main_lbl
        '
        Me.Rates_Main_lbl.AutoSize = True
        Me.Rates_Main_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rates_Main_lbl.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Rates_Main_lbl.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Rates_Main_lbl.Location = New System.Drawing.Point(592, 624)
        Me.Rates_Main_lbl.Name = "Rates_Main_lbl"
        Me.Rates_Main_lbl.Size = New System.Drawing.Size(71, 37)
        Me.Rates_Main_lbl.TabIndex = 10
        Me.Rates_Main_lbl.Text = "000"
        '
        'TargetBox
        '
        Me.TargetBox.Controls.Add(Me.PictureBox37)
        Me.TargetBox.Controls.Add(Me.PictureBox10)
        Me.TargetBox.Controls.Add(Me.Photo_Opacity)
        Me.TargetBox.Controls.Add(Me.Target_Photo2)
        Me.TargetBox.Controls.Add(Me.Settings_btn)
        Me.TargetBox.Controls.Add(Me.PictureBox9)
        Me.TargetBox.Controls.Add(Me.PictureBox8)
        Me.TargetBox.Location = New System.Drawing.Point(12, 139)
        Me.TargetBox.Name = "TargetBox"
        Me.TargetBox.Size = New System.Drawing.Size(292, 383)
        Me.TargetBox.TabIndex = 12
        Me.TargetBox.TabStop = False
        '
        'PictureBox37
        '
        Me.PictureBox37.Image = My.Resources.Resources.SETTINGS
        Me.PictureBox37.Location = New System.Drawing.Point(214, 286)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(72, 18)
        Me.PictureBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox37.TabIndex = 23
        Me.PictureBox37.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.OPACITY
        Me.PictureBox10.Location = New System.Drawing.Point(7, 306)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(200, 28)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox10.TabIndex = 4
        Me.PictureBox10.TabStop = False
        '
        'Photo_Opacity
        '
        Me.Photo_Opacity.LargeChange = 10
        Me.Photo_Opacity.Location = New System.Drawing.Point(4, 331)
        Me.Photo_Opacity.Maximum = 100
        Me.Photo_Opacity.Name = "Photo_Opacity"
        Me.Photo_Opacity.Size = New System.Drawing.Size(201, 45)
        Me.Photo_Opacity.SmallChange = 10
        Me.Photo_Opacity.TabIndex = 3
        Me.Photo_Opacity.TickFrequency = 10
        Me.Photo_Opacity.Value = 50
        '
        'Target_Photo2
        '
        Me.Target_Photo2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Target_Photo2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Target_Photo2.Location = New System.Drawing.Point(50, 80)
        Me.Target_Photo2.Name = "Target_Photo2"
        Me.Target_Photo2.Size = New System.Drawing.Size(200, 200)
        Me.Target_Photo2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Target_Photo2.TabIndex = 2
        Me.Target_Photo2.TabStop = False
        '
        'Settings_btn
        '
        Me.Settings_btn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Settings_btn.Image = My.Resources.Resources.Setttings_btn1
        Me.Settings_btn.Location = New System.Drawing.Point(219, 306)
        Me.Settings_btn.Name = "Settings_btn"
        Me.Settings_btn.Size = New System.Drawing.Size(63, 70)
        Me.Settings_btn.TabIndex = 22
        Me.Settings_btn.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.Click_to_select
        Me.PictureBox9.Location = New System.Drawing.Point(19, 50)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(256, 24)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox9.TabIndex = 1
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.TARGET
        Me.PictureBox8.Location = New System.Drawing.Point(19, 21)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(256, 29)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox8.TabIndex = 0
        Me.PictureBox8.TabStop = False
        '
        'LBRPBox
        '
        Me.LBRPBox.Controls.Add(Me.LBRP_btn)
        Me.LBRPBox.Controls.Add(Me.PictureBox12)
        Me.LBRPBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.LBRPBox.ForeColor = System.Drawing.Color.White
        Me.LBRPBox.Location = New System.Drawing.Point(14, 603)
        Me.LBRPBox.Name = "LBRPBox"
        Me.LBRPBox.Size = New System.Drawing.Size(290, 88)
        Me.LBRPBox.TabIndex = 18
        Me.LBRPBox.TabStop = False
        Me.LBRPBox.Text = "LBRP"
        '
        'LBRP_btn
        '
        Me.LBRP_btn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LBRP_btn.Image = My.Resources.Resources.Perform_LBRP
        Me.LBRP_btn.Location = New System.Drawing.Point(17, 19)
        Me.LBRP_btn.Name = "LBRP_btn"
        Me.LBRP_btn.Size = New System.Drawing.Size(256, 23)
        Me.LBRP_btn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LBRP_btn.TabIndex = 15
        Me.LBRP_btn.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox12.Image = My.Resources.Resources.LBRP_settings_small
        Me.PictureBox12.Location = New System.Drawing.Point(17, 48)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(256, 27)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox12.TabIndex = 16
        Me.PictureBox12.TabStop = False
        '
        'ColorsBox
        '
        Me.ColorsBox.Controls.Add(Me.Spirit_clr)
        Me.ColorsBox.Controls.Add(Me.Air_clr)
        Me.ColorsBox.Controls.Add(Me.Fire_clr)
        Me.ColorsBox.Controls.Add(Me.Water_clr)
        Me.ColorsBox.Controls.Add(Me.Earth_clr)
        Me.ColorsBox.Controls.Add(Me.Zaphkie_clr)
        Me.ColorsBox.Controls.Add(Me.Zadkiel_clr)
        Me.ColorsBox.Controls.Add(Me.Camaiel_clr)
        Me.ColorsBox.Controls.Add(Me.Haniel_clr)
        Me.ColorsBox.Controls.Add(Me.Raphael_clr)
        Me.ColorsBox.Controls.Add(Me.Gabriel_clr)
        Me.ColorsBox.Controls.Add(Me.Michael_clr)
        Me.ColorsBox.Controls.Add(Me.PictureBox27)
        Me.ColorsBox.Controls.Add(Me.PictureBox26)
        Me.ColorsBox.Controls.Add(Me.PictureBox25)
        Me.ColorsBox.Controls.Add(Me.PictureBox24)
        Me.ColorsBox.Controls.Add(Me.PictureBox23)
        Me.ColorsBox.Controls.Add(Me.PictureBox22)
        Me.ColorsBox.Controls.Add(Me.PictureBox21)
        Me.ColorsBox.Controls.Add(Me.PictureBox20)
        Me.ColorsBox.Controls.Add(Me.PictureBox19)
        Me.ColorsBox.Controls.Add(Me.PictureBox18)
        Me.ColorsBox.Controls.Add(Me.PictureBox17)
        Me.ColorsBox.Controls.Add(Me.PictureBox16)
        Me.ColorsBox.Controls.Add(Me.PictureBox14)
        Me.ColorsBox.Location = New System.Drawing.Point(12, 145)
        Me.ColorsBox.Name = "ColorsBox"
        Me.ColorsBox.Size = New System.Drawing.Size(292, 383)
        Me.ColorsBox.TabIndex = 19
        Me.ColorsBox.TabStop = False
        '
        'Spirit_clr
        '
        Me.Spirit_clr.BackColor = System.Drawing.Color.White
        Me.Spirit_clr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Spirit_clr.Location = New System.Drawing.Point(126, 347)
        Me.Spirit_clr.Name = "Spirit_clr"
        Me.Spirit_clr.Size = New System.Drawing.Size(152, 26)
        Me.Spirit_clr.TabIndex = 24
        '
        'Air_clr
        '
        Me.Air_clr.BackColor = System.Drawing.Color.Yellow
        Me.Air_clr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Air_clr.Location = New System.Drawing.Point(126, 319)
        Me.Air_clr.Name = "Air_clr"
        Me.Air_clr.Size = New System.Drawing.Size(152, 26)
        Me.Air_clr.TabIndex = 23
        '
        'Fire_clr
        '
        Me.Fire_clr.BackColor = System.Drawing.Color.Red
        Me.Fire_clr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Fire_clr.Location = New System.Drawing.Point(126, 291)
        Me.Fire_clr.Name = "Fire_clr"
        Me.Fire_clr.Size = New System.Drawing.Size(152, 26)
        Me.Fire_clr.TabIndex = 22
        '
        'Water_clr
        '
        Me.Water_clr.BackColor = System.Drawing.Color.Blue
        Me.Water_clr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Water_clr.Location = New System.Drawing.Point(125, 263)
        Me.Water_clr.Name = "Water_clr"
        Me.Water_clr.Size = New System.Drawing.Size(152, 26)
        Me.Water_clr.TabIndex = 21
        '
        'Earth_clr
        '
        Me.Earth_clr.BackColor = System.Drawing.Color.Green
        Me.Earth_clr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Earth_clr.Location = New System.Drawing.Point(125, 235)
        Me.Earth_clr.Name = "Earth_clr"
        Me.Earth_clr.Size = New System.Drawing.Size(152, 26)
        Me.Earth_clr.TabIndex = 20
        '
        'Zaphkie_clr
        '
        Me.Zaphkie_clr.BackColor = System.Drawing.Color.RoyalBlue
        Me.Zaphkie_clr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Zaphkie_clr.Location = New System.Drawing.Point(124, 198)
        Me.Zaphkie_clr.Name = "Zaphkie_clr"
        Me.Zaphkie_clr.Size = New System.Drawing.Size(152, 26)
        Me.Zaphkie_clr.TabIndex = 19
        '
        'Zadkiel_clr
        '
        Me.Zadkiel_clr.BackColor = System.Drawing.Color.Orchid
        Me.Zadkiel_clr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Zadkiel_clr.Location = New System.Drawing.Point(124, 172)
        Me.Zadkiel_clr.Name = "Zadkiel_clr"
        Me.Zadkiel_clr.Size = New System.Drawing.Size(152, 24)
        Me.Zadkiel_clr.TabIndex = 18
        '
        'Camaiel_clr
        '
        Me.Camaiel_clr.BackColor = System.Drawing.Color.Coral
        Me.Camaiel_clr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Camaiel_clr.Location = New System.Drawing.Point(124, 146)
        Me.Camaiel_clr.Name = "Camaiel_clr"
        Me.Camaiel_clr.Size = New System.Drawing.Size(152, 24)
        Me.Camaiel_clr.TabIndex = 17
        '
        'Haniel_clr
        '
        Me.Haniel_clr.BackColor = System.Drawing.Color.Lime
        Me.Haniel_clr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Haniel_clr.Location = New System.Drawing.Point(124, 117)
        Me.Haniel_clr.Name = "Haniel_clr"
        Me.Haniel_clr.Size = New System.Drawing.Size(152, 27)
        Me.Haniel_clr.TabIndex = 16
        '
        'Raphael_clr
        '
        Me.Raphael_clr.BackColor = System.Drawing.Color.DarkOrange
        Me.Raphael_clr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Raphael_clr.Location = New System.Drawing.Point(124, 91)
        Me.Raphael_clr.Name = "Raphael_clr"
        Me.Raphael_clr.Size = New System.Drawing.Size(152, 24)
        Me.Raphael_clr.TabIndex = 15
        '
        'Gabriel_clr
        '
        Me.Gabriel_clr.BackColor = System.Drawing.Color.Turquoise
        Me.Gabriel_clr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Gabriel_clr.Location = New System.Drawing.Point(124, 66)
        Me.Gabriel_clr.Name = "Gabriel_clr"
        Me.Gabriel_clr.Size = New System.Drawing.Size(152, 23)
        Me.Gabriel_clr.TabIndex = 14
        '
        'Michael_clr
        '
        Me.Michael_clr.BackColor = System.Drawing.Color.Gold
        Me.Michael_clr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Michael_clr.Location = New System.Drawing.Point(124, 41)
        Me.Michael_clr.Name = "Michael_clr"
        Me.Michael_clr.Size = New System.Drawing.Size(152, 23)
        Me.Michael_clr.TabIndex = 13
        '
        'PictureBox27
        '
        Me.PictureBox27.Image = My.Resources.Resources.SPIRIT
        Me.PictureBox27.Location = New System.Drawing.Point(6, 352)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(100, 19)
        Me.PictureBox27.TabIndex = 12
        Me.PictureBox27.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.Image = My.Resources.Resources.AIR
        Me.PictureBox26.Location = New System.Drawing.Point(6, 325)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(100, 20)
        Me.PictureBox26.TabIndex = 11
        Me.PictureBox26.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.Image = My.Resources.Resources.FIRE
        Me.PictureBox25.Location = New System.Drawing.Point(7, 300)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(100, 21)
        Me.PictureBox25.TabIndex = 10
        Me.PictureBox25.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.Image = My.Resources.Resources.WATER
        Me.PictureBox24.Location = New System.Drawing.Point(4, 270)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(100, 27)
        Me.PictureBox24.TabIndex = 9
        Me.PictureBox24.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.Image = My.Resources.Resources.EARTH
        Me.PictureBox23.Location = New System.Drawing.Point(6, 241)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(100, 22)
        Me.PictureBox23.TabIndex = 8
        Me.PictureBox23.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.Image = My.Resources.Resources.ZAPHKIE
        Me.PictureBox22.Location = New System.Drawing.Point(7, 204)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(100, 26)
        Me.PictureBox22.TabIndex = 7
        Me.PictureBox22.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = My.Resources.Resources.ZADKIEL
        Me.PictureBox21.Location = New System.Drawing.Point(7, 177)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(100, 24)
        Me.PictureBox21.TabIndex = 6
        Me.PictureBox21.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = My.Resources.Resources.CAMAIEL
        Me.PictureBox20.Location = New System.Drawing.Point(7, 150)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(100, 24)
        Me.PictureBox20.TabIndex = 5
        Me.PictureBox20.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = My.Resources.Resources.HANIEL
        Me.PictureBox19.Location = New System.Drawing.Point(7, 120)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(100, 27)
        Me.PictureBox19.TabIndex = 4
        Me.PictureBox19.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = My.Resources.Resources.raphael
        Me.PictureBox18.Location = New System.Drawing.Point(6, 92)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(100, 24)
        Me.PictureBox18.TabIndex = 3
        Me.PictureBox18.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = My.Resources.Resources.GABRIEL
        Me.PictureBox17.Location = New System.Drawing.Point(6, 66)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(100, 22)
        Me.PictureBox17.TabIndex = 2
        Me.PictureBox17.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = My.Resources.Resources.michael
        Me.PictureBox16.Location = New System.Drawing.Point(6, 39)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(100, 27)
        Me.PictureBox16.TabIndex = 1
        Me.PictureBox16.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = My.Resources.Resources.color_lbl
        Me.PictureBox14.Location = New System.Drawing.Point(16, 12)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(261, 24)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox14.TabIndex = 0
        Me.PictureBox14.TabStop = False
        '
        'Run_Timer
        '
        '
        'LBRP_Timer
        '
        '
        'LBRP_Settings
        '
        Me.LBRP_Settings.Controls.Add(Me.LBRP_ok)
        Me.LBRP_Settings.Controls.Add(Me.Archangels_Invocation)
        Me.LBRP_Settings.Controls.Add(Me.PictureBox32)
        Me.LBRP_Settings.Controls.Add(Me.Invocation_North)
        Me.LBRP_Settings.Controls.Add(Me.Invocation_West)
        Me.LBRP_Settings.Controls.Add(Me.Invocation_South)
        Me.LBRP_Settings.Controls.Add(Me.Invocation_East)
        Me.LBRP_Settings.Controls.Add(Me.PictureBox31)
        Me.LBRP_Settings.Controls.Add(Me.PictureBox30)
        Me.LBRP_Settings.Controls.Add(Me.PictureBox29)
        Me.LBRP_Settings.Controls.Add(Me.PictureBox28)
        Me.LBRP_Settings.Controls.Add(Me.Qabalistic_Cross)
        Me.LBRP_Settings.Controls.Add(Me.PictureBox7)
        Me.LBRP_Settings.Controls.Add(Me.PictureBox2)
        Me.LBRP_Settings.Location = New System.Drawing.Point(324, 139)
        Me.LBRP_Settings.Name = "LBRP_Settings"
        Me.LBRP_Settings.Size = New System.Drawing.Size(612, 463)
        Me.LBRP_Settings.TabIndex = 21
        Me.LBRP_Settings.TabStop = False
        '
        'LBRP_ok
        '
        Me.LBRP_ok.Image = My.Resources.Resources.OK
        Me.LBRP_ok.Location = New System.Drawing.Point(424, 419)
        Me.LBRP_ok.Name = "LBRP_ok"
        Me.LBRP_ok.Size = New System.Drawing.Size(167, 37)
        Me.LBRP_ok.TabIndex = 13
        Me.LBRP_ok.UseVisualStyleBackColor = True
        '
        'Archangels_Invocation
        '
        Me.Archangels_Invocation.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Archangels_Invocation.Location = New System.Drawing.Point(6, 310)
        Me.Archangels_Invocation.Multiline = True
        Me.Archangels_Invocation.Name = "Archangels_Invocation"
        Me.Archangels_Invocation.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Archangels_Invocation.Size = New System.Drawing.Size(600, 103)
        Me.Archangels_Invocation.TabIndex = 12
        '
        'PictureBox32
        '
        Me.PictureBox32.Image = My.Resources.Resources.Invocation_Archangels
        Me.PictureBox32.Location = New System.Drawing.Point(6, 284)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(600, 20)
        Me.PictureBox32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox32.TabIndex = 11
        Me.PictureBox32.TabStop = False
        '
        'Invocation_North
        '
        Me.Invocation_North.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Invocation_North.Location = New System.Drawing.Point(275, 252)
        Me.Invocation_North.Name = "Invocation_North"
        Me.Invocation_North.Size = New System.Drawing.Size(331, 26)
        Me.Invocation_North.TabIndex = 10
        '
        'Invocation_West
        '
        Me.Invocation_West.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Invocation_West.Location = New System.Drawing.Point(275, 221)
        Me.Invocation_West.Name = "Invocation_West"
        Me.Invocation_West.Size = New System.Drawing.Size(331, 26)
        Me.Invocation_West.TabIndex = 9
        '
        'Invocation_South
        '
        Me.Invocation_South.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Invocation_South.Location = New System.Drawing.Point(275, 189)
        Me.Invocation_South.Name = "Invocation_South"
        Me.Invocation_South.Size = New System.Drawing.Size(331, 26)
        Me.Invocation_South.TabIndex = 8
        '
        'Invocation_East
        '
        Me.Invocation_East.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Invocation_East.Location = New System.Drawing.Point(275, 158)
        Me.Invocation_East.Name = "Invocation_East"
        Me.Invocation_East.Size = New System.Drawing.Size(331, 26)
        Me.Invocation_East.TabIndex = 7
        '
        'PictureBox31
        '
        Me.PictureBox31.Image = My.Resources.Resources.Invocation_North
        Me.PictureBox31.Location = New System.Drawing.Point(6, 258)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(250, 20)
        Me.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox31.TabIndex = 6
        Me.PictureBox31.TabStop = False
        '
        'PictureBox30
        '
        Me.PictureBox30.Image = My.Resources.Resources.Invocation_West
        Me.PictureBox30.Location = New System.Drawing.Point(6, 227)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(250, 20)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox30.TabIndex = 5
        Me.PictureBox30.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.Image = My.Resources.Resources.Invocation_South
        Me.PictureBox29.Location = New System.Drawing.Point(6, 195)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(250, 20)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox29.TabIndex = 4
        Me.PictureBox29.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.Image = My.Resources.Resources.Invocation_East
        Me.PictureBox28.Location = New System.Drawing.Point(6, 164)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(250, 20)
        Me.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox28.TabIndex = 3
        Me.PictureBox28.TabStop = False
        '
        'Qabalistic_Cross
        '
        Me.Qabalistic_Cross.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Qabalistic_Cross.Location = New System.Drawing.Point(6, 69)
        Me.Qabalistic_Cross.Multiline = True
        Me.Qabalistic_Cross.Name = "Qabalistic_Cross"
        Me.Qabalistic_Cross.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Qabalistic_Cross.Size = New System.Drawing.Size(600, 81)
        Me.Qabalistic_Cross.TabIndex = 2
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.Qabalistic_Cross
        Me.PictureBox7.Location = New System.Drawing.Point(6, 43)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(600, 23)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox7.TabIndex = 1
        Me.PictureBox7.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.LBRP_Settings
        Me.PictureBox2.Location = New System.Drawing.Point(6, 13)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(600, 29)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'Run_Settings
        '
        Me.Run_Settings.Controls.Add(Me.WishText)
        Me.Run_Settings.Controls.Add(Me.PictureBox36)
        Me.Run_Settings.Controls.Add(Me.EnochianPhonetic)
        Me.Run_Settings.Controls.Add(Me.EnochianText)
        Me.Run_Settings.Controls.Add(Me.PictureBox35)
        Me.Run_Settings.Controls.Add(Me.PictureBox34)
        Me.Run_Settings.Controls.Add(Me.EnochianKey)
        Me.Run_Settings.Controls.Add(Me.PictureBox33)
        Me.Run_Settings.Controls.Add(Me.Button1)
        Me.Run_Settings.Controls.Add(Me.PictureBox39)
        Me.Run_Settings.Location = New System.Drawing.Point(324, 139)
        Me.Run_Settings.Name = "Run_Settings"
        Me.Run_Settings.Size = New System.Drawing.Size(612, 463)
        Me.Run_Settings.TabIndex = 22
        Me.Run_Settings.TabStop = False
        '
        'WishText
        '
        Me.WishText.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.WishText.Location = New System.Drawing.Point(103, 282)
        Me.WishText.Multiline = True
        Me.WishText.Name = "WishText"
        Me.WishText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.WishText.Size = New System.Drawing.Size(497, 82)
        Me.WishText.TabIndex = 21
        '
        'PictureBox36
        '
        Me.PictureBox36.Image = My.Resources.Resources.wish
        Me.PictureBox36.Location = New System.Drawing.Point(20, 304)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(62, 30)
        Me.PictureBox36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox36.TabIndex = 20
        Me.PictureBox36.TabStop = False
        '
        'EnochianPhonetic
        '
        Me.EnochianPhonetic.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.EnochianPhonetic.Location = New System.Drawing.Point(319, 121)
        Me.EnochianPhonetic.Multiline = True
        Me.EnochianPhonetic.Name = "EnochianPhonetic"
        Me.EnochianPhonetic.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.EnochianPhonetic.Size = New System.Drawing.Size(281, 157)
        Me.EnochianPhonetic.TabIndex = 19
        '
        'EnochianText
        '
        Me.EnochianText.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.EnochianText.Location = New System.Drawing.Point(14, 121)
        Me.EnochianText.Multiline = True
        Me.EnochianText.Name = "EnochianText"
        Me.EnochianText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.EnochianText.Size = New System.Drawing.Size(299, 157)
        Me.EnochianText.TabIndex = 18
        '
        'PictureBox35
        '
        Me.PictureBox35.Image = My.Resources.Resources.Enochian_Key_Phonetic
        Me.PictureBox35.Location = New System.Drawing.Point(341, 84)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(250, 30)
        Me.PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox35.TabIndex = 17
        Me.PictureBox35.TabStop = False
        '
        'PictureBox34
        '
        Me.PictureBox34.Image = My.Resources.Resources.clavorum
        Me.PictureBox34.Location = New System.Drawing.Point(6, 80)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(299, 34)
        Me.PictureBox34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox34.TabIndex = 16
        Me.PictureBox34.TabStop = False
        '
        'EnochianKey
        '
        Me.EnochianKey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EnochianKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EnochianKey.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.EnochianKey.FormattingEnabled = True
        Me.EnochianKey.Items.AddRange(New Object() {"I CALL", "II CALL", "III CALL", "IV CALL", "V CALL", "VI CALL", "VII CALL", "VIII CALL", "IX CALL", "X CALL", "XI CALL", "XII CALL", "XIII CALL", "XIV CALL", "XV CALL", "XVI CALL", "XVII CALL", "XVIII CALL", "CALL OF THE FIRST ÆTHYR OR LIL", "CALL OF THE SECOND ÆTHYR OR ARN", "CALL OF THE THIRD ÆTHYR OR ZOM", "CALL OF THE FOURTH ÆTHYR OR PAZ", "CALL OF THE FIFTH ÆTHYR OR LIT", "CALL OF THE SIXTH ÆTHYR OR MAZ", "CALL OF THE SEVENTH ÆTHYR OR DEO", "CALL OF THE EIGHTH ÆTHYR OR ZID", "CALL OF THE NINTH ÆTHYR OR ZIP", "CALL OF THE TENTH ÆTHYR OR ZAX", "CALL OF THE ELEVENTH ÆTHYR OR ICH", "CALL OF THE TWELFTH ÆTHYR OR LOE", "CALL OF THE THIRTEENTH ÆTHYR OR ZIM", "CALL OF THE FOURTEENTH ÆTHYR OR VTA", "CALL OF THE FIFTEENTH ÆTHYR OR OXO", "CALL OF THE SIXTEENTH ÆTHYR OR LEA", "CALL OF THE SEVENTEENTH ÆTHYR  OR TAN", "CALL OF THE EIGHTEENTH ÆTHYR OR ZEN", "CALL OF THE NINETEENTH ÆTHYR OR POP", "CALL OF THE TWENTIETH ÆTHYR OR CHR", "CALL OF THE TWENTY-FIRST ÆTHYR OR ASP", "CALL OF THE TWENTY-SECOND ÆTHYR OR LIN", "CALL OF THE TWENTY-THIRD ÆTHYR OR TOR", "CALL OF THE TWENTY-FOURTH ÆTHYR OR NIA", "CALL OF THE TWENTY-FIFTH ÆTHYR OR VTI", "CALL OF THE TWENTY-SIXTH ÆTHYR OR DES", "CALL OF THE TWENTY-SEVENTH ÆTHYR OR ZAA", "CALL OF THE TWENTY-EIGHTH ÆTHYR OR BAG", "CALL OF THE TWENTY-NINTH  ÆTHYR OR RII", "CALL OF THE THIRTIETH ÆTHYR OR TEX", "LAST CALL"})
        Me.EnochianKey.Location = New System.Drawing.Point(220, 45)
        Me.EnochianKey.Name = "EnochianKey"
        Me.EnochianKey.Size = New System.Drawing.Size(386, 26)
        Me.EnochianKey.TabIndex = 15
        '
        'PictureBox33
        '
        Me.PictureBox33.Image = My.Resources.Resources.Select_Enochian_Key
        Me.PictureBox33.Location = New System.Drawing.Point(6, 43)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(218, 31)
        Me.PictureBox33.TabIndex = 14
        Me.PictureBox33.TabStop = False
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button1.Location = New System.Drawing.Point(433, 417)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(167, 37)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox39
        '
        Me.PictureBox39.Image = My.Resources.Resources.run_settings_big
        Me.PictureBox39.Location = New System.Drawing.Point(6, 9)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(600, 29)
        Me.PictureBox39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox39.TabIndex = 0
        Me.PictureBox39.TabStop = False
        '
        'BossBtn
        '
        Me.BossBtn.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.BossBtn.Location = New System.Drawing.Point(810, 629)
        Me.BossBtn.Name = "BossBtn"
        Me.BossBtn.Size = New System.Drawing.Size(126, 32)
        Me.BossBtn.TabIndex = 23
        Me.BossBtn.Text = "BOSS KEY"
        Me.BossBtn.UseVisualStyleBackColor = True
        '
        'HelpBtn
        '
        Me.HelpBtn.Image = My.Resources.Resources.Help_01
        Me.HelpBtn.Location = New System.Drawing.Point(863, 590)
        Me.HelpBtn.Name = "HelpBtn"
        Me.HelpBtn.Size = New System.Drawing.Size(73, 33)
        Me.HelpBtn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.HelpBtn.TabIndex = 24
        Me.HelpBtn.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox13.Image = My.Resources.Resources.SETTARGET
        Me.PictureBox13.Location = New System.Drawing.Point(310, 12)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(175, 68)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox13.TabIndex = 17
        Me.PictureBox13.TabStop = False
        '
        'OnOff
        '
        Me.OnOff.Image = My.Resources.Resources.power_black
        Me.OnOff.Location = New System.Drawing.Point(823, 12)
        Me.OnOff.Name = "OnOff"
        Me.OnOff.Size = New System.Drawing.Size(113, 114)
        Me.OnOff.TabIndex = 4
        Me.OnOff.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox15.Image = My.Resources.Resources.setcolors
        Me.PictureBox15.Location = New System.Drawing.Point(310, 86)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(82, 78)
        Me.PictureBox15.TabIndex = 20
        Me.PictureBox15.TabStop = False
        '
        'BottomSeal
        '
        Me.BottomSeal.Image = My.Resources.Resources.bottombmp
        Me.BottomSeal.Location = New System.Drawing.Point(314, 15)
        Me.BottomSeal.Name = "BottomSeal"
        Me.BottomSeal.Size = New System.Drawing.Size(605, 599)
        Me.BottomSeal.TabIndex = 12
        Me.BottomSeal.TabStop = False
        '
        'TopSeal
        '
        Me.TopSeal.BackColor = System.Drawing.Color.Transparent
        Me.TopSeal.Image = My.Resources.Resources.top_SDA
        Me.TopSeal.Location = New System.Drawing.Point(319, -128)
        Me.TopSeal.Name = "TopSeal"
        Me.TopSeal.Size = New System.Drawing.Size(605, 599)
        Me.TopSeal.TabIndex = 13
        Me.TopSeal.TabStop = False
        '
        'Target_Photo
        '
        Me.Target_Photo.Location = New System.Drawing.Point(374, 249)
        Me.Target_Photo.Name = "Target_Photo"
        Me.Target_Photo.Size = New System.Drawing.Size(200, 200)
        Me.Target_Photo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Target_Photo.TabIndex = 14
        Me.Target_Photo.TabStop = False
        '
        'Rates_btn
        '
        Me.Rates_btn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rates_btn.Image = My.Resources.Resources.setrates
        Me.Rates_btn.Location = New System.Drawing.Point(681, 629)
        Me.Rates_btn.Name = "Rates_btn"
        Me.Rates_btn.Size = New System.Drawing.Size(100, 32)
        Me.Rates_btn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Rates_btn.TabIndex = 11
        Me.Rates_btn.TabStop = False
        '
        'Run_btn
        '
        Me.Run_btn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Run_btn.Image = My.Resources.Resources.play_btn
        Me.Run_btn.Location = New System.Drawing.Point(231, 538)
        Me.Run_btn.Name = "Run_btn"
        Me.Run_btn.Size = New System.Drawing.Size(64, 64)
        Me.Run_btn.TabIndex = 9
        Me.Run_btn.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.speed
        Me.PictureBox6.Location = New System.Drawing.Point(31, 538)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(135, 33)
        Me.PictureBox6.TabIndex = 8
        Me.PictureBox6.TabStop = False
        '
        'CopyrightTag
        '
        Me.CopyrightTag.Image = My.Resources.Resources.copyright
        Me.CopyrightTag.Location = New System.Drawing.Point(344, 667)
        Me.CopyrightTag.Name = "CopyrightTag"
        Me.CopyrightTag.Size = New System.Drawing.Size(555, 24)
        Me.CopyrightTag.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.CopyrightTag.TabIndex = 3
        Me.CopyrightTag.TabStop = False
        '
        'Settings_lbl
        '
        Me.Settings_lbl.Image = My.Resources.Resources.SETTINGS
        Me.Settings_lbl.Location = New System.Drawing.Point(110, 106)
        Me.Settings_lbl.Name = "Settings_lbl"
        Me.Settings_lbl.Size = New System.Drawing.Size(103, 21)
        Me.Settings_lbl.TabIndex = 2
        Me.Settings_lbl.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.John_Dee
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(292, 87)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Image = My.Resources.Resources.psionic_rates
        Me.PictureBox4.Location = New System.Drawing.Point(427, 629)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(149, 32)
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'WishLabel
        '
        Me.WishLabel.AutoSize = True
        Me.WishLabel.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.WishLabel.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.WishLabel.Location = New System.Drawing.Point(23, 157)
        Me.WishLabel.Name = "WishLabel"
        Me.WishLabel.Size = New System.Drawing.Size(0, 22)
        Me.WishLabel.TabIndex = 25
        Me.WishLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(948, 698)
        Me.ControlBox = False
        Me.Controls.Add(Me.BossBtn)
        Me.Controls.Add(Me.Run_Settings)
        Me.Controls.Add(Me.LBRP_Settings)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.OnOff)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.TopSeal)
        Me.Controls.Add(Me.LBRPBox)
        Me.Controls.Add(Me.Target_Photo)
        Me.Controls.Add(Me.Rates_btn)
        Me.Controls.Add(Me.Rates_Main_lbl)
        Me.Controls.Add(Me.Run_btn)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.SpeedBar)
        Me.Controls.Add(Me.CopyrightTag)
        Me.Controls.Add(Me.Settings_lbl)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.TargetBox)
        Me.Controls.Add(Me.RatesBox)
        Me.Controls.Add(Me.ColorsBox)
        Me.Controls.Add(Me.WishLabel)
        Me.Controls.Add(Me.HelpBtn)
        Me.Controls.Add(Me.BottomSeal)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.RatesBox.ResumeLayout(False)
        Me.RatesBox.PerformLayout()
        CType(Me.PressEnter_lbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThirdRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SecondRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirstRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpeedBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TargetBox.ResumeLayout(False)
        Me.TargetBox.PerformLayout()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Photo_Opacity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Target_Photo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Settings_btn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LBRPBox.ResumeLayout(False)
        CType(Me.LBRP_btn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ColorsBox.ResumeLayout(False)
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LBRP_Settings.ResumeLayout(False)
        Me.LBRP_Settings.PerformLayout()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Run_Settings.ResumeLayout(False)
        Me.Run_Settings.PerformLayout()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HelpBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OnOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomSeal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopSeal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Target_Photo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rates_btn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Run_btn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CopyrightTag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Settings_lbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
