''' <summary>
''' The staging (TaldarenInventory) and live (EvmeRelInventory) inventory datasets, their table
''' adapters and managers, joined as the import screens' designers join them, against the SQL
''' Server stand-in.
''' </summary>
<Collection("SqlServerStandIn")>
Public Class InventoryDataSetTests

    ''' <summary>
    ''' Staging catalog, holding the import tables InvtImport, CustImport and SalesCallTran.
    ''' </summary>
    Private Const Staging As String = "TaldarenInventory"
    ''' <summary>
    ''' Live catalog, whose Inventory table the import screens update.
    ''' </summary>
    Private Const Live As String = "EvmeRelInventory"

    Public Sub New()
        SqlServerStandIn.Fresh()
    End Sub

    ''' <summary>An item key as ImportExCel builds it: the prefixed item number, zero-padded to 30.</summary>
    Private Shared Function KeyOf(prefixedItem As String) As String
        ' PadLeft fills to 30 characters. KeyOf("1AB12") gives twenty-five zeros and then 1AB12,
        ' and input already 30 or more characters long comes back unchanged.
        Return prefixedItem.PadLeft(30, "0"c)
    End Function

    Private Shared Function LiveManager(adapter As EvmeRelInventoryDataSetTableAdapters.InventoryTableAdapter) As EvmeRelInventoryDataSetTableAdapters.TableAdapterManager
        ' The manager saves through the single live Inventory adapter in one UpdateAll. It keeps
        ' no backup copy of the dataset and applies inserts, then updates, then deletes.
        Return New EvmeRelInventoryDataSetTableAdapters.TableAdapterManager With {
            .BackupDataSetBeforeUpdate = False, .InventoryTableAdapter = adapter,
            .UpdateOrder = EvmeRelInventoryDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}
    End Function

    <Fact>
    Public Sub CustImportFillLoadsTheStagedCustomers()
        SqlServerStandIn.Execute(Staging, "INSERT INTO CustImport (c_custno, c_company, c_taxid, c_updcode) VALUES (@p0, @p1, @p2, @p3)", "C00001", "Acme Frames", "R", "N")
        ' The second customer gets only its number, so its company stays NULL for the null check
        ' below.
        SqlServerStandIn.Execute(Staging, "INSERT INTO CustImport (c_custno) VALUES (@p0)", "C00002")
        Dim dataSet As New TaldarenInventoryDataSet()
        ' ClearBeforeFill empties the table before each Fill, so the count Fill returns is the
        ' whole table.
        Dim adapter As New TaldarenInventoryDataSetTableAdapters.CustImportTableAdapter With {.ClearBeforeFill = True}

        Assert.Equal(2, adapter.Fill(dataSet.CustImport))
        Dim acme = dataSet.CustImport.Single(Function(r) r.c_custno = "C00001")
        ' The company comes back blank-padded to 50 characters, so comparisons must pad or trim.
        Assert.Equal("Acme Frames".PadRight(50), acme.c_company)
        Assert.Equal("R", acme.c_taxid)
        Assert.True(dataSet.CustImport.Single(Function(r) r.c_custno = "C00002").Isc_companyNull())
    End Sub

    <Fact>
    Public Sub NewLiveItemIsInsertedAndTakesTheRefreshedRow()
        Dim dataSet As New EvmeRelInventoryDataSet()
        Dim adapter As New EvmeRelInventoryDataSetTableAdapters.InventoryTableAdapter With {.ClearBeforeFill = True}
        ' The row is filled through Item by column name rather than typed properties.
        Dim row = dataSet.Inventory.NewRow
        row.Item("c_keyid") = KeyOf("1AB12")
        row.Item("c_itemno") = "AB12"
        row.Item("c_cost") = 1234.5D.ToString("N4") ' text, as ImportExCel writes it ("1,234.5000" under en-US)
        ' c_spare3 is given a value explicitly before the insert.
        row.Item("c_spare3") = False
        dataSet.Inventory.Rows.Add(row)

        ' UpdateAll returns the number of rows saved, here the one insert.
        Assert.Equal(1, LiveManager(adapter).UpdateAll(dataSet))
        ' After saving, the row is Unchanged and holds the values the adapter read back. The item
        ' number is now padded to 15.
        Assert.Equal(DataRowState.Unchanged, row.RowState)
        Assert.Equal("AB12".PadRight(15), row.Item("c_itemno")) ' as the refresh SELECT returns it
        ' The culture-formatted text "1,234.5000" is stored as the decimal 1234.5.
        Assert.Equal(1234.5D, CDec(SqlServerStandIn.Scalar(Live, "SELECT c_cost FROM Inventory WHERE c_keyid = @p0", KeyOf("1AB12"))))
    End Sub

    <Fact>
    Public Sub LiveItemsAreFoundByKeyAndByItemNumber()
        ' Two items share item number AB12 in warehouses 001 and 002. A third, AB123, only starts
        ' with it.
        For Each item In {({"1AB12", "001", "AB12"}), ({"2AB12", "002", "AB12"}), ({"1AB123", "001", "AB123"})}
            SqlServerStandIn.Execute(Live, "INSERT INTO Inventory (c_keyid, c_warehouse, c_itemno) VALUES (@p0, @p1, @p2)", KeyOf(item(0)), item(1), item(2))
        Next
        Dim dataSet As New EvmeRelInventoryDataSet()
        Dim adapter As New EvmeRelInventoryDataSetTableAdapters.InventoryTableAdapter With {.ClearBeforeFill = True}

        adapter.FillByKeyID(dataSet.Inventory, KeyOf("2AB12"))
        Dim found As Object = Assert.Single(dataSet.Inventory.Rows.Cast(Of Object))
        ' The comparison is late-bound on Object, as ImportExCel does it.
        Assert.True(found.c_keyid = KeyOf("2AB12")) ' ImportExCel's late-bound match
        adapter.FillByItemNo(dataSet.Inventory, "AB12")
        ' FillByItemNo replaces the earlier row and finds both AB12 warehouses but not AB123, so
        ' the match is exact, not a prefix.
        Assert.Equal({"001", "002"}, dataSet.Inventory.Select(Function(r) r.c_warehouse).OrderBy(Function(w) w))
        adapter.FillByKeyID(dataSet.Inventory, KeyOf("9AB12"))
        ' An unknown key leaves the table empty, because ClearBeforeFill dropped the previous row
        ' first.
        Assert.Empty(dataSet.Inventory)
    End Sub

    <Fact>
    Public Sub LiveUpdateIsSavedAndFailsOnARowChangedMeanwhile()
        SqlServerStandIn.Execute(Live, "INSERT INTO Inventory (c_keyid, c_descrip, c_cost) VALUES (@p0, @p1, @p2)", KeyOf("1AB12"), "Oak", 10D)
        Dim dataSet As New EvmeRelInventoryDataSet()
        Dim adapter As New EvmeRelInventoryDataSetTableAdapters.InventoryTableAdapter With {.ClearBeforeFill = True}
        Dim manager = LiveManager(adapter)
        adapter.FillByKeyID(dataSet.Inventory, KeyOf("1AB12"))
        ' Typed as Object so the property assignments below are late-bound, letting string text be
        ' set on the typed columns.
        Dim liveItem As Object = dataSet.Inventory.Rows(0)

        liveItem.c_cost = 1234.5D.ToString("N4") ' late-bound text, as ImportExCel sets it
        Assert.Equal(1, manager.UpdateAll(dataSet))
        Assert.Equal(1234.5D, CDec(SqlServerStandIn.Scalar(Live, "SELECT c_cost FROM Inventory")))

        ' Another connection changes the description, so the row's original values no longer match
        ' the database.
        SqlServerStandIn.Execute(Live, "UPDATE Inventory SET c_descrip = @p0", "Walnut")
        liveItem.c_price1 = "12.50"
        ' The update matches no row and UpdateAll raises DBConcurrencyException.
        Assert.Throws(Of DBConcurrencyException)(Sub() manager.UpdateAll(dataSet))
        Dim stored = SqlServerStandIn.Table(Live, "SELECT c_descrip, c_price1 FROM Inventory").Rows(0)
        ' The other connection's description survives, and the new price was never written.
        Assert.Equal("Walnut", stored("c_descrip").ToString().TrimEnd())
        Assert.True(IsDBNull(stored("c_price1")))
    End Sub

    <Fact>
    Public Sub StagingManagerSavesSeveralTablesInOneUpdateAll()
        ' The staged item's key is the bare item number, to be rebuilt into a padded key below.
        SqlServerStandIn.Execute(Staging, "INSERT INTO InvtImport (c_keyid, c_itemno, c_cost) VALUES (@p0, @p1, @p2)", "AB12", "AB12", 5D)
        SqlServerStandIn.Execute(Staging, "INSERT INTO CustImport (c_custno, c_taxid) VALUES (@p0, @p1)", "C00001", "R")
        Dim dataSet As New TaldarenInventoryDataSet()
        Dim invtImport As New TaldarenInventoryDataSetTableAdapters.InvtImportTableAdapter With {.ClearBeforeFill = True}
        Dim custImport As New TaldarenInventoryDataSetTableAdapters.CustImportTableAdapter With {.ClearBeforeFill = True}
        Dim salesCallTran As New TaldarenInventoryDataSetTableAdapters.SalesCallTranTableAdapter With {.ClearBeforeFill = True}
        ' One manager drives the three staging adapters. The other adapters are set to Nothing in
        ' StagingManager, so only these tables are saved.
        Dim manager = StagingManager(invtImport, custImport, salesCallTran)
        invtImport.Fill(dataSet.InvtImport)
        custImport.Fill(dataSet.CustImport)

        Dim staged As Object = dataSet.InvtImport.Rows(0)
        ' Changing the key column is saved as an update of the existing row, not an insert, as the
        ' key check below shows.
        staged.c_keyid = KeyOf("AB12") ' ImportExCel's Rebuild KeyID
        Dim call1 = dataSet.SalesCallTran.NewRow
        call1("c_keyid") = "S1"
        call1("c_dteposted") = #3/4/2024 10:20:30 AM#
        call1("c_doneA0") = True
        dataSet.SalesCallTran.Rows.Add(call1)
        dataSet.CustImport.Rows(0).Delete()

        ' Three changes are saved: one update in InvtImport, one insert in SalesCallTran and one
        ' delete in CustImport.
        Assert.Equal(3, manager.UpdateAll(dataSet))
        Assert.Equal(KeyOf("AB12"), CStr(SqlServerStandIn.Scalar(Staging, "SELECT c_keyid FROM InvtImport")))
        Assert.True(CBool(SqlServerStandIn.Scalar(Staging, "SELECT c_donea0 FROM SalesCallTran WHERE c_keyid = @p0", "S1")))
        Assert.Equal(0, CInt(SqlServerStandIn.Scalar(Staging, "SELECT COUNT(*) FROM CustImport")))
        ' Once every table is saved, the dataset has no pending changes.
        Assert.False(dataSet.HasChanges())
    End Sub

    <Fact>
    Public Sub StagingManagerRollsBackEveryTableWhenOneFails()
        Dim dataSet As New TaldarenInventoryDataSet()
        Dim invtImport As New TaldarenInventoryDataSetTableAdapters.InvtImportTableAdapter With {.ClearBeforeFill = True}
        Dim custImport As New TaldarenInventoryDataSetTableAdapters.CustImportTableAdapter With {.ClearBeforeFill = True}
        Dim manager = StagingManager(invtImport, custImport, New TaldarenInventoryDataSetTableAdapters.SalesCallTranTableAdapter)
        Dim item = dataSet.InvtImport.NewRow
        item("c_keyid") = KeyOf("AB12")
        dataSet.InvtImport.Rows.Add(item)
        Dim customer = dataSet.CustImport.NewRow
        customer("c_custno") = "C00001"
        dataSet.CustImport.Rows.Add(customer)
        ' A customer with the same number already exists, so the dataset's insert of C00001 fails
        ' in the database.
        SqlServerStandIn.Execute(Staging, "INSERT INTO CustImport (c_custno) VALUES (@p0)", "C00001") ' another user's row

        Assert.Throws(Of SqlClient.SqlException)(Sub() manager.UpdateAll(dataSet))
        ' The item insert in the same UpdateAll is not kept either, because the failure undoes
        ' every table's changes.
        Assert.Equal(0, CInt(SqlServerStandIn.Scalar(Staging, "SELECT COUNT(*) FROM InvtImport")))
        ' The item row stays Added, so the same dataset can be saved again later.
        Assert.Equal(DataRowState.Added, item.RowState)
    End Sub

    Private Shared Function StagingManager(invtImport As TaldarenInventoryDataSetTableAdapters.InvtImportTableAdapter, custImport As TaldarenInventoryDataSetTableAdapters.CustImportTableAdapter, salesCallTran As TaldarenInventoryDataSetTableAdapters.SalesCallTranTableAdapter) As TaldarenInventoryDataSetTableAdapters.TableAdapterManager
        ' Adapters left Nothing are not used, so UpdateAll only touches the three passed in.
        Return New TaldarenInventoryDataSetTableAdapters.TableAdapterManager With {
            .BackupDataSetBeforeUpdate = False, .BillingTableAdapter = Nothing, .HistoryTableAdapter = Nothing,
            .InventoryTableAdapter = Nothing, .ShipToTableAdapter = Nothing,
            .InvtImportTableAdapter = invtImport, .CustImportTableAdapter = custImport, .SalesCallTranTableAdapter = salesCallTran,
            .UpdateOrder = TaldarenInventoryDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}
    End Function

End Class
