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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ButtonStop = New System.Windows.Forms.Button()
        Me.ButtonStart = New System.Windows.Forms.Button()
        Me.LabelValue = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LabelName = New System.Windows.Forms.Label()
        Me.LabelMessage = New System.Windows.Forms.Label()
        Me.LabelCode = New System.Windows.Forms.Label()
        Me.LabelFunctionName = New System.Windows.Forms.Label()
        Me.LabelErrorMessage = New System.Windows.Forms.Label()
        Me.LabelErrorCode = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonStop
        '
        Me.ButtonStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ButtonStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonStop.Location = New System.Drawing.Point(332, 60)
        Me.ButtonStop.Name = "ButtonStop"
        Me.ButtonStop.Size = New System.Drawing.Size(96, 32)
        Me.ButtonStop.TabIndex = 13
        Me.ButtonStop.Text = "Stop"
        '
        'ButtonStart
        '
        Me.ButtonStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ButtonStart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonStart.Location = New System.Drawing.Point(332, 22)
        Me.ButtonStart.Name = "ButtonStart"
        Me.ButtonStart.Size = New System.Drawing.Size(96, 32)
        Me.ButtonStart.TabIndex = 12
        Me.ButtonStart.Text = "Start"
        '
        'LabelValue
        '
        Me.LabelValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabelValue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelValue.Location = New System.Drawing.Point(366, 109)
        Me.LabelValue.Name = "LabelValue"
        Me.LabelValue.Size = New System.Drawing.Size(68, 16)
        Me.LabelValue.TabIndex = 11
        Me.LabelValue.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(305, 109)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Input value:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LabelName)
        Me.GroupBox2.Controls.Add(Me.LabelMessage)
        Me.GroupBox2.Controls.Add(Me.LabelCode)
        Me.GroupBox2.Controls.Add(Me.LabelFunctionName)
        Me.GroupBox2.Controls.Add(Me.LabelErrorMessage)
        Me.GroupBox2.Controls.Add(Me.LabelErrorCode)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(12, 197)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(416, 100)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Information Errors"
        '
        'LabelName
        '
        Me.LabelName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabelName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelName.Location = New System.Drawing.Point(112, 72)
        Me.LabelName.Name = "LabelName"
        Me.LabelName.Size = New System.Drawing.Size(296, 16)
        Me.LabelName.TabIndex = 5
        '
        'LabelMessage
        '
        Me.LabelMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabelMessage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelMessage.Location = New System.Drawing.Point(112, 48)
        Me.LabelMessage.Name = "LabelMessage"
        Me.LabelMessage.Size = New System.Drawing.Size(296, 16)
        Me.LabelMessage.TabIndex = 4
        '
        'LabelCode
        '
        Me.LabelCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabelCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCode.Location = New System.Drawing.Point(112, 24)
        Me.LabelCode.Name = "LabelCode"
        Me.LabelCode.Size = New System.Drawing.Size(100, 16)
        Me.LabelCode.TabIndex = 3
        Me.LabelCode.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelFunctionName
        '
        Me.LabelFunctionName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabelFunctionName.Location = New System.Drawing.Point(8, 72)
        Me.LabelFunctionName.Name = "LabelFunctionName"
        Me.LabelFunctionName.Size = New System.Drawing.Size(112, 16)
        Me.LabelFunctionName.TabIndex = 2
        Me.LabelFunctionName.Text = "Function Name:"
        '
        'LabelErrorMessage
        '
        Me.LabelErrorMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabelErrorMessage.Location = New System.Drawing.Point(8, 48)
        Me.LabelErrorMessage.Name = "LabelErrorMessage"
        Me.LabelErrorMessage.Size = New System.Drawing.Size(112, 16)
        Me.LabelErrorMessage.TabIndex = 1
        Me.LabelErrorMessage.Text = "Error Message:"
        '
        'LabelErrorCode
        '
        Me.LabelErrorCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabelErrorCode.Location = New System.Drawing.Point(8, 24)
        Me.LabelErrorCode.Name = "LabelErrorCode"
        Me.LabelErrorCode.Size = New System.Drawing.Size(98, 16)
        Me.LabelErrorCode.TabIndex = 0
        Me.LabelErrorCode.Text = "Error Code:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(287, 148)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Informations"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(267, 117)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(446, 314)
        Me.Controls.Add(Me.ButtonStop)
        Me.Controls.Add(Me.ButtonStart)
        Me.Controls.Add(Me.LabelValue)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Form1"
        Me.Text = "Sample 5"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonStop As System.Windows.Forms.Button
    Friend WithEvents ButtonStart As System.Windows.Forms.Button
    Friend WithEvents LabelValue As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelName As System.Windows.Forms.Label
    Friend WithEvents LabelMessage As System.Windows.Forms.Label
    Friend WithEvents LabelCode As System.Windows.Forms.Label
    Friend WithEvents LabelFunctionName As System.Windows.Forms.Label
    Friend WithEvents LabelErrorMessage As System.Windows.Forms.Label
    Friend WithEvents LabelErrorCode As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
