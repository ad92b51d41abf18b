' Applies translated interface text one entry per call: initFont takes a key naming a target and
' the string to put there, and a single Select Case routes it. Most keys set one control's Text.
' Some keys set several controls at once, walk control arrays, or store the string in a field that
' messages and dialogs read later. Cached status strings replace LabelMsg's text only while the
' label still shows the old value, so a language switch also updates a status message already on
' screen. Unknown keys are ignored, and any exception is sent to zDebug rather than thrown to the
' caller.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' addr is compared with each Case as an exact string. Most keys spell the target member, such
    ''' as "Label60.Text", but keys without ".Text" name a cached string field or a selection index,
    ''' and s then means that value rather than a caption.
    ''' </summary>
    Private Sub initFont(addr As String, s As String) ''初始化界面语言
        Try
            Select Case addr
                ' Each preset key sets two captions, the preset button and its matching
                ' save-to-MCU item, so the pair always reads the same after a language change.
                Case "sysSetPre1.Text"
                    sysSetPre1.Text = s
                    saveToMcu1.Text = s
                Case "sysSetPre2.Text"
                    sysSetPre2.Text = s
                    saveToMcu2.Text = s
                Case "sysSetPre3.Text"
                    sysSetPre3.Text = s
                    saveToMcu3.Text = s
                Case "sysSetPre4.Text"
                    sysSetPre4.Text = s
                    saveToMcu4.Text = s
                Case "sysSetPre5.Text"
                    sysSetPre5.Text = s
                    saveToMcu5.Text = s
                Case "sysSetPre6.Text"
                    sysSetPre6.Text = s
                    saveToMcu6.Text = s
                Case "sysSetPre7.Text"
                    sysSetPre7.Text = s
                    saveToMcu7.Text = s
                Case "sysSetPre8.Text"
                    sysSetPre8.Text = s
                    saveToMcu8.Text = s
                Case "sysSetPre9.Text"
                    sysSetPre9.Text = s
                    saveToMcu9.Text = s
                Case "sysSetPre10.Text"
                    sysSetPre10.Text = s
                    saveToMcu10.Text = s
                Case "sysSetPre11.Text"
                    sysSetPre11.Text = s
                    saveToMcu11.Text = s
                Case "sysSetPre12.Text"
                    sysSetPre12.Text = s
                    saveToMcu12.Text = s
                Case "sysSetPre13.Text"
                    sysSetPre13.Text = s
                    saveToMcu13.Text = s
                Case "sysSetPre14.Text"
                    sysSetPre14.Text = s
                    saveToMcu14.Text = s
                Case "sysSetPre15.Text"
                    sysSetPre15.Text = s
                    saveToMcu15.Text = s
                Case "sysSetPre16.Text"
                    sysSetPre16.Text = s
                    saveToMcu16.Text = s
                Case "sysResetBt.Text"          '还原
                    sysResetBt.Text = s
                Case "sysHighResetBt.Text"      '高级还原
                    sysHighResetBt.Text = s
                ' Menu keys map one to one onto the ToolStrip items of the same name, with no side
                ' effects.
                Case "FileToolStripMenuItem.Text"
                    FileToolStripMenuItem.Text = s
                Case "OpenToolStripMenuItem.Text"
                    OpenToolStripMenuItem.Text = s
                Case "SaveToolStripMenuItem.Text"
                    SaveToolStripMenuItem.Text = s
                Case "saveToDeviceToolStripTextBox.Text"        ''保存到设备
                    saveToDeviceToolStripTextBox.Text = s
                Case "ExitToolStripMenuItem.Text"
                    ExitToolStripMenuItem.Text = s
                Case "SetToolStripMenuItem.Text"
                    SetToolStripMenuItem.Text = s
                Case "DeviceToolStripMenuItem.Text"
                    DeviceToolStripMenuItem.Text = s
                Case "SetConnectModeSelect"
                    ' Here s is a selection index, not text. UBound gives the last index, so the
                    ' loop visits every BtSet item and checks only the one whose index, as a
                    ' string, equals s. For example, s = "2" checks BtSet(2) and unchecks all
                    ' others; a non-numeric or out-of-range s leaves every item unchecked.
                    Dim count As Integer = UBound(BtSet)
                    Dim index As Integer
                    For index = 0 To count
                        If index.ToString() = s Then
                            BtSet(index).Checked = True
                        Else
                            BtSet(index).Checked = False
                        End If
                    Next
                Case "BtDeviceSelect"
                    ' Same index rule as SetConnectModeSelect, applied to BtDevice: s = "0" checks
                    ' only BtDevice(0).
                    Dim count As Integer = UBound(BtDevice)
                    Dim index As Integer
                    For index = 0 To count
                        If index.ToString() = s Then
                            BtDevice(index).Checked = True
                        Else
                            BtDevice(index).Checked = False
                        End If
                    Next
                Case "SpeakerToolStripMenuItem.Text"
                    SpeakerToolStripMenuItem.Text = s   ''扬声器
                Case "HQSeriesToolStripMenuItem.Text"
                    HQSeriesToolStripMenuItem.Text = s
                Case "HVSSeriesToolStripMenuItem.Text"
                    HVSSeriesToolStripMenuItem.Text = s
                Case "PRSeriesToolStripMenuItem.Text"
                    PRSeriesToolStripMenuItem.Text = s
                Case "QSeriesToolStripMenuItem.Text"
                    QSeriesToolStripMenuItem.Text = s
                Case "TSeriesToolStripMenuItem.Text"
                    TSeriesToolStripMenuItem.Text = s
                Case "LanguageToolStripMenuItem.Text"
                    LanguageToolStripMenuItem.Text = s
                Case "LanguageEng.Text"
                    LanguageEng.Text = s
                Case "LanguageChn.Text"
                    LanguageChn.Text = s
                Case "HelpToolStripMenuItem.Text"
                    HelpToolStripMenuItem.Text = s
                Case "AboutToolStripMenuItem.Text"
                    AboutToolStripMenuItem.Text = s
                Case "GroupBox1.Text"

                    GroupBox1.Text = s
                Case "FontDeviceStatusSuccess"   ''设备连接成功!
                    ' LabelMsg is rewritten only if it currently shows the previous cached string.
                    ' For example, if it shows the old success text it becomes s, and any other
                    ' message is left alone. The field is updated after the comparison; reversing
                    ' the two steps would compare against the new text and the label would never
                    ' be refreshed.
                    If LabelMsg.Text = FontDeviceStatusSuccess Then
                        LabelMsg.Text = s
                    End If
                    FontDeviceStatusSuccess = s
                Case "DeviceStatusSuccess"      ''设备连接
                    If LabelMsg.Text = DeviceStatusSuccess Then
                        LabelMsg.Text = s
                    End If
                    DeviceStatusSuccess = s
                Case "FontDeviceLink"   ''连接
                    ' Only stored; no control is updated here, so the new text shows up wherever
                    ' FontDeviceLink is read later.
                    FontDeviceLink = s
                Case "FontDeviceStatusError"
                    If LabelMsg.Text = FontDeviceStatusError Then
                        LabelMsg.Text = s
                    End If
                    FontDeviceStatusError = s
                Case "FontDeviceStatusSearch"
                    If LabelMsg.Text = FontDeviceStatusSearch Then
                        LabelMsg.Text = s
                    End If
                    FontDeviceStatusSearch = s
                Case "BtPanel.Text"
                    BtPanel.Text = s
                Case "BtSystemset.Text"
                    BtSystemset.Text = s
                Case "BtRoute.Text"
                    BtRoute.Text = s
                Case "BtGain.Text"
                    BtGain.Text = s
                Case "BtDelay.Text"
                    BtDelay.Text = s
                Case "BtVumeter.Text"
                    BtVumeter.Text = s
                Case "BtTestMode.Text"
                    BtTestMode.Text = s
                Case "Label60.Text"
                    Label60.Text = s
                Case "Label62.Text"
                    Label62.Text = s
                Case "GroupBox61.Text"
                    GroupBox61.Text = s
                Case "GroupBox56.Text"
                    GroupBox56.Text = s
                Case "FontSearchBt"     ''搜索
                    ' Stored for later use and also applied to SearchBt at once, so the visible
                    ' button does not wait for its next update.
                    FontSearchBt = s
                    SearchBt.Text = s
                Case "FixDeviceIdBt.Text"
                    FixDeviceIdBt.Text = s
                Case "GroupBox47.Text"
                    GroupBox47.Text = s
                Case "Label695.Text"
                    Label695.Text = s
                Case "CheckBoxAutoStandbySw.Text"
                    CheckBoxAutoStandbySw.Text = s
                Case "CheckBoxAutoPowerOnSw.Text"
                    CheckBoxAutoPowerOnSw.Text = s
                Case "Label693.Text"
                    Label693.Text = s
                Case "CheckBox14.Text"
                    CheckBox14.Text = s
                Case "CheckBox15.Text"
                    CheckBox15.Text = s
                Case "CheckBox46.Text"
                    CheckBox46.Text = s
                Case "CheckBoxAuoMute.Text"
                    CheckBoxAuoMute.Text = s
                Case "CheckBoxWhiteNoiseTest.Text"
                    CheckBoxWhiteNoiseTest.Text = s
                Case "Label244.Text"
                    Label244.Text = s
                Case "Label696.Text"
                    Label696.Text = s

                ' FontOn is cached, then every RouteBt and GainVolMaxBt button showing one of the
                ' two literal on-captions is switched to it. Buttons whose text is anything else,
                ' including the off state, are not touched, so their on/off state is kept.
                Case "FontOn"       ''开
                    FontOn = s
                    Dim bslice_a As Integer = UBound(RouteBt)
                    Dim i_a As Integer
                    For i_a = 0 To bslice_a
                        If RouteBt(i_a).Text = "开" Or RouteBt(i_a).Text = "ON" Then
                            RouteBt(i_a).Text = FontOn
                        End If
                    Next
                    ' The same test as for RouteBt is repeated over the GainVolMaxBt array.
                    Dim bslice_gainVolMax As Integer = UBound(GainVolMaxBt)
                    Dim i_gainVolMax As Integer
                    For i_gainVolMax = 0 To bslice_gainVolMax
                        If GainVolMaxBt(i_gainVolMax).Text = "开" Or GainVolMaxBt(i_gainVolMax).Text = "ON" Then
                            GainVolMaxBt(i_gainVolMax).Text = FontOn
                        End If
                    Next
                ' Mirror of FontOn for the off state: only buttons showing "关" or "OFF" get the
                ' new FontOff text.
                Case "FontOff"      ''关
                    FontOff = s
                    Dim bslice_a As Integer = UBound(RouteBt)
                    Dim i_a As Integer
                    For i_a = 0 To bslice_a
                        If RouteBt(i_a).Text = "关" Or RouteBt(i_a).Text = "OFF" Then
                            RouteBt(i_a).Text = FontOff
                        End If
                    Next
                    Dim bslice_gainVolMax As Integer = UBound(GainVolMaxBt)
                    Dim i_gainVolMax As Integer
                    For i_gainVolMax = 0 To bslice_gainVolMax
                        If GainVolMaxBt(i_gainVolMax).Text = "关" Or GainVolMaxBt(i_gainVolMax).Text = "OFF" Then
                            GainVolMaxBt(i_gainVolMax).Text = FontOff
                        End If
                    Next
                Case "FontValueMax"
                    FontValueMax = s
                    ' LabelStatus is blanked instead of rewritten with s, so any status text on
                    ' screen is cleared until it is set again.
                    LabelStatus.Text = ""
                Case "FontValueMin"
                    FontValueMin = s
                    LabelStatus.Text = ""
                Case "Label564.Text"
                    Label564.Text = s
                Case "FontDelayMs"
                    FontDelayMs = s
                    ' DelayLabel captions are refreshed only when the selected unit is item 0. The
                    ' test compares the combo's Text with the current item text, so its result
                    ' depends on whether the sysDelayUnit.Items keys were applied earlier in the
                    ' same pass. If the combo has no item at that index, the exception goes to the
                    ' Catch block.
                    If sysDelayUnit.Text = sysDelayUnit.Items(0) Then
                        Dim bslice_delay As Integer = UBound(DelayLabel)
                        Dim i_delay As Integer
                        For i_delay = 0 To bslice_delay
                            DelayLabel(i_delay).Text = FontDelayMs
                        Next
                    End If

                ' Same as FontDelayMs, but refreshes the labels only when item 1 is selected.
                Case "FontDelayMetres"
                    FontDelayMetres = s
                    If sysDelayUnit.Text = sysDelayUnit.Items(1) Then
                        Dim bslice_delay As Integer = UBound(DelayLabel)
                        Dim i_delay As Integer
                        For i_delay = 0 To bslice_delay
                            DelayLabel(i_delay).Text = FontDelayMetres
                        Next
                    End If

                ' Same as FontDelayMs, but refreshes the labels only when item 2 is selected.
                Case "FontDelayFeet"
                    FontDelayFeet = s
                    If sysDelayUnit.Text = sysDelayUnit.Items(2) Then
                        Dim bslice_delay As Integer = UBound(DelayLabel)
                        Dim i_delay As Integer
                        For i_delay = 0 To bslice_delay
                            DelayLabel(i_delay).Text = FontDelayFeet
                        Next
                    End If
                Case "sysDelayUnit.Items(0)"
                    ' Items are replaced in place rather than re-added, which keeps positions 0, 1
                    ' and 2 that the FontDelay cases use to tell the units apart.
                    sysDelayUnit.Items(0) = s
                Case "sysDelayUnit.Items(1)"
                    sysDelayUnit.Items(1) = s
                Case "sysDelayUnit.Items(2)"
                    sysDelayUnit.Items(2) = s


                Case "Label268.Text"
                    Label268.Text = s
                Case "Label267.Text"
                    Label267.Text = s
                Case "Label264.Text"
                    Label264.Text = s
                Case "Label265.Text"
                    Label265.Text = s
                Case "Label266.Text"
                    Label266.Text = s
                Case "Label86.Text"
                    Label86.Text = s
                Case "PeqEqPingZhiCheckText"            ''PEQ均衡复位
                    ' Every PeqEqPingZhiCheck entry gets the same text; UBound covers the whole
                    ' array.
                    Dim bslice As Integer = UBound(PeqEqPingZhiCheck)
                    Dim i As Integer
                    For i = 0 To bslice
                        PeqEqPingZhiCheck(i).Text = s
                    Next
                Case "Button105.Text"
                    Button105.Text = s
                Case "Button104.Text"
                    Button104.Text = s
                Case "Label186.Text"
                    Label186.Text = s
                Case "Label185.Text"
                    Label185.Text = s
                Case "Label187.Text"
                    Label187.Text = s
                Case "Label188.Text"
                    Label188.Text = s
                Case "BtResetAllPeqMsgBoxMsg"   ''PEQ均衡复位信息 你想要复位所有PEQ均衡吗？
                    ' Message box strings are only cached here; they take effect the next time the
                    ' matching prompt is built.
                    BtResetAllPeqMsgBoxMsg = s
                Case "BtResetAllPeqMsgBoxTitle"     ''PEQ均衡复位 标题
                    BtResetAllPeqMsgBoxTitle = s
                Case "setResetMsgBoxTitle"      ''复位 标题
                    setResetMsgBoxTitle = s
                Case "setResetMsgBoxMsg"        ''复位信息 你接下来的操作将会使系统恢复到上个设置，你确定要继续吗？
                    setResetMsgBoxMsg = s
                Case "setWiFiMsgBoxTitle"   ''WiFi设置 标题 你确定要设置该SSID吗？
                    setWiFiMsgBoxTitle = s
                Case "setWiFiMsgBoxMsg"     ''WIFI设置信息 标题    你确定要设置该SSID吗？
                    setWiFiMsgBoxMsg = s
                Case "setPowerMsgBoxTitle"   ''关机 标题  关机
                    setPowerMsgBoxTitle = s
                Case "setPowerMsgBoxMsg"     ''关机信息 标题   你确定要关闭设备吗？
                    setPowerMsgBoxMsg = s
                Case "setPreMsgBoxTitle"   ''预设 标题  预设
                    setPreMsgBoxTitle = s
                Case "setPreMsgBoxMsg"     ''预设信息 标题   您是否保存设置到预设
                    setPreMsgBoxMsg = s
                Case "setRoutePreMsgBoxTitle"   ''通道预设 标题  通道预设
                    setRoutePreMsgBoxTitle = s
                Case "setRoutePreMsgBoxMsg"     ''通道预设信息 标题   您是否保存设置到通道预设
                    setRoutePreMsgBoxMsg = s
                Case "FontTongBu"       '同步
                    FontTongBu = s
                Case "FontReName"       ''重命名
                    ' Every ReNamePreBt button gets the same caption. The loop variable is
                    ' declared in the For statement, so it does not clash with the i used in the
                    ' PEQ case.
                    For i As Integer = 0 To UBound(ReNamePreBt)
                        ReNamePreBt(i).Text = s
                    Next
                Case "ReName.Text"
                    ' The ReName, closeWindow and Lock keys reach members of other forms through
                    ' their names, so the text is applied even though those forms belong to
                    ' separate classes.
                    ReName.Text = s
                Case "ReName.ButtonOk.Text"
                    ReName.ButtonOk.Text = s
                Case "ReName.ButtonCance.Text"
                    ReName.ButtonCance.Text = s
                Case "closeWindow.Label2.Text"
                    closeWindow.Label2.Text = s
                Case "closeWindow.ButtonOk.Text"
                    closeWindow.ButtonOk.Text = s
                Case "closeWindow.ButtonCance.Text"
                    closeWindow.ButtonCance.Text = s
                Case "Lock.Label1Text0"
                    ' Lock keys set named members on Lock rather than a control's Text, so the
                    ' strings are used by Lock itself when it shows them.
                    Lock.Label1Text0 = s
                Case "Lock.Label1Text1"
                    Lock.Label1Text1 = s
                Case "Lock.ChangePassWordBtText"
                    Lock.ChangePassWordBtText = s
                Case "Lock.Label2Text"
                    Lock.Label2Text = s
                Case "Lock.Label3Text"
                    Lock.Label3Text = s
                Case "ButtonABbridge.Text"
                    ButtonABbridge.Text = s
                Case "ButtonCDbridge.Text"
                    ButtonCDbridge.Text = s
                ' An unrecognised key falls through here and is ignored without error, so extra
                ' entries in the language source do no harm.
                Case Else

            End Select
        Catch ex As Exception
            ' The exception text, prefixed with the method name, goes to zDebug and is not
            ' rethrown, so one bad entry does not stop the caller from applying the next key.
            zDebug("initFont异常：" & ex.ToString)
        End Try
    End Sub

End Class
