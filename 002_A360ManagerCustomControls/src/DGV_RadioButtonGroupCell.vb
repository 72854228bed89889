Imports System.Text
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Globalization
Imports System.Security.Permissions
Imports System.Windows.Forms
Imports System.Windows.Forms.VisualStyles.CheckBoxState
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Drawing.Drawing2D

''' <summary>
''' Shows a Mono/Stereo pair: a False value means Mono and anything else means Stereo. Real
''' RadioButtons are drawn to a bitmap rather than hosted as an editing control.
''' </summary>
Public Class DGV_RadioButtonGroupCell
    Inherits DataGridViewCell

#Region "Declarations"

    Private Const BOOLEAN_BOX_WIDTH_INTEGER As Integer = 10
    Private Const BOOLEAN_BOX_HEIGHT_INTEGER As Integer = 10
    Private deviceDetailsStereoLinkActiveOnColor As Color = Color.FromArgb(255, 128, 158, 180)
    Private myEnabled As Boolean = True
    Private Const defaultRenderingBitmapWidth As Integer = 40
    Private Const defaultRenderingBitmapHeight As Integer = 20
    <ThreadStatic()> _
    Private Shared renderingBitmap As Bitmap
    <ThreadStatic()> _
    Private Shared RadioButtonMono As RadioButton
    <ThreadStatic()> _
    Private Shared RadioButtonStereo As RadioButton


#End Region

#Region "Properties"

    ' Return the type of the editing control that DataGridView uses for this cell.
    Public Overrides ReadOnly Property EditType() As Type
        Get
            ' No editing control, so values change only through OnMouseClick and OnKeyUp.
            Return Nothing
        End Get
    End Property

    ' Return the type of the value that DataGridView uses for this cell.
    Public Overrides ReadOnly Property FormattedValueType() As Type
        Get
            ' Paint compares the string form of this Boolean against "False".
            Return GetType(Boolean)
        End Get
    End Property

    ''' <summary>
    ''' Shadows rather than Overrides, so code holding a base DataGridViewCell reference does
    ''' not reach this. Reports False whenever the cell is read-only, whatever was set.
    ''' </summary>
    Public Shadows Property Enabled() As Boolean
        Get
            If myEnabled = False OrElse Me.ReadOnly = True Then
                Return False
            Else
                Return True
            End If
        End Get
        Set(ByVal value As Boolean)
            myEnabled = value
        End Set
    End Property

#End Region

#Region "Constructors"
    Public Sub New()
        MyBase.New()
        ' Mono's base Paint reads the cell's own style, which is only created when Style is read.
        Me.Style.ToString()

        ' Starts at 40x20; Paint enlarges it when a cell needs more room.
        If renderingBitmap Is Nothing Then
            renderingBitmap = New Bitmap(defaultRenderingBitmapWidth, defaultRenderingBitmapHeight)
        End If

        'create two new RadioButtons, shared by every cell on the thread until a disposed grid takes them
        If RadioButtonMono Is Nothing OrElse RadioButtonMono.IsDisposed Then
            RadioButtonMono = New RadioButton()
            ' Size and location set here are replaced on every Paint.
            RadioButtonMono.Text = "Mono"
            RadioButtonMono.Size = New System.Drawing.Size(70, 17)
            RadioButtonMono.Location = New System.Drawing.Point(3, 2)

            RadioButtonStereo = New RadioButton()
            RadioButtonStereo.Text = "Stereo"
            RadioButtonStereo.Size = New System.Drawing.Size(70, 17)
            RadioButtonStereo.Location = New System.Drawing.Point(78, 2)
        End If

    End Sub
#End Region

