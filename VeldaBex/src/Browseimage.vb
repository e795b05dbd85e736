Public Class Browseimage
    Dim G As New glob

    Private Sub Browseimage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Pic.Image = Nothing
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ShowFile(OpenFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Previews the chosen file. The bytes are read first, so the file is not held open while the
    ''' image is in use.
    ''' </summary>
    Friend Sub ShowFile(ByVal path As String)
        Pic.Image = Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(path)))
    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        If Pic.Image Is Nothing Then
            MsgBox("Please Select Image !!!")
            Exit Sub
        End If
        SetPicture(G.IMG, Pic.Image)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Puts photo into the photo box of the form that asked for it: G.IMG is 1 for Abook,
    ''' 2 PatientEntry, 3 DoctorsEntry, 4 EMP and 5 ClinicInformation. The webcam dialog uses it too.
    ''' </summary>
    Friend Shared Sub SetPicture(ByVal IMG As Integer, ByVal photo As Image)
        Select Case IMG
            Case 1
                Abook.PictureBox1.Image = photo
            Case 2
                PatientEntry.PictureBox1.Image = photo
            Case 3
                DoctorsEntry.PictureBox1.Image = photo
            Case 4
                EMP.PictureBox1.Image = photo
            Case 5
                ClinicInformation.Mpic1.Image = photo
        End Select
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
