''' <summary>The 回零 tab.</summary>
Public Class HomingTests
    Private ReadOnly form As Demo.MianForm = OpenForm()

    <Fact>
    Public Sub HomingBringsTheTickedAxesToZero()
        ' X is set to 600 and Y to -400 under both Setup_Pos modes, 0 and 1.
        For Each axis In {1, 2}
            Dim pos = If(axis = 1, 600, -400)
            Demo.CtrlCard.Setup_Pos(axis, pos, 0)
            Demo.CtrlCard.Setup_Pos(axis, pos, 1)
        Next
        ' Only Y is ticked here, yet X is expected to home as well, so X's box must start ticked.
        form.HomeCheckY.Checked = True
        Dim shown As New List(Of List(Of String))
        For Each box In {"X", "Y"}.Select(Function(axis) form.Controls.Find("HomeStatus" & axis, True)(0))
            Dim texts As New List(Of String)
            ' Keeps every text the label shows, so that the first and last can be compared.
            AddHandler box.TextChanged, Sub() texts.Add(box.Text)
            shown.Add(texts)
        Next
        Click(form.StartHome)
        Assert.All(shown, Sub(texts) Assert.Equal({"1", "回零成功"}, {texts.First(), texts.Last()}))
        Assert.Equal({0, 0}, {LogicalPos(1), LogicalPos(2)})
        Dim actual As Integer
        Demo.adt8960m.adt8960_get_actual_pos(0, 1, actual)
        Assert.Equal(0, actual)
        Assert.Contains("adt8960_SetHomeMode_Ex(0,1,0,0,0,-1,2000,1000,0) = 0", Trace())
        Assert.Contains("adt8960_SetHomeSpeed_Ex(0,1,100,1000,500,100,500) = 0", Trace())
        Assert.Contains("adt8960_HomeProcess_Ex(0,2) = 0", Trace())
    End Sub

    <Fact>
    Public Sub StopEndsHomingWhereTheAxisStands()
        Demo.CtrlCard.Setup_Pos(1, 5000, 0)
        ' The stop fires as soon as X has moved below 5000 toward zero.
        AsSoonAs(Function() LogicalPos(1) < 5000, Sub() form.StopHome.PerformClick())
        Dim started = DateTime.Now
        Click(form.StartHome)
        ' StartHome's click only returns once homing ends, and the stop must end it well before
        ' four seconds.
        Assert.True(DateTime.Now - started < TimeSpan.FromSeconds(4))
        Dim stoppedAt = LogicalPos(1)
        Assert.InRange(stoppedAt, 1, 4999)
        Pause(0.2)
        Assert.Equal(stoppedAt, LogicalPos(1))
        Assert.Equal(-1, Demo.adt8960m.adt8960_GetHomeStatus_Ex(0, 1))
    End Sub
End Class
