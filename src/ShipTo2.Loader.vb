Partial Public Class ShipTo2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the first ShipTo row whose c_custno equals c_CustNo into drNewMastRow and fills every
    ''' other master column with a fixed default. If no row matches, drNewMastRow is left as it was.
    ''' </summary>
    Private Sub ReLoadRec(ByRef c_CustNo As String)

        ' DataRecord has no declared type, so each c_ field below is read by late binding on the
        ' typed ShipTo row.
        For Each DataRecord In WelreRioCustomerDataSet.ShipTo.Rows
            If DataRecord.c_custno = c_CustNo Then
                drNewMastRow("c_custno") = c_CustNo
                drNewMastRow("c_company") = DataRecord.c_company
                drNewMastRow("c_contact") = DataRecord.c_contact
                drNewMastRow("c_addr1") = DataRecord.c_addr1
                drNewMastRow("c_addr2") = DataRecord.c_addr2
                drNewMastRow("c_addr3") = DataRecord.c_addr3
                drNewMastRow("c_addr4") = DataRecord.c_addr4
                drNewMastRow("c_city") = DataRecord.c_city
                drNewMastRow("c_state") = DataRecord.c_state
                drNewMastRow("c_zip") = DataRecord.c_zip
                drNewMastRow("c_contact") = DataRecord.c_contact
                drNewMastRow("c_locphone") = DataRecord.c_locphone
                drNewMastRow("c_tolphone") = DataRecord.c_tolphone
                drNewMastRow("c_locfaxphone") = DataRecord.c_locfaxphone
                drNewMastRow("c_mobilephone") = DataRecord.c_mobilephone
                drNewMastRow("c_website") = DataRecord.c_website
                drNewMastRow("c_email") = DataRecord.c_email
                drNewMastRow("c_comt1") = DataRecord.c_comt1
                drNewMastRow("c_comt2") = DataRecord.c_comt2
                drNewMastRow("c_comt3") = DataRecord.c_comt3
                drNewMastRow("c_class") = DataRecord.c_class
                drNewMastRow("c_hotnotes") = "ZNULL"
                drNewMastRow("c_dteadded") = Date.Now
                drNewMastRow("c_dteupdated") = Date.Now
                ' Joins the number and the trimmed company, e.g. c_CustNo "A100" with company "
                ' Acme  " gives "A100,Acme".
                drNewMastRow("c_selname") = c_CustNo + "," + Trim(DataRecord.c_company)
                drNewMastRow("c_active") = DataRecord.c_active
                drNewMastRow("c_route1") = DataRecord.c_route1
                drNewMastRow("c_route2") = "ZNULL"
                drNewMastRow("c_route3") = "ZNULL"
                drNewMastRow("c_route4") = "ZNULL"
                drNewMastRow("c_route5") = "ZNULL"
                drNewMastRow("c_terrcode") = "ZNU"
                drNewMastRow("c_taxcode") = "ZNU"
                drNewMastRow("c_shipvia") = "aBlank"
                drNewMastRow("c_owner") = "ZNULL"
                drNewMastRow("c_manager") = "ZNULL"
                drNewMastRow("c_framer") = DataRecord.c_framer
                drNewMastRow("c_other") = "ZNULL"
                drNewMastRow("c_bushours") = "ZNULL"
                drNewMastRow("c_note") = "ZNULL"
                drNewMastRow("c_weekinc") = "12"
                drNewMastRow("c_ncdate") = Date.Now
                drNewMastRow("c_mapcode") = "ZNULL"
                drNewMastRow("c_misc1") = "ZNULL"
                drNewMastRow("c_misc2") = "ZNULL"
                drNewMastRow("c_misc3") = "ZNULL"
                drNewMastRow("c_misc4") = "ZNULL"
                drNewMastRow("c_misc5") = "ZNULL"
                drNewMastRow("c_miscval1") = "0.00"
                drNewMastRow("c_miscval2") = "0.00"
                drNewMastRow("c_miscval3") = "0.00"
                drNewMastRow("c_miscval4") = "0.00"
                drNewMastRow("c_miscval5") = "0.00"
                drNewMastRow("c_maillist") = True
                drNewMastRow("c_mailname") = DataRecord.c_mailname
                drNewMastRow("c_emaillist") = False
                ' The email flag turns on only when the copied address, once trimmed, is anything
                ' other than "ZNULL", and that includes an empty address.
                If Trim(drNewMastRow("c_email")) <> "ZNULL" Then
                    drNewMastRow("c_emaillist") = True
                End If
                drNewMastRow("c_mdvendor") = "ZNULL"
                drNewMastRow("c_glvendor") = "ZNULL"
                drNewMastRow("c_mbvendor") = "ZNULL"
                drNewMastRow("c_fbvendor") = "NNNNNNNNNNNNNNNNNNNNNNNNNNNNNNNNNNN"
                drNewMastRow("c_type1") = False
                drNewMastRow("c_type2") = False
                drNewMastRow("c_type3") = False
                drNewMastRow("c_type4") = False
                drNewMastRow("c_type5") = False
                drNewMastRow("c_type6") = False
                drNewMastRow("c_type7") = False
                drNewMastRow("c_type8") = False
                drNewMastRow("c_type9") = False
                drNewMastRow("c_type10") = False
                drNewMastRow("c_cntycode") = "ZNU"
                drNewMastRow("c_srvcode") = "001,No Service Setup"
                drNewMastRow("c_schtype") = "0"
                drNewMastRow("c_schstatus") = False
                drNewMastRow("c_twicemth") = False
                drNewMastRow("c_weekcnt") = DataRecord.c_weekcnt
                drNewMastRow("c_daycnt") = DataRecord.c_daycnt
                drNewMastRow("c_srvamt") = "0.00"
                ' The schedule window starts five months before the moment of the call and ends
                ' forty years after it.
                drNewMastRow("c_startdte") = Date.Now.AddMonths(-5)
                drNewMastRow("c_enddte") = Date.Now.AddYears(40)
                drNewMastRow("c_contno") = "ZNULL"
                drNewMastRow("c_month1") = False
                drNewMastRow("c_month2") = False
                drNewMastRow("c_month3") = False
                drNewMastRow("c_month4") = False
                drNewMastRow("c_month5") = False
                drNewMastRow("c_month6") = False
                drNewMastRow("c_month7") = False
                drNewMastRow("c_month8") = False
                drNewMastRow("c_month9") = False
                drNewMastRow("c_month10") = False
                drNewMastRow("c_month11") = False
                drNewMastRow("c_month12") = False
                drNewMastRow("c_ups1") = "0.00"
                drNewMastRow("c_ups2") = "0.00"
                drNewMastRow("c_ups3") = "0.00"
                drNewMastRow("c_ups4") = "0.00"
                drNewMastRow("c_postcnt") = "0"
                drNewMastRow("c_lstsync") = Date.Now
                drNewMastRow("c_lcdate") = DataRecord.c_lcdate
                ' Stops at the first match, so duplicate customer numbers later in the table are
                ' ignored.
                Exit For
            End If
        Next

    End Sub

    ''' <summary>
    ''' Marks every row of the target ShipTo table as deleted in the in-memory dataset. Nothing in
    ''' this method writes the change back to a database.
    ''' </summary>
    Private Sub m_CmdEmpty_Click(sender As Object, e As EventArgs) Handles m_CmdEmpty.Click
        p_ProGressBar(True, "Deleting Source Datatable...", 2)

        For Each drBil As DataRow In WelreRioCustomerDataSet.ShipTo.Select()
            drBil.Delete()
        Next

        p_ProGressBar(False, "Deleting Source Datatable...", 0)

        ' Shows the row count the ShipTo binding source reports once the deletions are made.
        m_TargetAfter.Text = ShipToBindingSourceLive.Count.ToString("N0")
        v_WorkProGressBar.Hide()

    End Sub

    ''' <summary>
    ''' Starts a background load. "S" loads the central Customers table, "T" loads the target ShipTo
    ''' data, and any other value does nothing. Tables that TrdMergeTables will later merge into are
    ''' cleared first.
    ''' </summary>
    Private Sub TrdLoadTables(ByVal cWhatFile As String)

        If cWhatFile = "S" Then
            m_TotalSourceCnt.Text = "0"
            TeldeTorDataDataSet.Customers.Clear()
            ' Rebuilds the flag string, keeping position 13 from the old value. Example: old "…T?"
            ' becomes "y23456789012TL", so only position 1 (Customers) is merged when the load
            ' completes.
            m_DataTablesUpd = "y23456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
            p_ProGressBar(True, "Loading Customer Data...", 2)
            LoadDataThreadAD1.WhatThread("CentralExt", "Customers", "na", "na", "na", "na", "na", "na", "na", "na", "na", "na", "Load")
        End If

        If cWhatFile = "T" Then
            WelreRioCustomerDataSet.Billing.Clear()
            WelreRioCustomerDataSet.ShipTo.Clear()
            ' Only position 6 is "y", so completion merges just the target ShipTo table. Billing
            ' is cleared here but is not refilled, because position 5 holds "5".
            m_DataTablesUpd = "12345y789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
            p_ProGressBar(True, "Loading Customer Data...", 3)
            LoadDataThreadAD1.WhatThread("Customer", "na", "na", "na", "na", "na", "ShipTo", "na", "na", "na", "na", "na", "Load")
        End If

    End Sub

    ''' <summary>
    ''' Runs on the UI thread once a load finishes. It keeps the first two returned DataSets and
    ''' merges them only while position 14 is "L". A completion arriving after the flags lose that
    ''' marker is ignored.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)

        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            m_DataSetClone1 = t_CloneName1
            m_DataSetClone2 = t_CloneName2
            ' Position 13 being "T" selects the True argument for TrdMergeTables. Any other
            ' character, including an empty result, selects False.
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                TrdMergeTables(True)
            Else
                TrdMergeTables(False)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Any load error is fatal to the form: the progress display is hidden, an OK-only message
    ''' names the table, and the form closes.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)

        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " + Trim(t_TableName) + vbCrLf + "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()

    End Sub

    Private Sub m_ProgressBarHandle(ByVal t_Title As String)

        p_ProGressBar(False, t_Title, 0)

    End Sub

    ''' <summary>
    ''' Cancellation ends the same way as an error: the form shows a message and closes.
    ''' </summary>
    Private Sub m_CancelHandle()

        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." + vbCrLf + "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()

    End Sub

    ''' <summary>
    ''' These delegate types let the loader's events be queued onto the form's UI thread with
    ''' BeginInvoke, since they are raised off that thread.
    ''' </summary>
    Private Delegate Sub m_CancelHandler()
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)

    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)

    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)

    ''' <summary>
    ''' Queues the completion instead of running it inline, so that controls and bound datasets are
    ''' only touched on the UI thread. The loader does not wait for the merge to finish.
    ''' </summary>
    Private Sub LoadDataThreadAD1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThreadAD1.LoadDataSetComplete
        BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4)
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
    ''' Merges each flagged worker table into the matching form dataset, then clears the worker
    ''' copy. Merge has already copied the rows into the form's table, so the clear frees the clone
    ''' without affecting the bound data.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)

        p_ProGressBar(False, "Finilizing Customer Load...", 0)

        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
            TeldeTorDataDataSet.Customers.Merge(m_DataSetClone1.Tables("Customers"))
            m_DataSetClone1.Tables("Customers").Clear()
            Me.BillingDataGridView.Refresh()
            ' Counts are formatted with N0 in the current culture, e.g. 12345 shows as "12,345".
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
            ' Shows the target Billing count before any change and keeps it in vp_TargetCnt.
            m_TargetBefore.Text = BillingBindingSourceLive.Count.ToString("N0")
            vp_TargetCnt = BillingBindingSourceLive.Count
        End If

        If Mid(m_DataTablesUpd, 6, 1) = "y" Then
            WelreRioCustomerDataSet.ShipTo.Merge(m_DataSetClone2.Tables("ShipTo"))
            m_DataSetClone2.Tables("ShipTo").Clear()
        End If

        p_ProGressBar(False, "Completed Process......", 0)

        v_WorkProGressBar.Hide()

    End Sub

    ''' <summary>
    ''' Opens the service-setup form modally. The form is skipped when the memory check reports the
    ''' limit exceeded.
    ''' </summary>
    Private Sub m_CmdBuildSrv_Click(sender As Object, e As EventArgs) Handles m_CmdBuildSrv.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then
            Exit Sub
        End If

        ' Using disposes the ShipTo3 form as soon as its dialog closes.
        Using m_BuildSrv = New ShipTo3
            m_BuildSrv.TopLevel = True
            m_BuildSrv.ShowDialog()
        End Using
    End Sub

End Class
