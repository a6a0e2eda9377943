Namespace Demo
Partial Class MianForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'PictureBox43
        '
        Me.PictureBox43.Size = New System.Drawing.Size(1, 275)
        Me.PictureBox43.TabIndex = 1
        Me.PictureBox43.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox15.Location = New System.Drawing.Point(42, 11)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(1, 275)
        Me.PictureBox15.TabIndex = 1
        Me.PictureBox15.TabStop = False
        '
        'LNT2A
        '
        Me.LNT2A.AutoSize = True
        Me.LNT2A.Location = New System.Drawing.Point(439, 174)
        Me.LNT2A.Name = "LNT2A"
        Me.LNT2A.Size = New System.Drawing.Size(15, 14)
        Me.LNT2A.TabIndex = 3
        Me.LNT2A.UseVisualStyleBackColor = True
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
        'LNT2Z
        '
        Me.LNT2Z.AutoSize = True
        Me.LNT2Z.Location = New System.Drawing.Point(439, 134)
        Me.LNT2Z.Name = "LNT2Z"
        Me.LNT2Z.Size = New System.Drawing.Size(15, 14)
        Me.LNT2Z.TabIndex = 3
        Me.LNT2Z.UseVisualStyleBackColor = True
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
        'PictureBox42
        '
        Me.PictureBox42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox42.Location = New System.Drawing.Point(-2, 237)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(700, 1)
        Me.PictureBox42.TabIndex = 1
        Me.PictureBox42.TabStop = False
        '
        'PictureBox41
        '
        Me.PictureBox41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox41.Location = New System.Drawing.Point(-2, 196)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(700, 1)
        Me.PictureBox41.TabIndex = 1
        Me.PictureBox41.TabStop = False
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
        'LNT1A
        '
        Me.LNT1A.AutoSize = True
        Me.LNT1A.Location = New System.Drawing.Point(389, 174)
        Me.LNT1A.Name = "LNT1A"
        Me.LNT1A.Size = New System.Drawing.Size(15, 14)
        Me.LNT1A.TabIndex = 3
        Me.LNT1A.UseVisualStyleBackColor = True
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
        'LNT2Y
        '
        Me.LNT2Y.AutoSize = True
        Me.LNT2Y.Location = New System.Drawing.Point(439, 96)
        Me.LNT2Y.Name = "LNT2Y"
        Me.LNT2Y.Size = New System.Drawing.Size(15, 14)
        Me.LNT2Y.TabIndex = 3
        Me.LNT2Y.UseVisualStyleBackColor = True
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
        'LNT1Z
        '
        Me.LNT1Z.AutoSize = True
        Me.LNT1Z.Location = New System.Drawing.Point(389, 134)
        Me.LNT1Z.Name = "LNT1Z"
        Me.LNT1Z.Size = New System.Drawing.Size(15, 14)
        Me.LNT1Z.TabIndex = 3
        Me.LNT1Z.UseVisualStyleBackColor = True
        '
        'LNT2X
        '
        Me.LNT2X.AutoSize = True
        Me.LNT2X.Location = New System.Drawing.Point(439, 64)
        Me.LNT2X.Name = "LNT2X"
        Me.LNT2X.Size = New System.Drawing.Size(15, 14)
        Me.LNT2X.TabIndex = 3
        Me.LNT2X.UseVisualStyleBackColor = True
        '
        'LNT1Y
        '
        Me.LNT1Y.AutoSize = True
        Me.LNT1Y.Location = New System.Drawing.Point(389, 96)
        Me.LNT1Y.Name = "LNT1Y"
        Me.LNT1Y.Size = New System.Drawing.Size(15, 14)
        Me.LNT1Y.TabIndex = 3
        Me.LNT1Y.UseVisualStyleBackColor = True
        '
        'LNT1X
        '
        Me.LNT1X.AutoSize = True
        Me.LNT1X.Location = New System.Drawing.Point(389, 64)
        Me.LNT1X.Name = "LNT1X"
        Me.LNT1X.Size = New System.Drawing.Size(15, 14)
        Me.LNT1X.TabIndex = 3
        Me.LNT1X.UseVisualStyleBackColor = True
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
        Me.BtnStop.Location = New System.Drawing.Point(661, 548)
        Me.BtnStop.Name = "BtnStop"
        Me.BtnStop.Size = New System.Drawing.Size(87, 26)
        Me.BtnStop.TabIndex = 11
        Me.BtnStop.Text = "立即停止"
        Me.BtnStop.UseVisualStyleBackColor = True
        '
        'BtnDecStop
        '
        Me.BtnDecStop.Location = New System.Drawing.Point(662, 584)
        Me.BtnDecStop.Name = "BtnDecStop"
        Me.BtnDecStop.Size = New System.Drawing.Size(87, 26)
        Me.BtnDecStop.TabIndex = 11
        Me.BtnDecStop.Text = "减速停止"
        Me.BtnDecStop.UseVisualStyleBackColor = True
        '
        'BtnClear
        '
        Me.BtnClear.Location = New System.Drawing.Point(661, 621)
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
        Me.CheckAll.Location = New System.Drawing.Point(34, 685)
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 707)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(876, 22)
        Me.StatusStrip1.TabIndex = 12
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(287, 17)
        Me.ToolStripStatusLabel2.Spring = True
        Me.ToolStripStatusLabel2.Text = "可用控制卡数量："
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(287, 17)
        Me.ToolStripStatusLabel3.Spring = True
        Me.ToolStripStatusLabel3.Text = "库函数版本号："
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(287, 17)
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
        Me.TabPage6.Controls.Add(Me.Label9)
        Me.TabPage6.Controls.Add(Me.GroupBox14)
        Me.TabPage6.Controls.Add(Me.Label8)
        Me.TabPage6.Controls.Add(Me.GroupBox13)
        Me.TabPage6.Location = New System.Drawing.Point(4, 24)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(862, 314)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "IO检测"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(711, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 12)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "输出检测"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Btn_GO)
        Me.GroupBox14.Controls.Add(Me.BtnAllClose)
        Me.GroupBox14.Controls.Add(Me.BtnAllOpen)
        Me.GroupBox14.Controls.Add(Me.OUT11)
        Me.GroupBox14.Controls.Add(Me.Btn_GI)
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
        Me.GroupBox14.Location = New System.Drawing.Point(596, 17)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(258, 273)
        Me.GroupBox14.TabIndex = 3
        Me.GroupBox14.TabStop = False
        '
        'Btn_GO
        '
        Me.Btn_GO.Location = New System.Drawing.Point(151, 238)
        Me.Btn_GO.Name = "Btn_GO"
        Me.Btn_GO.Size = New System.Drawing.Size(88, 24)
        Me.Btn_GO.TabIndex = 1
        Me.Btn_GO.Text = "配置通用输出"
        Me.Btn_GO.UseVisualStyleBackColor = True
        '
        'BtnAllClose
        '
        Me.BtnAllClose.Location = New System.Drawing.Point(151, 203)
        Me.BtnAllClose.Name = "BtnAllClose"
        Me.BtnAllClose.Size = New System.Drawing.Size(82, 24)
        Me.BtnAllClose.TabIndex = 1
        Me.BtnAllClose.Text = "输出全关"
        Me.BtnAllClose.UseVisualStyleBackColor = True
        '
        'BtnAllOpen
        '
        Me.BtnAllOpen.Location = New System.Drawing.Point(39, 203)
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
        Me.OUT11.Location = New System.Drawing.Point(200, 124)
        Me.OUT11.Name = "OUT11"
        Me.OUT11.Size = New System.Drawing.Size(45, 22)
        Me.OUT11.TabIndex = 0
        Me.OUT11.Text = "OUT11"
        Me.OUT11.UseVisualStyleBackColor = False
        '
        'Btn_GI
        '
        Me.Btn_GI.Location = New System.Drawing.Point(39, 238)
        Me.Btn_GI.Name = "Btn_GI"
        Me.Btn_GI.Size = New System.Drawing.Size(90, 24)
        Me.Btn_GI.TabIndex = 1
        Me.Btn_GI.Text = "配置通用输入"
        Me.Btn_GI.UseVisualStyleBackColor = True
        '
        'OUT10
        '
        Me.OUT10.Appearance = System.Windows.Forms.Appearance.Button
        Me.OUT10.AutoSize = True
        Me.OUT10.BackColor = System.Drawing.SystemColors.Control
        Me.OUT10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OUT10.Location = New System.Drawing.Point(141, 124)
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
        Me.OUT15.Location = New System.Drawing.Point(200, 162)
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
        Me.OUT5.Location = New System.Drawing.Point(82, 83)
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
        Me.OUT9.Location = New System.Drawing.Point(82, 124)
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
        Me.OUT14.Location = New System.Drawing.Point(141, 162)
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
        Me.OUT4.Location = New System.Drawing.Point(23, 83)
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
        Me.OUT8.Location = New System.Drawing.Point(23, 124)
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
        Me.OUT13.Location = New System.Drawing.Point(82, 162)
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
        Me.OUT3.Location = New System.Drawing.Point(200, 42)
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
        Me.OUT7.Location = New System.Drawing.Point(200, 83)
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
        Me.OUT12.Location = New System.Drawing.Point(23, 162)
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
        Me.OUT2.Location = New System.Drawing.Point(141, 42)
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
        Me.OUT6.Location = New System.Drawing.Point(141, 83)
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
        Me.OUT1.Location = New System.Drawing.Point(82, 42)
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
        Me.OUT0.Location = New System.Drawing.Point(23, 42)
        Me.OUT0.Name = "OUT0"
        Me.OUT0.Size = New System.Drawing.Size(39, 22)
        Me.OUT0.TabIndex = 0
        Me.OUT0.Text = "OUT0"
        Me.OUT0.UseVisualStyleBackColor = False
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
        Me.GroupBox13.Controls.Add(Me.I15)
        Me.GroupBox13.Controls.Add(Me.I14)
        Me.GroupBox13.Controls.Add(Me.I07)
        Me.GroupBox13.Controls.Add(Me.I13)
        Me.GroupBox13.Controls.Add(Me.I06)
        Me.GroupBox13.Controls.Add(Me.I12)
        Me.GroupBox13.Controls.Add(Me.I05)
        Me.GroupBox13.Controls.Add(Me.I11)
        Me.GroupBox13.Controls.Add(Me.I04)
        Me.GroupBox13.Controls.Add(Me.I10)
        Me.GroupBox13.Controls.Add(Me.I03)
        Me.GroupBox13.Controls.Add(Me.I09)
        Me.GroupBox13.Controls.Add(Me.I02)
        Me.GroupBox13.Controls.Add(Me.I08)
        Me.GroupBox13.Controls.Add(Me.I01)
        Me.GroupBox13.Controls.Add(Me.I00)
        Me.GroupBox13.Controls.Add(Me.O10)
        Me.GroupBox13.Controls.Add(Me.O05)
        Me.GroupBox13.Controls.Add(Me.O15)
        Me.GroupBox13.Controls.Add(Me.O14)
        Me.GroupBox13.Controls.Add(Me.O13)
        Me.GroupBox13.Controls.Add(Me.O09)
        Me.GroupBox13.Controls.Add(Me.O08)
        Me.GroupBox13.Controls.Add(Me.O12)
        Me.GroupBox13.Controls.Add(Me.O04)
        Me.GroupBox13.Controls.Add(Me.O07)
        Me.GroupBox13.Controls.Add(Me.O11)
        Me.GroupBox13.Controls.Add(Me.O03)
        Me.GroupBox13.Controls.Add(Me.O06)
        Me.GroupBox13.Controls.Add(Me.O02)
        Me.GroupBox13.Controls.Add(Me.O00)
        Me.GroupBox13.Controls.Add(Me.O01)
        Me.GroupBox13.Controls.Add(Me.Label24)
        Me.GroupBox13.Controls.Add(Me.PictureBox55)
        Me.GroupBox13.Controls.Add(Me.IN23)
        Me.GroupBox13.Controls.Add(Me.IN19)
        Me.GroupBox13.Controls.Add(Me.IN22)
        Me.GroupBox13.Controls.Add(Me.IN18)
        Me.GroupBox13.Controls.Add(Me.IN21)
        Me.GroupBox13.Controls.Add(Me.IN17)
        Me.GroupBox13.Controls.Add(Me.IN20)
        Me.GroupBox13.Controls.Add(Me.IN16)
        Me.GroupBox13.Controls.Add(Me.IN31)
        Me.GroupBox13.Controls.Add(Me.IN43)
        Me.GroupBox13.Controls.Add(Me.IN42)
        Me.GroupBox13.Controls.Add(Me.IN41)
        Me.GroupBox13.Controls.Add(Me.IN40)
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
        Me.GroupBox13.Controls.Add(Me.IN29)
        Me.GroupBox13.Controls.Add(Me.IN25)
        Me.GroupBox13.Controls.Add(Me.IN15)
        Me.GroupBox13.Controls.Add(Me.IN11)
        Me.GroupBox13.Controls.Add(Me.IN14)
        Me.GroupBox13.Controls.Add(Me.IN10)
        Me.GroupBox13.Controls.Add(Me.IN13)
        Me.GroupBox13.Controls.Add(Me.IN7)
        Me.GroupBox13.Controls.Add(Me.IN9)
        Me.GroupBox13.Controls.Add(Me.IN12)
        Me.GroupBox13.Controls.Add(Me.IN6)
        Me.GroupBox13.Controls.Add(Me.IN8)
        Me.GroupBox13.Controls.Add(Me.IN32)
        Me.GroupBox13.Controls.Add(Me.IN5)
        Me.GroupBox13.Controls.Add(Me.IN28)
        Me.GroupBox13.Controls.Add(Me.IN4)
        Me.GroupBox13.Controls.Add(Me.IN24)
        Me.GroupBox13.Controls.Add(Me.IN3)
        Me.GroupBox13.Controls.Add(Me.IN2)
        Me.GroupBox13.Controls.Add(Me.IN1)
        Me.GroupBox13.Controls.Add(Me.INO)
        Me.GroupBox13.Location = New System.Drawing.Point(33, 15)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(555, 275)
        Me.GroupBox13.TabIndex = 1
        Me.GroupBox13.TabStop = False
        '
        'I15
        '
        Me.I15.AutoSize = True
        Me.I15.Location = New System.Drawing.Point(406, 248)
        Me.I15.Name = "I15"
        Me.I15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I15.Size = New System.Drawing.Size(48, 16)
        Me.I15.TabIndex = 30
        Me.I15.Text = "I/15"
        Me.I15.UseVisualStyleBackColor = True
        Me.I15.Visible = False
        '
        'I14
        '
        Me.I14.AutoSize = True
        Me.I14.Location = New System.Drawing.Point(352, 248)
        Me.I14.Name = "I14"
        Me.I14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I14.Size = New System.Drawing.Size(48, 16)
        Me.I14.TabIndex = 31
        Me.I14.Text = "I/14"
        Me.I14.UseVisualStyleBackColor = True
        Me.I14.Visible = False
        '
        'I07
        '
        Me.I07.AutoSize = True
        Me.I07.Location = New System.Drawing.Point(406, 220)
        Me.I07.Name = "I07"
        Me.I07.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I07.Size = New System.Drawing.Size(48, 16)
        Me.I07.TabIndex = 28
        Me.I07.Text = "I/07"
        Me.I07.UseVisualStyleBackColor = True
        Me.I07.Visible = False
        '
        'I13
        '
        Me.I13.AutoSize = True
        Me.I13.Location = New System.Drawing.Point(298, 248)
        Me.I13.Name = "I13"
        Me.I13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I13.Size = New System.Drawing.Size(48, 16)
        Me.I13.TabIndex = 29
        Me.I13.Text = "I/13"
        Me.I13.UseVisualStyleBackColor = True
        Me.I13.Visible = False
        '
        'I06
        '
        Me.I06.AutoSize = True
        Me.I06.Location = New System.Drawing.Point(352, 220)
        Me.I06.Name = "I06"
        Me.I06.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I06.Size = New System.Drawing.Size(48, 16)
        Me.I06.TabIndex = 34
        Me.I06.Text = "I/06"
        Me.I06.UseVisualStyleBackColor = True
        Me.I06.Visible = False
        '
        'I12
        '
        Me.I12.AutoSize = True
        Me.I12.Location = New System.Drawing.Point(239, 248)
        Me.I12.Name = "I12"
        Me.I12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I12.Size = New System.Drawing.Size(48, 16)
        Me.I12.TabIndex = 35
        Me.I12.Text = "I/12"
        Me.I12.UseVisualStyleBackColor = True
        Me.I12.Visible = False
        '
        'I05
        '
        Me.I05.AutoSize = True
        Me.I05.Location = New System.Drawing.Point(298, 220)
        Me.I05.Name = "I05"
        Me.I05.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I05.Size = New System.Drawing.Size(48, 16)
        Me.I05.TabIndex = 32
        Me.I05.Text = "I/05"
        Me.I05.UseVisualStyleBackColor = True
        Me.I05.Visible = False
        '
        'I11
        '
        Me.I11.AutoSize = True
        Me.I11.Location = New System.Drawing.Point(181, 248)
        Me.I11.Name = "I11"
        Me.I11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I11.Size = New System.Drawing.Size(48, 16)
        Me.I11.TabIndex = 33
        Me.I11.Text = "I/11"
        Me.I11.UseVisualStyleBackColor = True
        Me.I11.Visible = False
        '
        'I04
        '
        Me.I04.AutoSize = True
        Me.I04.Location = New System.Drawing.Point(239, 220)
        Me.I04.Name = "I04"
        Me.I04.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I04.Size = New System.Drawing.Size(48, 16)
        Me.I04.TabIndex = 22
        Me.I04.Text = "I/04"
        Me.I04.UseVisualStyleBackColor = True
        Me.I04.Visible = False
        '
        'I10
        '
        Me.I10.AutoSize = True
        Me.I10.Location = New System.Drawing.Point(123, 248)
        Me.I10.Name = "I10"
        Me.I10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I10.Size = New System.Drawing.Size(48, 16)
        Me.I10.TabIndex = 23
        Me.I10.Text = "I/10"
        Me.I10.UseVisualStyleBackColor = True
        Me.I10.Visible = False
        '
        'I03
        '
        Me.I03.AutoSize = True
        Me.I03.Location = New System.Drawing.Point(181, 220)
        Me.I03.Name = "I03"
        Me.I03.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I03.Size = New System.Drawing.Size(48, 16)
        Me.I03.TabIndex = 20
        Me.I03.Text = "I/03"
        Me.I03.UseVisualStyleBackColor = True
        Me.I03.Visible = False
        '
        'I09
        '
        Me.I09.AutoSize = True
        Me.I09.Location = New System.Drawing.Point(69, 248)
        Me.I09.Name = "I09"
        Me.I09.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I09.Size = New System.Drawing.Size(48, 16)
        Me.I09.TabIndex = 21
        Me.I09.Text = "I/09"
        Me.I09.UseVisualStyleBackColor = True
        Me.I09.Visible = False
        '
        'I02
        '
        Me.I02.AutoSize = True
        Me.I02.Location = New System.Drawing.Point(123, 220)
        Me.I02.Name = "I02"
        Me.I02.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I02.Size = New System.Drawing.Size(48, 16)
        Me.I02.TabIndex = 26
        Me.I02.Text = "I/02"
        Me.I02.UseVisualStyleBackColor = True
        Me.I02.Visible = False
        '
        'I08
        '
        Me.I08.AutoSize = True
        Me.I08.Location = New System.Drawing.Point(12, 248)
        Me.I08.Name = "I08"
        Me.I08.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I08.Size = New System.Drawing.Size(48, 16)
        Me.I08.TabIndex = 27
        Me.I08.Text = "I/08"
        Me.I08.UseVisualStyleBackColor = True
        Me.I08.Visible = False
        '
        'I01
        '
        Me.I01.AutoSize = True
        Me.I01.Location = New System.Drawing.Point(69, 220)
        Me.I01.Name = "I01"
        Me.I01.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I01.Size = New System.Drawing.Size(48, 16)
        Me.I01.TabIndex = 24
        Me.I01.Text = "I/01"
        Me.I01.UseVisualStyleBackColor = True
        Me.I01.Visible = False
        '
        'I00
        '
        Me.I00.AutoSize = True
        Me.I00.Location = New System.Drawing.Point(12, 220)
        Me.I00.Name = "I00"
        Me.I00.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.I00.Size = New System.Drawing.Size(48, 16)
        Me.I00.TabIndex = 25
        Me.I00.Text = "I/00"
        Me.I00.UseVisualStyleBackColor = True
        Me.I00.Visible = False
        '
        'O10
        '
        Me.O10.Appearance = System.Windows.Forms.Appearance.Button
        Me.O10.AutoSize = True
        Me.O10.Location = New System.Drawing.Point(125, 244)
        Me.O10.Name = "O10"
        Me.O10.Size = New System.Drawing.Size(39, 22)
        Me.O10.TabIndex = 19
        Me.O10.Text = "O/10"
        Me.O10.UseVisualStyleBackColor = True
        '
        'O05
        '
        Me.O05.Appearance = System.Windows.Forms.Appearance.Button
        Me.O05.AutoSize = True
        Me.O05.Location = New System.Drawing.Point(293, 216)
        Me.O05.Name = "O05"
        Me.O05.Size = New System.Drawing.Size(39, 22)
        Me.O05.TabIndex = 19
        Me.O05.Text = "O/05"
        Me.O05.UseVisualStyleBackColor = True
        '
        'O15
        '
        Me.O15.Appearance = System.Windows.Forms.Appearance.Button
        Me.O15.AutoSize = True
        Me.O15.Location = New System.Drawing.Point(405, 244)
        Me.O15.Name = "O15"
        Me.O15.Size = New System.Drawing.Size(39, 22)
        Me.O15.TabIndex = 19
        Me.O15.Text = "O/15"
        Me.O15.UseVisualStyleBackColor = True
        '
        'O14
        '
        Me.O14.Appearance = System.Windows.Forms.Appearance.Button
        Me.O14.AutoSize = True
        Me.O14.Location = New System.Drawing.Point(349, 244)
        Me.O14.Name = "O14"
        Me.O14.Size = New System.Drawing.Size(39, 22)
        Me.O14.TabIndex = 19
        Me.O14.Text = "O/14"
        Me.O14.UseVisualStyleBackColor = True
        '
        'O13
        '
        Me.O13.Appearance = System.Windows.Forms.Appearance.Button
        Me.O13.AutoSize = True
        Me.O13.Location = New System.Drawing.Point(293, 244)
        Me.O13.Name = "O13"
        Me.O13.Size = New System.Drawing.Size(39, 22)
        Me.O13.TabIndex = 19
        Me.O13.Text = "O/13"
        Me.O13.UseVisualStyleBackColor = True
        '
        'O09
        '
        Me.O09.Appearance = System.Windows.Forms.Appearance.Button
        Me.O09.AutoSize = True
        Me.O09.Location = New System.Drawing.Point(70, 244)
        Me.O09.Name = "O09"
        Me.O09.Size = New System.Drawing.Size(39, 22)
        Me.O09.TabIndex = 19
        Me.O09.Text = "O/09"
        Me.O09.UseVisualStyleBackColor = True
        '
        'O08
        '
        Me.O08.Appearance = System.Windows.Forms.Appearance.Button
        Me.O08.AutoSize = True
        Me.O08.Location = New System.Drawing.Point(13, 244)
        Me.O08.Name = "O08"
        Me.O08.Size = New System.Drawing.Size(39, 22)
        Me.O08.TabIndex = 19
        Me.O08.Text = "O/08"
        Me.O08.UseVisualStyleBackColor = True
        '
        'O12
        '
        Me.O12.Appearance = System.Windows.Forms.Appearance.Button
        Me.O12.AutoSize = True
        Me.O12.Location = New System.Drawing.Point(237, 244)
        Me.O12.Name = "O12"
        Me.O12.Size = New System.Drawing.Size(39, 22)
        Me.O12.TabIndex = 19
        Me.O12.Text = "O/12"
        Me.O12.UseVisualStyleBackColor = True
        '
        'O04
        '
        Me.O04.Appearance = System.Windows.Forms.Appearance.Button
        Me.O04.AutoSize = True
        Me.O04.Location = New System.Drawing.Point(237, 216)
        Me.O04.Name = "O04"
        Me.O04.Size = New System.Drawing.Size(39, 22)
        Me.O04.TabIndex = 19
        Me.O04.Text = "O/04"
        Me.O04.UseVisualStyleBackColor = True
        '
        'O07
        '
        Me.O07.Appearance = System.Windows.Forms.Appearance.Button
        Me.O07.AutoSize = True
        Me.O07.Location = New System.Drawing.Point(405, 216)
        Me.O07.Name = "O07"
        Me.O07.Size = New System.Drawing.Size(39, 22)
        Me.O07.TabIndex = 19
        Me.O07.Text = "O/07"
        Me.O07.UseVisualStyleBackColor = True
        '
        'O11
        '
        Me.O11.Appearance = System.Windows.Forms.Appearance.Button
        Me.O11.AutoSize = True
        Me.O11.Location = New System.Drawing.Point(181, 244)
        Me.O11.Name = "O11"
        Me.O11.Size = New System.Drawing.Size(39, 22)
        Me.O11.TabIndex = 19
        Me.O11.Text = "O/11"
        Me.O11.UseVisualStyleBackColor = True
        '
        'O03
        '
        Me.O03.Appearance = System.Windows.Forms.Appearance.Button
        Me.O03.AutoSize = True
        Me.O03.Location = New System.Drawing.Point(181, 216)
        Me.O03.Name = "O03"
        Me.O03.Size = New System.Drawing.Size(39, 22)
        Me.O03.TabIndex = 19
        Me.O03.Text = "O/03"
        Me.O03.UseVisualStyleBackColor = True
        '
        'O06
        '
        Me.O06.Appearance = System.Windows.Forms.Appearance.Button
        Me.O06.AutoSize = True
        Me.O06.Location = New System.Drawing.Point(349, 214)
        Me.O06.Name = "O06"
        Me.O06.Size = New System.Drawing.Size(39, 22)
        Me.O06.TabIndex = 19
        Me.O06.Text = "O/06"
        Me.O06.UseVisualStyleBackColor = True
        '
        'O02
        '
        Me.O02.Appearance = System.Windows.Forms.Appearance.Button
        Me.O02.AutoSize = True
        Me.O02.Location = New System.Drawing.Point(125, 216)
        Me.O02.Name = "O02"
        Me.O02.Size = New System.Drawing.Size(39, 22)
        Me.O02.TabIndex = 19
        Me.O02.Text = "O/02"
        Me.O02.UseVisualStyleBackColor = True
        '
        'O00
        '
        Me.O00.Appearance = System.Windows.Forms.Appearance.Button
        Me.O00.AutoSize = True
        Me.O00.Location = New System.Drawing.Point(13, 216)
        Me.O00.Name = "O00"
        Me.O00.Size = New System.Drawing.Size(39, 22)
        Me.O00.TabIndex = 19
        Me.O00.Text = "O/00"
        Me.O00.UseVisualStyleBackColor = True
        '
        'O01
        '
        Me.O01.Appearance = System.Windows.Forms.Appearance.Button
        Me.O01.AutoSize = True
        Me.O01.Location = New System.Drawing.Point(69, 216)
        Me.O01.Name = "O01"
        Me.O01.Size = New System.Drawing.Size(39, 22)
        Me.O01.TabIndex = 19
        Me.O01.Text = "O/01"
        Me.O01.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(13, 201)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(149, 12)
        Me.Label24.TabIndex = 18
        Me.Label24.Text = "可配置通用输入输出信号："
        '
        'PictureBox55
        '
        Me.PictureBox55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox55.Location = New System.Drawing.Point(4, 194)
        Me.PictureBox55.Name = "PictureBox55"
        Me.PictureBox55.Size = New System.Drawing.Size(539, 1)
        Me.PictureBox55.TabIndex = 17
        Me.PictureBox55.TabStop = False
        '
        'IN23
        '
        Me.IN23.AutoSize = True
        Me.IN23.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN23.Location = New System.Drawing.Point(462, 83)
        Me.IN23.Name = "IN23"
        Me.IN23.Size = New System.Drawing.Size(90, 16)
        Me.IN23.TabIndex = 14
        Me.IN23.Text = "CSTOP1/IN23"
        Me.IN23.UseVisualStyleBackColor = True
        '
        'IN19
        '
        Me.IN19.AutoSize = True
        Me.IN19.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN19.Location = New System.Drawing.Point(368, 83)
        Me.IN19.Name = "IN19"
        Me.IN19.Size = New System.Drawing.Size(90, 16)
        Me.IN19.TabIndex = 13
        Me.IN19.Text = "BSTOP1/IN19"
        Me.IN19.UseVisualStyleBackColor = True
        '
        'IN22
        '
        Me.IN22.AutoSize = True
        Me.IN22.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN22.Location = New System.Drawing.Point(462, 62)
        Me.IN22.Name = "IN22"
        Me.IN22.Size = New System.Drawing.Size(90, 16)
        Me.IN22.TabIndex = 16
        Me.IN22.Text = "CSTOP0/IN22"
        Me.IN22.UseVisualStyleBackColor = True
        '
        'IN18
        '
        Me.IN18.AutoSize = True
        Me.IN18.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN18.Location = New System.Drawing.Point(368, 62)
        Me.IN18.Name = "IN18"
        Me.IN18.Size = New System.Drawing.Size(90, 16)
        Me.IN18.TabIndex = 15
        Me.IN18.Text = "BSTOP0/IN18"
        Me.IN18.UseVisualStyleBackColor = True
        '
        'IN21
        '
        Me.IN21.AutoSize = True
        Me.IN21.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN21.Location = New System.Drawing.Point(462, 41)
        Me.IN21.Name = "IN21"
        Me.IN21.Size = New System.Drawing.Size(84, 16)
        Me.IN21.TabIndex = 10
        Me.IN21.Text = "CLMT-/IN21"
        Me.IN21.UseVisualStyleBackColor = True
        '
        'IN17
        '
        Me.IN17.AutoSize = True
        Me.IN17.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN17.Location = New System.Drawing.Point(368, 41)
        Me.IN17.Name = "IN17"
    End Sub

End Class
End Namespace
