''' <summary>
''' Checks how DGV_AudioInSlotSelectionComboBoxColumn shares settings with its cells and commits a
''' picked slot. DeviceResources set on the column reaches its template, and the template's values
''' reach each cell added afterwards. A picked slot is written back as one-based text, and editing
''' ends.
''' </summary>
Public Class SlotColumnTests

    <Fact>
    Public Sub DeviceResourcesAndChannelReachTheTemplatesClonesAndOnlySlotCellsMayBeTheTemplate()
        Dim column As New DGV_AudioInSlotSelectionComboBoxColumn
        Dim resources As New DeviceResources
        column.DeviceResources = resources
        Assert.Same(resources, DirectCast(column.CellTemplate, DGV_AudioInSlotSelectionComboBoxCell).DeviceResources)
        Dim grid As New DataGridView With {.AllowUserToAddRows = False}
        grid.Columns.Add(column)
        ' The template is changed after the column joins the grid, and the row added next still
        ' takes channel 3.
        DirectCast(column.CellTemplate, DGV_AudioInSlotSelectionComboBoxCell).ChannelIndex = 3
        grid.Rows.Add("- -")
        Assert.Same(resources, DirectCast(grid(0, 0), DGV_AudioInSlotSelectionComboBoxCell).DeviceResources)
        Assert.Equal(3, DirectCast(grid(0, 0), DGV_AudioInSlotSelectionComboBoxCell).ChannelIndex)

        Dim template As DataGridViewCell = column.CellTemplate
        ' A cell of another type is refused with InvalidCastException and the old template stays,
        ' but Nothing is accepted.
        Assert.Throws(Of InvalidCastException)(Sub() column.CellTemplate = New DataGridViewTextBoxCell)
        Assert.Same(template, column.CellTemplate)
        column.CellTemplate = Nothing
        Assert.Null(column.CellTemplate)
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
            ' A click 3 pixels inside the right edge opens the pop-up for row 1, channel index 1.
            ClickCell(grid, 0, 1, -3)
            Dim popUp As AudioInSlotSelectionForm = OpenSlotForm()
            Assert.Equal(1, popUp.ChanIndex)
            Assert.Same(column.DeviceResources, popUp.DeviceResources)
            SlotButton(popUp, 9).PerformClick()
            Pump()

            ' Slot 9 is stored as "10". The grid then leaves edit mode, the editing control is
            ' hidden and the pop-up is closed.
            Assert.Equal("10", grid(0, 1).Value)
            Assert.False(grid.IsCurrentCellInEditMode)
            Assert.False(grid.EditingControl IsNot Nothing AndAlso grid.EditingControl.Visible)
            Assert.Null(OpenSlotForm())

            ' A second cell is edited in turn, with the same editing control.
            ClickCell(grid, 0, 0, -3)
            SlotButton(OpenSlotForm(), 0).PerformClick()
            Pump()
            ' Slot 0 gives "1" in row 0, while row 1 keeps its "10".
            Assert.Equal("1", grid(0, 0).Value)
            Assert.Equal("10", grid(0, 1).Value)
        End Using
    End Sub

End Class
