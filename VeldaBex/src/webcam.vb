Public Class webcam
    Dim G As New glob
    Dim Cam As Camera

    ''' <summary>
    ''' Shows the camera's frames while the dialog is open, one every Timer1 tick.
    ''' </summary>
    Private Sub webcam_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cam = New Camera(Pic.Width, Pic.Height)
        Pic.Image = Cam.GrabFrame()
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim old As Image = Pic.Image
        Pic.Image = Cam.GrabFrame()
        If old IsNot Nothing Then old.Dispose()
    End Sub

    ''' <summary>
    ''' Keeps the frame on screen and hands it to the photo box that G.IMG names.
    ''' </summary>
    Private Sub BCapture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BCapture.Click
        Timer1.Stop()
        Browseimage.SetPicture(G.IMG, Pic.Image)
        Pic.Image = Nothing
        Me.Close()
    End Sub

    Private Sub webcam_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Timer1.Stop()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
