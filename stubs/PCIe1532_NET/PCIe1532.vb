' Stand-in for the PCIe-1532 digital I/O card and its .NET driver, which can't be had here.
' It keeps the card's state in memory and computes each result from the calls made on it.
' Settings (environment variables):
'   PCIE1532_BOARDS        how many cards the machine holds (1 when not set)
'   PCIE1532_INPUTS        text file holding the 16 inputs as a number 0 to 65535 (inputs read 0 when not set)
'   PCIE1532_OUTPUT_FAULT  fault of the outputs: 1 VCC, 2 CC, 3 both (none when not set)
' Every call returns 0 on success, else an error code: 1 bad parameter, 2 no such counter or timer
' started, 3 inputs file missing or not a number 0 to 65535.

Public Class CounterEventArgs
    Inherits EventArgs
End Class

Public Class TimerEventArgs
    Inherits EventArgs
End Class

Public Class DigitalOutputEventArgs
    Inherits EventArgs

    Public ReadOnly InterruptMask As Byte

    Public Sub New(ByVal mask As Byte)
        InterruptMask = mask
    End Sub
End Class

Public Class PCIe1532

    Private Shared boards As New Dictionary(Of Integer, PCIe1532)

    Public Event CounterEventReceived(ByVal sender As Object, ByVal args As CounterEventArgs)
    Public Event TimerEventReceived(ByVal sender As Object, ByVal args As TimerEventArgs)
    Public Event DigitalOutputEventReceived(ByVal sender As Object, ByVal args As DigitalOutputEventArgs)

    Private intRoutine As Boolean
    Private outputs As UInteger
    Private outputMemory As Boolean
    Private outputIntMask As Byte

    Private counterStarted As Boolean
    Private counterDirection As Byte
    Private counterReload As UInteger
    Private counterValue As UInteger
    Private counterInterrupt As Boolean
    Private counterTrigger As Byte
    Private counterClear As Byte

    Private timers() As BoardTimer = {New BoardTimer, New BoardTimer}

    ' One of the two timers: its count is worked out from the real time since it started.
    Private Class BoardTimer
        Public Started As Boolean
        Public Reload As UInteger
        Public UnitsPerMs As Double
        Public Interrupt As Boolean
        Public Clock As New Stopwatch
        Public Raised As Long
        Public Wake As Threading.Timer

        Public Function Units() As Long
            Return CLng(Math.Floor(Clock.Elapsed.TotalMilliseconds * UnitsPerMs))
        End Function
    End Class

    Public Shared Function OpenBoard(ByVal index As Integer) As PCIe1532
        Dim count As Integer = 1
        Dim setting As String = Environment.GetEnvironmentVariable("PCIE1532_BOARDS")
        If Not String.IsNullOrEmpty(setting) Then count = CInt(setting)
        If index < 0 OrElse index >= count Then Return Nothing
        SyncLock boards
            If Not boards.ContainsKey(index) Then boards(index) = New PCIe1532
            Return boards(index)
        End SyncLock
    End Function

    Public Function SetBoardIntRoutine() As Integer
        intRoutine = True
        Return 0
    End Function

    Public Function ResetBoardIntRoutine() As Integer
        intRoutine = False
        Return 0
    End Function

    ' ---------------------------------------------------------------- Digital outputs and inputs

    Public Function SetDigitalOutputMemoryOn() As Integer
        outputMemory = True
        Return 0
    End Function

    Public Function SetDigitalOutputMemoryOff() As Integer
        outputMemory = False
        Return 0
    End Function

    ' Without output memory the mask replaces the outputs; with it, the mask is added to them.
    Public Function Set16DigitalOutputsOn(ByVal mask As UInteger) As Integer
        If mask > &HFFFFUI Then Return 1
        outputs = If(outputMemory, outputs Or mask, mask)
        Dim fault As Integer = 0
        Integer.TryParse(Environment.GetEnvironmentVariable("PCIE1532_OUTPUT_FAULT"), fault)
        Dim raised As Byte = CByte(fault And outputIntMask)
        If raised <> 0 AndAlso intRoutine Then
            RaiseEvent DigitalOutputEventReceived(Me, New DigitalOutputEventArgs(raised))
        End If
        Return 0
    End Function

    Public Function Set16DigitalOutputsOff(ByVal mask As UInteger) As Integer
        If mask > &HFFFFUI Then Return 1
        outputs = outputs And Not mask
        Return 0
    End Function

    Public Function Set1DigitalOutputOn(ByVal output As Byte) As Integer
        If output > 15 Then Return 1
        Return Set16DigitalOutputsOn(1UI << output)
    End Function

    Public Function Set1DigitalOutputOff(ByVal output As Byte) As Integer
        If output > 15 Then Return 1
        Return Set16DigitalOutputsOff(1UI << output)
    End Function

    Public Function Get16DigitalOutputsStatus(ByRef value As UInteger) As Integer
        value = outputs
        Return 0
    End Function

    Public Function EnableDisableOutputInterrupt(ByVal mask As Byte) As Integer
        outputIntMask = mask
        Return 0
    End Function

    Public Function Read16DigitalInputs(ByRef value As UInteger) As Integer
        Dim path As String = Environment.GetEnvironmentVariable("PCIE1532_INPUTS")
        If String.IsNullOrEmpty(path) Then
            value = 0
            Return 0
        End If
        Dim inputs As UInteger
        Try
            If Not UInteger.TryParse(IO.File.ReadAllText(path).Trim(), inputs) OrElse inputs > &HFFFFUI Then Return 3
        Catch ex As Exception
            Return 3
        End Try
        value = inputs
        Return 0
    End Function

    ' ---------------------------------------------------------------- Counter

    ' Direction 0 counts down from the reload value, 1 counts up from 0. Level picks the input
    ' edges, of which the stand-in has none.
    Public Function InitAndStartCounter(ByVal direction As Byte, ByVal level As Byte, ByVal reloadValue As UInteger, ByVal interrupt As Byte) As Integer
        If direction > 1 OrElse level > 2 Then Return 1
        counterDirection = direction
        counterReload = reloadValue
        counterValue = CounterStart()
        counterInterrupt = (interrupt = 1)
        counterTrigger = 0
        counterClear = 0
        counterStarted = True
        Return 0
    End Function

    ' Where the count starts: the reload value counting down, 0 counting up.
    Private Function CounterStart() As UInteger
        Return If(counterDirection = 0, counterReload, 0UI)
    End Function

    ' One count pulse; at 0 (down) or the reload value (up) the counter interrupts and starts again.
    Public Function TriggerCounter() As Integer
        If Not counterStarted Then Return 2
        counterTrigger = 1
        If counterDirection = 0 Then
            If counterValue > 0 Then counterValue -= 1UI
            If counterValue <> 0 Then Return 0
        Else
            If counterValue < counterReload Then counterValue += 1UI
            If counterValue <> counterReload Then Return 0
        End If
        counterValue = CounterStart()
        If counterInterrupt AndAlso intRoutine Then RaiseEvent CounterEventReceived(Me, New CounterEventArgs)
        Return 0
    End Function

    Public Function ClearCounter() As Integer
        If Not counterStarted Then Return 2
        counterValue = CounterStart()
        counterClear = 1
        Return 0
    End Function

    ' There is no FIFO, so overflow is always 0.
    Public Function ReadCounterStatusAndValue(ByRef overflow As Byte, ByRef trigger As Byte, ByRef clear As Byte, ByRef value As UInteger) As Integer
        If Not counterStarted Then Return 2
        overflow = 0
        trigger = counterTrigger
        clear = counterClear
        value = counterValue
        Return 0
    End Function

    Public Function StopAndReleaseCounter() As Integer
        If Not counterStarted Then Return 2
        counterStarted = False
        Return 0
    End Function

    ' ---------------------------------------------------------------- Timers

    ' Counts down from the reload value, one step per time base unit (0 micro, 1 milli, 2 second).
    Public Function InitAndStartTimer(ByVal timer As Byte, ByVal timeBase As Byte, ByVal reloadValue As UInteger, ByVal interrupt As Byte) As Integer
        If timer > 1 OrElse timeBase > 2 OrElse reloadValue > 4095 Then Return 1
        StopAndReleaseTimer(timer)
        Dim t As BoardTimer = timers(timer)
        SyncLock t
            t.Reload = reloadValue
            t.UnitsPerMs = 1000.0 / Math.Pow(1000.0, timeBase)
            t.Interrupt = (interrupt = 1)
            t.Started = True
        End SyncLock
        Return TriggerTimer(timer)
    End Function

    ' Starts the count again from the reload value.
    Public Function TriggerTimer(ByVal timer As Byte) As Integer
        If timer > 1 OrElse Not timers(timer).Started Then Return 2
        Dim t As BoardTimer = timers(timer)
        Dim periodMs As Integer = CInt(Math.Max(1.0, Math.Min(Integer.MaxValue, (t.Reload + 1) / t.UnitsPerMs)))
        SyncLock t
            t.Clock.Restart()
            t.Raised = 0
            If t.Wake Is Nothing Then t.Wake = New Threading.Timer(Sub() RaiseTimerEvents(t))
            t.Wake.Change(periodMs, periodMs)
        End SyncLock
        Return 0
    End Function

    ' Raises one event for each time the timer passed 0 since the last wake.
    Private Sub RaiseTimerEvents(ByVal t As BoardTimer)
        Dim due As Long
        SyncLock t
            If Not t.Started Then Return
            due = t.Units() \ (t.Reload + 1) - t.Raised
            t.Raised += due
        End SyncLock
        If Not t.Interrupt Then Return
        For i As Long = 1 To due
            If intRoutine Then RaiseEvent TimerEventReceived(Me, New TimerEventArgs)
        Next
    End Sub

    Public Function ReadTimerValue(ByVal timer As Byte, ByRef value As UInteger) As Integer
        If timer > 1 OrElse Not timers(timer).Started Then Return 2
        Dim t As BoardTimer = timers(timer)
        SyncLock t
            value = CUInt(t.Reload - t.Units() Mod (t.Reload + 1))
        End SyncLock
        Return 0
    End Function

    Public Function StopAndReleaseTimer(ByVal timer As Byte) As Integer
        If timer > 1 OrElse Not timers(timer).Started Then Return 2
        Dim t As BoardTimer = timers(timer)
        SyncLock t
            t.Started = False
            t.Wake.Dispose()
            t.Wake = Nothing
        End SyncLock
        Return 0
    End Function

End Class
