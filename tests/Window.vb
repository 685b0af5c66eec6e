''' <summary>
''' Opens MianForm on the card's stand-in, as the program does, and closes each message box that
''' the window raises, keeping its text.
''' </summary>
Friend Class Window
    Implements IDisposable

    Public ReadOnly Form As MianForm
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly closer As New Timer With {.Interval = 50}

    Public Sub New(ByVal cards As Integer)
        Environment.SetEnvironmentVariable("STANDIN_CARDS", CStr(cards))
        AddHandler closer.Tick, AddressOf CloseMessages
        closer.Start()
        Form = New MianForm
        Form.Show()
    End Sub

    Private Sub CloseMessages(ByVal sender As Object, ByVal e As EventArgs)
        For Each box As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If box.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                box.Close()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        closer.Dispose()
        Form.Dispose()
    End Sub

End Class
