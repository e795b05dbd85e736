' Example: opens the library's comment dialog for one patient and prints the comment typed into it.
' Usage: CommentExample.exe <patient id> <first name> <last name> <age> <sex>

Module Program

    Function Main(ByVal args() As String) As Integer
        If args.Length < 5 Then
            Console.Error.WriteLine("usage: CommentExample <patient id> <first name> <last name> <age> <sex>")
            Return 2
        End If
        Application.EnableVisualStyles()
        Dim f As New AdminPassControle.frmComment(CInt(args(0)), args(1), args(2), CInt(args(3)), args(4))
        f.ShowDialog()
        Console.WriteLine(f.StrComment)
        Return 0
    End Function

End Module
