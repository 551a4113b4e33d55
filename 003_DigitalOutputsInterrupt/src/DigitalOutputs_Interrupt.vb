Imports PCIe1532_NET

Public Class DigitalOutputs_Interrupt

#Region "Fields"

    Dim board As PCIe1532             'The board
    Dim interruptCounter As Integer   'Number of interruption catched
    ''' <summary>
    ''' These hold only the last event's flags, since each event overwrites both.
    ''' </summary>
    Dim ccInterrupt As Boolean        'boolean catched per interruption
    Dim vccInterrupt As Boolean       'boolean cathed per interruption

#End Region

#Region "Methods"

    'This is the digital output interruption event received
    'This is an Event from the dll
    Private Sub board_DigitalOutputEventReceived(ByVal sender As Object, ByVal args As DigitalOutputEventArgs)
        ' The handler only sets fields, and the display timer copies them to the controls every 10
        ' ms.
        interruptCounter += 1
        ' Mask value 1 means VCC, 2 means CC and 3 means both, matching the encoding built in
        ' startButton_Click.
        If ((args.InterruptMask = 2) Or (args.InterruptMask = 3)) Then
            ccInterrupt = True
        Else
            ccInterrupt = False
        End If
        If ((args.InterruptMask = 1) Or (args.InterruptMask = 3)) Then
            vccInterrupt = True
        Else
            vccInterrupt = False
        End If
    End Sub

    'Method called when the form is loading
    Private Sub Sample02_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'loads the last digital outputs status saved
        ccInterruptCheckBox.Checked = My.Settings.ccInterrupt
        vccInterruptCheckBox.Checked = My.Settings.vccInterrupt

        'open board
        board = PCIe1532.OpenBoard(0)
        ' Settings are loaded first, so the checkboxes show the saved choices even if the board
        ' fails to open.
        If board Is Nothing Then
            MessageBox.Show("Error while opening board 0")
            Me.Close()
            Return
        End If

        Dim ErrorCode As Integer = board.SetBoardIntRoutine()

        'Test ErrorCode
        If (ErrorCode <> 0) Then
            MessageBox.Show("Error while setting interrupt routine : " & ErrorCode.ToString())
            Me.Close()
            Return
        End If

        'This is the event which is managed when a digital output interruption is catched
        AddHandler board.DigitalOutputEventReceived, AddressOf board_DigitalOutputEventReceived

    End Sub

    'Method called when the from is closing
    Private Sub Sample02_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        'Save the value of the last digital output alimented
        My.Settings.ccInterrupt = ccInterruptCheckBox.Checked
        My.Settings.vccInterrupt = vccInterruptCheckBox.Checked
        My.Settings.Save()

        ' board is Nothing when opening failed in Load.
        If board IsNot Nothing Then
            board.ResetBoardIntRoutine()
        End If

    End Sub

    'When start button is clicked
    'It enables the digital output interruption with the configuration checked on the interface
    'interruptCounter initialize at 0
    'Set the digital output number 0 to 1
    Private Sub startButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles startButton.Click

        ' VCC adds 1 and CC adds 2, so both checked gives 3. Zero enables no fault, the same value
        ' stopButton_Click uses to disable.
        Dim interruptMask As Byte = 0

        If vccInterruptCheckBox.Checked Then
            interruptMask += 1
        End If

        If ccInterruptCheckBox.Checked Then
            interruptMask += 2
        End If

        ' The counter is reset before enabling so the count covers only this run.
        interruptCounter = 0

        'Enables the digital output interruption
        Dim ErrorCode As Integer = board.EnableDisableOutputInterrupt(interruptMask)

        'Test ErrorCode
        If (ErrorCode <> 0) Then
            MessageBox.Show("Error while enabling digital output interruption : " & ErrorCode.ToString())
            Return
        End If

        'Set the digital output number 0 to 1, to catch the interruption
        ErrorCode = board.Set1DigitalOutputOn(0)

        'Test ErrorCode
        If (ErrorCode <> 0) Then
            MessageBox.Show("Error while setting digital output 0 to 1 : " & ErrorCode.ToString())
            Return
        End If

        displayTimer.Start()
        ' The buttons switch only after both calls succeed, so after an error Start stays
        ' available.
        startButton.Enabled = False
        stopButton.Enabled = True

    End Sub

    'When stop button is clicked
    'To disable the digital output interruption
    Private Sub stopButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stopButton.Click

        'Disable the digital output interruption
        Dim ErrorCode As Integer = board.EnableDisableOutputInterrupt(0)

        'Test ErrorCode
        If (ErrorCode <> 0) Then
            MessageBox.Show("Error while disabling digital output interruption : " & ErrorCode.ToString())
            Return
        End If

        ' The timer stops only after interrupts are disabled, so the last values stay shown.
        displayTimer.Stop()
        startButton.Enabled = True
        stopButton.Enabled = False

    End Sub

    'To display values
    Private Sub displayTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles displayTimer.Tick
        interruptCounterValueLabel.Text = interruptCounter.ToString()
        ccInterruptionValueCheckBox.Checked = ccInterrupt
        vccInterruptionValueCheckBox.Checked = vccInterrupt
    End Sub

#End Region

End Class
