Partial Public Class UpdBilling
    Inherits System.Windows.Forms.Form

    Private vp_TargetCnt As Integer
    Private m_DataSetClone1 As DataSet
    Private m_DataSetClone2 As DataSet
    ''' <summary>
    ''' Six-character flag string read one character at a time by TrdMergeTables; for example
    ''' "yyynyn" merges test Billing, ShipTo and Discount and live Billing, and skips test
    ''' CreditCard and live ShipTo.
    ''' </summary>
    Private m_DataTablesUpd As String

    ''' <summary>
    ''' Live-side dataset: it receives Billing and ShipTo from m_DataSetClone2.
    ''' </summary>
    Friend WithEvents WelreRioCustomerDataSet As AppendTools.WelreRioCustomerDataSet
    Friend WithEvents BillingBindingSourceLive As System.Windows.Forms.BindingSource
    Friend WithEvents BillingDataGridViewLive As System.Windows.Forms.DataGridView

#Region "Events and Delegates"
    '1. Start the delegates
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    ''' <summary>
    ''' Matches the loader's completion event so the four loaded datasets can be marshalled to the
    ''' UI thread in one call.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet,
                                           ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Private Delegate Sub m_CancelHandler()

    '2. Start the Error handeling
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        ' The error arrives on the UI thread through BeginInvoke, so the progress bar can be
        ' hidden here before the message is shown and the form is closed.
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & Chr(13) & Chr(10) &
                "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub

    '3. Start the ProgressBar Event Trap
    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        p_ProGressBar(False, t_Title, 0)
    End Sub

    'Start Cancel Process
    Private Sub m_CancelHandle()
        ' Follows the same shape as m_ErrorHandle: hide the progress bar, show the message, then
        ' close the form.
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & Chr(13) & Chr(10) & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub

    'Complete handles
    Private Sub LoadDataThreadAD1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) _
        Handles LoadDataThreadAD1.LoadDataSetComplete

        ' The loader raises its events off the UI thread, so each handler in this region posts to
        ' the form with BeginInvoke instead of touching controls directly; BeginInvoke returns
        ' without waiting for the UI thread to run the call.
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4)

    End Sub
    'Error Handles
    Private Sub LoadDataThreadAD1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThreadAD1.LoadDataSetError

        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), t_TableName)

    End Sub
    'Progress bar handles
    Private Sub LoadDataThreadAD1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThreadAD1.UpdProgressBar

        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), t_Title)

    End Sub

    'Start Cancelation Handler
    Private Sub LoadDataThreadAD1_LoadDataSetCancel() Handles LoadDataThreadAD1.LoadDataSetCancel
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle))
    End Sub
#End Region

#Region "Thread"
    ''' <summary>
    ''' Runs in a fixed order: a character at flag position n selects one merge, with positions 1 to
    ''' 4 for test tables and 5 to 6 for live tables. A flag string shorter than six characters
    ''' makes Mid return an empty string, so the later tables are skipped.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        p_ProGressBar(False, "Finilizing Customer Load...", 0)

        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
            Me.CustomerDataSet.Billing.Merge(m_DataSetClone1.Tables("Billing"))
            ' Merge imports the rows into the bound table, so the clone can be emptied afterwards
            ' without losing data from the grid.
            m_DataSetClone1.Tables("Billing").Clear()
            BillingDataGridView.Refresh()
            ' Counts rows through the BindingSource, so the label reflects what the grid shows;
            ' "N0" formats 12345 as "12,345" under a comma-grouping culture.
            m_TotalSourceCnt.Text = BillingBindingSource.Count.ToString("N0")

        End If

        If Mid(m_DataTablesUpd, 2, 1) = "y" Then
            Me.CustomerDataSet.ShipTo.Merge(m_DataSetClone1.Tables("ShipTo"))
            m_DataSetClone1.Tables("ShipTo").Clear()

        End If

        If Mid(m_DataTablesUpd, 3, 1) = "y" Then
            Me.CustomerDataSet.Discount.Merge(m_DataSetClone1.Tables("Discount"))
            m_DataSetClone1.Tables("Discount").Clear()

        End If

        If Mid(m_DataTablesUpd, 4, 1) = "y" Then
            Me.CustomerDataSet.CreditCard.Merge(m_DataSetClone1.Tables("CreditCard"))
            m_DataSetClone1.Tables("CreditCard").Clear()

        End If

        If Mid(m_DataTablesUpd, 5, 1) = "y" Then
            Me.WelreRioCustomerDataSet.Billing.Merge(m_DataSetClone2.Tables("Billing"))
            m_DataSetClone2.Tables("Billing").Clear()
            BillingDataGridViewLive.Refresh()
            m_TargetBefore.Text = BillingBindingSourceLive.Count.ToString("N0")
            ' The live Billing count is kept only when flag 5 is "y"; if it is not, vp_TargetCnt
            ' keeps its earlier value.
            vp_TargetCnt = BillingBindingSourceLive.Count
        End If

        If Mid(m_DataTablesUpd, 6, 1) = "y" Then
            Me.WelreRioCustomerDataSet.ShipTo.Merge(m_DataSetClone2.Tables("ShipTo"))
            m_DataSetClone2.Tables("ShipTo").Clear()

        End If

        p_ProGressBar(False, "Completed Process......", 0)
        ' The progress bar stays hidden after a run, whichever flags were set.
        v_WorkProGressBar.Hide()

    End Sub
#End Region
End Class
