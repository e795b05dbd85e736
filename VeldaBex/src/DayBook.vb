''' <summary>
''' Lists day book rows for a date range in a grid, with the range starting as the current date on
''' both ends. F2 opens one dialog and Alt+F2 another, each handed this form. The public Sdate,
''' Edate and Retrive let code holding the form change the range and refill the grid.
''' </summary>
Public Class DayBook
    Private GAtr As New GlobAttributes
    Public Sdate, Edate As Date
    Private Tbl As DataTable
    Private Sub DayBook_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Sdate = GAtr.CurDate
        Edate = GAtr.CurDate
        lblPeriod.Text = GAtr.CurDate
        Retrive()
        DataGridView1.AutoGenerateColumns = False
        DataGridView1.Columns.Item(0).Visible = False
    End Sub

    Private Sub DayBook_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' Enter is turned into a Tab keystroke, so it moves focus to the next control.
        If e.KeyChar = Microsoft.VisualBasic.Chr(13) Then
            System.Windows.Forms.SendKeys.Send("{TAB}")
        End If
    End Sub
    Private Sub DayBook_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        ' Alt+F2 is tested first because the plain F2 branch would also match when Alt is held.
        If e.KeyCode = Keys.F2 And e.Alt = True Then
            Period.Frm = Me
            Period.ShowDialog()
        ElseIf e.KeyCode = Keys.F2 Then
            ByDate.Frm = Me
            ByDate.ShowDialog()
        End If
    End Sub
    Public Sub Retrive()
        ' Sdate and Edate are passed as the range bounds; when they are equal, only that one day
        ' is loaded.
        DayBookTableAdapter.Fill(VeldaBexViewDataSet.DayBook, Sdate, Edate)
        DataGridView1.DataSource = BndSrcDayBook
    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
