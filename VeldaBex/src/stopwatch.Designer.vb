<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class stopwatch
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.LTime = New System.Windows.Forms.Label
        Me.BStart = New System.Windows.Forms.Button
        Me.BStop = New System.Windows.Forms.Button
        Me.BReset = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'LTime
        '
        Me.LTime.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTime.ForeColor = System.Drawing.Color.SteelBlue
        Me.LTime.Location = New System.Drawing.Point(12, 9)
        Me.LTime.Name = "LTime"
        Me.LTime.Size = New System.Drawing.Size(354, 45)
        Me.LTime.TabIndex = 0
        Me.LTime.Text = "00:00:00.0"
        Me.LTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BStart
        '
        Me.BStart.Location = New System.Drawing.Point(12, 66)
        Me.BStart.Name = "BStart"
        Me.BStart.Size = New System.Drawing.Size(84, 23)
        Me.BStart.TabIndex = 1
        Me.BStart.Text = "Start"
        Me.BStart.UseVisualStyleBackColor = True
        '
        'BStop
        '
        Me.BStop.Location = New System.Drawing.Point(102, 66)
        Me.BStop.Name = "BStop"
        Me.BStop.Size = New System.Drawing.Size(84, 23)
        Me.BStop.TabIndex = 2
        Me.BStop.Text = "Stop"
        Me.BStop.UseVisualStyleBackColor = True
        '
        'BReset
        '
        Me.BReset.Location = New System.Drawing.Point(192, 66)
        Me.BReset.Name = "BReset"
        Me.BReset.Size = New System.Drawing.Size(84, 23)
        Me.BReset.TabIndex = 3
        Me.BReset.Text = "Reset"
        Me.BReset.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Location = New System.Drawing.Point(282, 66)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 100
        '
        'stopwatch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.Button1
        Me.ClientSize = New System.Drawing.Size(378, 101)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.BReset)
        Me.Controls.Add(Me.BStop)
        Me.Controls.Add(Me.BStart)
        Me.Controls.Add(Me.LTime)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "stopwatch"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stop Watch"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LTime As System.Windows.Forms.Label
    Friend WithEvents BStart As System.Windows.Forms.Button
    Friend WithEvents BStop As System.Windows.Forms.Button
    Friend WithEvents BReset As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
