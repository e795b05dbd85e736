' Dialog that takes one date and, when its caller is the DayBook form, sets DayBook's start and
' end dates to that day, then has it reload before closing.
Imports System.Windows.Forms.Screen
Public Class ByDate
    Dim GAtr As New GlobAttributes
    Dim Dh As New DocHandler
    Public Frm As Form
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim n As String
            ' Frm must be set before clicking, or reading Name fails; callers other than DayBook
            ' just close.
            n = Frm.Name
            Select Case n
                Case "DayBook"
                    DayBook.Sdate = txtChkDate.Text
                    DayBook.Edate = txtChkDate.Text
                    DayBook.lblPeriod.Text = CType(txtChkDate.Text, Date)
                    DayBook.Retrive()
            End Select
            Me.Close()
    End Sub

    Private Sub ByDate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Lets the form's KeyUp catch Escape even when a child control has focus.
        Me.KeyPreview = True
    End Sub

    Private Sub ByDate_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
End Class
