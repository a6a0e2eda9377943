''' <summary>The 回零 tab.</summary>
Public Class HomingTests
    Private ReadOnly form As Demo.MianForm = OpenForm()

    Private Function Status(box As String) As String
        Return form.Controls.Find("HomeStatus" & box, True)(0).Text
    End Function

    <Fact>
    Public Sub HomingBringsTheTickedAxesToZero()
        For Each axis In {1, 2}
            Dim pos = If(axis = 1, 600, -400)
            Demo.CtrlCard.Setup_Pos(axis, pos, 0)
            Demo.CtrlCard.Setup_Pos(axis, pos, 1)
        Next
        form.HomeCheckY.Checked = True
        Dim during As String = Nothing
        After(0.15, Sub() during = Status("X") & "," & Status("Y"))
        Click(form.StartHome)
        Assert.Equal("1,1", during)
        Assert.Equal({"回零成功", "回零成功"}, {Status("X"), Status("Y")})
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
        After(0.3, Sub() form.StopHome.PerformClick())
        Dim started = DateTime.Now
        Click(form.StartHome)
        Assert.True(DateTime.Now - started < TimeSpan.FromSeconds(4))
        Dim stoppedAt = LogicalPos(1)
        Assert.InRange(stoppedAt, 1, 4999)
        Pause(0.2)
        Assert.Equal(stoppedAt, LogicalPos(1))
        Assert.Equal(-1, Demo.adt8960m.adt8960_GetHomeStatus_Ex(0, 1))
    End Sub
End Class
