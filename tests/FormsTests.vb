''' <summary>
''' Exercises the launcher and view forms through their My.Forms default instances: one test starts
''' the application and checks the launcher from an Idle handler, the other clicks the launcher
''' button twice.
''' </summary>
Public Class FormsTests
    <Fact>
    Public Sub StartOpensTheLauncherWithItsPicturesAndClosingItEnds()
        Dim launcher As Form1 = Nothing
        Dim closeLauncher As EventHandler = Sub()
                                                ' The handler removes itself so the checks and Close
                                                ' run once, at the first idle moment after startup.
                                                RemoveHandler Application.Idle, closeLauncher
                                                launcher = Global.NightScr.My.Forms.Form1
                                                Assert.True(launcher.Visible)
                                                Assert.NotNull(launcher.PictureBox1.Image)
                                                Assert.NotNull(launcher.PictureBox2.BackgroundImage)
                                                Assert.Equal(16, launcher.Icon.Width)
                                                launcher.Close()
                                            End Sub
        AddHandler Application.Idle, closeLauncher
        ' Run blocks until the launcher closes, so the next assertion sees the captured form.
        Global.NightScr.My.Application.Run(New String() {})
        Assert.True(launcher.IsDisposed)
    End Sub

    <Fact>
    Public Sub ScrShowsTheViewAndClosingItBringsTheLauncherBack()
        Dim launcher = Global.NightScr.My.Forms.Form1
        launcher.Show()
        ' A second pass shows the view can reopen after the first was disposed.
        For i = 1 To 2
            launcher.Button1.PerformClick()
            Dim view = Global.NightScr.My.Forms.Form2
            Assert.True(view.Visible)
            Assert.NotNull(view.BackgroundImage)
            Assert.False(launcher.Visible)
            view.Close()
            Assert.True(view.IsDisposed)
            Assert.True(launcher.Visible)
        Next
        launcher.Close()
    End Sub
End Class
