Imports System.Threading
Imports Microsoft.Office.Interop
Partial Public Class ImportCust
    Inherits System.Windows.Forms.Form

#Region " IMPORTS SPREADSHEETS - MANUAL DATA ENTRY TOOL "

#Region " LOAD MS SPREADSHEET DATA "

    ''' <summary>
    ''' Runs a full import of the fixed workbook into the CustImport table. It confirms with the
    ''' user, opens Excel, and reads each row of the used range until a row whose first cell is END.
    ''' It builds one candidate row per sheet row and either overwrites every existing row with the
    ''' same c_custno or adds the candidate as a new row. Finally it closes Excel and turns on the
    ''' save button if any row carried an account number.
    ''' </summary>
    Private Sub m_CmdImport_Click(sender As System.Object, e As System.EventArgs) Handles m_CmdImport.Click

        ' The path is always vp_LoadDrive plus the fixed folder and file name, so the workbook
        ' must be saved there under exactly this name before the import starts.
        Dim cWorkFilename As String = vp_LoadDrive & "\ExcelFiles\ImportCust.xlsx"
        v_Msg = "Make sure this MS Spreadsheet Filename Exist: (" & cWorkFilename & ") AND Did You Remove Old Import Data? ) Are you ready to Import New Data Into Source Data?"
        v_MsgIcon = 2
        Call p_GetYesNo()

        ' p_GetYesNo leaves the answer in v_ans, and only an exact "No" stops here. Because this
        ' check comes before Excel is started, declining leaves nothing to clean up.
        If v_ans = "No" Then
            Exit Sub
        End If

        ' The proper-case question is only asked when the Add box is checked. Nothing in this
        ' handler sets vp_ConVertCase back to False, so a Yes given on an earlier import still
        ' applies to later ones.
        If m_CheckBoxAdd.CheckState = System.Windows.Forms.CheckState.Checked Then
            v_Msg = "Convert To Proper Case?"
            v_MsgIcon = 2
            Call p_GetYesNo()
            If v_ans = "Yes" Then vp_ConVertCase = True
        End If

        ' Starts its own Excel instance. The Close, Quit and releaseObject calls after the Try
        ' block are what shut it down again, so any new early exit added after this point has to
        ' run them too.
        Dim xlApp As New Microsoft.Office.Interop.Excel.Application
        Dim xlWorkbook As Microsoft.Office.Interop.Excel.Workbook
        Dim xlWorksheet As Microsoft.Office.Interop.Excel.Worksheet
        Try
            xlWorkbook = xlApp.Workbooks.Open(cWorkFilename)
            ' The sheet must be named "default".
            xlWorksheet = CType(xlWorkbook.Worksheets("default"), Microsoft.Office.Interop.Excel.Worksheet)
        Catch ex As Exception
            ' A missing file or sheet ends the import here, after the Excel started above is quit.
            xlApp.Quit()
            releaseObject(xlApp)
            MsgBox(ex.Message, vbOKOnly + vbCritical)
            Exit Sub
        End Try
        'GET # OF EXCEL ROWS & COLUMNS
        Dim r As Integer
        Dim c As Integer
        Dim iRowCount As Integer = xlWorksheet.Rows.Count
        Dim cell As Object
        ' UsedRange bounds both loops. usedRange.Cells(r, c) counts from the range's top-left cell,
        ' while xlWorksheet.Cells(r, 1) counts from A1, so the END and AcctNo checks only line up
        ' with the data when the used range begins at A1.
        Dim usedRange As Microsoft.Office.Interop.Excel.Range = xlWorksheet.UsedRange
        ' cDirty becomes True once any sheet row yields an account number, and it alone decides
        ' whether saving is enabled at the end.
        Dim cDirty As Boolean = False
        Dim cExcelTable As DataTable
        Dim cExcelNumber As String
        Dim cPrevExcelNumber As String
        Dim tLen As Int16
        Dim nLen As Int16
        Dim cSpreadSheetCell As String
        Dim cThisRowHasNoData As Boolean
        Try
            p_ProGressBar(True, "Importing Spreadsheet Data...", 2)
            ' cExcelTable refers to the dataset's own CustImport table, so every update and Add
            ' below changes the bound data directly.
            cExcelTable = Me.TaldarenInventoryDataSet.CustImport
            ' One detached row is reused for every sheet row. It is reset at the start of each
            ' pass and replaced only after it has been added to the table.
            drNewMastRow = Me.TaldarenInventoryDataSet.CustImport.NewRow()
            cExcelNumber = ""
            cPrevExcelNumber = ""
            tLen = 0
            nLen = 0
            cSpreadSheetCell = ""
            ' This flag is set to True when an existing row with the same c_custno is found. The
            ' candidate row is added only while the flag stays False.
            cThisRowHasNoData = True
            For r = 1 To usedRange.Rows.Count
                ' A first cell of END ends the import even if more used rows follow it. Rows after
                ' END are never read.
                If Trim(xlWorksheet.Cells(r, 1).value) = "END" Then
                    Exit For
                Else
                    ' Every column is reset to ZNULL before each row, except c_updcode (N) and
                    ' c_taxid (C). Empty cells, and columns the sheet never fills, therefore keep
                    ' these values. Columns 13 and beyond are read but not stored, and c_tolphone,
                    ' the fax, mobile, website, e-mail, terms and misc2 to misc5 columns are never
                    ' filled from the sheet.
                    drNewMastRow("c_custno") = "ZNULL"
                    drNewMastRow("c_company") = "ZNULL"
                    drNewMastRow("c_addr1") = "ZNULL"
                    drNewMastRow("c_addr2") = "ZNULL"
                    drNewMastRow("c_addr3") = "ZNULL"
                    drNewMastRow("c_addr4") = "ZNULL"
                    drNewMastRow("c_city") = "ZNULL"
                    drNewMastRow("c_state") = "ZNULL"
                    drNewMastRow("c_zip") = "ZNULL"
                    drNewMastRow("c_contact") = "ZNULL"
                    drNewMastRow("c_locphone") = "ZNULL"
                    drNewMastRow("c_tolphone") = "ZNULL"
                    drNewMastRow("c_locfaxphone") = "ZNULL"
                    drNewMastRow("c_mobilephone") = "ZNULL"
                    drNewMastRow("c_website") = "ZNULL"
                    drNewMastRow("c_email") = "ZNULL"
                    drNewMastRow("c_updcode") = "N"
                    drNewMastRow("c_taxid") = "C"
                    drNewMastRow("c_terms") = "ZNULL"
                    drNewMastRow("c_misc1") = "ZNULL"
                    drNewMastRow("c_misc2") = "ZNULL"
                    drNewMastRow("c_misc3") = "ZNULL"
                    drNewMastRow("c_misc4") = "ZNULL"
                    drNewMastRow("c_misc5") = "ZNULL"

                    ' The header row, marked AcctNo in its first cell, skips column reading
                    ' entirely. Its c_custno stays ZNULL, so the check further down drops it.
                    If Trim(xlWorksheet.Cells(r, 1).value) <> "AcctNo" Then
                        ''    Once we get to the END of Data ROW FLAG we stop looking for data
                        For c = 1 To usedRange.Columns.Count

                            cell = CType(usedRange.Cells(r, c), Microsoft.Office.Interop.Excel.Range)
                            ' Every cell is trimmed into text first. Empty cells give "", which
                            ' the per-column checks treat as "leave ZNULL".
                            cSpreadSheetCell = Trim(cell.value)
                            If c = 1 Then
                                ' The account number is upper-cased before any adjustment, so the
                                ' remove and insert options work on the upper-case text.
                                cPrevExcelNumber = UCase(Trim(cell.value))
                                cExcelNumber = f_ReturnWithOutReturnKey(cPrevExcelNumber)
                                cPrevExcelNumber = cExcelNumber

                                If Not m_RadioItemNoChange.Checked Then
                                    ' With Insert selected, a non-blank remove box first cuts off
                                    ' as many leading characters as the remove text is long; the
                                    ' characters themselves are not compared. Then the insert text
                                    ' is put in front. Example: AB123 with remove "AB" and insert
                                    ' "9" becomes 123 and then 9123.
                                    If m_RadioItemInsert.Checked Then
                                        ' Remove and then insert should be treated the same
                                        If Trim(m_AdjustItemNoRemoveTextBox.Text) <> "" Then
                                            tLen = Len(cPrevExcelNumber)
                                            nLen = Len(Trim(m_AdjustItemNoRemoveTextBox.Text))
                                            cExcelNumber = Mid$(cPrevExcelNumber, nLen + 1, tLen - nLen)
                                            cPrevExcelNumber = cExcelNumber
                                        End If
                                        cExcelNumber = Trim(m_AdjustItemNoInsertTextBox.Text) & cPrevExcelNumber
                                    End If
                                    ' With Remove selected, the leading characters are cut the
                                    ' same way and the insert text, possibly empty, goes in front.
                                    ' A blank remove box gives nLen 0, which keeps the whole
                                    ' number. Remove text longer than the number gives Mid a
                                    ' negative length, which raises an error into the Catch and
                                    ' ends the import.
                                    If m_RadioItemRemoveFrom.Checked Then
                                        tLen = Len(cPrevExcelNumber)
                                        nLen = Len(Trim(m_AdjustItemNoRemoveTextBox.Text))
                                        cExcelNumber = Mid$(cPrevExcelNumber, nLen + 1, tLen - nLen)
                                        cExcelNumber = Trim(m_AdjustItemNoInsertTextBox.Text) & cExcelNumber
                                    End If
                                End If

                                cExcelNumber = Trim(cExcelNumber)
                                tLen = Len(cExcelNumber)
                                ' A number longer than six characters leaves the column loop
                                ' before c_custno is set. The row keeps ZNULL and is never stored.
                                If tLen > 6 Then
                                    Exit For
                                End If
                                ' Shorter numbers are left-padded with zeros to exactly six
                                ' characters. Example: 42 becomes "0000000042" (length 10), and
                                ' Mid from position 5 for 6 gives 000042. A blank first cell pads
                                ' to 000000, so such a row is stored under that number.
                                If tLen < 6 Then
                                    cPrevExcelNumber = Trim("00000000" & Trim(cExcelNumber))
                                    nLen = Len(cPrevExcelNumber)
                                    cExcelNumber = Mid(cPrevExcelNumber, nLen - 5, 6)
                                End If

                                drNewMastRow("c_custno") = cExcelNumber

                            End If
                            ' Columns 2 to 7 (company, addr1 to addr4, city) share one pattern.
                            ' Each value is cleaned, cut to its first 50 characters, and
                            ' proper-cased only when vp_ConVertCase is set. An empty cell leaves
                            ' ZNULL.
                            If c = 2 Then
                                cSpreadSheetCell = f_ReturnWithOutReturnKey(cSpreadSheetCell)
                                If cSpreadSheetCell <> "" Then
                                    tLen = Len(cSpreadSheetCell)
                                    If tLen > 50 Then
                                        cSpreadSheetCell = Mid(cSpreadSheetCell, 1, 50)
                                    End If
                                    If vp_ConVertCase = True Then
                                        cSpreadSheetCell = StrConv(cSpreadSheetCell, vbProperCase)
                                    End If
                                    drNewMastRow("c_company") = cSpreadSheetCell
                                End If
                            End If
                            If c = 3 Then
                                cSpreadSheetCell = f_ReturnWithOutReturnKey(cSpreadSheetCell)
                                If cSpreadSheetCell <> "" Then
                                    tLen = Len(cSpreadSheetCell)
                                    If tLen > 50 Then
                                        cSpreadSheetCell = Mid(cSpreadSheetCell, 1, 50)
                                    End If
                                    If vp_ConVertCase = True Then
                                        cSpreadSheetCell = StrConv(cSpreadSheetCell, vbProperCase)
                                    End If
                                    drNewMastRow("c_addr1") = cSpreadSheetCell
                                End If
                            End If
                            If c = 4 Then
                                cSpreadSheetCell = f_ReturnWithOutReturnKey(cSpreadSheetCell)
                                If cSpreadSheetCell <> "" Then
                                    tLen = Len(cSpreadSheetCell)
                                    If tLen > 50 Then
                                        cSpreadSheetCell = Mid(cSpreadSheetCell, 1, 50)
                                    End If
                                    If vp_ConVertCase = True Then
                                        cSpreadSheetCell = StrConv(cSpreadSheetCell, vbProperCase)
                                    End If
                                    drNewMastRow("c_addr2") = cSpreadSheetCell
                                End If
                            End If
                            If c = 5 Then
                                cSpreadSheetCell = f_ReturnWithOutReturnKey(cSpreadSheetCell)
                                If cSpreadSheetCell <> "" Then
                                    tLen = Len(cSpreadSheetCell)
                                    If tLen > 50 Then
                                        cSpreadSheetCell = Mid(cSpreadSheetCell, 1, 50)
                                    End If
                                    If vp_ConVertCase = True Then
                                        cSpreadSheetCell = StrConv(cSpreadSheetCell, vbProperCase)
                                    End If
                                    drNewMastRow("c_addr3") = cSpreadSheetCell
                                End If
                            End If
                            If c = 6 Then
                                cSpreadSheetCell = f_ReturnWithOutReturnKey(cSpreadSheetCell)
                                If cSpreadSheetCell <> "" Then
                                    tLen = Len(cSpreadSheetCell)
                                    If tLen > 50 Then
                                        cSpreadSheetCell = Mid(cSpreadSheetCell, 1, 50)
                                    End If
                                    If vp_ConVertCase = True Then
                                        cSpreadSheetCell = StrConv(cSpreadSheetCell, vbProperCase)
                                    End If
                                    drNewMastRow("c_addr4") = cSpreadSheetCell
                                End If
                            End If
                            If c = 7 Then
                                cSpreadSheetCell = f_ReturnWithOutReturnKey(cSpreadSheetCell)
                                If cSpreadSheetCell <> "" Then
                                    tLen = Len(cSpreadSheetCell)
                                    If tLen > 50 Then
                                        cSpreadSheetCell = Mid(cSpreadSheetCell, 1, 50)
                                    End If
                                    If vp_ConVertCase = True Then
                                        cSpreadSheetCell = StrConv(cSpreadSheetCell, vbProperCase)
                                    End If
                                    drNewMastRow("c_city") = cSpreadSheetCell
                                End If
                            End If
                            ' The state column always has 000 appended, is cut to five characters
                            ' and is upper-cased, whatever the case option says. Example: tx
                            ' becomes tx000 and then TX000, while Texas becomes Texas000, then
                            ' Texas, then TEXAS.
                            If c = 8 Then
                                cSpreadSheetCell = f_ReturnWithOutReturnKey(cSpreadSheetCell)
                                If cSpreadSheetCell <> "" Then
                                    cSpreadSheetCell = cSpreadSheetCell & "000"
                                    tLen = Len(cSpreadSheetCell)
                                    If tLen > 5 Then
                                        cSpreadSheetCell = Mid(cSpreadSheetCell, 1, 5)
                                    End If
                                    cSpreadSheetCell = StrConv(cSpreadSheetCell, vbUpperCase)
                                    drNewMastRow("c_state") = cSpreadSheetCell
                                End If
                            End If
                            ' The zip (10 characters), column 10 into c_locphone (20) and column
                            ' 11 into c_misc1 (50) are only cleaned and truncated. The case option
                            ' never changes them.
                            If c = 9 Then
                                cSpreadSheetCell = f_ReturnWithOutReturnKey(cSpreadSheetCell)
                                If cSpreadSheetCell <> "" Then
                                    tLen = Len(cSpreadSheetCell)
                                    If tLen > 10 Then
                                        cSpreadSheetCell = Mid(cSpreadSheetCell, 1, 10)
                                    End If
                                    If vp_ConVertCase = True Then
                                    End If
                                    drNewMastRow("c_zip") = cSpreadSheetCell
                                End If
                            End If
                            If c = 10 Then
                                cSpreadSheetCell = f_ReturnWithOutReturnKey(cSpreadSheetCell)
                                If cSpreadSheetCell <> "" Then
                                    tLen = Len(cSpreadSheetCell)
                                    If tLen > 20 Then
                                        cSpreadSheetCell = Mid(cSpreadSheetCell, 1, 20)
                                    End If
                                    If vp_ConVertCase = True Then
                                    End If
                                    drNewMastRow("c_locphone") = cSpreadSheetCell
                                End If
                            End If
                            If c = 11 Then
                                cSpreadSheetCell = f_ReturnWithOutReturnKey(cSpreadSheetCell)
                                If cSpreadSheetCell <> "" Then
                                    tLen = Len(cSpreadSheetCell)
                                    If tLen > 50 Then
                                        cSpreadSheetCell = Mid(cSpreadSheetCell, 1, 50)
                                    End If
                                    If vp_ConVertCase = True Then
                                    End If
                                    drNewMastRow("c_misc1") = cSpreadSheetCell
                                End If
                            End If
                            ' Column 12 goes to c_contact, cut to 35 characters and proper-cased
                            ' when the option is on.
                            If c = 12 Then
                                cSpreadSheetCell = f_ReturnWithOutReturnKey(cSpreadSheetCell)
                                If cSpreadSheetCell <> "" Then
                                    tLen = Len(cSpreadSheetCell)
                                    If tLen > 35 Then
                                        cSpreadSheetCell = Mid(cSpreadSheetCell, 1, 35)
                                    End If
                                    If vp_ConVertCase = True Then
                                        cSpreadSheetCell = StrConv(cSpreadSheetCell, vbProperCase)
                                    End If
                                    drNewMastRow("c_contact") = cSpreadSheetCell
                                End If
                            End If

                            If m_CheckBoxAdd.CheckState = System.Windows.Forms.CheckState.Checked Then
                            End If

                        Next
                    End If

                    ' Only rows that ended up with an account number are stored. Header rows and
                    ' over-long numbers keep ZNULL and fall through.
                    If Trim(drNewMastRow("c_custno")) <> "ZNULL" Then
                        cDirty = True
                        cThisRowHasNoData = False
                        ' Scans the whole table for every sheet row, so the work grows with sheet
                        ' rows times table rows. Every row with a matching c_custno is
                        ' overwritten, not just the first. c_custno and c_email are not in the
                        ' copied list, so existing rows keep their own values for these two
                        ' columns.
                        For Each row As DataRow In cExcelTable.Rows
                            If Trim(row("c_custno")) = Trim(drNewMastRow("c_custno")) Then
                                cThisRowHasNoData = True

                                row("c_company") = drNewMastRow("c_company")
                                row("c_addr1") = drNewMastRow("c_addr1")
                                row("c_addr2") = drNewMastRow("c_addr2")
                                row("c_addr3") = drNewMastRow("c_addr3")
                                row("c_addr4") = drNewMastRow("c_addr4")
                                row("c_city") = drNewMastRow("c_city")
                                row("c_state") = drNewMastRow("c_state")
                                row("c_zip") = drNewMastRow("c_zip")
                                row("c_contact") = drNewMastRow("c_contact")
                                row("c_locphone") = drNewMastRow("c_locphone")
                                row("c_tolphone") = drNewMastRow("c_tolphone")
                                row("c_locfaxphone") = drNewMastRow("c_locfaxphone")
                                row("c_mobilephone") = drNewMastRow("c_mobilephone")
                                row("c_website") = drNewMastRow("c_website")
                                row("c_taxid") = drNewMastRow("c_taxid")
                                row("c_terms") = drNewMastRow("c_terms")
                                row("c_misc1") = drNewMastRow("c_misc1")
                                row("c_misc2") = drNewMastRow("c_misc2")
                                row("c_misc3") = drNewMastRow("c_misc3")
                                row("c_misc4") = drNewMastRow("c_misc4")
                                row("c_misc5") = drNewMastRow("c_misc5")
                                row("c_updcode") = drNewMastRow("c_updcode")
                            End If
                        Next
                        ' A number not found in the table is added as a new row. A fresh detached
                        ' row is then created, because the added row now belongs to the table and
                        ' the next pass would otherwise change it.
                        If Not cThisRowHasNoData Then
                            cExcelTable.Rows.Add(drNewMastRow)
                            drNewMastRow = Me.TaldarenInventoryDataSet.CustImport.NewRow()
                        End If
                    End If
                End If
            Next
            p_ProGressBar(False, "Importing Spreadsheet Data...", 0)

        Catch ex As Exception
            ' Any error stops the row loop and is only shown to the user. Rows already added or
            ' updated stay in the table, and the Excel cleanup below still runs because the
            ' exception is swallowed here.
            MsgBox(ex.Message, vbOKOnly + vbCritical)
        End Try

        ' Closes the workbook, quits the Excel instance started above and hands the three main COM
        ' references to releaseObject. The range and cell references are not passed to it.
        xlWorkbook.Close()
        xlApp.Quit()
        releaseObject(xlApp)
        releaseObject(xlWorkbook)
        releaseObject(xlWorksheet)

        ' Hidden here as well as at the end of the Try, so the progress display also goes away
        ' after an error.
        v_WorkProGressBar.Hide()

        ' After a productive import, saving is enabled and the import button is disabled. The same
        ' sheet therefore cannot be imported again from this button while the form stays in this
        ' state.
        If cDirty Then
            CmdSaveAll.Enabled = True
            m_CmdImport.Enabled = False
        End If


    End Sub

#End Region

    Private Sub m_LinkRebuildKeyID_Click(sender As System.Object, e As System.EventArgs) Handles m_LinkRebuildKeyID.Click

        ' p_SysMemoryTest is expected to set v_IsMemoryOverLimit. When it is set, the view dialog
        ' is not opened.
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub

        ' Shown modally. The Using block disposes the dialog as soon as it closes.
        Using cSet As New ImportCustView
            cSet.TopLevel = True
            cSet.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' All four source radio buttons share this handler and only call SetFilter.
    ''' </summary>
    Private Sub m_AnyRadioSource_Click(sender As Object, e As System.EventArgs) Handles m_RadioUpdated.Click, m_RadioImported.Click, m_RadioNotUpdated.Click, m_RadioAllSource.Click
        ' LOOK AT MAIN PROGRAM FOR ORGINAL NOTES
        ' Will set the global fields that is used for the FilterXXX clicks
        SetFilter()

    End Sub

    ''' <summary>
    ''' Every option check box shares this handler, so any tick or untick re-evaluates whether the
    ''' update button may be used.
    ''' </summary>
    Private Sub m_AnyCheckBox_Click(sender As Object, e As System.EventArgs) Handles m_CheckBoxAlt4.Click, m_CheckBoxAlt3.Click, m_CheckBoxAlt2.Click, m_CheckBoxRabbet.Click, m_CheckBoxHeight.Click, m_CheckBoxWidth.Click, m_CheckBoxUnit.Click, m_CheckBoxSplitBox.Click, m_CheckBoxLength.Click, m_CheckBoxJoin.Click, m_CheckBoxDescrip.Click, m_CheckBoxChop.Click, m_CheckBoxCost.Click, m_CheckBoxAlt1.Click
        ' LOOK AT MAIN PROGRAM FOR ORGINAL NOTES
        ' SIMPLE ROUTING TO EITHER ENABLE OR BLOCK UPDATE

        m_ApplyUpdate()

    End Sub

    ''' <summary>
    ''' The update button ends up enabled only when three things hold: the Imported source is
    ''' selected, the grid has at least one row, and at least one of the fourteen option boxes is
    ''' checked. Example: Imported selected with 10 grid rows but no box ticked keeps it disabled.
    ''' </summary>
    Private Sub m_ApplyUpdate()

        ' The button is turned off first, so every path through this method leaves it off unless
        ' all the conditions pass.
        m_CmdUpdateInvt.Enabled = False
        Dim cBlocked As Boolean = False

        If Not m_RadioImported.Checked Then
            cBlocked = True
        End If
        If CustImportDataGridView.RowCount = 0 Then
            cBlocked = True
        End If

        If Not cBlocked Then
            ' Blocking is assumed again here, and any single checked box lifts it.
            cBlocked = True
            If m_CheckBoxDescrip.CheckState = System.Windows.Forms.CheckState.Checked Then
                cBlocked = False
            End If
            If m_CheckBoxAlt1.CheckState = System.Windows.Forms.CheckState.Checked Then
                cBlocked = False
            End If

            If m_CheckBoxAlt2.CheckState = System.Windows.Forms.CheckState.Checked Then
                cBlocked = False
            End If

            If m_CheckBoxAlt3.CheckState = System.Windows.Forms.CheckState.Checked Then
                cBlocked = False
            End If
            If m_CheckBoxAlt4.CheckState = System.Windows.Forms.CheckState.Checked Then
                cBlocked = False
            End If
            If m_CheckBoxChop.CheckState = System.Windows.Forms.CheckState.Checked Then
                cBlocked = False
            End If

            If m_CheckBoxCost.CheckState = System.Windows.Forms.CheckState.Checked Then
                cBlocked = False
            End If
            If m_CheckBoxHeight.CheckState = System.Windows.Forms.CheckState.Checked Then
                cBlocked = False
            End If
            If m_CheckBoxJoin.CheckState = System.Windows.Forms.CheckState.Checked Then
                cBlocked = False
            End If
            If m_CheckBoxLength.CheckState = System.Windows.Forms.CheckState.Checked Then
                cBlocked = False
            End If
            If m_CheckBoxRabbet.CheckState = System.Windows.Forms.CheckState.Checked Then
                cBlocked = False
            End If

            If m_CheckBoxSplitBox.CheckState = System.Windows.Forms.CheckState.Checked Then
                cBlocked = False
            End If
            If m_CheckBoxUnit.CheckState = System.Windows.Forms.CheckState.Checked Then
                cBlocked = False
            End If
            If m_CheckBoxWidth.CheckState = System.Windows.Forms.CheckState.Checked Then
                cBlocked = False
            End If
        End If

        If cBlocked Then
            If m_CmdUpdateInvt.Enabled Then
                m_CmdUpdateInvt.Enabled = False
            End If
            Exit Sub
        Else
            m_CmdUpdateInvt.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' The Click event fires after the check state has changed. Answering No therefore has to
    ''' uncheck the box again here to undo the user's tick.
    ''' </summary>
    Private Sub m_CheckBoxAdd_Click(sender As Object, e As System.EventArgs) Handles m_CheckBoxAdd.Click

        ' Make sure user really wants inventory to be added if it does not exist

        If m_CheckBoxAdd.CheckState = System.Windows.Forms.CheckState.Checked Then
            v_Msg = "This Option will ADD any Items that Do Not Already Exist... ( Most Fields will be Defaults...) " _
                & "Are you sure this option needs to be ON?"
            v_MsgIcon = 2
            Call p_GetYesNo()
            If v_ans = "No" Then
                m_CheckBoxAdd.CheckState = System.Windows.Forms.CheckState.Unchecked
                Exit Sub
            End If
        End If

    End Sub

#Region " TRANSLATION TABLE DATASET OR HISTORY TABLE DATASET "

#Region "  DO NOT CHANGE THIS CODE - THREADING  "

#Region " - Variables "
    ''' <summary>
    ''' Lets the cancel notification from the loader be posted to the UI thread through BeginInvoke.
    ''' </summary>
    Private Delegate Sub m_CancelHandler()
