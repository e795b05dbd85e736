' Shows a drill-down trial balance in a grid. On load it fills the ledger-history and
' trial-balance tables, then lists the child groups and ledgers of the parent ID held in Par.
' Opening a group row makes that group the new Par and keeps its parent in Bk, so Escape climbs
' back one level. Opening a ledger row shows the monthly transactions form inside the main window.
' At the top level (Par = 0) a balancing profit and loss row is added, and two labels show the
' debit and credit totals.
Imports VeldaBex.glob

Public Class TrialBalance
    Inherits System.Windows.Forms.Form
    Dim GAtr As New GlobAttributes()
    Public Par As Integer
    ''' <summary>
    ''' Rows are added to the grid in the same order as Table, so this counter always equals the
    ''' index of the grid row just added.
    ''' </summary>
    Private RInd As Integer    'Grid row incerement variable
    Private Table As DataTable      'Main table for display
    ''' <summary>
    ''' Only one level is stored; Escape reads the next parent again from TrialBalance each time it
    ''' climbs.
    ''' </summary>
    Private Bk As Integer           'Parent ID previous
    Private sFunctions As New ClsFunctions() 'Functions Class

    ''' <summary>
    ''' Holds either a grid row index or DBNull for no selection, which FormOpen tests with Is.
    ''' </summary>
    Private SelIndex
    Private G As New glob

    Private Sub Transaction_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SelIndex = System.DBNull.Value
        LedHistoryTableAdapter.Fill(Me.VeldaBexViewDataSet.LedHistory)
        Me.TrialBalanceTableAdapter.Fill(Me.VeldaBexViewDataSet.TrialBalance)
        ' Column order must match the positional Rows.Add calls below: InGrp (5) picks the row
        ' font and Type (6) tells ledgers from groups in FormOpen.
        Table = New DataTable
        Table.Columns.Add("ID", GetType(Integer))
        Table.Columns.Add("Particular", GetType(String))
        Table.Columns.Add("Parent", GetType(Integer))
        Table.Columns.Add("Debit", GetType(Decimal))
        Table.Columns.Add("Credit", GetType(Decimal))
        Table.Columns.Add("InGrp", GetType(String))
        Table.Columns.Add("Type", GetType(String))
        With DataGridView1
            .AutoGenerateColumns = False
            ' The hidden ID, Parent, InGrp and Type cells still carry values that FormOpen reads.
            .Columns.Item(0).Visible = False
            .Columns.Item(2).Visible = False
            .Columns.Item(5).Visible = False
            .Columns.Item(6).Visible = False
        End With
        RetriveGroups(Par)
    End Sub

    Private Sub RetriveGroups(ByVal ParentID As Integer)
        Dim row As DataRow
        Dim Typ As String
        Table.Clear()
        DataGridView1.Rows.Clear()
        RInd = 0
        For Each row In VeldaBexViewDataSet.TrialBalance.Rows
            ' At the top level InGrp takes the category from column 5 of TrialBalance; below it
            ' every group is simply "Group". Both get bold text.
            If Par = 0 Then
                Typ = row(5)
            Else
                Typ = "Group"
            End If
            If row(2) = ParentID Then Table.Rows.Add(row(0), row(1), row(2), row(3), row(4), Typ, "Group")
        Next
        RetriveLedgers(Par)
        If Par = 0 Then
            GeneratePL()
        End If
        PopulateList()
    End Sub

    Private Sub RetriveLedgers(ByVal ParentID As Integer)
        Dim row As DataRow
        For Each row In VeldaBexViewDataSet.LedHistory.Rows
            If row(2) = ParentID Then Table.Rows.Add(row(0), row(1), row(2), row(3), row(4), "Ledger", "Ledger")
        Next
    End Sub

    Private Sub GeneratePL()
        Dim it As Integer = Table.Rows.Count
        Dim Ta As Decimal
        Dim Tb As Decimal
        Dim Ty As Decimal
        Dim dr As DataRow
        Try
            ' An empty table makes Sum return DBNull, CDbl then throws, and the catch skips the
            ' balancing row.
            Ta = Format(CDbl(Table.Compute("Sum(Debit)", " ")), "F")
            Tb = Format(CDbl(Table.Compute("Sum(Credit)", " ")), "F")
            Ty = CDec(Ta) - CDec(Tb)
            If Ty <> 0 Then
                Dim Td As Decimal = 0
                Dim Tc As Decimal = 0
                ' Example: debits 1500 and credits 1200 give Ty = 300, so Td = 300. Rows.Add puts
                ' Tc under Debit and Td under Credit, so both totals become 1500.
                If Ty < 0 Then
                    Tc = Math.Abs(Ty)
                    Td = 0.0
                ElseIf Ty > 0 Then
                    Tc = 0.0
                    Td = Math.Abs(Ty)
                End If
                Table.Rows.Add(0, "Profit & Loss A/c", 0, Tc, Td, "Suspense", "PL")
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PopulateList()
        Dim sInty As String
        Dim R As String()
        Dim dr As DataRow
        For Each dr In Table.Rows
            ' Cells are passed as text, so decimals show as their string form.
            R = New String() {dr(0), dr(1), dr(2), dr(3), dr(4), dr(5), dr(6)}
            sInty = dr(5)
            DataGridView1.Rows.Add(R)
            ' The P&L row has InGrp "Suspense" and gets regular text. Other values keep the grid
            ' default.
            Select Case sInty
                Case "Assets", "Liabilities", "Income", "Expenses", "Group"
                    DataGridView1.Rows(RInd).DefaultCellStyle.Font = New Font("Arial", 9, FontStyle.Bold)
                Case "Ledger", "Suspense"
                    DataGridView1.Rows(RInd).DefaultCellStyle.Font = New Font("Arial", 9, FontStyle.Regular)
            End Select
            RInd = RInd + 1
        Next
        Try
            ' The totals include the P&L row, so at the top level they come out equal.
            Label7.Text = Format(CDbl(Table.Compute("Sum(Debit)", " ")), "F")
            Label9.Text = Format(CDbl(Table.Compute("Sum(Credit)", " ")), "F")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DataGridView1_RowEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowEnter
        ' Records the row for FormOpen. Leave clears it and restores the selection colours.
        SelIndex = e.RowIndex
        DataGridView1.DefaultCellStyle.SelectionForeColor = Color.White
        DataGridView1.DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
    End Sub

    Private Sub DataGridView1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Leave
        SelIndex = System.DBNull.Value
        DataGridView1.DefaultCellStyle.SelectionBackColor = DataGridView1.DefaultCellStyle.BackColor
        DataGridView1.DefaultCellStyle.SelectionForeColor = DataGridView1.DefaultCellStyle.ForeColor
    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            FormOpen()
        End If
    End Sub

    Private Sub DataGridView1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseDoubleClick
        FormOpen()
    End Sub

    Private Sub FormOpen()
        Dim row As DataRow
        If SelIndex Is System.DBNull.Value Then
            MsgBox("Record not selected")
        Else
            ' The type is read from SelIndex, but the ledger ID comes from CurrentRow. LedgerID is
            ' set on GAtr before the form is shown.
            If DataGridView1.Item(6, SelIndex).Value = "Ledger" Then
                GAtr.LedgerID = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
                MonthwiseTrans.TopLevel = False
                MDIParent1.SplitContainer1.Panel2.Controls.Add(MonthwiseTrans)
                MonthwiseTrans.Show()
            Else
                ' Rows.Find needs a primary key on TrialBalance. Par = 0 is the P&L row, which
                ' skips the Bk update and redraws the top level.
                Par = DataGridView1.Item(0, SelIndex).Value
                row = Me.VeldaBexViewDataSet.TrialBalance.Rows.Find(Par)
                If Not Par = 0 Then Bk = row(2)
                RetriveGroups(Par)
            End If
        End If
    End Sub

    Private Sub TrialBalance_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        Dim row As DataRow
        If e.KeyCode = Keys.Escape Then
            ' After the move, Bk becomes the new group's own parent, so repeated Escapes keep
            ' climbing. At Par = 0, Bk is left at its old value.
            Par = Bk
            row = Me.VeldaBexViewDataSet.TrialBalance.Rows.Find(Par)
            If Not Par = 0 Then Bk = row(2)
            RetriveGroups(Par)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
