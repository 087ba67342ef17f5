''' <summary>
''' The Billing screen: source (Customer) and live (WelreRioCustomer) Billing loaded, merged both
''' ways by column position, saved and emptied; and how a failed or cancelled load ends on each of
''' the three Billing screens.
''' </summary>
<Collection("SqlServerStandIn")>
Public Class BillingTests

    ''' <summary>
    ''' Each row comes back as its values joined by "|", each one trimmed. Fixed-width padding is
    ''' dropped and a null shows as empty, as in "000007|Old|" for a row with no balance.
    ''' </summary>
    Friend Shared Function Rows(catalog As String, sql As String) As String()
        Return SqlServerStandIn.Table(catalog, sql).Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray.Select(Function(v) Trim(v.ToString())))).ToArray()
    End Function

    <Fact>
    Public Sub LoadsBothMergesSourceIntoLiveAndSavesItOnYes()
        SqlServerStandIn.Fresh()
        ' The balance 12.5 is passed as a Decimal and reads back as "12.50" in the final check.
        SqlServerStandIn.Execute("Customer", "INSERT INTO Billing (c_custno, c_company, c_balance) VALUES (@p0, @p1, @p2)", "000121", "Acme", 12.5D)
        SqlServerStandIn.Execute("WelreRioCustomer", "INSERT INTO Billing (c_custno, c_company) VALUES (@p0, @p1)", "000007", "Old")
        Screens.Drive(Of Billing)(
            Sub(screen)
                Screens.ClickAndWait(screen.m_CmdSourceLoad)
                Screens.ClickAndWait(screen.m_CmdTargetLoad)
                Assert.Equal({"000121"}, screen.CustomerDataSet.Billing.Select(Function(r) r.c_custno))
                Assert.Equal({"000007"}, screen.WelreRioCustomerDataSet.Billing.Select(Function(r) r.c_custno))
                Screens.ClickAndWait(screen.m_CmdMerge)
                ' Worked example: one source row, one live row before the merge, 1 on the third
                ' label, and two live rows after 000121 is merged in beside 000007.
                Assert.Equal({"1", "1", "1", "2"}, {screen.m_TotalSourceCnt.Text, screen.m_TargetBefore.Text, screen.m_NotAdded.Text, screen.m_TargetAfter.Text})
                ' Answering No to the save's confirmation must leave the live table unchanged, as
                ' the next check shows. The Yes after it then writes the merged row.
                Prompts.AnswerNext(DialogResult.No)
                Screens.ClickAndWait(screen.CmdSaveAll)
                Assert.Equal({"000007|Old|"}, Rows("WelreRioCustomer", "SELECT c_custno, c_company, c_balance FROM Billing"))
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.CmdSaveAll)
                Assert.Single(Prompts.Shown)
            End Sub)
        Assert.Equal({"000007|Old|", "000121|Acme|12.50"}, Rows("WelreRioCustomer", "SELECT c_custno, c_company, c_balance FROM Billing ORDER BY c_custno"))
    End Sub

    <Fact>
    Public Sub EmptiesSourceThenMergesLiveIntoItAndSavesEach()
        SqlServerStandIn.Fresh()
        SqlServerStandIn.Execute("Customer", "INSERT INTO Billing (c_custno, c_company) VALUES (@p0, @p1), (@p2, @p3)", "000121", "Acme", "000122", "Beta")
        SqlServerStandIn.Execute("WelreRioCustomer", "INSERT INTO Billing (c_custno, c_company) VALUES (@p0, @p1)", "000007", "Live Co")
        Screens.Drive(Of Billing)(
            Sub(screen)
                Screens.ClickAndWait(screen.m_CmdSourceLoad)
                Screens.ClickAndWait(screen.m_CmdTargetLoad)
                ' Emptying the source and then saving it must delete both source rows from the
                ' Customer catalog, as checked two lines below.
                Screens.ClickAndWait(screen.m_CmdEmpty)
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.m_CmdSaveSource)
                Assert.Empty(Rows("Customer", "SELECT c_custno FROM Billing"))
                ' Merging the other way copies the live row 000007 into the now-empty source,
                ' which the next save writes.
                Screens.ClickAndWait(screen.m_CmdMergeSource)
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.m_CmdSaveSource)
                Assert.Single(Prompts.Shown)
            End Sub)
        Assert.Equal({"000007|Live Co"}, Rows("Customer", "SELECT c_custno, c_company FROM Billing"))
    End Sub

    ' The source load of the screen fails on a missing table, then is cancelled from the progress
    ' window; each ends in the screen's message and closes it.
    Private Shared Sub FailsThenCancelsTheSourceLoad(Of T As {Form, New})(catalog As String, table As String, load As Func(Of T, Button), loader As Func(Of T, LoadDataThreadAD))
        SqlServerStandIn.Fresh()
        ' Renaming the table away makes the screen's source load fail, which gives the error
        ' message checked below.
        SqlServerStandIn.Execute(catalog, "ALTER TABLE " & table & " RENAME TO Gone")
        Dim closed As Boolean
        Screens.Drive(Of T)(
            Sub(screen)
                ' The OK is queued before the click so that the message box ending the load is
                ' answered.
                Prompts.AnswerNext(DialogResult.OK)
                Screens.ClickAndWait(load(screen))
                ' The screen counts as closed when it is either disposed or no longer visible.
                closed = screen.IsDisposed OrElse Not screen.Visible
            End Sub)
        Assert.Equal({"Error trying to load table - " & table & vbCrLf & "This program will be closed..."}, Prompts.Shown)
        Assert.True(closed)

        ' With the table restored, the load runs far enough to report progress, and that is where
        ' the cancel is made.
        SqlServerStandIn.Execute(catalog, "ALTER TABLE Gone RENAME TO " & table)
        Screens.Drive(Of T)(
            Sub(screen)
                ' The first progress report clicks the progress window's Cancel button through
                ' Invoke, which runs the click on the thread that owns that window.
                AddHandler loader(screen).UpdProgressBar, Sub(title) v_WorkProGressBar.Invoke(Sub() v_WorkProGressBar.m_CmdCancel.PerformClick())
                Prompts.AnswerNext(DialogResult.OK)
                Screens.ClickAndWait(load(screen))
                closed = screen.IsDisposed OrElse Not screen.Visible
            End Sub)
        Assert.Equal({"This operation has been cancelled..." & vbCrLf & "This program will be closed..."}, Prompts.Shown)
        Assert.True(closed)
    End Sub

    <Fact>
    Public Sub AFailedLoadEndsInTheErrorMessageAndACancelledOneInTheCancelMessage()
        ' Billing and UpdBilling both load Billing from Customer, and Billing2 loads Customers
        ' from TeldeTorData. Each call starts again from Fresh.
        FailsThenCancelsTheSourceLoad(Of Billing)("Customer", "Billing", Function(s) s.m_CmdSourceLoad, Function(s) s.LoadDataThreadAD1)
        FailsThenCancelsTheSourceLoad(Of UpdBilling)("Customer", "Billing", Function(s) s.m_CmdSourceLoad, Function(s) s.LoadDataThreadAD1)
        FailsThenCancelsTheSourceLoad(Of Billing2)("TeldeTorData", "Customers", Function(s) s.m_CmdSourceLoad, Function(s) s.LoadDataThreadAD1)
    End Sub

End Class
