<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class runCtl2Gen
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
        Me.WaitSec = New MaterialSkin.Controls.MaterialTextBox2()
        Me.WaitBtn = New MaterialSkin.Controls.MaterialButton()
        Me.PauseBtn = New MaterialSkin.Controls.MaterialButton()
        Me.SuspendLayout()
        '
        'WaitSec
        '
        Me.WaitSec.Hint = "等待秒数"
        Me.WaitSec.Location = New System.Drawing.Point(16, 36)
        Me.WaitSec.Name = "WaitSec"
        Me.WaitSec.Size = New System.Drawing.Size(268, 48)
        Me.WaitSec.TabIndex = 0
        '
        'WaitBtn
        '
        Me.WaitBtn.AutoSize = False
        Me.WaitBtn.HighEmphasis = True
        Me.WaitBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.WaitBtn.Location = New System.Drawing.Point(16, 96)
        Me.WaitBtn.Name = "WaitBtn"
        Me.WaitBtn.Size = New System.Drawing.Size(128, 36)
        Me.WaitBtn.TabIndex = 1
        Me.WaitBtn.Text = "等待"
        '
        'PauseBtn
        '
        Me.PauseBtn.AutoSize = False
        Me.PauseBtn.HighEmphasis = True
        Me.PauseBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.PauseBtn.Location = New System.Drawing.Point(156, 96)
        Me.PauseBtn.Name = "PauseBtn"
        Me.PauseBtn.Size = New System.Drawing.Size(128, 36)
        Me.PauseBtn.TabIndex = 2
        Me.PauseBtn.Text = "暂停"
        '
        'runCtl2Gen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 150)
        Me.Controls.Add(Me.PauseBtn)
        Me.Controls.Add(Me.WaitBtn)
        Me.Controls.Add(Me.WaitSec)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.FormStyle = MaterialSkin.Controls.MaterialForm.FormStyles.ActionBar_None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "runCtl2Gen"
        Me.Padding = New System.Windows.Forms.Padding(3, 26, 3, 3)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "流程控制"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents WaitSec As MaterialSkin.Controls.MaterialTextBox2
    Friend WithEvents WaitBtn As MaterialSkin.Controls.MaterialButton
    Friend WithEvents PauseBtn As MaterialSkin.Controls.MaterialButton
End Class
