' Wires four combo boxes on Form1 that choose how inputs route to outputs, paints one level-meter
' bitmap shared by eight picture boxes, and keeps the rest of the form in step with the chosen
' routing. initVmeter must run first, because it fills the PictureBox and ComboBox arrays that
' every other method indexes, then hooks one TextChanged handler to all four combos. That handler
' rebuilds the fourth combo's list when the third changes, redraws the routing pictures on two tab
' pages, enables only the input pages and buttons that match the routing, and sends mode strings
' through Form1.SendData. The positions 0 to 3 in the third combo's item list act as the routing
' keys everywhere, with "AUTO" as an extra choice in the fourth combo.
Imports Microsoft.VisualBasic.DateAndTime
Imports System.IO
Imports System.IO.Ports
Imports System.Drawing.Drawing2D
Imports System.Math
Imports System.Drawing.Text

Module Vmeter
    ''' <summary>
    ''' Index 2 picks the input mode and index 3 the output source; indexes 0 and 1 are only
    ''' overwritten with index 2's text by the handler.
    ''' </summary>
    Public OutInputSource(3) As ComboBox '输出源选择

    ''' <summary>
    ''' Eight meters that all show the same bitmap, so they always show the same level.
    ''' </summary>
    Dim VmeterPictureBox(7) As PictureBox
    ''' <summary>
    ''' Both the bitmap and its Graphics are replaced on each drawVmeterPictureBox call.
    ''' </summary>
    Dim VmeterPictureBoxImage As Bitmap
    Dim VmeterPictureBoxG As Graphics

#Region "VmeterInit"

    Sub initVmeter()
        VmeterPictureBox(0) = Form1.PictureBox7
        VmeterPictureBox(1) = Form1.PictureBox8
        VmeterPictureBox(2) = Form1.PictureBox9
        VmeterPictureBox(3) = Form1.PictureBox10
        VmeterPictureBox(4) = Form1.PictureBox11
        VmeterPictureBox(5) = Form1.PictureBox12
        VmeterPictureBox(6) = Form1.PictureBox21
        VmeterPictureBox(7) = Form1.PictureBox22

        ' Must run after the array is filled, since the drawing reads the size of
        ' VmeterPictureBox(0); 65 puts the top of the lit bar between the -6dB and -12dB labels.
        drawVmeterPictureBox(65)

        OutInputSource(0) = Form1.Out1InputSource
        OutInputSource(1) = Form1.ComboBox11
        OutInputSource(2) = Form1.ComboBox12
        OutInputSource(3) = Form1.ComboBox13

        For i As Integer = 0 To 3
            ' The handler is attached before Text is set, so setting the first item below can run
            ' the handler during start-up; the handler for combo 3 is attached only at i = 3,
            ' after combo 2 has already rebuilt its list.
            AddHandler OutInputSource(i).TextChanged, AddressOf OutInputSource_TextChanged
            OutInputSource(i).Text = OutInputSource(i).Items(0) '初始时添加INPUT A
        Next

        Form1.sysDelayUnit.Text = Form1.sysDelayUnit.Items(0)
    End Sub

#End Region

