''' <summary>
''' Collects a start and end date and hands the period to the form held in Frm, which must be set
''' before Button1 is clicked. Only a caller named "DayBook" receives the dates, a period label and
''' a Retrive refresh.
''' </summary>
Public Class Period
    Dim GAtr As New GlobAttributes
    Dim Dh As New DocHandler
    Public Frm As Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim MinDate, MaxDate As Date
        ' Taking .Date drops the time of day, so the checks below compare whole days.
        MinDate = txtMinDate.Value.Date
        MaxDate = txtMaxDate.Value.Date

        If MinDate > MaxDate Then
            ToolTip1.ToolTipTitle = "Invalid Period"
            ToolTip1.Show("End Date should be greater than Start Date.", txtMinDate, 5000)
            Exit Sub
        End If

        Dim st As String = Frm.Name
        Select Case st
            Case "DayBook"
                DayBook.Sdate = MinDate
                DayBook.Edate = MaxDate
                ' When both dates fall on the same day, the label shows that single date.
                If MinDate = MaxDate Then DayBook.lblPeriod.Text = MinDate Else DayBook.lblPeriod.Text = MinDate & " To " & MaxDate
                DayBook.Retrive()
        End Select
        ' Runs for any caller name, so the dialog closes even when no case matched.
        Dispose()
    End Sub

    Private Sub Period_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Lets the form see Escape before the focused date picker handles it.
        Me.KeyPreview = True
    End Sub

    Private Sub Period_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then Close()
    End Sub
End Class
