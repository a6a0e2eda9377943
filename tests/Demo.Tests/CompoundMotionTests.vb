''' <summary>The 复合运动 and 缓存插补 tabs.</summary>
Public Class CompoundMotionTests
    Private ReadOnly form As Demo.MianForm = OpenForm()

    <Fact>
    Public Sub SingleAxisMovesAreRelativeOrAbsolute()
        Tick(form, "X")
        form.Speed_X1.Text = "50000"
        form.PulseX.Text = "1000"
        form.Motion1.Checked = True
        form.relative.Checked = True
        Click(form.BtnStart2)
        Assert.True(WaitFor(AddressOf Idle))
        Assert.Equal(1000, LogicalPos(1))
        form.absolute.Checked = True
        form.PulseX.Text = "3000"
        Click(form.BtnStart2)
        ' The target is 3000, lspd 1000, hspd 50000 from Speed_X1, tacc 0.1, vacc 500, and mode 0
        ' for Motion1.
        Assert.Contains("adt8960_symmetry_absolute_move(0,1,3000,1000,50000,0.1,500,0) = 0", Trace())
        Assert.True(WaitFor(AddressOf Idle))
        Assert.Equal(3000, LogicalPos(1))
    End Sub

    <Theory>
    <InlineData("relative", "adt8960_symmetry_relative_line2(0,1,2,4000,-1000,1000,50000,0.1,500,1)", 5000)>
    <InlineData("absolute", "adt8960_symmetry_absolute_line2(0,1,2,4000,-1000,1000,50000,0.1,500,1)", 4000)>
    Public Sub LineMovesTheTickedAxesTogether(mode As String, expected As String, xEnd As Integer)
        ' With X starting at 1000, the relative case ends at 1000 + 4000 = 5000 and the absolute
        ' case at 4000.
        Demo.CtrlCard.Setup_Pos(1, 1000, 0)
        Tick(form, "XY")
        form.Speed_X1.Text = "50000"
        form.PulseX.Text = "4000"
        form.PulseY.Text = "-1000"
        form.Motion2.Checked = True
        form.Style2.Checked = True
        ' Picks the relative or absolute radio button by the name given in InlineData.
        CType(form.Controls.Find(mode, True)(0), RadioButton).Checked = True
        Click(form.BtnStart2)
        Assert.Contains(expected & " = 0", Trace())
        Assert.True(WaitFor(Function() LogicalPos(1) = xEnd))
        Assert.Equal(-1000, LogicalPos(2))
    End Sub

    <Fact>
    Public Sub ChangeSpeedChangesTheRunningSpeed()
        Tick(form, "Z")
        form.Motion1.Checked = True
        form.relative.Checked = True
        Click(form.BtnStart2)
        ' With no speed typed, Z runs at 2000.
        Assert.True(WaitFor(Function() form.RunSpeedZ.Text = "2000"))
        form.Speed_Z1.Text = "4000"
        Click(form.BtnChangeV2)
        Assert.True(WaitFor(Function() form.RunSpeedZ.Text = "4000"))
    End Sub

    <Fact>
    Public Sub FifoRunsEveryEntryEvenWhenItFillsUp()
        Tick(form, "XY")
        form.Speed_X2.Text = "100000"
        ' X keeps its default of 100 pulses per entry and Y moves -50, so 300 entries end at 30000
        ' and -15000.
        form.Pulse_Y2.Text = "-50"
        form.CmdNum.Text = "300"
        Click(form.BtnFifoInp)
        ' The exact count shows that every entry reached the card, even after the buffer filled.
        Assert.Equal(300, Trace().Count(Function(line) line.StartsWith("adt8960_fifo_inp_move2(0,1,2,100,-50,100000)")))
        Assert.True(WaitFor(Function() LogicalPos(1) = 30000))
        Assert.Equal(-15000, LogicalPos(2))
    End Sub

    <Fact>
    Public Sub StopEndsTheFifoRun()
        Tick(form, "X")
        form.CmdNum.Text = "1000"
        ' The stop is armed before the click, so it can fire while the FIFO run is still going.
        AsSoonAs(Function() LogicalPos(1) > 0, Sub() form.BtnStop.PerformClick())
        Click(form.BtnFifoInp)
        Dim stoppedAt = LogicalPos(1)
        Pause(0.2)
        Assert.Equal(stoppedAt, LogicalPos(1))
        ' 1000 entries of 100 would reach 100000, so any stop point below that means the run was
        ' cut short.
        Assert.InRange(stoppedAt, 1, 99999)
    End Sub
End Class
