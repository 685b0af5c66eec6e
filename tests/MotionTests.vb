''' <summary>
''' The motion jobs, run from the window's buttons; positions and speeds are read where the window
''' shows them.
''' </summary>
Public Class MotionTests

    ''' <summary>
    ''' Returns the logical positions of X, Y, Z and A in that order, as the window's text boxes
    ''' show them, so a test can compare all four axes in one assertion.
    ''' </summary>
    Private Shared Function Positions(ByVal f As MianForm) As String()
        Return {f.LogPosX.Text, f.LogPosY.Text, f.LogPosZ.Text, f.LogPosA.Text}
    End Function

    <Fact>
    Public Sub StatusDisplay_ShowsEachAxisPositionSpeedAndSignals()
        Using window As New Window()
            Dim f As MianForm = window.Form
            ' Inputs come in blocks of six per axis, starting from X. Input 0 is X's first signal,
            ' 9 is Y's fourth, 14 is Z's third and 19 is A's second, so one signal is active on
            ' each axis.
            window.SetInputs(0, 9, 14, 19)
            f.CheckAll.Checked = False
            f.CheckAxiA.Checked = True
            f.PulseA.Text = "6000"
            f.Start.PerformClick()
            ' Waits up to five seconds for A to reach its running speed of 3000, move its real
            ' counter and show LMT2A. The extra 0.3 s that follows lets every field refresh before
            ' they are all read together.
            window.Run(5, Function() f.RunSpeedA.Text = "3000" AndAlso f.ActPosA.Text <> "0" AndAlso f.LMT2A.Checked)
            window.Run(0.3)
            Assert.Equal(4, f.TLogPos.Count)
            Assert.Equal({"0", "0", "0", "3000"}, {f.RunSpeedX.Text, f.RunSpeedY.Text, f.RunSpeedZ.Text, f.RunSpeedA.Text})
            Assert.Equal({"0", "0", "0"}, Positions(f).Take(3))
            Assert.NotEqual("0", f.LogPosA.Text)
            Assert.NotEqual("0", f.ActPosA.Text)
            ' The ticked boxes are expected to be exactly LMT1X, Stop1Y, Stop0Z and LMT2A,
            ' matching the six-per-axis numbering of the active inputs. The axes not asked to move
            ' must show a speed of 0.
            Assert.Equal({True, False, False, False, False, False, False, True, False, False, True, False, False, True, False, False},
                         {f.LMT1X.Checked, f.LMT2X.Checked, f.Stop0X.Checked, f.Stop1X.Checked, f.LMT1Y.Checked, f.LMT2Y.Checked, f.Stop0Y.Checked, f.Stop1Y.Checked,
                          f.LMT1Z.Checked, f.LMT2Z.Checked, f.Stop0Z.Checked, f.Stop1Z.Checked, f.LMT1A.Checked, f.LMT2A.Checked, f.Stop0A.Checked, f.Stop1A.Checked})
        End Using
    End Sub

    <Fact>
    Public Sub CheckAll_ClearsAndSetsEveryAxis()
        Using window As New Window()
            Dim f As MianForm = window.Form
            f.CheckAll.Checked = False
            ' The caption switches between two texts as the box changes. Unticking clears all four
            ' axis boxes, and ticking sets them all again.
            Assert.Equal("全选", f.CheckAll.Text)
            Assert.Equal({False, False, False, False}, {f.CheckAxiX.Checked, f.CheckAxiY.Checked, f.CheckAxiZ.Checked, f.CheckAxiA.Checked})
            f.CheckAll.Checked = True
            Assert.Equal("反选", f.CheckAll.Text)
            Assert.Equal({True, True, True, True}, {f.CheckAxiX.Checked, f.CheckAxiY.Checked, f.CheckAxiZ.Checked, f.CheckAxiA.Checked})
        End Using
    End Sub

    <Fact>
    Public Sub FixedPulseMove_MovesEachCheckedAxisByItsPulses()
        Using window As New Window()
            Dim f As MianForm = window.Form
            ' All four axes start ticked, so clearing Z and A leaves X and Y to move by their own
            ' pulse counts. The negative count sends Y backwards to -600.
            f.CheckAxiZ.Checked = False
            f.CheckAxiA.Checked = False
            f.PulseX.Text = "300"
            f.PulseY.Text = "-600"
            f.Start.PerformClick()
            window.Run(5, Function() f.LogPosY.Text = "-600")
            Assert.Equal({"300", "-600", "0", "0"}, Positions(f))
            ' Card calls number axes from 1, so axis 2 is Y. No speed box is changed, so this
            ' checks the values the form sends by default.
            Assert.Contains("adt8940a1_set_speed(0, 2, 1000, 3000, 1500) = 0", window.Calls())
        End Using
    End Sub

    <Fact>
    Public Sub ContinuousMove_RunsPastItsPulsesUntilDecelerationStop()
        Using window As New Window()
            Dim f As MianForm = window.Form
            ' In continuous mode, Start keeps X running past its 100 pulses. The test waits for X
            ' to pass 1000 to prove it.
            f.Cmove.Checked = True
            f.CheckAll.Checked = False
            f.CheckAxiX.Checked = True
            f.PulseX.Text = "100"
            f.Start.PerformClick()
            window.Run(5, Function() CInt(f.LogPosX.Text) > 1000)
            f.BtnDecStop.PerformClick()
            window.Run(5, Function() f.RunSpeedX.Text = "0")
            ' The position is taken once the speed reads 0 and read again 0.3 s later. The two
            ' readings must match, so the deceleration stop left the axis still.
            Dim stopped As String = f.LogPosX.Text
            window.Run(0.3)
            Assert.True(CInt(stopped) > 1000)
            Assert.Equal(stopped, f.LogPosX.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LineInterpolation_MovesTheCheckedAxesTogetherByTheFirstPulses()
        Using window As New Window()
            Dim f As MianForm = window.Form
            f.LineInp.Checked = True
            f.CheckAxiY.Checked = False
            f.CheckAxiA.Checked = False
            f.PulseX.Text = "300"
            f.PulseY.Text = "600"
            f.Start.PerformClick()
            ' With X and Z ticked, the ticked axes take the pulse boxes in order. X takes PulseX
            ' (300) and Z takes PulseY (600), while the unticked Y stays at 0.
            window.Run(5, Function() f.LogPosX.Text = "300" AndAlso f.LogPosZ.Text = "600")
            Assert.Equal({"300", "0", "600", "0"}, Positions(f))
        End Using
    End Sub

    <Fact>
    Public Sub Stop_EmptiesTheBufferAndStandsTheAxes()
        Using window As New Window()
            Dim f As MianForm = window.Form
            f.TabControl1.SelectedTab = f.TabPage3
            f.CheckAll.Checked = False
            f.CheckAxiX.Checked = True
            f.Speed_X2.Text = "1000"
            ' Each queued move defaults to 100 pulses for X, since five of them reach 500 in the
            ' buffered test below. Ten moves would end at 1000, so stopping below 500 shows the
            ' stop emptied the queue rather than letting it drain.
            f.CmdNum.Text = "10"
            f.BtnFifoInp.PerformClick()
            window.Run(5, Function() f.LogPosX.Text <> "0")
            f.BtnStop.PerformClick()
            ' The same settle check as the deceleration stop: the position at zero speed must
            ' still hold after 0.3 s more.
            window.Run(5, Function() f.RunSpeedX.Text = "0")
            Dim stopped As String = f.LogPosX.Text
            window.Run(0.3)
            Assert.True(CInt(stopped) < 500)
            Assert.Equal(stopped, f.LogPosX.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClearPositions_SetsBothCountersToZero()
        Using window As New Window()
            Dim f As MianForm = window.Form
            f.PulseX.Text = "300"
            f.Start.PerformClick()
            window.Run(5, Function() f.ActPosX.Text = "300")
            f.BtnClear.PerformClick()
            ' Clearing sets both counters to zero. The wait is on the real counter, and the
            ' logical one must read 0 as well.
            window.Run(5, Function() f.ActPosX.Text = "0")
            Assert.Equal({"0", "0"}, {f.LogPosX.Text, f.ActPosX.Text})
        End Using
    End Sub

    <Fact>
    Public Sub Homing_EndsAtStop0WithTheCountersAtZero()
        Using window As New Window()
            Dim f As MianForm = window.Form
            f.PulseX.Text = "300"
            f.Start.PerformClick()
            window.Run(5, Function() f.LogPosX.Text = "300")
            ' Input 2 is X's third signal, Stop0X, in the six-per-axis numbering. Homing is
            ' expected to end on it with both the counter and the status at 0.
            window.SetInputs(2)
            f.Return0.PerformClick()
            window.Run(5, Function() f.LogPosX.Text = "0")
            Assert.Equal("成功", window.Messages.Last())
            Assert.Equal("回原点状态：0", f.Return0Status.Text)
            Assert.Equal("0", f.LogPosX.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CompositeMotion_MovesSingleAxesAndLinesRelativeOrAbsolute()
        Using window As New Window()
            Dim f As MianForm = window.Form
            f.TabControl1.SelectedTab = f.TabPage2
            f.CheckAxiZ.Checked = False
            f.CheckAxiA.Checked = False
            f.PulseX.Text = "300"
            f.PulseY.Text = "400"
            f.TAccX.Text = "1"
            ' In the default mode each ticked axis moves on its own by its relative pulses, so X
            ' goes to 300 and Y to 400.
            f.BtnStart2.PerformClick()
            window.Run(5, Function() f.LogPosY.Text = "400")
            Assert.Contains("adt8940a1_set_speed(0, 1, 1000, 2000, 1000) = 0", window.Calls())
            ' Motion2 moves X and Y together as a line. Still relative, it adds 300 and 400 again,
            ' taking them to 600 and 800.
            f.Motion2.Checked = True
            f.BtnStart2.PerformClick()
            window.Run(5, Function() f.LogPosX.Text = "600" AndAlso f.LogPosY.Text = "800")
            Assert.Equal({"600", "800", "0", "0"}, Positions(f))
            ' In absolute mode the same pulse values become targets, so X and Y go back to 300 and
            ' 400 rather than on to 900 and 1200.
            f.absolute.Checked = True
            f.BtnStart2.PerformClick()
            window.Run(5, Function() f.LogPosX.Text = "300" AndAlso f.LogPosY.Text = "400")
            Assert.Equal({"300", "400", "0", "0"}, Positions(f))
            ' Motion1, still absolute, moves X alone to its new target of 100, while Y keeps its
            ' 400.
            f.Motion1.Checked = True
            f.PulseX.Text = "100"
            f.BtnStart2.PerformClick()
            window.Run(5, Function() f.LogPosX.Text = "100")
            Assert.Equal({"100", "400", "0", "0"}, Positions(f))
        End Using
    End Sub

    <Fact>
    Public Sub BufferedInterpolation_RunsEachQueuedMoveInTurn()
        Using window As New Window()
            Dim f As MianForm = window.Form
            f.TabControl1.SelectedTab = f.TabPage3
            f.CheckAxiZ.Checked = False
            f.CheckAxiA.Checked = False
            f.Pulse_Y2.Text = "-200"
            f.CmdNum.Text = "5"
            f.BtnFifoInp.PerformClick()
            ' Five queued moves of X's default 100 and Y's -200 add up to 500 and -1000. Z and A
            ' are unticked and stay at 0.
            window.Run(5, Function() f.LogPosX.Text = "500" AndAlso f.LogPosY.Text = "-1000")
            Assert.Equal({"500", "-1000", "0", "0"}, Positions(f))
        End Using
    End Sub

    <Fact>
    Public Sub WrongAxisCount_InLineAndCompositeInterpolation_AsksForTheRightAxes()
        Using window As New Window()
            Dim f As MianForm = window.Form
            f.CheckAll.Checked = False
            f.CheckAxiX.Checked = True
            f.LineInp.Checked = True
            f.Start.PerformClick()
            f.TabControl1.SelectedTab = f.TabPage2
            f.Motion2.Checked = True
            f.BtnStart2.PerformClick()
            ' Skip(1) passes over the card-count message shown at start-up. Line interpolation
            ' with one axis and the composite line each raise the same refusal, and no axis moves.
            Assert.Equal({"请选择正确的插补轴！", "请选择正确的插补轴！"}, window.Messages.Skip(1))
            Assert.Equal({"0", "0", "0", "0"}, Positions(f))
        End Using
    End Sub

    <Fact>
    Public Sub FullBuffer_DropsEachFurtherMoveWithAMessage()
        Using window As New Window()
            Dim f As MianForm = window.Form
            f.TabControl1.SelectedTab = f.TabPage3
            f.CheckAll.Checked = False
            f.CheckAxiX.Checked = True
            f.Speed_X2.Text = "10"
            f.CmdNum.Text = "70"
            f.BtnFifoInp.PerformClick()
            ' Seventy slow moves overfill the buffer. The last five are refused one by one, each
            ' with the same message.
            Assert.Equal(Enumerable.Repeat("缓存已满，稍后添加！", 5), window.Messages.Skip(1))
        End Using
    End Sub

    <Fact>
    Public Sub Homing_OnTheNegativeLimitOrWhileXMoves_Fails()
        Using window As New Window()
            window.Form.Cmove.Checked = True
            window.Form.Start.PerformClick()
            window.Form.Return0.PerformClick()
            ' Homing while X runs continuously fails, and the status label keeps its initial text.
            Assert.Equal({"回零失败"}, window.Messages.Skip(1))
            Assert.Equal("回零状态", window.Form.Return0Status.Text)
            window.Form.BtnStop.PerformClick()
            ' After the stop, input 0, X's first signal and the negative limit by this test's
            ' name, is made active. Homing then fails again and shows status -1.
            window.SetInputs(0)
            window.Form.Return0.PerformClick()
            Assert.Equal("回零失败", window.Messages.Last())
            Assert.Equal("回原点状态：-1", window.Form.Return0Status.Text)
        End Using
    End Sub

End Class
