Partial Public Class ImportExCel
    Inherits System.Windows.Forms.Form

   ''' <summary>
   ''' Any failure to release is swallowed. Setting obj to Nothing clears only this ByVal copy, not
   ''' the caller's variable. GC.Collect runs in Finally whether or not the release succeeded.
   ''' </summary>
   Private Sub releaseObject(ByVal obj As Object)
      Try
         System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
         obj = Nothing
      Catch ex As Exception
         obj = Nothing
      Finally
         GC.Collect()
      End Try
   End Sub

    Private Sub m_CmdBilling_Click(sender As System.Object, e As System.EventArgs)
       m_DataTablesUpd = "123456789012TL"
       TrdLoadTables("T")
   End Sub

   ''' <summary>
   ''' The answer arrives in v_ans after p_GetYesNo runs with the v_Msg and v_MsgIcon values set
   ''' here, so only "Yes" saves.
   ''' </summary>
   Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click
      v_Msg = v_SaveMessage
      v_MsgIcon = 3
      p_GetYesNo()

      If v_ans = "Yes" Then
         Try
            p_ProGressBar(True, "Updating Source Import Data Table...", 2)
            TableAdapterManagerTaldaren.UpdateAll(Me.TaldarenInventoryDataSet)
            p_ProGressBar(False, "Updating Source Import Data Table...", 0)
         Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
         End Try
         v_WorkProGressBar.Hide()
      End If
   End Sub

   Private Sub m_CmdUpdateInvt_Click(sender As System.Object, e As System.EventArgs) Handles m_CmdUpdateInvt.Click
      ' Only Checked selects multi-warehouse; Unchecked and Indeterminate both run UpdSingleWH.
      If m_CheckBoxMultiWarehouce.CheckState = CheckState.Checked Then
          UpdMuiltiWH()
      Else
          UpdSingleWH()
      End If
  End Sub

End Class
