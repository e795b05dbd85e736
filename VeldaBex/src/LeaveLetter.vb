''' <summary>
''' Keeps one leave-certificate record per G.od value, loading it through adapter DT into dataset DS
''' and saving it back. Load fills and filters the table, then sets Button3 to "Save" when no row
''' matches or "Update" after copying columns 2 to 7 into the controls. Button3 calls Newenntry or
''' Editentry, which write those same column positions and call DT.Update. The shared failed flag
''' tells the click handler to stop after an error message. After a first save the caption becomes
''' "Update", so a second click edits the row just added.
''' </summary>
Public Class LeaveLetter
    Dim G As glob = New glob
    Dim rcount As Integer
    Dim failed As Boolean
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The button caption doubles as the mode flag for a new or an existing record.
        If Button3.Text = "Save" Then
            failed = False
            Newenntry()
            If failed Then Exit Sub
            MsgBox("Record Successfully saved")
            Ltxt.Focus()
            Button3.Text = "Update"
        Else
            failed = False
            Editentry()
            If failed Then Exit Sub
            MsgBox("Record Updated")
            Me.Close() : Me.Dispose()
        End If
    End Sub
    Private Sub LeaveLetter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DT.Fill(DS.LeavCertificate, G.od)
        OPDID.Text = G.od
        BindingSource1.Filter = "OPDID= " & G.od

        ' rcount counts only rows passing the filter, so zero means no record for this G.od.
        rcount = BindingSource1.Count
        If rcount = 0 Then
            Button3.Text = "Save"
        Else
            Button3.Text = "Update"
            Dim r As DataRow
            ' Find searches the primary key for G.od, and column positions here match those
            ' written in Newenntry.
            r = DS.LeavCertificate.Rows.Find(G.od)
            Illness.Text = r(2)
            Fdate.Value = r(3)
            Tdate.Value = r(4)
            Ltxt.Text = r(5)
            DateTimePicker1.Value = r(6)
            Atime.Text = r(7)


        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close() : Me.Dispose()
    End Sub
    Private Sub Newenntry()
        Try
            Dim r As DataRow
            r = DS.LeavCertificate.NewRow
            ' Both column 0 and column 1 take the same G.od value.
            r(0) = G.od
            r(1) = G.od
            r(2) = Illness.Text
            ' Date keeps only the calendar day, so the stored time part is midnight.
            r(3) = Fdate.Value.Date
            r(4) = Tdate.Value.Date
            r(5) = Ltxt.Text
            r(6) = DateTimePicker1.Value.Date
            r(7) = Atime.Text


            DS.LeavCertificate.Rows.Add(r)
            DT.Update(DS.LeavCertificate)

        Catch ex As Exception
            ' Rolling back removes the unsaved new row, so a retried Save does not add it twice.
            DS.LeavCertificate.RejectChanges()
            failed = True
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Editentry()
        Try
            Dim r As DataRow
            r = DS.LeavCertificate.Rows.Find(G.od)

            r(2) = Illness.Text
            r(3) = Fdate.Value.Date
            r(4) = Tdate.Value.Date
            r(5) = Ltxt.Text
            r(6) = DateTimePicker1.Value.Date
            r(7) = Atime.Text
            DT.Update(DS.LeavCertificate)

        Catch ex As Exception
            ' No rollback happens here, so edited values stay pending in DS after a failed update.
            failed = True
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Ltxt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ltxt.LostFocus
        ' For example, "bed rest advised" becomes "Bed Rest Advised".
        Ltxt.Text = StrConv(Ltxt.Text, VbStrConv.ProperCase)
    End Sub
End Class
