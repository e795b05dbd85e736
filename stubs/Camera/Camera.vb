''' <summary>
''' Stand-in for the capture device behind the webcam dialog. A camera is a device that can't be
''' had here, so this class hands back a blank black frame of the size it was opened at. It is
''' compiled into VeldaBex (VeldaBex.vbproj links this file).
''' </summary>
Public Class Camera
    Private ReadOnly FrameSize As System.Drawing.Size

    Public Sub New(ByVal width As Integer, ByVal height As Integer)
        FrameSize = New System.Drawing.Size(width, height)
    End Sub

    ''' <summary>The current frame: a new blank bitmap each call, owned by the caller.</summary>
    Public Function GrabFrame() As System.Drawing.Bitmap
        Dim frame As New System.Drawing.Bitmap(FrameSize.Width, FrameSize.Height)
        Using g As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(frame)
            g.Clear(System.Drawing.Color.Black)
        End Using
        Return frame
    End Function
End Class
