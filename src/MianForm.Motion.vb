' Collects motion settings from the form's text boxes and check boxes, then drives up to four axes
' of the motion card through CtrlCard and the adt8948A1m calls. Each operation has its own refresh
' routine (RefreshPara, RefreshPara1, RefreshParaFifoInp, RefreshParaLock, RefreshParaIO) that
' copies control values into shared arrays and into m_SelectInfo before any command is sent. The
' motion routines then read those arrays, using 1-based axis numbers for the card and 0-based
' indexes for the arrays. Homing and the delay timer poll the card on the UI thread, with DoEvents
' and a 10 ms sleep on each pass, until a final status comes back.
Option Explicit On
Imports System.Threading

Partial Public Class MianForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the text boxes into StartV, Speed, Acc and TPulse, index 0 to 3 for X, Y, Z and A.
    ''' CInt throws if a box holds non-numeric text and rounds fractions, so "2.5" becomes 2. It
    ''' then rebuilds m_SelectInfo for the interpolation routines.
    ''' </summary>
    Private Sub RefreshPara()
        '这部分是获取控件里的各参数
        StartV(0) = CInt(StartV_X.Text)
        StartV(1) = CInt(StartV_Y.Text)
        StartV(2) = CInt(StartV_Z.Text)
        StartV(3) = CInt(StartV_A.Text)
        Speed(0) = CInt(Speed_X.Text)
        Speed(1) = CInt(Speed_Y.Text)
        Speed(2) = CInt(Speed_Z.Text)
        Speed(3) = CInt(Speed_A.Text)
        Acc(0) = CInt(Acc_X.Text)
        Acc(1) = CInt(Acc_Y.Text)
        Acc(2) = CInt(Acc_Z.Text)
        Acc(3) = CInt(Acc_A.Text)
        TPulse(0) = CInt(PulseX.Text)
        TPulse(1) = CInt(PulseY.Text)
        TPulse(2) = CInt(PulseZ.Text)
        TPulse(3) = CInt(PulseA.Text)

        '这部分是为了判断同时工作的轴
        m_SelectInfo.AxiNo = 0
        ' ReDim zeroes the array, so no axis chosen on an earlier call is left behind. Four
        ' checked boxes write index 3, so MaxAxi must be at least four.
        ReDim m_SelectInfo.selectAxi(MaxAxi - 1)

        ' Axes are packed in X, Y, Z, A order. With only Y and Z checked, selectAxi becomes {2, 3,
        ' 0, 0} and AxiNo becomes 2.
        If CheckAxiX.Checked Then
            m_SelectInfo.AxiNo = m_SelectInfo.AxiNo + 1
            m_SelectInfo.selectAxi(m_SelectInfo.AxiNo - 1) = 1
        End If
        If CheckAxiY.Checked Then
            m_SelectInfo.AxiNo = m_SelectInfo.AxiNo + 1
            m_SelectInfo.selectAxi(m_SelectInfo.AxiNo - 1) = 2
        End If
        If CheckAxiZ.Checked Then
            m_SelectInfo.AxiNo = m_SelectInfo.AxiNo + 1
            m_SelectInfo.selectAxi(m_SelectInfo.AxiNo - 1) = 3
        End If
        If CheckAxiA.Checked Then
            m_SelectInfo.AxiNo = m_SelectInfo.AxiNo + 1
            m_SelectInfo.selectAxi(m_SelectInfo.AxiNo - 1) = 4
        End If
        ' 100 is a starting value above every axis number, so the loop below replaces it with the
        ' lowest selected axis. If no axis is checked, MinAxi stays 100, and callers must not use
        ' it as an index in that case.
        m_SelectInfo.MinAxi = 100

        ' With {2, 3} selected, MinAxi ends as 2, so the speed settings come from index 1, the Y
        ' axis.
        Dim i As Integer
        For i = 0 To m_SelectInfo.AxiNo - 1
            If m_SelectInfo.selectAxi(i) < m_SelectInfo.MinAxi Then m_SelectInfo.MinAxi = m_SelectInfo.selectAxi(i)
        Next

    End Sub
    Private Sub Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Start.Click
        ' The three options are tested independently, so if more than one is checked, each runs in
        ' turn: Pmove, then Cmove, then LineInp.
        If Pmove.Checked Then
            Motion_Pmove()
        End If
        If Cmove.Checked Then
            Motion_Cmove()
        End If
        If LineInp.Checked Then
            Motion_LineInp()
        End If
    End Sub
    ''' <summary>
    ''' Runs a point-to-point move of TPulse pulses on each checked axis, using that axis's own
    ''' start speed, speed and acceleration.
    ''' </summary>
    Private Sub Motion_Pmove()
        RefreshPara()
        If CheckAxiX.Checked Then
            ' The speed profile is set before each move command, because the move call takes only
            ' the axis and the distance.
            CtrlCard.Setup_Speed(1, StartV(0), Speed(0), Acc(0))
            CtrlCard.Axis_Pmove(1, TPulse(0))
        End If
        If CheckAxiY.Checked Then
            CtrlCard.Setup_Speed(2, StartV(1), Speed(1), Acc(1))
            CtrlCard.Axis_Pmove(2, TPulse(1))
        End If
        If CheckAxiZ.Checked Then
            CtrlCard.Setup_Speed(3, StartV(2), Speed(2), Acc(2))
            CtrlCard.Axis_Pmove(3, TPulse(2))
        End If
        If CheckAxiA.Checked Then
            CtrlCard.Setup_Speed(4, StartV(3), Speed(3), Acc(3))
            CtrlCard.Axis_Pmove(4, TPulse(3))
        End If
    End Sub

    ''' <summary>
    ''' Starts continuous motion on each checked axis after loading its speed profile. No distance
    ''' is given, so the axes keep moving until something else stops them.
    ''' </summary>
    Private Sub Motion_Cmove()
        RefreshPara()
        If CheckAxiX.Checked Then
            CtrlCard.Setup_Speed(1, StartV(0), Speed(0), Acc(0))
            adt8948A1m.adt8940a1_continue_move(CtrlCard.gCardIndex, 1, 0)
        End If
        If CheckAxiY.Checked Then
            CtrlCard.Setup_Speed(2, StartV(1), Speed(1), Acc(1))
            adt8948A1m.adt8940a1_continue_move(CtrlCard.gCardIndex, 2, 0)
        End If
        If CheckAxiZ.Checked Then
            CtrlCard.Setup_Speed(3, StartV(2), Speed(2), Acc(2))
            adt8948A1m.adt8940a1_continue_move(CtrlCard.gCardIndex, 3, 0)
        End If
        If CheckAxiA.Checked Then
            CtrlCard.Setup_Speed(4, StartV(3), Speed(3), Acc(3))
            adt8948A1m.adt8940a1_continue_move(CtrlCard.gCardIndex, 4, 0)
        End If
    End Sub

    ''' <summary>
    ''' Starts a linear interpolation over the checked axes. One speed profile, taken from the
    ''' lowest-numbered selected axis, is loaded for the whole move.
    ''' </summary>
    Private Sub Motion_LineInp()
        Dim MinAxi As Integer
        RefreshPara()
        MinAxi = m_SelectInfo.MinAxi

        ' AxiNo picks the card call. With one axis or none selected, the Case Else message runs
        ' and MinAxi is never used as an index, even when it is still 100.
        Select Case m_SelectInfo.AxiNo
            Case 2
                CtrlCard.Setup_Speed(MinAxi, StartV(MinAxi - 1), Speed(MinAxi - 1), Acc(MinAxi - 1))
                ' The distances are TPulse(0) and TPulse(1), paired in order with the first and
                ' second selected axis numbers.
                CtrlCard.Interp_Move2(m_SelectInfo.selectAxi(0), m_SelectInfo.selectAxi(1), TPulse(0), TPulse(1))
            Case 3
                CtrlCard.Setup_Speed(MinAxi, StartV(MinAxi - 1), Speed(MinAxi - 1), Acc(MinAxi - 1))
                CtrlCard.Interp_Move3(m_SelectInfo.selectAxi(0), m_SelectInfo.selectAxi(1), m_SelectInfo.selectAxi(2), TPulse(0), TPulse(1), TPulse(2))
            Case 4
                CtrlCard.Setup_Speed(MinAxi, StartV(MinAxi - 1), Speed(MinAxi - 1), Acc(MinAxi - 1))
                ' The four-axis call takes no axis numbers, only the four distances in X, Y, Z, A
                ' order.
                CtrlCard.Interp_Move4(TPulse(0), TPulse(1), TPulse(2), TPulse(3))
            Case Else
                MsgBox("请选择正确的插补轴！")
        End Select
    End Sub

    ''' <summary>
    ''' Toggles manual drive. RefreshPara runs first so that enabling uses the current speeds and
    ''' pulse counts.
    ''' </summary>
    Private Sub CheckManual_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckManual.CheckedChanged
        Dim i As Integer
        Dim bEnable As Boolean
        RefreshPara()
        ' The flag flips on every change. Manual drive is set up when the flag turns True, and it is
        ' disabled on all four axes when it turns False.
        If g_CheckManual Then
            g_CheckManual = False
            CheckManual.Text = "启用手动驱动"
            bEnable = False
        Else
            g_CheckManual = True
            CheckManual.Text = "禁用手动驱动"
            bEnable = True
        End If
        If bEnable Then
            ' When the continuous option is unchecked, each checked axis gets a manual drive
            ' limited to its TPulse count. Otherwise the checked axes get continuous manual drive.
            If m_bManualContinue.Checked = False Then
                '使能手动驱动
                If CheckAxiX.Checked Then
                    CtrlCard.Setup_Speed(1, StartV(0), Speed(0), Acc(0))
                    CtrlCard.Manu_Pmove(1, TPulse(0))
                End If
                If CheckAxiY.Checked Then
                    CtrlCard.Setup_Speed(2, StartV(1), Speed(1), Acc(1))
                    CtrlCard.Manu_Pmove(2, TPulse(1))
                End If
                If CheckAxiZ.Checked Then
                    CtrlCard.Setup_Speed(3, StartV(2), Speed(2), Acc(2))
                    CtrlCard.Manu_Pmove(3, TPulse(2))
                End If
                If CheckAxiA.Checked Then
                    CtrlCard.Setup_Speed(4, StartV(3), Speed(3), Acc(3))
                    CtrlCard.Manu_Pmove(4, TPulse(3))
                End If
            Else
                ' Continuous manual drive takes no distance, only the speed profile loaded just
                ' before it.
                If CheckAxiX.Checked Then
                    CtrlCard.Setup_Speed(1, StartV(0), Speed(0), Acc(0))
                    CtrlCard.Manu_Continue(1)
                End If
                If CheckAxiY.Checked Then
                    CtrlCard.Setup_Speed(2, StartV(1), Speed(1), Acc(1))
                    CtrlCard.Manu_Continue(2)
                End If
                If CheckAxiZ.Checked Then
                    CtrlCard.Setup_Speed(3, StartV(2), Speed(2), Acc(2))
                    CtrlCard.Manu_Continue(3)
                End If
                If CheckAxiA.Checked Then
                    CtrlCard.Setup_Speed(4, StartV(3), Speed(3), Acc(3))
                    CtrlCard.Manu_Continue(4)
                End If
            End If
        Else
            '禁用手动驱动
            For i = 1 To MaxAxi
                ' Disabling covers axes 1 to MaxAxi whether or not their boxes are checked, so no
                ' axis stays in manual mode after its box is cleared.
                CtrlCard.Disable_Manu(i)
            Next i
        End If
    End Sub
    ''' <summary>
    ''' Homes axis 1 only. The mode, speed and start calls each return a status into i, and only the
    ''' start call's result is checked before polling begins.
    ''' </summary>
    Private Sub Return0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Return0.Click
        Dim i As Integer = -1
        '禁用对0轴限位信号的滤波功能HOME_LMTNUSE=1/使能对0轴限位信号的滤波功能HOME_LMTUSE=0
        i = adt8948A1m.adt8940a1_SetHomeMode_Ex(CtrlCard.gCardIndex, 1, 0, 0, 0, -1, 2000, 400, 100)
        ' The numeric arguments are passed to the card as they stand. Changing them changes the
        ' homing behaviour on the card.
        i = adt8948A1m.adt8940a1_SetHomeSpeed_Ex(CtrlCard.gCardIndex, 1, 100, 500, 200, 100, 200) '设置回零速度
        i = adt8948A1m.adt8940a1_HomeProcess_Ex(CtrlCard.gCardIndex, 1) '开始回零，轴0，回零为负方向
        ' A positive return from the start call ends the routine with a failure message. Zero or a
        ' negative value goes on to polling.
        If (i > 0) Or (i > 20) Then
            MsgBox("回零失败", , "提示")

            Exit Sub
        End If
' Polling loop: each pass yields to the UI, waits 10 ms and reads the homing status, which is
' shown in the label.
checkstatus:
        CtrlCard.DoEvents()  '释放控制权，保证不宕机
        Thread.Sleep(10)    '延时10ms
        i = adt8948A1m.adt8940a1_GetHomeStatus_Ex(CtrlCard.gCardIndex, 1)
        Return0Status.Text = "回原点状态：" & i

        ' A negative status, or one above 20, is a failure. A status of 0 is success. Values from
        ' 1 to 20 keep the loop going.
        If (i < 0) Or (i > 20) Then
            MsgBox("回零失败", , "提示")
            Exit Sub
        End If

        If i = 0 Then
            MsgBox("成功", , "提示")
            Exit Sub
        End If
        ' The loop has no timeout, so it runs until the card reports 0, a negative value or a
        ' value above 20.
        GoTo checkstatus

    End Sub
    ''' <summary>
    ''' Does the same work as RefreshPara for the symmetric-move tab, filling StartV1, Speed1 and
    ''' TAcc instead, and also reads the relative or absolute choice. TPulse and m_SelectInfo are
    ''' shared with RefreshPara, so whichever ran last sets them.
    ''' </summary>
    Private Sub RefreshPara1()
        StartV1(0) = CInt(StartV_X1.Text)
        StartV1(1) = CInt(StartV_Y1.Text)
        StartV1(2) = CInt(StartV_Z1.Text)
        StartV1(3) = CInt(StartV_A1.Text)
        Speed1(0) = CInt(Speed_X1.Text)
        Speed1(1) = CInt(Speed_Y1.Text)
        Speed1(2) = CInt(Speed_Z1.Text)
        Speed1(3) = CInt(Speed_A1.Text)
        TAcc(0) = CInt(TAccX.Text)
        TAcc(1) = CInt(TAccY.Text)
        TAcc(2) = CInt(TAccZ.Text)
        TAcc(3) = CInt(TAccA.Text)
        TPulse(0) = CInt(PulseX.Text)
        TPulse(1) = CInt(PulseY.Text)
        TPulse(2) = CInt(PulseZ.Text)
        TPulse(3) = CInt(PulseA.Text)
        ' m_relative is 0 for relative moves and 1 for absolute moves. If neither option is
        ' checked, it keeps its previous value.
        If relative.Checked Then m_relative = 0
        If absolute.Checked Then m_relative = 1

        m_SelectInfo.AxiNo = 0
        ReDim m_SelectInfo.selectAxi(MaxAxi - 1)
        If CheckAxiX.Checked Then
            m_SelectInfo.AxiNo = m_SelectInfo.AxiNo + 1
            m_SelectInfo.selectAxi(m_SelectInfo.AxiNo - 1) = 1
        End If
        If CheckAxiY.Checked Then
            m_SelectInfo.AxiNo = m_SelectInfo.AxiNo + 1
            m_SelectInfo.selectAxi(m_SelectInfo.AxiNo - 1) = 2
        End If
        If CheckAxiZ.Checked Then
            m_SelectInfo.AxiNo = m_SelectInfo.AxiNo + 1
            m_SelectInfo.selectAxi(m_SelectInfo.AxiNo - 1) = 3
        End If
        If CheckAxiA.Checked Then
            m_SelectInfo.AxiNo = m_SelectInfo.AxiNo + 1
            m_SelectInfo.selectAxi(m_SelectInfo.AxiNo - 1) = 4
        End If
        m_SelectInfo.MinAxi = 100

        Dim i As Integer
        For i = 0 To m_SelectInfo.AxiNo - 1
            If m_SelectInfo.selectAxi(i) < m_SelectInfo.MinAxi Then m_SelectInfo.MinAxi = m_SelectInfo.selectAxi(i)
        Next

    End Sub
    ''' <summary>
    ''' Motion1 and Motion2 are tested independently, so both kinds of move run if both are checked.
    ''' </summary>
    Private Sub BtnStart2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStart2.Click
        RefreshPara1()
        If Motion1.Checked Then
            AxiMotion()
        End If
        If Motion2.Checked Then
            InpMotion()
        End If
    End Sub
    ''' <summary>
    ''' Sends one symmetric move per checked axis. Each call carries its own speeds and
    ''' acceleration, so no separate Setup_Speed is needed.
    ''' </summary>
    Private Sub AxiMotion()
        RefreshPara1()
        ' In relative mode, TPulse is a distance from the current position. In absolute mode, it
        ' is a target position.
        If m_relative = 0 Then
            If CheckAxiX.Checked Then
                CtrlCard.Sym_RelativeMove(1, TPulse(0), StartV1(0), Speed1(0), TAcc(0))
            End If
            If CheckAxiY.Checked Then
                CtrlCard.Sym_RelativeMove(2, TPulse(1), StartV1(1), Speed1(1), TAcc(1))
            End If
            If CheckAxiZ.Checked Then
                CtrlCard.Sym_RelativeMove(3, TPulse(2), StartV1(2), Speed1(2), TAcc(2))
            End If
            If CheckAxiA.Checked Then
                CtrlCard.Sym_RelativeMove(4, TPulse(3), StartV1(3), Speed1(3), TAcc(3))
            End If
        Else
            If CheckAxiX.Checked Then
                CtrlCard.Sym_AbsoluteMove(1, TPulse(0), StartV1(0), Speed1(0), TAcc(0))
            End If
            If CheckAxiY.Checked Then
                CtrlCard.Sym_AbsoluteMove(2, TPulse(1), StartV1(1), Speed1(1), TAcc(1))
            End If
            If CheckAxiZ.Checked Then
                CtrlCard.Sym_AbsoluteMove(3, TPulse(2), StartV1(2), Speed1(2), TAcc(2))
            End If
            If CheckAxiA.Checked Then
                CtrlCard.Sym_AbsoluteMove(4, TPulse(3), StartV1(3), Speed1(3), TAcc(3))
            End If
        End If
    End Sub
    ''' <summary>
    ''' Interpolated version of AxiMotion. The start speed, speed and TAcc come from the
    ''' lowest-numbered selected axis, and the distances come from TPulse in order.
    ''' </summary>
    Private Sub InpMotion()
        Dim MinAxi As Integer
        RefreshPara1()
        MinAxi = m_SelectInfo.MinAxi
        ' Both branches send the same arguments. They differ only in the relative or absolute card
        ' call, and both use Case Else to reject one axis or none.
        If m_relative = 0 Then
            Select Case m_SelectInfo.AxiNo
                Case 2
                    CtrlCard.Sym_RelativeLine2(m_SelectInfo.selectAxi(0), m_SelectInfo.selectAxi(1), TPulse(0), TPulse(1), StartV1(MinAxi - 1), Speed1(MinAxi - 1), TAcc(MinAxi - 1))
                Case 3
                    CtrlCard.Sym_RelativeLine3(m_SelectInfo.selectAxi(0), m_SelectInfo.selectAxi(1), m_SelectInfo.selectAxi(2), TPulse(0), TPulse(1), TPulse(2), StartV1(MinAxi - 1), Speed1(MinAxi - 1), TAcc(MinAxi - 1))
                Case 4
                    ' With all four axes selected, MinAxi is 1, so the X-axis speed settings apply
                    ' to the whole line.
                    CtrlCard.Sym_RelativeLine4(TPulse(0), TPulse(1), TPulse(2), TPulse(3), StartV1(MinAxi - 1), Speed1(MinAxi - 1), TAcc(MinAxi - 1))
                Case Else
                    MsgBox("请选择正确的插补轴！")
            End Select
        Else
            Select Case m_SelectInfo.AxiNo
                Case 2
                    CtrlCard.Sym_AbsoluteLine2(m_SelectInfo.selectAxi(0), m_SelectInfo.selectAxi(1), TPulse(0), TPulse(1), StartV1(MinAxi - 1), Speed1(MinAxi - 1), TAcc(MinAxi - 1))
                Case 3
                    CtrlCard.Sym_AbsoluteLine3(m_SelectInfo.selectAxi(0), m_SelectInfo.selectAxi(1), m_SelectInfo.selectAxi(2), TPulse(0), TPulse(1), TPulse(2), StartV1(MinAxi - 1), Speed1(MinAxi - 1), TAcc(MinAxi - 1))
                Case 4
                    CtrlCard.Sym_AbsoluteLine4(TPulse(0), TPulse(1), TPulse(2), TPulse(3), StartV1(MinAxi - 1), Speed1(MinAxi - 1), TAcc(MinAxi - 1))
                Case Else
                    MsgBox("请选择正确的插补轴！")
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Each setting is left unchanged if neither of its options is checked.
    ''' </summary>
    Private Sub RefreshParaLock()
        If RLLog.Checked Then m_counter = 0
        If RLAct.Checked Then m_counter = 1

        If RLLow.Checked Then m_effective = 0
        If RLHigh.Checked Then m_effective = 1
    End Sub
    ''' <summary>
    ''' Applies the same lock-position mode to every axis from 1 to MaxAxi, using the counter and
    ''' level choices read just before.
    ''' </summary>
    Private Sub BtnLockMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLockMode.Click
        Dim i As Integer
        RefreshParaLock()
        For i = 1 To MaxAxi
            CtrlCard.Setup_LockPosition(i, 1, m_counter, m_effective)
        Next
    End Sub

    ''' <summary>
    ''' Reads the latched position of each axis whose lock status is set, then shows all four
    ''' positions in one message.
    ''' </summary>
    Private Sub BtnLockPos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLockPos.Click
        Dim i As Integer
        ' Axes with no latched position keep the array's initial 0 in the message.
        Dim arrPos(MaxAxi - 1) As Integer
        Dim status As Integer = 0

        For i = 0 To MaxAxi - 1
            ' The status is passed in and read back after each call, so the card routine is
            ' expected to write it. Any nonzero value counts as latched.
            CtrlCard.Get_LockStatus(i + 1, status)
            If status Then CtrlCard.Get_LockPosition(i + 1, arrPos(i))
        Next
        ' Indexes 0 to 3 are read here, so MaxAxi must be at least four.
        MsgBox("锁存的位置    X:" & arrPos(0) & "  Y:" & arrPos(1) & "  Z:" & arrPos(2) & "  A:" & arrPos(3))
    End Sub

    ''' <summary>
    ''' Clears the lock status on every axis, converting the 0-based loop index to the card's
    ''' 1-based axis number.
    ''' </summary>
    Private Sub BtnClearLock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClearLock.Click
        Dim i As Integer
        For i = 0 To MaxAxi - 1
            CtrlCard.Clr_LockStatus(i + 1)
        Next
    End Sub

    ''' <summary>
    ''' Starts the card's delay timer with the DelayTime value, then polls until the card reports
    ''' that the delay has ended.
    ''' </summary>
    Private Sub BtnStartDelay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStartDelay.Click
        CtrlCard.Setup_Delay(CInt(DelayTime.Text))
