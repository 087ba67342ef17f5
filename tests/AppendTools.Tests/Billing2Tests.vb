''' <summary>
''' The second Billing screen: Riverside (TeldeTorData) customers made into live Billing rows and
''' saved, the live rows emptied, zip codes built from the live rows and saved.
''' </summary>
<Collection("SqlServerStandIn")>
Public Class Billing2Tests

    <Fact>
    Public Sub MergesEachCustomerIntoALiveRowAndSavesThem()
        SqlServerStandIn.Fresh()
        Dim customer = "INSERT INTO Customers (FirstName, LastName, Company, Address, City, State, ZIP, HomePhone, Email, Island) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9)"
        ' Ann's row carries the variants the final check shows normalized: a trailing comma on the
        ' city, a parenthesised phone and a ZIP+4 code, with Island True.
        SqlServerStandIn.Execute("TeldeTorData", customer, "Ann", "Lee", Nothing, "1 Main St", "Hilo,", "HI", "96720-1234", "(808) 555-1234", "ann@lee.com", True)
        ' Bob has a company but no ZIP or phone, and the email "none"; the final check shows all
        ' three saved as ZNULL.
        SqlServerStandIn.Execute("TeldeTorData", customer, "Bob", "Kai", "Kai Co", "2 Main St", "Hilo", "HI", Nothing, Nothing, "none", False)
        SqlServerStandIn.Execute("TeldeTorData", customer, "Cal", "Ono", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False)
        SqlServerStandIn.Execute("WelreRioCustomer", "INSERT INTO Billing (c_custno, c_company) VALUES (@p0, @p1)", "000007", "Old")
        Screens.Drive(Of Billing2)(
            Sub(screen)
                ' Cal is present at this first load. The delete and second load below check that a
                ' reload leaves only the current customers, with no rows kept from the earlier
                ' load.
                Screens.ClickAndWait(screen.m_CmdSourceLoad)
                ' A customer deleted since the first Load is gone after the next one.
                SqlServerStandIn.Execute("TeldeTorData", "DELETE FROM Customers WHERE FirstName = 'Cal'")
                Screens.ClickAndWait(screen.m_CmdSourceLoad)
                Screens.ClickAndWait(screen.m_CmdTargetLoad)
                Assert.Equal({"Ann", "Bob"}, screen.TeldeTorDataDataSet.Customers.AsEnumerable().Select(Function(r) r("FirstName")))
                ' After the reload the source count reads 2, and the live grid shows the one
                ' existing row, 000007.
                Assert.Equal({"2", "1"}, {screen.m_TotalSourceCnt.Text, screen.BillingDataGridViewLive.RowCount.ToString()})
                Assert.Equal({"000007"}, screen.WelreRioCustomerDataSet.Billing.Select(Function(r) r.c_custno))
                Screens.ClickAndWait(screen.m_CmdMerge)
                Assert.Equal("2", screen.m_NotAdded.Text)
                ' The Yes is queued before the click so that the confirmation raised by saving
                ' receives it.
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.CmdSaveAll)
                ' Worked example: Ann has no company, so her company becomes her contact "Ann
                ' Lee". State HI becomes HI000, the phone becomes 808-555-1234, and Island True
                ' gives class IL and email list True. Bob keeps "Kai Co", and Island False gives
                ' NN. The new rows are numbered 000001 and 000002, while the existing 000007 is
                ' left as it was.
                Assert.Equal({"000001|Ann Lee|Ann Lee|1 Main St|Hilo|HI000|96720-1234|808-555-1234|ann@lee.com|IL|True",
                              "000002|Kai Co|Bob Kai|2 Main St|Hilo|HI000|ZNULL|ZNULL|ZNULL|NN|False",
                              "000007|Old|||||||||"},
                             BillingTests.Rows("WelreRioCustomer", "SELECT c_custno, c_company, c_contact, c_addr1, c_city, c_state, c_zip, c_locphone, c_email, c_class, c_emaillist FROM Billing ORDER BY c_custno"))
            End Sub)
    End Sub

    <Fact>
    Public Sub EmptyAlsoDropsMergedRowsNotYetSaved()
        SqlServerStandIn.Fresh()
        ' Two customers with only a last name are enough for the merge to create two live rows.
        SqlServerStandIn.Execute("TeldeTorData", "INSERT INTO Customers (LastName, Island) VALUES (@p0, @p1), (@p2, @p3)", "Lee", False, "Kai", False)
        Screens.Drive(Of Billing2)(
            Sub(screen)
                Screens.ClickAndWait(screen.m_CmdSourceLoad)
                Screens.ClickAndWait(screen.m_CmdTargetLoad)
                Screens.ClickAndWait(screen.m_CmdMerge)
                ' Emptying after the merge, before any save, must drop the merged rows too, so the
                ' save below leaves Billing with no rows.
                Screens.ClickAndWait(screen.m_CmdEmpty)
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.CmdSaveAll)
                Assert.Single(Prompts.Shown)
            End Sub)
        Assert.Empty(BillingTests.Rows("WelreRioCustomer", "SELECT c_custno FROM Billing"))
    End Sub

    <Fact>
    Public Sub BuildsMissingZipCodesFillsZiplessRowsAndSavesBoth()
        SqlServerStandIn.Fresh()
        ' Reno's zip code already exists, so the final check expects only Hilo's to be added.
        SqlServerStandIn.Execute("WelreRioSystem", "INSERT INTO Zipcode (c_zipcode, c_city, c_state) VALUES (@p0, @p1, @p2)", "89501", "Reno", "NV000")
        Dim billing = "INSERT INTO Billing (c_custno, c_city, c_state, c_zip) VALUES (@p0, @p1, @p2, @p3)"
        SqlServerStandIn.Execute("WelreRioCustomer", billing, "000001", "Hilo", "HI000", "96720-1234")
        SqlServerStandIn.Execute("WelreRioCustomer", billing, "000002", "Hilo", "ZNULL", "ZNULL")
        SqlServerStandIn.Execute("WelreRioCustomer", billing, "000003", "Reno", "NV000", "89501")
        Screens.Drive(Of Billing2)(
            Sub(screen)
                Screens.ClickAndWait(screen.m_CmdTargetLoad)
                Screens.ClickAndWait(screen.m_CmdMergeSource)
                ' The zip count of 2 matches the two distinct five-digit codes in the live rows,
                ' 96720 and 89501. The other label reads 1, matching the one row that holds ZNULL.
                Assert.Equal({"2", "1"}, {screen.m_TotalZipCount.Text, screen.m_TargetBefore.Text})
                ' Two answers are queued, one for each save: the zip codes through m_CmdSaveSource
                ' and the live rows through CmdSaveAll.
                Prompts.AnswerNext(DialogResult.Yes, DialogResult.Yes)
                Screens.ClickAndWait(screen.m_CmdSaveSource)
                Screens.ClickAndWait(screen.CmdSaveAll)
                Assert.Equal(2, Prompts.Shown.Count)
            End Sub)
        ' 96720 is stored without its +4 suffix, with city and state taken from row 000001, and
        ' 89501 is not duplicated.
        Assert.Equal({"89501|Reno|NV000", "96720|Hilo|HI000"}, BillingTests.Rows("WelreRioSystem", "SELECT c_zipcode, c_city, c_state FROM Zipcode ORDER BY c_zipcode"))
        ' Row 000002, which held ZNULL, now has the state and five-digit zip of the other Hilo
        ' row.
        Assert.Equal({"000002|HI000|96720"}, BillingTests.Rows("WelreRioCustomer", "SELECT c_custno, c_state, c_zip FROM Billing WHERE c_custno = '000002'"))
    End Sub

End Class
