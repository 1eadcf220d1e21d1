<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptions
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents ctl_NotifyMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ctl_LeftWindowsKeyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ctl_RightWindowsKeyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ctl_NotifyIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents ctl_AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ctl_RegisterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOptions))
        Me.ctl_NotifyMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ctl_LeftWindowsKeyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ctl_RightWindowsKeyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ctl_RegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ctl_AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ctl_NotifyIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ctl_NotifyMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'ctl_NotifyMenu
        '
        Me.ctl_NotifyMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ctl_LeftWindowsKeyToolStripMenuItem, Me.ctl_RightWindowsKeyToolStripMenuItem, Me.ToolStripMenuItem2, Me.ctl_RegisterToolStripMenuItem, Me.ctl_AboutToolStripMenuItem, Me.HelpToolStripMenuItem, Me.ToolStripMenuItem1, Me.ExitToolStripMenuItem})
        Me.ctl_NotifyMenu.Name = "ContextMenuStrip1"
        Me.ctl_NotifyMenu.Size = New System.Drawing.Size(215, 170)
        '
        'ctl_LeftWindowsKeyToolStripMenuItem
        '
        Me.ctl_LeftWindowsKeyToolStripMenuItem.Checked = True
        Me.ctl_LeftWindowsKeyToolStripMenuItem.CheckOnClick = True
        Me.ctl_LeftWindowsKeyToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctl_LeftWindowsKeyToolStripMenuItem.Name = "ctl_LeftWindowsKeyToolStripMenuItem"
        Me.ctl_LeftWindowsKeyToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.ctl_LeftWindowsKeyToolStripMenuItem.Text = "Disable Left Windows Key"
        '
        'ctl_RightWindowsKeyToolStripMenuItem
        '
        Me.ctl_RightWindowsKeyToolStripMenuItem.Checked = True
        Me.ctl_RightWindowsKeyToolStripMenuItem.CheckOnClick = True
        Me.ctl_RightWindowsKeyToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctl_RightWindowsKeyToolStripMenuItem.Name = "ctl_RightWindowsKeyToolStripMenuItem"
        Me.ctl_RightWindowsKeyToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.ctl_RightWindowsKeyToolStripMenuItem.Text = "Disable Right Windows Key"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(211, 6)
        '
        'ctl_RegisterToolStripMenuItem
        '
        Me.ctl_RegisterToolStripMenuItem.Name = "ctl_RegisterToolStripMenuItem"
        Me.ctl_RegisterToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.ctl_RegisterToolStripMenuItem.Text = "Register..."
        Me.ctl_RegisterToolStripMenuItem.Visible = False
        '
        'ctl_AboutToolStripMenuItem
        '
        Me.ctl_AboutToolStripMenuItem.Name = "ctl_AboutToolStripMenuItem"
        Me.ctl_AboutToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.ctl_AboutToolStripMenuItem.Text = "About..."
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(211, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ctl_NotifyIcon
        '
        Me.ctl_NotifyIcon.ContextMenuStrip = Me.ctl_NotifyMenu
        Me.ctl_NotifyIcon.Icon = CType(resources.GetObject("ctl_NotifyIcon.Icon"), System.Drawing.Icon)
        Me.ctl_NotifyIcon.Text = "WinKey Blocker"
        Me.ctl_NotifyIcon.Visible = True
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.HelpToolStripMenuItem.Text = "Help..."
        '
        'frmOptions
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(572, 104)
        Me.Name = "frmOptions"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmOptions"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.ctl_NotifyMenu.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
