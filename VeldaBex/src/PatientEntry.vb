' Creates or edits a patient record, along with a matching ledger row. On load it fills the name
' autocomplete from the patient table and loads the ledgers. It then branches on G.FD: when it is
' 1 it copies the patient row found by G.od into the controls and keeps its ledger key in LID;
' otherwise it prepares a new ID and default address values from St. Saving checks the name and
' city, then either Newenntry writes the ledger row first so its key can go into the patient row's
' column 29, or Editentry updates both existing rows. The Saved field carries each method's
' outcome back to the Save handler, and closing the form resets it for the next new entry.
Imports System.IO

Public Class PatientEntry
    ''' <summary>
    ''' This form branches on G.FD: 1 loads and updates an existing patient, and any other value
    ''' starts a new one.
    ''' </summary>
    Dim G As New glob

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Clearing here, including the picture, and setting G.FD back to 0 makes the next showing
    ''' start in new-entry mode with a "Save" caption.
    ''' </summary>
    Private Sub PatientEntry_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        clrf()
        G.FD = 0
        Button3.Text = "Save"
    End Sub
    Private Sub PatientEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each r As DataRow In Patientslist.DS.PatientDB.Rows
            pname.AutoCompleteCustomSource.Add(r("PName").ToString)
        Next
        ' Filled on every load so Editentry can find the patient's ledger by LID and Newenntry
        ' adds to current data.
        LedgersTableAdapter.Fill(Me.VeldaBexDataSet.Ledgers)
        TabControl1.SelectedIndex = 0

        If (G.FD = 1) Then
            txtDocNo.Text = String.Empty
            PID.Text = G.od
            Button3.Text = "Update"
            Dim R As DataRow
            ' Rows.Find needs a primary key on PatientDB, and G.od must match an existing row,
            ' because every read below assumes R is not Nothing.
            R = Patientslist.DS.PatientDB.Rows.Find(G.od)
            pname.Text = R(1).ToString
            BOD.Value = R(2)
            sex.Text = R(3).ToString
            Title.Text = R(4).ToString
            Address.Text = R(5).ToString
            City.Text = R(6).ToString
            State.Text = R(7).ToString
            Zip.Text = R(8).ToString
            Country.Text = R(9).ToString
            phonep.Text = R(10).ToString
            phonea.Text = R(11).ToString

            web.Text = R(12).ToString
            Email.Text = R(13).ToString

            Department.Text = R(14).ToString
            Job.Text = R(15).ToString
            Company.Text = R(16).ToString
            Waddress.Text = R(17).ToString
            Wcity.Text = R(18).ToString
            Wstate.Text = R(19).ToString
            Wzip.Text = R(20).ToString
            Wcountry.Text = R(21).ToString
            Wphonep.Text = R(22).ToString
            Wphonea.Text = R(23).ToString
            ' Columns 24/25 hold the Work tab's web and e-mail, apart from the personal 12/13.
            Wweb.Text = R(24).ToString
            Wemail.Text = R(25).ToString

            Addinfo.Text = R(26).ToString

            ' Column 27 holds the picture as JPEG bytes; DBNull leaves the box empty, and the
            ' stream stays open because an Image made by FromStream needs its stream for as long
            ' as the image lives.
            If (R(27) Is DBNull.Value = False) Then
                Dim students() As Byte
                students = R(27)
                Dim mstream As New System.IO.MemoryStream(students)
                PictureBox1.Image = System.Drawing.Image.FromStream(mstream)
            End If
            ' Kept so Editentry can find this patient's ledger row again.
            LID = R(29)

        Else
            Dh.setGenerator(txtDocNo, 19, "PAT-")
            ' Newenntry never assigns column 0 of the patient row, so this ID is shown to the user
            ' but not written by this form.
            PID.Text = Patientslist.DS.GenerateID("PatientDB", "PatientID")

            ' Both the home and work address tabs start from St's values, the same ones clrf
            ' restores after each save.
            sex.SelectedIndex = 0
            Title.SelectedIndex = 0
            City.Text = St.City
            State.Text = St.State
            Zip.Text = St.Zip
            Country.SelectedIndex = St.Country
            Wcity.Text = St.City
            Wstate.Text = St.State
            Wzip.Text = St.Zip
            Wcountry.SelectedIndex = St.Country
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Only name and city are required; each failure switches to the first tab and focuses the
        ' empty field before leaving.
        If (pname.Text = String.Empty) Then MsgBox("Please Fill Patient Name !!!") : TabControl1.SelectedIndex = 0 : pname.Focus() : Exit Sub
        If (City.Text = String.Empty) Then MsgBox("Please Fill City !!!") : TabControl1.SelectedIndex = 0 : City.Focus() : Exit Sub


        ' Editing closes the form once both rows are saved, while a new entry keeps it open for
        ' the next patient.
        If (G.FD = 1) Then
            Editentry()
            If Not Saved Then Exit Sub
            MsgBox("Record Updated")
            Me.Close()
        Else

            Newenntry()
            If Not Saved Then Exit Sub
            MsgBox("Record Successfully saved")
            clrf()

            pname.Focus()
            ' Implicit conversion turns the text into a number and back, so "41" becomes "42"; the
            ' value is only advanced, not read again from the table.
            PID.Text = PID.Text + 1
            TabControl1.SelectedIndex = 0
        End If

    End Sub
    Dim St As New SetingA
    Private LID As Integer
    ''' <summary>
    ''' Set True at the start of each save method and False by any of their Catch blocks;
    ''' Button3_Click reads it to decide whether to go on.
    ''' </summary>
    Private Saved As Boolean
    Private PLedgstring As String
    ''' <summary>
    ''' Saves in two steps, the ledger first and then the patient row that points to it, so that a
    ''' patient row is never stored without its ledger key.
    ''' </summary>
    Private Sub Newenntry()
        Saved = True

        Try
            Dim UDbr As DataRow = Me.VeldaBexDataSet.Ledgers.NewRow()


            UDbr(1) = txtDocNo.Text
            UDbr(2) = Now
            ' LedType is "PAT", so every ledger made here is of the same type; column 4 and column
            ' 7 both take the patient name.
            UDbr(3) = LedType

            UDbr(4) = pname.Text
            UDbr(5) = 26


            UDbr(6) = Addinfo.Text
            UDbr(7) = pname.Text
            UDbr(8) = Address.Text
            UDbr(9) = City.Text
            UDbr(10) = State.Text
            UDbr(11) = Zip.Text
            UDbr(12) = phonep.Text
            UDbr(13) = phonea.Text

            UDbr(15) = web.Text
            UDbr(16) = Email.Text
            UDbr(24) = "N"

            Me.VeldaBexDataSet.Ledgers.Rows.Add(UDbr)

            LedgersTableAdapter.Update(Me.VeldaBexDataSet.Ledgers)
            ' Read after Update, which refreshes column 0 with the key the database gave the ledger.
            LID = UDbr(0)

        Catch ex As Exception
            ' RejectChanges drops the unsent new row so a later Save does not send it a second
            ' time.
            Saved = False
            Me.VeldaBexDataSet.Ledgers.RejectChanges()
            MsgBox(ex.Message)
        Finally
            ' Runs whether the ledger save worked or not.
            Dh.Update(19)
        End Try

        Try
            ' Skips the patient row entirely when the ledger step failed, leaving Saved False for
            ' the caller.
            If Not Saved Then Exit Try
            Dim Pr As DataRow = VeldaBex.Patientslist.DS.PatientDB.NewRow
            Pr(1) = pname.Text
            Pr(2) = BOD.Value
            Pr(3) = sex.Text
            Pr(4) = Title.Text
            Pr(5) = Address.Text
            Pr(6) = City.Text
            Pr(7) = State.Text
            Pr(8) = Zip.Text
            Pr(9) = Country.Text
            Pr(10) = phonep.Text
            Pr(11) = phonea.Text
            Pr(12) = web.Text
            Pr(13) = Email.Text


            Pr(14) = Department.Text
            Pr(15) = Job.Text
            Pr(16) = Company.Text
            Pr(17) = Waddress.Text
            Pr(18) = Wcity.Text
            Pr(19) = Wstate.Text
            Pr(20) = Wzip.Text
            Pr(21) = Wcountry.Text
            Pr(22) = Wphonep.Text
            Pr(23) = Wphonea.Text
            Pr(24) = Wweb.Text
            Pr(25) = Wemail.Text
            Pr(26) = Addinfo.Text
            ' With no picture, column 27 is left unassigned on the new row.
            If (PictureBox1.Image Is Nothing = False) Then
                Dim img As Image = PictureBox1.Image
                Using ms As New MemoryStream
                    ' Save to the memory stream
                    img.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
                    ' Put the memory stream into a byte array
                    Dim imgData As Byte() = ms.ToArray()
                    Pr(27) = imgData
                    ms.Dispose()
                End Using
            End If

            ' Column 28 is stamped only when the record is created; Editentry leaves it as it is.
            Pr(28) = Now
            ' Links the patient to the ledger key read back after the ledger Update above.
            Pr(29) = LID

            VeldaBex.Patientslist.DS.PatientDB.Rows.Add(Pr)

            VeldaBex.Patientslist.PatientDBTableAdapter.Update(VeldaBex.Patientslist.DS.PatientDB)

        Catch ex As Exception
            Saved = False
            VeldaBex.Patientslist.DS.PatientDB.RejectChanges()
            ' The ledger saved above for him goes too, so the next Save makes only one.
            Me.VeldaBexDataSet.Ledgers.FindByLedgerID(LID).Delete()
            LedgersTableAdapter.Update(Me.VeldaBexDataSet.Ledgers)
            MsgBox(ex.Message)

        End Try
        ' txtDocNo is set up again through Dh after every attempt, whether it succeeded or failed,
        ' as it is on load.
        Dh.setGenerator(txtDocNo, 19, "PAT-")
    End Sub

    ''' <summary>
    ''' Updates the ledger row found by LID and the patient row found by G.od, using the current
    ''' field values; Saved is False when either update fails.
    ''' </summary>
    Private Sub Editentry()
        Saved = True

        Try

            ' Only the name, contact and note columns change, so the document number, date and
            ' type written by Newenntry stay as they were.
            Dim UDbr As DataRow = Me.VeldaBexDataSet.Ledgers.Rows.Find(LID)

            UDbr(4) = pname.Text
            UDbr(6) = Addinfo.Text
            UDbr(7) = pname.Text
            UDbr(8) = Address.Text
            UDbr(9) = City.Text
            UDbr(10) = State.Text
            UDbr(11) = Zip.Text
            UDbr(12) = phonep.Text
            UDbr(13) = phonea.Text

            UDbr(15) = web.Text
            UDbr(16) = Email.Text
            UDbr(24) = "N"
            LedgersTableAdapter.Update(Me.VeldaBexDataSet.Ledgers)

        Catch ex As Exception
            Saved = False
            MsgBox(ex.Message)
        End Try

        ' This block runs even when the ledger update failed, so the patient row may be saved
        ' while Saved is False and the form stays open.
        Try
            Dim Pr As DataRow = VeldaBex.Patientslist.DS.PatientDB.Rows.Find(G.od)
            Pr(1) = pname.Text
            Pr(2) = BOD.Value
            Pr(3) = sex.Text
            Pr(4) = Title.Text
            Pr(5) = Address.Text
            Pr(6) = City.Text
            Pr(7) = State.Text
            Pr(8) = Zip.Text
            Pr(9) = Country.Text
            Pr(10) = phonep.Text
            Pr(11) = phonea.Text
            Pr(12) = web.Text
            Pr(13) = Email.Text


            Pr(14) = Department.Text
            Pr(15) = Job.Text
            Pr(16) = Company.Text
            Pr(17) = Waddress.Text
            Pr(18) = Wcity.Text
            Pr(19) = Wstate.Text
            Pr(20) = Wzip.Text
            Pr(21) = Wcountry.Text
            Pr(22) = Wphonep.Text
            Pr(23) = Wphonea.Text
            Pr(24) = Wweb.Text
            Pr(25) = Wemail.Text
            Pr(26) = Addinfo.Text
            ' When the box is empty, column 27 keeps whatever bytes it already held, so an
            ' existing picture is not removed here.
            If (PictureBox1.Image Is Nothing = False) Then
                Dim img As Image = PictureBox1.Image
                Using ms As New MemoryStream
                    ' Save to the memory stream
                    img.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
                    ' Put the memory stream into a byte array
                    Dim imgData As Byte() = ms.ToArray()
                    Pr(27) = imgData
                    ms.Dispose()
                End Using
            End If

            ' Columns 28 and 29 are untouched, which keeps the creation time and the ledger link.
            VeldaBex.Patientslist.PatientDBTableAdapter.Update(VeldaBex.Patientslist.DS.PatientDB)

        Catch ex As Exception
            Saved = False
            VeldaBex.Patientslist.DS.PatientDB.RejectChanges()
            MsgBox(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Returns every field to the same defaults as a fresh new entry, with the birth date set to
    ''' the current time.
    ''' </summary>
    Private Sub clrf()
        pname.Text = String.Empty
        BOD.Value = Now
        sex.SelectedIndex = 0
        Title.SelectedIndex = 0
        Address.Text = String.Empty
        City.Text = St.City
        State.Text = St.State
        Zip.Text = St.Zip
        Country.SelectedIndex = St.Country
        phonep.Text = String.Empty
        phonea.Text = String.Empty
        web.Text = String.Empty
        Email.Text = String.Empty

        Department.Text = String.Empty
        Job.Text = String.Empty
        Company.Text = String.Empty
        Waddress.Text = String.Empty
        Wcity.Text = St.City
        Wstate.Text = St.State
        Wzip.Text = St.Zip
        Wcountry.SelectedIndex = St.Country
        Wphonep.Text = String.Empty
        Wphonea.Text = String.Empty
        Wweb.Text = String.Empty
        Wemail.Text = String.Empty


        Addinfo.Text = String.Empty
        PictureBox1.Image = Nothing
    End Sub

    Private Sub Button1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        pname.Focus()
    End Sub


    Private Sub PictureBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.DoubleClick
        ' Both picture sources set G.IMG to 2 before opening their modal dialog.
        G.IMG = 2
        webcam.ShowDialog()
    End Sub



    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub pname_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles pname.LostFocus
        ' Applied when the field loses focus, so "john smith" becomes "John Smith" before
        ' validation and saving.
        pname.Text = StrConv(pname.Text, VbStrConv.ProperCase)
    End Sub

    ''' <summary>
    ''' Lets digits and control keys such as Backspace through and swallows every other key;
    ''' Char.IsNumber also accepts non-ASCII digits and other numeric characters.
    ''' </summary>
    Private Sub Zip_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Zip.KeyPress
        e.Handled = False
        If Char.IsNumber(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The same key filter as Zip, applied to the work ZIP field.
    ''' </summary>
    Private Sub Wzip_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Wzip.KeyPress
        e.Handled = False
        If Char.IsNumber(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub

    Private Sub bttnPeriod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnPeriod.Click
        G.IMG = 2
        webcam.ShowDialog()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        G.IMG = 2
        Browseimage.ShowDialog()
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        Support.ShowDialog()
    End Sub

    ''' <summary>
    ''' Written to ledger column 3 for each new patient.
    ''' </summary>
    Private LedType As String = "PAT"
    Private Dh As New DocHandler
End Class
