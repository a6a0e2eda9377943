Namespace Demo
Partial Class MianForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MianForm))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Title = New System.Windows.Forms.Label()
        Me.CardIndex = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Status = New System.Windows.Forms.GroupBox()
        Me.LogPosC = New System.Windows.Forms.Label()
        Me.CheckAxiA = New System.Windows.Forms.CheckBox()
        Me.LogPosB = New System.Windows.Forms.Label()
        Me.CheckAxiZ = New System.Windows.Forms.CheckBox()
        Me.LogPosA = New System.Windows.Forms.Label()
        Me.CheckAxiY = New System.Windows.Forms.CheckBox()
        Me.ActPosC = New System.Windows.Forms.Label()
        Me.CheckAxiX = New System.Windows.Forms.CheckBox()
        Me.ActPosB = New System.Windows.Forms.Label()
        Me.LogPosZ = New System.Windows.Forms.Label()
        Me.CheckAxiC = New System.Windows.Forms.CheckBox()
        Me.RunSpeedC = New System.Windows.Forms.Label()
        Me.CheckAxiB = New System.Windows.Forms.CheckBox()
        Me.LogPosY = New System.Windows.Forms.Label()
        Me.RunSpeedB = New System.Windows.Forms.Label()
        Me.Stop1A = New System.Windows.Forms.CheckBox()
        Me.PulseC = New System.Windows.Forms.TextBox()
        Me.LNT1C = New System.Windows.Forms.CheckBox()
        Me.PulseB = New System.Windows.Forms.TextBox()
        Me.Stop1Z = New System.Windows.Forms.CheckBox()
        Me.LNT1B = New System.Windows.Forms.CheckBox()
        Me.LogPosX = New System.Windows.Forms.Label()
        Me.LNT2C = New System.Windows.Forms.CheckBox()
        Me.LNT2B = New System.Windows.Forms.CheckBox()
        Me.Stop0A = New System.Windows.Forms.CheckBox()
        Me.Stop0C = New System.Windows.Forms.CheckBox()
        Me.Stop0Z = New System.Windows.Forms.CheckBox()
        Me.Stop0B = New System.Windows.Forms.CheckBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.Stop1C = New System.Windows.Forms.CheckBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.Stop1B = New System.Windows.Forms.CheckBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox44 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox50 = New System.Windows.Forms.PictureBox()
        Me.PictureBox49 = New System.Windows.Forms.PictureBox()
        Me.PictureBox48 = New System.Windows.Forms.PictureBox()
        Me.PictureBox47 = New System.Windows.Forms.PictureBox()
        Me.PictureBox46 = New System.Windows.Forms.PictureBox()
        Me.PictureBox45 = New System.Windows.Forms.PictureBox()
        Me.PictureBox43 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.LNT2A = New System.Windows.Forms.CheckBox()
        Me.Stop1Y = New System.Windows.Forms.CheckBox()
        Me.LNT2Z = New System.Windows.Forms.CheckBox()
        Me.Stop0Y = New System.Windows.Forms.CheckBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox42 = New System.Windows.Forms.PictureBox()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.LNT1A = New System.Windows.Forms.CheckBox()
        Me.Stop1X = New System.Windows.Forms.CheckBox()
        Me.LNT2Y = New System.Windows.Forms.CheckBox()
        Me.Stop0X = New System.Windows.Forms.CheckBox()
        Me.LNT1Z = New System.Windows.Forms.CheckBox()
        Me.LNT2X = New System.Windows.Forms.CheckBox()
        Me.LNT1Y = New System.Windows.Forms.CheckBox()
        Me.LNT1X = New System.Windows.Forms.CheckBox()
        Me.RunSpeedA = New System.Windows.Forms.Label()
        Me.RunSpeedZ = New System.Windows.Forms.Label()
        Me.ActPosA = New System.Windows.Forms.Label()
        Me.ActPosZ = New System.Windows.Forms.Label()
        Me.RunSpeedY = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ActPosY = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.RunSpeedX = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ActPosX = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Axi = New System.Windows.Forms.Label()
        Me.LMT1 = New System.Windows.Forms.Label()
        Me.LogPos = New System.Windows.Forms.Label()
        Me.Pulse = New System.Windows.Forms.Label()
        Me.LMT2 = New System.Windows.Forms.Label()
        Me.ActPos = New System.Windows.Forms.Label()
        Me.Stop1 = New System.Windows.Forms.Label()
        Me.Stop0 = New System.Windows.Forms.Label()
        Me.RunSpeed = New System.Windows.Forms.Label()
        Me.PulseA = New System.Windows.Forms.TextBox()
        Me.PulseX = New System.Windows.Forms.TextBox()
        Me.PulseY = New System.Windows.Forms.TextBox()
        Me.PulseZ = New System.Windows.Forms.TextBox()
        Me.BtnStop = New System.Windows.Forms.Button()
        Me.BtnDecStop = New System.Windows.Forms.Button()
        Me.BtnClear = New System.Windows.Forms.Button()
        Me.CheckAll = New System.Windows.Forms.CheckBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Btn_GO = New System.Windows.Forms.Button()
        Me.BtnAllClose = New System.Windows.Forms.Button()
        Me.BtnAllOpen = New System.Windows.Forms.Button()
        Me.OUT11 = New System.Windows.Forms.CheckBox()
        Me.Btn_GI = New System.Windows.Forms.Button()
        Me.OUT10 = New System.Windows.Forms.CheckBox()
        Me.OUT15 = New System.Windows.Forms.CheckBox()
        Me.OUT5 = New System.Windows.Forms.CheckBox()
        Me.OUT9 = New System.Windows.Forms.CheckBox()
        Me.OUT14 = New System.Windows.Forms.CheckBox()
        Me.OUT4 = New System.Windows.Forms.CheckBox()
        Me.OUT8 = New System.Windows.Forms.CheckBox()
        Me.OUT13 = New System.Windows.Forms.CheckBox()
        Me.OUT3 = New System.Windows.Forms.CheckBox()
        Me.OUT7 = New System.Windows.Forms.CheckBox()
        Me.OUT12 = New System.Windows.Forms.CheckBox()
        Me.OUT2 = New System.Windows.Forms.CheckBox()
        Me.OUT6 = New System.Windows.Forms.CheckBox()
        Me.OUT1 = New System.Windows.Forms.CheckBox()
        Me.OUT0 = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.I15 = New System.Windows.Forms.CheckBox()
        Me.I14 = New System.Windows.Forms.CheckBox()
        Me.I07 = New System.Windows.Forms.CheckBox()
        Me.I13 = New System.Windows.Forms.CheckBox()
        Me.I06 = New System.Windows.Forms.CheckBox()
        Me.I12 = New System.Windows.Forms.CheckBox()
        Me.I05 = New System.Windows.Forms.CheckBox()
        Me.I11 = New System.Windows.Forms.CheckBox()
        Me.I04 = New System.Windows.Forms.CheckBox()
        Me.I10 = New System.Windows.Forms.CheckBox()
        Me.I03 = New System.Windows.Forms.CheckBox()
        Me.I09 = New System.Windows.Forms.CheckBox()
        Me.I02 = New System.Windows.Forms.CheckBox()
        Me.I08 = New System.Windows.Forms.CheckBox()
        Me.I01 = New System.Windows.Forms.CheckBox()
        Me.I00 = New System.Windows.Forms.CheckBox()
        Me.O10 = New System.Windows.Forms.CheckBox()
        Me.O05 = New System.Windows.Forms.CheckBox()
        Me.O15 = New System.Windows.Forms.CheckBox()
        Me.O14 = New System.Windows.Forms.CheckBox()
        Me.O13 = New System.Windows.Forms.CheckBox()
        Me.O09 = New System.Windows.Forms.CheckBox()
        Me.O08 = New System.Windows.Forms.CheckBox()
        Me.O12 = New System.Windows.Forms.CheckBox()
        Me.O04 = New System.Windows.Forms.CheckBox()
        Me.O07 = New System.Windows.Forms.CheckBox()
        Me.O11 = New System.Windows.Forms.CheckBox()
        Me.O03 = New System.Windows.Forms.CheckBox()
        Me.O06 = New System.Windows.Forms.CheckBox()
        Me.O02 = New System.Windows.Forms.CheckBox()
        Me.O00 = New System.Windows.Forms.CheckBox()
        Me.O01 = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.PictureBox55 = New System.Windows.Forms.PictureBox()
        Me.IN23 = New System.Windows.Forms.CheckBox()
        Me.IN19 = New System.Windows.Forms.CheckBox()
        Me.IN22 = New System.Windows.Forms.CheckBox()
        Me.IN18 = New System.Windows.Forms.CheckBox()
        Me.IN21 = New System.Windows.Forms.CheckBox()
        Me.IN17 = New System.Windows.Forms.CheckBox()
        Me.IN20 = New System.Windows.Forms.CheckBox()
        Me.IN16 = New System.Windows.Forms.CheckBox()
        Me.IN31 = New System.Windows.Forms.CheckBox()
        Me.IN43 = New System.Windows.Forms.CheckBox()
        Me.IN42 = New System.Windows.Forms.CheckBox()
        Me.IN41 = New System.Windows.Forms.CheckBox()
        Me.IN40 = New System.Windows.Forms.CheckBox()
        Me.IN39 = New System.Windows.Forms.CheckBox()
        Me.IN38 = New System.Windows.Forms.CheckBox()
        Me.IN37 = New System.Windows.Forms.CheckBox()
        Me.IN36 = New System.Windows.Forms.CheckBox()
        Me.IN35 = New System.Windows.Forms.CheckBox()
        Me.IN34 = New System.Windows.Forms.CheckBox()
        Me.IN27 = New System.Windows.Forms.CheckBox()
        Me.IN30 = New System.Windows.Forms.CheckBox()
        Me.IN26 = New System.Windows.Forms.CheckBox()
        Me.IN33 = New System.Windows.Forms.CheckBox()
        Me.IN29 = New System.Windows.Forms.CheckBox()
        Me.IN25 = New System.Windows.Forms.CheckBox()
        Me.IN15 = New System.Windows.Forms.CheckBox()
        Me.IN11 = New System.Windows.Forms.CheckBox()
        Me.IN14 = New System.Windows.Forms.CheckBox()
        Me.IN10 = New System.Windows.Forms.CheckBox()
        Me.IN13 = New System.Windows.Forms.CheckBox()
        Me.IN7 = New System.Windows.Forms.CheckBox()
        Me.IN9 = New System.Windows.Forms.CheckBox()
        Me.IN12 = New System.Windows.Forms.CheckBox()
        Me.IN6 = New System.Windows.Forms.CheckBox()
        Me.IN8 = New System.Windows.Forms.CheckBox()
        Me.IN32 = New System.Windows.Forms.CheckBox()
        Me.IN5 = New System.Windows.Forms.CheckBox()
        Me.IN28 = New System.Windows.Forms.CheckBox()
        Me.IN4 = New System.Windows.Forms.CheckBox()
        Me.IN24 = New System.Windows.Forms.CheckBox()
        Me.IN3 = New System.Windows.Forms.CheckBox()
        Me.IN2 = New System.Windows.Forms.CheckBox()
        Me.IN1 = New System.Windows.Forms.CheckBox()
        Me.INO = New System.Windows.Forms.CheckBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.DelatStatus = New System.Windows.Forms.CheckBox()
        Me.BtnStartDelay = New System.Windows.Forms.Button()
        Me.DelayTime = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.BtnClearLock = New System.Windows.Forms.Button()
        Me.GroupBox33 = New System.Windows.Forms.GroupBox()
        Me.RLHigh = New System.Windows.Forms.RadioButton()
        Me.RLLow = New System.Windows.Forms.RadioButton()
        Me.BtnLockPos = New System.Windows.Forms.Button()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.RLAct = New System.Windows.Forms.RadioButton()
        Me.RLLog = New System.Windows.Forms.RadioButton()
        Me.BtnLockMode = New System.Windows.Forms.Button()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.HARHIGH = New System.Windows.Forms.RadioButton()
        Me.HARLOW = New System.Windows.Forms.RadioButton()
        Me.BtnSure = New System.Windows.Forms.Button()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Stop1Signal2 = New System.Windows.Forms.RadioButton()
        Me.Stop1Signal1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.Stop0Signal2 = New System.Windows.Forms.RadioButton()
        Me.Stop0Signal1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.effectiveHigh = New System.Windows.Forms.RadioButton()
        Me.effectiveLow = New System.Windows.Forms.RadioButton()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.ENABLE_LMT2 = New System.Windows.Forms.RadioButton()
        Me.DISABLE_LMT2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.ENABLE_LMT1 = New System.Windows.Forms.RadioButton()
        Me.DISABLE_LMT1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.ENABLE_HAR = New System.Windows.Forms.RadioButton()
        Me.DISABLE_HAR = New System.Windows.Forms.RadioButton()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.pulseMode2 = New System.Windows.Forms.RadioButton()
        Me.pulseMode1 = New System.Windows.Forms.RadioButton()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.BtnChangeV2 = New System.Windows.Forms.Button()
        Me.BtnStart2 = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Motion2 = New System.Windows.Forms.RadioButton()
        Me.Motion1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.absolute = New System.Windows.Forms.RadioButton()
        Me.relative = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.VAcc_C = New System.Windows.Forms.TextBox()
        Me.VAcc_B = New System.Windows.Forms.TextBox()
        Me.VAcc_A = New System.Windows.Forms.TextBox()
        Me.VAcc_Z = New System.Windows.Forms.TextBox()
        Me.VAcc_Y = New System.Windows.Forms.TextBox()
        Me.VAcc_X = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TAccC = New System.Windows.Forms.TextBox()
        Me.TAccB = New System.Windows.Forms.TextBox()
        Me.Speed_C1 = New System.Windows.Forms.TextBox()
        Me.Speed_B1 = New System.Windows.Forms.TextBox()
        Me.StartV_C1 = New System.Windows.Forms.TextBox()
        Me.StartV_B1 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox34 = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.PictureBox56 = New System.Windows.Forms.PictureBox()
        Me.PictureBox52 = New System.Windows.Forms.PictureBox()
        Me.PictureBox51 = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.PictureBox53 = New System.Windows.Forms.PictureBox()
        Me.PictureBox54 = New System.Windows.Forms.PictureBox()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.TAccA = New System.Windows.Forms.TextBox()
        Me.TAccZ = New System.Windows.Forms.TextBox()
        Me.Speed_A1 = New System.Windows.Forms.TextBox()
        Me.TAccY = New System.Windows.Forms.TextBox()
        Me.Speed_Z1 = New System.Windows.Forms.TextBox()
        Me.StartV_A1 = New System.Windows.Forms.TextBox()
        Me.Speed_Y1 = New System.Windows.Forms.TextBox()
        Me.StartV_Z1 = New System.Windows.Forms.TextBox()
        Me.TAccX = New System.Windows.Forms.TextBox()
        Me.StartV_Y1 = New System.Windows.Forms.TextBox()
        Me.Speed_X1 = New System.Windows.Forms.TextBox()
        Me.StartV_X1 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ConMoveN = New System.Windows.Forms.RadioButton()
        Me.ConMoveP = New System.Windows.Forms.RadioButton()
        Me.BtnChangeV1 = New System.Windows.Forms.Button()
        Me.Return0 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckManual = New System.Windows.Forms.CheckBox()
        Me.m_bManualContinue = New System.Windows.Forms.CheckBox()
        Me.MotioType = New System.Windows.Forms.GroupBox()
        Me.Start = New System.Windows.Forms.Button()
        Me.LineInp = New System.Windows.Forms.RadioButton()
        Me.Cmove = New System.Windows.Forms.RadioButton()
        Me.Pmove = New System.Windows.Forms.RadioButton()
        Me.BasicMotionPara = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label_AxiC1 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox40 = New System.Windows.Forms.PictureBox()
        Me.PictureBox39 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Acc_C = New System.Windows.Forms.TextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Acc_B = New System.Windows.Forms.TextBox()
        Me.Label_AxiZ1 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Speed_C = New System.Windows.Forms.TextBox()
        Me.Label_AxiY1 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Speed_B = New System.Windows.Forms.TextBox()
        Me.Label_AxiX1 = New System.Windows.Forms.Label()
        Me.StartV_B = New System.Windows.Forms.TextBox()
        Me.line1 = New System.Windows.Forms.PictureBox()
        Me.StartV_C = New System.Windows.Forms.TextBox()
        Me.Label_AxiA1 = New System.Windows.Forms.Label()
        Me.Acc_A = New System.Windows.Forms.TextBox()
        Me.Acc_Z = New System.Windows.Forms.TextBox()
        Me.Speed_A = New System.Windows.Forms.TextBox()
        Me.Acc_Y = New System.Windows.Forms.TextBox()
        Me.Speed_Z = New System.Windows.Forms.TextBox()
        Me.StartV_A = New System.Windows.Forms.TextBox()
        Me.Speed_Y = New System.Windows.Forms.TextBox()
        Me.StartV_Z = New System.Windows.Forms.TextBox()
        Me.Acc_X = New System.Windows.Forms.TextBox()
        Me.StartV_Y = New System.Windows.Forms.TextBox()
        Me.Speed_X = New System.Windows.Forms.TextBox()
        Me.StartV_X = New System.Windows.Forms.TextBox()
        Me.Label_Acc1 = New System.Windows.Forms.Label()
        Me.Label_Speed1 = New System.Windows.Forms.Label()
        Me.Lable_AxiNo1 = New System.Windows.Forms.Label()
        Me.Label_StartV1 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.BtnFifoInp = New System.Windows.Forms.Button()
        Me.CmdNum = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.PictureBox59 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.Speed_C2 = New System.Windows.Forms.TextBox()
        Me.Speed_B2 = New System.Windows.Forms.TextBox()
        Me.PictureBox58 = New System.Windows.Forms.PictureBox()
        Me.PictureBox57 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.Pulse_C2 = New System.Windows.Forms.TextBox()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.Pulse_B2 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PictureBox38 = New System.Windows.Forms.PictureBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Speed_A2 = New System.Windows.Forms.TextBox()
        Me.Speed_Z2 = New System.Windows.Forms.TextBox()
        Me.Pulse_A2 = New System.Windows.Forms.TextBox()
        Me.Speed_Y2 = New System.Windows.Forms.TextBox()
        Me.Pulse_Z2 = New System.Windows.Forms.TextBox()
        Me.Pulse_Y2 = New System.Windows.Forms.TextBox()
        Me.Speed_X2 = New System.Windows.Forms.TextBox()
        Me.Pulse_X2 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label_SPulse = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.StopHome = New System.Windows.Forms.Button()
        Me.StartHome = New System.Windows.Forms.Button()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.HomeAcc = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.HomeZSpeed = New System.Windows.Forms.TextBox()
        Me.HomeSpeed = New System.Windows.Forms.TextBox()
        Me.HomeSearchv = New System.Windows.Forms.TextBox()
        Me.HomeStartv = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.HomeStatusA = New System.Windows.Forms.TextBox()
        Me.HomeStatusZ = New System.Windows.Forms.TextBox()
        Me.HomeStatusY = New System.Windows.Forms.TextBox()
        Me.HomeStatusX = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.HomeOffset = New System.Windows.Forms.TextBox()
        Me.label32 = New System.Windows.Forms.Label()
        Me.HomeZRange = New System.Windows.Forms.TextBox()
        Me.label33 = New System.Windows.Forms.Label()
        Me.HomeBRange = New System.Windows.Forms.TextBox()
        Me.label34 = New System.Windows.Forms.Label()
        Me.panel25 = New System.Windows.Forms.Panel()
        Me.HStop1No = New System.Windows.Forms.RadioButton()
        Me.HStop1High = New System.Windows.Forms.RadioButton()
        Me.HStop1Low = New System.Windows.Forms.RadioButton()
        Me.panel26 = New System.Windows.Forms.Panel()
        Me.HLimitHigh = New System.Windows.Forms.RadioButton()
        Me.HLimitLow = New System.Windows.Forms.RadioButton()
        Me.label35 = New System.Windows.Forms.Label()
        Me.panel27 = New System.Windows.Forms.Panel()
        Me.HStop0High = New System.Windows.Forms.RadioButton()
        Me.HStop0Low = New System.Windows.Forms.RadioButton()
        Me.label36 = New System.Windows.Forms.Label()
        Me.label37 = New System.Windows.Forms.Label()
        Me.panel28 = New System.Windows.Forms.Panel()
        Me.HDirP = New System.Windows.Forms.RadioButton()
        Me.HDirN = New System.Windows.Forms.RadioButton()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.HomeCheckA = New System.Windows.Forms.CheckBox()
        Me.HomeCheckZ = New System.Windows.Forms.CheckBox()
        Me.HomeCheckY = New System.Windows.Forms.CheckBox()
        Me.HomeCheckX = New System.Windows.Forms.CheckBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Style2 = New System.Windows.Forms.RadioButton()
        Me.Style1 = New System.Windows.Forms.RadioButton()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Status.SuspendLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.PictureBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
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
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.MotioType.SuspendLayout()
        Me.BasicMotionPara.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.line1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.panel25.SuspendLayout()
        Me.panel26.SuspendLayout()
        Me.panel27.SuspendLayout()
        Me.panel28.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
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
        Me.Title.Size = New System.Drawing.Size(249, 29)
        Me.Title.TabIndex = 6
        Me.Title.Text = "ADT8960示范程序"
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
        Me.Status.Controls.Add(Me.LogPosC)
        Me.Status.Controls.Add(Me.CheckAxiA)
        Me.Status.Controls.Add(Me.LogPosB)
        Me.Status.Controls.Add(Me.CheckAxiZ)
        Me.Status.Controls.Add(Me.LogPosA)
        Me.Status.Controls.Add(Me.CheckAxiY)
        Me.Status.Controls.Add(Me.ActPosC)
        Me.Status.Controls.Add(Me.CheckAxiX)
        Me.Status.Controls.Add(Me.ActPosB)
        Me.Status.Controls.Add(Me.LogPosZ)
        Me.Status.Controls.Add(Me.CheckAxiC)
        Me.Status.Controls.Add(Me.RunSpeedC)
        Me.Status.Controls.Add(Me.CheckAxiB)
        Me.Status.Controls.Add(Me.LogPosY)
        Me.Status.Controls.Add(Me.RunSpeedB)
        Me.Status.Controls.Add(Me.Stop1A)
        Me.Status.Controls.Add(Me.PulseC)
        Me.Status.Controls.Add(Me.LNT1C)
        Me.Status.Controls.Add(Me.PulseB)
        Me.Status.Controls.Add(Me.Stop1Z)
        Me.Status.Controls.Add(Me.LNT1B)
        Me.Status.Controls.Add(Me.LogPosX)
        Me.Status.Controls.Add(Me.LNT2C)
        Me.Status.Controls.Add(Me.LNT2B)
        Me.Status.Controls.Add(Me.Stop0A)
        Me.Status.Controls.Add(Me.Stop0C)
        Me.Status.Controls.Add(Me.Stop0Z)
        Me.Status.Controls.Add(Me.Stop0B)
        Me.Status.Controls.Add(Me.PictureBox22)
        Me.Status.Controls.Add(Me.Stop1C)
        Me.Status.Controls.Add(Me.PictureBox21)
        Me.Status.Controls.Add(Me.Stop1B)
        Me.Status.Controls.Add(Me.PictureBox20)
        Me.Status.Controls.Add(Me.PictureBox19)
        Me.Status.Controls.Add(Me.PictureBox18)
        Me.Status.Controls.Add(Me.PictureBox17)
        Me.Status.Controls.Add(Me.PictureBox44)
        Me.Status.Controls.Add(Me.PictureBox16)
        Me.Status.Controls.Add(Me.PictureBox50)
        Me.Status.Controls.Add(Me.PictureBox49)
        Me.Status.Controls.Add(Me.PictureBox48)
        Me.Status.Controls.Add(Me.PictureBox47)
        Me.Status.Controls.Add(Me.PictureBox46)
        Me.Status.Controls.Add(Me.PictureBox45)
        Me.Status.Controls.Add(Me.PictureBox43)
        Me.Status.Controls.Add(Me.PictureBox15)
        Me.Status.Controls.Add(Me.LNT2A)
        Me.Status.Controls.Add(Me.Stop1Y)
        Me.Status.Controls.Add(Me.LNT2Z)
        Me.Status.Controls.Add(Me.Stop0Y)
        Me.Status.Controls.Add(Me.PictureBox14)
        Me.Status.Controls.Add(Me.PictureBox42)
        Me.Status.Controls.Add(Me.PictureBox41)
        Me.Status.Controls.Add(Me.PictureBox13)
        Me.Status.Controls.Add(Me.PictureBox12)
        Me.Status.Controls.Add(Me.PictureBox11)
        Me.Status.Controls.Add(Me.LNT1A)
        Me.Status.Controls.Add(Me.Stop1X)
        Me.Status.Controls.Add(Me.LNT2Y)
        Me.Status.Controls.Add(Me.Stop0X)
        Me.Status.Controls.Add(Me.LNT1Z)
        Me.Status.Controls.Add(Me.LNT2X)
        Me.Status.Controls.Add(Me.LNT1Y)
        Me.Status.Controls.Add(Me.LNT1X)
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
        Me.Status.Location = New System.Drawing.Point(34, 408)
        Me.Status.Name = "Status"
        Me.Status.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Status.Size = New System.Drawing.Size(576, 275)
        Me.Status.TabIndex = 10
        Me.Status.TabStop = False
        '
        'LogPosC
        '
        Me.LogPosC.AutoSize = True
        Me.LogPosC.Location = New System.Drawing.Point(150, 252)
        Me.LogPosC.Name = "LogPosC"
        Me.LogPosC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LogPosC.Size = New System.Drawing.Size(11, 12)
        Me.LogPosC.TabIndex = 31
        Me.LogPosC.Text = "0"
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
        'LogPosB
        '
        Me.LogPosB.AutoSize = True
        Me.LogPosB.Location = New System.Drawing.Point(150, 215)
        Me.LogPosB.Name = "LogPosB"
        Me.LogPosB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LogPosB.Size = New System.Drawing.Size(11, 12)
        Me.LogPosB.TabIndex = 30
        Me.LogPosB.Text = "0"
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
        'ActPosC
        '
        Me.ActPosC.AutoSize = True
        Me.ActPosC.Location = New System.Drawing.Point(225, 254)
        Me.ActPosC.Name = "ActPosC"
        Me.ActPosC.Size = New System.Drawing.Size(11, 12)
        Me.ActPosC.TabIndex = 24
        Me.ActPosC.Text = "0"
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
        'ActPosB
        '
        Me.ActPosB.AutoSize = True
        Me.ActPosB.Location = New System.Drawing.Point(225, 214)
        Me.ActPosB.Name = "ActPosB"
        Me.ActPosB.Size = New System.Drawing.Size(11, 12)
        Me.ActPosB.TabIndex = 29
        Me.ActPosB.Text = "0"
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
        'CheckAxiC
        '
        Me.CheckAxiC.AutoSize = True
        Me.CheckAxiC.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckAxiC.Location = New System.Drawing.Point(10, 251)
        Me.CheckAxiC.Name = "CheckAxiC"
        Me.CheckAxiC.Size = New System.Drawing.Size(30, 16)
        Me.CheckAxiC.TabIndex = 27
        Me.CheckAxiC.Text = "C"
        Me.CheckAxiC.UseVisualStyleBackColor = True
        '
        'RunSpeedC
        '
        Me.RunSpeedC.AutoSize = True
        Me.RunSpeedC.Location = New System.Drawing.Point(317, 255)
        Me.RunSpeedC.Name = "RunSpeedC"
        Me.RunSpeedC.Size = New System.Drawing.Size(11, 12)
        Me.RunSpeedC.TabIndex = 26
        Me.RunSpeedC.Text = "0"
        '
        'CheckAxiB
        '
        Me.CheckAxiB.AutoSize = True
        Me.CheckAxiB.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckAxiB.Location = New System.Drawing.Point(10, 212)
        Me.CheckAxiB.Name = "CheckAxiB"
        Me.CheckAxiB.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckAxiB.Size = New System.Drawing.Size(30, 16)
        Me.CheckAxiB.TabIndex = 28
        Me.CheckAxiB.Text = "B"
        Me.CheckAxiB.UseVisualStyleBackColor = True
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
        'RunSpeedB
        '
        Me.RunSpeedB.AutoSize = True
        Me.RunSpeedB.Location = New System.Drawing.Point(316, 217)
        Me.RunSpeedB.Name = "RunSpeedB"
        Me.RunSpeedB.Size = New System.Drawing.Size(11, 12)
        Me.RunSpeedB.TabIndex = 25
        Me.RunSpeedB.Text = "0"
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
        'PulseC
        '
        Me.PulseC.Location = New System.Drawing.Point(53, 248)
        Me.PulseC.Name = "PulseC"
        Me.PulseC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PulseC.Size = New System.Drawing.Size(75, 21)
        Me.PulseC.TabIndex = 22
        Me.PulseC.Text = "10000"
        '
        'LNT1C
        '
        Me.LNT1C.AutoSize = True
        Me.LNT1C.Location = New System.Drawing.Point(389, 252)
        Me.LNT1C.Name = "LNT1C"
        Me.LNT1C.Size = New System.Drawing.Size(15, 14)
        Me.LNT1C.TabIndex = 37
        Me.LNT1C.UseVisualStyleBackColor = True
        '
        'PulseB
        '
        Me.PulseB.Location = New System.Drawing.Point(53, 210)
        Me.PulseB.Name = "PulseB"
        Me.PulseB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PulseB.Size = New System.Drawing.Size(75, 21)
        Me.PulseB.TabIndex = 23
        Me.PulseB.Text = "10000"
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
        'LNT1B
        '
        Me.LNT1B.AutoSize = True
        Me.LNT1B.Location = New System.Drawing.Point(389, 214)
        Me.LNT1B.Name = "LNT1B"
        Me.LNT1B.Size = New System.Drawing.Size(15, 14)
        Me.LNT1B.TabIndex = 36
        Me.LNT1B.UseVisualStyleBackColor = True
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
        'LNT2C
        '
        Me.LNT2C.AutoSize = True
        Me.LNT2C.Location = New System.Drawing.Point(439, 251)
        Me.LNT2C.Name = "LNT2C"
        Me.LNT2C.Size = New System.Drawing.Size(15, 14)
        Me.LNT2C.TabIndex = 34
        Me.LNT2C.UseVisualStyleBackColor = True
        '
        'LNT2B
        '
        Me.LNT2B.AutoSize = True
        Me.LNT2B.Location = New System.Drawing.Point(439, 215)
        Me.LNT2B.Name = "LNT2B"
        Me.LNT2B.Size = New System.Drawing.Size(15, 14)
        Me.LNT2B.TabIndex = 35
        Me.LNT2B.UseVisualStyleBackColor = True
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
        'Stop0C
        '
        Me.Stop0C.AutoSize = True
        Me.Stop0C.Location = New System.Drawing.Point(492, 251)
        Me.Stop0C.Name = "Stop0C"
        Me.Stop0C.Size = New System.Drawing.Size(15, 14)
        Me.Stop0C.TabIndex = 38
        Me.Stop0C.UseVisualStyleBackColor = True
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
        'Stop0B
        '
        Me.Stop0B.AutoSize = True
        Me.Stop0B.Location = New System.Drawing.Point(492, 215)
        Me.Stop0B.Name = "Stop0B"
        Me.Stop0B.Size = New System.Drawing.Size(15, 14)
        Me.Stop0B.TabIndex = 39
        Me.Stop0B.UseVisualStyleBackColor = True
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
        'Stop1C
        '
        Me.Stop1C.AutoSize = True
        Me.Stop1C.Location = New System.Drawing.Point(538, 252)
        Me.Stop1C.Name = "Stop1C"
        Me.Stop1C.Size = New System.Drawing.Size(15, 14)
        Me.Stop1C.TabIndex = 32
        Me.Stop1C.UseVisualStyleBackColor = True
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
        'Stop1B
        '
        Me.Stop1B.AutoSize = True
        Me.Stop1B.Location = New System.Drawing.Point(538, 216)
        Me.Stop1B.Name = "Stop1B"
        Me.Stop1B.Size = New System.Drawing.Size(15, 14)
        Me.Stop1B.TabIndex = 33
        Me.Stop1B.UseVisualStyleBackColor = True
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
        'PictureBox44
        '
        Me.PictureBox44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox44.Location = New System.Drawing.Point(218, 11)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(1, 200)
        Me.PictureBox44.TabIndex = 1
        Me.PictureBox44.TabStop = False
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
        'PictureBox50
        '
        Me.PictureBox50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox50.Location = New System.Drawing.Point(523, 11)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(1, 275)
        Me.PictureBox50.TabIndex = 1
        Me.PictureBox50.TabStop = False
        '
        'PictureBox49
        '
        Me.PictureBox49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox49.Location = New System.Drawing.Point(474, 12)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(1, 275)
        Me.PictureBox49.TabIndex = 1
        Me.PictureBox49.TabStop = False
        '
        'PictureBox48
        '
        Me.PictureBox48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox48.Location = New System.Drawing.Point(421, 12)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(1, 275)
        Me.PictureBox48.TabIndex = 1
        Me.PictureBox48.TabStop = False
        '
        'PictureBox47
        '
        Me.PictureBox47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox47.Location = New System.Drawing.Point(374, 14)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(1, 275)
        Me.PictureBox47.TabIndex = 1
        Me.PictureBox47.TabStop = False
        '
        'PictureBox46
        '
        Me.PictureBox46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox46.Location = New System.Drawing.Point(303, 14)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(1, 275)
        Me.PictureBox46.TabIndex = 1
        Me.PictureBox46.TabStop = False
        '
        'PictureBox45
        '
        Me.PictureBox45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox45.Location = New System.Drawing.Point(218, 14)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(1, 275)
        Me.PictureBox45.TabIndex = 1
        Me.PictureBox45.TabStop = False
        '
        'PictureBox43
        '
        Me.PictureBox43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox43.Location = New System.Drawing.Point(140, 14)
        Me.PictureBox43.Name = "PictureBox43"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
End Namespace
