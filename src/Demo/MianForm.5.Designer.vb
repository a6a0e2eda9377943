Namespace Demo
Partial Class MianForm
    Inherits System.Windows.Forms.Form

    'NOTE: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.StartHome.Size = New System.Drawing.Size(75, 23)
        Me.StartHome.TabIndex = 13
        Me.StartHome.Text = "启动回零"
        Me.StartHome.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.HomeAcc)
        Me.GroupBox17.Controls.Add(Me.Label42)
        Me.GroupBox17.Controls.Add(Me.HomeZSpeed)
        Me.GroupBox17.Controls.Add(Me.HomeSpeed)
        Me.GroupBox17.Controls.Add(Me.HomeSearchv)
        Me.GroupBox17.Controls.Add(Me.HomeStartv)
        Me.GroupBox17.Controls.Add(Me.Label43)
        Me.GroupBox17.Controls.Add(Me.Label44)
        Me.GroupBox17.Controls.Add(Me.Label45)
        Me.GroupBox17.Controls.Add(Me.Label46)
        Me.GroupBox17.Location = New System.Drawing.Point(6, 199)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox17.Size = New System.Drawing.Size(710, 62)
        Me.GroupBox17.TabIndex = 12
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "回零速度设置"
        '
        'HomeAcc
        '
        Me.HomeAcc.Location = New System.Drawing.Point(641, 25)
        Me.HomeAcc.Name = "HomeAcc"
        Me.HomeAcc.Size = New System.Drawing.Size(61, 21)
        Me.HomeAcc.TabIndex = 9
        Me.HomeAcc.Text = "100"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(582, 28)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(53, 12)
        Me.Label42.TabIndex = 8
        Me.Label42.Text = "加速度："
        '
        'HomeZSpeed
        '
        Me.HomeZSpeed.Location = New System.Drawing.Point(495, 25)
        Me.HomeZSpeed.Name = "HomeZSpeed"
        Me.HomeZSpeed.Size = New System.Drawing.Size(58, 21)
        Me.HomeZSpeed.TabIndex = 7
        Me.HomeZSpeed.Text = "500"
        '
        'HomeSpeed
        '
        Me.HomeSpeed.Location = New System.Drawing.Point(348, 25)
        Me.HomeSpeed.Name = "HomeSpeed"
        Me.HomeSpeed.Size = New System.Drawing.Size(58, 21)
        Me.HomeSpeed.TabIndex = 6
        Me.HomeSpeed.Text = "500"
        '
        'HomeSearchv
        '
        Me.HomeSearchv.Location = New System.Drawing.Point(204, 25)
        Me.HomeSearchv.Name = "HomeSearchv"
        Me.HomeSearchv.Size = New System.Drawing.Size(58, 21)
        Me.HomeSearchv.TabIndex = 5
        Me.HomeSearchv.Text = "1000"
        '
        'HomeStartv
        '
        Me.HomeStartv.Location = New System.Drawing.Point(60, 25)
        Me.HomeStartv.Name = "HomeStartv"
        Me.HomeStartv.Size = New System.Drawing.Size(58, 21)
        Me.HomeStartv.TabIndex = 4
        Me.HomeStartv.Text = "100"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(436, 28)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(59, 12)
        Me.Label43.TabIndex = 3
        Me.Label43.Text = "Z相速度："
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(277, 28)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(65, 12)
        Me.Label44.TabIndex = 2
        Me.Label44.Text = "反向慢速："
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(133, 28)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(65, 12)
        Me.Label45.TabIndex = 1
        Me.Label45.Text = "搜索速度："
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(8, 28)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(53, 12)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "初速度："
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.HomeStatusA)
        Me.GroupBox15.Controls.Add(Me.HomeStatusZ)
        Me.GroupBox15.Controls.Add(Me.HomeStatusY)
        Me.GroupBox15.Controls.Add(Me.HomeStatusX)
        Me.GroupBox15.Controls.Add(Me.Label38)
        Me.GroupBox15.Controls.Add(Me.Label39)
        Me.GroupBox15.Controls.Add(Me.Label40)
        Me.GroupBox15.Controls.Add(Me.Label41)
        Me.GroupBox15.Location = New System.Drawing.Point(587, 13)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox15.Size = New System.Drawing.Size(182, 155)
        Me.GroupBox15.TabIndex = 11
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "回零状态"
        '
        'HomeStatusA
        '
        Me.HomeStatusA.Location = New System.Drawing.Point(48, 118)
        Me.HomeStatusA.Name = "HomeStatusA"
        Me.HomeStatusA.Size = New System.Drawing.Size(100, 21)
        Me.HomeStatusA.TabIndex = 7
        '
        'HomeStatusZ
        '
        Me.HomeStatusZ.Location = New System.Drawing.Point(48, 88)
        Me.HomeStatusZ.Name = "HomeStatusZ"
        Me.HomeStatusZ.Size = New System.Drawing.Size(100, 21)
        Me.HomeStatusZ.TabIndex = 6
        '
        'HomeStatusY
        '
        Me.HomeStatusY.Location = New System.Drawing.Point(48, 56)
        Me.HomeStatusY.Name = "HomeStatusY"
        Me.HomeStatusY.Size = New System.Drawing.Size(100, 21)
        Me.HomeStatusY.TabIndex = 5
        '
        'HomeStatusX
        '
        Me.HomeStatusX.Location = New System.Drawing.Point(48, 24)
        Me.HomeStatusX.Name = "HomeStatusX"
        Me.HomeStatusX.Size = New System.Drawing.Size(100, 21)
        Me.HomeStatusX.TabIndex = 4
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(6, 121)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(35, 12)
        Me.Label38.TabIndex = 3
        Me.Label38.Text = "A轴："
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(6, 91)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(35, 12)
        Me.Label39.TabIndex = 2
        Me.Label39.Text = "Z轴："
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(6, 61)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(35, 12)
        Me.Label40.TabIndex = 1
        Me.Label40.Text = "Y轴："
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(6, 28)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(35, 12)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "X轴："
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label47)
        Me.GroupBox11.Controls.Add(Me.HomeOffset)
        Me.GroupBox11.Controls.Add(Me.label32)
        Me.GroupBox11.Controls.Add(Me.HomeZRange)
        Me.GroupBox11.Controls.Add(Me.label33)
        Me.GroupBox11.Controls.Add(Me.HomeBRange)
        Me.GroupBox11.Controls.Add(Me.label34)
        Me.GroupBox11.Controls.Add(Me.panel25)
        Me.GroupBox11.Controls.Add(Me.panel26)
        Me.GroupBox11.Controls.Add(Me.label35)
        Me.GroupBox11.Controls.Add(Me.panel27)
        Me.GroupBox11.Controls.Add(Me.label36)
        Me.GroupBox11.Controls.Add(Me.label37)
        Me.GroupBox11.Controls.Add(Me.panel28)
        Me.GroupBox11.Controls.Add(Me.GroupBox12)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox11.Size = New System.Drawing.Size(519, 190)
        Me.GroupBox11.TabIndex = 7
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "回零模式设置"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(312, 61)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(35, 12)
        Me.Label47.TabIndex = 15
        Me.Label47.Text = "stop1"
        '
        'HomeOffset
        '
        Me.HomeOffset.Location = New System.Drawing.Point(414, 160)
        Me.HomeOffset.Name = "HomeOffset"
        Me.HomeOffset.Size = New System.Drawing.Size(79, 21)
        Me.HomeOffset.TabIndex = 14
        Me.HomeOffset.Text = "0"
        '
        'label32
        '
        Me.label32.AutoSize = True
        Me.label32.Location = New System.Drawing.Point(354, 163)
        Me.label32.Name = "label32"
        Me.label32.Size = New System.Drawing.Size(65, 12)
        Me.label32.TabIndex = 13
        Me.label32.Text = "原点偏移："
        '
        'HomeZRange
        '
        Me.HomeZRange.Location = New System.Drawing.Point(258, 160)
        Me.HomeZRange.Name = "HomeZRange"
        Me.HomeZRange.Size = New System.Drawing.Size(68, 21)
        Me.HomeZRange.TabIndex = 12
        Me.HomeZRange.Text = "1000"
        '
        'label33
        '
        Me.label33.AutoSize = True
        Me.label33.Location = New System.Drawing.Point(198, 163)
        Me.label33.Name = "label33"
        Me.label33.Size = New System.Drawing.Size(59, 12)
        Me.label33.TabIndex = 11
        Me.label33.Text = "Z相范围："
        '
        'HomeBRange
        '
        Me.HomeBRange.Location = New System.Drawing.Point(96, 160)
        Me.HomeBRange.Name = "HomeBRange"
        Me.HomeBRange.Size = New System.Drawing.Size(71, 21)
        Me.HomeBRange.TabIndex = 10
        Me.HomeBRange.Text = "2000"
        '
        'label34
        '
        Me.label34.AutoSize = True
        Me.label34.Location = New System.Drawing.Point(22, 164)
        Me.label34.Name = "label34"
        Me.label34.Size = New System.Drawing.Size(65, 12)
        Me.label34.TabIndex = 9
        Me.label34.Text = "原点范围："
        '
        'panel25
        '
        Me.panel25.Controls.Add(Me.HStop1No)
        Me.panel25.Controls.Add(Me.HStop1High)
        Me.panel25.Controls.Add(Me.HStop1Low)
        Me.panel25.Location = New System.Drawing.Point(297, 79)
        Me.panel25.Name = "panel25"
        Me.panel25.Size = New System.Drawing.Size(71, 60)
        Me.panel25.TabIndex = 8
        '
        'HStop1No
        '
        Me.HStop1No.AutoSize = True
        Me.HStop1No.Checked = True
        Me.HStop1No.Location = New System.Drawing.Point(6, 39)
        Me.HStop1No.Name = "HStop1No"
        Me.HStop1No.Size = New System.Drawing.Size(47, 16)
        Me.HStop1No.TabIndex = 4
        Me.HStop1No.TabStop = True
        Me.HStop1No.Text = "无效"
        Me.HStop1No.UseVisualStyleBackColor = True
        '
        'HStop1High
        '
        Me.HStop1High.AutoSize = True
        Me.HStop1High.Location = New System.Drawing.Point(6, 21)
        Me.HStop1High.Name = "HStop1High"
        Me.HStop1High.Size = New System.Drawing.Size(59, 16)
        Me.HStop1High.TabIndex = 3
        Me.HStop1High.Text = "高电平"
        Me.HStop1High.UseVisualStyleBackColor = True
        '
        'HStop1Low
        '
        Me.HStop1Low.AutoSize = True
        Me.HStop1Low.Location = New System.Drawing.Point(6, 4)
        Me.HStop1Low.Name = "HStop1Low"
        Me.HStop1Low.Size = New System.Drawing.Size(59, 16)
        Me.HStop1Low.TabIndex = 2
        Me.HStop1Low.Text = "低电平"
        Me.HStop1Low.UseVisualStyleBackColor = True
        '
        'panel26
        '
        Me.panel26.Controls.Add(Me.HLimitHigh)
        Me.panel26.Controls.Add(Me.HLimitLow)
        Me.panel26.Location = New System.Drawing.Point(417, 79)
        Me.panel26.Name = "panel26"
        Me.panel26.Size = New System.Drawing.Size(73, 54)
        Me.panel26.TabIndex = 6
        '
        'HLimitHigh
        '
        Me.HLimitHigh.AutoSize = True
        Me.HLimitHigh.Location = New System.Drawing.Point(9, 31)
        Me.HLimitHigh.Name = "HLimitHigh"
        Me.HLimitHigh.Size = New System.Drawing.Size(59, 16)
        Me.HLimitHigh.TabIndex = 3
        Me.HLimitHigh.Text = "高电平"
        Me.HLimitHigh.UseVisualStyleBackColor = True
        '
        'HLimitLow
        '
        Me.HLimitLow.AutoSize = True
        Me.HLimitLow.Checked = True
        Me.HLimitLow.Location = New System.Drawing.Point(9, 8)
        Me.HLimitLow.Name = "HLimitLow"
        Me.HLimitLow.Size = New System.Drawing.Size(59, 16)
        Me.HLimitLow.TabIndex = 2
        Me.HLimitLow.TabStop = True
        Me.HLimitLow.Text = "低电平"
        Me.HLimitLow.UseVisualStyleBackColor = True
        '
        'label35
        '
        Me.label35.AutoSize = True
        Me.label35.Location = New System.Drawing.Point(425, 61)
        Me.label35.Name = "label35"
        Me.label35.Size = New System.Drawing.Size(53, 12)
        Me.label35.TabIndex = 5
        Me.label35.Text = "限位信号"
        '
        'panel27
        '
        Me.panel27.Controls.Add(Me.HStop0High)
        Me.panel27.Controls.Add(Me.HStop0Low)
        Me.panel27.Location = New System.Drawing.Point(181, 79)
        Me.panel27.Name = "panel27"
        Me.panel27.Size = New System.Drawing.Size(65, 54)
        Me.panel27.TabIndex = 4
        '
        'HStop0High
        '
        Me.HStop0High.AutoSize = True
        Me.HStop0High.Location = New System.Drawing.Point(4, 27)
        Me.HStop0High.Name = "HStop0High"
        Me.HStop0High.Size = New System.Drawing.Size(59, 16)
        Me.HStop0High.TabIndex = 1
        Me.HStop0High.Text = "高电平"
        Me.HStop0High.UseVisualStyleBackColor = True
        '
        'HStop0Low
        '
        Me.HStop0Low.AutoSize = True
        Me.HStop0Low.Checked = True
        Me.HStop0Low.Location = New System.Drawing.Point(4, 4)
        Me.HStop0Low.Name = "HStop0Low"
        Me.HStop0Low.Size = New System.Drawing.Size(59, 16)
        Me.HStop0Low.TabIndex = 0
        Me.HStop0Low.TabStop = True
        Me.HStop0Low.Text = "低电平"
        Me.HStop0Low.UseVisualStyleBackColor = True
        '
        'label36
        '
        Me.label36.AutoSize = True
        Me.label36.Location = New System.Drawing.Point(183, 61)
        Me.label36.Name = "label36"
        Me.label36.Size = New System.Drawing.Size(35, 12)
        Me.label36.TabIndex = 3
        Me.label36.Text = "stop0"
        '
        'label37
        '
        Me.label37.AutoSize = True
        Me.label37.Location = New System.Drawing.Point(58, 61)
        Me.label37.Name = "label37"
        Me.label37.Size = New System.Drawing.Size(53, 12)
        Me.label37.TabIndex = 2
        Me.label37.Text = "回零方向"
        '
        'panel28
        '
        Me.panel28.Controls.Add(Me.HDirP)
        Me.panel28.Controls.Add(Me.HDirN)
        Me.panel28.Location = New System.Drawing.Point(57, 79)
        Me.panel28.Name = "panel28"
        Me.panel28.Size = New System.Drawing.Size(62, 54)
        Me.panel28.TabIndex = 1
        '
        'HDirP
        '
        Me.HDirP.AutoSize = True
        Me.HDirP.Location = New System.Drawing.Point(4, 27)
        Me.HDirP.Name = "HDirP"
        Me.HDirP.Size = New System.Drawing.Size(47, 16)
        Me.HDirP.TabIndex = 1
        Me.HDirP.Text = "正向"
        Me.HDirP.UseVisualStyleBackColor = True
        '
        'HDirN
        '
        Me.HDirN.AutoSize = True
        Me.HDirN.Checked = True
        Me.HDirN.Location = New System.Drawing.Point(3, 4)
        Me.HDirN.Name = "HDirN"
        Me.HDirN.Size = New System.Drawing.Size(47, 16)
        Me.HDirN.TabIndex = 0
        Me.HDirN.TabStop = True
        Me.HDirN.Text = "负向"
        Me.HDirN.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.HomeCheckA)
        Me.GroupBox12.Controls.Add(Me.HomeCheckZ)
        Me.GroupBox12.Controls.Add(Me.HomeCheckY)
        Me.GroupBox12.Controls.Add(Me.HomeCheckX)
        Me.GroupBox12.Location = New System.Drawing.Point(75, 10)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(403, 36)
        Me.GroupBox12.TabIndex = 0
        Me.GroupBox12.TabStop = False
        '
        'HomeCheckA
        '
        Me.HomeCheckA.AutoSize = True
        Me.HomeCheckA.Location = New System.Drawing.Point(335, 14)
        Me.HomeCheckA.Name = "HomeCheckA"
        Me.HomeCheckA.Size = New System.Drawing.Size(42, 16)
        Me.HomeCheckA.TabIndex = 3
        Me.HomeCheckA.Text = "A轴"
        Me.HomeCheckA.UseVisualStyleBackColor = True
        '
        'HomeCheckZ
        '
        Me.HomeCheckZ.AutoSize = True
        Me.HomeCheckZ.Location = New System.Drawing.Point(235, 13)
        Me.HomeCheckZ.Name = "HomeCheckZ"
        Me.HomeCheckZ.Size = New System.Drawing.Size(42, 16)
        Me.HomeCheckZ.TabIndex = 2
        Me.HomeCheckZ.Text = "Z轴"
        Me.HomeCheckZ.UseVisualStyleBackColor = True
        '
        'HomeCheckY
        '
        Me.HomeCheckY.AutoSize = True
        Me.HomeCheckY.Location = New System.Drawing.Point(135, 13)
        Me.HomeCheckY.Name = "HomeCheckY"
        Me.HomeCheckY.Size = New System.Drawing.Size(42, 16)
        Me.HomeCheckY.TabIndex = 1
        Me.HomeCheckY.Text = "Y轴"
        Me.HomeCheckY.UseVisualStyleBackColor = True
        '
        'HomeCheckX
        '
        Me.HomeCheckX.AutoSize = True
        Me.HomeCheckX.Checked = True
        Me.HomeCheckX.CheckState = System.Windows.Forms.CheckState.Checked
        Me.HomeCheckX.Location = New System.Drawing.Point(35, 14)
        Me.HomeCheckX.Name = "HomeCheckX"
        Me.HomeCheckX.Size = New System.Drawing.Size(42, 16)
        Me.HomeCheckX.TabIndex = 0
        Me.HomeCheckX.Text = "X轴"
        Me.HomeCheckX.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Style2)
        Me.GroupBox9.Controls.Add(Me.Style1)
        Me.GroupBox9.Location = New System.Drawing.Point(656, 435)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(129, 79)
        Me.GroupBox9.TabIndex = 13
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "加减速方式"
        '
        'Style2
        '
        Me.Style2.AutoSize = True
        Me.Style2.Location = New System.Drawing.Point(20, 48)
        Me.Style2.Name = "Style2"
        Me.Style2.Size = New System.Drawing.Size(41, 16)
        Me.Style2.TabIndex = 0
        Me.Style2.Text = "S型"
        Me.Style2.UseVisualStyleBackColor = True
        '
        'Style1
        '
        Me.Style1.AutoSize = True
        Me.Style1.Checked = True
        Me.Style1.Location = New System.Drawing.Point(20, 26)
        Me.Style1.Name = "Style1"
        Me.Style1.Size = New System.Drawing.Size(41, 16)
        Me.Style1.TabIndex = 0
        Me.Style1.TabStop = True
        Me.Style1.Text = "T型"
        Me.Style1.UseVisualStyleBackColor = True
        '
        'MianForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(876, 729)
        Me.Controls.Add(Me.GroupBox9)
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
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.PictureBox55, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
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
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.MotioType.ResumeLayout(False)
        Me.MotioType.PerformLayout()
        Me.BasicMotionPara.ResumeLayout(False)
        Me.BasicMotionPara.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.panel25.ResumeLayout(False)
        Me.panel25.PerformLayout()
        Me.panel26.ResumeLayout(False)
        Me.panel26.PerformLayout()
        Me.panel27.ResumeLayout(False)
        Me.panel27.PerformLayout()
        Me.panel28.ResumeLayout(False)
        Me.panel28.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
