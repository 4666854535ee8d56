''' <summary>
''' Runs the real application startup and checks that Form1 opens with its title and images, and
''' that settings are saved on exit. A one-shot timer ticks inside the message loop that Run starts,
''' captures the first open form and closes it, which lets Run return.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub RunOpensForm1WithItsImagesAndSavesMySettingsOnTheWayOut()
        Dim saved = False
        AddHandler My.Settings.SettingsSaving, Sub() saved = True
        Dim shown As Form = Nothing
        ' Stays empty when the first open form is not Form1, which leaves the loop below nothing
        ' to check.
        Dim images As System.Drawing.Image() = {}
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    closer.Stop()
                                    shown = My.Application.OpenForms(0)
                                    Dim player = TryCast(shown, Form1)
                                    If player IsNot Nothing Then
                                        images = {player.PictureBox1.Image, player.PreviousButton.Image, player.PlayButton.Image,
                                                  player.PauseButton.Image, player.StopButton.Image, player.NextButton.Image}
                                    End If
                                    shown.Close()
                                End Sub
        closer.Start()

        My.Application.Run(New String() {})

        Assert.IsType(Of Form1)(shown)
        Assert.Equal("Advance Media Player", shown.Text)
        For Each image In images
            Assert.NotNull(image)
        Next
        Assert.True(saved)
    End Sub
End Class
