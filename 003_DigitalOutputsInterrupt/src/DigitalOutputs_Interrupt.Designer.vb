<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DigitalOutputs_Interrupt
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DigitalOutputs_Interrupt))
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.stopButton = New System.Windows.Forms.Button()
        Me.startButton = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.interruptCounterValueLabel = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ccInterruptionValueCheckBox = New System.Windows.Forms.CheckBox()
        Me.vccInterruptionValueCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ccInterruptCheckBox = New System.Windows.Forms.CheckBox()
        Me.vccInterruptCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.displayTimer = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.stopButton)
        Me.GroupBox4.Controls.Add(Me.startButton)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(14, 197)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(578, 73)
        Me.GroupBox4.TabIndex = 8
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Action"
        '
        'stopButton
        '
        Me.stopButton.Enabled = False
        Me.stopButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stopButton.Location = New System.Drawing.Point(94, 31)
        Me.stopButton.Name = "stopButton"
        Me.stopButton.Size = New System.Drawing.Size(75, 23)
        Me.stopButton.TabIndex = 1
        Me.stopButton.Text = "Stop"
        Me.stopButton.UseVisualStyleBackColor = True
        '
        'startButton
        '
        Me.startButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.startButton.Location = New System.Drawing.Point(13, 31)
        Me.startButton.Name = "startButton"
        Me.startButton.Size = New System.Drawing.Size(75, 23)
        Me.startButton.TabIndex = 0
        Me.startButton.Text = "Start"
        Me.startButton.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.interruptCounterValueLabel)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.ccInterruptionValueCheckBox)
        Me.GroupBox3.Controls.Add(Me.vccInterruptionValueCheckBox)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(286, 75)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(306, 116)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Status"
        '
        'interruptCounterValueLabel
        '
        Me.interruptCounterValueLabel.AutoSize = True
        Me.interruptCounterValueLabel.Location = New System.Drawing.Point(135, 84)
        Me.interruptCounterValueLabel.Name = "interruptCounterValueLabel"
        Me.interruptCounterValueLabel.Size = New System.Drawing.Size(14, 13)
        Me.interruptCounterValueLabel.TabIndex = 4
        Me.interruptCounterValueLabel.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 84)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Interrupt counter"
        '
        'ccInterruptionValueCheckBox
        '
        Me.ccInterruptionValueCheckBox.AutoSize = True
        Me.ccInterruptionValueCheckBox.Enabled = False
        Me.ccInterruptionValueCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccInterruptionValueCheckBox.Location = New System.Drawing.Point(6, 51)
        Me.ccInterruptionValueCheckBox.Name = "ccInterruptionValueCheckBox"
        Me.ccInterruptionValueCheckBox.Size = New System.Drawing.Size(95, 17)
        Me.ccInterruptionValueCheckBox.TabIndex = 1
        Me.ccInterruptionValueCheckBox.Text = "CC interruption"
        Me.ccInterruptionValueCheckBox.UseVisualStyleBackColor = True
        '
        'vccInterruptionValueCheckBox
        '
        Me.vccInterruptionValueCheckBox.AutoSize = True
        Me.vccInterruptionValueCheckBox.Enabled = False
        Me.vccInterruptionValueCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vccInterruptionValueCheckBox.Location = New System.Drawing.Point(6, 28)
        Me.vccInterruptionValueCheckBox.Name = "vccInterruptionValueCheckBox"
        Me.vccInterruptionValueCheckBox.Size = New System.Drawing.Size(102, 17)
        Me.vccInterruptionValueCheckBox.TabIndex = 0
        Me.vccInterruptionValueCheckBox.Text = "VCC interruption"
        Me.vccInterruptionValueCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ccInterruptCheckBox)
        Me.GroupBox2.Controls.Add(Me.vccInterruptCheckBox)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 75)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(268, 116)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Configuration"
        '
        'ccInterruptCheckBox
        '
        Me.ccInterruptCheckBox.AutoSize = True
        Me.ccInterruptCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccInterruptCheckBox.Location = New System.Drawing.Point(9, 51)
        Me.ccInterruptCheckBox.Name = "ccInterruptCheckBox"
        Me.ccInterruptCheckBox.Size = New System.Drawing.Size(220, 17)
        Me.ccInterruptCheckBox.TabIndex = 1
        Me.ccInterruptCheckBox.Text = "Interrupt on CC (output are not alimented)"
        Me.ccInterruptCheckBox.UseVisualStyleBackColor = True
        '
        'vccInterruptCheckBox
        '
        Me.vccInterruptCheckBox.AutoSize = True
        Me.vccInterruptCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vccInterruptCheckBox.Location = New System.Drawing.Point(9, 28)
        Me.vccInterruptCheckBox.Name = "vccInterruptCheckBox"
        Me.vccInterruptCheckBox.Size = New System.Drawing.Size(233, 17)
        Me.vccInterruptCheckBox.TabIndex = 0
        Me.vccInterruptCheckBox.Text = "Interrupt on VCC (short-circuit on the output)"
        Me.vccInterruptCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(578, 59)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Informations"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(304, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Sample 02: Enables to test the interruption of the digital outputs"
        '
        'displayTimer
        '
        Me.displayTimer.Interval = 10
        '
        'Sample02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(604, 280)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Sample02"
        Me.Text = "Sample 02"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents stopButton As System.Windows.Forms.Button
    Friend WithEvents startButton As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents interruptCounterValueLabel As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ccInterruptionValueCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents vccInterruptionValueCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ccInterruptCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents vccInterruptCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents displayTimer As System.Windows.Forms.Timer

End Class
