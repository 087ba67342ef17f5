Partial Public Class Billing2
    Inherits System.Windows.Forms.Form

    '/// UPDATE MAIN BILLING FROM SOURCE ///

    Dim m_DataSetClone1 As DataSet
    Dim m_DataSetClone2 As DataSet

    Friend WithEvents CustomerDataSet As AppendTools.CustomerDataSet
    Friend WithEvents BillingDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BillingDataGridViewLive As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Runs two passes over the billing rows in order: first it adds missing five-digit zips to the
    ''' Zipcode table, then it uses that table to fill in the zip and state on billing rows that
    ''' have no zip. Because the second pass reads the table the first pass grew, a zip added from
    ''' one billing row can be used to fill another row with the same city.
    ''' </summary>
    Private Sub m_CmdZipCodeSource_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_CmdMergeSource.Click
        p_ProGressBar(True, "Updating Target Zip Datatable...", 2)
        ' Reloads the Zipcode table so the duplicate scan below compares against current reference
        ' rows.
        ZipcodeTableAdapter.Fill(WelreRioSystemDataSet.Zipcode)

        Dim vl_BillingSourceDt As DataTable = WelreRioCustomerDataSet.Billing
        Dim vl_ZipcodeTargetDt As DataTable = WelreRioSystemDataSet.Zipcode

        ' A single DataRow can be added to a table only once, so a fresh row is made after each
        ' Add.
        Dim NewCustomerTargetRow As DataRow = WelreRioSystemDataSet.Zipcode.NewRow
        Dim cCreate As Boolean = False
        Dim cZip As String = ""

        ' The loop variable is an Object, so c_zip, c_city and c_state are resolved by late
        ' binding on each typed billing row at run time.
        For Each vl_ThisRow In vl_BillingSourceDt.Rows
            If Trim(vl_ThisRow.c_zip) <> "ZNULL" And Trim(vl_ThisRow.c_city) <> "ZNULL" And Trim(vl_ThisRow.c_state) <> "ZNULL" Then
                ' Only the first five characters are kept, so "12345-6789" becomes "12345".
                cZip = Mid(vl_ThisRow.c_zip, 1, 5)

                cCreate = True
                ' Scans every Zipcode row, including ones added earlier in this loop, so two
                ' billing rows with the same zip add it only once.
                For Each vl_ThisRow2 In vl_ZipcodeTargetDt.Rows
                    If Mid(vl_ThisRow2.c_zipcode, 1, 5) = cZip Then
                        cCreate = False
                    End If
                Next

                ' Each of the five characters must be a digit; for example "1234A" fails at the
                ' fifth check and no row is created.
                If Not f_IsThisCharPresent("0123456789", Mid(cZip, 1, 1)) Then cCreate = False
                If Not f_IsThisCharPresent("0123456789", Mid(cZip, 2, 1)) Then cCreate = False
                If Not f_IsThisCharPresent("0123456789", Mid(cZip, 3, 1)) Then cCreate = False
                If Not f_IsThisCharPresent("0123456789", Mid(cZip, 4, 1)) Then cCreate = False
                If Not f_IsThisCharPresent("0123456789", Mid(cZip, 5, 1)) Then cCreate = False

                If cCreate = True And Trim(cZip) <> "ZNULL" Then
                    ' The new zip row takes its city and state from the billing row and fills the
                    ' other columns with fixed placeholder values.
                    NewCustomerTargetRow("c_zipcode") = cZip
                    NewCustomerTargetRow("c_city") = Trim(vl_ThisRow.c_city)
                    NewCustomerTargetRow("c_county") = "ZNULL"
                    NewCustomerTargetRow("c_state") = Trim(vl_ThisRow.c_state)
                    NewCustomerTargetRow("c_active") = True
                    NewCustomerTargetRow("c_terrcode") = "ZNU"
                    NewCustomerTargetRow("c_taxcode") = "ZNU"
                    NewCustomerTargetRow("c_dteupdated") = Date.Now
                    NewCustomerTargetRow("c_subcity") = "ZNULL"
                    vl_ZipcodeTargetDt.Rows.Add(NewCustomerTargetRow)
                    NewCustomerTargetRow = WelreRioSystemDataSet.Zipcode.NewRow
                End If
            End If

        Next

        p_ProGressBar(False, "Updating Source Datatable...", 0)
        ' Shows the zip table's row count after the inserts.
        m_TotalZipCount.Text = ZipcodeBindingSource.Count.ToString("N0")

        Dim vl_UpdatedSource As Integer
        vl_UpdatedSource = 0
        Dim cTargetState, cTargetZip, cTargetCity As String
        cTargetState = "" : cTargetZip = "" : cTargetCity = ""
        For Each vl_ThisRow In vl_BillingSourceDt.Rows
            ' Only rows with no zip ("ZNULL") but a known city are candidates.
            If Trim(vl_ThisRow.c_zip) = "ZNULL" And Trim(vl_ThisRow.c_city) <> "ZNULL" Then
                ' The state starts as "ZNULL" so that it stays that way when no zip row matches
                ' the city.
                cTargetState = "ZNULL" : cTargetZip = "ZNULL" : cTargetCity = Trim(vl_ThisRow.c_city)

                ' Check to see I should change the Zip and State
                For Each vl_ThisRow2 In vl_ZipcodeTargetDt.Rows
                    ' The first Zipcode row whose trimmed city matches wins; the full c_zipcode
                    ' value is copied, not a five-character slice.
                    If Trim(vl_ThisRow2.c_city) = cTargetCity Then
                        cTargetState = vl_ThisRow2.c_state : cTargetZip = vl_ThisRow2.c_zipcode
                        Exit For
                    End If
                Next

                ' A row is changed only when a matching city was found; for example, a row for a
                ' city with no zip entry keeps "ZNULL" in both fields and is not counted.
                If cTargetState <> "ZNULL" Then
                    ' Change State and Zip from Blank to Actual
                    vl_ThisRow.c_state = cTargetState
                    vl_ThisRow.c_zip = cTargetZip
                    vl_UpdatedSource += 1
                End If
            End If
        Next

        DeclareSystemVar.v_WorkProGressBar.Hide()

        ' The label shows how many billing rows had their zip and state filled in.
        m_TargetBefore.Text = vl_UpdatedSource.ToString("N0")
        m_TargetBefore.Refresh()
    End Sub

    ''' <summary>
    ''' Calls Delete on every billing row; rows loaded from the database stay in the table marked
    ''' Deleted, and the bound count below leaves them out.
    ''' </summary>
    Private Sub m_CmdEmpty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_CmdEmpty.Click
        p_ProGressBar(True, "Deleting Target Datatable...", 2)
        Dim vl_BillingSourceDt As DataTable = WelreRioCustomerDataSet.Billing
        For Each vl_ThisRow As DataRow In vl_BillingSourceDt.Select()
            vl_ThisRow.Delete()
        Next
        p_ProGressBar(False, "Deleting Target Datatable...", 0)
        ' End the Looping functions

        m_TotalSourceCnt.Text = BillingBindingSourceLive.Count.ToString("N0")

        DeclareSystemVar.v_WorkProGressBar.Hide()
    End Sub

    ''' <summary>
    ''' Starts a background load. "S" loads Customers into the first clone and "T" loads Billing
    ''' into the second. Each branch first rewrites m_DataTablesUpd so that TrdMergeTables merges
    ''' only the table that was requested.
    ''' </summary>
    Private Sub TrdLoadTables(ByVal cWhatFile As String)

        If cWhatFile = "S" Then
            m_TotalSourceCnt.Text = "0"

            TeldeTorDataDataSet.Customers.Clear()
            ' Position 1 is "y" so that only Customers is merged. Position 13 is carried over from
            ' the previous value, and position 14 is set to "L".
            m_DataTablesUpd = "y23456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"

            p_ProGressBar(True, "Loading Customer Data...", 2)

            LoadDataThreadAD1.WhatThread("CentralExt", "Customers", "na", "na", "na", "na", "na", "na", "na", "na", "na", "na", "Load")
        End If

        If cWhatFile = "T" Then
            WelreRioCustomerDataSet.Billing.Clear()
            ' Position 5 is "y" so that only Billing is merged. The other positions hold digits,
            ' which never match "y".
            m_DataTablesUpd = "1234y6789012" & Mid(m_DataTablesUpd, 13, 1) & "L"

            p_ProGressBar(True, "Loading Customer Data...", 2)

            LoadDataThreadAD1.WhatThread("Customer", "na", "na", "na", "na", "Billing", "na", "na", "na", "na", "na", "na", "Load")
        End If

    End Sub

    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    ''' <summary>
    ''' Runs on the UI thread. It keeps the loaded clones for TrdMergeTables only when position 14
    ''' marks the last table. Position 13 decides whether TrdMergeTables is called with True or
    ''' False.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        ' Since the last table has been loaded, Issue the last call
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            m_DataSetClone1 = t_CloneName1 : m_DataSetClone2 = t_CloneName2
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                TrdMergeTables(True)
            Else
                TrdMergeTables(False)
            End If
        End If
    End Sub

    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    ''' <summary>
    ''' A failed load hides the progress display, shows an OK-only message naming the table, and
    ''' then closes the form.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        DeclareSystemVar.v_WorkProGressBar.Hide()
        DeclareSystemVar.v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbNewLine & _
                                  "This program will be closed..."
        DeclareSystemVar.v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub

    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    ''' <summary>
    ''' Passes the worker's status title to the shared progress display.
    ''' </summary>
    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        p_ProGressBar(False, t_Title, 0)
    End Sub

    Private Delegate Sub m_CancelHandler()
    ''' <summary>
    ''' A cancelled load ends the same way as an error: a message, and then the form closes.
    ''' </summary>
    Private Sub m_CancelHandle()
        DeclareSystemVar.v_WorkProGressBar.Hide()
        DeclareSystemVar.v_Msg = "This operation has been cancelled..." & vbNewLine & _
                                 "This program will be closed..."
        DeclareSystemVar.v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The loader raises its events off the UI thread, so each handler here queues its work on the
    ''' form's thread with BeginInvoke instead of touching controls directly.
    ''' </summary>
    Private Sub LoadDataThreadAD1_LoadDataSetComplete(ByRef t_CloneName1 As System.Data.DataSet, ByRef t_CloneName2 As System.Data.DataSet, ByRef t_CloneName3 As System.Data.DataSet, ByRef t_CloneName4 As System.Data.DataSet) Handles LoadDataThreadAD1.LoadDataSetComplete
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
    ''' Each position in m_DataTablesUpd that holds "y" merges one table from a clone into the
    ''' form's bound datasets. Positions 1 to 4 come from the first clone and positions 5 and 6 from
    ''' the second.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        p_ProGressBar(False, "Finilizing Customer Load...", 0)

        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
            TeldeTorDataDataSet.Customers.Merge(m_DataSetClone1.Tables("Customers"))
            ' The clone's table is cleared after the merge so the loaded rows are not held twice.
            m_DataSetClone1.Tables("Customers").Clear()

            BillingDataGridView.Refresh()
            ' The source count comes from the Customers binding source after the merge.
            m_TotalSourceCnt.Text = CustomersBindingSource.Count.ToString("N0")

        End If

        If Mid(m_DataTablesUpd, 2, 1) = "y" Then
            CustomerDataSet.ShipTo.Merge(m_DataSetClone1.Tables("ShipTo"))
            m_DataSetClone1.Tables("ShipTo").Clear()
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

            BillingDataGridViewLive.Refresh()
            ' Stores the live billing row count after the merge.
            vp_TargetCnt = BillingBindingSourceLive.Count
        End If

        If Mid(m_DataTablesUpd, 6, 1) = "y" Then
            WelreRioCustomerDataSet.ShipTo.Merge(m_DataSetClone2.Tables("ShipTo"))
            m_DataSetClone2.Tables("ShipTo").Clear()
        End If

        p_ProGressBar(False, "Completed Process......", 0)

        ' Hides the progress display once every flagged table has been merged.
        DeclareSystemVar.v_WorkProGressBar.Hide()
    End Sub

End Class
