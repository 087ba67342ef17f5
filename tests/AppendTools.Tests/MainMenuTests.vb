''' <summary>
''' The program's real start: My.Application runs with MainMenu as its main form, whose buttons
''' open each screen once the memory test lets them.
''' </summary>
<Collection("SqlServerStandIn")>
Public Class MainMenuTests

    <Fact>
    Public Sub StartsWithTheMenuWhoseButtonsOpenEachScreen()
        SqlServerStandIn.Fresh()
        ' Button names in click order. m_CmdBilling appears twice because its first click happens
        ' with the memory limit at 0 and opens nothing, so ten clicks yield nine screens.
        Dim buttons As New Queue(Of String)({"m_CmdBilling", "m_CmdBilling", "CmdUpdBilling", "m_CmdSrvAcct", "m_CmdBillingExt", "m_CmdServiceExt", "m_CmdImportData", "m_CmdImportDataCust", "m_CmdSalesCall", "m_CmdInvtUpdTALDAREN"})
        Dim opened As New List(Of String)
        Dim menuText As String = Nothing
        ' The global limit is changed during the run, so the original is restored in Finally.
        Dim t_Limit = v_MemUsagePrecentLimit
        ' A Windows Forms timer ticks on the thread running the application's message loop, so the
        ' handler can reach its open forms.
        Dim clicker As New Timer With {.Interval = 50}
        AddHandler clicker.Tick,
            Sub()
                Dim menu = Application.OpenForms("MainMenu")
                If menu Is Nothing Then Return
                ' A modal form other than the menu is the screen the last click opened. It is
                ' recorded by type name and closed before the next button is clicked.
                Dim screen = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f IsNot menu AndAlso f.Modal)
                If screen IsNot Nothing Then
                    opened.Add(screen.GetType().Name)
                    screen.Close()
                ElseIf buttons.Count > 0 Then
                    ' The first click comes with the memory limit at 0, so nothing may open.
                    v_MemUsagePrecentLimit = If(buttons.Count = 10, 0, 100)
                    ' The menu's info text is captured on each click, and the last capture is
                    ' checked after the run.
                    menuText = menu.Controls.Find("MainInfo", True)(0).Text
                    Dim button = CType(menu.Controls.Find(buttons.Dequeue(), True)(0), Button)
                    ' BeginInvoke runs the click after this tick returns, so the screen's modal
                    ' loop does not start inside the timer handler.
                    menu.BeginInvoke(New MethodInvoker(AddressOf button.PerformClick))
                Else
                    clicker.Stop()
                    ' Closing the main form ends the application, which lets Main below return.
                    menu.Close()
                End If
            End Sub
        clicker.Start()
        Try
            ' Runs the program's real startup, which blocks here until the menu is closed.
            Global.AppendTools.My.MyApplication.Main(New String() {})
        Finally
            clicker.Dispose()
            v_MemUsagePrecentLimit = t_Limit
        End Try
        Assert.Contains("Product Version: 1.0.0.0", menuText)
        Assert.Equal({"Billing", "UpdBilling", "Service", "Billing2", "ShipTo2", "ImportExCel", "ImportCust", "ImportSalesCall", "TaldarenInvtUpd"}, opened)
    End Sub

End Class
