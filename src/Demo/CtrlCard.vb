' Wraps the adt8960m motion card driver in module-level functions that supply the card index to
' each call. Every driver call passes the shared gCardIndex, and many wrappers also store the
' driver's return code in the shared Result field before returning it. Init_Card opens the device,
' then zeroes the positions of axes 1 to 6 and loads default speeds on them. Setup_Speed turns a
' start speed, top speed and acceleration into either linear or S-curve driver settings. The other
' functions pass their arguments through, some choosing between two driver calls by a mode flag.
Namespace Demo
Module CtrlCard
    ''' <summary>
    ''' Shared return-code holder that many wrappers overwrite, so it reflects only the most recent
    ''' of those calls; Setup_Speed can return it unchanged from an earlier call.
    ''' </summary>
    Public Result As Integer ' 返回结果

    ''' <summary>
    ''' Card number passed first to every driver call here, Init_Card included; as an uninitialised
    ''' Integer it starts at 0, so it has to hold the wanted card before Init_Card runs.
    ''' </summary>
    Public gCardIndex As Integer   'Used For multi-cards; default=0, must be defined
    ''' <summary>
    ''' Upper bound of the Init_Card axis loop; axes are numbered from 1, so the loop covers 1 to 6.
    ''' </summary>
    Private Const MAXAXIS = 6
    ''' <summary>
    ''' Returns the value of adt8960_initial. When that value is zero or negative, no axis is
    ''' touched. Otherwise each axis gets zeroed positions and fixed default speeds, and those
    ''' per-axis call results are discarded, so Result still holds the initial value.
    ''' </summary>
    Public Function Init_Card() As Integer
        Dim i As Integer

        Result = adt8960m.adt8960_initial()            '初使化设备
        If Result <= 0 Then
            Init_Card = Result
            Exit Function
        End If

        ' Defaults written to each axis in turn; Setup_Speed later overwrites the start speed,
        ' high speed and acceleration for one axis at a time.
        For i = 1 To MAXAXIS
            Call adt8960m.adt8960_set_command_pos(gCardIndex, i, 0)         '设置脉冲逻辑位置
            Call adt8960m.adt8960_set_actual_pos(gCardIndex, i, 0)          '设置脉冲实际位置
            Call adt8960m.adt8960_set_startv(gCardIndex, i, 1000)           '设置起始速度
            Call adt8960m.adt8960_set_speed(gCardIndex, i, 2000)    '设置高速速度
            Call adt8960m.adt8960_set_acc(gCardIndex, i, 625) '设置加速度 4ms 8ms 16ms 32ms s
        Next

        Init_Card = Result
    End Function

    Public Function Get_Version() As Single
        ' Returns the driver value converted to Single directly; Result is not updated.
        Get_Version = adt8960m.adt8960_get_hardware_ver(gCardIndex)
    End Function

    '///设置速度 V1为输入起始速度 V2输入高速速度  V3输入加速度 伺服电机为375或2000  步进电机的为25000
    Public Function Setup_Speed(ByVal axis As Integer, ByVal startv As Integer, ByVal speed As Integer, ByVal add As Integer, ByVal mode As Integer) As Integer
        ' Returns the code from adt8960_set_startv on whichever branch ran. Mode 0 selects ad_mode
        ' 0 with only an acceleration, and mode 1 selects ad_mode 1 and also writes a computed
        ' acac value. For any other mode with startv below speed, no driver call is made and the
        ' stale Result from the previous call is returned.
        Dim afa As Double
        Dim vc As Double
        Dim dv As Integer

        ' When startv is at or above speed there is no ramp. Both the start and high speed are set
        ' to startv, whatever mode says, and ad_mode and acceleration keep their earlier values;
        ' for example startv 3000 with speed 2000 sets both to 3000.
        If startv - speed >= 0 Then
            Result = adt8960m.adt8960_set_startv(gCardIndex, axis, startv)
            Call adt8960m.adt8960_set_speed(gCardIndex, axis, startv)
            GoTo Lab_End
        End If

        If mode = 0 Then
            Call adt8960m.adt8960_set_ad_mode(gCardIndex, axis, 0)
            Result = adt8960m.adt8960_set_startv(gCardIndex, axis, startv)
            Call adt8960m.adt8960_set_speed(gCardIndex, axis, speed)
            ' add / 125 is Double division; add = 625 gives 5, the same value Init_Card writes.
            Call adt8960m.adt8960_set_acc(gCardIndex, axis, add / 125) '设置加速度 4ms 8ms 16ms 32msS
            GoTo Lab_End
        End If

        If mode = 1 Then
            ' The three lines reduce to dv = 1000000 * (speed - startv) / add^2. For example,
            ' startv 100, speed 2000 and add 1000 give afa = 1900 / 500 = 3.8, vc = 1000 / 1.9 ≈
            ' 526.3 and dv = 1900. add has to be nonzero: with add = 0, afa becomes infinite, vc
            ' becomes 0 and the assignment to dv throws OverflowException.
            afa = (speed - startv) / (add / 2)
            vc = add / (afa / 2)
            dv = 1000000 / vc

            Call adt8960m.adt8960_set_ad_mode(gCardIndex, axis, 1)
            Result = adt8960m.adt8960_set_startv(gCardIndex, axis, startv)   '设置起始速度
            Call adt8960m.adt8960_set_speed(gCardIndex, axis, speed) '设置高速速度
            Call adt8960m.adt8960_set_acc(gCardIndex, axis, add / 125) '设置加速度 4ms 8ms 16ms 32ms s
            ' acac receives the dv computed above; only mode 1 writes it, and mode 0 leaves it
            ' untouched.
            Call adt8960m.adt8960_set_acac(gCardIndex, axis, dv)
        End If
