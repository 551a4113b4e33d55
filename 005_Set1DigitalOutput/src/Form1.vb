' Drives the 16 digital outputs of a PCIe1532 board at index 0 from a Windows form. The Load
' handler opens the board, fills the output list with 0 to 15 and enables the controls, or
' disables them if the board can't be opened. Changing the selected output reads the board's
' output status and ticks or clears the on/off box to match; that change in turn fires the on/off
' handler, which writes the state back. Every board call that returns a nonzero code shows it in
' the three labels.
Imports PCIe1532_NET.PCIe1532

Public Class Form1
    ''' <summary>
    ''' Holds the board opened in Form1_Load; the handlers use it without a null check, so they rely
    ''' on the disabled controls when opening fails.
    ''' </summary>
    Private PCIeBoard As PCIe1532_NET.PCIe1532

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        PCIeBoard = OpenBoard(0)
        If (PCIeBoard Is Nothing OrElse IsDBNull(PCIeBoard)) Then
            LabelCode.Text = ("PCIeBoard is Null")
            LabelMessage.Text = ("Can't open board index 0")
            LabelName.Text = ("open_Board Error")

            CheckBoxOutputMemory.Enabled = False
            CheckBoxOutputOnOff.Enabled = False
            ComboBoxOutput.Enabled = False
            Return
        End If

        Dim i As Byte
        For i = 0 To 15
            ComboBoxOutput.Items.Add(i.ToString)
        Next
        CheckBoxOutputMemory.Enabled = True
        CheckBoxOutputOnOff.Enabled = True
        ComboBoxOutput.Enabled = True

        ' Setting the index fires ComboBox_SelectedIndexChanged, so output 0 is read and synced
        ' before the memory call below.
        ComboBoxOutput.SelectedIndex = 0
        PCIeBoard.SetDigitalOutputMemoryOff()
    End Sub

    Private Sub ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxOutput.SelectedIndexChanged
        Dim returnValue As Integer
        Dim output As UInteger
        Dim result As UInteger

        returnValue = PCIeBoard.Get16DigitalOutputsStatus(result)
        If (returnValue) Then
            LabelCode.Text = returnValue.ToString
            LabelMessage.Text = ("Can't get digital output status")
            LabelName.Text = ("PCIe1532_Get16DigitalOutputsStatus Error")
            Return
        End If

        ' The item is the text "0" to "15" and is converted to a number here.
        output = ComboBoxOutput.SelectedItem
        ' Tests the selected output's bit; for output 3 and a status of &H0008, &H0008 And (1 <<
        ' 3) is 8, so the box is ticked.
        If ((result And (1 << output)) <> 0) Then
            CheckBoxOutputOnOff.Checked = True
        Else
            CheckBoxOutputOnOff.Checked = False
        End If
    End Sub

    Private Sub CheckBoxOutputOnOff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxOutputOnOff.CheckedChanged
        Dim returnValue As Integer
        Dim output As Byte

        output = ComboBoxOutput.SelectedItem
        If (CheckBoxOutputOnOff.Checked) Then
            returnValue = PCIeBoard.Set1DigitalOutputOn(output)
            If (returnValue) Then
                LabelCode.Text = returnValue.ToString
                LabelMessage.Text = ("Can't set the digital output on")
                LabelName.Text = ("PCIe1532_Set1DigitalOutputOn Error")
            End If
        Else
            ' Clearing the box sends an off command only while the memory box is ticked; otherwise
            ' no board call is made.
            If (CheckBoxOutputMemory.Checked) Then
                returnValue = PCIeBoard.Set1DigitalOutputOff(output)
                If (returnValue) Then
                    LabelCode.Text = returnValue.ToString
                    LabelMessage.Text = ("Can't set the digital output off")
                    LabelName.Text = ("PCIe1532_Set1DigitalOutputOf Error")
                End If
            End If
        End If
    End Sub

    Private Sub CheckBoxOutputMemory_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxOutputMemory.CheckedChanged
        Dim returnValue As Integer

        ' Either branch sends the new memory mode to the board, and any nonzero code is shown in
        ' the labels.
        If (CheckBoxOutputMemory.Checked) Then
            returnValue = PCIeBoard.SetDigitalOutputMemoryOn()
            If (returnValue) Then
                LabelCode.Text = returnValue.ToString
                LabelMessage.Text = ("Can't set the digital output memory on")
                LabelName.Text = ("PCIe1532_SetDigitalOutputMemoryOn Error")
            End If
        Else
            returnValue = PCIeBoard.SetDigitalOutputMemoryOff()
            If (returnValue) Then
                LabelCode.Text = returnValue.ToString
                LabelMessage.Text = ("Can't reset the digital output memory off")
                LabelName.Text = ("PCIe1532_SetDigitalOutputMemoryOff Error")
            End If
        End If
    End Sub

End Class
