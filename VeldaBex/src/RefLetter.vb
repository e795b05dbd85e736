' Lets the user create or edit one reference letter row keyed by G.od. Load fills the RefLetter
' table and sets Button3's caption to Save or Update by whether a row exists. The click handler
' uses that caption to choose Newenntry or Editentry. Those methods report success through the
' shared saved flag.
Imports System.Data.SqlClient
Public Class RefLetter
    Dim G As New glob
    Dim rcount As Integer
    ''' <summary>
    ''' Set by Newenntry and Editentry, read right afterwards by Button3_Click to stop before the
    ''' success message.
    ''' </summary>
    Dim saved As Boolean
    Private Sub RefLetter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DT.Fill(DS.RefLetter, G.od)
        OPDID.Text = G.od
        ' For example, od 5 gives "OPDID= 5", so Count is 0 when no letter has been written for
        ' that id.
        BindingSource1.Filter = "OPDID= " & G.od
        rcount = BindingSource1.Count
        If rcount = 0 Then
            Button3.Text = "Save"

        Else
            Button3.Text = "Update"

            Dim row As System.Data.DataRow
            ' Rows.Find needs a primary key on the table; columns 2 to 4 hold description, date
            ' and time.
            row = DS.RefLetter.Rows.Find(G.od)
            Desc.Text = row(2)
            DateTimePicker1.Value = row(3)
            Atime.Text = row(4)


        End If
    End Sub

    Private Sub Newenntry()
        Try
            Dim newRow As System.Data.DataRow
            newRow = DS.RefLetter.NewRow
            ' Columns 0 and 1 both receive the same id.
            newRow(0) = G.od
            newRow(1) = G.od
            newRow(2) = Desc.Text
            ' .Date stores midnight of the chosen day and drops the time part.
            newRow(3) = DateTimePicker1.Value.Date
            newRow(4) = Atime.Text

            DS.RefLetter.Rows.Add(newRow)
            DT.Update(DS.RefLetter)
            saved = True
        Catch ex As Exception
            saved = False
            ' Dropping the pending added row means a retry adds only one new row.
            DS.RefLetter.RejectChanges()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Editentry()
        Try
            Dim row As System.Data.DataRow
            row = DS.RefLetter.Rows.Find(G.od)
            row(2) = Desc.Text
            row(3) = DateTimePicker1.Value.Date
            row(4) = Atime.Text
            DT.Update(DS.RefLetter)
            saved = True
        Catch ex As Exception
            saved = False
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close() : Me.Dispose()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' After a successful save the caption becomes "Update", so the next click edits the row
        ' just added.
        If Button3.Text = "Save" Then
            Newenntry()
            If Not saved Then Exit Sub
            MsgBox("Record Successfully saved")
            Desc.Focus()
            Button3.Text = "Update"

        Else
            Editentry()
            If Not saved Then Exit Sub
            MsgBox("Record Updated")
            Me.Close() : Me.Dispose()
        End If

    End Sub
End Class
