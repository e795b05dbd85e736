''' <summary>
''' Checks that a save of the IPDInvoice number made through one DocHandler is seen by another, both
''' in the text setGenerator writes and in the NextNo stored in the IDGenerator table.
''' </summary>
Public Class SharedStateTests
    <Fact>
    Public Sub DocumentNumberIsShownAndAdvancedOnceSaved()
        Dim dh As New VeldaBex.DocHandler
        dh.InitilizeDocuments()
        Dim box As New TextBox
        dh.setGenerator(box, VeldaBex.TranscodeT.IPDInvoice, "IPD-")
        ' Skips the four-character "IPD-" prefix, so "IPD-17" gives 17.
        Dim shown As Integer = CInt(box.Text.Substring(4))
        Dim other As New VeldaBex.DocHandler
        other.Update(VeldaBex.TranscodeT.IPDInvoice)
        dh.setGenerator(box, VeldaBex.TranscodeT.IPDInvoice, "IPD-")
        Assert.Equal("IPD-" & (shown + 1), box.Text)
        Dim saved = New VeldaBex.VeldaBexDataSetTableAdapters.IDGeneratorTableAdapter().GetData()
        Assert.Equal(shown + 1, saved.FindByDocID(VeldaBex.TranscodeT.IPDInvoice).NextNo)
    End Sub
End Class
