Imports System.Data.SqlClient
Imports System.Reflection

''' <summary>
''' What the tests share: answering the message boxes a form shows, and rows put straight into the database.
''' </summary>
Friend Module TestHelpers
    ''' <summary>
    ''' Does the action, closing each message box it shows from a timer (a box is modal), or answering
    ''' Yes where answerYes is set and the box asks; returns how many boxes there were.
    ''' </summary>
    Friend Function Press(ByVal action As Action, Optional ByVal answerYes As Boolean = False) As Integer
        Dim n As Integer = 0
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                    n += 1
                    Dim yes As Button = If(answerYes, box.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = "Yes"), Nothing)
                    If yes IsNot Nothing Then yes.PerformClick() Else box.Close()
                Next
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return n
    End Function

    ''' <summary>Clicks the button and closes the message boxes it shows.</summary>
    Friend Sub Press(ByVal b As Button)
        Press(AddressOf b.PerformClick)
    End Sub

    ''' <summary>Runs the INSERT with values as @p0, @p1, … and returns the new row's identity.</summary>
    Friend Function Insert(ByVal cn As SqlConnection, ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Dim cmd As New SqlCommand(sql & "; SELECT CAST(SCOPE_IDENTITY() AS int)", cn)
        For i As Integer = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, values(i))
        Next
        Return CInt(cmd.ExecuteScalar())
    End Function

    ''' <summary>Makes the row whose first cell is id current and clicks the grid, as a mouse click on that row does.</summary>
    Friend Sub ClickRow(ByVal grid As DataGridView, ByVal id As Integer)
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow).Single(Function(r) CInt(r.Cells(0).Value) = id).Cells(0)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {EventArgs.Empty})
    End Sub
End Module
