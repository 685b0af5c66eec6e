''' <summary>
''' STAND-IN for the four-axis motion card and its driver library, a Windows DLL that can't be had
''' here. It holds only the calls that MianForm and CtrlCard make, card number first, and simulates
''' the cards from what it is told:
''' - STANDIN_CARDS: how many cards there are (default 1), with ids 0, 1, ...; 0 means none.
''' - Each card has axes 1 to 4, inputs 0 to 39 and outputs 0 to 15. Axis n owns the block of six
'''   inputs from (n - 1) * 6: offset 0 is its negative limit, 2 its STOP0 and 4 its latch input.
''' - STANDIN_INPUTS: a text file of input numbers that read 0 (active); every other input reads 1.
''' - STANDIN_TRACE: a file that gets one line for every call but the reads.
''' An unknown card or axis is refused with a non-zero return.
''' </summary>
Module adt8948A1m

    Private Const LibVersion As Integer = 1
    Private Const FifoSize As Integer = 64
    Private Const LatchInput As Integer = 4

    Private Class Motion
        Public Axes() As Integer
        ' The pulses of each axis, or its direction (1 or -1) in a continuous move.
        Public Pulses() As Integer
        Public Done() As Integer
        Public Speed As Integer
        Public Start As Double
        Public Continuous As Boolean
        Public Homing As Boolean
        Public Queued As Boolean
    End Class

    Private Class Axis
        Public Card As Card
        Public Number As Integer
        Public LogPos, ActPos As Integer
        Public StartV, Speed, Acc As Integer
        Public Move As Motion
        Public HomeStatus As Integer
        Public HomeSpeed As Integer = 500
        Public LatchOn, LatchCounter, LatchLevel, LatchStatus, LatchPos As Integer
        Public Settings As New Dictionary(Of String, Integer())
    End Class

    Private Class Card
        Public Id As Integer
        Public HardwareVersion As Single
        Public Axes(4) As Axis
        Public Outputs(15) As Integer
        Public Moves As New List(Of Motion)
        Public Fifo As New Queue(Of Motion)
        Public FifoEnd As Double
        Public DelayEnd As Double
        Public HardStop() As Integer
    End Class

    Private cards As New List(Of Card)
    Private clock As Stopwatch = Stopwatch.StartNew()
    Private inputsStamp As String
    Private activeInputs As New HashSet(Of Integer)

    Private Function Now() As Double
        Return clock.Elapsed.TotalSeconds
    End Function

    ''' <summary>
    ''' Appends the call to the STANDIN_TRACE file, if one is named, and returns its result.
    ''' </summary>
    Private Function Trace(ByVal result As Integer, ByVal args() As Object, <Runtime.CompilerServices.CallerMemberName> Optional ByVal name As String = "") As Integer
        Dim file As String = Environment.GetEnvironmentVariable("STANDIN_TRACE")
        If Not String.IsNullOrEmpty(file) Then
            IO.File.AppendAllText(file, name & "(" & String.Join(", ", args) & ") = " & result & vbLf)
        End If
        Return result
    End Function

    ''' <summary>
    ''' Finds the card, brought up to the present. Nothing when there is no such card.
    ''' </summary>
    Private Function FindCard(ByVal cardNo As Integer) As Card
        For Each c As Card In cards
            If c.Id = cardNo Then
                Update(c)
                Return c
            End If
        Next
        Return Nothing
    End Function

    Private Function FindAxis(ByVal cardNo As Integer, ByVal axisNo As Integer) As Axis
        Dim c As Card = FindCard(cardNo)
        If c Is Nothing OrElse axisNo < 1 OrElse axisNo > 4 Then Return Nothing
        Return c.Axes(axisNo)
    End Function

    Private Function ReadInput(ByVal number As Integer) As Integer
        Dim file As String = Environment.GetEnvironmentVariable("STANDIN_INPUTS")
        Dim stamp As String = file
        If Not String.IsNullOrEmpty(file) AndAlso IO.File.Exists(file) Then
            Dim info As New IO.FileInfo(file)
            stamp &= "|" & info.LastWriteTimeUtc.Ticks & "|" & info.Length
        End If
        If stamp <> inputsStamp Then
            inputsStamp = stamp
            activeInputs.Clear()
            If stamp <> file Then
                For Each word As String In IO.File.ReadAllText(file).Split(New Char() {" "c, ","c, vbTab, vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
                    activeInputs.Add(CInt(word))
                Next
            End If
        End If
        Return If(activeInputs.Contains(number), 0, 1)
    End Function

    ''' <summary>
    ''' Runs the card's motion, homing, latches and buffer up to the present.
    ''' </summary>
    Private Sub Update(ByVal c As Card)
        Dim t As Double = Now()
        Dim started As Boolean = True
        While started
            For Each m As Motion In c.Moves.ToArray()
                If Advance(c, m, t) Then Finish(c, m, m.Start + Duration(m))
            Next
            started = False
            If c.Fifo.Count > 0 AndAlso c.Fifo.Peek().Axes.All(Function(a) c.Axes(a).Move Is Nothing) Then
                Dim m As Motion = c.Fifo.Dequeue()
                m.Start = Math.Max(m.Start, c.FifoEnd)
                Begin(c, m)
                started = True
            End If
        End While
        For Each a As Axis In c.Axes.Skip(1)
            Dim input As Integer = (a.Number - 1) * 6
            If a.LatchOn = 1 AndAlso a.LatchStatus = 0 AndAlso ReadInput(input + LatchInput) = a.LatchLevel Then
                a.LatchStatus = 1
                a.LatchPos = If(a.LatchCounter = 0, a.LogPos, a.ActPos)
            End If
            If a.Move IsNot Nothing AndAlso a.Move.Homing Then
                If ReadInput(input) = 0 Then
                    Finish(c, a.Move, t)
                    a.HomeStatus = -1
                ElseIf ReadInput(input + 2) = 0 Then
                    Finish(c, a.Move, t)
                    a.LogPos = 0
                    a.ActPos = 0
                    a.HomeStatus = 0
                End If
            End If
        Next
    End Sub

    Private Function Duration(ByVal m As Motion) As Double
        Return Math.Max(1, m.Pulses.Max(Function(p) Math.Abs(p))) / Math.Max(m.Speed, 1)
    End Function

    ''' <summary>
    ''' Moves the motion's axes to where they are at time t; True once the motion has arrived.
    ''' </summary>
    Private Function Advance(ByVal c As Card, ByVal m As Motion, ByVal t As Double) As Boolean
        If t < m.Start Then Return False
        Dim part As Double = If(m.Continuous, Math.Floor(Math.Max(m.Speed, 0) * (t - m.Start)), Math.Min(1, (t - m.Start) / Duration(m)))
        For i As Integer = 0 To m.Axes.Length - 1
            Dim n As Integer = CInt(Fix(m.Pulses(i) * part))
            c.Axes(m.Axes(i)).LogPos += n - m.Done(i)
            c.Axes(m.Axes(i)).ActPos += n - m.Done(i)
            m.Done(i) = n
        Next
        Return Not m.Continuous AndAlso part >= 1
    End Function

    Private Sub Begin(ByVal c As Card, ByVal m As Motion)
        ReDim m.Done(m.Axes.Length - 1)
        For Each a As Integer In m.Axes
            c.Axes(a).Move = m
        Next
        c.Moves.Add(m)
    End Sub

    Private Sub Finish(ByVal c As Card, ByVal m As Motion, ByVal time As Double)
        If m.Queued Then c.FifoEnd = time
        For Each a As Integer In m.Axes
            c.Axes(a).Move = Nothing
        Next
        c.Moves.Remove(m)
    End Sub

    ''' <summary>
    ''' Starts a move of the given axes at the speed set on the lowest of them; refused with 1 for
    ''' an unknown card or axis, or an axis that is moving.
    ''' </summary>
    Private Function StartMove(ByVal cardNo As Integer, ByVal axes() As Integer, ByVal pulses() As Integer, Optional ByVal continuous As Boolean = False) As Integer
        Dim c As Card = FindCard(cardNo)
        If c Is Nothing OrElse axes.Any(Function(a) a < 1 OrElse a > 4 OrElse c.Axes(a).Move IsNot Nothing) Then Return 1
        Begin(c, New Motion With {.Axes = axes, .Pulses = pulses, .Speed = c.Axes(axes.Min()).Speed, .Start = Now(), .Continuous = continuous})
        Return 0
    End Function

    ''' <summary>
    ''' Queues a buffered move, which runs at its own speed once those before it have run.
    ''' </summary>
    Private Function Enqueue(ByVal cardNo As Integer, ByVal axes() As Integer, ByVal pulses() As Integer, ByVal speed As Integer) As Integer
        Dim c As Card = FindCard(cardNo)
        If c Is Nothing OrElse axes.Any(Function(a) a < 1 OrElse a > 4) Then Return 1
        c.Fifo.Enqueue(New Motion With {.Axes = axes, .Pulses = pulses, .Speed = speed, .Start = Now(), .Queued = True})
        Update(c)
        Return 0
    End Function

    ''' <summary>
    ''' Keeps a setting of the axis under the name of the call that made it.
    ''' </summary>
    Private Function Keep(ByVal cardNo As Integer, ByVal axisNo As Integer, ByVal values() As Integer, <Runtime.CompilerServices.CallerMemberName> Optional ByVal name As String = "") As Integer
        Dim a As Axis = FindAxis(cardNo, axisNo)
        If a IsNot Nothing Then a.Settings(name) = values
        Return Trace(If(a Is Nothing, 1, 0), New Object() {cardNo, axisNo}.Concat(values.Cast(Of Object)()).ToArray(), name)
    End Function

    ''' <summary>
    ''' Reads a value of the axis into value.
    ''' </summary>
    Private Function Read(ByVal cardNo As Integer, ByVal axisNo As Integer, ByRef value As Integer, ByVal field As Func(Of Axis, Integer)) As Integer
        Dim a As Axis = FindAxis(cardNo, axisNo)
        If a Is Nothing Then Return 1
        value = field(a)
        Return 0
    End Function

    ''' <summary>
    ''' Opens the library; returns the number of cards, as STANDIN_CARDS says.
    ''' </summary>
    Public Function adt8940a1_initial() As Integer
        Dim count As String = Environment.GetEnvironmentVariable("STANDIN_CARDS")
        cards.Clear()
        For i As Integer = 0 To If(String.IsNullOrEmpty(count), 1, CInt(count)) - 1
            Dim c As New Card With {.Id = i, .HardwareVersion = 2 + i / 10.0F}
            For a As Integer = 1 To 4
                c.Axes(a) = New Axis With {.Card = c, .Number = a}
            Next
            cards.Add(c)
        Next
        Return Trace(cards.Count, {})
    End Function

    ''' <summary>
    ''' Fills one card id for each card into first and the elements that follow it.
    ''' </summary>
    Public Function adt8940a1_get_card_index(ByRef first As Integer) As Integer
        For i As Integer = 0 To cards.Count - 1
            Runtime.CompilerServices.Unsafe.Add(first, i) = cards(i).Id
        Next
        Return 0
    End Function

    Public Function adt8940a1_get_lib_version(ByVal cardNo As Integer) As Integer
        Return LibVersion
    End Function

    Public Function adt8940a1_get_hardware_ver(ByVal cardNo As Integer) As Single
        Dim c As Card = FindCard(cardNo)
        Return If(c Is Nothing, -1, c.HardwareVersion)
    End Function

    Public Function adt8940a1_get_command_pos(ByVal cardNo As Integer, ByVal axisNo As Integer, ByRef pos As Integer) As Integer
        Return Read(cardNo, axisNo, pos, Function(a) a.LogPos)
    End Function

    Public Function adt8940a1_get_actual_pos(ByVal cardNo As Integer, ByVal axisNo As Integer, ByRef pos As Integer) As Integer
        Return Read(cardNo, axisNo, pos, Function(a) a.ActPos)
    End Function

    ''' <summary>
    ''' The drive speed while the axis moves, 0 while it stands.
    ''' </summary>
    Public Function adt8940a1_get_speed(ByVal cardNo As Integer, ByVal axisNo As Integer, ByRef speed As Integer) As Integer
        Return Read(cardNo, axisNo, speed, Function(a) If(a.Move Is Nothing, 0, a.Move.Speed))
    End Function

    Public Function adt8940a1_read_bit(ByVal cardNo As Integer, ByVal number As Integer) As Integer
        If FindCard(cardNo) Is Nothing OrElse number < 0 OrElse number > 39 Then Return -1
        Return ReadInput(number)
    End Function

    Public Function adt8940a1_write_bit(ByVal cardNo As Integer, ByVal number As Integer, ByVal value As Integer) As Integer
        Dim c As Card = FindCard(cardNo)
        If c Is Nothing OrElse number < 0 OrElse number > 15 Then Return Trace(1, {cardNo, number, value})
        If c.Outputs(number) = value Then Return 0
        c.Outputs(number) = value
        Return Trace(0, {cardNo, number, value})
    End Function

    Public Function adt8940a1_set_command_pos(ByVal cardNo As Integer, ByVal axisNo As Integer, ByVal pos As Integer) As Integer
        Dim a As Axis = FindAxis(cardNo, axisNo)
        If a IsNot Nothing Then a.LogPos = pos
        Return Trace(If(a Is Nothing, 1, 0), {cardNo, axisNo, pos})
    End Function

    Public Function adt8940a1_set_actual_pos(ByVal cardNo As Integer, ByVal axisNo As Integer, ByVal pos As Integer) As Integer
        Dim a As Axis = FindAxis(cardNo, axisNo)
        If a IsNot Nothing Then a.ActPos = pos
        Return Trace(If(a Is Nothing, 1, 0), {cardNo, axisNo, pos})
    End Function

    ''' <summary>
    ''' Ends the axis's motion where it is, with every axis that moves with it; mode 0 stops at once
    ''' and 1 decelerates, which the simulation does not tell apart. A stopped homing fails.
    ''' </summary>
    Public Function adt8940a1_stop(ByVal cardNo As Integer, ByVal axisNo As Integer, ByVal mode As Integer) As Integer
        Dim a As Axis = FindAxis(cardNo, axisNo)
        If a IsNot Nothing AndAlso a.Move IsNot Nothing Then
            If a.Move.Homing Then a.HomeStatus = -1
            Finish(a.Card, a.Move, Now())
        End If
        Return Trace(If(a Is Nothing, 1, 0), {cardNo, axisNo, mode})
    End Function

    Public Function adt8940a1_set_speed(ByVal cardNo As Integer, ByVal axisNo As Integer, ByVal startV As Integer, ByVal speed As Integer, ByVal acc As Integer) As Integer
        Dim a As Axis = FindAxis(cardNo, axisNo)
        If a IsNot Nothing Then
            a.StartV = startV
            a.Speed = speed
            a.Acc = acc
        End If
        Return Trace(If(a Is Nothing, 1, 0), {cardNo, axisNo, startV, speed, acc})
    End Function

    Public Function adt8940a1_pmove(ByVal cardNo As Integer, ByVal axisNo As Integer, ByVal pulses As Integer) As Integer
        Return Trace(StartMove(cardNo, {axisNo}, {pulses}), {cardNo, axisNo, pulses})
    End Function

    ''' <summary>
    ''' Runs the axis until it is stopped: direction 0 is positive, any other negative.
    ''' </summary>
    Public Function adt8940a1_continue_move(ByVal cardNo As Integer, ByVal axisNo As Integer, ByVal direction As Integer) As Integer
        Return Trace(StartMove(cardNo, {axisNo}, {If(direction = 0, 1, -1)}, True), {cardNo, axisNo, direction})
    End Function

    Public Function adt8940a1_inp_move2(ByVal cardNo As Integer, ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer) As Integer
        Return Trace(StartMove(cardNo, {axis1, axis2}, {pulse1, pulse2}), {cardNo, axis1, axis2, pulse1, pulse2})
    End Function

    Public Function adt8940a1_inp_move3(ByVal cardNo As Integer, ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal axis3 As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer) As Integer
        Return Trace(StartMove(cardNo, {axis1, axis2, axis3}, {pulse1, pulse2, pulse3}), {cardNo, axis1, axis2, axis3, pulse1, pulse2, pulse3})
    End Function

    Public Function adt8940a1_inp_move4(ByVal cardNo As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, ByVal pulse4 As Integer) As Integer
        Return Trace(StartMove(cardNo, {1, 2, 3, 4}, {pulse1, pulse2, pulse3, pulse4}), {cardNo, pulse1, pulse2, pulse3, pulse4})
    End Function

    Public Function adt8940a1_fifo_inp_move1(ByVal cardNo As Integer, ByVal axisNo As Integer, ByVal pulses As Integer, ByVal speed As Integer) As Integer
        Return Trace(Enqueue(cardNo, {axisNo}, {pulses}, speed), {cardNo, axisNo, pulses, speed})
    End Function

    Public Function adt8940a1_fifo_inp_move2(ByVal cardNo As Integer, ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal speed As Integer) As Integer
        Return Trace(Enqueue(cardNo, {axis1, axis2}, {pulse1, pulse2}, speed), {cardNo, axis1, axis2, pulse1, pulse2, speed})
    End Function

    Public Function adt8940a1_fifo_inp_move3(ByVal cardNo As Integer, ByVal axis1 As Integer, ByVal axis2 As Integer, ByVal axis3 As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, ByVal speed As Integer) As Integer
        Return Trace(Enqueue(cardNo, {axis1, axis2, axis3}, {pulse1, pulse2, pulse3}, speed), {cardNo, axis1, axis2, axis3, pulse1, pulse2, pulse3, speed})
    End Function

    Public Function adt8940a1_fifo_inp_move4(ByVal cardNo As Integer, ByVal pulse1 As Integer, ByVal pulse2 As Integer, ByVal pulse3 As Integer, ByVal pulse4 As Integer, ByVal speed As Integer) As Integer
        Return Trace(Enqueue(cardNo, {1, 2, 3, 4}, {pulse1, pulse2, pulse3, pulse4}, speed), {cardNo, pulse1, pulse2, pulse3, pulse4, speed})
    End Function

    ''' <summary>
    ''' 1 while FifoSize buffered moves wait.
    ''' </summary>
    Public Function adt8940a1_read_fifo_full(ByVal cardNo As Integer) As Integer
        Dim c As Card = FindCard(cardNo)
        If c Is Nothing Then Return -1
        Return If(c.Fifo.Count >= FifoSize, 1, 0)
    End Function

    ''' <summary>
    ''' Drops the buffered moves that still wait.
    ''' </summary>
    Public Function adt8940a1_reset_fifo(ByVal cardNo As Integer) As Integer
        Dim c As Card = FindCard(cardNo)
        If c IsNot Nothing Then c.Fifo.Clear()
        Return Trace(If(c Is Nothing, 1, 0), {cardNo})
    End Function

    Public Function adt8940a1_manual_pmove(ByVal cardNo As Integer, ByVal axisNo As Integer, ByVal pulses As Integer) As Integer
        Return Keep(cardNo, axisNo, {pulses})
    End Function

    Public Function adt8940a1_manual_continue(ByVal cardNo As Integer, ByVal axisNo As Integer) As Integer
        Return Keep(cardNo, axisNo, {})
    End Function

    Public Function adt8940a1_manual_disable(ByVal cardNo As Integer, ByVal axisNo As Integer) As Integer
        Return Keep(cardNo, axisNo, {})
    End Function

    Public Function adt8940a1_set_pulse_mode(ByVal cardNo As Integer, ByVal axisNo As Integer, ByVal mode As Integer) As Integer
        Return Keep(cardNo, axisNo, {mode})
    End Function

    Public Function adt8940a1_set_limit_mode(ByVal cardNo As Integer, ByVal axisNo As Integer, ByVal positive As Integer, ByVal negative As Integer, ByVal level As Integer) As Integer
        Return Keep(cardNo, axisNo, {positive, negative, level})
    End Function

    Public Function adt8940a1_set_stop0_mode(ByVal cardNo As Integer, ByVal axisNo As Integer, ByVal enable As Integer, ByVal level As Integer) As Integer
        Return Keep(cardNo, axisNo, {enable, level})
    End Function

    Public Function adt8940a1_set_stop1_mode(ByVal cardNo As Integer, ByVal axisNo As Integer, ByVal enable As Integer, ByVal level As Integer) As Integer
        Return Keep(cardNo, axisNo, {enable, level})
    End Function

    Public Function adt8940a1_set_hardstop_mode(ByVal cardNo As Integer, ByVal enable As Integer, ByVal level As Integer) As Integer
        Dim c As Card = FindCard(cardNo)
        If c IsNot Nothing Then c.HardStop = {enable, level}
        Return Trace(If(c Is Nothing, 1, 0), {cardNo, enable, level})
    End Function

    Public Function adt8940a1_SetHomeMode_Ex(ByVal cardNo As Integer, ByVal axisNo As Integer, ByVal ParamArray values() As Integer) As Integer
        Return Keep(cardNo, axisNo, values)
    End Function

    ''' <summary>
    ''' The second value is the speed at which the axis searches for its home.
    ''' </summary>
    Public Function adt8940a1_SetHomeSpeed_Ex(ByVal cardNo As Integer, ByVal axisNo As Integer, ByVal ParamArray values() As Integer) As Integer
        Dim a As Axis = FindAxis(cardNo, axisNo)
        If a IsNot Nothing Then a.HomeSpeed = values(1)
        Return Keep(cardNo, axisNo, values)
    End Function

    ''' <summary>
    ''' Runs the axis in the negative direction until its STOP0 input is active, then sets both
    ''' counters to 0; its negative limit active first fails the homing.
    ''' </summary>
    Public Function adt8940a1_HomeProcess_Ex(ByVal cardNo As Integer, ByVal axisNo As Integer) As Integer
        Dim a As Axis = FindAxis(cardNo, axisNo)
        Dim result As Integer = StartMove(cardNo, {axisNo}, {-1}, True)
        If a IsNot Nothing Then a.HomeStatus = If(result = 0, 1, -1)
        If result = 0 Then
            a.Move.Speed = a.HomeSpeed
            a.Move.Homing = True
            Update(a.Card)
        End If
        Return Trace(result, {cardNo, axisNo})
    End Function

    ''' <summary>
    ''' 0 when homed, 1 while the axis homes, negative when the homing failed or the axis is unknown.
    ''' </summary>
    Public Function adt8940a1_GetHomeStatus_Ex(ByVal cardNo As Integer, ByVal axisNo As Integer) As Integer
        Dim a As Axis = FindAxis(cardNo, axisNo)
        Return If(a Is Nothing, -1, a.HomeStatus)
    End Function

    ''' <summary>
    ''' Mode 1 latches the logical (counter 0) or actual (counter 1) counter the first time the axis's
    ''' latch input reads the level, 0 or 1.
    ''' </summary>
    Public Function adt8940a1_set_lock_position(ByVal cardNo As Integer, ByVal axisNo As Integer, ByVal mode As Integer, ByVal counter As Integer, ByVal level As Integer) As Integer
        Dim a As Axis = FindAxis(cardNo, axisNo)
        If a IsNot Nothing Then
            a.LatchOn = mode
            a.LatchCounter = counter
            a.LatchLevel = level
            Update(a.Card)
        End If
        Return Trace(If(a Is Nothing, 1, 0), {cardNo, axisNo, mode, counter, level})
    End Function

    Public Function adt8940a1_get_lock_status(ByVal cardNo As Integer, ByVal axisNo As Integer, ByRef status As Integer) As Integer
        Return Read(cardNo, axisNo, status, Function(a) a.LatchStatus)
    End Function

    Public Function adt8940a1_get_lock_position(ByVal cardNo As Integer, ByVal axisNo As Integer, ByRef pos As Integer) As Integer
        Return Read(cardNo, axisNo, pos, Function(a) a.LatchPos)
    End Function

    Public Function adt8940a1_clr_lock_status(ByVal cardNo As Integer, ByVal axisNo As Integer) As Integer
        Dim a As Axis = FindAxis(cardNo, axisNo)
        If a IsNot Nothing Then
            a.LatchStatus = 0
            a.LatchPos = 0
        End If
        Return Trace(If(a Is Nothing, 1, 0), {cardNo, axisNo})
    End Function

    ''' <summary>
    ''' Starts the card's delay of time microseconds.
    ''' </summary>
    Public Function adt8940a1_set_delay_time(ByVal cardNo As Integer, ByVal time As Integer) As Integer
        Dim c As Card = FindCard(cardNo)
        If c IsNot Nothing Then c.DelayEnd = Now() + time / 1000000.0
        Return Trace(If(c Is Nothing, 1, 0), {cardNo, time})
    End Function

    ''' <summary>
    ''' 1 until the delay has passed.
    ''' </summary>
    Public Function adt8940a1_get_delay_status(ByVal cardNo As Integer) As Integer
        Dim c As Card = FindCard(cardNo)
        If c Is Nothing Then Return -1
        Return If(Now() < c.DelayEnd, 1, 0)
    End Function

End Module
