''' <summary>
''' Drives the walker through the control panel's buttons, then shows that the panel's commands
''' arrive through the walker's text box, which acts on exact words only. Each test takes the shared
''' frmMain default instance from Walker, opens the panel with mnuControl, and reads the panel back
''' as its My.Forms default instance. Moves are checked right away, while walking is checked by
''' pumping messages until the walker's Left changes.
''' </summary>
Public Class ControlPanelTests

    <Fact>
    Sub ButtonsMoveTheWalkerAndStopAtTheScreensEdges()
        ' With the text box at "Stop", nothing but the buttons moves the form. Each click moves it
        ' 20 pixels, so Up and Left take (300,200) to (280,180), and Down and Right bring it back.
        Dim f = Walker()
        f.mnuControl.PerformClick()
        Dim panel = Moorhuhn.NET.My.MyProject.Forms.frmControlPanel
        Dim screenSize = Screen.PrimaryScreen.Bounds.Size
        f.txtControl.Text = "Stop"
        f.Location = New Point(300, 200)
        panel.cmdUp.PerformClick()
        panel.cmdLeft.PerformClick()
        Assert.Equal(New Point(280, 180), f.Location)
        panel.cmdDown.PerformClick()
        panel.cmdRight.PerformClick()
        Assert.Equal(New Point(300, 200), f.Location)
        f.Location = New Point(10, 10)
        panel.cmdUp.PerformClick()
        panel.cmdLeft.PerformClick()
        ' From (10,10), a 20-pixel step is held at 0 on both axes.
        Assert.Equal(New Point(0, 0), f.Location)
        f.Location = New Point(screenSize.Width - 118, screenSize.Height - 111)
        panel.cmdDown.PerformClick()
        panel.cmdRight.PerformClick()
        ' From (W-118, H-111), a 20-pixel step would reach (W-98, H-91). It stops at (W-108,
        ' H-101), the same 108 by 101 that StartTests asserts for a frame.
        Assert.Equal(New Point(screenSize.Width - 108, screenSize.Height - 101), f.Location)
        panel.cmdClose.PerformClick()
    End Sub

    <Fact>
    Sub TurnStopStartAndCloseGoThroughTheCommandBox()
        Dim f = Walker()
        f.mnuControl.PerformClick()
        Dim panel = Moorhuhn.NET.My.MyProject.Forms.frmControlPanel
        f.Left = 400
        panel.cmdToRight.PerformClick()
        ' The button's word is taken from the box and the box is then cleared.
        Assert.Equal("", f.txtControl.Text)
        Assert.True(PumpUntil(Function() f.Left > 400))
        panel.cmdToLeft.PerformClick()
        Assert.True(PumpUntil(Function() f.Left < 400))
        panel.cmdStop.PerformClick()
        Assert.False(f.tmrMover.Enabled)
        panel.cmdStart.PerformClick()
        Assert.True(f.tmrMover.Enabled)
        panel.cmdStop.PerformClick()
        panel.cmdClose.PerformClick()
        Assert.False(panel.Visible)
        ' Closing the panel sets the walk going again, even though it was stopped just before.
        Assert.True(f.tmrMover.Enabled)
    End Sub

    <Fact>
    Sub TheCommandBoxActsOnTheExactWordsAlone()
        Dim f = Walker()
        f.txtControl.Text = "Start"
        ' None of these is exactly "Stop", so the timer keeps running, yet the box is still
        ' emptied after each one.
        For Each word In {"stop", "Stop ", "STOP", "Go"}
            f.txtControl.Text = word
            Assert.True(f.tmrMover.Enabled, word)
            Assert.Equal("", f.txtControl.Text)
        Next
        f.Left = 400
        f.txtControl.Text = "Left"
        f.txtControl.Text = "right"
        ' Lowercase "right" is ignored, so the walker keeps going left at 4 pixels a tick: 400,
        ' 396, 392, 388 passes 390 on the third tick.
        Assert.True(PumpUntil(Function() f.Left < 390))
    End Sub
End Class
