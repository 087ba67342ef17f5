Imports System.Math
Imports System.Data.SqlClient
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.FileIO

Partial Public Class ImportCust
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only an answer of "No" stops the handler; any other answer goes on to the live update.
    ''' </summary>
    Private Sub m_CmdUpdateShipTo_Click(sender As Object, e As EventArgs) Handles m_CmdUpdateShipTo.Click
        v_Msg = "This will Update the LIVE Billing and ShipTo Files for Each Item... (No Save All Required) Are you ready to Update LIVE Customers?"
        v_MsgIcon = MsgBoxStyle.AbortRetryIgnore
        Call p_GetYesNo()
        If v_ans = "No" Then Exit Sub

        Call p_ProGressBar(True, "Updating Live Target Data Table...", 2)
        Me.TaldarenInventoryDataSet.CustImport.Clear()

        ' Loads all live billing rows; the loop below walks this whole table, and the label shows
        ' its size through BillingBindingSourceLive.
        Me.BillingTableAdapterLive.Fill(Me.EvmeRelCustomerDataSet.Billing)
        Dim ShipLinecnt As Integer = 0
        m_TotBillCnt.Text = BillingBindingSourceLive.Count.ToString("N0")
        m_TotBillCnt.Refresh()

        m_TotShipToCnt.Text = ShipLinecnt.ToString("N0")
        m_TotShipToCnt.Refresh()

        Dim BillRows As DataTable = EvmeRelCustomerDataSet.Billing
        Dim ShipRows As DataTable = EvmeRelCustomerDataSet.ShipTo
        ' One detached row is prepared ahead of the loop and replaced with a fresh one after each
        ' add, because a row already in a table cannot be added again.
        Dim r As DataRow = EvmeRelCustomerDataSet.ShipTo.NewRow()

        v_WorkProGressBar.Hide()
        Dim CustNo As String = ""
        Dim ShipNoN As String = ""
        ' Ship numbers start at 101 on each click and keep counting across all customers in the
        ' run, so the second customer created gets 000102.
        Dim ShipNo As Integer = 100
        Dim Cfound As Boolean = False
        Dim Sfound As Boolean = True
        Dim dr As String = ""
        Dim CharLen As Short = 0

        For Each row As DataRow In BillRows.Rows
            'VERIFY SHIP TO DOES EXIST before it is added
            Sfound = False
            ' Trimmed so it matches the c_custno values compared in the ShipTo lookups below.
            CustNo = Trim(row.Item("c_custno"))

            Cfound = True
            Sfound = True
            ' Reloads ShipTo with this customer's rows, and ShipRows is that same table, so the
            ' loop sees them; any matching row clears Cfound and the customer is skipped. The
            ' check reads the typed row property through late binding.
            ShipToTableAdapterLive.FillByCustNo(EvmeRelCustomerDataSet.ShipTo, CustNo)
            For Each ShipItem As Object In ShipRows.Rows
                If ShipItem.c_custno = CustNo Then
                    Cfound = False
                    Exit For
                End If
            Next ShipItem

            ' When the first lookup finds nothing, the same query and scan run once more before a
            ' row is created.
            If Cfound Then
                ShipToTableAdapterLive.FillByCustNo(EvmeRelCustomerDataSet.ShipTo, CustNo)
                For Each ShipItem As Object In ShipRows.Rows
                    If ShipItem.c_custno = CustNo Then
                        Cfound = False
                        Exit For
                    End If
                Next ShipItem
            End If


            If Cfound And Sfound Then
                ShipNo = ShipNo + 1
                ShipNoN = ShipNo
                ' Pads the number to six characters: 101 gives "0000101", length 7, and Mid from
                ' position 2 for 6 characters yields "000101"; 1000 gives "00001000", then
                ' "001000".
                dr = "0000" & Trim(ShipNoN)
                CharLen = Len(Trim(dr))
                ShipNoN = Mid(dr, CharLen - 5, 6)
                r.Item("c_shipno") = ShipNoN

                ' Selection name is the ship number alone, or the ship number, a comma and the
                ' trimmed company when the billing company is present.
                r.Item("c_selname") = ShipNoN
                dr = "ZNULL"
                If Not IsDBNull(row.Item("c_company")) Then
                    dr = Trim(row.Item("c_company"))
                    r.Item("c_selname") = ShipNoN + "," + dr
                End If
                r.Item("c_custno") = CustNo
                r.Item("c_company") = row.Item("c_company")
                ' "ZNULL" stands for empty text throughout; missing source values become it, and
                ' the mail-name and e-mail-list checks further down test for it.
                dr = "ZNULL"
                If Not IsDBNull(row.Item("c_addr1")) Then
                    dr = Trim(row.Item("c_addr1"))
                End If
                CharLen = Len(dr)
                ' Address line is cut to its first 50 characters.
                If CharLen > 50 Then dr = Mid(dr, 1, 50)
                r.Item("c_addr1") = dr
                dr = "ZNULL"
                If Not IsDBNull(row.Item("c_city")) Then
                    dr = Trim(row.Item("c_city"))
                End If
                CharLen = Len(dr)
                If CharLen > 50 Then dr = Mid(dr, 1, 50)
                ' Drops one trailing comma, so "Dayton," becomes "Dayton"; the length check keeps
                ' Mid away from position 0 on an empty city.
                If CharLen > 0 AndAlso Mid(dr, CharLen, 1) = "," Then dr = Mid(dr, 1, CharLen - 1)
                r.Item("c_city") = dr
                dr = "ZNULL"
                If Not IsDBNull(row.Item("c_state")) Then
                    dr = Trim(row.Item("c_state"))
                End If
                CharLen = Len(dr)
                ' A state longer than 5 characters is replaced with "ZNULL" rather than shortened.
                If CharLen > 5 Then dr = "ZNULL"
                r.Item("c_state") = dr
                dr = "ZNULL"
                If Not IsDBNull(row.Item("c_zip")) Then
                    dr = Trim(row.Item("c_zip"))
                End If
                ' Zip over 10 characters becomes "ZNULL"; exactly 10 is kept only with a hyphen in
                ' position 6, so "12345-6789" stays while "1234567890" becomes "ZNULL"; shorter
                ' values pass unchanged.
                CharLen = Len(dr)
                If CharLen > 10 Then dr = "ZNULL"
                If CharLen = 10 Then
                    If Mid(dr, 6, 1) <> "-" Then
                        dr = "ZNULL"
                    End If
                End If
                r.Item("c_zip") = dr
                r.Item("c_addr2") = "ZNULL"
                r.Item("c_addr3") = "ZNULL"
                r.Item("c_addr4") = "ZNULL"
                dr = "ZNULL"
                If Not IsDBNull(row.Item("c_contact")) Then
                    dr = Trim(row.Item("c_contact"))
                End If
                CharLen = Len(dr)
                ' Contact is cut to its first 35 characters.
                If CharLen > 35 Then dr = Mid(dr, 1, 35)
                r.Item("c_contact") = dr
                dr = "ZNULL"
                If Not IsDBNull(row.Item("c_locphone")) Then
                    dr = Trim(row.Item("c_locphone"))
                End If
                r.Item("c_locphone") = dr
                dr = "ZNULL"
                If Not IsDBNull(row.Item("c_tolphone")) Then
                    dr = Trim(row.Item("c_tolPhone"))
                End If
                r.Item("c_tolphone") = dr
                dr = "ZNULL"
                If Not IsDBNull(row.Item("c_locfaxphone")) Then
                    dr = Trim(row.Item("c_locfaxphone"))
                End If
                r.Item("c_locfaxphone") = dr
                dr = "ZNULL"
                If Not IsDBNull(row.Item("c_mobilephone")) Then
                    dr = Trim(row.Item("c_mobilephone"))
                End If
                r.Item("c_mobilephone") = dr
                r.Item("c_website") = "ZNULL"
                dr = "ZNULL"
                If Not IsDBNull(row.Item("c_email")) Then
                    dr = Trim(row.Item("c_email"))
                End If
                r.Item("c_email") = dr
                ' From here the row gets fixed defaults for class, territory, tax code, ship-via
                ' and dates, and the remaining text columns get "ZNULL" held in dr.
                r.Item("c_class") = "NN"
                dr = "ZNULL"

                r.Item("c_comt1") = dr
                r.Item("c_comt2") = dr
                r.Item("c_comt3") = dr
                r.Item("c_route1") = dr
                r.Item("c_route2") = dr
                r.Item("c_route3") = dr
                r.Item("c_route4") = dr
                r.Item("c_route5") = dr
                r.Item("c_dteadded") = DateTime.Now()
                r.Item("c_dteupdated") = DateTime.Now()
                dr = "ZNULL"
                r.Item("c_hotnotes") = dr
                r.Item("c_active") = True
                r.Item("c_terrcode") = "ZNU"
                r.Item("c_taxcode") = "ZNU"
                r.Item("c_shipvia") = "aBlank"
                r.Item("c_owner") = dr
                r.Item("c_framer") = dr
                r.Item("c_manager") = dr
                r.Item("c_other") = dr
                r.Item("c_bushours") = dr
                r.Item("c_note") = dr
                r.Item("c_weekinc") = "4"
                r.Item("c_ncdate") = DateTime.Now()
                r.Item("c_lcdate") = DateTime.Now()
                r.Item("c_mapcode") = dr
                r.Item("c_misc1") = If(IsDBNull(row.Item("c_misc1")), "ZNULL", Trim(row.Item("c_misc1")))
                r.Item("c_misc2") = If(IsDBNull(row.Item("c_misc2")), "ZNULL", Trim(row.Item("c_misc2")))
                r.Item("c_misc3") = If(IsDBNull(row.Item("c_misc3")), "ZNULL", Trim(row.Item("c_misc3")))
                r.Item("c_misc4") = If(IsDBNull(row.Item("c_misc4")), "ZNULL", Trim(row.Item("c_misc4")))
                r.Item("c_misc5") = "001,Main Host Office"
                r.Item("c_maillist") = True
                r.Item("c_mailname") = "ZNULL"
                ' Mail name copies the contact only when a real contact was stored, and the e-mail
                ' list flag is set only when an e-mail was stored; both checks read columns filled
                ' above, so they must come after them.
                If Not Trim(r.Item("c_contact")) = "ZNULL" Then
                    r.Item("c_mailname") = Trim(r.Item("c_contact"))
                End If
                r.Item("c_emaillist") = False
                If Not Trim(r.Item("c_email")) = "ZNULL" Then
                    r.Item("c_emaillist") = True
                End If
                r.Item("c_mdvendor") = dr
                r.Item("c_mbvendor") = dr
                r.Item("c_glvendor") = dr
                r.Item("c_fbvendor") = dr
                r.Item("c_type1") = False
                r.Item("c_type2") = False
                r.Item("c_type3") = False
                r.Item("c_type4") = False
                r.Item("c_type5") = False
                r.Item("c_type6") = False
                r.Item("c_type7") = False
                r.Item("c_type8") = False
                r.Item("c_type9") = False
                r.Item("c_type10") = False
                r.Item("c_lstsync") = DateTime.Now()

                ' Add, replace and UpdateAll run per customer, so each ship-to is written to the
                ' database as soon as it is built, and rows saved before an exception stay saved
                ' because this handler has no Try.
                ShipRows.Rows.Add(r)        'Add the new row to the ShipTo table
                r = EvmeRelCustomerDataSet.ShipTo.NewRow()         'Creates a new row
                TableAdapterManagerLive.UpdateAll(EvmeRelCustomerDataSet)   'Updates all customer tables in database

                ' Counts only the ship-to rows created, not the billing rows scanned.
                ShipLinecnt = ShipLinecnt + 1
                m_TotShipToCnt.Text = ShipLinecnt.ToString("N0")
                m_TotShipToCnt.Refresh()
            End If

        Next row

    End Sub

    ''' <summary>
    ''' Flags every loaded CustImport row with c_taxid "R" so the delete handler can find it;
    ''' nothing is removed here.
    ''' </summary>
    Private Sub m_CmdSourceRemove_Click(sender As Object, e As EventArgs) Handles m_CmdSourceRemove.Click
        v_Msg = "This will Remove (Reset All Source Import Data) as Done, Reuseable for Next New Import... Are you ready to Reset the Current Import Data?"
        v_MsgIcon = MsgBoxStyle.AbortRetryIgnore
        Call p_GetYesNo()
        If v_ans = "No" Then Exit Sub

        Try
            Call p_ProGressBar(True, "Updating Source Import Data Table...", 2)
            Dim EntRows As DataTable = TaldarenInventoryDataSet.CustImport
            For Each row As DataRow In EntRows.Rows
                row.Item("c_taxid") = "R"
            Next row

            Call p_ProGressBar(False, "Updating Source Import Data Table...", 1)
            ' Writes the flag changes back to the source import table.
            TableAdapterManagerTaldaren.UpdateAll(TaldarenInventoryDataSet)
            Call p_ProGressBar(False, "Updating Source Import Data Table...", 0)
        Catch ex As Exception
            ' Errors are shown in a message box; the progress bar is hidden after the Try either
            ' way.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        v_WorkProGressBar.Hide()

        'Reload Master Files
        Call SetFilter()
    End Sub

    ''' <summary>
    ''' Deletes only the CustImport rows whose c_taxid is "R", which the remove handler sets, so
    ''' that handler and its save must run first.
    ''' </summary>
    Private Sub m_CmdSourceDelete_Click(sender As Object, e As EventArgs) Handles m_CmdSourceDelete.Click
        v_Msg = "This will Delete All Items marked as Removed... Are you ready to Delete Removed Items From Import Data?"
        v_MsgIcon = MsgBoxStyle.AbortRetryIgnore
        Call p_GetYesNo()
        If v_ans = "No" Then Exit Sub

        Try
            Call p_ProGressBar(True, "Updating Source Import Data Table...", 2)
            Dim EntRows As DataTable = TaldarenInventoryDataSet.CustImport
            For Each row As DataRow In EntRows.Rows
                ' Delete only marks each row; the UpdateAll that follows sends the deletes to the
                ' database.
                If row.Item("c_taxid").ToString = "R" Then row.Delete()
            Next row

            Call p_ProGressBar(False, "Updating Source Import Data Table...", 1)
            TableAdapterManagerTaldaren.UpdateAll(TaldarenInventoryDataSet)
            Call p_ProGressBar(False, "Updating Source Import Data Table...", 0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        ' Runs after both success and a caught error, before the master files are reloaded.
        v_WorkProGressBar.Hide()

        'Reload Master Files
        Call SetFilter()
    End Sub
End Class
