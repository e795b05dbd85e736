' Runs an address-book entry form that either adds a new record or edits an existing one,
' depending on whether the shared flag G.FD is 1. In edit mode, loading copies columns 1 to 27 of
' the row keyed by G.od into the controls. In new mode, it shows an ID from GenerateID and fills
' the home and work location fields from St. The save button checks the required fields, then
' calls Editentry or Newenntry, which write the same column mapping back through the list's table
' adapter and report the outcome in Saved. Closing resets G.FD to 0, so the next load starts in
' new mode unless the flag is set again first.
Partial Public Class Abook
    Inherits System.Windows.Forms.Form

    Private Sub PictureBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.DoubleClick
        G.IMG = 1
        ' ShowDialog is modal, so this handler waits until the webcam form closes.
        webcam.ShowDialog()
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' The checks run in order: name, address, city, phone. The first empty one switches to the
        ' first tab, focuses its control and cancels the save. A value made only of spaces is not
        ' empty, so it passes.
        If AName.Text = String.Empty Then
            MsgBox("Please Fill Person Name !!!")
            TabControl1.SelectedIndex = 0
            AName.Focus()
            Exit Sub
        End If
        If Address.Text = String.Empty Then
            MsgBox("Please Fill Address !!!")
            TabControl1.SelectedIndex = 0
            Address.Focus()
            Exit Sub
        End If
        If City.Text = String.Empty Then
            MsgBox("Please Fill City !!!")
            TabControl1.SelectedIndex = 0
            City.Focus()
            Exit Sub
        End If
        If phonep.Text = String.Empty Then
            MsgBox("Please Fill Phone Number !!!")
            TabControl1.SelectedIndex = 0
            phonep.Focus()
            Exit Sub
        End If

        ' After a successful update the form is closed and disposed. A failed update returns early
        ' and keeps the form open with the typed values.
        If G.FD = 1 Then
            Editentry()
            If Not Saved Then Exit Sub
            MsgBox("Record Updated")
            Close() : Dispose()
            Exit Sub
        End If
        Newenntry()
        If Not Saved Then Exit Sub
        MsgBox("Record Successfully saved")
        ' After a new row is saved, the form stays open for another entry. PID is advanced by one
        ' for display, so "41" becomes 42; Newenntry never writes column 0 from it.
        clrf()
        PID.Text = PID.Text + 1
        TabControl1.SelectedIndex = 0
        Title.Focus()
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Close()
    End Sub

    Private Sub Abook_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Resetting the flag and the caption here means the next opening of this form starts in
        ' new mode with a Save button.
        G.FD = 0
        clrf()
        Button3.Text = "Save"

    End Sub

    Private Sub abook_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TabControl1.SelectedIndex = 0

        ' Columns are read by position, so this order must match Newenntry and Editentry. If no
        ' row has the key G.od, Find returns Nothing and the first read throws.
        If G.FD = 1 Then
            Button3.Text = "Update"
            Dim row As DataRow
            row = Abooklist.DS.Abook.Rows.Find(G.od)
            AName.Text = row(1)
            BOD.Value = row(2)
            Gender.Text = row(3)
            Title.Text = row(4)
            Address.Text = row(5)
            City.Text = row(6)
            State.Text = row(7)
            Zip.Text = row(8)
            Country.Text = row(9)
            phonep.Text = row(10)
            phonealt.Text = row(11)
            web.Text = row(12)
            Email.Text = row(13)
            Department.Text = row(14)
            Job.Text = row(15)
            Company.Text = row(16)
            Waddress.Text = row(17)
            Wcity.Text = row(18)
            Wstate.Text = row(19)
            Wzip.Text = row(20)
            Wcountry.Text = row(21)
            Wphonep.Text = row(22)
            Wphonea.Text = row(23)
            Wweb.Text = row(24)
            Wemail.Text = row(25)
            Note.Text = row(26)
            ' A DBNull photo column leaves the picture box unchanged. The stream is not closed
            ' because Image.FromStream needs its stream for as long as the image is used.
            If Not row(27) Is DBNull.Value Then
                Dim imd As Byte() = CType(row(27), Byte())
                Dim ms As New IO.MemoryStream(imd)
                Me.PictureBox1.Image = Image.FromStream(ms)
            End If
        Else
            ' The same St location values fill both the home and work sets. Country uses
            ' St.Country as a list index, not as text.
            PID.Text = Abooklist.DS.GenerateID("Abook", "AbookID")
            Title.SelectedIndex = 0
            Gender.SelectedIndex = 0
            City.Text = St.City
            State.Text = St.State
            Zip.Text = St.Zip
            Country.SelectedIndex = St.Country
            Wcity.Text = St.City
            Wstate.Text = St.State
            Wzip.Text = St.Zip
            Wcountry.SelectedIndex = St.Country
            AName.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Set to False at the start of Newenntry and Editentry, and set to True only after the adapter
    ''' update returns. Button3_Click reads it to decide whether to report success.
    ''' </summary>
    Private Saved As Boolean

    ''' <summary>
    ''' This builds a new row with the same column mapping as Load and stores the photo in column 27
    ''' as JPEG bytes. Any exception is reported in a message box instead of being raised to the
    ''' caller; Saved tells the caller whether the row was stored.
    ''' </summary>
    Private Sub Newenntry()
        Saved = False
        Try

            Dim row As DataRow
            row = Abooklist.DS.Abook.NewRow()
            row(1) = AName.Text
            row(2) = BOD.Value
            row(3) = Gender.Text
            row(4) = Title.Text
            row(5) = Address.Text
            row(6) = City.Text
            row(7) = State.Text
            row(8) = Zip.Text
            row(9) = Country.Text
            row(10) = phonep.Text
            row(11) = phonealt.Text
            row(12) = web.Text
            row(13) = Email.Text
            row(14) = Department.Text
            row(15) = Job.Text
            row(16) = Company.Text
            row(17) = Waddress.Text
            row(18) = Wcity.Text
            row(19) = Wstate.Text
            row(20) = Wzip.Text
            row(21) = Wcountry.Text
            row(22) = Wphonep.Text
            row(23) = Wphonea.Text
            row(24) = Wweb.Text
            row(25) = Wemail.Text
            row(26) = Note.Text
            ' Without a picture, column 27 stays unset in the new row.
            If PictureBox1.Image IsNot Nothing Then
                Dim bimg As Image = PictureBox1.Image
                Using mstream As New IO.MemoryStream
                    bimg.Save(mstream, System.Drawing.Imaging.ImageFormat.Jpeg)
                    Dim bytes As Byte() = mstream.ToArray
                    row(27) = bytes
                End Using
            End If
            ' The row must be in the table before Update, because the adapter sends only rows in
            ' the table that carry pending changes.
            Abooklist.DS.Abook.Rows.Add(row)

            Abooklist.AbookTableAdapter.Update(Abooklist.DS.Abook)
            Saved = True
        Catch ex As Exception
            ' RejectChanges undoes every pending change in the whole table, not just this row, so
            ' the added row is removed.
            Abooklist.DS.Abook.RejectChanges()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This overwrites the row keyed by G.od in place. Without a picture, column 27 keeps its
    ''' earlier value. A failed update is undone in the list's table and leaves Saved False.
    ''' </summary>
    Private Sub Editentry()
        Saved = False
        Try

            Dim row As DataRow
            row = Abooklist.DS.Abook.Rows.Find(G.od)
            row(1) = AName.Text
            row(2) = BOD.Value
            row(3) = Gender.Text
            row(4) = Title.Text
            row(5) = Address.Text
            row(6) = City.Text
            row(7) = State.Text
            row(8) = Zip.Text
            row(9) = Country.Text
            row(10) = phonep.Text
            row(11) = phonealt.Text
            row(12) = web.Text
            row(13) = Email.Text
            row(14) = Department.Text
            row(15) = Job.Text
            row(16) = Company.Text
            row(17) = Waddress.Text
            row(18) = Wcity.Text
            row(19) = Wstate.Text
            row(20) = Wzip.Text
            row(21) = Wcountry.Text
            row(22) = Wphonep.Text
            row(23) = Wphonea.Text
            row(24) = Wweb.Text
            row(25) = Wemail.Text
            row(26) = Note.Text
            ' A photo loaded from column 27 is encoded as JPEG again on every update, so each save
            ' can lose some image quality.
            If PictureBox1.Image IsNot Nothing Then
                Dim bimg As Image = PictureBox1.Image
                Using mstream As New IO.MemoryStream
                    bimg.Save(mstream, System.Drawing.Imaging.ImageFormat.Jpeg)
                    Dim bytes As Byte() = mstream.ToArray
                    row(27) = bytes
                End Using
            End If

            ' This sends the changed row. If it throws, Saved stays False.
            Abooklist.AbookTableAdapter.Update(Abooklist.DS.Abook)
            Saved = True
        Catch ex As Exception
            Abooklist.DS.Abook.RejectChanges()
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
