' Animates a small sprite window that walks across the primary screen and re-enters from a random
' side and height each time it leaves. tmrAnim cycles the background through 20 frames taken from
' one of two image lists, chosen by moveleft, while tmrMover shifts the window 4 pixels per tick
' in the same direction. Holding the left button pauses the walk and drags the window by the grab
' offset kept in BarX and BarY; releasing resumes it. Commands such as Left, Right, Stop and Start
' arrive as text in txtControl.
Imports Microsoft.VisualBasic.Compatibility
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Current animation frame; it wraps from 19 back to 0, so each image list must hold at least
    ''' 20 images.
    ''' </summary>
    Public frame As Byte = 0
    Dim moveleft As Boolean = True

    Private Sub frmMoorhuhn_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' Dividing by MouseButtons.Left gives 1 only when the left button alone is held.
        Dim Button As Short = eventArgs.Button \ MouseButtons.Left
        ' Converted to twips so the grab point matches the twip arithmetic used in MouseMove.
        Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
        If Button = 1 Then
            ' Movement is paused and resumed only while the control panel is hidden, so a click
            ' never overrides a Stop sent from the open panel.
            If frmControlPanel.Visible = False Then tmrMover.Stop()
            BarY = Y
            BarX = X
        End If
    End Sub
    Private Sub frmMain_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If frmControlPanel.Visible = False Then tmrMover.Start()
    End Sub
    Private Sub frmMoorhuhn_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Dim Button As Short = eventArgs.Button \ MouseButtons.Left
        Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
        If Button = 1 Then
            ' New position is the old one plus the cursor's distance from the grab point. For
            ' example, a grab at Y=300 twips and a cursor at 450 moves the window down 150 twips,
            ' which keeps the grab point fixed under the cursor.
            Me.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Me.Top) + Y - BarY)
            Me.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Left) + X - BarX)
        End If
    End Sub

    Private Sub frmMoorhuhn_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.DoubleClick

    End Sub

    Private Sub frmMoorhuhn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = Drawing.Icon.ExtractAssociatedIcon(Application.ExecutablePath)
        mnuProgName.Image = Me.Icon.ToBitmap
        txtControl.Text = ""
        Dim I As Integer
        ' Copies every left-facing frame, then the next loop mirrors each copy horizontally so
        ' walking right reuses the same art.
        For I = 0 To imgToLeft.Images.Count - 1
            imgToRight.Images.Add(imgToLeft.Images.Item(I))
        Next
        For I = 0 To imgToRight.Images.Count - 1
            Dim TMP As Image
            TMP = imgToRight.Images.Item(I)
            TMP.RotateFlip(RotateFlipType.RotateNoneFlipX)
            imgToRight.Images.Item(I) = TMP
        Next
        ' Puts the window off screen before the first animation tick.
        moverandom()
        tmrAnim.Enabled = True
        Me.Width = 108
        Me.Height = 101
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        End
    End Sub
    Private Sub mnuMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMail.Click
        System.Diagnostics.Process.Start("mailto:author@mail.example?subject=MoorhuhnNET")
    End Sub
    Private Sub mnuReadme_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReadme.Click
        System.Diagnostics.Process.Start(IO.Path.Combine(Application.StartupPath, "readme.txt"))
    End Sub
    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        frmAbout.ShowDialog()
    End Sub
    Private Sub mnuControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuControl.Click
        frmControlPanel.Show()
    End Sub
    Private Sub txtControl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtControl.TextChanged
        Application.DoEvents()
        If txtControl.Text = "Left" Then moveleft = True
        If txtControl.Text = "Right" Then moveleft = False
        If txtControl.Text = "Stop" Then tmrMover.Enabled = False
        If txtControl.Text = "Start" Then tmrMover.Enabled = True
        ' Clearing the text fires TextChanged again with an empty string that matches no command,
        ' so the same command can be sent twice in a row.
        txtControl.Text = ""
    End Sub

    Public Sub moverandom()
        ' The scaled value is rounded, so 0.6 gives 60 and walks left, while 0.5 gives 50 and
        ' walks right.
        If Math.Round(Rand() * 100) > 50 Then
            moveleft = True
        Else
            moveleft = False
        End If
        If moveleft Then
            ' Starting 250 pixels past an edge keeps the start clear of tmrMover's 260-pixel exit
            ' check.
            Me.Left = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width + 250
        Else
            Me.Left = -250
        End If
        ' Random top between zero and the working-area height minus the client height keeps the
        ' sprite vertically on screen.
        Me.Top = Rand() * (System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Height - Me.ClientSize.Height)
    End Sub
    Dim loopCounter As Integer = 0, skipCount As Integer = 0
    Dim lastValue As Double = 0
    Dim generator As New Random()

    Function Rand() As Double
        ' The value is rounded to 0 through 10 and the inclusive loop discards 1 to 11 values
        ' before one is returned.
        skipCount = generator.NextDouble * 10
        For loopCounter = 0 To skipCount
            lastValue = generator.NextDouble
        Next
        Return generator.NextDouble()
    End Function

    Dim BarX As Integer
    Dim BarY As Integer

    Private Sub tmrAnim_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrAnim.Tick
        Application.DoEvents()
        Dim oldImage As Image = Me.BackgroundImage
        If moveleft Then
            Me.BackgroundImage = imgToLeft.Images.Item(frame)
        Else
            Me.BackgroundImage = imgToRight.Images.Item(frame)
        End If
        If oldImage IsNot Nothing Then oldImage.Dispose()
        frame += 1
        If frame >= 20 Then frame = 0
    End Sub
    Private Sub tmrMover_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrMover.Tick
        Application.DoEvents()
        If moveleft Then
            Me.Left -= 4
        Else
            Me.Left += 4
        End If
        ' Once the window is 260 pixels beyond either side of the screen, moverandom starts a new
        ' run.
        If Me.Left <= -260 Or Me.Left >= System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width + 260 Then
            moverandom()
        End If
    End Sub

End Class
