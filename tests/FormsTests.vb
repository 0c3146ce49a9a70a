Public Class FormsTests
    <Fact>
    Public Sub LauncherLoadsItsPicturesAndIcon()
        Dim launcher = Global.NightScr.My.Forms.Form1
        Assert.NotNull(launcher.PictureBox1.Image)
        Assert.NotNull(launcher.PictureBox2.BackgroundImage)
        Assert.Equal(16, launcher.Icon.Width)
    End Sub
End Class
