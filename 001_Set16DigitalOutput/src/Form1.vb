' Runs a demo that steps one at a time through the 16 digital outputs of a PCIe1532 board. Load
' opens board 0 and clears the output memory. Start and Stop only switch Timer1, and each tick
' drives one bit and reads the outputs back. A failed call in the tick writes its code and a
' message to the three labels and stops the timer. The output memory check box sets the board's
' memory and decides whether off passes run.
Imports PCIe1532_NET
Public Class Form1
    ''' <summary>
    ''' Stays Nothing if opening fails; the disabled controls then keep every handler that uses it
    ''' from running.
    ''' </summary>
    Dim PCIeBoard As PCIe1532

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'Initialize
        PCIeBoard = PCIe1532.OpenBoard(0)
        If PCIeBoard Is Nothing OrElse IsDBNull(PCIeBoard) Then
            LabelCode.Text = "PCIeBoard is Null"
            LabelMessage.Text = "Can't open board index 0"
            LabelName.Text = "open_Board Error"

            ' Start and the output memory box stay disabled, so nothing calls the card without a board.
            ButtonStart.Enabled = False
            ButtonStop.Enabled = False
            CheckBoxOutputMemory.Enabled = False
            Timer1.Enabled = False
            Return
        End If

        ButtonStart.Enabled = True
        ButtonStop.Enabled = False
        Timer1.Enabled = False

        'reset the digital output memory
        PCIeBoard.SetDigitalOutputMemoryOff()
    End Sub

    Private Sub ButtonStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStart.Click
        ButtonStart.Enabled = False
        ButtonStop.Enabled = True
        Timer1.Enabled = True
    End Sub

    Private Sub ButtonStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStop.Click
        ButtonStart.Enabled = True
        ButtonStop.Enabled = False
        Timer1.Enabled = False

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' index is the next bit, 0 to 15, and 16 marks a finished pass; bLoop True means an on
        ' pass. As Static locals they survive Stop and Start, so a restart resumes mid-pass.
        Static index As UInteger = 0
        Static bLoop As Boolean = True
        Dim ret As Integer
        Dim value As UInteger

        If index < 16 Then
            'Set digital output on
            If bLoop Then
                ' Sends a one-hot mask, so one output is selected per tick: index 3 gives 1 << 3 =
                ' 8.
                ret = PCIeBoard.Set16DigitalOutputsOn(CUInt(1 << index))
                If ret <> 0 Then
                    LabelCode.Text = ret.ToString
                    LabelMessage.Text = "Can't set 16 digital outputs on"
                    LabelName.Text = "PCIe1532_Set16DigitalOutputsOn Error"

                    Timer1.Enabled = False
                    ButtonStart.Enabled = True
                    ButtonStop.Enabled = False
                End If
                LabelSetOnOff.Text = "On"
            Else
                'Set digital output off
                If CheckBoxOutputMemory.Checked Then
                    ret = PCIeBoard.Set16DigitalOutputsOff(CUInt(1 << index))
                    If ret <> 0 Then
                        LabelCode.Text = ret.ToString
                        LabelMessage.Text = "Can't set 16 digital outputs off"
                        LabelName.Text = "PCIe1532_Set16DigitalOutputOff Error"

                        Timer1.Enabled = False
                        ButtonStart.Enabled = True
                        ButtonStop.Enabled = False
                    End If
                    LabelSetOnOff.Text = "Off"
                End If

            End If

            'read back
            ret = PCIeBoard.Get16DigitalOutputsStatus(value)
            If ret <> 0 Then
                LabelCode.Text = ret.ToString
                LabelMessage.Text = "Can't get digital output status"
                LabelName.Text = "PCIe1532_Get16DigitalOutputsStatus Error"

                Timer1.Enabled = False
                ButtonStart.Enabled = True
                ButtonStop.Enabled = False
            End If

            'continue...
            LabelValue.Text = value.ToString
            index = index + 1
        Else
            ' The pass ends one tick after bit 15. This tick makes no board call, restarts at bit
            ' 0 and flips bLoop, so an on-then-off cycle takes 16 + 1 + 16 + 1 = 34 ticks.
            index = 0
            If bLoop Then
                bLoop = False
            Else
                bLoop = True
            End If
        End If

        ' Unchecking the box makes every later pass an on pass.
        If CheckBoxOutputMemory.Checked = False Then
            bLoop = True
        End If


    End Sub

    ''' <summary>
    ''' A failure here only fills the labels and leaves the box as the user set it.
    ''' </summary>
    Private Sub CheckBoxOutputMemory_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxOutputMemory.CheckedChanged
        Dim ret As Integer

        If CheckBoxOutputMemory.Checked Then
            ret = PCIeBoard.SetDigitalOutputMemoryOn()
            If ret <> 0 Then
                LabelCode.Text = ret.ToString
                LabelMessage.Text = "Can't set the digital output memory on"
                LabelName.Text = "PCIe1532_SetDigitalOutputMemoryOn Error"
            End If
        Else
            ret = PCIeBoard.SetDigitalOutputMemoryOff()
            If ret <> 0 Then
                LabelCode.Text = ret.ToString
                LabelMessage.Text = "Can't reset the digital output memory on"
                LabelName.Text = "PCIe1532_SetDigitalOutputMemoryOff Error"
            End If
        End If
    End Sub
End Class
