Namespace Demo
Partial Class MianForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.IN17.Size = New System.Drawing.Size(84, 16)
        Me.IN17.TabIndex = 9
        Me.IN17.Text = "BLMT-/IN17"
        Me.IN17.UseVisualStyleBackColor = True
        '
        'IN20
        '
        Me.IN20.AutoSize = True
        Me.IN20.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN20.Location = New System.Drawing.Point(462, 19)
        Me.IN20.Name = "IN20"
        Me.IN20.Size = New System.Drawing.Size(84, 16)
        Me.IN20.TabIndex = 12
        Me.IN20.Text = "CLMT+/IN20"
        Me.IN20.UseVisualStyleBackColor = True
        '
        'IN16
        '
        Me.IN16.AutoSize = True
        Me.IN16.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN16.Location = New System.Drawing.Point(368, 19)
        Me.IN16.Name = "IN16"
        Me.IN16.Size = New System.Drawing.Size(84, 16)
        Me.IN16.TabIndex = 11
        Me.IN16.Text = "BLMT+/IN16"
        Me.IN16.UseVisualStyleBackColor = True
        '
        'IN31
        '
        Me.IN31.AutoSize = True
        Me.IN31.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN31.Location = New System.Drawing.Point(92, 126)
        Me.IN31.Name = "IN31"
        Me.IN31.Size = New System.Drawing.Size(48, 16)
        Me.IN31.TabIndex = 0
        Me.IN31.Text = "IN31"
        Me.IN31.UseVisualStyleBackColor = True
        '
        'IN43
        '
        Me.IN43.AutoSize = True
        Me.IN43.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN43.Location = New System.Drawing.Point(92, 174)
        Me.IN43.Name = "IN43"
        Me.IN43.Size = New System.Drawing.Size(78, 16)
        Me.IN43.TabIndex = 0
        Me.IN43.Text = "CECB/IN43"
        Me.IN43.UseVisualStyleBackColor = True
        '
        'IN42
        '
        Me.IN42.AutoSize = True
        Me.IN42.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN42.Location = New System.Drawing.Point(4, 174)
        Me.IN42.Name = "IN42"
        Me.IN42.Size = New System.Drawing.Size(78, 16)
        Me.IN42.TabIndex = 0
        Me.IN42.Text = "CECA/IN42"
        Me.IN42.UseVisualStyleBackColor = True
        '
        'IN41
        '
        Me.IN41.AutoSize = True
        Me.IN41.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN41.Location = New System.Drawing.Point(462, 150)
        Me.IN41.Name = "IN41"
        Me.IN41.Size = New System.Drawing.Size(78, 16)
        Me.IN41.TabIndex = 0
        Me.IN41.Text = "BECB/IN41"
        Me.IN41.UseVisualStyleBackColor = True
        '
        'IN40
        '
        Me.IN40.AutoSize = True
        Me.IN40.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN40.Location = New System.Drawing.Point(368, 150)
        Me.IN40.Name = "IN40"
        Me.IN40.Size = New System.Drawing.Size(78, 16)
        Me.IN40.TabIndex = 0
        Me.IN40.Text = "BECA/IN40"
        Me.IN40.UseVisualStyleBackColor = True
        '
        'IN39
        '
        Me.IN39.AutoSize = True
        Me.IN39.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN39.Location = New System.Drawing.Point(279, 150)
        Me.IN39.Name = "IN39"
        Me.IN39.Size = New System.Drawing.Size(78, 16)
        Me.IN39.TabIndex = 0
        Me.IN39.Text = "AECB/IN39"
        Me.IN39.UseVisualStyleBackColor = True
        '
        'IN38
        '
        Me.IN38.AutoSize = True
        Me.IN38.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN38.Location = New System.Drawing.Point(185, 150)
        Me.IN38.Name = "IN38"
        Me.IN38.Size = New System.Drawing.Size(78, 16)
        Me.IN38.TabIndex = 0
        Me.IN38.Text = "AECA/IN38"
        Me.IN38.UseVisualStyleBackColor = True
        '
        'IN37
        '
        Me.IN37.AutoSize = True
        Me.IN37.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN37.Location = New System.Drawing.Point(92, 150)
        Me.IN37.Name = "IN37"
        Me.IN37.Size = New System.Drawing.Size(78, 16)
        Me.IN37.TabIndex = 0
        Me.IN37.Text = "ZECB/IN37"
        Me.IN37.UseVisualStyleBackColor = True
        '
        'IN36
        '
        Me.IN36.AutoSize = True
        Me.IN36.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN36.Location = New System.Drawing.Point(5, 150)
        Me.IN36.Name = "IN36"
        Me.IN36.Size = New System.Drawing.Size(78, 16)
        Me.IN36.TabIndex = 0
        Me.IN36.Text = "ZECA/IN36"
        Me.IN36.UseVisualStyleBackColor = True
        '
        'IN35
        '
        Me.IN35.AutoSize = True
        Me.IN35.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN35.Location = New System.Drawing.Point(462, 129)
        Me.IN35.Name = "IN35"
        Me.IN35.Size = New System.Drawing.Size(78, 16)
        Me.IN35.TabIndex = 0
        Me.IN35.Text = "YECB/IN35"
        Me.IN35.UseVisualStyleBackColor = True
        '
        'IN34
        '
        Me.IN34.AutoSize = True
        Me.IN34.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN34.Location = New System.Drawing.Point(369, 129)
        Me.IN34.Name = "IN34"
        Me.IN34.Size = New System.Drawing.Size(78, 16)
        Me.IN34.TabIndex = 0
        Me.IN34.Text = "YECA/IN34"
        Me.IN34.UseVisualStyleBackColor = True
        '
        'IN27
        '
        Me.IN27.AutoSize = True
        Me.IN27.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN27.Location = New System.Drawing.Point(279, 105)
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
        Me.IN30.Location = New System.Drawing.Point(5, 126)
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
        Me.IN26.Location = New System.Drawing.Point(185, 105)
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
        Me.IN33.Location = New System.Drawing.Point(279, 129)
        Me.IN33.Name = "IN33"
        Me.IN33.Size = New System.Drawing.Size(78, 16)
        Me.IN33.TabIndex = 0
        Me.IN33.Text = "XECB/IN33"
        Me.IN33.UseVisualStyleBackColor = True
        '
        'IN29
        '
        Me.IN29.AutoSize = True
        Me.IN29.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN29.Location = New System.Drawing.Point(462, 105)
        Me.IN29.Name = "IN29"
        Me.IN29.Size = New System.Drawing.Size(48, 16)
        Me.IN29.TabIndex = 0
        Me.IN29.Text = "IN29"
        Me.IN29.UseVisualStyleBackColor = True
        '
        'IN25
        '
        Me.IN25.AutoSize = True
        Me.IN25.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN25.Location = New System.Drawing.Point(92, 105)
        Me.IN25.Name = "IN25"
        Me.IN25.Size = New System.Drawing.Size(48, 16)
        Me.IN25.TabIndex = 0
        Me.IN25.Text = "IN25"
        Me.IN25.UseVisualStyleBackColor = True
        '
        'IN15
        '
        Me.IN15.AutoSize = True
        Me.IN15.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN15.Location = New System.Drawing.Point(279, 83)
        Me.IN15.Name = "IN15"
        Me.IN15.Size = New System.Drawing.Size(90, 16)
        Me.IN15.TabIndex = 0
        Me.IN15.Text = "ASTOP1/IN15"
        Me.IN15.UseVisualStyleBackColor = True
        '
        'IN11
        '
        Me.IN11.AutoSize = True
        Me.IN11.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN11.Location = New System.Drawing.Point(185, 83)
        Me.IN11.Name = "IN11"
        Me.IN11.Size = New System.Drawing.Size(90, 16)
        Me.IN11.TabIndex = 0
        Me.IN11.Text = "ZSTOP1/IN11"
        Me.IN11.UseVisualStyleBackColor = True
        '
        'IN14
        '
        Me.IN14.AutoSize = True
        Me.IN14.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN14.Location = New System.Drawing.Point(279, 62)
        Me.IN14.Name = "IN14"
        Me.IN14.Size = New System.Drawing.Size(90, 16)
        Me.IN14.TabIndex = 0
        Me.IN14.Text = "ASTOP0/IN14"
        Me.IN14.UseVisualStyleBackColor = True
        '
        'IN10
        '
        Me.IN10.AutoSize = True
        Me.IN10.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN10.Location = New System.Drawing.Point(185, 62)
        Me.IN10.Name = "IN10"
        Me.IN10.Size = New System.Drawing.Size(90, 16)
        Me.IN10.TabIndex = 0
        Me.IN10.Text = "ZSTOP0/IN10"
        Me.IN10.UseVisualStyleBackColor = True
        '
        'IN13
        '
        Me.IN13.AutoSize = True
        Me.IN13.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN13.Location = New System.Drawing.Point(279, 41)
        Me.IN13.Name = "IN13"
        Me.IN13.Size = New System.Drawing.Size(84, 16)
        Me.IN13.TabIndex = 0
        Me.IN13.Text = "ALMT+/IN13"
        Me.IN13.UseVisualStyleBackColor = True
        '
        'IN7
        '
        Me.IN7.AutoSize = True
        Me.IN7.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN7.Location = New System.Drawing.Point(92, 83)
        Me.IN7.Name = "IN7"
        Me.IN7.Size = New System.Drawing.Size(84, 16)
        Me.IN7.TabIndex = 0
        Me.IN7.Text = "YSTOP1/IN7"
        Me.IN7.UseVisualStyleBackColor = True
        '
        'IN9
        '
        Me.IN9.AutoSize = True
        Me.IN9.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN9.Location = New System.Drawing.Point(185, 41)
        Me.IN9.Name = "IN9"
        Me.IN9.Size = New System.Drawing.Size(78, 16)
        Me.IN9.TabIndex = 0
        Me.IN9.Text = "ZLMT+/IN9"
        Me.IN9.UseVisualStyleBackColor = True
        '
        'IN12
        '
        Me.IN12.AutoSize = True
        Me.IN12.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN12.Location = New System.Drawing.Point(279, 19)
        Me.IN12.Name = "IN12"
        Me.IN12.Size = New System.Drawing.Size(84, 16)
        Me.IN12.TabIndex = 0
        Me.IN12.Text = "ALMT-/IN12"
        Me.IN12.UseVisualStyleBackColor = True
        '
        'IN6
        '
        Me.IN6.AutoSize = True
        Me.IN6.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN6.Location = New System.Drawing.Point(92, 62)
        Me.IN6.Name = "IN6"
        Me.IN6.Size = New System.Drawing.Size(84, 16)
        Me.IN6.TabIndex = 0
        Me.IN6.Text = "YSTOP0/IN6"
        Me.IN6.UseVisualStyleBackColor = True
        '
        'IN8
        '
        Me.IN8.AutoSize = True
        Me.IN8.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN8.Location = New System.Drawing.Point(185, 19)
        Me.IN8.Name = "IN8"
        Me.IN8.Size = New System.Drawing.Size(78, 16)
        Me.IN8.TabIndex = 0
        Me.IN8.Text = "ZLMT-/IN8"
        Me.IN8.UseVisualStyleBackColor = True
        '
        'IN32
        '
        Me.IN32.AutoSize = True
        Me.IN32.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN32.Location = New System.Drawing.Point(185, 129)
        Me.IN32.Name = "IN32"
        Me.IN32.Size = New System.Drawing.Size(78, 16)
        Me.IN32.TabIndex = 0
        Me.IN32.Text = "XECA/IN32"
        Me.IN32.UseVisualStyleBackColor = True
        '
        'IN5
        '
        Me.IN5.AutoSize = True
        Me.IN5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN5.Location = New System.Drawing.Point(92, 41)
        Me.IN5.Name = "IN5"
        Me.IN5.Size = New System.Drawing.Size(78, 16)
        Me.IN5.TabIndex = 0
        Me.IN5.Text = "YLMT+/IN5"
        Me.IN5.UseVisualStyleBackColor = True
        '
        'IN28
        '
        Me.IN28.AutoSize = True
        Me.IN28.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN28.Location = New System.Drawing.Point(369, 105)
        Me.IN28.Name = "IN28"
        Me.IN28.Size = New System.Drawing.Size(48, 16)
        Me.IN28.TabIndex = 0
        Me.IN28.Text = "IN28"
        Me.IN28.UseVisualStyleBackColor = True
        '
        'IN4
        '
        Me.IN4.AutoSize = True
        Me.IN4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN4.Location = New System.Drawing.Point(92, 19)
        Me.IN4.Name = "IN4"
        Me.IN4.Size = New System.Drawing.Size(78, 16)
        Me.IN4.TabIndex = 0
        Me.IN4.Text = "YLMT-/IN4"
        Me.IN4.UseVisualStyleBackColor = True
        '
        'IN24
        '
        Me.IN24.AutoSize = True
        Me.IN24.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN24.Location = New System.Drawing.Point(5, 105)
        Me.IN24.Name = "IN24"
        Me.IN24.Size = New System.Drawing.Size(48, 16)
        Me.IN24.TabIndex = 0
        Me.IN24.Text = "IN24"
        Me.IN24.UseVisualStyleBackColor = True
        '
        'IN3
        '
        Me.IN3.AutoSize = True
        Me.IN3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IN3.Location = New System.Drawing.Point(5, 83)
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
        Me.IN2.Location = New System.Drawing.Point(5, 62)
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
        Me.IN1.Location = New System.Drawing.Point(5, 41)
        Me.IN1.Name = "IN1"
        Me.IN1.Size = New System.Drawing.Size(78, 16)
        Me.IN1.TabIndex = 0
        Me.IN1.Text = "XLMT-/IN1"
        Me.IN1.UseVisualStyleBackColor = True
        '
        'INO
        '
        Me.INO.AutoSize = True
        Me.INO.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.INO.Location = New System.Drawing.Point(5, 19)
        Me.INO.Name = "INO"
        Me.INO.Size = New System.Drawing.Size(78, 16)
        Me.INO.TabIndex = 0
        Me.INO.Text = "XLMT+/IN0"
        Me.INO.UseVisualStyleBackColor = True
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
        Me.TabPage4.Size = New System.Drawing.Size(862, 314)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "锁存/延时"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.DelatStatus)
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
        'DelatStatus
        '
        Me.DelatStatus.AutoSize = True
        Me.DelatStatus.Location = New System.Drawing.Point(147, 109)
        Me.DelatStatus.Name = "DelatStatus"
        Me.DelatStatus.Size = New System.Drawing.Size(72, 16)
        Me.DelatStatus.TabIndex = 3
        Me.DelatStatus.Text = "延时状态"
        Me.DelatStatus.UseVisualStyleBackColor = True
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
        Me.TabPage5.Controls.Add(Me.GroupBox10)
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
        Me.TabPage5.Size = New System.Drawing.Size(862, 314)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "参数设置"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.HARHIGH)
        Me.GroupBox10.Controls.Add(Me.HARLOW)
        Me.GroupBox10.Location = New System.Drawing.Point(438, 192)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(149, 37)
        Me.GroupBox10.TabIndex = 20
        Me.GroupBox10.TabStop = False
        '
        'HARHIGH
        '
        Me.HARHIGH.AutoSize = True
        Me.HARHIGH.Location = New System.Drawing.Point(67, 15)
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
        Me.HARLOW.Location = New System.Drawing.Point(5, 15)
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
        Me.ENABLE_HAR.Location = New System.Drawing.Point(67, 18)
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
        Me.DISABLE_HAR.Location = New System.Drawing.Point(6, 20)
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
        Me.TabPage2.Controls.Add(Me.BtnChangeV2)
        Me.TabPage2.Controls.Add(Me.BtnStart2)
        Me.TabPage2.Controls.Add(Me.GroupBox7)
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(862, 314)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "复合运动"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'BtnChangeV2
        '
        Me.BtnChangeV2.Location = New System.Drawing.Point(663, 255)
        Me.BtnChangeV2.Name = "BtnChangeV2"
        Me.BtnChangeV2.Size = New System.Drawing.Size(88, 33)
        Me.BtnChangeV2.TabIndex = 4
        Me.BtnChangeV2.Text = "变速"
        Me.BtnChangeV2.UseVisualStyleBackColor = True
        '
        'BtnStart2
        '
        Me.BtnStart2.Location = New System.Drawing.Point(661, 211)
        Me.BtnStart2.Name = "BtnStart2"
        Me.BtnStart2.Size = New System.Drawing.Size(88, 33)
        Me.BtnStart2.TabIndex = 3
        Me.BtnStart2.Text = "启动"
        Me.BtnStart2.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Motion2)
        Me.GroupBox7.Controls.Add(Me.Motion1)
        Me.GroupBox7.Location = New System.Drawing.Point(656, 139)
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
        Me.GroupBox6.Location = New System.Drawing.Point(656, 62)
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
        Me.GroupBox2.Controls.Add(Me.VAcc_C)
        Me.GroupBox2.Controls.Add(Me.VAcc_B)
        Me.GroupBox2.Controls.Add(Me.VAcc_A)
        Me.GroupBox2.Controls.Add(Me.VAcc_Z)
        Me.GroupBox2.Controls.Add(Me.VAcc_Y)
        Me.GroupBox2.Controls.Add(Me.VAcc_X)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.TAccC)
        Me.GroupBox2.Controls.Add(Me.TAccB)
        Me.GroupBox2.Controls.Add(Me.Speed_C1)
        Me.GroupBox2.Controls.Add(Me.Speed_B1)
        Me.GroupBox2.Controls.Add(Me.StartV_C1)
        Me.GroupBox2.Controls.Add(Me.StartV_B1)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.PictureBox34)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.PictureBox25)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.PictureBox26)
        Me.GroupBox2.Controls.Add(Me.PictureBox27)
        Me.GroupBox2.Controls.Add(Me.PictureBox56)
        Me.GroupBox2.Controls.Add(Me.PictureBox52)
        Me.GroupBox2.Controls.Add(Me.PictureBox51)
        Me.GroupBox2.Controls.Add(Me.PictureBox28)
        Me.GroupBox2.Controls.Add(Me.PictureBox53)
        Me.GroupBox2.Controls.Add(Me.PictureBox54)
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
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Location = New System.Drawing.Point(86, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(492, 286)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'VAcc_C
        '
        Me.VAcc_C.Location = New System.Drawing.Point(402, 254)
        Me.VAcc_C.Name = "VAcc_C"
        Me.VAcc_C.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VAcc_C.Size = New System.Drawing.Size(75, 21)
        Me.VAcc_C.TabIndex = 16
        Me.VAcc_C.Text = "500"
        '
        'VAcc_B
        '
        Me.VAcc_B.Location = New System.Drawing.Point(402, 214)
        Me.VAcc_B.Name = "VAcc_B"
        Me.VAcc_B.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VAcc_B.Size = New System.Drawing.Size(75, 21)
        Me.VAcc_B.TabIndex = 16
        Me.VAcc_B.Text = "500"
        '
        'VAcc_A
        '
        Me.VAcc_A.Location = New System.Drawing.Point(402, 167)
        Me.VAcc_A.Name = "VAcc_A"
        Me.VAcc_A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VAcc_A.Size = New System.Drawing.Size(75, 21)
        Me.VAcc_A.TabIndex = 16
        Me.VAcc_A.Text = "500"
        '
        'VAcc_Z
        '
        Me.VAcc_Z.Location = New System.Drawing.Point(402, 131)
        Me.VAcc_Z.Name = "VAcc_Z"
        Me.VAcc_Z.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VAcc_Z.Size = New System.Drawing.Size(75, 21)
        Me.VAcc_Z.TabIndex = 16
        Me.VAcc_Z.Text = "500"
        '
        'VAcc_Y
        '
        Me.VAcc_Y.Location = New System.Drawing.Point(402, 94)
        Me.VAcc_Y.Name = "VAcc_Y"
        Me.VAcc_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VAcc_Y.Size = New System.Drawing.Size(75, 21)
        Me.VAcc_Y.TabIndex = 16
        Me.VAcc_Y.Text = "500"
        '
        'VAcc_X
        '
        Me.VAcc_X.Location = New System.Drawing.Point(402, 57)
        Me.VAcc_X.Name = "VAcc_X"
        Me.VAcc_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VAcc_X.Size = New System.Drawing.Size(75, 21)
        Me.VAcc_X.TabIndex = 16
        Me.VAcc_X.Text = "500"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(20, 217)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(11, 12)
        Me.Label22.TabIndex = 15
        Me.Label22.Text = "B"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(20, 257)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(11, 12)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = "C"
        '
        'TAccC
        '
        Me.TAccC.Location = New System.Drawing.Point(288, 252)
        Me.TAccC.Name = "TAccC"
        Me.TAccC.Size = New System.Drawing.Size(75, 21)
        Me.TAccC.TabIndex = 12
        Me.TAccC.Text = "0.1"
        Me.TAccC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TAccB
        '
        Me.TAccB.Location = New System.Drawing.Point(288, 212)
        Me.TAccB.Name = "TAccB"
        Me.TAccB.Size = New System.Drawing.Size(75, 21)
        Me.TAccB.TabIndex = 13
        Me.TAccB.Text = "0.1"
        Me.TAccB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Speed_C1
        '
        Me.Speed_C1.Location = New System.Drawing.Point(188, 252)
        Me.Speed_C1.Name = "Speed_C1"
        Me.Speed_C1.Size = New System.Drawing.Size(75, 21)
        Me.Speed_C1.TabIndex = 9
        Me.Speed_C1.Text = "2000"
        Me.Speed_C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Speed_B1
        '
        Me.Speed_B1.Location = New System.Drawing.Point(188, 212)
        Me.Speed_B1.Name = "Speed_B1"
        Me.Speed_B1.Size = New System.Drawing.Size(75, 21)
        Me.Speed_B1.TabIndex = 8
        Me.Speed_B1.Text = "2000"
        Me.Speed_B1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StartV_C1
        '
        Me.StartV_C1.Location = New System.Drawing.Point(75, 252)
        Me.StartV_C1.Name = "StartV_C1"
        Me.StartV_C1.Size = New System.Drawing.Size(75, 21)
        Me.StartV_C1.TabIndex = 11
        Me.StartV_C1.Text = "1000"
        Me.StartV_C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StartV_B1
        '
        Me.StartV_B1.Location = New System.Drawing.Point(75, 212)
        Me.StartV_B1.Name = "StartV_B1"
        Me.StartV_B1.Size = New System.Drawing.Size(75, 21)
        Me.StartV_B1.TabIndex = 10
        Me.StartV_B1.Text = "1000"
        Me.StartV_B1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
    End Sub

End Class
End Namespace
