Partial Public Class ImportCust
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Asks for confirmation through the shared prompt, then writes pending staging changes back to
    ''' the database; a failure shows its message and the progress display is hidden either way.
    ''' </summary>
    Private Sub CmdSaveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click
        Dim Err As System.Exception
        ' p_GetYesNo reads the shared v_Msg and v_MsgIcon values and leaves the answer in v_ans,
        ' so these must be set before the call and v_ans read after it.
        v_Msg = v_SaveMessage : v_MsgIcon = 3
        p_GetYesNo()
        If v_ans = "Yes" Then
            Try
                p_ProGressBar(True, "Updating Source Import Data Table...", 2)
                ' Only the staging data set is saved here; rows already added to Billing were
                ' committed during the import.
                Me.TableAdapterManagerTaldaren.UpdateAll(Me.TaldarenInventoryDataSet)

                p_ProGressBar(False, "Updating Source Import Data Table...", 0)

            Catch ex As Exception
                Err = ex
                MsgBox(Err.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
            End Try
            ' Hidden outside the Try so the progress display also closes when UpdateAll throws.
            v_WorkProGressBar.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Walks every staging row, adds each qualifying customer not already in the live Billing file
    ''' as a fully defaulted new row, commits it, and flags the staging row as done; the staging
    ''' flags are saved once the loop ends.
    ''' </summary>
    Private Sub m_CmdUpdateInvt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_CmdUpdateInvt.Click
        Dim r_rowx As DataRow

        v_Msg = "This will Update the LIVE Billing and ShipTo Files for Each Item... (No Save All Required) Are you ready to Update LIVE Customers?" : v_MsgIcon = 2
        p_GetYesNo()
        ' Any answer other than "No" goes ahead, so only an explicit No cancels.
        If v_ans = "No" Then Exit Sub
        ' The second prompt appears only for the checked box; declining it also cancels the whole
        ' run.
        If m_CheckBoxAdd.CheckState = CheckState.Checked Then
            v_Msg = "You have Selected to ADD NEW Customers that Do Not Already Exits... Are you sure? ADD Any New Accounts during this LIVE Update?" : v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then Exit Sub
        End If

        p_ProGressBar(True, "Updating Live Target Data Table...", 2)

        '=========================L I V E T E S T The Following Taldaren2Access LIVE Data=========================
        Dim v_tableName As DataTable = Me.EvmeRelCustomerDataSet.Billing
        ' Rows of this table drive the loop; only their c_updcode column is changed.
        Dim v_taldarenImportDB As DataTable = Me.TaldarenInventoryDataSet.CustImport
        ' A blank Billing row made in advance; it is filled in for the first new customer and
        ' replaced after each Add.
        Dim v_rowItem_arrayAdd As DataRow = Me.EvmeRelCustomerDataSet.Billing.NewRow
        '=====================================================================================================

        Dim v_taldarenImportDB_custno As String = ""
        ' True while the current customer number has not been found in the live Billing table.
        Dim v_CustAdd As Boolean = False
        ' Set only after a new row is added; it gates both the staging flag and the live commit
        ' for that row.
        Dim v_SaveUpdate As Boolean = False
        ' Marks a staging row that passed the routing test; it is cleared for every row so that a
        ' v_CustAdd value left over from an earlier row cannot trigger an add.
        Dim v_OkToAddNew As Boolean = True
        ' Working value for each field being cleaned; "ZNULL" is the placeholder written wherever
        ' the source is null or fails a check.
        Dim v_holdFld As String = ""
        ' Holds a field length, and after phone cleaning the digit count.
        Dim v_StrLen2 As Short = 0
        Dim v_holdPhone As String = ""
        ' Keeps c_misc1 for possible reuse as the mobile number; it is cleared when c_misc1 is
        ' used as the fax number.
        Dim v_SaveMisc As String = ""

        ' Every staging row is visited, including rows already flagged, but only rows that pass
        ' the routing test can change anything.
        For Each r_rowx In v_taldarenImportDB.Rows   '==================R O U T I N G===========================
            v_OkToAddNew = False : v_SaveUpdate = False

            ' Only rows with tax id "C" that are still marked "N" (not yet imported) are
            ' candidates; all other rows skip to the flag step with v_SaveUpdate False and are
            ' left untouched.
            If r_rowx("c_taxid").ToString = "C" _
            And r_rowx("c_updcode").ToString = "N" Then
                ' The staging customer number is trimmed before it is used for the lookup, the
                ' comparison and the new row's key.
                v_taldarenImportDB_custno = Trim(r_rowx("c_custno")) : v_CustAdd = True
                v_OkToAddNew = True
                'RE- 0 Bill-To Records to Check for DUPE
                BillingTableAdapterLive.FillByCustNo(Me.EvmeRelCustomerDataSet.Billing, v_taldarenImportDB_custno)
                For Each v_row_tmp In v_tableName.Rows
                    If v_row_tmp.c_custno = v_taldarenImportDB_custno Then
                        v_CustAdd = False
                        Exit For
                    End If
                Next
                ' The lookup and scan are run a second time while the customer still looks new,
                ' with the same result test as the first pass.
                If v_CustAdd Then 'RE- 0 Records already to Check for DUPE
                    BillingTableAdapterLive.FillByCustNo(Me.EvmeRelCustomerDataSet.Billing, v_taldarenImportDB_custno)
                    For Each v_row_tmp In v_tableName.Rows
                        If v_row_tmp.c_custno = v_taldarenImportDB_custno Then
                            v_CustAdd = False
                            Exit For
                        End If
                    Next
                End If
            End If

            ' Both flags are needed: v_OkToAddNew proves this row passed routing in this pass, and
            ' v_CustAdd proves no live duplicate was found.
            If v_CustAdd And v_OkToAddNew Then
                v_rowItem_arrayAdd.Item("c_custno") = v_taldarenImportDB_custno
                ' The select name starts as the bare number and becomes "number,company" when a
                ' company is present, e.g. "10452,Acme Tools".
                v_rowItem_arrayAdd.Item("c_selname") = v_taldarenImportDB_custno
                ' Each text field follows the same steps: default to "ZNULL", take the trimmed
                ' source value when it is not DBNull, then apply that field's length or format
                ' rule.
                v_holdFld = "ZNULL"
                If Not IsDBNull(r_rowx("c_company")) Then
                    v_holdFld = Trim(r_rowx("c_company"))
                    v_rowItem_arrayAdd.Item("c_selname") = v_taldarenImportDB_custno & "," & v_holdFld
                End If
                v_rowItem_arrayAdd.Item("c_company") = v_holdFld
                v_holdFld = "ZNULL"
                If Not IsDBNull(r_rowx("c_addr1")) Then
                    v_holdFld = Trim(r_rowx("c_addr1"))
                End If
                v_StrLen2 = Len(v_holdFld)
                ' Address lines longer than 50 characters are cut to their first 50.
                If v_StrLen2 > 50 Then v_holdFld = Mid(v_holdFld, 1, 50)
                v_rowItem_arrayAdd.Item("c_addr1") = v_holdFld
                v_holdFld = "ZNULL"
                If Not IsDBNull(r_rowx("c_city")) Then
                    v_holdFld = Trim(r_rowx("c_city"))
                End If
                v_StrLen2 = Len(v_holdFld)
                ' After the 50-character cut, a single trailing comma is dropped on the next line,
                ' so "Dayton," (7 characters) is stored as "Dayton".
                If v_StrLen2 > 50 Then v_holdFld = Mid(v_holdFld, 1, 50)
                '==========================================================
                If v_StrLen2 > 0 AndAlso Mid(v_holdFld, v_StrLen2, 1) = "," Then v_holdFld = Mid(v_holdFld, 1, v_StrLen2 - 1)

                v_rowItem_arrayAdd.Item("c_city") = v_holdFld
                v_holdFld = "ZNULL"
                If Not IsDBNull(r_rowx("c_state")) Then
                    v_holdFld = Trim(r_rowx("c_state"))
                End If
                v_StrLen2 = Len(v_holdFld)
                ' A state longer than 5 characters is not cut but replaced by "ZNULL"; shorter
                ' values pass through unchanged.
                If v_StrLen2 > 5 Then v_holdFld = "ZNULL"

                v_rowItem_arrayAdd.Item("c_state") = v_holdFld
                v_holdFld = "ZNULL"
                If Not IsDBNull(r_rowx("c_zip")) Then
                    v_holdFld = Trim(r_rowx("c_zip"))
                End If
                v_StrLen2 = Len(v_holdFld)
                ' Zip codes over 10 characters become "ZNULL", and a 10-character zip must have
                ' "-" as its 6th character: "45402-1234" is kept and "4540212345" is replaced;
                ' shorter values such as "45402" pass as is.
                If v_StrLen2 > 10 Then v_holdFld = "ZNULL"
                If v_StrLen2 = 10 Then
                    If Not Mid(v_holdFld, 6, 1) = "-" Then v_holdFld = "ZNULL"
                End If

                v_rowItem_arrayAdd.Item("c_zip") = v_holdFld
                v_rowItem_arrayAdd.Item("c_addr2") = "ZNULL"
                v_rowItem_arrayAdd.Item("c_addr3") = "ZNULL"
                v_rowItem_arrayAdd.Item("c_addr4") = "ZNULL"
                v_holdFld = "ZNULL"
                If Not IsDBNull(r_rowx("c_contact")) Then
                    v_holdFld = Trim(r_rowx("c_contact"))
                End If
                v_StrLen2 = Len(v_holdFld)
                ' Contact names are cut to 35 characters; the value is reused later as the mailing
                ' name.
                If v_StrLen2 > 35 Then v_holdFld = Mid(v_holdFld, 1, 35)

                v_rowItem_arrayAdd.Item("c_contact") = v_holdFld
                v_holdFld = "ZNULL"
                If Not IsDBNull(r_rowx("c_locphone")) Then
                    v_holdFld = Trim(r_rowx("c_locphone"))
                End If
                ' A null source leaves "ZNULL", and the digit scan below is skipped for it.
                v_StrLen2 = Len(v_holdFld) : v_holdPhone = ""
                ' Keeps only the characters that f_IsThisCharPresent finds in the digit list;
                ' "(937) 555-1234" yields "9375551234".
                If Not v_holdFld = "ZNULL" Then
                    For c As Short = 1 To v_StrLen2
                        If f_IsThisCharPresent("1234567890", Mid(v_holdFld, c, 1)) Then
                            v_holdPhone = v_holdPhone & Mid(v_holdFld, c, 1)
                        End If
                    Next c
                    ' The digit count picks the format: 7 digits get a "000" area code ("5551234"
                    ' becomes "000-555-1234"), 10 digits give "937-555-1234", and 11 digits drop
                    ' the leading digit ("19375551234" becomes "937-555-1234"); any other count,
                    ' including no digits, leaves "ZNULL".
                    v_holdPhone = Trim(v_holdPhone) : v_StrLen2 = Len(v_holdPhone) : v_holdFld = "ZNULL"
                    '=======================================================================
                    '=====================7 Digit Area Code=================================
                    If v_StrLen2 = 7 Then v_holdFld = "000" & "-" & Mid(v_holdPhone, 1, 3) & "-" & Mid(v_holdPhone, 4, 4)
                    '=======================================================================
                    '=====================10 Digit w Area Code==============================
                    If v_StrLen2 = 10 Then v_holdFld = Mid(v_holdPhone, 1, 3) & "-" & Mid(v_holdPhone, 4, 3) & "-" & Mid(v_holdPhone, 7, 4)
                    '=======================================================================
                    '=====================11 Digit w Area Code==============================
                    If v_StrLen2 = 11 Then v_holdFld = Mid(v_holdPhone, 2, 3) & "-" & Mid(v_holdPhone, 5, 3) & "-" & Mid(v_holdPhone, 8, 4)
                    '=======================================================================
                End If
                v_rowItem_arrayAdd.Item("c_locphone") = v_holdFld
                v_holdFld = "ZNULL"
                If Not IsDBNull(r_rowx("c_tolphone")) Then
                    ' The toll-free number goes through the same digit scan and 7/10/11-digit
                    ' formatting as the local phone.
                    v_holdFld = Trim(r_rowx("c_tolPhone"))
                End If
                v_StrLen2 = Len(v_holdFld) : v_holdPhone = ""
                If Not v_holdFld = "ZNULL" Then
                    For c As Short = 1 To v_StrLen2
                        If f_IsThisCharPresent("1234567890", Mid(v_holdFld, c, 1)) Then
                            v_holdPhone = v_holdPhone & Mid(v_holdFld, c, 1)
                        End If
                    Next c
                    v_holdPhone = Trim(v_holdPhone) : v_StrLen2 = Len(v_holdPhone) : v_holdFld = "ZNULL"
                    '=======================================================================
                    '=====================7 Digit Area Code=================================
                    If v_StrLen2 = 7 Then v_holdFld = "000" & "-" & Mid(v_holdPhone, 1, 3) & "-" & Mid(v_holdPhone, 4, 4)
                    '=======================================================================
                    '=====================10 Digit w Area Code==============================
                    If v_StrLen2 = 10 Then v_holdFld = Mid(v_holdPhone, 1, 3) & "-" & Mid(v_holdPhone, 4, 3) & "-" & Mid(v_holdPhone, 7, 4)
                    '=======================================================================
                    '=====================11 Digit w Area Code==============================
                    If v_StrLen2 = 11 Then v_holdFld = Mid(v_holdPhone, 2, 3) & "-" & Mid(v_holdPhone, 5, 3) & "-" & Mid(v_holdPhone, 8, 4)
                    '=======================================================================
                End If
                v_rowItem_arrayAdd.Item("c_tolphone") = v_holdFld
                v_holdFld = "ZNULL"
                ' The fax number goes through the same cleaning; it can be replaced below when
                ' c_misc1 carries a fax.
                If Not IsDBNull(r_rowx("c_locfaxphone")) Then
                    v_holdFld = Trim(r_rowx("c_locfaxphone"))
                End If
                v_StrLen2 = Len(v_holdFld) : v_holdPhone = ""
                If Not v_holdFld = "ZNULL" Then
                    For c As Short = 1 To v_StrLen2
                        If f_IsThisCharPresent("1234567890", Mid(v_holdFld, c, 1)) Then
                            v_holdPhone = v_holdPhone & Mid(v_holdFld, c, 1)
                        End If
                    Next c
                    v_holdPhone = Trim(v_holdPhone) : v_StrLen2 = Len(v_holdPhone) : v_holdFld = "ZNULL"
                    '=======================================================================
                    '=====================7 Digit Area Code=================================
                    If v_StrLen2 = 7 Then v_holdFld = "000" & "-" & Mid(v_holdPhone, 1, 3) & "-" & Mid(v_holdPhone, 4, 4)
                    '=======================================================================
                    '=====================10 Digit w Area Code==============================
                    If v_StrLen2 = 10 Then v_holdFld = Mid(v_holdPhone, 1, 3) & "-" & Mid(v_holdPhone, 4, 3) & "-" & Mid(v_holdPhone, 7, 4)
                    '=======================================================================
                    '=====================11 Digit w Area Code==============================
                    If v_StrLen2 = 11 Then v_holdFld = Mid(v_holdPhone, 2, 3) & "-" & Mid(v_holdPhone, 5, 3) & "-" & Mid(v_holdPhone, 8, 4)
                    '=======================================================================
                End If
                v_rowItem_arrayAdd.Item("c_locfaxphone") = v_holdFld

                '==============================================
                v_holdFld = "ZNULL" : v_SaveMisc = "ZNULL"
                ' c_misc1 is kept in two places: v_holdFld for the fax test and v_SaveMisc as a
                ' fallback for the mobile number.
                If Not IsDBNull(r_rowx("c_misc1")) Then
                    v_holdFld = Trim(r_rowx("c_misc1")) : v_SaveMisc = Trim(r_rowx("c_misc1")) ' Add to REmarks
                End If
                ' When c_misc1 contains "FAX", its digits are formatted and overwrite
                ' c_locfaxphone, even with "ZNULL" if the digit count fits no format, and
                ' v_SaveMisc is cleared so the same text is not also used as a mobile number.
                If f_IsThisCharPresent(v_holdFld, "FAX") Then
                    v_StrLen2 = Len(v_holdFld)
                    v_holdPhone = ""
                    If Not v_holdFld = "ZNULL" Then
                        For c As Short = 1 To v_StrLen2
                            If f_IsThisCharPresent("1234567890", Mid(v_holdFld, c, 1)) Then
                                v_holdPhone = v_holdPhone & Mid(v_holdFld, c, 1)
                            End If
                        Next c
                        v_holdPhone = Trim(v_holdPhone) : v_StrLen2 = Len(v_holdPhone) : v_holdFld = "ZNULL"
                        '=======================================================================
                        '=====================7 Digit Area Code=================================
                        If v_StrLen2 = 7 Then v_holdFld = "000" & "-" & Mid(v_holdPhone, 1, 3) & "-" & Mid(v_holdPhone, 4, 4)
                        '=======================================================================
                        '=====================10 Digit w Area Code==============================
                        If v_StrLen2 = 10 Then v_holdFld = Mid(v_holdPhone, 1, 3) & "-" & Mid(v_holdPhone, 4, 3) & "-" & Mid(v_holdPhone, 7, 4)
                        '=======================================================================
                        '=====================11 Digit w Area Code==============================
                        If v_StrLen2 = 11 Then v_holdFld = Mid(v_holdPhone, 2, 3) & "-" & Mid(v_holdPhone, 5, 3) & "-" & Mid(v_holdPhone, 8, 4)
                        '=======================================================================
                        v_rowItem_arrayAdd.Item("c_locfaxphone") = v_holdFld : v_SaveMisc = "ZNULL"
                    End If
                End If

                v_holdFld = "ZNULL"
                ' The mobile number is cleaned with the same rules before the c_misc1 fallback is
                ' considered.
                If Not IsDBNull(r_rowx("c_mobilephone")) Then
                    v_holdFld = Trim(r_rowx("c_mobilephone"))
                End If
                v_StrLen2 = Len(v_holdFld) : v_holdPhone = ""
                If Not v_holdFld = "ZNULL" Then
                    For c As Short = 1 To v_StrLen2
                        If f_IsThisCharPresent("1234567890", Mid(v_holdFld, c, 1)) Then
                            v_holdPhone = v_holdPhone & Mid(v_holdFld, c, 1)
                        End If
                    Next c
                    v_holdPhone = Trim(v_holdPhone) : v_StrLen2 = Len(v_holdPhone) : v_holdFld = "ZNULL"
                    '=======================================================================
                    '=====================7 Digit Area Code=================================
                    If v_StrLen2 = 7 Then v_holdFld = "000" & "-" & Mid(v_holdPhone, 1, 3) & "-" & Mid(v_holdPhone, 4, 4)
                    '=======================================================================
                    '=====================10 Digit w Area Code==============================
                    If v_StrLen2 = 10 Then v_holdFld = Mid(v_holdPhone, 1, 3) & "-" & Mid(v_holdPhone, 4, 3) & "-" & Mid(v_holdPhone, 7, 4)
                    '=======================================================================
                    '=====================11 Digit w Area Code==============================
                    If v_StrLen2 = 11 Then v_holdFld = Mid(v_holdPhone, 2, 3) & "-" & Mid(v_holdPhone, 5, 3) & "-" & Mid(v_holdPhone, 8, 4)
                    '=======================================================================
                End If
                v_rowItem_arrayAdd.Item("c_mobilephone") = v_holdFld
                ' Not binds to the first comparison only, so the fallback runs when c_misc1 was
                ' kept (not used as a fax) and the cleaned mobile is "ZNULL"; then the digits of
                ' c_misc1 are formatted into c_mobilephone.
                If Not v_SaveMisc = "ZNULL" And v_holdFld = "ZNULL" Then
                    v_holdFld = v_SaveMisc : v_StrLen2 = Len(v_holdFld) : v_holdPhone = ""
                    If Not v_holdFld = "ZNULL" Then
                        For c As Short = 1 To v_StrLen2
                            If f_IsThisCharPresent("1234567890", Mid(v_holdFld, c, 1)) Then
                                v_holdPhone = v_holdPhone & Mid(v_holdFld, c, 1)
                            End If
                        Next c
                        v_holdPhone = Trim(v_holdPhone) : v_StrLen2 = Len(v_holdPhone) : v_holdFld = "ZNULL"
                        '=======================================================================
                        '=====================7 Digit Area Code=================================
                        If v_StrLen2 = 7 Then v_holdFld = "000" & "-" & Mid(v_holdPhone, 1, 3) & "-" & Mid(v_holdPhone, 4, 4)
                        '=======================================================================
                        '=====================10 Digit w Area Code==============================
                        If v_StrLen2 = 10 Then v_holdFld = Mid(v_holdPhone, 1, 3) & "-" & Mid(v_holdPhone, 4, 3) & "-" & Mid(v_holdPhone, 7, 4)
                        '=======================================================================
                        '=====================11 Digit w Area Code==============================
                        If v_StrLen2 = 11 Then v_holdFld = Mid(v_holdPhone, 2, 3) & "-" & Mid(v_holdPhone, 5, 3) & "-" & Mid(v_holdPhone, 8, 4)
                        '=======================================================================
                        v_rowItem_arrayAdd.Item("c_mobilephone") = v_holdFld
                    End If
                End If
                '==============================================
                v_rowItem_arrayAdd.Item("c_website") = "ZNULL"
                v_holdFld = "ZNULL"
                If Not IsDBNull(r_rowx("c_email")) Then
                    v_holdFld = Trim(r_rowx("c_email"))
                End If
                ' The e-mail is cut to 50 characters before the checks, so an "@" or "." that lies
                ' beyond character 50 is lost and the address becomes "ZNULL".
                v_StrLen2 = Len(v_holdFld)
                If v_StrLen2 > 50 Then v_holdFld = Mid(v_holdFld, 1, 50)
                ' An address without both "@" and "." becomes "ZNULL"; the placeholder itself
                ' contains neither, so a null e-mail stays "ZNULL".
                If Not f_IsThisCharPresent(v_holdFld, "@") Then v_holdFld = "ZNULL"
                If Not f_IsThisCharPresent(v_holdFld, ".") Then v_holdFld = "ZNULL"
                v_rowItem_arrayAdd.Item("c_email") = v_holdFld
                v_rowItem_arrayAdd.Item("c_taxid") = "ZNULL"
                ' Every new account gets these terms; the staging c_terms value is read into
                ' v_holdFld but is not written to the row.
                v_rowItem_arrayAdd.Item("c_terms") = "001,Net 30 Days"
                If Not IsDBNull(r_rowx("c_terms")) Then
                    v_holdFld = Trim(r_rowx("c_terms"))
                End If
                ' New accounts start with zero balances in these string-valued columns, with the
                ' added, updated and sync times set to the moment the row is built.
                v_rowItem_arrayAdd.Item("c_class") = "NN"
                v_rowItem_arrayAdd.Item("c_balance") = "0.00"
                v_rowItem_arrayAdd.Item("c_pbalance") = "0.00"
                v_rowItem_arrayAdd.Item("c_cbalance") = "0.00"
                v_rowItem_arrayAdd.Item("c_dteadded") = System.DateTime.Now
                v_rowItem_arrayAdd.Item("c_dteupdated") = System.DateTime.Now
                v_holdFld = "ZNULL"
                v_StrLen2 = Len(v_holdFld)
                If v_StrLen2 > 2500 Then v_holdFld = Mid(v_holdFld, 1, 2500)
                v_rowItem_arrayAdd.Item("c_note") = v_holdFld
                v_rowItem_arrayAdd.Item("c_active") = True
                ' Thirteen current-period fields and twelve each of last and previous periods are
                ' all zeroed for a new account.
                v_rowItem_arrayAdd.Item("c_curt01") = "0.00"
                v_rowItem_arrayAdd.Item("c_curt02") = "0.00"
                v_rowItem_arrayAdd.Item("c_curt03") = "0.00"
                v_rowItem_arrayAdd.Item("c_curt04") = "0.00"
                v_rowItem_arrayAdd.Item("c_curt05") = "0.00"
                v_rowItem_arrayAdd.Item("c_curt06") = "0.00"
                v_rowItem_arrayAdd.Item("c_curt07") = "0.00"
                v_rowItem_arrayAdd.Item("c_curt08") = "0.00"
                v_rowItem_arrayAdd.Item("c_curt09") = "0.00"
                v_rowItem_arrayAdd.Item("c_curt10") = "0.00"
                v_rowItem_arrayAdd.Item("c_curt11") = "0.00"
                v_rowItem_arrayAdd.Item("c_curt12") = "0.00"
                v_rowItem_arrayAdd.Item("c_curt13") = "0.00"
                v_rowItem_arrayAdd.Item("c_last01") = "0.00"
                v_rowItem_arrayAdd.Item("c_last02") = "0.00"
                v_rowItem_arrayAdd.Item("c_last03") = "0.00"
                v_rowItem_arrayAdd.Item("c_last04") = "0.00"
                v_rowItem_arrayAdd.Item("c_last05") = "0.00"
                v_rowItem_arrayAdd.Item("c_last06") = "0.00"
                v_rowItem_arrayAdd.Item("c_last07") = "0.00"
                v_rowItem_arrayAdd.Item("c_last08") = "0.00"
                v_rowItem_arrayAdd.Item("c_last09") = "0.00"
                v_rowItem_arrayAdd.Item("c_last10") = "0.00"
                v_rowItem_arrayAdd.Item("c_last11") = "0.00"
                v_rowItem_arrayAdd.Item("c_last12") = "0.00"
                v_rowItem_arrayAdd.Item("c_prev01") = "0.00"
                v_rowItem_arrayAdd.Item("c_prev02") = "0.00"
                v_rowItem_arrayAdd.Item("c_prev03") = "0.00"
                v_rowItem_arrayAdd.Item("c_prev04") = "0.00"
                v_rowItem_arrayAdd.Item("c_prev05") = "0.00"
                v_rowItem_arrayAdd.Item("c_prev06") = "0.00"
                v_rowItem_arrayAdd.Item("c_prev07") = "0.00"
                v_rowItem_arrayAdd.Item("c_prev08") = "0.00"
                v_rowItem_arrayAdd.Item("c_prev09") = "0.00"
                v_rowItem_arrayAdd.Item("c_prev10") = "0.00"
                v_rowItem_arrayAdd.Item("c_prev11") = "0.00"
                v_rowItem_arrayAdd.Item("c_prev12") = "0.00"
                ' Default billing settings for a new account: unassigned discount class, no sales
                ' tax, statements printed, a credit limit of 500, and alerts off.
                v_rowItem_arrayAdd.Item("c_discclass") = "CLSD00,Not Assigned"
                v_rowItem_arrayAdd.Item("c_ctlock") = "N"
                v_rowItem_arrayAdd.Item("c_salestax") = False
                v_rowItem_arrayAdd.Item("c_taxitem") = False
                v_rowItem_arrayAdd.Item("c_prtstate") = True
                v_rowItem_arrayAdd.Item("c_crdlimit") = "500"
                v_rowItem_arrayAdd.Item("c_crdalert") = False
                v_rowItem_arrayAdd.Item("c_autoalert") = False
                v_rowItem_arrayAdd.Item("c_lockalert") = False
                v_rowItem_arrayAdd.Item("c_holddays") = "10"
                v_rowItem_arrayAdd.Item("c_balalert") = "0.00"
                v_rowItem_arrayAdd.Item("c_baldays") = "0"
                v_rowItem_arrayAdd.Item("c_colnotice") = False
                v_rowItem_arrayAdd.Item("c_colamt") = "0.00"
                v_rowItem_arrayAdd.Item("c_source") = "ZNULL"
                v_rowItem_arrayAdd.Item("c_title") = "ZNULL"
                ' The five misc fields are copied from staging as trimmed text, or "ZNULL" when
                ' null, including c_misc1, even when its digits were already used for fax or mobile.
                v_rowItem_arrayAdd.Item("c_misc1") = If(IsDBNull(r_rowx("c_misc1")), "ZNULL", Trim(r_rowx("c_misc1")))
                v_rowItem_arrayAdd.Item("c_misc2") = If(IsDBNull(r_rowx("c_misc2")), "ZNULL", Trim(r_rowx("c_misc2")))
                v_rowItem_arrayAdd.Item("c_misc3") = If(IsDBNull(r_rowx("c_misc3")), "ZNULL", Trim(r_rowx("c_misc3")))
                v_rowItem_arrayAdd.Item("c_misc4") = If(IsDBNull(r_rowx("c_misc4")), "ZNULL", Trim(r_rowx("c_misc4")))
                v_rowItem_arrayAdd.Item("c_misc5") = If(IsDBNull(r_rowx("c_misc5")), "ZNULL", Trim(r_rowx("c_misc5")))
                v_rowItem_arrayAdd.Item("c_maillist") = True
                v_rowItem_arrayAdd.Item("c_mailname") = "ZNULL"
                ' The mailing name copies the cleaned contact unless the contact is the
                ' placeholder.
                If Not Trim(v_rowItem_arrayAdd.Item("c_contact")) = "ZNULL" Then
                    v_rowItem_arrayAdd.Item("c_mailname") = Trim(v_rowItem_arrayAdd.Item("c_contact"))
                End If
                v_rowItem_arrayAdd.Item("c_mailinv") = True
                v_rowItem_arrayAdd.Item("c_faxinv") = False
                v_rowItem_arrayAdd.Item("c_emailstm") = False
                v_rowItem_arrayAdd.Item("c_emailinv") = False
                v_rowItem_arrayAdd.Item("c_emaillist") = False
                ' The account joins the e-mail list only when the e-mail survived the "@" and "."
                ' checks.
                If Not Trim(v_rowItem_arrayAdd.Item("c_email")) = "ZNULL" Then
                    v_rowItem_arrayAdd.Item("c_emaillist") = True
                End If
                v_rowItem_arrayAdd.Item("c_lstsync") = System.DateTime.Now
                ' Adds the filled row to the in-memory Billing table; it is written to the
                ' database by the UpdateAll below.
                v_tableName.Rows.Add(v_rowItem_arrayAdd)
                ' A DataRow can belong to a table only once, so a fresh blank row is needed before
                ' the next customer.
                v_rowItem_arrayAdd = Me.EvmeRelCustomerDataSet.Billing.NewRow
                v_SaveUpdate = True
            End If
            ' Only rows that produced a new account are flagged "Y"; a duplicate keeps "N" and is
            ' checked again on the next run.
            If v_SaveUpdate Then
                r_rowx.Item("c_updcode") = "Y"
                ' Commits the live data set after every added customer, which is why no Save All
                ' is needed for Billing; the "Y" flag stays in memory until the staging update
                ' after the loop.
                Me.TableAdapterManagerLive.UpdateAll(Me.EvmeRelCustomerDataSet)
            End If
        Next
        ' Live work is finished here; the staging update that follows has its own progress display
        ' and error handling.
        p_ProGressBar(False, "Updating Live Target Data Table...", 0)
        v_WorkProGressBar.Hide()
        Dim Err As System.Exception
        Try
            p_ProGressBar(True, "Updating Source Import Data Table...", 2)
            ' Saves the "Y" flags; if this throws, the live accounts are already committed while
            ' their staging rows are still "N" in the database.
            Me.TableAdapterManagerTaldaren.UpdateAll(Me.TaldarenInventoryDataSet)
            p_ProGressBar(False, "Updating Source Import Data Table...", 0)

        Catch ex As Exception
            Err = ex
            MsgBox(Err.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
        End Try
        v_WorkProGressBar.Hide()
        ' Both buttons are turned off once the run completes, so neither the import nor Save All
        ' can be repeated from this form.
        CmdSaveAll.Enabled = False : m_CmdUpdateInvt.Enabled = False
    End Sub

End Class
