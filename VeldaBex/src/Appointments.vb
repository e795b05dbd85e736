''' <summary>
''' Lets the user add a new appointment or edit an existing one, choosing the mode from G.FD when
''' the form loads: 1 means edit the Appointment row whose key is G.od, and any other value means
''' new entry, with G.od preselected as the person. Both save paths write to Appointmentlist.DS
''' through its table adapter and then refill the view table. A failed save sets saveFailed, which
''' the Save button checks before it reports success. Closing the form clears the fields and sets
''' G.FD back to 0.
''' </summary>
Public Class Appointments
    Dim G As New glob
    ''' <summary>
    ''' Button7_Click resets this to False before each save, and the catch block of either save
    ''' routine sets it to True. A failed save therefore shows no success message and leaves the
    ''' form open.
    ''' </summary>
    Private saveFailed As Boolean
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Putting G.FD back to 0 means the next load starts in new-entry mode unless the caller sets
    ''' it to 1 again.
    ''' </summary>
    Private Sub Appointments_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        clrf()
        G.FD = 0
        Button7.Text = "Save"
    End Sub

    Private Sub Appointments_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DocDBTableAdapter.Fill(Me.OPDDataSet.DocDB)
        Me.AbookTableAdapter.Fill(Me.OPDDataSet.Abook)
        If G.FD = 1 Then
            Button7.Text = "Update"
            ' G.OD must be a key that exists in the Appointment table. Columns are read by
            ' position: 1 date, 2 person, 3 doctor, 4 subject, 5 venue, 6 time.
            Dim row As DataRow = Appointmentlist.DS.Appointment.Rows.Find(G.od)
            Adate.Value = row(1)
            Aname.SelectedValue = row(2)
            Docname.SelectedValue = row(3)
            Asubject.Text = row(4)
            Avenue.Text = row(5)
            Atime.Text = row(6)
            EID.Text = G.od
        Else
            ' The Appointment table is refilled before an ID is generated from it for the new
            ' record.
            Appointmentlist.AppointmentTableAdapter.Fill(Appointmentlist.DS.Appointment)
            EID.Text = Appointmentlist.DS.GenerateID("Appointment", "AppointmentID")
            Adate.Value = Now
            Aname.SelectedValue = G.od
            Asubject.Text = String.Empty
            Avenue.Text = "In Hospital"
            Atime.Value = Today
        End If
    End Sub
    Private Sub Editentry()
        Try
            Dim row As DataRow = Appointmentlist.DS.Appointment.Rows.Find(G.od)
            ' Only the date part is stored here. The time of day goes into column 6 as the Atime
            ' text.
            row(1) = Adate.Value.Date
            row(2) = Aname.SelectedValue
            row(3) = Docname.SelectedValue
            row(4) = Asubject.Text
            row(5) = Avenue.Text
            row(6) = Atime.Text
            ' Update writes the changed row to the database. The view table is then refilled so
            ' that lists built on it show the edit.
            Appointmentlist.AppointmentTableAdapter.Update(Appointmentlist.DS.Appointment)
            Appointmentlist.AppointmentViewTableAdapter.Fill(Appointmentlist.DS.AppointmentView)

        Catch ex As Exception
            saveFailed = True
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Newenntry()
        Try
            Dim row As DataRow = Appointmentlist.DS.Appointment.NewRow
            row(1) = Adate.Value.Date
            row(2) = Aname.SelectedValue
            row(3) = Docname.SelectedValue
            row(4) = Asubject.Text
            row(5) = Avenue.Text
            row(6) = Atime.Text
            ' Column 7 stamps the creation time. Column 0 is not set here.
            row(7) = Now
            Appointmentlist.DS.Appointment.Rows.Add(row)
            Appointmentlist.AppointmentTableAdapter.Update(Appointmentlist.DS.Appointment)
            Appointmentlist.AppointmentViewTableAdapter.Fill(Appointmentlist.DS.AppointmentView)

        Catch ex As Exception
            saveFailed = True
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Person name is checked first and subject second. The first empty field gets focus and
        ' nothing is saved.
        If Aname.Text = String.Empty Then
            MsgBox("Please Fill Person Name !!!")
            Aname.Focus()
            Exit Sub
        End If
        If Asubject.Text = String.Empty Then
            MsgBox("Please Fill Appointment for !!!")
            Asubject.Focus()
            Exit Sub
        End If
        saveFailed = False
        If G.FD = 1 Then
            Editentry()
            If saveFailed Then Exit Sub
            MsgBox("Record Updated")
            ' Edit mode closes after a successful save, while new mode stays open for the next
            ' entry.
            Me.Close() : Me.Dispose()
        Else
            Newenntry()
            If saveFailed Then Exit Sub
            MsgBox("Record Successfully saved")
            ' The "+=" converts the text to a number, adds 1 and stores the result back, so an EID
            ' of "15" becomes "16".
            EID.Text += 1
            clrf()
            Aname.Focus()

        End If
    End Sub

    ''' <summary>
    ''' Venue and doctor are not reset, so consecutive new entries keep those values.
    ''' </summary>
    Sub clrf()
        Aname.Text = String.Empty
        Asubject.Text = String.Empty
        Adate.Value = Now
        Atime.Value = Today
    End Sub
    Private Sub Button3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Adate.Focus()
    End Sub

    Private Sub Avenue_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Avenue.GotFocus
        ' "In Hospital" acts as a placeholder and is cleared when the field gets focus.
        If Avenue.Text = "In Hospital" Then Avenue.Text = String.Empty : Exit Sub
    End Sub

    Private Sub Avenue_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Avenue.LostFocus
        If Avenue.Text = String.Empty Then Avenue.Text = "In Hospital"
        ' A blank venue reverts to "In Hospital", and the text is then proper-cased, so "city
        ' clinic" becomes "City Clinic".
        Avenue.Text = StrConv(Avenue.Text, VbStrConv.ProperCase)

    End Sub

    Private Sub Aname_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Aname.Text = StrConv(Aname.Text, VbStrConv.ProperCase)

    End Sub

    Private Sub Asubject_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Asubject.LostFocus
        Asubject.Text = StrConv(Asubject.Text, VbStrConv.ProperCase)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub bttnPeriod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
