''' <summary>
''' The rules the jobs rest on: the seal's fill, the photo's opacity, the Enochian entries and the
''' rate digits.
''' </summary>
Public Class RuleTests

    ''' <summary>A white 10x10 picture split by a black column at x = 5.</summary>
    Private Shared Function Split() As Bitmap
        Dim Picture As New Bitmap(10, 10)
        For Y As Integer = 0 To 9
            For X As Integer = 0 To 9
                ' Every row is white except x = 5, which is black.
                Picture.SetPixel(X, Y, If(X = 5, Color.Black, Color.White))
            Next
        Next
        Return Picture
    End Function

    <Fact>
    Public Sub Fill_StopsAtTheRegionsBorderAndNeverWrapsAtTheRowsEnds()
        Dim Picture As Bitmap = Split()
        ' Red starts in the left region and blue in the right one. Both regions share the black
        ' column as their border.
        Ui.Main().Fill(Picture, 0, 9, Color.Red)
        Ui.Main().Fill(Picture, 9, 0, Color.Blue)
        ' Checking x = 4 and x = 6 on every row shows that neither colour crossed column 5. If a
        ' fill ran from one row's end into the next row's start, one region's colour would also
        ' appear in the other region.
        For Y As Integer = 0 To 9
            Assert.Equal(Color.Red.ToArgb(), Picture.GetPixel(0, Y).ToArgb())
            Assert.Equal(Color.Red.ToArgb(), Picture.GetPixel(4, Y).ToArgb())
            Assert.Equal(Color.Black.ToArgb(), Picture.GetPixel(5, Y).ToArgb())
            Assert.Equal(Color.Blue.ToArgb(), Picture.GetPixel(6, Y).ToArgb())
            Assert.Equal(Color.Blue.ToArgb(), Picture.GetPixel(9, Y).ToArgb())
        Next
    End Sub

    <Fact>
    Public Sub Fill_AStartOutsideThePictureLeavesItAsItWas()
        Dim Picture As Bitmap = Split()
        ' Both starts lie just outside the 0..9 range of a 10×10 picture. Fill must return without
        ' changing any pixel.
        Ui.Main().Fill(Picture, -1, 0, Color.Red)
        Ui.Main().Fill(Picture, 0, 10, Color.Red)
        Assert.Equal(Color.White.ToArgb(), Picture.GetPixel(0, 0).ToArgb())
        Assert.Equal(Color.White.ToArgb(), Picture.GetPixel(0, 9).ToArgb())
    End Sub

    <Fact>
    Public Sub ChangeOpacity_ScalesEachPixelsAlphaAndKeepsItsColour()
        Dim Photo As New Bitmap(3, 2)
        ' Only this pixel is set, at half alpha (128) and pure blue; the other five stay
        ' transparent.
        Photo.SetPixel(0, 0, Color.FromArgb(128, 0, 0, 255))
        Using Faded As Bitmap = MagickLab3.Main.ChangeOpacity(Photo, 0.5)
            Assert.Equal(Photo.Size, Faded.Size)
            ' 128 × 0.5 = 64, so 63..65 allows for rounding. The blue channel must stay 255.
            Assert.InRange(CInt(Faded.GetPixel(0, 0).A), 63, 65)
            Assert.Equal(255, CInt(Faded.GetPixel(0, 0).B))
        End Using
    End Sub

    <Fact>
    Public Sub EnochianKey_AethyrsTakeTheirOwnWordAndTheLastCallEmptiesTheBoxes()
        Dim Main = Ui.Main()
        Ui.Run(Sub()
                   ' Entries 18 and 47 share their text except for one word, and each must show
                   ' its own word in both boxes.
                   Main.EnochianKey.SelectedIndex = 18
                   Assert.StartsWith("MADRIAX DS PRAF LIL CHIS", Main.EnochianText.Text)
                   Assert.StartsWith("Madariatza das perifa  el-eeh-el cahisa", Main.EnochianPhonetic.Text)
                   Main.EnochianKey.SelectedIndex = 47
                   Assert.StartsWith("MADRIAX DS PRAF TEX CHIS", Main.EnochianText.Text)
                   Assert.StartsWith("Madariatza das perifa tah-eh-atz cahisa", Main.EnochianPhonetic.Text)
                   ' Index 48 must empty both boxes. Index 0 is then restored for the shared
                   ' program.
                   Main.EnochianKey.SelectedIndex = 48
                   Assert.Equal("", Main.EnochianText.Text)
                   Assert.Equal("", Main.EnochianPhonetic.Text)
                   Main.EnochianKey.SelectedIndex = 0
               End Sub)
    End Sub

    <Fact>
    Public Sub Rates_EachRateWritesItsOwnPlaceAndNoRateGrowsPastThreeDigits()
        Dim Main = Ui.Main()
        Dim Move = Sub() Ui.Raise(Main.RateBox, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 30, 40, 0))
        Ui.Run(Sub()
                   Main.Rates_Num.Text = "xy"
                   Ui.Raise(Main.FirstRate, "OnClick")
                   ' The first rate also appends a "0" to "xy". The move must then replace only
                   ' the first character.
                   Assert.Equal("xy0", Main.Rates_Num.Text)
                   Move()
                   Assert.Matches("^[0-9]y0$", Main.Rates_Num.Text)
                   Main.Rates_Num.Text = "xy"
                   ' With the third rate chosen, the move must put a digit in the third place.
                   Ui.Raise(Main.ThirdRate, "OnClick")
                   Move()
                   Assert.Matches("^xy[0-9]$", Main.Rates_Num.Text)

                   ' Five digits must be cut to three, and the main label must show the cut text.
                   Main.Rates_Num.Text = "12345"
                   Assert.Equal("123", Main.Rates_Num.Text)
                   Assert.Equal("123", Main.Rates_Main_lbl.Text)

                   ' A left click on RateBox ends the choice, so the move after it must leave
                   ' "123" as it is.
                   Ui.Raise(Main.RateBox, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 30, 40, 0))
                   Move()
                   Assert.Equal("123", Main.Rates_Num.Text)
               End Sub)
    End Sub
End Class
