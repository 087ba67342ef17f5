''' <summary>
''' What the merge screens rest on: Billing and ShipTo of the source (Customer) and live
''' (WelreRioCustomer) databases filled and saved by their managers, the live customer found by
''' number, the zip codes, and the legacy invoice lookups; adapters and managers are set up as the
''' forms' designers do.
''' </summary>
Public Class CustomerDataSetTests

    ''' <summary>
    ''' Builds the source (Customer) dataset, its Billing and ShipTo adapters and the manager that
    ''' saves them. The ByRef parameters hand the dataset and adapters back, so a test can fill each
    ''' table itself and still save both tables through one UpdateAll. ClearBeforeFill makes a
    ''' second Fill replace the table's rows instead of adding to them. InsertUpdateDelete makes the
    ''' manager run every table's inserts before any updates or deletes.
    ''' </summary>
    Private Shared Function SourceManager(ByRef dataSet As CustomerDataSet, ByRef billing As CustomerDataSetTableAdapters.BillingTableAdapter, ByRef shipTo As CustomerDataSetTableAdapters.ShipToTableAdapter) As CustomerDataSetTableAdapters.TableAdapterManager
        dataSet = New CustomerDataSet
        billing = New CustomerDataSetTableAdapters.BillingTableAdapter With {.ClearBeforeFill = True}
        shipTo = New CustomerDataSetTableAdapters.ShipToTableAdapter With {.ClearBeforeFill = True}
        Return New CustomerDataSetTableAdapters.TableAdapterManager With {.BackupDataSetBeforeUpdate = False, .BillingTableAdapter = billing, .ShipToTableAdapter = shipTo,
            .UpdateOrder = CustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}
    End Function

    ''' <summary>
    ''' The same setup for the live (WelreRioCustomer) dataset, so both sides of a merge are filled
    ''' and saved the same way.
    ''' </summary>
    Private Shared Function LiveManager(ByRef dataSet As WelreRioCustomerDataSet, ByRef billing As WelreRioCustomerDataSetTableAdapters.BillingTableAdapter, ByRef shipTo As WelreRioCustomerDataSetTableAdapters.ShipToTableAdapter) As WelreRioCustomerDataSetTableAdapters.TableAdapterManager
        dataSet = New WelreRioCustomerDataSet
        billing = New WelreRioCustomerDataSetTableAdapters.BillingTableAdapter With {.ClearBeforeFill = True}
        shipTo = New WelreRioCustomerDataSetTableAdapters.ShipToTableAdapter With {.ClearBeforeFill = True}
        Return New WelreRioCustomerDataSetTableAdapters.TableAdapterManager With {.BackupDataSetBeforeUpdate = False, .BillingTableAdapter = billing, .ShipToTableAdapter = shipTo,
            .UpdateOrder = WelreRioCustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}
    End Function

    ''' <summary>As Billing.vb and Service.Commands.vb: the first source row's values copied by position into a new target row.</summary>
    Private Shared Sub CopyFirstRow(source As DataTable, target As DataTable)
        ' Column j of the source goes into column j of the target, so both tables must list the
        ' same columns in the same order with compatible types. A source with no rows fails at
        ' Rows(0). The new row is Added, so the target's next save inserts it.
        Dim rowBuffer = target.NewRow()
        For j = 0 To source.Columns.Count - 1
            rowBuffer(j) = source.Rows(0)(j)
        Next
        target.Rows.Add(rowBuffer)
    End Sub

    ''' <summary>
    ''' Each row becomes its trimmed values joined by "|", so the padding of fixed-width columns
    ''' doesn't matter and a null reads as an empty field: 000007, New Name and a null c_misc1 give
    ''' "000007|New Name|".
    ''' </summary>
    Private Shared Function Rows(catalog As String, sql As String) As String()
        Return SqlServerStandIn.Table(catalog, sql).Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r.ItemArray.Select(Function(v) Trim(v.ToString())))).ToArray()
    End Function

    <Fact>
    Public Sub SourceRowsCopiedByPositionAreSavedInTheLiveDatabaseAndTheSourceKeepsItsOwn()
        ' Fresh runs first, so the counts and row lists asserted below rest only on the rows
        ' inserted here: one source customer 000121 with one site, and one live customer 000007.
        SqlServerStandIn.Fresh()
        SqlServerStandIn.Execute("Customer", "INSERT INTO Billing (c_custno, c_warehouse, c_company, c_balance) VALUES (@p0, @p1, @p2, @p3)", "000121", "001", "Acme", 12.5D)
        SqlServerStandIn.Execute("Customer", "INSERT INTO ShipTo (c_shipno, c_custno, c_city, c_miscval1, c_month12, c_postcnt) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)", "000121", "000121", "Reno", 2.25D, True, 3)
        SqlServerStandIn.Execute("WelreRioCustomer", "INSERT INTO Billing (c_custno, c_company) VALUES (@p0, @p1)", "000007", "Old Name")
        Dim source As CustomerDataSet = Nothing, sourceBilling As CustomerDataSetTableAdapters.BillingTableAdapter = Nothing, sourceShipTo As CustomerDataSetTableAdapters.ShipToTableAdapter = Nothing
        Dim live As WelreRioCustomerDataSet = Nothing, liveBilling As WelreRioCustomerDataSetTableAdapters.BillingTableAdapter = Nothing, liveShipTo As WelreRioCustomerDataSetTableAdapters.ShipToTableAdapter = Nothing
        Dim sourceManager = CustomerDataSetTests.SourceManager(source, sourceBilling, sourceShipTo)
        Dim liveManager = CustomerDataSetTests.LiveManager(live, liveBilling, liveShipTo)

        ' All four tables are filled before the copy, because CopyFirstRow reads source Rows(0)
        ' and Rows.Find below needs 000007 already in live.Billing.
        sourceBilling.Fill(source.Billing)
        sourceShipTo.Fill(source.ShipTo)
        liveBilling.Fill(live.Billing)
        liveShipTo.Fill(live.ShipTo)
        ' The source rows copied into the live tables, a live row edited and the source row marked
        ' (UpdBilling.vb).
        CopyFirstRow(source.Billing, live.Billing)
        CopyFirstRow(source.ShipTo, live.ShipTo)
        ' Find goes by the Billing table's primary key, and the edit leaves 000007 Modified.
        live.Billing.Rows.Find("000007")("c_company") = "New Name"
        ' This runs after the copy, so MERGED lands only in the source row. The live copy keeps
        ' the null c_misc1 it had at copy time, as the first assert below shows.
        CType(source.Billing.Rows(0), CustomerDataSet.BillingRow).c_misc1 = "MERGED"
        ' Three changes: the two copied rows are inserted and 000007 is updated. The source save
        ' counts 1, the MERGED edit, because its ShipTo row was not touched.
        Assert.Equal(3, liveManager.UpdateAll(live))
        Assert.Equal(1, sourceManager.UpdateAll(source))

        Assert.Equal({"000007|New Name|", "000121|Acme|"}, Rows("WelreRioCustomer", "SELECT c_custno, c_company, c_misc1 FROM Billing ORDER BY c_custno"))
        Assert.Equal({"000121|000121|Reno|2.25|True|3"}, Rows("WelreRioCustomer", "SELECT c_shipno, c_custno, c_city, c_miscval1, c_month12, c_postcnt FROM ShipTo"))
        Assert.Equal({"000121|001|Acme|MERGED"}, Rows("Customer", "SELECT c_custno, c_warehouse, c_company, c_misc1 FROM Billing"))
        ' The source still holds its one site, so copying adds rows to live and takes none away
        ' from the source.
        Assert.Equal(1, SqlServerStandIn.Scalar("Customer", "SELECT COUNT(*) FROM ShipTo"))
        ' The table is refilled from the database, so the balance checked is the saved one,
        ' carried over by position from the source row, and not the value still in memory.
        liveBilling.Fill(live.Billing)
        Assert.Equal(12.5D, CDec(live.Billing.Rows.Find("000121")("c_balance")))
    End Sub

    <Fact>
    Public Sub AShipToRowTheDatabaseRefusesTakesTheBillingRowsOfTheSameSaveBack()
        ' The live ShipTo already holds site 000050 in the database, but the dataset is never
        ' filled. The duplicate is therefore met only when the insert reaches the server.
        SqlServerStandIn.Fresh()
        SqlServerStandIn.Execute("WelreRioCustomer", "INSERT INTO ShipTo (c_shipno, c_custno) VALUES (@p0, @p1)", "000050", "000050")
        Dim live As WelreRioCustomerDataSet = Nothing, liveBilling As WelreRioCustomerDataSetTableAdapters.BillingTableAdapter = Nothing, liveShipTo As WelreRioCustomerDataSetTableAdapters.ShipToTableAdapter = Nothing
        Dim manager = LiveManager(live, liveBilling, liveShipTo)
        ' Values go in by column position: the Billing row gets only its first column, and the
        ' ShipTo row gets its first two.
        live.Billing.Rows.Add("000050")
        live.ShipTo.Rows.Add("000050", "000050")

        ' The refused ShipTo insert aborts UpdateAll with the server's exception.
        Assert.Throws(Of SqlClient.SqlException)(Function() manager.UpdateAll(live))
        ' Billing started empty and stays empty, so the Billing insert of the same UpdateAll was
        ' rolled back with it.
        Assert.Equal(0, SqlServerStandIn.Scalar("WelreRioCustomer", "SELECT COUNT(*) FROM Billing"))
        ' The Billing row is left Added, so after the site is corrected another UpdateAll would
        ' insert it again.
        Assert.Equal(DataRowState.Added, live.Billing.Rows(0).RowState)
    End Sub

    <Fact>
    Public Sub LiveBillingIsFilledWithTheOneCustomerAsked()
        SqlServerStandIn.Fresh()
        For Each custNo In {"000121", "001234"}
            SqlServerStandIn.Execute("WelreRioCustomer", "INSERT INTO Billing (c_custno, c_zip, c_city, c_state) VALUES (@p0, @p1, @p2, @p3)", custNo, "89501", "Reno", "NV")
        Next
        Dim live As New WelreRioCustomerDataSet
        Dim BillingTableAdapterLive As New WelreRioCustomerDataSetTableAdapters.BillingTableAdapter With {.ClearBeforeFill = True}
        ' Fill loads both customers first. With ClearBeforeFill, the FillByCustNo below replaces
        ' them, and its return of 1 is the number of rows it read.
        BillingTableAdapterLive.Fill(live.Billing)

        Assert.Equal(1, BillingTableAdapterLive.FillByCustNo(live.Billing, "001234"))
        ' Read late-bound as ShipTo2.Merge.vb does.
        Dim row As Object = live.Billing.Rows.Cast(Of DataRow).Single()
        Assert.Equal({"001234", "89501", "Reno", "NV"}, New String() {row.c_custno, Trim(row.c_zip), Trim(row.c_city), Trim(row.c_state)})
    End Sub

    <Fact>
    Public Sub ZipcodesAddedAreSavedAndFilledBack()
        SqlServerStandIn.Fresh()
        Dim WelreRioSystemDataSet As New WelreRioSystemDataSet
        Dim ZipcodeTableAdapter As New WelreRioSystemDataSetTableAdapters.ZipcodeTableAdapter With {.ClearBeforeFill = True}
        Dim TableAdapterManagerSys As New WelreRioSystemDataSetTableAdapters.TableAdapterManager With {.BackupDataSetBeforeUpdate = False, .ZipcodeTableAdapter = ZipcodeTableAdapter,
            .UpdateOrder = WelreRioSystemDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}
        ' The table is filled first, as the form does, so the manager saves a table that is empty
        ' except for the one row added below.
        ZipcodeTableAdapter.Fill(WelreRioSystemDataSet.Zipcode)
        ' The row as Billing2.Loader.vb writes it.
        Dim row = WelreRioSystemDataSet.Zipcode.NewRow
        row("c_zipcode") = "89501" : row("c_city") = "Reno" : row("c_county") = "ZNULL" : row("c_state") = "NV" : row("c_active") = True
        row("c_terrcode") = "ZNU" : row("c_taxcode") = "ZNU" : row("c_dteupdated") = #3/4/2021 1:05:06 PM# : row("c_subcity") = "ZNULL"
        WelreRioSystemDataSet.Zipcode.Rows.Add(row)
        ' One change: the added row is inserted.
        Assert.Equal(1, TableAdapterManagerSys.UpdateAll(WelreRioSystemDataSet))

        ' A new dataset is used, so the row checked is the one read back from the database and not
        ' the one added above.
        Dim again As New WelreRioSystemDataSet
        ZipcodeTableAdapter.Fill(again.Zipcode)
        ' Values are compared by position, so their order must match the Zipcode table's column
        ' order. Strings are trimmed of padding, while the Boolean and the date are compared as
        ' typed, the date down to the second.
        Assert.Equal(New Object() {"89501", "Reno", "ZNULL", "NV", True, "ZNU", "ZNU", #3/4/2021 1:05:06 PM#, "ZNULL"},
                     again.Zipcode.Rows(0).ItemArray.Select(Function(v) If(TypeOf v Is String, Trim(v), v)).ToArray())
    End Sub

    <Fact>
    Public Sub InvoicesAreFoundByCustomerIdAsNumberOrTextAndChargesByInvoice()
        SqlServerStandIn.Fresh()
        ' Customer 7 gets invoice A100 and customer 8 gets A200 and A201. Each invoice gets one
        ' charge of 2 units of service 5 at 19.95.
        For Each invoice In {("A100", 7), ("A200", 8), ("A201", 8)}
            SqlServerStandIn.Execute("TeldeTorData", "INSERT INTO InvoicesTbl (Invoice, CustomerID, InvDate) VALUES (@p0, @p1, @p2)", invoice.Item1, invoice.Item2, #1/2/2020#)
            SqlServerStandIn.Execute("TeldeTorData", "INSERT INTO InvChrgsTbl (Invoice, Units, ServiceID, Price) VALUES (@p0, @p1, @p2, @p3)", invoice.Item1, 2, 5, 19.95D)
        Next
        Dim TeldeTorDataDataSet As New TeldeTorDataDataSet
        Dim InvoicesTblTableAdapter As New TeldeTorDataDataSetTableAdapters.InvoicesTblTableAdapter With {.ClearBeforeFill = True}
        Dim InvChrgsTblTableAdapter As New TeldeTorDataDataSetTableAdapters.InvChrgsTblTableAdapter With {.ClearBeforeFill = True}
        ' The lambda re-reads the table on each call and sorts the invoices, so the order in which
        ' the database returns rows doesn't matter.
        Dim invoices = Function() TeldeTorDataDataSet.InvoicesTbl.Rows.Cast(Of DataRow).Select(Function(r) Trim(r("Invoice"))).OrderBy(Function(s) s).ToArray()

        ' ShipTo3.vb passes the Customers row's CustomerID, and the trimmed text of CustomerIDTextBox.
        InvoicesTblTableAdapter.FillByCustNo(TeldeTorDataDataSet.InvoicesTbl, 7)
        Assert.Equal({"A100"}, invoices())
        Dim custNo As String = Trim(" 8 ")
        ' ClearBeforeFill drops A100 from the first fill, so only customer 8's two invoices
        ' remain. The number 7 and the text "8" both select by customer.
        InvoicesTblTableAdapter.FillByCustNo(TeldeTorDataDataSet.InvoicesTbl, custNo)
        Assert.Equal({"A200", "A201"}, invoices())

        Assert.Equal(1, InvChrgsTblTableAdapter.FillByInvNo(TeldeTorDataDataSet.InvChrgsTbl, "A201"))
        ' The first column is skipped, and the remaining ones must be Invoice, Units, ServiceID
        ' and Price in that order.
        Assert.Equal(New Object() {"A201", 2, 5, 19.95D}, TeldeTorDataDataSet.InvChrgsTbl.Rows(0).ItemArray.Skip(1).ToArray())
    End Sub

End Class