checkstatus:
        CtrlCard.DoEvents()  '释放控制权，保证不宕机
        Thread.Sleep(10)    '延时10ms
        ' CBool turns any nonzero status into True, so the check box stays ticked while the delay
        ' runs. The loop exits once the status reads 0.
        DelayStatus.Checked = CBool(CtrlCard.Get_DelayStatus)
        If DelayStatus.Checked = False Then Exit Sub
        GoTo checkstatus
    End Sub

    ''' <summary>
    ''' Writes the same pulse, limit and stop-signal settings to every axis, then sets the hard stop
    ''' once for the whole card.
    ''' </summary>
    Private Sub BtnSure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSure.Click
        Dim i As Integer
        For i = 0 To MaxAxi - 1
            CtrlCard.Setup_PulseMode(i + 1, pulseMode2.Checked)
            CtrlCard.Setup_LimitMode(i + 1, ENABLE_LMT1.Checked, ENABLE_LMT2.Checked, effectiveHigh.Checked)
            ' effectiveHigh sets the active level for the limits, STOP0 and STOP1 together, so
            ' these three always share one level.
            CtrlCard.Setup_Stop0Mode(i + 1, Stop0Signal2.Checked, effectiveHigh.Checked)
            CtrlCard.Setup_Stop1Mode(i + 1, Stop1Signal2.Checked, effectiveHigh.Checked)
        Next i

        ' The hard-stop level comes from its own option, HARHIGH, and not from effectiveHigh.
        CtrlCard.Setup_HardStop(ENABLE_HAR.Checked, HARHIGH.Checked)
        MsgBox("设置成功！")
    End Sub
    ''' <summary>
    ''' Fills the FIFO tab's own distance and speed arrays and rebuilds m_SelectInfo with the same
    ''' axis-packing rules as RefreshPara.
    ''' </summary>
    Private Sub RefreshParaFifoInp()
        TPulse2(0) = CInt(Pulse_X2.Text)
        TPulse2(1) = CInt(Pulse_Y2.Text)
        TPulse2(2) = CInt(Pulse_Z2.Text)
        TPulse2(3) = CInt(Pulse_A2.Text)
        Speed2(0) = CInt(Speed_X2.Text)
        Speed2(1) = CInt(Speed_Y2.Text)
        Speed2(2) = CInt(Speed_Z2.Text)
        Speed2(3) = CInt(Speed_A2.Text)

        m_SelectInfo.AxiNo = 0
        ReDim m_SelectInfo.selectAxi(MaxAxi - 1)

        If CheckAxiX.Checked Then
            m_SelectInfo.AxiNo = m_SelectInfo.AxiNo + 1
            m_SelectInfo.selectAxi(m_SelectInfo.AxiNo - 1) = 1
        End If
        If CheckAxiY.Checked Then
            m_SelectInfo.AxiNo = m_SelectInfo.AxiNo + 1
            m_SelectInfo.selectAxi(m_SelectInfo.AxiNo - 1) = 2
        End If
        If CheckAxiZ.Checked Then
            m_SelectInfo.AxiNo = m_SelectInfo.AxiNo + 1
            m_SelectInfo.selectAxi(m_SelectInfo.AxiNo - 1) = 3
        End If
        If CheckAxiA.Checked Then
            m_SelectInfo.AxiNo = m_SelectInfo.AxiNo + 1
            m_SelectInfo.selectAxi(m_SelectInfo.AxiNo - 1) = 4
        End If
        m_SelectInfo.MinAxi = 100

        Dim i As Integer
        For i = 0 To m_SelectInfo.AxiNo - 1
            If m_SelectInfo.selectAxi(i) < m_SelectInfo.MinAxi Then m_SelectInfo.MinAxi = m_SelectInfo.selectAxi(i)
        Next

    End Sub
    ''' <summary>
    ''' Clears the card's FIFO, then queues the same interpolation segment CmdNum times.
    ''' </summary>
    Private Sub BtnFifoInp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFifoInp.Click
        Dim i As Integer
        Dim MinAxi As Integer
        RefreshParaFifoInp()
        adt8948A1m.adt8940a1_reset_fifo(CtrlCard.gCardIndex)
        ' CmdNum is read once, when the loop starts. A value of 0 or less queues nothing.
        For i = 1 To CInt(CmdNum.Text)
            ' A segment is queued only when the FIFO is not full. When it is full, that pass is
            ' skipped rather than retried, so fewer than CmdNum segments can end up queued.
            If adt8948A1m.adt8940a1_read_fifo_full(CtrlCard.gCardIndex) = 0 Then
                CtrlCard.DoEvents()  '释放控制权，保证不宕机
                MinAxi = m_SelectInfo.MinAxi
                ' Unlike the other interpolation routines, a single axis is accepted here, and
                ' MinAxi is then that axis. With no axis checked, no case matches and nothing is
                ' sent.
                Select Case m_SelectInfo.AxiNo
                    Case 1
                        ' With only Z checked, MinAxi is 3, so the distance TPulse2(2) and the
                        ' speed Speed2(2) are sent to axis 3.
                        adt8948A1m.adt8940a1_fifo_inp_move1(CtrlCard.gCardIndex, MinAxi, TPulse2(MinAxi - 1), Speed2(MinAxi - 1))
                    Case 2
                        adt8948A1m.adt8940a1_fifo_inp_move2(CtrlCard.gCardIndex, m_SelectInfo.selectAxi(0), m_SelectInfo.selectAxi(1), TPulse2(0), TPulse2(1), Speed2(MinAxi - 1))
                    Case 3
                        adt8948A1m.adt8940a1_fifo_inp_move3(CtrlCard.gCardIndex, m_SelectInfo.selectAxi(0), m_SelectInfo.selectAxi(1), m_SelectInfo.selectAxi(2), TPulse2(0), TPulse2(1), TPulse2(2), Speed2(MinAxi - 1))
                    Case 4
                        adt8948A1m.adt8940a1_fifo_inp_move4(CtrlCard.gCardIndex, TPulse2(0), TPulse2(1), TPulse2(2), TPulse2(3), Speed2(MinAxi - 1))
                End Select
            Else
                ' The message box blocks until it is closed, and the loop then moves on to its
                ' next pass.
                MsgBox("缓存已满，稍后添加！")
            End If
        Next i
    End Sub
    ''' <summary>
    ''' Rebuilds the TInput and TOutput lists from the form's check boxes, so that code elsewhere
    ''' can reach an I/O point by index.
    ''' </summary>
    Private Sub RefreshParaIO()
        Dim i As Integer
        ' The arrays hold 40 inputs and 16 outputs, so MaxIN must not exceed 39 and MaxOUT must
        ' not exceed 15.
        Dim inputs() As Object = {IN0, IN1, IN2, IN3, IN4, IN5, IN6, IN7, IN8, IN9, _
                                  IN10, IN11, IN12, IN13, IN14, IN15, IN16, IN17, IN18, IN19, _
                                  IN20, IN21, IN22, IN23, IN24, IN25, IN26, IN27, IN28, IN29, _
                                  IN30, IN31, IN32, IN33, IN34, IN35, IN36, IN37, IN38, IN39}
        Dim outputs() As Object = {OUT0, OUT1, OUT2, OUT3, OUT4, OUT5, OUT6, OUT7, OUT8, OUT9, _
                                   OUT10, OUT11, OUT12, OUT13, OUT14, OUT15}

        ' The lists are emptied first, so each call leaves MaxIN + 1 inputs and MaxOUT + 1 outputs.
        TInput.Clear()
        TOutput.Clear()
        ' The lists are filled in index order, so entry i is the control for input or output point
        ' i.
        For i = 0 To MaxIN
            TInput.Add(inputs(i))
        Next
        For i = 0 To MaxOUT
            TOutput.Add(outputs(i))
        Next

    End Sub
    ''' <summary>
    ''' Turns off every output from 0 to MaxOUT, both on the form and on the card. Output numbers
    ''' start at 0 here, while axis numbers start at 1.
    ''' </summary>
    Private Sub BtnAllClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAllClose.Click
        Dim i As Integer
        RefreshParaIO()

        For i = 0 To MaxOUT
            ' TOutput holds Object entries, so Checked is late-bound, and the 0 is converted to
            ' False.
            TOutput(i).Checked = 0
            CtrlCard.Write_Output(i, 0)
        Next
    End Sub


End Class
