Option Explicit On

Imports System.Data
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop


Partial Public Class Billing
    Inherits System.Windows.Forms.Form

    Friend WithEvents CustomerDataSet As AppendTools.CustomerDataSet
    Friend WithEvents BillingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BillingDataGridView As System.Windows.Forms.DataGridView

    Private vp_TargetCnt As Integer

    Private m_DataSetClone1 As DataSet
    Private m_DataSetClone2 As DataSet
    ''' <summary>
    ''' m_DataTablesUpd is a positional flag string read with Mid, which counts from 1. Characters 1
    ''' to 6 pick the tables to merge when each is "y". Character 13 set to "T" passes True to
    ''' TrdMergeTables. Character 14 must be "L" for a completion to be processed at all.
    ''' </summary>
    Private m_DataTablesUpd As String

    ''' <summary>
    ''' This runs on the UI thread. Unless character 14 of the flags is "L", the completion is
    ''' ignored. Otherwise it keeps the first two datasets and merges; the third and fourth datasets
    ''' are not stored.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)


        If Not Mid(m_DataTablesUpd, 14, 1) = "L" Then

        Else
            m_DataSetClone1 = t_CloneName1
            m_DataSetClone2 = t_CloneName2

            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                TrdMergeTables(True)

            Else
                TrdMergeTables(False)
            End If


        End If


    End Sub

    ''' <summary>
    ''' This runs on the UI thread. It hides the progress bar, shows an OK-only message naming the
    ''' trimmed table, then closes the form.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub

    ''' <summary>
    ''' This only retitles the shared progress bar, always with False and 0 as the other arguments.
    ''' </summary>
    Private Sub m_ProgressBarHandle(ByVal t_Title As String)

        p_ProGressBar(False, t_Title, 0)

    End Sub
    Private Sub m_CancelHandle()

        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()

    End Sub
    ''' <summary>
    ''' These delegate signatures match the handlers so BeginInvoke can call them. The object array
    ''' passed with each one must list the arguments in the same order and number.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    Private Delegate Sub m_CancelHandler()

    ''' <summary>
    ''' The loader's events arrive off the UI thread. Each handler only queues its work on the
    ''' form's thread with BeginInvoke and returns without waiting. Because the arguments are boxed
    ''' into an array, ByRef changes made by the target never reach the event raiser.
    ''' </summary>
    Private Sub LoadDataThreadAD1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThreadAD1.LoadDataSetComplete

        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), New Object() {t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4})

    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThreadAD1.LoadDataSetError

        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), New Object() {t_TableName})


    End Sub
    Private Sub LoadDataThreadAD1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThreadAD1.UpdProgressBar

        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), New Object() {t_Title})

    End Sub


    ''' <summary>
    ''' The array is empty because m_CancelHandler takes no parameters.
    ''' </summary>
    Private Sub LoadDataThreadAD1_LoadDataSetCancel() Handles LoadDataThreadAD1.LoadDataSetCancel

        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle), New Object() {})

    End Sub
    ''' <summary>
    ''' Each flagged table is merged from its holding dataset into the bound dataset, then the
    ''' holding table is cleared so its rows are not kept twice. Clone 1 feeds CustomerDataSet and
    ''' clone 2 feeds WelreRioCustomerDataSet.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)

        p_ProGressBar(False, "Finilizing Customer Load...", 0)

        If Mid(m_DataTablesUpd, 1, 1) = "y" Then

            CustomerDataSet.Billing.Merge(m_DataSetClone1.Tables.Item("Billing"))
            m_DataSetClone1.Tables("Billing").Clear()
            BillingDataGridView.Refresh()
            ' The count comes from the binding source after the merge and is formatted with
            ' separators, so 12345 rows shows as "12,345".
            m_TotalSourceCnt.Text = BillingBindingSource.Count().ToString("N0")

        End If

        If Mid(m_DataTablesUpd, 2, 1) = "y" Then
            CustomerDataSet.ShipTo.Merge(m_DataSetClone1.Tables.Item("ShipTo"))
            m_DataSetClone1.Tables("ShipTo").Clear()
        End If

        If Mid(m_DataTablesUpd, 3, 1) = "y" Then
            CustomerDataSet.Discount.Merge(m_DataSetClone1.Tables.Item("Discount"))
            m_DataSetClone1.Tables("Discount").Clear()
        End If

        If Mid(m_DataTablesUpd, 4, 1) = "y" Then
            CustomerDataSet.CreditCard.Merge(m_DataSetClone1.Tables.Item("CreditCard"))
            m_DataSetClone1.Tables("CreditCard").Clear()
        End If

        If Mid(m_DataTablesUpd, 5, 1) = "y" Then


            WelreRioCustomerDataSet.Billing.Merge(m_DataSetClone2.Tables.Item("Billing"))
            m_DataSetClone2.Tables("Billing").Clear()
            BillingDataGridViewLive.Refresh()
            ' The live Billing count is shown the same way and also kept as an integer in
            ' vp_TargetCnt.
            m_TargetBefore.Text = BillingBindingSourceLive.Count().ToString("N0")
            vp_TargetCnt = BillingBindingSourceLive.Count()

        End If

        If Mid(m_DataTablesUpd, 6, 1) = "y" Then
            WelreRioCustomerDataSet.ShipTo.Merge(m_DataSetClone2.Tables.Item("ShipTo"))
            m_DataSetClone2.Tables("ShipTo").Clear()
        End If

        ' The final progress message is shown and then the bar is hidden, even when no flag was
        ' "y".
        p_ProGressBar(False, "Completed Process......", 0)

        v_WorkProGressBar.Hide()

    End Sub

End Class
