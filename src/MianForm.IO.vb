' Shows and drives a card's digital I/O on one tab. While that tab is active, Timer2 runs instead
' of Timer1, and each tick copies every input into its checkbox and then writes every output
' checkbox back to the card. Choosing a card stores its index and shows that card's hardware
' version.
Partial Public Class MianForm
    Inherits System.Windows.Forms.Form

    Public Structure SelectInfo
        Dim selectAxi() As Integer
        Dim AxiNo As Integer
        Dim MinAxi As Integer
    End Structure
    Private Sub BtnAllOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAllOpen.Click
        RefreshParaIO()
        ' Outputs 0 to MaxOUT inclusive are checked as well as written, so the later CheckOut pass
        ' keeps them on.
        For i = 0 To MaxOUT
            TOutput(i).Checked = 1
            Write_Output(i, 1)
        Next
    End Sub

    Private Sub CheckInput()
        RefreshParaIO()
        Dim iRtn As Integer
        Dim i As Integer
        For i = 0 To MaxIN
            iRtn = Read_Input(i)
            If i = 3 Then Debug.Print(CStr(i))
            ' A reading of 0 shows as checked and 1 as unchecked; any other value leaves the box
            ' unchanged.
            If iRtn = 0 Then
                TInput(i).Checked = 1
            ElseIf iRtn = 1 Then
                TInput(i).Checked = 0
            End If
        Next
        Me.Refresh()
    End Sub
    Private Sub CheckOut()
        RefreshParaIO()
        Dim i As Integer
        For i = 0 To MaxOUT
            If TOutput(i).Checked Then
                Write_Output(i, 1)
            Else
                Write_Output(i, 0)
            End If
        Next i
    End Sub
    ''' <summary>
    ''' Inputs are read before outputs are written on each tick.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        CheckInput()
        CheckOut()
    End Sub
    Private Sub TabPage6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage6.Enter
        Timer2.Enabled = True
        Timer1.Enabled = False
    End Sub

    Private Sub TabPage6_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage6.Leave
        Timer2.Enabled = False
        Timer1.Enabled = True
    End Sub

    Private Sub CardIndex_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CardIndex.SelectedIndexChanged '获取卡号，以卡号为索引
        gCardIndex = CardIndex.Text
        ToolStripStatusLabel1.Text = "硬件版本："
        Dim verhard As Single
        verhard = adt8940a1_get_hardware_ver(gCardIndex)
        ToolStripStatusLabel1.Text &= verhard
    End Sub

End Class
