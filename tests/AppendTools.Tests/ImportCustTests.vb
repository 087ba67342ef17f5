''' <summary>
''' The customer import screen: staging customers loaded, filtered, removed, deleted, imported from
''' ExcelFiles\ImportCust.xlsx and saved; live Billing and ShipTo rows added and saved; the preview.
''' </summary>
<Collection("SqlServerStandIn")>
Public Class ImportCustTests
    Implements IDisposable

    ''' <summary>
    ''' Staging holds the CustImport rows being imported, and Live is the customer database they are
    ''' copied into.
    ''' </summary>
    Private Const Staging = "TaldarenInventory", Live = "EvmeRelCustomer"
    ''' <summary>
    ''' The workbook that the import button reads.
    ''' </summary>
    Private ReadOnly Workbook As String = TestWorkbook.InExcelFiles("ImportCust.xlsx")

    Public Sub New()
        SqlServerStandIn.Fresh()
    End Sub

    ''' <summary>
    ''' The workbook is removed after each test, so one test's file is never read by the next.
    ''' File.Delete does nothing when the file is absent, so tests that write no workbook also end
    ''' without error.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        IO.File.Delete(Workbook)
    End Sub

    Private Shared Sub Stage(custno As String, taxid As String, updcode As String, Optional phone As String = "(937) 555-1234")
        SqlServerStandIn.Execute(Staging, "INSERT INTO CustImport (c_custno, c_company, c_addr1, c_city, c_state, c_zip, c_contact, c_locphone, c_email, c_taxid, c_updcode, c_misc1, c_misc2, c_misc3, c_misc4, c_misc5) VALUES (@p0, 'Acme Framing', '1 Main St', 'Dayton,', 'OH', '45402', 'Ann Lee', @p3, 'ann@acme.com', @p1, @p2, 'ZNULL', 'ZNULL', 'ZNULL', 'ZNULL', 'ZNULL')", custno, taxid, updcode, phone)
    End Sub

    ''' <summary>
    ''' A live customer whose company, Old Customer, shows whether a later update overwrote it.
    ''' </summary>
    Private Shared Sub Customer(custno As String)
        SqlServerStandIn.Execute(Live, "INSERT INTO Billing (c_custno, c_company, c_addr1, c_city, c_misc1, c_misc2, c_misc3, c_misc4) VALUES (@p0, 'Old Customer', '2 Elm St', 'Troy', 'ZNULL', 'ZNULL', 'ZNULL', 'ZNULL')", custno)
    End Sub

    <Fact>
    Public Sub ImportReadsTheWorkbookAndUpdateSourceDataSavesIt()
        ' The account "ab1", line feed, "2" is stored as 000012: the line feed goes, the remove
        ' text AB goes whatever its case, and the 12 left is padded with zeros to six characters.
        ' The nine-digit account is not imported, and nothing after END is read.
        TestWorkbook.Write(Workbook,
            {"AcctNo", "Company", "Addr1", "Addr2", "Addr3", "Addr4", "City", "State", "Zip", "Phone", "Misc", "Contact"},
            {"ab1" & vbLf & "2", "Acme Framing", "1 Main St", "Suite 4", Nothing, Nothing, "Dayton", "oh", "45402", "937-555-1234", "fax 555-9999", "Ann Lee"},
            {"123456789", "Too Long"},
            {"END"},
            {"999"})
        Screens.Drive(Of ImportCust)(
            Sub(screen)
                screen.m_RadioItemRemoveFrom.PerformClick()
                screen.m_AdjustItemNoRemoveTextBox.Text = "AB"
                ' The answer is queued before the click, because the click's handler asks for
                ' confirmation while it runs.
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.m_CmdImport)
                ' A finished import enables Save All.
                Assert.True(screen.CmdSaveAll.Enabled)
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.CmdSaveAll)
            End Sub)
        Dim row = SqlServerStandIn.Table(Staging, "SELECT * FROM CustImport").Rows.Cast(Of DataRow).Single()
        ' Only one row is stored. The empty Addr3 cell becomes ZNULL, "oh" becomes OH000, and the
        ' new row is marked taxid C and updcode N.
        Assert.Equal({"000012", "Acme Framing", "Suite 4", "ZNULL", "OH000", "C", "N"}, From c In {"c_custno", "c_company", "c_addr2", "c_addr3", "c_state", "c_taxid", "c_updcode"} Select Trim(row(c)))
    End Sub

    <Fact>
    Public Sub UpdateSourceDataShowsTheServersRefusal()
        ' 000042 is already staged, and the workbook's 42 pads to the same number, so the save
        ' hits the table's unique key.
        Stage("000042", "C", "Y")
        TestWorkbook.Write(Workbook, {"42", "Second Import"})
        Screens.Drive(Of ImportCust)(
            Sub(screen)
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.m_CmdImport)
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.CmdSaveAll)
                ' The server's refusal text reaches the prompt.
                Assert.Contains("UNIQUE", Prompts.Shown(1))
            End Sub)
        ' The staged row keeps its company, so nothing from the refused save was written.
        Assert.Equal("Acme Framing", Trim(SqlServerStandIn.Scalar(Staging, "SELECT c_company FROM CustImport")))
    End Sub

    <Fact>
    Public Sub ImportWithoutTheWorkbookShowsWhyAndLeavesImportOn()
        Screens.Drive(Of ImportCust)(
            Sub(screen)
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.m_CmdImport)
                Assert.Contains("ImportCust.xlsx", Prompts.Shown(1))
                Assert.True(screen.m_CmdImport.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub LoadShowsStagingCustomersThroughTheFourFilters()
        ' 000003 is marked removed, and 000002 is already updated.
        Stage("000001", "C", "N") : Stage("000002", "C", "Y") : Stage("000003", "R", "N")
        Screens.Drive(Of ImportCust)(
            Sub(screen)
                Screens.ClickAndWait(screen.m_CmdSourceLoad)
                ' The default view hides the removed row, leaving 2.
                Assert.Equal(2, screen.CustImportBindingSource.Count)
                screen.m_RadioUpdated.PerformClick()
                ' Updated shows the updcode Y row, and Not Updated starts with 000001.
                Assert.Equal("000002", screen.CustImportBindingSource(0)("c_custno"))
                screen.m_RadioNotUpdated.PerformClick()
                Assert.Equal("000001", screen.CustImportBindingSource(0)("c_custno"))
                screen.m_RadioAllSource.PerformClick()
                ' All shows every row, including the removed one.
                Assert.Equal(3, screen.CustImportBindingSource.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub RemoveMarksEveryRowAndDeleteDropsTheMarkedOnes()
        Stage("000001", "C", "N") : Stage("000002", "C", "Y")
        Screens.Drive(Of ImportCust)(
            Sub(screen)
                Screens.ClickAndWait(screen.m_CmdSourceLoad)
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.m_CmdSourceRemove)
                Assert.StartsWith("This will Remove", Prompts.Shown(0))
                ' Remove writes R into every row in the database straight away, before any save.
                Assert.Equal(2, SqlServerStandIn.Scalar(Staging, "SELECT COUNT(*) FROM CustImport WHERE c_taxid = 'R'"))
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.m_CmdSourceDelete)
                Assert.StartsWith("This will Delete", Prompts.Shown(0))
            End Sub)
        ' Delete then removes every row marked R.
        Assert.Equal(0, SqlServerStandIn.Scalar(Staging, "SELECT COUNT(*) FROM CustImport"))
    End Sub

    <Fact>
    Public Sub DeleteDropsTheMarkedRowsAndKeepsOneWithoutTaxId()
        ' 000002 has no taxid at all.
        Stage("000001", "R", "N") : Stage("000002", Nothing, "N")
        Screens.Drive(Of ImportCust)(
            Sub(screen)
                Screens.ClickAndWait(screen.m_CmdSourceLoad)
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.m_CmdSourceDelete)
            End Sub)
        ' Only the R row is deleted, and a null taxid is not treated as R.
        Assert.Equal("000002", SqlServerStandIn.Scalar(Staging, "SELECT c_custno FROM CustImport ORDER BY c_custno"))
    End Sub

    <Fact>
    Public Sub UpdateAddsStagingCustomersMissingFromLiveBilling()
        ' 000001 already exists in live, so only 000002 is missing. It is staged with phone "1
        ' (937) 555-1234".
        Customer("000001")
        Stage("000001", "C", "N") : Stage("000002", "C", "N", "1 (937) 555-1234")
        Screens.Drive(Of ImportCust)(
            Sub(screen)
                Screens.ClickAndWait(screen.m_CmdSourceLoad)
                ' Ticking the checkbox enables the update button.
                Screens.Raise(screen.m_CheckBoxDescrip, "OnClick", EventArgs.Empty)
                Assert.True(screen.m_CmdUpdateInvt.Enabled)
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.m_CmdUpdateInvt)
            End Sub)
        Dim added = SqlServerStandIn.Table(Live, "SELECT * FROM Billing WHERE c_custno = '000002'").Rows(0)
        ' For the added customer, c_selname joins the number and the company, the comma after
        ' Dayton is gone, and the leading 1 and the brackets are dropped from the phone. The terms
        ' are 001,Net 30 Days, and the contact becomes the mail name.
        Assert.Equal({"000002,Acme Framing", "Dayton", "937-555-1234", "001,Net 30 Days", "Ann Lee"}, From c In {"c_selname", "c_city", "c_locphone", "c_terms", "c_mailname"} Select Trim(added(c)))
        ' An existing live customer is left as it was.
        Assert.Equal("Old Customer", Trim(SqlServerStandIn.Scalar(Live, "SELECT c_company FROM Billing WHERE c_custno = '000001'")))
        ' Only the added customer is marked Y, while 000001 stays N.
        Assert.Equal({"N", "Y"}, From r In SqlServerStandIn.Table(Staging, "SELECT c_updcode FROM CustImport ORDER BY c_custno").Rows.Cast(Of DataRow) Select CStr(r(0)))
    End Sub

    <Fact>
    Public Sub UpdateSkipsStagingRowsWithoutTaxIdOrUpdCodeAndAddsOneWithoutMiscAsZNULL()
        ' 000002 lacks a taxid and 000003 lacks an updcode. c_misc2 is then cleared on every
        ' staged row.
        Stage("000001", "C", "N") : Stage("000002", Nothing, "N") : Stage("000003", "C", Nothing)
        SqlServerStandIn.Execute(Staging, "UPDATE CustImport SET c_misc2 = NULL")
        Screens.Drive(Of ImportCust)(
            Sub(screen)
                Screens.ClickAndWait(screen.m_CmdSourceLoad)
                Screens.Raise(screen.m_CheckBoxDescrip, "OnClick", EventArgs.Empty)
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.m_CmdUpdateInvt)
            End Sub)
        ' Only 000001 is added, and its null c_misc2 is written as ZNULL.
        Assert.Equal({"000001|ZNULL"}, From r In SqlServerStandIn.Table(Live, "SELECT c_custno, c_misc2 FROM Billing").Rows.Cast(Of DataRow) Select Trim(r(0)) & "|" & Trim(r(1)))
    End Sub

    <Fact>
    Public Sub ShipToAddsASiteForEachCustomerWithoutOne()
        ' 000002 already has site 000900, and 000003 has a null c_misc1.
        Customer("000001") : Customer("000002") : Customer("000003")
        SqlServerStandIn.Execute(Live, "UPDATE Billing SET c_misc1 = NULL WHERE c_custno = '000003'")
        SqlServerStandIn.Execute(Live, "INSERT INTO ShipTo (c_shipno, c_custno) VALUES ('000900', '000002')")
        Screens.Drive(Of ImportCust)(
            Sub(screen)
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.m_CmdUpdateShipTo)
                ' Two sites are added, for 000001 and 000003 but not for 000002.
                Assert.Equal("2", screen.m_TotShipToCnt.Text)
            End Sub)
        Assert.Equal(3, SqlServerStandIn.Scalar(Live, "SELECT COUNT(*) FROM ShipTo"))
        Dim sites = SqlServerStandIn.Table(Live, "SELECT c_shipno, c_custno, c_selname, c_misc1, c_misc5 FROM ShipTo WHERE c_shipno <> '000900' ORDER BY c_shipno").Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray.Select(Function(v) Trim(v))))
        ' New site numbers run from 000101 in customer order, and each c_selname joins the site
        ' number with the customer's company. c_misc1 is ZNULL even where the customer's was null,
        ' and c_misc5 is 001,Main Host Office.
        Assert.Equal({"000101|000001|000101,Old Customer|ZNULL|001,Main Host Office", "000102|000003|000102,Old Customer|ZNULL|001,Main Host Office"}, sites)
    End Sub

    <Fact>
    Public Sub UpdateShipToSavesTheLiveTables()
        Customer("000001")
        SqlServerStandIn.Execute(Live, "INSERT INTO ShipTo (c_shipno, c_custno) VALUES ('000101', '000001')")
        Screens.Drive(Of ImportCust)(
            Sub(screen)
                ' The seeded rows are already in the screen's live dataset, so they are edited
                ' there directly, and the save must write both tables.
                screen.EvmeRelCustomerDataSet.ShipTo(0).c_company = "New Site"
                screen.EvmeRelCustomerDataSet.Billing(0).c_company = "New Name"
                Screens.ClickAndWait(screen.m_CmdUpdShipToSave)
            End Sub)
        Assert.Equal("New Site", Trim(SqlServerStandIn.Scalar(Live, "SELECT c_company FROM ShipTo")))
        Assert.Equal("New Name", Trim(SqlServerStandIn.Scalar(Live, "SELECT c_company FROM Billing")))
    End Sub

    <Fact>
    Public Sub PreviewLiveDataOpensTheViewWithinTheMemoryLimitAndItsLoadShowsLiveCustomers()
        Customer("000001") : Customer("000002")
        SqlServerStandIn.Execute(Live, "INSERT INTO ShipTo (c_shipno, c_custno) VALUES ('000101', '000001')")
        Dim opened = 0, billing = -1, sites = -1
        ' The global limit is kept here and put back in Finally, so later tests see it unchanged.
        Dim limit = v_MemUsagePrecentLimit
        Try
            Screens.Drive(Of ImportCust)(
                Sub(screen)
                    ' The timer polls every 50 ms for a visible preview. It is started before each
                    ' click, so its ticks can reach the view while the click is still being
                    ' handled.
                    Using viewer As New Timer With {.Interval = 50}
                        AddHandler viewer.Tick,
                            Sub()
                                Dim view = Application.OpenForms.OfType(Of ImportCustView).FirstOrDefault()
                                If view Is Nothing OrElse Not view.Visible Then Return
                                ' The timer is stopped first, so a later tick cannot act on the
                                ' same view twice.
                                viewer.Stop()
                                opened += 1
                                Screens.ClickAndWait(view.m_CmdSourceLoad)
                                billing = view.BillingDataGridView.RowCount
                                sites = view.ShipToDataGridView.RowCount
                                view.Close()
                            End Sub
                        ' The loop variable is the global limit itself, so the link is clicked
                        ' once with 0 and once with 100. As opened = 1 shows, only one of the two
                        ' clicks opens the view.
                        For Each v_MemUsagePrecentLimit In {0, 100}
                            viewer.Start()
                            Screens.Raise(screen.m_LinkRebuildKeyID, "OnClick", EventArgs.Empty)
                        Next
                    End Using
                End Sub)
        Finally
            v_MemUsagePrecentLimit = limit
        End Try
        ' The one opening loaded both live customers and the one site.
        Assert.Equal(1, opened)
        Assert.Equal(2, billing)
        Assert.Equal(1, sites)
    End Sub

End Class
