''' <summary>
''' Checks the walker's movement, its frame choice, its random re-entry and its return from beyond
''' an edge, all through the shared frmMain, the command box and pumped timer ticks.
''' </summary>
Public Class WalkTests

    <Fact>
    Sub WalksFourPixelsATickInItsDirection()
        Dim f = Walker()
        f.txtControl.Text = "Start"
        f.Left = 400
        f.txtControl.Text = "Left"
        Assert.True(PumpUntil(Function() f.Left <> 400))
        ' Each tick moves the walker 4 pixels, left from 400 to 396 and then right back to 400.
        Assert.Equal(396, f.Left)
        f.txtControl.Text = "Right"
        Assert.True(PumpUntil(Function() f.Left <> 396))
        Assert.Equal(400, f.Left)
    End Sub

    <Fact>
    Sub ShowsFramesOfTheListForItsDirectionAndWrapsAfter19()
        Dim f = Walker()
        For i = 0 To 19
            f.imgToRight.Images.Item(i) = Blank(Color.Red)
        Next
        f.txtControl.Text = "Right"
        f.frame = 19
        Assert.True(PumpUntil(Function() f.frame <> 19))
        ' Frame 19 wraps to 0, or to 1 if a second tick passes before the check. With every
        ' right-facing frame red, the form's image is red either way.
        Assert.InRange(CInt(f.frame), 0, 1)
        Assert.Equal(Color.Red.ToArgb(), CType(f.BackgroundImage, Bitmap).GetPixel(5, 5).ToArgb())
        f.txtControl.Text = "Left"
        Assert.True(PumpUntil(Function() CType(f.BackgroundImage, Bitmap).GetPixel(5, 5).ToArgb() <> Color.Red.ToArgb()))
    End Sub

    <Fact>
    Sub MoverandomSendsItInFromEitherSideAtARandomHeight()
        Dim f = Walker()
        f.txtControl.Text = "Stop"
        Dim width = Screen.PrimaryScreen.WorkingArea.Width
        Dim sides As New HashSet(Of Integer)
        Dim heights As New HashSet(Of Integer)
        For i = 1 To 40
            f.moverandom()
            ' Every call places the walker 250 pixels beyond one side of the working area, at a
            ' Top that keeps the whole client area on screen. Over 40 calls both sides must
            ' appear, with more than five distinct heights.
            Assert.Contains(f.Left, {-250, width + 250})
            Assert.InRange(f.Top, 0, Screen.PrimaryScreen.WorkingArea.Height - f.ClientSize.Height)
            sides.Add(f.Left)
            heights.Add(f.Top)
        Next
        Assert.Equal(2, sides.Count)
        Assert.True(heights.Count > 5)
        f.txtControl.Text = "Start"
    End Sub

    <Fact>
    Sub ComesBackOncePast260BeyondAnEdge()
        Dim f = Walker()
        Dim width = Screen.PrimaryScreen.Bounds.Width
        f.txtControl.Text = "Start"
        f.txtControl.Text = "Left"
        f.Left = -250
        ' Walking left from -250, Left reaches -262 on the third tick, more than 260 past the
        ' edge. The test then expects Left to rise above -250. On the right side the same happens
        ' in mirror image, measured from Bounds.Width.
        Assert.True(PumpUntil(Function() f.Left > -250))
        f.txtControl.Text = "Right"
        f.Left = width + 250
        Assert.True(PumpUntil(Function() f.Left < width + 250))
    End Sub
End Class
