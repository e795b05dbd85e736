''' <summary>
''' Lets the user add or edit a sub-title row in the FTdesign table, each filed under a group head
''' from FHdesign. The mode comes from G when the form loads: FD equal to 1 edits the row keyed by
''' G.od, and any other value starts a new entry. Saving writes through TitleDisplay's dataset and
''' table adapter, not this form's own DS. Closing resets G's mode values.
''' </summary>
Public Class TitleGroup
    ''' <summary>
    ''' Group id from Ingroup, written to column 0 of a new row.
    ''' </summary>
    Dim HID As Integer
    ''' <summary>
    ''' Set to 1 in edit mode so MG changes stop re-filtering BindingSource1.
    ''' </summary>
    Dim filt As Integer
    ''' <summary>
    ''' Set by Newenntry and Editentry; when false, Save_Click returns and the form stays open.
    ''' </summary>
    Dim SaveOK As Boolean
    Dim G As New glob

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

    Private Sub Cancel_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel.LostFocus
        ' Focus returns to TName whenever Cancel loses it, so tabbing past Cancel wraps back to
        ' the name field.
        Me.TName.Focus()
    End Sub

    Private Sub TitleGroup_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' FD 0 sends the next Load to the new-entry branch.
        G.FD = 0
        G.od = 0
        G.UP = 0
        Me.Dispose()
    End Sub

    Private Sub TitleGroup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        filt = 0
        FTdesignTableAdapter.Fill(DS.FTdesign)
        FHdesignTableAdapter.Fill(DS.FHdesign)
        Ingroup.SelectedIndex = -1
        ' Edit mode finds the row by G.od, then finds its group head in FHdesign and takes the MG
        ' index from that head's column 3. The group controls are locked, and Editentry never
        ' rewrites column 0.
        If G.FD = 1 Then
            filt = 1
            MG.Enabled = False
            Ingroup.Enabled = False
            FTID.Text = G.od
            Save.Text = "Update"
            Dim NR As DataRow = TitleDisplay.DS.FTdesign.Rows.Find(G.od)
            Ingroup.SelectedValue = NR(0)
            TName.Text = NR(2)
            Details.Text = NR(3)

            Dim HEADID As Integer = Ingroup.SelectedValue
            Dim NR1 As DataRow = DS.FHdesign.Rows.Find(HEADID)
            MG.SelectedIndex = NR1(3)
        Else
            ' New mode preselects the type from G.UP and the group from G.od.
            MG.SelectedIndex = G.UP
            Ingroup.SelectedValue = G.od
            TName.Text = String.Empty
            Details.Text = String.Empty
            FTID.Text = TitleDisplay.DS.GenerateID("FTdesign", "FTTitleID")
        End If


    End Sub

    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click

        If TName.Text = String.Empty Then
            MsgBox("Please Fill Sub-Title Name !!!")
            TName.Focus()
            Exit Sub
        End If

        If Ingroup.Text = String.Empty Then
            MsgBox("Please Create Groupe Head First !!!")
            TName.Focus() : Exit Sub
        End If


        If G.FD = 1 Then
            Editentry()
            If Not SaveOK Then Exit Sub
            MsgBox("Record Updated")
            Me.Close() : Me.Dispose()
        Else
            Newenntry()
            If Not SaveOK Then Exit Sub
            MsgBox("Record Successfully saved")
            TName.Text = String.Empty
            Details.Text = String.Empty
            MG.SelectedIndex = 0
            Ingroup.SelectedIndex = -1
            TName.Focus()
            ' VB converts the text to a number here, so "7" becomes 8. This shows the next ID
            ' without calling GenerateID again.
            FTID.Text = FTID.Text + 1
        End If
        

    End Sub

    Private Sub MG_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MG.SelectedIndexChanged
        If filt = 1 Then Exit Sub
        ' Index 0 shows TypeId 0 groups, and any other index shows TypeId 1.
        If MG.SelectedIndex = 0 Then
            Me.BindingSource1.Filter = "TypeId = 0"
        Else
            Me.BindingSource1.Filter = "TypeId = 1"
        End If
    End Sub

    Private Sub Ingroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ingroup.SelectedIndexChanged
        HID = Ingroup.SelectedValue
    End Sub
    Private Sub Newenntry()
        SaveOK = False
        Dim NewRow As DataRow = Nothing
        Try
            NewRow = TitleDisplay.DS.FTdesign.NewRow()
            NewRow(0) = HID
            NewRow(2) = TName.Text
            NewRow(3) = Details.Text

            TitleDisplay.DS.FTdesign.Rows.Add(NewRow)
            TitleDisplay.FTdesignTableAdapter.Update(TitleDisplay.DS.FTdesign)
            SaveOK = True
        Catch ex As Exception
            ' Rejecting an added row removes it from the table, so a later Update won't retry it.
            If NewRow IsNot Nothing AndAlso NewRow.RowState = DataRowState.Added Then NewRow.RejectChanges()
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Editentry()
        SaveOK = False
        Dim NR As DataRow = Nothing
        Try
            NR = TitleDisplay.DS.FTdesign.Rows.Find(G.od)
            NR(2) = TName.Text
            NR(3) = Details.Text

            TitleDisplay.FTdesignTableAdapter.Update(TitleDisplay.DS.FTdesign)
            SaveOK = True
        Catch ex As Exception
            ' Restores the row's name and details to their values before the edit.
            If NR IsNot Nothing Then NR.RejectChanges()
            MsgBox(ex.Message)
        End Try

    End Sub

End Class
