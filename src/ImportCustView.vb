Imports System.IO
Imports System.Data.OleDb
Imports System.Globalization.CultureInfo
Partial Public Class ImportCustView
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewCheckBoxColumn25 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn26 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn27 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn133 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Folder the executable was loaded from, set by Billing_Load.
    ''' </summary>
    Private vp_LoadDrive As String
    ''' <summary>
    ''' The first two data sets passed by the last completed load; the third and fourth are not
    ''' kept.
    ''' </summary>
    Private m_DataSetClone1, m_DataSetClone2 As DataSet
    ''' <summary>
    ''' Status string in which character 14 set to "L" marks a load waiting to finish, character 13
    ''' is carried over from the previous value, and character 1 or 5 is "y" depending on which
    ''' table set was requested.
    ''' </summary>
    Private m_DataTablesUpd As String

    ''' <summary>
    ''' These signatures match the loader events so each event's arguments can be queued to the
    ''' form's thread.
    ''' </summary>
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    Private Delegate Sub m_CancelHandler()

    Private Sub Billing_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim cFilePath As String
        Dim lLength As Int16

        ' CodeBase is a URI, so the directory name begins with a six-character prefix such as
        ' file:\; for example "file:\C:\Apps" has length 13, and Mid from 7 for 7 characters
        ' leaves "C:\Apps".
        cFilePath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().GetName().CodeBase)
        lLength = Len(Trim(cFilePath))
        cFilePath = Mid(cFilePath, 7, lLength - 6)
        vp_LoadDrive = Trim(cFilePath)
    End Sub

    Private Sub m_CmdSourceLoad_Click(sender As Object, e As EventArgs) Handles m_CmdSourceLoad.Click

        ' Both Fill calls run on the form's thread, so the form does not respond until they
        ' finish; the third argument counts down 2, 1, 0 as each table loads.
        p_ProGressBar(True, "Loading Source Import Data Table...", 2)
        Me.BillingTableAdapterLive.Fill(Me.EvmeRelCustomerDataSet.Billing)
        p_ProGressBar(False, "Loading Source Import Data Table...", 1)
        Me.ShipToTableAdapterLive.Fill(Me.EvmeRelCustomerDataSet.ShipTo)
        p_ProGressBar(False, "Loading Source Import Data Table...", 0)
        v_WorkProGressBar.Hide()
    End Sub

    Private Sub TrdLoadTables(ByVal cWhatFile As String)
        If cWhatFile = "S" Then
            m_SourceHeader.Text = "0"
            ' For example, if the old value has "T" at character 13, the result is
            ' "y23456789012TL", which m_CompleteHandle will act on and pass to
            ' TrdMergeTables(True).
            m_DataTablesUpd = "y23456789012" + Mid(m_DataTablesUpd, 13, 1) + "L"
            p_ProGressBar(True, "Loading Customer Data...", 2)
            ' The customer and inventory requests differ only in the first, second and sixth
            ' arguments; every other slot is "na".
            LoadDataThreadAD1.WhatThread("CentralExt", "Customers", "na", "na", "na", "na", "na", "na", "na", "na", "na", "na", "Load")
        End If
        If cWhatFile = "I" Then
            m_DataTablesUpd = "1234y6789012" + Mid(m_DataTablesUpd, 13, 1) + "L"
            p_ProGressBar(True, "Loading Customer Data...", 2)
            LoadDataThreadAD1.WhatThread("Inventory", "na", "na", "na", "na", "Billing", "na", "na", "na", "na", "na", "na", "Load")
        End If
    End Sub

    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        ' Results arriving when no load is marked pending are ignored, so only one completion per
        ' TrdLoadTables call reaches TrdMergeTables.
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            m_DataSetClone1 = t_CloneName1
            m_DataSetClone2 = t_CloneName2
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                Call TrdMergeTables(True)
            Else
                Call TrdMergeTables(False)
            End If
        End If
    End Sub

    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        v_WorkProGressBar.Hide()
        ' p_GetOkOnly takes no arguments, so the text and icon must be placed in v_Msg and
        ' v_MsgIcon before it is called.
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub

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

    Private Sub LoadDataThreadAD1_LoadDataSetComplete(ByRef t_CloneName1 As System.Data.DataSet, ByRef t_CloneName2 As System.Data.DataSet, ByRef t_CloneName3 As System.Data.DataSet, ByRef t_CloneName4 As System.Data.DataSet) Handles LoadDataThreadAD1.LoadDataSetComplete
        ' BeginInvoke queues the call and returns at once, so the loader's thread never waits on
        ' the UI; values assigned to the ByRef parameters by the handler do not flow back to the
        ' caller.
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4)
    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThreadAD1.LoadDataSetError
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), t_TableName)
    End Sub

    Private Sub LoadDataThreadAD1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThreadAD1.UpdProgressBar
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), t_Title)
    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetCancel() Handles LoadDataThreadAD1.LoadDataSetCancel
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle))
    End Sub

    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)

        Dim cReadMessage As String

        p_ProGressBar(False, "Finilizing Customer Load...", 0)

        ' Character 1 is "y" only after a customer load ("S") was requested.
        cReadMessage = Mid(m_DataTablesUpd, 1, 1)

        If cReadMessage = "y" Then
        End If
        p_ProGressBar(False, "Completed Process......", 0)
        ' The progress bar is hidden at the end of every merge, whichever branch was taken.
        v_WorkProGressBar.Hide()
    End Sub

End Class
