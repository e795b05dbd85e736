''' <summary>
''' Lets the user add or edit one row of the FHdesign table held in labdisplay's dataset. On load,
''' when G.FD is 1 it finds the row keyed by G.od and fills the fields; otherwise it refills the
''' table and shows a generated ID. Save_Click checks the heading, then Editentry or Newenntry
''' writes through the table adapter. If the write fails, they undo pending changes, show the
''' message and rethrow, so Save_Click stops before its success path. After a save it re-enables
''' labdisplay's grid and buttons and takes G.od from the grid's first cell.
''' </summary>
Public Class LABTestHeading
    Dim G As New glob
    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sends focus back to the heading box, so tabbing past Cancel returns to the first field.
    ''' </summary>
    Private Sub Cancel_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel.LostFocus
        THeading.Focus()
    End Sub

    Private Sub LABTestHeading_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        G.FD = 0
        Me.Dispose()
    End Sub

    Private Sub LABTestHeading_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If G.FD = 1 Then
            LID.Text = G.od
            Save.Text = "Update"
            Dim ROW As DataRow
            ' Find searches by the table's primary key; the fields below are read by column
            ' position.
            ROW = labdisplay.DS.FHdesign.Rows.Find(G.od)
            THeading.Text = ROW(1)
            Detail.Text = ROW(2)
        Else
            labdisplay.FHdesignTableAdapter.Fill(labdisplay.DS.FHdesign)
            THeading.Text = String.Empty
            Detail.Text = String.Empty
            LID.Text = labdisplay.DS.GenerateID("FHdesign", "FHHeadID")

        End If
    End Sub
    Private Sub Newenntry()
        Try
            Dim ROW As DataRow
            ROW = labdisplay.DS.FHdesign.NewRow
            ROW(1) = THeading.Text
            ROW(2) = Detail.Text
            ' Column 3 is always 2 for rows created here, and column 0 is not set by this form.
            ROW(3) = 2
            labdisplay.DS.FHdesign.Rows.Add(ROW)
            labdisplay.FHdesignTableAdapter.Update(labdisplay.DS.FHdesign)
        Catch ex As Exception
            ' RejectChanges undoes every pending change in the table, not only this row.
            labdisplay.DS.FHdesign.RejectChanges()
            MsgBox(ex.Message)
            Throw
        End Try
    End Sub
    Private Sub Editentry()
        Try
            Dim ROW As DataRow
            ROW = labdisplay.DS.FHdesign.Rows.Find(G.od)
            ROW(1) = THeading.Text
            ROW(2) = Detail.Text
            labdisplay.FHdesignTableAdapter.Update(labdisplay.DS.FHdesign)
        Catch ex As Exception
            labdisplay.DS.FHdesign.RejectChanges()
            MsgBox(ex.Message)
            Throw
        End Try
    End Sub

    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        If THeading.Text = String.Empty Then
            MsgBox("Please Fill Test Type !!!")
            THeading.Focus()
            Exit Sub
        End If

        If G.FD = 1 Then
            Try
                Editentry()
            Catch
                Exit Sub
            End Try
            MsgBox("Record Updated")
            Me.Close() : Me.Dispose()
        Else
            Try
                Newenntry()
            Catch
                Exit Sub
            End Try
            MsgBox("Record Successfully saved")
            THeading.Text = String.Empty
            Detail.Text = String.Empty
            THeading.Focus()
            ' VB converts the text to a number, so an ID of "5" becomes 6 for the next entry
            ' without querying again.
            LID.Text = LID.Text + 1
        End If
        labdisplay.ModifyToolStripButton.Enabled = True
        labdisplay.DeleteToolStripButton.Enabled = True
        labdisplay.DataGridView1.Enabled = True
        ' Cell (0, 0) is the first column of the grid's first row.
        G.od = labdisplay.DataGridView1(0, 0).Value
    End Sub

End Class
