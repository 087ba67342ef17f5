Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Threading
Imports System.IO
Partial Public Class UpdBilling
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn145 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn146 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn16 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn17 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn18 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn147 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn19 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn20 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn21 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn148 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn149 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn150 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn22 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn151 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn152 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn153 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn154 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn155 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn156 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn157 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn158 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn23 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn159 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn24 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn25 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn26 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn27 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn28 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn160 As DataGridViewTextBoxColumn
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    ''' <summary>
    ''' Component that runs the table loads; each load click calls its WhatThread method, and
    ''' m_CompleteHandle receives the loaded DataSets when it finishes.
    ''' </summary>
    Friend WithEvents LoadDataThreadAD1 As LoadDataThreadAD
    Friend WithEvents m_CmdMerge As Button
    Friend WithEvents m_TotalSourceCnt As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents m_TargetBefore As Label
    Friend WithEvents m_TargetAfter As Label
    Friend WithEvents m_NotAdded As Label
    Friend WithEvents Label8 As Label

    Private Sub Billing_Load(sender As Object, e As EventArgs)

    End Sub
    'Change-V530-----------------------------------------------
    Private Sub m_CmdSourceLoad_Click(sender As Object, e As EventArgs) Handles m_CmdSourceLoad.Click
        ' Character 13 ("T") and character 14 ("L") are the flags TrdLoadTables keeps and
        ' m_CompleteHandle later reads to decide how TrdMergeTables is called.
        m_DataTablesUpd = "123456789012TL" 'True/False values for 12 tables
        TrdLoadTables("S")

    End Sub
    '---------------------------------------------------
    Private Sub m_CmdBilling_Click(sender As Object, e As EventArgs) Handles m_CmdTargetLoad.Click
        m_DataTablesUpd = "123456789012TL" 'True/False values for 12 tables
        TrdLoadTables("T")
    End Sub

    ''' <summary>
    ''' Writes the merged target rows back only after a Yes answer from p_GetYesNo, which reports
    ''' its result through v_ans; any other answer leaves the DataSet's pending changes unsaved.
    ''' </summary>
    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click

        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        Call p_GetYesNo()
        If v_ans = "Yes" Then
            Try
                Call p_ProGressBar(True, "Updating Customer Data...", 2)
                ' UpdateAll sends every pending insert, update and delete in
                ' WelreRioCustomerDataSet through the matching table adapters, so the misc fields
                ' edited by the merge are saved here.
                Me.TableAdapterManagerLive.UpdateAll(Me.WelreRioCustomerDataSet)
                Call p_ProGressBar(False, "Updating Customer Data...", 0)
            Catch ex As Exception
                ' A failed save is shown to the user instead of being thrown, and the progress bar
                ' is still hidden on the next line.
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
            v_WorkProGressBar.Hide()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Copies source contact fields into target rows with the same c_custno, in memory only;
    ''' nothing reaches the database until Save All is used.
    ''' </summary>
    Private Sub m_CmdMerge_Click(sender As Object, e As EventArgs) Handles m_CmdMerge.Click
        Dim cMatchCnt As Integer = 0
        Dim cnt As Integer = 0
        cnt = BillingBindingSource.Count
        ' Integer division by "/" yields a Double that is rounded into a Short, e.g. 2500 rows
        ' gives 2.5, which rounds to 2, and 3500 gives 4; this is the step total given to the
        ' progress bar.
        Dim cnt1 As Short = cnt / 1000
        Call p_ProGressBar(True, "Updating Target Datatable...", cnt1)
        Dim cBill_Target As DataTable = WelreRioCustomerDataSet.Billing
        Dim cBill_Source As DataTable = CustomerDataSet.Billing
        Dim cItemFound As Boolean = True
        Dim cBillingtele As String = ""
        Dim cBillingfax As String = ""
        Dim cBillingEmail As String = ""
        Dim cTemp As String = ""
        cnt = 0
        For Each y In cBill_Source.Rows                     'Source rows
            cnt = cnt + 1
            ' The bar is called once per 1000 source rows, matching the per-thousand total
            ' computed above.
            If cnt = 1000 Then
                Call p_ProGressBar(False, "Updating Target Datatable...", 0)
                cnt = 0
            End If
            cItemFound = False
            cBillingtele = ""
            cBillingfax = ""
            cBillingEmail = ""
            cTemp = ""
            ' "ZNULL" in a source field is treated as empty, so it never reaches the target.
            If Trim(y.c_misc1) <> "ZNULL" Then cBillingtele = y.c_misc1
            If Trim(y.c_misc2) <> "ZNULL" Then cBillingfax = y.c_misc2
            If Trim(y.c_misc3) <> "ZNULL" Then cBillingEmail = y.c_misc3
            cTemp = Trim(cBillingtele) + " " + Trim(cBillingfax) + " " + Trim(cBillingEmail)
            ' When all three fields are blank, the row skips the target search because cItemFound
            ' stays False.
            If Trim(cTemp) = "" Then GoTo L10
            ' The joined text is padded with 150 spaces so every 50-character Mid slice below has
            ' text to read.
            cTemp = cTemp + Space(50)
            cTemp = cTemp + Space(50)
            cTemp = cTemp + Space(50)
            cBillingtele = Mid(cTemp, 1, 50)
            cBillingfax = Mid(cTemp, 51, 50)
            cBillingEmail = Mid(cTemp, 101, 50)
            cItemFound = True
