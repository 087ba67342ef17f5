''' <summary>
''' The sales-call import screen: staging calls loaded and deleted, imported from
''' ExcelFiles\SalesCallCaltanor.xlsx with the salesman and territory typed on the screen, and saved.
''' </summary>
<Collection("SqlServerStandIn")>
Public Class ImportSalesCallTests
    Implements IDisposable

    ''' <summary>
    ''' Catalog that the screen saves into and that every SqlServerStandIn query here reads: its
    ''' SalesCallTran table holds the staged calls.
    ''' </summary>
    Private Const Staging = "TaldarenInventory"
    ''' <summary>
    ''' Path of the workbook the Import button reads. Only the import test writes it, and Dispose
    ''' removes it after every test.
    ''' </summary>
    Private ReadOnly Workbook As String = TestWorkbook.InExcelFiles("SalesCallCaltanor.xlsx")

    Public Sub New()
        SqlServerStandIn.Fresh()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' File.Delete does not throw for a file that was never written, so tests that skip the
        ' workbook can share this cleanup.
        IO.File.Delete(Workbook)
    End Sub

    <Fact>
    Public Sub ImportUsesTheScreensSalesmanAndTerritoryAndUpdateSourceDataSavesIt()
        ' The sheet has a header row, one full row, one row with only a customer number and A1,
        ' and a last row of END. Only the two data rows are expected in SalesCallTran.
        TestWorkbook.Write(Workbook,
            {"CustNo", "ShipNo", "Posted", "Salesman", "Terr", "Note1", "Note2", "Note3", "A0", "A1"},
            {"ab1", 101, #3/4/2021#, "777", "888", "Called", Nothing, "Back Friday", True, False},
            {"42", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, True},
            {"END"})
        Screens.Drive(Of ImportSalesCall)(
            Sub(screen)
                ' The salesman box opens at 009, and both saved rows carry that instead of the
                ' sheet's 777. The territory typed next, 005, likewise replaces the sheet's 888.
                Assert.Equal("009", screen.m_DefaultSalesMan.Text)
                screen.m_DefaultTerrCode.Text = "005"
                ' AnswerNext clears earlier answers and texts, so each click gets its own Yes
                ' queued just before it.
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.m_CmdImport)
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.CmdSaveAll)
            End Sub)
        Dim rows = SqlServerStandIn.Table(Staging, "SELECT c_keyid, c_custno, c_shipno, c_salesman, c_terrcode, c_warehouse, c_note1, c_note2, c_note3, c_donea0, c_donea1 FROM SalesCallTran ORDER BY c_keyid").Rows.Cast(Of DataRow)
        ' Each stored value is trimmed and joined with "|". The expected values show "ab1"
        ' upper-cased and padded to 000AB1, 101 padded to 000101, a blank ship number stored as
        ' ZNULL, and keys numbered from 0000000001. Warehouse is 001, and a blank A0 is saved as
        ' False.
        Assert.Equal({"0000000001|000AB1|000101|009|005|001|Called||Back Friday|True|False", "0000000002|000042|ZNULL|009|005|001||||False|True"},
                     rows.Select(Function(r) String.Join("|", r.ItemArray.Select(Function(v) Trim(v.ToString())))))
        ' The posted date is compared as a value, since its text form would follow the current
        ' culture.
        Assert.Equal(#3/4/2021#, SqlServerStandIn.Scalar(Staging, "SELECT c_dteposted FROM SalesCallTran WHERE c_keyid = '0000000001'"))
    End Sub

    <Fact>
    Public Sub ImportWithoutTheWorkbookShowsWhyAndLeavesImportOn()
        Screens.Drive(Of ImportSalesCall)(
            Sub(screen)
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.m_CmdImport)
                ' With no workbook on disk, the second prompt names the missing file. The first
                ' prompt is the confirmation answered above.
                Assert.Contains("SalesCallCaltanor.xlsx", Prompts.Shown(1))
                Assert.True(screen.m_CmdImport.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub LoadShowsStagingCallsAndDeleteDropsThemAll()
        ' Two staging rows are inserted directly, without going through the import.
        SqlServerStandIn.Execute(Staging, "INSERT INTO SalesCallTran (c_keyid, c_custno) VALUES ('0000000001', '000001'), ('0000000002', '000002')")
        Screens.Drive(Of ImportSalesCall)(
            Sub(screen)
                Screens.ClickAndWait(screen.m_CmdSourceLoad)
                Assert.Equal(2, screen.SalesCallTranDataGridView.RowCount)
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.m_CmdSourceDelete)
                ' Delete raises exactly one prompt. After it is answered Yes, the count below
                ' shows every loaded row is gone.
                Assert.Equal({"This will Delete All Items marked as Removed... Are you ready to Delete Removed Items From Import Data?"}, Prompts.Shown)
            End Sub)
        Assert.Equal(0, SqlServerStandIn.Scalar(Staging, "SELECT COUNT(*) FROM SalesCallTran"))
    End Sub

End Class
