''' <summary>
''' The Riverside Service screen: legacy TeldeTor customers with a live Billing row become live
''' ShipTo service rows, which are saved and emptied; View Zip/Inv opens ShipTo3.
''' </summary>
<Collection("SqlServerStandIn")>
Public Class ShipTo2Tests

    ' A legacy customer with every flag given: active, residential, ant notices by mail, rodent bait;
    ' frequencies 0 unless given.
    Friend Shared Sub AddCustomer(id As Integer, city As String, lastService As Object, Optional monthChrg As Decimal = 0, Optional rodentFreq As Integer = 0, Optional antFreq As Integer = 0)
        ' Each value goes in as a positional parameter, @p0 to @p7. lastService may be
        ' DBNull.Value for a customer with no service date. CMPNum is built from the id, so
        ' customer 7 gets "CMP7".
        SqlServerStandIn.Execute("TeldeTorData", "INSERT INTO Customers (CustomerID, Loc_Street, Loc_City, LastService, InActive, Commercial, MonthChrg, Ant_Mail, Rodent_Bait, Ant_Freq, Rodent_Freq, CMPNum) " &
                                 "VALUES (@p0, @p1, @p2, @p3, 0, 0, @p4, 1, 1, @p5, @p6, @p7)", id, "1 Main St", city, lastService, monthChrg, antFreq, rodentFreq, "CMP" & id)
    End Sub

    ''' <summary>
    ''' Adds a live Billing row in WelreRioCustomer. The tests pair each customer with its id
    ''' zero-padded to six digits, as "000007" for customer 7.
    ''' </summary>
    Friend Shared Sub AddBilling(custNo As String, zip As String, city As String)
        SqlServerStandIn.Execute("WelreRioCustomer", "INSERT INTO Billing (c_custno, c_company, c_contact, c_city, c_state, c_zip, c_locphone, c_tolphone, c_locfaxphone, c_mobilephone, c_email, c_mailname) " &
                                 "VALUES (@p0, @p1, 'Ann', @p2, 'HI', @p3, '1', '2', '3', '4', 'ZNULL', 'Ann')", custNo, "Co " & custNo, city, zip)
    End Sub

    Friend Shared Function ShipTo(sql As String) As String()
        ' Each row becomes one string of its trimmed values joined by "|". A DBNull prints as
        ' empty, so a ten-column ShipTo row holding only its two numbers reads
        ' "000050|000050||||||||".
        Return SqlServerStandIn.Table("WelreRioCustomer", sql).Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray.Select(Function(v) Trim(v.ToString())))).ToArray()
    End Function

    <Fact>
    Public Sub MergesCustomersWithBillingIntoServiceRowsUpToTheRunCounterAndSavesThem()
        SqlServerStandIn.Fresh()
        Dim lastService = Date.Today.AddDays(-10)
        ' Customer 7 writes its city as "Hilo," and has Billing zip 96999, yet is expected with
        ' Hilo and 96720 from the Zipcode row added below. It is expected to get three active CC
        ' rows: monthly at 85.00, rodent baiting and ant notice. Customer 10 has the same charge
        ' but a service four years old, and gets one inactive No Service Setup row.
        AddCustomer(7, "Hilo,", lastService, monthChrg:=85, rodentFreq:=2, antFreq:=1)
        AddCustomer(8, "Kona", DBNull.Value)
        AddCustomer(9, "Hilo", Date.Today)
        AddCustomer(10, "Hilo", lastService.AddYears(-4), monthChrg:=85)
        AddCustomer(11, "Hilo", Date.Today)
        ' Customer 9 has no Billing row and is expected to add nothing; customer 11 has one but
        ' lies past the run counter.
        For Each custNo In {"000007", "000008", "000010", "000011"}
            AddBilling(custNo, "96999", "Nowhere")
        Next
        SqlServerStandIn.Execute("WelreRioSystem", "INSERT INTO Zipcode (c_zipcode, c_city, c_state) VALUES ('96720', 'Hilo', 'HI')")
        ' This live row is already there and is expected back untouched, ahead of the merged rows.
        SqlServerStandIn.Execute("WelreRioCustomer", "INSERT INTO ShipTo (c_shipno, c_custno) VALUES ('000050', '000050')")
        AddCustomer(12, "Hilo", Date.Today)
        Screens.Drive(Of ShipTo2)(
            Sub(screen)
                Screens.ClickAndWait(screen.m_CmdSourceLoad)
                ' The count of 5, customers 7 to 11, shows that the second Load reads the table
                ' anew rather than keeping customer 12.
                SqlServerStandIn.Execute("TeldeTorData", "DELETE FROM Customers WHERE CustomerID = 12")
                Screens.ClickAndWait(screen.m_CmdSourceLoad)
                Assert.Equal("5", screen.m_TotalSourceCnt.Text)
                Screens.ClickAndWait(screen.m_CmdTargetLoad)
                Assert.Equal(1, screen.ShipToDataGridView.RowCount)
                ' With the counter at 4, only the first four source customers, 7 to 10, are
                ' merged, which is why customer 11 is absent from the expected rows.
                screen.m_RunCnt.Text = "4"
                Screens.ClickAndWait(screen.m_CmdMerge)
                Assert.Equal({"2", "1", "1", "2"}, {screen.m_TotRecurringCnt.Text, screen.m_TotRecurAntCnt.Text, screen.m_TotRecurRodentCnt.Text, screen.m_TargetBefore.Text})
                ' The answer is queued before the click because the save asks for confirmation;
                ' the check after it makes sure no second prompt, such as an error, followed.
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.CmdSaveAll)
                Assert.Empty(Prompts.Shown.Skip(1))
            End Sub)
        ' This gives the expected c_daycnt and c_weekcnt: DayOfWeek as a number (Sunday 0) and the
        ' week of the month capped at 4. The 10th gives (9\7)+1 = 2, and the 30th gives 5, capped
        ' to 4.
        Dim dayAndWeek = Function(d As Date) $"{CInt(d.DayOfWeek)}|{Math.Min(4, (d.Day - 1) \ 7 + 1)}"
        ' New ship numbers run up from 000121 in merge order. Customer 8's missing service date
        ' and the ant notice row both show 7|1. Kona, with no Zipcode row, keeps its Billing zip
        ' 96999.
        Assert.Equal({"000050|000050||||||||",
                      $"000121|000007|004,Monthly Service (Comm)|Hilo|96720|CC|85.00|{dayAndWeek(lastService)}|True",
                      $"000122|000007|003,Rodent Baiting Service|Hilo|96720|CC|0.00|{dayAndWeek(lastService)}|True",
                      "000123|000007|002,Ant Renewal (Notice)|Hilo|96720|CC|0.00|7|1|True",
                      "000124|000008|001,No Service Setup|Kona|96999|RR|0.00|7|1|False",
                      $"000125|000010|001,No Service Setup|Hilo|96720|RR|0.00|{dayAndWeek(lastService.AddYears(-4))}|False"},
                     ShipTo("SELECT c_shipno, c_custno, c_srvcode, c_city, c_zip, c_class, c_srvamt, c_daycnt, c_weekcnt, c_active FROM ShipTo ORDER BY c_shipno"))
    End Sub

    <Fact>
    Public Sub EmptiesTheLiveServiceRowsWithThoseMergedAndSavesThat()
        SqlServerStandIn.Fresh()
        For Each shipNo In {"000050", "000051"}
            SqlServerStandIn.Execute("WelreRioCustomer", "INSERT INTO ShipTo (c_shipno, c_custno) VALUES (@p0, '000007')", shipNo)
        Next
        AddCustomer(8, "Kona", DBNull.Value)
        AddBilling("000008", "96999", "Nowhere")
        Screens.Drive(Of ShipTo2)(
            Sub(screen)
                Screens.ClickAndWait(screen.m_CmdSourceLoad)
                Screens.ClickAndWait(screen.m_CmdTargetLoad)
                Screens.ClickAndWait(screen.m_CmdMerge)
                ' These are the two live rows loaded plus one No Service Setup row merged for
                ' customer 8.
                Assert.Equal(3, screen.WelreRioCustomerDataSet.ShipTo.Rows.Count)
                Screens.ClickAndWait(screen.m_CmdEmpty)
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.CmdSaveAll)
            End Sub)
        ' Empty is expected to drop the loaded rows as well as the merged one, and the save to
        ' delete them from the database.
        Assert.Empty(ShipTo("SELECT c_shipno FROM ShipTo"))
    End Sub

    <Fact>
    Public Sub ViewZipInvOpensShipTo3FilledWithInvoicesChargesAndZipcodes()
        SqlServerStandIn.Fresh()
        SqlServerStandIn.Execute("TeldeTorData", "INSERT INTO InvoicesTbl (Invoice, CustomerID) VALUES ('A100', 7)")
        SqlServerStandIn.Execute("TeldeTorData", "INSERT INTO InvChrgsTbl (Invoice, Price) VALUES ('A100', 19.95)")
        SqlServerStandIn.Execute("WelreRioSystem", "INSERT INTO Zipcode (c_zipcode, c_city) VALUES ('96720', 'Hilo')")
        Dim filled As String = Nothing
        ' Tick handlers run on the UI thread, so the timer can find the visible ShipTo3 the click
        ' opens, record its three row counts and close it, letting Drive finish. filled stays
        ' Nothing if no such form ever shows.
        Using closer As New Timer With {.Interval = 50}
            AddHandler closer.Tick, Sub()
                                        Dim opened = Application.OpenForms.OfType(Of ShipTo3).FirstOrDefault(Function(f) f.Visible)
                                        If opened Is Nothing Then Return
                                        filled = $"{opened.TeldeTorDataDataSet.InvoicesTbl.Rows.Count}/{opened.TeldeTorDataDataSet.InvChrgsTbl.Rows.Count}/{opened.WelreRioSystemDataSet.Zipcode.Rows.Count}"
                                        opened.Close()
                                    End Sub
            Screens.Drive(Of ShipTo2)(
                Sub(screen)
                    closer.Start()
                    screen.m_CmdBuildSrv.PerformClick()
                End Sub)
        End Using
        Assert.Equal("1/1/1", filled)
    End Sub

End Class
