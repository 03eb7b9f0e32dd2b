' Runs the settings side of the main window: the rate choice, the speed bar, the target photo and
' its opacity, the twelve colour swatches that paint regions of the seal image, and starting or
' stopping a run. Each swatch label keeps its colour twice: BackColor feeds the Fill calls on
' BottomSeal.Image, and ForeColor holds the committed value that Colors_Array_Load copies into
' Element_Color and Angel_Color. SelectColor paints one swatch's regions and then commits every
' swatch, while stopping a run copies ForeColor back into BackColor and repaints all regions
' through ColorSeal. Run_Status is shared state: Run_btn_Click acts on its old value and flips it
' at the end, and Rates_btn_Click only opens the rates panel while it is False. Target_Photo2
' keeps the loaded bitmap and Target_Photo shows the ChangeOpacity result built from it, rebuilt
' when the opacity bar moves.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Marks the second rate as chosen: only SecondRate gets the grey image, and the other two
    ''' buttons go back to their normal images.
    ''' </summary>
    Private Sub SecondRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondRate.Click
        FirstRate.Image = My.Resources.First_Rate
        SecondRate.Image = My.Resources.Second_Rate_Grey
        ThirdRate.Image = My.Resources.Third_Rate
        Rates_On = True
        PressEnter_lbl.Show()
        ' Cursor.Clip is in screen coordinates, so the 227x83 box is placed at offset (46, 409)
        ' from the form's top-left corner as it stands now; it is worked out once and does not
        ' follow the form if the form is moved later.
        Cursor.Clip = New Rectangle(Me.Location.X + 46, Me.Location.Y + 409, 227, 83)
        rate_number = 2
        ' Pads or cuts the text to exactly three characters by adding zeros and taking the left
        ' three, e.g. "5" becomes "500", "12" becomes "120", an empty box becomes "000" and "1234"
        ' becomes "123".
        Rates_Num.Text = Microsoft.VisualBasic.Left(Rates_Num.Text & "000", 3)

    End Sub

    ''' <summary>
    ''' Three controls share this handler; the panel switch is skipped while a run is active.
    ''' </summary>
    Private Sub Rates_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rates_btn.Click, PictureBox4.Click, Rates_Main_lbl.Click
        If Run_Status = False Then
            RatesBox.Show()
            TargetBox.Hide()
            ColorsBox.Hide()

        End If
    End Sub

    Private Sub Target_Photo2_Click(sender As System.Object, e As System.EventArgs) Handles Target_Photo2.Click
        ' The file is loaded first so that UpdatePhoto builds the faded copy from the new source.
        OpenAnImageInPicturebox(Target_Photo2)
        UpdatePhoto()


    End Sub

    ''' <summary>
    ''' Does nothing until Target_Photo2 has a source image. The old displayed bitmap is disposed
    ''' before it is replaced, so that each rebuild does not leave an undisposed image behind.
    ''' </summary>
    Private Sub UpdatePhoto()
        If Not IsNothing(Target_Photo2.Image) Then
            If Not IsNothing(Target_Photo.Image) Then
                Target_Photo.Image.Dispose()
            End If
            ' VB's "/" divides as floating point, so a bar value of 40 passes 0.4 to
            ' ChangeOpacity, not 0.
            Target_Photo.Image = ChangeOpacity(Target_Photo2.Image, Photo_Opacity.Value / 100)
        End If



    End Sub


    ''' <summary>
    ''' The Using block disposes the dialog on every exit, including the early Exit Sub on Cancel.
    ''' </summary>
    Sub OpenAnImageInPicturebox(ByRef pb As PictureBox)
        Using d As New OpenFileDialog
            Dim B As Bitmap

            d.Filter = "Images|*.bmp; *.jpg; *.gif; *.png"
            If d.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
            Try
                ' The picture box's old image is disposed only after the new Bitmap has been
                ' built. If the constructor throws for an unreadable file, the catch shows a
                ' message and the previous image stays in place.
                B = New Bitmap(d.FileName)
                If Not IsNothing(pb.Image) Then pb.Image.Dispose()
                pb.Image = B
            Catch
                MsgBox("Not a valid image file.")
            End Try
        End Using
    End Sub
    ''' <summary>
    ''' Runs only while Target_Photo already holds an image, and rebuilds it from Target_Photo2 at
    ''' the new opacity in the same way as UpdatePhoto.
    ''' </summary>
    Private Sub Photo_Opacity_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Photo_Opacity.Scroll
        If Not IsNothing(Target_Photo.Image) Then
            Target_Photo.Image.Dispose()
            Target_Photo.Image = ChangeOpacity(Target_Photo2.Image, Photo_Opacity.Value / 100)
        End If
    End Sub

    Private Sub SpeedBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeedBar.Scroll
        ' Both timers share one interval of 500 ms per step of the bar, e.g. value 3 gives 1500
        ' ms.
        Run_Timer.Interval = SpeedBar.Value * 500
        LBRP_Timer.Interval = SpeedBar.Value * 500
    End Sub

    ''' <summary>
    ''' Shows only the target panel. Unlike Rates_btn_Click, there is no Run_Status check here.
    ''' </summary>
    Private Sub Display_Target_box(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click
        RatesBox.Hide()
        TargetBox.Show()
        ColorsBox.Hide()
    End Sub

    ''' <summary>
    ''' Shows only the colours panel, with no Run_Status check.
    ''' </summary>
    Private Sub Display_Color_box(sender As System.Object, e As System.EventArgs) Handles PictureBox15.Click
        RatesBox.Hide()
        TargetBox.Hide()
        ColorsBox.Show()

    End Sub

    ''' <summary>
    ''' Commits every swatch by copying its displayed BackColor into ForeColor. Colors_Array_Load
    ''' reads ForeColor, so this must run before it.
    ''' </summary>
    Private Sub Reset_Colors()
        Michael_clr.ForeColor = Michael_clr.BackColor
        Gabriel_clr.ForeColor = Gabriel_clr.BackColor
        Camaiel_clr.ForeColor = Camaiel_clr.BackColor
        Zadkiel_clr.ForeColor = Zadkiel_clr.BackColor
        Zaphkie_clr.ForeColor = Zaphkie_clr.BackColor
        Raphael_clr.ForeColor = Raphael_clr.BackColor
        Haniel_clr.ForeColor = Haniel_clr.BackColor
        Air_clr.ForeColor = Air_clr.BackColor
        Fire_clr.ForeColor = Fire_clr.BackColor
        Earth_clr.ForeColor = Earth_clr.BackColor
        Water_clr.ForeColor = Water_clr.BackColor
        Spirit_clr.ForeColor = Spirit_clr.BackColor

    End Sub

    ''' <summary>
    ''' Every handled control exposes BackColor and ForeColor, which the late-bound calls on sender
    ''' below rely on, since sender is typed as Object.
    ''' </summary>
    Private Sub SelectColor(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Air_clr.Click, Camaiel_clr.Click, Earth_clr.Click, Fire_clr.Click, Gabriel_clr.Click, Haniel_clr.Click, Michael_clr.Click, Raphael_clr.Click, Spirit_clr.Click, Water_clr.Click, Zadkiel_clr.Click, Zaphkie_clr.Click


        ' The dialog opens on the swatch's current colour.
        ColorDialog1.Color = sender.BackColor


        ' The result of ShowDialog is not checked, so the assignments and the fill below run
        ' however the dialog is closed.
        ColorDialog1.ShowDialog()
        sender.BackColor = ColorDialog1.Color
        sender.ForeColor = ColorDialog1.Color
        ' Only the clicked swatch's regions are repainted; the other eleven keep the state they
        ' had on the seal image.
        If sender.Equals(Air_clr) Then
            Air_Color()
        ElseIf sender.Equals(Zaphkie_clr) Then
            Zaphkie_Color()
        ElseIf sender.Equals(Zadkiel_clr) Then
            Zadkiel_Color()
        ElseIf sender.Equals(Camaiel_clr) Then
            Camaiel_Color()
        ElseIf sender.Equals(Raphael_clr) Then
            Raphael_Color()
        ElseIf sender.Equals(Michael_clr) Then
            Michael_Color()
        ElseIf sender.Equals(Haniel_clr) Then
            Haniel_Color()
        ElseIf sender.Equals(Gabriel_clr) Then
            Gabriel_Color()
        ElseIf sender.Equals(Water_clr) Then
            Water_Color()
        ElseIf sender.Equals(Earth_clr) Then
            Earth_Color()
        ElseIf sender.Equals(Fire_clr) Then
            Fire_Color()
        ElseIf sender.Equals(Spirit_clr) Then
            Spirit_Color()
        End If
        ' The order matters: Reset_Colors commits, Colors_Array_Load reads the committed ForeColor
        ' values, and Refresh redraws the seal after the fill.
        Reset_Colors()
        Colors_Array_Load()
        BottomSeal.Refresh()

    End Sub
    ''' <summary>
    ''' Fixed indexes: Element_Color holds 0 Fire, 1 Water, 2 Earth, 3 Spirit, 4 Air, and
    ''' Angel_Color holds 0 Zaphkie, 1 Raphael, 2 Gabriel, 3 Haniel, 4 Zadkiel, 5 Camaiel, 6
    ''' Michael.
    ''' </summary>
    Private Sub Colors_Array_Load()
        Element_Color(0) = Fire_clr.ForeColor 'color order Fire, Water, Earth, Spirit, Air
        Element_Color(1) = Water_clr.ForeColor
        Element_Color(2) = Earth_clr.ForeColor
        Element_Color(3) = Spirit_clr.ForeColor
        Element_Color(4) = Air_clr.ForeColor
        Angel_Color(0) = Zaphkie_clr.ForeColor
        Angel_Color(1) = Raphael_clr.ForeColor
        Angel_Color(2) = Gabriel_clr.ForeColor
        Angel_Color(3) = Haniel_clr.ForeColor
        Angel_Color(4) = Zadkiel_clr.ForeColor
        Angel_Color(5) = Camaiel_clr.ForeColor
        Angel_Color(6) = Michael_clr.ForeColor
    End Sub
    ''' <summary>
    ''' Repaints all twelve regions from each swatch's BackColor, then refreshes once. Callers that
    ''' want the committed colours set BackColor from ForeColor first, as Run_btn_Click does with
    ''' Colors_Init.
    ''' </summary>
    Private Sub ColorSeal()
        Zaphkie_Color()
        Zadkiel_Color()
        Camaiel_Color()
        Raphael_Color()
        Michael_Color()
        Haniel_Color()
        Gabriel_Color()
        Air_Color()
        Fire_Color()
        Earth_Color()
        Water_Color()
        Spirit_Color()
        BottomSeal.Refresh()
    End Sub
    ''' <summary>
    ''' Each region routine passes the seal image, a fixed pixel coordinate and the swatch's
    ''' BackColor to Fill. The coordinates belong to the layout of that one image, so a different
    ''' seal image would need new points. Each element region uses a single point.
    ''' </summary>
    Private Sub Fire_Color()
        Fill(BottomSeal.Image, 315, 247, Fire_clr.BackColor)
    End Sub
    Private Sub Air_Color()
        Fill(BottomSeal.Image, 348, 295, Air_clr.BackColor)

    End Sub
    Private Sub Water_Color()
        Fill(BottomSeal.Image, 253, 295, Water_clr.BackColor)

    End Sub
    Private Sub Earth_Color()
        Fill(BottomSeal.Image, 352, 372, Earth_clr.BackColor)

    End Sub
    Private Sub Spirit_Color()
        Fill(BottomSeal.Image, 274, 367, Spirit_clr.BackColor)

    End Sub
    ''' <summary>
    ''' Gabriel uses eleven points. Haniel, Michael, Raphael, Camaiel and Zadkiel use twelve each,
    ''' and Zaphkie uses ten.
    ''' </summary>
    Private Sub Gabriel_Color()
        Fill(BottomSeal.Image, 270, 90, Gabriel_clr.BackColor)
        Fill(BottomSeal.Image, 484, 158, Gabriel_clr.BackColor)
        Fill(BottomSeal.Image, 546, 350, Gabriel_clr.BackColor)
        Fill(BottomSeal.Image, 436, 523, Gabriel_clr.BackColor)
        Fill(BottomSeal.Image, 225, 539, Gabriel_clr.BackColor)
        Fill(BottomSeal.Image, 94, 385, Gabriel_clr.BackColor)
        Fill(BottomSeal.Image, 121, 179, Gabriel_clr.BackColor)
        Fill(BottomSeal.Image, 314, 314, Gabriel_clr.BackColor)
        Fill(BottomSeal.Image, 428, 213, Gabriel_clr.BackColor)
        Fill(BottomSeal.Image, 135, 480, Gabriel_clr.BackColor)
        Fill(BottomSeal.Image, 504, 339, Gabriel_clr.BackColor)
    End Sub
    Private Sub Haniel_Color()
        Fill(BottomSeal.Image, 298, 75, Haniel_clr.BackColor)
        Fill(BottomSeal.Image, 429, 126, Haniel_clr.BackColor)
        Fill(BottomSeal.Image, 535, 297, Haniel_clr.BackColor)
        Fill(BottomSeal.Image, 466, 475, Haniel_clr.BackColor)
        Fill(BottomSeal.Image, 289, 538, Haniel_clr.BackColor)
        Fill(BottomSeal.Image, 127, 429, Haniel_clr.BackColor)
        Fill(BottomSeal.Image, 100, 241, Haniel_clr.BackColor)
        Fill(BottomSeal.Image, 475, 366, Haniel_clr.BackColor)
        Fill(BottomSeal.Image, 294, 346, Haniel_clr.BackColor)
        Fill(BottomSeal.Image, 259, 340, Haniel_clr.BackColor)
        Fill(BottomSeal.Image, 306, 562, Haniel_clr.BackColor)
        Fill(BottomSeal.Image, 418, 465, Haniel_clr.BackColor)
    End Sub
    Private Sub Michael_Color()
        Fill(BottomSeal.Image, 252, 105, Michael_clr.BackColor)
        Fill(BottomSeal.Image, 466, 148, Michael_clr.BackColor)
        Fill(BottomSeal.Image, 546, 333, Michael_clr.BackColor)
        Fill(BottomSeal.Image, 447, 492, Michael_clr.BackColor)
        Fill(BottomSeal.Image, 253, 534, Michael_clr.BackColor)
        Fill(BottomSeal.Image, 103, 403, Michael_clr.BackColor)
        Fill(BottomSeal.Image, 118, 220, Michael_clr.BackColor)
        Fill(BottomSeal.Image, 163, 366, Michael_clr.BackColor)
        Fill(BottomSeal.Image, 280, 303, Michael_clr.BackColor)
        Fill(BottomSeal.Image, 282, 280, Michael_clr.BackColor)
        Fill(BottomSeal.Image, 427, 103, Michael_clr.BackColor)
        Fill(BottomSeal.Image, 200, 180, Michael_clr.BackColor)
    End Sub
    Private Sub Raphael_Color()
        Fill(BottomSeal.Image, 311, 385, Raphael_clr.BackColor)
        Fill(BottomSeal.Image, 342, 346, Raphael_clr.BackColor)
        Fill(BottomSeal.Image, 322, 144, Raphael_clr.BackColor)
        Fill(BottomSeal.Image, 406, 119, Raphael_clr.BackColor)
        Fill(BottomSeal.Image, 527, 262, Raphael_clr.BackColor)
        Fill(BottomSeal.Image, 488, 455, Raphael_clr.BackColor)
        Fill(BottomSeal.Image, 318, 540, Raphael_clr.BackColor)
        Fill(BottomSeal.Image, 144, 449, Raphael_clr.BackColor)
        Fill(BottomSeal.Image, 107, 265, Raphael_clr.BackColor)
        Fill(BottomSeal.Image, 219, 121, Raphael_clr.BackColor)
        Fill(BottomSeal.Image, 75, 253, Raphael_clr.BackColor)
        Fill(BottomSeal.Image, 400, 180, Raphael_clr.BackColor)
    End Sub
    Private Sub Camaiel_Color()
        Fill(BottomSeal.Image, 201, 134, Camaiel_clr.BackColor)
        Fill(BottomSeal.Image, 379, 101, Camaiel_clr.BackColor)
        Fill(BottomSeal.Image, 527, 232, Camaiel_clr.BackColor)
        Fill(BottomSeal.Image, 512, 429, Camaiel_clr.BackColor)
        Fill(BottomSeal.Image, 339, 534, Camaiel_clr.BackColor)
        Fill(BottomSeal.Image, 165, 478, Camaiel_clr.BackColor)
        Fill(BottomSeal.Image, 98, 296, Camaiel_clr.BackColor)
        Fill(BottomSeal.Image, 351, 304, Camaiel_clr.BackColor)
        Fill(BottomSeal.Image, 379, 328, Camaiel_clr.BackColor)
        Fill(BottomSeal.Image, 234, 460, Camaiel_clr.BackColor)
        Fill(BottomSeal.Image, 540, 222, Camaiel_clr.BackColor)
        Fill(BottomSeal.Image, 154, 390, Camaiel_clr.BackColor)
    End Sub
    Private Sub Zadkiel_Color()
        Fill(BottomSeal.Image, 316, 280, Zadkiel_clr.BackColor)
        Fill(BottomSeal.Image, 362, 273, Zadkiel_clr.BackColor)
        Fill(BottomSeal.Image, 382, 463, Zadkiel_clr.BackColor)
        Fill(BottomSeal.Image, 163, 140, Zadkiel_clr.BackColor)
        Fill(BottomSeal.Image, 357, 96, Zadkiel_clr.BackColor)
        Fill(BottomSeal.Image, 509, 211, Zadkiel_clr.BackColor)
        Fill(BottomSeal.Image, 529, 400, Zadkiel_clr.BackColor)
        Fill(BottomSeal.Image, 371, 533, Zadkiel_clr.BackColor)
        Fill(BottomSeal.Image, 185, 502, Zadkiel_clr.BackColor)
        Fill(BottomSeal.Image, 89, 327, Zadkiel_clr.BackColor)
        Fill(BottomSeal.Image, 500, 477, Zadkiel_clr.BackColor)
        Fill(BottomSeal.Image, 225, 505, Zadkiel_clr.BackColor)
    End Sub
    Private Sub Zaphkie_Color()
        Fill(BottomSeal.Image, 144, 156, Zaphkie_clr.BackColor)
        Fill(BottomSeal.Image, 330, 85, Zaphkie_clr.BackColor)
        Fill(BottomSeal.Image, 509, 189, Zaphkie_clr.BackColor)
        Fill(BottomSeal.Image, 544, 379, Zaphkie_clr.BackColor)
        Fill(BottomSeal.Image, 409, 540, Zaphkie_clr.BackColor)
        Fill(BottomSeal.Image, 200, 523, Zaphkie_clr.BackColor)
        Fill(BottomSeal.Image, 79, 358, Zaphkie_clr.BackColor)
        Fill(BottomSeal.Image, 190, 200, Zaphkie_clr.BackColor)
        Fill(BottomSeal.Image, 204, 99, Zaphkie_clr.BackColor)
        Fill(BottomSeal.Image, 319, 109, Zaphkie_clr.BackColor)
    End Sub

    Private Sub Run_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Run_btn.Click
        ' StartTime is reset on every click, both when starting and when stopping.
        StartTime = System.DateTime.Now
        OnOff.Hide()
        Settings_lbl.Hide()
        PictureBox4.Hide()
        HelpBtn.Hide()
        CopyrightTag.Hide()
        BossBtn.Hide()
        SpeedBar.Hide()
        PictureBox6.Hide()
        ColorsBox.Hide()
        TargetBox.Hide()
        RatesBox.Hide()
        PictureBox13.Hide()
        PictureBox15.Hide()
        LBRPBox.Hide()
        Rates_btn.Hide()
        Settings_btn.Hide()
        ' Branches on the state from before this click; the flip happens at the end of the
        ' handler.
        If Run_Status = False Then
            Run_btn.Image = My.Resources.stop_btn
            Run_Timer.Enabled = True
            Cursor = Cursors.WaitCursor
            ' Resumes only when BackGroundWorker_Finished equals 2; any other value just enables
            ' the timer.
            If BackGroundWorker_Finished = 2 Then cmdResume()

        Else
            cmdPause()
            Run_Timer.Enabled = False
            Settings_lbl.Show()
            ' Brings the displayed swatch colours back to the committed ones and repaints the seal
            ' with them before the controls reappear.
            Colors_Init()

            ColorSeal()
            Run_btn.Image = My.Resources.play_btn
            TargetBox.Show()
            PictureBox13.Show()
            PictureBox15.Show()
            Rates_btn.Show()
            LBRPBox.Show()
            PictureBox4.Show()
            Settings_btn.Show()
            OnOff.Show()
            CopyrightTag.Show()
            HelpBtn.Show()
            BossBtn.Show()
            SpeedBar.Show()
            PictureBox6.Show()
            Settings_lbl.Show()
            Cursor = Cursors.Default
        End If
        ' Flipping last keeps the branch above and Rates_btn_Click consistent with the state the
        ' button shows.
        Run_Status = Not Run_Status
    End Sub

    ''' <summary>
    ''' The reverse of Reset_Colors: it copies the committed ForeColor back into BackColor for all
    ''' twelve swatches.
    ''' </summary>
    Private Sub Colors_Init()
        Michael_clr.BackColor = Michael_clr.ForeColor
        Gabriel_clr.BackColor = Gabriel_clr.ForeColor
        Camaiel_clr.BackColor = Camaiel_clr.ForeColor
        Zadkiel_clr.BackColor = Zadkiel_clr.ForeColor
        Zaphkie_clr.BackColor = Zaphkie_clr.ForeColor
        Raphael_clr.BackColor = Raphael_clr.ForeColor
        Haniel_clr.BackColor = Haniel_clr.ForeColor
        Air_clr.BackColor = Air_clr.ForeColor
        Fire_clr.BackColor = Fire_clr.ForeColor
        Earth_clr.BackColor = Earth_clr.ForeColor
        Water_clr.BackColor = Water_clr.ForeColor
        Spirit_clr.BackColor = Spirit_clr.ForeColor

    End Sub

    ''' <summary>
    ''' Closes the panel that PictureBox12_Click opens.
    ''' </summary>
    Private Sub LBRP_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBRP_ok.Click
        LBRP_Settings.Hide()
    End Sub

    Private Sub PictureBox12_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox12.Click
        LBRP_Settings.Show()
    End Sub

    ''' <summary>
    ''' Run_btn and LBRPBox are hidden while Run_Settings is open, so a run cannot start from here.
    ''' Button1_Click restores both.
    ''' </summary>
    Private Sub Settings_btn_Click(sender As System.Object, e As System.EventArgs) Handles Settings_btn.Click

        Run_btn.Hide()
        LBRPBox.Hide()
        Run_Settings.Show()


    End Sub


    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Run_Settings.Hide()
        Run_btn.Show()
        LBRPBox.Show()
        ' Repaints the seal from the swatches' current BackColor values, then copies the wish text
        ' onto its label.
        ColorSeal()
        WishLabel.Text = WishText.Text
    End Sub
End Class
