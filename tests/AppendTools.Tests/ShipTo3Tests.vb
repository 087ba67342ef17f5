''' <summary>
''' The View Zip/Inv screen: customers with a live Billing row become base service rows, missing
''' zip codes of live Billing are built and saved, and a customer's invoices and charges are shown.
''' </summary>
<Collection("SqlServerStandIn")>
Public Class ShipTo3Tests

    <Fact>
    Public Sub MergesCustomersIntoServiceRowsAndBuildsTheirMissingZipcodesAndSavesBoth()
        SqlServerStandIn.Fresh()
        ' Customer 5 has an empty city, so its row is expected with no city and with the 96720 zip
        ' from its Billing row.
        ShipTo2Tests.AddCustomer(5, "", #3/4/2021#)
        ShipTo2Tests.AddBilling("000005", "96720", "Hilo")
        ShipTo2Tests.AddCustomer(6, "Kona", Date.Today)
        ' Customer 7's "Hilo," is expected to become Hilo with zip 96720 from the Zipcode table.
        ' Its Billing zip, 96799-1234, is what the zip code build works from.
        ShipTo2Tests.AddCustomer(7, "Hilo,", #3/4/2021#)
        ShipTo2Tests.AddBilling("000007", "96799-1234", "Kailua")
        SqlServerStandIn.Execute("WelreRioSystem", "INSERT INTO Zipcode (c_zipcode, c_city, c_state) VALUES ('96720', 'Hilo', 'HI')")
        SqlServerStandIn.Execute("WelreRioCustomer", "INSERT INTO ShipTo (c_shipno, c_custno) VALUES ('000050', '000050')")
        ' This customer is deleted between the two Loads below, so the count of 3 (customers 5, 6
        ' and 7) shows that the second Load reads the table anew.
        ShipTo2Tests.AddCustomer(8, "Hilo", Date.Today)
        Screens.Drive(Of ShipTo3)(
            Sub(screen)
                Screens.ClickAndWait(screen.m_CmdSourceLoad)
                SqlServerStandIn.Execute("TeldeTorData", "DELETE FROM Customers WHERE CustomerID = 8")
                Screens.ClickAndWait(screen.m_CmdSourceLoad)
                Assert.Equal("3", screen.m_TotalSourceCnt.Text)
                Screens.ClickAndWait(screen.m_CmdTargetLoad)
                Assert.Equal(1, screen.WelreRioCustomerDataSet.ShipTo.Rows.Count)
                Screens.ClickAndWait(screen.m_CmdMerge)
                Assert.Equal("3", screen.m_NotAdded.Text)
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.CmdSaveAll)
                ' This builds the zip codes missing from the Zipcode table out of live Billing
                ' rows; its save asks its own confirmation.
                Screens.ClickAndWait(screen.m_CmdMergeSource)
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.m_CmdSaveSource)
                Assert.Empty(Prompts.Shown.Skip(1))
                ' Empty clears the source, so the source count falls to 0.
                Screens.ClickAndWait(screen.m_CmdEmpty)
                Assert.Equal("0", screen.m_TotalSourceCnt.Text)
            End Sub)
        ' Here each ship number equals its customer number, c_framer is ZNULL, c_daycnt is 1 and
        ' c_lcdate carries the last service date, 2021-03-04. The rows are read in descending
        ' customer order.
        Assert.Equal({"000050|000050||||||", "000007|000007|001,No Service Setup|Hilo|96720|ZNULL|1|2021-03-04", "000005|000005|001,No Service Setup||96720|ZNULL|1|2021-03-04"},
                     ShipTo2Tests.ShipTo("SELECT c_shipno, c_custno, c_srvcode, c_city, c_zip, c_framer, c_daycnt, substr(c_lcdate, 1, 10) FROM ShipTo ORDER BY c_custno DESC"))
        ' 96799-1234 is expected cut to its first five digits, with Kailua and HI taken from its
        ' Billing row. 96720 already existed, so it is neither repeated nor changed.
        Assert.Equal({"96720|Hilo|HI||", "96799|Kailua|HI|ZNULL|True"},
                     SqlServerStandIn.Table("WelreRioSystem", "SELECT c_zipcode, c_city, c_state, c_county, c_active FROM Zipcode ORDER BY c_zipcode").Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray.Select(Function(v) Trim(v.ToString())))).ToArray())
    End Sub

    <Fact>
    Public Sub ASaveTheDatabaseRefusesShowsItsErrorUnderTheUsualTitleAndLeavesTheLiveRows()
        SqlServerStandIn.Fresh()
        ShipTo2Tests.AddCustomer(7, "Hilo", Date.Today)
        ShipTo2Tests.AddBilling("000007", "96720", "Hilo")
        ' The customer's service row is there from an earlier run, but live ShipTo is not loaded.
        SqlServerStandIn.Execute("WelreRioCustomer", "INSERT INTO ShipTo (c_shipno, c_custno, c_company) VALUES ('000007', '000007', 'Earlier')")
        Screens.Drive(Of ShipTo3)(
            Sub(screen)
                Screens.ClickAndWait(screen.m_CmdSourceLoad)
                Screens.ClickAndWait(screen.m_CmdMerge)
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.CmdSaveAll)
                ' As in the test above, the merged row takes ship number 000007, which the
                ' database already holds, so the save fails. The error is the second prompt and
                ' carries the same caption as the confirmation.
                Assert.Contains("c_shipno", Prompts.Shown(1))
                Assert.Equal(Prompts.Captions(0), Prompts.Captions(1))
            End Sub)
        ' The failed save leaves the earlier row as it was.
        Assert.Equal({"000007|Earlier"}, ShipTo2Tests.ShipTo("SELECT c_shipno, c_company FROM ShipTo"))
    End Sub

    <Fact>
    Public Sub DoubleClickOnACustomersRowShowsItsInvoicesAndTheChargesOfTheFirst()
        SqlServerStandIn.Fresh()
        ShipTo2Tests.AddCustomer(7, "Hilo", Date.Today)
        ShipTo2Tests.AddCustomer(8, "Hilo", Date.Today)
        For Each invoice In {("A100", 7), ("B200", 8), ("B201", 8)}
            SqlServerStandIn.Execute("TeldeTorData", "INSERT INTO InvoicesTbl (Invoice, CustomerID) VALUES (@p0, @p1)", invoice.Item1, invoice.Item2)
            SqlServerStandIn.Execute("TeldeTorData", "INSERT INTO InvChrgsTbl (Invoice, Price) VALUES (@p0, 1)", invoice.Item1)
        Next
        Screens.Drive(Of ShipTo3)(
            Sub(screen)
                ' All three charges are there as soon as the screen opens, before any double-click
                ' narrows them.
                Assert.Equal(3, screen.TeldeTorDataDataSet.InvChrgsTbl.Rows.Count)
                Dim grid = screen.BillingDataGridView
                Screens.ClickAndWait(screen.m_CmdSourceLoad)
                ' A double-click on the second customer's first cell, as the grid receives it.
                Dim cell = grid.GetCellDisplayRectangle(0, 1, False)
                ' The point lies 5 pixels inside that cell, with a click count of 2.
                Dim click As New MouseEventArgs(MouseButtons.Left, 2, cell.X + 5, cell.Y + 5, 0)
                ' The events are raised in the order a real double-click reaches the grid,
                ' mouse-down first.
                Screens.Raise(grid, "OnMouseDown", click)
                Screens.Raise(grid, "OnMouseDoubleClick", click)
                ' The invoices are sorted before comparing, since their order is not pinned. Only
                ' customer 8's two invoices remain, and only the charges of B200, the first of
                ' them.
                Assert.Equal({"B200", "B201"}, screen.TeldeTorDataDataSet.InvoicesTbl.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Invoice"))).OrderBy(Function(s) s).ToArray())
                Assert.Equal({"B200"}, screen.TeldeTorDataDataSet.InvChrgsTbl.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Invoice"))).ToArray())
            End Sub)
    End Sub

End Class
