''' <summary>
''' Checks start-up and card choice. With two cards the window reports the count and versions and
''' lists indices 0 and 1, and with none it shows one message and an empty list. Choosing a card
''' updates the hardware version and sends later calls to that card.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub Start_WithTwoCards_ShowsTheirCountVersionsAndIds()
        Using window As New Window(2)
            Assert.Equal({"可用8940A1卡数量：2"}, window.Messages)
            Assert.Equal("可用控制卡数量：2", window.Form.ToolStripStatusLabel2.Text)
            Assert.Equal("库函数版本号：1", window.Form.ToolStripStatusLabel3.Text)
            Assert.Equal("硬件版本：2", window.Form.ToolStripStatusLabel1.Text)
            Assert.Equal({"0", "1"}, window.Form.CardIndex.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub Start_WithNoCard_SaysSoAndCountsNone()
        Using window As New Window(0)
            Assert.Equal({"8940A1未正确安装"}, window.Messages)
            Assert.Equal("可用控制卡数量：0", window.Form.ToolStripStatusLabel2.Text)
            Assert.Empty(window.Form.CardIndex.Items)
        End Using
    End Sub

    <Fact>
    Public Sub ChooseCard_ShowsItsVersionAndSendsLaterCallsToIt()
        Using window As New Window(2)
            window.Form.CardIndex.SelectedIndex = 1
            Assert.Equal("硬件版本：2.1", window.Form.ToolStripStatusLabel1.Text)
            window.Form.BtnClear.PerformClick()
            ' After index 1 is chosen, clearing positions sends its counter call with card 1 as
            ' the first argument instead of card 0.
            Assert.Contains("adt8940a1_set_command_pos(1, 4, 0) = 0", window.Calls())
        End Using
    End Sub

End Class
