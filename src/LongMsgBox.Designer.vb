<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LongMsgBox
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
        Me.LoadData = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'LoadData
        '
        Me.LoadData.Multiline = True
        Me.LoadData.ReadOnly = True
        Me.LoadData.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.LoadData.Location = New System.Drawing.Point(12, 36)
        Me.LoadData.Name = "LoadData"
        Me.LoadData.Size = New System.Drawing.Size(396, 252)
        Me.LoadData.TabIndex = 0
        '
        'LongMsgBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 300)
        Me.Controls.Add(Me.LoadData)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.FormStyle = MaterialSkin.Controls.MaterialForm.FormStyles.ActionBar_None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LongMsgBox"
        Me.Padding = New System.Windows.Forms.Padding(3, 26, 3, 3)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "信息"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LoadData As System.Windows.Forms.TextBox
End Class
