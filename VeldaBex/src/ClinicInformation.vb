''' <summary>
''' Shows the clinic details row keyed 1 in text boxes and a picture box, and saves edits back
''' through the table adapter. The load handler fills the table and sets Button3's caption, which
''' the save handler checks before it writes anything. The picture is stored as a byte array in
''' column 13: it is decoded when the form loads and encoded again when the user saves.
''' </summary>
Public Class ClinicInformation
    Dim G As New glob
    Private Sub ClinicInformation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ClinicInformtionTableAdapter1.Fill(Me.VeldaBexDataSet.ClinicInformtion)
        Dim dr As DataRow
        ' Find searches by primary key, so this expects a row whose key is 1. Columns 1 to 12 map
        ' one-to-one onto the text boxes below.
        dr = Me.VeldaBexDataSet.ClinicInformtion.Rows.Find(1)
        Cname.Text = dr(1).ToString
        address.Text = dr(2).ToString
        City.Text = dr(3).ToString
        State.Text = dr(4).ToString
        Country.Text = dr(5).ToString
        Zip.Text = dr(6).ToString
        Phone.Text = dr(7).ToString
        Fax.Text = dr(8).ToString
        Pan.Text = dr(9).ToString
        Reg.Text = dr(10).ToString
        Email.Text = dr(11).ToString
        Web.Text = dr(12).ToString
        ' A null picture column leaves Mpic1 as it is, and Image.FromStream is never called.
        If Not dr(13) Is DBNull.Value Then
            Dim MImage As Byte() = dr(13)
            Dim strm As New System.IO.MemoryStream(MImage)
            Mpic1.Image = Image.FromStream(strm)
        End If

        ' Button3_Click saves only when the caption equals "Update", so this line is what turns
        ' saving on.
        Button3.Text = "Update"
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Close() : Dispose()
    End Sub
    Private Sub Button8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Cname.Focus()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Any other caption makes the click do nothing.
        If Button3.Text = "Update" Then
            Dim dr As DataRow
            dr = Me.VeldaBexDataSet.ClinicInformtion.Rows.Find(1)
            dr(1) = Cname.Text
            dr(2) = address.Text
            dr(3) = City.Text
            dr(4) = State.Text
            dr(5) = Country.Text
            dr(6) = Zip.Text
            dr(7) = Phone.Text
            dr(8) = Fax.Text
            dr(9) = Pan.Text
            dr(10) = Reg.Text
            dr(11) = Email.Text
            dr(12) = Web.Text
            ' With no picture shown, column 13 keeps its earlier value.
            If Mpic1.Image IsNot Nothing Then
                Dim img As Image = Mpic1.Image
                Using ms As New System.IO.MemoryStream
                    ' The picture is always saved as JPEG, whatever format it was loaded in.
                    img.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
                    Dim bytes As Byte() = ms.ToArray
                    dr(13) = bytes
                    ms.Dispose()
                End Using
            End If
            ' The row was edited in place, so Update writes this changed row back to the database.
            Me.ClinicInformtionTableAdapter1.Update(Me.VeldaBexDataSet.ClinicInformtion)
            MsgBox("Updated Successfully")
        End If
    End Sub
    Private Sub bttnPeriod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnPeriod.Click
        ' The dialog opens modally, so this handler waits until it closes.
        G.IMG = 5
        Browseimage.ShowDialog()
    End Sub
End Class
