''' <summary>The 锁存/延时, 参数设置 and IO检测 tabs.</summary>
Public Class LatchIoTests
    ''' <summary>
    ''' Two cards, so the card selector has a second entry that outputs can be sent to.
    ''' </summary>
    Private ReadOnly form As Demo.MianForm = OpenForm(cards:=2)

    Private Function Output(n As Integer, Optional card As Integer = 0) As Integer
        Return Demo.adt8960m.adt8960_get_out(card, n)
    End Function

    <Fact>
    Public Sub LatchKeepsThePositionAtTheStop1InputAndClears()
        form.CheckAxiX.Checked = True
        ' BtnLockMode arms the latch on the ticked X before the move, which is made directly
        ' through CtrlCard.
        Click(form.BtnLockMode)
        Demo.CtrlCard.Axis_Pmove(1, 1234)
        Assert.True(WaitFor(AddressOf Idle))
        ' The position is read three times: before input 3 is active, after it, and after
        ' clearing.
        Click(form.BtnLockPos)
        SetInputs("3")
        Pause(0.1)
        Click(form.BtnLockPos)
        Click(form.BtnClearLock)
        Click(form.BtnLockPos)
        Assert.True(WaitFor(Function() Messages.Count = 3))
        ' The message texts are trimmed before comparison.
        Assert.Equal({"X轴未锁存", "X轴锁存位置：1234", "X轴未锁存"}, Messages.Select(Function(m) m.Trim()).ToArray())
    End Sub

    <Fact>
    Public Sub DelayStatusHoldsWhileTheDelayRuns()
        form.DelayTime.Text = "300000"
        Click(form.BtnStartDelay)
        Assert.True(form.DelatStatus.Checked)
        Pause(0.15)
        ' The box may only be clear early if the card already reports the delay as over.
        Assert.True(form.DelatStatus.Checked OrElse Demo.CtrlCard.Get_DelayStatus() = 0)
        Assert.True(WaitFor(Function() Not form.DelatStatus.Checked, 1))
    End Sub

    <Fact>
    Public Sub SettingsGoToEveryAxis()
        form.pulseMode1.Checked = True
        form.DISABLE_LMT1.Checked = True
        form.effectiveHigh.Checked = True
        form.Stop0Signal2.Checked = True
        form.ENABLE_HAR.Checked = True
        form.HARHIGH.Checked = True
        ClearTrace()
        Click(form.BtnSure)
        ' The expected order is four calls per axis, axes 1 to 6, followed by one card-wide
        ' sudden-stop call.
        Dim expected = Enumerable.Range(1, 6).SelectMany(Function(a) {
            $"adt8960_set_pulse_mode(0,{a},0,0,0) = 0", $"adt8960_set_limit_mode(0,{a},1,0,1) = 0",
            $"adt8960_set_stop0_mode(0,{a},1,1) = 0", $"adt8960_set_stop1_mode(0,{a},0,1) = 0"}).ToList()
        expected.Add("adt8960_set_suddenstop_mode(0,1,1) = 0")
        Assert.Equal(expected, Commands())
    End Sub

    <Fact>
    Public Sub InputsShowAndOutputsFollowTheirBoxes()
        SetInputs("5 30")
        Click(form.BtnAllClose)
        Assert.True(WaitFor(Function() form.IN5.Checked AndAlso form.IN30.Checked))
        Assert.False(form.IN6.Checked)
        form.OUT3.Checked = True
        ' Ticking OUT3 sets output 3 on card 0 at once, without any button press.
        Assert.Equal(1, Output(3))
        Assert.Equal(0, Output(4))
        form.CardIndex.SelectedIndex = 1
        Click(form.BtnAllOpen)
        ' With card 1 selected, AllOpen sets all 16 of card 1's outputs.
        Assert.True(Enumerable.Range(0, 16).All(Function(n) Output(n, card:=1) = 1))
        form.OUT3.Checked = False
        form.CardIndex.SelectedIndex = 0
        Click(form.BtnAllClose)
        Assert.True(Enumerable.Range(0, 16).All(Function(n) Output(n) = 0))
    End Sub

    <Fact>
    Public Sub ConfigurableLinesAreInputsOrOutputs()
        SetInputs("44 50")
        Click(form.Btn_GI)
        Assert.True(form.I00.Visible AndAlso Not form.O00.Visible)
        Assert.True(WaitFor(Function() form.I00.Checked AndAlso form.I06.Checked))
        Assert.False(form.I01.Checked)
        Click(form.Btn_GO)
        Assert.True(form.O15.Visible AndAlso Not form.I15.Visible)
        form.O05.Checked = True
        Assert.Equal(1, Output(21))
        Assert.Equal({"adt8960_set_io_mode(0,0,0) = 0", "adt8960_set_io_mode(0,1,1) = 0"},
                     Commands().Where(Function(line) line.StartsWith("adt8960_set_io_mode")))
    End Sub
End Class