#Region "Methods"
    Public Overrides Function Clone() As Object
        Return MyBase.Clone()
    End Function


    Protected Overrides Sub Paint(ByVal graphics As Graphics, ByVal clipBounds As Rectangle, ByVal cellBounds As Rectangle, ByVal rowIndex As Integer, ByVal cellState As DataGridViewElementStates, ByVal value As Object, ByVal formattedValue As Object, ByVal errorText As String, ByVal cellStyle As DataGridViewCellStyle, ByVal advancedBorderStyle As DataGridViewAdvancedBorderStyle, ByVal paintParts As DataGridViewPaintParts)
        MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, cellState, value, formattedValue, errorText, cellStyle, advancedBorderStyle, paintParts)

        ' A cell not yet in a grid has no parent for the buttons, so nothing of its own is
        ' drawn.
        If Me.DataGridView Is Nothing Then
            Return
        End If

        ' The AdvancedBorderStyle.All value is filled in with the value from the grid in MyBase.Paint.
        Dim borderWidths As Rectangle = Me.BorderWidths(advancedBorderStyle)
        Dim dataGridViewRect As Rectangle = cellBounds
        Dim cellSelected As Boolean
        Dim cellBackColor As Color = cellStyle.BackColor
        Dim cellForeColor As Color = cellStyle.ForeColor
        ' GetFormattedValue turns a null value into False, so formattedValue normally has a
        ' value here.
        Dim cellValue As String = formattedValue.ToString()
        cellSelected = (cellState And DataGridViewElementStates.Selected) <> 0

        ' Set value of cell.
        ' The formattedValue parameter is the formatted value of the cell.
        dataGridViewRect.Offset(borderWidths.X, borderWidths.Y)
        ' Shrinks the area to inside the borders, e.g. a 100-wide cell with a 1-pixel right
        ' border leaves 99.
        dataGridViewRect.Width = dataGridViewRect.Width - borderWidths.Right
        dataGridViewRect.Height = dataGridViewRect.Height - borderWidths.Bottom

        ' Set padding if it has been set


        If (Not cellStyle.Padding = Padding.Empty) Then
            ' In right-to-left layout the right padding becomes the leading offset.
            If (Me.DataGridView.RightToLeft = RightToLeft.Yes) Then
                dataGridViewRect.Offset(cellStyle.Padding.Right, cellStyle.Padding.Top)
            Else
                dataGridViewRect.Offset(cellStyle.Padding.Left, cellStyle.Padding.Top)
            End If

            dataGridViewRect.Width = dataGridViewRect.Width - cellStyle.Padding.Horizontal
            dataGridViewRect.Height = dataGridViewRect.Height - cellStyle.Padding.Vertical
        End If
        If cellSelected Then
            cellForeColor = cellStyle.SelectionForeColor
            If PartPainted(paintParts, DataGridViewPaintParts.SelectionBackground) Then
                cellBackColor = cellStyle.SelectionBackColor
            End If
        End If

        If PartPainted(paintParts, DataGridViewPaintParts.Background) Then
            If cellBackColor.A < Byte.MaxValue Then
                ' Forces full opacity, e.g. ARGB (128, 200, 200, 200) becomes (255, 200, 200,
                ' 200), so nothing underneath shows through.
                cellBackColor = Color.FromArgb(Byte.MaxValue, cellBackColor)
            End If
            Dim cellBackBrush As SolidBrush = New SolidBrush(cellBackColor)
            ' Starts one pixel up and left of the cell, the same offset as the border
            ' rectangle drawn below.
            graphics.FillRectangle(cellBackBrush, cellBounds.X - 1, cellBounds.Y - 1, cellBounds.Width, cellBounds.Height)
            cellBackBrush.Dispose()
        End If


        ' The bitmap only ever grows, so one bitmap serves every later cell of the same size
        ' or smaller.
        If (renderingBitmap.Width < dataGridViewRect.Width) Or (renderingBitmap.Height < dataGridViewRect.Height) Then
            renderingBitmap.Dispose()
            renderingBitmap = New Bitmap(dataGridViewRect.Width, dataGridViewRect.Height)
        End If

        'check if controls have parent ? if not assign parent
        If (RadioButtonMono.Parent Is Nothing OrElse Not RadioButtonMono.Parent.Visible) Then
            RadioButtonMono.Parent = Me.DataGridView
        End If
        If (RadioButtonStereo.Parent Is Nothing OrElse Not RadioButtonStereo.Parent.Visible) Then
            RadioButtonStereo.Parent = Me.DataGridView
        End If

        RadioButtonMono.Font = cellStyle.Font
        ' The fixed widths 52 and 56 feed the spacing sum below.
        RadioButtonMono.Width = 52
        RadioButtonMono.Height = dataGridViewRect.Height
        RadioButtonMono.RightToLeft = DataGridView.RightToLeft
        RadioButtonMono.Location = New Point(0, -RadioButtonMono.Height - 100)     'put off the screen

        RadioButtonStereo.Font = cellStyle.Font
        RadioButtonStereo.Width = 56
        RadioButtonStereo.Height = dataGridViewRect.Height
        RadioButtonStereo.RightToLeft = DataGridView.RightToLeft
        ' Stereo starts at half the drawing width, and OnMouseClick uses this X as the split,
        ' e.g. width 120 puts it at 60, so clicks at X of 62 or more pick Stereo.
        RadioButtonStereo.Location = New Point(CInt(dataGridViewRect.Width / 2), -RadioButtonStereo.Height - 100)     'put off the screen


        'changing back/foreground color didn't affect when committing changes 
        'the checkBox and couldn't override them => went withFieldValue
        If formattedValue.ToString = "False" Then
            ' Only the exact text "False" selects Mono; every other formatted value shows
            ' Stereo.
            RadioButtonMono.Checked = True
            RadioButtonStereo.Checked = False
        Else
            RadioButtonMono.Checked = False
            RadioButtonStereo.Checked = True
        End If

        If PartPainted(paintParts, DataGridViewPaintParts.Background) Then

            RadioButtonMono.BackColor = cellBackColor
            RadioButtonStereo.BackColor = cellBackColor
        End If

        If PartPainted(paintParts, DataGridViewPaintParts.ContentForeground) Then
            RadioButtonMono.ForeColor = cellForeColor
            RadioButtonStereo.ForeColor = cellForeColor
        End If

        ' Splits the leftover width into three equal gaps around the two buttons, each counted
        ' 6 pixels narrower. E.g. width 150: 50 - 32 = 18, so Mono sits at 18 and Stereo at 2
        ' * 18 + 46 = 82, leaving 18 on the right. CInt rounds each term separately. Below width
        ' 96 there is no gap, and Mono sits at 0.
        Dim centerInBetween As Integer = Math.Max(0, CInt(dataGridViewRect.Width / 3) - CInt(((RadioButtonMono.Width - 6) + ((RadioButtonStereo.Width) - 6)) / 3))
        Dim rightPosition As Integer = (2 * centerInBetween) + (RadioButtonMono.Width - 6)
        ' Source and destination share the same X offset, so each button lands where it was
        ' drawn in the bitmap.
        Dim bitmapSourceRect1 As Rectangle = New Rectangle(centerInBetween, 0, dataGridViewRect.Width, dataGridViewRect.Height)
        Dim DestinationRect1 As Rectangle = New Rectangle(dataGridViewRect.X + centerInBetween, dataGridViewRect.Y, dataGridViewRect.Width, dataGridViewRect.Height)
        Dim bitmapSourceRect2 As Rectangle = New Rectangle(rightPosition, 0, dataGridViewRect.Width, dataGridViewRect.Height)
        Dim DestinationRect2 As Rectangle = New Rectangle(dataGridViewRect.X + rightPosition, dataGridViewRect.Y, dataGridViewRect.Width, dataGridViewRect.Height)


        ' A cell with no positive width or height skips the buttons, because DrawToBitmap
        ' rejects empty bounds.
        If bitmapSourceRect1.Width > 0 And bitmapSourceRect1.Height > 0 Then
            RadioButtonMono.DrawToBitmap(renderingBitmap, bitmapSourceRect1)
            graphics.DrawImage(renderingBitmap, DestinationRect1, bitmapSourceRect1, GraphicsUnit.Pixel)

            ' Stereo is rendered only after Mono has been copied out, because both use the
            ' same bitmap.
            RadioButtonStereo.DrawToBitmap(renderingBitmap, bitmapSourceRect2)
            graphics.DrawImage(renderingBitmap, DestinationRect2, bitmapSourceRect2, GraphicsUnit.Pixel)
        End If

        Dim boxWithBorderRectangle As Rectangle = New Rectangle(cellBounds.X - 1, cellBounds.Y - 1, cellBounds.Width, cellBounds.Height)
        If boxWithBorderRectangle.Width > 0 And boxWithBorderRectangle.Height > 0 Then
            graphics.DrawRectangle(Pens.DimGray, boxWithBorderRectangle)
        End If
        'Show Focus 
        If Me.DataGridView.CurrentCellAddress = New Point(Me.ColumnIndex, rowIndex) AndAlso Not Me.ReadOnly Then
            ' Drawn only on the grid's current cell and never when the cell is read-only.
            Using dashPen As Pen = New Pen(Color.Black)
                Dim TheRectangle As Rectangle = New Rectangle(cellBounds.X, cellBounds.Y, cellBounds.Width - 2, cellBounds.Height - 2)
                dashPen.DashStyle = Drawing2D.DashStyle.Dot
                If boxWithBorderRectangle.Width > 0 And boxWithBorderRectangle.Height > 0 Then graphics.DrawRectangle(dashPen, TheRectangle)
            End Using
        End If
    End Sub

    Protected Shadows Function PartPainted( _
    ByVal paintParts As DataGridViewPaintParts, _
    ByVal paintPart As DataGridViewPaintParts) As Boolean

        ' True if any bit of paintPart is set in paintParts.
        Return (paintParts And paintPart) <> DataGridViewPaintParts.None
    End Function

    Public Overrides Function ToString() As String
        Dim sb As StringBuilder = New StringBuilder(100)
        sb.Append("DGV_RadioButtonGroupCell { ColumnIndex=")
        sb.Append(ColumnIndex.ToString(CultureInfo.CurrentCulture))
        sb.Append(", RowIndex=")
        sb.Append(RowIndex.ToString(CultureInfo.CurrentCulture))
        sb.Append(" }")
        Return sb.ToString()
    End Function


    Protected Overrides Function GetFormattedValue(ByVal value As Object, _
        ByVal rowIndex As Integer, ByRef cellStyle As DataGridViewCellStyle, _
        ByVal valueTypeConverter As TypeConverter, ByVal formattedValueTypeConverter As TypeConverter, _
        ByVal context As DataGridViewDataErrorContexts) As Object


        ' Null or database null becomes False, so an unbound or new row paints as Mono instead of
        ' failing in Paint.
        Dim isEnabled As Object = value
        If isEnabled Is Nothing OrElse IsDBNull(isEnabled) Then
            isEnabled = False
        End If

        Return MyBase.GetFormattedValue(isEnabled, rowIndex, cellStyle, valueTypeConverter, _
            formattedValueTypeConverter, context)
    End Function

    'This method occurs when the User clicks on the cell
    Protected Overrides Sub OnMouseClick(ByVal e As DataGridViewCellMouseEventArgs)
        MyBase.OnMouseClick(e)

        If e.Button = MouseButtons.Left AndAlso Not Me.DataGridView Is Nothing AndAlso Not Me.DataGridView.CurrentCell Is Nothing AndAlso Me.Enabled Then
            Dim stereo As Boolean
            ' e.Location is relative to the cell, matching the Stereo X that Paint sets.
            'If the click is 'after' with opposed to the center of the two options
            If e.Location.X >= RadioButtonStereo.Location.X + 2 Then
                'Change the state of this cell i.e. Stereo
                stereo = True
            Else
                'Change the state of the cell i.e. Mono
                stereo = False
            End If
            ' Setting Value directly skips edit mode; the grid raises CellValueChanged as for
            ' any value change.
            Me.DataGridView.Item(e.ColumnIndex, e.RowIndex).Value = stereo

        End If

    End Sub
    'This method occurrs when the cell has focus and a key is pressed
    Protected Overrides Sub OnKeyUp(ByVal e As KeyEventArgs, ByVal rowIndex As Integer)
        ' Space toggles the current cell unless it is disabled or read-only; a null or database
        ' null value counts as False, so the first press gives Stereo.
        If (e.KeyCode = Keys.Space) Then
            e.Handled = True
            If (Not DataGridView Is Nothing AndAlso Not DataGridView.CurrentCell Is Nothing AndAlso Me.Enabled) Then
                Me.DataGridView.CurrentCell.Value = Not (Not IsDBNull(DataGridView.CurrentCell.Value) AndAlso CType(DataGridView.CurrentCell.Value, Boolean))
            End If
        ElseIf (e.KeyCode = Keys.Enter) Then
            e.Handled = True
        End If
    End Sub


#End Region
End Class
