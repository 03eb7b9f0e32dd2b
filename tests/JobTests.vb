Imports System.IO
Imports System.Reflection

''' <summary>
''' One test for each job the program offers, through the program as My.Application starts it.
''' </summary>
Public Class JobTests

    Private Shared Function Pixel(ByVal Picture As PictureBox, Optional ByVal X As Integer = 0, Optional ByVal Y As Integer = 0) As Color
        Return CType(Picture.Image, Bitmap).GetPixel(X, Y)
    End Function

    <Fact>
    Public Sub Start_FillsTheFirstCallAndTheLbrpTexts()
        Dim Main = Ui.Main()
        Ui.Run(Sub()
                   Assert.True(Main.TargetBox.Visible)
                   Assert.StartsWith("OL SONF VORSG", Main.EnochianText.Text)
                   Assert.StartsWith("Ol sonuf vaoresaji", Main.EnochianPhonetic.Text)
                   Assert.Equal("Yeh-ho-vah", Main.Invocation_East.Text)
                   Assert.StartsWith("Unto Thee", Main.Qabalistic_Cross.Text)
                   Assert.Equal(Main.Spirit_clr.BackColor.ToArgb(), Pixel(Main.BottomSeal, 274, 367).ToArgb())
               End Sub)
    End Sub

    <Fact>
    Public Sub TargetPhoto_ShowsThePictureChosenAndKeepsItForAFileThatIsNoPicture()
        Dim Main = Ui.Main()
        Dim Photo As String = Path.Combine(Path.GetTempPath(), "target.png")
        Dim Text As String = Path.Combine(Path.GetTempPath(), "target.txt")
        Using Red As New Bitmap(4, 4)
            Red.SetPixel(0, 0, Color.Red)
            Red.Save(Photo)
        End Using
        File.WriteAllText(Text, "no picture")
        Ui.Run(Sub() Main.Photo_Opacity.Value = 50)

        Ui.Post(Sub() Ui.Raise(Main.Target_Photo2, "OnClick"))
        Dim Open As Form = Ui.Dialog("Open")
        Ui.Run(Sub() Open.Controls.OfType(Of ComboBox).First(Function(Box) Box.Text = "").Text = Photo)
        Ui.Press(Open, "Open")
        Ui.Until(Function() Ui.Run(Function() Main.Target_Photo.Image IsNot Nothing), 30)
        Dim Shown As Image = Ui.Run(Function() Main.Target_Photo2.Image)
        Ui.Run(Sub()
                   Assert.Equal(Color.Red.ToArgb(), Pixel(Main.Target_Photo2).ToArgb())
                   Assert.InRange(Pixel(Main.Target_Photo).A, 126, 128)
               End Sub)

        Ui.Post(Sub() Ui.Raise(Main.Target_Photo2, "OnClick"))
        Open = Ui.Dialog("Open")
        Ui.Run(Sub() Open.Controls.OfType(Of ComboBox).First(Function(Box) Box.Text = "").Text = Text)
        Ui.Press(Open, "Open")
        Dim Message As Form = Ui.Dialog("MagickLab3")
        Assert.Equal("Not a valid image file.", Message.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Message))
        Ui.Run(Sub() Message.Close())
        Ui.Until(Function() Ui.Run(Function() Not Message.Visible), 30)
        Assert.Same(Shown, Ui.Run(Function() Main.Target_Photo2.Image))
    End Sub

    <Fact>
    Public Sub Opacity_RedrawsThePictureAtTheSlidersOpacity()
        Dim Main = Ui.Main()
        Ui.Run(Sub()
                   Dim Photo As New Bitmap(4, 4)
                   Photo.SetPixel(0, 0, Color.Blue)
                   Main.Target_Photo2.Image = Photo
                   Main.Target_Photo.Image = New Bitmap(Photo)
                   Main.Photo_Opacity.Value = 80
                   Ui.Raise(Main.Photo_Opacity, "OnScroll")
                   Assert.InRange(Pixel(Main.Target_Photo).A, 203, 205)
                   Assert.Equal(Color.Blue.ToArgb() And &HFFFFFF, Pixel(Main.Target_Photo).ToArgb() And &HFFFFFF)
               End Sub)
    End Sub

    <Fact>
    Public Sub Panels_SwitchTheLeftPanelButNotTheRatesWhileARunIsOn()
        Dim Main = Ui.Main()
        Ui.Run(Sub()
                   Ui.Raise(Main.PictureBox15, "OnClick")
                   Assert.True(Main.ColorsBox.Visible)
                   Assert.False(Main.TargetBox.Visible)
                   Ui.Raise(Main.Rates_btn, "OnClick")
                   Assert.True(Main.RatesBox.Visible)
                   Assert.False(Main.ColorsBox.Visible)
                   Ui.Raise(Main.PictureBox13, "OnClick")
                   Assert.True(Main.TargetBox.Visible)
                   Assert.False(Main.RatesBox.Visible)
                   Ui.Raise(Main.Run_btn, "OnClick")
                   Ui.Raise(Main.Rates_Main_lbl, "OnClick")
                   Assert.False(Main.RatesBox.Visible)
                   Ui.Raise(Main.Run_btn, "OnClick")
               End Sub)
    End Sub

    <Fact>
    Public Sub Rates_AChosenRateTakesADigitFromTheBoxUntilEnter()
        Dim Main = Ui.Main()
        Dim Move = Sub() Ui.Raise(Main.RateBox, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 30, 40, 0))
        Ui.Run(Sub()
                   Ui.Raise(Main.Rates_btn, "OnClick")
                   Main.Rates_Num.Text = "7x"
                   Ui.Raise(Main.SecondRate, "OnClick")
                   Assert.Equal(128, Pixel(Main.SecondRate).R)
                   Assert.True(Main.PressEnter_lbl.Visible)
                   Assert.Equal("7x0", Main.Rates_Num.Text)
                   Move()
                   Assert.Matches("^7[0-9]0$", Main.Rates_Num.Text)
                   Assert.Equal(Main.Rates_Num.Text, Main.Rates_Main_lbl.Text)

                   Dim Enter As Object() = {Message.Create(Main.Handle, &H100, New IntPtr(13), IntPtr.Zero), Keys.Enter}
                   Assert.True(Main.GetType().GetMethod("ProcessCmdKey", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Main, Enter))
                   Assert.False(Main.PressEnter_lbl.Visible)
                   Assert.Equal(64, Pixel(Main.SecondRate).R)
                   Main.Rates_Num.Text = "7x0"
                   Move()
                   Assert.Equal("7x0", Main.Rates_Num.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Colours_TheChosenColourTakesTheLabelAndItsRegionsOfTheSeal()
        Dim Main = Ui.Main()
        Dim Chosen As Color = Color.FromArgb(10, 20, 30)
        Ui.Post(Sub() Ui.Raise(Main.Fire_clr, "OnClick"))
        Dim Colours As Form = Ui.Dialog("Color")
        Ui.Run(Sub() Main.ColorDialog1.Color = Chosen)
        Ui.Press(Colours, "OK")
        Ui.Until(Function() Ui.Run(Function() Main.Fire_clr.BackColor = Chosen), 30)
        Ui.Run(Sub()
                   Assert.Equal(Chosen, Main.Fire_clr.ForeColor)
                   Assert.Equal(Chosen.ToArgb(), Pixel(Main.BottomSeal, 315, 247).ToArgb())
               End Sub)
    End Sub

    <Fact>
    Public Sub RunSettings_ChosenCallAndWishAreShownOnOk()
        Dim Main = Ui.Main()
        Ui.Run(Sub()
                   Ui.Raise(Main.Settings_btn, "OnClick")
                   Assert.True(Main.Run_Settings.Visible)
                   Assert.False(Main.Run_btn.Visible)
                   Main.EnochianKey.SelectedIndex = 1
                   Assert.StartsWith("ADGT V-PA-AH", Main.EnochianText.Text)
                   Assert.StartsWith("Adagita vau-pa-ahe", Main.EnochianPhonetic.Text)
                   Main.WishText.Text = "A wish"
                   Main.Button1.PerformClick()
                   Assert.False(Main.Run_Settings.Visible)
                   Assert.True(Main.Run_btn.Visible)
                   Assert.Equal("A wish", Main.WishLabel.Text)
                   Main.EnochianKey.SelectedIndex = 0
               End Sub)
    End Sub

    <Fact>
    Public Sub LbrpSettings_OpenForEditingAndCloseOnOk()
        Dim Main = Ui.Main()
        Ui.Run(Sub()
                   Ui.Raise(Main.PictureBox12, "OnClick")
                   Assert.True(Main.LBRP_Settings.Visible)
                   Main.LBRP_ok.PerformClick()
                   Assert.False(Main.LBRP_Settings.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Speed_TheSliderSetsTheTickOfRunsAndOfTheLbrp()
        Dim Main = Ui.Main()
        Ui.Run(Sub()
                   Main.SpeedBar.Value = 3
                   Ui.Raise(Main.SpeedBar, "OnScroll")
                   Assert.Equal(1500, Main.Run_Timer.Interval)
                   Assert.Equal(1500, Main.LBRP_Timer.Interval)
                   Main.SpeedBar.Value = 1
                   Ui.Raise(Main.SpeedBar, "OnScroll")
               End Sub)
    End Sub

    <Fact>
    Public Sub BossKey_HidesMainBehindTheBossScreenUntilOk()
        Dim Main = Ui.Main()
        Ui.Run(Sub()
                   Main.BossBtn.PerformClick()
                   Dim Boss As BossForm = MagickLab3.My.MyProject.Forms.BossForm
                   Assert.False(Main.Visible)
                   Assert.True(Boss.Visible)
                   Assert.Equal(New Size(640, 400), Boss.PictureBox1.Image.Size)
                   Boss.Button1.PerformClick()
                   Assert.False(Boss.Visible)
                   Assert.True(Main.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Help_ShowsAboutWithTitleAndVersionUntilOk()
        Dim Main = Ui.Main()
        Ui.Run(Sub()
                   Ui.Raise(Main.HelpBtn, "OnClick")
                   Dim About As About = MagickLab3.My.MyProject.Forms.About
                   Assert.False(Main.Visible)
                   Assert.True(About.Visible)
                   Assert.Equal("MagickLab3 1.0.0.0", About.Label1.Text)
                   About.Button1.PerformClick()
                   Assert.False(About.Visible)
                   Assert.True(Main.Visible)
               End Sub)
    End Sub
End Class
