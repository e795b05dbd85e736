''' <summary>
''' Enters a new enquiry or edits one in the Enquiry table held in Enquirylist's dataset. Load picks
''' the mode from G.FD: 1 fills the controls from the row keyed by G.od, and any other value shows
''' the next EnquiryID from GenerateID on a cleared form. Save checks name and subject, then
''' Editentry or Newenntry writes the row and saves it through Enquirylist's table adapter. An
''' update closes the form, while a new save keeps it open and cleared with the shown ID one higher.
''' Closing clears the fields and resets G.FD.
''' </summary>
Public Class Enquiry
    Dim G As New glob

    Private Sub Enquiry_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        clrf()
        ' FD set to 1 selects update mode in Load and Save, and it is put back to 0 here.
        G.FD = 0
        Button7.Text = "Save"
    End Sub

    Private Sub Enquiry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If G.FD = 1 Then
            Button7.Text = "Update"
            ' Row columns 1 to 4 and 6 hold date, time, name, subject and contact; column 5 is the
            ' entry stamp. G.od is the EnquiryID chosen in Enquirylist.
            Dim row As DataRow = Enquirylist.DS.Enquiry.Rows.Find(G.od)
            Edate.Value = row(1)
            ' Only the time of day in column 2 is used, placed on today's date, so a stored 14:30
            ' shows as today at 14:30.
            Etime.Value = Today.Add(CDate(row(2)).TimeOfDay)
            Ename.Text = row(3)
            Esubject.Text = row(4)
            ' ToString turns an empty DBNull contact into an empty box.
            Econtact.Text = row(6).ToString
            EID.Text = G.od
        Else
            EID.Text = Enquirylist.DS.GenerateID("Enquiry", "EnquiryID")
            clrf()
        End If
    End Sub

    Private Sub Editentry()
        Try
            Dim row As DataRow = Enquirylist.DS.Enquiry.Rows.Find(G.od)
            row(1) = Edate.Value.Date
            ' The time is saved as the picker's display text, so its stored form follows the
            ' picker's format.
            row(2) = Etime.Text
            row(3) = Ename.Text
            row(4) = Esubject.Text
            row(6) = Econtact.Text
            Enquirylist.EnquiryTableAdapter.Update(Enquirylist.DS.Enquiry)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Newenntry()
        Try
            Dim row As DataRow = Enquirylist.DS.Enquiry.NewRow
            row(1) = Edate.Value.Date
            row(2) = Etime.Text
            row(3) = Ename.Text
            row(4) = Esubject.Text
            ' Column 5 is stamped only on new rows, so an edit keeps the first timestamp.
            row(5) = Now
            row(6) = Econtact.Text
            Enquirylist.DS.Enquiry.Rows.Add(row)
            Enquirylist.EnquiryTableAdapter.Update(Enquirylist.DS.Enquiry)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If Ename.Text = String.Empty Then
            MsgBox("Please Fill Person Name !!!")
            Ename.Focus()
            Exit Sub
        End If
        If Esubject.Text = String.Empty Then
            MsgBox("Please Fill Enquiry for !!!")
            Esubject.Focus()
            Exit Sub
        End If
        If G.FD = 1 Then
            Editentry()
            MsgBox("Record Updated")
            Me.Close()
            Me.Dispose()
        Else
            Newenntry()
            MsgBox("Record Successfully saved")
            ' EID.Text holds numeric text, and VB adds a number to it here, so "12" becomes 13
            ' without calling GenerateID again.
            EID.Text += 1
            clrf()
            Ename.Focus()
        End If
    End Sub

    Sub clrf()
        Ename.Text = String.Empty
        Esubject.Text = String.Empty
        Econtact.Text = String.Empty
        Edate.Value = Now
        ' Today is midnight, so a cleared time shows 00:00.
        Etime.Value = Today
    End Sub

    Private Sub Ename_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ename.LostFocus
        ' "mary JONES" becomes "Mary Jones" when focus leaves the box.
        Ename.Text = StrConv(Ename.Text, VbStrConv.ProperCase)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
