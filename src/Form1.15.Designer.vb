Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.UsbWiFiSelect.ForeColor = System.Drawing.Color.White
        Me.UsbWiFiSelect.FormattingEnabled = True
        Me.UsbWiFiSelect.Items.AddRange(New Object() {"USB", "WiFi"})
        Me.UsbWiFiSelect.Location = New System.Drawing.Point(901, 386)
        Me.UsbWiFiSelect.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UsbWiFiSelect.Name = "UsbWiFiSelect"
        Me.UsbWiFiSelect.Size = New System.Drawing.Size(65, 20)
        Me.UsbWiFiSelect.TabIndex = 272
        '
        'Label657
        '
        Me.Label657.AutoSize = True
        Me.Label657.ForeColor = System.Drawing.Color.White
        Me.Label657.Location = New System.Drawing.Point(812, 390)
        Me.Label657.Name = "Label657"
        Me.Label657.Size = New System.Drawing.Size(95, 12)
        Me.Label657.TabIndex = 271
        Me.Label657.Text = "USB/WiFi Mode："
        Me.Label657.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DigitalSourceSelect
        '
        Me.DigitalSourceSelect.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.DigitalSourceSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DigitalSourceSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DigitalSourceSelect.ForeColor = System.Drawing.Color.White
        Me.DigitalSourceSelect.FormattingEnabled = True
        Me.DigitalSourceSelect.Items.AddRange(New Object() {"AES/EBU", "OTG"})
        Me.DigitalSourceSelect.Location = New System.Drawing.Point(215, 100)
        Me.DigitalSourceSelect.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DigitalSourceSelect.Name = "DigitalSourceSelect"
        Me.DigitalSourceSelect.Size = New System.Drawing.Size(65, 20)
        Me.DigitalSourceSelect.TabIndex = 270
        Me.DigitalSourceSelect.Visible = False
        '
        'Label656
        '
        Me.Label656.AutoSize = True
        Me.Label656.ForeColor = System.Drawing.Color.White
        Me.Label656.Location = New System.Drawing.Point(122, 102)
        Me.Label656.Name = "Label656"
        Me.Label656.Size = New System.Drawing.Size(101, 12)
        Me.Label656.TabIndex = 269
        Me.Label656.Text = "Digital Source："
        Me.Label656.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label656.Visible = False
        '
        'Button272
        '
        Me.Button272.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button272.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button272.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button272.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button272.ForeColor = System.Drawing.Color.White
        Me.Button272.Location = New System.Drawing.Point(893, 72)
        Me.Button272.Name = "Button272"
        Me.Button272.Size = New System.Drawing.Size(75, 23)
        Me.Button272.TabIndex = 268
        Me.Button272.Text = "CH12"
        Me.Button272.UseVisualStyleBackColor = False
        Me.Button272.Visible = False
        '
        'Button273
        '
        Me.Button273.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button273.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button273.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button273.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button273.ForeColor = System.Drawing.Color.White
        Me.Button273.Location = New System.Drawing.Point(819, 72)
        Me.Button273.Name = "Button273"
        Me.Button273.Size = New System.Drawing.Size(75, 23)
        Me.Button273.TabIndex = 267
        Me.Button273.Text = "CH11"
        Me.Button273.UseVisualStyleBackColor = False
        Me.Button273.Visible = False
        '
        'Button274
        '
        Me.Button274.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button274.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button274.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button274.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button274.ForeColor = System.Drawing.Color.White
        Me.Button274.Location = New System.Drawing.Point(745, 72)
        Me.Button274.Name = "Button274"
        Me.Button274.Size = New System.Drawing.Size(75, 23)
        Me.Button274.TabIndex = 266
        Me.Button274.Text = "CH10"
        Me.Button274.UseVisualStyleBackColor = False
        Me.Button274.Visible = False
        '
        'Button275
        '
        Me.Button275.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button275.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button275.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button275.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button275.ForeColor = System.Drawing.Color.White
        Me.Button275.Location = New System.Drawing.Point(671, 72)
        Me.Button275.Name = "Button275"
        Me.Button275.Size = New System.Drawing.Size(75, 23)
        Me.Button275.TabIndex = 265
        Me.Button275.Text = "CH9"
        Me.Button275.UseVisualStyleBackColor = False
        Me.Button275.Visible = False
        '
        'WiFiSNText
        '
        Me.WiFiSNText.Location = New System.Drawing.Point(881, 444)
        Me.WiFiSNText.Margin = New System.Windows.Forms.Padding(2)
        Me.WiFiSNText.MaxLength = 16
        Me.WiFiSNText.Name = "WiFiSNText"
        Me.WiFiSNText.Size = New System.Drawing.Size(108, 21)
        Me.WiFiSNText.TabIndex = 262
        Me.WiFiSNText.Text = "88888888"
        '
        'WiFiNameText
        '
        Me.WiFiNameText.Location = New System.Drawing.Point(881, 423)
        Me.WiFiNameText.Margin = New System.Windows.Forms.Padding(2)
        Me.WiFiNameText.MaxLength = 16
        Me.WiFiNameText.Name = "WiFiNameText"
        Me.WiFiNameText.Size = New System.Drawing.Size(108, 21)
        Me.WiFiNameText.TabIndex = 261
        Me.WiFiNameText.Text = "X8Pro"
        '
        'Label575
        '
        Me.Label575.AutoSize = True
        Me.Label575.ForeColor = System.Drawing.Color.White
        Me.Label575.Location = New System.Drawing.Point(823, 445)
        Me.Label575.Name = "Label575"
        Me.Label575.Size = New System.Drawing.Size(59, 12)
        Me.Label575.TabIndex = 260
        Me.Label575.Text = "Password:"
        Me.Label575.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label576
        '
        Me.Label576.AutoSize = True
        Me.Label576.ForeColor = System.Drawing.Color.White
        Me.Label576.Location = New System.Drawing.Point(817, 428)
        Me.Label576.Name = "Label576"
        Me.Label576.Size = New System.Drawing.Size(65, 12)
        Me.Label576.TabIndex = 259
        Me.Label576.Text = "WiFi Name:"
        Me.Label576.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sysWiFiChangeBt
        '
        Me.sysWiFiChangeBt.BackgroundImage = My.Resources.Resources.PreReset0
        Me.sysWiFiChangeBt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysWiFiChangeBt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysWiFiChangeBt.FlatAppearance.BorderSize = 0
        Me.sysWiFiChangeBt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysWiFiChangeBt.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysWiFiChangeBt.ForeColor = System.Drawing.Color.Black
        Me.sysWiFiChangeBt.Location = New System.Drawing.Point(883, 470)
        Me.sysWiFiChangeBt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysWiFiChangeBt.Name = "sysWiFiChangeBt"
        Me.sysWiFiChangeBt.Size = New System.Drawing.Size(100, 23)
        Me.sysWiFiChangeBt.TabIndex = 258
        Me.sysWiFiChangeBt.Text = "WiFi Change"
        Me.sysWiFiChangeBt.UseVisualStyleBackColor = False
        '
        'GroupBox56
        '
        Me.GroupBox56.Controls.Add(Me.sysSetPre16)
        Me.GroupBox56.Controls.Add(Me.sysSetPre13)
        Me.GroupBox56.Controls.Add(Me.sysSetPre14)
        Me.GroupBox56.Controls.Add(Me.sysSetPre15)
        Me.GroupBox56.Controls.Add(Me.sysSetPre7)
        Me.GroupBox56.Controls.Add(Me.sysSetPre8)
        Me.GroupBox56.Controls.Add(Me.sysSetPre10)
        Me.GroupBox56.Controls.Add(Me.sysSetPre11)
        Me.GroupBox56.Controls.Add(Me.sysSetPre12)
        Me.GroupBox56.Controls.Add(Me.sysSetPre5)
        Me.GroupBox56.Controls.Add(Me.sysSetPre6)
        Me.GroupBox56.ForeColor = System.Drawing.Color.White
        Me.GroupBox56.Location = New System.Drawing.Point(177, 464)
        Me.GroupBox56.Name = "GroupBox56"
        Me.GroupBox56.Size = New System.Drawing.Size(500, 52)
        Me.GroupBox56.TabIndex = 228
        Me.GroupBox56.TabStop = False
        Me.GroupBox56.Text = "自定义"
        '
        'sysSetPre16
        '
        Me.sysSetPre16.BackgroundImage = CType(resources.GetObject("sysSetPre16.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre16.ContextMenuStrip = Me.ReNameContextMenuStripPre16
        Me.sysSetPre16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre16.FlatAppearance.BorderSize = 0
        Me.sysSetPre16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre16.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre16.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre16.Location = New System.Drawing.Point(513, 50)
        Me.sysSetPre16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre16.Name = "sysSetPre16"
        Me.sysSetPre16.Size = New System.Drawing.Size(83, 23)
        Me.sysSetPre16.TabIndex = 141
        Me.sysSetPre16.Text = "用户预设12"
        Me.sysSetPre16.UseVisualStyleBackColor = False
        Me.sysSetPre16.Visible = False
        '
        'ReNameContextMenuStripPre16
        '
        Me.ReNameContextMenuStripPre16.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre16.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre16.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre16})
        Me.ReNameContextMenuStripPre16.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre16.ShowImageMargin = False
        Me.ReNameContextMenuStripPre16.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre16
        '
        Me.ReNamePre16.ForeColor = System.Drawing.Color.White
        Me.ReNamePre16.Name = "ReNamePre16"
        Me.ReNamePre16.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre16.Text = "重命名"
        '
        'sysSetPre13
        '
        Me.sysSetPre13.BackgroundImage = CType(resources.GetObject("sysSetPre13.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre13.ContextMenuStrip = Me.ReNameContextMenuStripPre13
        Me.sysSetPre13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre13.FlatAppearance.BorderSize = 0
        Me.sysSetPre13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre13.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre13.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre13.Location = New System.Drawing.Point(219, 50)
        Me.sysSetPre13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre13.Name = "sysSetPre13"
        Me.sysSetPre13.Size = New System.Drawing.Size(83, 23)
        Me.sysSetPre13.TabIndex = 138
        Me.sysSetPre13.Text = "用户预设9"
        Me.sysSetPre13.UseVisualStyleBackColor = False
        Me.sysSetPre13.Visible = False
        '
        'ReNameContextMenuStripPre13
        '
        Me.ReNameContextMenuStripPre13.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre13.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre13.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre13})
        Me.ReNameContextMenuStripPre13.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre13.ShowImageMargin = False
        Me.ReNameContextMenuStripPre13.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre13
        '
        Me.ReNamePre13.ForeColor = System.Drawing.Color.White
        Me.ReNamePre13.Name = "ReNamePre13"
        Me.ReNamePre13.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre13.Text = "重命名"
        '
        'sysSetPre14
        '
        Me.sysSetPre14.BackgroundImage = CType(resources.GetObject("sysSetPre14.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre14.ContextMenuStrip = Me.ReNameContextMenuStripPre14
        Me.sysSetPre14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre14.FlatAppearance.BorderSize = 0
        Me.sysSetPre14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre14.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre14.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre14.Location = New System.Drawing.Point(316, 50)
        Me.sysSetPre14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre14.Name = "sysSetPre14"
        Me.sysSetPre14.Size = New System.Drawing.Size(83, 23)
        Me.sysSetPre14.TabIndex = 139
        Me.sysSetPre14.Text = "用户预设10"
        Me.sysSetPre14.UseVisualStyleBackColor = False
        Me.sysSetPre14.Visible = False
        '
        'ReNameContextMenuStripPre14
        '
        Me.ReNameContextMenuStripPre14.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre14.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre14.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre14})
        Me.ReNameContextMenuStripPre14.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre14.ShowImageMargin = False
        Me.ReNameContextMenuStripPre14.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre14
        '
        Me.ReNamePre14.ForeColor = System.Drawing.Color.White
        Me.ReNamePre14.Name = "ReNamePre14"
        Me.ReNamePre14.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre14.Text = "重命名"
        '
        'sysSetPre15
        '
        Me.sysSetPre15.BackgroundImage = CType(resources.GetObject("sysSetPre15.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre15.ContextMenuStrip = Me.ReNameContextMenuStripPre15
        Me.sysSetPre15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre15.FlatAppearance.BorderSize = 0
        Me.sysSetPre15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre15.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre15.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre15.Location = New System.Drawing.Point(414, 50)
        Me.sysSetPre15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre15.Name = "sysSetPre15"
        Me.sysSetPre15.Size = New System.Drawing.Size(83, 23)
        Me.sysSetPre15.TabIndex = 140
        Me.sysSetPre15.Text = "用户预设11"
        Me.sysSetPre15.UseVisualStyleBackColor = False
        Me.sysSetPre15.Visible = False
        '
        'ReNameContextMenuStripPre15
        '
        Me.ReNameContextMenuStripPre15.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre15.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre15.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre15})
        Me.ReNameContextMenuStripPre15.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre15.ShowImageMargin = False
        Me.ReNameContextMenuStripPre15.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre15
        '
        Me.ReNamePre15.ForeColor = System.Drawing.Color.White
        Me.ReNamePre15.Name = "ReNamePre15"
        Me.ReNamePre15.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre15.Text = "重命名"
        '
        'sysSetPre7
        '
        Me.sysSetPre7.BackgroundImage = CType(resources.GetObject("sysSetPre7.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre7.ContextMenuStrip = Me.ReNameContextMenuStripPre7
        Me.sysSetPre7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre7.FlatAppearance.BorderSize = 0
        Me.sysSetPre7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre7.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre7.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre7.Location = New System.Drawing.Point(261, 18)
        Me.sysSetPre7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre7.Name = "sysSetPre7"
        Me.sysSetPre7.Size = New System.Drawing.Size(100, 23)
        Me.sysSetPre7.TabIndex = 135
        Me.sysSetPre7.Text = "用户预设3"
        Me.sysSetPre7.UseVisualStyleBackColor = False
        '
        'ReNameContextMenuStripPre7
        '
        Me.ReNameContextMenuStripPre7.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre7.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre7.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre7})
        Me.ReNameContextMenuStripPre7.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre7.ShowImageMargin = False
        Me.ReNameContextMenuStripPre7.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre7
        '
        Me.ReNamePre7.ForeColor = System.Drawing.Color.White
        Me.ReNamePre7.Name = "ReNamePre7"
        Me.ReNamePre7.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre7.Text = "重命名"
        '
        'sysSetPre8
        '
        Me.sysSetPre8.BackgroundImage = CType(resources.GetObject("sysSetPre8.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre8.ContextMenuStrip = Me.ReNameContextMenuStripPre8
        Me.sysSetPre8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre8.FlatAppearance.BorderSize = 0
        Me.sysSetPre8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre8.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre8.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre8.Location = New System.Drawing.Point(381, 18)
        Me.sysSetPre8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre8.Name = "sysSetPre8"
        Me.sysSetPre8.Size = New System.Drawing.Size(100, 23)
        Me.sysSetPre8.TabIndex = 136
        Me.sysSetPre8.Text = "用户预设4"
        Me.sysSetPre8.UseVisualStyleBackColor = False
        '
        'ReNameContextMenuStripPre8
        '
        Me.ReNameContextMenuStripPre8.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre8.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre8.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre8})
        Me.ReNameContextMenuStripPre8.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre8.ShowImageMargin = False
        Me.ReNameContextMenuStripPre8.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre8
        '
        Me.ReNamePre8.ForeColor = System.Drawing.Color.White
        Me.ReNamePre8.Name = "ReNamePre8"
        Me.ReNamePre8.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre8.Text = "重命名"
        '
        'sysSetPre10
        '
        Me.sysSetPre10.BackgroundImage = CType(resources.GetObject("sysSetPre10.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre10.ContextMenuStrip = Me.ReNameContextMenuStripPre10
        Me.sysSetPre10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre10.FlatAppearance.BorderSize = 0
        Me.sysSetPre10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre10.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre10.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre10.Location = New System.Drawing.Point(513, 17)
        Me.sysSetPre10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre10.Name = "sysSetPre10"
        Me.sysSetPre10.Size = New System.Drawing.Size(83, 23)
        Me.sysSetPre10.TabIndex = 132
        Me.sysSetPre10.Text = "用户预设6"
        Me.sysSetPre10.UseVisualStyleBackColor = False
        Me.sysSetPre10.Visible = False
        '
        'ReNameContextMenuStripPre10
        '
        Me.ReNameContextMenuStripPre10.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre10.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre10.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre10})
        Me.ReNameContextMenuStripPre10.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre10.ShowImageMargin = False
        Me.ReNameContextMenuStripPre10.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre10
        '
        Me.ReNamePre10.ForeColor = System.Drawing.Color.White
        Me.ReNamePre10.Name = "ReNamePre10"
        Me.ReNamePre10.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre10.Text = "重命名"
        '
        'sysSetPre11
        '
        Me.sysSetPre11.BackgroundImage = CType(resources.GetObject("sysSetPre11.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre11.ContextMenuStrip = Me.ReNameContextMenuStripPre11
        Me.sysSetPre11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre11.FlatAppearance.BorderSize = 0
        Me.sysSetPre11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre11.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre11.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre11.Location = New System.Drawing.Point(21, 50)
        Me.sysSetPre11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre11.Name = "sysSetPre11"
        Me.sysSetPre11.Size = New System.Drawing.Size(83, 23)
        Me.sysSetPre11.TabIndex = 133
        Me.sysSetPre11.Text = "用户预设7"
        Me.sysSetPre11.UseVisualStyleBackColor = False
        Me.sysSetPre11.Visible = False
        '
        'ReNameContextMenuStripPre11
        '
        Me.ReNameContextMenuStripPre11.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre11.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre11.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre11})
        Me.ReNameContextMenuStripPre11.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre11.ShowImageMargin = False
        Me.ReNameContextMenuStripPre11.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre11
        '
        Me.ReNamePre11.ForeColor = System.Drawing.Color.White
        Me.ReNamePre11.Name = "ReNamePre11"
        Me.ReNamePre11.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre11.Text = "重命名"
        '
        'sysSetPre12
        '
        Me.sysSetPre12.BackgroundImage = CType(resources.GetObject("sysSetPre12.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre12.ContextMenuStrip = Me.ReNameContextMenuStripPre12
        Me.sysSetPre12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre12.FlatAppearance.BorderSize = 0
        Me.sysSetPre12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre12.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre12.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre12.Location = New System.Drawing.Point(120, 50)
        Me.sysSetPre12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre12.Name = "sysSetPre12"
        Me.sysSetPre12.Size = New System.Drawing.Size(83, 23)
        Me.sysSetPre12.TabIndex = 134
        Me.sysSetPre12.Text = "用户预设8"
        Me.sysSetPre12.UseVisualStyleBackColor = False
        Me.sysSetPre12.Visible = False
        '
        'ReNameContextMenuStripPre12
        '
        Me.ReNameContextMenuStripPre12.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre12.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre12.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre12})
        Me.ReNameContextMenuStripPre12.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre12.ShowImageMargin = False
        Me.ReNameContextMenuStripPre12.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre12
        '
        Me.ReNamePre12.ForeColor = System.Drawing.Color.White
        Me.ReNamePre12.Name = "ReNamePre12"
        Me.ReNamePre12.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre12.Text = "重命名"
        '
        'sysSetPre5
        '
        Me.sysSetPre5.BackgroundImage = CType(resources.GetObject("sysSetPre5.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre5.ContextMenuStrip = Me.ReNameContextMenuStripPre5
        Me.sysSetPre5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre5.FlatAppearance.BorderSize = 0
        Me.sysSetPre5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre5.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre5.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre5.Location = New System.Drawing.Point(21, 18)
        Me.sysSetPre5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre5.Name = "sysSetPre5"
        Me.sysSetPre5.Size = New System.Drawing.Size(100, 23)
        Me.sysSetPre5.TabIndex = 130
        Me.sysSetPre5.Text = "用户预设1"
        Me.sysSetPre5.UseVisualStyleBackColor = False
        '
        'ReNameContextMenuStripPre5
        '
        Me.ReNameContextMenuStripPre5.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre5.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre5})
        Me.ReNameContextMenuStripPre5.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre5.ShowImageMargin = False
        Me.ReNameContextMenuStripPre5.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre5
        '
        Me.ReNamePre5.ForeColor = System.Drawing.Color.White
        Me.ReNamePre5.Name = "ReNamePre5"
        Me.ReNamePre5.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre5.Text = "重命名"
        '
        'sysSetPre6
        '
        Me.sysSetPre6.BackgroundImage = CType(resources.GetObject("sysSetPre6.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre6.ContextMenuStrip = Me.ReNameContextMenuStripPre6
        Me.sysSetPre6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre6.FlatAppearance.BorderSize = 0
        Me.sysSetPre6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre6.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre6.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre6.Location = New System.Drawing.Point(141, 18)
        Me.sysSetPre6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre6.Name = "sysSetPre6"
        Me.sysSetPre6.Size = New System.Drawing.Size(100, 23)
        Me.sysSetPre6.TabIndex = 131
        Me.sysSetPre6.Text = "用户预设2"
        Me.sysSetPre6.UseVisualStyleBackColor = False
        '
        'ReNameContextMenuStripPre6
        '
        Me.ReNameContextMenuStripPre6.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre6.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre6})
        Me.ReNameContextMenuStripPre6.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre6.ShowImageMargin = False
        Me.ReNameContextMenuStripPre6.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre6
        '
        Me.ReNamePre6.ForeColor = System.Drawing.Color.White
        Me.ReNamePre6.Name = "ReNamePre6"
        Me.ReNamePre6.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre6.Text = "重命名"
        '
        'TimerV
        '
        Me.TimerV.Interval = 10
        '
        'PowerBt
        '
        Me.PowerBt.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PowerBt.BackgroundImage = My.Resources.Resources.PowerRed
        Me.PowerBt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PowerBt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PowerBt.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PowerBt.FlatAppearance.BorderSize = 0
        Me.PowerBt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PowerBt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PowerBt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PowerBt.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.PowerBt.ForeColor = System.Drawing.Color.Black
        Me.PowerBt.Location = New System.Drawing.Point(724, 438)
        Me.PowerBt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PowerBt.Name = "PowerBt"
        Me.PowerBt.Size = New System.Drawing.Size(60, 60)
        Me.PowerBt.TabIndex = 244
        Me.PowerBt.UseVisualStyleBackColor = False
        '
        'sysLockBt
        '
        Me.sysLockBt.BackgroundImage = My.Resources.Resources.PreReset0
        Me.sysLockBt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.sysLockBt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysLockBt.FlatAppearance.BorderSize = 0
        Me.sysLockBt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysLockBt.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysLockBt.ForeColor = System.Drawing.Color.Black
        Me.sysLockBt.Location = New System.Drawing.Point(64, 435)
        Me.sysLockBt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysLockBt.Name = "sysLockBt"
        Me.sysLockBt.Size = New System.Drawing.Size(75, 23)
        Me.sysLockBt.TabIndex = 243
        Me.sysLockBt.Text = "Lock"
        Me.sysLockBt.UseVisualStyleBackColor = False
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button71.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button71.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button71.ForeColor = System.Drawing.Color.White
        Me.Button71.Location = New System.Drawing.Point(893, 46)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(75, 23)
        Me.Button71.TabIndex = 238
        Me.Button71.Text = "Output CH4"
        Me.Button71.UseVisualStyleBackColor = False
        Me.Button71.Visible = False
        '
        'Button72
        '
        Me.Button72.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button72.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button72.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button72.ForeColor = System.Drawing.Color.White
        Me.Button72.Location = New System.Drawing.Point(819, 46)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(75, 23)
        Me.Button72.TabIndex = 237
        Me.Button72.Text = "Output CH3"
        Me.Button72.UseVisualStyleBackColor = False
        Me.Button72.Visible = False
        '
        'Button73
        '
        Me.Button73.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button73.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button73.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button73.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button73.ForeColor = System.Drawing.Color.White
        Me.Button73.Location = New System.Drawing.Point(745, 46)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(75, 23)
        Me.Button73.TabIndex = 236
        Me.Button73.Text = "Output CH2"
        Me.Button73.UseVisualStyleBackColor = False
        Me.Button73.Visible = False
        '
        'Button74
        '
        Me.Button74.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button74.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button74.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button74.ForeColor = System.Drawing.Color.White
        Me.Button74.Location = New System.Drawing.Point(671, 46)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(75, 23)
        Me.Button74.TabIndex = 235
        Me.Button74.Text = "Out LF"
        Me.Button74.UseVisualStyleBackColor = False
        Me.Button74.Visible = False
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Location = New System.Drawing.Point(578, 51)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(101, 12)
        Me.Label62.TabIndex = 234
        Me.Label62.Text = "Output同步设置："
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label62.Visible = False
        '
        'sysResetBt
        '
        Me.sysResetBt.BackgroundImage = My.Resources.Resources.PreReset0
        Me.sysResetBt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysResetBt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysResetBt.FlatAppearance.BorderSize = 0
        Me.sysResetBt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysResetBt.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysResetBt.ForeColor = System.Drawing.Color.Black
        Me.sysResetBt.Location = New System.Drawing.Point(64, 477)
        Me.sysResetBt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysResetBt.Name = "sysResetBt"
        Me.sysResetBt.Size = New System.Drawing.Size(75, 23)
        Me.sysResetBt.TabIndex = 227
        Me.sysResetBt.Text = "复位"
        Me.sysResetBt.UseVisualStyleBackColor = False
        '
        'Button70
        '
        Me.Button70.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button70.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button70.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button70.ForeColor = System.Drawing.Color.White
        Me.Button70.Location = New System.Drawing.Point(504, 46)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(70, 23)
        Me.Button70.TabIndex = 233
        Me.Button70.Text = "Out HF"
        Me.Button70.UseVisualStyleBackColor = False
        Me.Button70.Visible = False
        '
        'Button69
        '
        Me.Button69.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button69.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button69.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button69.ForeColor = System.Drawing.Color.White
        Me.Button69.Location = New System.Drawing.Point(435, 46)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(70, 23)
        Me.Button69.TabIndex = 232
        Me.Button69.Text = "Input CH3"
        Me.Button69.UseVisualStyleBackColor = False
        Me.Button69.Visible = False
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button68.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button68.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button68.ForeColor = System.Drawing.Color.White
        Me.Button68.Location = New System.Drawing.Point(366, 46)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(70, 23)
        Me.Button68.TabIndex = 231
        Me.Button68.Text = "Digital L"
        Me.Button68.UseVisualStyleBackColor = False
        Me.Button68.Visible = False
        '
        'Button67
        '
        Me.Button67.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button67.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button67.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button67.ForeColor = System.Drawing.Color.White
        Me.Button67.Location = New System.Drawing.Point(297, 46)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(70, 23)
        Me.Button67.TabIndex = 230
        Me.Button67.Text = "Analog"
        Me.Button67.UseVisualStyleBackColor = False
        Me.Button67.Visible = False
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Location = New System.Drawing.Point(210, 51)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(95, 12)
        Me.Label60.TabIndex = 229
        Me.Label60.Text = "Input同步设置："
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label60.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImage = My.Resources.Resources.HF_MF_LF_AUX_OUTPUT
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Location = New System.Drawing.Point(38, 312)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(79, 29)
        Me.Panel1.TabIndex = 226
        Me.Panel1.Visible = False
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(79, 29)
        Me.Label15.TabIndex = 55
        Me.Label15.Text = "Input" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CH4"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BackgroundImage = My.Resources.Resources.HF_MF_LF_AUX_OUTPUT
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Location = New System.Drawing.Point(38, 257)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(79, 29)
        Me.Panel2.TabIndex = 225
        Me.Panel2.Visible = False
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(79, 29)
        Me.Label16.TabIndex = 55
        Me.Label16.Text = "Input" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CH3"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.BackgroundImage = My.Resources.Resources.HF_MF_LF_AUX_OUTPUT
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.Controls.Add(Me.Label51)
        Me.Panel4.Location = New System.Drawing.Point(38, 202)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(79, 29)
        Me.Panel4.TabIndex = 224
        Me.Panel4.Visible = False
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(2, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(79, 29)
        Me.Label51.TabIndex = 65
        Me.Label51.Text = "Input" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CH2"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.BackgroundImage = My.Resources.Resources.HF_MF_LF_AUX_OUTPUT
        Me.Panel6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel6.Controls.Add(Me.Label52)
        Me.Panel6.Location = New System.Drawing.Point(38, 147)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(79, 29)
        Me.Panel6.TabIndex = 223
        Me.Panel6.Visible = False
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(2, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(79, 29)
        Me.Label52.TabIndex = 55
        Me.Label52.Text = "Input" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CH1"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Black
        Me.Label53.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Red
        Me.Label53.Location = New System.Drawing.Point(38, 326)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(79, 14)
        Me.Label53.TabIndex = 220
        Me.Label53.Text = "AUXoutput"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label53.Visible = False
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Black
        Me.Label55.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Red
        Me.Label55.Location = New System.Drawing.Point(38, 216)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(79, 14)
        Me.Label55.TabIndex = 222
        Me.Label55.Text = "MFoutput"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label55.Visible = False
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Black
        Me.Label56.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Red
        Me.Label56.Location = New System.Drawing.Point(38, 272)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(79, 14)
        Me.Label56.TabIndex = 219
        Me.Label56.Text = "HFoutput"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label56.Visible = False
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Black
        Me.Label57.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Red
        Me.Label57.Location = New System.Drawing.Point(38, 161)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(79, 14)
        Me.Label57.TabIndex = 221
        Me.Label57.Text = "LFoutput"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label57.Visible = False
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(658, 102)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(75, 20)
        Me.Label18.TabIndex = 218
        Me.Label18.Text = "OUTPUT"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label18.Visible = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(236, 102)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(75, 20)
        Me.Label17.TabIndex = 217
        Me.Label17.Text = "INPUT"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label17.Visible = False
        '
        'Button62
        '
        Me.Button62.BackgroundImage = CType(resources.GetObject("Button62.BackgroundImage"), System.Drawing.Image)
        Me.Button62.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button62.FlatAppearance.BorderSize = 0
        Me.Button62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button62.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button62.ForeColor = System.Drawing.Color.Black
        Me.Button62.Location = New System.Drawing.Point(777, 311)
        Me.Button62.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(71, 29)
        Me.Button62.TabIndex = 214
        Me.Button62.Text = "Limiter"
        Me.Button62.UseVisualStyleBackColor = False
        Me.Button62.Visible = False
        '
        'Button63
        '
        Me.Button63.BackgroundImage = CType(resources.GetObject("Button63.BackgroundImage"), System.Drawing.Image)
        Me.Button63.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button63.FlatAppearance.BorderSize = 0
        Me.Button63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button63.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button63.ForeColor = System.Drawing.Color.Black
        Me.Button63.Location = New System.Drawing.Point(704, 311)
        Me.Button63.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(50, 29)
        Me.Button63.TabIndex = 213
        Me.Button63.Text = "PEQ"
        Me.Button63.UseVisualStyleBackColor = False
        Me.Button63.Visible = False
        '
        'Button60
        '
        Me.Button60.BackgroundImage = My.Resources.Resources.PEQXoverDelayGain0
        Me.Button60.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button60.FlatAppearance.BorderSize = 0
        Me.Button60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button60.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button60.ForeColor = System.Drawing.Color.Black
        Me.Button60.Location = New System.Drawing.Point(622, 311)
        Me.Button60.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(57, 29)
        Me.Button60.TabIndex = 212
        Me.Button60.Text = "Delay"
        Me.Button60.UseVisualStyleBackColor = False
        Me.Button60.Visible = False
        '
        'Button61
        '
        Me.Button61.BackgroundImage = CType(resources.GetObject("Button61.BackgroundImage"), System.Drawing.Image)
        Me.Button61.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button61.FlatAppearance.BorderSize = 0
        Me.Button61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button61.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button61.ForeColor = System.Drawing.Color.Black
        Me.Button61.Location = New System.Drawing.Point(547, 311)
        Me.Button61.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(50, 29)
        Me.Button61.TabIndex = 211
        Me.Button61.Text = "Gain"
        Me.Button61.UseVisualStyleBackColor = False
        Me.Button61.Visible = False
        '
        'Button58
        '
        Me.Button58.BackgroundImage = My.Resources.Resources.PEQXoverDelayGain0
        Me.Button58.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button58.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button58.FlatAppearance.BorderSize = 0
        Me.Button58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button58.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button58.ForeColor = System.Drawing.Color.Black
        Me.Button58.Location = New System.Drawing.Point(622, 257)
        Me.Button58.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(57, 29)
        Me.Button58.TabIndex = 210
        Me.Button58.Text = "Delay"
        Me.Button58.UseVisualStyleBackColor = False
        Me.Button58.Visible = False
        '
        'Button59
        '
        Me.Button59.BackgroundImage = CType(resources.GetObject("Button59.BackgroundImage"), System.Drawing.Image)
        Me.Button59.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button59.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button59.FlatAppearance.BorderSize = 0
        Me.Button59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button59.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button59.ForeColor = System.Drawing.Color.Black
        Me.Button59.Location = New System.Drawing.Point(547, 257)
        Me.Button59.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(50, 29)
        Me.Button59.TabIndex = 209
        Me.Button59.Text = "Gain"
        Me.Button59.UseVisualStyleBackColor = False
        Me.Button59.Visible = False
        '
        'Button55
        '
        Me.Button55.BackgroundImage = My.Resources.Resources.PEQXoverDelayGain0
        Me.Button55.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button55.FlatAppearance.BorderSize = 0
        Me.Button55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button55.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button55.ForeColor = System.Drawing.Color.Black
        Me.Button55.Location = New System.Drawing.Point(622, 201)
        Me.Button55.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(57, 29)
        Me.Button55.TabIndex = 208
        Me.Button55.Text = "Delay"
        Me.Button55.UseVisualStyleBackColor = False
        Me.Button55.Visible = False
        '
        'Button56
        '
        Me.Button56.BackgroundImage = CType(resources.GetObject("Button56.BackgroundImage"), System.Drawing.Image)
        Me.Button56.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button56.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button56.FlatAppearance.BorderSize = 0
        Me.Button56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button56.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button56.ForeColor = System.Drawing.Color.Black
        Me.Button56.Location = New System.Drawing.Point(547, 201)
        Me.Button56.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(50, 29)
        Me.Button56.TabIndex = 207
        Me.Button56.Text = "Gain"
        Me.Button56.UseVisualStyleBackColor = False
        Me.Button56.Visible = False
        '
        'Button52
        '
        Me.Button52.BackgroundImage = My.Resources.Resources.PEQXoverDelayGain0
        Me.Button52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button52.FlatAppearance.BorderSize = 0
        Me.Button52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button52.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button52.ForeColor = System.Drawing.Color.Black
        Me.Button52.Location = New System.Drawing.Point(246, 311)
        Me.Button52.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(57, 29)
        Me.Button52.TabIndex = 206
        Me.Button52.Text = "Delay"
        Me.Button52.UseVisualStyleBackColor = False
        Me.Button52.Visible = False
        '
        'Button53
        '
        Me.Button53.BackgroundImage = CType(resources.GetObject("Button53.BackgroundImage"), System.Drawing.Image)
        Me.Button53.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button53.FlatAppearance.BorderSize = 0
        Me.Button53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button53.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button53.ForeColor = System.Drawing.Color.Black
        Me.Button53.Location = New System.Drawing.Point(158, 311)
        Me.Button53.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(50, 29)
        Me.Button53.TabIndex = 205
        Me.Button53.Text = "Gain"
        Me.Button53.UseVisualStyleBackColor = False
        Me.Button53.Visible = False
        '
        'Button54
        '
        Me.Button54.BackgroundImage = CType(resources.GetObject("Button54.BackgroundImage"), System.Drawing.Image)
        Me.Button54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button54.FlatAppearance.BorderSize = 0
        Me.Button54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button54.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button54.ForeColor = System.Drawing.Color.Black
        Me.Button54.Location = New System.Drawing.Point(338, 311)
        Me.Button54.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(50, 29)
        Me.Button54.TabIndex = 204
        Me.Button54.Text = "PEQ"
        Me.Button54.UseVisualStyleBackColor = False
        Me.Button54.Visible = False
        '
        'Button49
        '
        Me.Button49.BackgroundImage = My.Resources.Resources.PEQXoverDelayGain0
        Me.Button49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button49.FlatAppearance.BorderSize = 0
        Me.Button49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button49.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button49.ForeColor = System.Drawing.Color.Black
        Me.Button49.Location = New System.Drawing.Point(246, 257)
        Me.Button49.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(57, 29)
        Me.Button49.TabIndex = 203
        Me.Button49.Text = "Delay"
        Me.Button49.UseVisualStyleBackColor = False
        Me.Button49.Visible = False
        '
        'Button50
        '
        Me.Button50.BackgroundImage = CType(resources.GetObject("Button50.BackgroundImage"), System.Drawing.Image)
        Me.Button50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button50.FlatAppearance.BorderSize = 0
        Me.Button50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button50.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button50.ForeColor = System.Drawing.Color.Black
        Me.Button50.Location = New System.Drawing.Point(158, 257)
        Me.Button50.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(50, 29)
        Me.Button50.TabIndex = 202
        Me.Button50.Text = "Gain"
        Me.Button50.UseVisualStyleBackColor = False
        Me.Button50.Visible = False
        '
        'Button51
        '
        Me.Button51.BackgroundImage = CType(resources.GetObject("Button51.BackgroundImage"), System.Drawing.Image)
        Me.Button51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button51.FlatAppearance.BorderSize = 0
        Me.Button51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button51.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button51.ForeColor = System.Drawing.Color.Black
        Me.Button51.Location = New System.Drawing.Point(338, 257)
        Me.Button51.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(50, 29)
        Me.Button51.TabIndex = 201
        Me.Button51.Text = "PEQ"
        Me.Button51.UseVisualStyleBackColor = False
        Me.Button51.Visible = False
        '
        'Button43
        '
        Me.Button43.BackgroundImage = My.Resources.Resources.PEQXoverDelayGain0
        Me.Button43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button43.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button43.FlatAppearance.BorderSize = 0
        Me.Button43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button43.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button43.ForeColor = System.Drawing.Color.Black
        Me.Button43.Location = New System.Drawing.Point(246, 201)
        Me.Button43.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(57, 29)
        Me.Button43.TabIndex = 200
        Me.Button43.Text = "Delay"
        Me.Button43.UseVisualStyleBackColor = False
        Me.Button43.Visible = False
        '
        'Button46
        '
        Me.Button46.BackgroundImage = CType(resources.GetObject("Button46.BackgroundImage"), System.Drawing.Image)
        Me.Button46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button46.FlatAppearance.BorderSize = 0
        Me.Button46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button46.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button46.ForeColor = System.Drawing.Color.Black
        Me.Button46.Location = New System.Drawing.Point(158, 201)
        Me.Button46.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(50, 29)
        Me.Button46.TabIndex = 199
        Me.Button46.Text = "Gain"
        Me.Button46.UseVisualStyleBackColor = False
        Me.Button46.Visible = False
        '
        'Button47
        '
        Me.Button47.BackgroundImage = CType(resources.GetObject("Button47.BackgroundImage"), System.Drawing.Image)
        Me.Button47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button47.FlatAppearance.BorderSize = 0
        Me.Button47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button47.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button47.ForeColor = System.Drawing.Color.Black
        Me.Button47.Location = New System.Drawing.Point(338, 201)
        Me.Button47.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(50, 29)
        Me.Button47.TabIndex = 198
        Me.Button47.Text = "PEQ"
        Me.Button47.UseVisualStyleBackColor = False
        Me.Button47.Visible = False
        '
        'Button40
        '
        Me.Button40.BackgroundImage = My.Resources.Resources.PEQXoverDelayGain0
        Me.Button40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button40.FlatAppearance.BorderSize = 0
        Me.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button40.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button40.ForeColor = System.Drawing.Color.Black
        Me.Button40.Location = New System.Drawing.Point(622, 147)
        Me.Button40.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(57, 29)
        Me.Button40.TabIndex = 197
        Me.Button40.Text = "Delay"
        Me.Button40.UseVisualStyleBackColor = False
        Me.Button40.Visible = False
        '
        'Button42
        '
        Me.Button42.BackgroundImage = CType(resources.GetObject("Button42.BackgroundImage"), System.Drawing.Image)
        Me.Button42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
    End Sub

End Class
