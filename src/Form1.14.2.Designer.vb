Partial Class Form1
    Inherits System.Windows.Forms.Form

	'注意: 以下过程是 Windows 窗体设计器所必需的
	'可以使用 Windows 窗体设计器修改它。  
	'不要使用代码编辑器修改它。
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart15()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager (GetType(Form1))
		Me.NumericUpDown51.TabIndex = 31
		Me.NumericUpDown51.Tag = "" 
		Me.NumericUpDown51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center 
		Me.NumericUpDown52.BackColor = System.Drawing.Color.FromArgb (CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer))
		Me.NumericUpDown52.DecimalPlaces = 1
		Me.NumericUpDown52.ForeColor = System.Drawing.Color.White 
		Me.NumericUpDown52.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
		Me.NumericUpDown52.Location = New System.Drawing.Point(139, 46)
		Me.NumericUpDown52.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.NumericUpDown52.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
		Me.NumericUpDown52.Name = "NumericUpDown52"
		Me.NumericUpDown52.Size = New System.Drawing.Size (75, 21)
		Me.NumericUpDown52.TabIndex = 30
		Me.NumericUpDown52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center 
		Me.NumericUpDown52.Value = New Decimal(New Integer() {30, 0, 0, 65536})
		Me.NumericUpDown53.BackColor = System.Drawing.Color.FromArgb (CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer))
		Me.NumericUpDown53.DecimalPlaces = 1
		Me.NumericUpDown53.ForeColor = System.Drawing.Color.White 
		Me.NumericUpDown53.Location = New System.Drawing.Point(58, 46)
		Me.NumericUpDown53.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.NumericUpDown53.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
		Me.NumericUpDown53.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
		Me.NumericUpDown53.Name = "NumericUpDown53"
		Me.NumericUpDown53.Size = New System.Drawing.Size (78, 21)
		Me.NumericUpDown53.TabIndex = 29
		Me.NumericUpDown53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center 
		Me.NumericUpDown53.Value = New Decimal(New Integer() {270, 0, 0, 0})
		Me.NumericUpDown54.BackColor = System.Drawing.Color.FromArgb (CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer))
		Me.NumericUpDown54.DecimalPlaces = 1
		Me.NumericUpDown54.ForeColor = System.Drawing.Color.White 
		Me.NumericUpDown54.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
		Me.NumericUpDown54.Location = New System.Drawing.Point(139, 4)
		Me.NumericUpDown54.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.NumericUpDown54.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
		Me.NumericUpDown54.Name = "NumericUpDown54"
		Me.NumericUpDown54.Size = New System.Drawing.Size (75, 21)
		Me.NumericUpDown54.TabIndex = 19
		Me.NumericUpDown54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center 
		Me.NumericUpDown54.Value = New Decimal(New Integer() {3, 0, 0, 0})
		Me.NumericUpDown55.BackColor = System.Drawing.Color.FromArgb (CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer))
		Me.NumericUpDown55.DecimalPlaces = 1
		Me.NumericUpDown55.ForeColor = System.Drawing.Color.White 
		Me.NumericUpDown55.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
		Me.NumericUpDown55.Location = New System.Drawing.Point(217, 25)
		Me.NumericUpDown55.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.NumericUpDown55.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
		Me.NumericUpDown55.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
		Me.NumericUpDown55.Name = "NumericUpDown55"
		Me.NumericUpDown55.Size = New System.Drawing.Size (75, 21)
		Me.NumericUpDown55.TabIndex = 26
		Me.NumericUpDown55.Tag = "" 
		Me.NumericUpDown55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center 
		Me.NumericUpDown56.BackColor = System.Drawing.Color.FromArgb (CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer))
		Me.NumericUpDown56.DecimalPlaces = 1
		Me.NumericUpDown56.ForeColor = System.Drawing.Color.White 
		Me.NumericUpDown56.Location = New System.Drawing.Point(58, 4)
		Me.NumericUpDown56.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.NumericUpDown56.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
		Me.NumericUpDown56.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
		Me.NumericUpDown56.Name = "NumericUpDown56"
		Me.NumericUpDown56.Size = New System.Drawing.Size (78, 21)
		Me.NumericUpDown56.TabIndex = 16
		Me.NumericUpDown56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center 
		Me.NumericUpDown56.Value = New Decimal(New Integer() {477, 0, 0, 65536})
		Me.NumericUpDown57.BackColor = System.Drawing.Color.FromArgb (CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer))
		Me.NumericUpDown57.DecimalPlaces = 1
		Me.NumericUpDown57.ForeColor = System.Drawing.Color.White 
		Me.NumericUpDown57.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
		Me.NumericUpDown57.Location = New System.Drawing.Point(139, 25)
		Me.NumericUpDown57.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.NumericUpDown57.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
		Me.NumericUpDown57.Name = "NumericUpDown57"
		Me.NumericUpDown57.Size = New System.Drawing.Size (75, 21)
		Me.NumericUpDown57.TabIndex = 25
		Me.NumericUpDown57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center 
		Me.NumericUpDown57.Value = New Decimal(New Integer() {30, 0, 0, 65536})
		Me.NumericUpDown58.BackColor = System.Drawing.Color.FromArgb (CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer))
		Me.NumericUpDown58.DecimalPlaces = 1
		Me.NumericUpDown58.ForeColor = System.Drawing.Color.White 
		Me.NumericUpDown58.Location = New System.Drawing.Point(58, 25)
		Me.NumericUpDown58.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.NumericUpDown58.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
		Me.NumericUpDown58.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
		Me.NumericUpDown58.Name = "NumericUpDown58"
		Me.NumericUpDown58.Size = New System.Drawing.Size (78, 21)
		Me.NumericUpDown58.TabIndex = 24
		Me.NumericUpDown58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center 
		Me.NumericUpDown58.Value = New Decimal(New Integer() {114, 0, 0, 0})
		Me.NumericUpDown59.BackColor = System.Drawing.Color.FromArgb (CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer))
		Me.NumericUpDown59.DecimalPlaces = 1
		Me.NumericUpDown59.ForeColor = System.Drawing.Color.White 
		Me.NumericUpDown59.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
		Me.NumericUpDown59.Location = New System.Drawing.Point(217, 4)
		Me.NumericUpDown59.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.NumericUpDown59.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
		Me.NumericUpDown59.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
		Me.NumericUpDown59.Name = "NumericUpDown59"
		Me.NumericUpDown59.Size = New System.Drawing.Size (75, 21)
		Me.NumericUpDown59.TabIndex = 20
		Me.NumericUpDown59.Tag = "" 
		Me.NumericUpDown59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center 
		Me.NumericUpDown60.BackColor = System.Drawing.Color.FromArgb (CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer))
		Me.NumericUpDown60.DecimalPlaces = 1
		Me.NumericUpDown60.ForeColor = System.Drawing.Color.White 
		Me.NumericUpDown60.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
		Me.NumericUpDown60.Location = New System.Drawing.Point(217, 109)
		Me.NumericUpDown60.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.NumericUpDown60.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
		Me.NumericUpDown60.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
		Me.NumericUpDown60.Name = "NumericUpDown60"
		Me.NumericUpDown60.Size = New System.Drawing.Size (75, 21)
		Me.NumericUpDown60.TabIndex = 46
		Me.NumericUpDown60.Tag = "" 
		Me.NumericUpDown60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center 
		Me.NumericUpDown60.Visible = false
		Me.Button85.BackColor = System.Drawing.SystemColors.Highlight
		Me.Button85.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button85.FlatAppearance.BorderColor = System.Drawing.Color.White 
		Me.Button85.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button85.ForeColor = System.Drawing.Color.White 
		Me.Button85.Location = New System.Drawing.Point(106, 152)
		Me.Button85.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.Button85.Name = "Button85"
		Me.Button85.Size = New System.Drawing.Size (113, 23)
		Me.Button85.TabIndex = 21
		Me.Button85.Text = "复位所有均衡" 
		Me.Button85.UseVisualStyleBackColor = false
		Me.GroupBox18.Controls.Add (Me.Panel119)
		Me.GroupBox18.Controls.Add (Me.Panel120)
		Me.GroupBox18.Controls.Add (Me.ComboBox2)
		Me.GroupBox18.Controls.Add (Me.ComboBox1)
		Me.GroupBox18.Controls.Add (Me.NumericUpDown62)
		Me.GroupBox18.Controls.Add (Me.NumericUpDown61)
		Me.GroupBox18.Location = New System.Drawing.Point(119, 357)
		Me.GroupBox18.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.GroupBox18.Name = "GroupBox18"
		Me.GroupBox18.Padding = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.GroupBox18.Size = New System.Drawing.Size (161, 180)
		Me.GroupBox18.TabIndex = 56
		Me.GroupBox18.TabStop = false
		Me.Panel119.BackgroundImage = My.Resources.Resources.allyuanjiao
		Me.Panel119.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch 
		Me.Panel119.Controls.Add (Me.Label184)
		Me.Panel119.Location = New System.Drawing.Point(16, 91)
		Me.Panel119.Name = "Panel119"
		Me.Panel119.Size = New System.Drawing.Size (129, 20)
		Me.Panel119.TabIndex = 115
		Me.Label184.BackColor = System.Drawing.Color.Transparent 
		Me.Label184.Font = New System.Drawing.Font("宋体", 9!)
		Me.Label184.ForeColor = System.Drawing.Color.White 
		Me.Label184.Location = New System.Drawing.Point(0, 0)
		Me.Label184.Name = "Label184"
		Me.Label184.Size = New System.Drawing.Size (129, 20)
		Me.Label184.TabIndex = 27
		Me.Label184.Text = "低通(高切)" 
		Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleCenter 
		Me.Panel120.BackgroundImage = My.Resources.Resources.allyuanjiao
		Me.Panel120.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch 
		Me.Panel120.Controls.Add (Me.Label183)
		Me.Panel120.Location = New System.Drawing.Point(16, 0)
		Me.Panel120.Name = "Panel120"
		Me.Panel120.Size = New System.Drawing.Size (129, 20)
		Me.Panel120.TabIndex = 114
		Me.Label183.BackColor = System.Drawing.Color.Transparent 
		Me.Label183.Font = New System.Drawing.Font("宋体", 9!)
		Me.Label183.ForeColor = System.Drawing.Color.White 
		Me.Label183.Location = New System.Drawing.Point(0, 0)
		Me.Label183.Name = "Label183"
		Me.Label183.Size = New System.Drawing.Size (129, 20)
		Me.Label183.TabIndex = 27
		Me.Label183.Text = "高通(低切)" 
		Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleCenter 
		Me.ComboBox2.BackColor = System.Drawing.Color.FromArgb (CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer))
		Me.ComboBox2.ForeColor = System.Drawing.Color.White 
		Me.ComboBox2.FormattingEnabled = true
		Me.ComboBox2.Items.AddRange (New Object() {"Bypass", "1stOrder 6dB", "Bessel 12dB", "Butterworth 12dB", "Link/Riley 12dB", "Bessel 18dB", "Butterworth 18dB", "Bessel 24dB", "Butterworth 24dB", "Link/Riley 24dB", "Bessel 36dB", "Butterworth 36dB", "Link/Riley 36dB", "Bessel 48dB", "Butterworth 48dB", "Link/Riley 48dB"})
		Me.ComboBox2.Location = New System.Drawing.Point(39, 152)
		Me.ComboBox2.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.ComboBox2.Name = "ComboBox2"
		Me.ComboBox2.Size = New System.Drawing.Size (106, 20)
		Me.ComboBox2.TabIndex = 63
		Me.ComboBox1.BackColor = System.Drawing.Color.FromArgb (CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer))
		Me.ComboBox1.ForeColor = System.Drawing.Color.White 
		Me.ComboBox1.FormattingEnabled = true
		Me.ComboBox1.Items.AddRange (New Object() {"Bypass", "1stOrder 6dB", "Bessel 12dB", "Butterworth 12dB", "Link/Riley 12dB", "Bessel 18dB", "Butterworth 18dB", "Bessel 24dB", "Butterworth 24dB", "Link/Riley 24dB", "Bessel 36dB", "Butterworth 36dB", "Link/Riley 36dB", "Bessel 48dB", "Butterworth 48dB", "Link/Riley 48dB"})
		Me.ComboBox1.Location = New System.Drawing.Point(39, 61)
		Me.ComboBox1.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.ComboBox1.Name = "ComboBox1"
		Me.ComboBox1.Size = New System.Drawing.Size (106, 20)
		Me.ComboBox1.TabIndex = 62
		Me.NumericUpDown62.BackColor = System.Drawing.Color.FromArgb (CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer))
		Me.NumericUpDown62.DecimalPlaces = 1
		Me.NumericUpDown62.ForeColor = System.Drawing.Color.White 
		Me.NumericUpDown62.Location = New System.Drawing.Point(39, 120)
		Me.NumericUpDown62.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.NumericUpDown62.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
		Me.NumericUpDown62.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
		Me.NumericUpDown62.Name = "NumericUpDown62"
		Me.NumericUpDown62.Size = New System.Drawing.Size (106, 21)
		Me.NumericUpDown62.TabIndex = 61
		Me.NumericUpDown62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center 
		Me.NumericUpDown62.Value = New Decimal(New Integer() {20000, 0, 0, 0})
		Me.NumericUpDown61.BackColor = System.Drawing.Color.FromArgb (CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer))
		Me.NumericUpDown61.DecimalPlaces = 1
		Me.NumericUpDown61.ForeColor = System.Drawing.Color.White 
		Me.NumericUpDown61.Location = New System.Drawing.Point(39, 29)
		Me.NumericUpDown61.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.NumericUpDown61.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
		Me.NumericUpDown61.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
		Me.NumericUpDown61.Name = "NumericUpDown61"
		Me.NumericUpDown61.Size = New System.Drawing.Size (106, 21)
		Me.NumericUpDown61.TabIndex = 58
		Me.NumericUpDown61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center 
		Me.NumericUpDown61.Value = New Decimal(New Integer() {20, 0, 0, 0})
		Me.GroupBox16.BackColor = System.Drawing.SystemColors.ControlLight
		Me.GroupBox16.Controls.Add (Me.Button82)
		Me.GroupBox16.Controls.Add (Me.PictureBox1)
		Me.GroupBox16.Controls.Add (Me.Button90)
		Me.GroupBox16.Controls.Add (Me.TextBox29)
		Me.GroupBox16.Controls.Add (Me.Label139)
		Me.GroupBox16.Controls.Add (Me.Label140)
		Me.GroupBox16.Location = New System.Drawing.Point(872, 71)
		Me.GroupBox16.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.GroupBox16.Name = "GroupBox16"
		Me.GroupBox16.Padding = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.GroupBox16.Size = New System.Drawing.Size (84, 466)
		Me.GroupBox16.TabIndex = 53
		Me.GroupBox16.TabStop = false
		Me.GroupBox16.Visible = false
		Me.Button82.BackColor = System.Drawing.Color.Transparent 
		Me.Button82.BackgroundImage = CType(resources.GetObject("Button82.BackgroundImage"),System.Drawing.Image)
		Me.Button82.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center 
		Me.Button82.FlatAppearance.BorderSize = 0
		Me.Button82.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button82.Location = New System.Drawing.Point(40, 227)
		Me.Button82.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.Button82.Name = "Button82"
		Me.Button82.Size = New System.Drawing.Size (17, 25)
		Me.Button82.TabIndex = 37
		Me.Button82.UseVisualStyleBackColor = false
		Me.PictureBox1.BackColor = System.Drawing.SystemColors.ControlLight
		Me.PictureBox1.Location = New System.Drawing.Point(14, 158)
		Me.PictureBox1.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size (58, 285)
		Me.PictureBox1.TabIndex = 36
		Me.PictureBox1.TabStop = false
		Me.Button90.BackColor = System.Drawing.Color.Olive 
		Me.Button90.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button90.ForeColor = System.Drawing.Color.White 
		Me.Button90.Location = New System.Drawing.Point(14, 69)
		Me.Button90.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.Button90.Name = "Button90"
		Me.Button90.Size = New System.Drawing.Size (58, 30)
		Me.Button90.TabIndex = 35
		Me.Button90.Text = "Ø 180°" 
		Me.Button90.UseVisualStyleBackColor = false
		Me.TextBox29.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.TextBox29.Location = New System.Drawing.Point(17, 115)
		Me.TextBox29.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.TextBox29.MaxLength = 5
		Me.TextBox29.Name = "TextBox29"
		Me.TextBox29.Size = New System.Drawing.Size (40, 21)
		Me.TextBox29.TabIndex = 29
		Me.TextBox29.Text = "+0.0" 
		Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right 
		Me.Label139.BackColor = System.Drawing.SystemColors.Highlight
		Me.Label139.ForeColor = System.Drawing.Color.White 
		Me.Label139.Location = New System.Drawing.Point(15, 0)
		Me.Label139.Name = "Label139"
		Me.Label139.Size = New System.Drawing.Size (56, 20)
		Me.Label139.TabIndex = 27
		Me.Label139.Text = "增益" 
		Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter 
		Me.Label140.BackColor = System.Drawing.SystemColors.ControlLight
		Me.Label140.Location = New System.Drawing.Point(56, 115)
		Me.Label140.Margin = New System.Windows.Forms.Padding (0)
		Me.Label140.Name = "Label140"
		Me.Label140.Size = New System.Drawing.Size (17, 21)
		Me.Label140.TabIndex = 32
		Me.Label140.Text = "dB" 
		Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter 
		Me.LFLabel.BackColor = System.Drawing.Color.Black 
		Me.LFLabel.Font = New System.Drawing.Font("宋体", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
		Me.LFLabel.ForeColor = System.Drawing.Color.Red 
		Me.LFLabel.Location = New System.Drawing.Point(872, 16)
		Me.LFLabel.Name = "LFLabel"
		Me.LFLabel.Size = New System.Drawing.Size (96, 23)
		Me.LFLabel.TabIndex = 52
		Me.LFLabel.Text = "SUB" 
		Me.LFLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter 
		Me.Panel31.BackColor = System.Drawing.Color.FromArgb (CType(CType(25,Byte),Integer), CType(CType(25,Byte),Integer), CType(CType(25,Byte),Integer))
		Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D 
		Me.Panel31.Controls.Add (Me.Label165)
		Me.Panel31.Controls.Add (Me.Label166)
		Me.Panel31.Controls.Add (Me.Label167)
		Me.Panel31.Controls.Add (Me.Label168)
		Me.Panel31.Controls.Add (Me.Label169)
		Me.Panel31.Controls.Add (Me.Label170)
		Me.Panel31.Controls.Add (Me.Label171)
		Me.Panel31.Controls.Add (Me.Label172)
		Me.Panel31.Controls.Add (Me.Label173)
		Me.Panel31.Controls.Add (Me.Label174)
		Me.Panel31.Controls.Add (Me.Label175)
		Me.Panel31.Controls.Add (Me.Label176)
		Me.Panel31.Controls.Add (Me.Label177)
		Me.Panel31.Controls.Add (Me.Label178)
		Me.Panel31.Controls.Add (Me.Label179)
		Me.Panel31.Controls.Add (Me.Label180)
		Me.Panel31.Controls.Add (Me.Label181)
		Me.Panel31.Controls.Add (Me.PictureBox14)
		Me.Panel31.Location = New System.Drawing.Point(6, 6)
		Me.Panel31.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.Panel31.Name = "Panel31"
		Me.Panel31.Size = New System.Drawing.Size (847, 348)
		Me.Panel31.TabIndex = 47
		Me.Label165.AutoSize = true
		Me.Label165.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
		Me.Label165.ForeColor = System.Drawing.Color.Silver 
		Me.Label165.Location = New System.Drawing.Point(774, 326)
		Me.Label165.Name = "Label165"
		Me.Label165.Size = New System.Drawing.Size (35, 12)
		Me.Label165.TabIndex = 31
		Me.Label165.Text = "20kHz" 
		Me.Label166.AutoSize = true
		Me.Label166.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
		Me.Label166.ForeColor = System.Drawing.Color.Silver 
		Me.Label166.Location = New System.Drawing.Point(707, 326)
		Me.Label166.Name = "Label166"
		Me.Label166.Size = New System.Drawing.Size (35, 12)
		Me.Label166.TabIndex = 30
		Me.Label166.Text = "10kHz" 
		Me.Label167.AutoSize = true
		Me.Label167.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
		Me.Label167.ForeColor = System.Drawing.Color.Silver 
		Me.Label167.Location = New System.Drawing.Point(640, 326)
		Me.Label167.Name = "Label167"
		Me.Label167.Size = New System.Drawing.Size (29, 12)
		Me.Label167.TabIndex = 29
		Me.Label167.Text = "5kHz" 
		Me.Label168.AutoSize = true
		Me.Label168.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
		Me.Label168.ForeColor = System.Drawing.Color.Silver 
		Me.Label168.Location = New System.Drawing.Point(555, 326)
		Me.Label168.Name = "Label168"
		Me.Label168.Size = New System.Drawing.Size (29, 12)
		Me.Label168.TabIndex = 28
		Me.Label168.Text = "2kHz" 
		Me.Label169.AutoSize = true
		Me.Label169.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
		Me.Label169.ForeColor = System.Drawing.Color.Silver 
		Me.Label169.Location = New System.Drawing.Point(482, 326)
		Me.Label169.Name = "Label169"
		Me.Label169.Size = New System.Drawing.Size (29, 12)
		Me.Label169.TabIndex = 27
		Me.Label169.Text = "1kHz" 
		Me.Label170.AutoSize = true
		Me.Label170.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
		Me.Label170.ForeColor = System.Drawing.Color.Silver 
		Me.Label170.Location = New System.Drawing.Point(412, 326)
		Me.Label170.Name = "Label170"
		Me.Label170.Size = New System.Drawing.Size (35, 12)
		Me.Label170.TabIndex = 26
		Me.Label170.Text = "500Hz" 
		Me.Label171.AutoSize = true
		Me.Label171.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
		Me.Label171.ForeColor = System.Drawing.Color.Silver 
		Me.Label171.Location = New System.Drawing.Point(322, 326)
		Me.Label171.Name = "Label171"
		Me.Label171.Size = New System.Drawing.Size (35, 12)
		Me.Label171.TabIndex = 25
		Me.Label171.Text = "200Hz" 
		Me.Label172.AutoSize = true
		Me.Label172.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
		Me.Label172.ForeColor = System.Drawing.Color.Silver 
		Me.Label172.Location = New System.Drawing.Point(251, 326)
		Me.Label172.Name = "Label172"
		Me.Label172.Size = New System.Drawing.Size (35, 12)
		Me.Label172.TabIndex = 24
		Me.Label172.Text = "100Hz" 
		Me.Label173.AutoSize = true
		Me.Label173.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
		Me.Label173.ForeColor = System.Drawing.Color.Silver 
		Me.Label173.Location = New System.Drawing.Point(185, 326)
		Me.Label173.Name = "Label173"
		Me.Label173.Size = New System.Drawing.Size (29, 12)
		Me.Label173.TabIndex = 23
		Me.Label173.Text = "50Hz" 
		Me.Label174.AutoSize = true
		Me.Label174.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
		Me.Label174.ForeColor = System.Drawing.Color.Silver 
		Me.Label174.Location = New System.Drawing.Point(98, 326)
		Me.Label174.Name = "Label174"
		Me.Label174.Size = New System.Drawing.Size (29, 12)
		Me.Label174.TabIndex = 22
		Me.Label174.Text = "20Hz" 
		Me.Label175.AutoSize = true
		Me.Label175.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
		Me.Label175.ForeColor = System.Drawing.Color.FromArgb (CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label175.Location = New System.Drawing.Point(3, 314)
		Me.Label175.Name = "Label175"
		Me.Label175.Size = New System.Drawing.Size (35, 12)
		Me.Label175.TabIndex = 21
		Me.Label175.Text = "-18dB" 
		Me.Label176.AutoSize = true
		Me.Label176.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
		Me.Label176.ForeColor = System.Drawing.Color.FromArgb (CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label176.Location = New System.Drawing.Point(3, 266)
		Me.Label176.Name = "Label176"
		Me.Label176.Size = New System.Drawing.Size (35, 12)
		Me.Label176.TabIndex = 20
		Me.Label176.Text = "-12dB" 
		Me.Label177.AutoSize = true
		Me.Label177.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
		Me.Label177.ForeColor = System.Drawing.Color.FromArgb (CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label177.Location = New System.Drawing.Point(9, 213)
		Me.Label177.Name = "Label177"
		Me.Label177.Size = New System.Drawing.Size (29, 12)
		Me.Label177.TabIndex = 19
		Me.Label177.Text = "-6dB" 
		Me.Label178.AutoSize = true
		Me.Label178.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
		Me.Label178.ForeColor = System.Drawing.Color.FromArgb (CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
		Me.Label178.Location = New System.Drawing.Point(15, 160)
		Me.Label178.Name = "Label178"
		Me.Label178.Size = New System.Drawing.Size (23, 12)
		Me.Label178.TabIndex = 18
		Me.Label178.Text = "0dB" 
		Me.Label179.AutoSize = true
		Me.Label179.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
		Me.Label179.ForeColor = System.Drawing.Color.FromArgb (CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label179.Location = New System.Drawing.Point(9, 106)
		Me.Label179.Name = "Label179"
		Me.Label179.Size = New System.Drawing.Size (29, 12)
		Me.Label179.TabIndex = 17
		Me.Label179.Text = "+6dB" 
		Me.Label180.AutoSize = true
		Me.Label180.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
		Me.Label180.ForeColor = System.Drawing.Color.FromArgb (CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label180.Location = New System.Drawing.Point(3, 55)
		Me.Label180.Name = "Label180"
		Me.Label180.Size = New System.Drawing.Size (35, 12)
		Me.Label180.TabIndex = 16
		Me.Label180.Text = "+12dB" 
		Me.Label181.AutoSize = true
		Me.Label181.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
		Me.Label181.ForeColor = System.Drawing.Color.FromArgb (CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label181.Location = New System.Drawing.Point(3, 4)
		Me.Label181.Name = "Label181"
		Me.Label181.Size = New System.Drawing.Size (35, 12)
		Me.Label181.TabIndex = 15
		Me.Label181.Text = "+18dB" 
		Me.PictureBox14.BackColor = System.Drawing.Color.Transparent 
		Me.PictureBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.PictureBox14.Location = New System.Drawing.Point(40, 8)
		Me.PictureBox14.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.PictureBox14.Name = "PictureBox14"
		Me.PictureBox14.Size = New System.Drawing.Size (793, 313)
		Me.PictureBox14.TabIndex = 13
		Me.PictureBox14.TabStop = false
		Me.PictureBox14.WaitOnLoad = true
		Me.LFEditBt.BackgroundImage = My.Resources.Resources.EditName_All0
		Me.LFEditBt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch 
		Me.LFEditBt.FlatAppearance.BorderSize = 0
		Me.LFEditBt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue 
		Me.LFEditBt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.LFEditBt.ForeColor = System.Drawing.Color.Black 
		Me.LFEditBt.Location = New System.Drawing.Point(872, 44)
		Me.LFEditBt.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.LFEditBt.Name = "LFEditBt"
		Me.LFEditBt.Size = New System.Drawing.Size (96, 23)
		Me.LFEditBt.TabIndex = 59
		Me.LFEditBt.Text = "编辑通道名称" 
		Me.LFEditBt.UseVisualStyleBackColor = false
		Me.TabPageOut4.BackColor = System.Drawing.Color.FromArgb (CType(CType(40,Byte),Integer), CType(CType(40,Byte),Integer), CType(CType(40,Byte),Integer))
		Me.TabPageOut4.ContextMenuStrip = Me.ContextMenuStrip1
		Me.TabPageOut4.Controls.Add (Me.GroupBox50)
		Me.TabPageOut4.Controls.Add (Me.AuxEditText)
		Me.TabPageOut4.Controls.Add (Me.GroupBox51)
		Me.TabPageOut4.Controls.Add (Me.Label377)
		Me.TabPageOut4.Controls.Add (Me.AuxVolMax1)
		Me.TabPageOut4.Controls.Add (Me.GroupBox43)
		Me.TabPageOut4.Controls.Add (Me.GroupBox38)
		Me.TabPageOut4.Controls.Add (Me.GroupBox42)
		Me.TabPageOut4.Controls.Add (Me.GroupBox33)
		Me.TabPageOut4.Controls.Add (Me.GroupBox34)
		Me.TabPageOut4.Controls.Add (Me.GroupBox35)
		Me.TabPageOut4.Controls.Add (Me.AuxLabel)
		Me.TabPageOut4.Controls.Add (Me.Panel44)
		Me.TabPageOut4.Controls.Add (Me.AuxVolMax1Button)
		Me.TabPageOut4.Controls.Add (Me.AuxEditBt)
		Me.TabPageOut4.ForeColor = System.Drawing.Color.White 
		Me.TabPageOut4.Location = New System.Drawing.Point(4, 22)
		Me.TabPageOut4.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.TabPageOut4.Name = "TabPageOut4"
		Me.TabPageOut4.Padding = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.TabPageOut4.Size = New System.Drawing.Size (976, 544)
		Me.TabPageOut4.TabIndex = 14
		Me.TabPageOut4.Text = "Aux" 
		Me.GroupBox50.Controls.Add (Me.AuxAutoButton)
		Me.GroupBox50.Controls.Add (Me.AuxTestButton)
		Me.GroupBox50.Controls.Add (Me.GroupBox49)
		Me.GroupBox50.Controls.Add (Me.Button53)
		Me.GroupBox50.Location = New System.Drawing.Point(513, 267)
		Me.GroupBox50.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.GroupBox50.Name = "GroupBox50"
		Me.GroupBox50.Padding = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.GroupBox50.Size = New System.Drawing.Size (304, 130)
		Me.GroupBox50.TabIndex = 102
		Me.GroupBox50.TabStop = false
		Me.AuxAutoButton.BackColor = System.Drawing.SystemColors.Highlight
		Me.AuxAutoButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom 
		Me.AuxAutoButton.Cursor = System.Windows.Forms.Cursors.Hand
		Me.AuxAutoButton.Enabled = false
		Me.AuxAutoButton.FlatAppearance.BorderColor = System.Drawing.Color.White 
		Me.AuxAutoButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue 
		Me.AuxAutoButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.AuxAutoButton.ForeColor = System.Drawing.Color.White 
		Me.AuxAutoButton.Location = New System.Drawing.Point(240, 64)
		Me.AuxAutoButton.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.AuxAutoButton.Name = "AuxAutoButton"
		Me.AuxAutoButton.Size = New System.Drawing.Size (58, 30)
		Me.AuxAutoButton.TabIndex = 103
		Me.AuxAutoButton.Text = "AUTO" 
		Me.AuxAutoButton.UseVisualStyleBackColor = false
		Me.AuxTestButton.BackColor = System.Drawing.SystemColors.Highlight
		Me.AuxTestButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom 
		Me.AuxTestButton.Cursor = System.Windows.Forms.Cursors.Hand
		Me.AuxTestButton.Enabled = false
		Me.AuxTestButton.FlatAppearance.BorderColor = System.Drawing.Color.White 
		Me.AuxTestButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue 
		Me.AuxTestButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.AuxTestButton.ForeColor = System.Drawing.Color.White 
		Me.AuxTestButton.Location = New System.Drawing.Point(240, 24)
		Me.AuxTestButton.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.AuxTestButton.Name = "AuxTestButton"
		Me.AuxTestButton.Size = New System.Drawing.Size (58, 30)
		Me.AuxTestButton.TabIndex = 102
		Me.AuxTestButton.Text = "TEST" 
		Me.AuxTestButton.UseVisualStyleBackColor = false
		Me.GroupBox49.Controls.Add (Me.Panel123)
		Me.GroupBox49.Controls.Add (Me.Button47)
		Me.GroupBox49.Controls.Add (Me.Button50)
		Me.GroupBox49.Controls.Add (Me.Button51)
		Me.GroupBox49.Controls.Add (Me.Button52)
		Me.GroupBox49.Controls.Add (Me.Label559)
		Me.GroupBox49.Controls.Add (Me.TextBox1)
		Me.GroupBox49.Enabled = false
		Me.GroupBox49.Location = New System.Drawing.Point(96, 17)
		Me.GroupBox49.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.GroupBox49.Name = "GroupBox49"
		Me.GroupBox49.Padding = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.GroupBox49.Size = New System.Drawing.Size (129, 80)
		Me.GroupBox49.TabIndex = 101
		Me.GroupBox49.TabStop = false
		Me.Panel123.BackgroundImage = My.Resources.Resources.allyuanjiao
		Me.Panel123.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch 
		Me.Panel123.Controls.Add (Me.Label1)
		Me.Panel123.Location = New System.Drawing.Point(7, 0)
		Me.Panel123.Name = "Panel123"
		Me.Panel123.Size = New System.Drawing.Size (91, 20)
		Me.Panel123.TabIndex = 107
		Me.Label1.BackColor = System.Drawing.Color.Transparent 
		Me.Label1.Font = New System.Drawing.Font("宋体", 9!)
		Me.Label1.ForeColor = System.Drawing.Color.White 
		Me.Label1.Location = New System.Drawing.Point(0, 0)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size (91, 20)
		Me.Label1.TabIndex = 27
		Me.Label1.Text = "Delay Synchro" 
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter 
		Me.Button47.BackColor = System.Drawing.Color.Transparent 
		Me.Button47.BackgroundImage = CType(resources.GetObject("Button47.BackgroundImage"),System.Drawing.Image)
		Me.Button47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center 
		Me.Button47.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button47.FlatAppearance.BorderSize = 0
		Me.Button47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button47.Location = New System.Drawing.Point(65, 55)
		Me.Button47.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.Button47.Name = "Button47"
		Me.Button47.Size = New System.Drawing.Size (18, 17)
		Me.Button47.TabIndex = 5
		Me.Button47.UseVisualStyleBackColor = false
		Me.Button50.BackColor = System.Drawing.Color.Transparent 
		Me.Button50.BackgroundImage = CType(resources.GetObject("Button50.BackgroundImage"),System.Drawing.Image)
		Me.Button50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center 
		Me.Button50.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button50.FlatAppearance.BorderSize = 0
		Me.Button50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button50.Location = New System.Drawing.Point(48, 55)
		Me.Button50.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.Button50.Name = "Button50"
		Me.Button50.Size = New System.Drawing.Size (18, 17)
		Me.Button50.TabIndex = 4
		Me.Button50.UseVisualStyleBackColor = false
		Me.Button51.BackColor = System.Drawing.Color.Transparent 
		Me.Button51.BackgroundImage = CType(resources.GetObject("Button51.BackgroundImage"),System.Drawing.Image)
		Me.Button51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center 
		Me.Button51.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button51.FlatAppearance.BorderSize = 0
		Me.Button51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button51.Location = New System.Drawing.Point(24, 55)
		Me.Button51.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.Button51.Name = "Button51"
		Me.Button51.Size = New System.Drawing.Size (18, 17)
		Me.Button51.TabIndex = 3
		Me.Button51.UseVisualStyleBackColor = false
		Me.Button52.BackColor = System.Drawing.Color.Transparent 
		Me.Button52.BackgroundImage = CType(resources.GetObject("Button52.BackgroundImage"),System.Drawing.Image)
		Me.Button52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center 
		Me.Button52.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button52.FlatAppearance.BorderSize = 0
		Me.Button52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button52.Location = New System.Drawing.Point(7, 55)
		Me.Button52.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.Button52.Name = "Button52"
		Me.Button52.Size = New System.Drawing.Size (18, 17)
		Me.Button52.TabIndex = 2
		Me.Button52.UseVisualStyleBackColor = false
		Me.Label559.AutoSize = true
		Me.Label559.BackColor = System.Drawing.Color.Transparent 
		Me.Label559.Location = New System.Drawing.Point(86, 32)
		Me.Label559.Name = "Label559"
		Me.Label559.Size = New System.Drawing.Size (41, 12)
		Me.Label559.TabIndex = 1
		Me.Label559.Text = "(毫秒)" 
		Me.TextBox1.BackColor = System.Drawing.Color.FromArgb (CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer))
		Me.TextBox1.ForeColor = System.Drawing.Color.White 
		Me.TextBox1.Location = New System.Drawing.Point(6, 28)
		Me.TextBox1.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.Size = New System.Drawing.Size (76, 21)
		Me.TextBox1.TabIndex = 0
		Me.TextBox1.Text = "0.000" 
		Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center 
		Me.Button53.BackColor = System.Drawing.SystemColors.Highlight
		Me.Button53.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom 
		Me.Button53.FlatAppearance.BorderColor = System.Drawing.Color.White 
		Me.Button53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button53.ForeColor = System.Drawing.Color.White 
		Me.Button53.Location = New System.Drawing.Point(11, 17)
		Me.Button53.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.Button53.Name = "Button53"
		Me.Button53.Size = New System.Drawing.Size (75, 80)
		Me.Button53.TabIndex = 97
		Me.Button53.Text = "立体声同步" 
		Me.Button53.UseVisualStyleBackColor = false
		Me.AuxEditText.BackColor = System.Drawing.Color.FromArgb (CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer))
		Me.AuxEditText.Font = New System.Drawing.Font("宋体", 12!, System.Drawing.FontStyle.Bold)
		Me.AuxEditText.ForeColor = System.Drawing.Color.Red 
		Me.AuxEditText.Location = New System.Drawing.Point(872, 16)
		Me.AuxEditText.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.AuxEditText.Name = "AuxEditText"
		Me.AuxEditText.Size = New System.Drawing.Size (96, 26)
		Me.AuxEditText.TabIndex = 104
		Me.AuxEditText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center 
		Me.AuxEditText.Visible = false
		Me.AuxEditText.WordWrap = false
		Me.GroupBox51.Controls.Add (Me.GroupBox37)
		Me.GroupBox51.Controls.Add (Me.CheckBox111)
		Me.GroupBox51.Controls.Add (Me.CheckBox112)
		Me.GroupBox51.Location = New System.Drawing.Point(412, 267)
		Me.GroupBox51.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.GroupBox51.Name = "GroupBox51"
		Me.GroupBox51.Padding = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.GroupBox51.Size = New System.Drawing.Size (157, 130)
		Me.GroupBox51.TabIndex = 103
		Me.GroupBox51.TabStop = false
		Me.GroupBox51.Visible = false
		Me.GroupBox37.Controls.Add (Me.Panel122)
		Me.GroupBox37.Controls.Add (Me.Button122)
		Me.GroupBox37.Controls.Add (Me.Button123)
		Me.GroupBox37.Controls.Add (Me.Button124)
		Me.GroupBox37.Controls.Add (Me.Button125)
		Me.GroupBox37.Controls.Add (Me.Label323)
		Me.GroupBox37.Controls.Add (Me.TextBox73)
		Me.GroupBox37.Location = New System.Drawing.Point(6, 17)
		Me.GroupBox37.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.GroupBox37.Name = "GroupBox37"
		Me.GroupBox37.Padding = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.GroupBox37.Size = New System.Drawing.Size (129, 80)
		Me.GroupBox37.TabIndex = 63
		Me.GroupBox37.TabStop = false
		Me.Panel122.BackgroundImage = My.Resources.Resources.allyuanjiao
		Me.Panel122.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch 
		Me.Panel122.Controls.Add (Me.Label322)
		Me.Panel122.Location = New System.Drawing.Point(19, 0)
		Me.Panel122.Name = "Panel122"
		Me.Panel122.Size = New System.Drawing.Size (50, 20)
		Me.Panel122.TabIndex = 106
		Me.Label322.BackColor = System.Drawing.Color.Transparent 
		Me.Label322.Font = New System.Drawing.Font("宋体", 9!)
		Me.Label322.ForeColor = System.Drawing.Color.White 
		Me.Label322.Location = New System.Drawing.Point(0, 0)
		Me.Label322.Name = "Label322"
		Me.Label322.Size = New System.Drawing.Size (50, 20)
		Me.Label322.TabIndex = 27
		Me.Label322.Text = "延时" 
		Me.Label322.TextAlign = System.Drawing.ContentAlignment.MiddleCenter 
		Me.Button122.BackColor = System.Drawing.Color.Transparent 
		Me.Button122.BackgroundImage = CType(resources.GetObject("Button122.BackgroundImage"),System.Drawing.Image)
		Me.Button122.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center 
		Me.Button122.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button122.FlatAppearance.BorderSize = 0
		Me.Button122.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button122.Location = New System.Drawing.Point(65, 55)
		Me.Button122.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.Button122.Name = "Button122"
		Me.Button122.Size = New System.Drawing.Size (18, 17)
		Me.Button122.TabIndex = 5
		Me.Button122.UseVisualStyleBackColor = false
		Me.Button123.BackColor = System.Drawing.Color.Transparent 
		Me.Button123.BackgroundImage = CType(resources.GetObject("Button123.BackgroundImage"),System.Drawing.Image)
		Me.Button123.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center 
		Me.Button123.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button123.FlatAppearance.BorderSize = 0
		Me.Button123.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button123.Location = New System.Drawing.Point(48, 55)
		Me.Button123.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.Button123.Name = "Button123"
		Me.Button123.Size = New System.Drawing.Size (18, 17)
		Me.Button123.TabIndex = 4
		Me.Button123.UseVisualStyleBackColor = false
		Me.Button124.BackColor = System.Drawing.Color.Transparent 
		Me.Button124.BackgroundImage = CType(resources.GetObject("Button124.BackgroundImage"),System.Drawing.Image)
		Me.Button124.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center 
		Me.Button124.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button124.FlatAppearance.BorderSize = 0
		Me.Button124.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button124.Location = New System.Drawing.Point(24, 55)
		Me.Button124.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.Button124.Name = "Button124"
		Me.Button124.Size = New System.Drawing.Size (18, 17)
		Me.Button124.TabIndex = 3
		Me.Button124.UseVisualStyleBackColor = false
		Me.Button125.BackColor = System.Drawing.Color.Transparent 
		Me.Button125.BackgroundImage = CType(resources.GetObject("Button125.BackgroundImage"),System.Drawing.Image)
		Me.Button125.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center 
		Me.Button125.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button125.FlatAppearance.BorderSize = 0
		Me.Button125.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button125.Location = New System.Drawing.Point(7, 55)
		Me.Button125.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.Button125.Name = "Button125"
		Me.Button125.Size = New System.Drawing.Size (18, 17)
		Me.Button125.TabIndex = 2
		Me.Button125.UseVisualStyleBackColor = false
		Me.Label323.AutoSize = true
		Me.Label323.BackColor = System.Drawing.Color.Transparent 
		Me.Label323.Location = New System.Drawing.Point(86, 32)
		Me.Label323.Name = "Label323"
		Me.Label323.Size = New System.Drawing.Size (41, 12)
		Me.Label323.TabIndex = 1
		Me.Label323.Text = "(毫秒)" 
		Me.TextBox73.BackColor = System.Drawing.Color.FromArgb (CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer))
		Me.TextBox73.ForeColor = System.Drawing.Color.White 
		Me.TextBox73.Location = New System.Drawing.Point(6, 28)
		Me.TextBox73.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.TextBox73.Name = "TextBox73"
		Me.TextBox73.Size = New System.Drawing.Size (76, 21)
		Me.TextBox73.TabIndex = 0
		Me.TextBox73.Text = "0.000" 
		Me.TextBox73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center 
		Me.CheckBox111.AutoSize = true
		Me.CheckBox111.BackColor = System.Drawing.Color.Transparent 
		Me.CheckBox111.Checked = true
		Me.CheckBox111.CheckState = System.Windows.Forms.CheckState.Checked
		Me.CheckBox111.Location = New System.Drawing.Point(5, 106)
		Me.CheckBox111.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.CheckBox111.Name = "CheckBox111"
		Me.CheckBox111.Size = New System.Drawing.Size (60, 16)
		Me.CheckBox111.TabIndex = 99
		Me.CheckBox111.Text = "Enable" 
		Me.CheckBox111.UseVisualStyleBackColor = false
		Me.CheckBox112.AutoSize = true
		Me.CheckBox112.BackColor = System.Drawing.Color.Transparent 
		Me.CheckBox112.Location = New System.Drawing.Point(74, 106)
		Me.CheckBox112.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.CheckBox112.Name = "CheckBox112"
		Me.CheckBox112.Size = New System.Drawing.Size (78, 16)
		Me.CheckBox112.TabIndex = 100
		Me.CheckBox112.Text = "Disenable" 
		Me.CheckBox112.UseVisualStyleBackColor = false
		Me.Label377.AutoSize = true
		Me.Label377.Location = New System.Drawing.Point(228, 168)
		Me.Label377.Name = "Label377"
		Me.Label377.Size = New System.Drawing.Size (53, 12)
		Me.Label377.TabIndex = 96
		Me.Label377.Text = "最大音量" 
		Me.Label377.Visible = false
		Me.AuxVolMax1.BackColor = System.Drawing.Color.FromArgb (CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer))
		Me.AuxVolMax1.ForeColor = System.Drawing.Color.White 
		Me.AuxVolMax1.Location = New System.Drawing.Point(232, 186)
		Me.AuxVolMax1.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.AuxVolMax1.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
		Me.AuxVolMax1.Minimum = New Decimal(New Integer() {12, 0, 0, -2147483648})
		Me.AuxVolMax1.Name = "AuxVolMax1"
		Me.AuxVolMax1.Size = New System.Drawing.Size (46, 21)
		Me.AuxVolMax1.TabIndex = 94
		Me.AuxVolMax1.Visible = false
		Me.GroupBox43.Controls.Add (Me.RadioButton7)
		Me.GroupBox43.Controls.Add (Me.Label373)
		Me.GroupBox43.Controls.Add (Me.RadioButton4)
		Me.GroupBox43.Controls.Add (Me.RadioButton5)
		Me.GroupBox43.Controls.Add (Me.RadioButton6)
		Me.GroupBox43.Location = New System.Drawing.Point(450, 71)
		Me.GroupBox43.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.GroupBox43.Name = "GroupBox43"
		Me.GroupBox43.Padding = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.GroupBox43.Size = New System.Drawing.Size (334, 67)
		Me.GroupBox43.TabIndex = 86
		Me.GroupBox43.TabStop = false
		Me.GroupBox43.Visible = false
		Me.RadioButton7.AutoSize = true
		Me.RadioButton7.Checked = true
		Me.RadioButton7.Location = New System.Drawing.Point(6, 31)
		Me.RadioButton7.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.RadioButton7.Name = "RadioButton7"
		Me.RadioButton7.Size = New System.Drawing.Size (47, 16)
		Me.RadioButton7.TabIndex = 30
		Me.RadioButton7.TabStop = true
		Me.RadioButton7.Text = "AUTO" 
		Me.RadioButton7.UseVisualStyleBackColor = true
		Me.Label373.BackColor = System.Drawing.SystemColors.Highlight
		Me.Label373.ForeColor = System.Drawing.Color.White 
		Me.Label373.Location = New System.Drawing.Point(6, 0)
		Me.Label373.Name = "Label373"
		Me.Label373.Size = New System.Drawing.Size (95, 20)
		Me.Label373.TabIndex = 29
		Me.Label373.Text = "AUX输入源" 
		Me.Label373.TextAlign = System.Drawing.ContentAlignment.MiddleCenter 
		Me.RadioButton4.AutoSize = true
		Me.RadioButton4.Location = New System.Drawing.Point(262, 31)
		Me.RadioButton4.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.RadioButton4.Name = "RadioButton4"
		Me.RadioButton4.Size = New System.Drawing.Size (65, 16)
		Me.RadioButton4.TabIndex = 2
		Me.RadioButton4.Text = "CHA+CHB" 
		Me.RadioButton4.UseVisualStyleBackColor = true
		Me.RadioButton5.AutoSize = true
		Me.RadioButton5.Location = New System.Drawing.Point(182, 31)
		Me.RadioButton5.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.RadioButton5.Name = "RadioButton5"
		Me.RadioButton5.Size = New System.Drawing.Size (41, 16)
		Me.RadioButton5.TabIndex = 1
		Me.RadioButton5.Text = "CHB" 
		Me.RadioButton5.UseVisualStyleBackColor = true
		Me.RadioButton6.AutoSize = true
		Me.RadioButton6.Location = New System.Drawing.Point(98, 31)
		Me.RadioButton6.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.RadioButton6.Name = "RadioButton6"
		Me.RadioButton6.Size = New System.Drawing.Size (41, 16)
		Me.RadioButton6.TabIndex = 0
		Me.RadioButton6.Text = "CHA" 
		Me.RadioButton6.UseVisualStyleBackColor = true
		Me.GroupBox38.BackColor = System.Drawing.Color.Transparent 
		Me.GroupBox38.Controls.Add (Me.Panel121)
		Me.GroupBox38.Controls.Add (Me.Button126)
		Me.GroupBox38.Controls.Add (Me.PictureBox19)
		Me.GroupBox38.Controls.Add (Me.Button127)
		Me.GroupBox38.Controls.Add (Me.TextBox74)
		Me.GroupBox38.Controls.Add (Me.Button128)
		Me.GroupBox38.Controls.Add (Me.Label325)
		Me.GroupBox38.Location = New System.Drawing.Point(97, 68)
		Me.GroupBox38.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.GroupBox38.Name = "GroupBox38"
		Me.GroupBox38.Padding = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.GroupBox38.Size = New System.Drawing.Size (84, 469)
		Me.GroupBox38.TabIndex = 62
		Me.GroupBox38.TabStop = false
		Me.Panel121.BackgroundImage = My.Resources.Resources.allyuanjiao
		Me.Panel121.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch 
		Me.Panel121.Controls.Add (Me.Label324)
		Me.Panel121.Location = New System.Drawing.Point(15, 0)
		Me.Panel121.Name = "Panel121"
		Me.Panel121.Size = New System.Drawing.Size (56, 20)
		Me.Panel121.TabIndex = 105
		Me.Label324.BackColor = System.Drawing.Color.Transparent 
		Me.Label324.Font = New System.Drawing.Font("宋体", 9!)
		Me.Label324.ForeColor = System.Drawing.Color.White 
		Me.Label324.Location = New System.Drawing.Point(0, 0)
		Me.Label324.Name = "Label324"
		Me.Label324.Size = New System.Drawing.Size (56, 20)
		Me.Label324.TabIndex = 27
		Me.Label324.Text = "增益" 
		Me.Label324.TextAlign = System.Drawing.ContentAlignment.MiddleCenter 
		Me.Button126.BackColor = System.Drawing.Color.Transparent 
		Me.Button126.BackgroundImage = CType(resources.GetObject("Button126.BackgroundImage"),System.Drawing.Image)
		Me.Button126.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center 
		Me.Button126.FlatAppearance.BorderSize = 0
		Me.Button126.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button126.Location = New System.Drawing.Point(40, 179)
		Me.Button126.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.Button126.Name = "Button126"
		Me.Button126.Size = New System.Drawing.Size (17, 25)
		Me.Button126.TabIndex = 37
		Me.Button126.UseVisualStyleBackColor = false
		Me.PictureBox19.BackColor = System.Drawing.Color.Transparent 
		Me.PictureBox19.Location = New System.Drawing.Point(14, 161)
		Me.PictureBox19.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.PictureBox19.Name = "PictureBox19"
		Me.PictureBox19.Size = New System.Drawing.Size (58, 285)
		Me.PictureBox19.TabIndex = 36
		Me.PictureBox19.TabStop = false
		Me.Button127.BackColor = System.Drawing.SystemColors.Highlight
		Me.Button127.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom 
		Me.Button127.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button127.FlatAppearance.BorderColor = System.Drawing.Color.White 
		Me.Button127.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button127.ForeColor = System.Drawing.Color.White 
		Me.Button127.Location = New System.Drawing.Point(14, 69)
		Me.Button127.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.Button127.Name = "Button127"
		Me.Button127.Size = New System.Drawing.Size (58, 30)
		Me.Button127.TabIndex = 35
		Me.Button127.Text = "Ø 180°" 
		Me.Button127.UseVisualStyleBackColor = false
		Me.TextBox74.BackColor = System.Drawing.Color.FromArgb (CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer), CType(CType(20,Byte),Integer))
		Me.TextBox74.ForeColor = System.Drawing.Color.White 
		Me.TextBox74.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.TextBox74.Location = New System.Drawing.Point(17, 115)
		Me.TextBox74.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.TextBox74.MaxLength = 5
		Me.TextBox74.Name = "TextBox74"
		Me.TextBox74.Size = New System.Drawing.Size (40, 21)
		Me.TextBox74.TabIndex = 29
		Me.TextBox74.Text = "0.0" 
		Me.TextBox74.TextAlign = System.Windows.Forms.HorizontalAlignment.Right 
		Me.Button128.BackColor = System.Drawing.SystemColors.Highlight
		Me.Button128.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom 
		Me.Button128.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button128.FlatAppearance.BorderColor = System.Drawing.Color.White 
		Me.Button128.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button128.ForeColor = System.Drawing.Color.White 
		Me.Button128.Location = New System.Drawing.Point(14, 30)
		Me.Button128.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.Button128.Name = "Button128"
		Me.Button128.Size = New System.Drawing.Size (58, 30)
		Me.Button128.TabIndex = 28
		Me.Button128.Text = "MUTE" 
		Me.Button128.UseVisualStyleBackColor = false
		Me.Label325.BackColor = System.Drawing.Color.FromArgb (CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
		Me.Label325.Location = New System.Drawing.Point(56, 115)
		Me.Label325.Margin = New System.Windows.Forms.Padding (0)
		Me.Label325.Name = "Label325"
		Me.Label325.Size = New System.Drawing.Size (17, 21)
		Me.Label325.TabIndex = 32
		Me.Label325.Text = "dB" 
		Me.Label325.TextAlign = System.Drawing.ContentAlignment.MiddleCenter 
		Me.GroupBox42.Controls.Add (Me.Label542)
		Me.GroupBox42.Controls.Add (Me.Panel96)
		Me.GroupBox42.Controls.Add (Me.Label543)
		Me.GroupBox42.Controls.Add (Me.Label544)
		Me.GroupBox42.Controls.Add (Me.Label545)
		Me.GroupBox42.Controls.Add (Me.Label546)
		Me.GroupBox42.Controls.Add (Me.Label547)
		Me.GroupBox42.Controls.Add (Me.Label548)
		Me.GroupBox42.Controls.Add (Me.Label549)
		Me.GroupBox42.Controls.Add (Me.Label550)
		Me.GroupBox42.Controls.Add (Me.Label551)
		Me.GroupBox42.Controls.Add (Me.Label552)
		Me.GroupBox42.Controls.Add (Me.Label553)
		Me.GroupBox42.Controls.Add (Me.Label554)
		Me.GroupBox42.Controls.Add (Me.Label555)
		Me.GroupBox42.Controls.Add (Me.Label556)
		Me.GroupBox42.Controls.Add (Me.Label557)
		Me.GroupBox42.Controls.Add (Me.Label558)
		Me.GroupBox42.Controls.Add (Me.Label3)
		Me.GroupBox42.Controls.Add (Me.PictureBox22)
		Me.GroupBox42.Location = New System.Drawing.Point(280, 272)
		Me.GroupBox42.Margin = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.GroupBox42.Name = "GroupBox42"
		Me.GroupBox42.Padding = New System.Windows.Forms.Padding (3, 2, 3, 2)
		Me.GroupBox42.Size = New System.Drawing.Size (91, 192)
		Me.GroupBox42.TabIndex = 85
		Me.GroupBox42.TabStop = false
		Me.GroupBox42.Visible = false
		Me.Label542.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label542.Location = New System.Drawing.Point(46, 153)
		Me.Label542.Name = "Label542"
		Me.Label542.Size = New System.Drawing.Size (28, 8)
		Me.Label542.TabIndex = 124
		Me.Panel96.BackgroundImage = My.Resources.Resources.allyuanjiao
		Me.Panel96.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch 
		Me.Panel96.Controls.Add (Me.Label372)
		Me.Panel96.Location = New System.Drawing.Point(9, 0)
		Me.Panel96.Name = "Panel96"
		Me.Panel96.Size = New System.Drawing.Size (73, 14)
		Me.Panel96.TabIndex = 102
		Me.Label372.BackColor = System.Drawing.Color.Transparent 
		Me.Label372.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
		Me.Label372.ForeColor = System.Drawing.Color.White 
		Me.Label372.Location = New System.Drawing.Point(0, 0)
		Me.Label372.Name = "Label372"
	End Sub

End Class
