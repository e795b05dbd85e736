''' <summary>
''' Creates a new user or edits an existing one, with the mode set by the od and FD values of its
''' glob object G. On load, FD = 1 finds the user row keyed by od, fills the fields and that user's
''' permission rows, and relabels Button3 "Update". Otherwise the grid shows the UserForms rows.
''' Button3 checks the name and password confirmation, then either saves the edited rows or calls
''' Newenntry. Closing clears the fields and resets od and FD to 0.
''' </summary>
Public NotInheritable Class ZLogin
    Dim id As Integer
    Dim G As New glob
    Private Sub ZLogin_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        UName.Text = String.Empty
        pass.Text = String.Empty
        cpass.Text = String.Empty
        ' With FD back at 0, the next load takes the new-user path.
        G.od = 0
        G.FD = 0
        Me.Dispose()
    End Sub
    
    Private Sub ZLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.UsersTableAdapter.Fill(Me.DataSet1.Users)
        Me.DataGridView1.AutoGenerateColumns = False
        If G.FD = 1 Then
            Dim R As DataRow
            R = Me.DataSet1.Users.Rows.Find(G.od)
            UName.Text = R.Item(1)
            pass.Text = R.Item(2)
            ' Both boxes get the stored value, so the confirmation check passes unless the
            ' password is edited.
            cpass.Text = R.Item(2)
            Status.SelectedIndex = R.Item(3)
            Me.UserPermissionsTableAdapter.Fill(Me.DataSet1.UserPermissions, G.od)
            DataGridView1.DataSource = DataSet1.UserPermissions
            Me.Button3.Text = "Update"
        Else
            Me.UserFormsTableAdapter.Fill(Me.DataSet1.UserForms)
            DataGridView1.DataSource = DataSet1.UserForms
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If UName.Text = String.Empty Then
            MsgBox("User Name is Empty !!!")
            UName.Focus()
            Exit Sub
        Else
            If pass.Text = cpass.Text Then

            Else
                MsgBox("Confirm Password is wrong")
                pass.Text = String.Empty
                cpass.Text = String.Empty
                pass.Focus()
                Exit Sub
            End If
        End If

        ' The caption set in Load decides between update and create.
        If Button3.Text = "Update" Then
            Dim D As DataRow
            D = Me.DataSet1.Users.Rows.Find(G.od)
            D.Item(1) = UName.Text
            ' The stored column holds a hash, so only a changed password is hashed; an unchanged
            ' one is not hashed twice.
            If pass.Text <> D.Item(2) Then D.Item(2) = ClsFunctions.HashPassword(pass.Text)
            D.Item(3) = Status.SelectedIndex
            Me.UsersTableAdapter.Update(Me.DataSet1.Users)
            Me.UserPermissionsTableAdapter.Update(Me.DataSet1.UserPermissions)
            MsgBox("Successfully Updated")
        Else
            Newenntry()
            MsgBox("User Successfully Created")
            Me.Close()
        End If
        
    End Sub
    Private Sub Newenntry()
        Dim R As DataRow = Me.DataSet1.Users.NewRow
        R.Item(1) = UName.Text
        R.Item(2) = ClsFunctions.HashPassword(pass.Text)
        R.Item(3) = Status.SelectedIndex
        Me.DataSet1.Users.Rows.Add(R)
        Me.UsersTableAdapter.Update(Me.DataSet1.Users)
        ' The key is read after the adapter Update, and every permission row below is tagged with
        ' it.
        id = R.Item(0)
        Dim D As DataRow
        Dim D1 As DataRow
        ' Makes one permission row per form row, copying form columns 1 to 4 into permission
        ' columns 2 to 5.
        For Each D In Me.DataSet1.UserForms
            D1 = Me.DataSet1.UserPermissions.NewRow
            D1.Item(1) = id
            D1.Item(2) = D.Item(1)
            D1.Item(3) = D.Item(2)
            D1.Item(4) = D.Item(3)
            D1.Item(5) = D.Item(4)
            Me.DataSet1.UserPermissions.Rows.Add(D1)
            Me.UserPermissionsTableAdapter.Update(Me.DataSet1.UserPermissions)
        Next
    End Sub
End Class
