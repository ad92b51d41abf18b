<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReName
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReName))
        Me.ButtonOk = New System.Windows.Forms.Button()
        Me.TextName = New System.Windows.Forms.TextBox()
        Me.ButtonCance = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ButtonOk
        '
        Me.ButtonOk.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonOk.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonOk.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.ButtonOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonOk.ForeColor = System.Drawing.Color.White
        Me.ButtonOk.Location = New System.Drawing.Point(11, 92)
        Me.ButtonOk.Name = "ButtonOk"
        Me.ButtonOk.Size = New System.Drawing.Size(58, 23)
        Me.ButtonOk.TabIndex = 57
        Me.ButtonOk.Text = "确定"
        Me.ButtonOk.UseVisualStyleBackColor = False
        '
        'TextName
        '
        Me.TextName.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.TextName.ForeColor = System.Drawing.Color.White
        Me.TextName.Location = New System.Drawing.Point(44, 37)
        Me.TextName.Name = "TextName"
        Me.TextName.Size = New System.Drawing.Size(87, 21)
        Me.TextName.TabIndex = 56
        Me.TextName.Text = "预设"
        '
        'ButtonCance
        '
        Me.ButtonCance.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonCance.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonCance.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.ButtonCance.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCance.ForeColor = System.Drawing.Color.White
        Me.ButtonCance.Location = New System.Drawing.Point(106, 92)
        Me.ButtonCance.Name = "ButtonCance"
        Me.ButtonCance.Size = New System.Drawing.Size(58, 23)
        Me.ButtonCance.TabIndex = 58
        Me.ButtonCance.Text = "取消"
        Me.ButtonCance.UseVisualStyleBackColor = False
        '
        'ReName
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(176, 134)
        Me.Controls.Add(Me.ButtonCance)
        Me.Controls.Add(Me.ButtonOk)
        Me.Controls.Add(Me.TextName)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ReName"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "重命名"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonOk As System.Windows.Forms.Button
    Friend WithEvents TextName As System.Windows.Forms.TextBox
    Friend WithEvents ButtonCance As System.Windows.Forms.Button
End Class