#Region "drawVmeterPictureBox"

    ''' <summary>
    ''' V is the y pixel where the coloured bar starts, so a smaller V gives a taller bar. Labels
    ''' sit every 25 px (CLIP at 0, -3dB at 25, down to SIG at 125) and the track runs from 0 to
    ''' 5*25+19 = 144. Example: V = 65 lights 65..144.
    ''' </summary>
    Private Sub drawVmeterPictureBox(ByVal V As Single)
        ' Sized from the first box only, then handed to all eight.
        VmeterPictureBoxImage = New Bitmap(VmeterPictureBox(0).Width, VmeterPictureBox(0).Height)
        VmeterPictureBoxG = Graphics.FromImage(VmeterPictureBoxImage)        '关联画布和图像，在g上面画图，图像随之发生改变
        VmeterPictureBoxG.Clear(SystemColors.ControlLight)
        Dim BackBrush As SolidBrush = New SolidBrush(Color.Black)
        Dim MeterFont As Font = New Font(FMYH, 9, FontStyle.Bold)
        Dim Step1 As Single = 25.0
        VmeterPictureBoxG.DrawString("CLIP", MeterFont, BackBrush, 8, 0)
        VmeterPictureBoxG.DrawString("-3dB", MeterFont, BackBrush, 7, Step1)
        VmeterPictureBoxG.DrawString("-6dB", MeterFont, BackBrush, 7, 2 * Step1)
        VmeterPictureBoxG.DrawString("-12dB", MeterFont, BackBrush, 0, 3 * Step1)
        VmeterPictureBoxG.DrawString("-18dB", MeterFont, BackBrush, 0, 4 * Step1)
        VmeterPictureBoxG.DrawString("SIG", MeterFont, BackBrush, 15, 5 * Step1)
        ' A 20 px pen centred on x = 55 covers x 45..65; this black bar is the unlit track.
        VmeterPictureBoxG.DrawLine(New Pen(Color.Black, 20), 55, 0, 55, 5 * Step1 + 19)
        ' The gradient spans the whole track, red at the top to yellow at the bottom, not just
        ' V..144, so a given height always has the same colour whatever V is.
        Dim lgb As LinearGradientBrush = New LinearGradientBrush(New PointF(55, 0), New PointF(55, 5 * Step1 + 19), Color.FromArgb(255, 255, 0, 0), Color.FromArgb(255, 255, 255, 0))
        VmeterPictureBoxG.DrawLine(New Pen(lgb, 20), 55, V, 55, 5 * Step1 + 19)
        For i As Integer = 0 To 7
            VmeterPictureBox(i).BackgroundImage = VmeterPictureBoxImage
        Next
    End Sub

#End Region

#Region "设置倒角矩形"

    Private Function GetRoundedRectPath(ByVal rect As Rectangle, ByVal radius As Integer) As GraphicsPath
        ' Rectangle is a structure passed ByVal, so this one-pixel shift up and left changes only
        ' the local copy.
        rect.Offset(-1, -1)
        ' radius is used directly as the arc diameter, and the arc box is one pixel smaller than
        ' that.
        Dim diameter As Integer = radius
        Dim arcRect As Rectangle = New Rectangle(rect.Location, New Size(diameter - 1, diameter - 1))
        Dim path As GraphicsPath = New GraphicsPath()
        ' Corners are added clockwise from top-left (180°), then top-right, bottom-right and
        ' bottom-left; GraphicsPath joins consecutive arcs with straight edges, and CloseFigure
        ' adds the last edge. Example: rect (10,10,100,50), radius 8 becomes (9,9) with a 7x7 arc
        ' box, then X = 109-8 = 101 and Y = 59-8 = 51.
        path.AddArc(arcRect, 180, 90)
        arcRect.X = rect.Right - diameter
        path.AddArc(arcRect, 270, 90)
        arcRect.Y = rect.Bottom - diameter
        path.AddArc(arcRect, 0, 90)
        arcRect.X = rect.Left
        path.AddArc(arcRect, 90, 90)
        path.CloseFigure()
        Return path
    End Function
    '外框设置
    Public Function CreateRoundedRectPath(ByVal rect As Rectangle, ByVal radius As Integer) As GraphicsPath
        ' Builds the outline edge by edge with arcs of width and height radius. Top and left edges
        ' are placed one pixel outside rect, and the top edge starts at Left + radius/2 rather
        ' than Left + radius. The figure is not closed explicitly, so consecutive segments join
        ' but the last does not link back.
        Dim path As GraphicsPath = New GraphicsPath()
        path.AddLine(rect.Left + CInt(radius / 2), rect.Top - 1, rect.Right - radius, rect.Top - 1)
        path.AddArc(rect.Right - radius, rect.Top - 1, radius, radius, 270, 90)
        path.AddLine(rect.Right, rect.Top + radius, rect.Right, rect.Bottom - radius)
        path.AddArc(rect.Right - radius, rect.Bottom - radius, radius, radius, 0, 90)
        path.AddLine(rect.Right - radius, rect.Bottom, rect.Left + radius, rect.Bottom)
        path.AddArc(rect.Left - 1, rect.Bottom - radius, radius, radius, 90, 90)
        path.AddLine(rect.Left - 1, rect.Top + radius, rect.Left - 1, rect.Bottom - radius)
        path.AddArc(rect.Left - 1, rect.Top - 1, radius, radius, 180, 90)
        Return path
    End Function

#End Region

#Region "设置模式"
    '设置模式
    Private Sub OutInputSource_TextChanged(sender As Object, e As EventArgs)
#Region "动态刷新下拉列表"
        ' Each branch compares the sender with a combo by hash code, used here as an identity
        ' test; in this block only a change to combo 2 does anything.
        Select Case sender.GetHashCode
            Case OutInputSource(0).GetHashCode, OutInputSource(1).GetHashCode '输出源驱动范围
            Case OutInputSource(2).GetHashCode '输出源选择
                ' Combo 3's choices depend on combo 2. Items 0 or 1 give AUTO plus both single
                ' channels, item 2 gives AUTO plus item 2, and item 3 gives only item 3 with no
                ' AUTO. Setting SelectedIndex can run this handler again for combo 3 before the
                ' outer call goes on.
                OutInputSource(3).Items.Clear()
                Dim OutInputSourceText As String = OutInputSource(2).Text
                Select Case OutInputSourceText
                    Case OutInputSource(2).Items(0), OutInputSource(2).Items(1)
                        OutInputSource(3).Items.Add("AUTO")
                        OutInputSource(3).Items.Add(OutInputSource(2).Items(0))
                        OutInputSource(3).Items.Add(OutInputSource(2).Items(1))
                        OutInputSource(3).SelectedIndex = 0 'AUTO
                        ' The Bluetooth mode selector is usable only while combo 2 shows item 3.
                        Form1.BlueToothMode.Enabled = False
                    Case OutInputSource(2).Items(2)
                        OutInputSource(3).Items.Add("AUTO")
                        OutInputSource(3).Items.Add(OutInputSource(2).Items(2))
                        OutInputSource(3).SelectedIndex = 0 'AUTO
                        Form1.BlueToothMode.Enabled = False
                    Case OutInputSource(2).Items(3)
                        OutInputSource(3).Items.Add(OutInputSource(2).Items(3)) 'BlueTooth
                        OutInputSource(3).SelectedIndex = 0
                        Form1.BlueToothMode.Enabled = True
                End Select
            Case OutInputSource(3).GetHashCode '输出源选择
        End Select
#End Region
        ' Runs for a change to any combo, and after the list rebuild, so both pictures read combo
        ' 3's new text.
        DrawTabPageVmeterPanelInputToOut()
        DrawTabPageDelayPanelInputToOut()
        ''设置输入源显示选择
        If sender.GetHashCode = OutInputSource(3).GetHashCode Then
            ' Picks one radio button per output choice; item 3 falls to Case Else and leaves the
            ' radios as they were.
            Select Case OutInputSource(3).Text
                Case "AUTO"
                    Form1.RadioButton7.Checked = True
                Case OutInputSource(2).Items(0) '设置为INPUT 的时候,自动添加左右声道控制的radio checked
                    Form1.RadioButton6.Checked = True
                Case OutInputSource(2).Items(1) '设置为INPUT 的时候,自动添加左右声道控制的radio checked
                    Form1.RadioButton5.Checked = True
                Case OutInputSource(2).Items(2) '设置为INPUT 的时候,自动添加左右声道控制的radio checked
                    Form1.RadioButton4.Checked = True
                Case Else
            End Select
        End If
#Region "send data"
        ' A change to combo 2 copies its text into combos 0 and 1, refreshes the pages, sends
        ' "0001" plus the mode, and also sends "0002" plus the same text when the output is AUTO,
        ' so the device gets both settings. A change to combo 3 sends only "0002" plus its own
        ' text.
        Select Case sender.GetHashCode
            Case OutInputSource(0).GetHashCode
                'Out1InputSource
            Case OutInputSource(1).GetHashCode
                'Out2InputSource
            Case OutInputSource(2).GetHashCode
                OutInputSource(0).Text = sender.text
                OutInputSource(1).Text = sender.text
                setShowTabPageInput()
                Form1.SendData("0001" & sender.Text) 'inputMode选择
                If OutInputSource(3).Text = "AUTO" Then
                    Form1.SendData("0002" & sender.Text)
                End If
            Case OutInputSource(3).GetHashCode
                setShowTabPageInput()
                Form1.SendData("0002" & sender.Text)
            Case Else
        End Select
#End Region
    End Sub

    ''' <summary>
    ''' Disables every input page, menu item and button first, then enables the ones for combo 2's
    ''' input, and then those for combo 3's output when it names a different channel. Example: input
    ''' item 0 with output item 1 enables both the A and B controls.
    ''' </summary>
    Private Sub setShowTabPageInput()   '设置TabPage 显示隐藏
        Form1.TabPageInputA.Enabled = False '主面板
        Form1.TabPageInputB.Enabled = False
        Form1.TabPageInputAB.Enabled = False
        Form1.InputAToolStripMenuItem.Enabled = False '菜单
        Form1.InputBToolStripMenuItem.Enabled = False
        Form1.InputABToolStripMenuItem.Enabled = False

        Form1.SysInputChaPeqBt.Enabled = False '放大按钮
        Form1.SysInputChbPeqBt.Enabled = False
        Form1.SysInputChabPeqBt.Enabled = False
        Form1.SysInputChaPeqBt.BackgroundImage = My.Resources.PEQXoverDelayGain2
        Form1.SysInputChbPeqBt.BackgroundImage = My.Resources.PEQXoverDelayGain2
        Form1.SysInputChabPeqBt.BackgroundImage = My.Resources.PEQXoverDelayGain2

        Form1.PanalChaBt.Enabled = False
        Form1.PanalChbBt.Enabled = False
        Form1.ToolTip1.SetToolTip(Form1.PanalChaBt, "")
        Form1.ToolTip1.SetToolTip(Form1.PanalChbBt, "")

        Form1.SysInputChaLine.Visible = False
        Form1.SysInputChabLine.Visible = False
        Form1.SysInputChbLine.Visible = False
        ''InputABSameCheckBox
        If OutInputSource(2).Text = OutInputSource(2).Items(0) And OutInputSource(3).Text = OutInputSource(2).Items(1) Or OutInputSource(2).Text = OutInputSource(2).Items(1) And OutInputSource(3).Text = OutInputSource(2).Items(0) Then
            Form1.InputABSameCheckBox.Enabled = True
        Else
            Form1.InputABSameCheckBox.Enabled = False
        End If

        Select Case OutInputSource(2).Text
            Case OutInputSource(2).Items(0)
                Form1.TabPageInputA.Enabled = True
                Form1.InputAToolStripMenuItem.Enabled = True
                Form1.SysInputChaPeqBt.Enabled = True
                Form1.SysInputChaPeqBt.BackgroundImage = My.Resources.PEQXoverDelayGain0
                Form1.PanalChaBt.Enabled = True
                Form1.ToolTip1.SetToolTip(Form1.PanalChaBt, "INPUT CHA EQ")
            Case OutInputSource(2).Items(1)
                Form1.TabPageInputB.Enabled = True
                Form1.InputBToolStripMenuItem.Enabled = True
                Form1.SysInputChbPeqBt.Enabled = True
                Form1.SysInputChbPeqBt.BackgroundImage = My.Resources.PEQXoverDelayGain0
                Form1.PanalChbBt.Enabled = True
                Form1.ToolTip1.SetToolTip(Form1.PanalChbBt, "INPUT CHB EQ")
            Case OutInputSource(2).Items(2)
                Form1.TabPageInputAB.Enabled = True
                Form1.InputABToolStripMenuItem.Enabled = True
                Form1.SysInputChabPeqBt.Enabled = True
                Form1.SysInputChabPeqBt.BackgroundImage = My.Resources.PEQXoverDelayGain0
                Form1.PanalChaBt.Enabled = True
                Form1.PanalChbBt.Enabled = True
                Form1.ToolTip1.SetToolTip(Form1.PanalChaBt, "INPUT CHA EQ")
                Form1.ToolTip1.SetToolTip(Form1.PanalChbBt, "INPUT CHB EQ")
        End Select
        Select Case OutInputSource(3).Text
            ' AUTO follows the input, so it adds nothing; item 3 has no case and enables nothing
            ' more.
            Case "AUTO"
            Case OutInputSource(2).Items(0) '单声道
                If Not OutInputSource(2).Text = OutInputSource(2).Items(0) Then
                    Form1.TabPageInputA.Enabled = True
                    Form1.InputAToolStripMenuItem.Enabled = True
                    Form1.SysInputChaPeqBt.Enabled = True
                    Form1.SysInputChaPeqBt.BackgroundImage = My.Resources.PEQXoverDelayGain0
                    Form1.PanalChaBt.Enabled = True
                    Form1.ToolTip1.SetToolTip(Form1.PanalChaBt, "INPUT CHA EQ")
                End If
            Case OutInputSource(2).Items(1) '单声道
                If Not OutInputSource(2).Text = OutInputSource(2).Items(1) Then
                    Form1.TabPageInputB.Enabled = True
                    Form1.InputBToolStripMenuItem.Enabled = True
                    Form1.SysInputChbPeqBt.Enabled = True
                    Form1.SysInputChbPeqBt.BackgroundImage = My.Resources.PEQXoverDelayGain0
                    Form1.PanalChbBt.Enabled = True
                    Form1.ToolTip1.SetToolTip(Form1.PanalChbBt, "INPUT CHB EQ")
                End If
            Case OutInputSource(2).Items(2) '单声道
                ' This branch enables only the AB page, menu item and button and highlights the
                ' button's BackColor; the panel buttons and tooltips are left as set above.
                If Not OutInputSource(2).Text = OutInputSource(2).Items(2) Then
                    Form1.TabPageInputAB.Enabled = True
                    Form1.InputABToolStripMenuItem.Enabled = True
                    Form1.SysInputChabPeqBt.Enabled = True
                    Form1.SysInputChabPeqBt.BackColor = SystemColors.Highlight
                    Form1.SysInputChabPeqBt.BackgroundImage = My.Resources.PEQXoverDelayGain0
                End If
        End Select
    End Sub

