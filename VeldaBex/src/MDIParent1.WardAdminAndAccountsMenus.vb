' Handles the main window's menu items and shortcut labels. Most handlers embed a form in the
' right panel of SplitContainer1, while dialog-style screens open modally. Before opening a
' screen, some handlers copy one row of UserPermissions into Pr.A, Pr.E and Pr.D, or set shared
' fields on G or GAtr such as FD, od, FrmStatus, VouType and RptType. accsett hides menu entries
' whose permission row is all zeros, and Userdisplay saves a login record. The backup handler
' sends a T-SQL BACKUP statement to the local SQL Express instance.
Imports System.Data.SqlClient

Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    Private Sub ContentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem.Click
        ' Opens the support form modally, so the main window is blocked until it closes;
        ' ToolStripMenuItem9 opens the same form.
        Support.ShowDialog()
    End Sub

    Private Sub WardManagmentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WardManagmentToolStripMenuItem.Click
        ' A Form must have TopLevel set to False before it is added to another control's Controls
        ' collection, or WinForms throws an ArgumentException; every embedding handler below
        ' follows this order.
        wardmanage.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(wardmanage)
        wardmanage.Show()
    End Sub

    Private Sub BedSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BedSetupToolStripMenuItem.Click
        wbedlist.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(wbedlist)
        wbedlist.Show()
    End Sub

    Private Sub InventoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InventoryToolStripMenuItem.Click
        Dim R As DataRow
        ' Row 10 is the permission row for this screen, and accsett checks the same row to hide
        ' InventoryToolStripMenuItem. Its columns 3, 4 and 5 are copied into Pr.A, Pr.E and Pr.D
        ' before the form opens. Indexing assumes the table has at least 11 rows.
        R = DataSet1.UserPermissions.Rows(10)
        Pr.A = R(3)
        Pr.E = R(4)
        Pr.D = R(5)
        Admit.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(Admit)
        Admit.Show()
    End Sub

    ''' <summary>
    ''' Runs for both the menu item and the lblDischarge label, so both paths load permission row 11
    ''' before showing Dislist.
    ''' </summary>
    Private Sub DischargeToolStripMenuItem1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DischargeToolStripMenuItem1.Click, lblDischarge.Click
        Dim R As DataRow
        R = DataSet1.UserPermissions.Rows(11)
        Pr.A = R(3)
        Pr.E = R(4)
        Pr.D = R(5)
        Dislist.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(Dislist)
        Dislist.Show()
    End Sub

    Private Sub BackupDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackupDataToolStripMenuItem.Click
        Dim strPath As String
        Dim strFilename As String
        ' The full path of the .mdf file beside the executable is used as the database name in the
        ' BACKUP statement below.
        strPath = System.Windows.Forms.Application.StartupPath & "\" & "Data\OPD.mdf"
        ' Now is turned into text, parsed back with the current culture and formatted as "MMM dd,
        ' yy". The result is a three-letter month, a two-digit day, a comma and a two-digit year,
        ' followed by " OPD.bak".
        strFilename = Convert.ToDateTime(Date.Now.ToString).ToString("MMM dd, yy") & " OPD.bak"
        ' Connects to the local SQLEXPRESS instance with Windows authentication and a user
        ' instance, so no credentials are stored here.
        Dim con As SqlConnection = New SqlConnection("Data Source=.\SQLEXPRESS;Integrated Security=True;User Instance=True")
        Dim cmd As SqlCommand
        Dim Saver As New SaveFileDialog
        Saver.FileName = strFilename.ToString
        Saver.Filter = "Sql Bakup files (*.bak)|*.bak"
        Saver.RestoreDirectory = True
        ' If the dialog is cancelled, no command is built and nothing is backed up.
        If Saver.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The database path sits inside square brackets, so slashes and spaces in it do not
            ' break the statement. The chosen target file is passed as the @disk parameter instead
            ' of being joined into the text.
            cmd = New SqlCommand("Backup database [" + strPath + "]" _
            + "to disk=@disk", con)
            cmd.Parameters.AddWithValue("@disk", Saver.FileName)
            ' There is no Catch, so a failure in Open or ExecuteNonQuery reaches the caller.
            ' Finally still disposes the command and the connection in both cases, and a
            ' successful run shows no message.
            Try
                con.Open()
                cmd.ExecuteNonQuery()
            Finally
                cmd.Dispose()
                con.Dispose()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' This method has no Handles clause, so it runs only if it is attached elsewhere with
    ''' AddHandler.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        MsgBox("Backup Success")
    End Sub

    Private Sub RestoreDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreDataToolStripMenuItem.Click
        ' Restore is not carried out in the program; the item only shows this message.
        MsgBox("Use Database Restore Tools")
    End Sub

    Private Sub CreateUserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateUserToolStripMenuItem.Click
        ' G.FD is reset to 0 before the login form opens as a dialog.
        G.FD = 0
        ZLogin.ShowDialog()
    End Sub

    Private Sub SetPermissionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetPermissionToolStripMenuItem.Click
        Userlist.ShowDialog()
    End Sub

    Private Sub LoggOffToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoggOffToolStripMenuItem.Click
        ' The main form is disposed first. The login form then refills its Users table so that
        ' users added in this session appear, and it is shown again.
        Me.Dispose(True)
        Zlog.UsersTableAdapter.Fill(Zlog.DataSet1.Users)
        Zlog.Show()
    End Sub

    ''' <summary>
    ''' Each block hides a menu entry only when columns 3, 4 and 5 of its permission row are all 0.
    ''' With VB's non-short-circuit And, all three comparisons are always evaluated. nt counts
    ''' hidden entries so that a parent menu is hidden once all of its children are.
    ''' </summary>
    Private Sub accsett()
        Dim R As DataRow
        R = DataSet1.UserPermissions.Rows(0)
        If R(3) = 0 And R(4) = 0 And R(5) = 0 Then NewToolStripMenuItem.Visible = False
        R = DataSet1.UserPermissions.Rows(1)
        If R(3) = 0 And R(4) = 0 And R(5) = 0 Then OptionsToolStripMenuItem.Visible = False
        R = DataSet1.UserPermissions.Rows(2)
        If R(3) = 0 And R(4) = 0 And R(5) = 0 Then AddNewSalesPersonToolStripMenuItem.Visible = False
        R = DataSet1.UserPermissions.Rows(3)
        If R(3) = 0 And R(4) = 0 And R(5) = 0 Then OpenToolStripMenuItem.Visible = False
        ' Row 5 is read before row 4 because it assigns nt = 1 rather than adding to it. When both
        ' rows are all zeros, nt becomes 1 and then 2, and ToolStripMenuItem11 is hidden.
        R = DataSet1.UserPermissions.Rows(5)
        If R(3) = 0 And R(4) = 0 And R(5) = 0 Then AppointmentToolStripMenuItem.Visible = False : nt = 1
        R = DataSet1.UserPermissions.Rows(4)
        If R(3) = 0 And R(4) = 0 And R(5) = 0 Then EnquiryToolStripMenuItem.Visible = False : nt += 1
        If nt = 2 Then ToolStripMenuItem11.Visible = False
        R = DataSet1.UserPermissions.Rows(7)
        If R(3) = 0 And R(4) = 0 And R(5) = 0 Then ToolStripMenuItem7.Visible = False
        R = DataSet1.UserPermissions.Rows(8)
        If R(3) = 0 And R(4) = 0 And R(5) = 0 Then ViewMenu.Visible = False
        ' nt restarts at 0 for the group of rows 9, 10 and 11. For example, if rows 9 and 11 are
        ' all zeros and row 10 is not, nt ends at 2, which hides SelectAll and ToolStripMenuItem16
        ' but keeps EditMenu. It takes all three rows at zero for nt to reach 3 and hide EditMenu.
        nt = 0
        R = DataSet1.UserPermissions.Rows(9)
        If R(3) = 0 And R(4) = 0 And R(5) = 0 Then UndoToolStripMenuItem.Visible = False : RedoToolStripMenuItem.Visible = False : CutToolStripMenuItem.Visible = False : CopyToolStripMenuItem.Visible = False : PasteToolStripMenuItem.Visible = False : SalespersonToolStripMenuItem.Visible = False : SelectAllToolStripMenuItem.Visible = False : nt += 1
        R = DataSet1.UserPermissions.Rows(10)
        If R(3) = 0 And R(4) = 0 And R(5) = 0 Then InventoryToolStripMenuItem.Visible = False : nt += 1
        R = DataSet1.UserPermissions.Rows(11)
        If R(3) = 0 And R(4) = 0 And R(5) = 0 Then DischargeToolStripMenuItem1.Visible = False : nt += 1
        If nt = 2 Then SelectAllToolStripMenuItem.Visible = False : ToolStripMenuItem16.Visible = False
        If nt = 3 Then EditMenu.Visible = False
        ' Row 6 on its own decides the nine examination, lab and drug menu items that follow.
        R = DataSet1.UserPermissions.Rows(6)
        If R(3) = 0 And R(4) = 0 And R(5) = 0 Then ExaminationHeadingToolStripMenuItem.Visible = False
        If R(3) = 0 And R(4) = 0 And R(5) = 0 Then ExaminationTitleToolStripMenuItem.Visible = False
        If R(3) = 0 And R(4) = 0 And R(5) = 0 Then LABTestsToolStripMenuItem.Visible = False
        If R(3) = 0 And R(4) = 0 And R(5) = 0 Then LabTestsToolStripMenuItem1.Visible = False
        If R(3) = 0 And R(4) = 0 And R(5) = 0 Then ToolStripMenuItem15.Visible = False
        If R(3) = 0 And R(4) = 0 And R(5) = 0 Then DrugTypeToolStripMenuItem.Visible = False
        If R(3) = 0 And R(4) = 0 And R(5) = 0 Then ToolStripMenuItem12.Visible = False
        If R(3) = 0 And R(4) = 0 And R(5) = 0 Then ToolStripMenuItem20.Visible = False
        If R(3) = 0 And R(4) = 0 And R(5) = 0 Then ToolStripMenuItem13.Visible = False

    End Sub

    ''' <summary>
    ''' Adds a LoginHistory row with the user id in column 1 and the current time in both columns 2
    ''' and 3, then saves it through the table adapter. lid is read only after Update, so it holds
    ''' whatever key the row carries after the save. Lat then displays the login time.
    ''' </summary>
    Private Sub Userdisplay()
        Dim Rowr As DataRow = DataSet1.LoginHistory.NewRow
        Rowr(1) = Pr.UID
        Rowr(2) = Now
        Rowr(3) = Now
        DataSet1.LoginHistory.Rows.Add(Rowr)
        LoginHistoryTableAdapter.Update(DataSet1.LoginHistory)
        lid = Rowr(0)
        Lat.Text = Rowr(2)
    End Sub

    Private Sub LoginHistoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoginHistoryToolStripMenuItem.Click
        G.FD = 0
        ' Closing first disposes any LHistory already shown. The VB default instance then builds a
        ' new form on the next access, so the embedded history is loaded afresh each time.
        LHistory.Close()
        LHistory.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(LHistory)
        LHistory.Show()
    End Sub

    Private Sub OptionsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem1.Click, lblConfiguration.Click
        ' Opens the configuration form from either the menu item or lblConfiguration.
        Tools.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(Tools)
        Tools.Show()
    End Sub
    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click, lblOPDPaper.Click
        ' G.FD is set just before RInput opens and tells the three entries apart. It is 1 from
        ' ToolStripMenuItem8 or lblOPDPaper, 2 from ToolBarToolStripMenuItem or lblIPDPaper, and 3
        ' from StatusBarToolStripMenuItem or lblDischargeReport.
        G.FD = 1
        RInput.ShowDialog()
    End Sub

    Private Sub ToolBarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolBarToolStripMenuItem.Click, lblIPDPaper.Click
        G.FD = 2
        RInput.ShowDialog()
    End Sub

    Private Sub StatusBarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusBarToolStripMenuItem.Click, lblDischargeReport.Click
        G.FD = 3
        RInput.ShowDialog()
    End Sub

    Private Sub PurToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurToolStripMenuItem.Click
        ' G.od is set to 0 before the OPD invoice form is embedded; AdmitInvoice does the same for
        ' AdmitCrdr.
        G.od = 0
        OPDCrdr.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(OPDCrdr)
        OPDCrdr.Show()
    End Sub

    Private Sub ContraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContraToolStripMenuItem.Click
        ' Each voucher handler sets GAtr.FrmStatus to 0 and GAtr.VouType to that voucher's name
        ' just before embedding its form. The names used are "Contra", "Payment", "Receipt",
        ' "Journal", "Credit Note" and "Debit Note".
        GAtr.FrmStatus = 0
        GAtr.VouType = "Contra"
        Contra.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(Contra)
        Contra.Show()
    End Sub

    Private Sub PaymentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PaymentToolStripMenuItem.Click
        GAtr.FrmStatus = 0
        GAtr.VouType = "Payment"
        Payment.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(Payment)
        Payment.Show()
    End Sub

    Private Sub ReceiptToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceiptToolStripMenuItem1.Click
        ' Receipt is the only voucher entry that also resets G.UP to 0 before opening.
        G.UP = 0
        GAtr.FrmStatus = 0
        GAtr.VouType = "Receipt"
        Receipt.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(Receipt)
        Receipt.Show()
    End Sub

    Private Sub JournalToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JournalToolStripMenuItem1.Click
        GAtr.FrmStatus = 0
        GAtr.VouType = "Journal"
        Journal.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(Journal)
        Journal.Show()
    End Sub

    Private Sub CreditNoteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreditNoteToolStripMenuItem1.Click
        GAtr.FrmStatus = 0
        GAtr.VouType = "Credit Note"
        CreditNote.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(CreditNote)
        CreditNote.Show()
    End Sub

    Private Sub DebitNoteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DebitNoteToolStripMenuItem1.Click
        GAtr.FrmStatus = 0
        GAtr.VouType = "Debit Note"
        DebitNote.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(DebitNote)
        DebitNote.Show()
    End Sub

    Private Sub TrialBalanceToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrialBalanceToolStripMenuItem1.Click
        ' Besides GAtr.RptType, this handler sets the Par field on the TrialBalance form itself
        ' before embedding it.
        GAtr.RptType = "Trial"
        TrialBalance.Par = 0
        TrialBalance.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(TrialBalance)
        TrialBalance.Show()
    End Sub

    Private Sub DayBookToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DayBookToolStripMenuItem1.Click
        GAtr.RptType = "DayBook"
        DayBook.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(DayBook)
        DayBook.Show()
    End Sub

    Private Sub GroupSummaryToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupSummaryToolStripMenuItem1.Click
        ' LedGroups serves both group reports. RptType is set on the form before ShowDialog and
        ' separates "GroupSummary" from "GroupVouchers".
        LedGroups.RptType = "GroupSummary"
        LedGroups.ShowDialog()
    End Sub

    ''' <summary>
    ''' This method has no Handles clause, so it runs only if it is attached elsewhere.
    ''' </summary>
    Private Sub GroupVoucherToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LedGroups.RptType = "GroupVouchers"
        LedGroups.ShowDialog()
    End Sub

    Private Sub CreateLedgerGroupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateLedgerGroupToolStripMenuItem.Click
        ' Creating a ledger group opens a modal dialog with FrmStatus set to 0, while the display
        ' entry below embeds the list in the panel.
        GAtr.FrmStatus = 0
        LedgerGroup.ShowDialog()
    End Sub

    Private Sub DisplayLedgerGroupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplayLedgerGroupToolStripMenuItem.Click
        LedgerGroupList.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(LedgerGroupList)
        LedgerGroupList.Show()
    End Sub

    Private Sub CreateLedgerToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateLedgerToolStripMenuItem1.Click
        ' Same pattern as ledger groups: FrmStatus is set to 0 before the create dialog opens, and
        ' the list is embedded separately.
        GAtr.FrmStatus = 0
        Ledger.ShowDialog()
    End Sub

    Private Sub DisplayLedgerToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplayLedgerToolStripMenuItem1.Click
        LedgerList.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(LedgerList)
        LedgerList.Show()
    End Sub

    Private Sub LedgerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LedgerToolStripMenuItem.Click
        Ledgers.ShowDialog()
    End Sub

    Private Sub DisplayTransactionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplayTransactionsToolStripMenuItem.Click
        TransactionList.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(TransactionList)
        TransactionList.Show()
    End Sub

    Private Sub AdmitInvoiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdmitInvoiceToolStripMenuItem.Click
        G.od = 0
        AdmitCrdr.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(AdmitCrdr)
        AdmitCrdr.Show()
    End Sub

    Private Sub ProfitLossAcToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProfitLossAcToolStripMenuItem.Click
        PL.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(PL)
        PL.Show()
    End Sub

    Private Sub BalanceSheetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BalanceSheetToolStripMenuItem.Click
        Bsheet.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(Bsheet)
        Bsheet.Show()
    End Sub

    Private Sub CashBankBookToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CashBankBookToolStripMenuItem.Click
        BankAc.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(BankAc)
        BankAc.Show()
    End Sub

    Private Sub MedicalRecordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MedicalRecordToolStripMenuItem.Click
        Dim R As DataRow
        ' Medical records use permission row 13. accsett never reads row 13, so this menu item is
        ' never hidden by it.
        R = DataSet1.UserPermissions.Rows(13)
        Pr.A = R(3)
        Pr.E = R(4)
        Pr.D = R(5)
        MRNList.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(MRNList)
        MRNList.Show()
    End Sub

    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click, lblNewOPD.Click
        Dim R As DataRow
        ' Row 9 here is the same row accsett uses to hide UndoToolStripMenuItem and its sibling
        ' items. lblNewOPD takes this same path into the OPD list.
        R = DataSet1.UserPermissions.Rows(9)
        Pr.A = R(3)
        Pr.E = R(4)
        Pr.D = R(5)
        OPDList.TopLevel = False
        SplitContainer1.Panel2.Controls.Add(OPDList)
        OPDList.Show()
    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        ' Opens the same support dialog as ContentsToolStripMenuItem.
        Support.ShowDialog()
    End Sub
End Class
