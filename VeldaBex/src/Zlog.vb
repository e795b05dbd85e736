''' <summary>
''' Login form: OK looks up the chosen user's row by ID, checks the typed password against its third
''' column, and on a match stores the name and opens MDIParent1.
''' </summary>
Public NotInheritable Class Zlog

    Dim Pr As New Permission
    Private Sub ZSetper_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.UsersTableAdapter.Fill(DataSet1.Users)
        ' Preselects the first user so SelectedValue is set.
        USER.SelectedIndex = 0
    End Sub

    Private Sub OK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK.Click
        Dim UserIDP As Integer
        Dim passP As String
        UserIDP = USER.SelectedValue
        passP = pass.Text
        ' Set before the password check, so UID also holds the ID of a failed attempt.
        Pr.UID = UserIDP
        Dim r As DataRow = DataSet1.Users.Rows.Find(UserIDP)
        If ClsFunctions.PasswordMatches(passP, r(2)) Then
            Pr.UN = r(1)
            MDIParent1.Show()
            Me.Hide()
        Else
            MsgBox("Wrong Password !!!")
        End If
    End Sub


    ''' <summary>
    ''' End stops the whole application, not only this form.
    ''' </summary>
    Private Sub Cancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Cancel.Click
        End
    End Sub

End Class
