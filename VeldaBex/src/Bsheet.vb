''' <summary>
''' Loads the liability and asset rows on form load, sums each side, shows the two net totals and
''' assets minus liabilities, then lays the two grids side by side across the form.
''' </summary>
Public Class Bsheet

    Dim dr, cr As Double

    Dim TotalLiability, TotalAsst As Double
    Private Sub Bsheet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.BalsheetLiabilityTableAdapter.Fill(Me.VeldaBexViewDataSet.BalsheetLiability)

        Me.BalsheetAssetTableAdapter.Fill(Me.VeldaBexViewDataSet.BalsheetAsset)
        'liability part...>>>>>>>>>>>>>>>>>
        Dim w As Integer
        With VeldaBexViewDataSet.BalsheetLiability
            ' A blank filter makes Compute sum every row; Format "F" rounds to two decimals before
            ' the string is stored back as a Double.
            TotalLiability = Format(CDbl(.Compute("Sum(TotalLib)", " ")), "F")
            Tliab.Text = "Net            " & Format(TotalLiability, "F")
        End With
        'asset part....>>>>>>>>>>>>
        With VeldaBexViewDataSet.BalsheetAsset
            TotalAsst = Format(CDbl(.Compute("Sum(TA)", " ")), "F")
            TAss.Text = "Net            " & Format(TotalAsst, "F")
        End With
        ' For example, assets 500.00 and liabilities 320.50 show 179.50.
        Grand.Text = "Gross Amount            " & Format(TotalAsst - TotalLiability, "F")
        ' A form 800 wide gives each grid 396, and the second grid starts 8 to the right of the
        ' first.
        w = Me.Size.Width / 2 - 4
        DataGridView1.Size = New Size(w, DataGridView1.Size.Height)
        DataGridView2.Left = DataGridView1.Right + 8
        DataGridView2.Size = New Size(w, DataGridView2.Size.Height)
        ' Each total label takes its grid's width and left edge so the two stay aligned.
        Tliab.Width = DataGridView1.Size.Width
        TAss.Width = DataGridView2.Width
        TAss.Left = DataGridView2.Left

    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
