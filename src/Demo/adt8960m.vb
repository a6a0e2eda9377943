Namespace Demo
    ''' <summary>
    ''' The card driver's functions, as Demo calls them.
    ''' </summary>
    Module adt8960m
        ''' <summary>
        ''' Each Declare binds by name to an export of adt8960.dll through platform invoke, and the
        ''' DLL is loaded on the first call, so a missing DLL or export only surfaces as an
        ''' exception when that function is first used. This one alone takes no card number.
        ''' </summary>
        Public Declare Function adt8960_initial Lib "adt8960.dll" () As Integer
        ''' <summary>
        ''' cardno counts from 0. The tests use 0 for the first card and 1 for the second when two
        ''' are opened.
        ''' </summary>
        Public Declare Function adt8960_get_lib_version Lib "adt8960.dll" (ByVal cardno As Integer) As Integer
        ''' <summary>
        ''' Unlike the library version, the hardware version comes back as a Single, not an Integer.
        ''' </summary>
        Public Declare Function adt8960_get_hardware_ver Lib "adt8960.dll" (ByVal cardno As Integer) As Single
        ''' <summary>
        ''' The command and actual positions are separate counters. get_command_pos reads the
        ''' command counter, which the tests treat as the logical position, and homing is expected
        ''' to zero both counters.
        ''' </summary>
        Public Declare Function adt8960_set_command_pos Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer, ByVal pos As Integer) As Integer
        Public Declare Function adt8960_set_actual_pos Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer, ByVal pos As Integer) As Integer
        ''' <summary>
        ''' The speed-profile setters pass one Integer per axis straight through, with no unit
        ''' conversion on this side.
        ''' </summary>
        Public Declare Function adt8960_set_startv Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer, ByVal value As Integer) As Integer
        Public Declare Function adt8960_set_speed Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer, ByVal value As Integer) As Integer
        Public Declare Function adt8960_set_acc Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer, ByVal value As Integer) As Integer
        Public Declare Function adt8960_set_ad_mode Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer, ByVal value As Integer) As Integer
        Public Declare Function adt8960_set_acac Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer, ByVal value As Integer) As Integer
        ''' <summary>
        ''' The pulse count is signed: a pmove of -2000 on Z, from zero, ends with Z at -2000.
        ''' </summary>
        Public Declare Function adt8960_pmove Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer, ByVal pulse As Integer) As Integer
        ''' <summary>
        ''' The axis keeps running until a stop call, and dir picks the direction.
        ''' </summary>
        Public Declare Function adt8960_continue_move Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer, ByVal dir As Integer) As Integer
        ''' <summary>
        ''' The 2- to 5-axis interpolations list the axis numbers first and then the pulses in the
        ''' same order; ticking X, Y and A sends (0,1,2,4,5000,1000,-3000), because A is axis 4.
        ''' </summary>
        Public Declare Function adt8960_inp_move2 Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer) As Integer
        Public Declare Function adt8960_inp_move3 Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal axis3 As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer) As Integer
        Public Declare Function adt8960_inp_move4 Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal axis3 As Integer, ByVal axis4 As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, ByVal pulse4 As Integer) As Integer
        Public Declare Function adt8960_inp_move5 Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal axis3 As Integer, ByVal axis4 As Integer, ByVal axis5 As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, ByVal pulse4 As Integer, ByVal pulse5 As Integer) As Integer
        ''' <summary>
        ''' The six-axis form takes no axis numbers: every axis takes part, and the pulses go in
        ''' X..C order.
        ''' </summary>
        Public Declare Function adt8960_inp_move6 Lib "adt8960.dll" (ByVal cardno As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, ByVal pulse4 As Integer, ByVal pulse5 As Integer, ByVal pulse6 As Integer) As Integer
        ''' <summary>
        ''' Both stop calls act on a single axis.
        ''' </summary>
        Public Declare Function adt8960_sudden_stop Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer) As Integer
        Public Declare Function adt8960_dec_stop Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer) As Integer
        ''' <summary>
        ''' For ByRef parameters the DLL writes into the caller's variable, while the function
        ''' result is a separate status that the traces show as 0 when the call goes through.
        ''' </summary>
        Public Declare Function adt8960_get_command_pos Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer, ByRef pos As Integer) As Integer
        Public Declare Function adt8960_get_actual_pos Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer, ByRef pos As Integer) As Integer
        Public Declare Function adt8960_get_speed Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer, ByRef speed As Integer) As Integer
        ''' <summary>
        ''' Writes 0 into value once the axis has stopped. The tests' Idle needs both a 0 result and
        ''' a 0 value from all six axes.
        ''' </summary>
        Public Declare Function adt8960_get_status Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer, ByRef value As Integer) As Integer
        ''' <summary>
        ''' Writes one value for the whole card rather than one per axis.
        ''' </summary>
        Public Declare Function adt8960_get_inp_status Lib "adt8960.dll" (ByVal cardno As Integer, ByRef value As Integer) As Integer
        Public Declare Function adt8960_read_bit Lib "adt8960.dll" (ByVal cardno As Integer, ByVal number As Integer) As Integer
        Public Declare Function adt8960_write_bit Lib "adt8960.dll" (ByVal cardno As Integer, ByVal number As Integer, ByVal value As Integer) As Integer
        Public Declare Function adt8960_get_out Lib "adt8960.dll" (ByVal cardno As Integer, ByVal number As Integer) As Integer
        ''' <summary>
        ''' The settings button sends these four calls for axes 1 through 6 in turn, and then one
        ''' set_suddenstop_mode, which has no axis parameter.
        ''' </summary>
        Public Declare Function adt8960_set_pulse_mode Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer, ByVal value As Integer, ByVal logic As Integer, ByVal dir_logic As Integer) As Integer
        Public Declare Function adt8960_set_limit_mode Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer, ByVal value1 As Integer, ByVal value2 As Integer, ByVal logic As Integer) As Integer
        Public Declare Function adt8960_set_stop0_mode Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer, ByVal value As Integer, ByVal logic As Integer) As Integer
        Public Declare Function adt8960_set_stop1_mode Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer, ByVal value As Integer, ByVal logic As Integer) As Integer
        Public Declare Function adt8960_set_suddenstop_mode Lib "adt8960.dll" (ByVal cardno As Integer, ByVal value As Integer, ByVal logic As Integer) As Integer
        ''' <summary>
        ''' Starts a timer on the card. get_delay_status returns its state directly, and the tests
        ''' expect 0 once the delay has run out.
        ''' </summary>
        Public Declare Function adt8960_set_delay_time Lib "adt8960.dll" (ByVal cardno As Integer, ByVal time As Integer) As Integer
        Public Declare Function adt8960_get_delay_status Lib "adt8960.dll" (ByVal cardno As Integer) As Integer
        ''' <summary>
        ''' Switches the configurable lines between inputs and outputs: the form sends (0,0,0) for
        ''' inputs and (0,1,1) for outputs.
        ''' </summary>
        Public Declare Function adt8960_set_io_mode Lib "adt8960.dll" (ByVal cardno As Integer, ByVal value1 As Integer, ByVal value2 As Integer) As Integer
        ''' <summary>
        ''' tacc is the only Double among the parameters. The order after the axis is target, lspd,
        ''' hspd, tacc, vacc, mode, so a typical call is (0,1,3000,1000,50000,0.1,500,0).
        ''' </summary>
        Public Declare Function adt8960_symmetry_relative_move Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer, ByVal pulse As Integer, ByVal lspd As Integer, ByVal hspd As Integer, ByVal tacc As Double, ByVal vacc As Integer, ByVal mode As Integer) As Integer
        ''' <summary>
        ''' Here the pulse is a target position. With X starting at 1000, a relative 4000 ends at
        ''' 5000 and an absolute 4000 ends at 4000.
        ''' </summary>
        Public Declare Function adt8960_symmetry_absolute_move Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer, ByVal pulse As Integer, ByVal lspd As Integer, ByVal hspd As Integer, ByVal tacc As Double, ByVal vacc As Integer, ByVal mode As Integer) As Integer
        ''' <summary>
        ''' The line variants put the axis numbers and then the pulses in front of the same speed
        ''' block. The form sends mode 1 for its second style.
        ''' </summary>
        Public Declare Function adt8960_symmetry_relative_line2 Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal lspd As Integer, ByVal hspd As Integer, ByVal tacc As Double, ByVal vacc As Integer, ByVal mode As Integer) As Integer
        Public Declare Function adt8960_symmetry_absolute_line2 Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal lspd As Integer, ByVal hspd As Integer, ByVal tacc As Double, ByVal vacc As Integer, ByVal mode As Integer) As Integer
        Public Declare Function adt8960_symmetry_relative_line3 Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal axis3 As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, ByVal lspd As Integer, ByVal hspd As Integer, ByVal tacc As Double, ByVal vacc As Integer, ByVal mode As Integer) As Integer
        Public Declare Function adt8960_symmetry_absolute_line3 Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal axis3 As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, ByVal lspd As Integer, ByVal hspd As Integer, ByVal tacc As Double, ByVal vacc As Integer, ByVal mode As Integer) As Integer
        Public Declare Function adt8960_symmetry_relative_line4 Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal axis3 As Integer, ByVal axis4 As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, ByVal pulse4 As Integer, ByVal lspd As Integer, ByVal hspd As Integer, ByVal tacc As Double, ByVal vacc As Integer, ByVal mode As Integer) As Integer
        Public Declare Function adt8960_symmetry_absolute_line4 Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal axis3 As Integer, ByVal axis4 As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, ByVal pulse4 As Integer, ByVal lspd As Integer, ByVal hspd As Integer, ByVal tacc As Double, ByVal vacc As Integer, ByVal mode As Integer) As Integer
        Public Declare Function adt8960_symmetry_relative_line5 Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal axis3 As Integer, ByVal axis4 As Integer, ByVal axis5 As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, ByVal pulse4 As Integer, ByVal pulse5 As Integer, ByVal lspd As Integer, ByVal hspd As Integer, ByVal tacc As Double, ByVal vacc As Integer, ByVal mode As Integer) As Integer
        Public Declare Function adt8960_symmetry_absolute_line5 Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal axis3 As Integer, ByVal axis4 As Integer, ByVal axis5 As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, ByVal pulse4 As Integer, ByVal pulse5 As Integer, ByVal lspd As Integer, ByVal hspd As Integer, ByVal tacc As Double, ByVal vacc As Integer, ByVal mode As Integer) As Integer
        ''' <summary>
        ''' Like inp_move6, the six-axis line lists only pulses, in X..C order.
        ''' </summary>
        Public Declare Function adt8960_symmetry_relative_line6 Lib "adt8960.dll" (ByVal cardno As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, ByVal pulse4 As Integer, ByVal pulse5 As Integer, ByVal pulse6 As Integer, ByVal lspd As Integer, ByVal hspd As Integer, ByVal tacc As Double, ByVal vacc As Integer, ByVal mode As Integer) As Integer
        Public Declare Function adt8960_symmetry_absolute_line6 Lib "adt8960.dll" (ByVal cardno As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, ByVal pulse4 As Integer, ByVal pulse5 As Integer, ByVal pulse6 As Integer, ByVal lspd As Integer, ByVal hspd As Integer, ByVal tacc As Double, ByVal vacc As Integer, ByVal mode As Integer) As Integer
        ''' <summary>
        ''' Puts one axis under the handwheel. The form sends 10000 pulses here.
        ''' </summary>
        Public Declare Function adt8960_manual_pmove Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer, ByVal pulse As Integer) As Integer
        Public Declare Function adt8960_manual_continue Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer) As Integer
        ''' <summary>
        ''' Releases one axis per call, so releasing them all takes six calls, one each for axes 1
        ''' to 6.
        ''' </summary>
        Public Declare Function adt8960_manual_disable Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer) As Integer
        ''' <summary>
        ''' Arms position latching for one axis. The latched value is read later through
        ''' get_lock_status and get_lock_position.
        ''' </summary>
        Public Declare Function adt8960_set_lock_position Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer, ByVal mode As Integer, ByVal regi As Integer, ByVal logical As Integer) As Integer
        Public Declare Function adt8960_get_lock_status Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer, ByRef status As Integer) As Integer
        ''' <summary>
        ''' After an X move of 1234 and the latch input going active, this writes 1234 into pos.
        ''' </summary>
        Public Declare Function adt8960_get_lock_position Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer, ByRef pos As Integer) As Integer
        ''' <summary>
        ''' After clearing, get_lock_status reports the axis as not latched again.
        ''' </summary>
        Public Declare Function adt8960_clr_lock_status Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer) As Integer
        Public Declare Function adt8960_reset_fifo Lib "adt8960.dll" (ByVal cardno As Integer) As Integer
        ''' <summary>
        ''' Reports through its return value, not through a ByRef parameter.
        ''' </summary>
        Public Declare Function adt8960_read_fifo_full Lib "adt8960.dll" (ByVal cardno As Integer) As Integer
        ''' <summary>
        ''' Each FIFO call adds one entry, with the speed last. Entries run in order, so 300 calls
        ''' of (100,-50) leave X at 30000 and Y at -15000.
        ''' </summary>
        Public Declare Function adt8960_fifo_inp_move1 Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer, ByVal pulse As Integer, ByVal speed As Integer) As Integer
        Public Declare Function adt8960_fifo_inp_move2 Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal speed As Integer) As Integer
        Public Declare Function adt8960_fifo_inp_move3 Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal axis3 As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, ByVal speed As Integer) As Integer
        Public Declare Function adt8960_fifo_inp_move4 Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal axis3 As Integer, ByVal axis4 As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, ByVal pulse4 As Integer, ByVal speed As Integer) As Integer
        Public Declare Function adt8960_fifo_inp_move5 Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal axis3 As Integer, ByVal axis4 As Integer, ByVal axis5 As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, ByVal pulse4 As Integer, ByVal pulse5 As Integer, ByVal speed As Integer) As Integer
        ''' <summary>
        ''' As with the other six-axis calls, only the pulses are listed.
        ''' </summary>
        Public Declare Function adt8960_fifo_inp_move6 Lib "adt8960.dll" (ByVal cardno As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, ByVal pulse4 As Integer, ByVal pulse5 As Integer, ByVal pulse6 As Integer, ByVal speed As Integer) As Integer
        ''' <summary>
        ''' The seven values pass through in order without change. For X the form sends
        ''' (0,0,0,-1,2000,1000,0).
        ''' </summary>
        Public Declare Function adt8960_SetHomeMode_Ex Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer, ByVal v1 As Integer, ByVal v2 As Integer, ByVal v3 As Integer, ByVal v4 As Integer, ByVal v5 As Integer, ByVal v6 As Integer, ByVal v7 As Integer) As Integer
        ''' <summary>
        ''' For X the form sends the five speeds (100,1000,500,100,500).
        ''' </summary>
        Public Declare Function adt8960_SetHomeSpeed_Ex Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer, ByVal v1 As Integer, ByVal v2 As Integer, ByVal v3 As Integer, ByVal v4 As Integer, ByVal v5 As Integer) As Integer
        ''' <summary>
        ''' Starts homing one axis. The form makes one call per axis it homes.
        ''' </summary>
        Public Declare Function adt8960_HomeProcess_Ex Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer) As Integer
        ''' <summary>
        ''' Returns the homing status directly. After a stop it reads -1.
        ''' </summary>
        Public Declare Function adt8960_GetHomeStatus_Ex Lib "adt8960.dll" (ByVal cardno As Integer, ByVal axis As Integer) As Integer
    End Module
End Namespace
