' Restores button artwork when the pointer leaves a button, and enforces the gain ceilings chosen
' in NumericUpDown controls. Both handlers identify the sender by comparing its hash code with
' entries of the bt and GainVolMaxNum arrays, so those arrays must be filled before the events
' fire. The ceiling handler maps each limit control to a GainText index and a position p. When the
' matching GainVolMaxBt shows FontOn, it lowers that gain text if it exceeds the new limit, then
' calls TimerSendStart(p) and setPbGain. Disposal releases the designer components before the base
' form.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '-----------------常量设置---------------
    '-------------增益滚动条的最大值但触发
    Dim GainVolMaxBt() As Button
    '---------------增益滚动条的数值+-----------
    Dim GainVolMaxNum() As NumericUpDown
    '----------所有的增益数值-----------

    'Windows 窗体设计器所必需的

    Private Sub Bt_MouseLeave(sender As Object, e As EventArgs)
        ' Cases are tried in order, so a sender that matches an earlier Case never reaches a later
        ' one.
        Select Case sender.GetHashCode
            Case bt(0).GetHashCode
                bt(0).BackgroundImage = My.Resources.Hgain0
            Case bt(1).GetHashCode
                bt(1).BackgroundImage = My.Resources.PEQXoverDelayGain0
            Case bt(2).GetHashCode
                bt(2).BackgroundImage = My.Resources.PEQXoverDelayGain0
            Case bt(3).GetHashCode
                bt(3).BackgroundImage = My.Resources.PEQXoverDelayGain0
            Case bt(9).GetHashCode
                bt(9).BackgroundImage = My.Resources.PEQXoverDelayGain0
            Case bt(10).GetHashCode
                bt(10).BackgroundImage = My.Resources.PEQXoverDelayGain0
            Case bt(11).GetHashCode
                bt(11).BackgroundImage = My.Resources.PEQXoverDelayGain0

            Case bt(4).GetHashCode, bt(57).GetHashCode
                sender.BackgroundImage = My.Resources.GainDelay0
            Case bt(6).GetHashCode
                bt(6).BackgroundImage = My.Resources.PEQXoverDelayGain0
            Case bt(7).GetHashCode
                bt(7).BackgroundImage = My.Resources.PEQXoverDelayGain0
            Case bt(8).GetHashCode
                bt(8).BackgroundImage = My.Resources.PEQXoverDelayGain0
            Case bt(12).GetHashCode
                bt(12).BackgroundImage = My.Resources.PEQXoverDelayGain0
            Case bt(13).GetHashCode
                bt(13).BackgroundImage = My.Resources.PEQXoverDelayGain0


            Case bt(5).GetHashCode, bt(58).GetHashCode, bt(59).GetHashCode, bt(60).GetHashCode, bt(61).GetHashCode, bt(62).GetHashCode
                sender.BackgroundImage = My.Resources.PEQXoverDelayGain0
            Case bt(14).GetHashCode, bt(15).GetHashCode, bt(16).GetHashCode, bt(17).GetHashCode, bt(18).GetHashCode, bt(19).GetHashCode, bt(20).GetHashCode, bt(21).GetHashCode
                '--如果是预设编号或EQXODELYGAIN，恢复-----
                If bt(currentMode + 14).GetHashCode = sender.GetHashCode Then
                    sender.BackgroundImage = My.Resources.PreReset0Green
                Else
                    sender.BackgroundImage = My.Resources.PreReset0
                End If
            Case bt(22).GetHashCode, bt(63).GetHashCode
                sender.BackgroundImage = My.Resources.PreReset0
            Case bt(23).GetHashCode, bt(24).GetHashCode, bt(25).GetHashCode, bt(26).GetHashCode, bt(27).GetHashCode
                sender.BackgroundImage = My.Resources.PEQXoverDelayGain0


            ' bt(28) to bt(39) and bt(40) are caught by these Cases but do nothing, so leaving
            ' them keeps their current image.
            Case bt(28).GetHashCode, bt(29).GetHashCode, bt(30).GetHashCode, bt(31).GetHashCode, bt(32).GetHashCode, bt(33).GetHashCode, bt(34).GetHashCode,
                bt(35).GetHashCode, bt(36).GetHashCode, bt(37).GetHashCode, bt(38).GetHashCode, bt(39).GetHashCode
            Case bt(40).GetHashCode

            Case bt(41).GetHashCode, bt(42).GetHashCode, bt(43).GetHashCode, bt(44).GetHashCode, bt(45).GetHashCode,
                bt(46).GetHashCode, bt(47).GetHashCode, bt(48).GetHashCode, bt(49).GetHashCode, bt(50).GetHashCode,
                bt(51).GetHashCode, bt(52).GetHashCode, bt(53).GetHashCode, bt(54).GetHashCode, bt(55).GetHashCode, bt(56).GetHashCode

                sender.BackgroundImage = My.Resources.EditName_All0
        End Select
    End Sub
    Private Sub GainVolMaxNum_ValueChanged(sender As Object, e As EventArgs)
        Dim p As Int16 = 0
        ' Limit control 0 maps to GainText(1) and p 0, control 1 to GainText(4) and p 1, control 2
        ' to GainText(7) and p 2, and control 3 to GainText(11) and p 3. An unmatched sender
        ' matches no Case in the next Select either, so nothing happens.
        Select Case sender.GetHashCode
            Case GainVolMaxNum(0).GetHashCode
                GainNum = 1
                p = 0
            Case GainVolMaxNum(1).GetHashCode
                GainNum = 4
                p = 1
            Case GainVolMaxNum(2).GetHashCode
                GainNum = 7
                p = 2
            Case GainVolMaxNum(3).GetHashCode
                GainNum = 11
                p = 3
        End Select
        Select Case sender.GetHashCode
            Case GainVolMaxNum(0).GetHashCode, GainVolMaxNum(1).GetHashCode
                If GainVolMaxBt(p).Text = FontOn Then
                    ' The text is compared with the Decimal value through late binding. With text
                    ' "6" and limit 3, the text becomes "3" and a send is started; text "2" is
                    ' left as it is.
                    If GainText(GainNum).Text > sender.Value Then
                        GainText(GainNum).Text = sender.Value
                        TimerSendStart(p)
                    End If
                    setPbGain()
                End If
            Case GainVolMaxNum(2).GetHashCode, GainVolMaxNum(3).GetHashCode
                ' Limits 2 and 3 are kept equal. A change on either one applies the same ceiling
                ' to both GainText(7) and GainText(11), using the sender's p for the toggle check
                ' and for the timer.
                GainVolMaxNum(2).Value = sender.Value
                GainVolMaxNum(3).Value = sender.Value
                If GainVolMaxBt(p).Text = FontOn Then
                    ' GainNum is reassigned before each clamp so that each of the two gain texts
                    ' is checked in turn, with setPbGain called after each.
                    GainNum = 7
                    If GainText(GainNum).Text > sender.Value Then
                        GainText(GainNum).Text = sender.Value
                        TimerSendStart(p)
                    End If
                    setPbGain()
                    GainNum = 11
                    If GainText(GainNum).Text > sender.Value Then
                        GainText(GainNum).Text = sender.Value
                        TimerSendStart(p)
                    End If
                    setPbGain()
                End If
        End Select

    End Sub

    Public Sub zDebug(ByVal s As String)
        ' Debug.WriteLine is conditional on the DEBUG symbol, so in builds without it this call
        ' produces no output.
        System.Diagnostics.Debug.WriteLine(s)
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
