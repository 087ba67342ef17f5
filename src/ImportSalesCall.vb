Option Explicit On
Imports System
Imports System.IO.IsolatedStorage
Imports System.Threading
Imports System.IO
Imports Excel = Microsoft.Office.Interop.Excel

''' <summary>
''' The form loads and saves the SalesCallTran table through the designer-generated adapters and
''' fills it from an Excel sheet through Office Interop. The background loader LoadDataThreadAD1
''' raises its events here, and they are passed to the UI thread. The Designer file binds the grid
''' and the navigator to SalesCallTranBindingSource, so rows added or deleted in
''' TaldarenInventoryDataSet.SalesCallTran show at once and are written only when UpdateAll runs.
''' </summary>
Public Class ImportSalesCall


    Private vp_TargetCnt As Integer = 0
    Private objApp As Microsoft.Office.Interop.Excel.Application
    Private objBook As Microsoft.Office.Interop.Excel._Workbook
    Private strSource As String = ""
    ''' <summary>
    ''' Folder that holds the running assembly, set in Billing_Load; m_CmdImport_Click builds the
    ''' workbook path from it, so it must be filled before Import is pressed.
    ''' </summary>
    Private vp_LoadDrive As String = ""
    ''' <summary>
    ''' The single pending row that m_CmdImport_Click fills column by column; a fresh row is made
    ''' only after the filled one has been added to the table.
    ''' </summary>
    Dim drNewMastRow As DataRow
    ''' <summary>
    ''' Filled from the first two data sets handed back by the loader in m_CompleteHandle.
    ''' </summary>
    Private m_DataSetClone1 As DataSet
    Private m_DataSetClone2 As DataSet
    ''' <summary>
    ''' A 14-character flag string. Character 13 is read as the first-run marker ("T" passes True to
    ''' TrdMergeTables) and character 14 must be "L" for m_CompleteHandle to act. TrdLoadTables
    ''' rewrites characters 1 to 12 and keeps 13.
    ''' </summary>
    Private m_DataTablesUpd As String = "123456789012TL"

    ''' <summary>
    ''' The parameter lists match the LoadDataThreadAD1 events so that each event can be re-posted
    ''' to the UI thread through BeginInvoke with the same arguments.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, _
                                           ByRef t_CloneName2 As DataSet, _
                                           ByRef t_CloneName3 As DataSet, _
                                           ByRef t_CloneName4 As DataSet) 'Thread Start Procedure Returns 4 Tables...
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    Private Delegate Sub m_CancelHandler()

    Private Sub Billing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim vp_DirName As String = ""
        Dim vp_Len As Int16
        ' Replaces the version text set in the designer when the form opens.
        m_VersionNo.Text = "v1.01"
        vp_DirName = System.IO.Path.GetDirectoryName _
                              (System.Reflection.Assembly.GetExecutingAssembly.GetName.CodeBase)
        vp_Len = Len(Trim(vp_DirName))
        ' GetDirectoryName on the CodeBase URI leaves a scheme prefix, and Mid drops the first six
        ' characters to strip it, e.g. "file:\C:\App" (12 characters) gives Mid(…, 7, 6) =
        ' "C:\App".
        vp_DirName = Mid(vp_DirName, 7, vp_Len - 6)
        vp_LoadDrive = Trim(vp_DirName)
        m_RadioItemNoChange.Checked = True
        m_DefaultSalesMan.Text = ""
        ' Saving stays off until an import has added at least one row.
        CmdSaveAll.Enabled = False
        ' These defaults are read again for every imported row, so the user can change them before
        ' pressing Import and the new values apply.
        m_DefaultSalesMan.Text = "009"
        m_DefaultTerrCode.Text = "001"
    End Sub

    ''' <summary>
    ''' Fills the grid's table from the database. The adapter has ClearBeforeFill set, so any rows
    ''' already in memory, including imported rows not yet saved, are replaced.
    ''' </summary>
    Private Sub m_CmdSourceLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_CmdSourceLoad.Click
        Call Main.p_ProGressBar(True, "Loading Source Import Data Table...", 2)
        Me.SalesCallTranTableAdapter.Fill(Me.TaldarenInventoryDataSet.SalesCallTran)
        Call Main.p_ProGressBar(False, "Loading Source Import Data Table...", 1)
        Call Main.p_ProGressBar(False, "Loading Source Import Data Table...", 0)
        ' Closes the shared progress display that the p_ProGressBar calls above opened and
        ' stepped.
        DeclareSystemVar.v_WorkProGressBar.Hide()
    End Sub
    ''' <summary>
    ''' Releases one Excel COM reference. Any error from the release is swallowed, and the Finally
    ''' forces a garbage collection on both paths so that Excel's process can end.
    ''' </summary>
    Private Sub releaseObject(ByVal obj As Object)
        Dim ex As Exception = Nothing
        Try
            Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex
            obj = Nothing

        Finally
            GC.Collect()
        End Try
    End Sub

    Private Sub m_CmdBilling_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Restores the flag string to its starting value, with "T" at position 13 and "L" at
        ' position 14, before the load is asked for.
        m_DataTablesUpd = "123456789012TL"
        Call TrdLoadTables("T")
    End Sub

    Private Sub CmdSaveAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click
        DeclareSystemVar.v_Msg = DeclareSystemVar.v_SaveMessage
        DeclareSystemVar.v_MsgIcon = 3
        ' p_GetYesNo leaves the user's answer in DeclareSystemVar.v_ans. Only an exact "Yes" goes
        ' on to save.
        Call Main.p_GetYesNo()
        If DeclareSystemVar.v_ans = "Yes" Then
            Try
                Call Main.p_ProGressBar(True, "Updating Source Import Data Table...", 2)
                ' Writes the pending inserts, updates and deletes of the data set in that order.
                ' SalesCallTranTableAdapter is the only adapter set on this manager, so only that
                ' table reaches the database.
                Me.TableAdapterManagerTaldaren.UpdateAll(Me.TaldarenInventoryDataSet)
                Call Main.p_ProGressBar(False, "Updating Source Import Data Table...", 0)
            Catch Exp As Exception
                MsgBox(Exp.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
            End Try
            ' Runs whether or not the update failed, because the error is only shown in a message
            ' box.
            DeclareSystemVar.v_WorkProGressBar.Hide()
        End If
    End Sub

    Private Sub m_CmdSourceDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_CmdSourceDelete.Click
        DeclareSystemVar.v_Msg = "This will Delete All Items marked as Removed... Are you ready to Delete Removed Items From Import Data?"
        DeclareSystemVar.v_MsgIcon = 2
        Call Main.p_GetYesNo()
        ' Unlike the save command, any answer other than "No" goes ahead.
        If DeclareSystemVar.v_ans <> "No" Then
            Try
                Call Main.p_ProGressBar(True, "Updating Source Import Data Table...", 2)
                Dim table As data.DataTable = Me.TaldarenInventoryDataSet.SalesCallTran
                ' Select() returns an array snapshot, so deleting inside the loop does not disturb
                ' the loop. Every row is marked. Rows added but never saved are dropped at once,
                ' and saved rows become Deleted and are removed from the database by UpdateAll
                ' below.
                For Each dataRow As data.DataRow In table.Select()
                    dataRow.Delete()
                Next dataRow
                Call Main.p_ProGressBar(False, "Updating Source Import Data Table...", 1)

                Me.TableAdapterManagerTaldaren.UpdateAll(Me.TaldarenInventoryDataSet)
                Call Main.p_ProGressBar(False, "Updating Source Import Data Table...", 0)
            Catch Exp As Exception
                MsgBox(Exp.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
            End Try
            DeclareSystemVar.v_WorkProGressBar.Hide()
        End If
    End Sub

    Private Sub m_CmdImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_CmdImport.Click

        ' The workbook is expected under an ExcelFiles folder next to the program, at a fixed file
        ' name.
        Dim FileSource As String = vp_LoadDrive & "\ExcelFiles\SalesCallCaltanor.xlsx"
        DeclareSystemVar.v_Msg = "Make sure this MS Spreadsheet Filename Exist: (" & _
                                FileSource & ") AND Did You Remove Old Import Data? ) Are you ready to Import New Data Into Source Data?"
        DeclareSystemVar.v_MsgIcon = 2
        Call Main.p_GetYesNo()
        If DeclareSystemVar.v_ans <> "No" Then
            ' Excel is started and the workbook and its "default" sheet are opened before the Try
            ' block; a failure here quits Excel and leaves this handler before the cleanup below.
            Dim xlApp As New Excel.ApplicationClass
            Dim xlBook As Excel.Workbook
            Dim xlSheet As Excel.Worksheet
            Try
                xlBook = xlApp.Workbooks.Open(FileSource)
                xlSheet = xlBook.Worksheets("default")
            Catch Exp As Exception
                xlApp.Quit()
                releaseObject(xlApp)
                MsgBox(Exp.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
                Exit Sub
            End Try
            Dim intLoop As Integer = xlSheet.Rows.Count()
            Dim iRow As Integer
            Dim iCell As Integer
            Dim objItem As Object
            ' Both loops are bounded by UsedRange, but column 1 is tested through sheet-absolute
            ' cells while values are read through range-relative cells, so the data must start at
            ' A1 for both to point at the same cell.
            Dim oRng As Excel.Range = xlSheet.UsedRange
            Dim cFirstRun As Boolean = False
            Dim p_LineCnt As Integer = 0
            Dim p_LineStr As String = ""

            Try
                Call Main.p_ProGressBar(True, "Importing Spreadsheet Data...", 2)
                Dim table As data.DataTable = Me.TaldarenInventoryDataSet.SalesCallTran
                drNewMastRow = Me.TaldarenInventoryDataSet.SalesCallTran.NewRow
                Dim vv_CustNo As String = ""
                Dim v_Keyid As String = ""
                Dim v_Len As Int16 = 0
                Dim vv_ChkField As String = ""
                ' Each sheet row yields at most one table row. A first-column value of "END" stops
                ' reading even if the used range goes further.
                For iRow = 1 To oRng.Rows.Count
                    If Trim(xlSheet.Cells(iRow, 1).value) = "END" Then
                        Exit For
                    End If
                    ' Every row starts from these defaults. "ZNULL" in c_keyid marks a row that
                    ' was never read, and such a row is not added at the bottom of the loop.
                    drNewMastRow("c_keyid") = "ZNULL"
                    drNewMastRow("c_warehouse") = "001"
                    drNewMastRow("c_custno") = "ZNULL"
                    drNewMastRow("c_shipno") = "ZNULL"
                    ' Kept as the post date unless column 3 has text.
                    drNewMastRow("c_dteposted") = Date.Now
                    drNewMastRow("c_salesman") = Trim(m_DefaultSalesMan.Text)
                    drNewMastRow("c_terrcode") = Trim(m_DefaultTerrCode.Text)
                    drNewMastRow("c_note1") = ""
                    drNewMastRow("c_note2") = ""
                    drNewMastRow("c_note3") = ""
                    drNewMastRow("c_note4") = ""

                    drNewMastRow("c_doneA0") = False
                    drNewMastRow("c_doneA1") = False
                    drNewMastRow("c_doneA2") = False
                    drNewMastRow("c_doneA3") = False
                    drNewMastRow("c_doneA4") = False
                    drNewMastRow("c_doneA5") = False
                    drNewMastRow("c_doneA6") = False
                    drNewMastRow("c_doneA7") = False
                    drNewMastRow("c_doneA8") = False
                    drNewMastRow("c_doneA9") = False

                    drNewMastRow("c_doneB0") = False
                    drNewMastRow("c_doneB1") = False
                    drNewMastRow("c_doneB2") = False
                    drNewMastRow("c_doneB3") = False
                    drNewMastRow("c_doneB4") = False
                    drNewMastRow("c_doneB5") = False
                    drNewMastRow("c_doneB6") = False
                    drNewMastRow("c_doneB7") = False
                    drNewMastRow("c_doneB8") = False
                    drNewMastRow("c_doneB9") = False

                    drNewMastRow("c_doneC0") = False
                    drNewMastRow("c_doneC1") = False
                    drNewMastRow("c_doneC2") = False
                    drNewMastRow("c_doneC3") = False
                    drNewMastRow("c_doneC4") = False
                    drNewMastRow("c_doneC5") = False
                    drNewMastRow("c_doneC6") = False
                    drNewMastRow("c_doneC7") = False
                    drNewMastRow("c_doneC8") = False
                    drNewMastRow("c_doneC9") = False
                    ' A header row whose first cell is "CustNo" is skipped, so its key stays
                    ' "ZNULL" and it is dropped.
                    If Trim(xlSheet.Cells(iRow, 1).value) <> "CustNo" Then
                        For iCell = 1 To oRng.Columns.Count
                            objItem = CType(oRng.Cells(iRow, iCell), Excel.Range)
                            ' An empty cell trims to "", which the later column tests use to keep
                            ' the default.
                            vv_ChkField = Trim(objItem.value)

                            ' Column 1 is read even when it is blank, so every non-header row gets
                            ' a key and is added. A blank customer number becomes "000000".
                            If iCell = 1 Then
                                vv_CustNo = UCase(Trim(objItem.Value))
                                vv_CustNo = "000000" & vv_CustNo
                                v_Len = Len(vv_CustNo)
                                ' Left-pads to six characters by taking the last six: "42" becomes
                                ' "00000042" (length 8), and Mid(…, 3, 6) = "000042". Values
                                ' longer than six keep only their last six characters.
                                drNewMastRow("c_custno") = Mid(vv_CustNo, v_Len - 5, 6)

                                p_LineCnt = p_LineCnt + 1
                                p_LineStr = CType(p_LineCnt, String)
                                v_Keyid = "0000000000" & p_LineStr
                                v_Len = Len(v_Keyid)
                                ' The key is the running count of data rows padded to ten digits:
                                ' row 7 gives "00000000007" (length 11), and Mid(…, 2, 10) =
                                ' "0000000007". The count restarts at 1 on each import.
                                drNewMastRow("c_keyid") = Mid(v_Keyid, v_Len - 9, 10)

                            End If
                            ' The ship-to number is padded the same way as the customer number.
                            ' When blank it stays "ZNULL".
                            If iCell = 2 AndAlso vv_ChkField <> "" Then
                                vv_CustNo = UCase(Trim(objItem.value))
                                vv_CustNo = "000000" & vv_CustNo
                                v_Len = Len(vv_CustNo)
                                drNewMastRow("c_shipno") = Mid(vv_CustNo, v_Len - 5, 6)
                            End If
                            ' The cell text is stored directly and is converted to the column's
                            ' type by the DataRow. Text that cannot be converted throws, and the
                            ' import stops.
                            If iCell = 3 AndAlso vv_ChkField <> "" Then
                                drNewMastRow("c_dteposted") = vv_ChkField
                            End If
                            ' No branch reads columns 4 and 5, so salesman and territory always
                            ' come from the defaults on the form. Each note is cut to its first
                            ' 100 characters; a 130-character note keeps characters 1 to 100.
                            If iCell = 6 AndAlso vv_ChkField <> "" Then
                                v_Len = Len(vv_ChkField)
                                If v_Len > 100 Then
                                    vv_ChkField = Mid(vv_ChkField, 1, 100)
                                End If
                                drNewMastRow("c_note1") = vv_ChkField
                            End If
                            If iCell = 7 AndAlso vv_ChkField <> "" Then
                                v_Len = Len(vv_ChkField)
                                If v_Len > 100 Then
                                    vv_ChkField = Mid(vv_ChkField, 1, 100)
                                End If
                                drNewMastRow("c_note2") = vv_ChkField
                            End If
                            If iCell = 8 AndAlso vv_ChkField <> "" Then
                                v_Len = Len(vv_ChkField)
                                If v_Len > 100 Then
                                    vv_ChkField = Mid(vv_ChkField, 1, 100)
                                End If
                                drNewMastRow("c_note3") = vv_ChkField
                            End If
                            ' Columns 9 to 38 map to the flags in groups of ten: 9 to 18 give A0
                            ' to A9, 19 to 28 give B0 to B9, and 29 to 38 give C0 to C9, with
                            ' digit (iCell − 9) mod 10. CBool accepts "True", "False" or numbers,
                            ' where any non-zero number is True. Other text throws and ends the
                            ' whole import, though rows already added remain.
                            If iCell = 9 AndAlso vv_ChkField <> "" Then
                                If CBool(vv_ChkField) = True Then drNewMastRow("c_doneA0") = True
                            End If
                            If iCell = 10 AndAlso vv_ChkField <> "" Then
                                If CBool(vv_ChkField) = True Then drNewMastRow("c_doneA1") = True
                            End If
                            If iCell = 11 AndAlso vv_ChkField <> "" Then
                                If CBool(vv_ChkField) = True Then drNewMastRow("c_doneA2") = True
                            End If
                            If iCell = 12 AndAlso vv_ChkField <> "" Then
                                If CBool(vv_ChkField) = True Then drNewMastRow("c_doneA3") = True
                            End If
                            If iCell = 13 AndAlso vv_ChkField <> "" Then
                                If CBool(vv_ChkField) = True Then drNewMastRow("c_doneA4") = True
                            End If
                            If iCell = 14 AndAlso vv_ChkField <> "" Then
                                If CBool(vv_ChkField) = True Then drNewMastRow("c_doneA5") = True
                            End If
                            If iCell = 15 AndAlso vv_ChkField <> "" Then
                                If CBool(vv_ChkField) = True Then drNewMastRow("c_doneA6") = True
                            End If
                            If iCell = 16 AndAlso vv_ChkField <> "" Then
                                If CBool(vv_ChkField) = True Then drNewMastRow("c_doneA7") = True
                            End If
                            If iCell = 17 AndAlso vv_ChkField <> "" Then
                                If CBool(vv_ChkField) = True Then drNewMastRow("c_doneA8") = True
                            End If
                            If iCell = 18 AndAlso vv_ChkField <> "" Then
                                If CBool(vv_ChkField) = True Then drNewMastRow("c_doneA9") = True
                            End If

                            If iCell = 19 AndAlso vv_ChkField <> "" Then
                                If CBool(vv_ChkField) = True Then drNewMastRow("c_doneB0") = True
                            End If
                            If iCell = 20 AndAlso vv_ChkField <> "" Then
                                If CBool(vv_ChkField) = True Then drNewMastRow("c_doneB1") = True
                            End If
                            If iCell = 21 AndAlso vv_ChkField <> "" Then
                                If CBool(vv_ChkField) = True Then drNewMastRow("c_doneB2") = True
                            End If
                            If iCell = 22 AndAlso vv_ChkField <> "" Then
                                If CBool(vv_ChkField) = True Then drNewMastRow("c_doneB3") = True
                            End If
                            If iCell = 23 AndAlso vv_ChkField <> "" Then
                                If CBool(vv_ChkField) = True Then drNewMastRow("c_doneB4") = True
                            End If
                            If iCell = 24 AndAlso vv_ChkField <> "" Then
                                If CBool(vv_ChkField) = True Then drNewMastRow("c_doneB5") = True
                            End If
                            If iCell = 25 AndAlso vv_ChkField <> "" Then
                                If CBool(vv_ChkField) = True Then drNewMastRow("c_doneB6") = True
                            End If
                            If iCell = 26 AndAlso vv_ChkField <> "" Then
                                If CBool(vv_ChkField) = True Then drNewMastRow("c_doneB7") = True
                            End If
                            If iCell = 27 AndAlso vv_ChkField <> "" Then
                                If CBool(vv_ChkField) = True Then drNewMastRow("c_doneB8") = True
                            End If
                            If iCell = 28 AndAlso vv_ChkField <> "" Then
                                If CBool(vv_ChkField) = True Then drNewMastRow("c_doneB9") = True
                            End If

                            If iCell = 29 AndAlso vv_ChkField <> "" Then
                                If CBool(vv_ChkField) = True Then drNewMastRow("c_doneC0") = True
                            End If
                            If iCell = 30 AndAlso vv_ChkField <> "" Then
                                If CBool(vv_ChkField) = True Then drNewMastRow("c_doneC1") = True
                            End If
                            If iCell = 31 AndAlso vv_ChkField <> "" Then
                                If CBool(vv_ChkField) = True Then drNewMastRow("c_doneC2") = True
                            End If
                            If iCell = 32 AndAlso vv_ChkField <> "" Then
                                If CBool(vv_ChkField) = True Then drNewMastRow("c_doneC3") = True
                            End If
                            If iCell = 33 AndAlso vv_ChkField <> "" Then
                                If CBool(vv_ChkField) = True Then drNewMastRow("c_doneC4") = True
                            End If
                            If iCell = 34 AndAlso vv_ChkField <> "" Then
                                If CBool(vv_ChkField) = True Then drNewMastRow("c_doneC5") = True
                            End If
                            If iCell = 35 AndAlso vv_ChkField <> "" Then
                                If CBool(vv_ChkField) = True Then drNewMastRow("c_doneC6") = True
                            End If
                            If iCell = 36 AndAlso vv_ChkField <> "" Then
                                If CBool(vv_ChkField) = True Then drNewMastRow("c_doneC7") = True
                            End If
                            If iCell = 37 AndAlso vv_ChkField <> "" Then
                                If CBool(vv_ChkField) = True Then drNewMastRow("c_doneC8") = True
                            End If
                            If iCell = 38 AndAlso vv_ChkField <> "" Then
                                If CBool(vv_ChkField) = True Then drNewMastRow("c_doneC9") = True
                            End If
                        Next
                    End If

                    ' Only rows that got a key are added, and cFirstRun records that at least one
                    ' row was added.
                    If Trim(drNewMastRow("c_keyid")) <> "ZNULL" Then
                        cFirstRun = True
                        table.Rows.Add(drNewMastRow)
                        drNewMastRow = Me.TaldarenInventoryDataSet.SalesCallTran.NewRow
                    End If
                Next
                Call Main.p_ProGressBar(False, "Importing Spreadsheet Data...", 0)
            Catch Exp As Exception
                MsgBox(Exp.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
            End Try
            ' Runs after the Try block even when an error was caught, so Excel is closed and its
            ' COM references are released. The book and the application are closed before they are
            ' released.
            xlBook.Close()
            xlApp.Quit()
            releaseObject(xlApp)
            releaseObject(xlBook)
            releaseObject(xlSheet)
            DeclareSystemVar.v_WorkProGressBar.Hide()
            ' After a successful import, saving is enabled and Import is disabled, so the form
            ' allows one import until it is reopened.
            If cFirstRun = True Then
                CmdSaveAll.Enabled = True
                m_CmdImport.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only "S" and "I" start a load. Each one rewrites positions 1 to 12 of the flag string and
    ''' sets position 14 to "L". For example, "123456789012TL" with "S" becomes "y23456789012" &amp;
    ''' "T" &amp; "L". Results come back through the LoadDataThreadAD1 events below.
    ''' </summary>
    Private Sub TrdLoadTables(ByVal cWhatFile As String)
        If cWhatFile = "S" Then
            m_SourceHeader.Text = "0"
            m_DataTablesUpd = "y23456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
            Call Main.p_ProGressBar(True, "Loading Customer Data...", 2)
            LoadDataThreadAD1.WhatThread("CentralExt", "Customers", "na", "na", "na", "na", "na", "na", "na", "na", "na", "na", "Load")

        End If
        If cWhatFile = "I" Then
            m_DataTablesUpd = "1234y6789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
            Call Main.p_ProGressBar(True, "Loading Customer Data...", 2)
            LoadDataThreadAD1.WhatThread("Inventory", "na", "na", "na", "na", "Billing", "na", "na", "na", "na", "na", "na", "Load")

        End If
    End Sub

    ''' <summary>
    ''' Runs on the UI thread through BeginInvoke. It keeps only the first two data sets, and it
    ''' acts only when flag position 14 is "L".
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        Dim strTableName As String
        strTableName = Mid(m_DataTablesUpd, 14, 1)
        If strTableName = "L" Then
            m_DataSetClone1 = t_CloneName1
            m_DataSetClone2 = t_CloneName2
            Dim cFirstRun As Boolean
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                cFirstRun = True
                Call TrdMergeTables(cFirstRun)
            Else
                cFirstRun = False
                Call TrdMergeTables(cFirstRun)
            End If
        End If
    End Sub

    ''' <summary>
    ''' A failed load hides the progress display, tells the user which table failed and closes the
    ''' form.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        DeclareSystemVar.v_WorkProGressBar.Hide()
        DeclareSystemVar.v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbCrLf & _
        "This program will be closed..."
        DeclareSystemVar.v_MsgIcon = 1
        Call Main.p_GetOkOnly()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Steps the shared progress display with the title sent by the loader.
    ''' </summary>
    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        Call Main.p_ProGressBar(False, t_Title, 0)
    End Sub

    ''' <summary>
    ''' A cancelled load ends the same way as an error: the progress display is hidden, a message is
    ''' shown and the form is closed.
    ''' </summary>
    Private Sub m_CancelHandle()
        DeclareSystemVar.v_WorkProGressBar.Hide()
        DeclareSystemVar.v_Msg = "This operation has been cancelled..." & vbCrLf & _
        "This program will be closed..."
        DeclareSystemVar.v_MsgIcon = 1
        Call Main.p_GetOkOnly()
        Me.Close()
    End Sub

    ''' <summary>
    ''' BeginInvoke queues the call to the form's UI thread without waiting, so the handler touches
    ''' controls safely whatever thread raised the event. Changes made to the ByRef arguments inside
    ''' the handler do not flow back to the raiser.
    ''' </summary>
    Private Sub LoadDataThreadAD1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThreadAD1.LoadDataSetComplete
        ' This Interupt the Semi-Main Program...
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4)
    End Sub

    ''' <summary>
    ''' Re-posted to the UI thread the same way, so the message box and Close run there.
    ''' </summary>
    Private Sub LoadDataThreadAD1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThreadAD1.LoadDataSetError
        ' Error occurred during processing
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), t_TableName)
    End Sub

    Private Sub LoadDataThreadAD1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThreadAD1.UpdProgressBar
        ' Attempt  To Update Progressbar!!!... Maybe...
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), t_Title)
    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetCancel() Handles LoadDataThreadAD1.LoadDataSetCancel
        'Cancel button pressed by user
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle))
    End Sub

    ''' <summary>
    ''' Finishes and hides the progress display. The first-run flag passed in does not change what
    ''' it does.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        Call Main.p_ProGressBar(False, "Finilizing Customer Load...", 0)
        Call Main.p_ProGressBar(False, "Completed Process......", 0)
        DeclareSystemVar.v_WorkProGressBar.Hide()
    End Sub

End Class
