Imports Microsoft.VisualBasic.FileIO
Imports System.IO
Imports Excel = Microsoft.Office.Interop.Excel
Partial Public Class ImportExCel
    Inherits System.Windows.Forms.Form

    Private Sub UpdSingleWH()

        ' The shared fields v_Msg and v_MsgIcon are set before each p_GetYesNo call, and the reply
        ' is read back from v_ans. Only an exact "No" stops the run; any other reply carries on.
        v_Msg = "This will Update the LIVE Inventory File for Each Item... (No Save All Required) Are you ready to Update LIVE Inventory Items?"
        v_MsgIcon = 2
        p_GetYesNo()
        If v_ans = "No" Then
            Exit Sub
        End If
        ' A second confirmation is asked only when adding is ticked. The same check box also lets
        ' the loop below overwrite width, color, catalog, vendor and unit fields on items that
        ' already exist.
        If m_CheckBoxAdd.CheckState = CheckState.Checked Then
            v_Msg = "You have Selected to ADD NEW Items that Do Not Already Exits... Are you sure? ADD Any New Items during this LIVE Update?"
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                Exit Sub
            End If
        End If
        p_ProGressBar(True, "Updating Live Target Data Table...", 2)
        ' tbl_Inventory and tbl_Import refer to the dataset tables themselves. Every FillByKeyID
        ' below therefore reloads the very table the match loops scan, and edits to row_Import
        ' land in TaldarenInventoryDataSet for the final save.
        Dim tbl_Inventory As DataTable = EvmeRelInventoryDataSet.Inventory
        Dim tbl_Import As DataTable = TaldarenInventoryDataSet.InvtImport
        ' One blank live row is created up front and replaced right after each Add. A DataRow can
        ' belong to a table only once, so reusing it for a second new item would fail.
        Dim row_Inventory As DataRow = EvmeRelInventoryDataSet.Inventory.NewRow
        ' These are working values for one import row. Each is overwritten or reset on every pass
        ' before it is read, so nothing from a previous row carries into the next.
        Dim l_KeyID As String = ""
        Dim l_Width As String = ""
        Dim l_Height As String = ""
        Dim l_Rabbet As String = ""
        Dim l_Cost As Decimal = 0
        Dim l_Price1 As Decimal = 0
        Dim l_Price2 As Decimal = 0
        Dim l_Price3 As Decimal = 0
        Dim l_Price4 As Decimal = 0
        Dim l_Price5 As Decimal = 0
        Dim l_AltPrice1 As Decimal = 0
        Dim l_AltPrice2 As Decimal = 0
        Dim l_AltPrice3 As Decimal = 0
        Dim l_AltPrice4 As Decimal = 0
        Dim l_Descrip As String = ""
        Dim t_ItemName As String = ""
        Dim t_Width As String = ""
        Dim l_Width1 As String = ""
        Dim t_ItemType As String = ""
        Dim t_Item1 As String = ""
        Dim t_Color As String = ""
        Dim l_Waste As Decimal = 0
        Dim t_MatName As String = ""
        Dim l_OnHand As Decimal = 0
        Dim l_BoxQty As Decimal = 0
        Dim t_ItemMask As String = ""
        Dim t_Compute As String = ""
        Dim t_VendNo As String = ""
        Dim t_UnitOMeasure As String = ""
        Dim t_AltVpn As String = ""
        ' s_DelCount holds the length of the padded item string, used to cut out its last 30
        ' characters when a key is built.
        Dim s_DelCount As Short = 0
        Dim s_KeyId As String = ""
        ' f_FoundMatch reads backwards: True means no live row has matched yet, and it drops to
        ' False on a hit. f_FoundItem marks that a live row matched in the update loop,
        ' f_MainUpdate that something must be saved, and f_SqlUpdate that cost or a price changed.
        Dim f_FoundMatch As Boolean = False
        Dim t_ItemNo As String = ""
        Dim t_ColumnName As String = ""
        Dim f_FoundItem As Boolean = False
        Dim f_MainUpdate As Boolean = False
        Dim f_SqlUpdate As Boolean = False
        For Each row_Import As DataRow In tbl_Import.Rows
            ' Only rows with c_spare1 "C" and c_updcode "N" are pending. A row becomes "Y" only
            ' when something was written, so a row that changed nothing stays "N" and is picked up
            ' again on the next run. And does not short-circuit, so both tests are always
            ' evaluated.
            If row_Import.Item("c_spare1") = "C" And row_Import.Item("c_updcode") = "N" Then
                ' Text values are trimmed so that key lookups and the "ZNULL" and "aBlank"
                ' placeholder tests below match regardless of padding in the staging table.
                l_KeyID = Trim(row_Import.Item("c_keyid"))
                t_ItemNo = Trim(row_Import.Item("c_itemno"))
                l_Width = Trim(row_Import.Item("c_mcwidth"))
                l_Height = Trim(row_Import.Item("c_mcheight"))
                l_Rabbet = Trim(row_Import.Item("c_mcrabbet"))
                t_AltVpn = Trim(row_Import.Item("c_vendpartno"))
                ' Decimal.TryParse sets its output to zero when the text does not parse, so a
                ' blank or malformed amount becomes 0. The update path skips it because it only
                ' writes amounts above zero, while a new item stores it as a zero value.
                Decimal.TryParse(row_Import.Item("c_cost"), l_Cost)
                Decimal.TryParse(row_Import.Item("c_price1"), l_Price1)
                Decimal.TryParse(row_Import.Item("c_price2"), l_Price2)
                Decimal.TryParse(row_Import.Item("c_price3"), l_Price3)
                Decimal.TryParse(row_Import.Item("c_price4"), l_Price4)
                Decimal.TryParse(row_Import.Item("c_price5"), l_Price5)
                Decimal.TryParse(row_Import.Item("c_altprice1"), l_AltPrice1)
                Decimal.TryParse(row_Import.Item("c_altprice2"), l_AltPrice2)
                Decimal.TryParse(row_Import.Item("c_altprice3"), l_AltPrice3)
                Decimal.TryParse(row_Import.Item("c_altprice4"), l_AltPrice4)
                l_Descrip = Trim(row_Import.Item("c_descrip"))
                Decimal.TryParse(row_Import.Item("c_waste"), l_Waste)
                Decimal.TryParse(row_Import.Item("c_onhand"), l_OnHand)
                Decimal.TryParse(row_Import.Item("c_avgbox"), l_BoxQty)
                t_Width = Trim(row_Import.Item("c_iwidth"))
                t_ItemType = Trim(row_Import.Item("c_itemtype"))
                t_Color = Trim(row_Import.Item("c_color"))
                t_ItemMask = Trim(row_Import.Item("c_catalog"))
                t_VendNo = Trim(row_Import.Item("c_vendno"))
                t_UnitOMeasure = Trim(row_Import.Item("c_uom"))
                ' These are the defaults for item types the Select does not name: class and
                ' catalog "Misc", type "Other-Misc", code "MI". Setting them here also keeps the
                ' previous row's mapping from leaking into this one.
                t_Compute = "Misc"
                t_MatName = "Misc"
                t_Item1 = "Other-Misc"
                t_ColumnName = "MI"
                ' Maps the imported item type to the live class (t_MatName), type (t_Item1), short
                ' type code (t_ColumnName) and catalog entry (t_Compute). These four values feed
                ' both the refresh of existing items and the new-item row.
                Select Case t_ItemType
                    Case "Moulding"
                        t_ColumnName = "MD"
                        t_MatName = "Moulding"
                        ' For moulding the catalog mask is kept as given, unless it is one of the
                        ' four short names, which are expanded to their coded entries; for example
                        ' "Metal" becomes "000002,Moulding,Metal". The "ZNULL" placeholder falls
                        ' back to the Wood entry.
                        t_Compute = Trim(t_ItemMask)
                        If t_ItemMask <> "ZNULL" Then
                            If t_ItemMask = "Wood" Then
                                t_Compute = "000001,Moulding,Wood"
                            End If
                            If t_ItemMask = "Metal" Then
                                t_Compute = "000002,Moulding,Metal"
                            End If
                            If t_ItemMask = "Fillet" Then
                                t_Compute = "000003,Moulding,Fillet"
                            End If
                            If t_ItemMask = "Liner" Then
                                t_Compute = "000004,Moulding,Liner"
                            End If
                        Else
                            t_Compute = "000001,Moulding,Wood"
                        End If
                        t_Item1 = "Moulding"
                        ' Moulding always gets Footage as its unit, replacing whatever unit the
                        ' import supplied.
                        t_UnitOMeasure = "Footage"
                    Case "Mats"
                        t_ColumnName = "MT"
                        t_MatName = "Standard Unit"
                        t_Item1 = "Mats"
                        ' Mats, Foamboard, Glass, Plexiglass and Supplies follow one pattern. The
                        ' import's catalog mask is used as is, and only the "ZNULL" placeholder is
                        ' swapped for a fixed default entry for that type.
                        t_Compute = Trim(t_ItemMask)
                        If t_ItemMask = "ZNULL" Then
                            t_Compute = "100101,Mats,Alphamat"
                        End If
                    ' The four readymade shapes ignore the catalog mask and always get their fixed
                    ' entry, which differs only in the shape named.
                    Case "Circle"
                        t_ColumnName = "RM"
                        t_MatName = "Standard Unit"
                        t_Compute = "400401,Readymades,Circle"
                        t_Item1 = "Readymade"
                    Case "Fan"
                        t_ColumnName = "RM"
                        t_MatName = "Standard Unit"
                        t_Compute = "400402,Readymades,Fan"
                        t_Item1 = "Readymade"
                    Case "Oval"
                        t_ColumnName = "RM"
                        t_MatName = "Standard Unit"
                        t_Compute = "400403,Readymades,Oval"
                        t_Item1 = "Readymade"
                    Case "Rect"
                        t_ColumnName = "RM"
                        t_MatName = "Standard Unit"
                        t_Compute = "400404,Readymades,Rect"
                        t_Item1 = "Readymade"
                    Case "Foamboard"
                        t_ColumnName = "FB"
                        t_MatName = "Standard Unit"
                        t_Item1 = "Foamboard"
                        t_Compute = Trim(t_ItemMask)
                        If t_ItemMask = "ZNULL" Then
                            t_Compute = "400401,Foamboard,Standard"
                        End If
                    Case "Glass"
                        t_ColumnName = "GL"
                        t_MatName = "Standard Unit"
                        t_Item1 = "Glass"
                        t_Compute = Trim(t_ItemMask)
                        If t_ItemMask = "ZNULL" Then
                            t_Compute = "200201,Glass,Clear"
                        End If
                    Case "Plexiglass"
                        t_ColumnName = "PG"
                        t_MatName = "Standard Unit"
                        t_Item1 = "Plexiglass"
                        t_Compute = Trim(t_ItemMask)
                        If t_ItemMask = "ZNULL" Then
                            t_Compute = "200203,Glass,Plexiglass"
                        End If
                    Case "Supplies"
                        t_ColumnName = "SP"
                        t_MatName = "Standard Unit"
                        t_Item1 = "Supplies"
                        t_Compute = Trim(t_ItemMask)
                        If t_ItemMask = "ZNULL" Then
                            t_Compute = "500501,Supplies,Tape"
                        End If
                End Select
                ' l_Width1 is the width bucket written to c_iwidth. It stays "None" unless the
                ' item is moulding with a real width, since t_MatName is "Moulding" only from the
                ' Moulding case.
                l_Width1 = "None"
                If t_Width <> "None" And t_MatName = "Moulding" Then
                    ' The imported width is copied first, so any size not listed below, such as
                    ' "1-1/4" or "7", passes through unchanged. Listed sizes move up to a nearby
                    ' step: "1-5/16" becomes "1-1/2" and "2-15/16" becomes "3". Only text in
                    ' exactly this form matches, and nothing above "5-15/16" is mapped.
                    l_Width1 = t_Width
                    Select Case t_Width
                        Case "1/8"
                            l_Width1 = "1/4"
                        Case "1/16"
                            l_Width1 = "1/4"
                        Case "3/16"
                            l_Width1 = "1/4"
                        Case "5/16"
                            l_Width1 = "1/2"
                        Case "7/16"
                            l_Width1 = "5/8"
                        Case "9/16"
                            l_Width1 = "3/4"
                        Case "11/16"
                            l_Width1 = "7/8"
                        Case "13/16"
                            l_Width1 = "7/8"
                        Case "15/16"
                            l_Width1 = "1"
                        Case "1-1/8"
                            l_Width1 = "1-1/4"
                        Case "1-1/16"
                            l_Width1 = "1-1/4"
                        Case "1-3/16"
                            l_Width1 = "1-1/4"
                        Case "1-5/16"
                            l_Width1 = "1-1/2"
                        Case "1-7/16"
                            l_Width1 = "1-5/8"
                        Case "1-9/16"
                            l_Width1 = "1-3/4"
                        Case "1-11/16"
                            l_Width1 = "1-7/8"
                        Case "1-13/16"
                            l_Width1 = "1-7/8"
                        Case "1-15/16"
                            l_Width1 = "2"
                        Case "2-1/8"
                            l_Width1 = "2-1/4"
                        Case "2-1/16"
                            l_Width1 = "2-1/4"
                        Case "2-3/16"
                            l_Width1 = "2-1/4"
                        Case "2-5/16"
                            l_Width1 = "2-1/2"
                        Case "2-7/16"
                            l_Width1 = "2-5/8"
                        Case "2-9/16"
                            l_Width1 = "2-3/4"
                        Case "2-11/16"
                            l_Width1 = "2-7/8"
                        Case "2-13/16"
                            l_Width1 = "2-7/8"
                        Case "2-15/16"
                            l_Width1 = "3"
                        Case "3-1/8"
                            l_Width1 = "3-1/4"
                        Case "3-1/16"
                            l_Width1 = "3-1/4"
                        Case "3-3/16"
                            l_Width1 = "3-1/4"
                        Case "3-5/16"
                            l_Width1 = "3-1/2"
                        Case "3-7/16"
                            l_Width1 = "3-5/8"
                        Case "3-9/16"
                            l_Width1 = "3-3/4"
                        Case "3-11/16"
                            l_Width1 = "3-7/8"
                        Case "3-13/16"
                            l_Width1 = "3-7/8"
                        Case "3-15/16"
                            l_Width1 = "4"
                        Case "4-1/8"
                            l_Width1 = "4-1/4"
                        Case "4-1/16"
                            l_Width1 = "4-1/4"
                        Case "4-3/16"
                            l_Width1 = "4-1/4"
                        Case "4-5/16"
                            l_Width1 = "4-1/2"
                        Case "4-7/16"
                            l_Width1 = "4-5/8"
                        Case "4-9/16"
                            l_Width1 = "4-3/4"
                        Case "4-11/16"
                            l_Width1 = "4-7/8"
                        Case "4-13/16"
                            l_Width1 = "4-7/8"
                        Case "4-15/16"
                            l_Width1 = "5"
                        Case "5-1/8"
                            l_Width1 = "5-1/4"
                        Case "5-1/16"
                            l_Width1 = "5-1/4"
                        Case "5-3/16"
                            l_Width1 = "5-1/4"
                        Case "5-5/16"
                            l_Width1 = "5-1/2"
                        Case "5-7/16"
                            l_Width1 = "5-5/8"
                        Case "5-9/16"
                            l_Width1 = "5-3/4"
                        Case "5-11/16"
                            l_Width1 = "5-7/8"
                        Case "5-13/16"
                            l_Width1 = "5-7/8"
                        Case "5-15/16"
                            l_Width1 = "6"
                    End Select
                End If
                ' Per-row flags are cleared before the lookup; f_FoundMatch starts True and the
                ' scans below clear it on a hit.
                f_FoundItem = False
                f_MainUpdate = False
                f_FoundMatch = True
                ' Loads live rows by the import's c_keyid into the shared table. The scan then
                ' checks that a row with exactly that key is present before the lookup counts as a
                ' hit.
                InventoryTableAdapterLive.FillByKeyID(EvmeRelInventoryDataSet.Inventory, l_KeyID)
                ' row_Live is typed Object, so c_keyid and the other columns are reached by late
                ' binding, resolved by name at run time.
                For Each row_Live As Object In tbl_Inventory.Rows
                    If row_Live.c_keyid = l_KeyID Then
                        f_FoundMatch = False
                        Exit For
                    End If
                Next
                ' When the import key is not found, three derived keys are tried in turn. Each is
                ' the item number behind a zero-padded one-digit prefix, cut to its last 30
                ' characters. For item "AB12" and prefix 2 the string is 32 zeros, "2", "AB12" (37
                ' characters), and Mid$ from position 8 yields 25 zeros, "2", "AB12".
                If f_FoundMatch = True Then
                    t_ItemName = Trim(row_Import.Item("c_itemno"))
                    t_ItemName = "000000000000000000000000000000002" & t_ItemName
                    s_DelCount = Len(t_ItemName)
                    ' Starting at the length minus 29 always takes the last 30 characters. An item
                    ' number of up to 29 characters keeps the prefix digit, while one of 30 or
                    ' more leaves only the item number's own tail.
                    s_KeyId = Mid$(t_ItemName, s_DelCount - 29, 30)
                    ' Begin Re-Check KeyID...
                    l_KeyID = s_KeyId
                    InventoryTableAdapterLive.FillByKeyID(EvmeRelInventoryDataSet.Inventory, l_KeyID)
                    For Each row_Live As Object In tbl_Inventory.Rows
                        If row_Live.c_keyid = l_KeyID Then
                            f_FoundMatch = False
                            Exit For
                        End If
                    Next
                End If
                ' Same lookup with prefix 3, reached only when neither the import key nor the
                ' prefix-2 key matched.
                If f_FoundMatch = True Then
                    t_ItemName = Trim(row_Import.Item("c_itemno"))
                    t_ItemName = "000000000000000000000000000000003" & t_ItemName
                    s_DelCount = Len(t_ItemName)
                    s_KeyId = Mid$(t_ItemName, s_DelCount - 29, 30)
                    ' Begin Re-Check KeyID...
                    l_KeyID = s_KeyId
                    InventoryTableAdapterLive.FillByKeyID(EvmeRelInventoryDataSet.Inventory, l_KeyID)
                    For Each row_Live As Object In tbl_Inventory.Rows
                        If row_Live.c_keyid = l_KeyID Then
                            f_FoundMatch = False
                            Exit For
                        End If
                    Next
                End If
                ' Last lookup, with prefix 4. If this also misses, f_FoundMatch stays True and the
                ' item is treated as absent from the live table.
                If f_FoundMatch = True Then
                    t_ItemName = Trim(row_Import.Item("c_itemno"))
                    t_ItemName = "000000000000000000000000000000004" & t_ItemName
                    s_DelCount = Len(t_ItemName)
                    s_KeyId = Mid$(t_ItemName, s_DelCount - 29, 30)
                    ' Begin Re-Check KeyID...
                    l_KeyID = s_KeyId
                    InventoryTableAdapterLive.FillByKeyID(EvmeRelInventoryDataSet.Inventory, l_KeyID)
                    For Each row_Live As Object In tbl_Inventory.Rows
                        If row_Live.c_keyid = l_KeyID Then
                            f_FoundMatch = False
                            Exit For
                        End If
                    Next
                End If

                ' Applies the ticked fields to the live row whose key matched above. Exit For
                ' stops at the first such row, so at most one live item changes per import row.
                For Each row_Live As Object In tbl_Inventory.Rows
                    f_SqlUpdate = False
                    If row_Live.c_keyid = l_KeyID Then
                        f_FoundItem = True
                        ' Description, width, height and rabbet are copied whenever ticked, even
                        ' when the import value is blank. Cost, prices and on-hand below are
                        ' written only when above zero, so a missing amount never clears a live
                        ' value.
                        If m_CheckBoxDescrip.CheckState = CheckState.Checked Then
                            row_Live.c_descrip = l_Descrip
                            f_MainUpdate = True
                        End If
                        If m_CheckBoxCost.CheckState = CheckState.Checked Then
                            If l_Cost > 0 Then
                                ' Amounts are stored as text, cost with four decimals and prices
                                ' with two. "N" formatting adds group separators for the current
                                ' culture; under en-US, 1234.5 becomes "1,234.5000".
                                row_Live.c_cost = l_Cost.ToString("N4")
                                f_SqlUpdate = True
                                f_MainUpdate = True
                            End If
                        End If
                        ' Chop, Length, Join, Unit and SplitBox select c_price1 to c_price5 in
                        ' that order. Each price written sets f_SqlUpdate so the price-change date
                        ' gets stamped.
                        If m_CheckBoxChop.CheckState = CheckState.Checked Then
                            If l_Price1 > 0 Then
                                row_Live.c_price1 = l_Price1.ToString("N2")
                                f_SqlUpdate = True
                                f_MainUpdate = True
                            End If
                        End If
                        If m_CheckBoxLength.CheckState = CheckState.Checked Then
                            If l_Price2 > 0 Then
                                row_Live.c_price2 = l_Price2.ToString("N2")
                                f_SqlUpdate = True
                                f_MainUpdate = True
                            End If
                        End If
                        If m_CheckBoxJoin.CheckState = CheckState.Checked Then
                            If l_Price3 > 0 Then
                                row_Live.c_price3 = l_Price3.ToString("N2")
                                f_SqlUpdate = True
                                f_MainUpdate = True
                            End If
                        End If
                        If m_CheckBoxUnit.CheckState = CheckState.Checked Then
                            If l_Price4 > 0 Then
                                row_Live.c_price4 = l_Price4.ToString("N2")
                                f_SqlUpdate = True
                                f_MainUpdate = True
                            End If
                        End If
                        If m_CheckBoxSplitBox.CheckState = CheckState.Checked Then
                            If l_Price5 > 0 Then
                                row_Live.c_price5 = l_Price5.ToString("N2")
                                f_SqlUpdate = True
                                f_MainUpdate = True
                            End If
                        End If
                        If m_CheckBoxAlt1.CheckState = CheckState.Checked Then
                            If l_AltPrice1 > 0 Then
                                row_Live.c_altprice1 = l_AltPrice1.ToString("N2")
                                f_SqlUpdate = True
                                f_MainUpdate = True
                            End If
                        End If
                        If m_CheckBoxAlt2.CheckState = CheckState.Checked Then
                            If l_AltPrice2 > 0 Then
                                row_Live.c_altprice2 = l_AltPrice2.ToString("N2")
                                f_SqlUpdate = True
                                f_MainUpdate = True
                            End If
                        End If
                        If m_CheckBoxAlt3.CheckState = CheckState.Checked Then
                            If l_AltPrice3 > 0 Then
                                row_Live.c_altprice3 = l_AltPrice3.ToString("N2")
                                f_SqlUpdate = True
                                f_MainUpdate = True
                            End If
                        End If
                        If m_CheckBoxAlt4.CheckState = CheckState.Checked Then
                            If l_AltPrice4 > 0 Then
                                row_Live.c_altprice4 = l_AltPrice4.ToString("N2")
                                f_SqlUpdate = True
                                f_MainUpdate = True
                            End If
                        End If
                        If m_CheckBoxWidth.CheckState = CheckState.Checked Then
                            row_Live.c_mcwidth = l_Width
                            f_MainUpdate = True
                        End If
                        If m_CheckBoxHeight.CheckState = CheckState.Checked Then
                            row_Live.c_mcheight = l_Height
                            f_MainUpdate = True
                        End If
                        If m_CheckBoxRabbet.CheckState = CheckState.Checked Then
                            row_Live.c_mcrabbet = l_Rabbet
                            f_MainUpdate = True
                        End If
                        ' On-hand counts as a change to save but not as a price change, so it sets
                        ' only f_MainUpdate.
                        If m_CheckBoxOnHand.CheckState = CheckState.Checked Then
                            If l_OnHand > 0 Then
                                row_Live.c_onhand = l_OnHand.ToString("N2")
                                f_MainUpdate = True
                            End If
                        End If
                        ' With adding ticked, existing items also take the mapped width bucket,
                        ' color, catalog entry, vendor, vendor part and unit, skipping any value
                        ' that is still "None", "ZNULL" or "aBlank". The catalog written is the
                        ' mapped t_Compute, so a readymade gets its fixed entry whatever its mask.
                        If m_CheckBoxAdd.CheckState = CheckState.Checked Then
                            If l_Width1 <> "None" Then
                                row_Live.c_iwidth = l_Width1
                                f_MainUpdate = True
                            End If
                            If t_Color <> "aBlank" Then
                                row_Live.c_color = t_Color
                                f_MainUpdate = True
                            End If
                            If t_Compute <> "ZNULL" Then
                                row_Live.c_catalog = t_Compute
                                f_MainUpdate = True
                            End If
                            If t_VendNo <> "ZNULL" Then
                                row_Live.c_vendno = t_VendNo
                                f_MainUpdate = True
                            End If
                            If t_AltVpn <> "ZNULL" Then
                                row_Live.c_vpartno = t_AltVpn
                                f_MainUpdate = True
                            End If
                            If t_UnitOMeasure <> "aBlank" Then
                                row_Live.c_uom = t_UnitOMeasure
                                f_MainUpdate = True
                            End If
                        End If
                        ' The update date is stamped on every matched row, but the save below
                        ' depends on f_MainUpdate, not on this stamp. c_dteprcchg moves only when
                        ' cost or a price was written.
                        row_Live.c_dteupdated = Date.Now
                        If f_SqlUpdate = True Then
                            row_Live.c_dteprcchg = Date.Now
                        End If
                        Exit For
                    End If
                Next
                ' A row is added only when no live row matched any of the four keys and adding is
                ' ticked. Otherwise an unmatched import row changes nothing and stays "N".
                If f_FoundItem = False Then
                    If m_CheckBoxAdd.CheckState = CheckState.Checked Then
                        t_ItemName = Trim(row_Import.Item("c_itemno"))
                        t_ItemName = "000000000000000000000000000000001" & t_ItemName
                        s_DelCount = Len(t_ItemName)
                        ' The new key is built like the lookup keys but with prefix 1; for example
                        ' "AB12" gives 25 zeros, "1", "AB12".
                        s_KeyId = Mid$(t_ItemName, s_DelCount - 29, 30)
                        row_Inventory.Item("c_keyid") = s_KeyId
                        ' Fixed defaults for a new item follow: warehouse "001", stock counters
                        ' and sales history zeroed, placeholders "ZNULL" or "aBlank" in unused
                        ' text fields, and every date set to now.
                        row_Inventory.Item("c_warehouse") = "001"
                        row_Inventory.Item("c_itemno") = t_ItemNo
                        row_Inventory.Item("c_descrip") = l_Descrip
                        row_Inventory.Item("c_vpartno") = t_AltVpn
                        row_Inventory.Item("c_auxitemno") = "ZNULL"
                        row_Inventory.Item("c_class") = t_MatName
                        row_Inventory.Item("c_location") = "ZNULL"
                        row_Inventory.Item("c_nonstock") = False
                        row_Inventory.Item("c_reorder") = "0.00"
                        row_Inventory.Item("c_onorder") = "0.00"
                        row_Inventory.Item("c_onhand") = "0.00"
                        ' On-hand and cost keep their zero default unless the import gave a
                        ' positive amount. Prices below are written as imported, so an unparsed
                        ' price is stored as zero.
                        If l_OnHand > 0 Then
                            row_Inventory.Item("c_onhand") = l_OnHand.ToString("N2")
                        End If
                        row_Inventory.Item("c_aloc") = "0.00"
                        ' The second assignment decides the value, so c_uom ends up as the
                        ' import's unit, which is Footage for moulding because the Select forced
                        ' it.
                        row_Inventory.Item("c_uom") = "Footage"
                        row_Inventory.Item("c_uom") = t_UnitOMeasure
                        row_Inventory.Item("c_eoq") = "1"
                        row_Inventory.Item("c_iwidth") = l_Width1
                        ' c_type, c_type2 and c_class take the type, short code and class chosen
                        ' by the Select above.
                        row_Inventory.Item("c_type") = t_Item1
                        row_Inventory.Item("c_type2") = t_ColumnName
                        row_Inventory.Item("c_cost") = "0.0000"
                        If l_Cost > 0 Then
                            row_Inventory.Item("c_cost") = l_Cost.ToString("N4")
                        End If
                        row_Inventory.Item("c_costshp") = "0.0000"
                        row_Inventory.Item("c_vendno") = t_VendNo
                        row_Inventory.Item("c_catalog") = t_Compute
                        row_Inventory.Item("c_dteadded") = Date.Now
                        row_Inventory.Item("c_dteupdated") = Date.Now
                        row_Inventory.Item("c_dtepoeta") = Date.Now
                        row_Inventory.Item("c_dtelstpo") = Date.Now
                        row_Inventory.Item("c_dteprcchg") = Date.Now
                        row_Inventory.Item("c_active") = True
                        row_Inventory.Item("c_price1") = l_Price1.ToString("N2")
                        row_Inventory.Item("c_price2") = l_Price2.ToString("N2")
                        row_Inventory.Item("c_price3") = l_Price3.ToString("N2")
                        row_Inventory.Item("c_price4") = l_Price4.ToString("N2")
                        row_Inventory.Item("c_price5") = l_Price5.ToString("N2")
                        row_Inventory.Item("c_altprice1") = l_AltPrice1.ToString("N2")
                        row_Inventory.Item("c_altqty1") = "0"
                        row_Inventory.Item("c_altuom1") = "aBlank"
                        row_Inventory.Item("c_altqty1") = "0"
                        row_Inventory.Item("c_altdisc1") = False
                        row_Inventory.Item("c_altprice2") = l_AltPrice2.ToString("N2")
                        row_Inventory.Item("c_altqty2") = "0"
                        row_Inventory.Item("c_altuom2") = "aBlank"
                        row_Inventory.Item("c_altdisc2") = False
                        row_Inventory.Item("c_altprice3") = l_AltPrice3.ToString("N2")
                        row_Inventory.Item("c_altqty3") = "0"
                        row_Inventory.Item("c_altuom3") = "aBlank"
                        row_Inventory.Item("c_altdisc3") = False
                        row_Inventory.Item("c_altprice4") = l_AltPrice4.ToString("N2")
                        row_Inventory.Item("c_altqty4") = "0"
                        row_Inventory.Item("c_altdisc4") = False
                        row_Inventory.Item("c_curt01") = "0.00"
                        row_Inventory.Item("c_curt02") = "0.00"
                        row_Inventory.Item("c_curt03") = "0.00"
                        row_Inventory.Item("c_curt04") = "0.00"
                        row_Inventory.Item("c_curt05") = "0.00"
                        row_Inventory.Item("c_curt06") = "0.00"
                        row_Inventory.Item("c_curt07") = "0.00"
                        row_Inventory.Item("c_curt08") = "0.00"
                        row_Inventory.Item("c_curt09") = "0.00"
                        row_Inventory.Item("c_curt10") = "0.00"
                        row_Inventory.Item("c_curt11") = "0.00"
                        row_Inventory.Item("c_curt12") = "0.00"
                        row_Inventory.Item("c_curt13") = "0.00"
                        row_Inventory.Item("c_last01") = "0.00"
                        row_Inventory.Item("c_last02") = "0.00"
                        row_Inventory.Item("c_last03") = "0.00"
                        row_Inventory.Item("c_last04") = "0.00"
                        row_Inventory.Item("c_last05") = "0.00"
                        row_Inventory.Item("c_last06") = "0.00"
                        row_Inventory.Item("c_last07") = "0.00"
                        row_Inventory.Item("c_last08") = "0.00"
                        row_Inventory.Item("c_last09") = "0.00"
                        row_Inventory.Item("c_last10") = "0.00"
                        row_Inventory.Item("c_last11") = "0.00"
                        row_Inventory.Item("c_last12") = "0.00"
                        row_Inventory.Item("c_prev01") = "0.00"
                        row_Inventory.Item("c_prev02") = "0.00"
                        row_Inventory.Item("c_prev03") = "0.00"
                        row_Inventory.Item("c_prev04") = "0.00"
                        row_Inventory.Item("c_prev05") = "0.00"
                        row_Inventory.Item("c_prev06") = "0.00"
                        row_Inventory.Item("c_prev07") = "0.00"
                        row_Inventory.Item("c_prev08") = "0.00"
                        row_Inventory.Item("c_prev09") = "0.00"
                        row_Inventory.Item("c_prev10") = "0.00"
                        row_Inventory.Item("c_prev11") = "0.00"
                        row_Inventory.Item("c_prev12") = "0.00"
                        row_Inventory.Item("c_curtq01") = "0.00"
                        row_Inventory.Item("c_curtq02") = "0.00"
                        row_Inventory.Item("c_curtq03") = "0.00"
                        row_Inventory.Item("c_curtq04") = "0.00"
                        row_Inventory.Item("c_curtq05") = "0.00"
                        row_Inventory.Item("c_curtq06") = "0.00"
                        row_Inventory.Item("c_curtq07") = "0.00"
                        row_Inventory.Item("c_curtq08") = "0.00"
                        row_Inventory.Item("c_curtq09") = "0.00"
                        row_Inventory.Item("c_curtq10") = "0.00"
                        row_Inventory.Item("c_curtq11") = "0.00"
                        row_Inventory.Item("c_curtq12") = "0.00"
                        row_Inventory.Item("c_curtq13") = "0.00"
                        row_Inventory.Item("c_lastq01") = "0.00"
                        row_Inventory.Item("c_lastq02") = "0.00"
                        row_Inventory.Item("c_lastq03") = "0.00"
                        row_Inventory.Item("c_lastq04") = "0.00"
                        row_Inventory.Item("c_lastq05") = "0.00"
                        row_Inventory.Item("c_lastq06") = "0.00"
                        row_Inventory.Item("c_lastq07") = "0.00"
                        row_Inventory.Item("c_lastq08") = "0.00"
                        row_Inventory.Item("c_lastq09") = "0.00"
                        row_Inventory.Item("c_lastq10") = "0.00"
                        row_Inventory.Item("c_lastq11") = "0.00"
                        row_Inventory.Item("c_lastq12") = "0.00"
                        row_Inventory.Item("c_prevq01") = "0.00"
                        row_Inventory.Item("c_prevq02") = "0.00"
                        row_Inventory.Item("c_prevq03") = "0.00"
                        row_Inventory.Item("c_prevq04") = "0.00"
                        row_Inventory.Item("c_prevq05") = "0.00"
                        row_Inventory.Item("c_prevq06") = "0.00"
                        row_Inventory.Item("c_prevq07") = "0.00"
                        row_Inventory.Item("c_prevq08") = "0.00"
                        row_Inventory.Item("c_prevq09") = "0.00"
                        row_Inventory.Item("c_prevq10") = "0.00"
                        row_Inventory.Item("c_prevq11") = "0.00"
                        row_Inventory.Item("c_prevq12") = "0.00"
                        row_Inventory.Item("c_qty1") = "0"
                        row_Inventory.Item("c_qty2") = "0"
                        row_Inventory.Item("c_qty3") = "0"
                        row_Inventory.Item("c_qty4") = "0"
                        row_Inventory.Item("c_qty5") = "0"
                        row_Inventory.Item("c_disc1") = "0.00000"
                        row_Inventory.Item("c_disc2") = "0.00000"
                        row_Inventory.Item("c_disc3") = "0.00000"
                        row_Inventory.Item("c_disc4") = "0.00000"
                        row_Inventory.Item("c_disc5") = "0.00000"
                        ' Waste is kept with five decimals and box quantity with two, both through
                        ' "N" formatting.
                        row_Inventory.Item("c_waste") = l_Waste.ToString("N5")
                        row_Inventory.Item("c_pointlock") = False
                        row_Inventory.Item("c_webtype") = "001,New Items"
                        row_Inventory.Item("c_taxable") = True
                        row_Inventory.Item("c_avgbox") = l_BoxQty.ToString("N2")
                        row_Inventory.Item("c_color") = t_Color
                        row_Inventory.Item("c_website") = True
                        ' The web image name is the trimmed item number plus ".jpg", e.g.
                        ' "AB12.jpg".
                        row_Inventory.Item("c_webimage") = Trim(t_ItemNo) & ".jpg"
                        row_Inventory.Item("c_altitems") = "ZNULL"
                        row_Inventory.Item("c_popcode") = "ZNULL"
                        ' Only moulding gets the c_popcode value "  0  0"; every other type keeps
                        ' "ZNULL".
                        If t_MatName = "Moulding" Then
                            row_Inventory.Item("c_popcode") = "  0  0"
                        End If
                        ' Width, height and rabbet fall back to "ZNULL" when the trimmed import
                        ' text is empty, otherwise they take the import value.
                        row_Inventory.Item("c_mcwidth") = "ZNULL"
                        If Trim(l_Width) <> "" Then
                            row_Inventory.Item("c_mcwidth") = l_Width
                        End If
                        row_Inventory.Item("c_mcheight") = "ZNULL"
                        If Trim(l_Height) <> "" Then
                            row_Inventory.Item("c_mcheight") = l_Height
                        End If
                        row_Inventory.Item("c_mcrabbet") = "ZNULL"
                        If Trim(l_Rabbet) <> "" Then
                            row_Inventory.Item("c_mcrabbet") = l_Rabbet
                        End If
                        row_Inventory.Item("c_misc01") = "ZNULL"
                        row_Inventory.Item("c_misc02") = "ZNULL"
                        row_Inventory.Item("c_misc03") = "ZNULL"
                        row_Inventory.Item("c_misc04") = "ZNULL"
                        row_Inventory.Item("c_misc05") = "ZNULL"
                        row_Inventory.Item("c_altvnd1") = "ZNULL"
                        row_Inventory.Item("c_altvpn1") = "ZNULL"
                        row_Inventory.Item("c_altcost1") = "0.0000"
                        row_Inventory.Item("c_altvnd2") = "ZNULL"
                        row_Inventory.Item("c_altvpn2") = "ZNULL"
                        row_Inventory.Item("c_altcost2") = "0.0000"
                        row_Inventory.Item("c_altvnd3") = "ZNULL"
                        row_Inventory.Item("c_altvpn3") = "ZNULL"
                        row_Inventory.Item("c_altcost3") = "0.0000"
                        row_Inventory.Item("c_frmtype") = "000"
                        row_Inventory.Item("c_ml1") = "0"
                        row_Inventory.Item("c_ml2") = "0"
                        row_Inventory.Item("c_ml3") = "0"
                        row_Inventory.Item("c_lstsync") = Date.Now
                        row_Inventory.Item("c_notes") = "ZNULL"
                        row_Inventory.Item("c_discontinued") = False
                        row_Inventory.Item("c_pouom") = t_UnitOMeasure
                        row_Inventory.Item("c_poaltqty") = "1"
                        row_Inventory.Item("c_spare1") = "0.00"
                        row_Inventory.Item("c_spare2") = "ZNULL"
                        row_Inventory.Item("c_spare3") = False
                        row_Inventory.Item("c_spare4") = "0"
                        ' Adding gives the row state Added, so the next UpdateAll inserts it. A
                        ' fresh blank row is made straight away for the next new item.
                        tbl_Inventory.Rows.Add(row_Inventory)
                        row_Inventory = EvmeRelInventoryDataSet.Inventory.NewRow
                        f_MainUpdate = True
                    End If
                End If
                ' The staging row is marked "Y" and the live dataset saved only when something was
                ' written. The live save runs once per such row, while the staging mark stays in
                ' memory until the single save after the loop.
                If f_MainUpdate = True Then
                    row_Import.Item("c_updcode") = "Y"
                    TableAdapterManagerLive.UpdateAll(EvmeRelInventoryDataSet)
                End If
            End If
        Next
        ' The progress display for the live pass is closed, then reopened around the staging save.
        p_ProGressBar(False, "Updating Live Target Data Table...", 0)
        v_WorkProGressBar.Hide()
        ' Only the staging save is inside Try. A failure there is reported in a message box and
        ' the method still goes on to disable the commands.
        Try
            p_ProGressBar(True, "Updating Source Import Data Table...", 2)
            TableAdapterManagerTaldaren.UpdateAll(TaldarenInventoryDataSet)
            p_ProGressBar(False, "Updating Source Import Data Table...", 0)
        Catch exp As Exception
            MsgBox(exp.Message, MsgBoxStyle.Critical)
        End Try
        v_WorkProGressBar.Hide()
        ' Both commands are disabled after a run, since the live saves already happened inside the
        ' loop and the opening prompt says no Save All is required.
        CmdSaveAll.Enabled = False
        m_CmdUpdateInvt.Enabled = False

    End Sub

End Class
