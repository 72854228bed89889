' Prints three DataGridViews from Form1 on a single page: a header line, then the channel table,
' the preset names and the group names. BeginPrint records the page size and margins. PrintPage
' measures every table once and then draws each one in a fixed order. The members share a vertical
' cursor (currY), one row height for all tables, and per-table column widths. Measuring has to
' happen before any drawing. In landscape the three tables sit side by side. In portrait the
' preset and group tables share one band below the channel table.
Imports System.Drawing.Printing

Public Class DGV_Printer
    Inherits PrintDocument

    ''' <summary>
    ''' Set in BeginPrint from PaperSize, swapped in landscape so that pageWidth is always the
    ''' horizontal extent; PrintTable compares the two to choose the layout.
    ''' </summary>
    Private pageWidth As Integer
    Private pageHeight As Integer

    Private leftMargin As Integer
    Private topMargin As Integer
    Private rightMargin As Integer
    Private bottomMargin As Integer

    ''' <summary>
    ''' Vertical drawing cursor shared by the header and all tables; each draw step advances it or
    ''' resets it.
    ''' </summary>
    Private currY As Single
    ''' <summary>
    ''' Shared row height for every table; zero means nothing has been measured yet, which is the
    ''' test PrintPage uses.
    ''' </summary>
    Private rowsHeight As Single = 0.0

    ''' <summary>
    ''' Per-column widths filled by MeasureTable, indexed by column 0 to 3 after the column cap.
    ''' </summary>
    Private chanColsWidth(4) As Single
    Private presetColsWidth(2) As Single
    Private groupColsWidth(2) As Single

    ''' <summary>
    ''' Running totals of each table's column widths, used to place the tables horizontally.
    ''' </summary>
    Private chanTableWidth As Single = 0.0
    Private presetTableWidth As Single = 0.0
    Private groupTableWidth As Single = 0.0

    Private dataFont As New Font("MS Sans Serif", 10)
    Private headerFont As New Font("MS Sans Serif", 10, FontStyle.Bold)

    Private textBrush As New SolidBrush(Color.Black)
    Private gridPen As New Pen(Color.Black, 1)

    Private Sub DGV_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles Me.BeginPrint

        ' PaperSize is always given in portrait orientation, so landscape swaps width and height.
        If Me.DefaultPageSettings.Landscape = False Then
            Me.pageWidth = Me.DefaultPageSettings.PaperSize.Width
            Me.pageHeight = Me.DefaultPageSettings.PaperSize.Height
        Else
            Me.pageWidth = Me.DefaultPageSettings.PaperSize.Height
            Me.pageHeight = Me.DefaultPageSettings.PaperSize.Width
        End If

        Me.leftMargin = Me.DefaultPageSettings.Margins.Left
        Me.topMargin = Me.DefaultPageSettings.Margins.Top
        Me.rightMargin = Me.DefaultPageSettings.Margins.Right
        Me.bottomMargin = Me.DefaultPageSettings.Margins.Bottom

    End Sub

    Private Sub DGV_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles Me.PrintPage

        ' Everything fits on one page, so a second page is never requested.
        e.HasMorePages = False

        Try

            ' Measuring runs only once because MeasureTable adds to the table width totals;
            ' measuring again would inflate them.
            If Me.rowsHeight = 0.0 Then
                MeasureTable(e.Graphics, Form1.DataGridViewChannelTable)
                MeasureTable(e.Graphics, Form1.DataGridViewPresetNames)
                MeasureTable(e.Graphics, Form1.DataGridViewGroupNames)
            End If

            ' The header draws with rowsHeight, so it must come after measuring, and it sets currY
            ' for the first table.
            Me.PrintPageHeader(e.Graphics)
            Me.PrintTable(e.Graphics, Form1.DataGridViewChannelTable)
            Me.PrintTable(e.Graphics, Form1.DataGridViewPresetNames)
            Me.PrintTable(e.Graphics, Form1.DataGridViewGroupNames)

        Catch ex As Exception
            MessageBox.Show("Print Operation failed with the following exception: " & ex.ToString(), My.Application.Info.ProductName & "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub PrintPageHeader(ByVal g As Graphics)

        Dim currBounds As RectangleF
        Dim strFormat As New StringFormat

        ' The available width between the margins, for example 1100 - 50 - 50 = 1000.
        Dim tableWidth As Single = (Me.pageWidth - Me.leftMargin - Me.rightMargin)

        Me.currY = Me.topMargin

        ' One rectangle holds all three header strings; only the alignment changes, giving left,
        ' centre and right text on one line.
        currBounds = New RectangleF(Me.leftMargin, Me.currY, tableWidth, Me.rowsHeight)
        strFormat.Alignment = StringAlignment.Near

        g.DrawString(My.Application.Info.ProductName, Me.headerFont, Me.textBrush, currBounds, strFormat)

        strFormat.Alignment = StringAlignment.Center

        g.DrawString("Configuration: " & Form1.LabelCurrentConfig.Text, Me.headerFont, Me.textBrush, currBounds, strFormat)

        strFormat.Alignment = StringAlignment.Far

        g.DrawString("Mixer Name: " & Form1.TextBoxMixerName.Text, Me.headerFont, Me.textBrush, currBounds, strFormat)

        ' Moves down two rows, leaving a blank row before the first table.
        Me.currY += Me.rowsHeight + Me.rowsHeight 'Extra space

    End Sub

    ''' <summary>
    ''' Finds the row height and column widths for one grid and stores them in the arrays chosen by
    ''' the grid's Name. Each column's width is the widest of its header text and its cell texts,
    ''' plus 2.
    ''' </summary>
    Private Sub MeasureTable(ByVal g As Graphics, ByVal CurrDGV As DataGridView)

        Dim colW As Single
        Dim ColIdx As Integer
        Dim RowIdx As Integer

        Dim theSize As SizeF

        Dim colCount As Integer = CurrDGV.ColumnCount - 1

        ' Only columns 0 to 3 are measured and printed; any extra columns are ignored.
        If colCount > 3 Then colCount = 3 'Channel, Group, and Surround

        'Subtract a little to make the printout look better
        If Me.rowsHeight > 2 Then
            ' Removes the 2 added at the end of the previous call, so the padding does not pile
            ' up. For example, 18 becomes 16, the font heights are compared again, and then 2 is
            ' added back.
            Me.rowsHeight -= 2
        End If

        'measure the columns required for printing
        For ColIdx = 0 To colCount

            'Measure the height of the headers font
            theSize = g.MeasureString("Anything", Me.headerFont)
            If theSize.Height > Me.rowsHeight Then Me.rowsHeight = theSize.Height

            'Measure each individual column header
            theSize = g.MeasureString(CurrDGV.Columns(ColIdx).HeaderText, Me.headerFont)
            colW = theSize.Width

            'Measure the height of the row font
            theSize = g.MeasureString("Anything", Me.dataFont)
            If theSize.Height > Me.rowsHeight Then Me.rowsHeight = theSize.Height

            'Measure each cell value
            If ColIdx = 2 Then
                ' Special handling to allow for stereo text
                theSize = g.MeasureString("Stereo", Me.dataFont)
                ' Column 2 prints as Stereo or Mono, so its width comes from the longer word
                ' rather than the cell values.
                If theSize.Width > colW Then colW = theSize.Width

            ElseIf ColIdx = 0 Then
                ' Special handling to make sure entire channel name gets printed
                For RowIdx = 0 To CurrDGV.RowCount - 1
                    ' Column 0 cells are printed in the bold header font, so they are measured in
                    ' it as well.
                    theSize = g.MeasureString(CurrDGV.Item(ColIdx, RowIdx).EditedFormattedValue.ToString(), Me.headerFont)
                    If theSize.Width > colW Then colW = theSize.Width
                Next
            Else
                For RowIdx = 0 To CurrDGV.RowCount - 1
                    ' Column 1 is printed after a space, so it is measured with one.
                    theSize = g.MeasureString(If(ColIdx = 1, " ", "") & CurrDGV.Item(ColIdx, RowIdx).EditedFormattedValue.ToString(), Me.dataFont)
                    If theSize.Width > colW Then colW = theSize.Width
                Next
            End If

            ' Two units of padding per column, so the text does not touch the grid lines.
            colW += 2

            'save the column width
            If CurrDGV.Name = "DataGridViewChannelTable" Then
                ' Unknown grid names are measured but not stored.
                Me.chanColsWidth(ColIdx) = colW
                Me.chanTableWidth += colW
            ElseIf CurrDGV.Name = "DataGridViewPresetNames" Then
                Me.presetColsWidth(ColIdx) = colW
                Me.presetTableWidth += colW
            ElseIf CurrDGV.Name = "DataGridViewGroupNames" Then
                Me.groupColsWidth(ColIdx) = colW
                Me.groupTableWidth += colW
            End If


        Next

        ' Pads the shared row height after all columns are measured.
        Me.rowsHeight += 2

    End Sub

    ''' <summary>
    ''' Draws the header row and then one row per grid row, advancing currY. It then either returns
    ''' currY to the table's top or leaves a spare row, which decides where the next table starts.
    ''' </summary>
    Private Sub PrintTable(ByVal g As Graphics, ByVal CurrDGV As DataGridView)

        Dim currBounds As RectangleF
        Dim strFormat As StringFormat
        Dim currFont As Font
        Dim currColWidth As Single
        Dim alignLeft As StringFormat
        Dim alignCenter As StringFormat
        Dim tableHeight As Single
        Dim currText As String

        Dim ColIdx As Integer
        Dim RowIdx As Integer

        Dim rectX As Single

        Dim colCount As Integer = CurrDGV.ColumnCount - 1

        Dim tableWidth As Single = (Me.pageWidth - Me.leftMargin - Me.rightMargin)
        Dim leftPos As Single = Me.leftMargin
        alignLeft = New StringFormat
        alignCenter = New StringFormat

        'Print the table it's self
        If colCount > 3 Then colCount = 3 'Channel, Group, and Surround

        alignLeft.Alignment = StringAlignment.Near
        alignLeft.LineAlignment = StringAlignment.Center
        alignCenter.Alignment = StringAlignment.Center
        alignCenter.LineAlignment = StringAlignment.Center

        tableHeight = Me.currY

        ' Landscape layout example: tableWidth 1000, leftMargin 50, tables 500, 200 and 150 wide.
        ' Preset starts at (1000 - 850) / 2 + 50 + 500 = 625, and group starts at 1100 - 50 - 150
        ' = 900. This leaves 75 on each side of the preset table.
        If Me.pageWidth > Me.pageHeight Then
            If CurrDGV.Name = "DataGridViewPresetNames" Then
                leftPos = tableWidth - Me.chanTableWidth - Me.presetTableWidth - Me.groupTableWidth
                leftPos /= 2
                leftPos += Me.leftMargin + Me.chanTableWidth
            ElseIf CurrDGV.Name = "DataGridViewGroupNames" Then
                leftPos = Me.pageWidth - Me.rightMargin - Me.groupTableWidth
            End If
        Else
            ' In portrait the group table is shifted so its right edge lines up with the channel
            ' table's right edge.
            If CurrDGV.Name = "DataGridViewGroupNames" Then
                leftPos += Me.chanTableWidth - Me.groupTableWidth
            End If

        End If

        'print the table rows
        For RowIdx = 0 To CurrDGV.RowCount

            ' Row 0 is the header; rows 1 to RowCount show grid row RowIdx - 1, which is why the
            ' loop goes one past the last grid row.
            rectX = leftPos

            'Print the table columns
            For ColIdx = 0 To colCount

                If CurrDGV.Name = "DataGridViewChannelTable" Then
                    currColWidth = Me.chanColsWidth(ColIdx)
                ElseIf CurrDGV.Name = "DataGridViewPresetNames" Then
                    currColWidth = Me.presetColsWidth(ColIdx)
                ElseIf CurrDGV.Name = "DataGridViewGroupNames" Then
                    currColWidth = Me.groupColsWidth(ColIdx)
                End If

                currBounds = New RectangleF(rectX, Me.currY, currColWidth, Me.rowsHeight)

                'Draw the cell border
                g.DrawRectangle(Me.gridPen, rectX, Me.currY, currColWidth, Me.rowsHeight)

                'Draw the cell Text
                If RowIdx > 0 Then
                    ' Column 1 is left-aligned after a leading space, matching how MeasureTable
                    ' measured it.
                    If ColIdx = 1 Then
                        ' Left Bands
                        currFont = Me.dataFont
                        strFormat = alignLeft
                        currText = " " & CurrDGV.Item(ColIdx, RowIdx - 1).EditedFormattedValue.ToString()
                    Else
                        strFormat = alignCenter
                        If ColIdx = 0 Then
                            currFont = Me.headerFont
                        Else
                            currFont = Me.dataFont
                        End If

                        If ColIdx = 2 Then
                            ' For any table, column 2 shows the cell value as Stereo when it is
                            ' true and Mono otherwise.
                            If CBool(CurrDGV.Item(ColIdx, RowIdx - 1).Value) Then
                                currText = "Stereo"
                            Else
                                currText = "Mono"
                            End If
                        Else
                            currText = CurrDGV.Item(ColIdx, RowIdx - 1).EditedFormattedValue.ToString()
                        End If
                    End If
                Else

                    currFont = Me.headerFont
                    strFormat = alignCenter
                    currText = CurrDGV.Columns(ColIdx).HeaderText

                End If

                g.DrawString(currText, currFont, Me.textBrush, currBounds, strFormat)

                rectX += currColWidth

            Next

            Me.currY += Me.rowsHeight

        Next
        ' Resetting currY to the table's top makes the next table start level with this one. This
        ' happens for every table in landscape, and for the preset table in portrait so that the
        ' group table sits beside it.
        If Me.pageWidth > Me.pageHeight Then
            Me.currY = tableHeight
        ElseIf CurrDGV.Name = "DataGridViewPresetNames" Then
            Me.currY = tableHeight
        Else
            ' Otherwise a blank row is left below the table before the next one begins.
            Me.currY += Me.rowsHeight 'extra row space
        End If

    End Sub

End Class
