<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FINAVB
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FINAVB))
        Me.TPATH = New System.Windows.Forms.TextBox()
        Me.CMENU = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SetPasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PBAR = New System.Windows.Forms.ProgressBar()
        Me.FDIRBROW = New System.Windows.Forms.FolderBrowserDialog()
        Me.CPBAR = New DevComponents.DotNetBar.Controls.CircularProgress()
        Me.WCPBAR = New System.Windows.Forms.Timer(Me.components)
        Me.CPBAR2 = New DevComponents.DotNetBar.Controls.CircularProgress()
        Me.WARNA = New SkinSoft.VisualStyler.VisualStyler(Me.components)
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.LockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnlockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TMSEMBUNYIKAN = New System.Windows.Forms.ToolStripMenuItem()
        Me.TMUNSEMBUNYIKAN = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTUNHIDE = New System.Windows.Forms.Button()
        Me.BTHIDE = New System.Windows.Forms.Button()
        Me.PSTATUS = New System.Windows.Forms.PictureBox()
        Me.BTUNLOCK = New System.Windows.Forms.Button()
        Me.BTLOCK = New System.Windows.Forms.Button()
        Me.CMENU.SuspendLayout()
        CType(Me.WARNA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PSTATUS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TPATH
        '
        Me.TPATH.BackColor = System.Drawing.Color.White
        Me.TPATH.ContextMenuStrip = Me.CMENU
        Me.TPATH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPATH.Location = New System.Drawing.Point(3, 8)
        Me.TPATH.Name = "TPATH"
        Me.TPATH.Size = New System.Drawing.Size(347, 20)
        Me.TPATH.TabIndex = 2
        Me.TPATH.Text = "Select your folder to protected..."
        '
        'CMENU
        '
        Me.CMENU.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LockToolStripMenuItem, Me.UnlockToolStripMenuItem, Me.ToolStripSeparator1, Me.TMSEMBUNYIKAN, Me.TMUNSEMBUNYIKAN, Me.ToolStripSeparator2, Me.SetPasswordToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.CMENU.Name = "CMENU"
        Me.CMENU.Size = New System.Drawing.Size(181, 148)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.BackColor = System.Drawing.Color.Red
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(177, 6)
        '
        'SetPasswordToolStripMenuItem
        '
        Me.SetPasswordToolStripMenuItem.Name = "SetPasswordToolStripMenuItem"
        Me.SetPasswordToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.SetPasswordToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SetPasswordToolStripMenuItem.Text = "Set &Password"
        '
        'PBAR
        '
        Me.PBAR.Location = New System.Drawing.Point(3, 30)
        Me.PBAR.Name = "PBAR"
        Me.PBAR.Size = New System.Drawing.Size(347, 23)
        Me.PBAR.Step = 1
        Me.PBAR.TabIndex = 1
        '
        'CPBAR
        '
        Me.CPBAR.BackgroundStyle.Class = ""
        Me.CPBAR.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CPBAR.Location = New System.Drawing.Point(303, 80)
        Me.CPBAR.Name = "CPBAR"
        Me.CPBAR.ProgressColor = System.Drawing.Color.Crimson
        Me.CPBAR.Size = New System.Drawing.Size(75, 23)
        Me.CPBAR.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.CPBAR.TabIndex = 7
        '
        'WCPBAR
        '
        Me.WCPBAR.Interval = 1
        '
        'CPBAR2
        '
        Me.CPBAR2.BackgroundStyle.Class = ""
        Me.CPBAR2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CPBAR2.Location = New System.Drawing.Point(-25, 80)
        Me.CPBAR2.Name = "CPBAR2"
        Me.CPBAR2.ProgressColor = System.Drawing.Color.Crimson
        Me.CPBAR2.Size = New System.Drawing.Size(75, 23)
        Me.CPBAR2.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.CPBAR2.TabIndex = 8
        '
        'WARNA
        '
        Me.WARNA.License = CType(resources.GetObject("WARNA.License"), SkinSoft.VisualStyler.Licensing.VisualStylerLicense)
        Me.WARNA.LoadVisualStyle(Nothing, "Omega (Omega1).vssf")
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(177, 6)
        '
        'LockToolStripMenuItem
        '
        Me.LockToolStripMenuItem.Image = Global.alreZo.My.Resources.Resources.upload
        Me.LockToolStripMenuItem.Name = "LockToolStripMenuItem"
        Me.LockToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.LockToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.LockToolStripMenuItem.Text = "L&ock"
        '
        'UnlockToolStripMenuItem
        '
        Me.UnlockToolStripMenuItem.Image = Global.alreZo.My.Resources.Resources.download
        Me.UnlockToolStripMenuItem.Name = "UnlockToolStripMenuItem"
        Me.UnlockToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.UnlockToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.UnlockToolStripMenuItem.Text = "Un&lock"
        '
        'TMSEMBUNYIKAN
        '
        Me.TMSEMBUNYIKAN.Image = Global.alreZo.My.Resources.Resources.eyehide
        Me.TMSEMBUNYIKAN.Name = "TMSEMBUNYIKAN"
        Me.TMSEMBUNYIKAN.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.TMSEMBUNYIKAN.Size = New System.Drawing.Size(180, 22)
        Me.TMSEMBUNYIKAN.Text = "Hidden"
        '
        'TMUNSEMBUNYIKAN
        '
        Me.TMUNSEMBUNYIKAN.Image = Global.alreZo.My.Resources.Resources.laptopunhide
        Me.TMUNSEMBUNYIKAN.Name = "TMUNSEMBUNYIKAN"
        Me.TMUNSEMBUNYIKAN.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.TMUNSEMBUNYIKAN.Size = New System.Drawing.Size(180, 22)
        Me.TMUNSEMBUNYIKAN.Text = "Unhidden"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Image = Global.alreZo.My.Resources.Resources.tools
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'BTUNHIDE
        '
        Me.BTUNHIDE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTUNHIDE.Image = Global.alreZo.My.Resources.Resources.laptopunhide
        Me.BTUNHIDE.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTUNHIDE.Location = New System.Drawing.Point(178, 113)
        Me.BTUNHIDE.Name = "BTUNHIDE"
        Me.BTUNHIDE.Size = New System.Drawing.Size(75, 23)
        Me.BTUNHIDE.TabIndex = 6
        Me.BTUNHIDE.Text = "Unhide"
        Me.BTUNHIDE.UseVisualStyleBackColor = True
        '
        'BTHIDE
        '
        Me.BTHIDE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTHIDE.Image = CType(resources.GetObject("BTHIDE.Image"), System.Drawing.Image)
        Me.BTHIDE.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTHIDE.Location = New System.Drawing.Point(102, 113)
        Me.BTHIDE.Name = "BTHIDE"
        Me.BTHIDE.Size = New System.Drawing.Size(75, 23)
        Me.BTHIDE.TabIndex = 5
        Me.BTHIDE.Text = "Hide"
        Me.BTHIDE.UseVisualStyleBackColor = True
        '
        'PSTATUS
        '
        Me.PSTATUS.BackColor = System.Drawing.Color.Transparent
        Me.PSTATUS.Location = New System.Drawing.Point(161, 84)
        Me.PSTATUS.Name = "PSTATUS"
        Me.PSTATUS.Size = New System.Drawing.Size(25, 23)
        Me.PSTATUS.TabIndex = 4
        Me.PSTATUS.TabStop = False
        '
        'BTUNLOCK
        '
        Me.BTUNLOCK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTUNLOCK.Image = Global.alreZo.My.Resources.Resources.download
        Me.BTUNLOCK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTUNLOCK.Location = New System.Drawing.Point(178, 59)
        Me.BTUNLOCK.Name = "BTUNLOCK"
        Me.BTUNLOCK.Size = New System.Drawing.Size(75, 23)
        Me.BTUNLOCK.TabIndex = 1
        Me.BTUNLOCK.Text = "Unlock"
        Me.BTUNLOCK.UseVisualStyleBackColor = True
        '
        'BTLOCK
        '
        Me.BTLOCK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTLOCK.Image = Global.alreZo.My.Resources.Resources.upload
        Me.BTLOCK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTLOCK.Location = New System.Drawing.Point(102, 59)
        Me.BTLOCK.Name = "BTLOCK"
        Me.BTLOCK.Size = New System.Drawing.Size(75, 23)
        Me.BTLOCK.TabIndex = 0
        Me.BTLOCK.Text = "Lock"
        Me.BTLOCK.UseVisualStyleBackColor = True
        '
        'FINAVB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(353, 144)
        Me.ContextMenuStrip = Me.CMENU
        Me.Controls.Add(Me.CPBAR2)
        Me.Controls.Add(Me.CPBAR)
        Me.Controls.Add(Me.BTUNHIDE)
        Me.Controls.Add(Me.BTHIDE)
        Me.Controls.Add(Me.PSTATUS)
        Me.Controls.Add(Me.PBAR)
        Me.Controls.Add(Me.TPATH)
        Me.Controls.Add(Me.BTUNLOCK)
        Me.Controls.Add(Me.BTLOCK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(369, 183)
        Me.Name = "FINAVB"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "norleNix Folder Protector"
        Me.CMENU.ResumeLayout(False)
        CType(Me.WARNA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PSTATUS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BTLOCK As System.Windows.Forms.Button
    Friend WithEvents BTUNLOCK As System.Windows.Forms.Button
    Friend WithEvents TPATH As System.Windows.Forms.TextBox
    Friend WithEvents PBAR As System.Windows.Forms.ProgressBar
    Friend WithEvents FDIRBROW As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents PSTATUS As System.Windows.Forms.PictureBox
    Friend WithEvents CMENU As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents LockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnlockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetPasswordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTHIDE As System.Windows.Forms.Button
    Friend WithEvents BTUNHIDE As System.Windows.Forms.Button
    Friend WithEvents CPBAR As DevComponents.DotNetBar.Controls.CircularProgress
    Friend WithEvents WCPBAR As System.Windows.Forms.Timer
    Friend WithEvents CPBAR2 As DevComponents.DotNetBar.Controls.CircularProgress
    Friend WithEvents WARNA As SkinSoft.VisualStyler.VisualStyler
    Friend WithEvents TMSEMBUNYIKAN As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TMUNSEMBUNYIKAN As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator

End Class
