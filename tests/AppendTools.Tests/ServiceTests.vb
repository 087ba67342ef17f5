''' <summary>
''' The Service screen: staging (Customer) and live (WelreRioCustomer) ShipTo loaded, merged both
''' ways by column position, saved and emptied.
''' </summary>
<Collection("SqlServerStandIn")>
Public Class ServiceTests

    ''' <summary>
    ''' Ship numbers come back trimmed and sorted. The catalog picks staging Customer or live
    ''' WelreRioCustomer.
    ''' </summary>
    Private Shared Function ShipNos(catalog As String) As String()
        Return SqlServerStandIn.Table(catalog, "SELECT c_shipno FROM ShipTo ORDER BY c_shipno").Rows.Cast(Of DataRow).Select(Function(r) Trim(r(0))).ToArray()
    End Function

    <Fact>
    Public Sub LoadsBothAndMergesStagingIntoLiveAndSavesIt()
        SqlServerStandIn.Fresh()
        SqlServerStandIn.Execute("Customer", "INSERT INTO ShipTo (c_shipno, c_custno, c_city, c_month12) VALUES (@p0, @p1, @p2, @p3)", "000121", "000007", "Reno", True)
        SqlServerStandIn.Execute("WelreRioCustomer", "INSERT INTO ShipTo (c_shipno, c_custno) VALUES (@p0, @p1)", "000050", "000050")
        Screens.Drive(Of Service)(
            Sub(screen)
                Screens.ClickAndWait(screen.m_CmdSourceLoad)
                ' The count labels show each side's rows after its load.
                Assert.Equal("1", screen.m_TotalSourceCnt.Text)
                Screens.ClickAndWait(screen.m_CmdTargetLoad)
                Assert.Equal("1", screen.m_TargetBefore.Text)
                ' Merges the staging row into the live set held by the screen.
                Screens.ClickAndWait(screen.m_CmdMerge)
                ' A new Load shows the database's rows again, without the merged rows not yet saved.
                Screens.ClickAndWait(screen.m_CmdTargetLoad)
                Assert.Equal("1", screen.m_TargetBefore.Text)
                Screens.ClickAndWait(screen.m_CmdMerge)
                ' On the second merge, the count of rows not added is 1.
                Assert.Equal("1", screen.m_NotAdded.Text)
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.CmdSaveAll)
                ' Only the save's own confirmation appears, so no error prompt followed it.
                Assert.Empty(Prompts.Shown.Skip(1))
            End Sub)
        Assert.Equal({"000050", "000121"}, ShipNos("WelreRioCustomer"))
        ' The staging row's customer, city and month flag arrive in the live row.
        Assert.Equal({"000007", "Reno", "True"}, SqlServerStandIn.Table("WelreRioCustomer", "SELECT c_custno, c_city, c_month12 FROM ShipTo WHERE c_shipno = '000121'").Rows(0).ItemArray.Select(Function(v) Trim(v.ToString())).ToArray())
    End Sub

    <Fact>
    Public Sub EmptiesStagingThenMergesLiveIntoItAndSavesEach()
        SqlServerStandIn.Fresh()
        SqlServerStandIn.Execute("Customer", "INSERT INTO ShipTo (c_shipno, c_custno) VALUES (@p0, @p1), (@p2, @p3)", "000121", "000007", "000122", "000007")
        SqlServerStandIn.Execute("WelreRioCustomer", "INSERT INTO ShipTo (c_shipno, c_custno, c_company) VALUES (@p0, @p1, @p2)", "000050", "000050", "Acme")
        Screens.Drive(Of Service)(
            Sub(screen)
                Screens.ClickAndWait(screen.m_CmdSourceLoad)
                Screens.ClickAndWait(screen.m_CmdTargetLoad)
                ' Merges the live rows into staging. The reload below shows 2, so the unsaved
                ' merge is dropped and only the database's rows return.
                Screens.ClickAndWait(screen.m_CmdMergeSource)
                Screens.ClickAndWait(screen.m_CmdSourceLoad)
                Assert.Equal("2", screen.m_TotalSourceCnt.Text)
                Screens.ClickAndWait(screen.m_CmdMergeSource)
                ' Empty clears staging in the dataset. The save then deletes every staging ShipTo
                ' row, as the check after it shows.
                Screens.ClickAndWait(screen.m_CmdEmpty)
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.m_CmdSaveSource)
                Assert.Empty(ShipNos("Customer"))
                ' Merges live into the now-empty staging and saves, leaving only the live ship
                ' number 000050.
                Screens.ClickAndWait(screen.m_CmdMergeSource)
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.m_CmdSaveSource)
                Assert.Empty(Prompts.Shown.Skip(1))
            End Sub)
        Assert.Equal({"000050"}, ShipNos("Customer"))
        ' The live company value is copied into staging by the merge.
        Assert.Equal("Acme", Trim(SqlServerStandIn.Scalar("Customer", "SELECT c_company FROM ShipTo")))
    End Sub

    <Fact>
    Public Sub AFailedLoadAndACancelledOneEndInTheirMessageAndCloseTheScreen()
        SqlServerStandIn.Fresh()
        ' Dropping the staging table makes the Source load fail.
        SqlServerStandIn.Execute("Customer", "DROP TABLE ShipTo")
        ' No answers are queued, so each box gets Yes or OK.
        Prompts.AnswerNext()
        Screens.Drive(Of Service)(
            Sub(screen)
                screen.m_CmdSourceLoad.PerformClick()
                ' The failure closes the screen itself, so the test waits for it to hide instead
                ' of for the progress window.
                Screens.WaitUntil(Function() Not screen.Visible)
            End Sub)
        Assert.Equal({"Error trying to load table - ShipTo" & vbCrLf & "This program will be closed..."}, Prompts.Shown)
        Prompts.AnswerNext()
        Screens.Drive(Of Service)(
            Sub(screen)
                ' As the progress window's Cancel does while the live ShipTo is loading.
                AddHandler screen.LoadDataThreadAD1.UpdProgressBar, Sub(title) v_CancelLoadDataSet = True
                ' The live ShipTo load is cancelled on its first progress step, ending in a
                ' message and closing the screen.
                screen.m_CmdTargetLoad.PerformClick()
                Screens.WaitUntil(Function() Not screen.Visible)
                ' After cancellation, the live ShipTo table holds no rows.
                Assert.Empty(screen.WelreRioCustomerDataSet.ShipTo)
            End Sub)
        Assert.Equal({"This operation has been cancelled..." & vbCrLf & "This program will be closed..."}, Prompts.Shown)
    End Sub

End Class
