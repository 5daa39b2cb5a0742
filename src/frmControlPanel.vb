''' <summary>
''' Moves the main form around the primary screen in 20-pixel steps, and sends it commands by
''' writing a word ("Left", "Right", "Stop" or "Start") into its txtControl text box. Each move is
''' clamped so the form stays within fixed limits of the screen bounds. Closing this panel sets the
''' command back to "Start".
''' </summary>
Public Class frmControlPanel
    Private Sub cmdUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUp.Click
        ' Clamped at 0, so a form at Top 15 lands at 0 rather than -5.
        frmMain.Top -= 20
        If frmMain.Top <= 0 Then frmMain.Top = 0
    End Sub

    Private Sub cmdLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLeft.Click
        frmMain.Left -= 20
        If frmMain.Left <= 0 Then frmMain.Left = 0
    End Sub

    Private Sub cmdRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRight.Click
        frmMain.Left += 20
        ' Caps Left at screen width minus 108; on a 1920-wide screen, Left stops at 1812.
        If frmMain.Left >= Screen.PrimaryScreen.Bounds.Width - 108 Then _
            frmMain.Left = Screen.PrimaryScreen.Bounds.Width - 108
    End Sub

    Private Sub cmdDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDown.Click
        frmMain.Top += 20
        ' Caps Top at screen height minus 101; on a 1080-high screen, Top stops at 979.
        If frmMain.Top >= Screen.PrimaryScreen.Bounds.Height - 101 Then _
            frmMain.Top = Screen.PrimaryScreen.Bounds.Height - 101
    End Sub

    Private Sub cmdToLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdToLeft.Click
        frmMain.txtControl.Text = "Left"
    End Sub

    Private Sub cmdToRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdToRight.Click
        frmMain.txtControl.Text = "Right"
    End Sub

    Private Sub cmdStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStop.Click
        frmMain.txtControl.Text = "Stop"
    End Sub

    Private Sub cmdStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStart.Click
        frmMain.txtControl.Text = "Start"
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Close()
    End Sub

    Private Sub frmControlPanel_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs however the panel closes, including through cmdClose, so a "Stop" set earlier is
        ' replaced by "Start".
        frmMain.txtControl.Text = "Start"
    End Sub
End Class
