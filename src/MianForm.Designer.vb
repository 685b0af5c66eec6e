Partial Class MianForm
    Inherits System.Windows.Forms.Form

#Region "Windows 窗体设计器生成的代码"

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MianForm))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.Title = New System.Windows.Forms.Label
        Me.CardIndex = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Status = New System.Windows.Forms.GroupBox
        Me.CheckAxiA = New System.Windows.Forms.CheckBox
        Me.CheckAxiZ = New System.Windows.Forms.CheckBox
        Me.LogPosA = New System.Windows.Forms.Label
        Me.CheckAxiY = New System.Windows.Forms.CheckBox
        Me.CheckAxiX = New System.Windows.Forms.CheckBox
        Me.LogPosZ = New System.Windows.Forms.Label
        Me.LogPosY = New System.Windows.Forms.Label
        Me.Stop1A = New System.Windows.Forms.CheckBox
        Me.Stop1Z = New System.Windows.Forms.CheckBox
        Me.LogPosX = New System.Windows.Forms.Label
        Me.Stop0A = New System.Windows.Forms.CheckBox
        Me.Stop0Z = New System.Windows.Forms.CheckBox
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.LMT2A = New System.Windows.Forms.CheckBox
        Me.Stop1Y = New System.Windows.Forms.CheckBox
        Me.LMT2Z = New System.Windows.Forms.CheckBox
        Me.Stop0Y = New System.Windows.Forms.CheckBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.LMT1A = New System.Windows.Forms.CheckBox
        Me.Stop1X = New System.Windows.Forms.CheckBox
        Me.LMT2Y = New System.Windows.Forms.CheckBox
        Me.Stop0X = New System.Windows.Forms.CheckBox
        Me.LMT1Z = New System.Windows.Forms.CheckBox
        Me.LMT2X = New System.Windows.Forms.CheckBox
        Me.LMT1Y = New System.Windows.Forms.CheckBox
        Me.LMT1X = New System.Windows.Forms.CheckBox
        Me.RunSpeedA = New System.Windows.Forms.Label
        Me.RunSpeedZ = New System.Windows.Forms.Label
        Me.ActPosA = New System.Windows.Forms.Label
        Me.ActPosZ = New System.Windows.Forms.Label
        Me.RunSpeedY = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.ActPosY = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.RunSpeedX = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.ActPosX = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Axi = New System.Windows.Forms.Label
        Me.LMT1 = New System.Windows.Forms.Label
        Me.LogPos = New System.Windows.Forms.Label
        Me.Pulse = New System.Windows.Forms.Label
        Me.LMT2 = New System.Windows.Forms.Label
        Me.ActPos = New System.Windows.Forms.Label
        Me.Stop1 = New System.Windows.Forms.Label
        Me.Stop0 = New System.Windows.Forms.Label
        Me.RunSpeed = New System.Windows.Forms.Label
        Me.PulseA = New System.Windows.Forms.TextBox
        Me.PulseX = New System.Windows.Forms.TextBox
        Me.PulseY = New System.Windows.Forms.TextBox
        Me.PulseZ = New System.Windows.Forms.TextBox
        Me.BtnStop = New System.Windows.Forms.Button
        Me.BtnDecStop = New System.Windows.Forms.Button
        Me.BtnClear = New System.Windows.Forms.Button
        Me.CheckAll = New System.Windows.Forms.CheckBox
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.BtnAllClose = New System.Windows.Forms.Button
        Me.BtnAllOpen = New System.Windows.Forms.Button
        Me.OUT11 = New System.Windows.Forms.CheckBox
        Me.OUT10 = New System.Windows.Forms.CheckBox
        Me.OUT15 = New System.Windows.Forms.CheckBox
        Me.OUT5 = New System.Windows.Forms.CheckBox
        Me.OUT9 = New System.Windows.Forms.CheckBox
        Me.OUT14 = New System.Windows.Forms.CheckBox
        Me.OUT4 = New System.Windows.Forms.CheckBox
        Me.OUT8 = New System.Windows.Forms.CheckBox
        Me.OUT13 = New System.Windows.Forms.CheckBox
        Me.OUT3 = New System.Windows.Forms.CheckBox
        Me.OUT7 = New System.Windows.Forms.CheckBox
        Me.OUT12 = New System.Windows.Forms.CheckBox
        Me.OUT2 = New System.Windows.Forms.CheckBox
        Me.OUT6 = New System.Windows.Forms.CheckBox
        Me.OUT1 = New System.Windows.Forms.CheckBox
        Me.OUT0 = New System.Windows.Forms.CheckBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.IN31 = New System.Windows.Forms.CheckBox
        Me.IN39 = New System.Windows.Forms.CheckBox
        Me.IN38 = New System.Windows.Forms.CheckBox
        Me.IN37 = New System.Windows.Forms.CheckBox
        Me.IN36 = New System.Windows.Forms.CheckBox
        Me.IN35 = New System.Windows.Forms.CheckBox
        Me.IN34 = New System.Windows.Forms.CheckBox
        Me.IN27 = New System.Windows.Forms.CheckBox
        Me.IN30 = New System.Windows.Forms.CheckBox
        Me.IN26 = New System.Windows.Forms.CheckBox
        Me.IN33 = New System.Windows.Forms.CheckBox
        Me.IN23 = New System.Windows.Forms.CheckBox
        Me.IN29 = New System.Windows.Forms.CheckBox
        Me.IN17 = New System.Windows.Forms.CheckBox
        Me.IN22 = New System.Windows.Forms.CheckBox
        Me.IN25 = New System.Windows.Forms.CheckBox
        Me.IN16 = New System.Windows.Forms.CheckBox
        Me.IN21 = New System.Windows.Forms.CheckBox
        Me.IN11 = New System.Windows.Forms.CheckBox
        Me.IN15 = New System.Windows.Forms.CheckBox
        Me.IN20 = New System.Windows.Forms.CheckBox
        Me.IN10 = New System.Windows.Forms.CheckBox
        Me.IN14 = New System.Windows.Forms.CheckBox
        Me.IN19 = New System.Windows.Forms.CheckBox
        Me.IN9 = New System.Windows.Forms.CheckBox
        Me.IN13 = New System.Windows.Forms.CheckBox
        Me.IN18 = New System.Windows.Forms.CheckBox
        Me.IN8 = New System.Windows.Forms.CheckBox
        Me.IN12 = New System.Windows.Forms.CheckBox
        Me.IN32 = New System.Windows.Forms.CheckBox
        Me.IN7 = New System.Windows.Forms.CheckBox
        Me.IN28 = New System.Windows.Forms.CheckBox
        Me.IN6 = New System.Windows.Forms.CheckBox
        Me.IN24 = New System.Windows.Forms.CheckBox
        Me.IN5 = New System.Windows.Forms.CheckBox
        Me.IN4 = New System.Windows.Forms.CheckBox
        Me.IN3 = New System.Windows.Forms.CheckBox
        Me.IN2 = New System.Windows.Forms.CheckBox
        Me.IN1 = New System.Windows.Forms.CheckBox
        Me.IN0 = New System.Windows.Forms.CheckBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.DelayStatus = New System.Windows.Forms.CheckBox
        Me.BtnStartDelay = New System.Windows.Forms.Button
        Me.DelayTime = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.BtnClearLock = New System.Windows.Forms.Button
        Me.GroupBox33 = New System.Windows.Forms.GroupBox
        Me.RLHigh = New System.Windows.Forms.RadioButton
        Me.RLLow = New System.Windows.Forms.RadioButton
        Me.BtnLockPos = New System.Windows.Forms.Button
        Me.GroupBox32 = New System.Windows.Forms.GroupBox
        Me.RLAct = New System.Windows.Forms.RadioButton
        Me.RLLog = New System.Windows.Forms.RadioButton
        Me.BtnLockMode = New System.Windows.Forms.Button
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.HARHIGH = New System.Windows.Forms.RadioButton
        Me.HARLOW = New System.Windows.Forms.RadioButton
        Me.BtnSure = New System.Windows.Forms.Button
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.Stop1Signal2 = New System.Windows.Forms.RadioButton
        Me.Stop1Signal1 = New System.Windows.Forms.RadioButton
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.Stop0Signal2 = New System.Windows.Forms.RadioButton
        Me.Stop0Signal1 = New System.Windows.Forms.RadioButton
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.effectiveHigh = New System.Windows.Forms.RadioButton
        Me.effectiveLow = New System.Windows.Forms.RadioButton
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.ENABLE_LMT2 = New System.Windows.Forms.RadioButton
        Me.DISABLE_LMT2 = New System.Windows.Forms.RadioButton
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.ENABLE_LMT1 = New System.Windows.Forms.RadioButton
        Me.DISABLE_LMT1 = New System.Windows.Forms.RadioButton
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.ENABLE_HAR = New System.Windows.Forms.RadioButton
        Me.DISABLE_HAR = New System.Windows.Forms.RadioButton
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.pulseMode2 = New System.Windows.Forms.RadioButton
        Me.pulseMode1 = New System.Windows.Forms.RadioButton
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.BtnStart2 = New System.Windows.Forms.Button
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Motion2 = New System.Windows.Forms.RadioButton
        Me.Motion1 = New System.Windows.Forms.RadioButton
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.absolute = New System.Windows.Forms.RadioButton
        Me.relative = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.PictureBox34 = New System.Windows.Forms.PictureBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.PictureBox25 = New System.Windows.Forms.PictureBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.PictureBox26 = New System.Windows.Forms.PictureBox
        Me.PictureBox27 = New System.Windows.Forms.PictureBox
        Me.PictureBox28 = New System.Windows.Forms.PictureBox
        Me.PictureBox29 = New System.Windows.Forms.PictureBox
        Me.PictureBox30 = New System.Windows.Forms.PictureBox
        Me.PictureBox31 = New System.Windows.Forms.PictureBox
        Me.PictureBox32 = New System.Windows.Forms.PictureBox
        Me.PictureBox33 = New System.Windows.Forms.PictureBox
        Me.TAccA = New System.Windows.Forms.TextBox
        Me.TAccZ = New System.Windows.Forms.TextBox
        Me.Speed_A1 = New System.Windows.Forms.TextBox
        Me.TAccY = New System.Windows.Forms.TextBox
        Me.Speed_Z1 = New System.Windows.Forms.TextBox
        Me.StartV_A1 = New System.Windows.Forms.TextBox
        Me.Speed_Y1 = New System.Windows.Forms.TextBox
        Me.StartV_Z1 = New System.Windows.Forms.TextBox
        Me.TAccX = New System.Windows.Forms.TextBox
        Me.StartV_Y1 = New System.Windows.Forms.TextBox
        Me.Speed_X1 = New System.Windows.Forms.TextBox
        Me.StartV_X1 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Return0Status = New System.Windows.Forms.Label
        Me.Return0 = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.CheckManual = New System.Windows.Forms.CheckBox
        Me.m_bManualContinue = New System.Windows.Forms.CheckBox
        Me.MotionType = New System.Windows.Forms.GroupBox
        Me.Start = New System.Windows.Forms.Button
        Me.LineInp = New System.Windows.Forms.RadioButton
        Me.Cmove = New System.Windows.Forms.RadioButton
        Me.Pmove = New System.Windows.Forms.RadioButton
        Me.BasicMotionPara = New System.Windows.Forms.GroupBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label_AxiZ1 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label_AxiY1 = New System.Windows.Forms.Label
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.Label_AxiX1 = New System.Windows.Forms.Label
        Me.line1 = New System.Windows.Forms.PictureBox
        Me.Label_AxiA1 = New System.Windows.Forms.Label
        Me.Acc_A = New System.Windows.Forms.TextBox
        Me.Acc_Z = New System.Windows.Forms.TextBox
        Me.Speed_A = New System.Windows.Forms.TextBox
        Me.Acc_Y = New System.Windows.Forms.TextBox
        Me.Speed_Z = New System.Windows.Forms.TextBox
        Me.StartV_A = New System.Windows.Forms.TextBox
        Me.Speed_Y = New System.Windows.Forms.TextBox
        Me.StartV_Z = New System.Windows.Forms.TextBox
        Me.Acc_X = New System.Windows.Forms.TextBox
        Me.StartV_Y = New System.Windows.Forms.TextBox
        Me.Speed_X = New System.Windows.Forms.TextBox
        Me.StartV_X = New System.Windows.Forms.TextBox
        Me.Label_Acc1 = New System.Windows.Forms.Label
        Me.Label_Speed1 = New System.Windows.Forms.Label
        Me.Label_AxiNo1 = New System.Windows.Forms.Label
        Me.Label_StartV1 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.BtnFifoInp = New System.Windows.Forms.Button
        Me.CmdNum = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.PictureBox24 = New System.Windows.Forms.PictureBox
        Me.PictureBox35 = New System.Windows.Forms.PictureBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.PictureBox36 = New System.Windows.Forms.PictureBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.PictureBox37 = New System.Windows.Forms.PictureBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.PictureBox38 = New System.Windows.Forms.PictureBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Speed_A2 = New System.Windows.Forms.TextBox
        Me.Speed_Z2 = New System.Windows.Forms.TextBox
        Me.Pulse_A2 = New System.Windows.Forms.TextBox
        Me.Speed_Y2 = New System.Windows.Forms.TextBox
        Me.Pulse_Z2 = New System.Windows.Forms.TextBox
        Me.Pulse_Y2 = New System.Windows.Forms.TextBox
        Me.Speed_X2 = New System.Windows.Forms.TextBox
        Me.Pulse_X2 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label_SPulse = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Status.SuspendLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.MotionType.SuspendLayout()
        Me.BasicMotionPara.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.line1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(93, 102)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(0, 0)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(289, 213)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(0, 0)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(10, 14)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(256, 39)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 5
        Me.PictureBox9.TabStop = False
        '
        'Title
        '
        Me.Title.AutoSize = True
        Me.Title.Font = New System.Drawing.Font("隶书", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Title.Location = New System.Drawing.Point(323, 19)
        Me.Title.Name = "Title"
        Me.Title.Size = New System.Drawing.Size(281, 29)
        Me.Title.TabIndex = 6
        Me.Title.Text = "ADT8940A1示范程序"
        '
        'CardIndex
        '
        Me.CardIndex.FormattingEnabled = True
        Me.CardIndex.Location = New System.Drawing.Point(718, 25)
        Me.CardIndex.Name = "CardIndex"
        Me.CardIndex.Size = New System.Drawing.Size(110, 20)
        Me.CardIndex.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(659, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "卡号索引"
        '
        'Status
        '
        Me.Status.Controls.Add(Me.CheckAxiA)
        Me.Status.Controls.Add(Me.CheckAxiZ)
        Me.Status.Controls.Add(Me.LogPosA)
        Me.Status.Controls.Add(Me.CheckAxiY)
        Me.Status.Controls.Add(Me.CheckAxiX)
        Me.Status.Controls.Add(Me.LogPosZ)
        Me.Status.Controls.Add(Me.LogPosY)
        Me.Status.Controls.Add(Me.Stop1A)
        Me.Status.Controls.Add(Me.Stop1Z)
        Me.Status.Controls.Add(Me.LogPosX)
        Me.Status.Controls.Add(Me.Stop0A)
        Me.Status.Controls.Add(Me.Stop0Z)
        Me.Status.Controls.Add(Me.PictureBox22)
        Me.Status.Controls.Add(Me.PictureBox21)
        Me.Status.Controls.Add(Me.PictureBox20)
        Me.Status.Controls.Add(Me.PictureBox19)
        Me.Status.Controls.Add(Me.PictureBox18)
        Me.Status.Controls.Add(Me.PictureBox17)
        Me.Status.Controls.Add(Me.PictureBox16)
        Me.Status.Controls.Add(Me.PictureBox15)
        Me.Status.Controls.Add(Me.LMT2A)
        Me.Status.Controls.Add(Me.Stop1Y)
        Me.Status.Controls.Add(Me.LMT2Z)
        Me.Status.Controls.Add(Me.Stop0Y)
        Me.Status.Controls.Add(Me.PictureBox14)
        Me.Status.Controls.Add(Me.PictureBox13)
        Me.Status.Controls.Add(Me.PictureBox12)
        Me.Status.Controls.Add(Me.PictureBox11)
        Me.Status.Controls.Add(Me.LMT1A)
        Me.Status.Controls.Add(Me.Stop1X)
        Me.Status.Controls.Add(Me.LMT2Y)
        Me.Status.Controls.Add(Me.Stop0X)
        Me.Status.Controls.Add(Me.LMT1Z)
        Me.Status.Controls.Add(Me.LMT2X)
        Me.Status.Controls.Add(Me.LMT1Y)
        Me.Status.Controls.Add(Me.LMT1X)
        Me.Status.Controls.Add(Me.RunSpeedA)
        Me.Status.Controls.Add(Me.RunSpeedZ)
        Me.Status.Controls.Add(Me.ActPosA)
        Me.Status.Controls.Add(Me.ActPosZ)
        Me.Status.Controls.Add(Me.RunSpeedY)
        Me.Status.Controls.Add(Me.Label28)
        Me.Status.Controls.Add(Me.ActPosY)
        Me.Status.Controls.Add(Me.Label27)
        Me.Status.Controls.Add(Me.RunSpeedX)
        Me.Status.Controls.Add(Me.Label26)
        Me.Status.Controls.Add(Me.ActPosX)
        Me.Status.Controls.Add(Me.Label25)
        Me.Status.Controls.Add(Me.Axi)
        Me.Status.Controls.Add(Me.LMT1)
        Me.Status.Controls.Add(Me.LogPos)
        Me.Status.Controls.Add(Me.Pulse)
        Me.Status.Controls.Add(Me.LMT2)
        Me.Status.Controls.Add(Me.ActPos)
        Me.Status.Controls.Add(Me.Stop1)
        Me.Status.Controls.Add(Me.Stop0)
        Me.Status.Controls.Add(Me.RunSpeed)
        Me.Status.Controls.Add(Me.PulseA)
        Me.Status.Controls.Add(Me.PulseX)
        Me.Status.Controls.Add(Me.PulseY)
        Me.Status.Controls.Add(Me.PulseZ)
        Me.Status.Location = New System.Drawing.Point(6, 409)
        Me.Status.Name = "Status"
        Me.Status.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Status.Size = New System.Drawing.Size(576, 201)
        Me.Status.TabIndex = 10
        Me.Status.TabStop = False
        '
        'CheckAxiA
        '
        Me.CheckAxiA.AutoSize = True
        Me.CheckAxiA.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckAxiA.Location = New System.Drawing.Point(10, 171)
        Me.CheckAxiA.Name = "CheckAxiA"
        Me.CheckAxiA.Size = New System.Drawing.Size(30, 16)
        Me.CheckAxiA.TabIndex = 2
        Me.CheckAxiA.Text = "A"
        Me.CheckAxiA.UseVisualStyleBackColor = True
        '
        'CheckAxiZ
        '
        Me.CheckAxiZ.AutoSize = True
        Me.CheckAxiZ.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckAxiZ.Location = New System.Drawing.Point(10, 131)
        Me.CheckAxiZ.Name = "CheckAxiZ"
        Me.CheckAxiZ.Size = New System.Drawing.Size(30, 16)
        Me.CheckAxiZ.TabIndex = 2
        Me.CheckAxiZ.Text = "Z"
        Me.CheckAxiZ.UseVisualStyleBackColor = True
        '
        'LogPosA
        '
        Me.LogPosA.AutoSize = True
        Me.LogPosA.Location = New System.Drawing.Point(150, 170)
        Me.LogPosA.Name = "LogPosA"
        Me.LogPosA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LogPosA.Size = New System.Drawing.Size(11, 12)
        Me.LogPosA.TabIndex = 2
        Me.LogPosA.Text = "0"
        '
        'CheckAxiY
        '
        Me.CheckAxiY.AutoSize = True
        Me.CheckAxiY.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckAxiY.Location = New System.Drawing.Point(10, 96)
        Me.CheckAxiY.Name = "CheckAxiY"
        Me.CheckAxiY.Size = New System.Drawing.Size(30, 16)
        Me.CheckAxiY.TabIndex = 2
        Me.CheckAxiY.Text = "Y"
        Me.CheckAxiY.UseVisualStyleBackColor = True
        '
        'CheckAxiX
        '
        Me.CheckAxiX.AutoSize = True
        Me.CheckAxiX.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckAxiX.Location = New System.Drawing.Point(10, 60)
        Me.CheckAxiX.Name = "CheckAxiX"
        Me.CheckAxiX.Size = New System.Drawing.Size(30, 16)
        Me.CheckAxiX.TabIndex = 2
        Me.CheckAxiX.Text = "X"
        Me.CheckAxiX.UseVisualStyleBackColor = True
        '
        'LogPosZ
        '
        Me.LogPosZ.AutoSize = True
        Me.LogPosZ.Location = New System.Drawing.Point(150, 130)
        Me.LogPosZ.Name = "LogPosZ"
        Me.LogPosZ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LogPosZ.Size = New System.Drawing.Size(11, 12)
        Me.LogPosZ.TabIndex = 2
        Me.LogPosZ.Text = "0"
        '
        'LogPosY
        '
        Me.LogPosY.AutoSize = True
        Me.LogPosY.Location = New System.Drawing.Point(150, 92)
        Me.LogPosY.Name = "LogPosY"
        Me.LogPosY.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LogPosY.Size = New System.Drawing.Size(11, 12)
        Me.LogPosY.TabIndex = 2
        Me.LogPosY.Text = "0"
        '
        'Stop1A
        '
        Me.Stop1A.AutoSize = True
        Me.Stop1A.Location = New System.Drawing.Point(538, 174)
        Me.Stop1A.Name = "Stop1A"
        Me.Stop1A.Size = New System.Drawing.Size(15, 14)
        Me.Stop1A.TabIndex = 3
        Me.Stop1A.UseVisualStyleBackColor = True
        '
        'Stop1Z
        '
        Me.Stop1Z.AutoSize = True
        Me.Stop1Z.Location = New System.Drawing.Point(538, 134)
        Me.Stop1Z.Name = "Stop1Z"
        Me.Stop1Z.Size = New System.Drawing.Size(15, 14)
        Me.Stop1Z.TabIndex = 3
        Me.Stop1Z.UseVisualStyleBackColor = True
        '
        'LogPosX
        '
        Me.LogPosX.AutoSize = True
        Me.LogPosX.Location = New System.Drawing.Point(150, 60)
        Me.LogPosX.Name = "LogPosX"
        Me.LogPosX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LogPosX.Size = New System.Drawing.Size(11, 12)
        Me.LogPosX.TabIndex = 2
        Me.LogPosX.Text = "0"
        '
        'Stop0A
        '
        Me.Stop0A.AutoSize = True
        Me.Stop0A.Location = New System.Drawing.Point(492, 174)
        Me.Stop0A.Name = "Stop0A"
        Me.Stop0A.Size = New System.Drawing.Size(15, 14)
        Me.Stop0A.TabIndex = 3
        Me.Stop0A.UseVisualStyleBackColor = True
        '
        'Stop0Z
        '
        Me.Stop0Z.AutoSize = True
        Me.Stop0Z.Location = New System.Drawing.Point(492, 134)
        Me.Stop0Z.Name = "Stop0Z"
        Me.Stop0Z.Size = New System.Drawing.Size(15, 14)
        Me.Stop0Z.TabIndex = 3
        Me.Stop0Z.UseVisualStyleBackColor = True
        '
        'PictureBox22
        '
        Me.PictureBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox22.Location = New System.Drawing.Point(523, 11)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(1, 200)
        Me.PictureBox22.TabIndex = 1
        Me.PictureBox22.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox21.Location = New System.Drawing.Point(474, 11)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(1, 200)
        Me.PictureBox21.TabIndex = 1
        Me.PictureBox21.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox20.Location = New System.Drawing.Point(421, 11)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(1, 200)
        Me.PictureBox20.TabIndex = 1
        Me.PictureBox20.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox19.Location = New System.Drawing.Point(374, 11)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(1, 200)
        Me.PictureBox19.TabIndex = 1
        Me.PictureBox19.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox18.Location = New System.Drawing.Point(303, 14)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(1, 200)
        Me.PictureBox18.TabIndex = 1
        Me.PictureBox18.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox17.Location = New System.Drawing.Point(218, 11)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(1, 200)
        Me.PictureBox17.TabIndex = 1
        Me.PictureBox17.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox16.Location = New System.Drawing.Point(140, 11)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(1, 200)
        Me.PictureBox16.TabIndex = 1
        Me.PictureBox16.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox15.Location = New System.Drawing.Point(44, 11)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(1, 200)
        Me.PictureBox15.TabIndex = 1
        Me.PictureBox15.TabStop = False
        '
        'LMT2A
        '
        Me.LMT2A.AutoSize = True
        Me.LMT2A.Location = New System.Drawing.Point(439, 174)
        Me.LMT2A.Name = "LMT2A"
        Me.LMT2A.Size = New System.Drawing.Size(15, 14)
        Me.LMT2A.TabIndex = 3
        Me.LMT2A.UseVisualStyleBackColor = True
        '
        'Stop1Y
        '
        Me.Stop1Y.AutoSize = True
        Me.Stop1Y.Location = New System.Drawing.Point(538, 96)
        Me.Stop1Y.Name = "Stop1Y"
        Me.Stop1Y.Size = New System.Drawing.Size(15, 14)
        Me.Stop1Y.TabIndex = 3
        Me.Stop1Y.UseVisualStyleBackColor = True
        '
        'LMT2Z
        '
        Me.LMT2Z.AutoSize = True
        Me.LMT2Z.Location = New System.Drawing.Point(439, 134)
        Me.LMT2Z.Name = "LMT2Z"
        Me.LMT2Z.Size = New System.Drawing.Size(15, 14)
        Me.LMT2Z.TabIndex = 3
        Me.LMT2Z.UseVisualStyleBackColor = True
        '
        'Stop0Y
        '
        Me.Stop0Y.AutoSize = True
        Me.Stop0Y.Location = New System.Drawing.Point(492, 96)
        Me.Stop0Y.Name = "Stop0Y"
        Me.Stop0Y.Size = New System.Drawing.Size(15, 14)
        Me.Stop0Y.TabIndex = 3
        Me.Stop0Y.UseVisualStyleBackColor = True
        '
        'PictureBox14
        '
        Me.PictureBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox14.Location = New System.Drawing.Point(4, 51)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(700, 1)
        Me.PictureBox14.TabIndex = 1
        Me.PictureBox14.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox13.Location = New System.Drawing.Point(-2, 156)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(700, 1)
        Me.PictureBox13.TabIndex = 1
        Me.PictureBox13.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox12.Location = New System.Drawing.Point(-2, 120)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(700, 1)
        Me.PictureBox12.TabIndex = 1
        Me.PictureBox12.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox11.Location = New System.Drawing.Point(-2, 87)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(700, 1)
        Me.PictureBox11.TabIndex = 1
        Me.PictureBox11.TabStop = False
        '
        'LMT1A
        '
        Me.LMT1A.AutoSize = True
        Me.LMT1A.Location = New System.Drawing.Point(389, 174)
        Me.LMT1A.Name = "LMT1A"
        Me.LMT1A.Size = New System.Drawing.Size(15, 14)
        Me.LMT1A.TabIndex = 3
        Me.LMT1A.UseVisualStyleBackColor = True
        '
        'Stop1X
        '
        Me.Stop1X.AutoSize = True
        Me.Stop1X.Location = New System.Drawing.Point(538, 64)
        Me.Stop1X.Name = "Stop1X"
        Me.Stop1X.Size = New System.Drawing.Size(15, 14)
        Me.Stop1X.TabIndex = 3
        Me.Stop1X.UseVisualStyleBackColor = True
        '
        'LMT2Y
        '
        Me.LMT2Y.AutoSize = True
        Me.LMT2Y.Location = New System.Drawing.Point(439, 96)
        Me.LMT2Y.Name = "LMT2Y"
        Me.LMT2Y.Size = New System.Drawing.Size(15, 14)
        Me.LMT2Y.TabIndex = 3
        Me.LMT2Y.UseVisualStyleBackColor = True
        '
        'Stop0X
        '
        Me.Stop0X.AutoSize = True
        Me.Stop0X.Location = New System.Drawing.Point(492, 64)
        Me.Stop0X.Name = "Stop0X"
        Me.Stop0X.Size = New System.Drawing.Size(15, 14)
        Me.Stop0X.TabIndex = 3
        Me.Stop0X.UseVisualStyleBackColor = True
        '
        'LMT1Z
        '
        Me.LMT1Z.AutoSize = True
        Me.LMT1Z.Location = New System.Drawing.Point(389, 134)
        Me.LMT1Z.Name = "LMT1Z"
        Me.LMT1Z.Size = New System.Drawing.Size(15, 14)
        Me.LMT1Z.TabIndex = 3
        Me.LMT1Z.UseVisualStyleBackColor = True
        '
        'LMT2X
        '
        Me.LMT2X.AutoSize = True
        Me.LMT2X.Location = New System.Drawing.Point(439, 64)
        Me.LMT2X.Name = "LMT2X"
        Me.LMT2X.Size = New System.Drawing.Size(15, 14)
        Me.LMT2X.TabIndex = 3
        Me.LMT2X.UseVisualStyleBackColor = True
        '
        'LMT1Y
        '
        Me.LMT1Y.AutoSize = True
        Me.LMT1Y.Location = New System.Drawing.Point(389, 96)
        Me.LMT1Y.Name = "LMT1Y"
        Me.LMT1Y.Size = New System.Drawing.Size(15, 14)
        Me.LMT1Y.TabIndex = 3
        Me.LMT1Y.UseVisualStyleBackColor = True
        '
        'LMT1X
        '
        Me.LMT1X.AutoSize = True
        Me.LMT1X.Location = New System.Drawing.Point(389, 64)
        Me.LMT1X.Name = "LMT1X"
        Me.LMT1X.Size = New System.Drawing.Size(15, 14)
        Me.LMT1X.TabIndex = 3
        Me.LMT1X.UseVisualStyleBackColor = True
        '
        'RunSpeedA
        '
        Me.RunSpeedA.AutoSize = True
        Me.RunSpeedA.Location = New System.Drawing.Point(315, 174)
        Me.RunSpeedA.Name = "RunSpeedA"
        Me.RunSpeedA.Size = New System.Drawing.Size(11, 12)
        Me.RunSpeedA.TabIndex = 2
        Me.RunSpeedA.Text = "0"
        '
        'RunSpeedZ
        '
        Me.RunSpeedZ.AutoSize = True
        Me.RunSpeedZ.Location = New System.Drawing.Point(315, 134)
        Me.RunSpeedZ.Name = "RunSpeedZ"
        Me.RunSpeedZ.Size = New System.Drawing.Size(11, 12)
        Me.RunSpeedZ.TabIndex = 2
        Me.RunSpeedZ.Text = "0"
        '
        'ActPosA
        '
        Me.ActPosA.AutoSize = True
        Me.ActPosA.Location = New System.Drawing.Point(225, 174)
        Me.ActPosA.Name = "ActPosA"
        Me.ActPosA.Size = New System.Drawing.Size(11, 12)
        Me.ActPosA.TabIndex = 2
        Me.ActPosA.Text = "0"
        '
        'ActPosZ
        '
        Me.ActPosZ.AutoSize = True
        Me.ActPosZ.Location = New System.Drawing.Point(225, 134)
        Me.ActPosZ.Name = "ActPosZ"
        Me.ActPosZ.Size = New System.Drawing.Size(11, 12)
        Me.ActPosZ.TabIndex = 2
        Me.ActPosZ.Text = "0"
        '
        'RunSpeedY
        '
        Me.RunSpeedY.AutoSize = True
        Me.RunSpeedY.Location = New System.Drawing.Point(315, 96)
        Me.RunSpeedY.Name = "RunSpeedY"
        Me.RunSpeedY.Size = New System.Drawing.Size(11, 12)
        Me.RunSpeedY.TabIndex = 2
        Me.RunSpeedY.Text = "0"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(636, 167)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(0, 12)
        Me.Label28.TabIndex = 2
        '
        'ActPosY
        '
        Me.ActPosY.AutoSize = True
        Me.ActPosY.Location = New System.Drawing.Point(225, 96)
        Me.ActPosY.Name = "ActPosY"
        Me.ActPosY.Size = New System.Drawing.Size(11, 12)
        Me.ActPosY.TabIndex = 2
        Me.ActPosY.Text = "0"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(636, 130)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(0, 12)
        Me.Label27.TabIndex = 2
        '
        'RunSpeedX
        '
        Me.RunSpeedX.AutoSize = True
        Me.RunSpeedX.Location = New System.Drawing.Point(315, 64)
        Me.RunSpeedX.Name = "RunSpeedX"
        Me.RunSpeedX.Size = New System.Drawing.Size(11, 12)
        Me.RunSpeedX.TabIndex = 2
        Me.RunSpeedX.Text = "0"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(636, 94)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(0, 12)
        Me.Label26.TabIndex = 2
        '
        'ActPosX
        '
        Me.ActPosX.AutoSize = True
        Me.ActPosX.Location = New System.Drawing.Point(225, 64)
        Me.ActPosX.Name = "ActPosX"
        Me.ActPosX.Size = New System.Drawing.Size(11, 12)
        Me.ActPosX.TabIndex = 2
        Me.ActPosX.Text = "0"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(636, 58)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(0, 12)
        Me.Label25.TabIndex = 2
        '
        'Axi
        '
        Me.Axi.AutoSize = True
        Me.Axi.Location = New System.Drawing.Point(6, 28)
        Me.Axi.Name = "Axi"
        Me.Axi.Size = New System.Drawing.Size(29, 12)
        Me.Axi.TabIndex = 0
        Me.Axi.Text = "轴号"
        '
        'LMT1
        '
        Me.LMT1.AutoSize = True
        Me.LMT1.Location = New System.Drawing.Point(382, 31)
        Me.LMT1.Name = "LMT1"
        Me.LMT1.Size = New System.Drawing.Size(29, 12)
        Me.LMT1.TabIndex = 0
        Me.LMT1.Text = "LMT1"
        '
        'LogPos
        '
        Me.LogPos.AutoSize = True
        Me.LogPos.Location = New System.Drawing.Point(147, 31)
        Me.LogPos.Name = "LogPos"
        Me.LogPos.Size = New System.Drawing.Size(53, 12)
        Me.LogPos.TabIndex = 0
        Me.LogPos.Text = "逻辑位置"
        '
        'Pulse
        '
        Me.Pulse.AutoSize = True
        Me.Pulse.Location = New System.Drawing.Point(64, 31)
        Me.Pulse.Name = "Pulse"
        Me.Pulse.Size = New System.Drawing.Size(53, 12)
        Me.Pulse.TabIndex = 0
        Me.Pulse.Text = "目标位置"
        '
        'LMT2
        '
        Me.LMT2.AutoSize = True
        Me.LMT2.Location = New System.Drawing.Point(432, 31)
        Me.LMT2.Name = "LMT2"
        Me.LMT2.Size = New System.Drawing.Size(29, 12)
        Me.LMT2.TabIndex = 0
        Me.LMT2.Text = "LMT2"
        '
        'ActPos
        '
        Me.ActPos.AutoSize = True
        Me.ActPos.Location = New System.Drawing.Point(236, 31)
        Me.ActPos.Name = "ActPos"
        Me.ActPos.Size = New System.Drawing.Size(53, 12)
        Me.ActPos.TabIndex = 0
        Me.ActPos.Text = "实际位置"
        '
        'Stop1
        '
        Me.Stop1.AutoSize = True
        Me.Stop1.Location = New System.Drawing.Point(528, 31)
        Me.Stop1.Name = "Stop1"
        Me.Stop1.Size = New System.Drawing.Size(35, 12)
        Me.Stop1.TabIndex = 0
        Me.Stop1.Text = "stop1"
        '
        'Stop0
        '
        Me.Stop0.AutoSize = True
        Me.Stop0.Location = New System.Drawing.Point(483, 31)
        Me.Stop0.Name = "Stop0"
        Me.Stop0.Size = New System.Drawing.Size(35, 12)
        Me.Stop0.TabIndex = 0
        Me.Stop0.Text = "stop0"
        '
        'RunSpeed
        '
        Me.RunSpeed.AutoSize = True
        Me.RunSpeed.Location = New System.Drawing.Point(315, 31)
        Me.RunSpeed.Name = "RunSpeed"
        Me.RunSpeed.Size = New System.Drawing.Size(53, 12)
        Me.RunSpeed.TabIndex = 0
        Me.RunSpeed.Text = "运行速度"
        '
        'PulseA
        '
        Me.PulseA.Location = New System.Drawing.Point(53, 169)
        Me.PulseA.Name = "PulseA"
        Me.PulseA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PulseA.Size = New System.Drawing.Size(75, 21)
        Me.PulseA.TabIndex = 1
        Me.PulseA.Text = "10000"
        '
        'PulseX
        '
        Me.PulseX.Location = New System.Drawing.Point(53, 58)
        Me.PulseX.Name = "PulseX"
        Me.PulseX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PulseX.Size = New System.Drawing.Size(75, 21)
        Me.PulseX.TabIndex = 1
        Me.PulseX.Text = "10000"
        '
        'PulseY
        '
        Me.PulseY.Location = New System.Drawing.Point(53, 96)
        Me.PulseY.Name = "PulseY"
        Me.PulseY.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PulseY.Size = New System.Drawing.Size(75, 21)
        Me.PulseY.TabIndex = 1
        Me.PulseY.Text = "10000"
        '
        'PulseZ
        '
        Me.PulseZ.Location = New System.Drawing.Point(53, 129)
        Me.PulseZ.Name = "PulseZ"
        Me.PulseZ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PulseZ.Size = New System.Drawing.Size(75, 21)
        Me.PulseZ.TabIndex = 1
        Me.PulseZ.Text = "10000"
        '
        'BtnStop
        '
        Me.BtnStop.Location = New System.Drawing.Point(630, 474)
        Me.BtnStop.Name = "BtnStop"
        Me.BtnStop.Size = New System.Drawing.Size(87, 26)
        Me.BtnStop.TabIndex = 11
        Me.BtnStop.Text = "立即停止"
        Me.BtnStop.UseVisualStyleBackColor = True
        '
        'BtnDecStop
        '
        Me.BtnDecStop.Location = New System.Drawing.Point(631, 510)
        Me.BtnDecStop.Name = "BtnDecStop"
        Me.BtnDecStop.Size = New System.Drawing.Size(87, 26)
        Me.BtnDecStop.TabIndex = 11
        Me.BtnDecStop.Text = "减速停止"
        Me.BtnDecStop.UseVisualStyleBackColor = True
        '
        'BtnClear
        '
        Me.BtnClear.Location = New System.Drawing.Point(630, 547)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(87, 26)
        Me.BtnClear.TabIndex = 11
        Me.BtnClear.Text = "位置清零"
        Me.BtnClear.UseVisualStyleBackColor = True
        '
        'CheckAll
        '
        Me.CheckAll.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckAll.AutoSize = True
        Me.CheckAll.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckAll.Location = New System.Drawing.Point(7, 612)
        Me.CheckAll.Name = "CheckAll"
        Me.CheckAll.Size = New System.Drawing.Size(39, 22)
        Me.CheckAll.TabIndex = 5
        Me.CheckAll.Text = "全选"
        Me.CheckAll.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.AutoSize = False
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 642)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(881, 22)
        Me.StatusStrip1.TabIndex = 12
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(288, 17)
        Me.ToolStripStatusLabel2.Spring = True
        Me.ToolStripStatusLabel2.Text = "可用控制卡数量："
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(288, 17)
        Me.ToolStripStatusLabel3.Spring = True
        Me.ToolStripStatusLabel3.Text = "库函数版本号："
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(288, 17)
        Me.ToolStripStatusLabel1.Spring = True
        Me.ToolStripStatusLabel1.Text = "硬件版本："
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        '
        'TabPage6
        '
        Me.TabPage6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage6.Controls.Add(Me.GroupBox14)
        Me.TabPage6.Controls.Add(Me.Label9)
        Me.TabPage6.Controls.Add(Me.Label8)
        Me.TabPage6.Controls.Add(Me.GroupBox13)
        Me.TabPage6.Location = New System.Drawing.Point(4, 24)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(862, 315)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "IO检测"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.BtnAllClose)
        Me.GroupBox14.Controls.Add(Me.BtnAllOpen)
        Me.GroupBox14.Controls.Add(Me.OUT11)
        Me.GroupBox14.Controls.Add(Me.OUT10)
        Me.GroupBox14.Controls.Add(Me.OUT15)
        Me.GroupBox14.Controls.Add(Me.OUT5)
        Me.GroupBox14.Controls.Add(Me.OUT9)
        Me.GroupBox14.Controls.Add(Me.OUT14)
        Me.GroupBox14.Controls.Add(Me.OUT4)
        Me.GroupBox14.Controls.Add(Me.OUT8)
        Me.GroupBox14.Controls.Add(Me.OUT13)
        Me.GroupBox14.Controls.Add(Me.OUT3)
        Me.GroupBox14.Controls.Add(Me.OUT7)
        Me.GroupBox14.Controls.Add(Me.OUT12)
        Me.GroupBox14.Controls.Add(Me.OUT2)
        Me.GroupBox14.Controls.Add(Me.OUT6)
        Me.GroupBox14.Controls.Add(Me.OUT1)
        Me.GroupBox14.Controls.Add(Me.OUT0)
        Me.GroupBox14.Location = New System.Drawing.Point(429, 18)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(398, 291)
        Me.GroupBox14.TabIndex = 3
        Me.GroupBox14.TabStop = False
        '
        'BtnAllClose
        '
        Me.BtnAllClose.Location = New System.Drawing.Point(208, 175)
        Me.BtnAllClose.Name = "BtnAllClose"
        Me.BtnAllClose.Size = New System.Drawing.Size(82, 24)
        Me.BtnAllClose.TabIndex = 1
        Me.BtnAllClose.Text = "输出全关"
        Me.BtnAllClose.UseVisualStyleBackColor = True
        '
        'BtnAllOpen
        '
        Me.BtnAllOpen.Location = New System.Drawing.Point(90, 175)
        Me.BtnAllOpen.Name = "BtnAllOpen"
        Me.BtnAllOpen.Size = New System.Drawing.Size(82, 24)
        Me.BtnAllOpen.TabIndex = 1
        Me.BtnAllOpen.Text = "输出全开"
        Me.BtnAllOpen.UseVisualStyleBackColor = True
        '
        'OUT11
        '
        Me.OUT11.Appearance = System.Windows.Forms.Appearance.Button
        Me.OUT11.AutoSize = True
        Me.OUT11.BackColor = System.Drawing.SystemColors.Control
        Me.OUT11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OUT11.Location = New System.Drawing.Point(326, 61)
        Me.OUT11.Name = "OUT11"
        Me.OUT11.Size = New System.Drawing.Size(45, 22)
        Me.OUT11.TabIndex = 0
        Me.OUT11.Text = "OUT11"
        Me.OUT11.UseVisualStyleBackColor = False
        '
        'OUT10
        '
        Me.OUT10.Appearance = System.Windows.Forms.Appearance.Button
        Me.OUT10.AutoSize = True
        Me.OUT10.BackColor = System.Drawing.SystemColors.Control
        Me.OUT10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OUT10.Location = New System.Drawing.Point(267, 61)
        Me.OUT10.Name = "OUT10"
        Me.OUT10.Size = New System.Drawing.Size(45, 22)
        Me.OUT10.TabIndex = 0
        Me.OUT10.Text = "OUT10"
        Me.OUT10.UseVisualStyleBackColor = False
        '
        'OUT15
        '
        Me.OUT15.Appearance = System.Windows.Forms.Appearance.Button
        Me.OUT15.AutoSize = True
        Me.OUT15.BackColor = System.Drawing.SystemColors.Control
        Me.OUT15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OUT15.Location = New System.Drawing.Point(208, 103)
        Me.OUT15.Name = "OUT15"
        Me.OUT15.Size = New System.Drawing.Size(45, 22)
        Me.OUT15.TabIndex = 0
        Me.OUT15.Text = "OUT15"
        Me.OUT15.UseVisualStyleBackColor = False
        '
        'OUT5
        '
        Me.OUT5.Appearance = System.Windows.Forms.Appearance.Button
        Me.OUT5.AutoSize = True
        Me.OUT5.BackColor = System.Drawing.SystemColors.Control
        Me.OUT5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OUT5.Location = New System.Drawing.Point(326, 20)
        Me.OUT5.Name = "OUT5"
        Me.OUT5.Size = New System.Drawing.Size(39, 22)
        Me.OUT5.TabIndex = 0
        Me.OUT5.Text = "OUT5"
        Me.OUT5.UseVisualStyleBackColor = False
        '
        'OUT9
        '
        Me.OUT9.Appearance = System.Windows.Forms.Appearance.Button
        Me.OUT9.AutoSize = True
        Me.OUT9.BackColor = System.Drawing.SystemColors.Control
        Me.OUT9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OUT9.Location = New System.Drawing.Point(208, 61)
        Me.OUT9.Name = "OUT9"
        Me.OUT9.Size = New System.Drawing.Size(39, 22)
        Me.OUT9.TabIndex = 0
        Me.OUT9.Text = "OUT9"
        Me.OUT9.UseVisualStyleBackColor = False
        '
        'OUT14
        '
        Me.OUT14.Appearance = System.Windows.Forms.Appearance.Button
        Me.OUT14.AutoSize = True
        Me.OUT14.BackColor = System.Drawing.SystemColors.Control
        Me.OUT14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OUT14.Location = New System.Drawing.Point(149, 103)
        Me.OUT14.Name = "OUT14"
        Me.OUT14.Size = New System.Drawing.Size(45, 22)
        Me.OUT14.TabIndex = 0
        Me.OUT14.Text = "OUT14"
        Me.OUT14.UseVisualStyleBackColor = False
        '
        'OUT4
        '
        Me.OUT4.Appearance = System.Windows.Forms.Appearance.Button
        Me.OUT4.AutoSize = True
        Me.OUT4.BackColor = System.Drawing.SystemColors.Control
        Me.OUT4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OUT4.Location = New System.Drawing.Point(267, 20)
        Me.OUT4.Name = "OUT4"
        Me.OUT4.Size = New System.Drawing.Size(39, 22)
        Me.OUT4.TabIndex = 0
        Me.OUT4.Text = "OUT4"
        Me.OUT4.UseVisualStyleBackColor = False
        '
        'OUT8
        '
        Me.OUT8.Appearance = System.Windows.Forms.Appearance.Button
        Me.OUT8.AutoSize = True
        Me.OUT8.BackColor = System.Drawing.SystemColors.Control
        Me.OUT8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OUT8.Location = New System.Drawing.Point(149, 61)
        Me.OUT8.Name = "OUT8"
        Me.OUT8.Size = New System.Drawing.Size(39, 22)
        Me.OUT8.TabIndex = 0
        Me.OUT8.Text = "OUT8"
        Me.OUT8.UseVisualStyleBackColor = False
        '
        'OUT13
        '
        Me.OUT13.Appearance = System.Windows.Forms.Appearance.Button
        Me.OUT13.AutoSize = True
        Me.OUT13.BackColor = System.Drawing.SystemColors.Control
        Me.OUT13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OUT13.Location = New System.Drawing.Point(90, 103)
        Me.OUT13.Name = "OUT13"
        Me.OUT13.Size = New System.Drawing.Size(45, 22)
        Me.OUT13.TabIndex = 0
        Me.OUT13.Text = "OUT13"
        Me.OUT13.UseVisualStyleBackColor = False
        '
        'OUT3
        '
        Me.OUT3.Appearance = System.Windows.Forms.Appearance.Button
        Me.OUT3.AutoSize = True
        Me.OUT3.BackColor = System.Drawing.SystemColors.Control
        Me.OUT3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OUT3.Location = New System.Drawing.Point(208, 20)
        Me.OUT3.Name = "OUT3"
        Me.OUT3.Size = New System.Drawing.Size(39, 22)
        Me.OUT3.TabIndex = 0
        Me.OUT3.Text = "OUT3"
        Me.OUT3.UseVisualStyleBackColor = False
        '
        'OUT7
        '
        Me.OUT7.Appearance = System.Windows.Forms.Appearance.Button
        Me.OUT7.AutoSize = True
        Me.OUT7.BackColor = System.Drawing.SystemColors.Control
        Me.OUT7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OUT7.Location = New System.Drawing.Point(90, 61)
        Me.OUT7.Name = "OUT7"
        Me.OUT7.Size = New System.Drawing.Size(39, 22)
        Me.OUT7.TabIndex = 0
        Me.OUT7.Text = "OUT7"
        Me.OUT7.UseVisualStyleBackColor = False
        '
        'OUT12
        '
        Me.OUT12.Appearance = System.Windows.Forms.Appearance.Button
        Me.OUT12.AutoSize = True
        Me.OUT12.BackColor = System.Drawing.SystemColors.Control
        Me.OUT12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OUT12.Location = New System.Drawing.Point(31, 103)
        Me.OUT12.Name = "OUT12"
        Me.OUT12.Size = New System.Drawing.Size(45, 22)
        Me.OUT12.TabIndex = 0
        Me.OUT12.Text = "OUT12"
        Me.OUT12.UseVisualStyleBackColor = False
        '
        'OUT2
        '
        Me.OUT2.Appearance = System.Windows.Forms.Appearance.Button
        Me.OUT2.AutoSize = True
        Me.OUT2.BackColor = System.Drawing.SystemColors.Control
        Me.OUT2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OUT2.Location = New System.Drawing.Point(149, 20)
        Me.OUT2.Name = "OUT2"
        Me.OUT2.Size = New System.Drawing.Size(39, 22)
        Me.OUT2.TabIndex = 0
        Me.OUT2.Text = "OUT2"
        Me.OUT2.UseVisualStyleBackColor = False
        '
        'OUT6
        '
        Me.OUT6.Appearance = System.Windows.Forms.Appearance.Button
        Me.OUT6.AutoSize = True
        Me.OUT6.BackColor = System.Drawing.SystemColors.Control
        Me.OUT6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OUT6.Location = New System.Drawing.Point(31, 61)
        Me.OUT6.Name = "OUT6"
        Me.OUT6.Size = New System.Drawing.Size(39, 22)
        Me.OUT6.TabIndex = 0
        Me.OUT6.Text = "OUT6"
        Me.OUT6.UseVisualStyleBackColor = False
        '
        'OUT1
        '
        Me.OUT1.Appearance = System.Windows.Forms.Appearance.Button
        Me.OUT1.AutoSize = True
        Me.OUT1.BackColor = System.Drawing.SystemColors.Control
        Me.OUT1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OUT1.Location = New System.Drawing.Point(90, 20)
        Me.OUT1.Name = "OUT1"
        Me.OUT1.Size = New System.Drawing.Size(39, 22)
        Me.OUT1.TabIndex = 0
        Me.OUT1.Text = "OUT1"
        Me.OUT1.UseVisualStyleBackColor = False
        '
        'OUT0
        '
        Me.OUT0.Appearance = System.Windows.Forms.Appearance.Button
        Me.OUT0.AutoSize = True
        Me.OUT0.BackColor = System.Drawing.SystemColors.Control
        Me.OUT0.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OUT0.Location = New System.Drawing.Point(31, 20)
        Me.OUT0.Name = "OUT0"
        Me.OUT0.Size = New System.Drawing.Size(39, 22)
        Me.OUT0.TabIndex = 0
        Me.OUT0.Text = "OUT0"
        Me.OUT0.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(617, 6)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 12)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "输出检测"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(197, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 12)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "输入检测"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.IN31)
        Me.GroupBox13.Controls.Add(Me.IN39)
        Me.GroupBox13.Controls.Add(Me.IN38)
        Me.GroupBox13.Controls.Add(Me.IN37)
        Me.GroupBox13.Controls.Add(Me.IN36)
        Me.GroupBox13.Controls.Add(Me.IN35)
        Me.GroupBox13.Controls.Add(Me.IN34)
        Me.GroupBox13.Controls.Add(Me.IN27)
        Me.GroupBox13.Controls.Add(Me.IN30)
        Me.GroupBox13.Controls.Add(Me.IN26)
        Me.GroupBox13.Controls.Add(Me.IN33)
        Me.GroupBox13.Controls.Add(Me.IN23)
        Me.GroupBox13.Controls.Add(Me.IN29)
        Me.GroupBox13.Controls.Add(Me.IN17)
        Me.GroupBox13.Controls.Add(Me.IN22)
        Me.GroupBox13.Controls.Add(Me.IN25)
        Me.GroupBox13.Controls.Add(Me.IN16)
        Me.GroupBox13.Controls.Add(Me.IN21)
        Me.GroupBox13.Controls.Add(Me.IN11)
        Me.GroupBox13.Controls.Add(Me.IN15)
        Me.GroupBox13.Controls.Add(Me.IN20)
        Me.GroupBox13.Controls.Add(Me.IN10)
        Me.GroupBox13.Controls.Add(Me.IN14)
        Me.GroupBox13.Controls.Add(Me.IN19)
        Me.GroupBox13.Controls.Add(Me.IN9)
        Me.GroupBox13.Controls.Add(Me.IN13)
        Me.GroupBox13.Controls.Add(Me.IN18)
        Me.GroupBox13.Controls.Add(Me.IN8)
        Me.GroupBox13.Controls.Add(Me.IN12)
        Me.GroupBox13.Controls.Add(Me.IN32)
        Me.GroupBox13.Controls.Add(Me.IN7)
        Me.GroupBox13.Controls.Add(Me.IN28)
        Me.GroupBox13.Controls.Add(Me.IN6)
        Me.GroupBox13.Controls.Add(Me.IN24)
        Me.GroupBox13.Controls.Add(Me.IN5)
        Me.GroupBox13.Controls.Add(Me.IN4)
        Me.GroupBox13.Controls.Add(Me.IN3)
        Me.GroupBox13.Controls.Add(Me.IN2)
        Me.GroupBox13.Controls.Add(Me.IN1)
        Me.GroupBox13.Controls.Add(Me.IN0)
        Me.GroupBox13.Location = New System.Drawing.Point(33, 15)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(374, 294)
        Me.GroupBox13.TabIndex = 1
        Me.GroupBox13.TabStop = False
        '
        'IN31
        '
        Me.IN31.AutoSize = True
        Me.IN31.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN31.Location = New System.Drawing.Point(279, 211)
        Me.IN31.Name = "IN31"
        Me.IN31.Size = New System.Drawing.Size(48, 16)
        Me.IN31.TabIndex = 0
        Me.IN31.Text = "IN31"
        Me.IN31.UseVisualStyleBackColor = True
        '
        'IN39
        '
        Me.IN39.AutoSize = True
        Me.IN39.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN39.Location = New System.Drawing.Point(279, 267)
        Me.IN39.Name = "IN39"
        Me.IN39.Size = New System.Drawing.Size(48, 16)
        Me.IN39.TabIndex = 0
        Me.IN39.Text = "IN39"
        Me.IN39.UseVisualStyleBackColor = True
        '
        'IN38
        '
        Me.IN38.AutoSize = True
        Me.IN38.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN38.Location = New System.Drawing.Point(185, 267)
        Me.IN38.Name = "IN38"
        Me.IN38.Size = New System.Drawing.Size(48, 16)
        Me.IN38.TabIndex = 0
        Me.IN38.Text = "IN38"
        Me.IN38.UseVisualStyleBackColor = True
        '
        'IN37
        '
        Me.IN37.AutoSize = True
        Me.IN37.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN37.Location = New System.Drawing.Point(92, 267)
        Me.IN37.Name = "IN37"
        Me.IN37.Size = New System.Drawing.Size(48, 16)
        Me.IN37.TabIndex = 0
        Me.IN37.Text = "IN37"
        Me.IN37.UseVisualStyleBackColor = True
        '
        'IN36
        '
        Me.IN36.AutoSize = True
        Me.IN36.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN36.Location = New System.Drawing.Point(5, 267)
        Me.IN36.Name = "IN36"
        Me.IN36.Size = New System.Drawing.Size(48, 16)
        Me.IN36.TabIndex = 0
        Me.IN36.Text = "IN36"
        Me.IN36.UseVisualStyleBackColor = True
        '
        'IN35
        '
        Me.IN35.AutoSize = True
        Me.IN35.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN35.Location = New System.Drawing.Point(279, 237)
        Me.IN35.Name = "IN35"
        Me.IN35.Size = New System.Drawing.Size(48, 16)
        Me.IN35.TabIndex = 0
        Me.IN35.Text = "IN35"
        Me.IN35.UseVisualStyleBackColor = True
        '
        'IN34
        '
        Me.IN34.AutoSize = True
        Me.IN34.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN34.Location = New System.Drawing.Point(185, 237)
        Me.IN34.Name = "IN34"
        Me.IN34.Size = New System.Drawing.Size(48, 16)
        Me.IN34.TabIndex = 0
        Me.IN34.Text = "IN34"
        Me.IN34.UseVisualStyleBackColor = True
        '
        'IN27
        '
        Me.IN27.AutoSize = True
        Me.IN27.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN27.Location = New System.Drawing.Point(279, 186)
        Me.IN27.Name = "IN27"
        Me.IN27.Size = New System.Drawing.Size(48, 16)
        Me.IN27.TabIndex = 0
        Me.IN27.Text = "IN27"
        Me.IN27.UseVisualStyleBackColor = True
        '
        'IN30
        '
        Me.IN30.AutoSize = True
        Me.IN30.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN30.Location = New System.Drawing.Point(185, 211)
        Me.IN30.Name = "IN30"
        Me.IN30.Size = New System.Drawing.Size(48, 16)
        Me.IN30.TabIndex = 0
        Me.IN30.Text = "IN30"
        Me.IN30.UseVisualStyleBackColor = True
        '
        'IN26
        '
        Me.IN26.AutoSize = True
        Me.IN26.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN26.Location = New System.Drawing.Point(185, 186)
        Me.IN26.Name = "IN26"
        Me.IN26.Size = New System.Drawing.Size(48, 16)
        Me.IN26.TabIndex = 0
        Me.IN26.Text = "IN26"
        Me.IN26.UseVisualStyleBackColor = True
        '
        'IN33
        '
        Me.IN33.AutoSize = True
        Me.IN33.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN33.Location = New System.Drawing.Point(92, 237)
        Me.IN33.Name = "IN33"
        Me.IN33.Size = New System.Drawing.Size(48, 16)
        Me.IN33.TabIndex = 0
        Me.IN33.Text = "IN33"
        Me.IN33.UseVisualStyleBackColor = True
        '
        'IN23
        '
        Me.IN23.AutoSize = True
        Me.IN23.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN23.Location = New System.Drawing.Point(279, 161)
        Me.IN23.Name = "IN23"
        Me.IN23.Size = New System.Drawing.Size(48, 16)
        Me.IN23.TabIndex = 0
        Me.IN23.Text = "IN23"
        Me.IN23.UseVisualStyleBackColor = True
        '
        'IN29
        '
        Me.IN29.AutoSize = True
        Me.IN29.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN29.Location = New System.Drawing.Point(92, 211)
        Me.IN29.Name = "IN29"
        Me.IN29.Size = New System.Drawing.Size(48, 16)
        Me.IN29.TabIndex = 0
        Me.IN29.Text = "IN29"
        Me.IN29.UseVisualStyleBackColor = True
        '
        'IN17
        '
        Me.IN17.AutoSize = True
        Me.IN17.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN17.Location = New System.Drawing.Point(185, 161)
        Me.IN17.Name = "IN17"
        Me.IN17.Size = New System.Drawing.Size(48, 16)
        Me.IN17.TabIndex = 0
        Me.IN17.Text = "IN17"
        Me.IN17.UseVisualStyleBackColor = True
        '
        'IN22
        '
        Me.IN22.AutoSize = True
        Me.IN22.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN22.Location = New System.Drawing.Point(279, 138)
        Me.IN22.Name = "IN22"
        Me.IN22.Size = New System.Drawing.Size(48, 16)
        Me.IN22.TabIndex = 0
        Me.IN22.Text = "IN22"
        Me.IN22.UseVisualStyleBackColor = True
        '
        'IN25
        '
        Me.IN25.AutoSize = True
        Me.IN25.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN25.Location = New System.Drawing.Point(92, 186)
        Me.IN25.Name = "IN25"
        Me.IN25.Size = New System.Drawing.Size(48, 16)
        Me.IN25.TabIndex = 0
        Me.IN25.Text = "IN25"
        Me.IN25.UseVisualStyleBackColor = True
        '
        'IN16
        '
        Me.IN16.AutoSize = True
        Me.IN16.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN16.Location = New System.Drawing.Point(185, 138)
        Me.IN16.Name = "IN16"
        Me.IN16.Size = New System.Drawing.Size(48, 16)
        Me.IN16.TabIndex = 0
        Me.IN16.Text = "IN16"
        Me.IN16.UseVisualStyleBackColor = True
        '
        'IN21
        '
        Me.IN21.AutoSize = True
        Me.IN21.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN21.Location = New System.Drawing.Point(279, 112)
        Me.IN21.Name = "IN21"
        Me.IN21.Size = New System.Drawing.Size(90, 16)
        Me.IN21.TabIndex = 0
        Me.IN21.Text = "ASTOP1/IN21"
        Me.IN21.UseVisualStyleBackColor = True
        '
        'IN11
        '
        Me.IN11.AutoSize = True
        Me.IN11.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN11.Location = New System.Drawing.Point(92, 161)
        Me.IN11.Name = "IN11"
        Me.IN11.Size = New System.Drawing.Size(48, 16)
        Me.IN11.TabIndex = 0
        Me.IN11.Text = "IN11"
        Me.IN11.UseVisualStyleBackColor = True
        '
        'IN15
        '
        Me.IN15.AutoSize = True
        Me.IN15.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN15.Location = New System.Drawing.Point(185, 112)
        Me.IN15.Name = "IN15"
        Me.IN15.Size = New System.Drawing.Size(90, 16)
        Me.IN15.TabIndex = 0
        Me.IN15.Text = "ZSTOP1/IN15"
        Me.IN15.UseVisualStyleBackColor = True
        '
        'IN20
        '
        Me.IN20.AutoSize = True
        Me.IN20.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN20.Location = New System.Drawing.Point(279, 81)
        Me.IN20.Name = "IN20"
        Me.IN20.Size = New System.Drawing.Size(90, 16)
        Me.IN20.TabIndex = 0
        Me.IN20.Text = "ASTOP0/IN20"
        Me.IN20.UseVisualStyleBackColor = True
        '
        'IN10
        '
        Me.IN10.AutoSize = True
        Me.IN10.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN10.Location = New System.Drawing.Point(92, 138)
        Me.IN10.Name = "IN10"
        Me.IN10.Size = New System.Drawing.Size(48, 16)
        Me.IN10.TabIndex = 0
        Me.IN10.Text = "IN10"
        Me.IN10.UseVisualStyleBackColor = True
        '
        'IN14
        '
        Me.IN14.AutoSize = True
        Me.IN14.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN14.Location = New System.Drawing.Point(185, 81)
        Me.IN14.Name = "IN14"
        Me.IN14.Size = New System.Drawing.Size(90, 16)
        Me.IN14.TabIndex = 0
        Me.IN14.Text = "ZSTOP0/IN14"
        Me.IN14.UseVisualStyleBackColor = True
        '
        'IN19
        '
        Me.IN19.AutoSize = True
        Me.IN19.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN19.Location = New System.Drawing.Point(279, 50)
        Me.IN19.Name = "IN19"
        Me.IN19.Size = New System.Drawing.Size(84, 16)
        Me.IN19.TabIndex = 0
        Me.IN19.Text = "ALMT+/IN19"
        Me.IN19.UseVisualStyleBackColor = True
        '
        'IN9
        '
        Me.IN9.AutoSize = True
        Me.IN9.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN9.Location = New System.Drawing.Point(92, 112)
        Me.IN9.Name = "IN9"
        Me.IN9.Size = New System.Drawing.Size(84, 16)
        Me.IN9.TabIndex = 0
        Me.IN9.Text = "YSTOP1/IN9"
        Me.IN9.UseVisualStyleBackColor = True
        '
        'IN13
        '
        Me.IN13.AutoSize = True
        Me.IN13.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN13.Location = New System.Drawing.Point(185, 50)
        Me.IN13.Name = "IN13"
        Me.IN13.Size = New System.Drawing.Size(84, 16)
        Me.IN13.TabIndex = 0
        Me.IN13.Text = "ZLMT+/IN13"
        Me.IN13.UseVisualStyleBackColor = True
        '
        'IN18
        '
        Me.IN18.AutoSize = True
        Me.IN18.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN18.Location = New System.Drawing.Point(279, 19)
        Me.IN18.Name = "IN18"
        Me.IN18.Size = New System.Drawing.Size(84, 16)
        Me.IN18.TabIndex = 0
        Me.IN18.Text = "ALMT-/IN18"
        Me.IN18.UseVisualStyleBackColor = True
        '
        'IN8
        '
        Me.IN8.AutoSize = True
        Me.IN8.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN8.Location = New System.Drawing.Point(92, 81)
        Me.IN8.Name = "IN8"
        Me.IN8.Size = New System.Drawing.Size(84, 16)
        Me.IN8.TabIndex = 0
        Me.IN8.Text = "YSTOP0/IN8"
        Me.IN8.UseVisualStyleBackColor = True
        '
        'IN12
        '
        Me.IN12.AutoSize = True
        Me.IN12.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN12.Location = New System.Drawing.Point(185, 19)
        Me.IN12.Name = "IN12"
        Me.IN12.Size = New System.Drawing.Size(84, 16)
        Me.IN12.TabIndex = 0
        Me.IN12.Text = "ZLMT-/IN12"
        Me.IN12.UseVisualStyleBackColor = True
        '
        'IN32
        '
        Me.IN32.AutoSize = True
        Me.IN32.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN32.Location = New System.Drawing.Point(5, 237)
        Me.IN32.Name = "IN32"
        Me.IN32.Size = New System.Drawing.Size(48, 16)
        Me.IN32.TabIndex = 0
        Me.IN32.Text = "IN32"
        Me.IN32.UseVisualStyleBackColor = True
        '
        'IN7
        '
        Me.IN7.AutoSize = True
        Me.IN7.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN7.Location = New System.Drawing.Point(92, 50)
        Me.IN7.Name = "IN7"
        Me.IN7.Size = New System.Drawing.Size(78, 16)
        Me.IN7.TabIndex = 0
        Me.IN7.Text = "YLMT+/IN7"
        Me.IN7.UseVisualStyleBackColor = True
        '
        'IN28
        '
        Me.IN28.AutoSize = True
        Me.IN28.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN28.Location = New System.Drawing.Point(5, 211)
        Me.IN28.Name = "IN28"
        Me.IN28.Size = New System.Drawing.Size(48, 16)
        Me.IN28.TabIndex = 0
        Me.IN28.Text = "IN28"
        Me.IN28.UseVisualStyleBackColor = True
        '
        'IN6
        '
        Me.IN6.AutoSize = True
        Me.IN6.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN6.Location = New System.Drawing.Point(92, 19)
        Me.IN6.Name = "IN6"
        Me.IN6.Size = New System.Drawing.Size(78, 16)
        Me.IN6.TabIndex = 0
        Me.IN6.Text = "YLMT-/IN6"
        Me.IN6.UseVisualStyleBackColor = True
        '
        'IN24
        '
        Me.IN24.AutoSize = True
        Me.IN24.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN24.Location = New System.Drawing.Point(5, 186)
        Me.IN24.Name = "IN24"
        Me.IN24.Size = New System.Drawing.Size(48, 16)
        Me.IN24.TabIndex = 0
        Me.IN24.Text = "IN24"
        Me.IN24.UseVisualStyleBackColor = True
        '
        'IN5
        '
        Me.IN5.AutoSize = True
        Me.IN5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN5.Location = New System.Drawing.Point(5, 161)
        Me.IN5.Name = "IN5"
        Me.IN5.Size = New System.Drawing.Size(42, 16)
        Me.IN5.TabIndex = 0
        Me.IN5.Text = "IN5"
        Me.IN5.UseVisualStyleBackColor = True
        '
        'IN4
        '
        Me.IN4.AutoSize = True
        Me.IN4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN4.Location = New System.Drawing.Point(5, 138)
        Me.IN4.Name = "IN4"
        Me.IN4.Size = New System.Drawing.Size(42, 16)
        Me.IN4.TabIndex = 0
        Me.IN4.Text = "IN4"
        Me.IN4.UseVisualStyleBackColor = True
        '
        'IN3
        '
        Me.IN3.AutoSize = True
        Me.IN3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN3.Location = New System.Drawing.Point(5, 112)
        Me.IN3.Name = "IN3"
        Me.IN3.Size = New System.Drawing.Size(84, 16)
        Me.IN3.TabIndex = 0
        Me.IN3.Text = "XSTOP1/IN3"
        Me.IN3.UseVisualStyleBackColor = True
        '
        'IN2
        '
        Me.IN2.AutoSize = True
        Me.IN2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN2.Location = New System.Drawing.Point(5, 81)
        Me.IN2.Name = "IN2"
        Me.IN2.Size = New System.Drawing.Size(84, 16)
        Me.IN2.TabIndex = 0
        Me.IN2.Text = "XSTOP0/IN2"
        Me.IN2.UseVisualStyleBackColor = True
        '
        'IN1
        '
        Me.IN1.AutoSize = True
        Me.IN1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN1.Location = New System.Drawing.Point(5, 50)
        Me.IN1.Name = "IN1"
        Me.IN1.Size = New System.Drawing.Size(78, 16)
        Me.IN1.TabIndex = 0
        Me.IN1.Text = "XLMT+/IN1"
        Me.IN1.UseVisualStyleBackColor = True
        '
        'IN0
        '
        Me.IN0.AutoSize = True
        Me.IN0.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN0.Location = New System.Drawing.Point(5, 19)
        Me.IN0.Name = "IN0"
        Me.IN0.Size = New System.Drawing.Size(78, 16)
        Me.IN0.TabIndex = 0
        Me.IN0.Text = "XLMT-/IN0"
        Me.IN0.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4.Controls.Add(Me.GroupBox5)
        Me.TabPage4.Controls.Add(Me.GroupBox4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TabPage4.Size = New System.Drawing.Size(862, 315)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "锁存/延时"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.DelayStatus)
        Me.GroupBox5.Controls.Add(Me.BtnStartDelay)
        Me.GroupBox5.Controls.Add(Me.DelayTime)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Location = New System.Drawing.Point(34, 49)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox5.Size = New System.Drawing.Size(369, 216)
        Me.GroupBox5.TabIndex = 23
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "延时"
        '
        'DelayStatus
        '
        Me.DelayStatus.AutoSize = True
        Me.DelayStatus.Location = New System.Drawing.Point(147, 109)
        Me.DelayStatus.Name = "DelayStatus"
        Me.DelayStatus.Size = New System.Drawing.Size(72, 16)
        Me.DelayStatus.TabIndex = 3
        Me.DelayStatus.Text = "延时状态"
        Me.DelayStatus.UseVisualStyleBackColor = True
        '
        'BtnStartDelay
        '
        Me.BtnStartDelay.Location = New System.Drawing.Point(29, 101)
        Me.BtnStartDelay.Name = "BtnStartDelay"
        Me.BtnStartDelay.Size = New System.Drawing.Size(98, 30)
        Me.BtnStartDelay.TabIndex = 2
        Me.BtnStartDelay.Text = "开始延时"
        Me.BtnStartDelay.UseVisualStyleBackColor = True
        '
        'DelayTime
        '
        Me.DelayTime.Location = New System.Drawing.Point(95, 47)
        Me.DelayTime.Name = "DelayTime"
        Me.DelayTime.Size = New System.Drawing.Size(130, 21)
        Me.DelayTime.TabIndex = 1
        Me.DelayTime.Text = "1000000"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(231, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(17, 12)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "us"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(28, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 12)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "延时时间："
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.BtnClearLock)
        Me.GroupBox4.Controls.Add(Me.GroupBox33)
        Me.GroupBox4.Controls.Add(Me.BtnLockPos)
        Me.GroupBox4.Controls.Add(Me.GroupBox32)
        Me.GroupBox4.Controls.Add(Me.BtnLockMode)
        Me.GroupBox4.Location = New System.Drawing.Point(438, 49)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox4.Size = New System.Drawing.Size(357, 217)
        Me.GroupBox4.TabIndex = 22
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "锁存"
        '
        'BtnClearLock
        '
        Me.BtnClearLock.Location = New System.Drawing.Point(35, 151)
        Me.BtnClearLock.Name = "BtnClearLock"
        Me.BtnClearLock.Size = New System.Drawing.Size(111, 33)
        Me.BtnClearLock.TabIndex = 22
        Me.BtnClearLock.Text = "清除锁存"
        Me.BtnClearLock.UseVisualStyleBackColor = True
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.RLHigh)
        Me.GroupBox33.Controls.Add(Me.RLLow)
        Me.GroupBox33.Location = New System.Drawing.Point(197, 121)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox33.Size = New System.Drawing.Size(118, 70)
        Me.GroupBox33.TabIndex = 19
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "电平信号"
        '
        'RLHigh
        '
        Me.RLHigh.AutoSize = True
        Me.RLHigh.Location = New System.Drawing.Point(11, 39)
        Me.RLHigh.Name = "RLHigh"
        Me.RLHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RLHigh.Size = New System.Drawing.Size(83, 16)
        Me.RLHigh.TabIndex = 8
        Me.RLHigh.TabStop = True
        Me.RLHigh.Text = "高电平有效"
        Me.RLHigh.UseVisualStyleBackColor = True
        '
        'RLLow
        '
        Me.RLLow.AutoSize = True
        Me.RLLow.Checked = True
        Me.RLLow.Location = New System.Drawing.Point(10, 23)
        Me.RLLow.Name = "RLLow"
        Me.RLLow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RLLow.Size = New System.Drawing.Size(83, 16)
        Me.RLLow.TabIndex = 8
        Me.RLLow.TabStop = True
        Me.RLLow.Text = "低电平有效"
        Me.RLLow.UseVisualStyleBackColor = True
        '
        'BtnLockPos
        '
        Me.BtnLockPos.Location = New System.Drawing.Point(35, 98)
        Me.BtnLockPos.Name = "BtnLockPos"
        Me.BtnLockPos.Size = New System.Drawing.Size(111, 33)
        Me.BtnLockPos.TabIndex = 21
        Me.BtnLockPos.Text = "锁存位置"
        Me.BtnLockPos.UseVisualStyleBackColor = True
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.RLAct)
        Me.GroupBox32.Controls.Add(Me.RLLog)
        Me.GroupBox32.Location = New System.Drawing.Point(197, 29)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox32.Size = New System.Drawing.Size(118, 70)
        Me.GroupBox32.TabIndex = 19
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "锁存计数器模式"
        '
        'RLAct
        '
        Me.RLAct.AutoSize = True
        Me.RLAct.Location = New System.Drawing.Point(11, 39)
        Me.RLAct.Name = "RLAct"
        Me.RLAct.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RLAct.Size = New System.Drawing.Size(83, 16)
        Me.RLAct.TabIndex = 8
        Me.RLAct.TabStop = True
        Me.RLAct.Text = "实数计数器"
        Me.RLAct.UseVisualStyleBackColor = True
        '
        'RLLog
        '
        Me.RLLog.AutoSize = True
        Me.RLLog.Checked = True
        Me.RLLog.Location = New System.Drawing.Point(10, 23)
        Me.RLLog.Name = "RLLog"
        Me.RLLog.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RLLog.Size = New System.Drawing.Size(83, 16)
        Me.RLLog.TabIndex = 8
        Me.RLLog.TabStop = True
        Me.RLLog.Text = "逻辑计数器"
        Me.RLLog.UseVisualStyleBackColor = True
        '
        'BtnLockMode
        '
        Me.BtnLockMode.Location = New System.Drawing.Point(35, 54)
        Me.BtnLockMode.Name = "BtnLockMode"
        Me.BtnLockMode.Size = New System.Drawing.Size(111, 34)
        Me.BtnLockMode.TabIndex = 20
        Me.BtnLockMode.Text = "锁存模式"
        Me.BtnLockMode.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage5.Controls.Add(Me.GroupBox9)
        Me.TabPage5.Controls.Add(Me.BtnSure)
        Me.TabPage5.Controls.Add(Me.GroupBox19)
        Me.TabPage5.Controls.Add(Me.GroupBox18)
        Me.TabPage5.Controls.Add(Me.GroupBox23)
        Me.TabPage5.Controls.Add(Me.GroupBox22)
        Me.TabPage5.Controls.Add(Me.GroupBox21)
        Me.TabPage5.Controls.Add(Me.GroupBox20)
        Me.TabPage5.Controls.Add(Me.GroupBox16)
        Me.TabPage5.Location = New System.Drawing.Point(4, 24)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(862, 315)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "参数设置"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.HARHIGH)
        Me.GroupBox9.Controls.Add(Me.HARLOW)
        Me.GroupBox9.Location = New System.Drawing.Point(435, 194)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(149, 31)
        Me.GroupBox9.TabIndex = 20
        Me.GroupBox9.TabStop = False
        '
        'HARHIGH
        '
        Me.HARHIGH.AutoSize = True
        Me.HARHIGH.Location = New System.Drawing.Point(74, 12)
        Me.HARHIGH.Name = "HARHIGH"
        Me.HARHIGH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HARHIGH.Size = New System.Drawing.Size(59, 16)
        Me.HARHIGH.TabIndex = 8
        Me.HARHIGH.TabStop = True
        Me.HARHIGH.Text = "高电平"
        Me.HARHIGH.UseVisualStyleBackColor = True
        '
        'HARLOW
        '
        Me.HARLOW.AutoSize = True
        Me.HARLOW.Checked = True
        Me.HARLOW.Location = New System.Drawing.Point(12, 12)
        Me.HARLOW.Name = "HARLOW"
        Me.HARLOW.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HARLOW.Size = New System.Drawing.Size(59, 16)
        Me.HARLOW.TabIndex = 8
        Me.HARLOW.TabStop = True
        Me.HARLOW.Text = "低电平"
        Me.HARLOW.UseVisualStyleBackColor = True
        '
        'BtnSure
        '
        Me.BtnSure.Location = New System.Drawing.Point(625, 185)
        Me.BtnSure.Name = "BtnSure"
        Me.BtnSure.Size = New System.Drawing.Size(60, 29)
        Me.BtnSure.TabIndex = 19
        Me.BtnSure.Text = "确定"
        Me.BtnSure.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Stop1Signal2)
        Me.GroupBox19.Controls.Add(Me.Stop1Signal1)
        Me.GroupBox19.Location = New System.Drawing.Point(142, 157)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox19.Size = New System.Drawing.Size(118, 70)
        Me.GroupBox19.TabIndex = 17
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Stop1"
        '
        'Stop1Signal2
        '
        Me.Stop1Signal2.AutoSize = True
        Me.Stop1Signal2.Location = New System.Drawing.Point(11, 39)
        Me.Stop1Signal2.Name = "Stop1Signal2"
        Me.Stop1Signal2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Stop1Signal2.Size = New System.Drawing.Size(47, 16)
        Me.Stop1Signal2.TabIndex = 8
        Me.Stop1Signal2.TabStop = True
        Me.Stop1Signal2.Text = "有效"
        Me.Stop1Signal2.UseVisualStyleBackColor = True
        '
        'Stop1Signal1
        '
        Me.Stop1Signal1.AutoSize = True
        Me.Stop1Signal1.Checked = True
        Me.Stop1Signal1.Location = New System.Drawing.Point(10, 23)
        Me.Stop1Signal1.Name = "Stop1Signal1"
        Me.Stop1Signal1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Stop1Signal1.Size = New System.Drawing.Size(47, 16)
        Me.Stop1Signal1.TabIndex = 8
        Me.Stop1Signal1.TabStop = True
        Me.Stop1Signal1.Text = "无效"
        Me.Stop1Signal1.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Stop0Signal2)
        Me.GroupBox18.Controls.Add(Me.Stop0Signal1)
        Me.GroupBox18.Location = New System.Drawing.Point(577, 46)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox18.Size = New System.Drawing.Size(118, 70)
        Me.GroupBox18.TabIndex = 17
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Stop0"
        '
        'Stop0Signal2
        '
        Me.Stop0Signal2.AutoSize = True
        Me.Stop0Signal2.Location = New System.Drawing.Point(11, 39)
        Me.Stop0Signal2.Name = "Stop0Signal2"
        Me.Stop0Signal2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Stop0Signal2.Size = New System.Drawing.Size(47, 16)
        Me.Stop0Signal2.TabIndex = 8
        Me.Stop0Signal2.TabStop = True
        Me.Stop0Signal2.Text = "有效"
        Me.Stop0Signal2.UseVisualStyleBackColor = True
        '
        'Stop0Signal1
        '
        Me.Stop0Signal1.AutoSize = True
        Me.Stop0Signal1.Checked = True
        Me.Stop0Signal1.Location = New System.Drawing.Point(10, 23)
        Me.Stop0Signal1.Name = "Stop0Signal1"
        Me.Stop0Signal1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Stop0Signal1.Size = New System.Drawing.Size(47, 16)
        Me.Stop0Signal1.TabIndex = 8
        Me.Stop0Signal1.TabStop = True
        Me.Stop0Signal1.Text = "无效"
        Me.Stop0Signal1.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.effectiveHigh)
        Me.GroupBox23.Controls.Add(Me.effectiveLow)
        Me.GroupBox23.Location = New System.Drawing.Point(289, 157)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox23.Size = New System.Drawing.Size(118, 70)
        Me.GroupBox23.TabIndex = 15
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "有效电平"
        '
        'effectiveHigh
        '
        Me.effectiveHigh.AutoSize = True
        Me.effectiveHigh.Location = New System.Drawing.Point(15, 41)
        Me.effectiveHigh.Name = "effectiveHigh"
        Me.effectiveHigh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.effectiveHigh.Size = New System.Drawing.Size(59, 16)
        Me.effectiveHigh.TabIndex = 8
        Me.effectiveHigh.TabStop = True
        Me.effectiveHigh.Text = "高电平"
        Me.effectiveHigh.UseVisualStyleBackColor = True
        '
        'effectiveLow
        '
        Me.effectiveLow.AutoSize = True
        Me.effectiveLow.Checked = True
        Me.effectiveLow.Location = New System.Drawing.Point(15, 23)
        Me.effectiveLow.Name = "effectiveLow"
        Me.effectiveLow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.effectiveLow.Size = New System.Drawing.Size(59, 16)
        Me.effectiveLow.TabIndex = 8
        Me.effectiveLow.TabStop = True
        Me.effectiveLow.Text = "低电平"
        Me.effectiveLow.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.ENABLE_LMT2)
        Me.GroupBox22.Controls.Add(Me.DISABLE_LMT2)
        Me.GroupBox22.Location = New System.Drawing.Point(432, 46)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox22.Size = New System.Drawing.Size(118, 70)
        Me.GroupBox22.TabIndex = 15
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "负限位"
        '
        'ENABLE_LMT2
        '
        Me.ENABLE_LMT2.AutoSize = True
        Me.ENABLE_LMT2.Checked = True
        Me.ENABLE_LMT2.Location = New System.Drawing.Point(6, 20)
        Me.ENABLE_LMT2.Name = "ENABLE_LMT2"
        Me.ENABLE_LMT2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ENABLE_LMT2.Size = New System.Drawing.Size(47, 16)
        Me.ENABLE_LMT2.TabIndex = 8
        Me.ENABLE_LMT2.TabStop = True
        Me.ENABLE_LMT2.Text = "有效"
        Me.ENABLE_LMT2.UseVisualStyleBackColor = True
        '
        'DISABLE_LMT2
        '
        Me.DISABLE_LMT2.AutoSize = True
        Me.DISABLE_LMT2.Location = New System.Drawing.Point(6, 39)
        Me.DISABLE_LMT2.Name = "DISABLE_LMT2"
        Me.DISABLE_LMT2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DISABLE_LMT2.Size = New System.Drawing.Size(47, 16)
        Me.DISABLE_LMT2.TabIndex = 8
        Me.DISABLE_LMT2.Text = "无效"
        Me.DISABLE_LMT2.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.ENABLE_LMT1)
        Me.GroupBox21.Controls.Add(Me.DISABLE_LMT1)
        Me.GroupBox21.Location = New System.Drawing.Point(285, 46)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox21.Size = New System.Drawing.Size(118, 70)
        Me.GroupBox21.TabIndex = 15
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "正限位"
        '
        'ENABLE_LMT1
        '
        Me.ENABLE_LMT1.AutoSize = True
        Me.ENABLE_LMT1.Checked = True
        Me.ENABLE_LMT1.Location = New System.Drawing.Point(6, 20)
        Me.ENABLE_LMT1.Name = "ENABLE_LMT1"
        Me.ENABLE_LMT1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ENABLE_LMT1.Size = New System.Drawing.Size(47, 16)
        Me.ENABLE_LMT1.TabIndex = 8
        Me.ENABLE_LMT1.TabStop = True
        Me.ENABLE_LMT1.Text = "有效"
        Me.ENABLE_LMT1.UseVisualStyleBackColor = True
        '
        'DISABLE_LMT1
        '
        Me.DISABLE_LMT1.AutoSize = True
        Me.DISABLE_LMT1.Location = New System.Drawing.Point(6, 39)
        Me.DISABLE_LMT1.Name = "DISABLE_LMT1"
        Me.DISABLE_LMT1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DISABLE_LMT1.Size = New System.Drawing.Size(47, 16)
        Me.DISABLE_LMT1.TabIndex = 8
        Me.DISABLE_LMT1.Text = "无效"
        Me.DISABLE_LMT1.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.ENABLE_HAR)
        Me.GroupBox20.Controls.Add(Me.DISABLE_HAR)
        Me.GroupBox20.Location = New System.Drawing.Point(434, 157)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox20.Size = New System.Drawing.Size(151, 39)
        Me.GroupBox20.TabIndex = 15
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "硬件停止"
        '
        'ENABLE_HAR
        '
        Me.ENABLE_HAR.AutoSize = True
        Me.ENABLE_HAR.Location = New System.Drawing.Point(67, 20)
        Me.ENABLE_HAR.Name = "ENABLE_HAR"
        Me.ENABLE_HAR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ENABLE_HAR.Size = New System.Drawing.Size(47, 16)
        Me.ENABLE_HAR.TabIndex = 8
        Me.ENABLE_HAR.TabStop = True
        Me.ENABLE_HAR.Text = "有效"
        Me.ENABLE_HAR.UseVisualStyleBackColor = True
        '
        'DISABLE_HAR
        '
        Me.DISABLE_HAR.AutoSize = True
        Me.DISABLE_HAR.Checked = True
        Me.DISABLE_HAR.Location = New System.Drawing.Point(6, 23)
        Me.DISABLE_HAR.Name = "DISABLE_HAR"
        Me.DISABLE_HAR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DISABLE_HAR.Size = New System.Drawing.Size(47, 16)
        Me.DISABLE_HAR.TabIndex = 8
        Me.DISABLE_HAR.TabStop = True
        Me.DISABLE_HAR.Text = "无效"
        Me.DISABLE_HAR.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.pulseMode2)
        Me.GroupBox16.Controls.Add(Me.pulseMode1)
        Me.GroupBox16.Location = New System.Drawing.Point(142, 46)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox16.Size = New System.Drawing.Size(118, 70)
        Me.GroupBox16.TabIndex = 15
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "脉冲输出方式"
        '
        'pulseMode2
        '
        Me.pulseMode2.AutoSize = True
        Me.pulseMode2.Checked = True
        Me.pulseMode2.Location = New System.Drawing.Point(15, 41)
        Me.pulseMode2.Name = "pulseMode2"
        Me.pulseMode2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pulseMode2.Size = New System.Drawing.Size(77, 16)
        Me.pulseMode2.TabIndex = 8
        Me.pulseMode2.TabStop = True
        Me.pulseMode2.Text = "脉冲+方式"
        Me.pulseMode2.UseVisualStyleBackColor = True
        '
        'pulseMode1
        '
        Me.pulseMode1.AutoSize = True
        Me.pulseMode1.Location = New System.Drawing.Point(15, 23)
        Me.pulseMode1.Name = "pulseMode1"
        Me.pulseMode1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pulseMode1.Size = New System.Drawing.Size(77, 16)
        Me.pulseMode1.TabIndex = 8
        Me.pulseMode1.Text = "脉冲+脉冲"
        Me.pulseMode1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage2.Controls.Add(Me.BtnStart2)
        Me.TabPage2.Controls.Add(Me.GroupBox7)
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(862, 315)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "复合运动"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'BtnStart2
        '
        Me.BtnStart2.Location = New System.Drawing.Point(548, 215)
        Me.BtnStart2.Name = "BtnStart2"
        Me.BtnStart2.Size = New System.Drawing.Size(83, 38)
        Me.BtnStart2.TabIndex = 3
        Me.BtnStart2.Text = "启动"
        Me.BtnStart2.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Motion2)
        Me.GroupBox7.Controls.Add(Me.Motion1)
        Me.GroupBox7.Location = New System.Drawing.Point(541, 142)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox7.Size = New System.Drawing.Size(111, 64)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        '
        'Motion2
        '
        Me.Motion2.AutoSize = True
        Me.Motion2.Location = New System.Drawing.Point(13, 39)
        Me.Motion2.Name = "Motion2"
        Me.Motion2.Size = New System.Drawing.Size(71, 16)
        Me.Motion2.TabIndex = 0
        Me.Motion2.TabStop = True
        Me.Motion2.Text = "直线插补"
        Me.Motion2.UseVisualStyleBackColor = True
        '
        'Motion1
        '
        Me.Motion1.AutoSize = True
        Me.Motion1.Location = New System.Drawing.Point(14, 17)
        Me.Motion1.Name = "Motion1"
        Me.Motion1.Size = New System.Drawing.Size(71, 16)
        Me.Motion1.TabIndex = 0
        Me.Motion1.TabStop = True
        Me.Motion1.Text = "单轴运动"
        Me.Motion1.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.absolute)
        Me.GroupBox6.Controls.Add(Me.relative)
        Me.GroupBox6.Location = New System.Drawing.Point(541, 65)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox6.Size = New System.Drawing.Size(104, 64)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        '
        'absolute
        '
        Me.absolute.AutoSize = True
        Me.absolute.Location = New System.Drawing.Point(6, 40)
        Me.absolute.Name = "absolute"
        Me.absolute.Size = New System.Drawing.Size(71, 16)
        Me.absolute.TabIndex = 0
        Me.absolute.TabStop = True
        Me.absolute.Text = "绝对运动"
        Me.absolute.UseVisualStyleBackColor = True
        '
        'relative
        '
        Me.relative.AutoSize = True
        Me.relative.Location = New System.Drawing.Point(7, 17)
        Me.relative.Name = "relative"
        Me.relative.Size = New System.Drawing.Size(71, 16)
        Me.relative.TabIndex = 0
        Me.relative.TabStop = True
        Me.relative.Text = "相对运动"
        Me.relative.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.PictureBox34)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.PictureBox25)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.PictureBox26)
        Me.GroupBox2.Controls.Add(Me.PictureBox27)
        Me.GroupBox2.Controls.Add(Me.PictureBox28)
        Me.GroupBox2.Controls.Add(Me.PictureBox29)
        Me.GroupBox2.Controls.Add(Me.PictureBox30)
        Me.GroupBox2.Controls.Add(Me.PictureBox31)
        Me.GroupBox2.Controls.Add(Me.PictureBox32)
        Me.GroupBox2.Controls.Add(Me.PictureBox33)
        Me.GroupBox2.Controls.Add(Me.TAccA)
        Me.GroupBox2.Controls.Add(Me.TAccZ)
        Me.GroupBox2.Controls.Add(Me.Speed_A1)
        Me.GroupBox2.Controls.Add(Me.TAccY)
        Me.GroupBox2.Controls.Add(Me.Speed_Z1)
        Me.GroupBox2.Controls.Add(Me.StartV_A1)
        Me.GroupBox2.Controls.Add(Me.Speed_Y1)
        Me.GroupBox2.Controls.Add(Me.StartV_Z1)
        Me.GroupBox2.Controls.Add(Me.TAccX)
        Me.GroupBox2.Controls.Add(Me.StartV_Y1)
        Me.GroupBox2.Controls.Add(Me.Speed_X1)
        Me.GroupBox2.Controls.Add(Me.StartV_X1)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Location = New System.Drawing.Point(88, 44)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(386, 212)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(21, 136)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(11, 12)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "Z"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(21, 103)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(11, 12)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Y"
        '
        'PictureBox34
        '
        Me.PictureBox34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox34.Location = New System.Drawing.Point(494, 14)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(1, 200)
        Me.PictureBox34.TabIndex = 1
        Me.PictureBox34.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(21, 65)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(11, 12)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "X"
        '
        'PictureBox25
        '
        Me.PictureBox25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox25.Location = New System.Drawing.Point(387, 13)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(1, 200)
        Me.PictureBox25.TabIndex = 1
        Me.PictureBox25.TabStop = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(21, 176)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(11, 12)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "A"
        '
        'PictureBox26
        '
        Me.PictureBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox26.Location = New System.Drawing.Point(275, 13)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(1, 200)
        Me.PictureBox26.TabIndex = 1
        Me.PictureBox26.TabStop = False
        '
        'PictureBox27
        '
        Me.PictureBox27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox27.Location = New System.Drawing.Point(170, 14)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(1, 200)
        Me.PictureBox27.TabIndex = 1
        Me.PictureBox27.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox28.Location = New System.Drawing.Point(61, 14)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(1, 200)
        Me.PictureBox28.TabIndex = 1
        Me.PictureBox28.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox29.Location = New System.Drawing.Point(0, 161)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(593, 1)
        Me.PictureBox29.TabIndex = 1
        Me.PictureBox29.TabStop = False
        '
        'PictureBox30
        '
        Me.PictureBox30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox30.Location = New System.Drawing.Point(5, 124)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(593, 1)
        Me.PictureBox30.TabIndex = 1
        Me.PictureBox30.TabStop = False
        '
        'PictureBox31
        '
        Me.PictureBox31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox31.Location = New System.Drawing.Point(5, 89)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(593, 1)
        Me.PictureBox31.TabIndex = 1
        Me.PictureBox31.TabStop = False
        '
        'PictureBox32
        '
        Me.PictureBox32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox32.Location = New System.Drawing.Point(35, 205)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(0, 0)
        Me.PictureBox32.TabIndex = 1
        Me.PictureBox32.TabStop = False
        '
        'PictureBox33
        '
        Me.PictureBox33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox33.Location = New System.Drawing.Point(5, 49)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(593, 1)
        Me.PictureBox33.TabIndex = 1
        Me.PictureBox33.TabStop = False
        '
        'TAccA
        '
        Me.TAccA.Location = New System.Drawing.Point(289, 171)
        Me.TAccA.Name = "TAccA"
        Me.TAccA.Size = New System.Drawing.Size(75, 21)
        Me.TAccA.TabIndex = 1
        Me.TAccA.Text = "0.1"
        Me.TAccA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TAccZ
        '
        Me.TAccZ.Location = New System.Drawing.Point(289, 131)
        Me.TAccZ.Name = "TAccZ"
        Me.TAccZ.Size = New System.Drawing.Size(75, 21)
        Me.TAccZ.TabIndex = 1
        Me.TAccZ.Text = "0.1"
        Me.TAccZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Speed_A1
        '
        Me.Speed_A1.Location = New System.Drawing.Point(189, 171)
        Me.Speed_A1.Name = "Speed_A1"
        Me.Speed_A1.Size = New System.Drawing.Size(75, 21)
        Me.Speed_A1.TabIndex = 1
        Me.Speed_A1.Text = "2000"
        Me.Speed_A1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TAccY
        '
        Me.TAccY.Location = New System.Drawing.Point(289, 98)
        Me.TAccY.Name = "TAccY"
        Me.TAccY.Size = New System.Drawing.Size(75, 21)
        Me.TAccY.TabIndex = 1
        Me.TAccY.Text = "0.1"
        Me.TAccY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Speed_Z1
        '
        Me.Speed_Z1.Location = New System.Drawing.Point(189, 131)
        Me.Speed_Z1.Name = "Speed_Z1"
        Me.Speed_Z1.Size = New System.Drawing.Size(75, 21)
        Me.Speed_Z1.TabIndex = 1
        Me.Speed_Z1.Text = "2000"
        Me.Speed_Z1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StartV_A1
        '
        Me.StartV_A1.Location = New System.Drawing.Point(76, 171)
        Me.StartV_A1.Name = "StartV_A1"
        Me.StartV_A1.Size = New System.Drawing.Size(75, 21)
        Me.StartV_A1.TabIndex = 1
        Me.StartV_A1.Text = "1000"
        Me.StartV_A1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Speed_Y1
        '
        Me.Speed_Y1.Location = New System.Drawing.Point(189, 98)
        Me.Speed_Y1.Name = "Speed_Y1"
        Me.Speed_Y1.Size = New System.Drawing.Size(75, 21)
        Me.Speed_Y1.TabIndex = 1
        Me.Speed_Y1.Text = "2000"
        Me.Speed_Y1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StartV_Z1
        '
        Me.StartV_Z1.Location = New System.Drawing.Point(76, 131)
        Me.StartV_Z1.Name = "StartV_Z1"
        Me.StartV_Z1.Size = New System.Drawing.Size(75, 21)
        Me.StartV_Z1.TabIndex = 1
        Me.StartV_Z1.Text = "1000"
        Me.StartV_Z1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TAccX
        '
        Me.TAccX.Location = New System.Drawing.Point(289, 60)
        Me.TAccX.Name = "TAccX"
        Me.TAccX.Size = New System.Drawing.Size(75, 21)
        Me.TAccX.TabIndex = 1
        Me.TAccX.Text = "0.1"
        Me.TAccX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StartV_Y1
        '
        Me.StartV_Y1.Location = New System.Drawing.Point(76, 98)
        Me.StartV_Y1.Name = "StartV_Y1"
        Me.StartV_Y1.Size = New System.Drawing.Size(75, 21)
        Me.StartV_Y1.TabIndex = 1
        Me.StartV_Y1.Text = "1000"
        Me.StartV_Y1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Speed_X1
        '
        Me.Speed_X1.Location = New System.Drawing.Point(189, 60)
        Me.Speed_X1.Name = "Speed_X1"
        Me.Speed_X1.Size = New System.Drawing.Size(75, 21)
        Me.Speed_X1.TabIndex = 1
        Me.Speed_X1.Text = "2000"
        Me.Speed_X1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StartV_X1
        '
        Me.StartV_X1.Location = New System.Drawing.Point(76, 60)
        Me.StartV_X1.Name = "StartV_X1"
        Me.StartV_X1.Size = New System.Drawing.Size(75, 21)
        Me.StartV_X1.TabIndex = 1
        Me.StartV_X1.Text = "1000"
        Me.StartV_X1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(306, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "加速时间"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(200, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "驱动速度"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 12)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "轴号"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(87, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 12)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "初始速度"
        '
        'TabPage1
        '
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.Return0Status)
        Me.TabPage1.Controls.Add(Me.Return0)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.MotionType)
        Me.TabPage1.Controls.Add(Me.BasicMotionPara)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(862, 315)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "基本运动"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Return0Status
        '
        Me.Return0Status.AutoSize = True
        Me.Return0Status.Location = New System.Drawing.Point(431, 288)
        Me.Return0Status.Name = "Return0Status"
        Me.Return0Status.Size = New System.Drawing.Size(53, 12)
        Me.Return0Status.TabIndex = 5
        Me.Return0Status.Text = "回零状态"
        '
        'Return0
        '
        Me.Return0.Location = New System.Drawing.Point(583, 281)
        Me.Return0.Name = "Return0"
        Me.Return0.Size = New System.Drawing.Size(82, 26)
        Me.Return0.TabIndex = 4
        Me.Return0.Text = "回原点"
        Me.Return0.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckManual)
        Me.GroupBox3.Controls.Add(Me.m_bManualContinue)
        Me.GroupBox3.Location = New System.Drawing.Point(512, 51)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(185, 89)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        '
        'CheckManual
        '
        Me.CheckManual.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckManual.AutoSize = True
        Me.CheckManual.Location = New System.Drawing.Point(29, 51)
        Me.CheckManual.Name = "CheckManual"
        Me.CheckManual.Size = New System.Drawing.Size(87, 22)
        Me.CheckManual.TabIndex = 2
        Me.CheckManual.Text = "启用手轮驱动"
        Me.CheckManual.UseVisualStyleBackColor = True
        '
        'm_bManualContinue
        '
        Me.m_bManualContinue.AutoSize = True
        Me.m_bManualContinue.Location = New System.Drawing.Point(44, 22)
        Me.m_bManualContinue.Name = "m_bManualContinue"
        Me.m_bManualContinue.Size = New System.Drawing.Size(72, 16)
        Me.m_bManualContinue.TabIndex = 0
        Me.m_bManualContinue.Text = "手动连续"
        Me.m_bManualContinue.UseVisualStyleBackColor = True
        '
        'MotionType
        '
        Me.MotionType.Controls.Add(Me.Start)
        Me.MotionType.Controls.Add(Me.LineInp)
        Me.MotionType.Controls.Add(Me.Cmove)
        Me.MotionType.Controls.Add(Me.Pmove)
        Me.MotionType.Location = New System.Drawing.Point(512, 157)
        Me.MotionType.Name = "MotionType"
        Me.MotionType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MotionType.Size = New System.Drawing.Size(185, 107)
        Me.MotionType.TabIndex = 2
        Me.MotionType.TabStop = False
        Me.MotionType.Text = "运动类型"
        '
        'Start
        '
        Me.Start.Location = New System.Drawing.Point(111, 40)
        Me.Start.Name = "Start"
        Me.Start.Size = New System.Drawing.Size(61, 27)
        Me.Start.TabIndex = 4
        Me.Start.Text = "启动"
        Me.Start.UseVisualStyleBackColor = True
        '
        'LineInp
        '
        Me.LineInp.AutoSize = True
        Me.LineInp.Location = New System.Drawing.Point(20, 66)
        Me.LineInp.Name = "LineInp"
        Me.LineInp.Size = New System.Drawing.Size(71, 16)
        Me.LineInp.TabIndex = 2
        Me.LineInp.TabStop = True
        Me.LineInp.Text = "直线插补"
        Me.LineInp.UseVisualStyleBackColor = True
        '
        'Cmove
        '
        Me.Cmove.AutoSize = True
        Me.Cmove.Location = New System.Drawing.Point(20, 45)
        Me.Cmove.Name = "Cmove"
        Me.Cmove.Size = New System.Drawing.Size(71, 16)
        Me.Cmove.TabIndex = 1
        Me.Cmove.TabStop = True
        Me.Cmove.Text = "连续运动"
        Me.Cmove.UseVisualStyleBackColor = True
        '
        'Pmove
        '
        Me.Pmove.AutoSize = True
        Me.Pmove.Location = New System.Drawing.Point(20, 23)
        Me.Pmove.Name = "Pmove"
        Me.Pmove.Size = New System.Drawing.Size(47, 16)
        Me.Pmove.TabIndex = 0
        Me.Pmove.TabStop = True
        Me.Pmove.Text = "联动"
        Me.Pmove.UseVisualStyleBackColor = True
        '
        'BasicMotionPara
        '
        Me.BasicMotionPara.Controls.Add(Me.PictureBox7)
        Me.BasicMotionPara.Controls.Add(Me.PictureBox6)
        Me.BasicMotionPara.Controls.Add(Me.PictureBox5)
        Me.BasicMotionPara.Controls.Add(Me.PictureBox4)
        Me.BasicMotionPara.Controls.Add(Me.PictureBox3)
        Me.BasicMotionPara.Controls.Add(Me.Label_AxiZ1)
        Me.BasicMotionPara.Controls.Add(Me.PictureBox2)
        Me.BasicMotionPara.Controls.Add(Me.Label_AxiY1)
        Me.BasicMotionPara.Controls.Add(Me.PictureBox10)
        Me.BasicMotionPara.Controls.Add(Me.Label_AxiX1)
        Me.BasicMotionPara.Controls.Add(Me.line1)
        Me.BasicMotionPara.Controls.Add(Me.Label_AxiA1)
        Me.BasicMotionPara.Controls.Add(Me.Acc_A)
        Me.BasicMotionPara.Controls.Add(Me.Acc_Z)
        Me.BasicMotionPara.Controls.Add(Me.Speed_A)
        Me.BasicMotionPara.Controls.Add(Me.Acc_Y)
        Me.BasicMotionPara.Controls.Add(Me.Speed_Z)
        Me.BasicMotionPara.Controls.Add(Me.StartV_A)
        Me.BasicMotionPara.Controls.Add(Me.Speed_Y)
        Me.BasicMotionPara.Controls.Add(Me.StartV_Z)
        Me.BasicMotionPara.Controls.Add(Me.Acc_X)
        Me.BasicMotionPara.Controls.Add(Me.StartV_Y)
        Me.BasicMotionPara.Controls.Add(Me.Speed_X)
        Me.BasicMotionPara.Controls.Add(Me.StartV_X)
        Me.BasicMotionPara.Controls.Add(Me.Label_Acc1)
        Me.BasicMotionPara.Controls.Add(Me.Label_Speed1)
        Me.BasicMotionPara.Controls.Add(Me.Label_AxiNo1)
        Me.BasicMotionPara.Controls.Add(Me.Label_StartV1)
        Me.BasicMotionPara.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BasicMotionPara.Location = New System.Drawing.Point(71, 50)
        Me.BasicMotionPara.Name = "BasicMotionPara"
        Me.BasicMotionPara.Size = New System.Drawing.Size(382, 212)
        Me.BasicMotionPara.TabIndex = 0
        Me.BasicMotionPara.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox7.Location = New System.Drawing.Point(275, 13)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(1, 200)
        Me.PictureBox7.TabIndex = 1
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Location = New System.Drawing.Point(170, 14)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(1, 200)
        Me.PictureBox6.TabIndex = 1
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Location = New System.Drawing.Point(61, 14)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(1, 200)
        Me.PictureBox5.TabIndex = 1
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Location = New System.Drawing.Point(0, 161)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(493, 1)
        Me.PictureBox4.TabIndex = 1
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(5, 124)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(493, 1)
        Me.PictureBox3.TabIndex = 1
        Me.PictureBox3.TabStop = False
        '
        'Label_AxiZ1
        '
        Me.Label_AxiZ1.AutoSize = True
        Me.Label_AxiZ1.Location = New System.Drawing.Point(20, 135)
        Me.Label_AxiZ1.Name = "Label_AxiZ1"
        Me.Label_AxiZ1.Size = New System.Drawing.Size(11, 12)
        Me.Label_AxiZ1.TabIndex = 0
        Me.Label_AxiZ1.Text = "Z"
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(5, 89)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(493, 1)
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'Label_AxiY1
        '
        Me.Label_AxiY1.AutoSize = True
        Me.Label_AxiY1.Location = New System.Drawing.Point(20, 102)
        Me.Label_AxiY1.Name = "Label_AxiY1"
        Me.Label_AxiY1.Size = New System.Drawing.Size(11, 12)
        Me.Label_AxiY1.TabIndex = 0
        Me.Label_AxiY1.Text = "Y"
        '
        'PictureBox10
        '
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox10.Location = New System.Drawing.Point(35, 205)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(0, 0)
        Me.PictureBox10.TabIndex = 1
        Me.PictureBox10.TabStop = False
        '
        'Label_AxiX1
        '
        Me.Label_AxiX1.AutoSize = True
        Me.Label_AxiX1.Location = New System.Drawing.Point(20, 64)
        Me.Label_AxiX1.Name = "Label_AxiX1"
        Me.Label_AxiX1.Size = New System.Drawing.Size(11, 12)
        Me.Label_AxiX1.TabIndex = 0
        Me.Label_AxiX1.Text = "X"
        '
        'line1
        '
        Me.line1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.line1.Location = New System.Drawing.Point(5, 49)
        Me.line1.Name = "line1"
        Me.line1.Size = New System.Drawing.Size(493, 1)
        Me.line1.TabIndex = 1
        Me.line1.TabStop = False
        '
        'Label_AxiA1
        '
        Me.Label_AxiA1.AutoSize = True
        Me.Label_AxiA1.Location = New System.Drawing.Point(20, 175)
        Me.Label_AxiA1.Name = "Label_AxiA1"
        Me.Label_AxiA1.Size = New System.Drawing.Size(11, 12)
        Me.Label_AxiA1.TabIndex = 0
        Me.Label_AxiA1.Text = "A"
        '
        'Acc_A
        '
        Me.Acc_A.Location = New System.Drawing.Point(289, 171)
        Me.Acc_A.Name = "Acc_A"
        Me.Acc_A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Acc_A.Size = New System.Drawing.Size(75, 21)
        Me.Acc_A.TabIndex = 1
        Me.Acc_A.Text = "1500"
        '
        'Acc_Z
        '
        Me.Acc_Z.Location = New System.Drawing.Point(289, 131)
        Me.Acc_Z.Name = "Acc_Z"
        Me.Acc_Z.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Acc_Z.Size = New System.Drawing.Size(75, 21)
        Me.Acc_Z.TabIndex = 1
        Me.Acc_Z.Text = "1500"
        '
        'Speed_A
        '
        Me.Speed_A.Location = New System.Drawing.Point(189, 171)
        Me.Speed_A.Name = "Speed_A"
        Me.Speed_A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Speed_A.Size = New System.Drawing.Size(75, 21)
        Me.Speed_A.TabIndex = 1
        Me.Speed_A.Text = "3000"
        '
        'Acc_Y
        '
        Me.Acc_Y.Location = New System.Drawing.Point(289, 98)
        Me.Acc_Y.Name = "Acc_Y"
        Me.Acc_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Acc_Y.Size = New System.Drawing.Size(75, 21)
        Me.Acc_Y.TabIndex = 1
        Me.Acc_Y.Text = "1500"
        '
        'Speed_Z
        '
        Me.Speed_Z.Location = New System.Drawing.Point(189, 131)
        Me.Speed_Z.Name = "Speed_Z"
        Me.Speed_Z.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Speed_Z.Size = New System.Drawing.Size(75, 21)
        Me.Speed_Z.TabIndex = 1
        Me.Speed_Z.Text = "3000"
        '
        'StartV_A
        '
        Me.StartV_A.Location = New System.Drawing.Point(76, 171)
        Me.StartV_A.Name = "StartV_A"
        Me.StartV_A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartV_A.Size = New System.Drawing.Size(75, 21)
        Me.StartV_A.TabIndex = 1
        Me.StartV_A.Text = "1000"
        '
        'Speed_Y
        '
        Me.Speed_Y.Location = New System.Drawing.Point(189, 98)
        Me.Speed_Y.Name = "Speed_Y"
        Me.Speed_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Speed_Y.Size = New System.Drawing.Size(75, 21)
        Me.Speed_Y.TabIndex = 1
        Me.Speed_Y.Text = "3000"
        '
        'StartV_Z
        '
        Me.StartV_Z.Location = New System.Drawing.Point(76, 131)
        Me.StartV_Z.Name = "StartV_Z"
        Me.StartV_Z.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartV_Z.Size = New System.Drawing.Size(75, 21)
        Me.StartV_Z.TabIndex = 1
        Me.StartV_Z.Text = "1000"
        '
        'Acc_X
        '
        Me.Acc_X.Location = New System.Drawing.Point(289, 60)
        Me.Acc_X.Name = "Acc_X"
        Me.Acc_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Acc_X.Size = New System.Drawing.Size(75, 21)
        Me.Acc_X.TabIndex = 1
        Me.Acc_X.Text = "1500"
        '
        'StartV_Y
        '
        Me.StartV_Y.Location = New System.Drawing.Point(76, 98)
        Me.StartV_Y.Name = "StartV_Y"
        Me.StartV_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartV_Y.Size = New System.Drawing.Size(75, 21)
        Me.StartV_Y.TabIndex = 1
        Me.StartV_Y.Text = "1000"
        '
        'Speed_X
        '
        Me.Speed_X.Location = New System.Drawing.Point(189, 60)
        Me.Speed_X.Name = "Speed_X"
        Me.Speed_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Speed_X.Size = New System.Drawing.Size(75, 21)
        Me.Speed_X.TabIndex = 1
        Me.Speed_X.Text = "3000"
        '
        'StartV_X
        '
        Me.StartV_X.Location = New System.Drawing.Point(76, 60)
        Me.StartV_X.Name = "StartV_X"
        Me.StartV_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartV_X.Size = New System.Drawing.Size(75, 21)
        Me.StartV_X.TabIndex = 1
        Me.StartV_X.Text = "1000"
        '
        'Label_Acc1
        '
        Me.Label_Acc1.AutoSize = True
        Me.Label_Acc1.Location = New System.Drawing.Point(306, 24)
        Me.Label_Acc1.Name = "Label_Acc1"
        Me.Label_Acc1.Size = New System.Drawing.Size(41, 12)
        Me.Label_Acc1.TabIndex = 0
        Me.Label_Acc1.Text = "加速度"
        '
        'Label_Speed1
        '
        Me.Label_Speed1.AutoSize = True
        Me.Label_Speed1.Location = New System.Drawing.Point(200, 24)
        Me.Label_Speed1.Name = "Label_Speed1"
        Me.Label_Speed1.Size = New System.Drawing.Size(53, 12)
        Me.Label_Speed1.TabIndex = 0
        Me.Label_Speed1.Text = "驱动速度"
        '
        'Label_AxiNo1
        '
        Me.Label_AxiNo1.AutoSize = True
        Me.Label_AxiNo1.Location = New System.Drawing.Point(20, 24)
        Me.Label_AxiNo1.Name = "Label_AxiNo1"
        Me.Label_AxiNo1.Size = New System.Drawing.Size(29, 12)
        Me.Label_AxiNo1.TabIndex = 0
        Me.Label_AxiNo1.Text = "轴号"
        '
        'Label_StartV1
        '
        Me.Label_StartV1.AutoSize = True
        Me.Label_StartV1.Location = New System.Drawing.Point(87, 24)
        Me.Label_StartV1.Name = "Label_StartV1"
        Me.Label_StartV1.Size = New System.Drawing.Size(53, 12)
        Me.Label_StartV1.TabIndex = 0
        Me.Label_StartV1.Text = "初始速度"
        '
        'TabControl1
        '
        Me.TabControl1.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TabControl1.Location = New System.Drawing.Point(2, 60)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(870, 343)
        Me.TabControl1.TabIndex = 4
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.BtnFifoInp)
        Me.TabPage3.Controls.Add(Me.CmdNum)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Controls.Add(Me.GroupBox8)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(862, 315)
        Me.TabPage3.TabIndex = 6
        Me.TabPage3.Text = "缓存插补"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'BtnFifoInp
        '
        Me.BtnFifoInp.Location = New System.Drawing.Point(527, 142)
        Me.BtnFifoInp.Name = "BtnFifoInp"
        Me.BtnFifoInp.Size = New System.Drawing.Size(96, 27)
        Me.BtnFifoInp.TabIndex = 0
        Me.BtnFifoInp.Text = "缓存插补"
        Me.BtnFifoInp.UseVisualStyleBackColor = True
        '
        'CmdNum
        '
        Me.CmdNum.Location = New System.Drawing.Point(592, 107)
        Me.CmdNum.Name = "CmdNum"
        Me.CmdNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdNum.Size = New System.Drawing.Size(76, 21)
        Me.CmdNum.TabIndex = 7
        Me.CmdNum.Text = "50"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(525, 111)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(65, 12)
        Me.Label20.TabIndex = 6
        Me.Label20.Text = "指令条数："
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.PictureBox8)
        Me.GroupBox8.Controls.Add(Me.PictureBox23)
        Me.GroupBox8.Controls.Add(Me.PictureBox24)
        Me.GroupBox8.Controls.Add(Me.PictureBox35)
        Me.GroupBox8.Controls.Add(Me.Label14)
        Me.GroupBox8.Controls.Add(Me.PictureBox36)
        Me.GroupBox8.Controls.Add(Me.Label15)
        Me.GroupBox8.Controls.Add(Me.PictureBox37)
        Me.GroupBox8.Controls.Add(Me.Label16)
        Me.GroupBox8.Controls.Add(Me.PictureBox38)
        Me.GroupBox8.Controls.Add(Me.Label17)
        Me.GroupBox8.Controls.Add(Me.Speed_A2)
        Me.GroupBox8.Controls.Add(Me.Speed_Z2)
        Me.GroupBox8.Controls.Add(Me.Pulse_A2)
        Me.GroupBox8.Controls.Add(Me.Speed_Y2)
        Me.GroupBox8.Controls.Add(Me.Pulse_Z2)
        Me.GroupBox8.Controls.Add(Me.Pulse_Y2)
        Me.GroupBox8.Controls.Add(Me.Speed_X2)
        Me.GroupBox8.Controls.Add(Me.Pulse_X2)
        Me.GroupBox8.Controls.Add(Me.Label18)
        Me.GroupBox8.Controls.Add(Me.Label19)
        Me.GroupBox8.Controls.Add(Me.Label_SPulse)
        Me.GroupBox8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox8.Location = New System.Drawing.Point(163, 40)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(282, 212)
        Me.GroupBox8.TabIndex = 5
        Me.GroupBox8.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox8.Location = New System.Drawing.Point(170, 14)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(1, 200)
        Me.PictureBox8.TabIndex = 1
        Me.PictureBox8.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox23.Location = New System.Drawing.Point(61, 14)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(1, 200)
        Me.PictureBox23.TabIndex = 1
        Me.PictureBox23.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox24.Location = New System.Drawing.Point(0, 161)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(493, 1)
        Me.PictureBox24.TabIndex = 1
        Me.PictureBox24.TabStop = False
        '
        'PictureBox35
        '
        Me.PictureBox35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox35.Location = New System.Drawing.Point(5, 124)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(493, 1)
        Me.PictureBox35.TabIndex = 1
        Me.PictureBox35.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(20, 135)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(11, 12)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Z"
        '
        'PictureBox36
        '
        Me.PictureBox36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox36.Location = New System.Drawing.Point(5, 89)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(493, 1)
        Me.PictureBox36.TabIndex = 1
        Me.PictureBox36.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(20, 102)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(11, 12)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Y"
        '
        'PictureBox37
        '
        Me.PictureBox37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox37.Location = New System.Drawing.Point(35, 205)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(0, 0)
        Me.PictureBox37.TabIndex = 1
        Me.PictureBox37.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(20, 64)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(11, 12)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "X"
        '
        'PictureBox38
        '
        Me.PictureBox38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox38.Location = New System.Drawing.Point(5, 49)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(493, 1)
        Me.PictureBox38.TabIndex = 1
        Me.PictureBox38.TabStop = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(20, 175)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(11, 12)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "A"
        '
        'Speed_A2
        '
        Me.Speed_A2.Location = New System.Drawing.Point(189, 171)
        Me.Speed_A2.Name = "Speed_A2"
        Me.Speed_A2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Speed_A2.Size = New System.Drawing.Size(75, 21)
        Me.Speed_A2.TabIndex = 1
        Me.Speed_A2.Text = "3000"
        '
        'Speed_Z2
        '
        Me.Speed_Z2.Location = New System.Drawing.Point(189, 131)
        Me.Speed_Z2.Name = "Speed_Z2"
        Me.Speed_Z2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Speed_Z2.Size = New System.Drawing.Size(75, 21)
        Me.Speed_Z2.TabIndex = 1
        Me.Speed_Z2.Text = "3000"
        '
        'Pulse_A2
        '
        Me.Pulse_A2.Location = New System.Drawing.Point(76, 171)
        Me.Pulse_A2.Name = "Pulse_A2"
        Me.Pulse_A2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pulse_A2.Size = New System.Drawing.Size(75, 21)
        Me.Pulse_A2.TabIndex = 1
        Me.Pulse_A2.Text = "100"
        '
        'Speed_Y2
        '
        Me.Speed_Y2.Location = New System.Drawing.Point(189, 98)
        Me.Speed_Y2.Name = "Speed_Y2"
        Me.Speed_Y2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Speed_Y2.Size = New System.Drawing.Size(75, 21)
        Me.Speed_Y2.TabIndex = 1
        Me.Speed_Y2.Text = "3000"
        '
        'Pulse_Z2
        '
        Me.Pulse_Z2.Location = New System.Drawing.Point(76, 131)
        Me.Pulse_Z2.Name = "Pulse_Z2"
        Me.Pulse_Z2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pulse_Z2.Size = New System.Drawing.Size(75, 21)
        Me.Pulse_Z2.TabIndex = 1
        Me.Pulse_Z2.Text = "100"
        '
        'Pulse_Y2
        '
        Me.Pulse_Y2.Location = New System.Drawing.Point(76, 98)
        Me.Pulse_Y2.Name = "Pulse_Y2"
        Me.Pulse_Y2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pulse_Y2.Size = New System.Drawing.Size(75, 21)
        Me.Pulse_Y2.TabIndex = 1
        Me.Pulse_Y2.Text = "100"
        '
        'Speed_X2
        '
        Me.Speed_X2.Location = New System.Drawing.Point(189, 60)
        Me.Speed_X2.Name = "Speed_X2"
        Me.Speed_X2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Speed_X2.Size = New System.Drawing.Size(75, 21)
        Me.Speed_X2.TabIndex = 1
        Me.Speed_X2.Text = "3000"
        '
        'Pulse_X2
        '
        Me.Pulse_X2.Location = New System.Drawing.Point(76, 60)
        Me.Pulse_X2.Name = "Pulse_X2"
        Me.Pulse_X2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pulse_X2.Size = New System.Drawing.Size(75, 21)
        Me.Pulse_X2.TabIndex = 1
        Me.Pulse_X2.Text = "100"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(200, 24)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 12)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "驱动速度"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(20, 24)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(29, 12)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "轴号"
        '
        'Label_SPulse
        '
        Me.Label_SPulse.AutoSize = True
        Me.Label_SPulse.Location = New System.Drawing.Point(87, 24)
        Me.Label_SPulse.Name = "Label_SPulse"
        Me.Label_SPulse.Size = New System.Drawing.Size(53, 12)
        Me.Label_SPulse.TabIndex = 0
        Me.Label_SPulse.Text = "单条脉冲"
        '
        'MianForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(881, 664)
        Me.Controls.Add(Me.CheckAll)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.BtnDecStop)
        Me.Controls.Add(Me.BtnStop)
        Me.Controls.Add(Me.Status)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CardIndex)
        Me.Controls.Add(Me.Title)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "MianForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Demo"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Status.ResumeLayout(False)
        Me.Status.PerformLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.MotionType.ResumeLayout(False)
        Me.MotionType.PerformLayout()
        Me.BasicMotionPara.ResumeLayout(False)
        Me.BasicMotionPara.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.line1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
