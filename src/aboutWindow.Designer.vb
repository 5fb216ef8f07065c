<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class aboutWindow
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(aboutWindow))
    Me.closeBtn = New System.Windows.Forms.Button()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
    Me.SuspendLayout()
    '
    'closeBtn
    '
    Me.closeBtn.BackColor = System.Drawing.Color.White
    Me.closeBtn.Location = New System.Drawing.Point(429, 404)
    Me.closeBtn.Name = "closeBtn"
    Me.closeBtn.Size = New System.Drawing.Size(75, 23)
    Me.closeBtn.TabIndex = 0
    Me.closeBtn.Text = "Close"
    Me.closeBtn.UseVisualStyleBackColor = False
    Me.closeBtn.Visible = False
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Font = New System.Drawing.Font("Calibri", 12.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.ForeColor = System.Drawing.Color.White
    Me.Label1.Location = New System.Drawing.Point(187, 2)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(541, 399)
    Me.Label1.TabIndex = 1
    Me.Label1.Text = resources.GetString("Label1.Text")
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Timer1
    '
    Me.Timer1.Enabled = True
    Me.Timer1.Interval = 35
    '
    'aboutWindow
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.Black
    Me.ClientSize = New System.Drawing.Size(914, 439)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.closeBtn)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "aboutWindow"
    Me.Text = "About"
    Me.ResumeLayout(False)
    Me.PerformLayout()

    End Sub
    Friend WithEvents closeBtn As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Timer1 As Timer
End Class
