''' <summary>Start and the status area.</summary>
Public Class StartTests
    <Fact>
    Public Sub WindowOpensWithItsTabs()
        Using form = OpenForm()
            Assert.True(form.Visible)
            Assert.Equal({"基本运动", "复合运动", "参数设置", "锁存/延时", "IO检测", "缓存插补", "回零"},
                         form.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray())
        End Using
    End Sub

    ''' <summary>
    ''' The two cards are expected to be listed as indices 0 and 1, and the status bar to show the
    ''' card count and both version numbers.
    ''' </summary>
    <Fact>
    Public Sub StartListsTheCardsAndShowsTheVersions()
        Using form = OpenForm(cards:=2)
            Assert.Equal({0, 1}, form.CardIndex.Items.Cast(Of Integer)().ToArray())
            Assert.Equal("可用控制卡数量：2", form.ToolStripStatusLabel2.Text)
            Assert.Equal("库函数版本号：1", form.ToolStripStatusLabel3.Text)
            Assert.Equal("硬件版本：1", form.ToolStripStatusLabel1.Text)
            form.CardIndex.SelectedIndex = 1
            Assert.Equal(1, Demo.CtrlCard.gCardIndex)
            ' The selected card is read back through the type's shared gCardIndex, so card 0 is
            ' selected again before the form closes and later tests start on the first card.
            form.CardIndex.SelectedIndex = 0
        End Using
    End Sub

    <Fact>
    Public Sub NoCardShowsTheFailure()
        Using form = OpenForm(cards:=0)
            ' The two failure messages are waited for before the check, and they must arrive in
            ' this order.
            Assert.True(WaitFor(Function() Messages.Count = 2))
            Assert.Equal({"控制卡初始化失败!", "没有安装控制卡！"}, Messages.ToArray())
            Assert.Empty(form.CardIndex.Items)
        End Using
    End Sub

    <Fact>
    Public Sub StatusShowsLimitAndStopInputs()
        Using form = OpenForm(inputs:="0 7")
            ' Both indicators are awaited because the status area updates after the inputs change,
            ' while neighbouring indicators must stay clear.
            Assert.True(WaitFor(Function() form.LNT1X.Checked AndAlso form.Stop1Y.Checked))
            Assert.False(form.LNT2X.Checked)
            Assert.False(form.Stop0Y.Checked)
            ' Clearing every input checks that the refresh also unticks an indicator, not just
            ' ticks it.
            SetInputs("")
            Assert.True(WaitFor(Function() Not form.LNT1X.Checked))
        End Using
    End Sub

    <Fact>
    Public Sub PositionsFollowAMoveAndClearSetsThemToZero()
        Using form = OpenForm()
            Demo.CtrlCard.Setup_Speed(1, 5000, 5000, 0, 0)
            Demo.CtrlCard.Axis_Pmove(1, 500)
            ' A finished move of 500 must show up in both the logical and the actual position
            ' fields.
            Assert.True(WaitFor(Function() form.LogPosX.Text = "500" AndAlso form.ActPosX.Text = "500"))
            form.BtnClear.PerformClick()
            Assert.True(WaitFor(Function() form.LogPosX.Text = "0" AndAlso form.ActPosX.Text = "0"))
        End Using
    End Sub

    <Theory>
    <InlineData("BtnStop")>
    <InlineData("BtnDecStop")>
    Public Sub StopButtonsHaltARunningMove(button As String)
        Using form = OpenForm()
            ' Axis 2 is started here, and its speed is read from the Y readout.
            Demo.CtrlCard.Axis_ConMove(2, 0)
            Assert.True(WaitFor(Function() form.RunSpeedY.Text <> "0"))
            ' The button is found by name in nested controls, and Single fails if that name is
            ' missing or repeated.
            form.Controls.Find(button, True).Cast(Of Button)().Single().PerformClick()
            Dim stoppedAt = LogicalPos(2)
            Pause(0.2)
            ' The position must not change during the pause after the click, for both the
            ' immediate stop and the slowing stop.
            Assert.Equal(stoppedAt, LogicalPos(2))
            Assert.True(form.m_StopFlag)
        End Using
    End Sub

    <Fact>
    Public Sub SelectAllTicksAndClearsEveryAxis()
        Using form = OpenForm()
            form.CheckAll.Checked = True
            Assert.True({form.CheckAxiX, form.CheckAxiY, form.CheckAxiZ, form.CheckAxiA, form.CheckAxiB, form.CheckAxiC}.All(Function(b) b.Checked))
            form.CheckAll.Checked = False
            Assert.True({form.CheckAxiX, form.CheckAxiY, form.CheckAxiZ, form.CheckAxiA, form.CheckAxiB, form.CheckAxiC}.All(Function(b) Not b.Checked))
        End Using
    End Sub
End Class
