Option Strict On
Option Explicit On

''' <summary>
''' Each button handler below follows one pattern: call p_SysMemoryTest, then open its screen as a
''' modal dialog only when v_IsMemoryOverLimit is False; when it is True the click ends with nothing
''' shown.
''' </summary>
Public Class MainMenu

    ' Main Menu Form Load
    Private Sub MainMenu_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Enable Warehouse Locations: (Set to True)
        ' #Edit
        v_cWareHouseOpt(10) = True ' Enable Warehouse Location TALDAREN, Set to True
        ' #Edit

        ' Get Program File Version
        v_ProductVersion = Trim(My.Application.Info.Version.Major.ToString) + "." + Trim(My.Application.Info.Version.Minor.ToString) + "." + Trim(My.Application.Info.Version.Build.ToString) + "." + Trim(My.Application.Info.Version.Revision.ToString)

        ' Add Version Text to MainInfo label
        MainInfo.Text = "AppendTools" + vbCrLf + "______________________________________________" + vbCrLf + "Product Version: " + Trim(v_ProductVersion) + "   Build: " + Trim(My.Application.Info.Trademark.ToString) + vbCrLf + Trim(My.Application.Info.Copyright.ToString) + " - " + Trim(My.Application.Info.CompanyName.ToString) + " - All rights reserved."

        ' Set Thread Check Loading Declarations To False
        v_cThreadRunning(1) = False
        ' Only slots 1 to 4 of v_cThreadRunning are cleared; resetting them at load means none
        ' starts out marked as running before the first screen opens.
        v_cThreadRunning(2) = False
        v_cThreadRunning(3) = False
        v_cThreadRunning(4) = False

        'Saving Changes Messages
        v_SaveMessage = "This action will update all changed records back to live database store.." & vbCr & "Are you sure? Save All Changes..."
        ' The exit and refresh prompts share their first sentence and differ only in the closing
        ' question, so a wording change should be made to both.
        v_ExitMessage = "Changes made during this session have NOT been updated back to live database store.." & vbCr & "Are you sure? Exit without saving changes..."
        v_RefreshMessage = "Changes made during this session have NOT been updated back to live database store.." & vbCr & "Are you sure? Refresh without saving changes..."
        ' vbCr puts each closing question on a line of its own when the message is displayed.
        v_DataGridMessage = "DataGridView Error - An Invalid Character has been entered that does not match the Cell Format.." & vbCr & "Please re-enter value making sure to match format..."

        ' All messages are assigned here in the load handler, which runs before any button can be
        ' clicked, so they are already set when a screen opens.
        v_ThreadRunMessage = "LoadDataThread Error - It's not recommended to load more than one program at a time.. If this error continues, you may need to exit WelreRio 2012 and startup again.." & vbCr & "This program may be closed depending on process..."

        ' Test Memory Limitations @ Startup
        p_SysMemoryTest()

        ' Check For Memory Warning Limit
        If v_IsMemoryOverLimit = True Then
        End If

    End Sub

    ''' <summary>
    ''' The memory test runs again on every click, so the choice reflects usage at that moment; it
    ''' must stay before the If, which reads v_IsMemoryOverLimit straight after it.
    ''' </summary>
    Private Sub m_CmdBilling_Click(sender As Object, e As EventArgs) Handles m_CmdBilling.Click
        ' Test Memory Limitations
        p_SysMemoryTest()

        ' Check For Memory Warning Limit
        If v_IsMemoryOverLimit = True Then
        Else
            ' Using disposes the form once ShowDialog returns, so every click builds a new
            ' instance.
            Using form2 As New Billing()
                form2.TopLevel = True
                ' ShowDialog returns only when the screen closes, so the menu waits and no second
                ' screen can be opened from it meanwhile.
                form2.ShowDialog()
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Same gate as the billing button; only the screen that opens differs.
    ''' </summary>
    Private Sub m_CmdSrvAcct_Click(sender As Object, e As EventArgs) Handles m_CmdSrvAcct.Click
        ' Test Memory Limitations
        p_SysMemoryTest()

        ' Check For Memory Warning Limit
        If v_IsMemoryOverLimit = True Then
        Else
            Using form2 As New Service()
                form2.TopLevel = True
                form2.ShowDialog()
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Same gate again; an over-limit result leaves the menu as it was.
    ''' </summary>
    Private Sub CmdUpdBilling_Click(sender As Object, e As EventArgs) Handles CmdUpdBilling.Click
        ' Test Memory Limitations
        p_SysMemoryTest()

        ' Check For Memory Warning Limit
        If v_IsMemoryOverLimit = True Then
        Else
            Using form2 As New UpdBilling()
                form2.TopLevel = True
                form2.ShowDialog()
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Same memory gate; this second Billing button opens Billing2 rather than Billing.
    ''' </summary>
    Private Sub m_CmdBillingExt_Click(sender As Object, e As EventArgs) Handles m_CmdBillingExt.Click
        ' Test Memory Limitations
        p_SysMemoryTest()

        ' Check For Memory Warning Limit
        If v_IsMemoryOverLimit = True Then
        Else
            Using form2 As New Billing2()
                form2.TopLevel = True
                form2.ShowDialog()
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Same memory gate; this second Service button opens ShipTo2 rather than Service.
    ''' </summary>
    Private Sub m_CmdServiceExt_Click(sender As Object, e As EventArgs) Handles m_CmdServiceExt.Click
        ' Test Memory Limitations
        p_SysMemoryTest()

        ' Check For Memory Warning Limit
        If v_IsMemoryOverLimit = True Then
        Else
            Using form2 As New ShipTo2()
                form2.TopLevel = True
                form2.ShowDialog()
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Same gate; the handler returns only after the dialog closes, so memory is next checked on
    ''' the following click.
    ''' </summary>
    Private Sub m_CmdInvtUpdTALDAREN_Click(sender As Object, e As EventArgs) Handles m_CmdInvtUpdTALDAREN.Click
        ' Test Memory Limitations
        p_SysMemoryTest()

        ' Check For Memory Warning Limit
        If v_IsMemoryOverLimit = True Then
        Else
            Using form2 As New TaldarenInvtUpd()
                form2.TopLevel = True
                form2.ShowDialog()
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Same gate; on an over-limit result nothing opens and no message appears from this handler.
    ''' </summary>
    Private Sub m_CmdImportData_Click(sender As Object, e As EventArgs) Handles m_CmdImportData.Click
        ' Test Memory Limitations
        p_SysMemoryTest()

        ' Check For Memory Warning Limit
        If v_IsMemoryOverLimit = True Then
        Else
            Using form2 As New ImportExCel()
                form2.TopLevel = True
                form2.ShowDialog()
            End Using
        End If
    End Sub

    Private Sub m_CmdSalesCall_Click(sender As Object, e As EventArgs) Handles m_CmdSalesCall.Click
        ' Test Memory Limitations
        p_SysMemoryTest()

        ' Check For Memory Warning Limit
        If v_IsMemoryOverLimit = True Then
        Else
            Using form2 As New ImportSalesCall()
                form2.TopLevel = True
                form2.ShowDialog()
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Same memory gate; as in every handler, a new ImportCust is created and disposed on each
    ''' click.
    ''' </summary>
    Private Sub m_CmdImportDataCust_Click(sender As Object, e As EventArgs) Handles m_CmdImportDataCust.Click
        ' Test Memory Limitations
        p_SysMemoryTest()

        ' Check For Memory Warning Limit
        If v_IsMemoryOverLimit = True Then
        Else
            Using form2 As New ImportCust()
                form2.TopLevel = True
                form2.ShowDialog()
            End Using
        End If
    End Sub

End Class