#End Region

#Region "TabPage Vmeter InputToOut Line Draw"

    ''' <summary>
    ''' Select Case True takes the first input match, then the output choice picks the routing
    ''' picture. AUTO maps to the same channel as the input. Pairs with an empty case, such as input
    ''' A with output item 2, keep whatever picture was shown before.
    ''' </summary>
    Public Sub DrawTabPageVmeterPanelInputToOut()
        '输入到OUT   VmeterPanel
        Dim A As String = OutInputSource(2).Text
        Select Case True
            ''INPUT A   
            Case A = OutInputSource(2).Items(0)
                Select Case OutInputSource(3).Text
                    Case OutInputSource(2).Items(0), "AUTO"
                        Form1.TabPageVmeterPanelInputToOut.BackgroundImage = My.Resources.Line_CHA_CHA
                    Case OutInputSource(2).Items(1)
                        Form1.TabPageVmeterPanelInputToOut.BackgroundImage = My.Resources.Line_CHA_CHB
                    Case OutInputSource(2).Items(2) 'A
                End Select
            ''INPUT B
            Case A = OutInputSource(2).Items(1)
                Select Case OutInputSource(3).Text
                    Case OutInputSource(2).Items(0)
                        Form1.TabPageVmeterPanelInputToOut.BackgroundImage = My.Resources.Line_CHB_CHA
                    Case OutInputSource(2).Items(1), "AUTO"
                        Form1.TabPageVmeterPanelInputToOut.BackgroundImage = My.Resources.Line_CHB_CHB
                    Case OutInputSource(2).Items(2) 'B
                End Select
            ''INPUT ab
            Case A = OutInputSource(2).Items(2)
                Select Case OutInputSource(3).Text
                    Case OutInputSource(2).Items(0) 'AB_A
                    Case OutInputSource(2).Items(1) 'AB_B
                    Case OutInputSource(2).Items(2), "AUTO" 'AB_AB
                        Form1.TabPageVmeterPanelInputToOut.BackgroundImage = My.Resources.Line_CHB_CHA_CHB_CHA
                End Select
            Case A = OutInputSource(2).Items(3)
                ' For Bluetooth input the picture depends on BlueToothMode's index, not on combo
                ' 3; index 0 or 1 picks a picture, and any other index leaves it unchanged.
                Select Case Form1.BlueToothMode.SelectedIndex
                    Case 0
                        Form1.TabPageVmeterPanelInputToOut.BackgroundImage = My.Resources.Line_CHA_CHB '(SBC)
                    Case 1
                        Form1.TabPageVmeterPanelInputToOut.BackgroundImage = My.Resources.Line_CHB_CHA_CHB_CHA '(SBC Plus)
                End Select
        End Select
    End Sub

#End Region

#Region "TabPage Delay InputToOut Line Draw"

    ''' <summary>
    ''' Uses the same mapping as DrawTabPageVmeterPanelInputToOut but for the delay tab, so a change
    ''' to one mapping needs the same change in the other to keep both tabs matching.
    ''' </summary>
    Public Sub DrawTabPageDelayPanelInputToOut()
        '输入到OUT   DelayPanel
        Dim A As String = OutInputSource(2).Text
        Select Case True
            ''INPUT A   
            Case A = OutInputSource(2).Items(0)
                Select Case OutInputSource(3).Text
                    Case OutInputSource(2).Items(0), "AUTO"
                        Form1.TabPageDelayPanelInputToOut.BackgroundImage = My.Resources.Line_CHA_CHA
                    Case OutInputSource(2).Items(1)
                        Form1.TabPageDelayPanelInputToOut.BackgroundImage = My.Resources.Line_CHA_CHB
                    Case OutInputSource(2).Items(2) 'A
                End Select
            ''INPUT B
            Case A = OutInputSource(2).Items(1)
                Select Case OutInputSource(3).Text
                    Case OutInputSource(2).Items(0)
                        Form1.TabPageDelayPanelInputToOut.BackgroundImage = My.Resources.Line_CHB_CHA
                    Case OutInputSource(2).Items(1), "AUTO"
                        Form1.TabPageDelayPanelInputToOut.BackgroundImage = My.Resources.Line_CHB_CHB
                    Case OutInputSource(2).Items(2) 'B
                End Select
            ''INPUT ab
            Case A = OutInputSource(2).Items(2)
                Select Case OutInputSource(3).Text
                    Case OutInputSource(2).Items(0) 'AB_A
                    Case OutInputSource(2).Items(1) 'AB_B
                    Case OutInputSource(2).Items(2), "AUTO" 'AB_AB
                        Form1.TabPageDelayPanelInputToOut.BackgroundImage = My.Resources.Line_CHB_CHA_CHB_CHA
                End Select
            Case A = OutInputSource(2).Items(3)
                ' Same Bluetooth rule as the meter tab: only indexes 0 and 1 change the picture.
                Select Case Form1.BlueToothMode.SelectedIndex
                    Case 0
                        Form1.TabPageDelayPanelInputToOut.BackgroundImage = My.Resources.Line_CHA_CHB '(SBC)
                    Case 1
                        Form1.TabPageDelayPanelInputToOut.BackgroundImage = My.Resources.Line_CHB_CHA_CHB_CHA '(SBC Plus)
                End Select
        End Select
    End Sub

#End Region


End Module
