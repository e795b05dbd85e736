Public Class FDischarge
    Dim G As New glob
    Dim Pr As New Permission

    ''' <summary>
    ''' Discharge columns from 4 on (Dignosis to Age) each have a text box of the same name on
    ''' Panel1.
    ''' </summary>
    Private Function Field(ByVal i As Integer) As Control
        Return Panel1.Controls(DS.Discharge.Columns(i).ColumnName)
    End Function

    ''' <summary>
    ''' Admit opens this with G.FD = 0 and the admission in G.od; Dislist opens it with G.FD = 1,
    ''' the admission in G.od and the discharge in G.UP.
    ''' </summary>
    Private Sub FDischarge_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DischargeTableAdapter.Fill(Me.DS.Discharge)
        Me.AdmitTableAdapter.Fill(Me.DS.Admit)
        Me.BedTableAdapter.Fill(Me.DS.Bed)
        If G.FD = 1 Then
            Button1.Text = "Update"
            Dim r As DataRow = DS.Discharge.Rows.Find(G.UP)
            DID.Text = G.UP
            LAdmitID.Text = r(3)
            DisDate.Value = r(1)
            dtime.Value = Today.Add(CDate(r(2)).TimeOfDay)
            For i As Integer = 4 To DS.Discharge.Columns.Count - 1
                Field(i).Text = r(i).ToString
            Next
        Else
            Button1.Text = "Save"
            LAdmitID.Text = G.od
            DID.Text = DS.GenerateID("Discharge", "DischargeID")
            DisDate.Value = Now
            dtime.Value = Now
        End If
    End Sub

    Private Sub FDischarge_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        G.FD = 0
    End Sub

    Private Sub Fillrow(ByVal r As DataRow)
        r(1) = DisDate.Value.Date
        r(2) = dtime.Text
        For i As Integer = 4 To DS.Discharge.Columns.Count - 1
            r(i) = Field(i).Text
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Dignosis.Text = String.Empty Then
            MsgBox("Please Fill Diagnosis !!!")
            Dignosis.Focus()
            Exit Sub
        End If
        ' "Save" is a new discharge and needs Pr.A; "Update" edits one and needs Pr.E.
        If Button1.Text = "Save" Then
            If Pr.A = 0 Then
                MsgBox("User Doesnot Allowed")
                Exit Sub
            End If
            Dim aid As Integer = CInt(LAdmitID.Text)
            If DS.Discharge.Select("AdmitID = " & aid).Length > 0 Then
                MsgBox("Patient Already Discharged")
                Exit Sub
            End If
            Try
                Dim r As DataRow = DS.Discharge.NewRow
                r(3) = aid
                Fillrow(r)
                DS.Discharge.Rows.Add(r)
                DischargeTableAdapter.Update(DS.Discharge)
                ' The bed is set free as Admit's delete frees it.
                Dim a As DataRow = DS.Admit.Rows.Find(aid)
                Dim bed As DataRow = DS.Bed.Rows.Find(CInt(a(2)))
                bed(5) = "Vacant"
                bed(6) = 0
                BedTableAdapter.Update(DS.Bed)
                MsgBox("Patient Discharged")
                Admit.asetup()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        Else
            If Pr.E = 0 Then
                MsgBox("User Doesnot Allowed")
                Exit Sub
            End If
            Try
                Fillrow(DS.Discharge.Rows.Find(G.UP))
                DischargeTableAdapter.Update(DS.Discharge)
                MsgBox("Record Updated")
                ' Dislist finds the discharge in its own table when deleting, so both are refilled.
                Dislist.DischargeTableAdapter.Fill(Dislist.DS.Discharge)
                Dislist.DisviewTableAdapter.Fill(Dislist.DS.Disview)
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
