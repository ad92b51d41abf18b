' Builds and reads the two text files behind the form's two-language display. initFontFile writes
' a resource table with one "key = English = Chinese" line per entry. OpenInitFont reads such a
' table, passes each key and the column for the checked language to initFont, then calls
' userDefine to lay the user-editable names over it. Those names sit in Resources\save.save as
' "key=value" lines whose translatable values are "English/Chinese" pairs: ReadSaveFile finds a
' key, the getSaveData helpers pick one half, and the WriteSaveFile variants rewrite the whole
' file from values read beforehand. Each access opens, scans and closes the file anew, and
' failures are only logged.
Imports System.IO
Imports System.Threading
Imports Microsoft.VisualBasic.FileIO
Imports ZalnoTro.Common

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '**********************************************界面中所有字符串定义****************************************************
    '
    Dim FontLanvevelName As String                      ''默认标题
    ''' <summary>
    ''' The label, delay-unit, channel and on/off strings below share their names with keys in the
    ''' resource table written by initFontFile, where those keys carry the matching English and
    ''' Chinese texts.
    ''' </summary>
    Dim RightClickToSystemSettings As String        ''界面右键更多

    Dim FontDeviceStatusSuccess As String           ''设备连接成功

    ''' <summary>
    ''' In the resource table these three keys hold the unit suffixes (ms), (m) and (ft), paired
    ''' with the three entries of sysDelayUnit.
    ''' </summary>
    Dim FontDelayMs As String                       '分别选择分别代表什么单位
    Dim FontDelayMetres As String
    Dim FontDelayFeet As String
    Public FontEditChannelName As String       '编辑通道名称
    Public FontSave As String                  '保存
    Dim FontChannelLabelText As String
    Dim FontNoSignalInput As String
    Dim FontOn As String
    Dim FontOff As String

    Public FontTongBu As String '同步中。。。

    ''' <summary>
    ''' Creates or overwrites FileName with the default resource table that OpenInitFont parses; any
    ''' failure is logged and the file may be left partly written.
    ''' </summary>
    Private Sub initFontFile(ByVal FileName As String)

        Try
            ' Each line needs exactly two "=" signs, because OpenInitFont splits on "=" and reads
            ' columns 1 and 2; a text containing "=" would shift the columns.
            Using stream As StreamWriter = New StreamWriter(FileName)
                stream.WriteLine("FontLanvevelName = SWAN DSP Audio System Control Software = SWAN 数字音频DSP调音软件")

                '菜单
                stream.WriteLine("FileToolStripMenuItem.Text = File(&F) = 文件(&F)")
                stream.WriteLine("OpenToolStripMenuItem.Text = Open = 打开")
                stream.WriteLine("SaveToolStripMenuItem.Text = Save To PC=保存到电脑")
                stream.WriteLine("saveToDeviceToolStripTextBox.Text = Save To Device=保存到设备")
                stream.WriteLine("saveToMcu.Text = User Pre=用户预设")
                stream.WriteLine("ExitToolStripMenuItem.Text =Exit=退出")
                stream.WriteLine("EditToolStripMenuItem.Text = Edit(&E) = 编辑(&E)")
                stream.WriteLine("EditChannelNameToolStripMenuItem.Text = Edit Channel Name=编辑通道名称")
                stream.WriteLine("DeviceToolStripMenuItem.Text = Device(&D) = 设备选择(&D)")
                stream.WriteLine("LanguageToolStripMenuItem.Text = Language(&L) = 语言(&L)")
                stream.WriteLine("LanguageEng.Text = English = 英文")
                stream.WriteLine("LanguageChn.Text = Chinese = 中文")
                stream.WriteLine("HelpToolStripMenuItem.Text = Help(&H) = 帮助(&H)")
                stream.WriteLine("AboutToolStripMenuItem.Text = About = 关于")

                stream.WriteLine("GroupBox1.Text = Connect Status=连接状态")
                stream.WriteLine("FontDeviceStatusSuccess = Connect Success=设备连接成功")
                stream.WriteLine("FontDeviceStatusSearch = Searching Device...=正在搜索设备...")

                stream.WriteLine("TabPageMain.Text = Panel = 面板")
                stream.WriteLine("RightClickToSystemSettings = Right Click To System Settings=点击右键可进入系统设置")
                stream.WriteLine("TabPageVmeter.Text = SystemSetting = 系统设置")

                stream.WriteLine("Label182.Text = LF Source=LF输入源")
                stream.WriteLine("Label218.Text = MF Source=MF输入源")
                stream.WriteLine("Label269.Text = F1/F2/SUB Source = F1/F2/SUB输入源")
                stream.WriteLine("Label321.Text = AUX Source=AUX输出源")
                stream.WriteLine("InputABSameCheckBox.Text = ChA And ChB Simultaneous Adjusts=ChA和ChB同时调整")
                stream.WriteLine("Label186.Text = Limiter = 限幅器")
                stream.WriteLine("Label185.Text = Threshold(dBu) = 门限值(dBu)")
                stream.WriteLine("Label187.Text = Attack Time(ms)=启动时间(ms)")
                stream.WriteLine("Label188.Text = Release(s) = 释放时间(s)")

                stream.WriteLine("TabPageGain.Text = Gain = 增益")
                stream.WriteLine("GroupBox52.Text = Input Signal Adjust Gain = 信号输入增益调节")
                stream.WriteLine("GroupBox53.Text = AMP Output Adjust Gain=功放输出增益调节")
                stream.WriteLine("GroupBox54.Text = Aux Output Adjust Gain=辅助输出增益调节")
                stream.WriteLine("Label374.Text = VolumeMax = 最大音量")
                stream.WriteLine("Label375.Text = VolumeMax = 最大音量")
                stream.WriteLine("Label376.Text = VolumeMax = 最大音量")


                stream.WriteLine("TabPageDelay.Text = Delay = 延时")
                stream.WriteLine("FontDelayMs = (ms) = (毫秒)")
                stream.WriteLine("FontDelayMetres = (m) = (米)")
                stream.WriteLine("FontDelayFeet = (ft) = (英尺)")

                stream.WriteLine("Label564.Text = Delay Unit=延时单位")
                stream.WriteLine("sysDelayUnit.Items(0) = Millisecond = 时间(毫秒)")
                stream.WriteLine("sysDelayUnit.Items(1) = Metres = 距离(米)")
                stream.WriteLine("sysDelayUnit.Items(2) = Feet = 距离(英尺)")

                stream.WriteLine("Label65.Text = Frequency = 中心频率(Hz)")
                stream.WriteLine("Label66.Text = Q = Q值")
                stream.WriteLine("Label67.Text = Gain = 增益(dB)")
                stream.WriteLine("InEqPingZhiCheck(0-2,0-9).Text = Bypass = 平直")
                stream.WriteLine("InBtResetAllPeq(0-2).Text = Reset All PEQs = 复位所有均衡")
                stream.WriteLine("InBtBypass(0-2).Text = All PEQs Bypass = 全部均衡平直")
                stream.WriteLine("Label183.Text = Highpass Filter=高通(低切)")
                stream.WriteLine("Label184.Text = Lowpass Filter=低通(高切)")
                stream.WriteLine("Label324.Text = Gain = 增益")
                stream.WriteLine("Label377.Text = VolumeMax = 最大音量")
                stream.WriteLine("Label373.Text = AUX Source=AUX输出源")

                stream.WriteLine("Label322.Text = Delay = 延时")
                stream.WriteLine("Button53.Text = Stereo Synchro=立体声同步")
                stream.WriteLine("Label1.Text = Delay Synchro=同步延时")

                stream.WriteLine("CheckBox111.Text = Enabled = 可用")
                stream.WriteLine("CheckBox112.Text = Disenabled = 不可用")


                stream.WriteLine("About.Text = About = 关于")
                stream.WriteLine("About.Button1.Text = OK = 确定")
                stream.WriteLine("About.Label1.Text = Example Sound Works Co.= 示例声学工作室")

                stream.WriteLine("ChangeName.Text = Edit Channel Name=编辑通道名称")
                stream.WriteLine("ChangeName.FontChangeNameEdit = Edit = 编辑")
                stream.WriteLine("ChangeName.FontChangeNameSave = Save = 保存")

                stream.WriteLine("FontOn =ON=开")
                stream.WriteLine("FontOff = OFF = 关")
                stream.WriteLine("FontValueMax = Already Max=已是最大")
                stream.WriteLine("FontValueMin = Already Min=已是最小")

                stream.WriteLine("sysResetBt.Text = Reset=复位")
                stream.WriteLine("GroupBox61.Text = Situational Model=情景模式")
                stream.WriteLine("GroupBox56.Text = User Defined=自定义")
                stream.WriteLine("sysSetPre1.Text = Pre1 = 出厂预设1")
                stream.WriteLine("sysSetPre2.Text = Pre2 = 出厂预设2")
                stream.WriteLine("sysSetPre3.Text = Pre3 = 出厂预设3")
                stream.WriteLine("sysSetPre4.Text = Pre4 = 出厂预设4")
                stream.WriteLine("sysSetPre5.Text = User Pre1=用户预设1")
                stream.WriteLine("sysSetPre6.Text = User Pre2=用户预设2")
                stream.WriteLine("sysSetPre7.Text = User Pre3=用户预设3")
                stream.WriteLine("sysSetPre8.Text = User Pre4=用户预设4")
                stream.WriteLine("sysSetPre9.Text = User Pre5=用户预设5")
                stream.WriteLine("sysSetPre10.Text = User Pre6=用户预设6")
                stream.WriteLine("sysSetPre11.Text = User Pre7=用户预设7")
                stream.WriteLine("sysSetPre12.Text = User Pre8=用户预设8")
                stream.WriteLine("sysSetPre13.Text = User Pre9=用户预设9")
                stream.WriteLine("sysSetPre14.Text = User Pre10=用户预设10")
                stream.WriteLine("sysSetPre15.Text = User Pre11=用户预设11")

                stream.WriteLine("setResetMsgBoxTitle = Message = 消息")
                stream.WriteLine("setResetMsgBoxMsg = Reset All?=设置机器复位？")
                stream.WriteLine("setPreMsgBoxTitle = Message = 消息")
                stream.WriteLine("setPreMsgBoxMsg =Set =设置")
                stream.WriteLine("BtResetAllPeqMsgBoxTitle = Message = 消息")
                stream.WriteLine("BtResetAllPeqMsgBoxMsg = Reset All PEQs To Flat?=拉平所有的均衡段？")

                stream.WriteLine("EqTiShi.Text = Left key: frequency/ gain, Right Key: Q = 按住左键调频率和增益，按住右键调Q值")

                stream.WriteLine("FontEditChannelName = Edit Channel Name=编辑通道名称")
                stream.WriteLine("FontSave = Save = 保存")
                stream.WriteLine("FontReName = ReName = 重命名")
                stream.WriteLine("ReName.Text = ReName = 重命名")
                stream.WriteLine("ReName.ButtonOk.Text = OK = 确定")
                stream.WriteLine("ReName.ButtonCance.Text = Cance = 取消")
                stream.WriteLine("FontNoSignalInput = No Signal Input=无信号输入")
                stream.WriteLine("FontChannelLabelText = have signal=有信号输入")

                stream.WriteLine("closeWindow.ButtonOk.Text = OK = 确定")
                stream.WriteLine("closeWindow.ButtonCance.Text = Cance = 取消")
                stream.WriteLine("closeWindow.Label2.Text = Auto Save?=自动保存？")

                stream.WriteLine("Label145.Text = BlueTooth = 蓝牙")
                stream.WriteLine("BlueToothMode.Items(0) = Stereo = 立体声")
                stream.WriteLine("BlueToothMode.Items(1) = Mono = 单声道")
                stream.WriteLine("BlueToothTiShi.Text = Please Connect AUX Out=请从主箱的AUX输出")


                stream.WriteLine("FontTongBu = Synchronizing......= 正在同步......")


                stream.WriteLine("Lock.Label1Text0 = Please enter 4 bit passwords: = 请输入4位密码：")
                stream.WriteLine("Lock.Label1Text1 = Locked,Please enter passwords: = 已锁定，请输入密码解锁：")
                stream.WriteLine("Lock.ChangePassWordBtText = Change PassWord = 修改密码")
                stream.WriteLine("Lock.Label2Text = Please enter old passwords: = 请输入原密码：")
                stream.WriteLine("Lock.Label3Text = Please enter new passwords: = 请输入新密码：")


                stream.WriteLine("ButtonForAutoMute.Text = AutoMute = 自动静音")

            End Using
        Catch ex As Exception
            ' Only the message is logged; the caller gets no sign that the table was not written.
            zDebug("initSaveFile异常:                                                        " & ex.Message)
        End Try

    End Sub


    '加载用户预设
    Private Sub userDefine()
        ' Runs over every sysSetPre entry and copies each name into saveToMcu at the same index,
        ' so saveToMcu must be at least as long as sysSetPre.
        Dim ss As Integer = UBound(Me.sysSetPre)
        For i = 0 To ss
            ' Index i maps to key sysSetPre(i+1).Text, so entry 0 reads sysSetPre1.Text;
            ' getSaveData0 returns the half for the current language.
            Me.sysSetPre(i).Text = getSaveData0("sysSetPre" & CStr(i + 1) & ".Text")
            Me.saveToMcu(i).Text = Me.sysSetPre(i).Text
        Next
        Me.LFLabel.Text = getSaveData0("LFLabel.Text")
        Me.MFLabel.Text = getSaveData0("MFLabel.Text")
        Me.HFLabel.Text = getSaveData0("HFLabel.Text")
        Me.AuxLabel.Text = getSaveData0("AuxLabel.Text")
    End Sub

    ''' <summary>
    ''' ShowDialog opens About modally and returns only when it is closed.
    ''' </summary>
    Private Sub 关于ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        About.ShowDialog()
    End Sub


    ''' <summary>
    ''' Returns the half of a stored "English/Chinese" value for the current language: "Bass/低音"
    ''' gives "Bass" with English checked and "低音" otherwise. If the value has no "/", the Chinese
    ''' branch indexes past the array and throws.
    ''' </summary>
    Private Function getSaveData0(ByVal s As String)
        Dim str As String() = Split(ReadSaveFile(s), "/")
        If Me.LanguageEng.Checked Then
            Return str(0)
        Else
            Return str(1)
        End If
    End Function

    ''' <summary>
    ''' The mirror of getSaveData0: it returns the half for the language not selected, so
    ''' WriteSaveFile0 can keep that text while replacing the current one.
    ''' </summary>
    Private Function getSaveData(ByVal s As String)
        Dim str As String() = Split(ReadSaveFile(s), "/")
        If Me.LanguageEng.Checked Then
            Return str(1)
        Else
            Return str(0)
        End If
    End Function
    '写入配置文件
    Private Sub WriteSaveFile()
        ' Every value is read before the StreamWriter opens, because opening the writer empties
        ' the file and later reads would find nothing.
        Dim index As String = ReadSaveFile("DeviceSelectIndex")
        ' Fifteen slots, one for each sysSetPre1.Text to sysSetPre15.Text key.
        Dim userDefined(14) As String
        For i = 0 To UBound(userDefined)
            userDefined(i) = ReadSaveFile("sysSetPre" & CStr(i + 1) & ".Text")
        Next

        Dim LFLabel_TEXT As String = ReadSaveFile("LFLabel.Text")
        Dim MFLabel_TEXT As String = ReadSaveFile("MFLabel.Text")
        Dim HFLabel_TEXT As String = ReadSaveFile("HFLabel.Text")
        Dim AuxLabel_TEXT As String = ReadSaveFile("AuxLabel.Text")
        Dim sn As String = ReadSaveFile("userSn")
        Dim Test_TEXT As String = ReadSaveFile("Test")


        Try
            ' The whole file is rebuilt from the values read above, so any key not on this list is
            ' dropped, and the Language line follows the current menu choice. The relative path
            ' resolves against the process's current directory.
            Using stream As StreamWriter = New StreamWriter("Resources\save.save")
                stream.WriteLine("DeviceSelectIndex=" & index)
                If Me.LanguageEng.Checked Then
                    stream.WriteLine("Language=English")

                Else
                    stream.WriteLine("Language=中文")
                End If
                For i = 0 To UBound(userDefined)
                    stream.WriteLine("sysSetPre" & CStr(i + 1) & ".Text=" & userDefined(i))
                Next
                stream.WriteLine("LFLabel.Text=" & LFLabel_TEXT)
                stream.WriteLine("MFLabel.Text=" & MFLabel_TEXT)
                stream.WriteLine("HFLabel.Text=" & HFLabel_TEXT)
                stream.WriteLine("AuxLabel.Text=" & AuxLabel_TEXT)
                ' Written with spaces around "=", which ReadSaveFile still matches because it
                ' trims both the key and the value.
                stream.WriteLine("userSn = " & sn)
                stream.WriteLine("Test=" & Test_TEXT)
            End Using
        Catch ex As Exception
            winAPI.zDebug("WriteSaveFile异常:" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Like WriteSaveFile, but it stores the on-screen preset and band-label texts in the slot for
    ''' the current language and keeps the other language's text taken from the file.
    ''' </summary>
    Private Sub WriteSaveFile0()
        Dim index As String = ReadSaveFile("DeviceSelectIndex")
        Dim userDefined(14) As String
        For i = 0 To UBound(userDefined)
            ' getSaveData returns the other language's half here; the current half is taken from
            ' the controls further down.
            userDefined(i) = getSaveData("sysSetPre" & CStr(i + 1) & ".Text")
        Next

        Dim LFLabel_TEXT As String = getSaveData("LFLabel.Text")
        Dim MFLabel_TEXT As String = getSaveData("MFLabel.Text")
        Dim HFLabel_TEXT As String = getSaveData("HFLabel.Text")
        Dim AuxLabel_TEXT As String = getSaveData("AuxLabel.Text")
        Dim sn As String = ReadSaveFile("userSn")
        Dim Test_TEXT As String = ReadSaveFile("Test")


        Try
            Using stream As StreamWriter = New StreamWriter("Resources\save.save")
                stream.WriteLine("DeviceSelectIndex=" & index)

                If Me.LanguageEng.Checked Then
                    stream.WriteLine("Language=English")
                Else
                    stream.WriteLine("Language=中文")
                End If

                ' The pair order stays English first whatever the language. With English checked,
                ' a preset shown as "Party" whose stored value was "Show/演出" is written as
                ' "Party/演出".
                If Me.LanguageEng.Checked Then
                    For i = 0 To UBound(userDefined)
                        stream.WriteLine("sysSetPre" & CStr(i + 1) & ".Text=" & Me.sysSetPre(i).Text & "/" & userDefined(i))
                    Next

                    stream.WriteLine("LFLabel.Text=" & Me.LFLabel.Text & "/" & LFLabel_TEXT)
                    stream.WriteLine("MFLabel.Text=" & Me.MFLabel.Text & "/" & MFLabel_TEXT)
                    stream.WriteLine("HFLabel.Text=" & Me.HFLabel.Text & "/" & HFLabel_TEXT)
                    stream.WriteLine("AuxLabel.Text=" & Me.AuxLabel.Text & "/" & AuxLabel_TEXT)
                Else
                    For i = 0 To UBound(userDefined)
                        ' With Chinese checked the current control text goes after the "/", so
                        ' only the Chinese half changes.
                        stream.WriteLine("sysSetPre" & CStr(i + 1) & ".Text=" & userDefined(i) & "/" & Me.sysSetPre(i).Text)
                    Next

                    stream.WriteLine("LFLabel.Text=" & LFLabel_TEXT & "/" & Me.LFLabel.Text)
                    stream.WriteLine("MFLabel.Text=" & MFLabel_TEXT & "/" & Me.MFLabel.Text)
                    stream.WriteLine("HFLabel.Text=" & HFLabel_TEXT & "/" & Me.HFLabel.Text)
                    stream.WriteLine("AuxLabel.Text=" & AuxLabel_TEXT & "/" & Me.AuxLabel.Text)

                End If
                stream.WriteLine("userSn = " & sn)
                stream.WriteLine("Test=" & Test_TEXT)
            End Using
        Catch ex As Exception
            winAPI.zDebug("WriteSaveFile异常:" & ex.Message)
        End Try
    End Sub

    '添加参数到文件中
    Public Sub WriteSaveFile(ByVal addr As String, ByVal data As String)
        ' Holds at most 1001 lines; a longer file throws while reading, before the writer opens,
        ' so the file is left as it was.
        Dim str(1000) As String
        Dim strIndex As Integer = 0
        Try
            ' The file is read fully into memory first, since the StreamWriter below truncates it
            ' on opening.
            Using stream As StreamReader = New StreamReader("Resources\save.save")
                While stream.EndOfStream <> True
                    str(strIndex) = stream.ReadLine
                    strIndex += 1
                End While
            End Using
            ' Lines are written back in their original order and only the line whose trimmed key
            ' equals addr is changed; an unknown addr leaves the content unchanged.
            Using stream As StreamWriter = New StreamWriter("Resources\save.save")
                For i = 0 To strIndex - 1
                    Dim tmp As String() = Split(str(i), "=")
                    If Trim(tmp(0)) = addr Then
                        ' These four keys hold one plain value, so data replaces it whole; all
                        ' other keys are treated as "English/Chinese" pairs.
                        If "Language" = addr Or "Test" = addr Or "userSn" = addr Or "DeviceSelectIndex" = addr Then
                            str(i) = tmp(0) & "=" & data
                        Else
                            ' The stored value must contain a "/" with both halves present.
                            ' Example: "LFLabel.Text=Bass/低音" with Chinese checked and data "低频"
                            ' becomes "LFLabel.Text=Bass/低频".
                            Dim tmp1 As String() = Split(Trim(tmp(1)), "/")
                            If LanguageEng.Checked Then
                                str(i) = tmp(0) & "=" & data & "/" & tmp1(1)
                            Else
                                str(i) = tmp(0) & "=" & tmp1(0) & "/" & data
                            End If

                        End If
                    End If
                    stream.WriteLine(str(i))
                Next
            End Using
        Catch ex As Exception
            zDebug("WriteSaveFile异常:" & ex.Message)
        End Try
    End Sub
    '读取文件中具体的数据
    Public Function ReadSaveFile(ByVal addr As String) As String
        ' Returns "" when the key is absent, when the file cannot be opened, or when the matching
        ' line has no "=".
        Dim result As String = ""
        Try
            Using stream As StreamReader = New StreamReader("Resources\save.save")
                While stream.EndOfStream <> True
                    ' Only the text between the first and second "=" is kept, so a value that
                    ' itself contains "=" comes back cut short.
                    Dim tmp As String() = Split(stream.ReadLine, "=")
                    ' The first line whose trimmed key matches wins; later duplicates are ignored.
                    If Trim(tmp(0)) = addr Then
                        result = Trim(tmp(1))
                        Exit While
                    End If
                End While
            End Using
        Catch ex As Exception
            winAPI.zDebug("ReadSaveFile异常:" & ex.Message)
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Expects the three-column layout from initFontFile. A line with fewer than three parts, blank
    ''' lines included, throws inside the loop, so the remaining keys and the userDefine call are
    ''' skipped.
    ''' </summary>
    Private Sub OpenInitFont(path As String)
        Try
            Using stream As StreamReader = New StreamReader(path)
                While stream.EndOfStream <> True
                    Dim s As String() = Split(stream.ReadLine, "=")
                    ' "FontOn =ON=开" splits into "FontOn ", "ON" and "开", so after trimming
                    ' initFont receives "ON" in English and "开" otherwise.
                    If LanguageEng.Checked Then
                        initFont(Trim(s(0)), Trim(s(1)))
                    Else
                        initFont(Trim(s(0)), Trim(s(2)))
                    End If
                End While
            End Using
            ' Called after the table so the saved user names replace any default texts the table
            ' assigned to the same controls.
            userDefine()
        Catch ex As Exception
            winAPI.zDebug("OpenInitFont异常:" & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' The resource key for this array gives index ranges 0-2 and 0-9, one bypass check box per
    ''' cell.
    ''' </summary>
    Dim InEqPingZhiCheck(,) As CheckBox

    ''' <summary>
    ''' The resource keys for InBtResetAllPeq and InBtBypass give index range 0-2.
    ''' </summary>
    Dim InBtResetAllPeq() As Button
    Dim InBtBypass() As Button

    Friend WithEvents LFLabel As Label
    Friend WithEvents HFLabel As Label
    Friend WithEvents Label184 As Label
    Friend WithEvents Label183 As Label
    Friend WithEvents BlueToothTiShi As Label
    Friend WithEvents GroupBox61 As GroupBox
    Friend WithEvents ButtonForAutoMute As Button
End Class