#End Region

#Region "  - Start Thread "
    ''' <summary>
    ''' Records which load was requested in the 14-character m_DataTablesUpd string and starts the
    ''' loader. "S" sets position 1 to y and "I" sets position 5 to y. Position 13 carries over from
    ''' the old value, and position 14 becomes L, which m_CompleteHandle requires. Any other code
    ''' does nothing.
    ''' </summary>
    Private Sub TrdLoadTables(ByVal cWhatFile As String)

        '- SET UP TEMPORARY TAGs for DR Buttons
        If cWhatFile = "S" Then
            '- Source = "S" or Inventory = "I"
            m_SourceHeader.Text = "0"
            m_DataTablesUpd = "y23456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
            p_ProGressBar(True, "Loading Customer Data...", 2)
            ' Starts the load on LoadDataThreadAD1. Its results come back only through the
            ' LoadDataSetComplete, LoadDataSetError, UpdProgressBar and LoadDataSetCancel events
            ' handled below.
            LoadDataThreadAD1.WhatThread("CentralExt", "Customers", "na", "na", "na", "na", "na", _
                                         "na", "na", "na", "na", "na", "Load")

        End If
        If cWhatFile = "I" Then

            m_DataTablesUpd = "1234y6789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
            p_ProGressBar(True, "Loading Customer Data...", 2)
            LoadDataThreadAD1.WhatThread("Inventory", "na", "na", "na", "na", _
                                        "Billing", "na", "na", "na", "na", "na", "na", "Load")
        End If

    End Sub
