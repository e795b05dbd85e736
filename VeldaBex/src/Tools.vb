''' <summary>
''' Edits the clinic's default City, State, Zip and Country (an index of the country list) in
''' SettingA row 1, the defaults that the entry forms put into a new record.
''' </summary>
Public Class Tools
    Dim St As New SetingA

    Private Sub Tools_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SettingATableAdapter.Fill(Me.OPDDataSet.SettingA)
        Dim row As DataRow = Me.OPDDataSet.SettingA.Rows.Find(1)
        City.Text = row(1).ToString
        State.Text = row(2).ToString
        Zip.Text = row(3).ToString
        Country.SelectedIndex = CInt(row(4))
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim row As DataRow = Me.OPDDataSet.SettingA.Rows.Find(1)
        row(1) = City.Text
        row(2) = State.Text
        row(3) = Zip.Text
        row(4) = Country.SelectedIndex
        Me.SettingATableAdapter.Update(Me.OPDDataSet.SettingA)
        ' MDIParent1 read St once at start; the entry forms take the new defaults from here on.
        St.City = City.Text
        St.State = State.Text
        St.Zip = Zip.Text
        St.Country = Country.SelectedIndex
        MsgBox("Updated Successfully")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
