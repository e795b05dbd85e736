' Windows form that adds or edits one row of the FDTDrugType table held in DrugTitleDisplay's
' dataset. On load, G.FD picks the mode: 1 means edit, where the row keyed by G.od fills the
' fields and the drug name is locked; otherwise G.od only preselects the drug name and a new ID is
' shown. The save button checks the fields, then calls Editentry or Newenntry. These report
' through the shared Saved flag, which the caller reads right after the call. Closing resets G.FD
' and the button caption for the next use.
Option Strict Off
Option Explicit On
Public Class DrugType
    Dim G As New glob
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.Close()
    End Sub
    Private Sub DrugType_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        G.FD = 0
        clrf()
        Button3.Text = "Save"
    End Sub
    Private Sub DrugType_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G.UP = 0
        Me.DTypesTableAdapter.Fill(Me.DS.DTypes)
        Me.FDDrugHeadTableAdapter.Fill(Me.DS.FDDrugHead)
        If G.FD = 1 Then
            DTID.Text = G.od
            Button3.Text = "Update"
            ' Find needs a primary key on FDTDrugType; if no row matches, dr is Nothing and the
            ' item reads below throw.
            Dim dr As DataRow = DrugTitleDisplay.DS.FDTDrugType.Rows.Find(G.od)
            ' Column 1 is skipped here and in both save helpers, so the key column is never copied
            ' from or to the form.
            Dname.SelectedValue = dr.Item(0)
            DTname.Text = (dr.Item(2)).ToString
            Dose.Text = (dr.Item(3)).ToString
            method.Text = (dr.Item(4)).ToString
            days.Text = (dr.Item(5)).ToString
            instruction.Text = (dr.Item(6)).ToString
            Desc.Text = (dr.Item(7)).ToString
            DT.SelectedValue = dr.Item(8)
            Dname.Enabled = False
        Else
            Dname.SelectedValue = G.od
            Dname.Enabled = True
            DT.SelectedIndex = -1
            ' The generated ID is only displayed; Newenntry never writes DTID into the new row.
            DTID.Text = DrugTitleDisplay.DS.GenerateID("FDTDrugType", "DrugTypeID")
        End If
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Checks run in this order, and only the first empty field is reported and focused; days
        ' and DT are not checked and may be saved empty.
        If DTname.Text = String.Empty Then
            MsgBox("Please Fill Drug Type !!!")
            DTname.Focus()
            Exit Sub
        End If
        If Dose.Text = String.Empty Then
            MsgBox("Please Fill Dose !!!")
            Dose.Focus()
            Exit Sub
        End If
        If method.Text = String.Empty Then
            MsgBox("Please Fill Method !!!")
            method.Focus()
            Exit Sub
        End If
        If instruction.Text = String.Empty Then
            MsgBox("Please Fill Instructions !!!")
            instruction.Focus()
            Exit Sub
        End If
        If Desc.Text = String.Empty Then
            MsgBox("Please Fill Description of Drug !!!")
            Desc.Focus()
            Exit Sub
        End If
        If Dname.Text = String.Empty Then
            MsgBox("Please Create Drug Name First !!!")
            Dname.Focus()
            Exit Sub
        End If
        If G.FD = 1 Then
            Editentry()
            ' A false Saved means the helper already showed the error and rolled back, so the form
            ' stays open with the user's input intact.
            If Not Saved Then Exit Sub
            MsgBox("Record Updated")
            Me.Close() : Me.Dispose()

        Else
            Newenntry()
            If Not Saved Then Exit Sub
            MsgBox("Record Successfully saved")
            clrf()
            ' Lets the next new entry show the following number, e.g. 12 becomes 13; a non-numeric
            ' ID box makes CDbl throw.
            DTID.Text = CDbl(DTID.Text) + 1
        End If

    End Sub
    Private Sub clrf()
        DT.SelectedIndex = -1
        DTname.Text = String.Empty
        Dose.Text = String.Empty
        method.Text = String.Empty
        days.Text = String.Empty
        instruction.Text = String.Empty
        Desc.Text = String.Empty
        Dname.Focus()
    End Sub
    ''' <summary>
    ''' Written by Newenntry and Editentry and read by Button3_Click immediately after each call.
    ''' </summary>
    Dim Saved As Boolean
    Private Sub Newenntry()
        Saved = False
        Try
            Dim nr As DataRow = DrugTitleDisplay.DS.FDTDrugType.NewRow()
            nr(0) = Dname.SelectedValue
            nr(2) = DTname.Text
            nr(3) = Dose.Text
            nr(4) = method.Text
            nr(5) = days.Text
            nr(6) = instruction.Text
            nr(7) = Desc.Text
            nr(8) = DT.SelectedValue
            ' The row must be added to the table before Update so the adapter sees it as an
            ' insert.
            DrugTitleDisplay.DS.FDTDrugType.Rows.Add(nr)
            DrugTitleDisplay.FDTDrugTypeTableAdapter.Update(DrugTitleDisplay.DS.FDTDrugType)
            Saved = True
        Catch ex As Exception
            MsgBox(ex.Message)
            ' RejectChanges undoes every pending change in the whole table, not just this row.
            DrugTitleDisplay.DS.FDTDrugType.RejectChanges()
        End Try
    End Sub
    Private Sub Editentry()
        Saved = False
        Try
            ' Uses the same G.od key as the load, so the row edited is the one displayed.
            Dim nr As DataRow = DrugTitleDisplay.DS.FDTDrugType.Rows.Find(G.od)
            nr(0) = Dname.SelectedValue
            nr(2) = DTname.Text
            nr(3) = Dose.Text
            nr(4) = method.Text
            nr(5) = days.Text
            nr(6) = instruction.Text
            nr(7) = Desc.Text
            nr(8) = DT.SelectedValue
            ' No Rows.Add is needed here; changing the fields marks the existing row as modified
            ' for Update.
            DrugTitleDisplay.FDTDrugTypeTableAdapter.Update(DrugTitleDisplay.DS.FDTDrugType)
            Saved = True
        Catch ex As Exception
            MsgBox(ex.Message)
            DrugTitleDisplay.DS.FDTDrugType.RejectChanges()
        End Try
    End Sub
    Dim FDID As Integer
    Private Sub Dname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dname.SelectedIndexChanged
        FDID = Dname.SelectedValue
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The form load sets G.UP to 0, and this sets it to 5 before opening Updater.
        G.UP = 5
        Updater.Show()

    End Sub
End Class
