Imports PCIe1532_NET

Public Class Counter_Interrupt
    'This variable will contained the opened PCIe1532 board.
    Dim board As PCIe1532
    'This variable will count all "Counter_Flag" events received.
    Dim interruptCounter As Integer

    'This function will be automatically called by the Framework when the "Counter_Flag" event is raised.
    Private Sub board_CounterEventReceived(ByVal sender As Object, ByVal args As CounterEventArgs)
        interruptCounter = interruptCounter + 1
    End Sub

    ' This function will be called by the Framework when the form is loaded.
    Private Sub Sample02_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ret As Integer

        ' Reload last settings for automatic configuration
        counterDirectionComboBox.SelectedIndex = My.Settings.counterDirection
        counterLevelComboBox.SelectedIndex = My.Settings.counterLevel
        counterReloadValueTextBox.Text = My.Settings.counterReloadValue.ToString

        ' Open the first PCIe-1532 Board find.
        board = PCIe1532.OpenBoard(0)
        ' A zero return means success for every board call in this form.
        If board Is Nothing OrElse IsDBNull(board) Then
            MessageBox.Show("Error while opening board 0")
            ' Close the demo application
            Me.Close()
            Return
        End If

        ' Set the interrupt routine and start to wait interruptions via callback.
        ret = board.SetBoardIntRoutine()
        If ret <> 0 Then
            MessageBox.Show("Error while setting interrupt routine : " + ret.ToString)
            ' Close the demo application
            Me.Close()
            Return
        End If

        ' Now that the interrupt routine is ready, bind our callback with the board_CounterEventReceived 
        ' function
        AddHandler board.CounterEventReceived, AddressOf board_CounterEventReceived

    End Sub

    ' This function will be called by the Framework when the form is closing.
    Private Sub Sample02_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Save last settings for automatic configuration
        My.Settings.counterDirection = counterDirectionComboBox.SelectedIndex
        My.Settings.counterLevel = counterLevelComboBox.SelectedIndex
        Try
            ' An unparsable reload value is saved as 1000, the same default Start falls back to.
            My.Settings.counterReloadValue = Convert.ToInt32(counterReloadValueTextBox.Text)
        Catch ex As Exception
            My.Settings.counterReloadValue = 1000
        End Try
        My.Settings.Save()

        ' Reset the board interrupt routine.
        If board IsNot Nothing Then
            ' The board is Nothing when opening it failed in Load.
            board.ResetBoardIntRoutine()
        End If
    End Sub

    ' This function will be called by the Framework when the startButton is pressed.
    Private Sub startButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles startButton.Click
        Dim ret As Integer
        Dim direction As Byte
        Dim level As Byte
        Dim reloadValue As UInt32
        ' ------------------------------------------------------ Declaration

        ' Declare variables and get counter configuration
        direction = CType(counterDirectionComboBox.SelectedIndex, Byte)
        level = CType(counterLevelComboBox.SelectedIndex, Byte)
        ' Resetting here makes the displayed interrupt count cover only this run.
        interruptCounter = 0

        ' Get the reload value and display a warning if the value is invalid
        Try
            ' Accepts 0 to Int32.MaxValue only. Text like "abc" or "" fails in Convert.ToInt32,
            ' "3000000000" overflows Int32, and "-5" overflows in CUInt. Each of these falls back
            ' to 1000.
            reloadValue = CUInt(Convert.ToInt32(counterReloadValueTextBox.Text))
        Catch ex As Exception
            MessageBox.Show("Invalid value : " + counterReloadValueTextBox.Text + " using 1000")
            ' Writing the fallback back into the box keeps the shown value, the value sent to the
            ' board and the value saved on closing the same.
            counterReloadValueTextBox.Text = "1000"
            reloadValue = 1000
        End Try

        ' Try to configure and start the counter.
        ret = board.InitAndStartCounter(direction, level, reloadValue, 1)

        ' If an error has occured, a message is displayed.
        If ret <> 0 Then
            ' The layout and timer are left in the stopped state, so the user can change the
            ' settings and press Start again.
            MessageBox.Show("Error while starting counter : " + ret.ToString)
            Return
        End If

        ' ------------------------------------------------------ Layout

        ' Prepare the layout status.
        startButton.Enabled = False
        counterDirectionComboBox.Enabled = False
        counterLevelComboBox.Enabled = False
        counterReloadValueTextBox.Enabled = False
        stopButton.Enabled = True
        clearButton.Enabled = True
        triggerButton.Enabled = True

        ' ------------------------------------------------------ Timer

        ' Start the display timer.
        displayTimer.Start()
    End Sub

    ' This function will be called by the Framework when the stopButton is pressed.
    Private Sub stopButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stopButton.Click
        Dim ret As Integer
        ' ------------------------------------------------------ Declaration

        displayTimer.Stop()

        ' Stop and release the counter.
        ret = board.StopAndReleaseCounter()

        ' If an error has occured, a message is displayed.
        If ret <> 0 Then
            ' The timer is already stopped, but the buttons keep their running state.
            MessageBox.Show("Error while stoping counter : " + ret.ToString)
            Return
        End If

        ' ------------------------------------------------------ Layout

        ' Set the button to the good status so the user can restart the demo only with this form.
        startButton.Enabled = True
        counterDirectionComboBox.Enabled = True
        counterLevelComboBox.Enabled = True
        counterReloadValueTextBox.Enabled = True
        stopButton.Enabled = False
        clearButton.Enabled = False
        triggerButton.Enabled = False
    End Sub

    ' This function will be called by the Framework when the displayTimer timer "ticks".
    Private Sub displayTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles displayTimer.Tick
        Dim counterValue As UInt32 = 0
        Dim overflow As Byte = 0
        Dim clear As Byte = 0
        Dim trigger As Byte = 0
        Dim ret As Integer = 0
        ' ------------------------------------------------------ Declaration

        interruptCounterValueLabel.Text = interruptCounter.ToString
        ' Read the counter status (fifo overflow, clear and software trigger), and the value.
        ret = board.ReadCounterStatusAndValue(overflow, trigger, clear, counterValue)

        ' If an error has occured, a message is displayed.
        If ret <> 0 Then
            ' The timer is stopped before the message box is shown. The box keeps pumping
            ' messages, so ticks would otherwise keep reading and raise more error boxes.
            displayTimer.Stop()
            board.StopAndReleaseCounter()
            startButton.Enabled = True
            counterDirectionComboBox.Enabled = True
            counterLevelComboBox.Enabled = True
            counterReloadValueTextBox.Enabled = True
            stopButton.Enabled = False
            clearButton.Enabled = False
            triggerButton.Enabled = False
            MessageBox.Show("ReadCounterStatusAndValue error: " & ret)
            Return
        End If

        ' ------------------------------------------------------ Layout

        ' Update the labels and the checkboxes
        counterValueLabel.Text = counterValue.ToString
        ' Any nonzero byte counts as a set flag.
        If overflow <> 0 Then
            fifoOverflowCheckBox.Checked = True
        Else
            fifoOverflowCheckBox.Checked = False
        End If
        If trigger <> 0 Then
            softwareTriggerCheckBox.Checked = True
        Else
            softwareTriggerCheckBox.Checked = False
        End If
        If clear <> 0 Then
            clearCheckBox.Checked = True
        Else
            clearCheckBox.Checked = False
        End If
    End Sub

    ' This function will be called by the Framework when the triggerButton is pressed.
    Private Sub triggerButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles triggerButton.Click
        Dim ret As Integer = 0
        ' ------------------------------------------------------ Declaration

        ' Trigger the counter
        ret = board.TriggerCounter()

        ' If an error has occured, a message is displayed.
        If ret <> 0 Then
            MessageBox.Show("TriggerCounter error : " & ret)
        End If
    End Sub

    ' This function will be called by the Framework when the clearButton is pressed.
    Private Sub clearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearButton.Click
        Dim ret As Integer = 0
        ' ------------------------------------------------------ Declaration

        ' Clear the counter
        ret = board.ClearCounter()

        ' If an error has occured, a message is displayed.
        If ret <> 0 Then
            MessageBox.Show("TriggerCounter error : " & ret)
        End If
    End Sub

End Class
