Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()

        CType(Me.NumericUpDown220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown224, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown225, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown226, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown228, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown232, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown233, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown234, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown235, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown236, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown237, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown238, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown239, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown240, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown241, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown242, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown243, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown244, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown245, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown246, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown247, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown248, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown249, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown250, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown251, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown252, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown253, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown254, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown255, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown256, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown257, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown258, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown259, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown260, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown153, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown155, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown156, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown161, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxEq.SuspendLayout()
        Me.GroupLimiter.SuspendLayout()
        CType(Me.NumericUpDown52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown50, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox28.SuspendLayout()
        Me.Panel41.SuspendLayout()
        CType(Me.NumericUpDown264, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown265, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown266, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown267, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown268, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown269, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown270, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown271, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown272, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown273, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown274, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown275, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown276, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown277, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown278, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown279, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown280, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown281, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown282, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown283, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown284, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown285, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown286, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown287, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown288, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown289, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown290, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown291, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown292, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown293, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown294, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown295, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown296, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown297, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown298, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown299, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown301, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown302, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown303, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown304, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown305, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown306, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown307, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown308, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown133, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxHLP.SuspendLayout()
        CType(Me.NumericUpDown134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown135, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel42.SuspendLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel33.SuspendLayout()
        Me.GroupBoxTest.SuspendLayout()
        Me.GroupBoxSystem.SuspendLayout()
        Me.GroupBox50.SuspendLayout()
        Me.ReNameContextMenuStripPre9.SuspendLayout()
        Me.PanelTestModeSn.SuspendLayout()
        Me.ContextMenuStripForDevice.SuspendLayout()
        Me.GroupBox47.SuspendLayout()
        CType(Me.CurrentDeviceId, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxDevice.SuspendLayout()
        CType(Me.SearchMaxNum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDevice.SuspendLayout()
        Me.GroupBox45.SuspendLayout()
        Me.GroupBox46.SuspendLayout()
        CType(Me.WhiteNoiseTestValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutoStandbyTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AnalogAutoMuteValue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox56.SuspendLayout()
        Me.ReNameContextMenuStripPre16.SuspendLayout()
        Me.ReNameContextMenuStripPre13.SuspendLayout()
        Me.ReNameContextMenuStripPre14.SuspendLayout()
        Me.ReNameContextMenuStripPre15.SuspendLayout()
        Me.ReNameContextMenuStripPre7.SuspendLayout()
        Me.ReNameContextMenuStripPre8.SuspendLayout()
        Me.ReNameContextMenuStripPre10.SuspendLayout()
        Me.ReNameContextMenuStripPre11.SuspendLayout()
        Me.ReNameContextMenuStripPre12.SuspendLayout()
        Me.ReNameContextMenuStripPre5.SuspendLayout()
        Me.ReNameContextMenuStripPre6.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel48.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.GroupBox61.SuspendLayout()
        Me.GroupBoxGain.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        CType(Me.NumericUpDown326, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown327, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown328, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown329, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox41.SuspendLayout()
        Me.Panel83.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox42.SuspendLayout()
        Me.Panel84.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox43.SuspendLayout()
        Me.Panel85.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox44.SuspendLayout()
        Me.Panel86.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown331, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown333, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputVolMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown335, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel87.SuspendLayout()
        Me.GroupBox49.SuspendLayout()
        Me.Panel92.SuspendLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox51.SuspendLayout()
        Me.Panel95.SuspendLayout()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox52.SuspendLayout()
        Me.Panel96.SuspendLayout()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.Panel14.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        Me.Panel94.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GainVolMaxNumAll, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        Me.Panel39.SuspendLayout()
        CType(Me.GainPictureBoxAll, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.NumericUpDown261, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown262, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.Panel15.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown263, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown309, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        Me.Panel36.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        Me.Panel75.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        Me.Panel76.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox18.SuspendLayout()
        Me.Panel77.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown46, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel38.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.Panel23.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.Panel18.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.Panel16.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        Me.Panel21.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.Panel19.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxDelay.SuspendLayout()
        Me.Panel78.SuspendLayout()
        CType(Me.NumericUpDown310, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel79.SuspendLayout()
        CType(Me.NumericUpDown311, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel80.SuspendLayout()
        CType(Me.NumericUpDown312, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel81.SuspendLayout()
        CType(Me.NumericUpDown313, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel30.SuspendLayout()
        CType(Me.NumericUpDown39, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel31.SuspendLayout()
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel32.SuspendLayout()
        CType(Me.NumericUpDown41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel35.SuspendLayout()
        CType(Me.NumericUpDown42, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel29.SuspendLayout()
        CType(Me.NumericUpDown38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel28.SuspendLayout()
        CType(Me.NumericUpDown37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel26.SuspendLayout()
        CType(Me.NumericUpDown36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel24.SuspendLayout()
        Me.GroupBox55.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.NumericUpDown35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxPanel.SuspendLayout()
        Me.GroupBox48.SuspendLayout()
        CType(Me.NumericUpDown332, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown330, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxVumeter.SuspendLayout()
        Me.TabPageVmeterGroupBoxInput.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.ReNameContextMenuStripPre1.SuspendLayout()
        Me.ReNameContextMenuStripPre2.SuspendLayout()
        Me.ReNameContextMenuStripPre3.SuspendLayout()
        Me.ReNameContextMenuStripPre4.SuspendLayout()
        Me.GroupBoxFir.SuspendLayout()
        CType(Me.FirPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FirPanel.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        CType(Me.NumericUpDown323, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown324, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown325, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox38.SuspendLayout()
        CType(Me.NumericUpDown320, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown321, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown322, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox19.SuspendLayout()
        CType(Me.NumericUpDown314, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown318, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown319, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox37.SuspendLayout()
        CType(Me.NumericUpDown315, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown316, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown317, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel82.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.MenuStrip1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.SetToolStripMenuItem, Me.DeviceToolStripMenuItem, Me.SpeakerToolStripMenuItem, Me.LanguageToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(0)
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MenuStrip1.Size = New System.Drawing.Size(1008, 20)
        Me.MenuStrip1.TabIndex = 5
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.saveToDeviceToolStripTextBox, Me.ToolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.FileToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.FileToolStripMenuItem.Text = "文件(&F)"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.OpenToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.OpenToolStripMenuItem.Text = "打开"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.SaveToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.SaveToolStripMenuItem.Text = "保存到电脑"
        '
        'saveToDeviceToolStripTextBox
        '
        Me.saveToDeviceToolStripTextBox.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.saveToMcu1, Me.saveToMcu2, Me.saveToMcu3, Me.saveToMcu4, Me.saveToMcu5, Me.saveToMcu6, Me.saveToMcu7, Me.saveToMcu8, Me.saveToMcu9, Me.saveToMcu10, Me.saveToMcu11, Me.saveToMcu12, Me.saveToMcu13, Me.saveToMcu14, Me.saveToMcu15, Me.saveToMcu16})
        Me.saveToDeviceToolStripTextBox.Name = "saveToDeviceToolStripTextBox"
        Me.saveToDeviceToolStripTextBox.Size = New System.Drawing.Size(171, 22)
        Me.saveToDeviceToolStripTextBox.Text = "保存到设备"
        '
        'saveToMcu1
        '
        Me.saveToMcu1.Name = "saveToMcu1"
        Me.saveToMcu1.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu1.Text = "出厂预设1"
        Me.saveToMcu1.Visible = False
        '
        'saveToMcu2
        '
        Me.saveToMcu2.Name = "saveToMcu2"
        Me.saveToMcu2.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu2.Text = "出厂预设2"
        Me.saveToMcu2.Visible = False
        '
        'saveToMcu3
        '
        Me.saveToMcu3.Name = "saveToMcu3"
        Me.saveToMcu3.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu3.Text = "出厂预设3"
        '
        'saveToMcu4
        '
        Me.saveToMcu4.Name = "saveToMcu4"
        Me.saveToMcu4.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu4.Text = "出厂预设4"
        '
        'saveToMcu5
        '
        Me.saveToMcu5.Name = "saveToMcu5"
        Me.saveToMcu5.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu5.Text = "用户预设1"
        '
        'saveToMcu6
        '
        Me.saveToMcu6.Name = "saveToMcu6"
        Me.saveToMcu6.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu6.Text = "用户预设2"
        '
        'saveToMcu7
        '
        Me.saveToMcu7.Name = "saveToMcu7"
        Me.saveToMcu7.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu7.Text = "用户预设3"
        '
        'saveToMcu8
        '
        Me.saveToMcu8.Name = "saveToMcu8"
        Me.saveToMcu8.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu8.Text = "用户预设4"
        '
        'saveToMcu9
        '
        Me.saveToMcu9.Name = "saveToMcu9"
        Me.saveToMcu9.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu9.Text = "用户预设5"
        Me.saveToMcu9.Visible = False
        '
        'saveToMcu10
        '
        Me.saveToMcu10.Name = "saveToMcu10"
        Me.saveToMcu10.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu10.Text = "用户预设6"
        Me.saveToMcu10.Visible = False
        '
        'saveToMcu11
        '
        Me.saveToMcu11.Name = "saveToMcu11"
        Me.saveToMcu11.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu11.Text = "用户预设7"
        Me.saveToMcu11.Visible = False
        '
        'saveToMcu12
        '
        Me.saveToMcu12.Name = "saveToMcu12"
        Me.saveToMcu12.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu12.Text = "用户预设8"
        Me.saveToMcu12.Visible = False
        '
        'saveToMcu13
        '
        Me.saveToMcu13.Name = "saveToMcu13"
        Me.saveToMcu13.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu13.Text = "用户预设9"
        Me.saveToMcu13.Visible = False
        '
        'saveToMcu14
        '
        Me.saveToMcu14.Name = "saveToMcu14"
        Me.saveToMcu14.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu14.Text = "用户预设10"
        Me.saveToMcu14.Visible = False
        '
        'saveToMcu15
        '
        Me.saveToMcu15.Name = "saveToMcu15"
        Me.saveToMcu15.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu15.Text = "用户预设11"
        Me.saveToMcu15.Visible = False
        '
        'saveToMcu16
        '
        Me.saveToMcu16.Name = "saveToMcu16"
        Me.saveToMcu16.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu16.Text = "用户预设12"
        Me.saveToMcu16.Visible = False
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ToolStripSeparator2.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(168, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ExitToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.ExitToolStripMenuItem.Text = "退出"
        '
        'SetToolStripMenuItem
        '
        Me.SetToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuSetUSB, Me.MenuSetWiFi, Me.MenuSetRS232})
        Me.SetToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.SetToolStripMenuItem.Name = "SetToolStripMenuItem"
        Me.SetToolStripMenuItem.Size = New System.Drawing.Size(83, 20)
        Me.SetToolStripMenuItem.Text = "连接设置(&S)"
        '
        'MenuSetUSB
        '
        Me.MenuSetUSB.BackColor = System.Drawing.Color.Black
        Me.MenuSetUSB.Checked = True
        Me.MenuSetUSB.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuSetUSB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MenuSetUSB.Name = "MenuSetUSB"
        Me.MenuSetUSB.Size = New System.Drawing.Size(180, 22)
        Me.MenuSetUSB.Text = "USB"
        '
        'MenuSetWiFi
        '
        Me.MenuSetWiFi.Name = "MenuSetWiFi"
        Me.MenuSetWiFi.Size = New System.Drawing.Size(180, 22)
        Me.MenuSetWiFi.Text = "WiFi"
        '
        'MenuSetRS232
        '
        Me.MenuSetRS232.Name = "MenuSetRS232"
        Me.MenuSetRS232.Size = New System.Drawing.Size(180, 22)
        Me.MenuSetRS232.Text = "RS485"
        '
        'DeviceToolStripMenuItem
        '
        Me.DeviceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Device0, Me.Device1})
        Me.DeviceToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.DeviceToolStripMenuItem.Name = "DeviceToolStripMenuItem"
        Me.DeviceToolStripMenuItem.Size = New System.Drawing.Size(83, 20)
        Me.DeviceToolStripMenuItem.Text = "设备选择(&D)"
        Me.DeviceToolStripMenuItem.Visible = False
        '
        'Device0
        '
        Me.Device0.BackColor = System.Drawing.Color.Black
        Me.Device0.Checked = True
        Me.Device0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Device0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Device0.Name = "Device0"
        Me.Device0.Size = New System.Drawing.Size(112, 22)
        Me.Device0.Text = "QADante"
        '
        'Device1
        '
        Me.Device1.Name = "Device1"
        Me.Device1.Size = New System.Drawing.Size(112, 22)
        Me.Device1.Text = "QADsp"
        '
        'SpeakerToolStripMenuItem
        '
        Me.SpeakerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HQSeriesToolStripMenuItem, Me.HVSSeriesToolStripMenuItem, Me.PRSeriesToolStripMenuItem, Me.QSeriesToolStripMenuItem, Me.TSeriesToolStripMenuItem})
        Me.SpeakerToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.SpeakerToolStripMenuItem.Name = "SpeakerToolStripMenuItem"
        Me.SpeakerToolStripMenuItem.Size = New System.Drawing.Size(83, 20)
        Me.SpeakerToolStripMenuItem.Text = "音箱选择(&Y)"
        Me.SpeakerToolStripMenuItem.Visible = False
        '
        'HQSeriesToolStripMenuItem
        '
        Me.HQSeriesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HQ2ToolStripMenuItem, Me.HQ3ToolStripMenuItem})
        Me.HQSeriesToolStripMenuItem.Name = "HQSeriesToolStripMenuItem"
        Me.HQSeriesToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.HQSeriesToolStripMenuItem.Text = "HQ系列"
        '
        'HQ2ToolStripMenuItem
        '
        Me.HQ2ToolStripMenuItem.Name = "HQ2ToolStripMenuItem"
        Me.HQ2ToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.HQ2ToolStripMenuItem.Text = "HQ2"
        '
        'HQ3ToolStripMenuItem
        '
        Me.HQ3ToolStripMenuItem.Name = "HQ3ToolStripMenuItem"
        Me.HQ3ToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.HQ3ToolStripMenuItem.Text = "HQ3"
        '
        'HVSSeriesToolStripMenuItem
        '
        Me.HVSSeriesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HV15SToolStripMenuItem, Me.HV18SToolStripMenuItem, Me.HV218SToolStripMenuItem})
        Me.HVSSeriesToolStripMenuItem.Name = "HVSSeriesToolStripMenuItem"
        Me.HVSSeriesToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.HVSSeriesToolStripMenuItem.Text = "HVS系列"
        '
        'HV15SToolStripMenuItem
        '
        Me.HV15SToolStripMenuItem.Name = "HV15SToolStripMenuItem"
        Me.HV15SToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.HV15SToolStripMenuItem.Text = "HV15S"
        '
        'HV18SToolStripMenuItem
        '
        Me.HV18SToolStripMenuItem.Name = "HV18SToolStripMenuItem"
        Me.HV18SToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.HV18SToolStripMenuItem.Text = "HV18S"
        '
        'HV218SToolStripMenuItem
        '
        Me.HV218SToolStripMenuItem.Name = "HV218SToolStripMenuItem"
        Me.HV218SToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.HV218SToolStripMenuItem.Text = "HV218S"
        '
        'PRSeriesToolStripMenuItem
        '
        Me.PRSeriesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PR1ToolStripMenuItem, Me.PR1PlusToolStripMenuItem, Me.PR2ToolStripMenuItem, Me.PR3ToolStripMenuItem, Me.PR3MToolStripMenuItem, Me.PR5ToolStripMenuItem, Me.PR5MToolStripMenuItem, Me.PR52ToolStripMenuItem})
        Me.PRSeriesToolStripMenuItem.Name = "PRSeriesToolStripMenuItem"
        Me.PRSeriesToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.PRSeriesToolStripMenuItem.Text = "PR系列"
        '
        'PR1ToolStripMenuItem
        '
        Me.PR1ToolStripMenuItem.Name = "PR1ToolStripMenuItem"
        Me.PR1ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.PR1ToolStripMenuItem.Text = "PR1"
        '
        'PR1PlusToolStripMenuItem
        '
        Me.PR1PlusToolStripMenuItem.Name = "PR1PlusToolStripMenuItem"
        Me.PR1PlusToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.PR1PlusToolStripMenuItem.Text = "PR1+"
        '
        'PR2ToolStripMenuItem
        '
        Me.PR2ToolStripMenuItem.Name = "PR2ToolStripMenuItem"
        Me.PR2ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.PR2ToolStripMenuItem.Text = "PR2"
        '
        'PR3ToolStripMenuItem
        '
        Me.PR3ToolStripMenuItem.Name = "PR3ToolStripMenuItem"
        Me.PR3ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.PR3ToolStripMenuItem.Text = "PR3"
        '
        'PR3MToolStripMenuItem
        '
        Me.PR3MToolStripMenuItem.Name = "PR3MToolStripMenuItem"
        Me.PR3MToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.PR3MToolStripMenuItem.Text = "PR3M"
        '
        'PR5ToolStripMenuItem
        '
        Me.PR5ToolStripMenuItem.Name = "PR5ToolStripMenuItem"
        Me.PR5ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.PR5ToolStripMenuItem.Text = "PR5"
        '
        'PR5MToolStripMenuItem
        '
        Me.PR5MToolStripMenuItem.Name = "PR5MToolStripMenuItem"
        Me.PR5MToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.PR5MToolStripMenuItem.Text = "PR5M"
        '
        'PR52ToolStripMenuItem
        '
        Me.PR52ToolStripMenuItem.Name = "PR52ToolStripMenuItem"
        Me.PR52ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.PR52ToolStripMenuItem.Text = "PR52"
        '
        'QSeriesToolStripMenuItem
        '
        Me.QSeriesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Q10ToolStripMenuItem, Me.Q12ToolStripMenuItem})
        Me.QSeriesToolStripMenuItem.Name = "QSeriesToolStripMenuItem"
        Me.QSeriesToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.QSeriesToolStripMenuItem.Text = "Q系列"
        '
        'Q10ToolStripMenuItem
        '
        Me.Q10ToolStripMenuItem.Name = "Q10ToolStripMenuItem"
        Me.Q10ToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.Q10ToolStripMenuItem.Text = "Q10"
        '
        'Q12ToolStripMenuItem
        '
        Me.Q12ToolStripMenuItem.Name = "Q12ToolStripMenuItem"
        Me.Q12ToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.Q12ToolStripMenuItem.Text = "Q12"
        '
        'TSeriesToolStripMenuItem
        '
        Me.TSeriesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.T3AToolStripMenuItem, Me.T3BToolStripMenuItem, Me.T3SToolStripMenuItem, Me.T5ToolStripMenuItem, Me.T6AToolStripMenuItem, Me.T6BToolStripMenuItem, Me.T8AToolStripMenuItem, Me.T8BToolStripMenuItem})
        Me.TSeriesToolStripMenuItem.Name = "TSeriesToolStripMenuItem"
        Me.TSeriesToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.TSeriesToolStripMenuItem.Text = "T系列"
        '
        'T3AToolStripMenuItem
        '
        Me.T3AToolStripMenuItem.Name = "T3AToolStripMenuItem"
        Me.T3AToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.T3AToolStripMenuItem.Text = "T3A"
        '
        'T3BToolStripMenuItem
        '
        Me.T3BToolStripMenuItem.Name = "T3BToolStripMenuItem"
        Me.T3BToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.T3BToolStripMenuItem.Text = "T3B"
        '
        'T3SToolStripMenuItem
        '
        Me.T3SToolStripMenuItem.Name = "T3SToolStripMenuItem"
        Me.T3SToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.T3SToolStripMenuItem.Text = "T3S"
        '
        'T5ToolStripMenuItem
        '
        Me.T5ToolStripMenuItem.Name = "T5ToolStripMenuItem"
        Me.T5ToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.T5ToolStripMenuItem.Text = "T5"
        '
        'T6AToolStripMenuItem
        '
        Me.T6AToolStripMenuItem.Name = "T6AToolStripMenuItem"
        Me.T6AToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.T6AToolStripMenuItem.Text = "T6A"
        '
        'T6BToolStripMenuItem
        '
        Me.T6BToolStripMenuItem.Name = "T6BToolStripMenuItem"
        Me.T6BToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.T6BToolStripMenuItem.Text = "T6B"
        '
        'T8AToolStripMenuItem
        '
        Me.T8AToolStripMenuItem.Name = "T8AToolStripMenuItem"
        Me.T8AToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.T8AToolStripMenuItem.Text = "T8A"
        '
        'T8BToolStripMenuItem
        '
        Me.T8BToolStripMenuItem.Name = "T8BToolStripMenuItem"
        Me.T8BToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.T8BToolStripMenuItem.Text = "T8B"
        '
        'LanguageToolStripMenuItem
        '
        Me.LanguageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LanguageEng, Me.LanguageChn})
        Me.LanguageToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.LanguageToolStripMenuItem.Name = "LanguageToolStripMenuItem"
        Me.LanguageToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.LanguageToolStripMenuItem.Text = "语言(&L)"
        '
        'LanguageEng
        '
        Me.LanguageEng.Name = "LanguageEng"
        Me.LanguageEng.Size = New System.Drawing.Size(94, 22)
        Me.LanguageEng.Text = "英文"
        '
        'LanguageChn
        '
        Me.LanguageChn.Checked = True
        Me.LanguageChn.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LanguageChn.Name = "LanguageChn"
        Me.LanguageChn.Size = New System.Drawing.Size(94, 22)
        Me.LanguageChn.Text = "中文"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.ReadmeToolStripMenuItem})
        Me.HelpToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.HelpToolStripMenuItem.Text = "帮助(&H)"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.AboutToolStripMenuItem.Text = "关于"
        '
        'ReadmeToolStripMenuItem
        '
        Me.ReadmeToolStripMenuItem.Name = "ReadmeToolStripMenuItem"
        Me.ReadmeToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.ReadmeToolStripMenuItem.Text = "使用说明"
        Me.ReadmeToolStripMenuItem.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.LabelMsg)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(2, 26)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(786, 38)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "连接状态"
        '
        'LabelMsg
        '
        Me.LabelMsg.BackColor = System.Drawing.Color.Transparent
        Me.LabelMsg.ForeColor = System.Drawing.Color.Red
        Me.LabelMsg.Location = New System.Drawing.Point(94, 14)
        Me.LabelMsg.Name = "LabelMsg"
        Me.LabelMsg.Size = New System.Drawing.Size(677, 17)
        Me.LabelMsg.TabIndex = 2
        Me.LabelMsg.Text = "正在搜索设备..."
        Me.LabelMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxMatrix
        '
        Me.GroupBoxMatrix.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.GroupBoxMatrix.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBoxMatrix.Controls.Add(Me.Button172)
        Me.GroupBoxMatrix.Controls.Add(Me.Button173)
        Me.GroupBoxMatrix.Controls.Add(Me.Button174)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown165)
        Me.GroupBoxMatrix.Controls.Add(Me.Button175)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown166)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown167)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown168)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown169)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown170)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown171)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown172)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown173)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown174)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown175)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown176)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown177)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown178)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown179)
        Me.GroupBoxMatrix.Controls.Add(Me.Button176)
        Me.GroupBoxMatrix.Controls.Add(Me.Button177)
        Me.GroupBoxMatrix.Controls.Add(Me.Button178)
        Me.GroupBoxMatrix.Controls.Add(Me.Button179)
        Me.GroupBoxMatrix.Controls.Add(Me.Button180)
        Me.GroupBoxMatrix.Controls.Add(Me.Button181)
        Me.GroupBoxMatrix.Controls.Add(Me.Button182)
        Me.GroupBoxMatrix.Controls.Add(Me.Button183)
        Me.GroupBoxMatrix.Controls.Add(Me.Button184)
        Me.GroupBoxMatrix.Controls.Add(Me.Button185)
        Me.GroupBoxMatrix.Controls.Add(Me.Button186)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown180)
        Me.GroupBoxMatrix.Controls.Add(Me.Button187)
        Me.GroupBoxMatrix.Controls.Add(Me.Button188)
        Me.GroupBoxMatrix.Controls.Add(Me.Button189)
        Me.GroupBoxMatrix.Controls.Add(Me.Button190)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown181)
        Me.GroupBoxMatrix.Controls.Add(Me.Button191)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown182)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown183)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown184)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown185)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown186)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown187)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown188)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown189)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown190)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown191)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown192)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown193)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown194)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown195)
        Me.GroupBoxMatrix.Controls.Add(Me.Button192)
        Me.GroupBoxMatrix.Controls.Add(Me.Button193)
        Me.GroupBoxMatrix.Controls.Add(Me.Button194)
        Me.GroupBoxMatrix.Controls.Add(Me.Button195)
        Me.GroupBoxMatrix.Controls.Add(Me.Button196)
        Me.GroupBoxMatrix.Controls.Add(Me.Button197)
        Me.GroupBoxMatrix.Controls.Add(Me.Button198)
        Me.GroupBoxMatrix.Controls.Add(Me.Button199)
        Me.GroupBoxMatrix.Controls.Add(Me.Button200)
        Me.GroupBoxMatrix.Controls.Add(Me.Button201)
        Me.GroupBoxMatrix.Controls.Add(Me.Button202)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown196)
        Me.GroupBoxMatrix.Controls.Add(Me.Button203)
        Me.GroupBoxMatrix.Controls.Add(Me.Panel55)
        Me.GroupBoxMatrix.Controls.Add(Me.Panel56)
        Me.GroupBoxMatrix.Controls.Add(Me.Panel57)
        Me.GroupBoxMatrix.Controls.Add(Me.Panel58)
        Me.GroupBoxMatrix.Controls.Add(Me.Label78)
        Me.GroupBoxMatrix.Controls.Add(Me.Label79)
        Me.GroupBoxMatrix.Controls.Add(Me.Label84)
        Me.GroupBoxMatrix.Controls.Add(Me.Label85)
        Me.GroupBoxMatrix.Controls.Add(Me.Label577)
        Me.GroupBoxMatrix.Controls.Add(Me.Label578)
        Me.GroupBoxMatrix.Controls.Add(Me.Label579)
        Me.GroupBoxMatrix.Controls.Add(Me.Label580)
        Me.GroupBoxMatrix.Controls.Add(Me.Button204)
        Me.GroupBoxMatrix.Controls.Add(Me.Button205)
        Me.GroupBoxMatrix.Controls.Add(Me.Button206)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown197)
        Me.GroupBoxMatrix.Controls.Add(Me.Button207)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown198)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown199)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown200)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown201)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown202)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown203)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown204)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown205)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown206)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown207)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown208)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown209)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown210)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown211)
        Me.GroupBoxMatrix.Controls.Add(Me.Button208)
        Me.GroupBoxMatrix.Controls.Add(Me.Button209)
        Me.GroupBoxMatrix.Controls.Add(Me.Button210)
        Me.GroupBoxMatrix.Controls.Add(Me.Button211)
        Me.GroupBoxMatrix.Controls.Add(Me.Button212)
        Me.GroupBoxMatrix.Controls.Add(Me.Button213)
        Me.GroupBoxMatrix.Controls.Add(Me.Button214)
        Me.GroupBoxMatrix.Controls.Add(Me.Button215)
        Me.GroupBoxMatrix.Controls.Add(Me.Button216)
        Me.GroupBoxMatrix.Controls.Add(Me.Button217)
        Me.GroupBoxMatrix.Controls.Add(Me.Button218)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown212)
        Me.GroupBoxMatrix.Controls.Add(Me.Button219)
        Me.GroupBoxMatrix.Controls.Add(Me.Button220)
        Me.GroupBoxMatrix.Controls.Add(Me.Button221)
        Me.GroupBoxMatrix.Controls.Add(Me.Button222)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown213)
        Me.GroupBoxMatrix.Controls.Add(Me.Button223)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown214)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown215)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown216)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown217)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown218)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown219)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown220)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown221)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown222)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown223)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown224)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown225)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown226)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown227)
        Me.GroupBoxMatrix.Controls.Add(Me.Button224)
        Me.GroupBoxMatrix.Controls.Add(Me.Button225)
        Me.GroupBoxMatrix.Controls.Add(Me.Button226)
        Me.GroupBoxMatrix.Controls.Add(Me.Button227)
        Me.GroupBoxMatrix.Controls.Add(Me.Button228)
        Me.GroupBoxMatrix.Controls.Add(Me.Button229)
        Me.GroupBoxMatrix.Controls.Add(Me.Button230)
        Me.GroupBoxMatrix.Controls.Add(Me.Button231)
        Me.GroupBoxMatrix.Controls.Add(Me.Button232)
        Me.GroupBoxMatrix.Controls.Add(Me.Button233)
        Me.GroupBoxMatrix.Controls.Add(Me.Button234)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown228)
        Me.GroupBoxMatrix.Controls.Add(Me.Button235)
        Me.GroupBoxMatrix.Controls.Add(Me.Button236)
        Me.GroupBoxMatrix.Controls.Add(Me.Button237)
        Me.GroupBoxMatrix.Controls.Add(Me.Button238)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown229)
        Me.GroupBoxMatrix.Controls.Add(Me.Button239)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown230)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown231)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown232)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown233)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown234)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown235)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown236)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown237)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown238)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown239)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown240)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown241)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown242)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown243)
        Me.GroupBoxMatrix.Controls.Add(Me.Button240)
        Me.GroupBoxMatrix.Controls.Add(Me.Button241)
        Me.GroupBoxMatrix.Controls.Add(Me.Button242)
        Me.GroupBoxMatrix.Controls.Add(Me.Button243)
        Me.GroupBoxMatrix.Controls.Add(Me.Button244)
        Me.GroupBoxMatrix.Controls.Add(Me.Button245)
        Me.GroupBoxMatrix.Controls.Add(Me.Button246)
        Me.GroupBoxMatrix.Controls.Add(Me.Button247)
    End Sub

End Class
