''' <summary>
''' Shows one person's ID, name, age and sex in read-only boxes beside a large multiline box for
''' free text. When the form closes, the typed text is copied into StrComment so the caller can read
''' it afterwards.
''' </summary>
Public Class frmComment
    Inherits System.Windows.Forms.Form
    Public Sub New(ByVal PID As Integer, ByVal FN As String, ByVal LN As String, ByVal Age As Integer, ByVal Sex As String)
        MyBase.New()
        ' Call
        Me.InitializeComponent()
        ' Display
        Me.TextBoxPID.Text = PID
        ' First and last names are joined with three spaces, so "Ann" and "Lee" show as "Ann
        ' Lee".
        Me.TextBoxName.Text = FN & "   " & LN
        ' Age 42 shows as "42 Yrs".
        Me.TextBoxAge.Text = Age & " Yrs"
        Me.TextBoxSex.Text = Sex

    End Sub

#Region " Windows Form Designer generated code "

    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' This is the only editable text box, and its contents end up in StrComment.
    ''' </summary>
    Friend WithEvents tctstatus As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPID As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxName As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAge As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSex As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.tctstatus = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.TextBoxPID = New System.Windows.Forms.TextBox
        Me.TextBoxName = New System.Windows.Forms.TextBox
        Me.TextBoxAge = New System.Windows.Forms.TextBox
        Me.TextBoxSex = New System.Windows.Forms.TextBox
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.tctstatus)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 152)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(328, 432)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(32, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 16)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Enter Comments"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tctstatus
        '
        Me.tctstatus.Location = New System.Drawing.Point(0, 56)
        Me.tctstatus.Multiline = True
        Me.tctstatus.Name = "tctstatus"
        Me.tctstatus.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tctstatus.Size = New System.Drawing.Size(312, 336)
        Me.tctstatus.TabIndex = 19
        Me.tctstatus.Text = ""
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label36.Location = New System.Drawing.Point(224, 24)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(152, 16)
        Me.Label36.TabIndex = 22
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(200, 48)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(80, 72)
        Me.Label37.TabIndex = 21
        '
        'TextBoxPID
        '
        Me.TextBoxPID.Location = New System.Drawing.Point(8, 16)
        Me.TextBoxPID.Name = "TextBoxPID"
        Me.TextBoxPID.ReadOnly = True
        Me.TextBoxPID.Size = New System.Drawing.Size(96, 20)
        Me.TextBoxPID.TabIndex = 1
        '
        'TextBoxName
        '
        Me.TextBoxName.Location = New System.Drawing.Point(8, 48)
        Me.TextBoxName.Name = "TextBoxName"
        Me.TextBoxName.ReadOnly = True
        Me.TextBoxName.Size = New System.Drawing.Size(328, 20)
        Me.TextBoxName.TabIndex = 2
        '
        'TextBoxAge
        '
        Me.TextBoxAge.Location = New System.Drawing.Point(8, 80)
        Me.TextBoxAge.Name = "TextBoxAge"
        Me.TextBoxAge.ReadOnly = True
        Me.TextBoxAge.Size = New System.Drawing.Size(96, 20)
        Me.TextBoxAge.TabIndex = 3
        '
        'TextBoxSex
        '
        Me.TextBoxSex.Location = New System.Drawing.Point(8, 112)
        Me.TextBoxSex.Name = "TextBoxSex"
        Me.TextBoxSex.ReadOnly = True
        Me.TextBoxSex.Size = New System.Drawing.Size(96, 20)
        Me.TextBoxSex.TabIndex = 4
        '
        'frmComment
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(352, 616)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.TextBoxPID)
        Me.Controls.Add(Me.TextBoxName)
        Me.Controls.Add(Me.TextBoxAge)
        Me.Controls.Add(Me.TextBoxSex)
        Me.Name = "frmComment"
        Me.Text = "Comment Details"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region
    ''' <summary>
    ''' Stays Nothing until the form closes, then holds the typed comment for the caller.
    ''' </summary>
    Public StrComment As String
  
    ''' <summary>
    ''' This runs on the Closed event, so StrComment is filled only after the window has actually
    ''' closed.
    ''' </summary>
    Private Sub frmComment_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed

        ' Copied before Dispose so the comment stays readable after the controls are released.
        StrComment = tctstatus.Text
        Me.Dispose()

    End Sub

End Class
