<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sysCtl2Gen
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
        Me.RebootCmd = New MaterialSkin.Controls.MaterialButton()
        Me.RecCmd = New MaterialSkin.Controls.MaterialButton()
        Me.FBCmd = New MaterialSkin.Controls.MaterialButton()
        Me.PowerCmd = New MaterialSkin.Controls.MaterialButton()
        Me.SCCmd = New MaterialSkin.Controls.MaterialButton()
        Me.SuspendLayout()
        '
        'RebootCmd
        '
        Me.RebootCmd.AutoSize = False
        Me.RebootCmd.HighEmphasis = True
        Me.RebootCmd.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.RebootCmd.Location = New System.Drawing.Point(16, 40)
        Me.RebootCmd.Name = "RebootCmd"
        Me.RebootCmd.Size = New System.Drawing.Size(120, 36)
        Me.RebootCmd.TabIndex = 0
        Me.RebootCmd.Tag = "adb shell reboot"
        Me.RebootCmd.Text = "重启"
        '
        'RecCmd
        '
        Me.RecCmd.AutoSize = False
        Me.RecCmd.HighEmphasis = True
        Me.RecCmd.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.RecCmd.Location = New System.Drawing.Point(148, 40)
        Me.RecCmd.Name = "RecCmd"
        Me.RecCmd.Size = New System.Drawing.Size(120, 36)
        Me.RecCmd.TabIndex = 1
        Me.RecCmd.Tag = "adb reboot recovery"
        Me.RecCmd.Text = "Recovery"
        '
        'FBCmd
        '
        Me.FBCmd.AutoSize = False
        Me.FBCmd.HighEmphasis = True
        Me.FBCmd.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.FBCmd.Location = New System.Drawing.Point(280, 40)
        Me.FBCmd.Name = "FBCmd"
        Me.FBCmd.Size = New System.Drawing.Size(120, 36)
        Me.FBCmd.TabIndex = 2
        Me.FBCmd.Tag = "adb reboot bootloader"
        Me.FBCmd.Text = "Fastboot"
        '
        'PowerCmd
        '
        Me.PowerCmd.AutoSize = False
        Me.PowerCmd.HighEmphasis = True
        Me.PowerCmd.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.PowerCmd.Location = New System.Drawing.Point(16, 88)
        Me.PowerCmd.Name = "PowerCmd"
        Me.PowerCmd.Size = New System.Drawing.Size(120, 36)
        Me.PowerCmd.TabIndex = 3
        Me.PowerCmd.Tag = "adb reboot -p"
        Me.PowerCmd.Text = "关机"
        '
        'SCCmd
        '
        Me.SCCmd.AutoSize = False
        Me.SCCmd.HighEmphasis = True
        Me.SCCmd.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.SCCmd.Location = New System.Drawing.Point(148, 88)
        Me.SCCmd.Name = "SCCmd"
        Me.SCCmd.Size = New System.Drawing.Size(120, 36)
        Me.SCCmd.TabIndex = 4
        Me.SCCmd.Tag = "adb shell /system/bin/screencap -p /sdcard/%random%.png"
        Me.SCCmd.Text = "截屏"
        '
        'sysCtl2Gen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 142)
        Me.Controls.Add(Me.SCCmd)
        Me.Controls.Add(Me.PowerCmd)
        Me.Controls.Add(Me.FBCmd)
        Me.Controls.Add(Me.RecCmd)
        Me.Controls.Add(Me.RebootCmd)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.FormStyle = MaterialSkin.Controls.MaterialForm.FormStyles.ActionBar_None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "sysCtl2Gen"
        Me.Padding = New System.Windows.Forms.Padding(3, 26, 3, 3)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "系统控制"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RebootCmd As MaterialSkin.Controls.MaterialButton
    Friend WithEvents RecCmd As MaterialSkin.Controls.MaterialButton
    Friend WithEvents FBCmd As MaterialSkin.Controls.MaterialButton
    Friend WithEvents PowerCmd As MaterialSkin.Controls.MaterialButton
    Friend WithEvents SCCmd As MaterialSkin.Controls.MaterialButton
End Class
