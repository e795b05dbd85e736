''' <summary>
''' The clinic's default address, loaded once by MDIParent1 from SettingA row 1 and read by the
''' entry forms as defaults for a new record. Country is the index of the country list. The values
''' are Shared so that every instance reads what MDIParent1 set.
''' </summary>
Public Class SetingA
    Public Shared Property City As String
    Public Shared Property State As String
    Public Shared Property Zip As String
    Public Shared Property Country As Integer
End Class
