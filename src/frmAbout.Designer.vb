<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbout
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.picLogo = New System.Windows.Forms.PictureBox
        Me.picAnim = New System.Windows.Forms.PictureBox
        Me.tmrAnim = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdMail = New System.Windows.Forms.Button
        Me.cmdCloseMe = New System.Windows.Forms.Button
        Me.lblSite = New System.Windows.Forms.Label
        Me.lblSite2 = New System.Windows.Forms.LinkLabel
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAnim, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picLogo
        '
        Me.picLogo.BackgroundImage = Global.Moorhuhn.NET.My.Resources.Resources.ProgLogo
        Me.picLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.picLogo.Location = New System.Drawing.Point(32, 16)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(240, 104)
        Me.picLogo.TabIndex = 0
        Me.picLogo.TabStop = False
        '
        'picAnim
        '
        Me.picAnim.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picAnim.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picAnim.Location = New System.Drawing.Point(208, 120)
        Me.picAnim.Name = "picAnim"
        Me.picAnim.Size = New System.Drawing.Size(80, 83)
        Me.picAnim.TabIndex = 1
        Me.picAnim.TabStop = False
        '
        'tmrAnim
        '
        Me.tmrAnim.Enabled = True
        Me.tmrAnim.Interval = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 112)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(164, 65)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Moorhuhn 3 screenmate .NET" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Version 2.4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Copyright," & _
            " 2005-2006, Ivan Petrov (IP)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "author@mail.example"
        '
        'cmdMail
        '
        Me.cmdMail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdMail.Location = New System.Drawing.Point(16, 216)
        Me.cmdMail.Name = "cmdMail"
        Me.cmdMail.Size = New System.Drawing.Size(104, 24)
        Me.cmdMail.TabIndex = 3
        Me.cmdMail.Text = "Написать"
        Me.cmdMail.UseVisualStyleBackColor = True
        '
        'cmdCloseMe
        '
        Me.cmdCloseMe.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCloseMe.Location = New System.Drawing.Point(184, 216)
        Me.cmdCloseMe.Name = "cmdCloseMe"
        Me.cmdCloseMe.Size = New System.Drawing.Size(104, 24)
        Me.cmdCloseMe.TabIndex = 4
        Me.cmdCloseMe.Text = "Закрыть"
        Me.cmdCloseMe.UseVisualStyleBackColor = True
        '
        'lblSite
        '
        Me.lblSite.AutoSize = True
        Me.lblSite.Location = New System.Drawing.Point(8, 184)
        Me.lblSite.Name = "lblSite"
        Me.lblSite.Size = New System.Drawing.Size(136, 13)
        Me.lblSite.TabIndex = 5
        Me.lblSite.Text = "Эта и другие программы:"
        '
        'lblSite2
        '
        Me.lblSite2.AutoSize = True
        Me.lblSite2.Location = New System.Drawing.Point(104, 200)
        Me.lblSite2.Name = "lblSite2"
        Me.lblSite2.Size = New System.Drawing.Size(101, 13)
        Me.lblSite2.TabIndex = 6
        Me.lblSite2.TabStop = True
        Me.lblSite2.Text = "desktoppets.example"
        '
        'frmAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(306, 254)
        Me.Controls.Add(Me.lblSite2)
        Me.Controls.Add(Me.lblSite)
        Me.Controls.Add(Me.cmdCloseMe)
        Me.Controls.Add(Me.cmdMail)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.picAnim)
        Me.Controls.Add(Me.picLogo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmAbout"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "О программе IP Moorhuhn.NET"
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAnim, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
    Friend WithEvents picAnim As System.Windows.Forms.PictureBox
    Friend WithEvents tmrAnim As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdMail As System.Windows.Forms.Button
    Friend WithEvents cmdCloseMe As System.Windows.Forms.Button
    Friend WithEvents lblSite As System.Windows.Forms.Label
    Friend WithEvents lblSite2 As System.Windows.Forms.LinkLabel
End Class
