Public Class JobTests

    <Fact>
    Public Sub Start_FillsTheFirstCallAndTheLbrpTexts()
        Dim Main = Ui.Main()
        Ui.Run(Sub()
                   Assert.True(Main.TargetBox.Visible)
                   Assert.StartsWith("OL SONF VORSG", Main.EnochianText.Text)
                   Assert.StartsWith("Ol sonuf vaoresaji", Main.EnochianPhonetic.Text)
                   Assert.Equal("Yeh-ho-vah", Main.Invocation_East.Text)
                   Assert.StartsWith("Unto Thee", Main.Qabalistic_Cross.Text)
                   Assert.Equal(Main.Spirit_clr.BackColor.ToArgb(), CType(Main.BottomSeal.Image, Bitmap).GetPixel(274, 367).ToArgb())
               End Sub)
    End Sub
End Class
