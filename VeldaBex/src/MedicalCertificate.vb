''' <summary>
''' Loads, shows and saves one medical certificate row keyed by the value G.od. On load, the
''' MedCertificate table is filled for that key and the binding source is filtered to it. The row
''' count sets Button3's caption to Save or Update, and an existing row's fields are copied into the
''' controls. That caption then decides whether a click runs Newenntry or Editentry. Each of those
''' writes the controls to columns 2–5, pushes the change through DT.Update and sets saved, which
''' the click handler checks before confirming.
''' </summary>
Public Class MedicalCertificate
    Dim G As New glob
    Dim rcount As Integer
    Dim saved As Boolean

    Private Sub MedicalCertificate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DT.Fill(Me.DS.MedCertificate, G.od)
        OPDID.Text = G.od

        BindingSource1.Filter = "OPDID= " & G.od

        rcount = BindingSource1.Count
        If rcount = 0 Then
            Button3.Text = "Save"
        Else
            Button3.Text = "Update"
            ' Find searches the table's primary key, so the columns read here must match the order
            ' Newenntry writes them in.
            Dim r As DataRow = DS.MedCertificate.Rows.Find(G.od)
            Illness.Text = r.Item(2)
            MTxt.Text = r.Item(3)
            DateTimePicker1.Value = r.Item(4)
            Atime.Text = r.Item(5)
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close() : Me.Dispose()
    End Sub

    Private Sub Newenntry()
        Try
            Dim dtr As DataRow

            dtr = DS.MedCertificate.NewRow
            ' The same key value goes into the first two columns.
            dtr.Item(0) = G.od
            dtr.Item(1) = G.od
            dtr.Item(2) = Illness.Text
            dtr.Item(3) = MTxt.Text
            dtr.Item(4) = DateTimePicker1.Value.Date
            dtr.Item(5) = Atime.Text

            DS.MedCertificate.Rows.Add(dtr)
            DT.Update(DS.MedCertificate)
            saved = True

        Catch ex As Exception
            saved = False
            ' This discards the added row, so a retry does not leave a duplicate pending in the
            ' table.
            DS.MedCertificate.RejectChanges()
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Editentry()
        Try
            Dim dtr As DataRow

            dtr = DS.MedCertificate.Rows.Find(G.od)
            dtr.Item(2) = Illness.Text
            dtr.Item(3) = MTxt.Text
            dtr.Item(4) = DateTimePicker1.Value.Date
            dtr.Item(5) = Atime.Text

            DT.Update(DS.MedCertificate)
            saved = True

        Catch ex As Exception
            saved = False
            ' This reverts the in-memory edits so the table matches what is stored again.
            DS.MedCertificate.RejectChanges()
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Button3.Text = "Save" Then
            Newenntry()
            If Not saved Then Exit Sub
            MsgBox("Record Successfully saved")
            MTxt.Focus()
            ' After an insert, the next click edits the row just added instead of adding a second
            ' one.
            Button3.Text = "Update"
        Else
            Editentry()
            If Not saved Then Exit Sub
            MsgBox("Record Updated")
            Me.Close() : Me.Dispose()
        End If
    End Sub
    Private Sub MTxt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        ' ProperCase capitalises each word, so "acute fever" becomes "Acute Fever".
        MTxt.Text = StrConv(MTxt.Text, VbStrConv.ProperCase)
    End Sub
End Class
