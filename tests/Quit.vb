''' <summary>
''' End ends the whole process, so the tests of what ends the program run this as a program of its
''' own: it starts the program as Ui does, clicks what its argument names and waits to be ended.
''' </summary>
Module Quit
    Sub Main(ByVal Args As String())
        Ui.Post(Sub()
                    If Args(0) = "QUIT" Then
                        Ui.Main().BossBtn.PerformClick()
                        MagickLab3.My.MyProject.Forms.BossForm.Button2.PerformClick()
                    Else
                        Ui.Raise(Ui.Main().OnOff, "OnClick")
                    End If
                End Sub)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
