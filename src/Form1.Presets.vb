' Wires sixteen preset buttons, their save-to-device and rename menu items, and the power and
' reset buttons to Yes/No confirmation boxes and to SendData command strings. Each click handler
' finds the sender's position in its array by hash code, and that position is both the command
' argument and the link between the parallel arrays. Preset names persist in Resources\save.save
' as key=first/second lines, and the LanguageEng check chooses which half is read or written. The
' arrays need room for sixteen entries (bt for sixty-three) before the init methods fill them and
' attach handlers.
Imports System.IO
Imports System.Net.Sockets
Imports Microsoft.VisualBasic.ApplicationServices


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim setPowerMsgBoxTitle As String
    Dim setPowerMsgBoxMsg As String
    Dim setPreMsgBoxTitle As String
    Dim setPreMsgBoxMsg As String
    Dim LinkBt() As Button
    ''' <summary>
    ''' A value of 1 makes the power button ask before sending the off command (argument 0). Any
    ''' other value sends the on command (argument 1) at once.
    ''' </summary>
    Dim PowerFlag As Int16
    Dim mySocket As Socket
    Dim saveToMcu() As ToolStripMenuItem
    Dim sysSetPre() As Button
    ''' <summary>
    ''' Zero-based index of the active preset. The hover handlers add 29 to it to reach that
    ''' preset's slot in bt.
    ''' </summary>
    Dim currentMode As Int16
    Dim ReNamePreBt() As ToolStripMenuItem
    ''' <summary>
    ''' Carries the preset name across the rename dialog. It is set before the dialog opens and read
    ''' back as the new name after it closes.
    ''' </summary>
    Public reN As String
    ''' <summary>
    ''' Filled by initBtBackgroundImage. The hover handlers depend on its index layout.
    ''' </summary>
    Dim bt() As Button
    Dim RouteBt() As Button
    Dim SystemSetGainBt() As Button
    Dim SystemSetDelayBt() As Button
    Dim SystemSetPeqBt() As Button
    Dim SystemSetXoverBt() As Button
    Dim TimerForWiFiInterval As Int16
    Dim showTongBuSw As Int16

    Friend WithEvents saveToMcu5 As ToolStripMenuItem
    Friend WithEvents saveToMcu6 As ToolStripMenuItem
    Friend WithEvents saveToMcu7 As ToolStripMenuItem
    Friend WithEvents saveToMcu8 As ToolStripMenuItem
    Friend WithEvents saveToMcu9 As ToolStripMenuItem
    Friend WithEvents saveToMcu10 As ToolStripMenuItem
    Friend WithEvents saveToMcu11 As ToolStripMenuItem
    Friend WithEvents saveToMcu12 As ToolStripMenuItem
    Friend WithEvents saveToMcu13 As ToolStripMenuItem
    Friend WithEvents saveToMcu14 As ToolStripMenuItem
    Friend WithEvents saveToMcu15 As ToolStripMenuItem
    Friend WithEvents sysSetPre16 As Button
    Friend WithEvents saveToMcu16 As ToolStripMenuItem
    Friend WithEvents ReNamePre16 As ToolStripMenuItem
    Friend WithEvents ReNamePre13 As ToolStripMenuItem
    Friend WithEvents ReNamePre14 As ToolStripMenuItem

    ''' <summary>
    ''' Must run before any save menu item is clicked, because the click handler searches this
    ''' array.
    ''' </summary>
    Private Sub initSaveToMcu()
        saveToMcu(0) = saveToMcu1
        saveToMcu(1) = saveToMcu2
        saveToMcu(2) = saveToMcu3
        saveToMcu(3) = saveToMcu4
        saveToMcu(4) = saveToMcu5
        saveToMcu(5) = saveToMcu6
        saveToMcu(6) = saveToMcu7
        saveToMcu(7) = saveToMcu8
        saveToMcu(8) = saveToMcu9
        saveToMcu(9) = saveToMcu10
        saveToMcu(10) = saveToMcu11
        saveToMcu(11) = saveToMcu12
        saveToMcu(12) = saveToMcu13
        saveToMcu(13) = saveToMcu14
        saveToMcu(14) = saveToMcu15
        saveToMcu(15) = saveToMcu16
        For i As Integer = 0 To UBound(saveToMcu)
            AddHandler saveToMcu(i).Click, AddressOf saveToMcu_Click
        Next
    End Sub
    Private Sub saveToMcu_Click(sender As Object, e As EventArgs)
        For i As Integer = 0 To UBound(saveToMcu)
            ' The zero-based position becomes the last field of the command, so clicking
            ' saveToMcu3 sends "0001 01 01 2".
            If saveToMcu(i).GetHashCode = sender.GetHashCode Then
                SendData("0001 01 01 " & i)
                Exit For
            End If
        Next
    End Sub

    Private Sub PowerBt_Click(sender As Object, e As EventArgs) Handles PowerBt.Click
        If PowerFlag = 1 Then
            ' DefaultButton2 makes No the default answer, so pressing Enter does not switch the
            ' power off.
            Dim msgResult As MsgBoxResult = MsgBox(setPowerMsgBoxMsg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, setPowerMsgBoxTitle)
            If (msgResult = MsgBoxResult.Yes) Then
                SendData("0602 00 01 0")
            End If
        Else
            SendData("0602 00 01 1")
        End If

    End Sub

    Private Sub sysResetBt_Click(sender As Object, e As EventArgs) Handles sysResetBt.Click
        setReset()
    End Sub


    Private Sub setReset()
        Dim msgResult As MsgBoxResult = MsgBox(setResetMsgBoxMsg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, setResetMsgBoxTitle)

        If (msgResult = MsgBoxResult.Yes) Then
            ' Every link button is reset to the highlight colour before any command is sent.
            For i As Integer = 0 To UBound(LinkBt)
                LinkBt(i).BackColor = SystemColors.Highlight
            Next
            ' All three checked states send the same reset command. When none of the three is
            ' checked, nothing is sent here.
            If BtSet(0).Checked Then
                SendData("0002 01 01 1") '复位
            ElseIf BtSet(1).Checked Then
                SendData("0002 01 01 1") '复位
            ElseIf BtSet(2).Checked Then
                SendData("0002 01 01 1") '复位
            End If
            If showTongBuSw = 0 Then
                showTongBuSw = 1
            End If
            ' When a socket exists, a second and different reset command follows, and the WiFi
            ' interval counter restarts from 0.
            If Not (mySocket Is Nothing) Then
                SendData("0000 01 01 1") '复位
                TimerForWiFiInterval = 0
                showTongBuSw = 1
            End If


        End If
    End Sub

    Private Sub initPreData()

        sysSetPre(0) = sysSetPre1
        sysSetPre(1) = sysSetPre2
        sysSetPre(2) = sysSetPre3
        sysSetPre(3) = sysSetPre4
        sysSetPre(4) = sysSetPre5
        sysSetPre(5) = sysSetPre6
        sysSetPre(6) = sysSetPre7
        sysSetPre(7) = sysSetPre8
        sysSetPre(8) = sysSetPre9
        sysSetPre(9) = sysSetPre10
        sysSetPre(10) = sysSetPre11
        sysSetPre(11) = sysSetPre12
        sysSetPre(12) = sysSetPre13
        sysSetPre(13) = sysSetPre14
        sysSetPre(14) = sysSetPre15
        sysSetPre(15) = sysSetPre16
        For i As Integer = 0 To UBound(sysSetPre)
            AddHandler sysSetPre(i).Click, AddressOf sysSetPre_Click
        Next
    End Sub
    Private Sub setPreNum(n As Int16)
        ' The question joins the stored prefix, the preset's current caption and a full-width
        ' question mark. The caption comes from the button, so a renamed preset shows its new
        ' name.
        Dim msgResult As MsgBoxResult = MsgBox(setPreMsgBoxMsg + sysSetPre(n).Text + "？", MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, setPreMsgBoxTitle)
        If (msgResult = MsgBoxResult.Yes) Then
            ' n is zero-based, so confirming the fourth preset sends "0368 00 01 3".
            SendData("0368 00 01 " & n)
            If showTongBuSw = 0 Then
                showTongBuSw = 1
            End If
        End If
    End Sub
    Private Sub sysSetPre_Click(sender As Object, e As EventArgs)
        For i As Integer = 0 To UBound(sysSetPre)
            If sysSetPre(i).GetHashCode = sender.GetHashCode Then
                setPreNum(i)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Creates the file, and the Resources folder under the working directory, only when the file
    ''' is absent. Only newly created files get initSaveFile's default content.
    ''' </summary>
    Private Sub checkFile(FileName As String)
        ' The full path lets Mono map the backslashes (MONO_IOMAP); a relative one is taken as is.
        If File.Exists(Path.GetFullPath(FileName)) Then
            zDebug("文件" + FileName + "已经存在")
        Else
            zDebug("文件" + FileName + "不存在，马上创建")
            If Not Directory.Exists("Resources") Then
                zDebug("目录Resources不存在，马上创建")
                Directory.CreateDirectory("Resources")
            End If
            ' File.Create returns an open stream. Closing it at once releases the file so
            ' initSaveFile and later readers can open it.
            File.Create(FileName).Close()
            initSaveFile()
        End If
        ' This always loads save.save, whatever FileName was passed.
        OpenInitFont("Resources\save.save")
    End Sub

    ''' <summary>
    ''' Rewrites the whole file with the value for key addr replaced. Keys that hold a single value
    ''' are overwritten outright, and all other keys keep a first/second pair where only the half
    ''' for the current language changes.
    ''' </summary>
    Public Sub WriteSaveFile(addr As String, data As String)
        ' Holds up to 1001 lines. A longer file throws while reading, inside the Try and before
        ' the writer opens, so the file is left as it was.
        Dim f(1000) As String
        Dim i As Integer = 0
        Try
            Using objReader As New StreamReader("Resources\save.save")
                While Not objReader.EndOfStream
                    f(i) = objReader.ReadLine()
                    i += 1
                End While
            End Using
            ' The reader's Using has already closed the file. Opening the writer truncates it, so
            ' every buffered line must be written back below.
            Using objWriter As New System.IO.StreamWriter("Resources\save.save")
                For j As Integer = 0 To i - 1
                    ' The split happens only at the first "=", so an "=" inside the value
                    ' survives. The key text w(0) is written back untrimmed, which keeps its
                    ' original spacing.
                    Dim w() As String = Split(f(j), "=", 2)
                    ' There is no Exit For here, so every line with this key is updated.
                    ' ReadSaveFile, by contrast, returns the first match only.
                    If Trim(w(0)) = addr Then
                        If addr = "Language" Or addr = "Test" Or addr = "userSn" Or addr = "testModeSn" Then
                            f(j) = w(0) + "=" + data
                        ElseIf addr = "SetConnectModeSelect" Then
                            f(j) = w(0) + "=" + data
                        ElseIf addr = "BtDeviceSelect" Then
                            f(j) = w(0) + "=" + data
                        Else
                            ' The value must hold a "/" separator. For "sysSetPre1.Text=Preset
                            ' 1/P1" with English checked and data "Rock", the line becomes
                            ' "sysSetPre1.Text=Rock/P1".
                            Dim w1() As String = Split(Trim(w(1)), "/")
                            If LanguageEng.Checked Then
                                f(j) = w(0) + "=" + data + "/" + w1(1)
                            Else
                                f(j) = w(0) + "=" + w1(0) + "/" + data
                            End If
                        End If
                    End If
                    objWriter.WriteLine(f(j))
                Next
            End Using
        Catch ex As Exception
            zDebug("WriteSaveFile异常:" + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the trimmed text after the first "=" of the first matching line.
    ''' Returns "" if the key is absent or the file cannot be read.
    ''' </summary>
    Public Function ReadSaveFile(addr As String) As String
        Dim docChn As String = ""
        Try
            Using objReader As New StreamReader("Resources\save.save")
                While Not objReader.EndOfStream
                    ' Limiting the split to 2 keeps any later "=" inside the returned value. A
                    ' matching line with no "=" throws on w(1), which the Catch turns into an
                    ' empty result.
                    Dim w() As String = Split(objReader.ReadLine(), "=", 2)
                    If Trim(w(0)) = addr Then
                        docChn = Trim(w(1))
                        Exit While
                    End If
                End While
            End Using
        Catch ex As Exception
            zDebug("ReadSaveFile异常:" + ex.Message)
        End Try
        Return docChn
    End Function

    Private Function getSaveData(s As String)
        ' For a stored "Preset 1/P1", English returns "Preset 1" and any other language returns
        ' "P1".
        Dim docChn() As String = Split(ReadSaveFile(s), "/")
        If LanguageEng.Checked Then
            Return docChn(0)
        Else
            Return docChn(1)
        End If
    End Function

    ''' <summary>
    ''' Pairs each rename menu item with the preset button at the same index. ReNamePreBt_Click
    ''' relies on that pairing.
    ''' </summary>
    Private Sub initReNamePre()
        ReNamePreBt(0) = ReNamePre1
        ReNamePreBt(1) = ReNamePre2
        ReNamePreBt(2) = ReNamePre3
        ReNamePreBt(3) = ReNamePre4
        ReNamePreBt(4) = ReNamePre5
        ReNamePreBt(5) = ReNamePre6
        ReNamePreBt(6) = ReNamePre7
        ReNamePreBt(7) = ReNamePre8
        ReNamePreBt(8) = ReNamePre9
        ReNamePreBt(9) = ReNamePre10
        ReNamePreBt(10) = ReNamePre11
        ReNamePreBt(11) = ReNamePre12
        ReNamePreBt(12) = ReNamePre13
        ReNamePreBt(13) = ReNamePre14
        ReNamePreBt(14) = ReNamePre15
        ReNamePreBt(15) = ReNamePre16
        For i As Integer = 0 To UBound(ReNamePreBt)
            AddHandler ReNamePreBt(i).Click, AddressOf ReNamePreBt_Click
        Next
    End Sub
    Private Sub reNamePre(sender As Object)
        ' reN is filled from the caption first, so the new caption equals the old one unless reN
        ' changes while the modal dialog is open.
        reN = sender.Text
        ReName.TextName.Text = reN
        ReName.ShowDialog()
        sender.Text = reN
        For i As Integer = 0 To UBound(sysSetPre)
            If sysSetPre(i).GetHashCode = sender.GetHashCode Then
                saveToMcu(i).Text = sysSetPre(i).Text
                ' The string concatenation (&) binds looser than +, so i + 1 is added first. For i
                ' = 0 the key is "sysSetPre1.Text", and only the current language's half is
                ' replaced.
                WriteSaveFile("sysSetPre" & i + 1 & ".Text", sysSetPre(i).Text)
                Exit For
            End If
        Next
    End Sub
    Private Sub ReNamePreBt_Click(sender As Object, e As EventArgs)
        For i As Integer = 0 To UBound(ReNamePreBt)
            If ReNamePreBt(i).GetHashCode = sender.GetHashCode Then
                ' The preset button is passed, not the menu item. That lets reNamePre rename the
                ' button and then locate its index in sysSetPre.
                reNamePre(sysSetPre(i))
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' The layout is: index 0 SysRoute; 1 onward the gain, delay, PEQ and crossover buttons; then
    ''' sixteen presets, reset, lock and the route buttons. The hover handlers hard-code 1–28, 29–46
    ''' and 47–62, so the four setting groups must total 28 buttons.
    ''' </summary>
    Private Sub initBtBackgroundImage()
        Dim k As Int16 = 0
        bt(k) = SysRoute
        For i As Integer = 0 To UBound(SystemSetGainBt)
            k += 1
            bt(k) = SystemSetGainBt(i)
        Next
        For i As Integer = 0 To UBound(SystemSetDelayBt)
            k += 1
            bt(k) = SystemSetDelayBt(i)
        Next
        For i As Integer = 0 To UBound(SystemSetPeqBt)
            k += 1
            bt(k) = SystemSetPeqBt(i)
        Next
        For i As Integer = 0 To UBound(SystemSetXoverBt)
            k += 1
            bt(k) = SystemSetXoverBt(i)
        Next
        For i As Integer = 0 To UBound(sysSetPre)
            k += 1
            bt(k) = sysSetPre(i)
        Next
        k += 1
        bt(k) = sysResetBt
        k += 1
        bt(k) = sysLockBt
        For i As Integer = 0 To UBound(RouteBt)
            k += 1
            bt(k) = RouteBt(i)
        Next
        ' Both handlers are attached to every entry, so each entry must be filled before this loop
        ' runs.
        For i As Integer = 0 To UBound(bt)
            AddHandler bt(i).MouseHover, AddressOf Bt_MouseHover
            AddHandler bt(i).MouseLeave, AddressOf Bt_MouseLeave
        Next
    End Sub

    Private Sub Bt_MouseHover(sender As Object, e As EventArgs)
        Dim i As Integer = 0
        ' Identifies the sender by hash code. bt(0) gets its own image pair, and every other
        ' button is matched by index range.
        Select Case sender.GetHashCode
            Case bt(0).GetHashCode
                bt(0).BackgroundImage() = My.Resources.GainDelay1
            Case Else
                For i = 1 To 28
                    If sender.GetHashCode = bt(i).GetHashCode Then
                        sender.BackgroundImage() = My.Resources.PEQXoverDelayGain1
                        Exit For
                    End If
                Next
                ' Indices 29–44 are the presets, and reset (45) and lock (46) share the same
                ' preset images.
                For i = 29 To 46
                    If sender.GetHashCode = bt(i).GetHashCode Then
                        ' With currentMode = 2, bt(31) is sysSetPre3, and only that button gets
                        ' the green variant.
                        If bt(currentMode + 29).GetHashCode = sender.GetHashCode Then
                            sender.BackgroundImage() = My.Resources.PreReset1Green
                        Else
                            sender.BackgroundImage() = My.Resources.PreReset1
                        End If
                        Exit For
                    End If
                Next
                ' Route buttons match here but leave their image unchanged.
                For i = 47 To 62
                    If sender.GetHashCode = bt(i).GetHashCode Then
                        Exit Sub
                    End If
                Next
        End Select
    End Sub
    ''' <summary>
    ''' Mirrors Bt_MouseHover with the "0" images, restoring the resting look, including the green
    ''' variant for the active preset.
    ''' </summary>
    Private Sub Bt_MouseLeave(sender As Object, e As EventArgs)
        Dim i As Integer = 0
        Select Case sender.GetHashCode
            Case bt(0).GetHashCode
                bt(0).BackgroundImage() = My.Resources.GainDelay0
            Case Else
                For i = 1 To 28
                    If sender.GetHashCode = bt(i).GetHashCode Then
                        sender.BackgroundImage() = My.Resources.PEQXoverDelayGain0
                        Exit For
                    End If
                Next
                For i = 29 To 46
                    If sender.GetHashCode = bt(i).GetHashCode Then
                        If bt(currentMode + 29).GetHashCode = sender.GetHashCode Then
                            sender.BackgroundImage() = My.Resources.PreReset0Green
                        Else
                            sender.BackgroundImage() = My.Resources.PreReset0
                        End If
                        Exit For
                    End If
                Next
                For i = 47 To 62
                    If sender.GetHashCode = bt(i).GetHashCode Then
                        Exit Sub
                    End If
                Next
        End Select
    End Sub

End Class
