''' <summary>
''' Checks that the comment form joins the two names for display and returns the typed comment only
''' after closing, which disposes it.
''' </summary>
Public Class CommentTests
    <Fact>
    Public Sub CommentTypedIsReadBackAfterClose()
        Dim f As New AdminPassControle.frmComment(1042, "John", "Smith", 42, "M")
        Assert.Equal("John   Smith", f.TextBoxName.Text)
        f.Show()
        f.tctstatus.Text = "Review in two weeks"
        Assert.Null(f.StrComment)
        f.Close()
        Assert.Equal("Review in two weeks", f.StrComment)
        Assert.True(f.IsDisposed)
    End Sub
End Class
