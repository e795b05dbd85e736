''' <summary>
''' The signed-in user and the rights of the screen group being opened. Zlog sets UID and UN,
''' MDIParent1 copies the Add, Edit and Delete columns of a permission row into A, E and D before
''' it shows a form, and that form reads them through its own instance, so the values are Shared.
''' </summary>
Public Class Permission
    Public Shared Property UID As Integer
    Public Shared Property UN As String
    Public Shared Property A As Integer
    Public Shared Property E As Integer
    Public Shared Property D As Integer
End Class
