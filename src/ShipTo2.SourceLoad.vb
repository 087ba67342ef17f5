Partial Public Class ShipTo2
    Inherits System.Windows.Forms.Form

    Private Sub Billing_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CustomerDataSetClone = WelreRioCustomerDataSet.Clone
        CustomerDataSetClone.Clear()
        ' The run count shown to the user starts at zero.
        m_RunCnt.Text = "0"
    End Sub

    ''' <summary>
    ''' The two load handlers differ only in the letter passed to TrdLoadTables: "S" from the source
    ''' button, "T" from the target button.
    ''' </summary>
    Private Sub m_CmdSourceLoad_Click(sender As Object, e As EventArgs) Handles m_CmdSourceLoad.Click

        m_DataTablesUpd = "123456789012TL"
        TrdLoadTables("S")

    End Sub

    Private Sub m_CmdBilling_Click(sender As Object, e As EventArgs) Handles m_CmdTargetLoad.Click

        m_DataTablesUpd = "123456789012TL"
        TrdLoadTables("T")

    End Sub

    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click

        ' The prompt text and icon go through shared fields, and p_GetYesNo leaves the user's
        ' reply in v_ans; any reply other than "Yes" skips the save.
        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()
        If v_ans = "Yes" Then

            Try

                p_ProGressBar(True, "Updating Customer Data...", 2)

                ' UpdateAll sends every pending insert, update and delete in
                ' WelreRioCustomerDataSet through the live adapters; unchanged rows are not sent.
                TableAdapterManagerLive.UpdateAll(WelreRioCustomerDataSet)

                p_ProGressBar(False, "Updating Customer Data...", 0)

            Catch ex As Exception
                ' When UpdateAll throws, the progress call above is skipped and only the error
                ' text is shown.
                MsgBox(ex.Message, vbCritical)

            End Try

            ' This sits outside the Try so the progress bar closes even when the closing
            ' p_ProGressBar call was never reached.
            v_WorkProGressBar.Hide()

        End If

    End Sub

End Class
