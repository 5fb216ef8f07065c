<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class prefsWindow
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(prefsWindow))
        Me.soundfxOpt = New System.Windows.Forms.CheckBox()
        Me.skinList = New System.Windows.Forms.ComboBox()
        Me.label1 = New System.Windows.Forms.Label()
        Me.savebtn = New System.Windows.Forms.Button()
        Me.closebtn = New System.Windows.Forms.Button()
        Me.loadArcade_CB = New System.Windows.Forms.CheckBox()
        Me.loadSystems_CB = New System.Windows.Forms.CheckBox()
        Me.verticalScroll_CB = New System.Windows.Forms.CheckBox()
        Me.UpdateCheckBox = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'soundfxOpt
        '
        Me.soundfxOpt.AutoSize = True
        Me.soundfxOpt.Checked = True
        Me.soundfxOpt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.soundfxOpt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.soundfxOpt.Location = New System.Drawing.Point(26, 27)
        Me.soundfxOpt.Name = "soundfxOpt"
        Me.soundfxOpt.Size = New System.Drawing.Size(73, 17)
        Me.soundfxOpt.TabIndex = 1
        Me.soundfxOpt.Text = "Sound FX"
        Me.soundfxOpt.UseVisualStyleBackColor = True
        '
        'skinList
        '
        Me.skinList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.skinList.FormattingEnabled = True
        Me.skinList.Location = New System.Drawing.Point(26, 217)
        Me.skinList.Name = "skinList"
        Me.skinList.Size = New System.Drawing.Size(146, 21)
        Me.skinList.TabIndex = 10
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.ForeColor = System.Drawing.Color.White
        Me.label1.Location = New System.Drawing.Point(23, 201)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(28, 13)
        Me.label1.TabIndex = 11
        Me.label1.Text = "Skin"
        '
        'savebtn
        '
        Me.savebtn.Location = New System.Drawing.Point(440, 258)
        Me.savebtn.Name = "savebtn"
        Me.savebtn.Size = New System.Drawing.Size(75, 23)
        Me.savebtn.TabIndex = 12
        Me.savebtn.Text = "Save"
        Me.savebtn.UseVisualStyleBackColor = True
        '
        'closebtn
        '
        Me.closebtn.Location = New System.Drawing.Point(330, 258)
        Me.closebtn.Name = "closebtn"
        Me.closebtn.Size = New System.Drawing.Size(75, 23)
        Me.closebtn.TabIndex = 13
        Me.closebtn.Text = "Cancel"
        Me.closebtn.UseVisualStyleBackColor = True
        '
        'loadArcade_CB
        '
        Me.loadArcade_CB.AutoSize = True
        Me.loadArcade_CB.BackColor = System.Drawing.Color.DimGray
        Me.loadArcade_CB.Checked = True
        Me.loadArcade_CB.CheckState = System.Windows.Forms.CheckState.Checked
        Me.loadArcade_CB.ForeColor = System.Drawing.Color.Snow
        Me.loadArcade_CB.Location = New System.Drawing.Point(26, 65)
        Me.loadArcade_CB.Name = "loadArcade_CB"
        Me.loadArcade_CB.Size = New System.Drawing.Size(87, 17)
        Me.loadArcade_CB.TabIndex = 14
        Me.loadArcade_CB.Text = "Load Arcade"
        Me.loadArcade_CB.UseVisualStyleBackColor = False
        '
        'loadSystems_CB
        '
        Me.loadSystems_CB.AutoSize = True
        Me.loadSystems_CB.BackColor = System.Drawing.Color.DimGray
        Me.loadSystems_CB.Checked = True
        Me.loadSystems_CB.CheckState = System.Windows.Forms.CheckState.Checked
        Me.loadSystems_CB.ForeColor = System.Drawing.Color.Snow
        Me.loadSystems_CB.Location = New System.Drawing.Point(26, 101)
        Me.loadSystems_CB.Name = "loadSystems_CB"
        Me.loadSystems_CB.Size = New System.Drawing.Size(92, 17)
        Me.loadSystems_CB.TabIndex = 15
        Me.loadSystems_CB.Text = "Load Systems"
        Me.loadSystems_CB.UseVisualStyleBackColor = False
        '
        'verticalScroll_CB
        '
        Me.verticalScroll_CB.AutoSize = True
        Me.verticalScroll_CB.BackColor = System.Drawing.Color.DimGray
        Me.verticalScroll_CB.ForeColor = System.Drawing.Color.Snow
        Me.verticalScroll_CB.Location = New System.Drawing.Point(26, 134)
        Me.verticalScroll_CB.Name = "verticalScroll_CB"
        Me.verticalScroll_CB.Size = New System.Drawing.Size(105, 17)
        Me.verticalScroll_CB.TabIndex = 16
        Me.verticalScroll_CB.Text = "Vertical Scrollbar"
        Me.verticalScroll_CB.UseVisualStyleBackColor = False
        '
        'UpdateCheckBox
        '
        Me.UpdateCheckBox.AutoSize = True
        Me.UpdateCheckBox.BackColor = System.Drawing.Color.DimGray
        Me.UpdateCheckBox.Enabled = False
        Me.UpdateCheckBox.ForeColor = System.Drawing.Color.Snow
        Me.UpdateCheckBox.Location = New System.Drawing.Point(26, 169)
        Me.UpdateCheckBox.Name = "UpdateCheckBox"
        Me.UpdateCheckBox.Size = New System.Drawing.Size(115, 17)
        Me.UpdateCheckBox.TabIndex = 17
        Me.UpdateCheckBox.Text = "Check for Updates"
        Me.UpdateCheckBox.UseVisualStyleBackColor = False
        Me.UpdateCheckBox.Visible = False
        '
        'prefsWindow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(554, 302)
        Me.ControlBox = False
        Me.Controls.Add(Me.UpdateCheckBox)
        Me.Controls.Add(Me.verticalScroll_CB)
        Me.Controls.Add(Me.loadSystems_CB)
        Me.Controls.Add(Me.loadArcade_CB)
        Me.Controls.Add(Me.closebtn)
        Me.Controls.Add(Me.savebtn)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.skinList)
        Me.Controls.Add(Me.soundfxOpt)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "prefsWindow"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Preferences "
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents soundfxOpt As System.Windows.Forms.CheckBox
    Friend WithEvents skinList As System.Windows.Forms.ComboBox
    Friend WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents savebtn As System.Windows.Forms.Button
    Friend WithEvents closebtn As System.Windows.Forms.Button
    Friend WithEvents loadArcade_CB As System.Windows.Forms.CheckBox
    Friend WithEvents loadSystems_CB As System.Windows.Forms.CheckBox
    Friend WithEvents verticalScroll_CB As System.Windows.Forms.CheckBox
    Friend WithEvents UpdateCheckBox As System.Windows.Forms.CheckBox
End Class
