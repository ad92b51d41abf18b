<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Lock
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Lock))
        Me.ButtonCance = New System.Windows.Forms.Button()
        Me.ButtonOk = New System.Windows.Forms.Button()
        Me.TextSn = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UnLockBt = New System.Windows.Forms.Button()
        Me.TextSn0 = New System.Windows.Forms.TextBox()
        Me.ChangePassWordBt = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxOldSn = New System.Windows.Forms.TextBox()
        Me.TextBoxNewSn1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonChangeCancle = New System.Windows.Forms.Button()
        Me.ButtonChangeOK = New System.Windows.Forms.Button()
        Me.TextBoxNewSn0 = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonCance
        '
        Me.ButtonCance.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonCance.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCance.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonCance.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.ButtonCance.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCance.ForeColor = System.Drawing.Color.White
        Me.ButtonCance.Location = New System.Drawing.Point(126, 115)
        Me.ButtonCance.Name = "ButtonCance"
        Me.ButtonCance.Size = New System.Drawing.Size(58, 23)
        Me.ButtonCance.TabIndex = 62
        Me.ButtonCance.Text = "CANCLE"
        Me.ButtonCance.UseVisualStyleBackColor = False
        '
        'ButtonOk
        '
        Me.ButtonOk.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonOk.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonOk.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.ButtonOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonOk.ForeColor = System.Drawing.Color.White
        Me.ButtonOk.Location = New System.Drawing.Point(25, 115)
        Me.ButtonOk.Name = "ButtonOk"
        Me.ButtonOk.Size = New System.Drawing.Size(58, 23)
        Me.ButtonOk.TabIndex = 61
        Me.ButtonOk.Text = "OK"
        Me.ButtonOk.UseVisualStyleBackColor = False
        '
        'TextSn
        '
        Me.TextSn.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.TextSn.ForeColor = System.Drawing.Color.White
        Me.TextSn.Location = New System.Drawing.Point(25, 61)
        Me.TextSn.MaxLength = 4
        Me.TextSn.Name = "TextSn"
        Me.TextSn.Size = New System.Drawing.Size(159, 21)
        Me.TextSn.TabIndex = 59
        Me.TextSn.Text = "lanvevel"
        Me.TextSn.UseSystemPasswordChar = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(23, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(185, 12)
        Me.Label1.TabIndex = 65
        Me.Label1.Text = "Locked,Please enter passwords:"
        '
        'UnLockBt
        '
        Me.UnLockBt.BackColor = System.Drawing.SystemColors.Highlight
        Me.UnLockBt.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.UnLockBt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.UnLockBt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UnLockBt.ForeColor = System.Drawing.Color.White
        Me.UnLockBt.Location = New System.Drawing.Point(25, 115)
        Me.UnLockBt.Name = "UnLockBt"
        Me.UnLockBt.Size = New System.Drawing.Size(58, 23)
        Me.UnLockBt.TabIndex = 63
        Me.UnLockBt.Text = "OK"
        Me.UnLockBt.UseVisualStyleBackColor = False
        '
        'TextSn0
        '
        Me.TextSn0.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.TextSn0.ForeColor = System.Drawing.Color.White
        Me.TextSn0.Location = New System.Drawing.Point(25, 86)
        Me.TextSn0.MaxLength = 4
        Me.TextSn0.Name = "TextSn0"
        Me.TextSn0.Size = New System.Drawing.Size(159, 21)
        Me.TextSn0.TabIndex = 60
        Me.TextSn0.Text = "lanvevel"
        Me.TextSn0.UseSystemPasswordChar = True
        '
        'ChangePassWordBt
        '
        Me.ChangePassWordBt.BackColor = System.Drawing.SystemColors.Highlight
        Me.ChangePassWordBt.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ChangePassWordBt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.ChangePassWordBt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChangePassWordBt.ForeColor = System.Drawing.Color.White
        Me.ChangePassWordBt.Location = New System.Drawing.Point(89, 115)
        Me.ChangePassWordBt.Name = "ChangePassWordBt"
        Me.ChangePassWordBt.Size = New System.Drawing.Size(110, 23)
        Me.ChangePassWordBt.TabIndex = 64
        Me.ChangePassWordBt.Text = "Change PassWord"
        Me.ChangePassWordBt.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.TextBoxOldSn)
        Me.Panel1.Controls.Add(Me.TextBoxNewSn1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.ButtonChangeCancle)
        Me.Panel1.Controls.Add(Me.ButtonChangeOK)
        Me.Panel1.Controls.Add(Me.TextBoxNewSn0)
        Me.Panel1.Location = New System.Drawing.Point(10, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(220, 175)
        Me.Panel1.TabIndex = 66
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(28, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(167, 12)
        Me.Label3.TabIndex = 74
        Me.Label3.Text = "Please enter new passwords:"
        '
        'TextBoxOldSn
        '
        Me.TextBoxOldSn.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.TextBoxOldSn.ForeColor = System.Drawing.Color.White
        Me.TextBoxOldSn.Location = New System.Drawing.Point(30, 32)
        Me.TextBoxOldSn.MaxLength = 4
        Me.TextBoxOldSn.Name = "TextBoxOldSn"
        Me.TextBoxOldSn.Size = New System.Drawing.Size(159, 21)
        Me.TextBoxOldSn.TabIndex = 66
        Me.TextBoxOldSn.Text = "lanvevel"
        Me.TextBoxOldSn.UseSystemPasswordChar = True
        '
        'TextBoxNewSn1
        '
        Me.TextBoxNewSn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.TextBoxNewSn1.ForeColor = System.Drawing.Color.White
        Me.TextBoxNewSn1.Location = New System.Drawing.Point(30, 105)
        Me.TextBoxNewSn1.MaxLength = 4
        Me.TextBoxNewSn1.Name = "TextBoxNewSn1"
        Me.TextBoxNewSn1.Size = New System.Drawing.Size(159, 21)
        Me.TextBoxNewSn1.TabIndex = 68
        Me.TextBoxNewSn1.Text = "lanvevel"
        Me.TextBoxNewSn1.UseSystemPasswordChar = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(28, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(167, 12)
        Me.Label2.TabIndex = 72
        Me.Label2.Text = "Please enter old passwords:"
        '
        'ButtonChangeCancle
        '
        Me.ButtonChangeCancle.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonChangeCancle.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonChangeCancle.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.ButtonChangeCancle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonChangeCancle.ForeColor = System.Drawing.Color.White
        Me.ButtonChangeCancle.Location = New System.Drawing.Point(131, 134)
        Me.ButtonChangeCancle.Name = "ButtonChangeCancle"
        Me.ButtonChangeCancle.Size = New System.Drawing.Size(58, 23)
        Me.ButtonChangeCancle.TabIndex = 73
        Me.ButtonChangeCancle.Text = "CANCLE"
        Me.ButtonChangeCancle.UseVisualStyleBackColor = False
        '
        'ButtonChangeOK
        '
        Me.ButtonChangeOK.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonChangeOK.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonChangeOK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.ButtonChangeOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonChangeOK.ForeColor = System.Drawing.Color.White
        Me.ButtonChangeOK.Location = New System.Drawing.Point(30, 134)
        Me.ButtonChangeOK.Name = "ButtonChangeOK"
        Me.ButtonChangeOK.Size = New System.Drawing.Size(58, 23)
        Me.ButtonChangeOK.TabIndex = 69
        Me.ButtonChangeOK.Text = "OK"
        Me.ButtonChangeOK.UseVisualStyleBackColor = False
        '
        'TextBoxNewSn0
        '
        Me.TextBoxNewSn0.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.TextBoxNewSn0.ForeColor = System.Drawing.Color.White
        Me.TextBoxNewSn0.Location = New System.Drawing.Point(30, 80)
        Me.TextBoxNewSn0.MaxLength = 4
        Me.TextBoxNewSn0.Name = "TextBoxNewSn0"
        Me.TextBoxNewSn0.Size = New System.Drawing.Size(159, 21)
        Me.TextBoxNewSn0.TabIndex = 67
        Me.TextBoxNewSn0.Text = "lanvevel"
        Me.TextBoxNewSn0.UseSystemPasswordChar = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ChangePassWordBt)
        Me.Panel2.Controls.Add(Me.TextSn)
        Me.Panel2.Controls.Add(Me.ButtonOk)
        Me.Panel2.Controls.Add(Me.TextSn0)
        Me.Panel2.Controls.Add(Me.ButtonCance)
        Me.Panel2.Controls.Add(Me.UnLockBt)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(10, 10)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(220, 175)
        Me.Panel2.TabIndex = 67
        '
        'Lock
        '
        Me.AcceptButton = Me.UnLockBt
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CancelButton = Me.ButtonCance
        Me.ClientSize = New System.Drawing.Size(239, 194)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Lock"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Lock"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonCance As System.Windows.Forms.Button
    Friend WithEvents ButtonOk As System.Windows.Forms.Button
    Friend WithEvents TextSn As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UnLockBt As System.Windows.Forms.Button
    Friend WithEvents TextSn0 As System.Windows.Forms.TextBox
    Friend WithEvents ChangePassWordBt As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxOldSn As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNewSn1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonChangeCancle As System.Windows.Forms.Button
    Friend WithEvents ButtonChangeOK As System.Windows.Forms.Button
    Friend WithEvents TextBoxNewSn0 As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
End Class
