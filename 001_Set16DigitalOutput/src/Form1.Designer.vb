<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.LabelSetOnOff = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.CheckBoxOutputMemory = New System.Windows.Forms.CheckBox
        Me.GroupBoxError = New System.Windows.Forms.GroupBox
        Me.LabelName = New System.Windows.Forms.Label
        Me.LabelFunction = New System.Windows.Forms.Label
        Me.LabelMessage = New System.Windows.Forms.Label
        Me.LabelErrorCode = New System.Windows.Forms.Label
        Me.LabelCode = New System.Windows.Forms.Label
        Me.LabelErrorMessage = New System.Windows.Forms.Label
        Me.LabelValue = New System.Windows.Forms.Label
        Me.LabelOutpuValue = New System.Windows.Forms.Label
        Me.GroupBox = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ButtonStop = New System.Windows.Forms.Button
        Me.ButtonStart = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBoxError.SuspendLayout()
        Me.GroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelSetOnOff
        '
        Me.LabelSetOnOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabelSetOnOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSetOnOff.Location = New System.Drawing.Point(135, 120)
        Me.LabelSetOnOff.Name = "LabelSetOnOff"
        Me.LabelSetOnOff.Size = New System.Drawing.Size(112, 16)
        Me.LabelSetOnOff.TabIndex = 26
        Me.LabelSetOnOff.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(9, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "Set output:"
        '
        'CheckBoxOutputMemory
        '
        Me.CheckBoxOutputMemory.AutoSize = True
        Me.CheckBoxOutputMemory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CheckBoxOutputMemory.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBoxOutputMemory.Location = New System.Drawing.Point(12, 73)
        Me.CheckBoxOutputMemory.Name = "CheckBoxOutputMemory"
        Me.CheckBoxOutputMemory.Size = New System.Drawing.Size(97, 17)
        Me.CheckBoxOutputMemory.TabIndex = 24
        Me.CheckBoxOutputMemory.Text = "Output memory"
        Me.CheckBoxOutputMemory.UseVisualStyleBackColor = True
        '
        'GroupBoxError
        '
        Me.GroupBoxError.Controls.Add(Me.LabelName)
        Me.GroupBoxError.Controls.Add(Me.LabelFunction)
        Me.GroupBoxError.Controls.Add(Me.LabelMessage)
        Me.GroupBoxError.Controls.Add(Me.LabelErrorCode)
        Me.GroupBoxError.Controls.Add(Me.LabelCode)
        Me.GroupBoxError.Controls.Add(Me.LabelErrorMessage)
        Me.GroupBoxError.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBoxError.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxError.Location = New System.Drawing.Point(13, 148)
        Me.GroupBoxError.Name = "GroupBoxError"
        Me.GroupBoxError.Size = New System.Drawing.Size(424, 100)
        Me.GroupBoxError.TabIndex = 23
        Me.GroupBoxError.TabStop = False
        Me.GroupBoxError.Text = "Information Errors"
        '
        'LabelName
        '
        Me.LabelName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabelName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelName.Location = New System.Drawing.Point(112, 72)
        Me.LabelName.Name = "LabelName"
        Me.LabelName.Size = New System.Drawing.Size(304, 16)
        Me.LabelName.TabIndex = 12
        '
        'LabelFunction
        '
        Me.LabelFunction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabelFunction.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelFunction.Location = New System.Drawing.Point(8, 72)
        Me.LabelFunction.Name = "LabelFunction"
        Me.LabelFunction.Size = New System.Drawing.Size(111, 16)
        Me.LabelFunction.TabIndex = 11
        Me.LabelFunction.Text = "Function Name:"
        '
        'LabelMessage
        '
        Me.LabelMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabelMessage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelMessage.Location = New System.Drawing.Point(112, 48)
        Me.LabelMessage.Name = "LabelMessage"
        Me.LabelMessage.Size = New System.Drawing.Size(304, 16)
        Me.LabelMessage.TabIndex = 10
        '
        'LabelErrorCode
        '
        Me.LabelErrorCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabelErrorCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelErrorCode.Location = New System.Drawing.Point(8, 24)
        Me.LabelErrorCode.Name = "LabelErrorCode"
        Me.LabelErrorCode.Size = New System.Drawing.Size(100, 16)
        Me.LabelErrorCode.TabIndex = 7
        Me.LabelErrorCode.Text = "Error Code:"
        '
        'LabelCode
        '
        Me.LabelCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabelCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCode.Location = New System.Drawing.Point(112, 24)
        Me.LabelCode.Name = "LabelCode"
        Me.LabelCode.Size = New System.Drawing.Size(298, 16)
        Me.LabelCode.TabIndex = 8
        '
        'LabelErrorMessage
        '
        Me.LabelErrorMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabelErrorMessage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelErrorMessage.Location = New System.Drawing.Point(8, 48)
        Me.LabelErrorMessage.Name = "LabelErrorMessage"
        Me.LabelErrorMessage.Size = New System.Drawing.Size(111, 16)
        Me.LabelErrorMessage.TabIndex = 9
        Me.LabelErrorMessage.Text = "Error Message:"
        '
        'LabelValue
        '
        Me.LabelValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabelValue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelValue.Location = New System.Drawing.Point(136, 95)
        Me.LabelValue.Name = "LabelValue"
        Me.LabelValue.Size = New System.Drawing.Size(112, 16)
        Me.LabelValue.TabIndex = 22
        Me.LabelValue.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelOutpuValue
        '
        Me.LabelOutpuValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabelOutpuValue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelOutpuValue.Location = New System.Drawing.Point(10, 95)
        Me.LabelOutpuValue.Name = "LabelOutpuValue"
        Me.LabelOutpuValue.Size = New System.Drawing.Size(100, 16)
        Me.LabelOutpuValue.TabIndex = 21
        Me.LabelOutpuValue.Text = "Output Value:"
        '
        'GroupBox
        '
        Me.GroupBox.Controls.Add(Me.Label1)
        Me.GroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox.Name = "GroupBox"
        Me.GroupBox.Size = New System.Drawing.Size(280, 48)
        Me.GroupBox.TabIndex = 20
        Me.GroupBox.TabStop = False
        Me.GroupBox.Text = "Informations"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(264, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Sample 5 : Test 16 Digital Outputs"
        '
        'ButtonStop
        '
        Me.ButtonStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ButtonStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonStop.Location = New System.Drawing.Point(327, 65)
        Me.ButtonStop.Name = "ButtonStop"
        Me.ButtonStop.Size = New System.Drawing.Size(96, 32)
        Me.ButtonStop.TabIndex = 19
        Me.ButtonStop.Text = "Stop"
        '
        'ButtonStart
        '
        Me.ButtonStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ButtonStart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonStart.Location = New System.Drawing.Point(327, 27)
        Me.ButtonStart.Name = "ButtonStart"
        Me.ButtonStart.Size = New System.Drawing.Size(96, 32)
        Me.ButtonStart.TabIndex = 18
        Me.ButtonStart.Text = "Start"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(456, 270)
        Me.Controls.Add(Me.LabelSetOnOff)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CheckBoxOutputMemory)
        Me.Controls.Add(Me.GroupBoxError)
        Me.Controls.Add(Me.LabelValue)
        Me.Controls.Add(Me.LabelOutpuValue)
        Me.Controls.Add(Me.GroupBox)
        Me.Controls.Add(Me.ButtonStop)
        Me.Controls.Add(Me.ButtonStart)
        Me.Name = "Form1"
        Me.Text = "Sample 5"
        Me.GroupBoxError.ResumeLayout(False)
        Me.GroupBox.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelSetOnOff As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxOutputMemory As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxError As System.Windows.Forms.GroupBox
    Friend WithEvents LabelName As System.Windows.Forms.Label
    Friend WithEvents LabelFunction As System.Windows.Forms.Label
    Friend WithEvents LabelMessage As System.Windows.Forms.Label
    Friend WithEvents LabelErrorCode As System.Windows.Forms.Label
    Friend WithEvents LabelCode As System.Windows.Forms.Label
    Friend WithEvents LabelErrorMessage As System.Windows.Forms.Label
    Friend WithEvents LabelValue As System.Windows.Forms.Label
    Friend WithEvents LabelOutpuValue As System.Windows.Forms.Label
    Friend WithEvents GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonStop As System.Windows.Forms.Button
    Friend WithEvents ButtonStart As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
