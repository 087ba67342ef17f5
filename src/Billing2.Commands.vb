Partial Public Class Billing2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Table adapter for the ZIP code table. Its changes reach the database only through
    ''' TableAdapterManagerSys when m_CmdSaveSource_Click saves WelreRioSystemDataSet.
    ''' </summary>
    Friend WithEvents ZipcodeTableAdapter As AppendTools.WelreRioSystemDataSetTableAdapters.ZipcodeTableAdapter
    Friend WithEvents TableAdapterManagerSys As AppendTools.WelreRioSystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents m_TotalZipCount As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' Baseline row count. m_CmdMerge_Click subtracts this from the binding source count after the
    ''' merge to fill m_NotAdded, so it must hold the count from before the merge.
    ''' </summary>
    Dim vp_TargetCnt As Integer
    ''' <summary>
    ''' Table selection string that both load handlers set before they call TrdLoadTables.
    ''' </summary>
    Dim m_DataTablesUpd As String
    ''' <summary>
    ''' Manager for CustomerDataSet. The save handlers here do not use it; CmdSaveAll_Click writes
    ''' through TableAdapterManagerLive.
    ''' </summary>
    Friend WithEvents TableAdapterManager As AppendTools.CustomerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents WelreRioCustomerDataSet As AppendTools.WelreRioCustomerDataSet
    Friend WithEvents BillingBindingSourceLive As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapterManagerLive As AppendTools.WelreRioCustomerDataSetTableAdapters.TableAdapterManager

    Private Sub Billing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' Sets the same table selection string as m_CmdBilling_Click. The two handlers differ only in
    ''' the mode letter they pass to TrdLoadTables.
    ''' </summary>
    Private Sub m_CmdSourceLoad_Click(ByVal sender As Object, ByVal e As EventArgs) Handles m_CmdSourceLoad.Click
        m_DataTablesUpd = "123456789012TL"
        Call TrdLoadTables("S")
        Exit Sub
    End Sub
    Private Sub m_CmdBilling_Click(ByVal sender As Object, ByVal e As EventArgs) Handles m_CmdTargetLoad.Click
        m_DataTablesUpd = "123456789012TL"
        Call TrdLoadTables("T")
        Exit Sub
    End Sub

    ''' <summary>
    ''' Saves every pending change in WelreRioCustomerDataSet, including the rows that
    ''' m_CmdMerge_Click added, but only after the user confirms.
    ''' </summary>
    Private Sub CmdSaveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click
        ' p_GetYesNo reads its prompt from v_Msg and its icon from v_MsgIcon, and puts the answer
        ' in v_ans, so both values must be set before the call.
        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()
        ' Any answer other than the exact text "Yes" leaves the dataset unsaved and its rows still
        ' pending.
        If v_ans = "Yes" Then
            Try
                Call p_ProGressBar(True, "Updating Customer Data...", 2)
                ' UpdateAll sends the added, changed and deleted rows of every table in the
                ' dataset that the manager has an adapter for, not only the Billing rows.
                TableAdapterManagerLive.UpdateAll(WelreRioCustomerDataSet)
                Call p_ProGressBar(False, "Updating Customer Data...", 0)
            Catch ex As System.Exception
                ' If the write fails, the message is shown and execution carries on, so the
                ' progress bar is still hidden below whether the save worked or not.
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
            v_WorkProGressBar.Hide()
        End If
        Exit Sub
    End Sub

    ''' <summary>
    ''' Turns each row of TeldeTorDataDataSet.Customers into a new Billing row in memory. Each row
    ''' gets a six-character customer number, cleaned name, address and phone fields, and fixed
    ''' account defaults. Nothing is written to the database until CmdSaveAll_Click runs.
    ''' </summary>
    Private Sub m_CmdMerge_Click(ByVal sender As Object, ByVal e As EventArgs) Handles m_CmdMerge.Click
        Call p_ProGressBar(True, "Updating Target Datatable...", 2)
        Dim targetDT As DataTable = WelreRioCustomerDataSet.Billing
        Dim sourceDT As DataTable = TeldeTorDataDataSet.Customers
        ' A fresh row is made before the loop and again after each Add. A DataRow that already
        ' belongs to a table cannot be added a second time.
        Dim targetROW As DataRow = WelreRioCustomerDataSet.Billing.NewRow
        Dim vl_WorkFld As String = ""
        Dim vl_WorkTwo As String = ""
        Dim vl_WorkPhone As String = ""
        Dim vl_TxtLen As Int16 = 0
        Dim k As Integer
        Dim vl_ContactName As String = ""
        For Each sourceROW As DataRow In sourceDT.Rows
            ' Pads with six zeros, then keeps the last six characters. For example, "42" becomes
            ' "00000042" (length 8), and Mid from position 3 for 6 characters gives "000042". A
            ' longer ID such as "1234567" keeps only "234567".
            vl_WorkFld = Trim(CStr(sourceROW("CustomerID")))
            vl_WorkFld = "000000" & Trim(vl_WorkFld)
            vl_TxtLen = Len(vl_WorkFld)
            vl_WorkFld = Mid(vl_WorkFld, vl_TxtLen - 5, 6)
            targetROW("c_custno") = vl_WorkFld
            targetROW("c_warehouse") = "001"
            ' "ZNULL" is the text this merge stores for a missing value instead of DBNull. Later
            ' checks compare against it, so any change to the marker must be made everywhere.
            vl_WorkTwo = "ZNULL"
            vl_ContactName = "ZNULL"
            ' With a company, c_selname and c_company take the company name and the contact
            ' becomes "First Last". Without one, all three take the person's name. If both Company
            ' and LastName are null, c_selname stays unassigned and c_company gets "ZNULL".
            If Not IsDBNull(sourceROW("Company")) Then
                vl_WorkTwo = Trim(CStr(sourceROW("Company")))
                targetROW("c_selname") = vl_WorkTwo
                If Not IsDBNull(sourceROW("LastName")) Then
                    vl_ContactName = Trim(CStr(sourceROW("LastName")))
                    If Not IsDBNull(sourceROW("FirstName")) Then
                        vl_ContactName = Trim(CStr(sourceROW("FirstName"))) & " " & vl_ContactName
                    End If
                End If
            Else
                If Not IsDBNull(sourceROW("LastName")) Then
                    vl_WorkTwo = Trim(CStr(sourceROW("LastName")))
                    targetROW("c_selname") = vl_WorkTwo
                    vl_ContactName = vl_WorkTwo
                    If Not IsDBNull(sourceROW("FirstName")) Then
                        vl_WorkTwo = Trim(CStr(sourceROW("FirstName"))) & " " & vl_WorkTwo
                        vl_ContactName = vl_WorkTwo
                    End If
                End If
            End If
            targetROW("c_company") = vl_WorkTwo
            ' The contact is cut to 35 characters. The same limit applies to the Contact field
            ' below, which can replace this value.
            vl_TxtLen = Len(vl_ContactName)
            If vl_TxtLen > 35 Then
                vl_ContactName = Mid(vl_ContactName, 1, 35)
            End If
            targetROW("c_contact") = vl_ContactName
            vl_WorkTwo = "ZNULL"
            If Not IsDBNull(sourceROW("Address")) Then
                vl_WorkTwo = Trim(CStr(sourceROW("Address")))
            End If
            ' A street address longer than 50 characters is cut to 50. Trim has already removed
            ' outer spaces, so the cut counts only real content.
            vl_TxtLen = Len(vl_WorkTwo)
            If vl_TxtLen > 50 Then
                vl_WorkTwo = Mid(vl_WorkTwo, 1, 50)
            End If
            targetROW("c_addr1") = vl_WorkTwo
            vl_WorkTwo = "ZNULL"
            If Not IsDBNull(sourceROW("City")) Then
                vl_WorkTwo = Trim(CStr(sourceROW("City")))
            End If
            vl_TxtLen = Len(vl_WorkTwo)
            If vl_TxtLen > 50 Then
                vl_WorkTwo = Mid(vl_WorkTwo, 1, 50)
                ' The length is reset to 50 after a cut so that the trailing-comma check looks at
                ' the last character of the shortened text.
                vl_TxtLen = 50
            End If
            ' Removes one trailing comma, so "Honolulu," becomes "Honolulu". The length guard
            ' stops an empty city from reaching Mid with position 0.
            If vl_TxtLen > 0 AndAlso Mid(vl_WorkTwo, vl_TxtLen, 1) = "," Then
                vl_WorkTwo = Mid(vl_WorkTwo, 1, vl_TxtLen - 1)
            End If
            targetROW("c_city") = vl_WorkTwo
            vl_WorkTwo = "ZNULL"
            If Not IsDBNull(sourceROW("State")) Then
                ' Appends "000" to the trimmed state and keeps the result only if it is at most 5
                ' characters long. "CA" becomes "CA000", while a three-letter value gives 6
                ' characters and becomes "ZNULL".
                vl_WorkTwo = Trim(CStr(sourceROW("State"))) & "00" & "0"
            End If
            vl_TxtLen = Len(vl_WorkTwo)
            If vl_TxtLen > 5 Then
                vl_WorkTwo = "ZNULL"
            End If
            targetROW("c_state") = vl_WorkTwo
            vl_WorkTwo = "ZNULL"
            If Not IsDBNull(sourceROW("Zip")) Then
                vl_WorkTwo = Trim(CStr(sourceROW("Zip")))
            End If
            ' A ZIP longer than 10 characters becomes "ZNULL". A value of exactly 10 characters is
            ' kept only if its sixth character is a hyphen. Shorter values pass unchanged.
            vl_TxtLen = Len(vl_WorkTwo)
            If vl_TxtLen > 10 Then
                vl_WorkTwo = "ZNULL"
            End If
            If vl_TxtLen = 10 Then
                If Mid(vl_WorkTwo, 6, 1) <> "-" Then
                    vl_WorkTwo = "ZNULL"
                End If
            End If
            targetROW("c_zip") = vl_WorkTwo
            ' The extra address lines have no source column, so they always get the marker.
            targetROW("c_addr2") = "ZNULL"
            targetROW("c_addr3") = "ZNULL"
            targetROW("c_addr4") = "ZNULL"
            vl_WorkTwo = "ZNULL"
            ' A non-empty source Contact replaces the name-based contact set earlier. The check
            ' against "ZNULL" keeps that earlier value when the column is null.
            If Not IsDBNull(sourceROW("Contact")) Then
                vl_WorkTwo = Trim(CStr(sourceROW("Contact")))
            End If
            vl_TxtLen = Len(vl_WorkTwo)
            If vl_TxtLen > 35 Then
                vl_WorkTwo = Mid(vl_WorkTwo, 1, 35)
            End If
            If vl_WorkTwo <> "ZNULL" Then
                targetROW("c_contact") = vl_WorkTwo
            End If
            vl_WorkTwo = "ZNULL"
            If Not IsDBNull(sourceROW("HomePhone")) Then
                vl_WorkTwo = Trim(CStr(sourceROW("HomePhone")))
            End If
            ' The same digit-only formatting is repeated for the home, work, fax and cell numbers.
            ' Digits are collected in order, and the count decides the format; any other count
            ' gives "ZNULL".
            vl_TxtLen = Len(vl_WorkTwo)
            vl_WorkPhone = ""
            If vl_WorkTwo <> "ZNULL" Then
                For k = 1 To vl_TxtLen
                    If f_IsThisCharPresent("1234567890", Mid(vl_WorkTwo, k, 1)) Then
                        vl_WorkPhone = vl_WorkPhone & Mid(vl_WorkTwo, k, 1)
                    End If
                Next
                vl_WorkPhone = Trim(vl_WorkPhone)
                vl_TxtLen = Len(vl_WorkPhone)
                vl_WorkTwo = "ZNULL"
                ' Seven digits get a "000" area code, so "5551234" becomes "000-555-1234".
                If vl_TxtLen = 7 Then
                    vl_WorkTwo = "000-" & Mid(vl_WorkPhone, 1, 3) & "-" & Mid(vl_WorkPhone, 4, 4)
                End If
                ' Ten digits are split 3-3-4, so "(808) 555-1234" gives the digits "8085551234"
                ' and then "808-555-1234".
                If vl_TxtLen = 10 Then
                    vl_WorkTwo = Mid(vl_WorkPhone, 1, 3) & "-" & Mid(vl_WorkPhone, 4, 3) & "-" & Mid(vl_WorkPhone, 7, 4)
                End If
                ' With eleven digits the first one is dropped, so "18085551234" becomes
                ' "808-555-1234".
                If vl_TxtLen = 11 Then
                    vl_WorkTwo = Mid(vl_WorkPhone, 2, 3) & "-" & Mid(vl_WorkPhone, 5, 3) & "-" & Mid(vl_WorkPhone, 8, 4)
                End If
            End If
            ' Home phone goes to c_locphone and work phone goes to c_tolphone.
            targetROW("c_locphone") = vl_WorkTwo
            vl_WorkTwo = "ZNULL"
            If Not IsDBNull(sourceROW("WorkPhone")) Then
                vl_WorkTwo = Trim(CStr(sourceROW("WorkPhone")))
            End If
            vl_TxtLen = Len(vl_WorkTwo)
            vl_WorkPhone = ""
            If vl_WorkTwo <> "ZNULL" Then
                For k = 1 To vl_TxtLen
                    If f_IsThisCharPresent("1234567890", Mid(vl_WorkTwo, k, 1)) Then
                        vl_WorkPhone = vl_WorkPhone & Mid(vl_WorkTwo, k, 1)
                    End If
                Next
                vl_WorkPhone = Trim(vl_WorkPhone)
                vl_TxtLen = Len(vl_WorkPhone)
                vl_WorkTwo = "ZNULL"
                If vl_TxtLen = 7 Then
                    vl_WorkTwo = "000-" & Mid(vl_WorkPhone, 1, 3) & "-" & Mid(vl_WorkPhone, 4, 4)
                End If
                If vl_TxtLen = 10 Then
                    vl_WorkTwo = Mid(vl_WorkPhone, 1, 3) & "-" & Mid(vl_WorkPhone, 4, 3) & "-" & Mid(vl_WorkPhone, 7, 4)
                End If
                If vl_TxtLen = 11 Then
                    vl_WorkTwo = Mid(vl_WorkPhone, 2, 3) & "-" & Mid(vl_WorkPhone, 5, 3) & "-" & Mid(vl_WorkPhone, 8, 4)
                End If
            End If
            targetROW("c_tolphone") = vl_WorkTwo
            vl_WorkTwo = "ZNULL"
            If Not IsDBNull(sourceROW("Fax")) Then
                vl_WorkTwo = Trim(CStr(sourceROW("Fax")))
            End If
            vl_TxtLen = Len(vl_WorkTwo)
            vl_WorkPhone = ""
            If vl_WorkTwo <> "ZNULL" Then
                For k = 1 To vl_TxtLen
                    If f_IsThisCharPresent("1234567890", Mid(vl_WorkTwo, k, 1)) Then
                        vl_WorkPhone = vl_WorkPhone & Mid(vl_WorkTwo, k, 1)
                    End If
                Next
                vl_WorkPhone = Trim(vl_WorkPhone)
                vl_TxtLen = Len(vl_WorkPhone)
                vl_WorkTwo = "ZNULL"
                If vl_TxtLen = 7 Then
                    vl_WorkTwo = "000-" & Mid(vl_WorkPhone, 1, 3) & "-" & Mid(vl_WorkPhone, 4, 4)
                End If
                If vl_TxtLen = 10 Then
                    vl_WorkTwo = Mid(vl_WorkPhone, 1, 3) & "-" & Mid(vl_WorkPhone, 4, 3) & "-" & Mid(vl_WorkPhone, 7, 4)
                End If
                If vl_TxtLen = 11 Then
                    vl_WorkTwo = Mid(vl_WorkPhone, 2, 3) & "-" & Mid(vl_WorkPhone, 5, 3) & "-" & Mid(vl_WorkPhone, 8, 4)
                End If
            End If
            ' Fax digits are stored in c_locfaxphone with the same 7, 10 and 11 digit rules.
            targetROW("c_locfaxphone") = vl_WorkTwo
            vl_WorkTwo = "ZNULL"
            If Not IsDBNull(sourceROW("Cell_Phone")) Then
                vl_WorkTwo = Trim(CStr(sourceROW("Cell_Phone")))
            End If
            vl_TxtLen = Len(vl_WorkTwo)
            vl_WorkPhone = ""
            If vl_WorkTwo <> "ZNULL" Then
                For k = 1 To vl_TxtLen
                    If f_IsThisCharPresent("1234567890", Mid(vl_WorkTwo, k, 1)) Then
                        vl_WorkPhone = vl_WorkPhone & Mid(vl_WorkTwo, k, 1)
                    End If
                Next
                vl_WorkPhone = Trim(vl_WorkPhone)
                vl_TxtLen = Len(vl_WorkPhone)
                vl_WorkTwo = "ZNULL"
                If vl_TxtLen = 7 Then
                    vl_WorkTwo = "000-" & Mid(vl_WorkPhone, 1, 3) & "-" & Mid(vl_WorkPhone, 4, 4)
                End If
                If vl_TxtLen = 10 Then
                    vl_WorkTwo = Mid(vl_WorkPhone, 1, 3) & "-" & Mid(vl_WorkPhone, 4, 3) & "-" & Mid(vl_WorkPhone, 7, 4)
                End If
                If vl_TxtLen = 11 Then
                    vl_WorkTwo = Mid(vl_WorkPhone, 2, 3) & "-" & Mid(vl_WorkPhone, 5, 3) & "-" & Mid(vl_WorkPhone, 8, 4)
                End If
            End If
            ' Cell phone digits are stored in c_mobilephone. c_website has no source column and
            ' always gets the marker.
            targetROW("c_mobilephone") = vl_WorkTwo
            targetROW("c_website") = "ZNULL"
            vl_WorkTwo = "ZNULL"
            If Not IsDBNull(sourceROW("Email")) Then
                vl_WorkTwo = Trim(CStr(sourceROW("Email")))
            End If
            ' The address is cut to 50 characters before the checks, so an "@" or "." beyond
            ' position 50 does not count.
            vl_TxtLen = Len(vl_WorkTwo)
            If vl_TxtLen > 50 Then
                vl_WorkTwo = Mid(vl_WorkTwo, 1, 50)
            End If
            ' The address survives only if the helper reports both "@" and "." present. Once the
            ' first test fails, the value is already "ZNULL" for the second test.
            If f_IsThisCharPresent(vl_WorkTwo, "@") Then
                'Ok
            Else
                vl_WorkTwo = "ZNULL"
            End If
            If f_IsThisCharPresent(vl_WorkTwo, ".") Then
                'Ok
            Else
                vl_WorkTwo = "ZNULL"
            End If
            targetROW("c_email") = vl_WorkTwo
            targetROW("c_taxid") = "ZNULL"
            ' Terms and discount class are stored as "code,description" pairs in a single column.
            targetROW("c_terms") = "001" & "," & "Net 30 Days"
            targetROW("c_class") = "NN"
            ' Rows flagged Island get class "IL"; all others stay "NN".
            If sourceROW("Island") = True Then
                targetROW("c_class") = "IL"
            End If
            ' Money and count defaults are assigned as text. The Billing column types decide how
            ' each value is stored.
            targetROW("c_balance") = "0.00"
            targetROW("c_pbalance") = "0.00"
            targetROW("c_cbalance") = "0.00"
            ' Each Date.Now call is evaluated on its own, so c_dteadded, c_dteupdated and
            ' c_lstsync can differ by a few ticks on the same row.
            targetROW("c_dteadded") = Date.Now 'c_dteadded - Date
            targetROW("c_dteupdated") = Date.Now 'c_dteupdated - Date
            vl_WorkTwo = "ZNULL"
            If Not IsDBNull(sourceROW("Notes")) Then
                vl_WorkTwo = Trim(CStr(sourceROW("Notes")))
            End If
            vl_TxtLen = Len(vl_WorkTwo)
            ' Notes are cut to 2,500 characters.
            If vl_TxtLen > 2500 Then
                vl_WorkTwo = Mid(vl_WorkTwo, 1, 2500)
            End If
            targetROW("c_note") = vl_WorkTwo
            targetROW("c_active") = True
            ' The current, last and previous period totals all start at zero for a newly added
            ' customer.
            targetROW("c_curt01") = "0.00"
            targetROW("c_curt02") = "0.00"
            targetROW("c_curt03") = "0.00"
            targetROW("c_curt04") = "0.00"
            targetROW("c_curt05") = "0.00"
            targetROW("c_curt06") = "0.00"
            targetROW("c_curt07") = "0.00"
            targetROW("c_curt08") = "0.00"
            targetROW("c_curt09") = "0.00"
            targetROW("c_curt10") = "0.00"
            targetROW("c_curt11") = "0.00"
            targetROW("c_curt12") = "0.00"
            targetROW("c_curt13") = "0.00"
            targetROW("c_last01") = "0.00"
            targetROW("c_last02") = "0.00"
            targetROW("c_last03") = "0.00"
            targetROW("c_last04") = "0.00"
            targetROW("c_last05") = "0.00"
            targetROW("c_last06") = "0.00"
            targetROW("c_last07") = "0.00"
            targetROW("c_last08") = "0.00"
            targetROW("c_last09") = "0.00"
            targetROW("c_last10") = "0.00"
            targetROW("c_last11") = "0.00"
            targetROW("c_last12") = "0.00"
            targetROW("c_prev01") = "0.00"
            targetROW("c_prev02") = "0.00"
            targetROW("c_prev03") = "0.00"
            targetROW("c_prev04") = "0.00"
            targetROW("c_prev05") = "0.00"
            targetROW("c_prev06") = "0.00"
            targetROW("c_prev07") = "0.00"
            targetROW("c_prev08") = "0.00"
            targetROW("c_prev09") = "0.00"
            targetROW("c_prev10") = "0.00"
            targetROW("c_prev11") = "0.00"
            targetROW("c_prev12") = "0.00"
            targetROW("c_discclass") = "CLSD00" & "," & "Not Assigned"
            targetROW("c_ctlock") = "N"
            targetROW("c_salestax") = False
            targetROW("c_taxitem") = False
            targetROW("c_prtstate") = True
            ' Credit defaults: a limit of 500, a hold of 10 days, and all alerts off.
            targetROW("c_crdlimit") = "500"
            targetROW("c_crdalert") = False
            targetROW("c_autoalert") = False
            targetROW("c_lockalert") = False
            targetROW("c_holddays") = "10"
            targetROW("c_balalert") = "0.00"
            targetROW("c_baldays") = "0"
            targetROW("c_colnotice") = False
            targetROW("c_colamt") = "0.00"
            targetROW("c_source") = "ZNULL"
            targetROW("c_title") = "ZNULL"
            targetROW("c_misc1") = "ZNULL"
            targetROW("c_misc2") = "ZNULL"
            targetROW("c_misc3") = "ZNULL"
            targetROW("c_misc4") = "ZNULL"
            targetROW("c_misc5") = "ZNULL"
            targetROW("c_maillist") = True
            targetROW("c_mailname") = "ZNULL"
            ' The mail name copies the final contact, which may come from the Contact field or
            ' from the name fields. It stays "ZNULL" when no contact was found.
            If Trim(CStr(targetROW("c_contact"))) <> "ZNULL" Then
                targetROW("c_mailname") = Trim(CStr(targetROW("c_contact")))
            End If
            targetROW("c_mailinv") = True
            targetROW("c_faxinv") = False
            targetROW("c_emailstm") = False
            targetROW("c_emailinv") = False
            targetROW("c_emaillist") = False
            ' The email list flag is set only for rows whose address passed both character checks
            ' above.
            If Trim(CStr(targetROW("c_email"))) <> "ZNULL" Then
                targetROW("c_emaillist") = True
            End If
            targetROW("c_lstsync") = Date.Now
            ' The row joins the Billing table as Added, which is what the later UpdateAll in
            ' CmdSaveAll_Click inserts.
            targetDT.Rows.Add(targetROW)
            targetROW = WelreRioCustomerDataSet.Billing.NewRow
        Next
        Call p_ProGressBar(False, "Updating Target Datatable...", 0)
        ' The counts come from BillingBindingSourceLive, so they show the rows that the binding
        ' source exposes after the loop.
        m_TargetAfter.Text = Me.BillingBindingSourceLive.Count.ToString("N0")
        k = 0
        k = Me.BillingBindingSourceLive.Count
        ' The difference from vp_TargetCnt is the number of rows this merge added. If the baseline
        ' was 1,200 and the count is now 1,450, the label shows "250".
        m_NotAdded.Text = (k - vp_TargetCnt).ToString("N0")
        v_WorkProGressBar.Hide()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Saves WelreRioSystemDataSet, which holds the ZIP code table, through TableAdapterManagerSys
    ''' after the same yes/no confirmation used for the customer save.
    ''' </summary>
    Private Sub m_CmdSaveSource_Click(ByVal sender As Object, ByVal e As EventArgs) Handles m_CmdSaveSource.Click
        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()
        If v_ans = "Yes" Then
            Try
                Call p_ProGressBar(True, "Updating Zipcode Data...", 2)
                ' Only changes already pending in WelreRioSystemDataSet are written; the customer
                ' merge above adds no rows to this dataset.
                TableAdapterManagerSys.UpdateAll(WelreRioSystemDataSet)
                Call p_ProGressBar(False, "Updating Zipcode Data...", 0)
            Catch ex As System.Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
            ' The progress bar is hidden after both a successful save and a failed one.
            v_WorkProGressBar.Hide()
        End If
        Exit Sub
    End Sub

End Class
