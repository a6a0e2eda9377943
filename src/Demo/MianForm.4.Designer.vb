Namespace Demo
Partial Class MianForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'PictureBox26
        '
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
        'PictureBox56
        '
        Me.PictureBox56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox56.Location = New System.Drawing.Point(387, 20)
        Me.PictureBox56.Name = "PictureBox56"
        Me.PictureBox56.Size = New System.Drawing.Size(1, 271)
        Me.PictureBox56.TabIndex = 1
        Me.PictureBox56.TabStop = False
        '
        'PictureBox52
        '
        Me.PictureBox52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox52.Location = New System.Drawing.Point(275, 20)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(1, 271)
        Me.PictureBox52.TabIndex = 1
        Me.PictureBox52.TabStop = False
        '
        'PictureBox51
        '
        Me.PictureBox51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox51.Location = New System.Drawing.Point(170, 20)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(1, 271)
        Me.PictureBox51.TabIndex = 1
        Me.PictureBox51.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox28.Location = New System.Drawing.Point(56, 14)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(1, 271)
        Me.PictureBox28.TabIndex = 1
        Me.PictureBox28.TabStop = False
        '
        'PictureBox53
        '
        Me.PictureBox53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox53.Location = New System.Drawing.Point(-2, 242)
        Me.PictureBox53.Name = "PictureBox53"
        Me.PictureBox53.Size = New System.Drawing.Size(593, 1)
        Me.PictureBox53.TabIndex = 1
        Me.PictureBox53.TabStop = False
        '
        'PictureBox54
        '
        Me.PictureBox54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox54.Location = New System.Drawing.Point(3, 161)
        Me.PictureBox54.Name = "PictureBox54"
        Me.PictureBox54.Size = New System.Drawing.Size(593, 1)
        Me.PictureBox54.TabIndex = 1
        Me.PictureBox54.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox29.Location = New System.Drawing.Point(-2, 204)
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
        Me.TAccX.Location = New System.Drawing.Point(287, 57)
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
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(402, 24)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(77, 12)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "加速度变化率"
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
        Me.TabPage1.Controls.Add(Me.GroupBox24)
        Me.TabPage1.Controls.Add(Me.BtnChangeV1)
        Me.TabPage1.Controls.Add(Me.Return0)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.MotioType)
        Me.TabPage1.Controls.Add(Me.BasicMotionPara)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(862, 314)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "基本运动"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.Panel1)
        Me.GroupBox24.Location = New System.Drawing.Point(711, 167)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox24.Size = New System.Drawing.Size(97, 82)
        Me.GroupBox24.TabIndex = 6
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "连续运动方向"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ConMoveN)
        Me.Panel1.Controls.Add(Me.ConMoveP)
        Me.Panel1.Location = New System.Drawing.Point(6, 16)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(69, 64)
        Me.Panel1.TabIndex = 0
        '
        'ConMoveN
        '
        Me.ConMoveN.AutoSize = True
        Me.ConMoveN.Location = New System.Drawing.Point(6, 37)
        Me.ConMoveN.Name = "ConMoveN"
        Me.ConMoveN.Size = New System.Drawing.Size(47, 16)
        Me.ConMoveN.TabIndex = 1
        Me.ConMoveN.Text = "负向"
        Me.ConMoveN.UseVisualStyleBackColor = True
        '
        'ConMoveP
        '
        Me.ConMoveP.AutoSize = True
        Me.ConMoveP.Checked = True
        Me.ConMoveP.Location = New System.Drawing.Point(6, 8)
        Me.ConMoveP.Name = "ConMoveP"
        Me.ConMoveP.Size = New System.Drawing.Size(47, 16)
        Me.ConMoveP.TabIndex = 0
        Me.ConMoveP.TabStop = True
        Me.ConMoveP.Text = "正向"
        Me.ConMoveP.UseVisualStyleBackColor = True
        '
        'BtnChangeV1
        '
        Me.BtnChangeV1.Location = New System.Drawing.Point(507, 271)
        Me.BtnChangeV1.Name = "BtnChangeV1"
        Me.BtnChangeV1.Size = New System.Drawing.Size(82, 26)
        Me.BtnChangeV1.TabIndex = 5
        Me.BtnChangeV1.Text = "变速"
        Me.BtnChangeV1.UseVisualStyleBackColor = True
        '
        'Return0
        '
        Me.Return0.Location = New System.Drawing.Point(602, 271)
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
        'MotioType
        '
        Me.MotioType.Controls.Add(Me.Start)
        Me.MotioType.Controls.Add(Me.LineInp)
        Me.MotioType.Controls.Add(Me.Cmove)
        Me.MotioType.Controls.Add(Me.Pmove)
        Me.MotioType.Location = New System.Drawing.Point(512, 157)
        Me.MotioType.Name = "MotioType"
        Me.MotioType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MotioType.Size = New System.Drawing.Size(185, 107)
        Me.MotioType.TabIndex = 2
        Me.MotioType.TabStop = False
        Me.MotioType.Text = "运动类型"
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
        Me.BasicMotionPara.Controls.Add(Me.Label21)
        Me.BasicMotionPara.Controls.Add(Me.Label_AxiC1)
        Me.BasicMotionPara.Controls.Add(Me.PictureBox7)
        Me.BasicMotionPara.Controls.Add(Me.PictureBox6)
        Me.BasicMotionPara.Controls.Add(Me.PictureBox5)
        Me.BasicMotionPara.Controls.Add(Me.PictureBox40)
        Me.BasicMotionPara.Controls.Add(Me.PictureBox39)
        Me.BasicMotionPara.Controls.Add(Me.PictureBox4)
        Me.BasicMotionPara.Controls.Add(Me.Acc_C)
        Me.BasicMotionPara.Controls.Add(Me.PictureBox3)
        Me.BasicMotionPara.Controls.Add(Me.Acc_B)
        Me.BasicMotionPara.Controls.Add(Me.Label_AxiZ1)
        Me.BasicMotionPara.Controls.Add(Me.PictureBox2)
        Me.BasicMotionPara.Controls.Add(Me.Speed_C)
        Me.BasicMotionPara.Controls.Add(Me.Label_AxiY1)
        Me.BasicMotionPara.Controls.Add(Me.PictureBox10)
        Me.BasicMotionPara.Controls.Add(Me.Speed_B)
        Me.BasicMotionPara.Controls.Add(Me.Label_AxiX1)
        Me.BasicMotionPara.Controls.Add(Me.StartV_B)
        Me.BasicMotionPara.Controls.Add(Me.line1)
        Me.BasicMotionPara.Controls.Add(Me.StartV_C)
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
        Me.BasicMotionPara.Controls.Add(Me.Lable_AxiNo1)
        Me.BasicMotionPara.Controls.Add(Me.Label_StartV1)
        Me.BasicMotionPara.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BasicMotionPara.Location = New System.Drawing.Point(71, 6)
        Me.BasicMotionPara.Name = "BasicMotionPara"
        Me.BasicMotionPara.Size = New System.Drawing.Size(378, 284)
        Me.BasicMotionPara.TabIndex = 0
        Me.BasicMotionPara.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(20, 214)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(11, 12)
        Me.Label21.TabIndex = 33
        Me.Label21.Text = "B"
        '
        'Label_AxiC1
        '
        Me.Label_AxiC1.AutoSize = True
        Me.Label_AxiC1.Location = New System.Drawing.Point(20, 252)
        Me.Label_AxiC1.Name = "Label_AxiC1"
        Me.Label_AxiC1.Size = New System.Drawing.Size(11, 12)
        Me.Label_AxiC1.TabIndex = 32
        Me.Label_AxiC1.Text = "C"
        '
        'PictureBox7
        '
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox7.Location = New System.Drawing.Point(277, 17)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(1, 270)
        Me.PictureBox7.TabIndex = 1
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Location = New System.Drawing.Point(55, 11)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(1, 270)
        Me.PictureBox6.TabIndex = 1
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Location = New System.Drawing.Point(174, 14)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(1, 270)
        Me.PictureBox5.TabIndex = 1
        Me.PictureBox5.TabStop = False
        '
        'PictureBox40
        '
        Me.PictureBox40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox40.Location = New System.Drawing.Point(1, 200)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(493, 1)
        Me.PictureBox40.TabIndex = 1
        Me.PictureBox40.TabStop = False
        '
        'PictureBox39
        '
        Me.PictureBox39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox39.Location = New System.Drawing.Point(1, 240)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(493, 1)
        Me.PictureBox39.TabIndex = 1
        Me.PictureBox39.TabStop = False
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
        'Acc_C
        '
        Me.Acc_C.Location = New System.Drawing.Point(289, 248)
        Me.Acc_C.Name = "Acc_C"
        Me.Acc_C.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Acc_C.Size = New System.Drawing.Size(75, 21)
        Me.Acc_C.TabIndex = 37
        Me.Acc_C.Text = "1500"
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
        'Acc_B
        '
        Me.Acc_B.Location = New System.Drawing.Point(289, 208)
        Me.Acc_B.Name = "Acc_B"
        Me.Acc_B.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Acc_B.Size = New System.Drawing.Size(75, 21)
        Me.Acc_B.TabIndex = 38
        Me.Acc_B.Text = "1500"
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
        'Speed_C
        '
        Me.Speed_C.Location = New System.Drawing.Point(189, 248)
        Me.Speed_C.Name = "Speed_C"
        Me.Speed_C.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Speed_C.Size = New System.Drawing.Size(75, 21)
        Me.Speed_C.TabIndex = 39
        Me.Speed_C.Text = "3000"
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
        'Speed_B
        '
        Me.Speed_B.Location = New System.Drawing.Point(189, 208)
        Me.Speed_B.Name = "Speed_B"
        Me.Speed_B.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Speed_B.Size = New System.Drawing.Size(75, 21)
        Me.Speed_B.TabIndex = 34
        Me.Speed_B.Text = "3000"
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
        'StartV_B
        '
        Me.StartV_B.Location = New System.Drawing.Point(76, 208)
        Me.StartV_B.Name = "StartV_B"
        Me.StartV_B.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartV_B.Size = New System.Drawing.Size(75, 21)
        Me.StartV_B.TabIndex = 36
        Me.StartV_B.Text = "1000"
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
        'StartV_C
        '
        Me.StartV_C.Location = New System.Drawing.Point(76, 248)
        Me.StartV_C.Name = "StartV_C"
        Me.StartV_C.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartV_C.Size = New System.Drawing.Size(75, 21)
        Me.StartV_C.TabIndex = 35
        Me.StartV_C.Text = "1000"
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
        'Lable_AxiNo1
        '
        Me.Lable_AxiNo1.AutoSize = True
        Me.Lable_AxiNo1.Location = New System.Drawing.Point(20, 24)
        Me.Lable_AxiNo1.Name = "Lable_AxiNo1"
        Me.Lable_AxiNo1.Size = New System.Drawing.Size(29, 12)
        Me.Lable_AxiNo1.TabIndex = 0
        Me.Lable_AxiNo1.Text = "轴号"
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
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TabControl1.Location = New System.Drawing.Point(2, 60)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(870, 342)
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
        Me.TabPage3.Size = New System.Drawing.Size(862, 314)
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
        Me.GroupBox8.Controls.Add(Me.Label30)
        Me.GroupBox8.Controls.Add(Me.PictureBox8)
        Me.GroupBox8.Controls.Add(Me.Label31)
        Me.GroupBox8.Controls.Add(Me.PictureBox59)
        Me.GroupBox8.Controls.Add(Me.PictureBox23)
        Me.GroupBox8.Controls.Add(Me.Speed_C2)
        Me.GroupBox8.Controls.Add(Me.Speed_B2)
        Me.GroupBox8.Controls.Add(Me.PictureBox58)
        Me.GroupBox8.Controls.Add(Me.PictureBox57)
        Me.GroupBox8.Controls.Add(Me.PictureBox24)
        Me.GroupBox8.Controls.Add(Me.Pulse_C2)
        Me.GroupBox8.Controls.Add(Me.PictureBox35)
        Me.GroupBox8.Controls.Add(Me.Pulse_B2)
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
        Me.GroupBox8.Location = New System.Drawing.Point(168, 18)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(282, 261)
        Me.GroupBox8.TabIndex = 5
        Me.GroupBox8.TabStop = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(20, 204)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(11, 12)
        Me.Label30.TabIndex = 9
        Me.Label30.Text = "B"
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
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(20, 234)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(11, 12)
        Me.Label31.TabIndex = 8
        Me.Label31.Text = "C"
        '
        'PictureBox59
        '
        Me.PictureBox59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox59.Location = New System.Drawing.Point(170, 14)
        Me.PictureBox59.Name = "PictureBox59"
        Me.PictureBox59.Size = New System.Drawing.Size(1, 250)
        Me.PictureBox59.TabIndex = 1
        Me.PictureBox59.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox23.Location = New System.Drawing.Point(61, 14)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(1, 250)
        Me.PictureBox23.TabIndex = 1
        Me.PictureBox23.TabStop = False
        '
        'Speed_C2
        '
        Me.Speed_C2.Location = New System.Drawing.Point(189, 230)
        Me.Speed_C2.Name = "Speed_C2"
        Me.Speed_C2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Speed_C2.Size = New System.Drawing.Size(75, 21)
        Me.Speed_C2.TabIndex = 12
        Me.Speed_C2.Text = "3000"
        '
        'Speed_B2
        '
        Me.Speed_B2.Location = New System.Drawing.Point(189, 200)
        Me.Speed_B2.Name = "Speed_B2"
        Me.Speed_B2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Speed_B2.Size = New System.Drawing.Size(75, 21)
        Me.Speed_B2.TabIndex = 13
        Me.Speed_B2.Text = "3000"
        '
        'PictureBox58
        '
        Me.PictureBox58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox58.Location = New System.Drawing.Point(1, 225)
        Me.PictureBox58.Name = "PictureBox58"
        Me.PictureBox58.Size = New System.Drawing.Size(493, 1)
        Me.PictureBox58.TabIndex = 1
        Me.PictureBox58.TabStop = False
        '
        'PictureBox57
        '
        Me.PictureBox57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox57.Location = New System.Drawing.Point(1, 195)
        Me.PictureBox57.Name = "PictureBox57"
        Me.PictureBox57.Size = New System.Drawing.Size(493, 1)
        Me.PictureBox57.TabIndex = 1
        Me.PictureBox57.TabStop = False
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
        'Pulse_C2
        '
        Me.Pulse_C2.Location = New System.Drawing.Point(76, 230)
        Me.Pulse_C2.Name = "Pulse_C2"
        Me.Pulse_C2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pulse_C2.Size = New System.Drawing.Size(75, 21)
        Me.Pulse_C2.TabIndex = 10
        Me.Pulse_C2.Text = "100"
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
        'Pulse_B2
        '
        Me.Pulse_B2.Location = New System.Drawing.Point(76, 200)
        Me.Pulse_B2.Name = "Pulse_B2"
        Me.Pulse_B2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pulse_B2.Size = New System.Drawing.Size(75, 21)
        Me.Pulse_B2.TabIndex = 11
        Me.Pulse_B2.Text = "100"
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
        Me.Speed_A2.Location = New System.Drawing.Point(189, 168)
        Me.Speed_A2.Name = "Speed_A2"
        Me.Speed_A2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Speed_A2.Size = New System.Drawing.Size(75, 21)
        Me.Speed_A2.TabIndex = 1
        Me.Speed_A2.Text = "3000"
        '
        'Speed_Z2
        '
        Me.Speed_Z2.Location = New System.Drawing.Point(189, 133)
        Me.Speed_Z2.Name = "Speed_Z2"
        Me.Speed_Z2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Speed_Z2.Size = New System.Drawing.Size(75, 21)
        Me.Speed_Z2.TabIndex = 1
        Me.Speed_Z2.Text = "3000"
        '
        'Pulse_A2
        '
        Me.Pulse_A2.Location = New System.Drawing.Point(76, 168)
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
        Me.Pulse_Z2.Location = New System.Drawing.Point(76, 133)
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
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.StopHome)
        Me.TabPage7.Controls.Add(Me.StartHome)
        Me.TabPage7.Controls.Add(Me.GroupBox17)
        Me.TabPage7.Controls.Add(Me.GroupBox15)
        Me.TabPage7.Controls.Add(Me.GroupBox11)
        Me.TabPage7.Location = New System.Drawing.Point(4, 24)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(862, 314)
        Me.TabPage7.TabIndex = 7
        Me.TabPage7.Text = "回零"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'StopHome
        '
        Me.StopHome.Location = New System.Drawing.Point(449, 277)
        Me.StopHome.Name = "StopHome"
        Me.StopHome.Size = New System.Drawing.Size(75, 23)
        Me.StopHome.TabIndex = 14
        Me.StopHome.Text = "停止回零"
        Me.StopHome.UseVisualStyleBackColor = True
        '
        'StartHome
        '
        Me.StartHome.Location = New System.Drawing.Point(227, 277)
        Me.StartHome.Name = "StartHome"
    End Sub
End Class
End Namespace
