Imports InTheHand.Net
Imports InTheHand.Net.Sockets
Imports InTheHand.Net.Bluetooth

Imports System.Timers
Imports System.Array
Imports System.Math
Imports System.Collections.Generic
Imports System.Drawing.Imaging
Imports System.Security.Permissions
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Runtime.InteropServices.Marshal
Imports Microsoft.Win32
Imports System.Drawing.Drawing2D
Imports System.Globalization.CultureInfo
Imports System.Threading.Thread

Imports CSDeviceIOLib
Imports CSDeviceIOLib.CSDeviceIOHid
Imports System.Diagnostics.FileVersionInfo

Partial Public Class Form1

    Inherits Form




    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()

        Me.NumericUpDown165.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown165.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown165.Name = "NumericUpDown165"
        Me.NumericUpDown165.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown165.TabIndex = 25
        Me.NumericUpDown165.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown165.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        '
        'NumericUpDown166
        '
        Me.NumericUpDown166.DecimalPlaces = 1
        Me.NumericUpDown166.Location = New System.Drawing.Point(58, 25)
        Me.NumericUpDown166.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown166.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown166.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown166.Name = "NumericUpDown166"
        Me.NumericUpDown166.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown166.TabIndex = 24
        Me.NumericUpDown166.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown166.Value = New Decimal(New Integer() {114, 0, 0, 0})

        Me.NumericUpDown167.DecimalPlaces = 1
        Me.NumericUpDown167.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown167.Location = New System.Drawing.Point(217, 4)
        Me.NumericUpDown167.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown167.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.NumericUpDown167.Minimum = New Decimal(New Integer() {18, 0, 0, -2147483648})
        Me.NumericUpDown167.Name = "NumericUpDown167"
        Me.NumericUpDown167.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown167.TabIndex = 20
        Me.NumericUpDown167.Tag = ""
        Me.NumericUpDown167.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown168
        '
        Me.NumericUpDown168.DecimalPlaces = 1
        Me.NumericUpDown168.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown168.Location = New System.Drawing.Point(217, 109)
        Me.NumericUpDown168.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown168.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.NumericUpDown168.Minimum = New Decimal(New Integer() {18, 0, 0, -2147483648})
        Me.NumericUpDown168.Name = "NumericUpDown168"
        Me.NumericUpDown168.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown168.TabIndex = 46
        Me.NumericUpDown168.Tag = ""
        Me.NumericUpDown168.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button118
        '
        Me.Button118.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button118.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button118.Location = New System.Drawing.Point(106, 152)
        Me.Button118.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(113, 23)
        Me.Button118.TabIndex = 21
        Me.Button118.Text = "复位所有均衡"
        Me.Button118.UseVisualStyleBackColor = False
        '
        'Label316
        '
        Me.Label316.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label316.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label316.ForeColor = System.Drawing.Color.White
        Me.Label316.Location = New System.Drawing.Point(98, 0)
        Me.Label316.Margin = New System.Windows.Forms.Padding(0)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(78, 20)
        Me.Label316.TabIndex = 49
        Me.Label316.Text = "中心频率(Hz)"
        Me.Label316.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label317
        '
        Me.Label317.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label317.ForeColor = System.Drawing.Color.White
        Me.Label317.Location = New System.Drawing.Point(179, 0)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(75, 20)
        Me.Label317.TabIndex = 50
        Me.Label317.Text = "Q值"
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label318
        '
        Me.Label318.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label318.ForeColor = System.Drawing.Color.White
        Me.Label318.Location = New System.Drawing.Point(257, 0)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(75, 20)
        Me.Label318.TabIndex = 51
        Me.Label318.Text = "增益(dB)"
        Me.Label318.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.ComboBox8)
        Me.GroupBox35.Controls.Add(Me.ComboBox7)
        Me.GroupBox35.Controls.Add(Me.NumericUpDown169)
        Me.GroupBox35.Controls.Add(Me.Label319)
        Me.GroupBox35.Controls.Add(Me.NumericUpDown170)
        Me.GroupBox35.Controls.Add(Me.Label320)
        Me.GroupBox35.Location = New System.Drawing.Point(119, 357)
        Me.GroupBox35.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox35.Size = New System.Drawing.Size(161, 180)
        Me.GroupBox35.TabIndex = 65
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Visible = False
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"Bypass", "1stOrder 6dB", "Bessel 12dB", "Butterworth 12dB", "Link/Riley 12dB", "Bessel 18dB", "Butterworth 18dB", "Bessel 24dB", "Butterworth 24dB", "Link/Riley 24dB", "Bessel 36dB", "Butterworth 36dB", "Link/Riley 36dB", "Bessel 48dB", "Butterworth 48dB", "Link/Riley 48dB"})
        Me.ComboBox8.Location = New System.Drawing.Point(39, 152)
        Me.ComboBox8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(106, 20)
        Me.ComboBox8.TabIndex = 65
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"Bypass", "1stOrder 6dB", "Bessel 12dB", "Butterworth 12dB", "Link/Riley 12dB", "Bessel 18dB", "Butterworth 18dB", "Bessel 24dB", "Butterworth 24dB", "Link/Riley 24dB", "Bessel 36dB", "Butterworth 36dB", "Link/Riley 36dB", "Bessel 48dB", "Butterworth 48dB", "Link/Riley 48dB"})
        Me.ComboBox7.Location = New System.Drawing.Point(39, 61)
        Me.ComboBox7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(106, 20)
        Me.ComboBox7.TabIndex = 64
        '
        'NumericUpDown169
        '
        Me.NumericUpDown169.DecimalPlaces = 1
        Me.NumericUpDown169.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDown169.Location = New System.Drawing.Point(39, 120)
        Me.NumericUpDown169.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown169.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown169.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown169.Name = "NumericUpDown169"
        Me.NumericUpDown169.Size = New System.Drawing.Size(106, 21)
        Me.NumericUpDown169.TabIndex = 61
        Me.NumericUpDown169.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown169.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        '
        'Label319
        '
        Me.Label319.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label319.ForeColor = System.Drawing.Color.White
        Me.Label319.Location = New System.Drawing.Point(16, 91)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(129, 20)
        Me.Label319.TabIndex = 59
        Me.Label319.Text = "低通(高切)"
        Me.Label319.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown170
        '
        Me.NumericUpDown170.DecimalPlaces = 1
        Me.NumericUpDown170.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDown170.Location = New System.Drawing.Point(39, 29)
        Me.NumericUpDown170.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown170.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown170.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown170.Name = "NumericUpDown170"
        Me.NumericUpDown170.Size = New System.Drawing.Size(106, 21)
        Me.NumericUpDown170.TabIndex = 58
        Me.NumericUpDown170.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown170.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label320
        '
        Me.Label320.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label320.ForeColor = System.Drawing.Color.White
        Me.Label320.Location = New System.Drawing.Point(16, 0)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(129, 20)
        Me.Label320.TabIndex = 28
        Me.Label320.Text = "高通(低切)"
        Me.Label320.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AuxLabel
        '
        Me.AuxLabel.BackColor = System.Drawing.Color.Black
        Me.AuxLabel.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.AuxLabel.ForeColor = System.Drawing.Color.Red
        Me.AuxLabel.Location = New System.Drawing.Point(872, 16)
        Me.AuxLabel.Name = "AuxLabel"
        Me.AuxLabel.Size = New System.Drawing.Size(96, 23)
        Me.AuxLabel.TabIndex = 61
        Me.AuxLabel.Text = "AUX"
        Me.AuxLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel44
        '
        Me.Panel44.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel44.Controls.Add(Me.Label327)
        Me.Panel44.Controls.Add(Me.Label328)
        Me.Panel44.Controls.Add(Me.Label329)
        Me.Panel44.Controls.Add(Me.Label330)
        Me.Panel44.Controls.Add(Me.Label331)
        Me.Panel44.Controls.Add(Me.Label332)
        Me.Panel44.Controls.Add(Me.Label333)
        Me.Panel44.Controls.Add(Me.Label334)
        Me.Panel44.Controls.Add(Me.Label335)
        Me.Panel44.Controls.Add(Me.Label336)
        Me.Panel44.Controls.Add(Me.Label337)
        Me.Panel44.Controls.Add(Me.Label338)
        Me.Panel44.Controls.Add(Me.Label339)
        Me.Panel44.Controls.Add(Me.Label340)
        Me.Panel44.Controls.Add(Me.Label341)
        Me.Panel44.Controls.Add(Me.Label342)
        Me.Panel44.Controls.Add(Me.Label343)
        Me.Panel44.Controls.Add(Me.PictureBox20)
        Me.Panel44.Location = New System.Drawing.Point(6, 6)
        Me.Panel44.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(847, 348)
        Me.Panel44.TabIndex = 60
        Me.Panel44.Visible = False
        '
        'Label327
        '
        Me.Label327.AutoSize = True
        Me.Label327.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label327.ForeColor = System.Drawing.Color.Silver
        Me.Label327.Location = New System.Drawing.Point(774, 326)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(35, 12)
        Me.Label327.TabIndex = 31
        Me.Label327.Text = "20kHz"
        '
        'Label328
        '
        Me.Label328.AutoSize = True
        Me.Label328.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label328.ForeColor = System.Drawing.Color.Silver
        Me.Label328.Location = New System.Drawing.Point(707, 326)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(35, 12)
        Me.Label328.TabIndex = 30
        Me.Label328.Text = "10kHz"
        '
        'Label329
        '
        Me.Label329.AutoSize = True
        Me.Label329.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label329.ForeColor = System.Drawing.Color.Silver
        Me.Label329.Location = New System.Drawing.Point(640, 326)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(29, 12)
        Me.Label329.TabIndex = 29
        Me.Label329.Text = "5kHz"
        '
        'Label330
        '
        Me.Label330.AutoSize = True
        Me.Label330.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label330.ForeColor = System.Drawing.Color.Silver
        Me.Label330.Location = New System.Drawing.Point(555, 326)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(29, 12)
        Me.Label330.TabIndex = 28
        Me.Label330.Text = "2kHz"
        '
        'Label331
        '
        Me.Label331.AutoSize = True
        Me.Label331.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label331.ForeColor = System.Drawing.Color.Silver
        Me.Label331.Location = New System.Drawing.Point(482, 326)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(29, 12)
        Me.Label331.TabIndex = 27
        Me.Label331.Text = "1kHz"
        '
        'Label332
        '
        Me.Label332.AutoSize = True
        Me.Label332.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label332.ForeColor = System.Drawing.Color.Silver
        Me.Label332.Location = New System.Drawing.Point(412, 326)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(35, 12)
        Me.Label332.TabIndex = 26
        Me.Label332.Text = "500Hz"
        '
        'Label333
        '
        Me.Label333.AutoSize = True
        Me.Label333.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label333.ForeColor = System.Drawing.Color.Silver
        Me.Label333.Location = New System.Drawing.Point(322, 326)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(35, 12)
        Me.Label333.TabIndex = 25
        Me.Label333.Text = "200Hz"
        '
        'Label334
        '
        Me.Label334.AutoSize = True
        Me.Label334.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label334.ForeColor = System.Drawing.Color.Silver
        Me.Label334.Location = New System.Drawing.Point(251, 326)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(35, 12)
        Me.Label334.TabIndex = 24
        Me.Label334.Text = "100Hz"
        '
        'Label335
        '
        Me.Label335.AutoSize = True
        Me.Label335.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label335.ForeColor = System.Drawing.Color.Silver
        Me.Label335.Location = New System.Drawing.Point(185, 326)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(29, 12)
        Me.Label335.TabIndex = 23
        Me.Label335.Text = "50Hz"
        '
        'Label336
        '
        Me.Label336.AutoSize = True
        Me.Label336.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label336.ForeColor = System.Drawing.Color.Silver
        Me.Label336.Location = New System.Drawing.Point(98, 326)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(29, 12)
        Me.Label336.TabIndex = 22
        Me.Label336.Text = "20Hz"
        '
        'Label337
        '
        Me.Label337.AutoSize = True
        Me.Label337.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label337.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label337.Location = New System.Drawing.Point(3, 314)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(35, 12)
        Me.Label337.TabIndex = 21
        Me.Label337.Text = "-18dB"
        '
        'Label338
        '
        Me.Label338.AutoSize = True
        Me.Label338.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label338.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label338.Location = New System.Drawing.Point(3, 266)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(35, 12)
        Me.Label338.TabIndex = 20
        Me.Label338.Text = "-12dB"
        '
        'Label339
        '
        Me.Label339.AutoSize = True
        Me.Label339.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label339.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label339.Location = New System.Drawing.Point(9, 213)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(29, 12)
        Me.Label339.TabIndex = 19
        Me.Label339.Text = "-6dB"
        '
        'Label340
        '
        Me.Label340.AutoSize = True
        Me.Label340.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label340.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label340.Location = New System.Drawing.Point(15, 160)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(23, 12)
        Me.Label340.TabIndex = 18
        Me.Label340.Text = "0dB"
        '
        'Label341
        '
        Me.Label341.AutoSize = True
        Me.Label341.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label341.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label341.Location = New System.Drawing.Point(9, 106)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(29, 12)
        Me.Label341.TabIndex = 17
        Me.Label341.Text = "+6dB"
        '
        'Label342
        '
        Me.Label342.AutoSize = True
        Me.Label342.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label342.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label342.Location = New System.Drawing.Point(3, 55)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(35, 12)
        Me.Label342.TabIndex = 16
        Me.Label342.Text = "+12dB"
        '
        'Label343
        '
        Me.Label343.AutoSize = True
        Me.Label343.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label343.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label343.Location = New System.Drawing.Point(3, 4)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(35, 12)
        Me.Label343.TabIndex = 15
        Me.Label343.Text = "+18dB"
        '
        'PictureBox20
        '
        Me.PictureBox20.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox20.Location = New System.Drawing.Point(40, 8)
        Me.PictureBox20.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(793, 313)
        Me.PictureBox20.TabIndex = 13
        Me.PictureBox20.TabStop = False
        Me.PictureBox20.WaitOnLoad = True
        '
        'AuxVolMax1Button
        '
        Me.AuxVolMax1Button.BackgroundImage = My.Resources.Resources.PEQXoverDelayGain0
        Me.AuxVolMax1Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.AuxVolMax1Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AuxVolMax1Button.FlatAppearance.BorderSize = 0
        Me.AuxVolMax1Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AuxVolMax1Button.ForeColor = System.Drawing.Color.Black
        Me.AuxVolMax1Button.Location = New System.Drawing.Point(188, 185)
        Me.AuxVolMax1Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.AuxVolMax1Button.Name = "AuxVolMax1Button"
        Me.AuxVolMax1Button.Size = New System.Drawing.Size(41, 23)
        Me.AuxVolMax1Button.TabIndex = 98
        Me.AuxVolMax1Button.Text = "关"
        Me.AuxVolMax1Button.UseVisualStyleBackColor = False
        Me.AuxVolMax1Button.Visible = False
        '
        'AuxEditBt
        '
        Me.AuxEditBt.BackgroundImage = My.Resources.Resources.EditName_All0
        Me.AuxEditBt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AuxEditBt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AuxEditBt.FlatAppearance.BorderSize = 0
        Me.AuxEditBt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.AuxEditBt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AuxEditBt.ForeColor = System.Drawing.Color.Black
        Me.AuxEditBt.Location = New System.Drawing.Point(872, 44)
        Me.AuxEditBt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.AuxEditBt.Name = "AuxEditBt"
        Me.AuxEditBt.Size = New System.Drawing.Size(96, 23)
        Me.AuxEditBt.TabIndex = 68
        Me.AuxEditBt.Text = "编辑通道名称"
        Me.AuxEditBt.UseVisualStyleBackColor = False
        '
        'TabPageOutAll
        '
        Me.TabPageOutAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.TabPageOutAll.Controls.Add(Me.GroupBox39)
        Me.TabPageOutAll.Controls.Add(Me.Panel45)
        Me.TabPageOutAll.ForeColor = System.Drawing.Color.White
        Me.TabPageOutAll.Location = New System.Drawing.Point(4, 22)
        Me.TabPageOutAll.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageOutAll.Name = "TabPageOutAll"
        Me.TabPageOutAll.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageOutAll.Size = New System.Drawing.Size(976, 544)
        Me.TabPageOutAll.TabIndex = 19
        Me.TabPageOutAll.Text = "输出频谱"
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.Panel46)
        Me.GroupBox39.Controls.Add(Me.TabPageOutAllCheckBoxEq)
        Me.GroupBox39.Controls.Add(Me.Label366)
        Me.GroupBox39.Controls.Add(Me.TabPageOutAllCheckBoxGain)
        Me.GroupBox39.Controls.Add(Me.Label367)
        Me.GroupBox39.Controls.Add(Me.TabPageOutAllCheckBox2)
        Me.GroupBox39.Controls.Add(Me.Label361)
        Me.GroupBox39.Controls.Add(Me.TabPageOutAllCheckBox1)
        Me.GroupBox39.Controls.Add(Me.Label360)
        Me.GroupBox39.Location = New System.Drawing.Point(6, 445)
        Me.GroupBox39.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox39.Size = New System.Drawing.Size(962, 81)
        Me.GroupBox39.TabIndex = 62
        Me.GroupBox39.TabStop = False
        '
        'Panel46
        '
        Me.Panel46.Controls.Add(Me.TabPageOutAllCheckBox3)
        Me.Panel46.Controls.Add(Me.Label363)
        Me.Panel46.Controls.Add(Me.Label362)
        Me.Panel46.Controls.Add(Me.TabPageOutAllCheckBox4)
        Me.Panel46.Location = New System.Drawing.Point(104, 10)
        Me.Panel46.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(102, 65)
        Me.Panel46.TabIndex = 101
        '
        'TabPageOutAllCheckBox3
        '
        Me.TabPageOutAllCheckBox3.AutoSize = True
        Me.TabPageOutAllCheckBox3.Checked = True
        Me.TabPageOutAllCheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TabPageOutAllCheckBox3.Location = New System.Drawing.Point(9, 10)
        Me.TabPageOutAllCheckBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageOutAllCheckBox3.Name = "TabPageOutAllCheckBox3"
        Me.TabPageOutAllCheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.TabPageOutAllCheckBox3.TabIndex = 94
        Me.TabPageOutAllCheckBox3.UseVisualStyleBackColor = True
        '
        'Label363
        '
        Me.Label363.BackColor = System.Drawing.Color.Blue
        Me.Label363.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label363.ForeColor = System.Drawing.Color.White
        Me.Label363.Location = New System.Drawing.Point(30, 9)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(58, 14)
        Me.Label363.TabIndex = 93
        Me.Label363.Text = "OUT3"
        Me.Label363.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label362
        '
        Me.Label362.BackColor = System.Drawing.Color.Green
        Me.Label362.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label362.ForeColor = System.Drawing.Color.White
        Me.Label362.Location = New System.Drawing.Point(30, 41)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(58, 14)
        Me.Label362.TabIndex = 95
        Me.Label362.Text = "OUT4"
        Me.Label362.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label362.Visible = False
        '
        'TabPageOutAllCheckBox4
        '
        Me.TabPageOutAllCheckBox4.AutoSize = True
        Me.TabPageOutAllCheckBox4.Location = New System.Drawing.Point(9, 42)
        Me.TabPageOutAllCheckBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageOutAllCheckBox4.Name = "TabPageOutAllCheckBox4"
        Me.TabPageOutAllCheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.TabPageOutAllCheckBox4.TabIndex = 96
        Me.TabPageOutAllCheckBox4.UseVisualStyleBackColor = True
        Me.TabPageOutAllCheckBox4.Visible = False
        '
        'TabPageOutAllCheckBoxEq
        '
        Me.TabPageOutAllCheckBoxEq.AutoSize = True
        Me.TabPageOutAllCheckBoxEq.Checked = True
        Me.TabPageOutAllCheckBoxEq.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TabPageOutAllCheckBoxEq.Location = New System.Drawing.Point(777, 54)
        Me.TabPageOutAllCheckBoxEq.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageOutAllCheckBoxEq.Name = "TabPageOutAllCheckBoxEq"
        Me.TabPageOutAllCheckBoxEq.Size = New System.Drawing.Size(15, 14)
        Me.TabPageOutAllCheckBoxEq.TabIndex = 100
        Me.TabPageOutAllCheckBoxEq.UseVisualStyleBackColor = True
        '
        'Label366
        '
        Me.Label366.BackColor = System.Drawing.SystemColors.Control
        Me.Label366.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label366.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label366.Location = New System.Drawing.Point(798, 53)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(106, 14)
        Me.Label366.TabIndex = 99
        Me.Label366.Text = "包含输出均衡器"
        Me.Label366.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPageOutAllCheckBoxGain
        '
        Me.TabPageOutAllCheckBoxGain.AutoSize = True
        Me.TabPageOutAllCheckBoxGain.Location = New System.Drawing.Point(777, 22)
        Me.TabPageOutAllCheckBoxGain.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageOutAllCheckBoxGain.Name = "TabPageOutAllCheckBoxGain"
        Me.TabPageOutAllCheckBoxGain.Size = New System.Drawing.Size(15, 14)
        Me.TabPageOutAllCheckBoxGain.TabIndex = 98
        Me.TabPageOutAllCheckBoxGain.UseVisualStyleBackColor = True
        '
        'Label367
        '
        Me.Label367.BackColor = System.Drawing.SystemColors.Control
        Me.Label367.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label367.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label367.Location = New System.Drawing.Point(798, 21)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(106, 14)
        Me.Label367.TabIndex = 97
        Me.Label367.Text = "包含输出增益"
        Me.Label367.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPageOutAllCheckBox2
        '
        Me.TabPageOutAllCheckBox2.AutoSize = True
        Me.TabPageOutAllCheckBox2.Checked = True
        Me.TabPageOutAllCheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TabPageOutAllCheckBox2.Location = New System.Drawing.Point(19, 52)
        Me.TabPageOutAllCheckBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageOutAllCheckBox2.Name = "TabPageOutAllCheckBox2"
        Me.TabPageOutAllCheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.TabPageOutAllCheckBox2.TabIndex = 92
        Me.TabPageOutAllCheckBox2.UseVisualStyleBackColor = True
        '
        'Label361
        '
        Me.Label361.BackColor = System.Drawing.Color.Red
        Me.Label361.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label361.ForeColor = System.Drawing.Color.White
        Me.Label361.Location = New System.Drawing.Point(40, 50)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(58, 14)
        Me.Label361.TabIndex = 91
        Me.Label361.Text = "OUT2"
        Me.Label361.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPageOutAllCheckBox1
        '
        Me.TabPageOutAllCheckBox1.AutoSize = True
        Me.TabPageOutAllCheckBox1.Checked = True
        Me.TabPageOutAllCheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TabPageOutAllCheckBox1.Location = New System.Drawing.Point(19, 20)
        Me.TabPageOutAllCheckBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageOutAllCheckBox1.Name = "TabPageOutAllCheckBox1"
        Me.TabPageOutAllCheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.TabPageOutAllCheckBox1.TabIndex = 90
        Me.TabPageOutAllCheckBox1.UseVisualStyleBackColor = True
        '
        'Label360
        '
        Me.Label360.BackColor = System.Drawing.Color.Yellow
        Me.Label360.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label360.ForeColor = System.Drawing.Color.Black
        Me.Label360.Location = New System.Drawing.Point(40, 19)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(58, 14)
        Me.Label360.TabIndex = 28
        Me.Label360.Text = "OUT1"
        Me.Label360.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel45
        '
        Me.Panel45.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel45.Controls.Add(Me.Label365)
        Me.Panel45.Controls.Add(Me.Label364)
        Me.Panel45.Controls.Add(Me.Label2)
        Me.Panel45.Controls.Add(Me.Label344)
        Me.Panel45.Controls.Add(Me.Label345)
        Me.Panel45.Controls.Add(Me.Label346)
        Me.Panel45.Controls.Add(Me.Label347)
        Me.Panel45.Controls.Add(Me.Label348)
        Me.Panel45.Controls.Add(Me.Label349)
        Me.Panel45.Controls.Add(Me.Label350)
        Me.Panel45.Controls.Add(Me.Label351)
        Me.Panel45.Controls.Add(Me.Label352)
        Me.Panel45.Controls.Add(Me.Label353)
        Me.Panel45.Controls.Add(Me.Label354)
        Me.Panel45.Controls.Add(Me.Label355)
        Me.Panel45.Controls.Add(Me.Label356)
        Me.Panel45.Controls.Add(Me.Label357)
        Me.Panel45.Controls.Add(Me.Label358)
        Me.Panel45.Controls.Add(Me.Label359)
        Me.Panel45.Controls.Add(Me.TabPageOutAllPictureBox)
        Me.Panel45.Location = New System.Drawing.Point(6, 6)
        Me.Panel45.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(962, 440)
        Me.Panel45.TabIndex = 61
        '
        'Label365
        '
        Me.Label365.AutoSize = True
        Me.Label365.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label365.ForeColor = System.Drawing.Color.Red
        Me.Label365.Location = New System.Drawing.Point(159, 11)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(63, 14)
        Me.Label365.TabIndex = 33
        Me.Label365.Text = "Output 2"
        Me.Label365.Visible = False
        '
        'Label364
        '
        Me.Label364.AutoSize = True
        Me.Label364.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label364.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label364.Location = New System.Drawing.Point(453, 11)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(55, 14)
        Me.Label364.TabIndex = 32
        Me.Label364.Text = "Output"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Silver
        Me.Label2.Location = New System.Drawing.Point(874, 410)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 12)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "20kHz"
        '
        'Label344
        '
        Me.Label344.AutoSize = True
        Me.Label344.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label344.ForeColor = System.Drawing.Color.Silver
        Me.Label344.Location = New System.Drawing.Point(795, 410)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(35, 12)
        Me.Label344.TabIndex = 30
        Me.Label344.Text = "10kHz"
        '
        'Label345
        '
        Me.Label345.AutoSize = True
        Me.Label345.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label345.ForeColor = System.Drawing.Color.Silver
        Me.Label345.Location = New System.Drawing.Point(721, 410)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(29, 12)
        Me.Label345.TabIndex = 29
        Me.Label345.Text = "5kHz"
        '
        'Label346
        '
        Me.Label346.AutoSize = True
        Me.Label346.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label346.ForeColor = System.Drawing.Color.Silver
        Me.Label346.Location = New System.Drawing.Point(619, 410)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(29, 12)
        Me.Label346.TabIndex = 28
        Me.Label346.Text = "2kHz"
        '
        'Label347
        '
        Me.Label347.AutoSize = True
        Me.Label347.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label347.ForeColor = System.Drawing.Color.Silver
        Me.Label347.Location = New System.Drawing.Point(542, 410)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(29, 12)
        Me.Label347.TabIndex = 27
        Me.Label347.Text = "1kHz"
        '
        'Label348
        '
        Me.Label348.AutoSize = True
        Me.Label348.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label348.ForeColor = System.Drawing.Color.Silver
        Me.Label348.Location = New System.Drawing.Point(463, 410)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(35, 12)
        Me.Label348.TabIndex = 26
        Me.Label348.Text = "500Hz"
        '
        'Label349
        '
        Me.Label349.AutoSize = True
        Me.Label349.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label349.ForeColor = System.Drawing.Color.Silver
        Me.Label349.Location = New System.Drawing.Point(362, 410)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(35, 12)
        Me.Label349.TabIndex = 25
        Me.Label349.Text = "200Hz"
        '
        'Label350
        '
        Me.Label350.AutoSize = True
        Me.Label350.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label350.ForeColor = System.Drawing.Color.Silver
        Me.Label350.Location = New System.Drawing.Point(282, 410)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(35, 12)
        Me.Label350.TabIndex = 24
        Me.Label350.Text = "100Hz"
        '
        'Label351
        '
        Me.Label351.AutoSize = True
        Me.Label351.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label351.ForeColor = System.Drawing.Color.Silver
        Me.Label351.Location = New System.Drawing.Point(207, 410)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(29, 12)
        Me.Label351.TabIndex = 23
        Me.Label351.Text = "50Hz"
        '
        'Label352
        '
        Me.Label352.AutoSize = True
        Me.Label352.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label352.ForeColor = System.Drawing.Color.Silver
        Me.Label352.Location = New System.Drawing.Point(105, 410)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(29, 12)
        Me.Label352.TabIndex = 22
        Me.Label352.Text = "20Hz"
        '
        'Label353
        '
        Me.Label353.AutoSize = True
        Me.Label353.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label353.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label353.Location = New System.Drawing.Point(4, 396)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(35, 12)
        Me.Label353.TabIndex = 21
        Me.Label353.Text = "-18dB"
        '
        'Label354
        '
        Me.Label354.AutoSize = True
        Me.Label354.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label354.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label354.Location = New System.Drawing.Point(4, 336)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(35, 12)
        Me.Label354.TabIndex = 20
        Me.Label354.Text = "-12dB"
        '
        'Label355
        '
        Me.Label355.AutoSize = True
        Me.Label355.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label355.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label355.Location = New System.Drawing.Point(10, 274)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(29, 12)
        Me.Label355.TabIndex = 19
        Me.Label355.Text = "-6dB"
        '
        'Label356
        '
        Me.Label356.AutoSize = True
        Me.Label356.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label356.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label356.Location = New System.Drawing.Point(16, 212)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(23, 12)
        Me.Label356.TabIndex = 18
        Me.Label356.Text = "0dB"
        '
        'Label357
        '
        Me.Label357.AutoSize = True
        Me.Label357.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label357.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label357.Location = New System.Drawing.Point(10, 150)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(29, 12)
        Me.Label357.TabIndex = 17
        Me.Label357.Text = "+6dB"
        '
        'Label358
        '
        Me.Label358.AutoSize = True
        Me.Label358.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label358.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label358.Location = New System.Drawing.Point(4, 88)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(35, 12)
        Me.Label358.TabIndex = 16
        Me.Label358.Text = "+12dB"
        '
        'Label359
        '
        Me.Label359.AutoSize = True
        Me.Label359.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label359.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label359.Location = New System.Drawing.Point(4, 26)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(35, 12)
        Me.Label359.TabIndex = 15
        Me.Label359.Text = "+18dB"
        '
        'TabPageOutAllPictureBox
        '
        Me.TabPageOutAllPictureBox.BackColor = System.Drawing.Color.Transparent
        Me.TabPageOutAllPictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.TabPageOutAllPictureBox.Location = New System.Drawing.Point(41, 32)
        Me.TabPageOutAllPictureBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageOutAllPictureBox.Name = "TabPageOutAllPictureBox"
        Me.TabPageOutAllPictureBox.Size = New System.Drawing.Size(892, 372)
        Me.TabPageOutAllPictureBox.TabIndex = 13
        Me.TabPageOutAllPictureBox.TabStop = False
        Me.TabPageOutAllPictureBox.WaitOnLoad = True
        '
        'TabPageTest
        '
        Me.TabPageTest.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.TabPageTest.Controls.Add(Me.Button49)
        Me.TabPageTest.Controls.Add(Me.TestNumeric)
        Me.TabPageTest.Controls.Add(Me.AlwaysSendCheckBox)
        Me.TabPageTest.Controls.Add(Me.BtTestDataToWave)
        Me.TabPageTest.Controls.Add(Me.TestMode)
        Me.TabPageTest.Controls.Add(Me.BtUsbTestData)
        Me.TabPageTest.Controls.Add(Me.BtClearAll)
        Me.TabPageTest.Controls.Add(Me.Button39)
        Me.TabPageTest.Controls.Add(Me.Test1)
        Me.TabPageTest.Controls.Add(Me.Button38)
        Me.TabPageTest.Controls.Add(Me.Button34)
        Me.TabPageTest.Controls.Add(Me.Test0)
        Me.TabPageTest.Controls.Add(Me.UsbWriteAndRead)
        Me.TabPageTest.Controls.Add(Me.BtClear)
        Me.TabPageTest.Controls.Add(Me.Button1)
        Me.TabPageTest.Controls.Add(Me.Test)
        Me.TabPageTest.Controls.Add(Me.SendText)
        Me.TabPageTest.ForeColor = System.Drawing.Color.White
        Me.TabPageTest.Location = New System.Drawing.Point(4, 22)
        Me.TabPageTest.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageTest.Name = "TabPageTest"
        Me.TabPageTest.Size = New System.Drawing.Size(976, 544)
        Me.TabPageTest.TabIndex = 20
        Me.TabPageTest.Text = "Test"
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button49.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button49.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.Button49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button49.ForeColor = System.Drawing.Color.White
        Me.Button49.Location = New System.Drawing.Point(210, 337)
        Me.Button49.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(64, 23)
        Me.Button49.TabIndex = 37
        Me.Button49.Text = "TestDown"
        Me.Button49.UseVisualStyleBackColor = False
        '
        'TestNumeric
        '
        Me.TestNumeric.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TestNumeric.DecimalPlaces = 1
        Me.TestNumeric.ForeColor = System.Drawing.Color.White
        Me.TestNumeric.Location = New System.Drawing.Point(118, 398)
        Me.TestNumeric.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TestNumeric.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.TestNumeric.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.TestNumeric.Name = "TestNumeric"
        Me.TestNumeric.Size = New System.Drawing.Size(78, 21)
        Me.TestNumeric.TabIndex = 36
        Me.TestNumeric.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TestNumeric.Value = New Decimal(New Integer() {201, 0, 0, 65536})
        '
        'AlwaysSendCheckBox
        '
        Me.AlwaysSendCheckBox.AutoSize = True
        Me.AlwaysSendCheckBox.Checked = True
        Me.AlwaysSendCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AlwaysSendCheckBox.Location = New System.Drawing.Point(258, 16)
        Me.AlwaysSendCheckBox.Name = "AlwaysSendCheckBox"
        Me.AlwaysSendCheckBox.Size = New System.Drawing.Size(144, 16)
        Me.AlwaysSendCheckBox.TabIndex = 35
        Me.AlwaysSendCheckBox.Text = "打开后一直发送0000？"
        Me.AlwaysSendCheckBox.UseVisualStyleBackColor = True
        '
        'BtTestDataToWave
        '
        Me.BtTestDataToWave.BackColor = System.Drawing.SystemColors.Highlight
        Me.BtTestDataToWave.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtTestDataToWave.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtTestDataToWave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.BtTestDataToWave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtTestDataToWave.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtTestDataToWave.ForeColor = System.Drawing.Color.White
        Me.BtTestDataToWave.Location = New System.Drawing.Point(132, 221)
        Me.BtTestDataToWave.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtTestDataToWave.Name = "BtTestDataToWave"
        Me.BtTestDataToWave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtTestDataToWave.Size = New System.Drawing.Size(122, 25)
        Me.BtTestDataToWave.TabIndex = 34
        Me.BtTestDataToWave.Text = "TestDataToWave"
        Me.BtTestDataToWave.UseVisualStyleBackColor = False
        '
        'TestMode
        '
        Me.TestMode.AutoSize = True
        Me.TestMode.Location = New System.Drawing.Point(132, 187)
        Me.TestMode.Name = "TestMode"
        Me.TestMode.Size = New System.Drawing.Size(204, 16)
        Me.TestMode.TabIndex = 33
        Me.TestMode.Text = "测试模式：自己发送数据自己处理"
        Me.TestMode.UseVisualStyleBackColor = True
        '
        'BtUsbTestData
        '
        Me.BtUsbTestData.BackColor = System.Drawing.SystemColors.Highlight
        Me.BtUsbTestData.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtUsbTestData.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtUsbTestData.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.BtUsbTestData.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtUsbTestData.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtUsbTestData.ForeColor = System.Drawing.Color.White
        Me.BtUsbTestData.Location = New System.Drawing.Point(373, 80)
        Me.BtUsbTestData.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtUsbTestData.Name = "BtUsbTestData"
        Me.BtUsbTestData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtUsbTestData.Size = New System.Drawing.Size(122, 25)
        Me.BtUsbTestData.TabIndex = 32
        Me.BtUsbTestData.Text = "UsbTestData"
        Me.BtUsbTestData.UseVisualStyleBackColor = False
        '
        'BtClearAll
        '
        Me.BtClearAll.BackColor = System.Drawing.SystemColors.Highlight
        Me.BtClearAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtClearAll.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtClearAll.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.BtClearAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtClearAll.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtClearAll.ForeColor = System.Drawing.Color.White
        Me.BtClearAll.Location = New System.Drawing.Point(587, 506)
        Me.BtClearAll.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtClearAll.Name = "BtClearAll"
        Me.BtClearAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtClearAll.Size = New System.Drawing.Size(205, 29)
        Me.BtClearAll.TabIndex = 31
        Me.BtClearAll.Text = "ClearAll"
        Me.BtClearAll.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button39.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button39.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button39.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.ForeColor = System.Drawing.Color.White
        Me.Button39.Location = New System.Drawing.Point(505, 32)
        Me.Button39.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button39.Name = "Button39"
        Me.Button39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button39.Size = New System.Drawing.Size(115, 29)
        Me.Button39.TabIndex = 30
        Me.Button39.Text = "Clear发送的数据"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Test1
        '
        Me.Test1.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Test1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Test1.ForeColor = System.Drawing.Color.White
        Me.Test1.Location = New System.Drawing.Point(505, 80)
        Me.Test1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Test1.Multiline = True
        Me.Test1.Name = "Test1"
        Me.Test1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Test1.Size = New System.Drawing.Size(115, 422)
        Me.Test1.TabIndex = 29
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button38.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button38.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button38.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.ForeColor = System.Drawing.Color.White
        Me.Button38.Location = New System.Drawing.Point(202, 115)
        Me.Button38.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button38.Name = "Button38"
        Me.Button38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button38.Size = New System.Drawing.Size(72, 29)
        Me.Button38.TabIndex = 28
        Me.Button38.Text = "Clear"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button34.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button34.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.ForeColor = System.Drawing.Color.White
        Me.Button34.Location = New System.Drawing.Point(640, 32)
        Me.Button34.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button34.Name = "Button34"
        Me.Button34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button34.Size = New System.Drawing.Size(115, 29)
        Me.Button34.TabIndex = 27
        Me.Button34.Text = "Clear接收的数据"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Test0
        '
        Me.Test0.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Test0.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Test0.ForeColor = System.Drawing.Color.White
        Me.Test0.Location = New System.Drawing.Point(640, 80)
        Me.Test0.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Test0.Multiline = True
        Me.Test0.Name = "Test0"
        Me.Test0.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Test0.Size = New System.Drawing.Size(115, 422)
        Me.Test0.TabIndex = 26
        '
        'UsbWriteAndRead
        '
        Me.UsbWriteAndRead.BackColor = System.Drawing.SystemColors.Highlight
        Me.UsbWriteAndRead.Cursor = System.Windows.Forms.Cursors.Default
        Me.UsbWriteAndRead.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.UsbWriteAndRead.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.UsbWriteAndRead.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UsbWriteAndRead.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UsbWriteAndRead.ForeColor = System.Drawing.Color.White
        Me.UsbWriteAndRead.Location = New System.Drawing.Point(373, 49)
        Me.UsbWriteAndRead.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UsbWriteAndRead.Name = "UsbWriteAndRead"
        Me.UsbWriteAndRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UsbWriteAndRead.Size = New System.Drawing.Size(122, 25)
        Me.UsbWriteAndRead.TabIndex = 25
        Me.UsbWriteAndRead.Text = "UsbWriteAndRead"
        Me.UsbWriteAndRead.UseVisualStyleBackColor = False
        '
        'BtClear
        '
        Me.BtClear.BackColor = System.Drawing.SystemColors.Highlight
        Me.BtClear.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtClear.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtClear.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.BtClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtClear.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtClear.ForeColor = System.Drawing.Color.White
        Me.BtClear.Location = New System.Drawing.Point(761, 32)
        Me.BtClear.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtClear.Name = "BtClear"
        Me.BtClear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtClear.Size = New System.Drawing.Size(115, 29)
        Me.BtClear.TabIndex = 23
        Me.BtClear.Text = "Clear接收的数据"
        Me.BtClear.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(132, 337)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(64, 23)
        Me.Button1.TabIndex = 24
        Me.Button1.Text = "Test"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Test
        '
        Me.Test.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Test.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Test.ForeColor = System.Drawing.Color.White
        Me.Test.Location = New System.Drawing.Point(761, 80)
        Me.Test.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Test.Multiline = True
        Me.Test.Name = "Test"
        Me.Test.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Test.Size = New System.Drawing.Size(115, 422)
        Me.Test.TabIndex = 18
        '
        'SendText
        '
        Me.SendText.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.SendText.ForeColor = System.Drawing.Color.White
        Me.SendText.Location = New System.Drawing.Point(132, 37)
        Me.SendText.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SendText.Multiline = True
        Me.SendText.Name = "SendText"
        Me.SendText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SendText.Size = New System.Drawing.Size(235, 72)
        Me.SendText.TabIndex = 22
        Me.SendText.Text = "002AON"
        '
        'ReNameContextMenuStripPre4
        '
        Me.ReNameContextMenuStripPre4.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre4.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre4})
        Me.ReNameContextMenuStripPre4.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre4.ShowImageMargin = False
        Me.ReNameContextMenuStripPre4.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre4
        '
        Me.ReNamePre4.ForeColor = System.Drawing.Color.White
        Me.ReNamePre4.Name = "ReNamePre4"
        Me.ReNamePre4.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre4.Text = "重命名"
        '
        'ReNameContextMenuStripPre1
        '
        Me.ReNameContextMenuStripPre1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre1})
        Me.ReNameContextMenuStripPre1.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre1.ShowImageMargin = False
        Me.ReNameContextMenuStripPre1.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre1
        '
        Me.ReNamePre1.ForeColor = System.Drawing.Color.White
        Me.ReNamePre1.Name = "ReNamePre1"
        Me.ReNamePre1.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre1.Text = "重命名"
        '
        'ReNameContextMenuStripPre2
        '
        Me.ReNameContextMenuStripPre2.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre2.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre2})
        Me.ReNameContextMenuStripPre2.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre2.ShowImageMargin = False
        Me.ReNameContextMenuStripPre2.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre2
        '
        Me.ReNamePre2.ForeColor = System.Drawing.Color.White
        Me.ReNamePre2.Name = "ReNamePre2"
        Me.ReNamePre2.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre2.Text = "重命名"
        '
        'ReNameContextMenuStripPre3
        '
        Me.ReNameContextMenuStripPre3.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre3.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre3})
        Me.ReNameContextMenuStripPre3.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre3.ShowImageMargin = False
        Me.ReNameContextMenuStripPre3.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre3
        '
        Me.ReNamePre3.ForeColor = System.Drawing.Color.White
        Me.ReNamePre3.Name = "ReNamePre3"
        Me.ReNamePre3.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre3.Text = "重命名"
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Panel33.Controls.Add(Me.EqTiShi)
        Me.Panel33.Controls.Add(Me.LabelStatus)
        Me.Panel33.ForeColor = System.Drawing.Color.White
        Me.Panel33.Location = New System.Drawing.Point(6, 646)
        Me.Panel33.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(976, 20)
        Me.Panel33.TabIndex = 8
        '
        'EqTiShi
        '
        Me.EqTiShi.AutoSize = True
        Me.EqTiShi.Location = New System.Drawing.Point(739, 2)
        Me.EqTiShi.Name = "EqTiShi"


    End Sub


End Class
