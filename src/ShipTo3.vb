''' <summary>
''' Moves customer records from an older database into the live customer database as ship-to rows.
''' It also adds missing ZIP code rows taken from live billing addresses and shows invoice history
''' for the selected older customer. The two Load buttons hand table loads to LoadDataThreadAD1,
''' whose events are marshalled back to the form. TrdMergeTables then copies the returned tables
''' into the bound datasets, choosing them by the flag string m_DataTablesUpd. Merge and Build Zip
''' work only in memory on those datasets, so the source and target should be loaded first. Nothing
''' reaches a database until one of the two confirmed Save actions writes the live customer dataset
''' or the system ZIP code dataset.
''' </summary>
Public Class ShipTo3

    ''' <summary>
    ''' Live Billing row count, captured when TrdMergeTables merges Billing; Merge subtracts it from
    ''' the ShipTo count. It stays 0 until that merge has run.
    ''' </summary>
    Dim vp_TargetCnt As Integer = 0
    ''' <summary>
    ''' Datasets handed back by the loader's completion event. The first supplies the Customers,
    ''' ShipTo, Discount and CreditCard tables; the second supplies the live Billing and ShipTo
    ''' tables.
    ''' </summary>
    Dim m_DataSetClone1 As DataSet
    Dim m_DataSetClone2 As DataSet
    ''' <summary>
    ''' Seed for the padded ship-to number; Merge resets it to 120 on every run and adds one per
    ''' appended row.
    ''' </summary>
    Dim vp_ShipToNoCounter As Short = 0
    ''' <summary>
    ''' Per-character flags read with 1-based Mid. Positions 1 to 6 hold "y" when the matching table
    ''' in TrdMergeTables should be merged, position 13 picks the argument passed to TrdMergeTables,
    ''' and position 14 must be "L" for a completed load to be processed at all.
    ''' </summary>
    Dim m_DataTablesUpd As String = "123456789012TL"
    ''' <summary>
    ''' Delegate types matching the private handlers below, so the loader's events can be re-posted
    ''' with BeginInvoke.
    ''' </summary>
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet,
    ByRef t_CloneName2 As DataSet,
    ByRef t_CloneName3 As DataSet,
    ByRef t_CloneName4 As DataSet)

    Private Delegate Sub m_CancelHandler()



