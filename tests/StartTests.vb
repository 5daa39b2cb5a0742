''' <summary>
''' Expects a freshly created walker to hold 20 frames of 108 by 101 for each direction, to animate,
''' and to begin outside the screen's width.
''' </summary>
Public Class StartTests

    <Fact>
    Sub MainFormLoadsFramesAndStartsOffScreen()
        ' Setting the default instance to Nothing makes Walker create a new frmMain.
        Moorhuhn.NET.My.MyProject.Forms.frmMain = Nothing
        Dim f = Walker()
        Assert.Equal(20, f.imgToLeft.Images.Count)
        Assert.Equal(20, f.imgToRight.Images.Count)
        Assert.Equal(New Size(108, 101), f.imgToRight.Images(0).Size)
        Assert.True(f.tmrAnim.Enabled)
        Assert.True(f.Left < 0 OrElse f.Left > Screen.PrimaryScreen.Bounds.Width)
    End Sub
End Class
