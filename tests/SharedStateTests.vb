Public Class SharedStateTests
    <Fact>
    Public Sub DocumentNumberIsShownAndAdvancedOnceSaved()
        Dim dh As New VeldaBex.DocHandler
        dh.InitilizeDocuments()
        Dim box As New TextBox
        dh.setGenerator(box, VeldaBex.TranscodeT.IPDInvoice, "IPD-")
        Dim shown As Integer = CInt(box.Text.Substring(4))
        Dim other As New VeldaBex.DocHandler
        other.Update(VeldaBex.TranscodeT.IPDInvoice)
        dh.setGenerator(box, VeldaBex.TranscodeT.IPDInvoice, "IPD-")
        Assert.Equal("IPD-" & (shown + 1), box.Text)
        Dim saved = New VeldaBex.VeldaBexDataSetTableAdapters.IDGeneratorTableAdapter().GetData()
        Assert.Equal(shown + 1, saved.FindByDocID(VeldaBex.TranscodeT.IPDInvoice).NextNo)
    End Sub

    ' Zlog keeps the signed-in user in its own Permission; the main window reads it through its own.
    <Fact>
    Public Sub SignInNamesTheUserInTheMainWindow()
        Dim login As New VeldaBex.Zlog
        login.Show()
        Dim user As DataRow = login.DataSet1.Users.Rows(0)
        login.USER.SelectedValue = user(0)
        login.pass.Text = CStr(user(2))
        login.OK.PerformClick()
        Dim main = VeldaBex.My.MyProject.Forms.MDIParent1
        Assert.True(main.Visible)
        Assert.Equal(CStr(user(1)), main.UNL.Text)
        ' Closing the main window ends the program, so it is only hidden.
        main.Hide()
        login.Dispose()
    End Sub
End Class