L10:
            If cItemFound = True Then
                ' Linear scan of every target row for each source row. Only the first target with
                ' a matching c_custno is changed, and cMatchCnt counts source rows that found one.
                For Each x In cBill_Target.Rows
                    If x.c_custno = y.c_custno Then
                        ' Blank slices leave the target's existing value in place, so only
                        ' non-blank pieces overwrite c_misc1, c_misc2 or c_misc3.
                        If Trim(cBillingtele) <> "" Then x.c_misc1 = cBillingtele
                        If Trim(cBillingfax) <> "" Then x.c_misc2 = cBillingfax
                        If Trim(cBillingEmail) <> "" Then x.c_misc3 = cBillingEmail
                        cMatchCnt = cMatchCnt + 1
                        Exit For
                    End If
                Next
            End If
        Next
        Call p_ProGressBar(False, "Updating Target Datatable...", 0)
        m_TargetBefore.Text = BillingBindingSource.Count.ToString("N0")
        m_TargetAfter.Text = cMatchCnt.ToString("N0")
        ' The target count is kept in vp_TargetCnt for the result label below.
        vp_TargetCnt = BillingBindingSource.Count
        m_NotAdded.Text = (cMatchCnt - vp_TargetCnt).ToString("N0")
        v_WorkProGressBar.Hide()
    End Sub
    '---MVT--------
    '--------------------------------------------------
    Private Sub TrdLoadTables(ByVal cWhatFile As String)
        ' The source reload empties CustomerDataSet.Billing first, so rows from an earlier load
        ' are not kept alongside the new ones.
        If cWhatFile = "S" Then                      'Load Source File
            m_TotalSourceCnt.Text = "0"
            Me.CustomerDataSet.Billing.Clear()
            ' Slot 1 becomes "y" while the other slots keep their digits. Character 13 is carried
            ' over from the previous value, and character 14 is set back to "L".
            m_DataTablesUpd = "y23456789012" + Mid(m_DataTablesUpd, 13, 1) + "L"
            Call p_ProGressBar(True, "Loading Customer Data...", 2)
            ' WhatThread takes table names by position with "na" for unused slots; the source load
            ' puts "Billing" in the second slot.
            LoadDataThreadAD1.WhatThread("Customer", "Billing", "na", "na", "na", "na", "na", "na", "na", "na", "na", "na", "Load")
        End If
        If cWhatFile = "T" Then                      'Load Target File
            Me.WelreRioCustomerDataSet.Billing.Clear()
            ' The target load marks slot 5 instead of slot 1, keeping character 13 and resetting
            ' character 14 to "L".
            m_DataTablesUpd = "1234y6789012" + Mid(m_DataTablesUpd, 13, 1) + "L"
            Call p_ProGressBar(True, "Loading Customer Data...", 2)
            ' Here "Billing" goes in the sixth slot, so the load thread fills the target DataSet
            ' rather than the source.
            LoadDataThreadAD1.WhatThread("Customer", "na", "na", "na", "na", "Billing", "na", "na", "na", "na", "na", "na", "Load")
        End If

    End Sub
    ''' <summary>
    ''' Runs when the load thread finishes. When character 14 is "L", it stores the first two
    ''' returned DataSets and calls TrdMergeTables. Both load buttons leave character 13 as "T", so
    ''' loads started from them pass True.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As System.Data.DataSet, ByRef t_CloneName2 As System.Data.DataSet, ByRef t_CloneName3 As System.Data.DataSet, ByRef t_CloneName4 As System.Data.DataSet)
        'Thread finished loading datatables    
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


End Class
