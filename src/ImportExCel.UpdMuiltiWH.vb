Imports Microsoft.Office.Interop            ' Point to the Microsoft Excel 16.0 Object Library
Imports System.Data
Imports System.Data.OleDb
Imports System.ComponentModel


Partial Public Class ImportExCel
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the live multi-warehouse update, and the steps must stay in this order. It asks for
    ''' confirmation, then records the warehouse codes found on the SHIPPING01 item's rows. It then
    ''' walks the import rows still marked C/N. For each one it works out category, type and frame
    ''' width, and copies the ticked fields onto every live row of that item. If the item has no
    ''' live rows and adding is allowed, it creates one row per recorded warehouse. It saves the
    ''' live data after each changed item and saves the import table once at the end.
    ''' </summary>
    Private Sub UpdMuiltiWH()

        ' cItemNo first holds the reference item used to collect warehouse codes, then the item
        ' number of each import row in turn.
        Dim cItemNo As String
        ' j indexes the 50-slot warehouse code array, both when collecting codes and when adding
        ' rows.
        Dim j As Int16

        ' The answer is read back from DeclareSystemVar.v_ans after p_GetYesNo. "No" jumps to L01
        ' at the very end, so nothing is loaded, changed or saved and the buttons stay enabled.
        DeclareSystemVar.v_Msg = "This will Update the LIVE Multiple Warehouse Inventory for Each Item... (No Save All Required)" & " Are you ready to Update LIVE Inventory Items?"
        DeclareSystemVar.v_MsgIcon = 2
        p_GetYesNo()
        Select Case DeclareSystemVar.v_ans
            Case "No"
                GoTo L01
        End Select

        ' When vp_Renrenor is False the Add box is forced off. That skips the second prompt, the
        ' adding of missing items, and the category, colour, vendor and unit-of-measure writes on
        ' existing rows, which share the same checkbox test below.
        If Not vp_Renrenor Then m_CheckBoxAdd.CheckState = CheckState.Unchecked

        ' This second confirmation is asked only when adding is allowed and ticked. Answering No
        ' here also cancels the whole update, not just the adding.
        If m_CheckBoxAdd.CheckState = CheckState.Checked Then
            DeclareSystemVar.v_Msg = "You have Selected to ADD NEW Items that Do Not Already Exits..." & " Are you sure? ADD Any New Items during this LIVE Update?"
            DeclareSystemVar.v_MsgIcon = 2
            p_GetYesNo()
            Select Case DeclareSystemVar.v_ans
                Case "No"
                    GoTo L01
            End Select
        End If

        p_ProGressBar(True, "Updating Live Target Data Table...", 2)

        ' tblInventory points at the dataset's Inventory table itself. Each FillByItemNo into that
        ' table is therefore what the loops over tblInventory.Rows below see.
        Dim tblInventory As DataTable = Me.EvmeRelInventoryDataSet.Inventory

        ' All 50 slots are blanked first because an empty slot marks the end of the list, both
        ' when filling it and in the add loop.
        For j = 0 To 49
            v_cWarehouseCodes(j) = ""
        Next j

        ' The warehouse rows of this one reference item decide which warehouses a newly added item
        ' is created in.
        cItemNo = "SHIPPING01"

        Me.InventoryTableAdapterLive.FillByItemNo(Me.EvmeRelInventoryDataSet.Inventory, cItemNo)

        ' Each matching row puts its warehouse into the first empty slot, in the order the rows
        ' come back. For example, rows for warehouses 01 and 02 fill slots 0 and 1, and slot 2
        ' stays empty. Beyond 50 rows no slot is free, so extra codes are dropped. Two rows with
        ' the same warehouse record that code twice.
        For Each row As Object In tblInventory.Rows
            If Trim(row.c_itemno) = cItemNo Then
                For j = 0 To 49
                    If Trim(v_cWarehouseCodes(j)) = "" Then
                        v_cWarehouseCodes(j) = row.c_warehouse
                        Exit For
                    End If
                Next j
            End If
        Next

        ' Only rows already loaded into the import table are processed; nothing here fills it.
        Dim tblInvtImport As DataTable = Me.TaldarenInventoryDataSet.InvtImport

        ' One spare row is made before the loop. After each row is added a new one replaces it, so
        ' every added warehouse row is a separate DataRow.
        Dim newDataRow As DataRow = EvmeRelInventoryDataSet.Inventory.NewRow            ' Create Inventory New Row

        Dim cWidth As String = ""
        Dim cHeight As String = ""
        Dim cRabbet As String = ""
        ' TryParse always assigns its output, and sets it to zero when the cell does not parse. So
        ' a blank or non-numeric import value becomes 0 rather than keeping the previous row's
        ' value.
        Dim nCost As Decimal = 0
        Dim nPrice1 As Decimal = 0
        Dim nPrice2 As Decimal = 0
        Dim nPrice3 As Decimal = 0
        Dim nPrice4 As Decimal = 0
        Dim nPrice5 As Decimal = 0
        Dim nAltPrice1 As Decimal = 0
        Dim nAltPrice2 As Decimal = 0
        Dim nAltPrice3 As Decimal = 0
        Dim nAltPrice4 As Decimal = 0
        Dim cDescrip As String = ""
        Dim cKeyIdTemplate As String = ""
        Dim cIWidth As String = ""
        Dim cFrameWidth As String = ""
        Dim cItemType As String = ""
        Dim [cType] As String = ""
        Dim cColor As String = ""
        Dim nWaste As Decimal = 0
        Dim cSysClass As String = ""
        Dim nOnHand As Decimal = 0
        Dim nAvgBox As Decimal = 0
        Dim cCatalog As String = ""
        Dim cItemCat As String = ""
        Dim cVendNo As String = ""
        Dim cUoM As String = ""
        Dim cVendPartNo As String = ""
        Dim i As Int16 = 0
        Dim cKeyId As String = ""
        Dim b_NewRecord As Boolean = False
        Dim cType2 As String = ""
        Dim b_NewSearchRecord As Boolean = False
        ' bSomethingChangedWH decides whether an import row is marked Y and the live data saved.
        ' bChangedOnWHLine decides only whether a live row gets a new price-change date.
        Dim bSomethingChangedWH As Boolean = False
        Dim bChangedOnWHLine As Boolean = False

        For Each rowTtsItem As DataRow In tblInvtImport.Rows
            ' Only rows flagged C in c_spare1 and not yet done (N in c_updcode) are processed.
            ' Once an item is saved its row is set to Y, so a later run skips it.
            If rowTtsItem.Item("c_spare1") = "C" And rowTtsItem.Item("c_updcode") = "N" Then
                cKeyIdTemplate = Trim(rowTtsItem.Item("c_keyid"))
                cItemNo = Trim(rowTtsItem.Item("c_itemno"))

                cWidth = Trim(rowTtsItem.Item("c_mcwidth"))
                cHeight = Trim(rowTtsItem.Item("c_mcheight"))
                cRabbet = Trim(rowTtsItem.Item("c_mcrabbet"))

                cVendPartNo = Trim(rowTtsItem.Item("c_vendpartno"))

                ' Example: a cost cell of "12.5" gives 12.5, while "n/a" or an empty cell gives 0.
                ' A zero later fails the > 0 tests, so the live value is left as it was.
                Decimal.TryParse(rowTtsItem.Item("c_cost"), nCost)
                Decimal.TryParse(rowTtsItem.Item("c_price1"), nPrice1)
                Decimal.TryParse(rowTtsItem.Item("c_price2"), nPrice2)
                Decimal.TryParse(rowTtsItem.Item("c_price3"), nPrice3)
                Decimal.TryParse(rowTtsItem.Item("c_price4"), nPrice4)
                Decimal.TryParse(rowTtsItem.Item("c_price5"), nPrice5)
                Decimal.TryParse(rowTtsItem.Item("c_altprice1"), nAltPrice1)
                Decimal.TryParse(rowTtsItem.Item("c_altprice2"), nAltPrice2)
                Decimal.TryParse(rowTtsItem.Item("c_altprice3"), nAltPrice3)
                Decimal.TryParse(rowTtsItem.Item("c_altprice4"), nAltPrice4)
                cDescrip = Trim(rowTtsItem.Item("c_descrip"))
                Decimal.TryParse(rowTtsItem.Item("c_waste"), nWaste)
                Decimal.TryParse(rowTtsItem.Item("c_onhand"), nOnHand)
                Decimal.TryParse(rowTtsItem.Item("c_avgbox"), nAvgBox)
                cIWidth = Trim(rowTtsItem.Item("c_iwidth"))
                cItemType = Trim(rowTtsItem.Item("c_itemtype"))
                cColor = Trim(rowTtsItem.Item("c_color"))
                cCatalog = Trim(rowTtsItem.Item("c_catalog"))
                cVendNo = Trim(rowTtsItem.Item("c_vendno"))
                cUoM = Trim(rowTtsItem.Item("c_uom"))

                ' These defaults apply to any item type not matched below. Such an item is classed
                ' Misc with type Other-Misc and type code MI.
                cItemCat = "Misc"
                cSysClass = "Misc"
                [cType] = "Other-Misc"
                cType2 = "MI"

                ' The item type must match one of these texts exactly. cType2 is the short type
                ' code written to c_type2 on added rows.
                Select Case cItemType
                    Case "Moulding"
                        cType2 = "MD"
                        cSysClass = "Moulding"
                        ' For mouldings the category starts as the catalog text, and four known
                        ' names, plus ZNULL, are replaced by full category strings. For example,
                        ' "Metal" becomes "000002,Moulding,Metal", while an unknown catalog such
                        ' as "Ornate" is kept as is.
                        cItemCat = Trim(cCatalog)
                        If cCatalog = "ZNULL" Then
                            cItemCat = "000001,Moulding,Wood"
                        Else
                            If cCatalog = "Wood" Then
                                cItemCat = "000001,Moulding,Wood"
                            End If
                            If cCatalog = "Metal" Then
                                cItemCat = "000002,Moulding,Metal"
                            End If
                            If cCatalog = "Fillet" Then
                                cItemCat = "000003,Moulding,Fillet"
                            End If
                            If cCatalog = "Liner" Then
                                cItemCat = "000004,Moulding,Liner"
                            End If
                        End If
                        [cType] = "Moulding"
                        ' Mouldings always get Footage as their unit of measure, whatever the
                        ' import row held.
                        cUoM = "Footage"
                    Case "Mats"
                        cType2 = "MT"
                        cSysClass = "Standard Unit"
                        [cType] = "Mats"
                        ' Mats, foamboard, glass, plexiglass and supplies pass the catalog text
                        ' through and substitute a default category only when it is ZNULL.
                        cItemCat = Trim(cCatalog)
                        If cCatalog = "ZNULL" Then
                            cItemCat = "100101,Mats,Alphamat"
                        End If
                    Case "Circle"
                        ' The readymade shapes get a fixed category per shape, and the catalog
                        ' text is ignored.
                        cType2 = "RM"
                        cSysClass = "Standard Unit"
                        cItemCat = "400401,Readymades,Circle"
                        [cType] = "Readymade"
                    Case "Fan"
                        cType2 = "RM"
                        cSysClass = "Standard Unit"
                        cItemCat = "400402,Readymades,Fan"
                        [cType] = "Readymade"
                    Case "Oval"
                        cType2 = "RM"
                        cSysClass = "Standard Unit"
                        cItemCat = "400403,Readymades,Oval"
                        [cType] = "Readymade"
                    Case "Rect"
                        cType2 = "RM"
                        cSysClass = "Standard Unit"
                        cItemCat = "400404,Readymades,Rect"
                        [cType] = "Readymade"
                    Case "Foamboard"
                        cType2 = "FB"
                        cSysClass = "Standard Unit"
                        [cType] = "Foamboard"
                        cItemCat = Trim(cCatalog)
                        If cCatalog = "ZNULL" Then
                            cItemCat = "400401,Foamboard,Standard"
                        End If
                    Case "Glass"
                        cType2 = "GL"
                        cSysClass = "Standard Unit"
                        [cType] = "Glass"
                        cItemCat = Trim(cCatalog)
                        If cCatalog = "ZNULL" Then
                            cItemCat = "200201,Glass,Clear"
                        End If
                    Case "Plexiglass"
                        cType2 = "PG"
                        cSysClass = "Standard Unit"
                        [cType] = "Plexiglass"
                        cItemCat = Trim(cCatalog)
                        If cCatalog = "ZNULL" Then
                            cItemCat = "200203,Glass,Plexiglass"
                        End If
                    Case "Supplies"
                        cType2 = "SP"
                        cSysClass = "Standard Unit"
                        [cType] = "Supplies"
                        cItemCat = Trim(cCatalog)
                        If cCatalog = "ZNULL" Then
                            cItemCat = "500501,Supplies,Tape"
                        End If
                End Select

                ' A frame width is derived only for mouldings whose width is not None. Everything
                ' else keeps "None", which also stops c_iwidth being written to existing rows
                ' below.
                cFrameWidth = "None"
                If cIWidth <> "None" And cSysClass = "Moulding" Then
                    cFrameWidth = cIWidth
                    ' Listed eighth and odd-sixteenth widths are raised to a larger stock size.
                    ' For example, "2-7/16" becomes "2-5/8" and "1/8" becomes "1/4". Any width not
                    ' listed, such as "1-1/2", "3/8" or anything above 5 inches, is used
                    ' unchanged.
                    Select Case cIWidth
                        Case "1/8" : cFrameWidth = "1/4"
                        Case "1/16" : cFrameWidth = "1/4"
                        Case "3/16" : cFrameWidth = "1/4"
                        Case "5/16" : cFrameWidth = "1/2"
                        Case "7/16" : cFrameWidth = "5/8"
                        Case "9/16" : cFrameWidth = "3/4"
                        Case "11/16" : cFrameWidth = "7/8"
                        Case "13/16" : cFrameWidth = "7/8"
                        Case "15/16" : cFrameWidth = "1"
                        Case "1-1/8" : cFrameWidth = "1-1/4"
                        Case "1-1/16" : cFrameWidth = "1-1/4"
                        Case "1-3/16" : cFrameWidth = "1-1/4"
                        Case "1-5/16" : cFrameWidth = "1-1/2"
                        Case "1-7/16" : cFrameWidth = "1-5/8"
                        Case "1-9/16" : cFrameWidth = "1-3/4"
                        Case "1-11/16" : cFrameWidth = "1-7/8"
                        Case "1-13/16" : cFrameWidth = "1-7/8"
                        Case "1-15/16" : cFrameWidth = "2"
                        Case "2-1/8" : cFrameWidth = "2-1/4"
                        Case "2-1/16" : cFrameWidth = "2-1/4"
                        Case "2-3/16" : cFrameWidth = "2-1/4"
                        Case "2-5/16" : cFrameWidth = "2-1/2"
                        Case "2-7/16" : cFrameWidth = "2-5/8"
                        Case "2-9/16" : cFrameWidth = "2-3/4"
                        Case "2-11/16" : cFrameWidth = "2-7/8"
                        Case "2-13/16" : cFrameWidth = "2-7/8"
                        Case "2-15/16" : cFrameWidth = "3"
                        Case "3-1/8" : cFrameWidth = "3-1/4"
                        Case "3-1/16" : cFrameWidth = "3-1/4"
                        Case "3-3/16" : cFrameWidth = "3-1/4"
                        Case "3-5/16" : cFrameWidth = "3-1/2"
                        Case "3-7/16" : cFrameWidth = "3-5/8"
                        Case "3-9/16" : cFrameWidth = "3-3/4"
                        Case "3-11/16" : cFrameWidth = "3-7/8"
                        Case "3-13/16" : cFrameWidth = "3-7/8"
                        Case "3-15/16" : cFrameWidth = "4"
                        Case "4-1/8" : cFrameWidth = "4-1/4"
                        Case "4-1/16" : cFrameWidth = "4-1/4"
                        Case "4-3/16" : cFrameWidth = "4-1/4"
                        Case "4-5/16" : cFrameWidth = "4-1/2"
                        Case "4-7/16" : cFrameWidth = "4-5/8"
                        Case "4-9/16" : cFrameWidth = "4-3/4"
                        Case "4-11/16" : cFrameWidth = "4-7/8"
                        Case "4-13/16" : cFrameWidth = "4-7/8"
                        Case "4-15/16" : cFrameWidth = "5"
                        Case "5-1/8" : cFrameWidth = "5-1/4"
                        Case "5-1/16" : cFrameWidth = "5-1/4"
                        Case "5-3/16" : cFrameWidth = "5-1/4"
                        Case "5-5/16" : cFrameWidth = "5-1/2"
                        Case "5-7/16" : cFrameWidth = "5-5/8"
                        Case "5-9/16" : cFrameWidth = "5-3/4"
                        Case "5-11/16" : cFrameWidth = "5-7/8"
                        Case "5-13/16" : cFrameWidth = "5-7/8"
                        Case "5-15/16" : cFrameWidth = "6"
                    End Select
                End If

                b_NewSearchRecord = False                                     ' May not need these 30-Nov-2022
                bSomethingChangedWH = False

                '=========================================================Master Background Up & Down Loop - May Not Need These Loops

                b_NewRecord = True
                ' The item's live rows across all warehouses are loaded, and the scan checks
                ' whether at least one has this item number.
                Me.InventoryTableAdapterLive.FillByItemNo(Me.EvmeRelInventoryDataSet.Inventory, cItemNo)
                For Each row As Object In tblInventory.Rows
                    If Trim(row.c_itemno) = cItemNo Then
                        b_NewRecord = False
                        Exit For
                    End If
                Next

                ' When no row was found, the fill and scan are run once more.
                If b_NewRecord Then
                    Me.InventoryTableAdapterLive.FillByItemNo(Me.EvmeRelInventoryDataSet.Inventory, cItemNo)
                    For Each row As Object In tblInventory.Rows
                        If Trim(row.c_itemno) = cItemNo Then
                            b_NewRecord = False
                            Exit For
                        End If
                    Next
                End If

                '=========================================================Master Background Up & Down Loop

                For Each row As Object In tblInventory.Rows
                    ' The flag is reset per warehouse row, so the price-change date below is
                    ' stamped only on rows where a cost or price was actually written.
                    bChangedOnWHLine = False
                    If Trim(row.c_itemno) = cItemNo Then
                        ' Finding any live row marks the item as existing, which keeps the add
                        ' block below from creating duplicates.
                        b_NewSearchRecord = True
                        If m_CheckBoxDescrip.CheckState = CheckState.Checked Then
                            ' The description is copied even when the import value is empty, so a
                            ' blank description clears the live one.
                            row.c_descrip = cDescrip
                            bSomethingChangedWH = True
                        End If
                        If m_CheckBoxCost.CheckState = CheckState.Checked Then
                            ' Cost is written only when above zero, so a missing or zero cost
                            ' never wipes the live cost. N4 uses the current culture: 1234.5
                            ' becomes "1,234.5000" under en-US.
                            If nCost > 0 Then
                                row.c_cost = nCost.ToString("N4")
                                bChangedOnWHLine = True : bSomethingChangedWH = True
                            End If
                        End If
                        If m_CheckBoxChop.CheckState = CheckState.Checked Then
                            ' Each price follows the same rule as cost: written only when above
                            ' zero, formatted N2 (12.5 becomes "12.50"), and counted as a price
                            ' change.
                            If nPrice1 > 0 Then
                                row.c_price1 = nPrice1.ToString("N2")
                                bChangedOnWHLine = True : bSomethingChangedWH = True
                            End If
                        End If
                        If m_CheckBoxLength.CheckState = CheckState.Checked Then
                            If nPrice2 > 0 Then
                                row.c_price2 = nPrice2.ToString("N2")
                                bChangedOnWHLine = True : bSomethingChangedWH = True
                            End If
                        End If
                        If m_CheckBoxJoin.CheckState = CheckState.Checked Then
                            If nPrice3 > 0 Then
                                row.c_price3 = nPrice3.ToString("N2")
                                bChangedOnWHLine = True : bSomethingChangedWH = True
                            End If
                        End If
                        ' Price4 is controlled by the Unit checkbox and price5 by the SplitBox
                        ' checkbox. The checkbox names, not the column numbers, tell which box
                        ' drives which price.
                        If m_CheckBoxUnit.CheckState = CheckState.Checked Then
                            If nPrice4 > 0 Then
                                row.c_price4 = nPrice4.ToString("N2")
                                bChangedOnWHLine = True : bSomethingChangedWH = True
                            End If
                        End If
                        If m_CheckBoxSplitBox.CheckState = CheckState.Checked Then
                            If nPrice5 > 0 Then
                                row.c_price5 = nPrice5.ToString("N2")
                                bChangedOnWHLine = True : bSomethingChangedWH = True
                            End If
                        End If
                        ' The four alternate prices each have their own checkbox and the same
                        ' above-zero rule.
                        If m_CheckBoxAlt1.CheckState = CheckState.Checked Then
                            If nAltPrice1 > 0 Then
                                row.c_altprice1 = nAltPrice1.ToString("N2")
                                bChangedOnWHLine = True : bSomethingChangedWH = True
                            End If
                        End If
                        If m_CheckBoxAlt2.CheckState = CheckState.Checked Then
                            If nAltPrice2 > 0 Then
                                row.c_altprice2 = nAltPrice2.ToString("N2")
                                bChangedOnWHLine = True : bSomethingChangedWH = True
                            End If
                        End If
                        If m_CheckBoxAlt3.CheckState = CheckState.Checked Then
                            If nAltPrice3 > 0 Then
                                row.c_altprice3 = nAltPrice3.ToString("N2")
                                bChangedOnWHLine = True : bSomethingChangedWH = True
                            End If
                        End If
                        If m_CheckBoxAlt4.CheckState = CheckState.Checked Then
                            If nAltPrice4 > 0 Then
                                row.c_altprice4 = nAltPrice4.ToString("N2")
                                bChangedOnWHLine = True : bSomethingChangedWH = True
                            End If
                        End If
                        If m_CheckBoxWidth.CheckState = CheckState.Checked Then
                            ' Sizes are copied as they are, blanks included, and do not count as a
                            ' price change. Unlike the add path below, a blank size is not
                            ' replaced with ZNULL here.
                            row.c_mcwidth = cWidth
                            bSomethingChangedWH = True
                        End If
                        If m_CheckBoxHeight.CheckState = CheckState.Checked Then
                            row.c_mcheight = cHeight
                            bSomethingChangedWH = True
                        End If
                        If m_CheckBoxRabbet.CheckState = CheckState.Checked Then
                            row.c_mcrabbet = cRabbet
                            bSomethingChangedWH = True
                        End If
                        If m_CheckBoxOnHand.CheckState = CheckState.Checked Then
                            ' On-hand stock is written only when above zero, so an import of 0
                            ' cannot clear live stock. It sets only the save flag, not the
                            ' price-change date.
                            If nOnHand > 0 Then
                                row.c_onhand = nOnHand.ToString("N2")
                                bSomethingChangedWH = True
                            End If
                        End If
                        ' On existing rows the Add checkbox also controls the classification
                        ' fields. ZNULL and aBlank in the import mean "no value", so those fields
                        ' are left untouched.
                        If m_CheckBoxAdd.CheckState = CheckState.Checked Then
                            If cFrameWidth <> "None" Then
                                row.c_iwidth = cFrameWidth
                                bSomethingChangedWH = True
                            End If
                            If cColor <> "aBlank" Then
                                row.c_color = cColor
                                bSomethingChangedWH = True
                            End If
                            ' cItemCat is always set by the code above, so unless the import
                            ' catalog was ZNULL with an unmatched item type, the category is
                            ' rewritten here.
                            If cItemCat <> "ZNULL" Then
                                row.c_catalog = cItemCat
                                bSomethingChangedWH = True
                            End If
                            If cVendNo <> "ZNULL" Then
                                row.c_vendno = cVendNo
                                bSomethingChangedWH = True
                            End If
                            If cVendPartNo <> "ZNULL" Then
                                row.c_vpartno = cVendPartNo
                                bSomethingChangedWH = True
                            End If
                            If cUoM <> "aBlank" Then
                                row.c_uom = cUoM
                                bSomethingChangedWH = True
                            End If
                        End If
                        ' The update date is stamped on every matching row even when no box is
                        ' ticked. This alone does not set bSomethingChangedWH, so it neither
                        ' triggers a save nor marks the import row done.
                        row.c_dteupdated = Date.Now
                        If bChangedOnWHLine Then
                            row.c_dteprcchg = Date.Now
                        End If
                    End If
                Next

                ' New rows are created only when no live row exists for the item and adding is
                ' ticked. One row is created per recorded warehouse code.
                If Not b_NewSearchRecord Then

                    If m_CheckBoxAdd.CheckState = CheckState.Checked Then

                        For j = 0 To 49

                            ' The first empty slot ends the list. With no SHIPPING01 rows found,
                            ' slot 0 is empty and nothing is added.
                            If Trim(v_cWarehouseCodes(j)) = "" Then
                                Exit For
                            End If

                            newDataRow.Item("c_warehouse") = Trim(v_cWarehouseCodes(j))

                            cKeyIdTemplate = cItemNo
                            ' The key is built by padding with 30 zeros, appending warehouse and
                            ' item, and keeping the last 30 characters. For warehouse "01" and
                            ' item "AB123" the text is 37 long, so i - 29 = 8 and the key is 23
                            ' zeros followed by "01AB123". When warehouse plus item exceed 30
                            ' characters, the leading characters are cut off.
                            cKeyIdTemplate = "000000000000000000000000000000" & newDataRow.Item("c_warehouse") & (cKeyIdTemplate)
                            i = Len(cKeyIdTemplate)
                            cKeyId = Mid(cKeyIdTemplate, i - 29, 30)

                            newDataRow.Item("c_keyid") = cKeyId
                            newDataRow.Item("c_itemno") = cItemNo
                            newDataRow.Item("c_descrip") = cDescrip
                            newDataRow.Item("c_vpartno") = cVendPartNo
                            ' ZNULL is used throughout as the placeholder text for empty text
                            ' columns, and quantities and totals start as zero strings.
                            newDataRow.Item("c_auxitemno") = "ZNULL"
                            newDataRow.Item("c_class") = cSysClass
                            newDataRow.Item("c_location") = "ZNULL"                                           ' Location
                            newDataRow.Item("c_nonstock") = False
                            newDataRow.Item("c_reorder") = "0.00"
                            newDataRow.Item("c_onorder") = "0.00"
                            newDataRow.Item("c_onhand") = "0.00"
                            ' Stock and cost start at zero and take the import value only when it
                            ' is above zero, the same rule as on existing rows.
                            If nOnHand > 0 Then
                                newDataRow.Item("c_onhand") = nOnHand.ToString("N2")                                              ' On Hand
                            End If
                            newDataRow.Item("c_aloc") = "0.00"
                            newDataRow.Item("c_uom") = "Footage"
                            newDataRow.Item("c_uom") = cUoM
                            newDataRow.Item("c_eoq") = "1"
                            ' For non-moulding items cFrameWidth is "None", so that text is stored
                            ' as the width.
                            newDataRow.Item("c_iwidth") = cFrameWidth                                         ' Interior Width
                            newDataRow.Item("c_type") = [cType]                                                 ' Item Type
                            newDataRow.Item("c_type2") = cType2                                                 ' Item Type
                            newDataRow.Item("c_cost") = "0.0000"
                            If nCost > 0 Then
                                newDataRow.Item("c_cost") = nCost.ToString("N4")
                            End If
                            newDataRow.Item("c_costshp") = "0.0000"
                            newDataRow.Item("c_vendno") = cVendNo
                            newDataRow.Item("c_catalog") = cItemCat                                           ' Category
                            newDataRow.Item("c_dteadded") = Date.Now                                          ' Date Item Added
                            newDataRow.Item("c_dteupdated") = Date.Now
                            newDataRow.Item("c_dtepoeta") = Date.Now
                            newDataRow.Item("c_dtelstpo") = Date.Now
                            newDataRow.Item("c_dteprcchg") = Date.Now
                            newDataRow.Item("c_active") = True

                            ' On added rows every price is written as imported, including zero,
                            ' which differs from the above-zero rule used for existing rows.
                            newDataRow.Item("c_price1") = nPrice1.ToString("N2")                                          ' Chop Ft
                            newDataRow.Item("c_price2") = nPrice2.ToString("N2")                                          ' Mat Lengths
                            newDataRow.Item("c_price3") = nPrice3.ToString("N2")                                          ' Insert
                            newDataRow.Item("c_price4") = nPrice4.ToString("N2")                                          ' Unit
                            newDataRow.Item("c_price5") = nPrice5.ToString("N2")                                          ' C/C/Split Box
                            newDataRow.Item("c_altprice1") = nAltPrice1.ToString("N2")                                    ' Cost
                            newDataRow.Item("c_altqty1") = "0"
                            newDataRow.Item("c_altuom1") = "aBlank"
                            newDataRow.Item("c_altqty1") = "0"
                            newDataRow.Item("c_altdisc1") = False
                            newDataRow.Item("c_altprice2") = nAltPrice2.ToString("N2")                                    ' Cost
                            newDataRow.Item("c_altqty2") = "0"
                            newDataRow.Item("c_altuom2") = "aBlank"
                            newDataRow.Item("c_altdisc2") = False
                            newDataRow.Item("c_altprice3") = nAltPrice3.ToString("N2")                                    ' Cost
                            newDataRow.Item("c_altqty3") = "0"
                            newDataRow.Item("c_altuom3") = "aBlank"
                            newDataRow.Item("c_altdisc3") = False
                            newDataRow.Item("c_altprice4") = nAltPrice4.ToString("N2")                                    ' Cost
                            newDataRow.Item("c_altqty4") = "0"
                            newDataRow.Item("c_altdisc4") = False
                            ' The sales and quantity history buckets for current, last and
                            ' previous periods all start at zero.
                            newDataRow.Item("c_curt01") = "0.00"
                            newDataRow.Item("c_curt02") = "0.00"
                            newDataRow.Item("c_curt03") = "0.00"
                            newDataRow.Item("c_curt04") = "0.00"
                            newDataRow.Item("c_curt05") = "0.00"
                            newDataRow.Item("c_curt06") = "0.00"
                            newDataRow.Item("c_curt07") = "0.00"
                            newDataRow.Item("c_curt08") = "0.00"
                            newDataRow.Item("c_curt09") = "0.00"
                            newDataRow.Item("c_curt10") = "0.00"
                            newDataRow.Item("c_curt11") = "0.00"
                            newDataRow.Item("c_curt12") = "0.00"
                            newDataRow.Item("c_curt13") = "0.00"
                            newDataRow.Item("c_last01") = "0.00"
                            newDataRow.Item("c_last02") = "0.00"
                            newDataRow.Item("c_last03") = "0.00"
                            newDataRow.Item("c_last04") = "0.00"
                            newDataRow.Item("c_last05") = "0.00"
                            newDataRow.Item("c_last06") = "0.00"
                            newDataRow.Item("c_last07") = "0.00"
                            newDataRow.Item("c_last08") = "0.00"
                            newDataRow.Item("c_last09") = "0.00"
                            newDataRow.Item("c_last10") = "0.00"
                            newDataRow.Item("c_last11") = "0.00"
                            newDataRow.Item("c_last12") = "0.00"
                            newDataRow.Item("c_prev01") = "0.00"
                            newDataRow.Item("c_prev02") = "0.00"
                            newDataRow.Item("c_prev03") = "0.00"
                            newDataRow.Item("c_prev04") = "0.00"
                            newDataRow.Item("c_prev05") = "0.00"
                            newDataRow.Item("c_prev06") = "0.00"
                            newDataRow.Item("c_prev07") = "0.00"
                            newDataRow.Item("c_prev08") = "0.00"
                            newDataRow.Item("c_prev09") = "0.00"
                            newDataRow.Item("c_prev10") = "0.00"
                            newDataRow.Item("c_prev11") = "0.00"
                            newDataRow.Item("c_prev12") = "0.00"
                            newDataRow.Item("c_curtq01") = "0.00"
                            newDataRow.Item("c_curtq02") = "0.00"
                            newDataRow.Item("c_curtq03") = "0.00"
                            newDataRow.Item("c_curtq04") = "0.00"
                            newDataRow.Item("c_curtq05") = "0.00"
                            newDataRow.Item("c_curtq06") = "0.00"
                            newDataRow.Item("c_curtq07") = "0.00"
                            newDataRow.Item("c_curtq08") = "0.00"
                            newDataRow.Item("c_curtq09") = "0.00"
                            newDataRow.Item("c_curtq10") = "0.00"
                            newDataRow.Item("c_curtq11") = "0.00"
                            newDataRow.Item("c_curtq12") = "0.00"
                            newDataRow.Item("c_curtq13") = "0.00"
                            newDataRow.Item("c_lastq01") = "0.00"
                            newDataRow.Item("c_lastq02") = "0.00"
                            newDataRow.Item("c_lastq03") = "0.00"
                            newDataRow.Item("c_lastq04") = "0.00"
                            newDataRow.Item("c_lastq05") = "0.00"
                            newDataRow.Item("c_lastq06") = "0.00"
                            newDataRow.Item("c_lastq07") = "0.00"
                            newDataRow.Item("c_lastq08") = "0.00"
                            newDataRow.Item("c_lastq09") = "0.00"
                            newDataRow.Item("c_lastq10") = "0.00"
                            newDataRow.Item("c_lastq11") = "0.00"
                            newDataRow.Item("c_lastq12") = "0.00"
                            newDataRow.Item("c_prevq01") = "0.00"
                            newDataRow.Item("c_prevq02") = "0.00"
                            newDataRow.Item("c_prevq03") = "0.00"
                            newDataRow.Item("c_prevq04") = "0.00"
                            newDataRow.Item("c_prevq05") = "0.00"
                            newDataRow.Item("c_prevq06") = "0.00"
                            newDataRow.Item("c_prevq07") = "0.00"
                            newDataRow.Item("c_prevq08") = "0.00"
                            newDataRow.Item("c_prevq09") = "0.00"
                            newDataRow.Item("c_prevq10") = "0.00"
                            newDataRow.Item("c_prevq11") = "0.00"
                            newDataRow.Item("c_prevq12") = "0.00"
                            newDataRow.Item("c_qty1") = "0"
                            newDataRow.Item("c_qty2") = "0"
                            newDataRow.Item("c_qty3") = "0"
                            newDataRow.Item("c_qty4") = "0"
                            newDataRow.Item("c_qty5") = "0"
                            newDataRow.Item("c_disc1") = "0.00000"
                            newDataRow.Item("c_disc2") = "0.00000"
                            newDataRow.Item("c_disc3") = "0.00000"
                            newDataRow.Item("c_disc4") = "0.00000"
                            newDataRow.Item("c_disc5") = "0.00000"
                            ' Waste is kept to five decimals, matching the five-place discount
                            ' defaults above.
                            newDataRow.Item("c_waste") = nWaste.ToString("N5")
                            newDataRow.Item("c_pointlock") = False                                            ' Loyalty - POS
                            newDataRow.Item("c_webtype") = "001,New Items"
                            newDataRow.Item("c_taxable") = True
                            newDataRow.Item("c_avgbox") = nAvgBox.ToString("N2")                                          ' Avg Items per Box
                            newDataRow.Item("c_color") = cColor                                                 ' Color
                            newDataRow.Item("c_website") = True
                            ' The web image name is derived from the item number, for example
                            ' "AB123.jpg".
                            newDataRow.Item("c_webimage") = Trim(cItemNo) & ".jpg"
                            newDataRow.Item("c_altitems") = "ZNULL"
                            newDataRow.Item("c_popcode") = "ZNULL"
                            ' Mouldings get their own pop code, and all other items keep ZNULL.
                            If cSysClass = "Moulding" Then
                                newDataRow.Item("c_popcode") = "  0  0"
                            End If

                            newDataRow.Item("c_mcwidth") = "ZNULL"
                            ' Blank sizes are stored as ZNULL on added rows rather than as empty
                            ' text.
                            If Trim(cWidth) <> "" Then newDataRow.Item("c_mcwidth") = cWidth
                            newDataRow.Item("c_mcheight") = "ZNULL"
                            If Trim(cHeight) <> "" Then newDataRow.Item("c_mcheight") = cHeight
                            newDataRow.Item("c_mcrabbet") = "ZNULL"
                            If Trim(cRabbet) <> "" Then newDataRow.Item("c_mcrabbet") = cRabbet

                            newDataRow.Item("c_misc01") = "ZNULL"                                             ' Misc 1
                            newDataRow.Item("c_misc02") = "ZNULL"                                             ' Misc 2
                            newDataRow.Item("c_misc03") = "ZNULL"                                              ' Misc 3
                            newDataRow.Item("c_misc04") = "ZNULL"                                             ' Misc 4
                            newDataRow.Item("c_misc05") = "ZNULL"                                             ' Misc 5
                            newDataRow.Item("c_altvnd1") = "ZNULL"                                            ' Alt Vendor 1
                            newDataRow.Item("c_altvpn1") = "ZNULL"                                            ' Alt V/P # 1
                            newDataRow.Item("c_altcost1") = "0.0000"                                           ' Alt Cost 1
                            newDataRow.Item("c_altvnd2") = "ZNULL"                                            ' Alt Vendor 2
                            newDataRow.Item("c_altvpn2") = "ZNULL"                                            ' Alt V/P # 2
                            newDataRow.Item("c_altcost2") = "0.0000"                                          ' Alt Cost 2
                            newDataRow.Item("c_altvnd3") = "ZNULL"                                            ' Alt Vendor 3
                            newDataRow.Item("c_altvpn3") = "ZNULL"                                            ' Alt V/P # 3
                            newDataRow.Item("c_altcost3") = "0.0000"                                          ' Alt Cost 3
                            newDataRow.Item("c_frmtype") = "000"
                            newDataRow.Item("c_ml1") = "0"
                            newDataRow.Item("c_ml2") = "0"
                            newDataRow.Item("c_ml3") = "0"
                            newDataRow.Item("c_lstsync") = Date.Now
                            newDataRow.Item("c_notes") = "ZNULL"
                            newDataRow.Item("c_discontinued") = False
                            newDataRow.Item("c_pouom") = cUoM
                            newDataRow.Item("c_poaltqty") = "1"
                            newDataRow.Item("c_spare1") = "0.00"
                            newDataRow.Item("c_spare2") = "ZNULL"
                            newDataRow.Item("c_spare3") = False
                            newDataRow.Item("c_spare4") = "0"

                            ' The row is only pending in the dataset until the UpdateAll below
                            ' sends it to the live database.
                            tblInventory.Rows.Add(newDataRow)                       ' Adds the newDataRow to the Inventory table

                            ' A DataRow can be added to a table only once, so a new row is made
                            ' for the next warehouse.
                            newDataRow = EvmeRelInventoryDataSet.Inventory.NewRow           ' Create new row.

                            ' Adding a row counts as a change, so the item is saved and its import
                            ' row marked done.
                            bSomethingChangedWH = True

                        Next j

                    End If

                End If

                ' Live changes are committed item by item. If a save throws, the method stops.
                ' Earlier items stay saved in the live database, but their Y marks exist only in
                ' memory until the import table is saved below.
                If bSomethingChangedWH Then
                    ' Setting Y here is what keeps this import row from being processed again once
                    ' the import table is saved.
                    rowTtsItem.Item("c_updcode") = "Y"
                    Me.TableAdapterManagerLive.UpdateAll(Me.EvmeRelInventoryDataSet)
                End If

            End If

        Next

        p_ProGressBar(False, "Updating Live Target Data Table...", 0)

        DeclareSystemVar.v_WorkProGressBar.Hide()

        Try
            p_ProGressBar(True, "Updating Source Import Data Table...", 2)
            ' This save writes the Y marks. If it fails, the error is shown, the live updates
            ' remain, and the affected import rows still read N in the database, so a later run
            ' would apply them again.
            Me.TableAdapterManagerTaldaren.UpdateAll(Me.TaldarenInventoryDataSet)
            p_ProGressBar(False, "Updating Source Import Data Table...", 0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)                ' Did not TTSImport Table
        End Try

        DeclareSystemVar.v_WorkProGressBar.Hide()

        ' Both commands are disabled after a completed run, so the same import cannot be reapplied
        ' from this form unless something else re-enables them.
        CmdSaveAll.Enabled = False
        m_CmdUpdateInvt.Enabled = False
' A No answer to either prompt lands here, skipping all loading, saving and the button changes.
L01:

    End Sub

End Class
