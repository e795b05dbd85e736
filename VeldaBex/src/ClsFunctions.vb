''' <summary>
''' Functions that the forms share.
''' </summary>
Public Class ClsFunctions
    ''' <summary>
    ''' Opens the report viewer on the report named by rptName (one of the cases of ReportView's
    ''' Load). A new viewer is made each time, since it reads sSelect only when it loads.
    ''' </summary>
    Public Sub setReportViewer(ByVal rptName As String)
        ReportView.sSelect = rptName
        Using rv As New ReportView
            rv.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Search text made literal inside a quoted LIKE pattern of a row filter: [, ], * and % are
    ''' bracketed and a quote is doubled, so O'[1] becomes O''[[]1[]].
    ''' </summary>
    Public Shared Function EscapeLike(ByVal text As String) As String
        Return System.Text.RegularExpressions.Regex.Replace(text, "[\[\]*%]", "[$0]").Replace("'", "''")
    End Function

    ''' <summary>
    ''' A password as the Users table keeps it: a random salt and the key PBKDF2 (SHA-256) derives
    ''' from the password with it, in one Base64 text, so the table holds no password.
    ''' </summary>
    Public Shared Function HashPassword(ByVal password As String) As String
        Using k As New System.Security.Cryptography.Rfc2898DeriveBytes(password, 16, 10000, System.Security.Cryptography.HashAlgorithmName.SHA256)
            Return Convert.ToBase64String(k.Salt.Concat(k.GetBytes(16)).ToArray())
        End Using
    End Function

    ''' <summary>
    ''' Whether password is the one that HashPassword turned into stored.
    ''' </summary>
    Public Shared Function PasswordMatches(ByVal password As String, ByVal stored As String) As Boolean
        Dim b() As Byte = Convert.FromBase64String(stored)
        Using k As New System.Security.Cryptography.Rfc2898DeriveBytes(password, b.Take(16).ToArray(), 10000, System.Security.Cryptography.HashAlgorithmName.SHA256)
            Return k.GetBytes(16).SequenceEqual(b.Skip(16))
        End Using
    End Function

    ''' <summary>
    ''' Deletes the voucher header transID that a Save inserted before its lines failed; the lines,
    ''' invoice and items already written go with it (ON DELETE CASCADE).
    ''' </summary>
    Public Shared Sub DeleteTransaction(ByVal cn As SqlClient.SqlConnection, ByVal transID As Integer)
        Dim cmd As New SqlClient.SqlCommand("DELETE FROM Transactions WHERE TransID = @TransID", cn)
        cmd.Parameters.AddWithValue("@TransID", transID)
        cn.Open() : cmd.ExecuteNonQuery() : cn.Close()
    End Sub
End Class
