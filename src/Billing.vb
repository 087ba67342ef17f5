Partial Public Class Billing
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn145 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn146 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn16 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn17 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn18 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn147 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn19 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn20 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn21 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn148 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn149 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn150 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn22 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn151 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn152 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn153 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn154 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn155 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn156 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn157 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn158 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn23 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn159 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn24 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn25 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn26 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn27 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn28 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn160 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LoadDataThreadAD1 As AppendTools.LoadDataThreadAD
    Friend WithEvents m_CmdMerge As System.Windows.Forms.Button
    Friend WithEvents m_TotalSourceCnt As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents m_TargetBefore As System.Windows.Forms.Label
    Friend WithEvents m_TargetAfter As System.Windows.Forms.Label
    Friend WithEvents m_NotAdded As System.Windows.Forms.Label
    Friend WithEvents m_CmdMergeSource As System.Windows.Forms.Button
    Friend WithEvents m_CmdSaveSource As System.Windows.Forms.Button
    Friend WithEvents Label8 As Label
    Friend WithEvents m_CmdEmpty As System.Windows.Forms.Button

    Private Sub Billing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Reloads the source Billing table. The string assigned next supplies the 13th character that
    ''' TrdLoadTables carries into its rebuilt m_DataTablesUpd.
    ''' </summary>
    Private Sub m_CmdSourceLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_CmdSourceLoad.Click

        m_DataTablesUpd = "123456789012TL"

        TrdLoadTables("S")

    End Sub

    ''' <summary>
    ''' Although named after Billing, this handler answers m_CmdTargetLoad and reloads the live
    ''' (WelreRioCustomerDataSet) Billing table through the "T" branch of TrdLoadTables.
    ''' </summary>
    Private Sub m_CmdBilling_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_CmdTargetLoad.Click

        m_DataTablesUpd = "123456789012TL"

        TrdLoadTables("T")

    End Sub

    ''' <summary>
    ''' Writes every pending insert, update and delete in WelreRioCustomerDataSet to the live store,
    ''' but only after the user answers Yes. p_GetYesNo is prepared through v_Msg and v_MsgIcon, and
    ''' its answer is read back from v_ans.
    ''' </summary>
    Private Sub CmdSaveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click

        v_Msg = v_SaveMessage
        v_MsgIcon = 3

        p_GetYesNo()

        If v_ans = "Yes" Then
            Try
                p_ProGressBar(True, "Updating Customer Data...", 2)
                ' UpdateAll sends all changed rows of the dataset, so rows added by either merge
                ' button or loaded edits go out together in this one call.
                Me.TableAdapterManagerLive.UpdateAll(Me.WelreRioCustomerDataSet)

                p_ProGressBar(False, "Updating Customer Data...", 0)
            Catch ex As Exception
                ' When the update fails, the error is shown and the second p_ProGressBar call is
                ' skipped, but the Hide below still runs because it sits outside the Try.
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
            v_WorkProGressBar.Hide()
        End If

    End Sub

    ''' <summary>
    ''' Appends a copy of every source Billing row to the live Billing table in memory only. Nothing
    ''' reaches the live store until CmdSaveAll_Click, and the added-row count is shown afterwards.
    ''' </summary>
    Private Sub m_CmdMerge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_CmdMerge.Click

        Dim rows As Integer

        p_ProGressBar(True, "Updating Target Datatable...", 2)


        Dim targetTable As System.Data.DataTable
        Dim sourceTable As System.Data.DataTable
        Dim rowBuffer As System.Data.DataRow

        targetTable = Me.WelreRioCustomerDataSet.Billing    'BillingDataTableLive
        sourceTable = Me.CustomerDataSet.Billing
        ' One blank row is created up front and a fresh one after each Add, because a DataRow can
        ' be added to a table only once.
        rowBuffer = targetTable.NewRow()

        Dim noc As Int16

        ' The column count comes from the source table and values are copied by position. The
        ' target must have at least that many columns, in the same order, or the indexer throws.
        noc = Me.CustomerDataSet.Billing.Columns.Count

        For Each row In sourceTable.Rows


            For j As Int16 = 0 To noc - 1
                rowBuffer(j) = row(j)
            Next

            ' If the target table has a primary key and a copied row repeats an existing key, Add
            ' throws. The loop then stops with the earlier rows already added.
            targetTable.Rows.Add(rowBuffer)
            rowBuffer = targetTable.NewRow()

        Next

        p_ProGressBar(False, "Updating Target Datatable...", 0)

        m_TargetAfter.Text = BillingBindingSourceLive.Count.ToString("N0")
        rows = 0
        rows = BillingBindingSourceLive.Count

        ' The difference is the count after the merge minus vp_TargetCnt. With 1,200 before and
        ' 1,500 after, the label shows 300.
        m_NotAdded.Text = (rows - vp_TargetCnt).ToString("N0")

        v_WorkProGressBar.Hide()

    End Sub

    Private Sub m_CmdSaveSource_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_CmdSaveSource.Click

        v_Msg = v_SaveMessage
        v_MsgIcon = 3

        p_GetYesNo()

        If v_ans = "Yes" Then
            Try
                p_ProGressBar(True, "Updating Source Customer Data...", 2)
                Me.TableAdapterManager.UpdateAll(Me.CustomerDataSet)

                p_ProGressBar(False, "Updating Source Data...", 0)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
            v_WorkProGressBar.Hide()
        End If

    End Sub

    ''' <summary>
    ''' Copies the rows in the reverse direction, appending every live Billing row to the source
    ''' Billing table in memory. m_CmdSaveSource_Click is what writes them to the source store.
    ''' </summary>
    Private Sub m_CmdMergeSource_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_CmdMergeSource.Click

        p_ProGressBar(True, "Updating Source Datatable...", 2)


        Dim targetTable As System.Data.DataTable
        Dim sourceTable As System.Data.DataTable
        Dim rowBuffer As System.Data.DataRow

        targetTable = Me.WelreRioCustomerDataSet.Billing    'BillingDataTableLive
        sourceTable = Me.CustomerDataSet.Billing
        rowBuffer = sourceTable.NewRow()

        Dim noc As Int16

        ' Here too the width comes from the source table, so only the live table's first noc
        ' columns are copied into each new source row.
        noc = Me.CustomerDataSet.Billing.Columns.Count

        For Each row In targetTable.Rows

            For j As Int16 = 0 To noc - 1
                rowBuffer(j) = row(j)
            Next

            sourceTable.Rows.Add(rowBuffer)
            rowBuffer = sourceTable.NewRow()

        Next

        p_ProGressBar(False, "Updating Source Datatable...", 0)

        m_TotalSourceCnt.Text = BillingBindingSource.Count.ToString("N0")

        v_WorkProGressBar.Hide()

    End Sub

    ''' <summary>
    ''' Marks every source Billing row for deletion. The rows disappear from the grid now and are
    ''' deleted from the store only when m_CmdSaveSource_Click runs UpdateAll.
    ''' </summary>
    Private Sub m_CmdEmpty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_CmdEmpty.Click

        p_ProGressBar(True, "Deleting Source Datatable...", 2)


        Dim sourceTable As System.Data.DataTable

        sourceTable = Me.CustomerDataSet.Billing

        ' Select() returns an array snapshot, so calling Delete during the loop does not alter the
        ' collection being enumerated. Rows still in the Added state are removed outright rather
        ' than marked.
        For Each row As System.Data.DataRow In sourceTable.Select()
            row.Delete()
        Next

        p_ProGressBar(False, "Deleting Source Datatable...", 0)

        ' The binding source's default view omits rows in the Deleted state, so this count drops
        ' to reflect the emptied table.
        m_TotalSourceCnt.Text = BillingBindingSource.Count.ToString("N0")

        v_WorkProGressBar.Hide()

    End Sub


    ''' <summary>
    ''' Clears and reloads one Billing table: "S" selects the source dataset and "T" the live
    ''' dataset. Any other value does nothing. The actual fill is handed to
    ''' LoadDataThreadAD1.WhatThread.
    ''' </summary>
    Private Sub TrdLoadTables(ByVal cWhatFile As String)

        If cWhatFile = "S" Then

            m_TotalSourceCnt.Text = "0"

            ' Clear discards the table's rows together with any unsaved changes, so merged or
            ' emptied rows not yet saved are lost on reload.
            Me.CustomerDataSet.Billing.Clear()

            ' Rebuilds the flag string around its existing 13th character and ends it with "L".
            ' Starting from "123456789012TL", the result is "y23456789012TL".
            m_DataTablesUpd = "y23456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"

            p_ProGressBar(True, "Loading Customer Data...", 2)

            ' The source load passes "Billing" in the second argument slot. The target branch
            ' below passes it in the sixth slot instead.
            LoadDataThreadAD1.WhatThread("Customer", "Billing", "na", "na", "na", "na",
                                       "na", "na", "na", "na", "na", "na",
                                       "Load")

        End If

        If cWhatFile = "T" Then

            ' Unlike the source branch, this one leaves the count labels unchanged before
            ' reloading.
            Me.WelreRioCustomerDataSet.Billing.Clear()

            ' Same rebuild as the source branch, but the replacement character goes in the fifth
            ' position: "123456789012TL" becomes "1234y6789012TL".
            m_DataTablesUpd = "1234y6789012" & Mid(m_DataTablesUpd, 13, 1) & "L"

            p_ProGressBar(True, "Loading Customer Data...", 2)

            LoadDataThreadAD1.WhatThread("Customer", "na", "na", "na", "na", "Billing", "na",
                                       "na", "na", "na", "na", "na",
                                       "Load")

        End If


    End Sub


End Class
