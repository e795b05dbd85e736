''' <summary>
''' Values that one form sets and the next form reads. Every form makes its own glob, so the values
''' are Shared: what one instance writes, every other instance reads.
''' FD is the mode flag set before a form opens (0 new entry, 1 modify, other values pick a report
''' or screen), od the key of the record the next form opens, UP a second key or the caller's code,
''' IMG the form that asked for a picture, UN the month name chosen, Rnd the round visit to print.
''' </summary>
Public Class glob
    Public Shared Property FD As Integer
    Public Shared Property od As Integer
    Public Shared Property UP As Integer
    Public Shared Property IMG As Integer
    Public Shared Property UN As String
    Public Shared Property Rnd As Integer
End Class
