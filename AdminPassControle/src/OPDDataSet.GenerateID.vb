Option Strict Off
Option Explicit On

Partial Public Class OPDDataSet

    ''' <summary>
    ''' The next free ID is one above the largest value in IDColumn, so a table whose highest ID is
    ''' 41 gives 42.
    ''' </summary>
    Public Function GenerateID(ByVal TblName As String, ByVal IDColumn As String) As Integer
        Try
            GenerateID = Tables("" & TblName & "").Compute("MAX(" & IDColumn & ")", Nothing) + 1
        Catch E As Exception
            ' A failed lookup, such as a missing table or column, starts numbering at 1.
            GenerateID = 1
        End Try
    End Function

End Class