#Region "Form Control"

    ''' <summary>
    ''' Fills the invoice, invoice-charge and ZIP code tables synchronously when the form opens; the
    ''' customer tables stay empty until a Load button is used.
    ''' </summary>
    Private Sub Billing_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Main.p_ProGressBar(True, "Loading Invoice History Data...", 2)
        Me.InvoicesTblTableAdapter.Fill(Me.TeldeTorDataDataSet.InvoicesTbl)
        Me.InvChrgsTblTableAdapter.Fill(Me.TeldeTorDataDataSet.InvChrgsTbl)
        Me.ZipcodeTableAdapter.Fill(Me.WelreRioSystemDataSet.Zipcode)

        ' The shared progress window is hidden directly; every long action in this form ends this
        ' way.
        DeclareSystemVar.v_WorkProGressBar.Hide()

    End Sub
    ''' <summary>
    ''' Resetting the flag string first makes position 13 "T" when TrdLoadTables copies it forward.
    ''' </summary>
    Private Sub m_CmdSourceLoad_Click(sender As Object, e As EventArgs) Handles m_CmdSourceLoad.Click
        m_DataTablesUpd = "123456789012TL"
        TrdLoadTables("S")
    End Sub

    Private Sub m_CmdBilling_Click(sender As Object, e As EventArgs) Handles m_CmdTargetLoad.Click
        m_DataTablesUpd = "123456789012TL"
        TrdLoadTables("T")
    End Sub

    Private Sub SetFilter()
        Try
            Dim no1 As String = Trim(CustomerIDTextBox.Text)
            Dim stTitleFilter As String = "(CustomerID LIKE '" + no1 + "')"
            no1 = InvoiceTextBox.Text
            Dim stRateDateFilter As String = "(Invoice LIKE '" + InvoiceTextBox.Text + "')"
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Writes pending changes in WelreRioCustomerDataSet after a Yes/No prompt; the save runs only
    ''' when v_ans reads "Yes" afterwards.
    ''' </summary>
    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click


        DeclareSystemVar.v_Msg = DeclareSystemVar.v_SaveMessage
        DeclareSystemVar.v_MsgIcon = 3
        Main.p_GetYesNo()

        If v_ans = "Yes" Then

            Try

                Main.p_ProGressBar(True, "Updating Customer Data...", 2)
                ' UpdateAll goes through the adapters registered on TableAdapterManagerLive; the
                ' designer assigns BillingTableAdapterLive and ShipToTableAdapter to it and sets the
                ' other adapters to Nothing. Inserts run first, then updates, then deletes, per its
                ' UpdateOrder.
                Me.TableAdapterManagerLive.UpdateAll(Me.WelreRioCustomerDataSet)
                Main.p_ProGressBar(False, "Updating Customer Data...", 0)

            Catch t_Except As Exception

                ' Only the exception text is shown; the progress window is hidden below whether or
                ' not the update failed.
                MsgBox(t_Except.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)

            End Try
            DeclareSystemVar.v_WorkProGressBar.Hide()

        End If

    End Sub

#End Region

#Region "LOAD TABLE"


    ''' <summary>
    ''' Builds one ShipTo row for each live Billing row whose c_custno matches a loaded older
    ''' customer. Each row is filled from both rows plus fixed defaults and appended to
    ''' WelreRioCustomerDataSet.ShipTo in memory.
    ''' </summary>
    Private Sub m_CmdMerge_Click(sender As Object, e As EventArgs) Handles m_CmdMerge.Click
        Dim t_ShipToRow As DataRow
        Dim c_ShipToTbl As DataTable
        Dim c_CustomerTbl As DataTable
        Dim c_BillingTbl As DataTable

        Dim c_ZipTbl As DataTable

        Dim c_CustomerNo As String = ""
        Dim c_Address As String = ""
        Dim c_State As String = ""
        Dim c_Zip As String = ""
        Dim l_Len As Short = 0
        Dim c_ShipToNo As String = ""


        Main.p_ProGressBar(True, "Updating Target ShipTo Datatable...", 2)
        c_ShipToTbl = WelreRioCustomerDataSet.ShipTo
        c_CustomerTbl = TeldeTorDataDataSet.Customers
        c_BillingTbl = WelreRioCustomerDataSet.Billing
        ' The ZIP table is refilled here so the city lookup sees what is stored; because
        ' ClearBeforeFill is set, this drops any unsaved rows added by Build Zip.
        Me.ZipcodeTableAdapter.Fill(Me.WelreRioSystemDataSet.Zipcode)
        c_ZipTbl = WelreRioSystemDataSet.Zipcode
        ' One spare row is kept ready and filled only on a match, then added and replaced, so an
        ' unfilled row is never added.
        t_ShipToRow = Me.WelreRioCustomerDataSet.ShipTo.NewRow()
        vp_ShipToNoCounter = 120

        For Each c_CustomerRow As System.Data.DataRow In c_CustomerTbl.Rows
            ' Pads the ID with six zeros and keeps the last six characters: "42" becomes
            ' "00000042", length 8, and Mid from 3 gives "000042"; "1234567" yields "234567".
            c_CustomerNo = Trim(c_CustomerRow("CustomerID"))
            c_CustomerNo = "000000" + Trim(c_CustomerNo)
            l_Len = Len(c_CustomerNo)
            c_CustomerNo = Mid(c_CustomerNo, l_Len - 5, 6)
            ' BillingTableAdapterLive has ClearBeforeFill set, so Billing holds only this
            ' customer's live rows during the inner loop.
            BillingTableAdapterLive.FillByCustNo(Me.WelreRioCustomerDataSet.Billing, c_CustomerNo)

            ' The loop variables here and in the ZIP scan have no declared type, so their c_ field
            ' accesses are late-bound and need Option Strict Off.
            For Each c_BillingRow In c_BillingTbl.Rows
                If c_BillingRow.c_custno = c_CustomerNo Then
                    t_ShipToRow("c_custno") = c_CustomerNo
                    t_ShipToRow("c_company") = c_BillingRow.c_company
                    t_ShipToRow("c_contact") = c_BillingRow.c_contact
                    'Address
                    c_Address = "ZNULL"

                    ' "ZNULL" is the placeholder this code writes for missing text; it remains
                    ' when Loc_Street is null, and longer values are cut to 50 characters.
                    If Not IsDBNull(c_CustomerRow("Loc_Street")) Then
                        c_Address = Trim(c_CustomerRow("Loc_Street"))
                    End If
                    l_Len = Len(c_Address)
                    If l_Len > 50 Then
                        c_Address = Mid(c_Address, 1, 50)
                    End If
                    t_ShipToRow("c_addr1") = c_Address
                    t_ShipToRow("c_addr2") = "ZNULL"
                    t_ShipToRow("c_addr3") = "ZNULL"
                    t_ShipToRow("c_addr4") = "ZNULL"
                    'City
                    c_Address = "ZNULL"

                    If Not IsDBNull(c_CustomerRow("Loc_City")) Then
                        c_Address = Trim(c_CustomerRow("Loc_City"))
                    End If
                    l_Len = Len(c_Address)
                    If l_Len > 50 Then
                        c_Address = Mid(c_Address, 1, 50)
                    End If
                    ' Drops one trailing comma: "Springfield," has length 12, character 12 is ",",
                    ' leaving "Springfield".
                    If l_Len > 0 AndAlso Mid(c_Address, l_Len, 1) = "," Then
                        c_Address = Mid(c_Address, 1, l_Len - 1)
                    End If
                    t_ShipToRow("c_city") = c_Address
                    'State Zip
                    c_State = "ZNULL"
                    c_Zip = "ZNULL"

                    ' Takes state and ZIP from the first Zipcode row whose trimmed city equals the
                    ' location city; VB's = under the default Option Compare Binary is
                    ' case-sensitive.
                    For Each c_ZipRow In c_ZipTbl.Rows

                        If Trim(c_ZipRow.c_city) = c_Address Then
                            c_State = c_ZipRow.c_state
                            c_Zip = c_ZipRow.c_zipcode
                            Exit For

                        End If

                    Next

                    ' With no city match, the billing row's own state and ZIP are used.
                    If c_State = "ZNULL" Then

                        t_ShipToRow("c_state") = c_BillingRow.c_state
                        t_ShipToRow("c_zip") = c_BillingRow.c_zip

                    Else

                        t_ShipToRow("c_state") = c_State
                        t_ShipToRow("c_zip") = c_Zip

                    End If
                    '
                    t_ShipToRow("c_contact") = c_BillingRow.c_contact
                    t_ShipToRow("c_locphone") = c_BillingRow.c_locphone
                    t_ShipToRow("c_tolphone") = c_BillingRow.c_tolphone
                    t_ShipToRow("c_locfaxphone") = c_BillingRow.c_locfaxphone
                    t_ShipToRow("c_mobilephone") = c_BillingRow.c_mobilephone
                    t_ShipToRow("c_website") = "ZNULL"
                    t_ShipToRow("c_email") = c_BillingRow.c_email
                    t_ShipToRow("c_comt1") = "ZNULL"
                    t_ShipToRow("c_comt2") = "ZNULL"
                    t_ShipToRow("c_comt3") = "ZNULL"
                    '
                    t_ShipToRow("c_class") = "RR"
                    ' Class "CC" for commercial customers, "RR" otherwise.
                    If c_CustomerRow("Commercial") = True Then
                        t_ShipToRow("c_class") = "CC"
                    End If
                    '
                    t_ShipToRow("c_hotnotes") = "ZNULL"
                    t_ShipToRow("c_dteadded") = Date.Now
                    t_ShipToRow("c_dteupdated") = Date.Now
                    t_ShipToRow("c_selname") = c_CustomerNo & "," & Trim(c_BillingRow.c_company)
                    t_ShipToRow("c_active") = True
                    ' c_active is the inverse of the older InActive flag.
                    If c_CustomerRow("InActive") = True Then
                        t_ShipToRow("c_active") = False
                    End If

                    t_ShipToRow("c_route1") = "RT001"
                    t_ShipToRow("c_route2") = "ZNULL"
                    t_ShipToRow("c_route3") = "ZNULL"
                    t_ShipToRow("c_route4") = "ZNULL"
                    t_ShipToRow("c_route5") = "ZNULL"
                    t_ShipToRow("c_terrcode") = "ZNU"
                    t_ShipToRow("c_taxcode") = "ZNU"
                    '
                    t_ShipToRow("c_shipvia") = "aBlank"
                    t_ShipToRow("c_owner") = "ZNULL"
                    t_ShipToRow("c_manager") = "ZNULL"
                    t_ShipToRow("c_framer") = "ZNULL"
                    t_ShipToRow("c_other") = "ZNULL"
                    t_ShipToRow("c_bushours") = "ZNULL"
                    t_ShipToRow("c_note") = "ZNULL"
                    t_ShipToRow("c_weekinc") = "12"
                    t_ShipToRow("c_ncdate") = Date.Now

                    ' A missing LastService falls back to twenty years before now, so the row
                    ' always carries a date.
                    If Not IsDBNull(c_CustomerRow("LastService")) Then
                        t_ShipToRow("c_lcdate") = c_CustomerRow("LastService")
                    Else
                        t_ShipToRow("c_lcdate") = Date.Now.AddYears(-20)

                    End If
                    t_ShipToRow("c_mapcode") = "ZNULL"
                    t_ShipToRow("c_misc1") = "ZNULL"
                    t_ShipToRow("c_misc2") = "ZNULL"
                    t_ShipToRow("c_misc3") = "ZNULL"
                    t_ShipToRow("c_misc4") = "ZNULL"
                    t_ShipToRow("c_misc5") = "ZNULL"
                    '
                    t_ShipToRow("c_miscval1") = "0.00"
                    t_ShipToRow("c_miscval2") = "0.00"
                    t_ShipToRow("c_miscval3") = "0.00"
                    t_ShipToRow("c_miscval4") = "0.00"
                    t_ShipToRow("c_miscval5") = "0.00"
                    '

                    t_ShipToRow("c_maillist") = True
                    t_ShipToRow("c_mailname") = c_BillingRow.c_mailname
                    '
                    t_ShipToRow("c_emaillist") = False
                    ' The email list flag is True whenever the copied email is anything but
                    ' "ZNULL".
                    If Trim(t_ShipToRow("c_email")) <> "ZNULL" Then
                        t_ShipToRow("c_emaillist") = True
                    End If
                    '
                    t_ShipToRow("c_mdvendor") = "ZNULL"
                    t_ShipToRow("c_glvendor") = "ZNULL"
                    t_ShipToRow("c_mbvendor") = "ZNULL"
                    t_ShipToRow("c_fbvendor") = "NNNNNNNNNNNNNNNNNNNNNNNNNNNNNNNNNNN"
                    '
                    t_ShipToRow("c_type1") = False
                    t_ShipToRow("c_type2") = False
                    t_ShipToRow("c_type3") = False
                    t_ShipToRow("c_type4") = False
                    t_ShipToRow("c_type5") = False
                    t_ShipToRow("c_type6") = False
                    t_ShipToRow("c_type7") = False
                    t_ShipToRow("c_type8") = False
                    t_ShipToRow("c_type9") = False
                    t_ShipToRow("c_type10") = False
                    t_ShipToRow("c_cntycode") = "ZNU"
                    t_ShipToRow("c_srvcode") = "001,No Service Setup"
                    t_ShipToRow("c_schtype") = "0"
                    t_ShipToRow("c_schstatus") = False
                    t_ShipToRow("c_twicemth") = False
                    t_ShipToRow("c_weekcnt") = "1"
                    t_ShipToRow("c_daycnt") = "1"
                    t_ShipToRow("c_srvamt") = "0.00"
                    t_ShipToRow("c_startdte") = Date.Now.AddMonths(-5)
                    t_ShipToRow("c_enddte") = Date.Now.AddYears(40)
                    t_ShipToRow("c_contno") = "ZNULL"
                    t_ShipToRow("c_month1") = False
                    t_ShipToRow("c_month2") = False
                    t_ShipToRow("c_month3") = False
                    t_ShipToRow("c_month4") = False
                    t_ShipToRow("c_month5") = False
                    t_ShipToRow("c_month6") = False
                    t_ShipToRow("c_month7") = False
                    t_ShipToRow("c_month8") = False
                    t_ShipToRow("c_month9") = False
                    t_ShipToRow("c_month10") = False
                    t_ShipToRow("c_month11") = False
                    t_ShipToRow("c_month12") = False
                    t_ShipToRow("c_ups1") = "0.00"
                    t_ShipToRow("c_ups2") = "0.00"
                    t_ShipToRow("c_ups3") = "0.00"
                    t_ShipToRow("c_ups4") = "0.00"
                    t_ShipToRow("c_postcnt") = "0"
                    t_ShipToRow("c_lstsync") = Date.Now
                    ' Refills the invoice table for this customer and the whole charge table on
                    ' each match; these feed the grids, and nothing from them goes into the ShipTo
                    ' row.
                    InvoicesTblTableAdapter.FillByCustNo(Me.TeldeTorDataDataSet.InvoicesTbl, c_CustomerRow("CustomerID"))
                    InvChrgsTblTableAdapter.Fill(TeldeTorDataDataSet.InvChrgsTbl)
                    ' The counter becomes a six-digit string the same way as the customer ID: 121
                    ' becomes "000000121", length 9, and Mid from 4 gives "000121".
                    vp_ShipToNoCounter = vp_ShipToNoCounter + 1
                    c_ShipToNo = vp_ShipToNoCounter
                    c_ShipToNo = "000000" + Trim(c_ShipToNo)
                    l_Len = Len(Trim(c_ShipToNo))
                    c_ShipToNo = Mid(c_ShipToNo, l_Len - 5, 6)
                    ' c_shipno receives the six-digit customer number.
                    t_ShipToRow("c_shipno") = c_CustomerNo
                    ' Adding attaches the filled row; a fresh row is taken at once so the next
                    ' match never reuses one already in the table.
                    c_ShipToTbl.Rows.Add(t_ShipToRow)
                    t_ShipToRow = Me.WelreRioCustomerDataSet.ShipTo.NewRow()
                End If
            Next

        Next

        Main.p_ProGressBar(False, "Updating Target Datatable...", 0)

        ' ShipTo count after the merge. The difference label subtracts vp_TargetCnt, so while that
        ' is still 0 it shows the full count; for example, 350 rows minus 0 gives 350.
        m_TargetAfter.Text = ShipToBindingSourceLive.Count.ToString("N0")
        Dim i As Integer = 0
        i = ShipToBindingSourceLive.Count
        m_NotAdded.Text = (i - vp_TargetCnt).ToString("N0")
        DeclareSystemVar.v_WorkProGressBar.Hide()

    End Sub