' Both early branches jump here, so every path returns Result.
Lab_End:
        Setup_Speed = Result
    End Function

    ''' <summary>
    ''' This move wrapper and the Interp_Move wrappers below are pass-throughs that record the
    ''' driver's code in Result and return it.
    ''' </summary>
    Public Function Axis_Pmove(ByVal axis As Integer, ByVal pulse As Integer) As Integer
        Result = adt8960m.adt8960_pmove(gCardIndex, axis, pulse)
        Axis_Pmove = Result
    End Function

    Public Function Axis_ConMove(ByVal axis As Integer, ByVal dir As Integer) As Integer
        Result = adt8960m.adt8960_continue_move(gCardIndex, axis, dir)
        Axis_ConMove = Result
    End Function

    Public Function Interp_Move2(ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer) As Integer
        Result = adt8960m.adt8960_inp_move2(gCardIndex, axis1, axis2, pulse1, pulse2)
        Interp_Move2 = Result
    End Function

    Public Function Interp_Move3(ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal axis3 As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer) As Integer
        Result = adt8960m.adt8960_inp_move3(gCardIndex, axis1, axis2, axis3, pulse1, pulse2, pulse3)
        Interp_Move3 = Result
    End Function

    Public Function Interp_Move4(ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal axis3 As Integer, ByVal axis4 As Integer, _
                        ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, ByVal pulse4 As Integer) As Integer
        Result = adt8960m.adt8960_inp_move4(gCardIndex, axis1, axis2, axis3, axis4, pulse1, pulse2, pulse3, pulse4)
        Interp_Move4 = Result
    End Function

    Public Function Interp_Move5(ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal axis3 As Integer, ByVal axis4 As Integer, ByVal axis5 As Integer, _
                        ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, ByVal pulse4 As Integer, ByVal pulse5 As Integer) As Integer
        Result = adt8960m.adt8960_inp_move5(gCardIndex, axis1, axis2, axis3, axis4, axis5, pulse1, pulse2, pulse3, pulse4, pulse5)
        Interp_Move5 = Result
    End Function

    ''' <summary>
    ''' Takes no axis numbers: all six pulse counts go to the driver in one call, unlike
    ''' Interp_Move2 to Interp_Move5, which name their axes.
    ''' </summary>
    Public Function Interp_Move6(ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, ByVal pulse4 As Integer, ByVal pulse5 As Integer, ByVal pulse6 As Integer) As Integer
        Result = adt8960m.adt8960_inp_move6(gCardIndex, pulse1, pulse2, pulse3, pulse4, pulse5, pulse6)
        Interp_Move6 = Result
    End Function

    Public Function StopRun(ByVal axis As Integer, ByVal mode As Integer) As Integer
        ' Mode 0 selects the sudden stop; every other value, not just 1, selects the decelerating
        ' stop.
        If mode = 0 Then
            Result = adt8960m.adt8960_sudden_stop(gCardIndex, axis) '急停
        Else
            Result = adt8960m.adt8960_dec_stop(gCardIndex, axis) '减速停止
        End If
        StopRun = Result
    End Function


    Public Function Setup_Pos(ByVal axis As Integer, ByVal pos As Integer, ByVal mode As Integer) As Integer
        ' Mode 0 writes the command (logical) position; any other value writes the actual
        ' position.
        If mode = 0 Then
            Result = adt8960m.adt8960_set_command_pos(gCardIndex, axis, pos) '设置逻辑位置
        Else
            Result = adt8960m.adt8960_set_actual_pos(gCardIndex, axis, pos)   '输入脉冲控制卡实际的位置
        End If
        Setup_Pos = Result
    End Function

    Public Function Get_CurrentInf(ByVal axis As Integer, ByRef LogPos As Integer, ByRef actpos As Integer, ByRef speed As Integer) As Integer
        ' Only the command-position call's return code is kept; a failure in the actual-position
        ' or speed read is not reported to the caller.
        Result = adt8960m.adt8960_get_command_pos(gCardIndex, axis, LogPos)
        Call adt8960m.adt8960_get_actual_pos(gCardIndex, axis, actpos)
        Call adt8960m.adt8960_get_speed(gCardIndex, axis, speed)
        Get_CurrentInf = Result
    End Function

    Public Function Get_MoveStatus(ByVal axis As Integer, ByRef value As Integer, ByVal mode As Integer) As Integer
        ' Mode 0 reads the status of the given axis; any other mode reads the card's interpolation
        ' status and ignores axis. Neither path updates Result, and the status comes back through
        ' the ByRef value.
        If mode = 0 Then
            Get_MoveStatus = adt8960m.adt8960_get_status(gCardIndex, axis, value)
        Else
            Get_MoveStatus = adt8960m.adt8960_get_inp_status(gCardIndex, value)
        End If
    End Function

    ''' <summary>
    ''' From here down to Sym_AbsoluteLine5, the wrappers return the driver value directly without
    ''' storing it in Result.
    ''' </summary>
    Public Function Read_Input(ByVal number As Integer) As Integer
        Read_Input = adt8960m.adt8960_read_bit(gCardIndex, number)
    End Function

    Public Function Write_Output(ByVal number As Integer, ByVal value As Integer) As Integer
        Write_Output = adt8960m.adt8960_write_bit(gCardIndex, number, value)
    End Function

    Public Function Setup_PulseMode(ByVal axis As Integer, ByVal value As Integer) As Integer
        ' The last two driver arguments are fixed at 0, so this wrapper sets only the value
        ' argument.
        Setup_PulseMode = adt8960m.adt8960_set_pulse_mode(gCardIndex, axis, value, 0, 0)
    End Function

    Public Function Setup_LimitMode(ByVal axis As Integer, ByVal value1 As Integer, ByVal value2 As Integer, ByVal logic As Integer) As Integer
        Setup_LimitMode = adt8960m.adt8960_set_limit_mode(gCardIndex, axis, value1, value2, logic)
    End Function

    Public Function Setup_Stop0Mode(ByVal axis As Integer, ByVal value As Integer, ByVal logic As Integer) As Integer
        Setup_Stop0Mode = adt8960m.adt8960_set_stop0_mode(gCardIndex, axis, value, logic)
    End Function

    Public Function Setup_Stop1Mode(ByVal axis As Integer, ByVal value As Integer, ByVal logic As Integer) As Integer
        Setup_Stop1Mode = adt8960m.adt8960_set_stop1_mode(gCardIndex, axis, value, logic)
    End Function

    Public Function Setup_HardStop(ByVal value As Integer, ByVal logic As Integer) As Integer
        Setup_HardStop = adt8960m.adt8960_set_suddenstop_mode(gCardIndex, value, logic)
    End Function

    Public Function Setup_Delay(ByVal time As Integer) As Integer
        ' time is multiplied by 8 before the call, so 10 becomes 80; values above Integer.MaxValue
        ' / 8 overflow the Integer multiplication and throw.
        Setup_Delay = adt8960m.adt8960_set_delay_time(gCardIndex, time * 8)
    End Function

    Public Function Get_DelayStatus() As Integer
        Get_DelayStatus = adt8960m.adt8960_get_delay_status(gCardIndex)
    End Function

    Public Function Set_IoMode(ByVal v1 As Integer, ByVal v2 As Integer) As Integer
        Set_IoMode = adt8960m.adt8960_set_io_mode(gCardIndex, v1, v2)
    End Function

    ''' <summary>
    ''' Each Sym_ function forwards its axes, pulse counts, low and high speed, tacc as a Double,
    ''' vacc and mode unchanged to the matching symmetry driver call. A Relative version and its
    ''' Absolute partner differ only in which driver call they use.
    ''' </summary>
    Public Function Sym_RelativeMove(ByVal axis As Integer, ByVal pulse As Integer, ByVal lspd As Integer, ByVal hspd As Integer, _
                                    ByVal tacc As Double, ByVal vacc As Integer, ByVal mode As Integer) As Integer
        Sym_RelativeMove = adt8960m.adt8960_symmetry_relative_move(gCardIndex, axis, pulse, lspd, hspd, tacc, vacc, mode)
    End Function

    Public Function Sym_AbsoluteMove(ByVal axis As Integer, ByVal pulse As Integer, ByVal lspd As Integer, ByVal hspd As Integer, _
                                    ByVal tacc As Double, ByVal vacc As Integer, ByVal mode As Integer) As Integer
        Sym_AbsoluteMove = adt8960m.adt8960_symmetry_absolute_move(gCardIndex, axis, pulse, lspd, hspd, tacc, vacc, mode)
    End Function

    Public Function Sym_RelativeLine2(ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer, _
                                        ByVal lspd As Integer, ByVal hspd As Integer, ByVal tacc As Double, ByVal vacc As Integer, ByVal mode As Integer) As Integer
        Sym_RelativeLine2 = adt8960m.adt8960_symmetry_relative_line2(gCardIndex, axis1, axis2, pulse1, pulse2, lspd, hspd, tacc, vacc, mode)
    End Function

    Public Function Sym_AbsoluteLine2(ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer, _
                                        ByVal lspd As Integer, ByVal hspd As Integer, ByVal tacc As Double, ByVal vacc As Integer, ByVal mode As Integer) As Integer
        Sym_AbsoluteLine2 = adt8960m.adt8960_symmetry_absolute_line2(gCardIndex, axis1, axis2, pulse1, pulse2, lspd, hspd, tacc, vacc, mode)
    End Function

    Public Function Sym_RelativeLine3(ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal axis3 As Integer, _
                                    ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, _
                                    ByVal lspd As Integer, ByVal hspd As Integer, ByVal tacc As Double, ByVal vacc As Integer, ByVal mode As Integer) As Integer
        Sym_RelativeLine3 = adt8960m.adt8960_symmetry_relative_line3(gCardIndex, axis1, axis2, axis3, pulse1, pulse2, pulse3, lspd, hspd, tacc, vacc, mode)
    End Function

    Public Function Sym_AbsoluteLine3(ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal axis3 As Integer, _
                                    ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, _
                                    ByVal lspd As Integer, ByVal hspd As Integer, ByVal tacc As Double, ByVal vacc As Integer, ByVal mode As Integer) As Integer
        Sym_AbsoluteLine3 = adt8960m.adt8960_symmetry_absolute_line3(gCardIndex, axis1, axis2, axis3, pulse1, pulse2, pulse3, lspd, hspd, tacc, vacc, mode)
    End Function

    Public Function Sym_RelativeLine4(ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal axis3 As Integer, ByVal axis4 As Integer, _
                                    ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, ByVal pulse4 As Integer, _
                                    ByVal lspd As Integer, ByVal hspd As Integer, ByVal tacc As Double, ByVal vacc As Integer, ByVal mode As Integer) As Integer
        Sym_RelativeLine4 = adt8960m.adt8960_symmetry_relative_line4(gCardIndex, axis1, axis2, axis3, axis4, pulse1, pulse2, pulse3, pulse4, lspd, hspd, tacc, _
            vacc, mode)
    End Function

    Public Function Sym_AbsoluteLine4(ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal axis3 As Integer, ByVal axis4 As Integer, _
                                    ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, ByVal pulse4 As Integer, _
                                    ByVal lspd As Integer, ByVal hspd As Integer, ByVal tacc As Double, ByVal vacc As Integer, ByVal mode As Integer) As Integer
        Sym_AbsoluteLine4 = adt8960m.adt8960_symmetry_absolute_line4(gCardIndex, axis1, axis2, axis3, axis4, pulse1, pulse2, pulse3, pulse4, lspd, hspd, tacc, _
            vacc, mode)
    End Function

    Public Function Sym_RelativeLine5(ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal axis3 As Integer, ByVal axis4 As Integer, ByVal axis5 As Integer, _
                                    ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, ByVal pulse4 As Integer, ByVal pulse5 As Integer, _
                                    ByVal lspd As Integer, ByVal hspd As Integer, ByVal tacc As Double, ByVal vacc As Integer, ByVal mode As Integer) As Integer
        Sym_RelativeLine5 = adt8960m.adt8960_symmetry_relative_line5(gCardIndex, axis1, axis2, axis3, axis4, axis5, pulse1, pulse2, pulse3, pulse4, pulse5, _
            lspd, hspd, tacc, vacc, mode)
    End Function

    Public Function Sym_AbsoluteLine5(ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal axis3 As Integer, ByVal axis4 As Integer, ByVal axis5 As Integer, _
                                    ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, ByVal pulse4 As Integer, ByVal pulse5 As Integer, _
                                    ByVal lspd As Integer, ByVal hspd As Integer, ByVal tacc As Double, ByVal vacc As Integer, ByVal mode As Integer) As Integer
        Sym_AbsoluteLine5 = adt8960m.adt8960_symmetry_absolute_line5(gCardIndex, axis1, axis2, axis3, axis4, axis5, pulse1, pulse2, pulse3, pulse4, pulse5, _
                    lspd, hspd, tacc, vacc, mode)
    End Function

    ''' <summary>
    ''' Like Interp_Move6, this names no axes and takes six pulse counts. Unlike the Sym_ wrappers
    ''' above it, it also stores the code in Result.
    ''' </summary>
    Public Function Sym_RelativeLine6(ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, ByVal pulse4 As Integer, ByVal pulse5 As Integer, ByVal pulse6 As Integer, _
                                    ByVal lspd As Integer, ByVal hspd As Integer, ByVal tacc As Double, ByVal vacc As Integer, ByVal mode As Integer) As Integer

        Result = adt8960m.adt8960_symmetry_relative_line6(gCardIndex, pulse1, pulse2, pulse3, pulse4, pulse5, pulse6, _
                    lspd, hspd, tacc, vacc, mode)
        Sym_RelativeLine6 = Result
    End Function

    ''' <summary>
    ''' Absolute counterpart of Sym_RelativeLine6, with the same six-pulse argument order, and it
    ''' also records its code in Result.
    ''' </summary>
    Public Function Sym_AbsoluteLine6(ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, ByVal pulse4 As Integer, ByVal pulse5 As Integer, ByVal pulse6 As Integer, _
                                    ByVal lspd As Integer, ByVal hspd As Integer, ByVal tacc As Double, ByVal vacc As Integer, ByVal mode As Integer) As Integer

        Result = adt8960m.adt8960_symmetry_absolute_line6(gCardIndex, pulse1, pulse2, pulse3, pulse4, pulse5, pulse6, _
                    lspd, hspd, tacc, vacc, mode)
        Sym_AbsoluteLine6 = Result
    End Function

    Public Function Get_OutNum(ByVal number As Integer) As Integer
        ' Stores and returns the driver value for the given output number.
        Result = adt8960m.adt8960_get_out(gCardIndex, number)
        Get_OutNum = Result
    End Function

    ''' <summary>
    ''' Manu_Pmove, Manu_Continue and Disable_Manu each make one manual-mode driver call for a
    ''' single axis and record its code in Result.
    ''' </summary>
    Public Function Manu_Pmove(ByVal axis As Integer, ByVal pulse As Integer) As Integer
        Result = adt8960m.adt8960_manual_pmove(gCardIndex, axis, pulse)
        Manu_Pmove = Result
    End Function

    Public Function Manu_Continue(ByVal axis As Integer) As Integer
        Result = adt8960m.adt8960_manual_continue(gCardIndex, axis)
        Manu_Continue = Result
    End Function

    Public Function Disable_Manu(ByVal axis As Integer) As Integer
        Result = adt8960m.adt8960_manual_disable(gCardIndex, axis)
        Disable_Manu = Result
    End Function

    ''' <summary>
    ''' status is ByRef and filled by the driver; the return value is the call's code, not the
    ''' status itself.
    ''' </summary>
    Public Function Get_LockStatus(ByVal axis As Integer, ByRef status As Integer) As Integer
        Result = adt8960m.adt8960_get_lock_status(gCardIndex, axis, status)
        Get_LockStatus = Result
    End Function

    ''' <summary>
    ''' The lock wrappers all address one axis. This one passes mode, regi and logical through, the
    ''' two Get_ calls read back through ByRef arguments, and Clr_LockStatus clears the status; each
    ''' stores its code in Result.
    ''' </summary>
    Public Function Setup_LockPosition(ByVal axis As Integer, ByVal mode As Integer, ByVal regi As Integer, ByVal logical As Integer) As Integer
        Result = adt8960m.adt8960_set_lock_position(gCardIndex, axis, mode, regi, logical)
        Setup_LockPosition = Result
    End Function

    Public Function Get_LockPosition(ByVal axis As Integer, ByRef pos As Integer) As Integer
        Result = adt8960m.adt8960_get_lock_position(gCardIndex, axis, pos)
        Get_LockPosition = Result
    End Function

    Public Function Clr_LockStatus(ByVal axis As Integer) As Integer
        Result = adt8960m.adt8960_clr_lock_status(gCardIndex, axis)
        Clr_LockStatus = Result
    End Function
    ''消息循环
    Public Function DoEvents() As Integer
        ' Processes queued Windows Forms messages through Application.DoEvents; no return value is
        ' ever assigned, so the function always returns 0.
        Application.DoEvents()
    End Function




End Module
End Namespace
