' Sets up a motion-control card and shows its live status on the form. On load, Init_Board finds
' the cards and lists their numbers, the status bar gets the library and hardware versions, and
' the axis and motion options get default check states. Each Timer1 tick rebuilds the per-axis
' control lists in Get_ControlArray, then fills them with position, speed and input states read
' through CtrlCard for axes 1 to MaxAxi. The lists must be rebuilt before the loop indexes them.
' Button handlers zero the positions or stop every axis, and both stop buttons set m_StopFlag.
Partial Public Class MianForm
    Inherits System.Windows.Forms.Form

    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents Timer2 As System.Windows.Forms.Timer

    ''' <summary>
    ''' 初始化控制卡
    ''' </summary>
    Private Sub MianForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Init_Board runs first so the card is set up before the version calls query
        ' CtrlCard.gCardIndex.
        Init_Board()
        Dim verlib As Integer
        Dim verhard As Single
        verlib = adt8948A1m.adt8940a1_get_lib_version(CtrlCard.gCardIndex)
        ToolStripStatusLabel3.Text += CStr(verlib)
        ToolStripStatusLabel1.Text = "硬件版本："
        verhard = adt8948A1m.adt8940a1_get_hardware_ver(CtrlCard.gCardIndex)
        ToolStripStatusLabel1.Text += CStr(verhard)
        Pmove.Checked = True
        CheckAll.Checked = True
        CheckAll.Text = "反选"
        CheckAxiX.Checked = True
        CheckAxiY.Checked = True
        CheckAxiZ.Checked = True
        CheckAxiA.Checked = True
        g_CheckManual = False
        relative.Checked = True
        m_relative = 0
        Motion1.Checked = True

    End Sub

    Private Sub Init_Board()
        Dim rtn As Integer
        rtn = CtrlCard.Init_Card()
        ' Init_Card's result is used as the card count, so any value below 1 counts as no usable
        ' card and "0" is appended to the count label.
        If (rtn < 1) Then
            MsgBox("8940A1未正确安装")
            ToolStripStatusLabel2.Text += "0"
        Else
            Dim i As Integer
            MsgBox("可用8940A1卡数量：" & rtn)
            ' Only m_cardID(0) is passed, and the loop then reads rtn entries from m_cardID; with
            ' rtn = 2 it lists m_cardID(0) and m_cardID(1).
            adt8948A1m.adt8940a1_get_card_index(m_cardID(0))
            For i = 0 To rtn - 1
                CardIndex.Items.Insert(i, CStr(m_cardID(i)))
            Next
            ToolStripStatusLabel2.Text &= rtn
            ' This only runs in the branch where at least one item was inserted, so index 0
            ' exists.
            CardIndex.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Keeps all four axis boxes in step with this box and swaps its caption between invert-select
    ''' and select-all.
    ''' </summary>
    Private Sub CheckAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckAll.CheckedChanged
        If CheckAll.Checked = True Then
            CheckAll.Text = "反选"
            CheckAxiX.Checked = True
            CheckAxiY.Checked = True
            CheckAxiZ.Checked = True
            CheckAxiA.Checked = True
        Else
            CheckAll.Text = "全选"
            CheckAxiX.Checked = False
            CheckAxiY.Checked = False
            CheckAxiZ.Checked = False
            CheckAxiA.Checked = False
        End If
    End Sub

    '-------------------------------------
    '处理后台计算时通过定时器读取控卡状态，更新在显示界面上
    '-------------------------------------
    Private Sub Get_ControlArray()
        ' Entries are read by axis index i - 1, so the X, Y, Z, A order in each list must match
        ' axis numbers 1 to MaxAxi. The lists are emptied first, so each tick rebuilds them.
        TLogPos.Clear()
        TActPos.Clear()
        TSpeed.Clear()
        TLmt1.Clear()
        TLmt2.Clear()
        TStop0.Clear()
        TStop1.Clear()
        TLogPos.Add(LogPosX)
        TLogPos.Add(LogPosY)
        TLogPos.Add(LogPosZ)
        TLogPos.Add(LogPosA)
        TActPos.Add(ActPosX)
        TActPos.Add(ActPosY)
        TActPos.Add(ActPosZ)
        TActPos.Add(ActPosA)
        TSpeed.Add(RunSpeedX)
        TSpeed.Add(RunSpeedY)
        TSpeed.Add(RunSpeedZ)
        TSpeed.Add(RunSpeedA)
        TLmt1.Add(LMT1X)
        TLmt1.Add(LMT1Y)
        TLmt1.Add(LMT1Z)
        TLmt1.Add(LMT1A)
        TLmt2.Add(LMT2X)
        TLmt2.Add(LMT2Y)
        TLmt2.Add(LMT2Z)
        TLmt2.Add(LMT2A)
        TStop0.Add(Stop0X)
        TStop0.Add(Stop0Y)
        TStop0.Add(Stop0Z)
        TStop0.Add(Stop0A)
        TStop1.Add(Stop1X)
        TStop1.Add(Stop1Y)
        TStop1.Add(Stop1Z)
        TStop1.Add(Stop1A)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim i As Integer
        Dim ipos, cpos, cspeed As Integer
        ' Timer2 is switched on again on every tick.
        Timer2.Enabled = True

        '初始化界面上控件数组，建立 FORM 模块级变量
        Get_ControlArray()
        '继续读当前值，更新显示
        For i = 1 To MaxAxi
            ' The displayed values are whatever ipos, cpos and cspeed hold after this call.
            CtrlCard.Get_CurrentInf(i, ipos, cpos, cspeed)
            TLogPos(i - 1).Text = Convert.ToString(ipos)
            TActPos(i - 1).Text = Convert.ToString(cpos)
            TSpeed(i - 1).Text = Convert.ToString(cspeed)
            ' Each axis uses a block of six input numbers starting at (i - 1) * 6, and offsets 0
            ' to 3 feed the four check boxes. For example, axis 2 reads inputs 6 to 9. A reading
            ' of 0 ticks a box, and any other value clears it.
            If 0 = CtrlCard.Read_Input((i - 1) * 6) Then TLmt1(i - 1).Checked = True Else TLmt1(i - 1).Checked = False
            If 0 = CtrlCard.Read_Input((i - 1) * 6 + 1) Then TLmt2(i - 1).Checked = True Else TLmt2(i - 1).Checked = False
            If 0 = CtrlCard.Read_Input((i - 1) * 6 + 2) Then TStop0(i - 1).Checked = True Else TStop0(i - 1).Checked = False
            If 0 = CtrlCard.Read_Input((i - 1) * 6 + 3) Then TStop1(i - 1).Checked = True Else TStop1(i - 1).Checked = False
        Next
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        Dim i As Integer

        For i = 1 To MaxAxi
            ' Setup_Pos is called once with a final argument of 0 and once with 1, writing 0 both
            ' times for each axis.
            CtrlCard.Setup_Pos(i, 0, 0)
            CtrlCard.Setup_Pos(i, 0, 1)
        Next
    End Sub

    Private Sub BtnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStop.Click
        Dim i As Integer
        ' The FIFO is reset before the stop commands. BtnDecStop does not do this.
        adt8948A1m.adt8940a1_reset_fifo(CtrlCard.gCardIndex)
        m_StopFlag = True
        For i = 1 To MaxAxi
            '设置每个轴正常停止
            CtrlCard.StopRun(i, 0)
        Next

    End Sub

    ''' <summary>
    ''' Works like BtnStop, except it passes stop mode 1 instead of 0 and leaves the FIFO alone.
    ''' </summary>
    Private Sub BtnDecStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDecStop.Click
        Dim i As Integer
        m_StopFlag = True
        For i = 1 To MaxAxi
            '设置每个轴正常停止
            CtrlCard.StopRun(i, 1)
        Next
    End Sub

End Class
