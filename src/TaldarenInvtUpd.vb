''' <summary>
''' Taldaren's Inventory table in a grid with a navigator: Load fills it, Save Data writes the
''' changes back through TableAdapterManagerTaldaren after the Yes/No save prompt.
''' </summary>
Public Class TaldarenInvtUpd

    ''' <summary>
    ''' Fill reloads the Inventory table of TaldarenInventoryDataSet from the database, which the
    ''' grid's binding then shows.
    ''' </summary>
    Private Sub m_CmdSourceLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_CmdSourceLoad.Click
        Call Main.p_ProGressBar(True, "Loading Taldaren Inventory Data Table...", 1)
        Me.InventoryTableAdapter.Fill(Me.TaldarenInventoryDataSet.Inventory)
        Call Main.p_ProGressBar(False, "Loading Taldaren Inventory Data Table...", 0)
        DeclareSystemVar.v_WorkProGressBar.Hide()
    End Sub

    Private Sub CmdSaveAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click
        DeclareSystemVar.v_Msg = DeclareSystemVar.v_SaveMessage
        DeclareSystemVar.v_MsgIcon = 3
        Call Main.p_GetYesNo()
        If DeclareSystemVar.v_ans = "Yes" Then
            Try
                Call Main.p_ProGressBar(True, "Updating Taldaren Inventory Data Table...", 1)
                ' Validate and the two EndEdit calls commit a cell still being edited into the
                ' dataset row, so UpdateAll sees that change too.
                Me.Validate()
                Me.InventoryDataGridView.EndEdit()
                Me.InventoryBindingSource.EndEdit()
                Me.TableAdapterManagerTaldaren.UpdateAll(Me.TaldarenInventoryDataSet)
                Call Main.p_ProGressBar(False, "Updating Taldaren Inventory Data Table...", 0)
            Catch Exp As Exception
                ' When any step throws, the closing progress call is skipped and only the error
                ' text is shown.
                MsgBox(Exp.Message, MsgBoxStyle.Critical)
            End Try
            ' Outside the Try, so the progress bar closes after a failed save as well.
            DeclareSystemVar.v_WorkProGressBar.Hide()
        End If
    End Sub

End Class
