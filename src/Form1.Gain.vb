' Runs the gain page of the form: it draws the dB scale bitmaps behind each channel's gain box and
' keeps each channel's knob (GainBt) and its text box (GainText) in step. A gain can be changed by
' dragging the knob, clicking the scale, turning the mouse wheel, or typing a value and pressing
' Enter. Each path ends in setPbGain (text to knob) or setTextGain (knob to text), then
' TimerSendStart(8) to send the change. All these helpers act on the shared index GainNum, so each
' handler must set it first or rely on an earlier handler having set it. startMove tracks the drag
' state between the mouse handlers. GainStrData holds the last accepted text for each channel.
' Mute and phase buttons toggle a colour and send a command through SendData.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class Form1
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Builds one transparent bitmap with the +6 to -60 dB scale, where every jiange pixels stand
	''' for 6 dB. For example, jiange=20 gives a height of 230, ticks at y=5, 25, … 225, and each
	''' label sitting 5 px above its tick.
	''' </summary>
	Private Sub drawPictureBoxGain60dB6()
        GainPictureBox(0).Height = jiange * 11 + 10
		
		PictureBoxGainImage = New Bitmap(GainPictureBox(0).Width, GainPictureBox(0).Height)
		' The previous Graphics is kept in a shared field, so it is disposed before the field
		' points at the new bitmap.
		If PictureBoxGainG IsNot Nothing Then PictureBoxGainG.Dispose()
		PictureBoxGainG = Graphics.FromImage(PictureBoxGainImage)
		PictureBoxGainG.Clear(Color.Transparent)
		Dim mySolidBrush As New SolidBrush(Color.White)
		Dim myFontFamily As New FontFamily(myFontName)
		Dim myFont As Font = New Font(myFontFamily, 8, FontStyle.Regular, GraphicsUnit.Point)
		Dim PenWhite As Pen = Pens.White
		Dim DPY As Single = jiange
		PictureBoxGainG.DrawString("+6", myFont, mySolidBrush, 6, 0)
		PictureBoxGainG.DrawString("0dB", myFont, mySolidBrush, 0, DPY * 1)
		PictureBoxGainG.DrawString("-6", myFont, mySolidBrush, 6, DPY * 2)
		PictureBoxGainG.DrawString("-12", myFont, mySolidBrush, 0, DPY * 3)
		PictureBoxGainG.DrawString("-18", myFont, mySolidBrush, 0, DPY * 4)
		PictureBoxGainG.DrawString("-24", myFont, mySolidBrush, 0, DPY * 5)
		PictureBoxGainG.DrawString("-30", myFont, mySolidBrush, 0, DPY * 6)
		PictureBoxGainG.DrawString("-36", myFont, mySolidBrush, 0, DPY * 7)
		PictureBoxGainG.DrawString("-42", myFont, mySolidBrush, 0, DPY * 8)
		PictureBoxGainG.DrawString("-48", myFont, mySolidBrush, 0, DPY * 9)
		PictureBoxGainG.DrawString("-54", myFont, mySolidBrush, 0, DPY * 10)
		PictureBoxGainG.DrawString("-60", myFont, mySolidBrush, 0, DPY * 11)
		' There are twelve ticks (i=0..11), one per label; the offset of 5 lines each tick up with
		' the middle of its label text.
		For i As Integer = 0 To 11
			PictureBoxGainG.DrawLine(PenWhite, 20, 5 + DPY * i, 30, 5 + DPY * i)
		Next 
        ' Only this pen is disposed; Pens.White is a shared system pen and must not be disposed.
        Using PenBar As New Pen(Color.White, 3)
            PictureBoxGainG.DrawLine(PenBar, 33, 5, 33, 5 + DPY * 11 + 1)
        End Using
		For i As Integer = 0 To 11
			PictureBoxGainG.DrawLine(PenWhite, 36, 5 + DPY * i, 40, 5 + DPY * i)
		Next 
		myFont.Dispose()
		myFontFamily.Dispose()
		mySolidBrush.Dispose()
		Dim j As Integer
		' The loop stops at UBound-1 and includes boxes 3 and 4. drawPictureBoxGain60dB3 must
		' therefore run after this method, or those two boxes show the +6 scale.
		For j = 0 To UBound(GainPictureBox) - 1
			GainPictureBox(j).Height = GainPictureBox(0).Height
			GainPictureBox(j).BackgroundImage = PictureBoxGainImage
		Next 
	End Sub
	
	''' <summary>
	''' Draws the +3 to -60 dB scale for boxes 3 and 4. The 0 dB tick sits a fixed 10 px below the
	''' +3 tick, while each jiange pixels below 0 dB stand for 6 dB. For example, jiange=20 gives a
	''' height of 219 and ticks at 5, 15, 35, … 215.
	''' </summary>
	Private Sub drawPictureBoxGain60dB3()
		Dim j As Integer
        GainPictureBox(3).Height = jiange * 11 - 1

        PictureBoxGainImage = New Bitmap(GainPictureBox(3).Width, GainPictureBox(3).Height)
		If PictureBoxGainG IsNot Nothing Then PictureBoxGainG.Dispose()
		PictureBoxGainG = Graphics.FromImage(PictureBoxGainImage)
		PictureBoxGainG.Clear(Color.Transparent)
		Dim mySolidBrush As New SolidBrush(Color.White)
		Dim myFontFamily As New FontFamily(myFontName)
		Dim myFont As Font = New Font(myFontFamily, 8, FontStyle.Regular, GraphicsUnit.Point)
		Dim PenWhite As Pen = Pens.White
		Dim DPY As Single = jiange
		PictureBoxGainG.DrawString("+3", myFont, mySolidBrush, 6, 0)
		PictureBoxGainG.DrawString("0dB", myFont, mySolidBrush, 0, 10)
        ' With jiange=20 each label lands 5 px above its tick at 15+DPY*n, the same spacing as on
        ' the +6 scale; other jiange values shift this gap.
        PictureBoxGainG.DrawString("-6", myFont, mySolidBrush, 6, DPY * 1.5)
        PictureBoxGainG.DrawString("-12", myFont, mySolidBrush, 0, DPY * 2.5)
        PictureBoxGainG.DrawString("-18", myFont, mySolidBrush, 0, DPY * 3.5)
        PictureBoxGainG.DrawString("-24", myFont, mySolidBrush, 0, DPY * 4.5)
        PictureBoxGainG.DrawString("-30", myFont, mySolidBrush, 0, DPY * 5.5)
        PictureBoxGainG.DrawString("-36", myFont, mySolidBrush, 0, DPY * 6.5)
        PictureBoxGainG.DrawString("-42", myFont, mySolidBrush, 0, DPY * 7.5)
        PictureBoxGainG.DrawString("-48", myFont, mySolidBrush, 0, DPY * 8.5)
        PictureBoxGainG.DrawString("-54", myFont, mySolidBrush, 0, DPY * 9.5)
        PictureBoxGainG.DrawString("-60", myFont, mySolidBrush, 0, DPY * 10.5)

        ' The single pass draws the +3 tick at y=5; the 0 dB tick and the ten lower ticks are
        ' measured from y=15.
        For i As Integer = 0 To 0
			PictureBoxGainG.DrawLine(PenWhite, 20, 5 + DPY * i, 30, 5 + DPY * i)
		Next 
        PictureBoxGainG.DrawLine(PenWhite, 20, 15 + 0, 30, 15 + 0)
        For i As Integer = 1 To 10
			PictureBoxGainG.DrawLine(PenWhite, 20, 15 + DPY * i, 30, 15 + DPY * i)
		Next 

        Using PenBar As New Pen(Color.White, 3)
            PictureBoxGainG.DrawLine(PenBar, 33, 5, 33, 15 + DPY * 10 + 1)
        End Using
		For i As Integer = 0 To 0
			PictureBoxGainG.DrawLine(PenWhite, 36, 5 + DPY * i, 40, 5 + DPY * i)
		Next 
        PictureBoxGainG.DrawLine(PenWhite, 36, 15 + 0, 40, 15 + 0)
        For i As Integer = 1 To 10
			PictureBoxGainG.DrawLine(PenWhite, 36, 15 + DPY * i, 40, 15 + DPY * i)
		Next 
		myFont.Dispose()
		myFontFamily.Dispose()
		mySolidBrush.Dispose()
		' Only boxes 3 and 4 take this bitmap, and PictureBoxGainImage now refers to it.
		For j = 3 To 4
			GainPictureBox(j).Height = GainPictureBox(3).Height
			GainPictureBox(j).BackgroundImage = PictureBoxGainImage
		Next 
	End Sub

	''' <summary>
	''' Finds the clicked button by comparing hash codes and toggles it. A button showing Highlight
	''' turns LimeGreen and sends 1; any other colour turns Highlight and sends 0.
	''' </summary>
	Private Sub GainMuteBt_Click(ByVal sender As Object, ByVal e As System.EventArgs)
		userChangeDspData = userChangeDspData + 1
		zDebug("userChangeDspData=1")
		Dim num As Short
		For num = 0 To UBound(GainMuteBt)
			If GainMuteBt(num).GetHashCode = sender.GetHashCode() Then
				If GainMuteBt(num).BackColor = SystemColors.Highlight Then
					GainMuteBt(num).BackColor = Color.LimeGreen
					SendDataForGainMuteBt(num, 1)
				Else
					GainMuteBt(num).BackColor = SystemColors.Highlight
					SendDataForGainMuteBt(num, 0)
				End If
				Exit Sub
			End If
		Next 
	End Sub
	
	''' <summary>
	''' Sends "&lt;4-digit hex address&gt; 00 01 &lt;s&gt;". For example, mute index 2 gives 4146,
	''' so the command is "1032 00 01 1".
	''' </summary>
	Private Sub SendDataForGainMuteBt(ByVal num As Short, ByVal s As Short)
		Dim addr As String
		' Index 12 does not follow the num+4144 sequence and uses its own address.
		If num = 12 Then
			SendData("036A" & " 00 01 " & s)
		Else
			Dim value As Integer = num + 4144
            addr = String.Format("{0:X4}", value)
            SendData(addr & " 00 01 " & s)
        End If
	End Sub
	
	''' <summary>
	''' Uses the same toggle and colour rule as the mute buttons, but sends to the phase address
	''' block.
	''' </summary>
	Private Sub GainOutPhase_Click(ByVal sender As Object, ByVal e As System.EventArgs)
		userChangeDspData = userChangeDspData + 1
		zDebug("userChangeDspData=2")
		Dim num As Short
		For num = 0 To UBound(GainOutPhase)
			If GainOutPhase(num).GetHashCode = sender.GetHashCode() Then
				If GainOutPhase(num).BackColor = SystemColors.Highlight Then
					GainOutPhase(num).BackColor = Color.LimeGreen
					SendDataForGainOutPhase(num, 1)
				Else
					GainOutPhase(num).BackColor = SystemColors.Highlight
                    SendDataForGainOutPhase(num, 0)
                End If
				Exit Sub
			End If
		Next 
	End Sub
	
	Private Sub SendDataForGainOutPhase(ByVal num As Short, ByVal s As Short)
		Dim addr As String
		' For example, num=0 gives 4160, so the command is "1040 00 01 1".
		Dim value As Integer = num + 4160
        addr = String.Format("{0:X4}", value)
        SendData(addr & " 00 01 " & s)
    End Sub
	
	''' <summary>
	''' Acts on GainNum as set earlier, not on the sender. With Option Strict Off, Text + 0.1 adds
	''' numerically and stores the sum back as text. Only a raise checks the limit; a lowered value
	''' is floored at -60 by setPbGain.
	''' </summary>
	Private Sub GainBt_MouseWheel(ByVal sender As Object, ByVal e As MouseEventArgs)
		If e.Delta > 0 Then
			GainText(GainNum).Text = GainText(GainNum).Text + 0.1
			checkVolMax()
		Else
			GainText(GainNum).Text = GainText(GainNum).Text - 0.1
		End If
		setPbGain()
		TimerSendStart(8)
	End Sub

	''' <summary>
	''' Puts back the last accepted text for the channel, so a bad entry never reaches setPbGain's
	''' conversion.
	''' </summary>
	Private Sub errorShow()
        MsgBox("Error Data：" & GainText(GainNum).Text, MsgBoxStyle.Exclamation, "Warning Messages ")
        GainText(GainNum).Text = GainStrData(GainNum)
    End Sub
	
	''' <summary>
	''' Checks the typed text, clamps it to the channel's range, moves the knob to match, rewrites
	''' the text with one decimal and records it as accepted.
	''' </summary>
	Private Sub setPbGain()
		' Rejects empty text, a lone sign, a sign followed by a dot, and text with more than one
		' dot.
		If Trim(GainText(GainNum).Text) = "" Or Trim(GainText(GainNum).Text) = "+" Or Trim(GainText(GainNum).Text) = "-" Or Trim(GainText(GainNum).Text) = "+." Or Trim(GainText(GainNum).Text) = "-." Or Len(GainText(GainNum).Text) - Len(Replace(GainText(GainNum).Text, ".", "")) > 1 Then
			errorShow()
			Exit Sub
		End If
		Dim s00(2) As String
		s00(0) = "+-0123456789"
		s00(1) = "0123456789"
        s00(2) = "0123456789."
        Dim Interv As String
        Interv = Mid(GainText(GainNum).Text, 1, 1)
		Dim k0 As Integer
		k0 = 0
		For j As Integer = 1 To Len(s00(0))
			If Interv = Mid(s00(0), j, 1) Then
				k0 = 1
				Exit For
			End If
		Next 
		' There is no Exit Sub here: errorShow has already restored the last accepted text, so the
		' checks and conversion below run on that restored text.
		If k0 = 0 Then
			errorShow()
		End If
        If Len(GainText(GainNum).Text) > 1 Then
            Dim s As String
            s = GainText(GainNum).Text
            ' Characters after the first may only be digits or a dot, so a sign anywhere but first
            ' is refused here.
            For i As Integer = 2 To Len(GainText(GainNum).Text)
                Interv = Mid(GainText(GainNum).Text, i, 1)
                k0 = 0
                For j As Integer = 1 To Len(s00(2))
                    If Interv = Mid(s00(2), j, 1) Then
                        k0 = 1
                        Exit For
                    End If
                Next
                If k0 = 0 Then
                    errorShow()
                    Exit For
                End If
            Next
        End If
		Dim d As Single = GainText(GainNum).Text
		Dim p As Point = GainBt(GainNum).Location
		' maxP is the top of the scale in dB, and maxID = maxP + 60 is the full span: 6/66 by
		' default, 0/60 for box 12, and 3/63 for boxes 3 and 4.
		Dim maxID As Short = 66
		Dim maxP As Short = 6
		If GainNum = 12 Then
			maxID = 60
			maxP = 0
		End If
		If GainNum = 3 Or GainNum = 4 Then
			maxID = 63
			maxP = 3
		End If
		' For example, on box 3 the text "5" becomes 3.0 and the text "-75" becomes -60.0.
		If d < -60 Then
			d = "-60.0"
		Else
			If d > maxP Then
				d = "+" & maxP.ToString & ".0"
			End If
        End If
        ' getGainPy2 turns the clamped gain into the knob's Y, using the box's position and
        ' height, the top value and the span.
        p.Y = getGainPy2(GainPictureBox(GainNum).Location.Y, GainPictureBox(GainNum).ClientSize.Height, maxP, d, maxID)
		GainBt(GainNum).Location = p
		If d >= 0 Then
			GainText(GainNum).Text = FormatNumber(d, 1)
		Else
            GainText(GainNum).Text = FormatNumber(d, 1)
        End If
        ' GainStrData is the value that errorShow and GainText_LostFocus restore.
        GainStrData(GainNum) = GainText(GainNum).Text
    End Sub
	
	''' <summary>
	''' Lets through digits, Backspace, and at most one each of ".", "+" and "-". The position of a
	''' sign is left for setPbGain to check.
	''' </summary>
	Private Sub GainText_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
		If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(System.Windows.Forms.Keys.Back) Or e.KeyChar = "." Then
			If e.KeyChar = "." And InStr(sender.Text, ".") > 0 Then
				e.Handled = True
				Exit Sub
			End If
			e.Handled = False
			Exit Sub
		End If
        If e.KeyChar = "+" Then
            If InStr(sender.Text, "+") > 0 Then
                e.Handled = True
                Exit Sub
            End If
            e.Handled = False
            Exit Sub
        End If
        If e.KeyChar = "-" Then
            If InStr(sender.Text, "-") > 0 Then
                e.Handled = True
                Exit Sub
            End If
            e.Handled = False
            Exit Sub
        End If
        e.Handled = True
    End Sub
	
	''' <summary>
	''' Enter first resolves which box sent the key; if none matches, GainNum keeps its previous
	''' value. The text is then capped, applied and sent. SelectAll makes the next typing replace
	''' the value.
	''' </summary>
	Private Sub GainText_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
		If e.KeyCode = Keys.Enter Then
            Dim num As Short
            For num = 0 To UBound(GainText)
                If GainText(num).GetHashCode = sender.GetHashCode() Then
                    GainNum = num
                    Exit For
                End If
            Next
            checkVolMax()
            setPbGain()
            TimerSendStart(8)
            GainText(GainNum).SelectAll()
        End If
	End Sub
	
	''' <summary>
	''' Leaving any gain box resets every box to its stored text, so edits not confirmed with Enter
	''' are dropped.
	''' </summary>
	Private Sub GainText_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim i As Short
        For i = 0 To UBound(GainStrData)
            GainText(i).Text = GainStrData(i)
        Next
	End Sub
	
	''' <summary>
	''' Works like GainBt_MouseWheel, but it first resolves the sender and tests IsNumeric, so the
	''' ±0.1 arithmetic never runs on bad text.
	''' </summary>
	Private Sub GainText_MouseWheel(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim i As Short
        For i = 0 To UBound(GainText)
            If sender.GetHashCode() = GainText(i).GetHashCode Then
                GainNum = i
                Exit For
            End If
        Next
        If Not IsNumeric(GainText(GainNum).Text) Then
            errorShow()
            Exit Sub
        End If
        If e.Delta > 0 Then
			GainText(GainNum).Text = GainText(GainNum).Text + 0.1
			checkVolMax()
		Else
			GainText(GainNum).Text = GainText(GainNum).Text - 0.1
		End If
		setPbGain()
		TimerSendStart(8)
	End Sub
	
	''' <summary>
	''' startMove is 0 when idle, 1 when pressed and 2 after a move that needs sending. startP is in
	''' the knob's own coordinates and is used by getGainPy to compute the drag offset.
	''' </summary>
	Private Sub GainBt_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim i As Short
        startP = e.Location
		startMove = 1
        For i = 0 To UBound(GainBt)
            If GainBt(i).GetHashCode = sender.GetHashCode() Then
                GainNum = i
                GainBt(GainNum).BackgroundImage = My.Resources.po1
                Exit For
            End If
        Next
	End Sub
	
	''' <summary>
	''' Sends only if the knob actually moved; a press and release without movement sends nothing.
	''' </summary>
	Private Sub GainBt_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
		If startMove = 2 Then
			TimerSendStart(8)
		End If
		startMove = 0
	End Sub
	
	''' <summary>
	''' The new Y comes from getGainPy and is kept between getGainPy0 and getGainPy1, then held
	''' under the channel's limit.
	''' </summary>
	Private Sub GainBt_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
		Dim pNext As Point
		If startMove <> 0 Then
			pNext = e.Location
			pNext.X = GainBt(GainNum).Location.X
            pNext.Y = getGainPy(GainBt(GainNum).Location.Y, pNext.Y, CInt(startP.Y))
            If pNext.Y < getGainPy0(GainPictureBox(GainNum).Location.Y) Then
                pNext.Y = getGainPy0(GainPictureBox(GainNum).Location.Y)
            Else
                If pNext.Y > (getGainPy1(GainPictureBox(GainNum).Location.Y, GainPictureBox(GainNum).ClientSize.Height)) Then pNext.Y = getGainPy1(GainPictureBox(GainNum).Location.Y, GainPictureBox(GainNum).ClientSize.Height)
            End If
			' vol12 is the limit in dB, and jiange/6 is pixels per dB. For example, with
			' jiange=24, a limit of 9 on a box other than 12 gives vol12=-6, so the knob stays at
			' least 24 px below the getGainPy0 position.
			Dim vol12 As Decimal
            vol12 = 0
            If GainVolMaxBt(GainNum).Text = FontOn Then
                If GainNum = 12 Then
                    vol12 = GainVolMaxNum(GainNum).Value
                Else
                    vol12 = GainVolMaxNum(GainNum).Value - 15
                End If
            End If
            If pNext.Y < getGainPy0(GainPictureBox(GainNum).Location.Y) - vol12 * jiange / 6 Then pNext.Y = getGainPy0(GainPictureBox(GainNum).Location.Y) - vol12 * jiange / 6
            GainBt(GainNum).Location = pNext
            ' Updating the text during the drag keeps GainStrData current; setting startMove=2
            ' makes the release send.
            setTextGain()
            startMove = 2
        End If
	End Sub
	
	''' <summary>
	''' Restores the idle knob image that the mouse-down handlers replaced with po1.
	''' </summary>
	Private Sub GainBt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
		GainBt(GainNum).BackgroundImage = My.Resources.po0
	End Sub
	
	''' <summary>
	''' Releasing on the scale sends after a click or drag there and resets the pressed knob image.
	''' </summary>
	Private Sub GainPictureBox_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
		If startMove = 2 Then
			TimerSendStart(8)
		End If
		startMove = 0
		Dim i As Short
		For i = 0 To 12
			If GainPictureBox(i).GetHashCode = sender.GetHashCode() Then
				GainNum = i
				GainBt(GainNum).BackgroundImage = My.Resources.po0
				Exit For
			End If
		Next 
	End Sub
	
	''' <summary>
	''' Only clicks in x=20..40, the tick-and-bar column, count. startMove=2 makes the release send
	''' even without a drag.
	''' </summary>
	Private Sub GainPictureBox_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
		Dim i As Short
		Dim y3 As Integer, vol12 As Decimal
		startP = e.Location
		If e.X > 19 And e.X < 41 Then
			startMove = 2
			For i = 0 To 12
				If GainPictureBox(i).GetHashCode = sender.GetHashCode() Then
					GainNum = i
					Exit For
				End If
			Next 
			GainBt(GainNum).BackgroundImage = My.Resources.po1
            ' Converts the click to form coordinates, then clamps it to the range from box top-7
            ' to box bottom-16.
            y3 = e.Y + GainPictureBox(GainNum).Location.Y - 10
            If y3 < GainPictureBox(GainNum).Location.Y - 7 Then y3 = GainPictureBox(GainNum).Location.Y - 7
            If y3 > GainPictureBox(GainNum).Location.Y + GainPictureBox(GainNum).Height - 16 Then y3 = GainPictureBox(GainNum).Location.Y + GainPictureBox(GainNum).Height - 16
            ' The knob steps 5 dB (jiange/6*5 px, or 20 px at jiange=24) toward the click, even if
            ' the click is closer than that. Only when a full step would pass the end does y3 stay
            ' at the clamped click position.
            If y3 > GainBt(GainNum).Location.Y Then
                If GainBt(GainNum).Location.Y + jiange / 6 * 5 < GainPictureBox(GainNum).Location.Y + GainPictureBox(GainNum).Height - 16 Then
                    y3 = GainBt(GainNum).Location.Y + jiange / 6 * 5
                End If
            Else
                If y3 < GainBt(GainNum).Location.Y Then
                    If GainBt(GainNum).Location.Y - jiange / 6 * 5 > GainPictureBox(GainNum).Location.Y - 7 Then
                        y3 = GainBt(GainNum).Location.Y - jiange / 6 * 5
                    End If
                End If
            End If
            vol12 = 0
            If GainVolMaxBt(GainNum).Text = FontOn Then
                If GainNum = 12 Then
                    vol12 = GainVolMaxNum(GainNum).Value
                Else
                    vol12 = GainVolMaxNum(GainNum).Value - 15
                End If
            End If
            If y3 < getGainPy0(GainPictureBox(GainNum).Location.Y) - vol12 * jiange / 6 Then y3 = getGainPy0(GainPictureBox(GainNum).Location.Y) - vol12 * jiange / 6
            GainBt(GainNum).Location = New Point(GainBt(GainNum).Location.X, y3)
            setTextGain()
		End If
	End Sub
	
	''' <summary>
	''' Does the reverse of setPbGain: getStr0 turns the knob's Y into a dB value for the channel's
	''' range.
	''' </summary>
	Private Sub setTextGain()
		Dim p As Point = GainBt(GainNum).Location
		Dim maxID As Short = 66
		Dim maxP As Short = 6
		If GainNum = 12 Then
			maxID = 60
			maxP = 0
		End If
		If GainNum = 3 Or GainNum = 4 Then
			maxID = 63
			maxP = 3
        End If
        Dim d As String
        d = getStr0(maxID, p.Y, GainPictureBox(GainNum).Location.Y, GainPictureBox(GainNum).ClientSize.Height, maxP)
        GainText(GainNum).Text = d
        ' The cap runs before formatting and storing, so the stored text never exceeds the limit.
        checkVolMax()
        GainText(GainNum).Text = FormatNumber(GainText(GainNum).Text, 1)
        GainStrData(GainNum) = GainText(GainNum).Text

    End Sub
	
	''' <summary>
	''' Caps, never raises, the current channel's text at its GainVolMaxNum value. It compares
	''' against Value itself for every index, while the drag limits subtract 15 for boxes other than
	''' 12.
	''' </summary>
	Private Sub checkVolMax()
		If GainVolMaxBt(GainNum).Text = FontOn AndAlso IsNumeric(GainText(GainNum).Text) Then
			' Applies only while the limit button shows FontOn. The text is compared as a number;
			' text that is no number is left to setPbGain, which refuses it.
			If GainText(GainNum).Text > GainVolMaxNum(GainNum).Value Then
				' Assigning the number writes it in its plain form, such as "4", without a
				' decimal; setTextGain reformats it afterwards.
				GainText(GainNum).Text = GainVolMaxNum(GainNum).Value
			End If
		End If
	End Sub

    ''' <summary>
    ''' Fills the page arrays and starts with Btitle(1) highlighted. It must run once only, because
    ''' each call adds another Btitle_Click handler, and a click would then run it once per call.
    ''' </summary>
    Private Sub initBtitle()
        GroupBoxMain(0) = GroupBoxPanel
        GroupBoxMain(1) = GroupBoxSystem
        GroupBoxMain(2) = GroupBoxMatrix
        GroupBoxMain(3) = GroupBoxGain
        GroupBoxMain(4) = GroupBoxDelay
        GroupBoxMain(5) = GroupBoxVumeter
        GroupBoxMain(6) = GroupBoxEq
        GroupBoxMain(7) = GroupBoxFir
        GroupBoxMain(8) = GroupBoxTest

        Btitle(0) = BtPanel
        Btitle(1) = BtSystemset
        Btitle(2) = BtRoute
        Btitle(3) = BtGain
        Btitle(4) = BtDelay
        Btitle(5) = BtVumeter
        Btitle(6) = BtInputA
        Btitle(7) = BtInputB
        Btitle(8) = BtInputC
        Btitle(9) = BtInputD
        Btitle(10) = BtOutputA
        Btitle(11) = BtOutputB
        Btitle(12) = BtOutputC
        Btitle(13) = BtOutputD
        Btitle(14) = Button268
        Btitle(15) = Button269
        Btitle(16) = Button270
        Btitle(17) = Button271
        Btitle(18) = Button364
        Btitle(19) = BtTest

        Btitle(1).BackColor = SystemColors.Highlight
        For i As Short = 0 To UBound(Btitle)
            AddHandler Btitle(i).Click, AddressOf Btitle_Click
        Next
    End Sub

End Class
