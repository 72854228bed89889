Public Class SlotColumnTests

    Private Shared Sub ClickRightEdge(ByVal grid As DataGridView, ByVal rowIndex As Integer)
        Dim cell As DataGridViewCell = grid(0, rowIndex)
        grid.CurrentCell = cell
        Dim x As Integer = grid.GetCellDisplayRectangle(0, rowIndex, False).Width - 3
        Raise(cell, "OnMouseClick", New DataGridViewCellMouseEventArgs(0, rowIndex, x, 5, New MouseEventArgs(MouseButtons.Left, 1, x, 5, 0)))
        Pump()
    End Sub

    <Fact>
    Public Sub PickingASlotInAnEditedCellCommitsItsTextToTheCell()
        Dim column As New DGV_AudioInSlotSelectionComboBoxColumn With {.DeviceResources = New DeviceResources}
        Dim grid As New DataGridView With {.Size = New Size(400, 300), .AllowUserToAddRows = False}
        grid.Columns.Add(column)
        grid.Rows.Add("- -")
        grid.Rows.Add("- -")
        DirectCast(grid(0, 1), DGV_AudioInSlotSelectionComboBoxCell).ChannelIndex = 1
        Using form As Form = ShowOnForm(grid)
            ClickRightEdge(grid, 1)
            Dim popUp As AudioInSlotSelectionForm = OpenSlotForm()
            Assert.Equal(1, popUp.ChanIndex)
            Assert.Same(column.DeviceResources, popUp.DeviceResources)
            SlotButton(popUp, 9).PerformClick()
            Pump()

            Assert.Equal("10", grid(0, 1).Value)
            Assert.False(grid.IsCurrentCellInEditMode)
            Assert.False(grid.EditingControl IsNot Nothing AndAlso grid.EditingControl.Visible)
            Assert.Null(OpenSlotForm())

            ' A second cell is edited in turn, with the same editing control.
            ClickRightEdge(grid, 0)
            SlotButton(OpenSlotForm(), 0).PerformClick()
            Pump()
            Assert.Equal("1", grid(0, 0).Value)
            Assert.Equal("10", grid(0, 1).Value)
        End Using
    End Sub

End Class
