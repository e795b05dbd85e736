Public Class SmokeTests
    <Fact>
    Public Sub CommentFormHoldsPatient()
        Dim f As New AdminPassControle.frmComment(7, "A", "B", 42, "M")
        Assert.Equal("42 Yrs", f.Controls("TextBoxAge").Text)
    End Sub
End Class
