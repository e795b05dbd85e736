''' <summary>
''' Adds rows to wardmanage.DS.Ward or edits one existing row, chosen by G.FD: 1 means edit the row
''' keyed by G.od, any other value means add. Load either copies that row's columns 1 to 4 into the
''' fields or refills the table and shows an ID from GenerateID. Save_Click checks two required
''' fields, then calls Editentry or Newenntry, which write the same columns through
''' WardTableAdapter.Update and report the outcome in the saved flag.
''' </summary>
Public Class wardcreat
    Dim G As New glob
    ''' <summary>
    ''' Set by Newenntry and Editentry and read by Save_Click straight after the call, so it only
    ''' describes the most recent attempt.
    ''' </summary>
    Dim saved As Boolean

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

    Private Sub Cancel_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel.LostFocus
        ' Moves focus back to the first field when it leaves Cancel, so tabbing cycles through the
        ' form.
        THeading.Focus()
    End Sub

    Private Sub wardcreat_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Sets G.FD back to 0, the value Load treats as add mode.
        G.FD = 0
        Save.Text = "Save"
    End Sub

    Private Sub wardcreat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dr As DataRow
        If G.FD = 1 Then
            LID.Text = G.od
            Save.Text = "Update"
            ' Rows.Find needs a primary key on Ward; columns 1 to 4 are read here in the same
            ' order the save methods write them.
            dr = wardmanage.DS.Ward.Rows.Find(G.od)
            THeading.Text = dr(1)
            Detail.Text = dr(2)
            EDate.Value = dr(3)
            TextBox1.Text = dr(4)
        Else
            ' Refilling first lets GenerateID work from the rows currently stored.
            wardmanage.WardTableAdapter.Fill(wardmanage.DS.Ward)
            THeading.Text = String.Empty
            Detail.Text = String.Empty
            TextBox1.Text = String.Empty
            LID.Text = wardmanage.DS.GenerateID("Ward", "WardID")
        End If
    End Sub

    Private Sub Newenntry()
        Dim dr As DataRow
        Try
            dr = wardmanage.DS.Ward.NewRow
            dr(1) = THeading.Text
            dr(2) = Detail.Text
            dr(3) = EDate.Value.Date
            dr(4) = TextBox1.Text
            wardmanage.DS.Ward.Rows.Add(dr)
            wardmanage.WardTableAdapter.Update(wardmanage.DS.Ward)
            saved = True
        Catch ex As Exception
            saved = False
            ' Drops the row that failed to insert, so the next Update does not send it again
            ' beside the retried row.
            If dr IsNot Nothing AndAlso dr.RowState = DataRowState.Added Then wardmanage.DS.Ward.Rows.Remove(dr)
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Editentry()
        Dim dr As DataRow
        Try
            dr = wardmanage.DS.Ward.Rows.Find(G.od)
            dr(1) = THeading.Text
            dr(2) = Detail.Text
            dr(3) = EDate.Value.Date
            dr(4) = TextBox1.Text
            wardmanage.WardTableAdapter.Update(wardmanage.DS.Ward)
            saved = True
        Catch ex As Exception
            saved = False
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        If THeading.Text = String.Empty Then
            MsgBox("Please Fill Test Type !!!")
            THeading.Focus()
            Exit Sub
        End If
        If TextBox1.Text = String.Empty Then
            MsgBox("Please Fill Test Type !!!")
            TextBox1.Focus()
            Exit Sub
        End If
        If G.FD = 1 Then
            Editentry()
            ' On failure the error was already shown, and the form stays open with its values.
            If Not saved Then Exit Sub
            MsgBox("Record Updated")
            Me.Close() : Me.Dispose()
        Else
            Newenntry()
            If Not saved Then Exit Sub
            MsgBox("Record Successfully saved")
            THeading.Text = String.Empty
            Detail.Text = String.Empty
            TextBox1.Text = String.Empty
            THeading.Focus()
            ' The text is converted to a number and incremented, so "7" becomes "8", without
            ' calling GenerateID again.
            LID.Text += 1
        End If
    End Sub

    ''' <summary>
    ''' Into an empty box only digits and control keys go; once the text holds a ".", every other
    ''' key is rejected too. For example, "3.5" takes "7" or Backspace but not "." or "x".
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        Dim StringLength As Integer
        Dim StringA As Char
        StringLength = 1
        If TextBox1.Text = String.Empty Then
            If Not (Char.IsNumber(e.KeyChar)) And Not (Char.IsControl(e.KeyChar)) Then
                e.Handled = True
            End If
            StringLength = 1
        End If
        For Each StringA In TextBox1.Text
            If StringA = "." Then
                StringLength = 2
                If e.KeyChar = "." And StringLength = 1 Then
                    StringLength = 2
                Else
                    If Not (Char.IsNumber(e.KeyChar)) And Not (Char.IsControl(e.KeyChar)) Then
                        e.Handled = True
                    End If
                End If
            End If
        Next
    End Sub
End Class
