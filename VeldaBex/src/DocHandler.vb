''' <summary>
''' Codes of the document numbers kept in the IDGenerator table (its DocID column). The voucher and
''' entry forms pass their codes as numbers (5 OPD bill, 8 to 13 vouchers, 17 ledger group,
''' 19 patient, 20 doctor, 21 employee); the admission bill passes IPDInvoice.
''' </summary>
Public Enum TranscodeT
    IPDInvoice = 6
End Enum

''' <summary>
''' Document numbers: each code's next number is a row of the IDGenerator table. The table is
''' loaded once at start and Shared, so every form's instance reads and advances the same numbers.
''' </summary>
Public Class DocHandler
    Private Shared DS As New VeldaBexDataSet
    Private Shared IDGeneratorTableAdapter As New VeldaBexDataSetTableAdapters.IDGeneratorTableAdapter

    ''' <summary>
    ''' Loads the generators from the database (MDIParent1 calls it when it opens).
    ''' </summary>
    Public Sub InitilizeDocuments()
        IDGeneratorTableAdapter.Fill(DS.IDGenerator)
    End Sub

    ''' <summary>
    ''' Shows in txt the next number of the document code, after the prefix.
    ''' </summary>
    Public Sub setGenerator(ByVal txt As TextBox, ByVal DocID As TranscodeT, ByVal Prefix As String)
        txt.Text = Prefix & DS.IDGenerator.FindByDocID(DocID).NextNo
    End Sub

    ''' <summary>
    ''' Advances the code's number once its document has been saved, and writes it back.
    ''' </summary>
    Public Sub Update(ByVal DocID As TranscodeT)
        Dim row As VeldaBexDataSet.IDGeneratorRow = DS.IDGenerator.FindByDocID(DocID)
        row.NextNo += 1
        IDGeneratorTableAdapter.Update(row)
    End Sub
End Class
