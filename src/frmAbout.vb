' An about box whose timer copies the main form's current animation frame into its picture, and
' whose button and link open mail or a web page through the shell.
Imports System.Diagnostics.Process

Public Class frmAbout

    Private Sub tmrAnim_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrAnim.Tick
        ' The old image is disposed only after the new one is set, so the picture box never shows
        ' a disposed image.
        Dim oldImage As Image = picAnim.BackgroundImage
        picAnim.BackgroundImage = frmMain.imgToLeft.Images(frmMain.frame)
        If oldImage IsNot Nothing Then oldImage.Dispose()
    End Sub

    Private Sub cmdMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMail.Click
        ' Start is Process.Start through the Imports above.
        Start("mailto:author@mail.example?subject=MoorhuhnNET")
    End Sub

    Private Sub cmdCloseMe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCloseMe.Click
        Me.Close()
    End Sub

    Private Sub lblSite2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblSite2.LinkClicked
        Start("http://desktoppets.example")
    End Sub
End Class
