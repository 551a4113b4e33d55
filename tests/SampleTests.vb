Imports PCIe1532_NET

' Each test drives a sample's own form as its user would, on card 0 of the PCIe1532_NET stand-in.
Public Class SampleTests

    ''' <summary>
    ''' Runs once before any test of the class, so every test in a run shares the same fresh folder:
    ''' settings a sample saves stay for later tests in that run but never reach the next run.
    ''' </summary>
    Shared Sub New()
        ' Keeps the samples' My.Settings files out of the user's own.
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName)
    End Sub

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this constructor is the per-test reset of card
    ''' 0, whose object persists between tests.
    ''' </summary>
    Public Sub New()
        ' The settings are cleared before Board is called: a test that left PCIE1532_BOARDS at 0
        ' would otherwise make OpenBoard(0) return Nothing here.
        For Each setting In {"PCIE1532_BOARDS", "PCIE1532_INPUTS", "PCIE1532_OUTPUT_FAULT"}
            Environment.SetEnvironmentVariable(setting, Nothing)
        Next
        ' With memory off, the next Set16DigitalOutputsOn replaces the outputs instead of adding
        ' to them, as the first part of the output test expects.
        Board.SetDigitalOutputMemoryOff()
        ' &HFFFF is the widest mask the card takes and switches all 16 outputs off; a larger mask
        ' would return 1 and change nothing.
        Board.Set16DigitalOutputsOff(&HFFFFUI)
    End Sub

    ''' <summary>
    ''' OpenBoard caches one object per index, so this is the same object the samples open for card
    ''' 0, and the tests see what the forms wrote to it.
    ''' </summary>
    Private Shared Function Board() As PCIe1532
        Return PCIe1532.OpenBoard(0)
    End Function

    ''' <summary>
    ''' Gives the outputs as a bit mask, e.g. output 5 alone reads 32; the return code is ignored.
    ''' </summary>
    Private Shared Function Outputs() As UInteger
        Dim value As UInteger
        Board.Get16DigitalOutputsStatus(value)
        Return value
    End Function

    ' Lets the form's timers run until done holds; False when it doesn't within the time.
    Private Shared Function WaitFor(ByVal done As Func(Of Boolean), Optional ByVal milliseconds As Integer = 10000) As Boolean
        Dim clock As Stopwatch = Stopwatch.StartNew()
        ' done is checked before the clock, so a condition already true returns True at once; with
        ' a condition that is never true, WaitFor just pumps events for the given time and returns
        ' False.
        Do Until done()
            If clock.ElapsedMilliseconds > milliseconds Then Return False
            ' Forms timers tick only through the message loop, so pumping here is what lets the
            ' samples' timers and handlers run while the test waits on this thread.
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
        Return True
    End Function

    ' Runs action, closing each message box it shows as the user would; gives back their texts.
    Private Shared Function MessageBoxes(ByVal action As Action) As List(Of String)
        Dim texts As New List(Of String)
        ' A Forms timer ticks on this thread, inside the message loop of the modal box that action
        ' opens, so it can close that box and let action return.
        Using closer As New Timer With {.Interval = 20}
            AddHandler closer.Tick, Sub()
                                        ' Only modal forms are closed, which leaves the sample's
                                        ' own form open; ToList copies OpenForms first because
                                        ' closing a box changes that collection during the loop.
                                        For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
                                            ' Mono's message box keeps its text in this field.
                                            texts.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                                            box.Close()
                                        Next
                                    End Sub
            closer.Start()
            action()
        End Using
        ' The texts come in the order the boxes were closed; an empty list means action showed
        ' none.
        Return texts
    End Function

    <Fact>
    Public Sub Set16DigitalOutputWalksOneOutputAtATimeOrAddsThemUpWithMemory()
        Using form As New Set16DigitalOutput.Form1
            form.Show()
            form.ButtonStart.PerformClick()
            ' Without memory each step leaves a single output on, so the label walks through
            ' powers of two.
            Assert.True(WaitFor(Function() form.LabelValue.Text = "8"))
            form.ButtonStop.PerformClick()
            ' The condition is never true, so this only lets about 300 ms of ticks pass, to show
            ' that the value holds after Stop.
            WaitFor(Function() False, 300)
            Assert.Equal("8", form.LabelValue.Text)
            form.ButtonStart.PerformClick()
            Assert.True(WaitFor(Function() form.LabelValue.Text <> "8"))
            Assert.Equal("16", form.LabelValue.Text)
            ' 32768 is output 15, the last; with memory off the card holds that bit alone.
            Assert.True(WaitFor(Function() form.LabelValue.Text = "32768"))
            Assert.Equal(32768UI, Outputs())
            Assert.Equal("On", form.LabelSetOnOff.Text)
        End Using

        Board.Set16DigitalOutputsOff(&HFFFFUI)
        Using form As New Set16DigitalOutput.Form1
            form.Show()
            ' With memory on, each step adds one output: 1, 3, then 7 after three outputs, up to
            ' 65535; then outputs go off one at a time, 65534 first, down to 0.
            form.CheckBoxOutputMemory.Checked = True
            form.ButtonStart.PerformClick()
            Assert.True(WaitFor(Function() form.LabelValue.Text = "7"))
            Assert.True(WaitFor(Function() form.LabelValue.Text = "65535"))
            Assert.True(WaitFor(Function() form.LabelValue.Text = "65534"))
            Assert.Equal("Off", form.LabelSetOnOff.Text)
            Assert.True(WaitFor(Function() form.LabelValue.Text = "0"))
            form.ButtonStop.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub CounterInterruptCountsTriggersDownAndInterruptsAtZero()
        Using form As New Counter_Interrupt.Counter_Interrupt
            form.Show()
            form.counterDirectionComboBox.SelectedIndex = 0
            form.counterReloadValueTextBox.Text = "3"
            form.startButton.PerformClick()
            ' Each click calls TriggerCounter, which sets the trigger flag that the check box
            ' shows; only a new InitAndStartCounter clears that flag.
            For i As Integer = 1 To 4
                form.triggerButton.PerformClick()
            Next
            ' 3, 2, 1, 0: the interrupt and the reload to 3, then 2.
            Assert.True(WaitFor(Function() form.counterValueLabel.Text = "2" AndAlso form.interruptCounterValueLabel.Text = "1"))
            Assert.True(form.softwareTriggerCheckBox.Checked)
            Assert.False(form.clearCheckBox.Checked)
            ' ClearCounter puts the count back at its start, 3 when counting down, and sets the
            ' clear flag.
            form.clearButton.PerformClick()
            Assert.True(WaitFor(Function() form.counterValueLabel.Text = "3" AndAlso form.clearCheckBox.Checked))
            form.stopButton.PerformClick()
            Assert.True(form.startButton.Enabled)
            form.Close()
        End Using
    End Sub

    <Fact>
    Public Sub DigitalOutputsInterruptCountsTheEnabledFault()
        ' "3" turns on both the VCC fault (1) and the CC fault (2); the card ANDs this with the
        ' interrupt mask, so with only CC enabled one event carries mask 2.
        Environment.SetEnvironmentVariable("PCIE1532_OUTPUT_FAULT", "3")
        Using form As New DigitalOutputs_Interrupt.DigitalOutputs_Interrupt
            form.Show()
            form.vccInterruptCheckBox.Checked = False
            form.ccInterruptCheckBox.Checked = True
            form.startButton.PerformClick()
            ' Start switches output 0 on, and that Set16DigitalOutputsOn call is where the fault
            ' is checked and the event raised.
            Assert.Equal(1UI, Outputs())
            Assert.True(WaitFor(Function() form.interruptCounterValueLabel.Text = "1" AndAlso form.ccInterruptionValueCheckBox.Checked))
            Assert.False(form.vccInterruptionValueCheckBox.Checked)
            form.stopButton.PerformClick()
            Assert.True(form.startButton.Enabled)
            form.Close()
        End Using
    End Sub

    <Fact>
    Public Sub Read16DigitaInputsPollsTheInputs()
        ' GetTempFileName creates the file, so the first read finds it and parses "1234".
        Dim inputs As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(inputs, "1234")
        Environment.SetEnvironmentVariable("PCIE1532_INPUTS", inputs)
        Using form As New Read16DigitaInputs.Form1
            form.Show()
            form.ButtonStart.PerformClick()
            Assert.True(WaitFor(Function() form.LabelValue.Text = "1234"))
            ' Read16DigitalInputs reads the file again on every call, so the next poll shows the
            ' new value.
            IO.File.WriteAllText(inputs, "65535")
            Assert.True(WaitFor(Function() form.LabelValue.Text = "65535"))
            form.ButtonStop.PerformClick()
            Assert.True(form.ButtonStart.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Read16DigitaInputsShowsAReadError()
        ' A random name in the temp folder names no file, so the read fails and the card returns
        ' error 3.
        Environment.SetEnvironmentVariable("PCIE1532_INPUTS", IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName()))
        Using form As New Read16DigitaInputs.Form1
            form.Show()
            form.ButtonStart.PerformClick()
            Assert.True(WaitFor(Function() form.LabelName.Text = "PCIe1532_Read16DigitalInputs Error"))
            Assert.Equal("Can't read 16 digital inputs (see error code)", form.LabelMessage.Text)
            form.ButtonStop.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub Set1DigitalOutputSwitchesThePickedOutput()
        Using form As New Set1DigitalOutput.Form1
            form.Show()
            form.CheckBoxOutputMemory.Checked = True
            ' Index 5 picks output 5, bit value 32.
            form.ComboBoxOutput.SelectedIndex = 5
            form.CheckBoxOutputOnOff.Checked = True
            Assert.Equal(32UI, Outputs())
            form.ComboBoxOutput.SelectedIndex = 6
            ' The check box follows bit 6 of the outputs, which is off.
            Assert.False(form.CheckBoxOutputOnOff.Checked)
            form.ComboBoxOutput.SelectedIndex = 5
            Assert.True(form.CheckBoxOutputOnOff.Checked)
            form.CheckBoxOutputOnOff.Checked = False
            Assert.Equal(0UI, Outputs())
            Assert.Equal("", form.LabelCode.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TimerInterruptCountsTheTimersInterrupts()
        Using form As New Timer_Interrupt.Timer_Interrupt
            form.Show()
            ' Timer 1, milliseconds, reload 20: the wake period is (20 + 1) / 1 = 21 ms, so the
            ' first interrupt is due about 21 ms after Start.
            form.timerIndexComboBox.SelectedIndex = 1
            form.timeBaseComboBox.SelectedIndex = 1
            form.reloadValueTextBox.Text = "20"
            form.startButton.PerformClick()
            Assert.True(WaitFor(Function() CInt(form.interruptCounterValueLabel.Text) >= 1))
            ' The value is 20 minus the elapsed milliseconds mod 21, so it always lies between 0
            ' and 20.
            Assert.InRange(CInt(form.timerValueLabel.Text), 0, 20)
            ' An empty list means TriggerTimer returned 0 and the form showed no error.
            Assert.Empty(MessageBoxes(Sub() form.triggerButton.PerformClick()))
            form.stopButton.PerformClick()
            Assert.True(form.startButton.Enabled)
            form.Close()
        End Using
    End Sub

    <Fact>
    Public Sub EachSampleShowsItsOwnErrorWithNoCard()
        ' With a count of 0, OpenBoard returns Nothing for every index; the next test's
        ' constructor clears this setting again.
        Environment.SetEnvironmentVariable("PCIE1532_BOARDS", "0")
        Using outputs As New Set16DigitalOutput.Form1, inputs As New Read16DigitaInputs.Form1, output As New Set1DigitalOutput.Form1
            outputs.Show()
            inputs.Show()
            output.Show()
            For Each message As String In {outputs.LabelMessage.Text, inputs.LabelMessage.Text, output.LabelMessage.Text}
                Assert.Equal("Can't open board index 0", message)
            Next
            Assert.False(outputs.ButtonStart.Enabled)
            Assert.False(outputs.CheckBoxOutputMemory.Enabled)
            Assert.False(inputs.ButtonStart.Enabled)
            Assert.False(output.CheckBoxOutputOnOff.Enabled)
        End Using

        For Each form As Form In {New Counter_Interrupt.Counter_Interrupt, New DigitalOutputs_Interrupt.DigitalOutputs_Interrupt, New Timer_Interrupt.Timer_Interrupt}
            ' These three samples report the failure in a message box and then close themselves,
            ' which the wait for IsDisposed confirms.
            Assert.Equal({"Error while opening board 0"}, MessageBoxes(Sub() form.Show()))
            Assert.True(WaitFor(Function() form.IsDisposed))
        Next
    End Sub

    <Fact>
    Public Sub AnInvalidReloadValueFallsBackTo1000()
        Using form As New Counter_Interrupt.Counter_Interrupt
            form.Show()
            form.counterDirectionComboBox.SelectedIndex = 0
            form.counterReloadValueTextBox.Text = "-5"
            ' The counter counts down, so it starts at the 1000 that replaced the rejected text.
            Assert.Equal({"Invalid value : -5 using 1000"}, MessageBoxes(Sub() form.startButton.PerformClick()))
            Assert.Equal("1000", form.counterReloadValueTextBox.Text)
            Assert.True(WaitFor(Function() form.counterValueLabel.Text = "1000"))
            form.stopButton.PerformClick()
            form.Close()
        End Using

        Using form As New Timer_Interrupt.Timer_Interrupt
            form.Show()
            form.timeBaseComboBox.SelectedIndex = 2
            ' "abc" is not a number, and "4096" is one above the largest reload the timer accepts
            ' (4095).
            For Each reload As String In {"abc", "4096"}
                form.reloadValueTextBox.Text = reload
                Assert.Equal({"Invalid value : " + reload + " using 1000"}, MessageBoxes(Sub() form.startButton.PerformClick()))
                Assert.Equal("1000", form.reloadValueTextBox.Text)
                ' With the time base in seconds, UnitsPerMs is 0.001, so elapsed units stay 0 for
                ' the first second and the value reads 1000 - 0 mod 1001 = 1000.
                Assert.True(WaitFor(Function() form.timerValueLabel.Text = "1000"))
                ' Stopping before the next start keeps each run of the loop alone, although
                ' InitAndStartTimer also stops a started timer itself.
                form.stopButton.PerformClick()
            Next
            form.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SettingsChosenInOneRunComeBackInTheNext()
        Using form As New Counter_Interrupt.Counter_Interrupt
            form.Show()
            form.counterDirectionComboBox.SelectedIndex = 1
            form.counterLevelComboBox.SelectedIndex = 2
            form.counterReloadValueTextBox.Text = "77"
            ' Closing the form is what saves its settings.
            form.Close()
        End Using
        Using form As New DigitalOutputs_Interrupt.DigitalOutputs_Interrupt
            form.Show()
            form.vccInterruptCheckBox.Checked = True
            form.ccInterruptCheckBox.Checked = False
            form.Close()
        End Using
        Using form As New Timer_Interrupt.Timer_Interrupt
            form.Show()
            form.timerIndexComboBox.SelectedIndex = 1
            form.timeBaseComboBox.SelectedIndex = 2
            form.reloadValueTextBox.Text = "88"
            form.Close()
        End Using

        ' The next run reads them back from the saved files.
        Counter_Interrupt.My.Settings.Reload()
        ' Each sample has its own settings, so each is reloaded.
        DigitalOutputs_Interrupt.My.Settings.Reload()
        Timer_Interrupt.My.Settings.Reload()
        Using counter As New Counter_Interrupt.Counter_Interrupt, outputs As New DigitalOutputs_Interrupt.DigitalOutputs_Interrupt, timer As New Timer_Interrupt.Timer_Interrupt
            counter.Show()
            outputs.Show()
            timer.Show()
            ' New forms take their controls from the reloaded settings when they are shown.
            Assert.Equal({1, 2}, {counter.counterDirectionComboBox.SelectedIndex, counter.counterLevelComboBox.SelectedIndex})
            Assert.Equal("77", counter.counterReloadValueTextBox.Text)
            Assert.Equal({True, False}, {outputs.vccInterruptCheckBox.Checked, outputs.ccInterruptCheckBox.Checked})
            Assert.Equal({1, 2}, {timer.timerIndexComboBox.SelectedIndex, timer.timeBaseComboBox.SelectedIndex})
            Assert.Equal("88", timer.reloadValueTextBox.Text)
        End Using
    End Sub

End Class
