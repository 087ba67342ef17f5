Imports Microsoft.Office.Interop
Imports System
Imports System.Data

Partial Public Class ImportExCel
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Marks every staged row with update code N again. The change stays in the dataset only;
    ''' enabling CmdSaveAll leaves the writing to that button.
    ''' </summary>
    Private Sub m_ReSetUpdLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles m_ReSetUpdLink.LinkClicked
        For Each dr As DataRow In TaldarenInventoryDataSet.InvtImport.Rows
            dr("c_updcode") = "N"
        Next
        CmdSaveAll.Enabled = True
    End Sub
    ''' <summary>
    ''' Marks every staged row with c_spare1 = R and writes the table right away, so that
    ''' m_CmdSourceDelete can later delete those rows.
    ''' </summary>
    Private Sub m_CmdSourceRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_CmdSourceRemove.Click
        v_Msg = "This will Remove (Reset All Source Import Data) as Done, Reuseable for Next New Import... Are you ready to Reset the Current Import Data?"
        ' The prompt is then asked through p_GetYesNo, and only an answer of No cancels.
        v_MsgIcon = 2
        Call p_GetYesNo()
        If v_ans = "No" Then
            Exit Sub
        End If
        Try
            ' The progress bar is shown around the loop and the save. It is hidden after the Try,
            ' so it also goes away when the save fails and the error is shown.
            Call p_ProGressBar(True, "Updating Source Import Data Table...", 2)
            For Each dr As DataRow In TaldarenInventoryDataSet.InvtImport.Rows
                dr("c_spare1") = "R"  ' Removed "D" denotes Delete)
            Next
            Call p_ProGressBar(False, "Updating Source Import Data Table...", 1)
            ' UpdateAll writes every pending change in the dataset, not only the R marks, so any
            ' earlier unsaved edits to InvtImport go out as well.
            TableAdapterManagerTaldaren.UpdateAll(TaldarenInventoryDataSet)
            Call p_ProGressBar(False, "Updating Source Import Data Table...", 0)
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
        End Try
        v_WorkProGressBar.Hide()

        ' SetFilter is called whether the save succeeded or failed.
        Call SetFilter()
    End Sub
    ''' <summary>
    ''' Deletes every staged row whose c_spare1 is R, the mark set by m_CmdSourceRemove, then saves
    ''' the deletions. Rows marked C (just imported) or with any other mark are kept.
    ''' </summary>
    Private Sub m_CmdSourceDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_CmdSourceDelete.Click
        v_Msg = "This will Delete All Items marked as Removed... Are you ready to Delete Removed Items From Import Data?"
        v_MsgIcon = 2
        Call p_GetYesNo()
        If v_ans = "No" Then
            Exit Sub
        End If
        Try
            Call p_ProGressBar(True, "Updating Source Import Data Table...", 2)

            For Each dr As DataRow In TaldarenInventoryDataSet.InvtImport.Rows
                If dr("c_spare1") = "R" Then
                    ' For rows loaded from the database, Delete only flags the row in the
                    ' DataTable; the database row is removed when UpdateAll runs below.
                    dr.Delete()
                End If
            Next
            Call p_ProGressBar(False, "Updating Source Import Data Table...", 1)
            TableAdapterManagerTaldaren.UpdateAll(TaldarenInventoryDataSet)
            Call p_ProGressBar(False, "Updating Source Import Data Table...", 0)
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
        End Try
        v_WorkProGressBar.Hide()

        Call SetFilter()
    End Sub
    ''' <summary>
    ''' Reads the "default" worksheet of Import.xlsx row by row into drNewMastRow and cleans the
    ''' item number into a 30-character key. It then either overwrites every staged row with that
    ''' key or adds the row to InvtImport. Nothing is saved to the database here; CmdSaveAll is
    ''' enabled instead.
    ''' </summary>
    Private Sub m_CmdImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_CmdImport.Click
        Dim vx_ExcelFileName As String = vp_LoadDrive + "\ExcelFiles\Import.xlsx"
        v_Msg = "Make sure this MS Spreadsheet Filename Exist: (" + vx_ExcelFileName + ") AND Did You Remove Old Import Data? ) Are you ready to Import New Data Into Source Data?"
        v_MsgIcon = 2
        Call p_GetYesNo()
        If v_ans = "No" Then
            Exit Sub
        End If

        ' The proper-case question is asked only when the extended columns are read. The flag it
        ' sets also governs the column 2 description.
        If m_CheckBoxAdd.CheckState = CheckState.Checked Then
            v_Msg = "Convert To Proper Case?"
            v_MsgIcon = 2
            Call p_GetYesNo()
            If v_ans = "Yes" Then
                vp_ConVertCase = True
            End If
        End If

        Dim xlApp As Microsoft.Office.Interop.Excel.Application
        Dim wb As Microsoft.Office.Interop.Excel.Workbook
        Dim ws As Microsoft.Office.Interop.Excel.Worksheet
        Dim cols As Integer
        Dim col As Integer
        Dim obj
        Dim usedRange As Microsoft.Office.Interop.Excel.Range

        xlApp = New Microsoft.Office.Interop.Excel.Application
        Try
            wb = xlApp.Workbooks.Open(vx_ExcelFileName)
            ' The worksheet must be named "default".
            ws = wb.Worksheets("default")
        Catch ex As Exception
            ' A missing file or sheet ends the import here, after the Excel started above is quit.
            xlApp.Quit()
            releaseObject(xlApp)
            MsgBox(ex.Message, vbCritical)
            Exit Sub
        End Try

        Dim rows As Integer = ws.Rows.Count

        usedRange = ws.UsedRange

        Dim vx_ImportAddFound As Boolean = False
        Dim vx_DataTable As DataTable
        Try
            Call p_ProGressBar(True, "Importing Spreadsheet Data...", 2)

            vx_DataTable = TaldarenInventoryDataSet.InvtImport
            drNewMastRow = TaldarenInventoryDataSet.InvtImport.NewRow()

            Dim vx_KeyId As String = ""
            Dim vx_NewKeyId As String = ""
            Dim vx_ItemNo As String = ""
            Dim vx_FullItemNo As String = ""

            Dim vx_Len As Int16 = 0
            Dim vx_LenFrom As Int16 = 0

            Dim vx_CellValue As String = ""
            Dim vx_ItemNoMatch As Boolean = True
            Dim pLus_f_m_Width As String = ""
            Dim pLus_f_m_Height As String = ""
            Dim pLus_f_m_Crabbet As String = ""
            Dim pLus_f_m_IWidth As String = ""
            Dim pLus_f_chkstr As String = ""
            Dim vp_work_Decimal As Decimal = 0

            ' Reading stops at the last row of the used range or at a row whose column A is END,
            ' whichever comes first.
            For row As Integer = 1 To usedRange.Rows.Count
                If Trim(ws.Cells(row, 1).value) = "END" Then
                    Exit For
                End If
                ' Defaults for each row. ZNULL in c_keyid marks a row that produced no item number
                ' key, and such rows are skipped at the match step below. Numeric fields are
                ' stored as text.
                drNewMastRow("c_keyid") = "ZNULL"
                drNewMastRow("c_itemno") = "ZNULL"
                drNewMastRow("c_descrip") = "ZNULL"
                drNewMastRow("c_cost") = "0.00"
                drNewMastRow("c_price1") = "0.00"
                drNewMastRow("c_price2") = "0.00"
                drNewMastRow("c_price3") = "0.00"
                drNewMastRow("c_price4") = "0.00"
                drNewMastRow("c_price5") = "0.00"
                drNewMastRow("c_altprice1") = "0.00"
                drNewMastRow("c_altprice2") = "0.00"
                drNewMastRow("c_altprice3") = "0.00"
                drNewMastRow("c_altprice4") = "0.00"

                drNewMastRow("c_mcwidth") = "ZNULL"
                drNewMastRow("c_mcheight") = "ZNULL"
                drNewMastRow("c_mcrabbet") = "ZNULL"
                drNewMastRow("c_updcode") = "N"
                drNewMastRow("c_spare1") = "C"  ' record Just Came into System!! not Deleted == "D"
                drNewMastRow("c_iwidth") = "None"
                drNewMastRow("c_itemtype") = "ZNULL"
                drNewMastRow("c_color") = "aBlank"

                drNewMastRow("c_waste") = "0.00000"
                drNewMastRow("c_onhand") = "0.00"
                drNewMastRow("c_avgbox") = "0.00"
                drNewMastRow("c_catalog") = "ZNULL"
                drNewMastRow("c_vendno") = "ZNULL"
                drNewMastRow("c_vendpartno") = "ZNULL"
                drNewMastRow("c_uom") = "aBlank"

                ' A row whose column A is the header text ItemNo skips all columns. Its key stays
                ' ZNULL, so it is not staged.
                If Trim(ws.Cells(row, 1).value) <> "ItemNo" Then
                    For col = 1 To usedRange.Columns.Count
                        obj = CType(usedRange.Cells(row, col), Microsoft.Office.Interop.Excel.Range)

                        vx_CellValue = Trim(obj.value)
                        If col = 1 Then
                            ' Example: " ab-12/x " becomes "AB-12/X". The filter loop then keeps
                            ' only characters found in the list of digits, hyphen and capitals,
                            ' giving "AB-12X". Spaces, slashes, dots and other punctuation are
                            ' dropped.
                            vx_ItemNo = UCase(Trim(obj.value))
                            vx_ItemNo = ValidationUtilities.f_ReturnWithOutReturnKey(vx_ItemNo)

                            vx_Len = Len(vx_ItemNo)
                            pLus_f_chkstr = ""
                            For pLus_f_numresult As Int16 = 1 To vx_Len
                                If f_IsThisCharPresent("1234567890-QWERTYUIOPASDFGHJKLZXCVBNM", Mid(vx_ItemNo, pLus_f_numresult, 1)) Then
                                    pLus_f_chkstr = pLus_f_chkstr + Mid(vx_ItemNo, pLus_f_numresult, 1)
                                End If
                            Next
                            vx_ItemNo = Trim(pLus_f_chkstr)
                            vx_FullItemNo = Trim(pLus_f_chkstr)

                            ' The adjustment applies to the cleaned number. Insert example: remove
                            ' text "XY", insert text "Z" and item "XY123" give "123" and then
                            ' "Z123". With an empty remove box the same item gives "ZXY123".
                            If Not m_RadioItemNoChange.Checked Then
                                '----Insert From Left----
                                If m_RadioItemInsert.Checked Then
                                    If Trim(m_AdjustItemNoRemoveTextBox.Text) <> "" Then  ' Before this any Adjustment, remove 
                                        vx_LenFrom = Len(Trim(m_AdjustItemNoRemoveTextBox.Text))
                                        vx_ItemNo = Mid(vx_FullItemNo, (vx_LenFrom + 1))
                                        vx_FullItemNo = vx_ItemNo
                                    End If
                                    vx_ItemNo = Trim(m_AdjustItemNoInsertTextBox.Text) + vx_FullItemNo   ' Then add this adjustment...
                                End If
                                '----Remove From Left------
                                If m_RadioItemRemoveFrom.Checked Then
                                    ' RemoveFrom example: remove text "AB", empty insert text and
                                    ' item "AB500" give "500". With insert text "C" the result is
                                    ' "C500". The cut goes by length only, so "QQ500" also gives
                                    ' "500", and a number no longer than the remove text is cut
                                    ' to "".
                                    vx_LenFrom = Len(Trim(m_AdjustItemNoRemoveTextBox.Text))
                                    vx_FullItemNo = Mid(vx_FullItemNo, (vx_LenFrom + 1))
                                    vx_ItemNo = Trim(m_AdjustItemNoInsertTextBox.Text) + vx_FullItemNo ' What if Previous Adjustment Exist, yes go with This...
                                    vx_FullItemNo = vx_ItemNo
                                End If
                                '-------------------------
                            End If
                            vx_ItemNo = Trim$(vx_ItemNo)

                            vx_Len = Len(vx_ItemNo)
                            ' An item number longer than 15 characters leaves the column loop at
                            ' once. c_keyid stays ZNULL, so the whole row, including its later
                            ' columns, is skipped.
                            If vx_Len > 15 Then         'INVTIMPTBL itemno 15
                                Exit For
                            End If

                            drNewMastRow("c_itemno") = vx_ItemNo
                            vx_ItemNo = Trim(drNewMastRow("c_itemno"))
                            ' The key is the fixed padding string ending in 1 plus the item
                            ' number, keeping the last 30 characters. Example: "AB12" gives 25
                            ' zeros, then "1", then "AB12". A 15-character number gives 14 zeros,
                            ' "1" and the number. A number that cleans to empty still yields 29
                            ' zeros and "1", so such a row is staged.
                            vx_NewKeyId = "0000000000000000000000000000000000000000001" + Trim$(vx_ItemNo)
                            vx_NewKeyId = Trim$(vx_NewKeyId)
                            vx_LenFrom = Len(vx_NewKeyId)
                            drNewMastRow("c_keyid") = Mid(vx_NewKeyId, (vx_LenFrom - 29), 30)
                        End If

                        If col = 2 Then
                            ' Description: f_ReturnWithOutReturnKey is applied first. The text is
                            ' then cut to 50 characters and optionally proper-cased. A blank cell
                            ' leaves ZNULL.
                            vx_CellValue = ValidationUtilities.f_ReturnWithOutReturnKey(vx_CellValue)
                            If vx_CellValue <> "" Then
                                vx_Len = Len(vx_CellValue)
                                If vx_Len > 50 Then         'INVTIMPTBL
                                    vx_CellValue = Mid(vx_CellValue, 1, 50)
                                End If
                                If vp_ConVertCase Then
                                    vx_CellValue = StrConv(vx_CellValue, VbStrConv.ProperCase)
                                End If
                                drNewMastRow("c_descrip") = vx_CellValue
                            End If
                        End If

                        If col = 3 Then
                            If vx_CellValue <> "" Then
                                ' Cost is stored as the cell's trimmed text without parsing,
                                ' unlike the prices below.
                                drNewMastRow("c_cost") = vx_CellValue
                            End If
                        End If
                        If col = 4 Then
                            If vx_CellValue <> "" Then
                                ' Columns 4 to 12 are prices. TryParse leaves 0 on failure, so
                                ' "abc" is stored as "0.00", and "12.5" becomes "12.50". N2 also
                                ' inserts the current culture's group separators, for example
                                ' "1,234.50".
                                Decimal.TryParse(vx_CellValue, vp_work_Decimal)
                                drNewMastRow("c_price1") = vp_work_Decimal.ToString("N2")
                            End If
                        End If
                        If col = 5 Then
                            If vx_CellValue <> "" Then
                                Decimal.TryParse(vx_CellValue, vp_work_Decimal)
                                drNewMastRow("c_price2") = vp_work_Decimal.ToString("N2")
                            End If
                        End If
                        If col = 6 Then
                            If vx_CellValue <> "" Then
                                Decimal.TryParse(vx_CellValue, vp_work_Decimal)
                                drNewMastRow("c_price3") = vp_work_Decimal.ToString("N2")
                            End If
                        End If
                        If col = 7 Then
                            If vx_CellValue <> "" Then
                                Decimal.TryParse(vx_CellValue, vp_work_Decimal)
                                drNewMastRow("c_price4") = vp_work_Decimal.ToString("N2")
                            End If
                        End If
                        If col = 8 Then
                            If vx_CellValue <> "" Then
                                Decimal.TryParse(vx_CellValue, vp_work_Decimal)
                                drNewMastRow("c_price5") = vp_work_Decimal.ToString("N2")
                            End If
                        End If
                        If col = 9 Then
                            If vx_CellValue <> "" Then
                                Decimal.TryParse(vx_CellValue, vp_work_Decimal)
                                drNewMastRow("c_altprice1") = vp_work_Decimal.ToString("N2")
                            End If
                        End If
                        If col = 10 Then
                            If vx_CellValue <> "" Then
                                Decimal.TryParse(vx_CellValue, vp_work_Decimal)
                                drNewMastRow("c_altprice2") = vp_work_Decimal.ToString("N2")
                            End If
                        End If
                        If col = 11 Then
                            If vx_CellValue <> "" Then
                                Decimal.TryParse(vx_CellValue, vp_work_Decimal)
                                drNewMastRow("c_altprice3") = vp_work_Decimal.ToString("N2")
                            End If
                        End If
                        If col = 12 Then
                            If vx_CellValue <> "" Then
                                Decimal.TryParse(vx_CellValue, vp_work_Decimal)
                                drNewMastRow("c_altprice4") = vp_work_Decimal.ToString("N2")
                            End If
                        End If

                        If col = 13 Then
                            vx_CellValue = ValidationUtilities.f_ReturnWithOutReturnKey(vx_CellValue)
                            If vx_CellValue <> "" Then
                                ' Columns 13 to 15 are stored as the text that f_ReturnFractions
                                ' returns. A blank cell keeps ZNULL.
                                pLus_f_m_Width = f_ReturnFractions(vx_CellValue)
                                drNewMastRow("c_mcwidth") = pLus_f_m_Width
                            End If
                        End If
                        If col = 14 Then
                            vx_CellValue = ValidationUtilities.f_ReturnWithOutReturnKey(vx_CellValue)
                            If vx_CellValue <> "" Then
                                pLus_f_m_Height = f_ReturnFractions(vx_CellValue)
                                drNewMastRow("c_mcheight") = pLus_f_m_Height
                            End If
                        End If
                        If col = 15 Then
                            vx_CellValue = ValidationUtilities.f_ReturnWithOutReturnKey(vx_CellValue)
                            If vx_CellValue <> "" Then
                                pLus_f_m_Crabbet = f_ReturnFractions(vx_CellValue)
                                drNewMastRow("c_mcrabbet") = pLus_f_m_Crabbet
                            End If
                        End If

                        ' Extended columns. When the box is unchecked they keep the defaults None,
                        ' ZNULL, aBlank and zeros.
                        If m_CheckBoxAdd.CheckState = CheckState.Checked Then
                            If col = 16 Then
                                vx_CellValue = ValidationUtilities.f_ReturnWithOutReturnKey(vx_CellValue)
                                If vx_CellValue <> "" Then
                                    pLus_f_m_IWidth = f_ReturnFractions(vx_CellValue)
                                    ' A leading "0-" is cut from the returned text, so "0-3/4"
                                    ' becomes "3/4".
                                    If Mid(pLus_f_m_IWidth, 1, 2) = "0-" Then
                                        vx_Len = Len(pLus_f_m_IWidth)
                                        vx_LenFrom = 2
                                        pLus_f_m_IWidth = Mid(pLus_f_m_IWidth, (vx_LenFrom + 1), vx_Len - vx_LenFrom)
                                    End If
                                    drNewMastRow("c_iwidth") = pLus_f_m_IWidth
                                End If
                            End If
                            If col = 17 Then
                                vx_CellValue = ValidationUtilities.f_ReturnWithOutReturnKey(vx_CellValue)
                                If vx_CellValue <> "" Then
                                    If vp_ConVertCase Then
                                        vx_CellValue = StrConv(vx_CellValue, VbStrConv.ProperCase)
                                    End If
                                    drNewMastRow("c_itemtype") = vx_CellValue
                                End If
                            End If
                            If col = 18 Then
                                vx_CellValue = ValidationUtilities.f_ReturnWithOutReturnKey(vx_CellValue)
                                If vx_CellValue <> "" Then
                                    If vp_ConVertCase Then
                                        vx_CellValue = StrConv(vx_CellValue, VbStrConv.ProperCase)
                                    End If
                                    drNewMastRow("c_color") = vx_CellValue
                                End If
                            End If
                            If col = 19 Then
                                If vx_CellValue <> "" Then
                                    ' Waste, on hand and average box are stored as raw text, like
                                    ' cost.
                                    drNewMastRow("c_waste") = vx_CellValue
                                End If
                            End If
                            If col = 20 Then
                                If vx_CellValue <> "" Then
                                    drNewMastRow("c_onhand") = vx_CellValue
                                End If
                            End If
                            If col = 21 Then
                                If vx_CellValue <> "" Then
                                    drNewMastRow("c_avgbox") = vx_CellValue
                                End If
                            End If
                            If col = 22 Then
                                vx_CellValue = ValidationUtilities.f_ReturnWithOutReturnKey(vx_CellValue)
                                If vx_CellValue <> "" Then
                                    If vp_ConVertCase Then
                                        vx_CellValue = StrConv(vx_CellValue, VbStrConv.ProperCase)
                                    End If
                                    drNewMastRow("c_catalog") = vx_CellValue
                                End If
                            End If
                            If col = 23 Then
                                vx_CellValue = ValidationUtilities.f_ReturnWithOutReturnKey(vx_CellValue)
                                If vx_CellValue <> "" Then
                                    ' Vendor number and vendor part number are always upper-cased,
                                    ' whatever the proper-case answer.
                                    vx_CellValue = StrConv(vx_CellValue, VbStrConv.Uppercase)
                                    drNewMastRow("c_vendno") = vx_CellValue
                                End If
                            End If
                            If col = 24 Then
                                vx_CellValue = ValidationUtilities.f_ReturnWithOutReturnKey(vx_CellValue)
                                If vx_CellValue <> "" Then
                                    vx_CellValue = StrConv(vx_CellValue, VbStrConv.Uppercase)
                                    drNewMastRow("c_vendpartno") = vx_CellValue
                                End If
                            End If
                            If col = 25 Then
                                vx_CellValue = ValidationUtilities.f_ReturnWithOutReturnKey(vx_CellValue)
                                If vx_CellValue <> "" Then
                                    If vp_ConVertCase Then
                                        vx_CellValue = StrConv(vx_CellValue, VbStrConv.ProperCase)
                                    End If
                                    drNewMastRow("c_uom") = vx_CellValue
                                End If
                            End If
                        End If
                    Next  '----------End of Next COL----------------
                End If

                ' Every staged row with the same key is overwritten field by field, which sets
                ' c_updcode back to N and c_spare1 back to C. The loop does not stop at the first
                ' match. If no row matches, the working row itself is added.
                If Trim(drNewMastRow("c_keyid")) <> "ZNULL" Then
                    vx_ImportAddFound = True
                    vx_ItemNoMatch = False
                    ' Added rows join this table at once. A number repeated later in the same
                    ' spreadsheet therefore updates the row added for its first occurrence, and
                    ' the last occurrence's values win.
                    For Each dr As DataRow In vx_DataTable.Rows
                        If Trim(dr("c_keyid")) = Trim(drNewMastRow("c_keyid")) Then
                            vx_ItemNoMatch = True
                            dr("c_itemno") = drNewMastRow("c_itemno")
                            dr("c_descrip") = drNewMastRow("c_descrip")
                            dr("c_cost") = drNewMastRow("c_cost")
                            dr("c_price1") = drNewMastRow("c_price1")

                            dr("c_price2") = drNewMastRow("c_price2")
                            dr("c_price3") = drNewMastRow("c_price3")
                            dr("c_price4") = drNewMastRow("c_price4")
                            dr("c_price5") = drNewMastRow("c_price5")
                            dr("c_altprice1") = drNewMastRow("c_altprice1")
                            dr("c_altprice2") = drNewMastRow("c_altprice2")
                            dr("c_altprice3") = drNewMastRow("c_altprice3")
                            dr("c_altprice4") = drNewMastRow("c_altprice4")
                            dr("c_mcwidth") = drNewMastRow("c_mcwidth")
                            dr("c_mcheight") = drNewMastRow("c_mcheight")
                            dr("c_mcrabbet") = drNewMastRow("c_mcrabbet")
                            dr("c_updcode") = drNewMastRow("c_updcode")
                            dr("c_spare1") = drNewMastRow("c_spare1")  ' record just came into system
                            dr("c_iwidth") = drNewMastRow("c_iwidth")
                            dr("c_itemtype") = drNewMastRow("c_itemtype")
                            dr("c_color") = drNewMastRow("c_color")

                            dr("c_waste") = drNewMastRow("c_waste")
                            dr("c_onhand") = drNewMastRow("c_onhand")
                            dr("c_avgbox") = drNewMastRow("c_avgbox")
                            dr("c_catalog") = drNewMastRow("c_catalog")
                            dr("c_vendno") = drNewMastRow("c_vendno")
                            dr("c_vendpartno") = drNewMastRow("c_vendpartno")
                            dr("c_uom") = drNewMastRow("c_uom")
                        End If

                    Next
                    If Not vx_ItemNoMatch Then
                        vx_DataTable.Rows.Add(drNewMastRow)
                        ' A new row is needed only after Add, because an added DataRow belongs to
                        ' the table. When a match was found, the same working row is reset and
                        ' reused instead.
                        drNewMastRow = TaldarenInventoryDataSet.InvtImport.NewRow()
                    End If

                End If
            Next
            ' An error ends the import at the failing row. Rows already added or updated stay in
            ' the dataset.
            Call p_ProGressBar(False, "Importing Spreadsheet Data...", 0)
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
        End Try

        ' Close and Quit run after the Try, so they also run when a row raises an error and the
        ' import ends early. releaseObject is then given each COM object.
        wb.Close()
        xlApp.Quit()

        releaseObject(xlApp)
        releaseObject(wb)
        releaseObject(ws)

        v_WorkProGressBar.Hide()

        ' vx_ImportAddFound is set by any row with a key, whether it was matched or added. After
        ' that, Import stays disabled on this form.
        If vx_ImportAddFound = True Then
            CmdSaveAll.Enabled = True
            m_CmdImport.Enabled = False
        End If

    End Sub

End Class
