''' <summary>
''' Lists the users. Edit (or a double click) opens ZLogin on the chosen user: its Load reads the
''' user G.od names when G.FD is 1.
''' </summary>
Public Class Userlist
    Dim G As New glob

    Private Sub Userlist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.UsersTableAdapter.Fill(Me.DataSet1.Users)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click, ULIST.DoubleClick
        If ULIST.SelectedValue Is Nothing Then
            MsgBox("No Record Found !")
            Exit Sub
        End If
        G.od = ULIST.SelectedValue
        G.FD = 1
        ZLogin.ShowDialog()
        ' ZLogin may have renamed the user.
        Me.UsersTableAdapter.Fill(Me.DataSet1.Users)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