#End Region

#Region " - Complete-Handle "
    ''' <summary>
    ''' Runs on the UI thread once the loader finishes. It acts only when position 14 of
    ''' m_DataTablesUpd is L, keeps the first two returned datasets (the third and fourth are
    ''' ignored) and calls TrdMergeTables with True only when position 13 is T.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            m_DataSetClone1 = t_CloneName1
            m_DataSetClone2 = t_CloneName2

            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                Call TrdMergeTables(True)
            Else
                Call TrdMergeTables(False)
            End If

        End If

    End Sub
#End Region

#Region " - Error-Handle "
    ''' <summary>
    ''' A failed table load always ends the form. The progress display is hidden and the message is
    ''' acknowledged first.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        Call p_GetOkOnly()
        Me.Close()
    End Sub
#End Region

#Region " - ProgressBar-Handle "
    ''' <summary>
    ''' Lets the loader change the progress title without restarting the bar.
    ''' </summary>
    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        p_ProGressBar(False, t_Title, 0)
    End Sub
#End Region

#Region " - Cancel-Handle "
    ''' <summary>
    ''' A cancelled load is treated like a failure: after the notice is acknowledged, the form
    ''' closes.
    ''' </summary>
    Private Sub m_CancelHandle()
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        Call p_GetOkOnly()
        Me.Close()
    End Sub
