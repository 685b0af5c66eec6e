''' <summary>
''' Checks the I/O tab against card 0. With inputs 5 and 39 made active, only their boxes tick.
''' Ticking OUT3 writes bit 3 high. The all-open and all-close buttons then write the output bits
''' one by one.
''' </summary>
Public Class IOTests

    <Fact>
    Public Sub InputsAndOutputs_FollowTheCardAndTheirBoxes()
        Using window As New Window()
            Dim f As MianForm = window.Form
            f.TabControl1.SelectedTab = f.TabPage6
            window.SetInputs(5, 39)
            f.OUT3.Checked = True
            window.Run(5, Function() f.IN39.Checked)
            Assert.Equal({40, 16}, {f.TInput.Count, f.TOutput.Count})
            Assert.Equal({False, True, False, True}, {f.IN0.Checked, f.IN5.Checked, f.IN6.Checked, f.IN39.Checked})
            Assert.Equal({"adt8940a1_write_bit(0, 3, 1) = 0"}, window.Calls("adt8940a1_write_bit"))
            f.BtnAllOpen.PerformClick()
            window.Run(0.3)
            ' The expected list leaves out bit 3, which OUT3 already wrote high. Skip(1) passes
            ' over that first write, leaving the fifteen all-open writes, in bit order.
            Assert.Equal(Enumerable.Range(0, 16).Where(Function(n) n <> 3).Select(Function(n) $"adt8940a1_write_bit(0, {n}, 1) = 0"), window.Calls("adt8940a1_write_bit").Skip(1))
            f.BtnAllClose.PerformClick()
            window.Run(0.3)
            Assert.Equal(Enumerable.Range(0, 16).Select(Function(n) $"adt8940a1_write_bit(0, {n}, 0) = 0"), window.Calls("adt8940a1_write_bit").Skip(16))
        End Using
    End Sub

End Class
