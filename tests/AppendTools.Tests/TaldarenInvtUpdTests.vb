''' <summary>
''' The Inventory screen: Load fills Taldaren's Inventory, Save Data writes a value typed into a cell
''' back once the save prompt is answered Yes.
''' </summary>
<Collection("SqlServerStandIn")>
Public Class TaldarenInvtUpdTests

    <Fact>
    Public Sub LoadsAndSavesAnEditedItem()
        SqlServerStandIn.Fresh()
        SqlServerStandIn.Execute("TaldarenInventory", "INSERT INTO Inventory (c_keyid, c_itemno, c_descrip) VALUES (@p0, @p1, @p2)", "1AB12".PadLeft(30, "0"c), "AB12", "Oak Frame")
        Screens.Drive(Of TaldarenInvtUpd)(
            Sub(screen)
                Screens.ClickAndWait(screen.m_CmdSourceLoad)
                Assert.Equal(1, screen.InventoryBindingSource.Count)
                ' Typed into the cell, which is still being edited when Save Data is clicked.
                Dim grid = screen.InventoryDataGridView
                grid.CurrentCell = grid(grid.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.DataPropertyName = "c_descrip").Index, 0)
                grid.BeginEdit(True)
                grid.EditingControl.Text = "Walnut Frame"
                Prompts.AnswerNext(DialogResult.Yes)
                Screens.ClickAndWait(screen.CmdSaveAll)
            End Sub)
        Assert.Equal("Walnut Frame", Trim(SqlServerStandIn.Scalar("TaldarenInventory", "SELECT c_descrip FROM Inventory WHERE c_itemno = @p0", "AB12")))
    End Sub

End Class
