Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Math

Imports Microsoft.Office
Imports Microsoft.Office.Interop

Partial Public Class ImportExCel
    Inherits System.Windows.Forms.Form

    '           0 - FirstLoadStarted
    '           1 - FirstLoadComplete
    '1----------2----------L   2-2ndLoad, L-LastLoad
    '           0 - SecondLoadStarted
    '           1 - SecondLoadComplete
    '1----------2----------L   3-3rdLoad, L-LastLoad
    '           0 - ThirdLoadStarted
    '           1 - ThirdLoadComplete
    '1----------2----------L   4-4th Load, L-LastLoad
    '           0 - 4thLoadStarted
    '           1 - 4thLoadComplete
    '1----------2----------L   5-5th Load, L-LastLoad
    '           0 - 5thLoadStarted
    '           1 - 5thLoadComplete
    '1----------2----------L   6-6th Load, L-LastLoad
    '           0 - 6thLoadStarted
    '           1 - 6thLoadComplete
    '1----------2----------L   7-7th Load, L-LastLoad
    '           0 - 7thLoadStarted
    '           1 - 7thLoadComplete
    '1----------2----------L   8-Last Load, L-LastLoad
    '           0 - LstLoadStarted
    '           1 - LstLoadComplete
    '1----------2----------L   9-Last Load, L-LastLoad
    '           0 - LstLoadStarted
    '           1 - LstLoadComplete
    '1----------2----------L - LastLoad
    '        0 - UpdateRunning
    '        T - Yes
    '1----------2----------T - PerformUpdate
    '         9 - Complete -> source from tables not datasets
    '1----------2----------L   1stSource=Table from Membership Records
    '           0 - LoadingStarted

    ''' <summary>
    ''' Changes rows in memory only and enables CmdSaveAll at the end, so nothing is kept until the
    ''' user saves.
    ''' </summary>
    Private Sub m_LinkRebuildKeyID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_LinkRebuildKeyID.Click
        Dim t_DataTable As DataTable
        t_DataTable = TaldarenInventoryDataSet.InvtImport
        Dim t_KeyID As String = ""
        Dim v_Len As Short = 0
        Dim vp_Ref As String = ""
        ' Rows are late-bound through Object, so c_keyid is resolved at run time on each row.
        For Each lo_row As Object In t_DataTable.Rows
            vp_Ref = Main.f_ReturnStripedStr(lo_row.c_keyid)
            ' Keys of 30 or more characters after stripping are left unchanged.
            If Len(vp_Ref) < 30 Then
                ' Left-pads to exactly 30 characters by taking the rightmost 30. For example,
                ' "AB12" gives 34 characters, Mid starts at 34 - 29 = 5, and the result is 26
                ' zeros followed by "AB12".
                t_KeyID = "000000000000000000000000000000" & vp_Ref
                t_KeyID = Trim(t_KeyID)
                v_Len = Len(t_KeyID)
                lo_row.c_keyid = Mid(t_KeyID, v_Len - 29, 30)
            End If
        Next
        CmdSaveAll.Enabled = True
    End Sub

    Private Sub m_AnyRadioSource_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_RadioAllSource.Click, m_RadioImported.Click, m_RadioNotUpdated.Click, m_RadioUpdated.Click
        SetFilter()
    End Sub

    ''' <summary>
    ''' Signature that m_ProgressBarHandle must match so BeginInvoke can run it on the UI thread.
    ''' </summary>
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)

    ''' <summary>
    ''' Every field checkbox re-evaluates the update button. The Add and multiple warehouse boxes
    ''' are not in this list.
    ''' </summary>
    Private Sub m_AnyCheckBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_CheckBoxWidth.Click, m_CheckBoxLength.Click, m_CheckBoxHeight.Click, m_CheckBoxCost.Click, m_CheckBoxAlt4.Click, m_CheckBoxAlt3.Click, m_CheckBoxAlt2.Click, m_CheckBoxAlt1.Click, m_CheckBoxUnit.Click, m_CheckBoxSplitBox.Click, m_CheckBoxChop.Click, m_CheckBoxRabbet.Click, m_CheckBoxJoin.Click, m_CheckBoxDescrip.Click, m_CheckBoxOnHand.Click
        m_ApplyUpdate()
    End Sub

    ''' <summary>
    ''' Enables m_CmdUpdateInvt only when the Imported view is selected, the grid has at least one
    ''' row, and at least one field checkbox is checked. Otherwise the button stays disabled.
    ''' </summary>
    Private Sub m_ApplyUpdate()
        m_CmdUpdateInvt.Enabled = False
        Dim vp_StopProcess As Boolean = False
        If m_RadioImported.Checked = False Then vp_StopProcess = True
        If Me.InvtImportDataGridView.RowCount = 0 Then vp_StopProcess = True

        ' Flips the logic: the check starts out as stopped and is cleared by any single checked
        ' field.
        If vp_StopProcess = False Then
            vp_StopProcess = True
            If m_CheckBoxDescrip.CheckState = CheckState.Checked Then vp_StopProcess = False
            If m_CheckBoxAlt1.CheckState = CheckState.Checked Then vp_StopProcess = False
            If m_CheckBoxAlt2.CheckState = CheckState.Checked Then vp_StopProcess = False
            If m_CheckBoxAlt3.CheckState = CheckState.Checked Then vp_StopProcess = False
            If m_CheckBoxAlt4.CheckState = CheckState.Checked Then vp_StopProcess = False
            If m_CheckBoxChop.CheckState = CheckState.Checked Then vp_StopProcess = False
            If m_CheckBoxCost.CheckState = CheckState.Checked Then vp_StopProcess = False
            If m_CheckBoxHeight.CheckState = CheckState.Checked Then vp_StopProcess = False
            If m_CheckBoxJoin.CheckState = CheckState.Checked Then vp_StopProcess = False
            If m_CheckBoxLength.CheckState = CheckState.Checked Then vp_StopProcess = False
            If m_CheckBoxRabbet.CheckState = CheckState.Checked Then vp_StopProcess = False
            If m_CheckBoxSplitBox.CheckState = CheckState.Checked Then vp_StopProcess = False
            If m_CheckBoxUnit.CheckState = CheckState.Checked Then vp_StopProcess = False
            If m_CheckBoxWidth.CheckState = CheckState.Checked Then vp_StopProcess = False
            If m_CheckBoxOnHand.CheckState = CheckState.Checked Then vp_StopProcess = False
        End If

        If vp_StopProcess = True Then
            If m_CmdUpdateInvt.Enabled = True Then m_CmdUpdateInvt.Enabled = False
            Exit Sub
        End If

        m_CmdUpdateInvt.Enabled = True
    End Sub

    Private Sub m_CheckBoxAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_CheckBoxAdd.Click
        If Me.m_CheckBoxAdd.CheckState = CheckState.Checked Then
            ' While vp_Renrenor is False, Add and multiple warehouse are mutually exclusive.
            ' Checking Add is undone here, and the opposite order is handled in
            ' m_CheckBoxMultiWarehouce_Click.
            If vp_Renrenor = False AndAlso Me.m_CheckBoxMultiWarehouce.CheckState = CheckState.Checked Then
                Me.m_CheckBoxAdd.CheckState = CheckState.Unchecked
                v_Msg = "The Multiple Warehouse Option will NOT Allow the ADD Option..."
                v_MsgIcon = 3
                p_GetOkOnly()
                Exit Sub
            End If
            ' Asks for confirmation on every check. Only the answer "No" reverts the box.
            ' Unchecking Add never prompts.
            v_Msg = "This Option will ADD any Items that Do Not Already Exist... ( Most Fields will be Defaults...) Are you sure this option needs to be ON?"
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                m_CheckBoxAdd.CheckState = CheckState.Unchecked
            End If
        End If
    End Sub

    Private Sub m_CheckBoxMultiWarehouce_Click(sender As Object, e As EventArgs) Handles m_CheckBoxMultiWarehouce.Click
        ' Clears Add when multiple warehouse is turned on, under the same vp_Renrenor condition
        ' used in m_CheckBoxAdd_Click.
        If Me.m_CheckBoxMultiWarehouce.CheckState = CheckState.Checked AndAlso vp_Renrenor = False Then
            If Me.m_CheckBoxAdd.CheckState = CheckState.Checked Then
                Me.m_CheckBoxAdd.CheckState = CheckState.Unchecked
                v_Msg = "The Multiple Warehouse Option will NOT Allow the ADD Option..."
                v_MsgIcon = 3
                p_GetOkOnly()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only "S" and "I" start a load, and any other value does nothing. Each branch writes the flag
    ''' string before starting the thread, so the completion handler sees the new state.
    ''' </summary>
    Private Sub TrdLoadTables(ByVal cWhatFile As String)
        If cWhatFile = "S" Then
            m_SourceHeader.Text = "0"
            ' Builds a 14-character flag: "y" at position 1, the previous position 13 carried
            ' over, and "L" at position 14. That "L" is what lets m_CompleteHandle accept the
            ' result.
            m_DataTablesUpd = "y23456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
            p_ProGressBar(True, "Loading Customer Data...", 2)
            LoadDataThreadAD1.WhatThread("CentralExt", "Customers", 'Source 1-DBA 
                                                                  "na", "na", "na", "na", "na", "na", "na", "na",
                                                                  "na", "na",
                                                                  "Load")
        End If
        If cWhatFile = "I" Then
            ' Same layout as the "S" branch, but the "y" sits at position 5 instead of position 1.
            m_DataTablesUpd = "1234y6789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
            p_ProGressBar(True, "Loading Customer Data...", 2)
            LoadDataThreadAD1.WhatThread("Inventory", "na",
                                                                  "na", "na", "na", "Billing", "na", "na", "na", "na",
                                                                  "na", "na",
                                                                  "Load")
        End If
    End Sub

    ''' <summary>
    ''' The four datasets are packed into an object array by BeginInvoke, so this signature must
    ''' keep the same parameter count and order.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)

    ''' <summary>
    ''' Runs on the UI thread. It ignores a completion unless position 14 is "L", and position 13
    ''' chooses the argument passed to TrdMergeTables.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            m_DataSetClone1 = t_CloneName1
            m_DataSetClone2 = t_CloneName2
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                TrdMergeTables(True)
            Else
                TrdMergeTables(False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Signature that m_ErrorHandle must match so BeginInvoke can run it on the UI thread.
    ''' </summary>
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)

    ''' <summary>
    ''' Any table that fails to load ends the whole form, after the progress display is hidden and
    ''' the message is acknowledged.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub

    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        p_ProGressBar(False, t_Title, 0)
    End Sub

    ''' <summary>
    ''' Parameterless signature; the matching BeginInvoke passes an empty argument array.
    ''' </summary>
    Private Delegate Sub m_CancelHandler()

    ''' <summary>
    ''' A cancel is handled the same way as an error: the progress display is hidden, a message is
    ''' shown, and the form closes.
    ''' </summary>
    Private Sub m_CancelHandle()
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetComplete(ByRef t_CloneName1 As System.Data.DataSet, ByRef t_CloneName2 As System.Data.DataSet, ByRef t_CloneName3 As System.Data.DataSet, ByRef t_CloneName4 As System.Data.DataSet) Handles LoadDataThreadAD1.LoadDataSetComplete
        ' BeginInvoke returns at once, so the loader thread does not wait for m_CompleteHandle to
        ' finish.
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), New Object() {t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4})
    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThreadAD1.LoadDataSetError
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), New Object() {t_TableName})
    End Sub

    Private Sub LoadDataThreadAD1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThreadAD1.UpdProgressBar
        ' Progress titles are queued in order onto the UI thread and shown by m_ProgressBarHandle.
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), New Object() {t_Title})
    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetCancel() Handles LoadDataThreadAD1.LoadDataSetCancel
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle), New Object() {})
    End Sub

    ''' <summary>
    ''' Called only from m_CompleteHandle, after the first two datasets are stored. It always ends
    ''' by hiding the progress display that TrdLoadTables opened.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        p_ProGressBar(False, "Finilizing Customer Load...", 0)
        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
        End If

        p_ProGressBar(False, "Completed Process......", 0)
        v_WorkProGressBar.Hide()

    End Sub
End Class
