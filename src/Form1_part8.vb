' Binds the designer's gain-section controls into index-addressed arrays so that channel code can
' work by number instead of by control name, then attaches shared event handlers to them. initGain
' fills the arrays, records each gain text box's starting text, blanks all eight level meters,
' attaches the handlers and finally calls the gain drawing routines. Index ch means the same
' channel across the picture box, button, text box and mute button arrays (0 to 11), while the
' phase and volume-max arrays use their own narrower ranges. setVLevel paints one eleven-segment
' meter for a given level, lighting segments from index 10 upward.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each meter array holds eleven labels, with index 10 as the lowest segment and index 0 as the
    ''' topmost, which setVLevel paints red. These arrays must be allocated with at least eleven
    ''' elements before initGain assigns into them, or the first assignment throws.
    ''' </summary>
    Private ChaLevelLabel() As Label
    Private ChbLevelLabel() As Label
    Private ChabLevelLabel() As Label
    Private LfLevelLabel() As Label
    Private MfLevelLabel() As Label
    Private HfLevelLabel() As Label
    Private AuxLevelLabel() As Label
    Private AuxTLevelLabel() As Label
    '
    Private GainMuteBt() As Button
    ''' <summary>
    ''' Only eight phase buttons are wired in initGain, so indices 0 to 7 are the valid range.
    ''' </summary>
    Private GainOutPhase() As Button
    ''' <summary>
    ''' Holds the text each gain box had at initialisation, at the same index as GainText. Its upper
    ''' bound must not exceed 11, because initGain reads GainText at every index of this array.
    ''' </summary>
    Private GainStrData() As String

    ''' <summary>
    ''' initGain places these controls into the channel arrays: TextBox17 at 3, PictureBox1 and
    ''' TextBox29 at 8, PictureBox17 and TextBox63 at 10, and PictureBox19 and TextBox74 at 11.
    ''' </summary>
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox


    ''' <summary>
    ''' Must run once after the designer controls exist. Each AddHandler below adds another
    ''' subscription, so a second call would make every event run its handler twice.
    ''' </summary>
    Private Sub initGain()

        ' Entries 0 to 3 here pair one-to-one with GainVolMaxNum, because the loop near the end
        ' wires both arrays with the same index.
        GainVolMaxBt(0) = InputVolMaxButton
        GainVolMaxBt(1) = OutVolMaxButton
        GainVolMaxBt(2) = AuxVolMax0Button
        GainVolMaxBt(3) = AuxVolMax1Button

        GainVolMaxNum(0) = InputVolMax
        GainVolMaxNum(1) = OutVolMax
        GainVolMaxNum(2) = AuxVolMax0
        GainVolMaxNum(3) = AuxVolMax1

        ' ch レベル表示のラベル設定
        ChaLevelLabel(0) = Label379
        ChaLevelLabel(1) = Label507
        ChaLevelLabel(2) = Label380
        ChaLevelLabel(3) = Label508
        ChaLevelLabel(4) = Label382
        ChaLevelLabel(5) = Label509
        ChaLevelLabel(6) = Label384
        ChaLevelLabel(7) = Label510
        ChaLevelLabel(8) = Label386
        ChaLevelLabel(9) = Label511
        ChaLevelLabel(10) = Label388
        '
        ChbLevelLabel(0) = Label405
        ChbLevelLabel(1) = Label394
        ChbLevelLabel(2) = Label403
        ChbLevelLabel(3) = Label393
        ChbLevelLabel(4) = Label401
        ChbLevelLabel(5) = Label392
        ChbLevelLabel(6) = Label399
        ChbLevelLabel(7) = Label391
        ChbLevelLabel(8) = Label397
        ChbLevelLabel(9) = Label390
        ChbLevelLabel(10) = Label395
        '
        ChabLevelLabel(0) = Label467
        ChabLevelLabel(1) = Label411
        ChabLevelLabel(2) = Label465
        ChabLevelLabel(3) = Label410
        ChabLevelLabel(4) = Label418
        ChabLevelLabel(5) = Label409
        ChabLevelLabel(6) = Label416
        ChabLevelLabel(7) = Label408
        ChabLevelLabel(8) = Label414
        ChabLevelLabel(9) = Label407
        ChabLevelLabel(10) = Label412
        ' lf mf hf level
        '
        LfLevelLabel(0) = Label501
        LfLevelLabel(1) = Label490
        LfLevelLabel(2) = Label499
        LfLevelLabel(3) = Label489
        LfLevelLabel(4) = Label497
        LfLevelLabel(5) = Label488
        LfLevelLabel(6) = Label495
        LfLevelLabel(7) = Label487
        LfLevelLabel(8) = Label493
        LfLevelLabel(9) = Label486
        LfLevelLabel(10) = Label491
        '
        MfLevelLabel(0) = Label523
        MfLevelLabel(1) = Label512
        MfLevelLabel(2) = Label521
        MfLevelLabel(3) = Label506
        MfLevelLabel(4) = Label519
        MfLevelLabel(5) = Label505
        MfLevelLabel(6) = Label517
        MfLevelLabel(7) = Label504
        MfLevelLabel(8) = Label515
        MfLevelLabel(9) = Label503
        MfLevelLabel(10) = Label513
        '
        HfLevelLabel(0) = Label540
        HfLevelLabel(1) = Label529
        HfLevelLabel(2) = Label538
        HfLevelLabel(3) = Label528
        HfLevelLabel(4) = Label536
        HfLevelLabel(5) = Label527
        HfLevelLabel(6) = Label534
        HfLevelLabel(7) = Label526
        HfLevelLabel(8) = Label532
        HfLevelLabel(9) = Label525
        HfLevelLabel(10) = Label530

        '
        AuxLevelLabel(0) = Label484
        AuxLevelLabel(1) = Label473
        AuxLevelLabel(2) = Label482
        AuxLevelLabel(3) = Label472
        AuxLevelLabel(4) = Label480
        AuxLevelLabel(5) = Label471
        AuxLevelLabel(6) = Label478
        AuxLevelLabel(7) = Label470
        AuxLevelLabel(8) = Label476
        AuxLevelLabel(9) = Label469
        AuxLevelLabel(10) = Label474
        ' auxt
        AuxTLevelLabel(0) = Label557
        AuxTLevelLabel(1) = Label546
        AuxTLevelLabel(2) = Label555
        AuxTLevelLabel(3) = Label545
        AuxTLevelLabel(4) = Label553
        AuxTLevelLabel(5) = Label544
        AuxTLevelLabel(6) = Label551
        AuxTLevelLabel(7) = Label543
        AuxTLevelLabel(8) = Label549
        AuxTLevelLabel(9) = Label542
        AuxTLevelLabel(10) = Label547

        ' Indices 0 to 11 here must line up with GainBt, GainText and GainMuteBt, because the
        ' handler loop below treats the same ch as one channel across all four arrays.
        GainPictureBox(0) = Me.PictureBoxGain
        GainPictureBox(1) = Me.PictureBox2
        GainPictureBox(2) = Me.PictureBox3
        GainPictureBox(3) = Me.PictureBox13
        GainPictureBox(4) = Me.PictureBoxGainOut
        GainPictureBox(5) = Me.PictureBox4
        GainPictureBox(6) = Me.PictureBox5
        GainPictureBox(7) = Me.PictureBox6
        GainPictureBox(8) = Me.PictureBox1
        GainPictureBox(9) = Me.PictureBox15
        GainPictureBox(10) = Me.PictureBox17
        GainPictureBox(11) = Me.PictureBox19
        '
        GainBt(0) = Me.PbGain
        GainBt(1) = Me.Button12
        GainBt(2) = Me.Button14
        GainBt(3) = Me.Button76
        GainBt(4) = Me.PbGainOut
        GainBt(5) = Me.Button2
        GainBt(6) = Me.Button17
        GainBt(7) = Me.Button19
        GainBt(8) = Me.Button82
        GainBt(9) = Me.Button101
        GainBt(10) = Me.Button113
        GainBt(11) = Me.Button126
        '
        GainText(0) = Me.TextGain
        GainText(1) = Me.TextBox8
        GainText(2) = Me.TextBox9
        GainText(3) = Me.TextBox17
        GainText(4) = Me.TextBox2
        GainText(5) = Me.TextBox3
        GainText(6) = Me.TextBox10
        GainText(7) = Me.TextBox11
        GainText(8) = Me.TextBox29
        GainText(9) = Me.TextBox51
        GainText(10) = Me.TextBox63
        GainText(11) = Me.TextBox74
        '
        GainMuteBt(0) = Me.BtInputAMute
        GainMuteBt(1) = Me.Button13
        GainMuteBt(2) = Me.Button15
        GainMuteBt(3) = Me.Button77
        GainMuteBt(4) = Me.Button3
        GainMuteBt(5) = Me.Button4
        GainMuteBt(6) = Me.Button18
        GainMuteBt(7) = Me.Button20
        GainMuteBt(8) = Me.Button83
        GainMuteBt(9) = Me.Button103
        GainMuteBt(10) = Me.Button115
        GainMuteBt(11) = Me.Button128
        ' outputの 位相反転ボタン
        GainOutPhase(0) = Button21
        GainOutPhase(1) = Button22
        GainOutPhase(2) = Button23
        GainOutPhase(3) = Button24

        GainOutPhase(4) = Button90
        GainOutPhase(5) = Button102
        GainOutPhase(6) = Button114
        GainOutPhase(7) = Button127
        '
        'マウスカーソルを指の形に
        Dim fr As Button
        ' Setting Cursor on an empty slot throws, so all twelve GainBt entries must be filled
        ' before this loop.
        For Each fr In GainBt
            fr.Cursor = Common.myCursorStyle1
        Next fr

        Dim i As Integer
        ' The copy runs only after GainText is filled above; before that, every slot read here
        ' would be Nothing.
        For i = 0 To UBound(GainStrData)
            GainStrData(i) = GainText(i).Text
        Next i

        ' チャンネルレベルの表示 ０ｄｂ無し
        setVLevel(ChaLevelLabel, -100)
        setVLevel(ChbLevelLabel, -100)
        setVLevel(ChabLevelLabel, -100)
        setVLevel(LfLevelLabel, -100)
        setVLevel(MfLevelLabel, -100)
        setVLevel(HfLevelLabel, -100)
        setVLevel(AuxLevelLabel, -100)
        setVLevel(AuxTLevelLabel, -100)


        Dim ch As Integer
        ' The hard-coded bound of 11 assumes twelve entries in each of the four channel arrays.
        For ch = 0 To 11
            AddHandler GainPictureBox(ch).MouseDown, AddressOf GainPictureBox_MouseDown
            AddHandler GainPictureBox(ch).MouseUp, AddressOf GainPictureBox_MouseUp
            '
            AddHandler GainBt(ch).MouseDown, AddressOf GainBt_MouseDown
            AddHandler GainBt(ch).MouseUp, AddressOf GainBt_MouseUp
            AddHandler GainBt(ch).MouseMove, AddressOf GainBt_MouseMove
            AddHandler GainBt(ch).LostFocus, AddressOf GainBt_LostFocus
            AddHandler GainBt(ch).MouseWheel, AddressOf GainBt_MouseWheel
            '
            AddHandler GainText(ch).KeyPress, AddressOf GainText_KeyPress
            AddHandler GainText(ch).KeyDown, AddressOf GainText_KeyDown
            AddHandler GainText(ch).LostFocus, AddressOf GainText_LostFocus
            AddHandler GainText(ch).MouseWheel, AddressOf GainText_MouseWheel
            '
            AddHandler GainMuteBt(ch).Click, AddressOf GainMuteBt_Click
        Next ch

        ' Phase buttons cover only eight channels, indexed separately from the twelve gain
        ' channels.
        For ch = 0 To 7
            AddHandler GainOutPhase(ch).Click, AddressOf GainOutPhase_Click
        Next ch

        For ch = 0 To 3
            AddHandler GainVolMaxBt(ch).Click, AddressOf GainVolMaxBt_Click
            AddHandler GainVolMaxNum(ch).ValueChanged, AddressOf GainVolMaxNum_ValueChanged
        Next ch


        ' These run last, after every array above has been filled and every handler attached.
        drawPictureBoxGain6dB0()
        setPbGain()

    End Sub
    '
    Private Sub setVLevel(ByVal LevelLabel() As Label, ByVal level As Single)

        Dim i As Integer
        For i = 0 To UBound(LevelLabel)
            LevelLabel(i).BackColor = System.Drawing.SystemColors.ActiveCaption
        Next i

        ' Indices 0 to 10 are addressed directly, so the array needs an upper bound of at least
        ' 10. Labels beyond index 10 are only ever reset.
        If level >= -48.0 Then LevelLabel(10).BackColor = Color.LightGreen
        If level >= -36.0 Then LevelLabel(9).BackColor = Color.LightGreen
        If level >= -24.0 Then LevelLabel(8).BackColor = Color.LightGreen
        If level >= -18.0 Then LevelLabel(7).BackColor = Color.LightGreen
        If level >= -12.0 Then LevelLabel(6).BackColor = Color.LightGreen
        If level >= -9.0 Then LevelLabel(5).BackColor = Color.LightGreen
        If level >= -6.0 Then LevelLabel(4).BackColor = Color.LightGreen
        If level >= -4.5 Then LevelLabel(3).BackColor = Color.LightGreen
        ' From -3 upward the colour changes to yellow, and at 0 or above the top segment turns
        ' red.
        If level >= -3.0 Then LevelLabel(2).BackColor = Color.Yellow
        If level >= -1.5 Then LevelLabel(1).BackColor = Color.Yellow
        If level >= 0.0 Then LevelLabel(0).BackColor = Color.Red

    End Sub

End Class
