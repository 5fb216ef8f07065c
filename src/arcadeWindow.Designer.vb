<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class arcadeWindow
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
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(arcadeWindow))
        Me.prefBtn = New System.Windows.Forms.PictureBox()
        Me.settingsBtn = New System.Windows.Forms.PictureBox()
        Me.playBtn = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.NoGamesLabel = New System.Windows.Forms.Label()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.view_help = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Gamelist_Grid = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.searchTimer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.prefBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.settingsBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.playBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.Gamelist_Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'prefBtn
        '
        Me.prefBtn.BackColor = System.Drawing.Color.Transparent
        Me.prefBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.prefBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.prefBtn.Image = My.Resources.Resources.RED_UP
        Me.prefBtn.Location = New System.Drawing.Point(417, 663)
        Me.prefBtn.Name = "prefBtn"
        Me.prefBtn.Size = New System.Drawing.Size(143, 138)
        Me.prefBtn.TabIndex = 1
        Me.prefBtn.TabStop = False
        '
        'settingsBtn
        '
        Me.settingsBtn.BackColor = System.Drawing.Color.Transparent
        Me.settingsBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.settingsBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.settingsBtn.Image = My.Resources.Resources.BLUE_UP
        Me.settingsBtn.Location = New System.Drawing.Point(587, 663)
        Me.settingsBtn.Name = "settingsBtn"
        Me.settingsBtn.Size = New System.Drawing.Size(143, 138)
        Me.settingsBtn.TabIndex = 2
        Me.settingsBtn.TabStop = False
        '
        'playBtn
        '
        Me.playBtn.BackColor = System.Drawing.Color.Transparent
        Me.playBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.playBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playBtn.Image = My.Resources.Resources.GREEN_UP
        Me.playBtn.Location = New System.Drawing.Point(753, 663)
        Me.playBtn.Name = "playBtn"
        Me.playBtn.Size = New System.Drawing.Size(143, 138)
        Me.playBtn.TabIndex = 3
        Me.playBtn.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.joystick_trans
        Me.PictureBox1.Location = New System.Drawing.Point(10, 543)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(191, 255)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'NoGamesLabel
        '
        Me.NoGamesLabel.AutoSize = True
        Me.NoGamesLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.NoGamesLabel.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoGamesLabel.ForeColor = System.Drawing.Color.White
        Me.NoGamesLabel.Location = New System.Drawing.Point(347, 215)
        Me.NoGamesLabel.Name = "NoGamesLabel"
        Me.NoGamesLabel.Size = New System.Drawing.Size(224, 33)
        Me.NoGamesLabel.TabIndex = 5
        Me.NoGamesLabel.Text = "NO GAMES FOUND"
        Me.NoGamesLabel.Visible = False
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.ShowShortcutKeys = False
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.AboutToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem1.Text = "About"
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        Me.FileToolStripMenuItem1.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem1.Text = "File"
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem1.Text = "Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem2
        '
        Me.AboutToolStripMenuItem2.Name = "AboutToolStripMenuItem2"
        Me.AboutToolStripMenuItem2.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem2.Text = "About"
        '
        'FileToolStripMenuItem2
        '
        Me.FileToolStripMenuItem2.Name = "FileToolStripMenuItem2"
        Me.FileToolStripMenuItem2.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem2.Text = "File"
        '
        'ExitToolStripMenuItem2
        '
        Me.ExitToolStripMenuItem2.Name = "ExitToolStripMenuItem2"
        Me.ExitToolStripMenuItem2.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem2.Text = "Exit"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'AboutToolStripMenuItem3
        '
        Me.AboutToolStripMenuItem3.Name = "AboutToolStripMenuItem3"
        Me.AboutToolStripMenuItem3.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem3.Text = "About"
        '
        'FileToolStripMenuItem3
        '
        Me.FileToolStripMenuItem3.Name = "FileToolStripMenuItem3"
        Me.FileToolStripMenuItem3.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem3.Text = "File"
        '
        'ExitToolStripMenuItem3
        '
        Me.ExitToolStripMenuItem3.Name = "ExitToolStripMenuItem3"
        Me.ExitToolStripMenuItem3.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem3.Text = "Exit"
        '
        'HelpToolStripMenuItem2
        '
        Me.HelpToolStripMenuItem2.Name = "HelpToolStripMenuItem2"
        Me.HelpToolStripMenuItem2.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem2.Text = "Help"
        '
        'AboutToolStripMenuItem4
        '
        Me.AboutToolStripMenuItem4.Name = "AboutToolStripMenuItem4"
        Me.AboutToolStripMenuItem4.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem4.Text = "About"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.MenuBar
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem6, Me.HelpToolStripMenuItem5})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(914, 24)
        Me.MenuStrip1.TabIndex = 6
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem6
        '
        Me.FileToolStripMenuItem6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem6})
        Me.FileToolStripMenuItem6.Name = "FileToolStripMenuItem6"
        Me.FileToolStripMenuItem6.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem6.Text = "File"
        '
        'ExitToolStripMenuItem6
        '
        Me.ExitToolStripMenuItem6.Name = "ExitToolStripMenuItem6"
        Me.ExitToolStripMenuItem6.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem6.ShowShortcutKeys = False
        Me.ExitToolStripMenuItem6.Size = New System.Drawing.Size(85, 22)
        Me.ExitToolStripMenuItem6.Text = "Exit"
        '
        'HelpToolStripMenuItem5
        '
        Me.HelpToolStripMenuItem5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem7, Me.view_help})
        Me.HelpToolStripMenuItem5.Name = "HelpToolStripMenuItem5"
        Me.HelpToolStripMenuItem5.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem5.Text = "Help"
        '
        'AboutToolStripMenuItem7
        '
        Me.AboutToolStripMenuItem7.Name = "AboutToolStripMenuItem7"
        Me.AboutToolStripMenuItem7.Size = New System.Drawing.Size(127, 22)
        Me.AboutToolStripMenuItem7.Text = "About"
        '
        'view_help
        '
        Me.view_help.Name = "view_help"
        Me.view_help.Size = New System.Drawing.Size(127, 22)
        Me.view_help.Text = "View Help"
        '
        'FileToolStripMenuItem5
        '
        Me.FileToolStripMenuItem5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem5})
        Me.FileToolStripMenuItem5.Name = "FileToolStripMenuItem5"
        Me.FileToolStripMenuItem5.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem5.Text = "File"
        '
        'ExitToolStripMenuItem5
        '
        Me.ExitToolStripMenuItem5.Name = "ExitToolStripMenuItem5"
        Me.ExitToolStripMenuItem5.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem5.ShowShortcutKeys = False
        Me.ExitToolStripMenuItem5.Size = New System.Drawing.Size(85, 22)
        Me.ExitToolStripMenuItem5.Text = "Exit"
        '
        'HelpToolStripMenuItem4
        '
        Me.HelpToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem6})
        Me.HelpToolStripMenuItem4.Name = "HelpToolStripMenuItem4"
        Me.HelpToolStripMenuItem4.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem4.Text = "Help"
        '
        'AboutToolStripMenuItem6
        '
        Me.AboutToolStripMenuItem6.Name = "AboutToolStripMenuItem6"
        Me.AboutToolStripMenuItem6.Size = New System.Drawing.Size(107, 22)
        Me.AboutToolStripMenuItem6.Text = "About"
        '
        'FileToolStripMenuItem4
        '
        Me.FileToolStripMenuItem4.Name = "FileToolStripMenuItem4"
        Me.FileToolStripMenuItem4.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem4.Text = "File"
        '
        'ExitToolStripMenuItem4
        '
        Me.ExitToolStripMenuItem4.Name = "ExitToolStripMenuItem4"
        Me.ExitToolStripMenuItem4.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem4.Text = "Exit"
        '
        'HelpToolStripMenuItem3
        '
        Me.HelpToolStripMenuItem3.Name = "HelpToolStripMenuItem3"
        Me.HelpToolStripMenuItem3.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem3.Text = "Help"
        '
        'AboutToolStripMenuItem5
        '
        Me.AboutToolStripMenuItem5.Name = "AboutToolStripMenuItem5"
        Me.AboutToolStripMenuItem5.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem5.Text = "About"
        '
        'Gamelist_Grid
        '
        Me.Gamelist_Grid.AllowUserToAddRows = False
        Me.Gamelist_Grid.AllowUserToDeleteRows = False
        Me.Gamelist_Grid.AllowUserToResizeColumns = False
        Me.Gamelist_Grid.AllowUserToResizeRows = False
        Me.Gamelist_Grid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Gamelist_Grid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Gamelist_Grid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Gamelist_Grid.ColumnHeadersVisible = False
        Me.Gamelist_Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlLightLight
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Gamelist_Grid.DefaultCellStyle = DataGridViewCellStyle9
        Me.Gamelist_Grid.GridColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Gamelist_Grid.Location = New System.Drawing.Point(7, 30)
        Me.Gamelist_Grid.MultiSelect = False
        Me.Gamelist_Grid.Name = "Gamelist_Grid"
        Me.Gamelist_Grid.ReadOnly = True
        Me.Gamelist_Grid.RowHeadersVisible = False
        Me.Gamelist_Grid.RowTemplate.Height = 35
        Me.Gamelist_Grid.RowTemplate.ReadOnly = True
        Me.Gamelist_Grid.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Gamelist_Grid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Gamelist_Grid.ShowEditingIcon = False
        Me.Gamelist_Grid.Size = New System.Drawing.Size(900, 436)
        Me.Gamelist_Grid.TabIndex = 7
        '
        'Column1
        '
        Me.Column1.HeaderText = "GAmes"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 900
        '
        'searchTimer
        '
        Me.searchTimer.Interval = 1800
        '
        'arcadeWindow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.Resources.Arcade_Skin
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(914, 801)
        Me.Controls.Add(Me.NoGamesLabel)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.playBtn)
        Me.Controls.Add(Me.settingsBtn)
        Me.Controls.Add(Me.prefBtn)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Gamelist_Grid)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "arcadeWindow"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Talmenia Arcade ™"
        CType(Me.prefBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.settingsBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.playBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.Gamelist_Grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents prefBtn As PictureBox
    Friend WithEvents settingsBtn As PictureBox
    Friend WithEvents playBtn As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents NoGamesLabel As Label
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem6 As ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem6 As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem6 As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem7 As ToolStripMenuItem
    Friend WithEvents view_help As ToolStripMenuItem
    Friend WithEvents Gamelist_Grid As DataGridView
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents searchTimer As Timer
End Class
