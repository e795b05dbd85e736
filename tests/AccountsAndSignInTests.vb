Imports System.Windows.Forms
Imports Xunit
Imports VeldaBex

Public Class AccountsAndSignInTests

    <Fact>
    Public Sub SignInAcceptsOnlyTheUsersPassword()
        Dim users As New DataSet1.UsersDataTable
        Call New DataSet1TableAdapters.UsersTableAdapter().Fill(users)
        Dim first As DataSet1.UsersRow = users.FindByUserID(1)
        ' The stored value for user 1 is not the plain text that later signs in, so the column
        ' holds a derived form of the password.
        Assert.NotEqual("admin", first.Pass)
        Dim z As New Zlog
        z.Show()
        z.USER.SelectedValue = 1
        ' Typing the stored column value must be refused, with Press giving 1 and no visible main
        ' window, so sign-in compares the typed text rather than matching the column directly.
        z.pass.Text = first.Pass
        Assert.Equal(1, Press(Sub() z.OK.PerformClick()))
        Assert.True(z.Visible)
        Assert.DoesNotContain(Application.OpenForms.OfType(Of MDIParent1)(), Function(f) f.Visible)

        z.pass.Text = "admin"
        Assert.Equal(0, Press(Sub() z.OK.PerformClick()))
        Assert.False(z.Visible)
        Dim main As MDIParent1 = Application.OpenForms.OfType(Of MDIParent1)().Single()
        Assert.True(main.Visible)
        ' Zlog keeps the user in its own Permission; the main window reads it through its own.
        Assert.Equal(first.UserName, main.UNL.Text)
        main.Hide() ' closing it would End the process
    End Sub

    <Fact>
    Public Sub UserKeepsHisPasswordOutOfTheTableAndThroughAnEdit()
        ' A fresh eight-character suffix keeps the name unique, so the name filter below matches
        ' only the row this run creates.
        Dim name As String = "Nurse " & Guid.NewGuid().ToString("N").Substring(0, 8)
        ' The first ZLogin is opened with FD 0 and the second with FD 1 and od holding the new
        ' UserID, and the second save is then checked against that same row.
        glob.FD = 0
        Dim create As New ZLogin
        create.Show()
        create.UName.Text = name
        create.pass.Text = "secret"
        create.cpass.Text = "secret"
        create.Status.SelectedIndex = 0
        Assert.Equal(1, Press(Sub() create.Button3.PerformClick()))
        Dim users As New DataSet1.UsersDataTable
        Dim adapter As New DataSet1TableAdapters.UsersTableAdapter
        adapter.Fill(users)
        Dim id As Integer = CInt(users.Select("UserName = '" & name & "'")(0)("UserID"))
        Assert.NotEqual("secret", users.FindByUserID(id).Pass)

        ' Edited with the password boxes left as loaded, the password stays.
        glob.od = id
        glob.FD = 1
        Dim edit As New ZLogin
        edit.Show()
        edit.UName.Text = name & "2"
        Assert.Equal(1, Press(Sub() edit.Button3.PerformClick()))
        edit.Close()
        adapter.Fill(users)
        ' PasswordMatches is used because the stored value is not the plain text, so a direct
        ' comparison would fail even when the password survived.
        Assert.True(ClsFunctions.PasswordMatches("secret", users.FindByUserID(id).Pass))
    End Sub

    ' Debit less Credit of one trial balance row (a ledger group); 0 while it has no lines.
    Private Shared Function Balance(ByVal t As VeldaBexViewDataSet.TrialBalanceDataTable, ByVal groupID As Integer) As Decimal
        Dim r As VeldaBexViewDataSet.TrialBalanceRow = t.FindByID(groupID)
        ' For example, a row with Debit 300 and Credit 120 gives 180.
        Return If(r Is Nothing, 0D, r.Debit - r.Credit)
    End Function

    <Fact>
    Public Sub VoucherLinesAreSummedByTheTrialBalance()
        Dim ds As New VeldaBexDataSet
        Call New VeldaBexDataSetTableAdapters.LedgersTableAdapter().Fill(ds.Ledgers)
        Dim cash As VeldaBexDataSet.LedgersRow = ds.Ledgers.Select("LedgerName = 'Cash'")(0)
        Dim opd As VeldaBexDataSet.LedgersRow = ds.Ledgers.Select("LedgerName = 'OPD Charges'")(0)
        Dim trial As New VeldaBexViewDataSetTableAdapters.TrialBalanceTableAdapter
        Dim tb As New VeldaBexViewDataSet.TrialBalanceDataTable
        trial.Fill(tb)
        ' Balances are taken before posting and compared as differences, so vouchers already in
        ' the database do not affect the result.
        Dim cash0 As Decimal = Balance(tb, cash.LedGroupID), opd0 As Decimal = Balance(tb, opd.LedGroupID)

        Dim transID As Integer = CInt(New VeldaBexDataSetTableAdapters.TransactionsTableAdapter().InsertQuery("T-1", Today, "Receipt", "", "", "test"))
        ' Setting the column default makes each new detail row carry the new TransID without
        ' assigning it line by line.
        ds.TransactionDetails.TransIDColumn.DefaultValue = transID
        For Each ledger As VeldaBexDataSet.LedgersRow In {cash, opd}
            Dim line As VeldaBexDataSet.TransactionDetailsRow = ds.TransactionDetails.NewTransactionDetailsRow()
            line.TranType = If(ledger Is cash, "DR", "CR")
            line.LedgerID = ledger.LedgerID
            line.DR = If(ledger Is cash, 125.5D, 0D)
            line.CR = If(ledger Is cash, 0D, 125.5D)
            ds.TransactionDetails.AddTransactionDetailsRow(line)
        Next
        Dim details As New VeldaBexDataSetTableAdapters.TransactionDetailsTableAdapter
        details.Synchronize(ds.TransactionDetails, 0)

        ' Fill returns the number of rows loaded for this TransID, which must be exactly the two
        ' lines just written.
        Assert.Equal(2, details.Fill(ds.TransactionDetails, transID))
        trial.Fill(tb)
        ' The 125.50 debit to Cash raises its group's Debit less Credit by 125.50, and the
        ' matching credit to OPD Charges lowers its group's by the same amount.
        Assert.Equal(125.5D, Balance(tb, cash.LedGroupID) - cash0)
        Assert.Equal(-125.5D, Balance(tb, opd.LedGroupID) - opd0)
    End Sub
End Class
