' Wires the designer's controls for four output channels into indexed arrays, sets their ranges
' and defaults, attaches shared event handlers and prepares a bitmap canvas per channel for the
' response curve. Three groups of three all-pass filters and six overview checkboxes are set up
' the same way. The send routines build pipe-separated text from the current control values and
' pass it to SendData, with a four-digit prefix that selects the command and, for PEQ and all-pass
' data, the channel or group. The handlers and send routines index the arrays that the init
' routines fill, so those routines must run first.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Drawing
Imports System
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices
Imports System.IO.Ports
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the per-channel control arrays, resets each channel's curve to a flat baseline,
    ''' applies ranges and defaults, then attaches handlers and draws each channel once. Range and
    ''' value assignments come before the AddHandler calls, so they raise no handler calls. The
    ''' filter-type Text assignment near the end comes after its handler is attached, so it can
    ''' raise that handler.
    ''' </summary>
    Private Sub initOut()
        Dim w, h As Integer
        Dim basePoint As PointF

        ' Index 0 to 3 is the channel number used throughout, and every array below keeps that
        ' order, so a control's slot must match its channel's picture box.
        TabPageOutPictureBox(0) = PictureBox14
        TabPageOutPictureBox(1) = PictureBox16
        TabPageOutPictureBox(2) = PictureBox18
        TabPageOutPictureBox(3) = PictureBox20


        OutBtResetAllPeq(0) = Button85
        OutBtResetAllPeq(1) = Button93
        OutBtResetAllPeq(2) = Button105
        OutBtResetAllPeq(3) = Button118


        OutBtBypass(0) = Button84
        OutBtBypass(1) = Button92
        OutBtBypass(2) = Button104
        OutBtBypass(3) = Button117


        ' HPF and LPF frequency controls per channel, paired with the filter-type combo boxes
        ' below, whose Text is sent verbatim by sendOutHFData and sendOutLFData.
        OutEqDataHPF(0) = NumericUpDown61
        OutEqDataHPF(1) = NumericUpDown100
        OutEqDataHPF(2) = NumericUpDown135
        OutEqDataHPF(3) = NumericUpDown170

        OutEqDataLPF(0) = NumericUpDown62
        OutEqDataLPF(1) = NumericUpDown99
        OutEqDataLPF(2) = NumericUpDown134
        OutEqDataLPF(3) = NumericUpDown169

        OutEqDataHPFilter(0) = ComboBox1
        OutEqDataHPFilter(1) = ComboBox3
        OutEqDataHPFilter(2) = ComboBox5
        OutEqDataHPFilter(3) = ComboBox7

        OutEqDataLPFilter(0) = ComboBox2
        OutEqDataLPFilter(1) = ComboBox4
        OutEqDataLPFilter(2) = ComboBox6
        OutEqDataLPFilter(3) = ComboBox8

        For i = 0 To 3
            ' Outz sets how many curve points are laid per pixel. With Outz 1, the 792 assigned to
            ' Outn is replaced a few lines down by the width-derived count.
            Outz(i) = 1
            Outn(i) = 792
            Outsw(i) = 0

            OutEqMouseDownLR(i) = 0
            Outbypass(i) = 0
            ' w and h are the last pixel indexes of the client area, and the baseline sits at half
            ' of h. Example: a client area 793 wide and 201 tall gives w 792, h 200 and a baseline
            ' at y 100.
            w = TabPageOutPictureBox(i).ClientSize.Width - 1
            h = TabPageOutPictureBox(i).ClientSize.Height - 1
            basePoint.X = 0
            basePoint.Y = CSng(h / 2)
            ' j runs from 0 to Outn inclusive, so Outn+1 points are stored, and the point arrays
            ' need room for w*Outz+1 entries per channel. Because x is advanced before it is
            ' stored, with Outz 1 the first point is at x 1 and the last at x w+1.
            Outn(i) = w * Outz(i)
            Dim x As Single = 0
            For j = 0 To Outn(i)
                x = x + 1 / Outz(i)
                OutPmain(i, j).X = x
                OutPmain(i, j).Y = basePoint.Y
                ' PointF is a structure, so this keeps an independent copy of the flat starting
                ' curve.
                OutPmainTemp(i, j) = OutPmain(i, j)
            Next

            ' The bitmap uses the full control size rather than the client size. Drawing goes
            ' through OutG and shows on screen because the bitmap is the picture box's Image.
            OutbgImage(i) = New Bitmap(TabPageOutPictureBox(i).Width, TabPageOutPictureBox(i).Height)
            OutG(i) = Graphics.FromImage(OutbgImage(i))
            OutG(i).SmoothingMode = SmoothingMode.HighQuality

            TabPageOutPictureBox(i).Image = OutbgImage(i)
        Next

        ' Each channel has ten band rows: an enable checkbox, frequency, Q, gain and the
        ' OutEqPingZhiCheck box, which sendOutEqData reads to send a gain of 0.0 in place of the
        ' gain control's value. The designer control numbers do not run in band order, so every
        ' slot is mapped by hand.
        OutEqCheckBox(0, 0) = CheckBox51
        OutEqCheckBox(0, 1) = CheckBox50
        OutEqCheckBox(0, 2) = CheckBox49
        OutEqCheckBox(0, 3) = CheckBox48
        OutEqCheckBox(0, 4) = CheckBox47
        OutEqCheckBox(0, 5) = CheckBox46
        OutEqCheckBox(0, 6) = CheckBox45
        OutEqCheckBox(0, 7) = CheckBox44
        OutEqCheckBox(0, 8) = CheckBox43
        OutEqCheckBox(0, 9) = CheckBox42

        OutEqDataFc(0, 0) = NumericUpDown56
        OutEqDataFc(0, 1) = NumericUpDown58
        OutEqDataFc(0, 2) = NumericUpDown53
        OutEqDataFc(0, 3) = NumericUpDown50
        OutEqDataFc(0, 4) = NumericUpDown47
        OutEqDataFc(0, 5) = NumericUpDown42
        OutEqDataFc(0, 6) = NumericUpDown44
        OutEqDataFc(0, 7) = NumericUpDown39
        OutEqDataFc(0, 8) = NumericUpDown36
        OutEqDataFc(0, 9) = NumericUpDown33


        OutEqDataQ(0, 0) = NumericUpDown54
        OutEqDataQ(0, 1) = NumericUpDown57
        OutEqDataQ(0, 2) = NumericUpDown52
        OutEqDataQ(0, 3) = NumericUpDown49
        OutEqDataQ(0, 4) = NumericUpDown46
        OutEqDataQ(0, 5) = NumericUpDown40
        OutEqDataQ(0, 6) = NumericUpDown43
        OutEqDataQ(0, 7) = NumericUpDown38
        OutEqDataQ(0, 8) = NumericUpDown35
        OutEqDataQ(0, 9) = NumericUpDown32


        OutEqDataGain(0, 0) = NumericUpDown59
        OutEqDataGain(0, 1) = NumericUpDown55
        OutEqDataGain(0, 2) = NumericUpDown51
        OutEqDataGain(0, 3) = NumericUpDown48
        OutEqDataGain(0, 4) = NumericUpDown45
        OutEqDataGain(0, 5) = NumericUpDown60
        OutEqDataGain(0, 6) = NumericUpDown41
        OutEqDataGain(0, 7) = NumericUpDown37
        OutEqDataGain(0, 8) = NumericUpDown34
        OutEqDataGain(0, 9) = NumericUpDown31

        OutEqPingZhiCheck(0, 0) = CheckBox41
        OutEqPingZhiCheck(0, 1) = CheckBox40
        OutEqPingZhiCheck(0, 2) = CheckBox39
        OutEqPingZhiCheck(0, 3) = CheckBox38
        OutEqPingZhiCheck(0, 4) = CheckBox37
        OutEqPingZhiCheck(0, 5) = CheckBox36
        OutEqPingZhiCheck(0, 6) = CheckBox35
        OutEqPingZhiCheck(0, 7) = CheckBox34
        OutEqPingZhiCheck(0, 8) = CheckBox33
        OutEqPingZhiCheck(0, 9) = CheckBox32


        OutEqCheckBox(1, 0) = CheckBox71
        OutEqCheckBox(1, 1) = CheckBox70
        OutEqCheckBox(1, 2) = CheckBox69
        OutEqCheckBox(1, 3) = CheckBox68
        OutEqCheckBox(1, 4) = CheckBox67
        OutEqCheckBox(1, 5) = CheckBox66
        OutEqCheckBox(1, 6) = CheckBox65
        OutEqCheckBox(1, 7) = CheckBox64
        OutEqCheckBox(1, 8) = CheckBox63
        OutEqCheckBox(1, 9) = CheckBox62

        OutEqDataFc(1, 0) = NumericUpDown94
        OutEqDataFc(1, 1) = NumericUpDown96
        OutEqDataFc(1, 2) = NumericUpDown91
        OutEqDataFc(1, 3) = NumericUpDown88
        OutEqDataFc(1, 4) = NumericUpDown85
        OutEqDataFc(1, 5) = NumericUpDown80
        OutEqDataFc(1, 6) = NumericUpDown82
        OutEqDataFc(1, 7) = NumericUpDown77
        OutEqDataFc(1, 8) = NumericUpDown74
        OutEqDataFc(1, 9) = NumericUpDown71

        OutEqDataQ(1, 0) = NumericUpDown92
        OutEqDataQ(1, 1) = NumericUpDown95
        OutEqDataQ(1, 2) = NumericUpDown90
        OutEqDataQ(1, 3) = NumericUpDown87
        OutEqDataQ(1, 4) = NumericUpDown84
        OutEqDataQ(1, 5) = NumericUpDown78
        OutEqDataQ(1, 6) = NumericUpDown81
        OutEqDataQ(1, 7) = NumericUpDown76
        OutEqDataQ(1, 8) = NumericUpDown73
        OutEqDataQ(1, 9) = NumericUpDown70

        OutEqDataGain(1, 0) = NumericUpDown97
        OutEqDataGain(1, 1) = NumericUpDown93
        OutEqDataGain(1, 2) = NumericUpDown89
        OutEqDataGain(1, 3) = NumericUpDown86
        OutEqDataGain(1, 4) = NumericUpDown83
        OutEqDataGain(1, 5) = NumericUpDown98
        OutEqDataGain(1, 6) = NumericUpDown79
        OutEqDataGain(1, 7) = NumericUpDown75
        OutEqDataGain(1, 8) = NumericUpDown72
        OutEqDataGain(1, 9) = NumericUpDown69

        OutEqPingZhiCheck(1, 0) = CheckBox61
        OutEqPingZhiCheck(1, 1) = CheckBox60
        OutEqPingZhiCheck(1, 2) = CheckBox59
        OutEqPingZhiCheck(1, 3) = CheckBox58
        OutEqPingZhiCheck(1, 4) = CheckBox57
        OutEqPingZhiCheck(1, 5) = CheckBox56
        OutEqPingZhiCheck(1, 6) = CheckBox55
        OutEqPingZhiCheck(1, 7) = CheckBox54
        OutEqPingZhiCheck(1, 8) = CheckBox53
        OutEqPingZhiCheck(1, 9) = CheckBox52

        OutEqCheckBox(2, 0) = CheckBox90
        OutEqCheckBox(2, 1) = CheckBox89
        OutEqCheckBox(2, 2) = CheckBox88
        OutEqCheckBox(2, 3) = CheckBox87
        OutEqCheckBox(2, 4) = CheckBox86
        OutEqCheckBox(2, 5) = CheckBox85
        OutEqCheckBox(2, 6) = CheckBox84
        OutEqCheckBox(2, 7) = CheckBox83
        OutEqCheckBox(2, 8) = CheckBox82
        OutEqCheckBox(2, 9) = CheckBox81

        OutEqDataFc(2, 0) = NumericUpDown129
        OutEqDataFc(2, 1) = NumericUpDown131
        OutEqDataFc(2, 2) = NumericUpDown126
        OutEqDataFc(2, 3) = NumericUpDown123
        OutEqDataFc(2, 4) = NumericUpDown120
        OutEqDataFc(2, 5) = NumericUpDown115
        OutEqDataFc(2, 6) = NumericUpDown117
        OutEqDataFc(2, 7) = NumericUpDown112
        OutEqDataFc(2, 8) = NumericUpDown109
        OutEqDataFc(2, 9) = NumericUpDown106

        OutEqDataQ(2, 0) = NumericUpDown127
        OutEqDataQ(2, 1) = NumericUpDown130
        OutEqDataQ(2, 2) = NumericUpDown125
        OutEqDataQ(2, 3) = NumericUpDown122
        OutEqDataQ(2, 4) = NumericUpDown119
        OutEqDataQ(2, 5) = NumericUpDown113
        OutEqDataQ(2, 6) = NumericUpDown116
        OutEqDataQ(2, 7) = NumericUpDown111
        OutEqDataQ(2, 8) = NumericUpDown108
        OutEqDataQ(2, 9) = NumericUpDown105

        OutEqDataGain(2, 0) = NumericUpDown132
        OutEqDataGain(2, 1) = NumericUpDown128
        OutEqDataGain(2, 2) = NumericUpDown124
        OutEqDataGain(2, 3) = NumericUpDown121
        OutEqDataGain(2, 4) = NumericUpDown118
        OutEqDataGain(2, 5) = NumericUpDown133
        OutEqDataGain(2, 6) = NumericUpDown114
        OutEqDataGain(2, 7) = NumericUpDown110
        OutEqDataGain(2, 8) = NumericUpDown107
        OutEqDataGain(2, 9) = NumericUpDown104

        OutEqPingZhiCheck(2, 0) = CheckBox80
        OutEqPingZhiCheck(2, 1) = CheckBox79
        OutEqPingZhiCheck(2, 2) = CheckBox78
        OutEqPingZhiCheck(2, 3) = CheckBox77
        OutEqPingZhiCheck(2, 4) = CheckBox76
        OutEqPingZhiCheck(2, 5) = CheckBox75
        OutEqPingZhiCheck(2, 6) = CheckBox74
        OutEqPingZhiCheck(2, 7) = CheckBox73
        OutEqPingZhiCheck(2, 8) = CheckBox72
        OutEqPingZhiCheck(2, 9) = CheckBox11

        OutEqCheckBox(3, 0) = CheckBox110
        OutEqCheckBox(3, 1) = CheckBox109
        OutEqCheckBox(3, 2) = CheckBox108
        OutEqCheckBox(3, 3) = CheckBox107
        OutEqCheckBox(3, 4) = CheckBox106
        OutEqCheckBox(3, 5) = CheckBox105
        OutEqCheckBox(3, 6) = CheckBox104
        OutEqCheckBox(3, 7) = CheckBox103
        OutEqCheckBox(3, 8) = CheckBox102
        OutEqCheckBox(3, 9) = CheckBox101

        OutEqDataFc(3, 0) = NumericUpDown164
        OutEqDataFc(3, 1) = NumericUpDown166
        OutEqDataFc(3, 2) = NumericUpDown161
        OutEqDataFc(3, 3) = NumericUpDown158
        OutEqDataFc(3, 4) = NumericUpDown155
        OutEqDataFc(3, 5) = NumericUpDown150
        OutEqDataFc(3, 6) = NumericUpDown152
        OutEqDataFc(3, 7) = NumericUpDown147
        OutEqDataFc(3, 8) = NumericUpDown144
        OutEqDataFc(3, 9) = NumericUpDown141


        OutEqDataQ(3, 0) = NumericUpDown162
        OutEqDataQ(3, 1) = NumericUpDown165
        OutEqDataQ(3, 2) = NumericUpDown160
        OutEqDataQ(3, 3) = NumericUpDown157
        OutEqDataQ(3, 4) = NumericUpDown154
        OutEqDataQ(3, 5) = NumericUpDown148
        OutEqDataQ(3, 6) = NumericUpDown151
        OutEqDataQ(3, 7) = NumericUpDown146
        OutEqDataQ(3, 8) = NumericUpDown143
        OutEqDataQ(3, 9) = NumericUpDown140

        OutEqDataGain(3, 0) = NumericUpDown167
        OutEqDataGain(3, 1) = NumericUpDown163
        OutEqDataGain(3, 2) = NumericUpDown159
        OutEqDataGain(3, 3) = NumericUpDown156
        OutEqDataGain(3, 4) = NumericUpDown153
        OutEqDataGain(3, 5) = NumericUpDown168
        OutEqDataGain(3, 6) = NumericUpDown149
        OutEqDataGain(3, 7) = NumericUpDown145
        OutEqDataGain(3, 8) = NumericUpDown142
        OutEqDataGain(3, 9) = NumericUpDown139

        OutEqPingZhiCheck(3, 0) = CheckBox100
        OutEqPingZhiCheck(3, 1) = CheckBox99
        OutEqPingZhiCheck(3, 2) = CheckBox98
        OutEqPingZhiCheck(3, 3) = CheckBox97
        OutEqPingZhiCheck(3, 4) = CheckBox96
        OutEqPingZhiCheck(3, 5) = CheckBox95
        OutEqPingZhiCheck(3, 6) = CheckBox94
        OutEqPingZhiCheck(3, 7) = CheckBox93
        OutEqPingZhiCheck(3, 8) = CheckBox92
        OutEqPingZhiCheck(3, 9) = CheckBox91

        ' Frequency limits: channel 0 is held to 34-140, and channels 1 and 2 share 68-20000.
        ' Channel 3's band and filter frequency ranges are not set here, so its controls keep the
        ' designer's limits.
        Dim FIRST_MIN As Integer = 34
        Dim FIRST_MAX As Integer = 140
        Dim SECOND_MIN As Integer = 68
        Dim SECOND_MAX As Integer = 20000
        Dim THIRD_MIN As Integer = 68
        Dim THIRD_MAX As Integer = 20000
        ' Spreads default band frequencies evenly in the setDataFc scale between each channel's
        ' limits and converts them back with getDataFc. Channel 0 gets bands 0 to 2 at 1/4, 2/4
        ' and 3/4 of its span. Channels 1 and 2 get bands 0 to 7 at 1/9 through 8/9. Example:
        ' channel 1, band 0 is getDataFc of setDataFc(68) plus one ninth of the gap to
        ' setDataFc(20000). Bands not touched keep the designer values.
        For j = 0 To 7
            If (j < 3) Then
                OutEqDataFc(0, j).Minimum = FIRST_MIN
                OutEqDataFc(0, j).Maximum = FIRST_MAX
                OutEqDataFc(0, j).Value = Common.winAPI.getDataFc(Common.winAPI.setDataFc(FIRST_MIN) + (Common.winAPI.setDataFc(FIRST_MAX) - Common.winAPI.setDataFc(FIRST_MIN)) / 4 * (j + 1))
            End If
            OutEqDataFc(1, j).Minimum = SECOND_MIN
            OutEqDataFc(1, j).Maximum = SECOND_MAX
            OutEqDataFc(1, j).Value = Common.winAPI.getDataFc(Common.winAPI.setDataFc(SECOND_MIN) + (Common.winAPI.setDataFc(SECOND_MAX) - Common.winAPI.setDataFc(SECOND_MIN)) / 9 * (j + 1))
            OutEqDataFc(2, j).Minimum = THIRD_MIN
            OutEqDataFc(2, j).Maximum = THIRD_MAX
            OutEqDataFc(2, j).Value = Common.winAPI.getDataFc(Common.winAPI.setDataFc(THIRD_MIN) + (Common.winAPI.setDataFc(THIRD_MAX) - Common.winAPI.setDataFc(THIRD_MIN)) / 9 * (j + 1))
        Next j

        ' High-pass starts at the bottom of its range and low-pass at the top, so the pass region
        ' starts as the whole range.
        OutEqDataHPF(0).Minimum = FIRST_MIN
        OutEqDataHPF(0).Maximum = FIRST_MAX
        OutEqDataHPF(0).Value = FIRST_MIN
        OutEqDataLPF(0).Minimum = FIRST_MIN
        OutEqDataLPF(0).Maximum = FIRST_MAX
        OutEqDataLPF(0).Value = FIRST_MAX

        OutEqDataHPF(1).Minimum = SECOND_MIN
        OutEqDataHPF(1).Maximum = SECOND_MAX
        OutEqDataHPF(1).Value = SECOND_MIN
        OutEqDataLPF(1).Minimum = SECOND_MIN
        OutEqDataLPF(1).Maximum = SECOND_MAX
        OutEqDataLPF(1).Value = SECOND_MAX

        OutEqDataHPF(2).Minimum = THIRD_MIN
        OutEqDataHPF(2).Maximum = THIRD_MAX
        OutEqDataHPF(2).Value = THIRD_MIN
        OutEqDataLPF(2).Minimum = THIRD_MIN
        OutEqDataLPF(2).Maximum = THIRD_MAX
        OutEqDataLPF(2).Value = THIRD_MAX


        ' Trims each filter-type list to its first ten entries. The count comes from the high-pass
        ' list only, so the low-pass list is cut the same number of times and must hold at least
        ' as many items.
        For j = 0 To 3
            Do While OutEqDataHPFilter(j).Items.Count > 10
                OutEqDataHPFilter(j).Items.RemoveAt(10)
                OutEqDataLPFilter(j).Items.RemoveAt(10)
            Loop
        Next
        ' Q and gain limits apply to all four channels, channel 3 included.
        For j = 0 To 3
            For i = 0 To 9
                OutEqDataQ(j, i).Minimum = 0.1
                OutEqDataQ(j, i).Maximum = 16

                OutEqDataGain(j, i).Minimum = -15
                OutEqDataGain(j, i).Maximum = 15

                ' Enable, frequency and Q changes share one handler, while gain has its own. Every
                ' band control of every channel shares the wheel and focus handlers, so those
                ' handlers have only the sender to identify which control raised the event.
                AddHandler OutEqCheckBox(j, i).CheckedChanged, AddressOf Me.OutEqCheckBox_CheckedChanged
                AddHandler OutEqDataFc(j, i).ValueChanged, AddressOf Me.OutEqCheckBox_CheckedChanged
                AddHandler OutEqDataQ(j, i).ValueChanged, AddressOf Me.OutEqCheckBox_CheckedChanged

                AddHandler OutEqDataFc(j, i).MouseWheel, AddressOf Me.OutEqDataFc_MouseWheel
                AddHandler OutEqDataQ(j, i).MouseWheel, AddressOf Me.OutEqDataFc_MouseWheel
                AddHandler OutEqDataGain(j, i).MouseWheel, AddressOf Me.OutEqDataFc_MouseWheel

                AddHandler OutEqDataGain(j, i).ValueChanged, AddressOf Me.OutEqDataGain_ValueChanged


                AddHandler OutEqCheckBox(j, i).GotFocus, AddressOf Me.OutEqDataFc_GotFocus
                AddHandler OutEqDataFc(j, i).GotFocus, AddressOf Me.OutEqDataFc_GotFocus
                AddHandler OutEqDataQ(j, i).GotFocus, AddressOf Me.OutEqDataFc_GotFocus
                AddHandler OutEqDataGain(j, i).GotFocus, AddressOf Me.OutEqDataFc_GotFocus


                AddHandler OutEqPingZhiCheck(j, i).CheckedChanged, AddressOf Me.OutEqPingZhiCheck_CheckedChanged
            Next
            AddHandler TabPageOutPictureBox(j).MouseDown, AddressOf Me.TabPageOutPictureBox_MouseDown
            AddHandler TabPageOutPictureBox(j).MouseUp, AddressOf Me.TabPageOutPictureBox_MouseUp
            AddHandler TabPageOutPictureBox(j).MouseMove, AddressOf Me.TabPageOutPictureBox_MouseMove
            AddHandler OutBtResetAllPeq(j).Click, AddressOf Me.OutBtResetAllPeq_Click
            AddHandler OutBtBypass(j).Click, AddressOf Me.OutBtBypass_Click


            ' HPF and LPF frequency changes and filter-type text changes all go to
            ' OutEqDataFc_ValueChanged, the same handler for both filter kinds.
            AddHandler OutEqDataHPF(j).ValueChanged, AddressOf Me.OutEqDataFc_ValueChanged
            AddHandler OutEqDataLPF(j).ValueChanged, AddressOf Me.OutEqDataFc_ValueChanged
            AddHandler OutEqDataHPF(j).GotFocus, AddressOf Me.OutEqDataFc_GotFocus
            AddHandler OutEqDataLPF(j).GotFocus, AddressOf Me.OutEqDataFc_GotFocus
            AddHandler OutEqDataHPFilter(j).TextChanged, AddressOf Me.OutEqDataFc_ValueChanged
            AddHandler OutEqDataLPFilter(j).TextChanged, AddressOf Me.OutEqDataFc_ValueChanged
            AddHandler OutEqDataHPFilter(j).GotFocus, AddressOf Me.OutEqDataFc_GotFocus
            AddHandler OutEqDataLPFilter(j).GotFocus, AddressOf Me.OutEqDataFc_GotFocus


            AddHandler OutEqDataHPF(j).MouseWheel, AddressOf Me.OutEqDataFc_MouseWheel
            AddHandler OutEqDataLPF(j).MouseWheel, AddressOf Me.OutEqDataFc_MouseWheel
            AddHandler OutEqDataHPFilter(j).MouseWheel, AddressOf Me.OutEqDataFc_MouseWheel
            AddHandler OutEqDataLPFilter(j).MouseWheel, AddressOf Me.OutEqDataFc_MouseWheel

            ' Selecting the first filter type happens after the TextChanged handlers are attached,
            ' so it can run OutEqDataFc_ValueChanged while Outsw(j) is still 0. Outsw(j) becomes 1
            ' only after OutinitEqPxy has run.
            OutEqDataHPFilter(j).Text = OutEqDataHPFilter(j).Items(0)
            OutEqDataLPFilter(j).Text = OutEqDataLPFilter(j).Items(0)
            OutinitEqPxy(j)
            Outsw(j) = 1

            ' Draws the channel's current band OutEqN(j) with its own frequency, Q and gain, then
            ' calls Outdraw1 with index 10, one past the last band row.
            Outdraw(j, OutEqN(j), OutEqDataFc(j, OutEqN(j)).Value, OutEqDataQ(j, OutEqN(j)).Value, OutEqDataGain(j, OutEqN(j)).Value)
            Outdraw1(j, 10, 0, 0, 0)
        Next

        ' Once all channels are ready, index 11 is passed for channel 0 only, first to
        ' OutsetEqPxyTemp and then to Outdraw1.
        OutsetEqPxyTemp(0, 11, 0, 0, 0)
        Outdraw1(0, 11, 0, 0, 0)
    End Sub

    ''' <summary>
    ''' Maps three groups of three all-pass filters to their frequency and Q controls. The groups
    ''' are assigned from 2 down to 0, but the group index, not the assignment order, decides the
    ''' command prefix in sendAllPassData.
    ''' </summary>
    Private Sub initAllPass()

        AllPassEqDataFc(2, 0) = NumericUpDown175
        AllPassEqDataFc(2, 1) = NumericUpDown177
        AllPassEqDataFc(2, 2) = NumericUpDown173

        AllPassEqDataQ(2, 0) = NumericUpDown174
        AllPassEqDataQ(2, 1) = NumericUpDown176
        AllPassEqDataQ(2, 2) = NumericUpDown172

        AllPassEqDataFc(1, 0) = NumericUpDown187
        AllPassEqDataFc(1, 1) = NumericUpDown189
        AllPassEqDataFc(1, 2) = NumericUpDown185

        AllPassEqDataQ(1, 0) = NumericUpDown186
        AllPassEqDataQ(1, 1) = NumericUpDown188
        AllPassEqDataQ(1, 2) = NumericUpDown184

        AllPassEqDataFc(0, 0) = NumericUpDown181
        AllPassEqDataFc(0, 1) = NumericUpDown183
        AllPassEqDataFc(0, 2) = NumericUpDown179

        AllPassEqDataQ(0, 0) = NumericUpDown180
        AllPassEqDataQ(0, 1) = NumericUpDown182
        AllPassEqDataQ(0, 2) = NumericUpDown178

        For j = 0 To 2
            For i = 0 To 2
                ' Frequency is limited to 20-20000 and Q to 0.1-16. Both limits are set before the
                ' handlers are attached, so any clamping here sends nothing.
                AllPassEqDataFc(j, i).Minimum = 20
                AllPassEqDataFc(j, i).Maximum = 20000
                AllPassEqDataQ(j, i).Minimum = 0.1
                AllPassEqDataQ(j, i).Maximum = 16

                AddHandler AllPassEqDataFc(j, i).ValueChanged, AddressOf Me.AllPassEqDataFc_ValueChanged
                AddHandler AllPassEqDataQ(j, i).ValueChanged, AddressOf Me.AllPassEqDataFc_ValueChanged

            Next

        Next
    End Sub
    ''' <summary>
    ''' Runs for any all-pass frequency or Q change: the status label is updated first, then the
    ''' changed filter's values are sent.
    ''' </summary>
    Private Sub AllPassEqDataFc_ValueChanged(sender As Object, e As System.EventArgs)
        LabelStatusShow(sender)
        sendAllPassData(sender)
    End Sub

    ''' <summary>
    ''' Finds the filter whose frequency or Q control is the sender by comparing hash codes, then
    ''' sends that filter's frequency and Q together as index|frequency|Q. The prefix picks the
    ''' group: 0025, 0026 or 0027 for groups 0, 1 and 2. Example: group 1, filter 2 at 1000 with Q
    ''' 0.7 sends 00262|1000.0|0.7.
    ''' </summary>
    Private Sub sendAllPassData(ByVal sender As Object)
        Dim q As String = ""
        Dim i As Integer
        Dim j As Integer
        For j = 0 To 2
            For i = 0 To 2
                ' Or evaluates both sides, and the scan does not stop at a match, so any other
                ' control with an equal hash code would be sent as well.
                If sender.GetHashCode = AllPassEqDataFc(j, i).GetHashCode Or _
                    sender.GetHashCode = AllPassEqDataQ(j, i).GetHashCode Then
                    ' The fifth FormatNumber argument turns off digit grouping, so 20000 goes out
                    ' as 20000.0 with no group separator.
                    q = CStr(i) & "|" & FormatNumber(AllPassEqDataFc(j, i).Value, 1, , , TriState.False) & _
                                     "|" & FormatNumber(AllPassEqDataQ(j, i).Value, 1)
                    Select Case j
                        Case 0
                            SendData("0025" & q)
                        Case 1
                            SendData("0026" & q)
                        Case 2
                            SendData("0027" & q)
                    End Select

                End If

            Next
        Next
    End Sub

    ''' <summary>
    ''' Sends one PEQ band of channel j as index|frequency|Q|gain, with prefix 0013, 0014 or 0015
    ''' for channels 0, 1 and 2. Channel 3 matches no Case, so nothing is sent for it. Band indexes
    ''' above 9 have no controls, so they are written to the debug log and dropped. Example: channel
    ''' 0, band 3 at 250 with Q 1.4 and gain 3 sends 00133|250.0|1.4|3.0.
    ''' </summary>
    Private Sub sendOutEqData(ByVal j As Short, ByVal i As Short)
        Dim q As String = ""
        If (i > 9) Then
            Common.winAPI.zDebug("j=" & CStr(j))
            Common.winAPI.zDebug("i=" & CStr(i))
            Return
        End If
        ' When the OutEqPingZhiCheck box is ticked, the gain field is fixed at 0.0 whatever the
        ' gain control shows; frequency and Q still come from the controls.
        If OutEqPingZhiCheck(j, i).Checked Then
            q = CStr(i) & "|" & FormatNumber(OutEqDataFc(j, i).Value, 1, , , TriState.False) & _
                            "|" & FormatNumber(OutEqDataQ(j, i).Value, 1) & "|0.0"
        Else
            q = CStr(i) & "|" & FormatNumber(OutEqDataFc(j, i).Value, 1, , , TriState.False) & _
                         "|" & FormatNumber(OutEqDataQ(j, i).Value, 1) & "|" & FormatNumber(OutEqDataGain(j, i).Value, 1)

        End If
        Select Case j
            Case 0
                SendData("0013" & q)
            Case 1
                SendData("0014" & q)
            Case 2
                SendData("0015" & q)
        End Select
    End Sub

    ''' <summary>
    ''' Sends channel j's high-pass frequency and filter-type text with prefix 0016, followed
    ''' directly by the channel digit. Example: channel 1 at 68 sends 00161|68.0| followed by the
    ''' combo box text. Unlike the PEQ sender, every channel index, 3 included, is sent.
    ''' </summary>
    Private Sub sendOutHFData(ByVal j As Short)
        Dim q As String = ""


        q = FormatNumber(OutEqDataHPF(j).Value, 1, , , TriState.False) & "|" & OutEqDataHPFilter(j).Text
        SendData("0016" & CStr(j) & "|" & q)
    End Sub
    ''' <summary>
    ''' Same layout as sendOutHFData, for the low-pass frequency and type with prefix 0017.
    ''' </summary>
    Private Sub sendOutLFData(ByVal j As Short)
        Dim q As String = ""
        q = FormatNumber(OutEqDataLPF(j).Value, 1, , , TriState.False) & "|" & OutEqDataLPFilter(j).Text
        SendData("0017" & CStr(j) & "|" & q)
    End Sub

    ''' <summary>
    ''' Collects the six overview checkboxes, the four per-channel boxes followed by gain and EQ,
    ''' under one CheckedChanged handler, then draws the overview once.
    ''' </summary>
    Private Sub initOutAll()

        TabPageOutAllCheckBox(0) = TabPageOutAllCheckBox1
        TabPageOutAllCheckBox(1) = TabPageOutAllCheckBox2
        TabPageOutAllCheckBox(2) = TabPageOutAllCheckBox3
        TabPageOutAllCheckBox(3) = TabPageOutAllCheckBox4
        TabPageOutAllCheckBox(4) = TabPageOutAllCheckBoxGain
        TabPageOutAllCheckBox(5) = TabPageOutAllCheckBoxEq

        For i = 0 To 5
            AddHandler TabPageOutAllCheckBox(i).CheckedChanged, AddressOf Me.TabPageOutAllCheckBox_CheckedChanged
        Next

        drawOutAll()
    End Sub

End Class
