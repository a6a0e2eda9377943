''' <summary>The 基本运动 tab.</summary>
Public Class BasicMotionTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, and OpenForm closes the earlier form, so each
    ''' test starts with a fresh trace and an empty Messages list.
    ''' </summary>
    Private ReadOnly form As Demo.MianForm = OpenForm()

    ''' <summary>
    ''' Speeds of 50000 keep moves of a few thousand pulses well inside WaitFor's default five
    ''' seconds.
    ''' </summary>
    Private Sub FastSpeeds()
        For Each box In {form.Speed_X, form.Speed_Y, form.Speed_Z, form.Speed_A, form.Speed_B, form.Speed_C}
            box.Text = "50000"
        Next
    End Sub

    <Fact>
    Public Sub LinkedMoveTakesEachTickedAxisToItsTarget()
        Tick(form, "XZ")
        FastSpeeds()
        form.PulseX.Text = "5000"
        form.PulseZ.Text = "-2000"
        form.Pmove.Checked = True
        form.Start.PerformClick()
        ' Waits on the position labels, which the form's timers refresh from the card.
        Assert.True(WaitFor(Function() form.LogPosX.Text = "5000" AndAlso form.LogPosZ.Text = "-2000"))
        Assert.Equal("0", form.LogPosY.Text)
        ' Axes count from 1 in X..C order, and card 0 is the first card.
        Assert.Contains("adt8960_pmove(0,1,5000) = 0", Trace())
        Dim moving = -1
        ' moving starts at -1, so if Get_MoveStatus never writes to it, the check fails.
        Demo.CtrlCard.Get_MoveStatus(1, moving, 0)
        Assert.Equal(0, moving)
    End Sub

    ''' <summary>
    ''' Z, B and C are left at their box values and show up as 10000 in the six-axis call.
    ''' </summary>
    <Theory>
    <InlineData("XY", "adt8960_inp_move2(0,1,2,5000,1000)")>
    <InlineData("XYA", "adt8960_inp_move3(0,1,2,4,5000,1000,-3000)")>
    <InlineData("XYZABC", "adt8960_inp_move6(0,5000,1000,10000,-3000,10000,10000)")>
    Public Sub LineInterpolationMovesTheTickedAxesTogether(axes As String, expected As String)
        Tick(form, axes)
        FastSpeeds()
        form.PulseX.Text = "5000"
        form.PulseY.Text = "1000"
        form.PulseA.Text = "-3000"
        form.LineInp.Checked = True
        form.Start.PerformClick()
        Assert.Contains(expected & " = 0", Trace())
        Assert.True(WaitFor(Function() LogicalPos(1) = 5000))
        Assert.Equal(1000, LogicalPos(2))
        If axes.Contains("A") Then Assert.Equal(-3000, LogicalPos(4))
    End Sub

    ''' <summary>
    ''' Three presses, none of which may send a command: no axis ticked, X alone (which still draws
    ''' the select-axis message), and a bad Y speed.
    ''' </summary>
    <Fact>
    Public Sub MissingAxesAndBadNumbersSendNothing()
        form.LineInp.Checked = True
        ClearTrace()
        form.Start.PerformClick()
        Tick(form, "X")
        form.Start.PerformClick()
        Tick(form, "XY")
        ' The letter o in "3o00" makes the integer check fail before anything is sent.
        form.Speed_Y.Text = "3o00"
        form.Start.PerformClick()
        Assert.True(WaitFor(Function() Messages.Count = 3))
        Assert.Equal({"请选择驱动轴！", "请选择驱动轴！", "Y轴驱动速度必须是整数！"}, Messages.ToArray())
        ' Commands leaves out the get_ and read_ polls, so an empty result means no motion call
        ' was made.
        Assert.Empty(Commands())
    End Sub

    <Fact>
    Public Sub ContinuousMoveRunsUntilStoppedAndChangesSpeed()
        Tick(form, "X")
        form.Cmove.Checked = True
        form.ConMoveN.Checked = True
        form.Start.PerformClick()
        ' No speed is typed, so X runs at the speed its box holds when the form loads, which this
        ' test expects to be 3000.
        Assert.True(WaitFor(Function() form.RunSpeedX.Text = "3000"))
        Dim before = LogicalPos(1)
        Pause(0.1)
        ' The ConMoveN direction lowers the position.
        Assert.True(LogicalPos(1) < before)
        form.Speed_X.Text = "6000"
        ' The new speed takes effect on the running axis without a restart.
        form.BtnChangeV1.PerformClick()
        Assert.True(WaitFor(Function() form.RunSpeedX.Text = "6000"))
        form.BtnStop.PerformClick()
        Assert.True(WaitFor(Function() form.RunSpeedX.Text = "0"))
    End Sub

    <Fact>
    Public Sub ReturnToOriginBringsTheTickedAxesBackToZero()
        Tick(form, "XB")
        FastSpeeds()
        form.PulseB.Text = "-700"
        form.Pmove.Checked = True
        form.Start.PerformClick()
        ' X keeps its default pulse box value, so it ends at 10000 while B goes to -700.
        Assert.True(WaitFor(Function() LogicalPos(1) = 10000 AndAlso LogicalPos(5) = -700))
        form.Return0.PerformClick()
        Assert.True(WaitFor(Function() LogicalPos(1) = 0 AndAlso LogicalPos(5) = 0))
    End Sub

    <Fact>
    Public Sub HandwheelPutsTheTickedAxesUnderItAndReleasesAll()
        ' With no axis ticked, the form shows one message and unticks the box, leaving
        ' g_CheckManual False.
        form.CheckManual.Checked = True
        Assert.True(WaitFor(Function() Messages.Count = 1))
        Assert.False(form.CheckManual.Checked OrElse form.g_CheckManual)
        ClearTrace()
        Tick(form, "Y")
        form.CheckManual.Checked = True
        Assert.Contains("adt8960_manual_pmove(0,2,10000) = 0", Commands())
        form.CheckManual.Checked = False
        ' Unticking releases all six axes in order, not only the ticked Y.
        Assert.Equal(Enumerable.Range(1, 6).Select(Function(a) $"adt8960_manual_disable(0,{a}) = 0"),
                     Commands().Where(Function(line) line.StartsWith("adt8960_manual_disable")))
        ' With this box ticked, the handwheel runs the axis continuously instead of by pulse
        ' count.
        form.m_bManualContinue.Checked = True
        form.CheckManual.Checked = True
        Assert.Contains("adt8960_manual_continue(0,2) = 0", Commands())
        Assert.True(form.g_CheckManual)
    End Sub
End Class
