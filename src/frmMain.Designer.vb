<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.imgToLeft = New System.Windows.Forms.ImageList(Me.components)
        Me.tmrAnim = New System.Windows.Forms.Timer(Me.components)
        Me.tmrMover = New System.Windows.Forms.Timer(Me.components)
        Me.mnuMain = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuProgName = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuMail = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuReadme = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuControl = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.ОкноОПрограммеToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.НаписатьEMailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReadmeфайлToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.imgToRight = New System.Windows.Forms.ImageList(Me.components)
        Me.txtControl = New System.Windows.Forms.TextBox
        Me.mnuMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'imgToLeft
        '
        Me.imgToLeft.ImageStream = CType(resources.GetObject("imgToLeft.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgToLeft.TransparentColor = System.Drawing.Color.Lime
        Me.imgToLeft.Images.SetKeyName(0, "20.gif")
        Me.imgToLeft.Images.SetKeyName(1, "01.gif")
        Me.imgToLeft.Images.SetKeyName(2, "02.gif")
        Me.imgToLeft.Images.SetKeyName(3, "03.gif")
        Me.imgToLeft.Images.SetKeyName(4, "04.gif")
        Me.imgToLeft.Images.SetKeyName(5, "05.gif")
        Me.imgToLeft.Images.SetKeyName(6, "06.gif")
        Me.imgToLeft.Images.SetKeyName(7, "07.gif")
        Me.imgToLeft.Images.SetKeyName(8, "08.gif")
        Me.imgToLeft.Images.SetKeyName(9, "09.gif")
        Me.imgToLeft.Images.SetKeyName(10, "10.gif")
        Me.imgToLeft.Images.SetKeyName(11, "11.gif")
        Me.imgToLeft.Images.SetKeyName(12, "12.gif")
        Me.imgToLeft.Images.SetKeyName(13, "13.gif")
        Me.imgToLeft.Images.SetKeyName(14, "14.gif")
        Me.imgToLeft.Images.SetKeyName(15, "15.gif")
        Me.imgToLeft.Images.SetKeyName(16, "16.gif")
        Me.imgToLeft.Images.SetKeyName(17, "17.gif")
        Me.imgToLeft.Images.SetKeyName(18, "18.gif")
        Me.imgToLeft.Images.SetKeyName(19, "19.gif")
        '
        'tmrAnim
        '
        Me.tmrAnim.Interval = 40
        '
        'tmrMover
        '
        Me.tmrMover.Enabled = True
        Me.tmrMover.Interval = 20
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuProgName, Me.mnuSeparator, Me.mnuAbout, Me.mnuMail, Me.mnuReadme, Me.mnuControl, Me.mnuSeparator2, Me.mnuExit})
        Me.mnuMain.Name = "mnuMain"
        resources.ApplyResources(Me.mnuMain, "mnuMain")
        '
        'mnuProgName
        '
        resources.ApplyResources(Me.mnuProgName, "mnuProgName")
        Me.mnuProgName.Name = "mnuProgName"
        '
        'mnuSeparator
        '
        Me.mnuSeparator.Name = "mnuSeparator"
        resources.ApplyResources(Me.mnuSeparator, "mnuSeparator")
        '
        'mnuAbout
        '
        Me.mnuAbout.Image = My.Resources.Resources.Help
        Me.mnuAbout.Name = "mnuAbout"
        resources.ApplyResources(Me.mnuAbout, "mnuAbout")
        '
        'mnuMail
        '
        Me.mnuMail.Image = My.Resources.Resources.Mail
        Me.mnuMail.Name = "mnuMail"
        resources.ApplyResources(Me.mnuMail, "mnuMail")
        '
        'mnuReadme
        '
        Me.mnuReadme.Image = My.Resources.Resources.Notepad
        Me.mnuReadme.Name = "mnuReadme"
        resources.ApplyResources(Me.mnuReadme, "mnuReadme")
        '
        'mnuControl
        '
        Me.mnuControl.Image = My.Resources.Resources.Controls
        Me.mnuControl.Name = "mnuControl"
        resources.ApplyResources(Me.mnuControl, "mnuControl")
        '
        'mnuSeparator2
        '
        Me.mnuSeparator2.Name = "mnuSeparator2"
        resources.ApplyResources(Me.mnuSeparator2, "mnuSeparator2")
        '
        'mnuExit
        '
        Me.mnuExit.Image = My.Resources.Resources.IconClose
        Me.mnuExit.Name = "mnuExit"
        resources.ApplyResources(Me.mnuExit, "mnuExit")
        '
        'ОкноОПрограммеToolStripMenuItem
        '
        Me.ОкноОПрограммеToolStripMenuItem.Name = "ОкноОПрограммеToolStripMenuItem"
        resources.ApplyResources(Me.ОкноОПрограммеToolStripMenuItem, "ОкноОПрограммеToolStripMenuItem")
        '
        'НаписатьEMailToolStripMenuItem
        '
        Me.НаписатьEMailToolStripMenuItem.Name = "НаписатьEMailToolStripMenuItem"
        resources.ApplyResources(Me.НаписатьEMailToolStripMenuItem, "НаписатьEMailToolStripMenuItem")
        '
        'ReadmeфайлToolStripMenuItem
        '
        Me.ReadmeфайлToolStripMenuItem.Name = "ReadmeфайлToolStripMenuItem"
        resources.ApplyResources(Me.ReadmeфайлToolStripMenuItem, "ReadmeфайлToolStripMenuItem")
        '
        'imgToRight
        '
        Me.imgToRight.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        resources.ApplyResources(Me.imgToRight, "imgToRight")
        Me.imgToRight.TransparentColor = System.Drawing.Color.Lime
        '
        'txtControl
        '
        resources.ApplyResources(Me.txtControl, "txtControl")
        Me.txtControl.Name = "txtControl"
        '
        'frmMain
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ContextMenuStrip = Me.mnuMain
        Me.Controls.Add(Me.txtControl)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMain"
        Me.ShowInTaskbar = False
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.White
        Me.mnuMain.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents imgToLeft As System.Windows.Forms.ImageList
    Friend WithEvents tmrAnim As System.Windows.Forms.Timer
    Friend WithEvents tmrMover As System.Windows.Forms.Timer
    Friend WithEvents mnuMain As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuProgName As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОкноОПрограммеToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents НаписатьEMailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReadmeфайлToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuControl As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMail As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReadme As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents imgToRight As System.Windows.Forms.ImageList
    Friend WithEvents txtControl As System.Windows.Forms.TextBox

End Class
