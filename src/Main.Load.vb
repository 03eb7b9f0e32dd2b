' Partial form code that speaks text through vox on BackgroundWorker1, cycles the angel and
' element colour boxes on Run_Timer, flood-fills and fades bitmaps, and handles a three-digit rate
' entry. Main_Load sets the timer intervals, hides the settings panels, stacks the seal pictures
' and then calls Reset_Colors, Colors_Array_Load and ColorSeal in that order. The rate entry is a
' small state machine: a rate button sets Rates_On and rate_number, mouse moves over RateBox
' randomize that digit, and Enter in ProcessCmdKey ends it. BackGroundWorker_Finished is set to 0
' when speech starts or resumes and to 2 on pause.
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A call made while the worker is still speaking is dropped rather than queued.
    ''' </summary>
    Private Sub cmdSpeak(ByVal txt As String)
        If BackgroundWorker1.IsBusy Then Exit Sub
        BackGroundWorker_Finished = 0
        BackgroundWorker1.RunWorkerAsync(txt)

    End Sub

    Private Sub cmdPause()
        BackGroundWorker_Finished = 2
        vox.pause()
    End Sub

    Private Sub cmdResume()
        BackGroundWorker_Finished = 0
        vox.resume()
    End Sub

    ''' <summary>
    ''' Runs on the worker thread; e.Argument is the text passed by cmdSpeak or Run_Timer_Tick.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        vox.Speak(CStr(e.Argument), 1)
    End Sub


    ''' <summary>
    ''' Fills the 4-connected region whose first three bytes match the seed pixel with color. It
    ''' works on a managed copy of the locked bits and writes it back once. A Nothing bitmap or an
    ''' out-of-range seed returns with no change, and alpha is neither compared nor written.
    ''' </summary>
    Sub Fill(ByVal bmp As Bitmap, ByVal Xpos As Integer, ByVal Ypos As Integer, ByVal color As Color)

        Dim PxlPnt As Point = New Point With {.X = Xpos, .Y = Ypos}
        If (bmp Is Nothing OrElse PxlPnt.X < 0 OrElse PxlPnt.Y < 0 OrElse PxlPnt.X >= bmp.Width OrElse PxlPnt.Y >= bmp.Height) Then
            Return
        End If
        Dim bd As BitmapData = bmp.LockBits(New Rectangle(0, 0, bmp.Width, bmp.Height), Imaging.ImageLockMode.ReadWrite, bmp.PixelFormat)
        ' Bytes per pixel is taken from the pixel format, as the stride holds the row padding too.
        ' For example, 32bpp gives 4.
        Dim bytesPerPixel As Integer = Image.GetPixelFormatSize(bmp.PixelFormat) / 8
        ' Padding bytes at the end of each row, e.g. width 10 at 24bpp is 30 bytes, so with a
        ' stride of 32 the slack is 2.
        Dim slack As Integer = bd.Stride - bmp.Width * bytesPerPixel
        Dim rgbArray As Byte() = New Byte(bd.Stride * bmp.Height - 1) {}
        Dim cStack As Stack = New Stack
        Dim bdScan0 As IntPtr = bd.Scan0
        Dim pressedColor As Byte(), replaceColor As Byte()
        Dim iOffset As Integer
        Dim xOffset As Integer() = New Integer() {1, 0, -1, 0}
        Dim yOffset As Integer() = New Integer() {0, 1, 0, -1}
        ' Marks pixels already pushed, indexed by offset / bytesPerPixel, so each pixel is queued
        ' at most once.
        Dim processedLines As Boolean() = New Boolean(bd.Stride * bmp.Height - 1) {}
        pressedColor = New Byte(3 - 1) {}
        replaceColor = New Byte(3 - 1) {}
        Marshal.Copy(bdScan0, rgbArray, 0, rgbArray.Length)
        ' Byte offset of the seed, e.g. (3,2) with stride 40 and 4 bytes per pixel gives 2*40+3*4
        ' = 92.
        iOffset = PxlPnt.Y * bd.Stride + PxlPnt.X * bytesPerPixel
        cStack.Push(iOffset)
        ' The seed colour is read before any write, so later repainting cannot change what counts
        ' as a match.
        Array.Copy(rgbArray, iOffset, pressedColor, 0, 3)
        ' Bytes are stored in B,G,R order, so the colour is reversed to match.
        replaceColor(0) = color.B
        replaceColor(1) = color.G
        replaceColor(2) = color.R
        ' An explicit stack replaces recursion, so a large region cannot exhaust the call stack.
        While (cStack.Count > 0)
            iOffset = cStack.Pop()
            Array.Copy(replaceColor, 0, rgbArray, iOffset, 3)
            For x As Integer = 0 To 3
                ' Skips the left neighbour in column 0 and the right neighbour in the last column
                ' so the fill never wraps onto the next row. With stride 40, 4 bytes per pixel and
                ' no slack, offset 36 gives (36+4+0) Mod 40 = 0, so its right neighbour is
                ' skipped.
                If ((((iOffset Mod bd.Stride) = 0) And (xOffset(x) = -1)) OrElse _
                    (((iOffset + bytesPerPixel + slack) Mod bd.Stride = 0) And (xOffset(x) = 1))) Then Continue For
                Dim offset As Integer = iOffset + (yOffset(x) * bd.Stride + xOffset(x) * bytesPerPixel)
                Dim lineIndex As Integer = offset / bytesPerPixel

                'Check offset infinite loops
                If (offset < 0 _
                  Or offset > rgbArray.Length - bytesPerPixel) OrElse processedLines(lineIndex) Then Continue For

                If (rgbArray(offset) = pressedColor(0) AndAlso _
                    rgbArray(offset + 1) = pressedColor(1) AndAlso _
                    rgbArray(offset + 2) = pressedColor(2)) Then

                    ' Marked when pushed, not when popped, so a pixel reachable from several
                    ' neighbours enters the stack once.
                    processedLines(lineIndex) = True
                    cStack.Push(offset)
                End If
            Next
        End While
        ' Written back before UnlockBits, after which Scan0 no longer points at the pixels.
        Marshal.Copy(rgbArray, 0, bdScan0, rgbArray.Length)
        bmp.UnlockBits(bd)
        bdScan0 = IntPtr.Zero
        rgbArray = Nothing
        processedLines = Nothing
    End Sub

    ''' <summary>
    ''' Matrix33 scales alpha and the rest of the matrix is identity, so 0.5 halves each pixel's
    ''' alpha. The caller owns the returned bitmap, and img is not disposed.
    ''' </summary>
    Public Shared Function ChangeOpacity(ByVal img As Image, ByVal opacityvalue As Single) As Bitmap
        Dim bmp As New Bitmap(img.Width, img.Height)
        Dim graphicsObj As Graphics = Graphics.FromImage(bmp)
        Dim colormatrix As New ColorMatrix()
        colormatrix.Matrix33 = opacityvalue
        Dim imgAttribute As New ImageAttributes()
        imgAttribute.SetColorMatrix(colormatrix, ColorMatrixFlag.[Default], ColorAdjustType.Bitmap)
        Try
            graphicsObj.DrawImage(img, New Rectangle(0, 0, bmp.Width, bmp.Height), 0, 0, img.Width,
             img.Height, GraphicsUnit.Pixel, imgAttribute)
        Finally
            graphicsObj.Dispose()
            imgAttribute.Dispose()
        End Try
        Return bmp
    End Function

    ''' <summary>
    ''' The old image is disposed only after the new file loads, so a failed load keeps it, and
    ''' Cancel leaves pb untouched.
    ''' </summary>
    Sub OpenAnImageInPicturebox2(ByRef pb As PictureBox)
        Using dlg As New OpenFileDialog()

            dlg.Filter = "Images|*.bmp; *.jpg; *.gif; *.png"

            If (dlg.ShowDialog() = DialogResult.Cancel) Then

                Exit Sub
            End If
            Try
                Dim bmp As New Bitmap(dlg.FileName)
                If (Not (IsNothing(pb.Image))) Then pb.Image.Dispose()
                pb.Image = bmp
            Catch
                MsgBox("Not a valid image file.")
            End Try
        End Using

    End Sub

    Private Sub OnOff_MouseHover(sender As Object, e As EventArgs) Handles OnOff.MouseHover
        OnOff.Image = My.Resources.power_blue
    End Sub

    Private Sub OnOff_MouseLeave(sender As Object, e As EventArgs) Handles OnOff.MouseLeave
        OnOff.Image = My.Resources.power_black
    End Sub

    ''' <summary>
    ''' Starts entry of digit 1: greys its button and confines the cursor to a rectangle placed from
    ''' the form's screen location. The text is padded to three characters, e.g. "7" becomes "700".
    ''' </summary>
    Private Sub FirstRate_Click(sender As Object, e As EventArgs) Handles FirstRate.Click
        FirstRate.Image = My.Resources.First_Rate_Grey
        SecondRate.Image = My.Resources.Second_Rate
        ThirdRate.Image = My.Resources.Third_Rate
        Rates_On = True
        PressEnter_lbl.Show()
        Cursor.Clip = New Rectangle(Me.Location.X + 46, Me.Location.Y + 409, 227, 83)
        rate_number = 1
        Rates_Num.Text = Microsoft.VisualBasic.Left(Rates_Num.Text & "000", 3)
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        System.Diagnostics.Process.Start("xdg-open", "http://www.author-site.example")
    End Sub

    Private Sub CopyrightTag_Click(sender As Object, e As EventArgs) Handles CopyrightTag.Click
        System.Diagnostics.Process.Start("xdg-open", "http://www.author-site.example")
    End Sub


    ''' <summary>
    ''' Each tick shifts every box one step along its palette. Speech starts when Angel_Cycle
    ''' reaches 1, i.e. once every seven ticks, and only if the worker is idle.
    ''' </summary>
    Private Sub Run_Timer_Tick(sender As Object, e As EventArgs) Handles Run_Timer.Tick
        Angel_Cycle = (Angel_Cycle + 1) Mod 7
        Element_Cycle = (Element_Cycle + 1) Mod 5

        Michael_clr.BackColor = Angel_Color(Angel_Cycle Mod 7)
        Camaiel_clr.BackColor = Angel_Color((Angel_Cycle + 1) Mod 7)
        Zadkiel_clr.BackColor = Angel_Color((Angel_Cycle + 2) Mod 7)
        Haniel_clr.BackColor = Angel_Color((Angel_Cycle + 3) Mod 7)
        Gabriel_clr.BackColor = Angel_Color((Angel_Cycle + 4) Mod 7)
        Raphael_clr.BackColor = Angel_Color((Angel_Cycle + 5) Mod 7)
        Zaphkie_clr.BackColor = Angel_Color((Angel_Cycle + 6) Mod 7)

        Fire_clr.BackColor = Element_Color(Element_Cycle Mod 5)
        Air_clr.BackColor = Element_Color((Element_Cycle + 1) Mod 5)
        Earth_clr.BackColor = Element_Color((Element_Cycle + 2) Mod 5)
        Spirit_clr.BackColor = Element_Color((Element_Cycle + 3) Mod 5)
        Water_clr.BackColor = Element_Color((Element_Cycle + 4) Mod 5)

        ColorSeal()

        Dim difference As TimeSpan = Date.Now.Subtract(StartTime)

        If Angel_Cycle = 1 And BackgroundWorker1.IsBusy = False Then
            BackGroundWorker_Finished = 0
            BackgroundWorker1.RunWorkerAsync(EnochianPhonetic.Text)
        End If

    End Sub

    Private Sub Main_Load() Handles MyBase.Load

        ' Both intervals scale with SpeedBar, e.g. a value of 2 gives 1000 ms.
        Run_Timer.Interval = SpeedBar.Value * 500
        LBRP_Timer.Interval = SpeedBar.Value * 500

        EnochianKey.SelectedIndex = 0

        Dim maxFSM As Integer = 64  'Limits events that SC fires
        vox.EventInterests = maxFSM
        vox.AlertBoundary = maxFSM

        Run_Settings.Hide()
        RatesBox.Hide()
        ColorsBox.Hide()

        TargetBox.Show()

        PressEnter_lbl.Hide()


        Qabalistic_Cross.Text = "Unto Thee, The Kingdom, and the Power, and the Glory, to the Ages, Amen."
        Archangels_Invocation.Text = "Before me Rahfayale; Behind me Gahbreeale; On my right hand Michayale. On my left hand Ohreeale; For about me flames the Pentagram, And in the Column stands the six-rayed star!"

        Invocation_East.Text = "Yeh-ho-vah"
        Invocation_South.Text = "Ad-oh-nye"
        Invocation_West.Text = "Eh-hee-eh"
        Invocation_North.Text = "Ahg-lah"


        LBRP_Settings.Hide()
        ' Locations below are relative to each new parent control, not to the form.
        TopSeal.Parent = BottomSeal
        TopSeal.Location = New Point(0, 0)
        Target_Photo.Parent = TopSeal
        Target_Photo.Location = New Point(216, 200)

        Reset_Colors()
        Colors_Array_Load()
        ColorSeal()

        ' A height of 0 leaves the height unlimited, so AutoSize wraps the text at 290 pixels and
        ' grows downward.
        WishLabel.MaximumSize = New System.Drawing.Size(290, 0)
        WishLabel.AutoSize = True
        WishLabel.SendToBack()

    End Sub


    ''' <summary>
    ''' End stops the process at once without raising the form's closing events.
    ''' </summary>
    Private Sub OnOff_Click(sender As Object, e As EventArgs) Handles OnOff.Click
        End

    End Sub

    ''' <summary>
    ''' While Rates_On is set, each mouse move reseeds Rnd from the cursor's client x+y and puts a
    ''' digit 0–9 at position rate_number.
    ''' </summary>
    Private Sub Rates_MouseMove(sender As Object, e As MouseEventArgs) Handles RateBox.MouseMove
        If Rates_On Then

            Dim My_x As Integer = Me.PointToClient(Cursor.Position).X
            Dim My_y As Integer = Me.PointToClient(Cursor.Position).Y

            Dim Rand_number As Integer
            Randomize(My_x + My_y)

            Rand_number = Int(Rnd() * 10)

            Dim replaceWith As String = Rates_Num.Text
            ' Str adds a leading space for non-negative numbers, so Str(7) is " 7" and Mid(...,2)
            ' keeps "7".
            Mid$(replaceWith, rate_number, 1) = Mid(Str(Rand_number), 2)
            Rates_Num.Text = replaceWith
        End If


    End Sub

    Private Sub Rates_num_TextChanged(sender As Object, e As EventArgs) Handles Rates_Num.TextChanged
        ' Setting Text here fires this handler again once, and that call finds three characters or
        ' fewer and only copies them.
        If Len(Rates_Num.Text) > 3 Then Rates_Num.Text = Microsoft.VisualBasic.Left(Rates_Num.Text, 3)
        Rates_Main_lbl.Text = Rates_Num.Text

    End Sub

    ''' <summary>
    ''' Enter ends rate entry: it releases the cursor clip, restores the buttons, hides the prompt
    ''' and consumes the key. All other keys, and Enter when entry is off, go to the base handler.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        If Rates_On Then
            ' Enter key was pressed.
            If msg.WParam.ToInt32() = Keys.Enter Then
                Rates_On = False
                Cursor.Clip = Rectangle.Empty

                FirstRate.Image = My.Resources.First_Rate
                SecondRate.Image = My.Resources.Second_Rate
                ThirdRate.Image = My.Resources.Third_Rate
                PressEnter_lbl.Hide()
                Return True
            End If
        End If
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function


    ''' <summary>
    ''' Same as FirstRate_Click, but for the third digit.
    ''' </summary>
    Private Sub ThirdRate_Click(sender As Object, e As EventArgs) Handles ThirdRate.Click
        FirstRate.Image = My.Resources.First_Rate
        SecondRate.Image = My.Resources.Second_Rate
        ThirdRate.Image = My.Resources.Third_Rate_Grey
        Rates_On = True
        PressEnter_lbl.Show()
        Cursor.Clip = New Rectangle(Me.Location.X + 46, Me.Location.Y + 409, 227, 83)
        rate_number = 3
        Rates_Num.Text = Microsoft.VisualBasic.Left(Rates_Num.Text & "000", 3)
    End Sub

End Class
