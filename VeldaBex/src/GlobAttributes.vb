''' <summary>
''' Values that the accounts screens hand on to each other: the list forms set the selected keys and
''' FrmStatus (0 new, 1 modify) before an editor opens, the menus set the voucher type and report
''' type. Every form makes its own instance, so the values are Shared.
''' </summary>
Public Class GlobAttributes
    Public Shared Property TransactionID As Integer
    Public Shared Property FrmStatus As Integer
    Public Shared Property VouType As String
    Public Shared Property InvoiceID As Integer
    Public Shared Property LedgerID As Integer
    Public Shared Property LedGroupID As Integer
    Public Shared Property RptType As String

    ''' <summary>
    ''' The day the books are read for (the day book opens on it).
    ''' </summary>
    Public Shared ReadOnly Property CurDate() As Date
        Get
            Return Date.Today
        End Get
    End Property

    ''' <summary>
    ''' Empties the entry text boxes of the form, inside its panels too. Read-only boxes (the
    ''' document number and the totals) keep what the form put in them.
    ''' </summary>
    Public Sub ClearForm(ByVal frm As Control)
        For Each ctl As Control In frm.Controls
            If TypeOf ctl Is TextBoxBase Then
                If Not CType(ctl, TextBoxBase).ReadOnly Then ctl.Text = String.Empty
            ElseIf TypeOf ctl Is Panel OrElse TypeOf ctl Is GroupBox OrElse TypeOf ctl Is TabControl OrElse TypeOf ctl Is ContainerControl Then
                ClearForm(ctl)
            End If
        Next
    End Sub
End Class
