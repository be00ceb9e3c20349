<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TouchSimuCtl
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
        Me.TouchX = New MaterialSkin.Controls.MaterialTextBox2()
        Me.TouchY = New MaterialSkin.Controls.MaterialTextBox2()
        Me.TouchX2 = New MaterialSkin.Controls.MaterialTextBox2()
        Me.TouchY2 = New MaterialSkin.Controls.MaterialTextBox2()
        Me.TapBtn = New MaterialSkin.Controls.MaterialButton()
        Me.SwipeBtn = New MaterialSkin.Controls.MaterialButton()
        Me.SuspendLayout()
        '
        'TouchX
        '
        Me.TouchX.Hint = "X"
        Me.TouchX.Location = New System.Drawing.Point(16, 36)
        Me.TouchX.Name = "TouchX"
        Me.TouchX.Size = New System.Drawing.Size(70, 48)
        Me.TouchX.TabIndex = 0
        '
        'TouchY
        '
        Me.TouchY.Hint = "Y"
        Me.TouchY.Location = New System.Drawing.Point(92, 36)
        Me.TouchY.Name = "TouchY"
        Me.TouchY.Size = New System.Drawing.Size(70, 48)
        Me.TouchY.TabIndex = 1
        '
        'TouchX2
        '
        Me.TouchX2.Hint = "X2"
        Me.TouchX2.Location = New System.Drawing.Point(168, 36)
        Me.TouchX2.Name = "TouchX2"
        Me.TouchX2.Size = New System.Drawing.Size(70, 48)
        Me.TouchX2.TabIndex = 2
        '
        'TouchY2
        '
        Me.TouchY2.Hint = "Y2"
        Me.TouchY2.Location = New System.Drawing.Point(244, 36)
        Me.TouchY2.Name = "TouchY2"
        Me.TouchY2.Size = New System.Drawing.Size(70, 48)
        Me.TouchY2.TabIndex = 3
        '
        'TapBtn
        '
        Me.TapBtn.AutoSize = False
        Me.TapBtn.HighEmphasis = True
        Me.TapBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.TapBtn.Location = New System.Drawing.Point(16, 96)
        Me.TapBtn.Name = "TapBtn"
        Me.TapBtn.Size = New System.Drawing.Size(140, 36)
        Me.TapBtn.TabIndex = 4
        Me.TapBtn.Text = "点击(X,Y)"
        '
        'SwipeBtn
        '
        Me.SwipeBtn.AutoSize = False
        Me.SwipeBtn.HighEmphasis = True
        Me.SwipeBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.SwipeBtn.Location = New System.Drawing.Point(168, 96)
        Me.SwipeBtn.Name = "SwipeBtn"
        Me.SwipeBtn.Size = New System.Drawing.Size(146, 36)
        Me.SwipeBtn.TabIndex = 5
        Me.SwipeBtn.Text = "滑动到(X2,Y2)"
        '
        'TouchSimuCtl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(330, 150)
        Me.Controls.Add(Me.SwipeBtn)
        Me.Controls.Add(Me.TapBtn)
        Me.Controls.Add(Me.TouchY2)
        Me.Controls.Add(Me.TouchX2)
        Me.Controls.Add(Me.TouchY)
        Me.Controls.Add(Me.TouchX)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.FormStyle = MaterialSkin.Controls.MaterialForm.FormStyles.ActionBar_None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TouchSimuCtl"
        Me.Padding = New System.Windows.Forms.Padding(3, 26, 3, 3)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "触摸模拟"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TouchX As MaterialSkin.Controls.MaterialTextBox2
    Friend WithEvents TouchY As MaterialSkin.Controls.MaterialTextBox2
    Friend WithEvents TouchX2 As MaterialSkin.Controls.MaterialTextBox2
    Friend WithEvents TouchY2 As MaterialSkin.Controls.MaterialTextBox2
    Friend WithEvents TapBtn As MaterialSkin.Controls.MaterialButton
    Friend WithEvents SwipeBtn As MaterialSkin.Controls.MaterialButton
End Class
