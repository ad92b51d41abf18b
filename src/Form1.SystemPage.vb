' Handles the system page of the form. It converts stored delay times between milliseconds, metres
' and feet for display and back. It draws the sixteen routing lines between four left and four
' right points, gathers designer buttons and level labels into arrays with shared click handlers,
' and paints segmented level meters. DelayTimeMs holds delays in milliseconds, sysDelayUnit
' chooses how DelayValue shows them, and getDelayMs reads the unit back from DelayLabel, so the
' values and labels must always change together. initSystemSet and initVumeter fill the control
' arrays that the handlers and meter routines index, so they have to run before those arrays are
' used.
Imports System
Imports System.IO.Ports

Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Rebuilds every delay control when the unit changes. It recomputes both range and value from
    ''' DelayTimeMs in milliseconds rather than from the number already shown, so repeated unit
    ''' switches each start from the stored time.
    ''' </summary>
    Private Sub sysDelayUnit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles sysDelayUnit.SelectedIndexChanged
        ' The flag is raised before any control is rewritten, so it already reads 2 while the
        ' assignments below run.
        DelayChangeFlag = 2
        ' Each case compares the combo text with one of the first three items. Text matching none
        ' of them falls through every case and leaves the controls and labels as they were.
        Select Case sysDelayUnit.Text
            Case sysDelayUnit.Items(0)
                ' Maximum is assigned before Value, so the converted value is checked against the
                ' limit of the new unit rather than the old one.
                For x As Int32 = 0 To UBound(DelayValue)
                    DelayValue(x).Maximum = 50
                    ' FormatNumber rounds to two decimals and the resulting string is converted
                    ' back to a number on assignment. For example, a stored 12.347 ms shows as
                    ' 12.35.
                    DelayValue(x).Value = FormatNumber(DelayTimeMs(x), 2)
                Next
                For x As Int32 = 0 To UBound(DelayLabel)
                    ' The label text records which unit the value is in. getDelayMs relies on it
                    ' to convert the value back, so labels must be set in the same pass as the
                    ' values.
                    DelayLabel(x).Text = FontDelayMs
                Next
            Case sysDelayUnit.Items(1)
                For x As Int32 = 0 To UBound(DelayValue)
                    ' The 50 ms ceiling is converted into the new unit, so the allowed range
                    ' covers the same span of delay time whatever unit is displayed.
                    DelayValue(x).Maximum = FormatNumber(getMsToMeter(50), 2)
                    DelayValue(x).Value = FormatNumber(getMsToMeter(DelayTimeMs(x)), 2)
                Next
                For x As Int32 = 0 To UBound(DelayLabel)
                    DelayLabel(x).Text = FontDelayMetres
                Next
            Case sysDelayUnit.Items(2)
                For x As Int32 = 0 To UBound(DelayValue)
                    DelayValue(x).Maximum = FormatNumber(getMsToFootage(50), 2)
                    DelayValue(x).Value = FormatNumber(getMsToFootage(DelayTimeMs(x)), 2)
                Next
                For x As Int32 = 0 To UBound(DelayLabel)
                    DelayLabel(x).Text = FontDelayFeet
                Next
        End Select
    End Sub
    ''' <summary>
    ''' Converts the shown value of one delay channel back to milliseconds. It picks the conversion
    ''' from that channel's label text rather than from sysDelayUnit, so it gives the right answer
    ''' only while each label matches the unit its value was written in.
    ''' </summary>
    Private Function getDelayMs(ByVal index As Short) As Single
        ' If the label matches none of the three unit texts, no Return runs and the function
        ' yields this 0.
        getDelayMs = 0
        Select Case DelayLabel(index).Text
            Case FontDelayMs
                ' In millisecond mode the control value is already in milliseconds and is only
                ' narrowed to Single.
                Return DelayValue(index).Value
            Case FontDelayMetres
                Return getMeterToMs(DelayValue(index).Value)
            Case FontDelayFeet
                Return getFootageToMs(DelayValue(index).Value)
        End Select
    End Function

    ''' <summary>
    ''' Every repaint of the panel redraws the full routing picture from the current button states.
    ''' </summary>
    Private Sub DelayInToOut_Paint(sender As Object, e As PaintEventArgs) Handles DelayInToOut.Paint
        DrawDelayInToOut()
    End Sub
    ''' <summary>
    ''' Draws one line for each routing button whose text equals FontOn. Lines run from four points
    ''' on the left edge to four points on the right edge of the panel. Being public and drawing
    ''' through its own Graphics object, it can also be called outside the Paint event to refresh
    ''' the picture.
    ''' </summary>
    Public Sub DrawDelayInToOut()
        Dim DelayGraphics As Graphics = DelayInToOut.CreateGraphics()
        ' Clearing first removes lines for routes that have since been switched off, because every
        ' call redraws from scratch.
        DelayGraphics.Clear(Color.FromArgb(255, 40, 40, 40))   '清除畫面
        Dim Pen1 As Pen = New Pen(Color.Red, 3)
        Dim Pen2 As Pen = New Pen(Color.Green, 3)
        Dim Pen3 As Pen = New Pen(Color.Gray, 3)
        Dim Pen4 As Pen = New Pen(Color.Blue, 3)

        ' Button i connects left y = 10 + 90 * (i Mod 4) to right y = 10 + 90 * (i \ 4). For
        ' example, RouteBt(6) draws from (0, 190) to (150, 100). The four buttons that share a
        ' right-hand point share one pen colour: red at 10, green at 100, gray at 190, blue at
        ' 280.
        If RouteBt(0).Text = FontOn Then
            DelayGraphics.DrawLine(Pen1, 0, 10, 150, 10)
        End If
        If RouteBt(1).Text = FontOn Then
            DelayGraphics.DrawLine(Pen1, 0, 100, 150, 10)
        End If
        If RouteBt(2).Text = FontOn Then
            DelayGraphics.DrawLine(Pen1, 0, 190, 150, 10)
        End If
        If RouteBt(3).Text = FontOn Then
            DelayGraphics.DrawLine(Pen1, 0, 280, 150, 10)
        End If

        If RouteBt(4).Text = FontOn Then
            DelayGraphics.DrawLine(Pen2, 0, 10, 150, 100)
        End If
        If RouteBt(5).Text = FontOn Then
            DelayGraphics.DrawLine(Pen2, 0, 100, 150, 100)
        End If
        If RouteBt(6).Text = FontOn Then
            DelayGraphics.DrawLine(Pen2, 0, 190, 150, 100)
        End If
        If RouteBt(7).Text = FontOn Then
            DelayGraphics.DrawLine(Pen2, 0, 280, 150, 100)
        End If

        If RouteBt(8).Text = FontOn Then
            DelayGraphics.DrawLine(Pen3, 0, 10, 150, 190)
        End If
        If RouteBt(9).Text = FontOn Then
            DelayGraphics.DrawLine(Pen3, 0, 100, 150, 190)
        End If
        If RouteBt(10).Text = FontOn Then
            DelayGraphics.DrawLine(Pen3, 0, 190, 150, 190)
        End If
        If RouteBt(11).Text = FontOn Then
            DelayGraphics.DrawLine(Pen3, 0, 280, 150, 190)
        End If

        If RouteBt(12).Text = FontOn Then
            DelayGraphics.DrawLine(Pen4, 0, 10, 150, 280)
        End If
        If RouteBt(13).Text = FontOn Then
            DelayGraphics.DrawLine(Pen4, 0, 100, 150, 280)
        End If
        If RouteBt(14).Text = FontOn Then
            DelayGraphics.DrawLine(Pen4, 0, 190, 150, 280)
        End If
        If RouteBt(15).Text = FontOn Then
            DelayGraphics.DrawLine(Pen4, 0, 280, 150, 280)
        End If

        ' The pens and the Graphics object are created on every call, so each one is disposed here
        ' before returning.
        Pen1.Dispose()
        Pen2.Dispose()
        Pen3.Dispose()
        Pen4.Dispose()
        DelayGraphics.Dispose()                        '釋放資源
    End Sub

    ''' <summary>
    ''' Puts the designer buttons into the indexed arrays that the shared click handlers search, and
    ''' gives each selection box its first entry. Each AddHandler adds another subscription, so
    ''' running this more than once would make every click run its handler several times.
    ''' </summary>
    Private Sub initSystemSet()
        ' The array order sets the index each button answers to, and it does not follow the
        ' designer numbering. For example, LinkBt(4) is Button74.
        LinkBt(0) = Button67
        LinkBt(1) = Button68
        LinkBt(2) = Button69
        LinkBt(3) = Button70
        LinkBt(4) = Button74
        LinkBt(5) = Button73
        LinkBt(6) = Button72
        LinkBt(7) = Button71
        LinkBt(8) = Button275
        LinkBt(9) = Button274
        LinkBt(10) = Button273
        LinkBt(11) = Button272
        ' The loop runs to UBound, so every slot in the array must have been filled above or
        ' AddHandler would be given Nothing.
        For x As Int32 = 0 To UBound(LinkBt)
            AddHandler LinkBt(x).Click, AddressOf LinkBt_click
        Next

        ' Index 0 selects the first item in each list so the page starts with a defined choice in
        ' every box.
        SourceSelect.SelectedIndex = 0
        DigitalSourceSelect.SelectedIndex = 0
        UsbWiFiSelect.SelectedIndex = 0
        DigitalOutSelect.SelectedIndex = 0

        ' Every gain button shares one handler, which opens Btitle(3) whichever channel was
        ' clicked.
        SystemSetGainBt(0) = SysInputChaGainBt
        SystemSetGainBt(1) = Button46
        SystemSetGainBt(2) = Button50
        SystemSetGainBt(3) = Button53
        SystemSetGainBt(4) = Button42
        SystemSetGainBt(5) = Button56
        SystemSetGainBt(6) = Button59
        SystemSetGainBt(7) = Button61
        For x As Int32 = 0 To UBound(SystemSetGainBt)
            AddHandler SystemSetGainBt(x).Click, AddressOf SystemSetGainBt_click
        Next

        ' Every delay button likewise opens Btitle(4) regardless of its index.
        SystemSetDelayBt(0) = Button57
        SystemSetDelayBt(1) = Button43
        SystemSetDelayBt(2) = Button49
        SystemSetDelayBt(3) = Button52
        SystemSetDelayBt(4) = Button40
        SystemSetDelayBt(5) = Button55
        SystemSetDelayBt(6) = Button58
        SystemSetDelayBt(7) = Button60
        For x As Int32 = 0 To UBound(SystemSetDelayBt)
            AddHandler SystemSetDelayBt(x).Click, AddressOf SystemSetDelayBt_click
        Next

        ' These buttons open a title page chosen by their own index plus 6. For example,
        ' SystemSetPeqBt(2) opens Btitle(8), and indices 0 to 7 reach Btitle(6) to Btitle(13).
        SystemSetPeqBt(0) = SysInputChaPeqBt
        SystemSetPeqBt(1) = Button47
        SystemSetPeqBt(2) = Button51
        SystemSetPeqBt(3) = Button54
        SystemSetPeqBt(4) = Button38
        SystemSetPeqBt(5) = Button39
        SystemSetPeqBt(6) = Button37
        SystemSetPeqBt(7) = Button63
        For x As Int32 = 0 To UBound(SystemSetPeqBt)
            AddHandler SystemSetPeqBt(x).Click, AddressOf SystemSetPeqBt_click
        Next

        ' These buttons open a title page at index plus 10. For example, SystemSetXoverBt(1) opens
        ' Btitle(11).
        SystemSetXoverBt(0) = Button45
        SystemSetXoverBt(1) = Button41
        SystemSetXoverBt(2) = Button48
        SystemSetXoverBt(3) = Button62
        For x As Int32 = 0 To UBound(SystemSetXoverBt)
            AddHandler SystemSetXoverBt(x).Click, AddressOf SystemSetXoverBt_click
        Next
    End Sub
    ''' <summary>
    ''' Reuses the title-button handler by passing Btitle(2) as the sender, so this button behaves
    ''' as if that title had been clicked.
    ''' </summary>
    Private Sub SysRoute_Click(sender As Object, e As EventArgs) Handles SysRoute.Click
        Btitle_Click(Btitle(2), e)
    End Sub
    ''' <summary>
    ''' Toggles a link button between two colours. Any colour other than SystemColors.Highlight,
    ''' including the starting colour, turns into Highlight on the first click.
    ''' </summary>
    Private Sub LinkBt_click(sender As Object, e As EventArgs)
        ' sender is typed Object, so BackColor is read and written through late binding at run
        ' time.
        If CType(sender.BackColor, Color) = SystemColors.Highlight Then
            sender.BackColor = Color.LimeGreen
        Else
            sender.BackColor = SystemColors.Highlight
        End If
    End Sub
    Private Sub SystemSetGainBt_click(sender As Object, e As EventArgs)
        Btitle_Click(Btitle(3), e)
    End Sub
    Private Sub SystemSetDelayBt_click(sender As Object, e As EventArgs)
        Btitle_Click(Btitle(4), e)
    End Sub
    Private Sub SystemSetPeqBt_click(sender As Object, e As EventArgs)
        For x As Int32 = 0 To UBound(SystemSetPeqBt)
            ' Finds the clicked button's position by comparing hash codes with each array entry.
            ' The loop does not stop at a match, so every entry that compares equal triggers
            ' Btitle_Click.
            If SystemSetPeqBt(x).GetHashCode = sender.GetHashCode Then
                Btitle_Click(Btitle(x + 6), e)
            End If
        Next
    End Sub
    Private Sub SystemSetXoverBt_click(sender As Object, e As EventArgs)
        For x As Int32 = 0 To UBound(SystemSetXoverBt)
            ' Uses the same hash-code search, with the matching index offset by 10 to select the
            ' title button.
            If SystemSetXoverBt(x).GetHashCode = sender.GetHashCode Then
                Btitle_Click(Btitle(x + 10), e)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Fills eight 35-segment meter arrays, four for inputs and four for outputs, from designer
    ''' labels listed in display order rather than numeric order, then blanks every meter.
    ''' </summary>
    Private Sub initVumeter()
        ' Index 0 is the top segment of a meter and index 34 the bottom. setVLevel_Ch1 lights them
        ' from 34 upward as the level rises.
        InputALevelLabel(0) = Label379
        InputALevelLabel(1) = Label507
        InputALevelLabel(2) = Label380
        InputALevelLabel(3) = Label508
        InputALevelLabel(4) = Label382
        InputALevelLabel(5) = Label509
        InputALevelLabel(6) = Label384
        InputALevelLabel(7) = Label510
        InputALevelLabel(8) = Label386
        InputALevelLabel(9) = Label511
        InputALevelLabel(10) = Label388
        InputALevelLabel(11) = Label96
        InputALevelLabel(12) = Label97
        InputALevelLabel(13) = Label103
        InputALevelLabel(14) = Label106
        InputALevelLabel(15) = Label102
        InputALevelLabel(16) = Label104
        InputALevelLabel(17) = Label99
        InputALevelLabel(18) = Label100
        InputALevelLabel(19) = Label121
        InputALevelLabel(20) = Label124
        InputALevelLabel(21) = Label120
        InputALevelLabel(22) = Label122
        InputALevelLabel(23) = Label117
        InputALevelLabel(24) = Label118
        InputALevelLabel(25) = Label112
        InputALevelLabel(26) = Label115
        InputALevelLabel(27) = Label111
        InputALevelLabel(28) = Label113
        InputALevelLabel(29) = Label108
        InputALevelLabel(30) = Label109
        InputALevelLabel(31) = Label126
        InputALevelLabel(32) = Label127
        InputALevelLabel(33) = Label129
        InputALevelLabel(34) = Label130

        InputBLevelLabel(0) = Label405
        InputBLevelLabel(1) = Label394
        InputBLevelLabel(2) = Label403
        InputBLevelLabel(3) = Label393
        InputBLevelLabel(4) = Label401
        InputBLevelLabel(5) = Label392
        InputBLevelLabel(6) = Label399
        InputBLevelLabel(7) = Label391
        InputBLevelLabel(8) = Label397
        InputBLevelLabel(9) = Label390
        InputBLevelLabel(10) = Label395
        InputBLevelLabel(11) = Label165
        InputBLevelLabel(12) = Label166
        InputBLevelLabel(13) = Label160
        InputBLevelLabel(14) = Label163
        InputBLevelLabel(15) = Label159
        InputBLevelLabel(16) = Label161
        InputBLevelLabel(17) = Label156
        InputBLevelLabel(18) = Label157
        InputBLevelLabel(19) = Label151
        InputBLevelLabel(20) = Label154
        InputBLevelLabel(21) = Label150
        InputBLevelLabel(22) = Label152
        InputBLevelLabel(23) = Label147
        InputBLevelLabel(24) = Label148
        InputBLevelLabel(25) = Label142
        InputBLevelLabel(26) = Label145
        InputBLevelLabel(27) = Label141
        InputBLevelLabel(28) = Label143
        InputBLevelLabel(29) = Label138
        InputBLevelLabel(30) = Label139
        InputBLevelLabel(31) = Label135
        InputBLevelLabel(32) = Label136
        InputBLevelLabel(33) = Label132
        InputBLevelLabel(34) = Label133

        InputCLevelLabel(0) = Label467
        InputCLevelLabel(1) = Label411
        InputCLevelLabel(2) = Label465
        InputCLevelLabel(3) = Label410
        InputCLevelLabel(4) = Label418
        InputCLevelLabel(5) = Label409
        InputCLevelLabel(6) = Label416
        InputCLevelLabel(7) = Label408
        InputCLevelLabel(8) = Label414
        InputCLevelLabel(9) = Label407
        InputCLevelLabel(10) = Label412
        InputCLevelLabel(11) = Label205
        InputCLevelLabel(12) = Label206
        InputCLevelLabel(13) = Label200
        InputCLevelLabel(14) = Label203
        InputCLevelLabel(15) = Label199
        InputCLevelLabel(16) = Label201
        InputCLevelLabel(17) = Label196
        InputCLevelLabel(18) = Label197
        InputCLevelLabel(19) = Label191
        InputCLevelLabel(20) = Label194
        InputCLevelLabel(21) = Label190
        InputCLevelLabel(22) = Label192
        InputCLevelLabel(23) = Label183
        InputCLevelLabel(24) = Label184
        InputCLevelLabel(25) = Label178
        InputCLevelLabel(26) = Label181
        InputCLevelLabel(27) = Label177
        InputCLevelLabel(28) = Label179
        InputCLevelLabel(29) = Label174
        InputCLevelLabel(30) = Label175
        InputCLevelLabel(31) = Label171
        InputCLevelLabel(32) = Label172
        InputCLevelLabel(33) = Label168
        InputCLevelLabel(34) = Label169

        InputDLevelLabel(0) = Label501
        InputDLevelLabel(1) = Label490
        InputDLevelLabel(2) = Label499
        InputDLevelLabel(3) = Label489
        InputDLevelLabel(4) = Label497
        InputDLevelLabel(5) = Label488
        InputDLevelLabel(6) = Label495
        InputDLevelLabel(7) = Label487
        InputDLevelLabel(8) = Label493
        InputDLevelLabel(9) = Label486
        InputDLevelLabel(10) = Label491
        InputDLevelLabel(11) = Label241
        InputDLevelLabel(12) = Label242
        InputDLevelLabel(13) = Label236
        InputDLevelLabel(14) = Label239
        InputDLevelLabel(15) = Label235
        InputDLevelLabel(16) = Label237
        InputDLevelLabel(17) = Label232
        InputDLevelLabel(18) = Label233
        InputDLevelLabel(19) = Label227
        InputDLevelLabel(20) = Label230
        InputDLevelLabel(21) = Label226
        InputDLevelLabel(22) = Label228
        InputDLevelLabel(23) = Label223
        InputDLevelLabel(24) = Label224
        InputDLevelLabel(25) = Label218
        InputDLevelLabel(26) = Label221
        InputDLevelLabel(27) = Label217
        InputDLevelLabel(28) = Label219
        InputDLevelLabel(29) = Label214
        InputDLevelLabel(30) = Label215
        InputDLevelLabel(31) = Label211
        InputDLevelLabel(32) = Label212
        InputDLevelLabel(33) = Label208
        InputDLevelLabel(34) = Label209

        OutputALevelLabel(0) = Label561
        OutputALevelLabel(1) = Label550
        OutputALevelLabel(2) = Label559
        OutputALevelLabel(3) = Label549
        OutputALevelLabel(4) = Label557
        OutputALevelLabel(5) = Label548
        OutputALevelLabel(6) = Label555
        OutputALevelLabel(7) = Label547
        OutputALevelLabel(8) = Label553
        OutputALevelLabel(9) = Label546
        OutputALevelLabel(10) = Label551
        OutputALevelLabel(11) = Label469
        OutputALevelLabel(12) = Label470
        OutputALevelLabel(13) = Label460
        OutputALevelLabel(14) = Label463
        OutputALevelLabel(15) = Label459
        OutputALevelLabel(16) = Label461
        OutputALevelLabel(17) = Label456
        OutputALevelLabel(18) = Label457
        OutputALevelLabel(19) = Label451
        OutputALevelLabel(20) = Label454
        OutputALevelLabel(21) = Label450
        OutputALevelLabel(22) = Label452
        OutputALevelLabel(23) = Label447
        OutputALevelLabel(24) = Label448
        OutputALevelLabel(25) = Label442
        OutputALevelLabel(26) = Label445
        OutputALevelLabel(27) = Label441
        OutputALevelLabel(28) = Label443
        OutputALevelLabel(29) = Label438
        OutputALevelLabel(30) = Label439
        OutputALevelLabel(31) = Label435
        OutputALevelLabel(32) = Label436
        OutputALevelLabel(33) = Label432
        OutputALevelLabel(34) = Label433

        OutputBLevelLabel(0) = Label544
        OutputBLevelLabel(1) = Label533
        OutputBLevelLabel(2) = Label542
        OutputBLevelLabel(3) = Label532
        OutputBLevelLabel(4) = Label540
        OutputBLevelLabel(5) = Label531
        OutputBLevelLabel(6) = Label538
        OutputBLevelLabel(7) = Label530
        OutputBLevelLabel(8) = Label536
        OutputBLevelLabel(9) = Label529
        OutputBLevelLabel(10) = Label534
        OutputBLevelLabel(11) = Label429
        OutputBLevelLabel(12) = Label430
        OutputBLevelLabel(13) = Label424
        OutputBLevelLabel(14) = Label427
        OutputBLevelLabel(15) = Label423
        OutputBLevelLabel(16) = Label425
        OutputBLevelLabel(17) = Label420
        OutputBLevelLabel(18) = Label421
        OutputBLevelLabel(19) = Label372
        OutputBLevelLabel(20) = Label376
        OutputBLevelLabel(21) = Label370
        OutputBLevelLabel(22) = Label373
        OutputBLevelLabel(23) = Label367
        OutputBLevelLabel(24) = Label368
        OutputBLevelLabel(25) = Label362
        OutputBLevelLabel(26) = Label365
        OutputBLevelLabel(27) = Label361
        OutputBLevelLabel(28) = Label363
        OutputBLevelLabel(29) = Label358
        OutputBLevelLabel(30) = Label359
        OutputBLevelLabel(31) = Label355
        OutputBLevelLabel(32) = Label356
        OutputBLevelLabel(33) = Label352
        OutputBLevelLabel(34) = Label353

        OutputCLevelLabel(0) = Label527
        OutputCLevelLabel(1) = Label516
        OutputCLevelLabel(2) = Label525
        OutputCLevelLabel(3) = Label515
        OutputCLevelLabel(4) = Label523
        OutputCLevelLabel(5) = Label514
        OutputCLevelLabel(6) = Label521
        OutputCLevelLabel(7) = Label513
        OutputCLevelLabel(8) = Label519
        OutputCLevelLabel(9) = Label512
        OutputCLevelLabel(10) = Label517
        OutputCLevelLabel(11) = Label349
        OutputCLevelLabel(12) = Label350
        OutputCLevelLabel(13) = Label344
        OutputCLevelLabel(14) = Label347
        OutputCLevelLabel(15) = Label343
        OutputCLevelLabel(16) = Label345
        OutputCLevelLabel(17) = Label340
        OutputCLevelLabel(18) = Label341
        OutputCLevelLabel(19) = Label335
        OutputCLevelLabel(20) = Label338
        OutputCLevelLabel(21) = Label334
        OutputCLevelLabel(22) = Label336
        OutputCLevelLabel(23) = Label331
        OutputCLevelLabel(24) = Label332
        OutputCLevelLabel(25) = Label326
        OutputCLevelLabel(26) = Label329
        OutputCLevelLabel(27) = Label325
        OutputCLevelLabel(28) = Label327
        OutputCLevelLabel(29) = Label322
        OutputCLevelLabel(30) = Label323
        OutputCLevelLabel(31) = Label319
        OutputCLevelLabel(32) = Label320
        OutputCLevelLabel(33) = Label316
        OutputCLevelLabel(34) = Label317

        OutputDLevelLabel(0) = Label504
        OutputDLevelLabel(1) = Label476
        OutputDLevelLabel(2) = Label485
        OutputDLevelLabel(3) = Label475
        OutputDLevelLabel(4) = Label483
        OutputDLevelLabel(5) = Label474
        OutputDLevelLabel(6) = Label481
        OutputDLevelLabel(7) = Label473
        OutputDLevelLabel(8) = Label479
        OutputDLevelLabel(9) = Label472
        OutputDLevelLabel(10) = Label477
        OutputDLevelLabel(11) = Label313
        OutputDLevelLabel(12) = Label314
        OutputDLevelLabel(13) = Label308
        OutputDLevelLabel(14) = Label311
        OutputDLevelLabel(15) = Label307
        OutputDLevelLabel(16) = Label309
        OutputDLevelLabel(17) = Label304
        OutputDLevelLabel(18) = Label305
        OutputDLevelLabel(19) = Label299
        OutputDLevelLabel(20) = Label302
        OutputDLevelLabel(21) = Label298
        OutputDLevelLabel(22) = Label300
        OutputDLevelLabel(23) = Label295
        OutputDLevelLabel(24) = Label296
        OutputDLevelLabel(25) = Label273
        OutputDLevelLabel(26) = Label293
        OutputDLevelLabel(27) = Label272
        OutputDLevelLabel(28) = Label274
        OutputDLevelLabel(29) = Label269
        OutputDLevelLabel(30) = Label270
        OutputDLevelLabel(31) = Label261
        OutputDLevelLabel(32) = Label262
        OutputDLevelLabel(33) = Label258
        OutputDLevelLabel(34) = Label259

        ' Meters are cleared only after all eight arrays are filled, because clearVlevel passes
        ' each of them on.
        clearVlevel()
    End Sub
    ''' <summary>
    ''' Resets every stored level to -100 and redraws all eight meters with that value.
    ''' </summary>
    Private Sub clearVlevel()
        For x As Int32 = 0 To UBound(VolLevel)
            ' -100 is below every threshold used in setVLevel_Ch1, the lowest of which is -67.05.
            VolLevel(x) = -100
        Next
        ' VolLevel entries 0 to 3 feed input meters A to D, and entries 4 to 7 feed output meters
        ' A to D, so VolLevel needs at least eight entries.
        setVLevel(InputALevelLabel, VolLevel(0))
        setVLevel(InputBLevelLabel, VolLevel(1))
        setVLevel(InputCLevelLabel, VolLevel(2))
        setVLevel(InputDLevelLabel, VolLevel(3))
        setVLevel(OutputALevelLabel, VolLevel(4))
        setVLevel(OutputBLevelLabel, VolLevel(5))
        setVLevel(OutputCLevelLabel, VolLevel(6))
        setVLevel(OutputDLevelLabel, VolLevel(7))
    End Sub
    ''' <summary>
    ''' Shows level as a bar graph on a meter of at least 35 labels. Each threshold is tested on its
    ''' own, not with ElseIf, so every segment at or below the level lights.
    ''' </summary>
    Private Sub setVLevel_Ch1(ByVal LevelLabel() As Label, ByVal level As Single)
        ' Every segment is first returned to the unlit colour so segments above a falling level go
        ' dark.
        For x As Int32 = 0 To UBound(LevelLabel) : LevelLabel(x).BackColor = SystemColors.WindowFrame : Next
        ' For segments 1 to 34 the threshold is 0.95 - 2 * index, in steps of 2. For example, a
        ' level of -10 lights indices 6 to 34, since index 6 needs -11.05 and index 5 needs -9.05.
        If level >= -67.05 Then LevelLabel(34).BackColor = Color.LightGreen
        If level >= -65.05 Then LevelLabel(33).BackColor = Color.LightGreen
        If level >= -63.05 Then LevelLabel(32).BackColor = Color.LightGreen
        If level >= -61.05 Then LevelLabel(31).BackColor = Color.LightGreen
        If level >= -59.05 Then LevelLabel(30).BackColor = Color.LightGreen
        If level >= -57.05 Then LevelLabel(29).BackColor = Color.LightGreen
        If level >= -55.05 Then LevelLabel(28).BackColor = Color.LightGreen
        If level >= -53.05 Then LevelLabel(27).BackColor = Color.LightGreen
        If level >= -51.05 Then LevelLabel(26).BackColor = Color.LightGreen
        If level >= -49.05 Then LevelLabel(25).BackColor = Color.LightGreen
        If level >= -47.05 Then LevelLabel(24).BackColor = Color.LightGreen
        If level >= -45.05 Then LevelLabel(23).BackColor = Color.LightGreen
        If level >= -43.05 Then LevelLabel(22).BackColor = Color.LightGreen
        If level >= -41.05 Then LevelLabel(21).BackColor = Color.LightGreen
        If level >= -39.05 Then LevelLabel(20).BackColor = Color.LightGreen
        If level >= -37.05 Then LevelLabel(19).BackColor = Color.LightGreen
        If level >= -35.05 Then LevelLabel(18).BackColor = Color.LightGreen
        If level >= -33.05 Then LevelLabel(17).BackColor = Color.LightGreen
        If level >= -31.05 Then LevelLabel(16).BackColor = Color.LightGreen
        If level >= -29.05 Then LevelLabel(15).BackColor = Color.LightGreen
        If level >= -27.05 Then LevelLabel(14).BackColor = Color.LightGreen
        If level >= -25.05 Then LevelLabel(13).BackColor = Color.LightGreen
        If level >= -23.05 Then LevelLabel(12).BackColor = Color.LightGreen
        If level >= -21.05 Then LevelLabel(11).BackColor = Color.LightGreen
        If level >= -19.05 Then LevelLabel(10).BackColor = Color.LightGreen
        If level >= -17.05 Then LevelLabel(9).BackColor = Color.LightGreen
        If level >= -15.05 Then LevelLabel(8).BackColor = Color.LightGreen
        If level >= -13.05 Then LevelLabel(7).BackColor = Color.LightGreen
        If level >= -11.05 Then LevelLabel(6).BackColor = Color.LightGreen
        If level >= -9.05 Then LevelLabel(5).BackColor = Color.LightGreen
        If level >= -7.05 Then LevelLabel(4).BackColor = Color.LightGreen
        If level >= -5.05 Then LevelLabel(3).BackColor = Color.LightGreen
        ' The two segments just below the top use yellow, so a level of -2 shows index 2 yellow
        ' above the green run.
        If level >= -3.05 Then LevelLabel(2).BackColor = Color.Yellow
        If level >= -1.05 Then LevelLabel(1).BackColor = Color.Yellow
        ' The top segment breaks the 2-step pattern: it turns red only at 1.05 and above, where
        ' the formula would give 0.95.
        If level >= 1.05 Then LevelLabel(0).BackColor = Color.Red
    End Sub
End Class