#End Region

#Region " - Thread-Code-Start "
    ''' <summary>
    ''' The loader raises its events on its own thread. Each handler here only posts the work to the
    ''' UI thread with BeginInvoke, which returns at once, so the loader is not held up and controls
    ''' are only touched on the thread that owns them.
    ''' </summary>
    Private Sub LoadDataThreadAD1_LoadDataSetComplete(ByRef t_CloneName1 As System.Data.DataSet, ByRef t_CloneName2 As System.Data.DataSet, ByRef t_CloneName3 As System.Data.DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThreadAD1.LoadDataSetComplete
        'This event handler is invoked when the secondary thread has completed
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4)
    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThreadAD1.LoadDataSetError
        'This event hander is invoked when the script fails to complete due to some SqlException
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), t_TableName)
    End Sub

    Private Sub LoadDataThreadAD1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThreadAD1.UpdProgressBar
        'This event hader is invoked when the system need to update the progress bar
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), t_Title)
    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetCancel() Handles LoadDataThreadAD1.LoadDataSetCancel
        'This event handler is invoked when the user has aborted the operation
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle))
    End Sub

#End Region

#End Region

    ''' <summary>
    ''' Completes the load sequence by updating and then hiding the progress display.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)

        p_ProGressBar(False, "Finilizing Customer Load...", 0)


        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
        End If

        p_ProGressBar(False, "Completed Process......", 0)
        v_WorkProGressBar.Hide()

    End Sub

#End Region

    ''' <summary>
    ''' Saves the pending inserts, updates and deletes in EvmeRelCustomerDataSet through
    ''' TableAdapterManagerLive. A generated TableAdapterManager runs them in one transaction and
    ''' rethrows on failure, which the Catch below shows to the user.
    ''' </summary>
    Private Sub m_CmdUpdShipToSave_Click(sender As System.Object, e As System.EventArgs) Handles m_CmdUpdShipToSave.Click

        Try
            p_ProGressBar(True, "Updating Live ShipTo Data Table...", 2)

            Me.TableAdapterManagerLive.UpdateAll(Me.EvmeRelCustomerDataSet)

            p_ProGressBar(False, "Updating Live ShipTo Data Table...", 0)
        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly + vbCritical)
        End Try

        ' Runs after both success and failure, so the progress display never stays on screen after
        ' a save attempt.
        v_WorkProGressBar.Hide()

    End Sub

#End Region

End Class
