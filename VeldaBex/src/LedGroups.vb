' Lists ledger groups in a grid; picking a row by double-click or Enter while RptType is
' "GroupSummary" passes that row's hidden first-column value to TrialBalance.Par and shows
' TrialBalance inside MDIParent1's split-container panel, while Escape or Button1 just closes the
' form.
Imports System.Windows.Forms
Public Class LedGroups
    Dim GAtr As New GlobAttributes()
    ''' <summary>
    ''' The caller sets this before a row is chosen; any value other than "GroupSummary" makes a
    ''' selection do nothing.
    ''' </summary>
    Public RptType As String

    Private Sub LedGroups_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.LedgerGroupsTableAdapter.Fill(Me.VeldaBexDataSet.LedgerGroups)
        DataGridView1.AutoGenerateColumns = False
        ' This column stays hidden but still holds the value passed on as Par.
        DataGridView1.Columns(0).Visible = False
        DataGridView1.DataSource = BndSrcLedGroups

    End Sub

    Private Sub Ledgers_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        Call formshower()
    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call formshower()
        End If
    End Sub

    Private Sub formshower()
        Select Case RptType

            Case "GroupSummary"

                Dim idx As Integer = DataGridView1.CurrentRow.Index()
                TrialBalance.Par = DataGridView1.Item(0, idx).Value
                Me.Close()
                ' A form must have TopLevel off before it can be added to another control's
                ' Controls collection.
                TrialBalance.TopLevel = False
                MDIParent1.SplitContainer1.Panel2.Controls.Add(TrialBalance)
                TrialBalance.Show()

        End Select
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
