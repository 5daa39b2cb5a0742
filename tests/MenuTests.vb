''' <summary>
''' Checks the walker's context menu and its About form. A real right click made with xdotool must
''' open the menu with six items, each with an icon. The About form must show a logo and the
''' walker's current frame each time it is opened.
''' </summary>
Public Class MenuTests

    <Fact>
    Sub RightClickOpensTheMenuWithItsItemsAndIcons()
        Dim f = Walker()
        f.txtControl.Text = "Stop"
        f.Location = New Point(200, 200)
        ' Lets the move take effect before xdotool clicks at screen point (250,250), which is 50
        ' pixels inside the form.
        Application.DoEvents()
        Xdotool("mousemove 250 250 click 3")
        Assert.True(PumpUntil(Function() f.mnuMain.Visible))
        Dim items = f.mnuMain.Items.OfType(Of ToolStripMenuItem)().ToList()
        Assert.Equal({"Screenmate .NET", "Окно о программе", "Написать E-Mail", "Readme файл", "Управление", "Выход"},
                     items.Select(Function(i) i.Text))
        Assert.All(items, Sub(i) Assert.NotNull(i.Image))
        f.mnuMain.Close()
        f.txtControl.Text = "Start"
    End Sub

    <Fact>
    Sub AboutShowsLogoAndFollowsTheWalkersFrameThenClosesAndOpensAgain()
        Dim f = Walker()
        Dim about = Moorhuhn.NET.My.MyProject.Forms.frmAbout
        ' Stopping tmrAnim keeps the frame at 5, so the red image put into imgToLeft's slot 5 is
        ' what About should show.
        f.tmrAnim.Stop()
        f.frame = 5
        f.imgToLeft.Images.Item(5) = Blank(Color.Red)
        Dim seen As New List(Of Integer)
        ' The check is queued with BeginInvoke before each click, so the message queue runs it
        ' while the click is still being handled. It waits for the animation image, records its
        ' colour at (5,5) and closes the form. The assertion after the first click expects the
        ' form to be hidden again.
        Dim check As EventHandler =
            Sub()
                PumpUntil(Function() about.picAnim.BackgroundImage IsNot Nothing)
                seen.Add(CType(about.picAnim.BackgroundImage, Bitmap).GetPixel(5, 5).ToArgb())
                about.cmdCloseMe.PerformClick()
            End Sub
        f.BeginInvoke(check)
        f.mnuAbout.PerformClick()
        Assert.False(about.Visible)
        f.BeginInvoke(check)
        f.mnuAbout.PerformClick()
        f.tmrAnim.Start()
        Assert.NotNull(about.picLogo.BackgroundImage)
        Assert.Equal({Color.Red.ToArgb(), Color.Red.ToArgb()}, seen)
    End Sub
End Class
