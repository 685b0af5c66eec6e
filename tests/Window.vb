<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens MianForm on the card's stand-in, as the program does, and closes each message box that
''' the window raises, keeping its text. The stand-in's inputs and trace go to files of this window.
''' </summary>
Friend Class Window
    Implements IDisposable

    Public ReadOnly Form As MianForm
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly closer As New Timer With {.Interval = 50}
    Private ReadOnly inputsFile As String = IO.Path.GetTempFileName()
    Private ReadOnly traceFile As String = IO.Path.GetTempFileName()

    Public Sub New(Optional ByVal cards As Integer = 1)
        Environment.SetEnvironmentVariable("STANDIN_CARDS", CStr(cards))
        Environment.SetEnvironmentVariable("STANDIN_INPUTS", inputsFile)
        Environment.SetEnvironmentVariable("STANDIN_TRACE", traceFile)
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

    ''' <summary>
    ''' Makes these inputs read 0 (active) and all others 1.
    ''' </summary>
    Public Sub SetInputs(ByVal ParamArray numbers() As Integer)
        IO.File.WriteAllText(inputsFile, String.Join(" ", numbers))
    End Sub

    ''' <summary>
    ''' The calls that reached the card, as "name(card, arguments) = result"; with a name, only the
    ''' calls whose name starts with it.
    ''' </summary>
    Public Function Calls(Optional ByVal name As String = "") As String()
        Return IO.File.ReadAllLines(traceFile).Where(Function(c) c.StartsWith(name)).ToArray()
    End Function

    ''' <summary>
    ''' Lets the window run for the given seconds, or until done holds.
    ''' </summary>
    Public Sub Run(ByVal seconds As Double, Optional ByVal done As Func(Of Boolean) = Nothing)
        Dim time As Stopwatch = Stopwatch.StartNew()
        While time.Elapsed.TotalSeconds < seconds AndAlso (done Is Nothing OrElse Not done())
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        closer.Dispose()
        Form.Dispose()
        IO.File.Delete(inputsFile)
        IO.File.Delete(traceFile)
    End Sub

End Class
