<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Counter_Interrupt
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Counter_Interrupt))
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.triggerButton = New System.Windows.Forms.Button()
        Me.clearButton = New System.Windows.Forms.Button()
        Me.stopButton = New System.Windows.Forms.Button()
        Me.startButton = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.interruptCounterValueLabel = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.counterValueLabel = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.clearCheckBox = New System.Windows.Forms.CheckBox()
        Me.softwareTriggerCheckBox = New System.Windows.Forms.CheckBox()
        Me.fifoOverflowCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.counterReloadValueTextBox = New System.Windows.Forms.TextBox()
        Me.counterLevelComboBox = New System.Windows.Forms.ComboBox()
        Me.counterDirectionComboBox = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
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
        Me.GroupBox4.Controls.Add(Me.triggerButton)
        Me.GroupBox4.Controls.Add(Me.clearButton)
        Me.GroupBox4.Controls.Add(Me.stopButton)
        Me.GroupBox4.Controls.Add(Me.startButton)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(12, 286)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(615, 79)
        Me.GroupBox4.TabIndex = 7
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Actions"
        '
        'triggerButton
        '
        Me.triggerButton.Enabled = False
        Me.triggerButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.triggerButton.Location = New System.Drawing.Point(256, 31)
        Me.triggerButton.Name = "triggerButton"
        Me.triggerButton.Size = New System.Drawing.Size(75, 23)
        Me.triggerButton.TabIndex = 3
        Me.triggerButton.Text = "Trigger"
        Me.triggerButton.UseVisualStyleBackColor = True
        '
        'clearButton
        '
        Me.clearButton.Enabled = False
        Me.clearButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clearButton.Location = New System.Drawing.Point(175, 31)
        Me.clearButton.Name = "clearButton"
        Me.clearButton.Size = New System.Drawing.Size(75, 23)
        Me.clearButton.TabIndex = 2
        Me.clearButton.Text = "Clear"
        Me.clearButton.UseVisualStyleBackColor = True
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
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.counterValueLabel)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.clearCheckBox)
        Me.GroupBox3.Controls.Add(Me.softwareTriggerCheckBox)
        Me.GroupBox3.Controls.Add(Me.fifoOverflowCheckBox)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(317, 71)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(310, 209)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Status"
        '
        'interruptCounterValueLabel
        '
        Me.interruptCounterValueLabel.AutoSize = True
        Me.interruptCounterValueLabel.Location = New System.Drawing.Point(133, 135)
        Me.interruptCounterValueLabel.Name = "interruptCounterValueLabel"
        Me.interruptCounterValueLabel.Size = New System.Drawing.Size(14, 13)
        Me.interruptCounterValueLabel.TabIndex = 6
        Me.interruptCounterValueLabel.Text = "0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 135)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(102, 13)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Interrupt counter"
        '
        'counterValueLabel
        '
        Me.counterValueLabel.AutoSize = True
        Me.counterValueLabel.Location = New System.Drawing.Point(133, 107)
        Me.counterValueLabel.Name = "counterValueLabel"
        Me.counterValueLabel.Size = New System.Drawing.Size(14, 13)
        Me.counterValueLabel.TabIndex = 4
        Me.counterValueLabel.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 107)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(86, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Counter value"
        '
        'clearCheckBox
        '
        Me.clearCheckBox.AutoSize = True
        Me.clearCheckBox.Enabled = False
        Me.clearCheckBox.Location = New System.Drawing.Point(6, 79)
        Me.clearCheckBox.Name = "clearCheckBox"
        Me.clearCheckBox.Size = New System.Drawing.Size(55, 17)
        Me.clearCheckBox.TabIndex = 2
        Me.clearCheckBox.Text = "Clear"
        Me.clearCheckBox.UseVisualStyleBackColor = True
        '
        'softwareTriggerCheckBox
        '
        Me.softwareTriggerCheckBox.AutoSize = True
        Me.softwareTriggerCheckBox.Enabled = False
        Me.softwareTriggerCheckBox.Location = New System.Drawing.Point(6, 52)
        Me.softwareTriggerCheckBox.Name = "softwareTriggerCheckBox"
        Me.softwareTriggerCheckBox.Size = New System.Drawing.Size(116, 17)
        Me.softwareTriggerCheckBox.TabIndex = 1
        Me.softwareTriggerCheckBox.Text = "Software trigger"
        Me.softwareTriggerCheckBox.UseVisualStyleBackColor = True
        '
        'fifoOverflowCheckBox
        '
        Me.fifoOverflowCheckBox.AutoSize = True
        Me.fifoOverflowCheckBox.Enabled = False
        Me.fifoOverflowCheckBox.Location = New System.Drawing.Point(6, 25)
        Me.fifoOverflowCheckBox.Name = "fifoOverflowCheckBox"
        Me.fifoOverflowCheckBox.Size = New System.Drawing.Size(105, 17)
        Me.fifoOverflowCheckBox.TabIndex = 0
        Me.fifoOverflowCheckBox.Text = "FIFO overflow"
        Me.fifoOverflowCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.counterReloadValueTextBox)
        Me.GroupBox2.Controls.Add(Me.counterLevelComboBox)
        Me.GroupBox2.Controls.Add(Me.counterDirectionComboBox)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 71)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(299, 209)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Configuration"
        '
        'counterReloadValueTextBox
        '
        Me.counterReloadValueTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.counterReloadValueTextBox.Location = New System.Drawing.Point(102, 104)
        Me.counterReloadValueTextBox.Name = "counterReloadValueTextBox"
        Me.counterReloadValueTextBox.Size = New System.Drawing.Size(127, 20)
        Me.counterReloadValueTextBox.TabIndex = 7
        '
        'counterLevelComboBox
        '
        Me.counterLevelComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.counterLevelComboBox.FormattingEnabled = True
        Me.counterLevelComboBox.Items.AddRange(New Object() {"Low", "High", "Low & High"})
        Me.counterLevelComboBox.Location = New System.Drawing.Point(102, 77)
        Me.counterLevelComboBox.Name = "counterLevelComboBox"
        Me.counterLevelComboBox.Size = New System.Drawing.Size(127, 21)
        Me.counterLevelComboBox.TabIndex = 6
        '
        'counterDirectionComboBox
        '
        Me.counterDirectionComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.counterDirectionComboBox.FormattingEnabled = True
        Me.counterDirectionComboBox.Items.AddRange(New Object() {"Downward", "Upward"})
        Me.counterDirectionComboBox.Location = New System.Drawing.Point(102, 50)
        Me.counterDirectionComboBox.Name = "counterDirectionComboBox"
        Me.counterDirectionComboBox.Size = New System.Drawing.Size(127, 21)
        Me.counterDirectionComboBox.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 107)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Reload value"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Level"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Direction"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(615, 55)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Informations"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(462, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Sample 02: Test counter with interruption. Counter 0 is linked to input 0, and co" & _
            "unter 1 to input 1."
        '
        'displayTimer
        '
        '
        'Counter_Interrupt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(639, 375)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Counter_Interrupt"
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
    Friend WithEvents triggerButton As System.Windows.Forms.Button
    Friend WithEvents clearButton As System.Windows.Forms.Button
    Friend WithEvents stopButton As System.Windows.Forms.Button
    Friend WithEvents startButton As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents interruptCounterValueLabel As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents counterValueLabel As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents clearCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents softwareTriggerCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents fifoOverflowCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents counterReloadValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents counterLevelComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents counterDirectionComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents displayTimer As System.Windows.Forms.Timer
End Class
