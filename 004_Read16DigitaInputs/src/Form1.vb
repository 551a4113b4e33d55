' Polls the 16 digital inputs of a PCIe1532 board on a timer and shows the result. Loading opens
' board index 0 and enables Start only on success. Start and Stop switch the timer and each
' other's buttons, and each tick shows the value when the read returns 0, or the error code
' otherwise.
Imports PCIe1532_NET

Public Class Form1
    ''' <summary>
    ''' Stays Nothing when opening fails, so Start is then disabled to keep ticks from using it.
    ''' </summary>
    Dim PCIeBoard As PCIe1532

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' This routine opens the board located in the first PCIe slot
        PCIeBoard = PCIe1532.OpenBoard(0)
        If PCIeBoard Is Nothing Then
            LabelCode.Text = "PCIeBoard is Null"
            LabelMessage.Text = "Can't open board index 0"
            LabelName.Text = "open_Board Error"

            ButtonStart.Enabled = False
            ButtonStop.Enabled = False
        Else
            ButtonStart.Enabled = True
            ButtonStop.Enabled = False
            Timer1.Enabled = False
        End If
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
        Dim intCode As Integer
        Dim uiValue As UInt32

        intCode = PCIeBoard.Read16DigitalInputs(uiValue)
        If intCode = 0 Then
            LabelValue.Text = uiValue.ToString
        Else
            ' Error labels keep this text after a later successful read, since only LabelValue is
            ' updated on success.
            LabelCode.Text = intCode.ToString
            LabelMessage.Text = "Can't read 16 digital inputs (see error code)"
            LabelName.Text = "PCIe1532_Read16DigitalInputs Error"
        End If
    End Sub
End Class
