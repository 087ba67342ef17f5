''' <summary>
''' The inventory import screen: staging items loaded, filtered, removed, deleted, imported from
''' ExcelFiles\Import.xlsx and saved, re-set and re-keyed; the live inventory updated item by item
''' in one warehouse or in every warehouse, with and without adding missing items.
''' </summary>
<Collection("SqlServerStandIn")>
Public Class ImportExCelTests
    Implements IDisposable

    ''' <summary>
    ''' Staging holds the InvtImport rows, and Live holds the Inventory they update.
    ''' </summary>
    Private Const Staging = "TaldarenInventory", Live = "EvmeRelInventory"
    Private ReadOnly Workbook As String = TestWorkbook.InExcelFiles("Import.xlsx")

    Public Sub New()
        SqlServerStandIn.Fresh()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        IO.File.Delete(Workbook)
    End Sub

    ''' <summary>
    ''' Left-pads the prefix and item number with zeros to 30 characters. Key("1", "AB12") gives 25
    ''' zeros followed by 1AB12, and Key("", "AB12") gives 26 zeros followed by AB12.
    ''' </summary>
    Private Shared Function Key(prefix As String, itemno As String) As String
        Return (New String("0"c, 30) & prefix & itemno).Substring(prefix.Length + itemno.Length)
    End Function

    ' A staged item as Import leaves it: a Metal moulding, cost 12.50, 7 on hand, width 1-5/16.
    Private Shared Sub Stage(itemno As String, Optional updcode As String = "N", Optional spare1 As String = "C", Optional keyid As String = Nothing)
        ' With no column list, the values must follow InvtImport's column order. @p0 is the key,
        ' @p1 the item number, @p2 the updcode, and @p3 c_spare1, where R marks the row removed.
        SqlServerStandIn.Execute(Staging, "INSERT INTO InvtImport VALUES (@p0, @p1, 'Oak Frame', 12.5, 2, 0, 0, 0, 0, 0, 0, 0, 0, '1-1/2', 'ZNULL', '1/4', @p2, @p3, '1-5/16', 'Moulding', 'Brown', 0, 7, 0, 'Metal', 'V1', 'VP9', 'aBlank')", If(keyid, Key("1", itemno)), itemno, updcode, spare1)
    End Sub

    ''' <summary>
    ''' A live item with description Old, cost 1 and none on hand, so the fields an update leaves
    ''' alone are easy to spot.
    ''' </summary>
    Private Shared Sub LiveItem(keyid As String, warehouse As String, itemno As String)
        SqlServerStandIn.Execute(Live, "INSERT INTO Inventory (c_keyid, c_warehouse, c_itemno, c_descrip, c_cost, c_onhand) VALUES (@p0, @p1, @p2, 'Old', 1, 0)", keyid, warehouse, itemno)
    End Sub

    ''' <summary>
    ''' SHIPPING01 rows are left out. Each remaining row becomes its trimmed values joined by "|" in
    ''' key order, with a null read as an empty field.
    ''' </summary>
    Private Shared Function LiveRows() As String()
        Return (From r In SqlServerStandIn.Table(Live, "SELECT c_keyid, c_warehouse, c_descrip, c_cost, c_onhand, c_catalog, c_iwidth, c_uom FROM Inventory WHERE c_itemno <> 'SHIPPING01' ORDER BY c_keyid").Rows.Cast(Of DataRow)
                Select String.Join("|", r.ItemArray.Select(Function(v) Trim(If(IsDBNull(v), "", v.ToString()))))).ToArray()
    End Function

    ''' <summary>
    ''' The answers are queued before the click because the checkbox handler may prompt, and passing
    ''' no answers is allowed.
    ''' </summary>
    Private Shared Sub Tick(box As CheckBox, ParamArray answers() As DialogResult)
        Prompts.AnswerNext(answers)
        Screens.Raise(box, "OnClick", EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub ImportWithAddNewItemReadsTheWorkbookAndUpdateSourceDataSavesIt()
        ' " ab-12/x " is stored as AB-12X: trimmed, uppercased, with the slash removed. The
        ' 16-character item is not imported, and nothing after END is read.
        TestWorkbook.Write(Workbook,
            {"ItemNo", "Descrip", "Cost", "Chop"},
            {" ab-12/x ", "oak frame", "12.5", 10, 11, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 1.5, Nothing, 0.25, 0.75, "mats", Nothing, Nothing, 7, Nothing, Nothing, "v1"},
            {"ABCDEFGHIJKLMNOP", "Too Long"},
            {"END"},
            {"ZZ99"})
        Screens.Drive(Of ImportExCel)(
            Sub(screen)
                ' Ticking Add New Item asks for confirmation, which is answered Yes.
                Tick(screen.m_CheckBoxAdd, DialogResult.Yes)
                ' Two answers are queued: the import's confirmation and the proper-case question,
                ' whose text is asserted next.
                Prompts.AnswerNext(DialogResult.Yes, DialogResult.Yes)
                Screens.ClickAndWait(screen.m_CmdImport)
                Assert.Equal("Convert To Proper Case?", Prompts.Shown(1))
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.CmdSaveAll)
            End Sub)
        Dim row = SqlServerStandIn.Table(Staging, "SELECT * FROM InvtImport").Rows.Cast(Of DataRow).Single()
        ' The key is built from AB-12X, and 12.5 becomes 12.5000. The 1.5, 0.25 and 0.75 cells
        ' become 1-1/2, 0-1/4 and 3/4, the empty cell among them becomes ZNULL, and mats and v1
        ' come out as Mats and V1.
        Assert.Equal({Key("1", "AB-12X"), "AB-12X", "Oak Frame", "12.5000", "10.00", "11.00", "1-1/2", "ZNULL", "0-1/4", "3/4", "Mats", "7.00", "V1", "N", "C"},
                     From c In {"c_keyid", "c_itemno", "c_descrip", "c_cost", "c_price1", "c_price2", "c_mcwidth", "c_mcheight", "c_mcrabbet", "c_iwidth", "c_itemtype", "c_onhand", "c_vendno", "c_updcode", "c_spare1"} Select Trim(row(c).ToString()))
    End Sub

    <Fact>
    Public Sub ImportCutsAnItemNumberShorterThanTheRemoveTextToTheInsertTextInBothModes()
        TestWorkbook.Write(Workbook, {"AB1", "Short"}, {"XYZ123", "Long"})
        ' Each pass drives a new screen on the same workbook, once in insert mode and once in
        ' remove mode.
        For Each insert In {True, False}
            Screens.Drive(Of ImportExCel)(
                Sub(screen)
                    If insert Then screen.m_RadioItemInsert.PerformClick() Else screen.m_RadioItemRemoveFrom.PerformClick()
                    screen.m_AdjustItemNoRemoveTextBox.Text = "XYZ1"
                    screen.m_AdjustItemNoInsertTextBox.Text = "Q"
                    Prompts.AnswerNext(DialogResult.Yes)
                    Screens.ClickAndWait(screen.m_CmdImport)
                    ' XYZ123 loses XYZ1 and gains Q, giving Q23. AB1, shorter than XYZ1, is cut
                    ' down to Q alone. Both modes give the same result.
                    Assert.Equal({"Q", "Q23"}, From r As DataRow In screen.TaldarenInventoryDataSet.InvtImport.Rows Select Trim(r("c_itemno")))
                End Sub)
        Next
    End Sub

    <Fact>
    Public Sub ImportWithoutTheWorkbookShowsWhyAndLeavesImportOn()
        Screens.Drive(Of ImportExCel)(
            Sub(screen)
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.m_CmdImport)
                ' The prompt names the absent workbook, and Import stays enabled.
                Assert.Contains("Import.xlsx", Prompts.Shown(1))
                Assert.True(screen.m_CmdImport.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub LoadShowsStagingItemsThroughTheFourFilters()
        ' AB2 is already updated, and AB3 has c_spare1 R, so it is hidden by default.
        Stage("AB1") : Stage("AB2", "Y") : Stage("AB3", "N", "R")
        Screens.Drive(Of ImportExCel)(
            Sub(screen)
                Screens.ClickAndWait(screen.m_CmdSourceLoad)
                Assert.Equal(2, screen.InvtImportBindingSource.Count)
                screen.m_RadioUpdated.PerformClick()
                Assert.Equal("AB2", Trim(screen.InvtImportBindingSource(0)("c_itemno")))
                screen.m_RadioNotUpdated.PerformClick()
                Assert.Equal("AB1", Trim(screen.InvtImportBindingSource(0)("c_itemno")))
                screen.m_RadioAllSource.PerformClick()
                Assert.Equal(3, screen.InvtImportBindingSource.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub RemoveMarksEveryRowAndDeleteDropsTheMarkedOnes()
        Stage("AB1") : Stage("AB2", "Y")
        Screens.Drive(Of ImportExCel)(
            Sub(screen)
                Screens.ClickAndWait(screen.m_CmdSourceLoad)
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.m_CmdSourceRemove)
                Assert.StartsWith("This will Remove", Prompts.Shown(0))
                ' Remove writes R into c_spare1 on every row at once.
                Assert.Equal(2, SqlServerStandIn.Scalar(Staging, "SELECT COUNT(*) FROM InvtImport WHERE c_spare1 = 'R'"))
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.m_CmdSourceDelete)
                Assert.StartsWith("This will Delete", Prompts.Shown(0))
            End Sub)
        Assert.Equal(0, SqlServerStandIn.Scalar(Staging, "SELECT COUNT(*) FROM InvtImport"))
    End Sub

    <Fact>
    Public Sub UpdateWritesTheTickedFieldsToTheLiveItem()
        Stage("AB12")
        ' The live item carries the same key as the staged one, in warehouse 001.
        LiveItem(Key("1", "AB12"), "001", "AB12")
        Screens.Drive(Of ImportExCel)(
            Sub(screen)
                Screens.ClickAndWait(screen.m_CmdSourceLoad)
                ' Ticking any field enables the update button.
                Tick(screen.m_CheckBoxOnHand)
                Assert.True(screen.m_CmdUpdateInvt.Enabled)
                Tick(screen.m_CheckBoxCost)
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.m_CmdUpdateInvt)
            End Sub)
        ' Only the ticked cost and on-hand fields are written. The description stays Old, the
        ' untouched columns stay empty, and the staged item is then marked Y.
        Assert.Equal({Key("1", "AB12") & "|001|Old|12.5000|7.00|||"}, LiveRows())
        Assert.Equal("Y", SqlServerStandIn.Scalar(Staging, "SELECT c_updcode FROM InvtImport"))
    End Sub

    <Fact>
    Public Sub UpdateWithAddNewItemAddsAMissingItemInWarehouse001()
        ' No live item exists, so only Add New Item can create it.
        Stage("CD34")
        Screens.Drive(Of ImportExCel)(
            Sub(screen)
                Screens.ClickAndWait(screen.m_CmdSourceLoad)
                Tick(screen.m_CheckBoxAdd, DialogResult.Yes)
                Tick(screen.m_CheckBoxCost)
                Prompts.AnswerNext(DialogResult.Yes, DialogResult.Yes)
                Screens.ClickAndWait(screen.m_CmdUpdateInvt)
            End Sub)
        ' The new item goes into warehouse 001 with the staged key and values. c_catalog joins
        ' 000002 with the type and the material, and c_uom is Footage.
        Assert.Equal({Key("1", "CD34") & "|001|Oak Frame|12.5000|7.00|000002,Moulding,Metal|1-1/2|Footage"}, LiveRows())
    End Sub

    <Fact>
    Public Sub MultipleWarehouseUpdateWritesEveryWarehouseRowOfTheItem()
        Stage("AB12")
        ' Both keys carry a warehouse number and differ from the staged key, yet both rows are
        ' updated below.
        LiveItem(Key("001", "AB12"), "001", "AB12") : LiveItem(Key("002", "AB12"), "002", "AB12")
        Screens.Drive(Of ImportExCel)(
            Sub(screen)
                Screens.ClickAndWait(screen.m_CmdSourceLoad)
                Tick(screen.m_CheckBoxMultiWarehouce)
                Tick(screen.m_CheckBoxDescrip)
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.m_CmdUpdateInvt)
            End Sub)
        ' Only the description changes in each warehouse, and cost and on hand keep 1 and 0.
        Assert.Equal({Key("001", "AB12") & "|001|Oak Frame|1.0000|0.00|||", Key("002", "AB12") & "|002|Oak Frame|1.0000|0.00|||"}, LiveRows())
    End Sub

    <Fact>
    Public Sub MultipleWarehouseUpdateWithAddNewItemAddsTheItemInEachShippingWarehouse()
        Stage("CD34")
        ' The SHIPPING01 rows set up warehouses 001 and 002 and are left out of LiveRows.
        LiveItem(Key("001", "SHIPPING01"), "001", "SHIPPING01") : LiveItem(Key("002", "SHIPPING01"), "002", "SHIPPING01")
        Screens.Drive(Of ImportExCel)(
            Sub(screen)
                Screens.ClickAndWait(screen.m_CmdSourceLoad)
                Tick(screen.m_CheckBoxMultiWarehouce)
                Tick(screen.m_CheckBoxAdd, DialogResult.Yes)
                Tick(screen.m_CheckBoxCost)
                Prompts.AnswerNext(DialogResult.Yes, DialogResult.Yes)
                Screens.ClickAndWait(screen.m_CmdUpdateInvt)
            End Sub)
        ' One new row is added per warehouse, keyed with that warehouse's number, and the staged
        ' item is marked Y.
        Assert.Equal({Key("001", "CD34") & "|001|Oak Frame|12.5000|7.00|000002,Moulding,Metal|1-1/2|Footage", Key("002", "CD34") & "|002|Oak Frame|12.5000|7.00|000002,Moulding,Metal|1-1/2|Footage"}, LiveRows())
        Assert.Equal("Y", SqlServerStandIn.Scalar(Staging, "SELECT c_updcode FROM InvtImport"))
    End Sub

    <Fact>
    Public Sub ReSetUpdForReRunMarksEveryItemNotUpdated()
        Stage("AB1", "Y") : Stage("AB2", "Y")
        Screens.Drive(Of ImportExCel)(
            Sub(screen)
                Screens.ClickAndWait(screen.m_CmdSourceLoad)
                ' The link's handler is raised directly, and the reset reaches the database only
                ' through the Save All that follows.
                Screens.Raise(screen.m_ReSetUpdLink, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(screen.m_ReSetUpdLink.Links(0)))
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.CmdSaveAll)
            End Sub)
        Assert.Equal(2, SqlServerStandIn.Scalar(Staging, "SELECT COUNT(*) FROM InvtImport WHERE c_updcode = 'N'"))
    End Sub

    <Fact>
    Public Sub RebuildKeyIdPadsShortKeysWithZeros()
        ' AB12 gets the short key "AB 12", and CD34 gets the full default key.
        Stage("AB12", keyid:="AB 12") : Stage("CD34")
        Screens.Drive(Of ImportExCel)(
            Sub(screen)
                Screens.ClickAndWait(screen.m_CmdSourceLoad)
                Screens.Raise(screen.m_LinkRebuildKeyID, "OnClick", EventArgs.Empty)
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.CmdSaveAll)
            End Sub)
        ' "AB 12" becomes 26 zeros followed by AB12, with the space dropped. CD34's key already
        ' has 30 characters and stays as it is.
        Assert.Equal({Key("", "AB12"), Key("1", "CD34")}, From r In SqlServerStandIn.Table(Staging, "SELECT c_keyid FROM InvtImport ORDER BY c_itemno").Rows.Cast(Of DataRow) Select CStr(r(0)))
    End Sub

End Class
