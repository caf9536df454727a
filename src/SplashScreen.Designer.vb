<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SplashScreen
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SplashScreen))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ButtonDonate = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DorreLiacomHomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GalleFenUserForumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ShowCalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowToolboxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowBrowserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowTimelogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutDorreLiacomSuiteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DonateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ResetCalculatorSizeAndLocationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ResetToolboxSizeAndLocationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ResetBrowserSizeAndLocationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutDorreLiacomSuiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.SupportRequestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ButtonDonate)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(298, 216)
        Me.Panel1.TabIndex = 6
        Me.Panel1.Visible = False
        '
        'ButtonDonate
        '
        Me.ButtonDonate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonDonate.Image = CType(resources.GetObject("ButtonDonate.Image"), System.Drawing.Image)
        Me.ButtonDonate.Location = New System.Drawing.Point(211, 170)
        Me.ButtonDonate.Name = "ButtonDonate"
        Me.ButtonDonate.Size = New System.Drawing.Size(75, 42)
        Me.ButtonDonate.TabIndex = 21
        Me.ButtonDonate.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button5.Location = New System.Drawing.Point(8, 94)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(284, 23)
        Me.Button5.TabIndex = 7
        Me.Button5.Text = "Hide This Form"
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button4.Location = New System.Drawing.Point(8, 120)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(284, 23)
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "Exit"
        Me.Button4.Visible = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.Location = New System.Drawing.Point(7, 120)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(288, 57)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "After clicking on one of the buttons above this form will be minimized to the sys" & _
            "tem tray.  To display this form again just click on the VelvaRio.com Suite ico" & _
            "n in the system tray"
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.Location = New System.Drawing.Point(8, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(284, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Launch Calculator"
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button2.Location = New System.Drawing.Point(8, 36)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(284, 23)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Launch Toolbox"
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button3.Location = New System.Drawing.Point(8, 65)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(284, 23)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Launch Resource Browser"
        '
        'CheckBox1
        '
        Me.CheckBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBox1.Location = New System.Drawing.Point(14, 180)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(167, 24)
        Me.CheckBox1.TabIndex = 4
        Me.CheckBox1.Text = "Hide This Form on Startup"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "DorreLia.com Suite"
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DorreLiacomHomeToolStripMenuItem, Me.GalleFenUserForumToolStripMenuItem, Me.ToolStripSeparator1, Me.ShowCalculatorToolStripMenuItem, Me.ShowToolboxToolStripMenuItem, Me.ShowBrowserToolStripMenuItem, Me.ShowTimelogToolStripMenuItem, Me.ToolStripSeparator2, Me.AboutDorreLiacomSuiteToolStripMenuItem1, Me.DonateToolStripMenuItem, Me.RegisterToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.SupportRequestToolStripMenuItem, Me.HelpToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(203, 324)
        '
        'DorreLiacomHomeToolStripMenuItem
        '
        Me.DorreLiacomHomeToolStripMenuItem.Image = My.Resources.Resources.SL_IconG
        Me.DorreLiacomHomeToolStripMenuItem.Name = "DorreLiacomHomeToolStripMenuItem"
        Me.DorreLiacomHomeToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.DorreLiacomHomeToolStripMenuItem.Text = "DorreLia.com Home Page"
        '
        'GalleFenUserForumToolStripMenuItem
        '
        Me.GalleFenUserForumToolStripMenuItem.Name = "GalleFenUserForumToolStripMenuItem"
        Me.GalleFenUserForumToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.GalleFenUserForumToolStripMenuItem.Text = "DorreLia.com Forum"
        Me.GalleFenUserForumToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(199, 6)
        '
        'ShowCalculatorToolStripMenuItem
        '
        Me.ShowCalculatorToolStripMenuItem.Name = "ShowCalculatorToolStripMenuItem"
        Me.ShowCalculatorToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ShowCalculatorToolStripMenuItem.Text = "Show Calculator"
        '
        'ShowToolboxToolStripMenuItem
        '
        Me.ShowToolboxToolStripMenuItem.Name = "ShowToolboxToolStripMenuItem"
        Me.ShowToolboxToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ShowToolboxToolStripMenuItem.Text = "Show Toolbox"
        '
        'ShowBrowserToolStripMenuItem
        '
        Me.ShowBrowserToolStripMenuItem.Name = "ShowBrowserToolStripMenuItem"
        Me.ShowBrowserToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ShowBrowserToolStripMenuItem.Text = "Show Resource Browser"
        '
        'ShowTimelogToolStripMenuItem
        '
        Me.ShowTimelogToolStripMenuItem.Name = "ShowTimelogToolStripMenuItem"
        Me.ShowTimelogToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ShowTimelogToolStripMenuItem.Text = "Show Timelog"
        Me.ShowTimelogToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(199, 6)
        '
        'AboutDorreLiacomSuiteToolStripMenuItem1
        '
        Me.AboutDorreLiacomSuiteToolStripMenuItem1.Name = "AboutDorreLiacomSuiteToolStripMenuItem1"
        Me.AboutDorreLiacomSuiteToolStripMenuItem1.Size = New System.Drawing.Size(202, 22)
        Me.AboutDorreLiacomSuiteToolStripMenuItem1.Text = "About DorreLia.com Suite"
        '
        'DonateToolStripMenuItem
        '
        Me.DonateToolStripMenuItem.Name = "DonateToolStripMenuItem"
        Me.DonateToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.DonateToolStripMenuItem.Text = "Donate"
        '
        'RegisterToolStripMenuItem
        '
        Me.RegisterToolStripMenuItem.Name = "RegisterToolStripMenuItem"
        Me.RegisterToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.RegisterToolStripMenuItem.Text = "Register / Upgrade"
        Me.RegisterToolStripMenuItem.Visible = False
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResetCalculatorSizeAndLocationToolStripMenuItem, Me.ResetToolboxSizeAndLocationToolStripMenuItem, Me.ResetBrowserSizeAndLocationToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Image = My.Resources.Resources._16x16_models
        Me.SettingsToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'ResetCalculatorSizeAndLocationToolStripMenuItem
        '
        Me.ResetCalculatorSizeAndLocationToolStripMenuItem.Name = "ResetCalculatorSizeAndLocationToolStripMenuItem"
        Me.ResetCalculatorSizeAndLocationToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ResetCalculatorSizeAndLocationToolStripMenuItem.Text = "Reset Calculator Size and Location"
        '
        'ResetToolboxSizeAndLocationToolStripMenuItem
        '
        Me.ResetToolboxSizeAndLocationToolStripMenuItem.Name = "ResetToolboxSizeAndLocationToolStripMenuItem"
        Me.ResetToolboxSizeAndLocationToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ResetToolboxSizeAndLocationToolStripMenuItem.Text = "Reset Toolbox Size and Location"
        '
        'ResetBrowserSizeAndLocationToolStripMenuItem
        '
        Me.ResetBrowserSizeAndLocationToolStripMenuItem.Name = "ResetBrowserSizeAndLocationToolStripMenuItem"
        Me.ResetBrowserSizeAndLocationToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ResetBrowserSizeAndLocationToolStripMenuItem.Text = "Reset Browser Size and Location"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Image = My.Resources.Resources._24x24_help
        Me.HelpToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.HelpToolStripMenuItem.Text = "Help"
        Me.HelpToolStripMenuItem.Visible = False
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = My.Resources.Resources._24x24_exit
        Me.ExitToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'AboutDorreLiacomSuiteToolStripMenuItem
        '
        Me.AboutDorreLiacomSuiteToolStripMenuItem.Name = "AboutDorreLiacomSuiteToolStripMenuItem"
        Me.AboutDorreLiacomSuiteToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.AboutDorreLiacomSuiteToolStripMenuItem.Text = "About DorreLia.com™ Suite"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = My.Resources.Resources.SL_Suite_Splash
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(298, 298)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'SupportRequestToolStripMenuItem
        '
        Me.SupportRequestToolStripMenuItem.Name = "SupportRequestToolStripMenuItem"
        Me.SupportRequestToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.SupportRequestToolStripMenuItem.Text = "Support Request"
        '
        'SplashScreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(298, 298)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SplashScreen"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DorreLiacomHomeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ShowCalculatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowToolboxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowBrowserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutDorreLiacomSuiteToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegisterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutDorreLiacomSuiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowTimelogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DonateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonDonate As System.Windows.Forms.Button
    Friend WithEvents GalleFenUserForumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetCalculatorSizeAndLocationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetToolboxSizeAndLocationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetBrowserSizeAndLocationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SupportRequestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
