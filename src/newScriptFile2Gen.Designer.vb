<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class newScriptFile2Gen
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(newScriptFile2Gen))
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New MaterialSkin.Controls.MaterialTextBox2()
        Me.TextBox2 = New MaterialSkin.Controls.MaterialTextBox2()
        Me.TextBox3 = New MaterialSkin.Controls.MaterialTextBox2()
        Me.CreateNew = New MaterialSkin.Controls.MaterialButton()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(232, 336)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(80, 63)
        Me.TextBox4.TabIndex = 8
        '
        'TextBox1
        '
        Me.TextBox1.AnimateReadOnly = False
        Me.TextBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.TextBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.TextBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TextBox1.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.TextBox1.Depth = 0
        Me.TextBox1.Font = New System.Drawing.Font("微软雅黑", 18.0!)
        Me.TextBox1.HideSelection = True
        Me.TextBox1.Hint = "名称"
        Me.TextBox1.LeadingIcon = Nothing
        Me.TextBox1.Location = New System.Drawing.Point(24, 40)
        Me.TextBox1.MaxLength = 32767
        Me.TextBox1.MouseState = MaterialSkin.MouseState.OUT
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TextBox1.PrefixSuffixText = Nothing
        Me.TextBox1.ReadOnly = False
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox1.SelectedText = ""
        Me.TextBox1.SelectionLength = 0
        Me.TextBox1.SelectionStart = 0
        Me.TextBox1.ShortcutsEnabled = True
        Me.TextBox1.Size = New System.Drawing.Size(192, 48)
        Me.TextBox1.TabIndex = 71
        Me.TextBox1.TabStop = False
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.TextBox1.TrailingIcon = Nothing
        Me.TextBox1.UseSystemPasswordChar = False
        '
        'TextBox2
        '
        Me.TextBox2.AnimateReadOnly = False
        Me.TextBox2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.TextBox2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.TextBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TextBox2.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.TextBox2.Depth = 0
        Me.TextBox2.Font = New System.Drawing.Font("微软雅黑", 18.0!)
        Me.TextBox2.HideSelection = True
        Me.TextBox2.Hint = "作者"
        Me.TextBox2.LeadingIcon = Nothing
        Me.TextBox2.Location = New System.Drawing.Point(24, 96)
        Me.TextBox2.MaxLength = 32767
        Me.TextBox2.MouseState = MaterialSkin.MouseState.OUT
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TextBox2.PrefixSuffixText = Nothing
        Me.TextBox2.ReadOnly = False
        Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox2.SelectedText = ""
        Me.TextBox2.SelectionLength = 0
        Me.TextBox2.SelectionStart = 0
        Me.TextBox2.ShortcutsEnabled = True
        Me.TextBox2.Size = New System.Drawing.Size(192, 48)
        Me.TextBox2.TabIndex = 72
        Me.TextBox2.TabStop = False
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.TextBox2.TrailingIcon = Nothing
        Me.TextBox2.UseSystemPasswordChar = False
        '
        'TextBox3
        '
        Me.TextBox3.AnimateReadOnly = False
        Me.TextBox3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.TextBox3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.TextBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TextBox3.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.TextBox3.Depth = 0
        Me.TextBox3.Font = New System.Drawing.Font("微软雅黑", 18.0!)
        Me.TextBox3.HideSelection = True
        Me.TextBox3.Hint = "时间"
        Me.TextBox3.LeadingIcon = Nothing
        Me.TextBox3.Location = New System.Drawing.Point(24, 160)
        Me.TextBox3.MaxLength = 32767
        Me.TextBox3.MouseState = MaterialSkin.MouseState.OUT
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TextBox3.PrefixSuffixText = Nothing
        Me.TextBox3.ReadOnly = False
        Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox3.SelectedText = ""
        Me.TextBox3.SelectionLength = 0
        Me.TextBox3.SelectionStart = 0
        Me.TextBox3.ShortcutsEnabled = True
        Me.TextBox3.Size = New System.Drawing.Size(192, 48)
        Me.TextBox3.TabIndex = 73
        Me.TextBox3.TabStop = False
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.TextBox3.TrailingIcon = Nothing
        Me.TextBox3.UseSystemPasswordChar = False
        '
        'CreateNew
        '
        Me.CreateNew.AutoSize = False
        Me.CreateNew.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CreateNew.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.CreateNew.Depth = 0
        Me.CreateNew.HighEmphasis = True
        Me.CreateNew.Icon = My.Resources.Resources.check
        Me.CreateNew.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CreateNew.Location = New System.Drawing.Point(232, 104)
        Me.CreateNew.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.CreateNew.MouseState = MaterialSkin.MouseState.HOVER
        Me.CreateNew.Name = "CreateNew"
        Me.CreateNew.NoAccentTextColor = System.Drawing.Color.Empty
        Me.CreateNew.Size = New System.Drawing.Size(104, 36)
        Me.CreateNew.TabIndex = 74
        Me.CreateNew.Text = "创建"
        Me.CreateNew.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.CreateNew.UseAccentColor = False
        Me.CreateNew.UseVisualStyleBackColor = True
        '
        'newScriptFile2Gen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(365, 214)
        Me.Controls.Add(Me.CreateNew)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox4)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.FormStyle = MaterialSkin.Controls.MaterialForm.FormStyles.ActionBar_None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "newScriptFile2Gen"
        Me.Padding = New System.Windows.Forms.Padding(3, 26, 3, 3)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox1 As MaterialSkin.Controls.MaterialTextBox2
    Friend WithEvents TextBox2 As MaterialSkin.Controls.MaterialTextBox2
    Friend WithEvents TextBox3 As MaterialSkin.Controls.MaterialTextBox2
    Friend WithEvents CreateNew As MaterialSkin.Controls.MaterialButton
End Class
