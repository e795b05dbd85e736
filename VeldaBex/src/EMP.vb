''' <summary>
''' Windows form for adding or editing one employee, kept as two linked rows: a ledger row in
''' VeldaBexDataSet.Ledgers and an employee row in Employeelist.DS.EmployeeDB whose column 24 holds
''' the ledger key. The shared flag G.FD picks the mode: 1 loads the employee keyed by G.od and
''' saves through Editentry, and any other value prepares a new document number and ID and saves
''' through Newenntry. Newenntry writes the ledger first and the employee second, because the
''' employee row needs the ledger key. Both save methods report through the Saved field, which
''' Button3_Click checks before announcing success. Closing the form resets G.FD to 0, so the next
''' opening is in new mode unless a caller sets it to 1 again.
''' </summary>
Public Class EMP
    Dim G As New glob
    Dim St As New SetingA
    ''' <summary>
    ''' Ledger key of the current employee; taken from the employee row on load in edit mode, or
    ''' from the new ledger row in Newenntry.
    ''' </summary>
    Dim LID As Integer
    Dim PLedgstring As String
    Dim Dh As New DocHandler
    ''' <summary>
    ''' Written into ledger column 3 of every ledger row this form creates.
    ''' </summary>
    Dim LedType As String = "EMP"
    ''' <summary>
    ''' Set to True at the start of each save method and cleared by any failing phase; Button3_Click
    ''' exits without a message when it is False.
    ''' </summary>
    Private Saved As Boolean
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
    Private Sub DoctorsEntry_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Button3 goes back to "Save" because the edit-mode load renames it "Update".
        clrf()
        G.FD = 0
        Button3.Text = "Save"
    End Sub
    Private Sub EMP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dr As DataRow
        ' Names come from rows already held in Employeelist.DS, not from a fresh database query.
        For Each dr In Employeelist.DS.EmployeeDB.Rows
            pname.AutoCompleteCustomSource.Add(dr.Item("EName").ToString)
        Next
        ' Ledgers must be filled here, because Editentry finds the ledger row with Rows.Find(LID)
        ' on this in-memory table.
        LedgersTableAdapter.Fill(VeldaBexDataSet.Ledgers)
        JobtitleTableAdapter.Fill(Me.OpdDataSet1.Jobtitle)
        DepartmentTableAdapter.Fill(Me.OpdDataSet1.Department)
        TabControl1.SelectedIndex = 0
        If G.FD = 1 Then
            txtDocNo.Text = String.Empty
            PID.Text = G.od
            Button3.Text = "Update"
            ' Rows.Find searches by the table's primary key, so G.od must hold the key of an
            ' existing employee row.
            dr = Employeelist.DS.EmployeeDB.Rows.Find(G.od)
            pname.Text = dr(1).ToString
            BOD.Value = CDate(dr(2))
            sex.Text = dr(3).ToString
            Title.Text = dr(4).ToString
            Address.Text = dr(5).ToString
            City.Text = dr(6).ToString
            State.Text = dr(7).ToString
            Zip.Text = dr(8).ToString
            Country.Text = dr(9).ToString
            phonep.Text = dr(10).ToString
            phonea.Text = dr(11).ToString
            web.Text = dr(12).ToString
            Email.Text = dr(13).ToString
            Department.Text = dr(14)
            Jobtitle.Text = dr(15).ToString
            Education.Text = dr(16).ToString
            HDate.Value = (dr(17))
            Salary.Text = dr(18).ToString
            OT.Text = dr(19).ToString
            HW.Text = dr(20).ToString
            Note.Text = dr(21).ToString
            ' Column 22 holds the photo as bytes; when it is null the picture box is left
            ' unchanged.
            If dr(22) IsNot System.DBNull.Value Then
                Dim bytes As Byte() = dr(22)
                Dim ms As New System.IO.MemoryStream(bytes)
                PictureBox1.Image = Image.FromStream(ms)

            End If
            ' Editentry uses this key to find the ledger row it updates.
            LID = dr(24)
        Else
            ' Fills txtDocNo through DocHandler with the same arguments Newenntry uses after a
            ' save.
            Dh.setGenerator(txtDocNo, 21, "EMP-")
            PID.Text = Employeelist.DS.GenerateID("EmployeeDB", "DocID")
            sex.SelectedIndex = 0
            City.Text = St.City
            State.Text = St.State
            Zip.Text = St.Zip
            ' St.Country is used as a list index, not as text.
            Country.SelectedIndex = St.Country
            pname.Focus()
        End If

    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Checks run in order and stop at the first empty field, switching to the tab that holds
        ' it: tab 0 for contact fields, tab 1 for Salary. Only an exactly empty string fails;
        ' spaces pass.
        If pname.Text = String.Empty Then
            MsgBox("Please Fill Employee Name !!!")
            TabControl1.SelectedIndex = 0
            pname.Focus()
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
        If Salary.Text = String.Empty Then
            MsgBox("Please Fill Salary !!!")
            TabControl1.SelectedIndex = 1
            Salary.Focus()
            Exit Sub
        End If
        ' An edit closes the form, while a new entry keeps it open and cleared for the next
        ' employee.
        If G.FD = 1 Then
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
            ' With a String and an Integer, + adds them as numbers, so "7" becomes "8"; the next
            ' ID is counted up here rather than generated again.
            PID.Text += 1
            TabControl1.SelectedIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Two phases: the ledger insert, then the employee insert, which runs only if the first one
    ''' succeeded.
    ''' </summary>
    Private Sub Newenntry()
        Saved = True
Par1:
        Try
            Dim R As DataRow
            R = VeldaBexDataSet.Ledgers.NewRow
            R(1) = txtDocNo.Text
            R(2) = Now
            R(3) = LedType
            R(4) = pname.Text
            ' A fixed value, written for every new employee ledger.
            R(5) = 25
            R(6) = Note.Text
            R(7) = pname.Text
            R(8) = Address.Text
            R(9) = City.Text
            R(10) = State.Text
            R(11) = Zip.Text
            R(12) = phonep.Text
            R(13) = phonea.Text
            R(15) = web.Text
            R(16) = Email.Text
            R(24) = "N"
            VeldaBexDataSet.Ledgers.Rows.Add(R)
            LedgersTableAdapter.Update(VeldaBexDataSet.Ledgers)
            ' LID keeps its previous value if the ledger insert throws, so the employee row below
            ' is then not written.
            LID = R(0)
        Catch ex As Exception
            Saved = False
            ' Drops the unsent added row, so a later Update does not try to insert it again.
            VeldaBexDataSet.Ledgers.RejectChanges()
            MsgBox(ex.Message)
        Finally
            ' Runs whether or not the insert succeeded, so the document counter moves on even
            ' after a failure.
            Dh.Update(21)
        End Try
Par2:
        Try
            ' Leaves the second phase when the ledger insert failed, so no employee row is written
            ' with an old LID.
            If Not Saved Then Exit Try
            Dim R As DataRow
            R = Employeelist.DS.EmployeeDB.NewRow
            R(1) = pname.Text
            R(2) = BOD.Value.Date
            R(3) = sex.Text
            R(4) = Title.Text
            R(5) = Address.Text
            R(6) = City.Text
            R(7) = State.Text
            R(8) = Zip.Text
            R(9) = Country.Text
            R(10) = phonep.Text
            R(11) = phonea.Text
            R(12) = web.Text
            R(13) = Email.Text
            R(14) = Department.Text
            R(15) = Jobtitle.Text
            R(16) = Education.Text
            R(17) = HDate.Value
            R(18) = Salary.Text
            R(19) = OT.Text
            R(20) = HW.Text
            R(21) = Note.Text
            ' The photo is re-encoded as JPEG bytes; with no image, column 22 is left unset.
            If PictureBox1.Image IsNot Nothing Then
                Dim imgage As Image = Me.PictureBox1.Image
                Using ms As New System.IO.MemoryStream()
                    imgage.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
                    Dim buffer As Byte() = ms.ToArray()
                    R(22) = buffer
                    ms.Dispose()
                End Using
            End If
            R(23) = Now
            ' Links the employee to the ledger row created in the first phase.
            R(24) = LID
            Employeelist.DS.EmployeeDB.Rows.Add(R)
            Employeelist.EmployeeDBTableAdapter.Update(Employeelist.DS.EmployeeDB)
        Catch ex As Exception
            Saved = False
            ' Removes the added employee row from the in-memory table after the database refused
            ' it.
            Employeelist.DS.EmployeeDB.RejectChanges()
            ' The ledger saved above for him goes too, so the next Save makes only one.
            VeldaBexDataSet.Ledgers.FindByLedgerID(LID).Delete()
            ' Sends the ledger row's deletion to the database.
            LedgersTableAdapter.Update(VeldaBexDataSet.Ledgers)
            MsgBox(ex.Message)
        End Try
        ' Prepares the next document number, whether the save succeeded or failed.
        Dh.setGenerator(txtDocNo, 21, "EMP-")
    End Sub
    ''' <summary>
    ''' Updates both existing rows in place. Unlike Newenntry, the employee phase runs even when the
    ''' ledger update failed, and a ledger failure is not rolled back; either failure clears Saved.
    ''' </summary>
    Private Sub Editentry()
        Saved = True
par1:
        Try
            Dim dr As DataRow
            ' LID was set when the form loaded in edit mode.
            dr = VeldaBexDataSet.Ledgers.Rows.Find(LID)
            dr(4) = pname.Text
            dr(6) = Note.Text
            dr(7) = pname.Text
            dr(8) = Address.Text
            dr(9) = City.Text
            dr(10) = State.Text
            dr(11) = Zip.Text
            dr(12) = phonep.Text
            dr(13) = phonea.Text
            dr(15) = web.Text
            dr(16) = Email.Text
            dr(24) = "N"
            LedgersTableAdapter.Update(VeldaBexDataSet.Ledgers)

        Catch ex As Exception
            Saved = False
            MsgBox(ex.Message)
        End Try
Par2:
        Try
            Dim dr As DataRow
            ' Uses the same key that the load step used to fill the fields.
            dr = Employeelist.DS.EmployeeDB.Rows.Find(G.od)
            dr(1) = pname.Text
            dr(2) = BOD.Value.Date
            dr(3) = sex.Text
            dr(4) = Title.Text
            dr(5) = Address.Text
            dr(6) = City.Text
            dr(7) = State.Text
            dr(8) = Zip.Text
            dr(9) = Country.Text
            dr(10) = phonep.Text
            dr(11) = phonea.Text
            dr(12) = web.Text
            dr(13) = Email.Text
            dr(14) = Department.Text
            dr(15) = Jobtitle.Text
            dr(16) = Education.Text
            dr(17) = HDate.Value
            dr(18) = Salary.Text
            dr(19) = OT.Text
            dr(20) = HW.Text
            dr(21) = Note.Text
            ' The stored photo is replaced only when the box holds an image, so an empty box
            ' leaves the saved bytes as they were.
            If PictureBox1.Image IsNot Nothing Then
                Dim imgage As Image = Me.PictureBox1.Image
                Using ms As New System.IO.MemoryStream()
                    imgage.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
                    Dim buffer As Byte() = ms.ToArray()
                    dr(22) = buffer
                    ms.Dispose()
                End Using
            End If
            ' Update writes only the rows that changed in the table.
            Employeelist.EmployeeDBTableAdapter.Update(Employeelist.DS.EmployeeDB)
        Catch ex As Exception
            Saved = False
            Employeelist.DS.EmployeeDB.RejectChanges()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Restores the defaults the new-entry load uses. Department and Jobtitle are not reset, so
    ''' they carry over to the next entry.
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
        Education.Text = String.Empty
        HDate.Value = Now
        Salary.Text = String.Empty
        OT.Text = String.Empty
        HW.Text = String.Empty
        Note.Text = String.Empty
        PictureBox1.Image = Nothing
    End Sub
    Private Sub Button1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        pname.Focus()
    End Sub
    Private Sub PictureBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.DoubleClick
        ' Sets G.IMG to 4 before opening the dialog, the same value Button2 and Button6 set.
        G.IMG = 4
        webcam.ShowDialog()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        G.IMG = 4
        Browseimage.ShowDialog()
    End Sub
    Private Sub bttnPeriod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnPeriod.Click
        ' G.UP is 1 here and 2 in Button7_Click, before the same Updater dialog opens.
        G.UP = 1
        Updater.ShowDialog()
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        G.UP = 2
        Updater.ShowDialog()
    End Sub
    Private Sub pname_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles pname.LostFocus
        ' Each word is capitalised and the rest lowered, so "john SMITH" becomes "John Smith".
        pname.Text = StrConv(pname.Text, vbProperCase)
    End Sub
    Private Sub Zip_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Zip.KeyPress
        e.Handled = False
        ' Typed keys are limited to digits and control keys such as Backspace; pasted text is not
        ' filtered here.
        If Not Char.IsNumber(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Jumps to the second tab, where Department is.
        TabControl1.SelectedIndex = 1
        Department.Focus()
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Does the same as double-clicking the picture.
        G.IMG = 4
        webcam.ShowDialog()
    End Sub
    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        Support.ShowDialog()
    End Sub
    Private Sub HW_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HW.TextChanged
    End Sub
    Private Sub Label62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label62.Click
    End Sub
End Class
