''' <summary>
''' The support contacts that the registration screen shows: the helpdesk phone and the online
''' chat address.
''' </summary>
Public Class Support

    Private Sub lblChat_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblChat.LinkClicked
        Process.Start(lblChat.Text)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
