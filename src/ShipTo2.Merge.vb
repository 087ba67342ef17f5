Imports System.Drawing.Imaging
Imports System.Drawing.Bitmap
Imports Microsoft.Office.Interop
Imports Microsoft.Win32

Partial Public Class ShipTo2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Walks the legacy Customers rows, pairs each with the billing rows loaded for its six-digit
    ''' customer number, and adds one or more rows to the in-memory ShipTo table for every match. A
    ''' single working row, drNewMastRow, is filled with address, contact and default values, and a
    ''' fresh one is made after each add, with ReLoadRec called on the customer number before the
    ''' next service branch writes its schedule columns. An active customer can yield a monthly, a
    ''' rodent, an ant-notice or an ant-service row, and a matched customer with none of these
    ''' yields one base row. Ship numbers come from vp_ShipToNoCounter, restarted at 120 on every
    ''' click, and running totals go to the form labels at the end.
    ''' </summary>
    Private Sub m_CmdMerge_Click(sender As Object, e As EventArgs) Handles m_CmdMerge.Click


        ' Shown before the long loop and turned off by the matching Main.p_ProGressBar call after
        ' it.
        Main.p_ProGressBar(True, "Updating Target ShipTo Datatable...", 2)
        Dim _Cnt As Integer

        ' The target is the live ShipTo table of WelreRioCustomerDataSet, and the rows built below
        ' are added to it directly.
        Dim v_TargetTable As DataTable = WelreRioCustomerDataSet.ShipTo
        ' Source rows come from the legacy Customers table, which nothing in this handler loads,
        ' so it must already be filled when the button is clicked.
        Dim v_Source1Table As DataTable = TeldeTorDataDataSet.Customers
        Dim v_SourceCopyTable As DataTable = CustomerDataSetClone.Tables("ShipTo")

        Dim v_Billing1Table As DataTable = WelreRioCustomerDataSet.Billing
        ' The zipcode table is loaded once per click, so the city scan for each customer below
        ' runs against memory.
        ZipcodeTableAdapter.Fill(WelreRioSystemDataSet.Zipcode)
        Dim v_ZipCodeTable As DataTable = WelreRioSystemDataSet.Zipcode
        Dim v_InvoicesTblTable As DataTable = TeldeTorDataDataSet.InvoicesTbl
        Dim v_InvChrgsTblTable As DataTable = TeldeTorDataDataSet.InvChrgsTbl

        Dim v_CustNo As String = ""
        Dim v_Hold As String = ""
        Dim v_MonthChrg As Decimal = 0.0
        Dim v_DateData As Integer = 0

        Dim v_CustSiteNo As String = ""
        Dim v_StateCode As String = ""
        Dim v_Zipcode As String = ""

        Dim v_Ctr As Short = 0
        Dim v_ShipNo As String = ""
        Dim v_RecSaved As Boolean = False
        Dim v_LCDateDayOfWeek As String = ""
        Dim v_Act1DayOfWeek As String = ""
        Dim v_Month As String = ""
        Dim v_ActDate As Date = Date.Now
        Dim v_ActCnt As Short = 0
        Dim v_WkCnt As Short = 1
        Dim v_NewMonth As String = ""
        Dim v_ActTime As String = ""
        ' Reset on every click, so each run numbers its sites from 121 upward and does not
        ' continue from rows added by an earlier click.
        vp_ShipToNoCounter = 120
        Dim v_DateTime As Date

        ' Per-run counters shown in the labels at the end; each is bumped only by its own service
        ' branch.
        Dim v_RecurCnt As Integer = 0
        Dim v_RecurAntCnt As Integer = 0
        Dim v_RecurAntsCnt As Integer = 0
        Dim v_RecurRodentCnt As Integer = 0
        Dim v_RecurCommPestCnt As Integer = 0

        ' Counts billing matches whose state and zip came from the city lookup, not rows added.
        Dim v_RecsPassedThruCnt As Integer = 0
        Dim v_RunCnt_u As Integer = 0

        ' A blank or non-numeric entry leaves v_RunCnt_u at 0, which means no limit; a positive
        ' value N converts only the first N customer rows, so 25 stops before the 26th.
        Int32.TryParse(m_RunCnt.Text, v_RunCnt_u)
        Dim v_CustCnt As Short = 0
        ' drNewMastRow is a form-level row made before the loop; it stays detached until Rows.Add,
        ' and each add below is followed by a new NewRow, so an added row is never edited again
        ' through this variable.
        drNewMastRow = WelreRioCustomerDataSet.ShipTo.NewRow


        ' Rows are taken in the order the Customers table holds them, and that order decides which
        ' customer gets which ship number.
        For Each dr1 As DataRow In v_Source1Table.Rows
            v_CustCnt += 1
            ' v_CustCnt counts every customer read, including those that turn out to have no
            ' billing match.
            If v_RunCnt_u > 0 Then
                If v_CustCnt > v_RunCnt_u Then
                    Exit For
                End If
            End If
            v_CustNo = Trim(dr1.Item("CustomerID"))
            v_CustSiteNo = Trim(dr1.Item("CustomerID"))
            ' Left-pads with zeros and keeps the rightmost six characters: '1234' becomes
            ' '0000001234', length 10, and Mid from position 5 gives '001234'. An ID longer than
            ' six characters keeps only its last six, so '1234567' becomes '234567'.
            v_CustNo = "000000" & Trim(v_CustNo)
            v_Ctr = Len(v_CustNo)
            v_CustNo = Mid(v_CustNo, v_Ctr - 5, 6)
            v_RecSaved = False
            ' Fills the Billing table for this number; v_Billing1Table is that same table object,
            ' and the loop below re-checks c_custno, so only rows for this customer are used. A
            ' customer with no billing row produces no ShipTo row, and each matching billing row
            ' produces its own set of rows.
            BillingTableAdapterLive.FillByCustNo(WelreRioCustomerDataSet.Billing, v_CustNo)
            For Each dr2 In v_Billing1Table.Rows
                If dr2.c_custno = v_CustNo Then
                    ' Identity and contact columns come from the billing row dr2; street, city,
                    ' comments and flags come from the legacy customer row dr1.
                    drNewMastRow.Item("c_custno") = v_CustNo
                    drNewMastRow.Item("c_company") = dr2.c_company
                    drNewMastRow.Item("c_contact") = dr2.c_contact
                    ' 'ZNULL' is the placeholder written wherever a text column has no value, and
                    ' later tests compare against it, as the e-mail list check further down does.
                    v_Hold = "ZNULL"
                    If IsDBNull(dr1.Item("Loc_Street")) = False Then
                        v_Hold = Trim(dr1.Item("Loc_Street"))
                    End If
                    v_Ctr = Len(v_Hold)
                    ' Street and city are cut to their first 50 characters.
                    If v_Ctr > 50 Then
                        v_Hold = Mid(v_Hold, 1, 50)
                    End If
                    drNewMastRow.Item("c_addr1") = v_Hold
                    ' The extra address lines have no source column and always get the
                    ' placeholder.
                    drNewMastRow.Item("c_addr2") = "ZNULL"
                    drNewMastRow.Item("c_addr3") = "ZNULL"
                    drNewMastRow.Item("c_addr4") = "ZNULL"
                    v_Hold = "ZNULL"
                    If IsDBNull(dr1.Item("Loc_City")) = False Then
                        v_Hold = Trim(dr1.Item("Loc_City"))
                    End If
                    v_Ctr = Len(v_Hold)
                    If v_Ctr > 50 Then
                        v_Hold = Mid(v_Hold, 1, 50)
                    End If
                    ' For a city of at most 50 characters a trailing comma is dropped, so
                    ' 'Springfield,' is stored and looked up as 'Springfield'.
                    If v_Ctr > 0 AndAlso Mid(v_Hold, v_Ctr, 1) = "," Then
                        v_Hold = Mid(v_Hold, 1, v_Ctr - 1)
                    End If
                    drNewMastRow.Item("c_city") = v_Hold
                    ' Both start as 'ZNULL' so the test after the scan can tell whether any
                    ' zipcode row matched.
                    v_Zipcode = "ZNULL"
                    v_StateCode = "ZNULL"
                    ' Linear scan of the zipcode table; the first row whose trimmed city equals
                    ' the city exactly wins, so a city name listed under several states or zips
                    ' always takes the first such row in table order.
                    For Each dr3 In v_ZipCodeTable.Rows
                        If Trim(dr3.c_city) = v_Hold Then
                            v_StateCode = dr3.c_state
                            v_Zipcode = dr3.c_zipcode
                            Exit For
                        End If
                    Next
                    ' With no city match the state and zip fall back to those on the billing row,
                    ' and only city matches add to v_RecsPassedThruCnt.
                    If v_StateCode = "ZNULL" Then
                        drNewMastRow.Item("c_state") = dr2.c_state
                        drNewMastRow.Item("c_zip") = dr2.c_zip
                    Else
                        drNewMastRow.Item("c_state") = v_StateCode
                        drNewMastRow.Item("c_zip") = v_Zipcode
                        v_RecsPassedThruCnt = v_RecsPassedThruCnt + 1
                    End If
                    drNewMastRow.Item("c_contact") = dr2.c_contact
                    drNewMastRow.Item("c_locphone") = dr2.c_locphone
                    drNewMastRow.Item("c_tolphone") = dr2.c_tolphone
                    drNewMastRow.Item("c_locfaxphone") = dr2.c_locfaxphone
                    drNewMastRow.Item("c_mobilephone") = dr2.c_mobilephone
                    drNewMastRow.Item("c_website") = "ZNULL"
                    drNewMastRow.Item("c_email") = dr2.c_email
                    drNewMastRow.Item("c_comt1") = "ZNULL"
                    ' c_comt1 keeps 'ZNULL' unless the legacy CMPNum has a value, which is then
                    ' copied trimmed.
                    If IsDBNull(dr1.Item("CMPNum")) = False Then
                        v_Hold = Trim(dr1.Item("CMPNum"))
                        drNewMastRow.Item("c_comt1") = v_Hold
                    End If
                    drNewMastRow.Item("c_comt2") = "ZNULL"
                    drNewMastRow.Item("c_comt3") = "ZNULL"
                    ' Class defaults to 'RR' and becomes 'CC' when the legacy Commercial flag is
                    ' set; the monthly-service branch below also forces 'CC'.
                    drNewMastRow.Item("c_class") = "RR"
                    If dr1.Item("Commercial") = True Then
                        drNewMastRow.Item("c_class") = "CC"
                    End If
                    drNewMastRow.Item("c_hotnotes") = "ZNULL"
                    drNewMastRow.Item("c_dteadded") = Date.Now
                    drNewMastRow.Item("c_dteupdated") = Date.Now
                    ' The select name joins the padded number and the trimmed company with a
                    ' comma, for example '001234,North Depot'.
                    drNewMastRow.Item("c_selname") = v_CustNo & "," & Trim(dr2.c_company)
                    drNewMastRow.Item("c_active") = True
                    ' Active unless the legacy row is flagged InActive; the last-service checks
                    ' below can still switch it off, and only rows still active reach the service
                    ' branches.
                    If dr1.Item("InActive") = True Then
                        drNewMastRow.Item("c_active") = False
                    End If
                    ' Fixed defaults for route, territory, tax, vendor and misc columns; none of
                    ' them are taken from the source rows.
                    drNewMastRow.Item("c_route1") = "RT001"
                    drNewMastRow.Item("c_route2") = "ZNULL"
                    drNewMastRow.Item("c_route3") = "ZNULL"
                    drNewMastRow.Item("c_route4") = "ZNULL"
                    drNewMastRow.Item("c_route5") = "ZNULL"
                    drNewMastRow.Item("c_terrcode") = "ZNU"
                    drNewMastRow.Item("c_taxcode") = "ZNU"
                    drNewMastRow.Item("c_shipvia") = "aBlank"
                    drNewMastRow.Item("c_owner") = "ZNULL"
                    drNewMastRow.Item("c_manager") = "ZNULL"
                    drNewMastRow.Item("c_framer") = "001"
                    drNewMastRow.Item("c_other") = "ZNULL"
                    drNewMastRow.Item("c_bushours") = "ZNULL"
                    drNewMastRow.Item("c_note") = "ZNULL"
                    drNewMastRow.Item("c_weekinc") = "12"
                    drNewMastRow.Item("c_ncdate") = Date.Now
                    drNewMastRow.Item("c_mapcode") = "ZNULL"
                    drNewMastRow.Item("c_misc1") = "ZNULL"
                    drNewMastRow.Item("c_misc2") = "ZNULL"
                    drNewMastRow.Item("c_misc3") = "ZNULL"
                    drNewMastRow.Item("c_misc4") = "ZNULL"
                    drNewMastRow.Item("c_misc5") = "ZNULL"
                    drNewMastRow.Item("c_miscval1") = "0.00"
                    drNewMastRow.Item("c_miscval2") = "0.00"
                    drNewMastRow.Item("c_miscval3") = "0.00"
                    drNewMastRow.Item("c_miscval4") = "0.00"
                    drNewMastRow.Item("c_miscval5") = "0.00"
                    drNewMastRow.Item("c_maillist") = True
                    drNewMastRow.Item("c_mailname") = dr2.c_mailname
                    drNewMastRow.Item("c_emaillist") = False
                    ' The e-mail list flag follows the e-mail copied from billing: any value other
                    ' than 'ZNULL' turns it on.
                    If Trim(drNewMastRow.Item("c_email")) <> "ZNULL" Then
                        drNewMastRow.Item("c_emaillist") = True
                    End If
                    drNewMastRow.Item("c_mdvendor") = "ZNULL"
                    drNewMastRow.Item("c_glvendor") = "ZNULL"
                    drNewMastRow.Item("c_mbvendor") = "ZNULL"
                    drNewMastRow.Item("c_fbvendor") = "NNNNNNNNNNNNNNNNNNNNNNNNNNNNNNNNNNN"
                    drNewMastRow.Item("c_type1") = False
                    drNewMastRow.Item("c_type2") = False
                    drNewMastRow.Item("c_type3") = False
                    drNewMastRow.Item("c_type4") = False
                    drNewMastRow.Item("c_type5") = False
                    drNewMastRow.Item("c_type6") = False
                    drNewMastRow.Item("c_type7") = False
                    drNewMastRow.Item("c_type8") = False
                    drNewMastRow.Item("c_type9") = False
                    drNewMastRow.Item("c_type10") = False
                    drNewMastRow.Item("c_cntycode") = "ZNU"
                    ' Base service code and schedule values; the row added by the fallback at the
                    ' end of the match carries these.
                    drNewMastRow.Item("c_srvcode") = "001,No Service Setup"
                    drNewMastRow.Item("c_schtype") = "0"
                    drNewMastRow.Item("c_schstatus") = False
                    drNewMastRow.Item("c_twicemth") = False
                    drNewMastRow.Item("c_weekcnt") = "1"
                    drNewMastRow.Item("c_daycnt") = "7"
                    drNewMastRow.Item("c_srvamt") = "0.00"
                    ' Start date five months back and end date forty years ahead, both measured
                    ' from the moment the merge runs.
                    drNewMastRow.Item("c_startdte") = Date.Now.AddMonths(-5)
                    drNewMastRow.Item("c_enddte") = Date.Now.AddYears(40)
                    drNewMastRow.Item("c_contno") = "ZNULL"
                    drNewMastRow.Item("c_month1") = False
                    drNewMastRow.Item("c_month2") = False
                    drNewMastRow.Item("c_month3") = False
                    drNewMastRow.Item("c_month4") = False
                    drNewMastRow.Item("c_month5") = False
                    drNewMastRow.Item("c_month6") = False
                    drNewMastRow.Item("c_month7") = False
                    drNewMastRow.Item("c_month8") = False
                    drNewMastRow.Item("c_month9") = False
                    drNewMastRow.Item("c_month10") = False
                    drNewMastRow.Item("c_month11") = False
                    drNewMastRow.Item("c_month12") = False
                    drNewMastRow.Item("c_ups1") = "0.00"
                    drNewMastRow.Item("c_ups2") = "0.00"
                    drNewMastRow.Item("c_ups3") = "0.00"
                    drNewMastRow.Item("c_ups4") = "0.00"
                    drNewMastRow.Item("c_postcnt") = "0"
                    drNewMastRow.Item("c_lstsync") = Date.Now
                    ' With a last-service date the row gets that date with the current time of
                    ' day, a weekday number and a week-of-month count; without one it is dated
                    ' twenty years back and made inactive.
                    If IsDBNull(dr1.Item("LastService")) = False Then
                        drNewMastRow.Item("c_lcdate") = dr1.Item("LastService")
                        ' Assigning a DayOfWeek to a String in VB stores its numeric text, '0' for
                        ' Sunday to '6' for Saturday, which is why it can go into c_daycnt and be
                        ' compared as text with v_Act1DayOfWeek later.
                        v_LCDateDayOfWeek = drNewMastRow.Item("c_lcdate").DayOfWeek
                        ' v_StrToDayDate is not declared in this method, and each Main.f_Return
                        ' call here is followed at once by a read of it, so calls and reads must
                        ' stay paired in this order; characters 12 to 19 of the string for
                        ' c_dteadded become v_ActTime.
                        Main.f_ReturnStrDate(True, drNewMastRow.Item("c_dteadded"))
                        v_ActTime = Mid(v_StrToDayDate, 12, 8)
                        Main.f_ReturnStrDate(False, dr1.Item("LastService"))
                        ' The date part comes from the legacy LastService string and the time part
                        ' from when the row was built, joined by a space and converted back to a
                        ' Date.
                        v_DateTime = Trim(v_StrToDayDate) & " " & v_ActTime
                        drNewMastRow.Item("c_lcdate") = v_DateTime
                        ' The weekday number of the last service replaces the default '7' in
                        ' c_daycnt.
                        drNewMastRow.Item("c_daycnt") = v_LCDateDayOfWeek
                        Main.f_ReturnStrDate(False, drNewMastRow.Item("c_lcdate"))
                        ' v_Month is characters 4 and 5 of the last-service string, and the loop
                        ' below stops when its two-digit counter equals this value.
                        v_Month = Mid(v_StrToDayDate, 4, 2)
                        ' v_StrToDayDate now holds the first-of-month string for the last-service
                        ' date, and the loop rewrites characters 4 and 5 of it on each pass.
                        Main.f_ReturnFirstOfMonthStrDate(False, drNewMastRow.Item("c_lcdate"))
                        v_ActDate = CDate(v_StrToDayDate)
                        v_Act1DayOfWeek = v_ActDate.DayOfWeek
                        Int32.TryParse(v_Act1DayOfWeek, v_DateData)
                        v_ActCnt = v_DateData
                        ' v_WkCnt counts how many of the substituted dates fall on the same
                        ' weekday as the last service.
                        v_WkCnt = 0
                        v_NewMonth = ""
                        ' The counter runs 1 to 35 and is written as two digits, so 7 becomes '07'
                        ' and 12 stays '12'. Example: if the strings for counters 01, 08 and 15
                        ' share the last service's weekday and v_Month is '15', v_WkCnt reaches 3
                        ' and the loop exits at 15.
                        For v_DayNo As Integer = 1 To 35
                            If v_DayNo > 9 Then
                                v_NewMonth = v_DayNo.ToString("N0")
                            Else
                                v_NewMonth = "0" & v_DayNo.ToString("N0")
                            End If
                            ' Keeps characters 1 to 3 and 6 to 10, drops anything after 10, and
                            ' puts the counter in positions 4 and 5; CDate on the next line raises
                            ' an InvalidCastException if the result is not a valid date.
                            v_StrToDayDate = Mid(v_StrToDayDate, 1, 3) & v_NewMonth & Mid(v_StrToDayDate, 6, 5)
                            v_ActDate = CDate(v_StrToDayDate)
                            v_Act1DayOfWeek = v_ActDate.DayOfWeek
                            ' Both sides are numeric weekday strings, so equal text means the same
                            ' weekday.
                            If v_LCDateDayOfWeek = v_Act1DayOfWeek Then
                                v_WkCnt = v_WkCnt + 1
                            End If
                            ' The weekday test runs before this exit, so the date equal to v_Month
                            ' is itself counted when it shares the weekday.
                            If v_NewMonth = v_Month Then
                                Exit For
                            End If
                            v_ActCnt = v_ActCnt + 1
                            If v_ActCnt > 6 Then
                                v_ActCnt = 0
                            End If
                            ' A fifth match is capped at 4 and ends the loop, so c_weekcnt never
                            ' goes above 4.
                            If v_WkCnt > 4 Then
                                v_WkCnt = 4
                                Exit For
                            End If
                        Next
                        ' Only a count from 1 to 4 replaces the default '1'; a count of 0 leaves
                        ' it in place.
                        If v_WkCnt < 5 And v_WkCnt > 0 Then
                            drNewMastRow.Item("c_weekcnt") = v_WkCnt.ToString("N0")
                        End If
                        ' A last service more than 36 months before now marks the site inactive,
                        ' which keeps it out of the service branches.
                        If drNewMastRow.Item("c_lcdate") < Date.Now.AddMonths(-36) Then
                            drNewMastRow.Item("c_active") = False
                        End If
                    Else
                        drNewMastRow.Item("c_lcdate") = Date.Now.AddYears(-20)
                        drNewMastRow.Item("c_active") = False
                    End If
                    ' A missing or unparsable MonthChrg leaves the charge at 0, which skips the
                    ' monthly branch.
                    v_MonthChrg = 0.0
                    If IsDBNull(dr1.Item("MonthChrg")) = False Then
                        Decimal.TryParse(dr1.Item("MonthChrg"), v_MonthChrg)
                    End If
                    ' Only active sites get service rows; an inactive one falls through to the
                    ' single fallback row after this block.
                    If drNewMastRow.Item("c_active") = True Then
                        If v_MonthChrg > 0.0 Then
                            ' v_Hold is set to '4' here, so any positive monthly charge takes this
                            ' branch with all twelve month flags on.
                            v_Hold = "4"
                            If v_Hold <> "0" Then
                                drNewMastRow.Item("c_srvcode") = "004,Monthly Service (Comm)"
                                drNewMastRow.Item("c_schtype") = "2"
                                drNewMastRow.Item("c_schstatus") = False
                                drNewMastRow.Item("c_class") = "CC"
                                ' The charge is stored as text with two decimals, so 85 becomes
                                ' '85.00'; 1000 or more also gets a group separator in the running
                                ' culture's format.
                                drNewMastRow.Item("c_srvamt") = v_MonthChrg.ToString("N2")
                                If v_Hold = "4" Then
                                    drNewMastRow.Item("c_month1") = True
                                    drNewMastRow.Item("c_month2") = True
                                    drNewMastRow.Item("c_month3") = True
                                    drNewMastRow.Item("c_month4") = True
                                    drNewMastRow.Item("c_month5") = True
                                    drNewMastRow.Item("c_month6") = True
                                    drNewMastRow.Item("c_month7") = True
                                    drNewMastRow.Item("c_month8") = True
                                    drNewMastRow.Item("c_month9") = True
                                    drNewMastRow.Item("c_month10") = True
                                    drNewMastRow.Item("c_month11") = True
                                    drNewMastRow.Item("c_month12") = True
                                End If
                                ' Every added row takes the next counter value padded to six
                                ' digits: 121 becomes '000000121', length 9, and Mid from position
                                ' 4 gives '000121'. The same four steps come before each add
                                ' below.
                                vp_ShipToNoCounter = vp_ShipToNoCounter + 1
                                v_ShipNo = vp_ShipToNoCounter
                                v_ShipNo = "000000" & Trim(v_ShipNo)
                                v_Ctr = Len(Trim(v_ShipNo))
                                v_ShipNo = Mid(v_ShipNo, v_Ctr - 5, 6)
                                drNewMastRow.Item("c_shipno") = v_ShipNo
                                ' Adding attaches the row to the in-memory ShipTo table only;
                                ' nothing in this method writes the table back to its database.
                                v_TargetTable.Rows.Add(drNewMastRow)
                                v_RecurCnt = v_RecurCnt + 1
                                v_RecurCommPestCnt = v_RecurCommPestCnt + 1
                                v_RecSaved = True
                                ' A fresh row replaces the one just added and ReLoadRec then gets
                                ' the customer number; the next branch writes only service,
                                ' schedule and ship-number columns, so every other column of its
                                ' row is whatever that call leaves there.
                                drNewMastRow = WelreRioCustomerDataSet.ShipTo.NewRow
                                ReLoadRec(v_CustNo)
                            End If
                        End If
                        ' Rodent rows need a frequency and the Rodent_Bait flag, and a frequency
                        ' of '0' adds nothing.
                        If IsDBNull(dr1.Item("Rodent_Freq")) = False And dr1.Item("Rodent_Bait") Then
                            v_Hold = Trim(dr1.Item("Rodent_Freq"))
                            If v_Hold <> "0" Then
                                drNewMastRow.Item("c_srvcode") = "003,Rodent Baiting Service"
                                drNewMastRow.Item("c_schtype") = "2"
                                ' Frequency '1' uses schedule type '1'; every other frequency uses
                                ' type '2'.
                                If v_Hold = "1" Then
                                    drNewMastRow.Item("c_schtype") = "1"
                                End If
                                drNewMastRow.Item("c_schstatus") = False
                                drNewMastRow.Item("c_srvamt") = "0.00"
                                ' Each listed code sets all twelve month flags: '1' September
                                ' only, '2' March and October, '3' March, May, August and
                                ' November, '4' every month, '6' March, August and November. Any
                                ' other nonzero code still adds a row but leaves the month flags
                                ' as the fresh row holds them.
                                If v_Hold = "1" Then
                                    drNewMastRow.Item("c_month1") = False
                                    drNewMastRow.Item("c_month2") = False
                                    drNewMastRow.Item("c_month3") = False
                                    drNewMastRow.Item("c_month4") = False
                                    drNewMastRow.Item("c_month5") = False
                                    drNewMastRow.Item("c_month6") = False
                                    drNewMastRow.Item("c_month7") = False
                                    drNewMastRow.Item("c_month8") = False
                                    drNewMastRow.Item("c_month9") = True
                                    drNewMastRow.Item("c_month10") = False
                                    drNewMastRow.Item("c_month11") = False
                                    drNewMastRow.Item("c_month12") = False
                                End If
                                If v_Hold = "2" Then
                                    drNewMastRow.Item("c_month1") = False
                                    drNewMastRow.Item("c_month2") = False
                                    drNewMastRow.Item("c_month3") = True
                                    drNewMastRow.Item("c_month4") = False
                                    drNewMastRow.Item("c_month5") = False
                                    drNewMastRow.Item("c_month6") = False
                                    drNewMastRow.Item("c_month7") = False
                                    drNewMastRow.Item("c_month8") = False
                                    drNewMastRow.Item("c_month9") = False
                                    drNewMastRow.Item("c_month10") = True
                                    drNewMastRow.Item("c_month11") = False
                                    drNewMastRow.Item("c_month12") = False
                                End If
                                If v_Hold = "3" Then
                                    drNewMastRow.Item("c_month1") = False
                                    drNewMastRow.Item("c_month2") = False
                                    drNewMastRow.Item("c_month3") = True
                                    drNewMastRow.Item("c_month4") = False
                                    drNewMastRow.Item("c_month5") = True
                                    drNewMastRow.Item("c_month6") = False
                                    drNewMastRow.Item("c_month7") = False
                                    drNewMastRow.Item("c_month8") = True
                                    drNewMastRow.Item("c_month9") = False
                                    drNewMastRow.Item("c_month10") = False
                                    drNewMastRow.Item("c_month11") = True
                                    drNewMastRow.Item("c_month12") = False
                                End If
                                If v_Hold = "4" Then
                                    drNewMastRow.Item("c_month1") = True
                                    drNewMastRow.Item("c_month2") = True
                                    drNewMastRow.Item("c_month3") = True
                                    drNewMastRow.Item("c_month4") = True
                                    drNewMastRow.Item("c_month5") = True
                                    drNewMastRow.Item("c_month6") = True
                                    drNewMastRow.Item("c_month7") = True
                                    drNewMastRow.Item("c_month8") = True
                                    drNewMastRow.Item("c_month9") = True
                                    drNewMastRow.Item("c_month10") = True
                                    drNewMastRow.Item("c_month11") = True
                                    drNewMastRow.Item("c_month12") = True
                                End If
                                If v_Hold = "6" Then
                                    drNewMastRow.Item("c_month1") = False
                                    drNewMastRow.Item("c_month2") = False
                                    drNewMastRow.Item("c_month3") = True
                                    drNewMastRow.Item("c_month4") = False
                                    drNewMastRow.Item("c_month5") = False
                                    drNewMastRow.Item("c_month6") = False
                                    drNewMastRow.Item("c_month7") = False
                                    drNewMastRow.Item("c_month8") = True
                                    drNewMastRow.Item("c_month9") = False
                                    drNewMastRow.Item("c_month10") = False
                                    drNewMastRow.Item("c_month11") = True
                                    drNewMastRow.Item("c_month12") = False
                                End If
                                vp_ShipToNoCounter = vp_ShipToNoCounter + 1
                                v_ShipNo = vp_ShipToNoCounter
                                v_ShipNo = "000000" & Trim(v_ShipNo)
                                v_Ctr = Len(Trim(v_ShipNo))
                                v_ShipNo = Mid(v_ShipNo, v_Ctr - 5, 6)
                                drNewMastRow.Item("c_shipno") = v_ShipNo
                                v_TargetTable.Rows.Add(drNewMastRow)
                                ' Rodent rows count toward both the overall recurring total and
                                ' the rodent total.
                                v_RecurCnt = v_RecurCnt + 1
                                v_RecurRodentCnt = v_RecurRodentCnt + 1
                                v_RecSaved = True
                                drNewMastRow = WelreRioCustomerDataSet.ShipTo.NewRow
                                ReLoadRec(v_CustNo)
                            End If
                        End If
                        ' This block and the next test opposite values of Ant_Mail, so they never
                        ' both add a row for the same customer; this one uses service code 002.
                        If IsDBNull(dr1.Item("Ant_Freq")) = False And dr1.Item("Ant_Mail") = True Then
                            v_Hold = Trim(dr1.Item("Ant_Freq"))
                            If v_Hold <> "0" Then
                                drNewMastRow.Item("c_srvcode") = "002,Ant Renewal (Notice)"
                                drNewMastRow.Item("c_schtype") = "2"
                                If v_Hold = "1" Then
                                    drNewMastRow.Item("c_schtype") = "1"
                                End If
                                drNewMastRow.Item("c_schstatus") = False
                                ' Only this branch resets the week and day counts, so the notice
                                ' row always gets '1' and '7' whatever the row held before.
                                drNewMastRow.Item("c_weekcnt") = "1"
                                drNewMastRow.Item("c_daycnt") = "7"
                                drNewMastRow.Item("c_srvamt") = "0.00"
                                ' Month flags by frequency: '1' May, '2' May and August, '3'
                                ' March, May, August and November, '4' every month, '6' March,
                                ' August and November; the next block uses the same table.
                                If v_Hold = "1" Then
                                    drNewMastRow.Item("c_month1") = False
                                    drNewMastRow.Item("c_month2") = False
                                    drNewMastRow.Item("c_month3") = False
                                    drNewMastRow.Item("c_month4") = False
                                    drNewMastRow.Item("c_month5") = True
                                    drNewMastRow.Item("c_month6") = False
                                    drNewMastRow.Item("c_month7") = False
                                    drNewMastRow.Item("c_month8") = False
                                    drNewMastRow.Item("c_month9") = False
                                    drNewMastRow.Item("c_month10") = False
                                    drNewMastRow.Item("c_month11") = False
                                    drNewMastRow.Item("c_month12") = False
                                End If
                                If v_Hold = "2" Then
                                    drNewMastRow.Item("c_month1") = False
                                    drNewMastRow.Item("c_month2") = False
                                    drNewMastRow.Item("c_month3") = False
                                    drNewMastRow.Item("c_month4") = False
                                    drNewMastRow.Item("c_month5") = True
                                    drNewMastRow.Item("c_month6") = False
                                    drNewMastRow.Item("c_month7") = False
                                    drNewMastRow.Item("c_month8") = True
                                    drNewMastRow.Item("c_month9") = False
                                    drNewMastRow.Item("c_month10") = False
                                    drNewMastRow.Item("c_month11") = False
                                    drNewMastRow.Item("c_month12") = False
                                End If
                                If v_Hold = "3" Then
                                    drNewMastRow.Item("c_month1") = False
                                    drNewMastRow.Item("c_month2") = False
                                    drNewMastRow.Item("c_month3") = True
                                    drNewMastRow.Item("c_month4") = False
                                    drNewMastRow.Item("c_month5") = True
                                    drNewMastRow.Item("c_month6") = False
                                    drNewMastRow.Item("c_month7") = False
                                    drNewMastRow.Item("c_month8") = True
                                    drNewMastRow.Item("c_month9") = False
                                    drNewMastRow.Item("c_month10") = False
                                    drNewMastRow.Item("c_month11") = True
                                    drNewMastRow.Item("c_month12") = False
                                End If
                                If v_Hold = "4" Then
                                    drNewMastRow.Item("c_month1") = True
                                    drNewMastRow.Item("c_month2") = True
                                    drNewMastRow.Item("c_month3") = True
                                    drNewMastRow.Item("c_month4") = True
                                    drNewMastRow.Item("c_month5") = True
                                    drNewMastRow.Item("c_month6") = True
                                    drNewMastRow.Item("c_month7") = True
                                    drNewMastRow.Item("c_month8") = True
                                    drNewMastRow.Item("c_month9") = True
                                    drNewMastRow.Item("c_month10") = True
                                    drNewMastRow.Item("c_month11") = True
                                    drNewMastRow.Item("c_month12") = True
                                End If
                                If v_Hold = "6" Then
                                    drNewMastRow.Item("c_month1") = False
                                    drNewMastRow.Item("c_month2") = False
                                    drNewMastRow.Item("c_month3") = True
                                    drNewMastRow.Item("c_month4") = False
                                    drNewMastRow.Item("c_month5") = False
                                    drNewMastRow.Item("c_month6") = False
                                    drNewMastRow.Item("c_month7") = False
                                    drNewMastRow.Item("c_month8") = True
                                    drNewMastRow.Item("c_month9") = False
                                    drNewMastRow.Item("c_month10") = False
                                    drNewMastRow.Item("c_month11") = True
                                    drNewMastRow.Item("c_month12") = False
                                End If
                                vp_ShipToNoCounter = vp_ShipToNoCounter + 1
                                v_ShipNo = vp_ShipToNoCounter
                                v_ShipNo = "000000" & Trim(v_ShipNo)
                                v_Ctr = Len(Trim(v_ShipNo))
                                v_ShipNo = Mid(v_ShipNo, v_Ctr - 5, 6)
                                drNewMastRow.Item("c_shipno") = v_ShipNo
                                v_TargetTable.Rows.Add(drNewMastRow)
                                ' Notice rows add to v_RecurAntCnt only, not to v_RecurCnt, so the
                                ' recurring total shown at the end leaves them out.
                                v_RecurAntCnt = v_RecurAntCnt + 1
                                v_RecSaved = True
                                drNewMastRow = WelreRioCustomerDataSet.ShipTo.NewRow
                                ReLoadRec(v_CustNo)
                            End If
                        End If
                        If IsDBNull(dr1.Item("Ant_Freq")) = False And dr1.Item("Ant_Mail") = False Then
                            v_Hold = Trim(dr1.Item("Ant_Freq"))
                            If v_Hold <> "0" Then
                                ' Service code 005 with the same frequency-to-month table as the
                                ' notice block, but the week and day counts are left as the row
                                ' holds them.
                                drNewMastRow.Item("c_srvcode") = "005,Ant Renewal Service"
                                drNewMastRow.Item("c_schtype") = "2"
                                If v_Hold = "1" Then
                                    drNewMastRow.Item("c_schtype") = "1"
                                End If
                                drNewMastRow.Item("c_schstatus") = False
                                drNewMastRow.Item("c_srvamt") = "0.00"
                                If v_Hold = "1" Then
                                    drNewMastRow.Item("c_month1") = False
                                    drNewMastRow.Item("c_month2") = False
                                    drNewMastRow.Item("c_month3") = False
                                    drNewMastRow.Item("c_month4") = False
                                    drNewMastRow.Item("c_month5") = True
                                    drNewMastRow.Item("c_month6") = False
                                    drNewMastRow.Item("c_month7") = False
                                    drNewMastRow.Item("c_month8") = False
                                    drNewMastRow.Item("c_month9") = False
                                    drNewMastRow.Item("c_month10") = False
                                    drNewMastRow.Item("c_month11") = False
                                    drNewMastRow.Item("c_month12") = False
                                End If
                                If v_Hold = "2" Then
                                    drNewMastRow.Item("c_month1") = False
                                    drNewMastRow.Item("c_month2") = False
                                    drNewMastRow.Item("c_month3") = False
                                    drNewMastRow.Item("c_month4") = False
                                    drNewMastRow.Item("c_month5") = True
                                    drNewMastRow.Item("c_month6") = False
                                    drNewMastRow.Item("c_month7") = False
                                    drNewMastRow.Item("c_month8") = True
                                    drNewMastRow.Item("c_month9") = False
                                    drNewMastRow.Item("c_month10") = False
                                    drNewMastRow.Item("c_month11") = False
                                    drNewMastRow.Item("c_month12") = False
                                End If
                                If v_Hold = "3" Then
                                    drNewMastRow.Item("c_month1") = False
                                    drNewMastRow.Item("c_month2") = False
                                    drNewMastRow.Item("c_month3") = True
                                    drNewMastRow.Item("c_month4") = False
                                    drNewMastRow.Item("c_month5") = True
                                    drNewMastRow.Item("c_month6") = False
                                    drNewMastRow.Item("c_month7") = False
                                    drNewMastRow.Item("c_month8") = True
                                    drNewMastRow.Item("c_month9") = False
                                    drNewMastRow.Item("c_month10") = False
                                    drNewMastRow.Item("c_month11") = True
                                    drNewMastRow.Item("c_month12") = False
                                End If
                                If v_Hold = "4" Then
                                    drNewMastRow.Item("c_month1") = True
                                    drNewMastRow.Item("c_month2") = True
                                    drNewMastRow.Item("c_month3") = True
                                    drNewMastRow.Item("c_month4") = True
                                    drNewMastRow.Item("c_month5") = True
                                    drNewMastRow.Item("c_month6") = True
                                    drNewMastRow.Item("c_month7") = True
                                    drNewMastRow.Item("c_month8") = True
                                    drNewMastRow.Item("c_month9") = True
                                    drNewMastRow.Item("c_month10") = True
                                    drNewMastRow.Item("c_month11") = True
                                    drNewMastRow.Item("c_month12") = True
                                End If
                                If v_Hold = "6" Then
                                    drNewMastRow.Item("c_month1") = False
                                    drNewMastRow.Item("c_month2") = False
                                    drNewMastRow.Item("c_month3") = True
                                    drNewMastRow.Item("c_month4") = False
                                    drNewMastRow.Item("c_month5") = False
                                    drNewMastRow.Item("c_month6") = False
                                    drNewMastRow.Item("c_month7") = False
                                    drNewMastRow.Item("c_month8") = True
                                    drNewMastRow.Item("c_month9") = False
                                    drNewMastRow.Item("c_month10") = False
                                    drNewMastRow.Item("c_month11") = True
                                    drNewMastRow.Item("c_month12") = False
                                End If
                                vp_ShipToNoCounter = vp_ShipToNoCounter + 1
                                v_ShipNo = vp_ShipToNoCounter
                                v_ShipNo = "000000" & Trim(v_ShipNo)
                                v_Ctr = Len(Trim(v_ShipNo))
                                v_ShipNo = Mid(v_ShipNo, v_Ctr - 5, 6)
                                drNewMastRow.Item("c_shipno") = v_ShipNo
                                v_TargetTable.Rows.Add(drNewMastRow)
                                ' Unlike notice rows, ant service rows count toward v_RecurCnt as
                                ' well as v_RecurAntsCnt.
                                v_RecurCnt = v_RecurCnt + 1
                                v_RecurAntsCnt = v_RecurAntsCnt + 1
                                v_RecSaved = True
                                drNewMastRow = WelreRioCustomerDataSet.ShipTo.NewRow
                                ReLoadRec(v_CustNo)
                            End If
                        End If
                    End If
                    ' A billing match that produced no service row still gets one base row with
                    ' the next ship number, and it adds to none of the totals.
                    If v_RecSaved = False Then
                        vp_ShipToNoCounter = vp_ShipToNoCounter + 1
                        v_ShipNo = vp_ShipToNoCounter
                        v_ShipNo = "000000" & Trim(v_ShipNo)
                        v_Ctr = Len(Trim(v_ShipNo))
                        v_ShipNo = Mid(v_ShipNo, v_Ctr - 5, 6)
                        drNewMastRow.Item("c_shipno") = v_ShipNo
                        v_TargetTable.Rows.Add(drNewMastRow)
                        drNewMastRow = WelreRioCustomerDataSet.ShipTo.NewRow
                    End If
                    ' Runs for every billing match, so the next match or customer starts from a
                    ' fresh blank row rather than the one ReLoadRec was last called for.
                    drNewMastRow = WelreRioCustomerDataSet.ShipTo.NewRow
                End If
            Next
        Next
        ' Closes the progress display opened at the start of the handler.
        Main.p_ProGressBar(False, "Updating Target Datatable...", 0)
        ' The after count is whatever ShipToBindingSourceLive exposes once the adds are done, not
        ' a total worked out in this method.
        m_TargetAfter.Text = ShipToBindingSourceLive.Count.ToString("N0")
        Dim _ReccCnt As Integer = ShipToBindingSourceLive.Count
        ' Totals cover this run only: v_RecurCnt sums monthly, rodent and ant service rows, while
        ' the other labels each show their own branch.
        m_TotRecurringCnt.Text = v_RecurCnt.ToString("N0")
        m_TotRecurAntCnt.Text = v_RecurAntCnt.ToString("N0")
        ' m_TargetBefore receives the number of billing matches whose state and zip came from the
        ' city lookup.
        m_TargetBefore.Text = v_RecsPassedThruCnt.ToString("N0")
        m_TotRecurAntsCnt.Text = v_RecurAntsCnt.ToString("N0")
        m_TotRecurRodentCnt.Text = v_RecurRodentCnt.ToString("N0")
        m_TotRecurCommPestCnt.Text = v_RecurCommPestCnt.ToString("N0")
        ' Hides the form's v_WorkProGressBar once all labels are set.
        v_WorkProGressBar.Hide()
    End Sub
End Class
