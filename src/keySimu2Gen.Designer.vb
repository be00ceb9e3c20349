<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class keySimu2Gen
    Inherits MaterialSkin.Controls.MaterialForm

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.HomeKey = New MaterialSkin.Controls.MaterialButton()
        Me.MulKey = New MaterialSkin.Controls.MaterialButton()
        Me.BackKey = New MaterialSkin.Controls.MaterialButton()
        Me.PowerKey = New MaterialSkin.Controls.MaterialButton()
        Me.MuteKey = New MaterialSkin.Controls.MaterialButton()
        Me.VolPKey = New MaterialSkin.Controls.MaterialButton()
        Me.VolMKey = New MaterialSkin.Controls.MaterialButton()
        Me.SuspendLayout()
        '
        'HomeKey
        '
        Me.HomeKey.AutoSize = False
        Me.HomeKey.HighEmphasis = True
        Me.HomeKey.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.HomeKey.Location = New System.Drawing.Point(16, 40)
        Me.HomeKey.Name = "HomeKey"
        Me.HomeKey.Size = New System.Drawing.Size(120, 36)
        Me.HomeKey.TabIndex = 0
        Me.HomeKey.Tag = "3"
        Me.HomeKey.Text = "主页"
        '
        'MulKey
        '
        Me.MulKey.AutoSize = False
        Me.MulKey.HighEmphasis = True
        Me.MulKey.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.MulKey.Location = New System.Drawing.Point(148, 40)
        Me.MulKey.Name = "MulKey"
        Me.MulKey.Size = New System.Drawing.Size(120, 36)
        Me.MulKey.TabIndex = 1
        Me.MulKey.Tag = "187"
        Me.MulKey.Text = "多任务"
        '
        'BackKey
        '
        Me.BackKey.AutoSize = False
        Me.BackKey.HighEmphasis = True
        Me.BackKey.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.BackKey.Location = New System.Drawing.Point(280, 40)
        Me.BackKey.Name = "BackKey"
        Me.BackKey.Size = New System.Drawing.Size(120, 36)
        Me.BackKey.TabIndex = 2
        Me.BackKey.Tag = "4"
        Me.BackKey.Text = "返回"
        '
        'PowerKey
        '
        Me.PowerKey.AutoSize = False
        Me.PowerKey.HighEmphasis = True
        Me.PowerKey.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.PowerKey.Location = New System.Drawing.Point(16, 88)
        Me.PowerKey.Name = "PowerKey"
        Me.PowerKey.Size = New System.Drawing.Size(120, 36)
        Me.PowerKey.TabIndex = 3
        Me.PowerKey.Tag = "26"
        Me.PowerKey.Text = "电源"
        '
        'MuteKey
        '
        Me.MuteKey.AutoSize = False
        Me.MuteKey.HighEmphasis = True
        Me.MuteKey.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.MuteKey.Location = New System.Drawing.Point(148, 88)
        Me.MuteKey.Name = "MuteKey"
        Me.MuteKey.Size = New System.Drawing.Size(120, 36)
        Me.MuteKey.TabIndex = 4
        Me.MuteKey.Tag = "164"
        Me.MuteKey.Text = "静音"
        '
        'VolPKey
        '
        Me.VolPKey.AutoSize = False
        Me.VolPKey.HighEmphasis = True
        Me.VolPKey.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.VolPKey.Location = New System.Drawing.Point(280, 88)
        Me.VolPKey.Name = "VolPKey"
        Me.VolPKey.Size = New System.Drawing.Size(120, 36)
        Me.VolPKey.TabIndex = 5
        Me.VolPKey.Tag = "24"
        Me.VolPKey.Text = "音量+"
        '
        'VolMKey
        '
        Me.VolMKey.AutoSize = False
        Me.VolMKey.HighEmphasis = True
        Me.VolMKey.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.VolMKey.Location = New System.Drawing.Point(16, 136)
        Me.VolMKey.Name = "VolMKey"
        Me.VolMKey.Size = New System.Drawing.Size(120, 36)
        Me.VolMKey.TabIndex = 6
        Me.VolMKey.Tag = "25"
        Me.VolMKey.Text = "音量-"
        '
        'keySimu2Gen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 190)
        Me.Controls.Add(Me.VolMKey)
        Me.Controls.Add(Me.VolPKey)
        Me.Controls.Add(Me.MuteKey)
        Me.Controls.Add(Me.PowerKey)
        Me.Controls.Add(Me.BackKey)
        Me.Controls.Add(Me.MulKey)
        Me.Controls.Add(Me.HomeKey)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.FormStyle = MaterialSkin.Controls.MaterialForm.FormStyles.ActionBar_None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "keySimu2Gen"
        Me.Padding = New System.Windows.Forms.Padding(3, 26, 3, 3)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "按键模拟"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents HomeKey As MaterialSkin.Controls.MaterialButton
    Friend WithEvents MulKey As MaterialSkin.Controls.MaterialButton
    Friend WithEvents BackKey As MaterialSkin.Controls.MaterialButton
    Friend WithEvents PowerKey As MaterialSkin.Controls.MaterialButton
    Friend WithEvents MuteKey As MaterialSkin.Controls.MaterialButton
    Friend WithEvents VolPKey As MaterialSkin.Controls.MaterialButton
    Friend WithEvents VolMKey As MaterialSkin.Controls.MaterialButton
End Class
