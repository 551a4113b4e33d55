Imports PCIe1532_NET
Public Class Timer_Interrupt

    'The main board
    Dim board As PCIe1532
    Dim interruptCounter As Integer

    Private Sub board_TimerEventReceived(ByVal sender As Object, ByVal args As TimerEventArgs)
        interruptCounter = interruptCounter + 1
    End Sub

    'Allows to initialize the GUI and the board
    Private Sub Sample02_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim result As Integer

        'Get settings value
        timerIndexComboBox.SelectedIndex = My.Settings.timerIndex
        timeBaseComboBox.SelectedIndex = My.Settings.timeBase
        reloadValueTextBox.Text = My.Settings.reloadValue.ToString()

        'Open board 0
        board = PCIe1532.OpenBoard(0)
        If board Is Nothing OrElse IsDBNull(board) Then
            MessageBox.Show("Error while opening board 0")
            Me.Close()
            Return
        End If

        'Set interrupt routine
        result = board.SetBoardIntRoutine()
        If result <> 0 Then
            MessageBox.Show("Error while setting interrupt routine : " + result.ToString)
            Me.Close()
            Return
        End If

        'Set event handler to receive timer interrupt
        AddHandler board.TimerEventReceived, AddressOf board_TimerEventReceived

    End Sub

    'Allows to free the board and to save settings value
    Private Sub Sample02_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        'Save settings value
        My.Settings.timerIndex = timerIndexComboBox.SelectedIndex
        My.Settings.timeBase = timeBaseComboBox.SelectedIndex
        Try
            My.Settings.reloadValue = Convert.ToInt32(reloadValueTextBox.Text)
        Catch ex As Exception
            ' Unparsable text is saved as 1000, the same fallback Start uses.
            My.Settings.reloadValue = 1000
        End Try

        My.Settings.Save()

        ' Stop a running timer and the display timer, then reset interrupt routine
        If board IsNot Nothing Then
            If stopButton.Enabled Then
                displayTimer.Stop()
                board.StopAndReleaseTimer(timerIndexComboBox.SelectedIndex)
            End If
            board.ResetBoardIntRoutine()
        End If
    End Sub

    'Starts timer and event timer
    Private Sub startButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles startButton.Click

        Dim selectedTimerIndex As Byte
        Dim selectedTimeBase As Byte
        Dim selectedReloadValue As UInteger
        Dim result As Integer

        'Collect timer index, time base and reload value
        selectedTimerIndex = timerIndexComboBox.SelectedIndex
        ' The index goes to the board unchanged, so reordering the combo items (micro, milli,
        ' second) changes the time base sent.
        selectedTimeBase = timeBaseComboBox.SelectedIndex
        ' Cleared before starting so the shown count covers only this run.
        interruptCounter = 0

        'Check reload value syntax
        Try
            ' Text that is not a whole number lands in the catch and falls back to 1000, written
            ' back so the box shows what is sent.
            selectedReloadValue = Convert.ToInt32(reloadValueTextBox.Text)
        Catch ex As Exception
            MessageBox.Show("Invalid value : " + reloadValueTextBox.Text + " using 1000")
            selectedReloadValue = 1000
            reloadValueTextBox.Text = "1000"
        End Try

        'Check value range
        If selectedReloadValue < 0 Or selectedReloadValue > 4095 Then
            MessageBox.Show("Invalid value : " + selectedReloadValue.ToString() + " using 1000")
            selectedReloadValue = 1000
            reloadValueTextBox.Text = "1000"
        End If

        'Init the timer to perform an action every 0 - 4095 us
        result = board.InitAndStartTimer(selectedTimerIndex, selectedTimeBase, selectedReloadValue, 1)
        If result <> 0 Then
            MessageBox.Show("Error while starting timer : " + result.ToString)
            Return
        End If

        'Start display timer
        displayTimer.Start()

        'Set buttons state
        startButton.Enabled = False
        ' Stop and Trigger are only enabled after a successful start, and Start stays disabled
        ' until the timer is stopped.
        stopButton.Enabled = True
        triggerButton.Enabled = True
    End Sub

    'Stops timer and display timer
    Private Sub stopButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stopButton.Click

        Dim selectedTimerIndex As Byte
        Dim result As Integer

        'Collect timer index
        selectedTimerIndex = timerIndexComboBox.SelectedIndex

        'Stop timer
        result = board.StopAndReleaseTimer(selectedTimerIndex)
        If result <> 0 Then
            MessageBox.Show("Error while stopping timer : " + result.ToString)
            Return
        End If

        'Stop display timer
        displayTimer.Stop()

        'Set buttons state
        startButton.Enabled = True
        stopButton.Enabled = False
        triggerButton.Enabled = False
    End Sub

    'Displays timer values
    Private Sub displayTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles displayTimer.Tick
        Dim selectedTimerIndex As Byte
        Dim timerValue As UInteger
        Dim result As Integer

        selectedTimerIndex = timerIndexComboBox.SelectedIndex
        ' Cleared so a failed read displays 0.
        timerValue = 0

        'Display the event communication counter
        interruptCounterValueLabel.Text = interruptCounter.ToString()

        'Read timer value
        result = board.ReadTimerValue(selectedTimerIndex, timerValue)
        ' On a read error, polling stops and the timer is released so Start can be used again.
        If result <> 0 Then
            displayTimer.Stop()
            board.StopAndReleaseTimer(selectedTimerIndex)
            startButton.Enabled = True
            stopButton.Enabled = False
            MessageBox.Show("ReadTimerValue error: " + result.ToString)
        End If

        'Display timer value
        timerValueLabel.Text = timerValue.ToString()

    End Sub

    'Increments the counter value
    Private Sub triggerButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles triggerButton.Click

        Dim result As Integer = 0
        Dim selectedTimerIndex As Byte
        selectedTimerIndex = timerIndexComboBox.SelectedIndex

        'Call Trigger Timer
        result = board.TriggerTimer(selectedTimerIndex)
        If result <> 0 Then
            MessageBox.Show("TriggerTimer error: " + result.ToString)
        End If

    End Sub

End Class