#End Region

    ''' <summary>
    ''' Confirms, then writes the ZIP code table through TableAdapterManagerSys, which has
    ''' ZipcodeTableAdapter registered, so rows added by Build Zip are inserted here.
    ''' </summary>
    Private Sub m_CmdSaveSource_Click(sender As Object, e As EventArgs) Handles m_CmdSaveSource.Click

        DeclareSystemVar.v_Msg = DeclareSystemVar.v_SaveMessage
        DeclareSystemVar.v_MsgIcon = 3
        Main.p_GetYesNo()

        If v_ans = "Yes" Then

            Try

                Main.p_ProGressBar(True, "Updating Zipcode Data...", 2)
                Me.TableAdapterManagerSys.UpdateAll(Me.WelreRioSystemDataSet)
                Main.p_ProGressBar(False, "Updating Zipcode Data...", 0)

            Catch t_Except As Exception

                MsgBox(t_Except.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)

            End Try
            DeclareSystemVar.v_WorkProGressBar.Hide()


        End If


    End Sub



    ''' <summary>
    ''' Adds a Zipcode row for every distinct five-digit ZIP in the live Billing table that the ZIP
    ''' table lacks, using the billing city and state and fixed defaults; rows stay in memory until
    ''' Save.
    ''' </summary>
    Sub m_CmdMergeSource_Click(sender As Object, e As EventArgs) Handles m_CmdMergeSource.Click

        Dim c_Row As Object
        Dim c_Tbl As DataTable

        Dim c_ZipRow As DataRow
        Dim c_ZipTbl As DataTable
        Dim c_State As Boolean = False
        Dim c_ZipNo As String = ""

        Main.p_ProGressBar(True, "Updating Target Zip Datatable...", 2)
        ' Refilling discards unsaved rows from an earlier Build Zip, so a repeat run rebuilds them
        ' instead of doubling them.
        Me.ZipcodeTableAdapter.Fill(Me.WelreRioSystemDataSet.Zipcode)
        c_Tbl = Me.WelreRioCustomerDataSet.Billing
        c_ZipTbl = Me.WelreRioSystemDataSet.Zipcode
        c_ZipRow = Me.WelreRioSystemDataSet.Zipcode.NewRow()

        For Each c_Row In c_Tbl.Rows

            c_State = True
            ' A billing row counts only when ZIP, city and state are all real values; And
            ' evaluates all three tests rather than stopping at the first false one.
            If (Trim(c_Row.c_zip) <> "ZNULL" And
                Trim(c_Row.c_city) <> "ZNULL" And
                Trim(c_Row.c_state) <> "ZNULL") Then
                ' Only the first five characters are compared: "96734-1234" and "96734" both give
                ' "96734".
                c_ZipNo = Mid(c_Row.c_zip, 1, 5)
                ' The scan covers every row, including ones added earlier in this run, so two
                ' billing rows sharing a ZIP produce one new row.
                For Each t_ZipRow In c_ZipTbl.Rows

                    If Mid(t_ZipRow.c_zipcode, 1, 5) = c_ZipNo Then

                        c_State = False

                    End If

                Next

                If c_State Then

                    c_ZipRow("c_zipcode") = c_ZipNo
                    c_ZipRow("c_city") = Trim(c_Row.c_city)
                    c_ZipRow("c_county") = "ZNULL"
                    c_ZipRow("c_state") = Trim(c_Row.c_state)
                    '
                    c_ZipRow("c_active") = True
                    c_ZipRow("c_terrcode") = "ZNU"
                    c_ZipRow("c_taxcode") = "ZNU"
                    c_ZipRow("c_dteupdated") = Date.Now
                    c_ZipRow("c_subcity") = "ZNULL"
                    c_ZipTbl.Rows.Add(c_ZipRow)

                    c_ZipRow = Me.WelreRioSystemDataSet.Zipcode.NewRow()


                End If

            End If


        Next

        Main.p_ProGressBar(False, "Updating Source Datatable...", 0)

        ' The count includes rows added but not yet saved.
        m_TotalZipCount.Text = ZipcodeBindingSource.Count.ToString("N0")
        DeclareSystemVar.v_WorkProGressBar.Hide()

    End Sub


    ''' <summary>
    ''' Marks every row of CustomerDataSet.Billing deleted in memory and shows the remaining count;
    ''' nothing is written to a database here.
    ''' </summary>
    Sub m_CmdEmpty_Click(sender As Object, e As EventArgs) Handles m_CmdEmpty.Click

        Main.p_ProGressBar(True, "Deleting Source Datatable...", 2)
        Dim t_Tbl As DataTable
        Dim t_Row As DataRow
        t_Tbl = CustomerDataSet.Billing
        For Each t_Row In t_Tbl.Rows
            t_Row.Delete()
        Next

        Main.p_ProGressBar(False, "Deleting Source Datatable...", 0)
        m_TotalSourceCnt.Text = BillingBindingSource.Count.ToString("N0")
        DeclareSystemVar.v_WorkProGressBar.Hide()


    End Sub


#Region "Trd Load Table"

    ''' <summary>
    ''' "S" clears the source count and table, flags Customers for merge and asks the loader for
    ''' Customers. "T" clears the live Billing and ShipTo tables, flags ShipTo and asks for the
    ''' Customer tables. Any other value does nothing.
    ''' </summary>
    Private Sub TrdLoadTables(ByVal cWhatFile As String)

        If cWhatFile = "S" Then
            m_TotalSourceCnt.Text = "0"

            Me.TeldeTorDataDataSet.Customers.Clear()

            ' Keeps position 13 and forces position 14 to "L", so the completion handler accepts
            ' the result; for example, "123456789012TL" becomes "y23456789012TL".
            m_DataTablesUpd = "y23456789012" +
               Mid(m_DataTablesUpd, 13, 1) + "L"
            Main.p_ProGressBar(True, "Loading Customer Data...", 2)
            LoadDataThreadAD1.WhatThread("CentralExt", "Customers", "na", "na",
            "na", "na", "na", "na", "na", "na", "na", "na", "Load")
        End If

        If cWhatFile = "T" Then

            Me.WelreRioCustomerDataSet.Billing.Clear()
            Me.WelreRioCustomerDataSet.ShipTo.Clear()

            ' Position 6 "y" merges only the live ShipTo table; position 5 stays "5", so Billing
            ' is not merged and vp_TargetCnt keeps its last value.
            m_DataTablesUpd = "12345y789012" +
                Mid(m_DataTablesUpd, 13, 1) + "L"
            Main.p_ProGressBar(True, "Loading Customer Data...", 3)
            LoadDataThreadAD1.WhatThread("Customer", "na", "na", "na", "na",
           "na", "ShipTo", "na", "na", "na", "na", "na", "Load")
        End If



    End Sub

    ''' <summary>
    ''' Runs on the form's thread via BeginInvoke; it keeps the returned datasets and merges them
    ''' only when position 14 is "L".
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet,
    ByRef t_CloneName2 As DataSet,
    ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)


        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            m_DataSetClone1 = t_CloneName1
            m_DataSetClone2 = t_CloneName2
            ' After either Load button, this position holds "T", so TrdMergeTables receives True.
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then

                TrdMergeTables(True)

            Else

                TrdMergeTables(False)

            End If

        End If

    End Sub
    ''' <summary>
    ''' A load failure ends the form after an OK-only message naming the table.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)

        DeclareSystemVar.v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & Chr(13) & Chr(10) & "This program will be closed..."
        v_MsgIcon = 1
        Main.p_GetOkOnly()
        Me.Close()

    End Sub

    Private Sub m_ProgressBarHandle(ByVal t_Title As String)

        Main.p_ProGressBar(False, t_Title, 0)

    End Sub

    ''' <summary>
    ''' A cancelled load also closes the form after the message.
    ''' </summary>
    Private Sub m_CancelHandle()

        DeclareSystemVar.v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & Chr(13) & Chr(10) & "This program will be closed..."
        v_MsgIcon = 1
        Main.p_GetOkOnly()
        Me.Close()

    End Sub
    Private Sub LoadDataThreadAD1_LoadDataSetComplete(
        ByRef t_CloneName1 As System.Data.DataSet, ByRef t_CloneName2 As System.Data.DataSet,
        ByRef t_CloneName3 As System.Data.DataSet, ByRef t_CloneName4 As System.Data.DataSet) Handles LoadDataThreadAD1.LoadDataSetComplete
        ' BeginInvoke queues the handler on the form's own thread and returns at once, so the
        ' grids and bound datasets are touched only there, whatever thread raised the event.
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), New Object() {t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4})

    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThreadAD1.LoadDataSetError

        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), New Object() {t_TableName})

    End Sub
    Private Sub LoadDataThreadAD1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThreadAD1.UpdProgressBar

        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), New Object() {t_Title})

    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetCancel() Handles LoadDataThreadAD1.LoadDataSetCancel

        ' The same marshalling, with an empty argument array to match the parameterless delegate.
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle), New Object() {})

    End Sub
    ''' <summary>
    ''' Merges each flagged table from the returned datasets into the bound datasets, then clears
    ''' that returned table so its rows are not held twice. Positions 1 to 4 read the first dataset,
    ''' and 5 and 6 read the second.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)

        Main.p_ProGressBar(False, "Finilizing Customer Load...", 0)

        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
            ' DataTable.Merge matches rows by primary key where the table has one, so a reload
            ' overwrites those rows instead of duplicating them.
            TeldeTorDataDataSet.Customers.Merge(m_DataSetClone1.Tables("Customers"))
            m_DataSetClone1.Tables("Customers").Clear()
            BillingDataGridView.Refresh()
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
            m_TargetBefore.Text = BillingBindingSourceLive.Count.ToString("N0")
            ' Recorded for Merge's difference label.
            vp_TargetCnt = BillingBindingSourceLive.Count
        End If
        If Mid(m_DataTablesUpd, 6, 1) = "y" Then
            WelreRioCustomerDataSet.ShipTo.Merge(m_DataSetClone2.Tables("ShipTo"))
            m_DataSetClone2.Tables("ShipTo").Clear()
        End If

        Main.p_ProGressBar(False, "Completed Process......", 0)
        DeclareSystemVar.v_WorkProGressBar.Hide()

    End Sub


#End Region

    ''' <summary>
    ''' CustomerIDTextBox follows the current Customers row, so double-clicking a row header loads
    ''' that customer's invoices. The charges are then loaded for whichever invoice the invoice box
    ''' shows after that refill. A cell's double-click does the same: Mono's grid raises none for
    ''' a row header.
    ''' </summary>
    Private Sub BillingDataGridView_RowHeaderMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles BillingDataGridView.RowHeaderMouseDoubleClick, BillingDataGridView.CellMouseDoubleClick
        Dim custNo As String = Trim(CustomerIDTextBox.Text)

        InvoicesTblTableAdapter.FillByCustNo(Me.TeldeTorDataDataSet.InvoicesTbl, custNo)

        Dim inv As String = Trim(InvoiceTextBox.Text)

        InvChrgsTblTableAdapter.FillByInvNo(Me.TeldeTorDataDataSet.InvChrgsTbl, inv)


    End Sub
End Class
