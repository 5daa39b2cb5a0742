''' <summary>
''' Feeds mouse events straight into the walker's handlers through Pet.Mouse, in client coordinates,
''' to check that a left-button drag pauses the walk, moves the form by the pointer's offset and
''' then resumes. Two further tests cover a right-button drag and a drag made while the control
''' panel is open.
''' </summary>
Public Class DragTests

    <Fact>
    Sub LeftButtonStopsDragsAndWalksOn()
        Dim f = Walker()
        f.txtControl.Text = "Start"
        f.Left = 300
        f.Top = 200
        Mouse(f, "OnMouseDown", MouseButtons.Left, 10, 10)
        Assert.False(f.tmrMover.Enabled)
        Mouse(f, "OnMouseMove", MouseButtons.Left, 30, 25)
        ' The pointer moves from (10,10) to (30,25), an offset of (20,15), so the form goes from
        ' (300,200) to (320,215).
        Assert.Equal(New Point(320, 215), f.Location)
        Mouse(f, "OnMouseUp", MouseButtons.Left, 30, 25)
        Assert.True(f.tmrMover.Enabled)
    End Sub

    <Fact>
    Sub AnotherButtonDoesNotDrag()
        Dim f = Walker()
        f.txtControl.Text = "Stop"
        f.Location = New Point(300, 200)
        Mouse(f, "OnMouseDown", MouseButtons.Right, 10, 10)
        Mouse(f, "OnMouseMove", MouseButtons.Right, 30, 25)
        Assert.Equal(New Point(300, 200), f.Location)
        ' Restores the walk, because every test shares the one frmMain instance.
        f.txtControl.Text = "Start"
    End Sub

    <Fact>
    Sub WithTheControlPanelOpenTheWalkStaysAsItWas()
        Dim f = Walker()
        f.mnuControl.PerformClick()
        f.txtControl.Text = "Start"
        Mouse(f, "OnMouseDown", MouseButtons.Left, 10, 10)
        Assert.True(f.tmrMover.Enabled)
        f.txtControl.Text = "Stop"
        Mouse(f, "OnMouseUp", MouseButtons.Left, 10, 10)
        ' With the panel open, neither pressing nor releasing the button touches tmrMover, so the
        ' "Stop" typed in between still holds.
        Assert.False(f.tmrMover.Enabled)
        Moorhuhn.NET.My.MyProject.Forms.frmControlPanel.Close()
    End Sub
End Class
