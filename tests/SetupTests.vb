''' <summary>
''' Manual drive, the settings, the latch and the delay, checked by what reaches the card and what
''' the window shows.
''' </summary>
Public Class SetupTests

    <Fact>
    Public Sub ManualDrive_SetsUpTheCheckedAxesAndTakesItOffAgain()
        Using window As New Window()
            Dim f As MianForm = window.Form
            f.CheckAxiZ.Checked = False
            f.CheckAxiA.Checked = False
            f.PulseX.Text = "300"
            f.m_bManualContinue.Checked = True
            f.CheckManual.Checked = True
            Assert.Equal("禁用手动驱动", f.CheckManual.Text)
            ' With continuous manual drive chosen, enabling it reaches only the ticked axes, 1 and
            ' 2.
            Assert.Equal({"adt8940a1_manual_continue(0, 1) = 0", "adt8940a1_manual_continue(0, 2) = 0"}, window.Calls("adt8940a1_manual"))
            f.CheckManual.Checked = False
            Assert.Equal("启用手动驱动", f.CheckManual.Text)
            ' Disabling reaches all four axes, not just the ticked ones. Skip(2) passes over the
            ' two enabling calls.
            Assert.Equal({"adt8940a1_manual_disable(0, 1) = 0", "adt8940a1_manual_disable(0, 2) = 0", "adt8940a1_manual_disable(0, 3) = 0", "adt8940a1_manual_disable(0, 4) = 0"},
                         window.Calls("adt8940a1_manual").Skip(2))
            f.m_bManualContinue.Checked = False
            f.CheckManual.Checked = True
            ' Skip(6) passes over the two continuous and four disabling calls. The point moves are
            ' then sent, with X taking the 300 from PulseX.
            Assert.Equal({"adt8940a1_manual_pmove(0, 1, 300) = 0", "adt8940a1_manual_pmove(0, 2, 10000) = 0"}, window.Calls("adt8940a1_manual").Skip(6))
        End Using
    End Sub

    <Fact>
    Public Sub Settings_ReachEveryAxis()
        Using window As New Window()
            Dim f As MianForm = window.Form
            f.TabControl1.SelectedTab = f.TabPage5
            f.effectiveHigh.Checked = True
            f.Stop0Signal2.Checked = True
            f.ENABLE_HAR.Checked = True
            f.HARHIGH.Checked = True
            f.BtnSure.PerformClick()
            Assert.Equal("设置成功！", window.Messages.Last())
            Dim expected As New List(Of String)
            For axis As Integer = 1 To 4
                ' Each axis gets its pulse, limit, stop0 and stop1 mode calls in this order, with
                ' the ticked options turning the matching values to 1. Stop1 keeps 0 as its first
                ' value.
                expected.AddRange({$"adt8940a1_set_pulse_mode(0, {axis}, 1) = 0", $"adt8940a1_set_limit_mode(0, {axis}, 1, 1, 1) = 0", $"adt8940a1_set_stop0_mode(0, {axis}, 1, 1) = 0", $"adt8940a1_set_stop1_mode(0, {axis}, 0, 1) = 0"})
            Next
            ' The hard-stop mode is sent once, after all four axes, not once per axis.
            expected.Add("adt8940a1_set_hardstop_mode(0, 1, 1) = 0")
            ' Only calls named set_..._mode are compared, so the other calls made by the settings
            ' button do not disturb the order.
            Assert.Equal(expected, window.Calls().Where(Function(c) c.StartsWith("adt8940a1_set_") AndAlso c.Contains("_mode")))
        End Using
    End Sub

    <Fact>
    Public Sub Latch_CatchesTheChosenCounterOnTheChosenLevelOnEveryAxisAndClears()
        Using window As New Window()
            Dim f As MianForm = window.Form
            f.PulseX.Text = "300"
            f.PulseY.Text = "600"
            f.PulseZ.Text = "900"
            f.PulseA.Text = "1200"
            f.Start.PerformClick()
            window.Run(5, Function() f.LogPosA.Text = "1200")
            f.TabControl1.SelectedTab = f.TabPage4
            f.RLAct.Checked = True
            f.RLHigh.Checked = True
            f.BtnLockMode.PerformClick()
            ' Only the call for axis 4 is checked, but the latched message below shows a counter
            ' caught on every axis.
            Assert.Contains("adt8940a1_set_lock_position(0, 4, 1, 1, 1) = 0", window.Calls())
            f.BtnLockPos.PerformClick()
            Assert.Equal("锁存的位置    X:300  Y:600  Z:900  A:1200", window.Messages.Last())
            ' Inputs 4, 10, 16 and 22 are each axis's fifth signal in the six-per-axis numbering.
            ' After they are made active, the clear and a second read are expected to show zero on
            ' all four axes.
            window.SetInputs(4, 10, 16, 22)
            f.BtnClearLock.PerformClick()
            f.BtnLockPos.PerformClick()
            Assert.Equal("锁存的位置    X:0  Y:0  Z:0  A:0", window.Messages.Last())
        End Using
    End Sub

    <Fact>
    Public Sub Delay_KeepsItsBoxTickedUntilTheDelayEnds()
        Using window As New Window()
            Dim f As MianForm = window.Form
            f.TabControl1.SelectedTab = f.TabPage4
            f.DelayTime.Text = "300000"
            Dim time As Stopwatch = Stopwatch.StartNew()
            f.BtnStartDelay.PerformClick()
            ' The click returns only when the delay ends. 300000 in the box must block it for at
            ' least 0.3 s, and the status box is clear again afterwards.
            Assert.InRange(time.Elapsed.TotalSeconds, 0.3, 2)
            Assert.False(f.DelayStatus.Checked)
        End Using
    End Sub

End Class
