' Runs a timed sequence on the main form: each LBRP_Timer tick advances LBRP_Status, and the
' Select picks that step, so the case numbers fix the order of the steps. The steps come in blocks
' of six: a spoken text, four rotations of the five element color boxes, and a call to
' Colors_Init. One more spoken text and a cleanup step end the run. LBRP_btn starts the run, and
' the last step stops the timer and sets LBRP_Status back to 0, so a later click starts again from
' the first step. The form also hands control to BossForm and About by hiding itself.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ' LBRP_Status = LBRP Lines Pointer 

    Private Sub LBRP_Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBRP_Timer.Tick

        ' The counter is incremented before the Select, so a run starting from 0 reaches Case 1 on
        ' its first tick. This counter is the only state that keeps the run's position between
        ' ticks.
        LBRP_Status += 1

        Select Case LBRP_Status

            Case 1
                ' The timer is switched off around Pronounce and back on afterward. Setting
                ' Enabled to True restarts the interval, so the next step waits a full interval
                ' after Pronounce returns.
                LBRP_Timer.Enabled = False
                Pronounce(Qabalistic_Cross.Text)
                LBRP_Timer.Enabled = True

            Case 2
                ' Each box takes its BackColor from another box's ForeColor, never from a
                ' BackColor, so the five assignments do not feed into each other. Take the boxes
                ' in the order Air, Earth, Spirit, Water, Fire. Here each box gets the ForeColor
                ' of the box before it, so Air gets Fire's. Cases 3, 4 and 5 move the source back
                ' one more place each time, so across the four ticks Air shows the Fire, Water,
                ' Spirit and then Earth colors.
                Air_clr.BackColor = Fire_clr.ForeColor
                Earth_clr.BackColor = Air_clr.ForeColor
                Spirit_clr.BackColor = Earth_clr.ForeColor
                Water_clr.BackColor = Spirit_clr.ForeColor
                Fire_clr.BackColor = Water_clr.ForeColor

            Case 3
                Air_clr.BackColor = Water_clr.ForeColor
                Earth_clr.BackColor = Fire_clr.ForeColor
                Spirit_clr.BackColor = Air_clr.ForeColor
                Water_clr.BackColor = Earth_clr.ForeColor
                Fire_clr.BackColor = Spirit_clr.ForeColor

            Case 4
                Air_clr.BackColor = Spirit_clr.ForeColor
                Earth_clr.BackColor = Water_clr.ForeColor
                Spirit_clr.BackColor = Fire_clr.ForeColor
                Water_clr.BackColor = Air_clr.ForeColor
                Fire_clr.BackColor = Earth_clr.ForeColor

            Case 5
                Air_clr.BackColor = Earth_clr.ForeColor
                Earth_clr.BackColor = Spirit_clr.ForeColor
                Spirit_clr.BackColor = Water_clr.ForeColor
                Water_clr.BackColor = Fire_clr.ForeColor
                Fire_clr.BackColor = Air_clr.ForeColor

            Case 6
                ' Colors_Init runs after each group of four rotations, before the next spoken
                ' text. On this tick Elements_Color therefore runs twice, here and again after the
                ' Select.
                Colors_Init()
                Elements_Color()

            Case 7
                LBRP_Timer.Enabled = False
                Pronounce(Invocation_East.Text)
                LBRP_Timer.Enabled = True

            Case 8
                ' This is the same four-tick rotation as cases 2 to 5, repeated after each spoken
                ' text from East through West.
                Air_clr.BackColor = Fire_clr.ForeColor
                Earth_clr.BackColor = Air_clr.ForeColor
                Spirit_clr.BackColor = Earth_clr.ForeColor
                Water_clr.BackColor = Spirit_clr.ForeColor
                Fire_clr.BackColor = Water_clr.ForeColor

            Case 9
                Air_clr.BackColor = Water_clr.ForeColor
                Earth_clr.BackColor = Fire_clr.ForeColor
                Spirit_clr.BackColor = Air_clr.ForeColor
                Water_clr.BackColor = Earth_clr.ForeColor
                Fire_clr.BackColor = Spirit_clr.ForeColor

            Case 10
                Air_clr.BackColor = Spirit_clr.ForeColor
                Earth_clr.BackColor = Water_clr.ForeColor
                Spirit_clr.BackColor = Fire_clr.ForeColor
                Water_clr.BackColor = Air_clr.ForeColor
                Fire_clr.BackColor = Earth_clr.ForeColor

            Case 11
                Air_clr.BackColor = Earth_clr.ForeColor
                Earth_clr.BackColor = Spirit_clr.ForeColor
                Spirit_clr.BackColor = Water_clr.ForeColor
                Water_clr.BackColor = Fire_clr.ForeColor
                Fire_clr.BackColor = Air_clr.ForeColor

            Case 12
                Colors_Init()
                Elements_Color()

            Case 13
                LBRP_Timer.Enabled = False
                Pronounce(Invocation_South.Text)
                LBRP_Timer.Enabled = True

            Case 14
                Air_clr.BackColor = Fire_clr.ForeColor
                Earth_clr.BackColor = Air_clr.ForeColor
                Spirit_clr.BackColor = Earth_clr.ForeColor
                Water_clr.BackColor = Spirit_clr.ForeColor
                Fire_clr.BackColor = Water_clr.ForeColor

            Case 15
                Air_clr.BackColor = Water_clr.ForeColor
                Earth_clr.BackColor = Fire_clr.ForeColor
                Spirit_clr.BackColor = Air_clr.ForeColor
                Water_clr.BackColor = Earth_clr.ForeColor
                Fire_clr.BackColor = Spirit_clr.ForeColor

            Case 16
                Air_clr.BackColor = Spirit_clr.ForeColor
                Earth_clr.BackColor = Water_clr.ForeColor
                Spirit_clr.BackColor = Fire_clr.ForeColor
                Water_clr.BackColor = Air_clr.ForeColor
                Fire_clr.BackColor = Earth_clr.ForeColor

            Case 17
                Air_clr.BackColor = Earth_clr.ForeColor
                Earth_clr.BackColor = Spirit_clr.ForeColor
                Spirit_clr.BackColor = Water_clr.ForeColor
                Water_clr.BackColor = Fire_clr.ForeColor
                Fire_clr.BackColor = Air_clr.ForeColor

            Case 18
                Colors_Init()
                Elements_Color()

            Case 19
                LBRP_Timer.Enabled = False
                Pronounce(Invocation_West.Text)
                LBRP_Timer.Enabled = True

            Case 20
                Air_clr.BackColor = Fire_clr.ForeColor
                Earth_clr.BackColor = Air_clr.ForeColor
                Spirit_clr.BackColor = Earth_clr.ForeColor
                Water_clr.BackColor = Spirit_clr.ForeColor
                Fire_clr.BackColor = Water_clr.ForeColor

            Case 21
                Air_clr.BackColor = Water_clr.ForeColor
                Earth_clr.BackColor = Fire_clr.ForeColor
                Spirit_clr.BackColor = Air_clr.ForeColor
                Water_clr.BackColor = Earth_clr.ForeColor
                Fire_clr.BackColor = Spirit_clr.ForeColor

            Case 22
                Air_clr.BackColor = Spirit_clr.ForeColor
                Earth_clr.BackColor = Water_clr.ForeColor
                Spirit_clr.BackColor = Fire_clr.ForeColor
                Water_clr.BackColor = Air_clr.ForeColor
                Fire_clr.BackColor = Earth_clr.ForeColor

            Case 23
                Air_clr.BackColor = Earth_clr.ForeColor
                Earth_clr.BackColor = Spirit_clr.ForeColor
                Spirit_clr.BackColor = Water_clr.ForeColor
                Water_clr.BackColor = Fire_clr.ForeColor
                Fire_clr.BackColor = Air_clr.ForeColor

            Case 24
                Colors_Init()
                Elements_Color()

            Case 25
                LBRP_Timer.Enabled = False
                Pronounce(Invocation_North.Text)
                LBRP_Timer.Enabled = True

            Case 26
                LBRP_Timer.Enabled = False
                ' In the final step the timer stays disabled. LBRP_Status returns to 0, so the
                ' next LBRP_btn click begins at Case 1 again. The speed bar, the Run button and
                ' the settings label are shown, and the wait cursor set by LBRP_btn is cleared.
                Pronounce(Archangels_Invocation.Text)
                Colors_Init()
                Elements_Color()
                LBRP_Status = 0
                SpeedBar.Show()
                Run_btn.Show()
                Settings_lbl.Show()
                Me.Cursor = Cursors.Default

        End Select

        ' This runs after every case, including the spoken and final steps, so the element
        ' displays are updated on each tick. BottomSeal is repainted at once, not on a later paint
        ' message.
        Elements_Color()
        BottomSeal.Refresh()

    End Sub

    ''' <summary>
    ''' Calls the five per-element color methods in the same Air, Earth, Spirit, Water, Fire order
    ''' that the rotations use. The tick handler calls it after every step.
    ''' </summary>
    Private Sub Elements_Color()
        Air_Color()
        Earth_Color()
        Spirit_Color()
        Water_Color()
        Fire_Color()
    End Sub


    Private Sub LBRP_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBRP_btn.Click
        ' The click only enables the timer; the tick handler runs the steps, and the wait cursor
        ' stays until Case 26. A click during a run leaves LBRP_Status unchanged, so the run
        ' carries on from where it was.
        Me.Cursor = Cursors.WaitCursor
        LBRP_Timer.Enabled = True

    End Sub

    Private Sub BossBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BossBtn.Click
        ' The form is hidden, not closed, so it keeps its state. BossForm's first button hides
        ' BossForm and shows this form again.
        Me.Hide()
        BossForm.Show()
    End Sub

    Private Sub HelpBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpBtn.Click
        ' The form hides itself in the same way as for BossForm, so it can be shown again later.
        Me.Hide()
        About.Show()
    End Sub

    Private Sub Watermark()
        Dim newFont As Font
        newFont = New Font("Arial", 36, FontStyle.Italic)
        ' The brush's first color is replaced straight away by black at alpha 128, so the text is
        ' drawn half transparent.
        Dim newBrush = New SolidBrush(Color.FromArgb(64, 192, 255, 255))
        newBrush.Color = Color.FromArgb(128, 0, 0, 0)

        ' Form Refresh, with TopSeal's own repaint, comes before the text is drawn, as a repaint
        ' erases it
        Me.Refresh()
        TopSeal.Update()

        ' The Graphics from CreateGraphics draws directly on TopSeal's current surface and is
        ' disposed by Using. The text goes at (15, 135) in TopSeal's coordinates, and nothing
        ' draws it again after a later repaint.
        Using Seal As Graphics = TopSeal.CreateGraphics
            Seal.DrawString(WishText.Text, newFont, newBrush, 15, 135)
        End Using
        ' The font and brush are disposed by hand because they are not inside Using blocks.
        newFont.Dispose()
        newBrush.Dispose()
    End Sub

End Class
