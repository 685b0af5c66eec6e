''' <summary>
''' The program's own layer over the card library. Every call goes to the card in gCardIndex, and
''' axes are numbered 1 to 4 for X, Y, Z and A. Each function returns the library's result, 0 when
''' the card took the call.
''' </summary>
Module CtrlCard

    ''' <summary>
    ''' The card in use, set from 卡号索引.
    ''' </summary>
    Public gCardIndex As Integer

    ''' <summary>
    ''' Opens the card library and returns the number of cards found; below 1 means none.
    ''' </summary>
    Public Function Init_Card() As Integer
        Return adt8948A1m.adt8940a1_initial()
    End Function

    Public Function Get_CurrentInf(ByVal axis As Integer, ByRef logPos As Integer, ByRef actPos As Integer, ByRef speed As Integer) As Integer
        adt8948A1m.adt8940a1_get_command_pos(gCardIndex, axis, logPos)
        adt8948A1m.adt8940a1_get_actual_pos(gCardIndex, axis, actPos)
        Return adt8948A1m.adt8940a1_get_speed(gCardIndex, axis, speed)
    End Function

    ''' <summary>
    ''' Returns the input's level: 0 is active.
    ''' </summary>
    Public Function Read_Input(ByVal number As Integer) As Integer
        Return adt8948A1m.adt8940a1_read_bit(gCardIndex, number)
    End Function

    Public Function Write_Output(ByVal number As Integer, ByVal value As Integer) As Integer
        Return adt8948A1m.adt8940a1_write_bit(gCardIndex, number, value)
    End Function

    ''' <summary>
    ''' Sets the logical counter when which is 0 and the actual counter when it is 1.
    ''' </summary>
    Public Function Setup_Pos(ByVal axis As Integer, ByVal pos As Integer, ByVal which As Integer) As Integer
        If which = 0 Then Return adt8948A1m.adt8940a1_set_command_pos(gCardIndex, axis, pos)
        Return adt8948A1m.adt8940a1_set_actual_pos(gCardIndex, axis, pos)
    End Function

    ''' <summary>
    ''' Mode 0 stops the axis at once and mode 1 decelerates it to a stop.
    ''' </summary>
    Public Function StopRun(ByVal axis As Integer, ByVal mode As Integer) As Integer
        Return adt8948A1m.adt8940a1_stop(gCardIndex, axis, mode)
    End Function

    Public Function Setup_Speed(ByVal axis As Integer, ByVal startV As Integer, ByVal speed As Integer, ByVal acc As Integer) As Integer
        Return adt8948A1m.adt8940a1_set_speed(gCardIndex, axis, startV, speed, acc)
    End Function

    ''' <summary>
    ''' Moves the axis by pulses from where it stands.
    ''' </summary>
    Public Function Axis_Pmove(ByVal axis As Integer, ByVal pulses As Integer) As Integer
        Return adt8948A1m.adt8940a1_pmove(gCardIndex, axis, pulses)
    End Function

    ''' <summary>
    ''' Linear interpolation: the card runs it at the speed set on the lowest of its axes.
    ''' </summary>
    Public Function Interp_Move2(ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer) As Integer
        Return adt8948A1m.adt8940a1_inp_move2(gCardIndex, axis1, axis2, pulse1, pulse2)
    End Function

    Public Function Interp_Move3(ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal axis3 As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer) As Integer
        Return adt8948A1m.adt8940a1_inp_move3(gCardIndex, axis1, axis2, axis3, pulse1, pulse2, pulse3)
    End Function

    ''' <summary>
    ''' Interpolates X, Y, Z and A.
    ''' </summary>
    Public Function Interp_Move4(ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, ByVal pulse4 As Integer) As Integer
        Return adt8948A1m.adt8940a1_inp_move4(gCardIndex, pulse1, pulse2, pulse3, pulse4)
    End Function

    ''' <summary>
    ''' Manual (handwheel) drive by a fixed number of pulses.
    ''' </summary>
    Public Function Manu_Pmove(ByVal axis As Integer, ByVal pulses As Integer) As Integer
        Return adt8948A1m.adt8940a1_manual_pmove(gCardIndex, axis, pulses)
    End Function

    ''' <summary>
    ''' Continuous manual (handwheel) drive.
    ''' </summary>
    Public Function Manu_Continue(ByVal axis As Integer) As Integer
        Return adt8948A1m.adt8940a1_manual_continue(gCardIndex, axis)
    End Function

    Public Function Disable_Manu(ByVal axis As Integer) As Integer
        Return adt8948A1m.adt8940a1_manual_disable(gCardIndex, axis)
    End Function

    ''' <summary>
    ''' Sets the speeds of a move that accelerates from startV to speed over tAcc seconds and
    ''' decelerates the same way. With an acceleration time of 0 the axis starts at its drive
    ''' speed, so there is nothing to accelerate.
    ''' </summary>
    Private Sub Sym_Speed(ByVal axes() As Integer, ByVal startV As Integer, ByVal speed As Integer, ByVal tAcc As Integer)
        For Each axis As Integer In axes
            If tAcc > 0 Then
                Setup_Speed(axis, startV, speed, (speed - startV) \ tAcc)
            Else
                Setup_Speed(axis, speed, speed, 0)
            End If
        Next
    End Sub

    Private Function LogicalPos(ByVal axis As Integer) As Integer
        Dim pos As Integer
        adt8948A1m.adt8940a1_get_command_pos(gCardIndex, axis, pos)
        Return pos
    End Function

    Public Function Sym_RelativeMove(ByVal axis As Integer, ByVal pulses As Integer, ByVal startV As Integer, ByVal speed As Integer, ByVal tAcc As Integer) As Integer
        Sym_Speed({axis}, startV, speed, tAcc)
        Return Axis_Pmove(axis, pulses)
    End Function

    Public Function Sym_AbsoluteMove(ByVal axis As Integer, ByVal pos As Integer, ByVal startV As Integer, ByVal speed As Integer, ByVal tAcc As Integer) As Integer
        Sym_Speed({axis}, startV, speed, tAcc)
        Return Axis_Pmove(axis, pos - LogicalPos(axis))
    End Function

    Public Function Sym_RelativeLine2(ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal startV As Integer, ByVal speed As Integer, ByVal tAcc As Integer) As Integer
        Sym_Speed({axis1, axis2}, startV, speed, tAcc)
        Return Interp_Move2(axis1, axis2, pulse1, pulse2)
    End Function

    Public Function Sym_RelativeLine3(ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal axis3 As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, ByVal startV As Integer, ByVal speed As Integer, ByVal tAcc As Integer) As Integer
        Sym_Speed({axis1, axis2, axis3}, startV, speed, tAcc)
        Return Interp_Move3(axis1, axis2, axis3, pulse1, pulse2, pulse3)
    End Function

    Public Function Sym_RelativeLine4(ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, ByVal pulse4 As Integer, ByVal startV As Integer, ByVal speed As Integer, ByVal tAcc As Integer) As Integer
        Sym_Speed({1, 2, 3, 4}, startV, speed, tAcc)
        Return Interp_Move4(pulse1, pulse2, pulse3, pulse4)
    End Function

    Public Function Sym_AbsoluteLine2(ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal pos1 As Integer, ByVal pos2 As Integer, ByVal startV As Integer, ByVal speed As Integer, ByVal tAcc As Integer) As Integer
        Sym_Speed({axis1, axis2}, startV, speed, tAcc)
        Return Interp_Move2(axis1, axis2, pos1 - LogicalPos(axis1), pos2 - LogicalPos(axis2))
    End Function

    Public Function Sym_AbsoluteLine3(ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal axis3 As Integer, ByVal pos1 As Integer, ByVal pos2 As Integer, ByVal pos3 As Integer, ByVal startV As Integer, ByVal speed As Integer, ByVal tAcc As Integer) As Integer
        Sym_Speed({axis1, axis2, axis3}, startV, speed, tAcc)
        Return Interp_Move3(axis1, axis2, axis3, pos1 - LogicalPos(axis1), pos2 - LogicalPos(axis2), pos3 - LogicalPos(axis3))
    End Function

    Public Function Sym_AbsoluteLine4(ByVal pos1 As Integer, ByVal pos2 As Integer, ByVal pos3 As Integer, ByVal pos4 As Integer, ByVal startV As Integer, ByVal speed As Integer, ByVal tAcc As Integer) As Integer
        Sym_Speed({1, 2, 3, 4}, startV, speed, tAcc)
        Return Interp_Move4(pos1 - LogicalPos(1), pos2 - LogicalPos(2), pos3 - LogicalPos(3), pos4 - LogicalPos(4))
    End Function

    ''' <summary>
    ''' Mode 1 turns the latch on; counter 0 latches the logical counter and 1 the actual one; level
    ''' 0 latches on a low input and 1 on a high one.
    ''' </summary>
    Public Function Setup_LockPosition(ByVal axis As Integer, ByVal mode As Integer, ByVal counter As Integer, ByVal level As Integer) As Integer
        Return adt8948A1m.adt8940a1_set_lock_position(gCardIndex, axis, mode, counter, level)
    End Function

    Public Function Get_LockStatus(ByVal axis As Integer, ByRef status As Integer) As Integer
        Return adt8948A1m.adt8940a1_get_lock_status(gCardIndex, axis, status)
    End Function

    Public Function Get_LockPosition(ByVal axis As Integer, ByRef pos As Integer) As Integer
        Return adt8948A1m.adt8940a1_get_lock_position(gCardIndex, axis, pos)
    End Function

    Public Function Clr_LockStatus(ByVal axis As Integer) As Integer
        Return adt8948A1m.adt8940a1_clr_lock_status(gCardIndex, axis)
    End Function

    ''' <summary>
    ''' Starts the card's delay of time microseconds.
    ''' </summary>
    Public Function Setup_Delay(ByVal time As Integer) As Integer
        Return adt8948A1m.adt8940a1_set_delay_time(gCardIndex, time)
    End Function

    ''' <summary>
    ''' Non-zero while the delay runs.
    ''' </summary>
    Public Function Get_DelayStatus() As Integer
        Return adt8948A1m.adt8940a1_get_delay_status(gCardIndex)
    End Function

    ' The settings below arrive as radio buttons' Checked values, and a checked one converts to -1;
    ' Math.Abs hands it to the card as 1.

    Public Function Setup_PulseMode(ByVal axis As Integer, ByVal mode As Integer) As Integer
        Return adt8948A1m.adt8940a1_set_pulse_mode(gCardIndex, axis, Math.Abs(mode))
    End Function

    Public Function Setup_LimitMode(ByVal axis As Integer, ByVal positive As Integer, ByVal negative As Integer, ByVal level As Integer) As Integer
        Return adt8948A1m.adt8940a1_set_limit_mode(gCardIndex, axis, Math.Abs(positive), Math.Abs(negative), Math.Abs(level))
    End Function

    Public Function Setup_Stop0Mode(ByVal axis As Integer, ByVal enable As Integer, ByVal level As Integer) As Integer
        Return adt8948A1m.adt8940a1_set_stop0_mode(gCardIndex, axis, Math.Abs(enable), Math.Abs(level))
    End Function

    Public Function Setup_Stop1Mode(ByVal axis As Integer, ByVal enable As Integer, ByVal level As Integer) As Integer
        Return adt8948A1m.adt8940a1_set_stop1_mode(gCardIndex, axis, Math.Abs(enable), Math.Abs(level))
    End Function

    Public Function Setup_HardStop(ByVal enable As Integer, ByVal level As Integer) As Integer
        Return adt8948A1m.adt8940a1_set_hardstop_mode(gCardIndex, Math.Abs(enable), Math.Abs(level))
    End Function

    ''' <summary>
    ''' Lets the window handle its messages inside a polling loop.
    ''' </summary>
    Public Sub DoEvents()
        Application.DoEvents()
    End Sub

End Module
