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
        Me.LabelName = New System.Windows.Forms.Label
        Me.GroupBox = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.LabelFunction = New System.Windows.Forms.Label
        Me.LabelMessage = New System.Windows.Forms.Label
        Me.LabelErrorCode = New System.Windows.Forms.Label
        Me.CheckBoxOutputMemory = New System.Windows.Forms.CheckBox
        Me.LabelCode = New System.Windows.Forms.Label
        Me.GroupBoxError = New System.Windows.Forms.GroupBox
        Me.LabelErrorMessage = New System.Windows.Forms.Label
        Me.CheckBoxOutputOnOff = New System.Windows.Forms.CheckBox
        Me.LabelValue = New System.Windows.Forms.Label
        Me.ComboBoxOutput = New System.Windows.Forms.ComboBox
        Me.LabelSet = New System.Windows.Forms.Label
        Me.GroupBox.SuspendLayout()
        Me.GroupBoxError.SuspendLayout()
        Me.SuspendLayout()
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
        'GroupBox
        '
        Me.GroupBox.Controls.Add(Me.Label1)
        Me.GroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox.Name = "GroupBox"
        Me.GroupBox.Size = New System.Drawing.Size(280, 51)
        Me.GroupBox.TabIndex = 15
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
        Me.Label1.Text = "Sample 1: Test 1 Digital Output"
        '
        'LabelFunction
        '
        Me.LabelFunction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabelFunction.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelFunction.Location = New System.Drawing.Point(8, 72)
        Me.LabelFunction.Name = "LabelFunction"
        Me.LabelFunction.Size = New System.Drawing.Size(100, 16)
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
        'CheckBoxOutputMemory
        '
        Me.CheckBoxOutputMemory.AutoSize = True
        Me.CheckBoxOutputMemory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CheckBoxOutputMemory.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBoxOutputMemory.Location = New System.Drawing.Point(315, 35)
        Me.CheckBoxOutputMemory.Name = "CheckBoxOutputMemory"
        Me.CheckBoxOutputMemory.Size = New System.Drawing.Size(97, 17)
        Me.CheckBoxOutputMemory.TabIndex = 21
        Me.CheckBoxOutputMemory.Text = "Output memory"
        Me.CheckBoxOutputMemory.UseVisualStyleBackColor = True
        '
        'LabelCode
        '
        Me.LabelCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabelCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCode.Location = New System.Drawing.Point(112, 24)
        Me.LabelCode.Name = "LabelCode"
        Me.LabelCode.Size = New System.Drawing.Size(104, 16)
        Me.LabelCode.TabIndex = 8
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
        Me.GroupBoxError.Location = New System.Drawing.Point(15, 115)
        Me.GroupBoxError.Name = "GroupBoxError"
        Me.GroupBoxError.Size = New System.Drawing.Size(424, 100)
        Me.GroupBoxError.TabIndex = 19
        Me.GroupBoxError.TabStop = False
        Me.GroupBoxError.Text = "Information Errors"
        '
        'LabelErrorMessage
        '
        Me.LabelErrorMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabelErrorMessage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelErrorMessage.Location = New System.Drawing.Point(8, 48)
        Me.LabelErrorMessage.Name = "LabelErrorMessage"
        Me.LabelErrorMessage.Size = New System.Drawing.Size(100, 16)
        Me.LabelErrorMessage.TabIndex = 9
        Me.LabelErrorMessage.Text = "Error Message:"
        '
        'CheckBoxOutputOnOff
        '
        Me.CheckBoxOutputOnOff.AutoSize = True
        Me.CheckBoxOutputOnOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CheckBoxOutputOnOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBoxOutputOnOff.Location = New System.Drawing.Point(167, 80)
        Me.CheckBoxOutputOnOff.Name = "CheckBoxOutputOnOff"
        Me.CheckBoxOutputOnOff.Size = New System.Drawing.Size(184, 17)
        Me.CheckBoxOutputOnOff.TabIndex = 22
        Me.CheckBoxOutputOnOff.Text = "Checked: ON / Unchecked: OFF"
        Me.CheckBoxOutputOnOff.UseVisualStyleBackColor = True
        '
        'LabelValue
        '
        Me.LabelValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabelValue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelValue.Location = New System.Drawing.Point(184, 168)
        Me.LabelValue.Name = "LabelValue"
        Me.LabelValue.Size = New System.Drawing.Size(112, 16)
        Me.LabelValue.TabIndex = 18
        Me.LabelValue.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ComboBoxOutput
        '
        Me.ComboBoxOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ComboBoxOutput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ComboBoxOutput.Location = New System.Drawing.Point(80, 76)
        Me.ComboBoxOutput.Name = "ComboBoxOutput"
        Me.ComboBoxOutput.Size = New System.Drawing.Size(43, 21)
        Me.ComboBoxOutput.TabIndex = 17
        Me.ComboBoxOutput.Text = "0"
        '
        'LabelSet
        '
        Me.LabelSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabelSet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSet.Location = New System.Drawing.Point(12, 79)
        Me.LabelSet.Name = "LabelSet"
        Me.LabelSet.Size = New System.Drawing.Size(62, 18)
        Me.LabelSet.TabIndex = 16
        Me.LabelSet.Text = "Output :"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(449, 235)
        Me.Controls.Add(Me.GroupBox)
        Me.Controls.Add(Me.CheckBoxOutputMemory)
        Me.Controls.Add(Me.GroupBoxError)
        Me.Controls.Add(Me.CheckBoxOutputOnOff)
        Me.Controls.Add(Me.LabelValue)
        Me.Controls.Add(Me.ComboBoxOutput)
        Me.Controls.Add(Me.LabelSet)
        Me.Name = "Form1"
        Me.Text = "Sample 1"
        Me.GroupBox.ResumeLayout(False)
        Me.GroupBoxError.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelName As System.Windows.Forms.Label
    Friend WithEvents GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelFunction As System.Windows.Forms.Label
    Friend WithEvents LabelMessage As System.Windows.Forms.Label
    Friend WithEvents LabelErrorCode As System.Windows.Forms.Label
    Friend WithEvents CheckBoxOutputMemory As System.Windows.Forms.CheckBox
    Friend WithEvents LabelCode As System.Windows.Forms.Label
    Friend WithEvents GroupBoxError As System.Windows.Forms.GroupBox
    Friend WithEvents LabelErrorMessage As System.Windows.Forms.Label
    Friend WithEvents CheckBoxOutputOnOff As System.Windows.Forms.CheckBox
    Friend WithEvents LabelValue As System.Windows.Forms.Label
    Friend WithEvents ComboBoxOutput As System.Windows.Forms.ComboBox
    Friend WithEvents LabelSet As System.Windows.Forms.Label

End Class
