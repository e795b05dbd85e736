' A form that shows and saves one death-certificate record, keyed by the value G.od. On load it
' fills the dataset for that key and uses the row count to choose a mode: with no row, Button3
' reads "Save"; otherwise it copies the stored row into the controls and reads "Update". Button3
' picks Newenntry or Editentry from its own caption. Both write the controls into columns 2 to 8,
' push the change through DT.Update and set the shared saved flag, which the click handler reads
' right after the call.
Option Strict Off
Option Explicit On

Public Class Deathcertificate
Dim G As New glob
Dim rcount As Integer
Dim saved As Boolean

    Private Sub Deathcertificate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The fill and the filter both use G.od, so Count is 0 or more only for this key.
        Me.DT.Fill(DS.DeathCertificate, G.od)
        OPDID.Text = G.od
        BindingSource1.Filter = "OPDID= " & G.od
        rcount = BindingSource1.Count
        If rcount = 0 Then
            Button3.Text = "Save"
        Else
            Button3.Text = "Update"
            ' Rows.Find looks up by the table's primary key, using G.od as the key value.
            Dim DR As DataRow = DS.DeathCertificate.Rows.Find(G.od)
            DateTimePicker2.Text = DR.Item(2)
            atdate.Value = DR.Item(3)
            ResA.Text = DR.Item(4)
            ResB.Text = DR.Item(5)
            ResC.Text = DR.Item(6)
            DateTimePicker1.Value = DR.Item(7)
            Atime.Text = DR.Item(8)
        End If
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Close() : Dispose()
    End Sub
    Private Sub Newenntry()
        Try
            Dim DR As DataRow = DS.DeathCertificate.NewRow

            ' Columns 0 and 1 both receive G.od.
            DR.Item(0) = G.od
            DR.Item(1) = G.od
            DR.Item(2) = DateTimePicker2.Text
            DR.Item(3) = atdate.Text
            DR.Item(4) = ResA.Text
            DR.Item(5) = ResB.Text
            DR.Item(6) = ResC.Text
            DR.Item(7) = DateTimePicker1.Value.Date
            DR.Item(8) = Atime.Text

            DS.DeathCertificate.Rows.Add(DR)
            DT.Update(DS.DeathCertificate)
            saved = True
        Catch ex As Exception
            saved = False
            ' RejectChanges removes the pending added row, so a retry does not leave a second new
            ' row in the table.
            DS.DeathCertificate.RejectChanges()
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Editentry()
        Try
            Dim DR As DataRow = DS.DeathCertificate.Rows.Find(G.od)
            DR.Item(2) = DateTimePicker2.Text
            DR.Item(3) = atdate.Text
            DR.Item(4) = ResA.Text
            DR.Item(5) = ResB.Text
            DR.Item(6) = ResC.Text
            DR.Item(7) = DateTimePicker1.Value.Date
            DR.Item(8) = Atime.Text
            DT.Update(DS.DeathCertificate)
            saved = True
        Catch ex As Exception
            saved = False
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The caption acts as the mode flag; after a successful save it becomes "Update", so the
        ' next click edits the same row instead of inserting one.
        If Button3.Text = "Save" Then
            Newenntry()
            If Not saved Then Exit Sub
            MsgBox("Record Successfully saved")
            ResA.Focus()
            Button3.Text = "Update"
        Else
            Editentry()
            If Not saved Then Exit Sub
            MsgBox("Record Updated")
            Close() : Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Focus goes back to atdate each time Button5 loses focus.
    ''' </summary>
    Private Sub Button5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.LostFocus
        atdate.Focus()
    End Sub
    Private Sub Button8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        atdate.Focus()
    End Sub
    Private Sub ResA_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResA.LostFocus

        ' Proper case turns "heart failure" into "Heart Failure" when the field loses focus.
        ResA.Text = StrConv(ResA.Text, VbStrConv.ProperCase)
    End Sub

    Private Sub ResB_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResB.LostFocus
        ResB.Text = StrConv(ResB.Text, VbStrConv.ProperCase)
    End Sub

    Private Sub ResC_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResC.LostFocus
        ResC.Text = StrConv(ResC.Text, VbStrConv.ProperCase)
    End Sub
End Class
