<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class interChat
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(interChat))
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ReloadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisconnectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tmrbar = New System.Windows.Forms.Timer(Me.components)
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.cmdfcbkconnect = New System.Windows.Forms.Button()
        Me.imgfacebook = New System.Windows.Forms.PictureBox()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.cmdwindowslive = New System.Windows.Forms.Button()
        Me.imgwllogo = New System.Windows.Forms.PictureBox()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForwardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisconnectToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.cmdebuddy = New System.Windows.Forms.Button()
        Me.imgebuddylogo = New System.Windows.Forms.PictureBox()
        Me.WebBrowser3 = New System.Windows.Forms.WebBrowser()
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForwardToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisconnectToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsinterchat = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitInterChatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tmrbar2 = New System.Windows.Forms.Timer(Me.components)
        Me.tmrbar3 = New System.Windows.Forms.Timer(Me.components)
        Me.lblprogress = New System.Windows.Forms.Label()
        Me.cmdreloadall = New System.Windows.Forms.Button()
        Me.cmdstopall = New System.Windows.Forms.Button()
        Me.cmddisconnectall = New System.Windows.Forms.Button()
        Me.cmdexit = New System.Windows.Forms.Button()
        Me.tmrreloadall = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pblogo = New System.Windows.Forms.PictureBox()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.imgfacebook, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.imgwllogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.imgebuddylogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip3.SuspendLayout()
        Me.cmsinterchat.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pblogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReloadToolStripMenuItem, Me.DisconnectToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(134, 48)
        '
        'ReloadToolStripMenuItem
        '
        Me.ReloadToolStripMenuItem.Name = "ReloadToolStripMenuItem"
        Me.ReloadToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.ReloadToolStripMenuItem.Text = "Reload"
        '
        'DisconnectToolStripMenuItem
        '
        Me.DisconnectToolStripMenuItem.Name = "DisconnectToolStripMenuItem"
        Me.DisconnectToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.DisconnectToolStripMenuItem.Text = "Disconnect"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(479, 92)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(370, 11)
        Me.ProgressBar1.TabIndex = 1
        '
        'TabControl1
        '
        Me.TabControl1.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.TabControl1.AllowDrop = True
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TabControl1.Location = New System.Drawing.Point(0, 109)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(6, 10)
        Me.TabControl1.RightToLeftLayout = True
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(858, 394)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.cmdfcbkconnect)
        Me.TabPage1.Controls.Add(Me.imgfacebook)
        Me.TabPage1.Controls.Add(Me.WebBrowser1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(850, 354)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Facebook"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'cmdfcbkconnect
        '
        Me.cmdfcbkconnect.Location = New System.Drawing.Point(379, 159)
        Me.cmdfcbkconnect.Name = "cmdfcbkconnect"
        Me.cmdfcbkconnect.Size = New System.Drawing.Size(128, 23)
        Me.cmdfcbkconnect.TabIndex = 5
        Me.cmdfcbkconnect.Text = "Connect"
        Me.cmdfcbkconnect.UseVisualStyleBackColor = True
        '
        'imgfacebook
        '
        Me.imgfacebook.BackColor = System.Drawing.Color.Transparent
        Me.imgfacebook.Image = My.Resources.Resources.n_1234209334_facebook_logo
        Me.imgfacebook.InitialImage = My.Resources.Resources.interchat_logo_transpent1
        Me.imgfacebook.Location = New System.Drawing.Point(319, 83)
        Me.imgfacebook.Name = "imgfacebook"
        Me.imgfacebook.Size = New System.Drawing.Size(242, 70)
        Me.imgfacebook.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgfacebook.TabIndex = 5
        Me.imgfacebook.TabStop = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser1.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(844, 348)
        Me.WebBrowser1.TabIndex = 1
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.cmdwindowslive)
        Me.TabPage2.Controls.Add(Me.imgwllogo)
        Me.TabPage2.Controls.Add(Me.WebBrowser2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(850, 354)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Windows Live"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'cmdwindowslive
        '
        Me.cmdwindowslive.Location = New System.Drawing.Point(379, 159)
        Me.cmdwindowslive.Name = "cmdwindowslive"
        Me.cmdwindowslive.Size = New System.Drawing.Size(128, 23)
        Me.cmdwindowslive.TabIndex = 7
        Me.cmdwindowslive.Text = "Connect"
        Me.cmdwindowslive.UseVisualStyleBackColor = True
        '
        'imgwllogo
        '
        Me.imgwllogo.BackColor = System.Drawing.Color.Transparent
        Me.imgwllogo.Image = My.Resources.Resources.img_33742_microsoft_windows_live_logo_450x360
        Me.imgwllogo.InitialImage = My.Resources.Resources.interchat_logo_transpent1
        Me.imgwllogo.Location = New System.Drawing.Point(319, 26)
        Me.imgwllogo.Name = "imgwllogo"
        Me.imgwllogo.Size = New System.Drawing.Size(242, 170)
        Me.imgwllogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgwllogo.TabIndex = 6
        Me.imgwllogo.TabStop = False
        '
        'WebBrowser2
        '
        Me.WebBrowser2.ContextMenuStrip = Me.ContextMenuStrip2
        Me.WebBrowser2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser2.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser2.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.Size = New System.Drawing.Size(844, 348)
        Me.WebBrowser2.TabIndex = 8
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.BackToolStripMenuItem, Me.ForwardToolStripMenuItem, Me.DisconnectToolStripMenuItem1})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(134, 92)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(133, 22)
        Me.ToolStripMenuItem1.Text = "Reload"
        '
        'BackToolStripMenuItem
        '
        Me.BackToolStripMenuItem.Name = "BackToolStripMenuItem"
        Me.BackToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.BackToolStripMenuItem.Text = "Back"
        '
        'ForwardToolStripMenuItem
        '
        Me.ForwardToolStripMenuItem.Name = "ForwardToolStripMenuItem"
        Me.ForwardToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.ForwardToolStripMenuItem.Text = "Forward"
        '
        'DisconnectToolStripMenuItem1
        '
        Me.DisconnectToolStripMenuItem1.Name = "DisconnectToolStripMenuItem1"
        Me.DisconnectToolStripMenuItem1.Size = New System.Drawing.Size(133, 22)
        Me.DisconnectToolStripMenuItem1.Text = "Disconnect"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.cmdebuddy)
        Me.TabPage3.Controls.Add(Me.imgebuddylogo)
        Me.TabPage3.Controls.Add(Me.WebBrowser3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(850, 354)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "eBuddy"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'cmdebuddy
        '
        Me.cmdebuddy.Location = New System.Drawing.Point(379, 159)
        Me.cmdebuddy.Name = "cmdebuddy"
        Me.cmdebuddy.Size = New System.Drawing.Size(128, 23)
        Me.cmdebuddy.TabIndex = 7
        Me.cmdebuddy.Text = "Connect"
        Me.cmdebuddy.UseVisualStyleBackColor = True
        '
        'imgebuddylogo
        '
        Me.imgebuddylogo.BackColor = System.Drawing.Color.Transparent
        Me.imgebuddylogo.Image = My.Resources.Resources.ebuddy_3_
        Me.imgebuddylogo.InitialImage = My.Resources.Resources.interchat_logo_transpent1
        Me.imgebuddylogo.Location = New System.Drawing.Point(379, 39)
        Me.imgebuddylogo.Name = "imgebuddylogo"
        Me.imgebuddylogo.Size = New System.Drawing.Size(128, 114)
        Me.imgebuddylogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgebuddylogo.TabIndex = 6
        Me.imgebuddylogo.TabStop = False
        '
        'WebBrowser3
        '
        Me.WebBrowser3.ContextMenuStrip = Me.ContextMenuStrip3
        Me.WebBrowser3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser3.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser3.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser3.Name = "WebBrowser3"
        Me.WebBrowser3.Size = New System.Drawing.Size(850, 354)
        Me.WebBrowser3.TabIndex = 9
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.BackToolStripMenuItem1, Me.ForwardToolStripMenuItem1, Me.DisconnectToolStripMenuItem2})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip3"
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(134, 92)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(133, 22)
        Me.ToolStripMenuItem2.Text = "Reload"
        '
        'BackToolStripMenuItem1
        '
        Me.BackToolStripMenuItem1.Name = "BackToolStripMenuItem1"
        Me.BackToolStripMenuItem1.Size = New System.Drawing.Size(133, 22)
        Me.BackToolStripMenuItem1.Text = "Back"
        '
        'ForwardToolStripMenuItem1
        '
        Me.ForwardToolStripMenuItem1.Name = "ForwardToolStripMenuItem1"
        Me.ForwardToolStripMenuItem1.Size = New System.Drawing.Size(133, 22)
        Me.ForwardToolStripMenuItem1.Text = "Forward"
        '
        'DisconnectToolStripMenuItem2
        '
        Me.DisconnectToolStripMenuItem2.Name = "DisconnectToolStripMenuItem2"
        Me.DisconnectToolStripMenuItem2.Size = New System.Drawing.Size(133, 22)
        Me.DisconnectToolStripMenuItem2.Text = "Disconnect"
        '
        'cmsinterchat
        '
        Me.cmsinterchat.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem6, Me.ToolStripMenuItem5, Me.ExitInterChatToolStripMenuItem})
        Me.cmsinterchat.Name = "cmsinterchat"
        Me.cmsinterchat.Size = New System.Drawing.Size(160, 114)
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(159, 22)
        Me.ToolStripMenuItem3.Text = "Reload all"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(159, 22)
        Me.ToolStripMenuItem4.Text = "Stop all"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(159, 22)
        Me.ToolStripMenuItem6.Text = "Disconnect all"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(159, 22)
        Me.ToolStripMenuItem5.Text = "About interChat"
        '
        'ExitInterChatToolStripMenuItem
        '
        Me.ExitInterChatToolStripMenuItem.Name = "ExitInterChatToolStripMenuItem"
        Me.ExitInterChatToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.ExitInterChatToolStripMenuItem.Text = "Exit interChat"
        '
        'lblprogress
        '
        Me.lblprogress.AutoSize = True
        Me.lblprogress.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblprogress.Location = New System.Drawing.Point(479, 73)
        Me.lblprogress.Name = "lblprogress"
        Me.lblprogress.Size = New System.Drawing.Size(66, 16)
        Me.lblprogress.TabIndex = 5
        Me.lblprogress.Text = "Progress:"
        '
        'cmdreloadall
        '
        Me.cmdreloadall.Location = New System.Drawing.Point(479, 35)
        Me.cmdreloadall.Name = "cmdreloadall"
        Me.cmdreloadall.Size = New System.Drawing.Size(75, 23)
        Me.cmdreloadall.TabIndex = 6
        Me.cmdreloadall.Text = "Reload all"
        Me.cmdreloadall.UseVisualStyleBackColor = True
        '
        'cmdstopall
        '
        Me.cmdstopall.Location = New System.Drawing.Point(560, 35)
        Me.cmdstopall.Name = "cmdstopall"
        Me.cmdstopall.Size = New System.Drawing.Size(75, 23)
        Me.cmdstopall.TabIndex = 7
        Me.cmdstopall.Text = "Stop all"
        Me.cmdstopall.UseVisualStyleBackColor = True
        '
        'cmddisconnectall
        '
        Me.cmddisconnectall.Location = New System.Drawing.Point(641, 35)
        Me.cmddisconnectall.Name = "cmddisconnectall"
        Me.cmddisconnectall.Size = New System.Drawing.Size(82, 23)
        Me.cmddisconnectall.TabIndex = 8
        Me.cmddisconnectall.Text = "Disconnect all"
        Me.cmddisconnectall.UseVisualStyleBackColor = True
        '
        'cmdexit
        '
        Me.cmdexit.Location = New System.Drawing.Point(771, 35)
        Me.cmdexit.Name = "cmdexit"
        Me.cmdexit.Size = New System.Drawing.Size(75, 23)
        Me.cmdexit.TabIndex = 9
        Me.cmdexit.Text = "Exit"
        Me.cmdexit.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.ContextMenuStrip = Me.cmsinterchat
        Me.PictureBox1.Image = My.Resources.Resources.baro2_copy
        Me.PictureBox1.Location = New System.Drawing.Point(-1, -1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(859, 111)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'pblogo
        '
        Me.pblogo.BackColor = System.Drawing.Color.Transparent
        Me.pblogo.ContextMenuStrip = Me.cmsinterchat
        Me.pblogo.Image = My.Resources.Resources.Untitled_3
        Me.pblogo.InitialImage = My.Resources.Resources.interchat_logo_transpent1
        Me.pblogo.Location = New System.Drawing.Point(-4, -4)
        Me.pblogo.Name = "pblogo"
        Me.pblogo.Size = New System.Drawing.Size(867, 123)
        Me.pblogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pblogo.TabIndex = 4
        Me.pblogo.TabStop = False
        '
        'interChat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.ClientSize = New System.Drawing.Size(858, 503)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.cmdexit)
        Me.Controls.Add(Me.cmddisconnectall)
        Me.Controls.Add(Me.cmdstopall)
        Me.Controls.Add(Me.lblprogress)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.cmdreloadall)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.pblogo)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "interChat"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "interChat"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.imgfacebook, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.imgwllogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        CType(Me.imgebuddylogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.cmsinterchat.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pblogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ReloadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmrbar As System.Windows.Forms.Timer
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents pblogo As System.Windows.Forms.PictureBox
    Friend WithEvents imgfacebook As System.Windows.Forms.PictureBox
    Friend WithEvents cmdfcbkconnect As System.Windows.Forms.Button
    Friend WithEvents cmdwindowslive As System.Windows.Forms.Button
    Friend WithEvents imgwllogo As System.Windows.Forms.PictureBox
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents tmrbar2 As System.Windows.Forms.Timer
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents cmdebuddy As System.Windows.Forms.Button
    Friend WithEvents imgebuddylogo As System.Windows.Forms.PictureBox
    Friend WithEvents WebBrowser3 As System.Windows.Forms.WebBrowser
    Friend WithEvents tmrbar3 As System.Windows.Forms.Timer
    Friend WithEvents ContextMenuStrip3 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisconnectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblprogress As System.Windows.Forms.Label
    Friend WithEvents BackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForwardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisconnectToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForwardToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisconnectToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdreloadall As System.Windows.Forms.Button
    Friend WithEvents cmdstopall As System.Windows.Forms.Button
    Friend WithEvents cmddisconnectall As System.Windows.Forms.Button
    Friend WithEvents cmdexit As System.Windows.Forms.Button
    Friend WithEvents cmsinterchat As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmrreloadall As System.Windows.Forms.Timer
    Friend WithEvents ExitInterChatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
