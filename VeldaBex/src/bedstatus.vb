Public Class bedstatus
    Dim rind As Integer

    ''' <summary>
    ''' OPDO sets OPDid and clears LBedID, Lward and wchar before Show; choosing a free bed fills
    ''' the three labels from the bed and its ward.
    ''' </summary>
    Private Sub bedstatus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WardTableAdapter.Fill(Me.DS.Ward)
        Me.BedTableAdapter.Fill(Me.DS.Bed)
        For Each dr As DataRow In DS.Ward.Rows
            Dim t As New TreeNode(dr(1))
            t.Tag = dr("WardID")
            TreeView1.Nodes(0).Nodes.Add(t)
        Next
        TreeView1.ExpandAll()
        AdmitDate.Value = Now
        Atime.Value = Now
        Dignosis.Text = String.Empty
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' Only vacant beds of the chosen ward are listed.
        If e.Node.Level = 1 Then
            BindingSource2.Filter = "Status = 'Vacant' AND WardID = " & e.Node.Tag
        End If
    End Sub

    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        rind = DataGridView1.CurrentRow.Index
        Dim bed As DataRow = DS.Bed.Rows.Find(DataGridView1.Item(0, rind).Value)
        Dim ward As DataRow = DS.Ward.Rows.Find(bed("WardID"))
        LBedID.Text = bed("BedID")
        Lward.Text = ward("Type")
        wchar.Text = ward("wcharge")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If LBedID.Text = String.Empty Then
            MsgBox("Please Select Free Bed !!!")
            Exit Sub
        End If
        If Dignosis.Text = String.Empty Then
            MsgBox("Please Fill Diagnosis !!!")
            Dignosis.Focus()
            Exit Sub
        End If
        Try
            Dim r As DataRow = DS.Admit.NewRow
            r(1) = OPDid.Text
            r(2) = LBedID.Text
            r(3) = AdmitDate.Value.Date
            r(4) = Atime.Text
            r(5) = Dignosis.Text
            r(6) = Lward.Text
            r(7) = wchar.Text
            DS.Admit.Rows.Add(r)
            AdmitTableAdapter.Update(DS.Admit)
            ' The bed is taken as Dislist expects it: Status names the OPD ID, ID holds the AdmitID
            ' read back by the insert.
            Dim b As DataRow = DS.Bed.Rows.Find(CInt(LBedID.Text))
            b(5) = "Busy with OPDID:  " & OPDid.Text
            b(6) = r(0)
            BedTableAdapter.Update(DS.Bed)
            MsgBox("Patient Admitted, Admit ID : " & r(0))
            ' OPDO's hidden AdmitID column now shows the admission.
            OPDO.OPDDisTableAdapter.Fill(OPDO.DS.OPDDis)
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
