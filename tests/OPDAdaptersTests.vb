Imports Xunit
Imports AdminPassControle
Imports VeldaBex.OPDDataSetTableAdapters

Public Class OPDAdaptersTests

    ' PHistory fills the visit history of one OPD (G.od) and saves it with Update.
    <Fact>
    Public Sub FillWithKeyReturnsOnlyThatKeysRows()
        ' The random OPD number, 1000000 to 1999999, keeps this run's rows apart from rows left by
        ' earlier runs; opd + 1 is a neighbouring visit whose row must not come back in the keyed
        ' fill.
        Dim opd As Integer = New Random().Next(1000000, 2000000)
        Dim ta As New PHistoryDBTableAdapter
        Dim ds As New OPDDataSet
        ds.PHistoryDB.Rows.Add(Nothing, opd + 1, "other", Today)
        ta.Update(ds.PHistoryDB)
        Dim mine As DataRow = ds.PHistoryDB.Rows.Add(Nothing, opd, "mine", Today)
        ta.Update(ds.PHistoryDB)
        Dim id As Integer = mine(0)

        ' The table still holds both saved rows before this Fill, so a count of exactly one
        ' afterwards shows the keyed fill keeps only opd's row.
        ta.Fill(ds.PHistoryDB, opd)
        Assert.Equal(1, ds.PHistoryDB.Count)
        Assert.Equal(id, ds.PHistoryDB(0).PHistoryID)
        Assert.Equal("mine", ds.PHistoryDB(0).Note)
    End Sub

    ' PHistory.Sync sends the particulars of one history entry with Synchronize.
    <Fact>
    Public Sub SynchronizeSavesAddedChangedAndDeletedRows()
        Dim hid As Integer = New Random().Next(1000000, 2000000)
        Dim ta As New ParticularTableAdapter
        Dim ds As New OPDDataSet
        ds.Particular.Rows.Add(Nothing, hid, "H1", "keep", "")
        ds.Particular.Rows.Add(Nothing, hid, "H2", "drop", "")
        ta.Synchronize(ds.Particular, 0)
        ta.Fill(ds.Particular, hid)
        Assert.Equal(2, ds.Particular.Count)

        ' One Synchronize call must now apply a modified, a deleted and an added row, so the
        ' refill expects 2 - 1 + 1 = 2 rows: the changed "keep" and the added "new".
        ds.Particular.Select("Title = 'keep'")(0)("Des") = "changed"
        ds.Particular.Select("Title = 'drop'")(0).Delete()
        ds.Particular.Rows.Add(Nothing, hid, "H3", "new", "")
        ta.Synchronize(ds.Particular, 0)

        ta.Fill(ds.Particular, hid)
        Assert.Equal(2, ds.Particular.Count)
        Assert.Equal("changed", ds.Particular.Select("Title = 'keep'")(0)("Des"))
        Assert.Single(ds.Particular.Select("Title = 'new'"))
    End Sub
End Class
