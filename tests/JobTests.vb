Imports System.IO
Imports System.Reflection

''' <summary>
''' One test for each job the program offers, through the program as My.Application starts it.
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' Reads one pixel of the box's current image, the top-left one unless X and Y are given. The
    ''' Image must be a Bitmap or the CType throws.
    ''' </summary>
    Private Shared Function Pixel(ByVal Picture As PictureBox, Optional ByVal X As Integer = 0, Optional ByVal Y As Integer = 0) As Color
        Return CType(Picture.Image, Bitmap).GetPixel(X, Y)
    End Function

    ''' <summary>Runs the program in a process of its own, clicks what ends it there and says whether it ended.</summary>
    Private Shared Function Ends(ByVal Clicked As String) As Boolean
        ' mono runs the assembly that holds Quit, so Quit.Main is the entry point. CodeBase is a
        ' file URI, and LocalPath turns it into a plain path, which is wrapped in quotes so spaces
        ' survive. The clicked name becomes Quit's only argument.
        Dim Info As New ProcessStartInfo("mono", """" & New Uri(GetType(Quit).Assembly.CodeBase).LocalPath & """ " & Clicked)
        Info.UseShellExecute = False
        Using Program As Process = Process.Start(Info)
            ' Quit itself sleeps forever, so the child can only stop through what the click does.
            ' An exit code of zero within sixty seconds counts as ended.
            If Program.WaitForExit(60000) Then Return Program.ExitCode = 0
            ' A child still alive after the minute is killed so it doesn't linger, and the test
            ' fails.
            Program.Kill()
            Return False
        End Using
    End Function

    ''' <summary>
    ''' Ui.Main starts the shared program on first use, so these asserts see the panels and texts it
    ''' shows before any click.
    ''' </summary>
    <Fact>
    Public Sub Start_FillsTheFirstCallAndTheLbrpTexts()
        Dim Main = Ui.Main()
        Ui.Run(Sub()
                   Assert.True(Main.TargetBox.Visible)
                   Assert.StartsWith("OL SONF VORSG", Main.EnochianText.Text)
                   Assert.StartsWith("Ol sonuf vaoresaji", Main.EnochianPhonetic.Text)
                   Assert.Equal("Yeh-ho-vah", Main.Invocation_East.Text)
                   Assert.StartsWith("Unto Thee", Main.Qabalistic_Cross.Text)
                   ' Colours are compared as ARGB integers because Color equality also compares
                   ' whether a colour is named. A colour read back by GetPixel never is, so
                   ' comparing Color values directly would differ from an equal named colour.
                   Assert.Equal(Main.Spirit_clr.BackColor.ToArgb(), Pixel(Main.BottomSeal, 274, 367).ToArgb())
               End Sub)
    End Sub

    ''' <summary>
    ''' Two rounds through the Open dialog. First a real PNG must appear in Target_Photo2, with a
    ''' faded copy in Target_Photo. Then a text file must raise the program's message box and leave
    ''' the very same image object in place.
    ''' </summary>
    <Fact>
    Public Sub TargetPhoto_ShowsThePictureChosenAndKeepsItForAFileThatIsNoPicture()
        Dim Main = Ui.Main()
        Dim Photo As String = Path.Combine(Path.GetTempPath(), "target.png")
        Dim Text As String = Path.Combine(Path.GetTempPath(), "target.txt")
        ' Only pixel (0,0) is set to red, and only that corner is checked later. The bitmap is
        ' disposed once it has been saved.
        Using Red As New Bitmap(4, 4)
            Red.SetPixel(0, 0, Color.Red)
            Red.Save(Photo)
        End Using
        File.WriteAllText(Text, "no picture")
        ' The slider is set before opening so the faded copy is made at 50. The later range
        ' assumes this means half the alpha: 255 × 0.5 = 127.5.
        Ui.Run(Sub() Main.Photo_Opacity.Value = 50)

        ' Post, not Run, because the click opens a modal dialog that blocks the program's thread.
        ' A Run here would wait until the dialog closed, which only the test can do.
        Ui.Post(Sub() Ui.Raise(Main.Target_Photo2, "OnClick"))
        Dim Open As Form = Ui.Dialog("Open")
        ' The file-name box is taken to be the first ComboBox with empty text, and setting its
        ' Text types the path as a user would.
        Ui.Run(Sub() Open.Controls.OfType(Of ComboBox).First(Function(Box) Box.Text = "").Text = Photo)
        Ui.Press(Open, "Open")
        ' The pictures are set only after the dialog returns on the program's thread, so the test
        ' polls instead of reading at once.
        Ui.Until(Function() Ui.Run(Function() Main.Target_Photo.Image IsNot Nothing), 30)
        ' The image object is kept so the failed open can later be checked by reference.
        Dim Shown As Image = Ui.Run(Function() Main.Target_Photo2.Image)
        Ui.Run(Sub()
                   Assert.Equal(Color.Red.ToArgb(), Pixel(Main.Target_Photo2).ToArgb())
                   ' Rounding 127.5 either way lands inside 126..128.
                   Assert.InRange(Pixel(Main.Target_Photo).A, 126, 128)
               End Sub)

        Ui.Post(Sub() Ui.Raise(Main.Target_Photo2, "OnClick"))
        Open = Ui.Dialog("Open")
        Ui.Run(Sub() Open.Controls.OfType(Of ComboBox).First(Function(Box) Box.Text = "").Text = Text)
        Ui.Press(Open, "Open")
        Dim Message As Form = Ui.Dialog("MagickLab3")
        ' The message text is read by reflection from the message form's private field
        ' msgbox_text.
        Assert.Equal("Not a valid image file.", Message.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Message))
        Ui.Run(Sub() Message.Close())
        ' Polling until the box is hidden lets its modal loop end before the last check reads the
        ' picture.
        Ui.Until(Function() Ui.Run(Function() Not Message.Visible), 30)
        ' Assert.Same checks reference identity: the failed open must not replace the image, even
        ' with an equal copy.
        Assert.Same(Shown, Ui.Run(Function() Main.Target_Photo2.Image))
    End Sub

    ''' <summary>
    ''' The pictures are set directly, without the dialog. Target_Photo starts fully opaque, so only
    ''' the scroll handler can fade it.
    ''' </summary>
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
                   ' 80% of 255 is 204, and the range allows one either way for rounding.
                   Assert.InRange(Pixel(Main.Target_Photo).A, 203, 205)
                   ' And &HFFFFFF keeps the low 24 bits (red, green, blue) and drops alpha from
                   ' the top byte, so only the colour is compared.
                   Assert.Equal(Color.Blue.ToArgb() And &HFFFFFF, Pixel(Main.Target_Photo).ToArgb() And &HFFFFFF)
               End Sub)
    End Sub

    ''' <summary>
    ''' Each click must show one left panel and hide the last. Once Run_btn has started a run,
    ''' Rates_Main_lbl must not open RatesBox.
    ''' </summary>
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
                   ' The second click stops the run, so later tests on the shared program find it
                   ' stopped.
                   Ui.Raise(Main.Run_btn, "OnClick")
               End Sub)
    End Sub

    <Fact>
    Public Sub Rates_AChosenRateTakesADigitFromTheBoxUntilEnter()
        Dim Main = Ui.Main()
        ' A move with no button at (30, 40) over RateBox. The digit it yields isn't fixed here, so
        ' the asserts match patterns.
        Dim Move = Sub() Ui.Raise(Main.RateBox, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 30, 40, 0))
        Ui.Run(Sub()
                   Ui.Raise(Main.Rates_btn, "OnClick")
                   Main.Rates_Num.Text = "7x"
                   ' Choosing the second rate appends a "0": "7x" becomes "7x0". The rate's red
                   ' channel must read 128 while it is chosen.
                   Ui.Raise(Main.SecondRate, "OnClick")
                   Assert.Equal(128, Pixel(Main.SecondRate).R)
                   Assert.True(Main.PressEnter_lbl.Visible)
                   Assert.Equal("7x0", Main.Rates_Num.Text)
                   Move()
                   ' The move must replace only the middle character, and the main label must
                   ' follow the box.
                   Assert.Matches("^7[0-9]0$", Main.Rates_Num.Text)
                   Assert.Equal(Main.Rates_Num.Text, Main.Rates_Main_lbl.Text)

                   ' &H100 is the Windows key-down message and 13 the Enter key code.
                   ' ProcessCmdKey is protected, so reflection invokes it, and it must return True
                   ' (key handled).
                   Dim Enter As Object() = {Message.Create(Main.Handle, &H100, New IntPtr(13), IntPtr.Zero), Keys.Enter}
                   Assert.True(Main.GetType().GetMethod("ProcessCmdKey", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Main, Enter))
                   Assert.False(Main.PressEnter_lbl.Visible)
                   Assert.Equal(64, Pixel(Main.SecondRate).R)
                   ' With "7x0" restored by hand, a move must now leave it alone, which shows
                   ' Enter ended the choice. The red channel of 64 marks the rate as no longer
                   ' chosen.
                   Main.Rates_Num.Text = "7x0"
                   Move()
                   Assert.Equal("7x0", Main.Rates_Num.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Colours_TheChosenColourTakesTheLabelAndItsRegionsOfTheSeal()
        Dim Main = Ui.Main()
        Dim Chosen As Color = Color.FromArgb(10, 20, 30)
        ' Posted because Fire_clr's click opens the modal Color dialog.
        Ui.Post(Sub() Ui.Raise(Main.Fire_clr, "OnClick"))
        Dim Colours As Form = Ui.Dialog("Color")
        ' The colour is put straight on ColorDialog1 rather than through the dialog's own
        ' controls; OK then accepts it.
        Ui.Run(Sub() Main.ColorDialog1.Color = Chosen)
        Ui.Press(Colours, "OK")
        ' The label is recoloured only after the dialog returns, hence the poll.
        Ui.Until(Function() Ui.Run(Function() Main.Fire_clr.BackColor = Chosen), 30)
        Ui.Run(Sub()
                   Assert.Equal(Chosen, Main.Fire_clr.ForeColor)
                   ' This seal pixel must take the chosen colour; the LBRP test later expects it
                   ' back at Fire_clr's BackColor.
                   Assert.Equal(Chosen.ToArgb(), Pixel(Main.BottomSeal, 315, 247).ToArgb())
               End Sub)
    End Sub

    ''' <summary>
    ''' Settings hides Run_btn. Choosing index 1 refills both Enochian boxes, and Button1 (OK)
    ''' copies WishText into WishLabel.
    ''' </summary>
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
                   ' Index 0 is restored so tests that expect the first call still find it on the
                   ' shared program.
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

    ''' <summary>
    ''' Slider value 3 must give both timers a 1500 ms interval. The value goes back to 1 for the
    ''' other tests.
    ''' </summary>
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
                   ' The boss screen must hide Main and show a 640×400 picture until Button1
                   ' brings Main back.
                   Main.BossBtn.PerformClick()
                   Dim Boss As BossForm = MagickLab3.My.MyProject.Forms.BossForm
                   Assert.False(Main.Visible)
                   Assert.True(Boss.Visible)
                   Assert.Equal(New Size(640, 400), Boss.PictureBox1.Image.Size)
                   Boss.Button1.PerformClick()
                   Assert.False(Boss.Visible)
                   Assert.True(Main.Visible)
               End Sub)
        ' The ending path runs in a child process: "QUIT" makes Quit open the boss screen and
        ' click its Button2.
        Assert.True(Ends("QUIT"))
    End Sub

    <Fact>
    Public Sub Help_ShowsAboutWithTitleAndVersionUntilOk()
        Dim Main = Ui.Main()
        Ui.Run(Sub()
                   Ui.Raise(Main.HelpBtn, "OnClick")
                   Dim About As About = MagickLab3.My.MyProject.Forms.About
                   Assert.False(Main.Visible)
                   Assert.True(About.Visible)
                   ' The label must join the title and the version with one space.
                   Assert.Equal("MagickLab3 1.0.0.0", About.Label1.Text)
                   About.Button1.PerformClick()
                   Assert.False(About.Visible)
                   Assert.True(Main.Visible)
               End Sub)
    End Sub

    ''' <summary>
    ''' Keeps the "SpVoice: " lines written since the offset Since. The captured output is shared by
    ''' every test and never cleared, so each test counts from its own offset.
    ''' </summary>
    Private Shared Function Spoken(ByVal Since As Integer) As String()
        Return Ui.Said().Substring(Since).Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries).Where(Function(Line) Line.StartsWith("SpVoice: ")).ToArray()
    End Function

    <Fact>
    Public Sub Run_SpeaksTheCallOnTheFirstTickAndEverySeventhAndPausesWhenStopped()
        Dim Main = Ui.Main()
        Dim Since As Integer = Ui.Said().Length
        Dim Call1 As String = "SpVoice: " & Ui.Run(Function() Main.EnochianPhonetic.Text)
        Ui.Run(Sub()
                   Ui.Raise(Main.Run_btn, "OnClick")
                   Assert.True(Main.Run_Timer.Enabled)
                   Assert.False(Main.Settings_btn.Visible)
                   ' The timer is stopped at once so the ticks come only from the test, one at a
                   ' time.
                   Main.Run_Timer.Enabled = False
               End Sub)
        ' Speech is due on tick 1 and every seventh tick after, so of ticks 1 to 8 only 1 and 8
        ' speak: 1 + 7 = 8. The wait after tick 1 makes its line appear before the others are
        ' raised.
        For Tick As Integer = 1 To 8
            Ui.Run(Sub() Ui.Raise(Main.Run_Timer, "OnTick"))
            If Tick = 1 Then Ui.Until(Function() Spoken(Since).Length = 1, 30)
        Next
        Ui.Until(Function() Spoken(Since).Length = 2, 30)
        Assert.Equal({Call1, Call1}, Spoken(Since))
        ' The calls below are made only once BackgroundWorker1 is idle.
        Ui.Until(Function() Not Ui.Run(Function() Main.BackgroundWorker1.IsBusy), 30)
        Dim Speak = Sub() Main.GetType().GetMethod("cmdSpeak", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Main, {"said"})
        Ui.Run(Sub()
                   Speak()
                   Speak()
               End Sub)
        ' Two calls in one step must add just one line; the count of three checked after the pause
        ' confirms no second "said".
        Ui.Until(Function() Spoken(Since).Length = 3, 30)
        Assert.Equal("SpVoice: said", Spoken(Since)(2))
        Ui.Run(Sub()
                   Assert.NotEqual(Main.Fire_clr.ForeColor, Main.Fire_clr.BackColor)
                   Ui.Raise(Main.Run_btn, "OnClick")
                   Assert.True(Main.Settings_btn.Visible)
                   ' While running, the label's ForeColor differs from its BackColor; stopping
                   ' must make them equal again.
                   Assert.Equal(Main.Fire_clr.ForeColor, Main.Fire_clr.BackColor)
                   ' Flag 1 queues "held" without waiting. While the run is stopped it must not be
                   ' spoken within the following second.
                   Main.vox.Speak("held", 1)
               End Sub)
        Threading.Thread.Sleep(1000)
        Assert.Equal(3, Spoken(Since).Length)
        ' Starting the run again must let "held" out as the fourth line. The last click stops the
        ' run for later tests.
        Ui.Run(Sub() Ui.Raise(Main.Run_btn, "OnClick"))
        Ui.Until(Function() Spoken(Since).Length = 4, 30)
        Ui.Run(Sub() Ui.Raise(Main.Run_btn, "OnClick"))
    End Sub

    <Fact>
    Public Sub PerformLbrp_SpeaksTheSixTextsInOrderAndRestoresTheColours()
        Dim Main = Ui.Main()
        Dim Since As Integer = Ui.Said().Length
        Ui.Run(Sub()
                   ' "East" makes the second spoken line traceable to this box; the text is set
                   ' back at the end.
                   Main.Invocation_East.Text = "East"
                   Ui.Raise(Main.LBRP_btn, "OnClick")
                   Assert.Equal(Cursors.WaitCursor, Main.Cursor)
               End Sub)
        ' The cursor returns to Default only when the whole rite is done. Each text waits for
        ' espeak-ng to finish, so this wait is the longest.
        Ui.Until(Function() Ui.Run(Function() Main.Cursor Is Cursors.Default), 120)
        Ui.Run(Sub()
                   ' All six texts must have been spoken exactly in this order, with nothing else
                   ' between.
                   Assert.Equal({Main.Qabalistic_Cross.Text, "East", "Ad-oh-nye", "Eh-hee-eh", "Ahg-lah", Main.Archangels_Invocation.Text}.Select(Function(Text) "SpVoice: " & Text), Spoken(Since))
                   Assert.False(Main.LBRP_Timer.Enabled)
                   Assert.Equal(Main.Air_clr.ForeColor, Main.Air_clr.BackColor)
                   ' This seal pixel is the one the Colours test recolours, and it must be back at
                   ' Fire_clr's BackColor.
                   Assert.Equal(Main.Fire_clr.BackColor.ToArgb(), Pixel(Main.BottomSeal, 315, 247).ToArgb())
                   Assert.True(Main.Run_btn.Visible)
                   Main.Invocation_East.Text = "Yeh-ho-vah"
               End Sub)
    End Sub

    <Fact>
    Public Sub Power_LightsUpUnderThePointerAndEndsTheProgram()
        Dim Main = Ui.Main()
        Ui.Run(Sub()
                   Ui.Raise(Main.OnOff, "OnMouseHover")
                   ' Hovering must raise the blue channel to 160, and leaving must drop it to 64.
                   Assert.Equal(160, Pixel(Main.OnOff).B)
                   Ui.Raise(Main.OnOff, "OnMouseLeave")
                   Assert.Equal(64, Pixel(Main.OnOff).B)
               End Sub)
        ' Clicking OnOff ends the process, so it is checked in a child run by Quit.
        Assert.True(Ends("OnOff"))
    End Sub

    <Fact>
    Public Sub AuthorLinks_OpenTheSiteInTheDesktopsBrowser()
        Dim Main = Ui.Main()
        ' GetTempFileName creates an empty file, which is then overwritten with the script.
        Dim Browser As String = Path.GetTempFileName()
        Dim Opened As String = Browser & ".opened"
        ' File.Delete does nothing if the file is absent; clearing a leftover file makes the line
        ' count start at zero.
        File.Delete(Opened)
        ' The script appends its arguments as one line to the .opened file, so each browser launch
        ' leaves one line.
        File.WriteAllText(Browser, "#!/bin/sh" & vbLf & "echo ""$@"" >> """ & Opened & """" & vbLf)
        ' The script must be executable before BROWSER can name it.
        Process.Start("chmod", "+x " & Browser).WaitForExit()
        Environment.SetEnvironmentVariable("BROWSER", Browser)
        Ui.Run(Sub()
                   Ui.Raise(Main.PictureBox1, "OnClick")
                   Ui.Raise(Main.CopyrightTag, "OnClick")
               End Sub)
        ' Both links must have launched the browser, giving two lines, each with the same address.
        Ui.Until(Function() File.Exists(Opened) AndAlso File.ReadAllLines(Opened).Length = 2, 30)
        Assert.Equal({"http://www.author-site.example", "http://www.author-site.example"}, File.ReadAllLines(Opened))
    End Sub
End Class
