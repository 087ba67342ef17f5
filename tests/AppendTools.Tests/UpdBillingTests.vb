''' <summary>
''' The Update Billing screen: Misc 1-3 of the source (Customer) rows copied onto the live
''' (WelreRioCustomer) rows of the same customer number and saved.
''' </summary>
<Collection("SqlServerStandIn")>
Public Class UpdBillingTests

    <Fact>
    Public Sub LoadsBothCopiesMiscOntoTheLiveRowOfTheSameCustomerAndSavesIt()
        SqlServerStandIn.Fresh()
        Dim billing = "INSERT INTO Billing (c_custno, c_misc1, c_misc2, c_misc3) VALUES (@p0, @p1, @p2, @p3)"
        ' Only 000121 exists in both the source (Customer) and the live (WelreRioCustomer)
        ' Billing; 000122 is source-only and 000123 is live-only.
        SqlServerStandIn.Execute("Customer", billing, "000121", "Tel 555-1234", "ZNULL", "a@b.com")
        SqlServerStandIn.Execute("Customer", billing, "000122", "Tel 555-9999", "ZNULL", "ZNULL")
        SqlServerStandIn.Execute("WelreRioCustomer", billing, "000121", "ZNULL", "keep", "ZNULL")
        SqlServerStandIn.Execute("WelreRioCustomer", billing, "000123", "ZNULL", "ZNULL", "ZNULL")
        Screens.Drive(Of UpdBilling)(
            Sub(screen)
                Screens.ClickAndWait(screen.m_CmdSourceLoad)
                Screens.ClickAndWait(screen.m_CmdTargetLoad)
                Assert.Equal({"000121", "000122"}, screen.CustomerDataSet.Billing.Select(Function(r) r.c_custno))
                Assert.Equal({"000121", "000123"}, screen.WelreRioCustomerDataSet.Billing.Select(Function(r) r.c_custno))
                Assert.Equal({"2", "2"}, {screen.m_TotalSourceCnt.Text, screen.m_TargetBefore.Text})
                Screens.ClickAndWait(screen.m_CmdMerge)
                ' One live row is expected to change: 000121, the one number the two sides share.
                Assert.Equal("1", screen.m_TargetAfter.Text)
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.CmdSaveAll)
                ' Only the save confirmation is shown, with no error after it.
                Assert.Single(Prompts.Shown)
            End Sub)
        ' Source Misc 1 and Misc 3 are expected joined by two spaces into live Misc 1. Live Misc 2
        ' keeps "keep" where the source has ZNULL. 000123 is untouched, and 000122 is not added.
        Assert.Equal({"000121|Tel 555-1234  a@b.com|keep|ZNULL", "000123|ZNULL|ZNULL|ZNULL"},
                     BillingTests.Rows("WelreRioCustomer", "SELECT c_custno, c_misc1, c_misc2, c_misc3 FROM Billing ORDER BY c_custno"))
    End Sub

End Class
