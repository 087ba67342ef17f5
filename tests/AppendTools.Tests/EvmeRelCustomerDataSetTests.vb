' Checks the typed EvmeRelCustomer dataset that the customer import relies on. Each test first
' calls SqlServerStandIn.Fresh, seeds rows with SQL, then reads or saves through the generated
' adapters and checks the outcome with SQL. NewBilling and NewShipTo add Added rows, which a
' one-row adapter Update or the LiveManager's UpdateAll then inserts. The last two tests show one
' UpdateAll either saving both tables together or, when the server refuses one row, saving
' neither. In the refused case the added rows are still Added afterwards.
Imports AppendTools.EvmeRelCustomerDataSetTableAdapters

''' <summary>
''' What ImportCust's customer and ship-to jobs rest on in the live EvmeRelCustomer database: the
''' per-customer lookups, the insert with its refresh, and one UpdateAll for Billing and ShipTo.
''' </summary>
Public Class EvmeRelCustomerDataSetTests

    Private Const Catalog = "EvmeRelCustomer"

    ''' <summary>
    ''' xUnit creates a new instance for each test, so Fresh runs before every test in this class.
    ''' </summary>
    Public Sub New()
        SqlServerStandIn.Fresh()
    End Sub

    ''' <summary>The live manager as ImportCust's designer sets it up.</summary>
    Private Shared Function LiveManager() As TableAdapterManager
        ' The manager is built anew on each call with new adapters, and inserts across both tables
        ' run before any updates or deletes.
        Return New TableAdapterManager With {
            .BackupDataSetBeforeUpdate = False,
            .BillingTableAdapter = New BillingTableAdapter With {.ClearBeforeFill = True},
            .ShipToTableAdapter = New ShipToTableAdapter With {.ClearBeforeFill = True},
            .UpdateOrder = TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}
    End Function

    ''' <summary>
    ''' Only the key and the company are set, and the other columns keep their defaults or null. The
    ''' row is returned already Added, so a test can set more columns before saving.
    ''' </summary>
    Private Shared Function NewBilling(data As EvmeRelCustomerDataSet, custno As String) As DataRow
        Dim row = data.Billing.NewRow()
        row("c_custno") = custno
        row("c_company") = "Acme Framing"
        data.Billing.Rows.Add(row)
        Return row
    End Function

    Private Shared Function NewShipTo(data As EvmeRelCustomerDataSet, shipno As String, custno As String) As DataRow
        Dim row = data.ShipTo.NewRow()
        row("c_shipno") = shipno
        row("c_custno") = custno
        row("c_company") = "Acme Site"
        data.ShipTo.Rows.Add(row)
        Return row
    End Function

    <Fact>
    Public Sub BillingFillByCustNoReadsOnlyThatCustomer()
        SqlServerStandIn.Execute(Catalog, "INSERT INTO Billing (c_custno, c_company) VALUES (@p0, @p1), (@p2, @p3)", "C00001", "One", "C00002", "Two")
        Dim data As New EvmeRelCustomerDataSet

        ' A new adapter fills an empty table. The return is the number of rows read: one, C00002,
        ' of the two seeded.
        Assert.Equal(1, New BillingTableAdapter().FillByCustNo(data.Billing, "C00002"))

        Assert.Equal("C00002", data.Billing(0).c_custno)
        ' TrimEnd is needed because the company comes back padded to the column's width.
        Assert.Equal("Two", data.Billing(0).c_company.TrimEnd())
    End Sub

    <Fact>
    Public Sub ShipToFillByCustNoReadsOnlyThatCustomersSites()
        SqlServerStandIn.Execute(Catalog, "INSERT INTO ShipTo (c_shipno, c_custno) VALUES (@p0, @p1), (@p2, @p3), (@p4, @p5)", "S00001", "C00001", "S00002", "C00002", "S00003", "C00002")
        Dim data As New EvmeRelCustomerDataSet

        Assert.Equal(2, New ShipToTableAdapter().FillByCustNo(data.ShipTo, "C00002"))

        Assert.Equal({"S00002", "S00003"}, From r In data.ShipTo Select r.c_shipno Order By c_shipno)
        Assert.All(data.ShipTo, Sub(r) Assert.Equal("C00002", r.c_custno))
    End Sub

    <Fact>
    Public Sub InsertedBillingRowComesBackAsStored()
        Dim data As New EvmeRelCustomerDataSet
        Dim row = NewBilling(data, "C00003")
        row("c_balance") = 12.5D
        row("c_active") = True
        row("c_dteadded") = #3/4/2024 1:05:06 PM#

        ' The one-row Update returns 1 and accepts the row, which then ends Unchanged.
        Assert.Equal(1, New BillingTableAdapter().Update({row}))

        Dim billing = CType(row, EvmeRelCustomerDataSet.BillingRow)
        Assert.Equal(DataRowState.Unchanged, row.RowState)
        ' The company is padded to 50 characters, so the row's values were read back from the
        ' database after the insert rather than left as they were set.
        Assert.Equal("Acme Framing".PadRight(50), billing.c_company)
        Assert.Equal(12.5D, billing.c_balance)
        Assert.True(billing.c_active)
        Assert.Equal(#3/4/2024 1:05:06 PM#, billing.c_dteadded)
        ' c_city was never set, so it comes back null.
        Assert.True(billing.Isc_cityNull())
        Assert.Equal("Acme Framing", CStr(SqlServerStandIn.Scalar(Catalog, "SELECT c_company FROM Billing WHERE c_custno = @p0", "C00003")).TrimEnd())
    End Sub

    <Fact>
    Public Sub UpdateAllSavesBillingAndShipToTogether()
        Dim data As New EvmeRelCustomerDataSet
        NewBilling(data, "C00004")
        NewShipTo(data, "S00004", "C00004")

        ' One insert per table.
        Assert.Equal(2, LiveManager().UpdateAll(data))

        ' Both rows were accepted after the save.
        Assert.False(data.HasChanges())
        Assert.Equal(1, SqlServerStandIn.Table(Catalog, "SELECT c_custno FROM Billing WHERE c_custno = @p0", "C00004").Rows.Count)
        Assert.Equal("C00004", CStr(SqlServerStandIn.Scalar(Catalog, "SELECT c_custno FROM ShipTo WHERE c_shipno = @p0", "S00004")))
    End Sub

    <Fact>
    Public Sub UpdateAllRollsBackBillingWhenShipToFails()
        ' Site S00005 already belongs to C00001, so inserting it again for C00005 is refused by
        ' the server.
        SqlServerStandIn.Execute(Catalog, "INSERT INTO ShipTo (c_shipno, c_custno) VALUES (@p0, @p1)", "S00005", "C00001")
        Dim data As New EvmeRelCustomerDataSet
        Dim billing = NewBilling(data, "C00005")
        NewShipTo(data, "S00005", "C00005")

        Assert.Throws(Of SqlClient.SqlException)(Function() LiveManager().UpdateAll(data))

        Assert.Equal(0, SqlServerStandIn.Table(Catalog, "SELECT c_custno FROM Billing WHERE c_custno = @p0", "C00005").Rows.Count)
        Assert.Equal("C00001", CStr(SqlServerStandIn.Scalar(Catalog, "SELECT c_custno FROM ShipTo WHERE c_shipno = @p0", "S00005")))
        ' The Billing row is still Added, so the save can be retried after the site number is
        ' changed.
        Assert.Equal(DataRowState.Added, billing.RowState)
    End Sub

End Class
