Imports System.Data.SqlClient

' Needs the SQL Server stand-in (stubs/SqlServer) on 127.0.0.1:1433 over a database made from OPD.sql.
Public Class SqlServerTests

    <Fact>
    Public Sub EnquiryAdapterRoundTripAndConcurrencyCheck()
        ' The test fills one adapter for two datasets, so the second dataset acts as another user
        ' of the same table.
        Dim ta As New AdminPassControle.OPDDataSetTableAdapters.EnquiryTableAdapter()
        Dim ds As New AdminPassControle.OPDDataSet()
        ' Eight hex digits of a new GUID keep the name apart from rows left by earlier runs.
        Dim name = "Enquirer " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim row = ds.Enquiry.AddEnquiryRow(New Date(2025, 5, 6, 7, 8, 0), "10:00", name, "Fees", Date.Today, "555")
        Assert.Equal(1, ta.Update(ds.Enquiry))
        ' Update must copy the key the database generated back into row.
        Assert.True(row.EnquiryID > 0)

        Dim other As New AdminPassControle.OPDDataSet()
        ta.Fill(other.Enquiry)
        Dim copy = other.Enquiry.FindByEnquiryID(row.EnquiryID)
        Assert.Equal(name, copy.EName)
        ' Checks that the date and time written survive the trip through the database.
        Assert.Equal(row._Date, copy._Date)
        copy.EName = name & " (changed)"
        Assert.Equal(1, ta.Update(other.Enquiry))

        ' row still carries the values first saved, so the adapter's update finds no matching row
        ' and raises DBConcurrencyException.
        row.EName = name & " (stale)"
        Assert.Throws(Of DBConcurrencyException)(Function() ta.Update(ds.Enquiry))
    End Sub

    <Fact>
    Public Sub LicenceDatabaseLoginIsRefused()
        Dim cs As New SqlConnectionStringBuilder(AdminPassControle.My.MySettings.Default.OPDConnectionString)
        cs.InitialCatalog = "GARLELIA"
        Using c As New SqlConnection(cs.ConnectionString)
            Dim ex = Assert.Throws(Of SqlException)(Sub() c.Open())
            ' Number 4060 is SQL Server's error for a database the login cannot open.
            Assert.Equal(4060, ex.Number)
        End Using
    End Sub

End Class
