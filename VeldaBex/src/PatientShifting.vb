Public Class PatientShifting
    Dim G As New glob
    Dim rind As Integer

    ''' <summary>
    ''' Admit opens this with G.FD = 1 and the admission in G.od; the patient moves to the free bed
    ''' chosen here.
    ''' </summary>
    Private Sub PatientShifting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WardTableAdapter.Fill(Me.DS.Ward)
        Me.BedTableAdapter.Fill(Me.DS.Bed)
        Me.AdmitTableAdapter.Fill(Me.DS.Admit)
        For Each dr As DataRow In DS.Ward.Rows
            Dim t As New TreeNode(dr(1))
            t.Tag = dr("WardID")
            TreeView1.Nodes(0).Nodes.Add(t)
        Next
        TreeView1.ExpandAll()
        If G.FD = 1 Then
            Dim r As DataRow = DS.Admit.Rows.Find(G.od)
            LAdmitID.Text = G.od
            OPDid.Text = r(1)
            OldBed.Text = r(2)
            OldWard.Text = r(6)
        End If
    End Sub

    Private Sub PatientShifting_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        G.FD = 0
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
        Try
            Dim r As DataRow = DS.Admit.Rows.Find(G.od)
            ' The old bed is freed as Admit's delete frees it; the new one is taken as bedstatus
            ' takes it.
            Dim old As DataRow = DS.Bed.Rows.Find(CInt(r(2)))
            If old IsNot Nothing Then
                old(5) = "Vacant"
                old(6) = 0
            End If
            Dim b As DataRow = DS.Bed.Rows.Find(CInt(LBedID.Text))
            b(5) = "Busy with OPDID:  " & CStr(r(1))
            b(6) = G.od
            r(2) = LBedID.Text
            r(6) = Lward.Text
            r(7) = wchar.Text
            AdmitTableAdapter.Update(DS.Admit)
            BedTableAdapter.Update(DS.Bed)
            MsgBox("Patient Shifted")
            ' Admit's list is refilled, as when it opens: it reads each admission's bed from its view.
            Admit.asetup()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
