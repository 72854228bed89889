''' <summary>
''' Puts a DGV_RadioButtonGroupColumn in a bare grid and drives its cells with clicks and Space
''' key-ups. Each cell holds True or False. A read-only cell keeps its value, and SetEnabled changes
''' only the row it names.
''' </summary>
Public Class RadioButtonColumnTests

    <Fact>
    Public Sub ClicksSetStereoOrMonoSpaceTogglesAndSetEnabledTouchesOneRowButAReadOnlyCellStays()
        Dim column As New DGV_RadioButtonGroupColumn With {.Width = 130}
        Dim grid As New DataGridView With {.Size = New Size(300, 200), .AllowUserToAddRows = False}
        grid.Columns.Add(column)
        For row As Integer = 0 To 2
            grid.Rows.Add(False)
        Next
        Using form As Form = ShowOnForm(grid)
            Dim cell As DataGridViewCell = grid(0, 1)
            ' With the column 130 pixels wide, a click 5 pixels from the right edge sets True and
            ' a click 5 pixels from the left sets False.
            ClickCell(grid, 0, 1, -5)
            Assert.Equal(True, cell.Value)
            ClickCell(grid, 0, 1, 5)
            Assert.Equal(False, cell.Value)

            ' Space toggles the current cell, which is row 1 after the click, and row 0 stays
            ' False.
            Raise(cell, "OnKeyUp", New KeyEventArgs(Keys.Space), 1)
            Assert.Equal(True, cell.Value)
            Raise(cell, "OnKeyUp", New KeyEventArgs(Keys.Space), 1)
            Assert.Equal(False, cell.Value)
            Assert.Equal(False, grid(0, 0).Value)

            column.SetEnabled(1, False)
            Assert.False(DirectCast(grid(0, 1), DGV_RadioButtonGroupCell).Enabled)
            Assert.True(DirectCast(grid(0, 0), DGV_RadioButtonGroupCell).Enabled)
            Assert.True(DirectCast(grid(0, 2), DGV_RadioButtonGroupCell).Enabled)

            grid(0, 2).ReadOnly = True
            ClickCell(grid, 0, 2, -5)
            Assert.Equal(False, grid(0, 2).Value)
            Raise(grid(0, 2), "OnKeyUp", New KeyEventArgs(Keys.Space), 2)
            Assert.Equal(False, grid(0, 2).Value)
            ' A database null counts as Mono, so Space gives Stereo.
            grid(0, 0).Value = DBNull.Value
            ' Row 0 is made current before its Space, as the clicks above did for rows 1 and 2.
            grid.CurrentCell = grid(0, 0)
            Pump()
            Raise(grid(0, 0), "OnKeyUp", New KeyEventArgs(Keys.Space), 0)
            Assert.Equal(True, grid(0, 0).Value)
        End Using
    End Sub

End Class
