''' <summary>
''' Windows form that adds a new doctor or edits an existing one, keeping a linked ledger row in
''' step with it. Load picks the mode: when G.FD is 1 it fills the controls from the DocDB row found
''' by G.od, otherwise it prepares a fresh number and address defaults from St. Button3 checks the
''' name and phone, then calls Newenntry or Editentry, which write the ledger first and the doctor
''' second and report any failure through the shared saveFailed flag. LID carries the ledger key
''' between the two tables, and closing the form clears every control and sets G.FD back to 0.
''' </summary>
Public Class DoctorsEntry

    Dim G As New glob
    Dim St As New SetingA
    ''' <summary>
    ''' Key of the ledger row tied to the doctor: read from the doctor row's column 29 in edit mode,
    ''' or from the new ledger row's column 0 in Newenntry, and used to find, link or delete that
    ''' ledger.
    ''' </summary>
    Dim LID As Integer
    Dim PLedgstring As String
    Dim Dh As New DocHandler
    ''' <summary>
    ''' Written into ledger column 3 for new rows only; Editentry leaves that column alone.
    ''' </summary>
    Dim LedType As String = "DOC"
    ''' <summary>
    ''' Set to True in the save routines' Catch blocks; Button3_Click clears it before each save and
    ''' returns early, leaving the form open with its data, when it comes back True.
    ''' </summary>
    Private saveFailed As Boolean

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closing runs DoctorsEntry_FormClosed, which wipes the controls and resets the mode.
        Me.Close()
    End Sub

    Private Sub Editentry()
        Try
            ' If no ledger matches LID, Find returns Nothing and the next assignment throws, which
            ' lands in the Catch below and sets saveFailed.
            Dim r As DataRow = Me.VeldaBexDataSet.Ledgers.Rows.Find(LID)
            ' Only the name, remarks, contact and address columns are rewritten; the code,
            ' origination date, type and grouping written by Newenntry keep their first values.
            r(4) = pname.Text 'Naming
            r(6) = Addinfo.Text  'Remarks
            r(7) = pname.Text  'Card Holder
            r(8) = Address.Text 'Address
            r(9) = City.Text ' City
            r(10) = State.Text ' State
            r(11) = Zip.Text ' Zip 
            r(12) = phonep.Text 'Phone
            r(13) = phonea.Text 'AlterPhone
            r(15) = web.Text
            r(16) = Email.Text
            r(24) = "N"
            LedgersTableAdapter.Update(Me.VeldaBexDataSet.Ledgers)
        Catch ex As Exception
            MsgBox(ex.Message)
            saveFailed = True
        End Try

        ' Kept in its own Try, so a failed ledger update does not stop the doctor update, and the
        ' reverse; either failure keeps the form open.
        Try
            ' Same DocDB key that Load used to fill the form.
            Dim rd As DataRow = Doctorlist.DS.DocDB.Rows.Find(G.od)
            rd(1) = pname.Text  'Doc Name
            rd(2) = BOD.Value            'Date of Birth
            rd(3) = sex.Text  'Sex
            rd(4) = Title.Text  'Title
            rd(5) = Address.Text
            rd(6) = City.Text
            rd(7) = State.Text
            rd(8) = Zip.Text
            rd(9) = Country.Text
            rd(10) = phonep.Text
            rd(11) = phonea.Text
            rd(12) = web.Text
            rd(13) = Email.Text
            rd(14) = DocType.SelectedIndex
            rd(15) = Job.Text
            rd(16) = Company.Text
            rd(17) = Waddress.Text
            rd(18) = Wcity.Text
            rd(19) = Wstate.Text
            rd(20) = Wzip.Text
            rd(21) = Wcountry.Text
            rd(22) = Wphonep.Text
            rd(23) = Wphonea.Text
            rd(24) = Wweb.Text
            rd(25) = Wemail.Text
            rd(26) = Addinfo.Text
            ' With no picture, column 27 keeps whatever it held, so editing here does not clear a
            ' stored photo.
            If PictureBox1.Image Is Nothing Then
            Else

                Dim bmp As Image = PictureBox1.Image
                Using memstream As New System.IO.MemoryStream
                    ' The picture is re-encoded as JPEG and stored as a byte array; Load turns it
                    ' back into an image.
                    bmp.Save(memstream, System.Drawing.Imaging.ImageFormat.Jpeg)
                    Dim imgData As Byte() = memstream.ToArray
                    rd(27) = imgData
                    memstream.Dispose()
                End Using

            End If
            Doctorlist.DocDBTableAdapter.Update(Doctorlist.DS.DocDB)
        Catch ex As Exception
            ' Discards every pending DocDB change, so the shared in-memory list matches the
            ' database again.
            Doctorlist.DS.DocDB.RejectChanges()
            MsgBox(ex.Message)
            saveFailed = True
        End Try

    End Sub
    Private Sub Newenntry()

        Try
            ' Adding New Ledger
            Dim r As DataRow = Me.VeldaBexDataSet.Ledgers.NewRow
            ' The displayed document number becomes the ledger code.
            r(1) = txtDocNo.Text  'Ledger Code   
            r(2) = Now            'Origination Date
            r(3) = LedType          'Type 
            r(4) = pname.Text      'Naming
            r(5) = 25         'Grouping 
            r(6) = Addinfo.Text   'Remarks
            r(7) = pname.Text       'Card Holder
            r(8) = Address.Text    'Address
            r(9) = City.Text     ' City
            r(10) = State.Text   ' State
            r(11) = Zip.Text      ' Zip 
            r(12) = phonep.Text    'Phone
            r(13) = phonea.Text    'AlterPhone
            r(15) = web.Text
            r(16) = Email.Text
            r(24) = "N"
            Me.VeldaBexDataSet.Ledgers.Rows.Add(r)
            LedgersTableAdapter.Update(Me.VeldaBexDataSet.Ledgers)
            ' Read after the adapter update and later written to the doctor's column 29, linking
            ' the two rows.
            LID = r(0)
        Catch ex As Exception
            ' Removes the unsaved ledger row; Exit Sub skips the doctor insert and the renumbering
            ' at the end, but the Finally still runs first.
            Me.VeldaBexDataSet.Ledgers.RejectChanges()
            MsgBox(ex.Message)
            saveFailed = True
            Exit Sub
        Finally
            ' Runs on success and on failure alike, because a Finally executes even when the Catch
            ' exits the Sub.
            Dh.Update(20)
        End Try

        ' Adding New Doctor
        Try
            Dim rd As DataRow = Doctorlist.DS.DocDB.NewRow()
            rd(1) = pname.Text      'Doc Name
            rd(2) = BOD.Value   'Date of Birth
            rd(3) = sex.Text     'Sex
            rd(4) = Title.Text 'Title
            rd(5) = Address.Text
            rd(6) = City.Text
            rd(7) = State.Text
            rd(8) = Zip.Text
            rd(9) = Country.Text
            rd(10) = phonep.Text
            rd(11) = phonea.Text
            rd(12) = web.Text
            rd(13) = Email.Text
            rd(14) = DocType.SelectedIndex
            rd(15) = Job.Text
            rd(16) = Company.Text
            rd(17) = Waddress.Text
            rd(18) = Wcity.Text
            rd(19) = Wstate.Text
            rd(20) = Wzip.Text
            rd(21) = Wcountry.Text
            rd(22) = Wphonep.Text
            rd(23) = Wphonea.Text
            rd(24) = Wweb.Text
            rd(25) = Wemail.Text
            rd(26) = Addinfo.Text
            If PictureBox1.Image Is Nothing Then
            Else

                Dim bmp As Image = PictureBox1.Image
                Using memstream As New System.IO.MemoryStream
                    bmp.Save(memstream, System.Drawing.Imaging.ImageFormat.Jpeg)
                    Dim imgData As Byte() = memstream.ToArray
                    rd(27) = imgData
                    memstream.Dispose()
                End Using

            End If
            ' Column 28 gets the current time only on insert; Editentry never rewrites it.
            rd(28) = Now
            ' Stores the ledger key so edit mode can find this doctor's ledger later.
            rd(29) = LID
            Doctorlist.DS.DocDB.Rows.Add(rd)
            Doctorlist.DocDBTableAdapter.Update(Doctorlist.DS.DocDB)
        Catch ex As Exception
            Doctorlist.DS.DocDB.RejectChanges()
            ' The ledger saved above for him goes too, so the next Save makes only one.
            Me.VeldaBexDataSet.Ledgers.FindByLedgerID(LID).Delete()
            LedgersTableAdapter.Update(Me.VeldaBexDataSet.Ledgers)
            MsgBox(ex.Message)
            saveFailed = True

        End Try
        ' End of Adding New Doctor
        Dh.setGenerator(txtDocNo, 20, "DOC-")
    End Sub
    Private Sub clrf()
        pname.Text = String.Empty
        BOD.Value = Now
        sex.SelectedIndex = 0
        Title.SelectedIndex = 0
        Address.Text = String.Empty
        ' Address defaults come from St, matching Load's new-doctor branch, so each fresh entry
        ' starts from the same values.
        City.Text = St.City
        State.Text = St.State
        Zip.Text = St.Zip
        Country.SelectedIndex = St.Country
        phonep.Text = String.Empty
        phonea.Text = String.Empty
        web.Text = String.Empty
        Email.Text = String.Empty
        DocType.SelectedIndex = 0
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
    Private Sub DoctorsEntry_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        clrf()
        ' Resetting to 0 makes the next Load take the new-doctor branch unless the caller sets 1
        ' again.
        G.FD = 0
        Button3.Text = "Save"
    End Sub

    Private Sub DoctorsEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Every doctor name already in DocDB becomes an autocomplete suggestion for the name box.
        For Each dr As DataRow In Doctorlist.DS.DocDB.Rows
            pname.AutoCompleteCustomSource.Add(dr("DocName").ToString)
        Next


        ' Ledgers is filled before either save path, so Find, FindByLedgerID and NewRow work on
        ' current data.
        LedgersTableAdapter.Fill(Me.VeldaBexDataSet.Ledgers)
        TabControl1.SelectedIndex = 0
        ' Edit mode: the controls are filled column by column in the same order the save routines
        ' write them.
        If G.FD = 1 Then
            txtDocNo.Text = String.Empty
            PID.Text = G.od
            Button3.Text = "Update"
            Dim rd As DataRow = Doctorlist.DS.DocDB.Rows.Find(G.od)
            pname.Text = rd(1).ToString  'Doc Name
            BOD.Value = rd(2)            'Date of Birth
            sex.Text = rd(3).ToString  'Sex
            Title.Text = rd(4).ToString  'Title
            Address.Text = rd(5).ToString
            City.Text = rd(6).ToString
            State.Text = rd(7).ToString
            Zip.Text = rd(8).ToString
            Country.Text = rd(9).ToString
            phonep.Text = rd(10).ToString
            phonea.Text = rd(11).ToString
            web.Text = rd(12).ToString
            Email.Text = rd(13).ToString
            DocType.SelectedIndex = rd(14)
            Job.Text = rd(15).ToString
            Company.Text = rd(16).ToString
            Waddress.Text = rd(17).ToString
            Wcity.Text = rd(18).ToString
            Wstate.Text = rd(19).ToString
            Wzip.Text = rd(20).ToString
            Wcountry.Text = rd(21).ToString
            Wphonep.Text = rd(22).ToString
            Wphonea.Text = rd(23).ToString
            Wweb.Text = rd(24).ToString
            Wemail.Text = rd(25).ToString
            Addinfo.Text = rd(26).ToString
            ' A DBNull photo leaves the picture box as it was.
            If rd(27) Is System.DBNull.Value Then
            Else
                Dim imgByte() As Byte
                imgByte = rd(27)

                ' The stream stays open because Image.FromStream needs it for as long as the image
                ' is used.
                Dim ms As New System.IO.MemoryStream(imgByte)
                PictureBox1.Image = Image.FromStream(ms)
            End If
            ' Restores LID so Editentry can find the linked ledger.
            LID = rd(29)
        Else
            ' New mode: a fresh document number and a DoctID from DocDB.
            Dh.setGenerator(txtDocNo, 20, "DOC-")
            PID.Text = Doctorlist.DS.GenerateID("DocDB", "DoctID")
            Title.SelectedIndex = 0
            sex.SelectedIndex = 0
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
        ' Name is checked before phone; each missing field switches to the first tab and puts the
        ' cursor in that box.
        If pname.Text = String.Empty Then
            MsgBox("Please Fill Doctor Name !!!")
            TabControl1.SelectedIndex = 0
            pname.Focus()
            Exit Sub
        End If
        If phonep.Text = String.Empty Then
            MsgBox("Please Fill Phone Number !!!")
            TabControl1.SelectedIndex = 0
            phonep.Focus()
            Exit Sub
        End If
        ' saveFailed is cleared before each call because only the Catch blocks ever set it.
        If G.FD = 1 Then
            saveFailed = False
            Editentry()
            If saveFailed Then Exit Sub
            MsgBox("Record Updated")
            Me.Close()
        Else
            saveFailed = False
            Newenntry()
            If saveFailed Then Exit Sub
            MsgBox("Record Successfully saved")
            clrf()
            pname.Focus()
            ' VB adds the number to the text as a numeric value, so an id of "12" is shown as 13
            ' for the next entry.
            PID.Text = PID.Text + 1
            TabControl1.SelectedIndex = 0
        End If

    End Sub

    Private Sub Button1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        pname.Focus()
    End Sub

    Private Sub PictureBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.DoubleClick
        G.IMG = 3
        webcam.ShowDialog()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TabControl1.SelectedIndex = 1
        DocType.Focus()
    End Sub

    Private Sub pname_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pname.LostFocus
        ' Converts the name to proper case when focus leaves the box, e.g. "john smith" becomes
        ' "John Smith".
        pname.Text = StrConv(pname.Text, VbStrConv.ProperCase)
    End Sub

    Private Sub Zip_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Zip.KeyPress
        e.Handled = False
        ' Digits and control keys such as Backspace pass; any other key is swallowed.
        If Not Char.IsNumber(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Wzip_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Wzip.KeyPress
        e.Handled = False
        ' Same digit-only rule as Zip, for the work address.
        If Not Char.IsNumber(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Same G.IMG value as the webcam paths before opening the image browser.
        G.IMG = 3
        Browseimage.ShowDialog()
    End Sub

    Private Sub bttnPeriod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnPeriod.Click
        G.IMG = 3
        webcam.ShowDialog()
    End Sub
End Class
