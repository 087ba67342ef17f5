Partial Public Class Service
    Inherits System.Windows.Forms.Form

    Friend WithEvents ShipToBindingSourceLive As BindingSource
    Friend WithEvents ShipToDataGridViewLive As DataGridView

    'Source & Target Data Info
    Private vp_TargetCnt%
    ''' <summary>
    ''' Clones handed back by the loader; TrdMergeTables takes staging tables from the first and
    ''' live tables from the second, then empties them.
    ''' </summary>
    Private m_DataSetClone1 As DataSet
    Private m_DataSetClone2 As DataSet
    ''' <summary>
    ''' Flag string read by position: characters 1 to 4 pick staging tables and 5 to 6 pick live
    ''' tables to merge when they hold "y". Character 13 is carried over between loads, and
    ''' character 14 must be "L" for a finished load to be merged.
    ''' </summary>
    Private m_DataTablesUpd$

    ''' <summary>
    ''' Delegates matching the handler signatures so BeginInvoke can run those handlers on the
    ''' form's thread.
    ''' </summary>
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)          'Error
    Private Delegate Sub m_CancelHandler()                                    'Cancel
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)         'Complete
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)        'ProgressBar

    Private Sub m_CmdSourceLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_CmdSourceLoad.Click

        m_DataTablesUpd = "123456789012TL"

        TrdLoadTables("S")

    End Sub

    Private Sub m_CmdBilling_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_CmdTargetLoad.Click

        m_DataTablesUpd = "123456789012TL"

        TrdLoadTables("T")

    End Sub

    ''' <summary>
    ''' Saves every pending insert, edit and delete in the live dataset, but only after the user
    ''' answers Yes.
    ''' </summary>
    Private Sub CmdSaveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click

        ' v_Msg and v_MsgIcon are shared values read by p_GetYesNo, which leaves the user's answer
        ' in v_ans.
        v_Msg = v_SaveMessage : v_MsgIcon = 3
        Main.p_GetYesNo()
        If v_ans = "Yes" Then
            Try
                Main.p_ProGressBar(True, "Updating Customer Data...", 2)
                ' UpdateAll writes all pending row changes in the live dataset back to the
                ' database through its table adapters.
                Me.TableAdapterManagerLive.UpdateAll(Me.WelreRioCustomerDataSet)
                Main.p_ProGressBar(False, "Updating Customer Data...", 0)
            Catch ex As System.Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
            ' Sits after the Try, so the progress window is hidden even when UpdateAll throws
            ' before the closing progress call.
            v_WorkProGressBar.Hide()
        End If
    End Sub
    'Add b4 Appending Records to Targert - LIVE
    Private Sub m_CmdSaveSource_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_CmdSaveSource.Click

        v_Msg = v_SaveMessage : v_MsgIcon = 3
        Main.p_GetYesNo()
        If v_ans = "Yes" Then
            Try
                Main.p_ProGressBar(True, "Updating Source Data...", 2)
                ' Pushes staging changes to the staging database, including rows marked deleted by
                ' m_CmdEmpty.
                Me.TableAdapterManager.UpdateAll(Me.CustomerDataSet)
                Main.p_ProGressBar(False, "Updating Source Data...", 0)
            Catch ex As System.Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
            v_WorkProGressBar.Hide()
        End If
    End Sub
    ''' <summary>
    ''' Copies every staging ShipTo row into the live ShipTo table in memory; nothing reaches the
    ''' live database until CmdSaveAll runs.
    ''' </summary>
    Private Sub m_CmdMerge_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_CmdMerge.Click

        Main.p_ProGressBar(True, "Updating Target Datatable...", 2)

        Dim lp_TargetDt As DataTable = Me.WelreRioCustomerDataSet.ShipTo
        Dim lp_SourceDt As DataTable = Me.CustomerDataSet.ShipTo
        Dim lp_NewDR As DataRow = lp_TargetDt.NewRow

        ' The column count comes from the staging table and values are copied by position, so both
        ' ShipTo tables must list their columns in the same order.
        Dim lp_TCnt As Short = CustomerDataSet.ShipTo.Columns.Count
        Dim lp_SRow
        Dim ix As Short

        For Each lp_SRow In lp_SourceDt.Rows
            For ix = 0 To lp_TCnt - 1
                lp_NewDR(ix) = lp_SRow(ix)
            Next
            ' Once added, a row belongs to the target table, so a fresh NewRow is made for the
            ' next source row.
            lp_TargetDt.Rows.Add(lp_NewDR)
            lp_NewDR = lp_TargetDt.NewRow
        Next

        Main.p_ProGressBar(False, "Updating Target Datatable...", 0)

        ' Worked example: 120 rows at load and 30 appended gives 150 here and 30 in m_NotAdded; N0
        ' adds group separators, so 1500 shows as 1,500 in an English culture.
        m_TargetAfter.Text = ShipToBindingSourceLive.Count.ToString("N0")
        m_NotAdded.Text = (ShipToBindingSourceLive.Count - vp_TargetCnt).ToString("N0")
        v_WorkProGressBar.Hide()
    End Sub
    ''' <summary>
    ''' Mirror of m_CmdMerge that copies every live ShipTo row into the staging table, again by
    ''' column position using the staging column count.
    ''' </summary>
    Private Sub m_CmdMergeSource_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_CmdMergeSource.Click

        Main.p_ProGressBar(True, "Updating Source Datatable...", 2)

        Dim lp_TargetDt As DataTable = Me.WelreRioCustomerDataSet.ShipTo
        Dim lp_SourceDt As DataTable = Me.CustomerDataSet.ShipTo
        Dim lp_NewDR As DataRow = lp_SourceDt.NewRow

        Dim lp_TCnt As Short = CustomerDataSet.ShipTo.Columns.Count
        Dim lp_SRow
        Dim ix As Short

        ' Reads the live rows as they currently stand, so rows appended earlier by m_CmdMerge are
        ' copied back as well.
        For Each lp_SRow In lp_TargetDt.Rows
            For ix = 0 To lp_TCnt - 1
                lp_NewDR(ix) = lp_SRow(ix)
            Next
            lp_SourceDt.Rows.Add(lp_NewDR)
            lp_NewDR = lp_SourceDt.NewRow
        Next

        Main.p_ProGressBar(False, "Updating Source Datatable...", 0)
        m_TotalSourceCnt.Text = ShipToBindingSource.Count.ToString("N0")
        v_WorkProGressBar.Hide()
    End Sub
    'remove all records from table after they where uploaded
    Private Sub m_CmdEmpty_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_CmdEmpty.Click

        ' Marks the staging rows deleted in memory only; the staging database changes when
        ' m_CmdSaveSource saves them.
        Main.p_ProGressBar(True, "Deleting Source Datatable...", 2)

        Dim lp_SourceDt As DataTable = Me.CustomerDataSet.ShipTo
        For Each DataRow As DataRow In lp_SourceDt.Select()
            DataRow.Delete()
        Next

        Main.p_ProGressBar(False, "Deleting Source Datatable...", 0)
        m_TotalSourceCnt.Text = ShipToBindingSource.Count.ToString("N0")
        v_WorkProGressBar.Hide()
    End Sub

    ''' <summary>
    ''' Starts a background load: "S" loads the staging ShipTo table and "T" loads the live one; any
    ''' other value does nothing.
    ''' </summary>
    Private Sub TrdLoadTables(ByVal cWhatFile As String)

        If cWhatFile = "S" Then
            m_TotalSourceCnt.Text = "0"

            CustomerDataSet.ShipTo.Clear()
            ' Sets character 2 to "y" so only the staging ShipTo merge runs, keeps character 13
            ' and appends "L". The "L" lands at position 14 only if the string already held at
            ' least 13 characters.
            m_DataTablesUpd = "1y3456789012" + Mid(m_DataTablesUpd, 13, 1) + "L"

            p_ProGressBar(True, "Loading Customer Data...", 2)
            'Init and Load CustomerTable
            LoadDataThreadAD1.WhatThread("Customer", "na", "ShipTo", "na", "na", "na", "na",
                                         "na", "na", "na", "na", "na", "Load")
        End If

        If cWhatFile = "T" Then
            WelreRioCustomerDataSet.ShipTo.Clear()

            ' Same layout with character 6 set to "y", so only the live ShipTo merge runs and
            ' vp_TargetCnt is captured again.
            m_DataTablesUpd = "12345y789012" + Mid(m_DataTablesUpd, 13, 1) + "L"

            p_ProGressBar(True, "Loading Customer Data...", 2)
            'Init and Load CustomerTable
            LoadDataThreadAD1.WhatThread("Customer", "na", "na", "na", "na", "",
                                         "ShipTo", "na", "na", "na", "na", "na", "Load")
        End If

    End Sub
    'When LoadCustomerData Complete in Thread and Sent Clone Copy to Here
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet,
                                 ByRef t_CloneName2 As DataSet,
                                 ByRef t_CloneName3 As DataSet,
                                 ByRef t_CloneName4 As DataSet)

        ' A completion is ignored unless character 14 is "L", so the merge runs only after the
        ' flag string was set up for a load.
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then                   'Complete loaded
            ' When the complete is received get the data from the parameters (ThreadData)
            m_DataSetClone1 = t_CloneName1
            m_DataSetClone2 = t_CloneName2

            ' TrdLoadTables never sets character 13, it only carries it over; that character
            ' decides the value passed as cFirstRun.
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                TrdMergeTables(True)
            Else
                TrdMergeTables(False)
            End If
        End If


    End Sub
    'Trd Error Ex load Dataset
    Private Sub m_ErrorHandle(ByRef t_TableName As String)

        v_WorkProGressBar.Hide()
        ' A load failure is handled as fatal: the user is told which table failed and the form
        ' closes.
        v_Msg = "Error trying to load table - " + Trim(t_TableName) + vbCrLf + "This program will be closed..."
        v_MsgIcon = 1 : p_GetOkOnly()
        Me.Close()

    End Sub
    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        p_ProGressBar(False, t_Title, 0)
    End Sub
    'Trd Cancel
    Private Sub m_CancelHandle()
        ' Cancellation also closes the form after the message, the same way a load error does.
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." + vbCrLf + "This program will be closed..."
        v_MsgIcon = 1 : p_GetOkOnly()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The form does not handle loader events directly; BeginInvoke queues the handler on the
    ''' form's thread and returns without waiting for it.
    ''' </summary>
    Private Sub LoadDataThreadAD1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThreadAD1.LoadDataSetComplete

        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4)
    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThreadAD1.LoadDataSetError
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), t_TableName)
    End Sub

    Private Sub LoadDataThreadAD1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThreadAD1.UpdProgressBar
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), t_Title)
    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetCancel() Handles LoadDataThreadAD1.LoadDataSetCancel
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle))
    End Sub

    ''' <summary>
    ''' Copies the loaded clone tables into the form's datasets for each flag character that is "y",
    ''' emptying each clone table after its merge.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)

        Main.p_ProGressBar(False, "Finilizing Customer Load...", 0)

        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
            ' Merge adds the loaded rows to the bound table, and the clone table is emptied once
            ' its rows have been taken over.
            CustomerDataSet.Billing.Merge(m_DataSetClone1.Tables("Billing"))
            m_DataSetClone1.Tables("Billing").Clear()
        End If

        If Mid(m_DataTablesUpd, 2, 1) = "y" Then
            CustomerDataSet.ShipTo.Merge(m_DataSetClone1.Tables("ShipTo"))
            m_DataSetClone1.Tables("ShipTo").Clear()
            ' The count is taken after the merge, so the label shows the staging total that was
            ' just loaded.
            m_TotalSourceCnt.Text = ShipToBindingSource.Count.ToString("N0")
            ShipToDataGridView.Refresh()
        End If

        If Mid(m_DataTablesUpd, 3, 1) = "y" Then
            CustomerDataSet.Discount.Merge(m_DataSetClone1.Tables("Discount"))
            m_DataSetClone1.Tables("Discount").Clear()
        End If

        If Mid(m_DataTablesUpd, 4, 1) = "y" Then
            CustomerDataSet.CreditCard.Merge(m_DataSetClone1.Tables("CreditCard"))
            m_DataSetClone1.Tables("CreditCard").Clear()
        End If

        If Mid(m_DataTablesUpd, 5, 1) = "y" Then
            WelreRioCustomerDataSet.Billing.Merge(m_DataSetClone2.Tables("Billing"))
            m_DataSetClone2.Tables("Billing").Clear()
        End If

        If Mid(m_DataTablesUpd, 6, 1) = "y" Then
            WelreRioCustomerDataSet.ShipTo.Merge(m_DataSetClone2.Tables("ShipTo"))
            m_DataSetClone2.Tables("ShipTo").Clear()
            ShipToDataGridViewLive.Refresh()

            m_TargetBefore.Text = ShipToBindingSourceLive.Count.ToString("N0")
            ' Baseline for m_NotAdded: the live count right after loading, before any append.
            vp_TargetCnt = ShipToBindingSourceLive.Count

        End If
        Main.p_ProGressBar(False, "Completed Process......", 0)
        v_WorkProGressBar.Hide()
    End Sub

End Class
