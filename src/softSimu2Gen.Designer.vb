<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class softSimu2Gen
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
        Me.SoftPkg = New MaterialSkin.Controls.MaterialTextBox2()
        Me.StartSoft = New MaterialSkin.Controls.MaterialButton()
        Me.StopSoft = New MaterialSkin.Controls.MaterialButton()
        Me.SuspendLayout()
        '
        'SoftPkg
        '
        Me.SoftPkg.Hint = "软件包名"
        Me.SoftPkg.Location = New System.Drawing.Point(16, 36)
        Me.SoftPkg.Name = "SoftPkg"
        Me.SoftPkg.Size = New System.Drawing.Size(268, 48)
        Me.SoftPkg.TabIndex = 0
        '
        'StartSoft
        '
        Me.StartSoft.AutoSize = False
        Me.StartSoft.HighEmphasis = True
        Me.StartSoft.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.StartSoft.Location = New System.Drawing.Point(16, 96)
        Me.StartSoft.Name = "StartSoft"
        Me.StartSoft.Size = New System.Drawing.Size(128, 36)
        Me.StartSoft.TabIndex = 1
        Me.StartSoft.Text = "启动"
        '
        'StopSoft
        '
        Me.StopSoft.AutoSize = False
        Me.StopSoft.HighEmphasis = True
        Me.StopSoft.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.StopSoft.Location = New System.Drawing.Point(156, 96)
        Me.StopSoft.Name = "StopSoft"
        Me.StopSoft.Size = New System.Drawing.Size(128, 36)
        Me.StopSoft.TabIndex = 2
        Me.StopSoft.Text = "停止"
        '
        'softSimu2Gen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 150)
        Me.Controls.Add(Me.StopSoft)
        Me.Controls.Add(Me.StartSoft)
        Me.Controls.Add(Me.SoftPkg)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.FormStyle = MaterialSkin.Controls.MaterialForm.FormStyles.ActionBar_None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "softSimu2Gen"
        Me.Padding = New System.Windows.Forms.Padding(3, 26, 3, 3)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "软件控制"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SoftPkg As MaterialSkin.Controls.MaterialTextBox2
    Friend WithEvents StartSoft As MaterialSkin.Controls.MaterialButton
    Friend WithEvents StopSoft As MaterialSkin.Controls.MaterialButton
End Class
