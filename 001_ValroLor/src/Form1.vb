Imports System.Drawing.Printing

''' <summary>
''' Main window. DGV_Printer prints its channel table, preset and group names, configuration and
''' mixer name from the default instance, so the rows are filled as soon as the form is created.
''' </summary>
Public Class Form1

    ' Kept between prints, so that a Page Setup choice such as landscape reaches every printout.
    Private _pageSettings As PageSettings

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' One DeviceResources for the slot column, handed on to every cell cloned from its template.
        ColumnSlot.DeviceResources = New DeviceResources
        For channel As Integer = 1 To 16
            Dim rowIndex As Integer = DataGridViewChannelTable.Rows.Add(channel, "", False, "- -")
            ' The slot pop-up names channel N for index 2 * N - 1.
            DirectCast(DataGridViewChannelTable.Rows(rowIndex).Cells(ColumnSlot.Index), DGV_AudioInSlotSelectionComboBoxCell).ChannelIndex = 2 * channel - 1
        Next
        For preset As Integer = 1 To 8
            DataGridViewPresetNames.Rows.Add(preset, "")
        Next
        For group As Integer = 1 To 4
            DataGridViewGroupNames.Rows.Add(group, "")
        Next
    End Sub

    Private Sub PageSetupToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PageSetupToolStripMenuItem.Click
        If _pageSettings Is Nothing Then
            _pageSettings = New PageSettings
        End If
        Using dialog As New PageSetupDialog With {.PageSettings = _pageSettings}
            dialog.ShowDialog(Me)
        End Using
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PrintToolStripMenuItem.Click
        ' DGV_Printer measures the tables once per instance, so each print takes a new one.
        Using printer As New DGV_Printer
            If _pageSettings IsNot Nothing Then
                printer.DefaultPageSettings = _pageSettings
            End If
            Using dialog As New PrintDialog With {.Document = printer}
                If dialog.ShowDialog(Me) = DialogResult.OK Then
                    printer.Print()
                End If
            End Using
        End Using
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AboutToolStripMenuItem.Click
        Using about As New AboutBox1
            about.ShowDialog(Me)
        End Using
    End Sub

End Class
