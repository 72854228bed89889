Imports System.Drawing
Imports System.Windows.Forms
Imports System.ComponentModel

''' <summary>
''' Displays its value by rendering an off-screen AudioInSlotSelectionComboBox into a bitmap.
''' Editing uses DGV_AudioInSlotSelectionComboBoxControl.
''' </summary>
Public Class DGV_AudioInSlotSelectionComboBoxCell
  Inherits DataGridViewCell
  Implements IDeviceResources


#Region "Private Fields"

  Private _resources As DeviceResources
  Private defaultEditType As Type = GetType(DGV_AudioInSlotSelectionComboBoxControl)
  Private defaultValueType As Type = GetType(String)

  Private deviceChannelIndex As Integer = INVALID_AUDIO_CHAN_VALUE

  ' Default bitmap dimensions.
  Private Const defaultRenderingBitmapWidth As Integer = 40
  ' Default bitmap dimensions.
  Private Const defaultRenderingBitmapHeight As Integer = 20

  ' This bitmap is used to render the selection cell.
  <ThreadStatic()> _
  Private Shared renderingBitmap As Bitmap

#End Region

#Region "Properties"

  Public Property DeviceResources() As DeviceResources Implements IDeviceResources.DeviceResources
    '' // When ever object is set, set stuff for the combo box
    Set(ByVal value As DeviceResources)
      _resources = value
      ' Keeps the painting combo box on the same resources, so drawn cells match the editor.
      paintingSlotSelectionComboBox.DeviceResources = _resources
    End Set
    Get
      Return _resources
    End Get
  End Property

  Public Property ChannelIndex() As Integer
    Get
      Return deviceChannelIndex
    End Get
    Set(ByVal value As Integer)
      deviceChannelIndex = value
    End Set
  End Property

#End Region

  Public Sub New()
    ' Paint and the DeviceResources setter both dereference these two fields, so they must exist
    ' before either runs. Every cell on the thread shares them; a grid that is disposed takes the
    ' combo box with it, so the next cell makes another.
    If (renderingBitmap Is Nothing) Then
      renderingBitmap = New Bitmap(defaultRenderingBitmapWidth, defaultRenderingBitmapHeight)
    End If
    If (paintingSlotSelectionComboBox Is Nothing OrElse paintingSlotSelectionComboBox.IsDisposed) Then
      paintingSlotSelectionComboBox = New AudioInSlotSelectionComboBox
      paintingSlotSelectionComboBox.BorderStyle = BorderStyle.None
    End If
  End Sub

  ' Returns the current DataGridView EditingControl as a  control.
  Public ReadOnly Property EditingBox() As DGV_AudioInSlotSelectionComboBoxControl
    Get
      ' Valid only while this cell's grid is editing with this control type. DirectCast throws for
      ' any other editing control.
      Return DirectCast(Me.DataGridView.EditingControl, DGV_AudioInSlotSelectionComboBoxControl)
    End Get
  End Property

  ' Return the type of the editing control that this cell uses.
  Public Overrides ReadOnly Property EditType() As Type
    Get
      Return defaultEditType

    End Get
  End Property

  ' Return the type of the value that this cell contains.
  Public Overrides Property ValueType() As Type
    Get
      ' A value type set on the base wins. Otherwise the cell reports String, and the setter
      ' ignores assignments.
      Dim baseValueType As Type = MyBase.ValueType

      If baseValueType IsNot Nothing Then
        Return baseValueType
      End If
      Return defaultValueType

    End Get
    Set(ByVal value As Type)
      'Do nothing.
    End Set
  End Property

  Public Overrides Function Clone() As Object ' Return a cloned copy of the cell
    Dim dataGridViewCell As DGV_AudioInSlotSelectionComboBoxCell
    ' The base clone is a new instance of this type, so only fields copied explicitly below carry
    ' over.
    dataGridViewCell = DirectCast(MyBase.Clone(), DGV_AudioInSlotSelectionComboBoxCell)
    If dataGridViewCell IsNot Nothing Then
      ' Ensure that the device resources and the channel are copied.
      dataGridViewCell.DeviceResources = Me.DeviceResources
      dataGridViewCell.ChannelIndex = Me.ChannelIndex
    End If
    Return dataGridViewCell
  End Function


  <EditorBrowsable(EditorBrowsableState.Advanced)> _
  Public Overrides Sub DetachEditingControl()
    ' The grid reuses its editing control across cells. Unhooking here keeps a later edit from
    ' calling back into this cell.
    RemoveHandler EditingBox.SlotSelected, AddressOf Me.EditingControlSlotIdChanged
    EditingBox.Cleanup()
    MyBase.DetachEditingControl()
    ' Mono's base leaves the editing control on the grid, over the cell, where .NET's takes it off.
    If EditingBox.Parent Is DataGridView Then
      EditingBox.Visible = False
    End If
  End Sub

  ' Sets the value of the editing control to the value of the cell

  Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, ByVal dataGridViewCellStyle As System.Windows.Forms.DataGridViewCellStyle)
    MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)

    Dim ctl As AudioInSlotSelectionComboBox
    ctl = DirectCast(DataGridView.EditingControl, AudioInSlotSelectionComboBox)
    If (Not ctl Is Nothing) Then
      ctl.ChannelIndex = Me.ChannelIndex
      ctl.BorderStyle = BorderStyle.None
      ctl.DeviceResources = Me.DeviceResources
      Dim slot As String = initialFormattedValue.ToString()
      If (slot Is Nothing) Then
        ctl.Text = String.Empty
      Else
        ctl.Text = slot
      End If
      ' Must stay paired with the RemoveHandler in DetachEditingControl. An extra AddHandler would
      ' make one selection call EndEdit more than once.
      AddHandler ctl.SlotSelected, AddressOf Me.EditingControlSlotIdChanged
    End If
  End Sub

  Public Sub EditingControlSlotIdChanged(ByVal sender As Object, ByVal e As EventArgs)
    ' Choosing a slot ends the edit at once, committing the value without waiting for the user to
    ' leave the cell.
    DataGridView.EndEdit()
  End Sub

  Public Overrides Function ToString() As String
    Return "DataGridViewComboBoxCell { ColumnIndex=" & _
        ColumnIndex.ToString(System.Globalization.CultureInfo.CurrentCulture) & _
        ", RowIndex=" & RowIndex.ToString(System.Globalization.CultureInfo.CurrentCulture) & " }"
  End Function

#Region "Custome Painting"

  <ThreadStatic()> _
  Private Shared paintingSlotSelectionComboBox As AudioInSlotSelectionComboBox
  Protected Overloads Overrides Sub Paint(ByVal graphics As Graphics, ByVal clipBounds As Rectangle, ByVal cellBounds As Rectangle, ByVal rowIndex As Integer, ByVal cellState As DataGridViewElementStates, ByVal value As Object,
     ByVal formattedValue As Object, ByVal errorText As String, ByVal cellStyle As DataGridViewCellStyle, ByVal advancedBorderStyle As DataGridViewAdvancedBorderStyle, ByVal paintParts As DataGridViewPaintParts)
    Dim dgvLocal As DataGridView = Me.DataGridView
    If (dgvLocal Is Nothing) Then
      Return
    End If

    ' The DataGridView should have already forced the editing control to display the user-entered cell contents by the time
    ' the Paint method is called.  However, the question of whether the editing control should be displayed cannot be reliably 
    ' made since that decision may depend on the changes to the cell which are pending from the user action 
    ' that initiated painting (e.g. the cell that is being de-selected may still have invalid data that, once validated, 
    ' would turn the cell again into edit mode).
    ' 
    ' Therefore the task of checking which cell has an active editing control is not reliable at this point.  In such case this
    ' method will paint based on the current cell state and proper "placement" of the editing control will occurr later when
    ' the DataGridView regains control and is able to leave the cell being exited in a proper state. 

    Dim currentCellPaintingEditingControl As Boolean
    Dim currentCellAndColAndRowEditingControl As Boolean
    Dim dgvcaLocal As Point = dgvLocal.CurrentCellAddress

    currentCellPaintingEditingControl = dgvcaLocal.X = Me.ColumnIndex And _
                                        dgvcaLocal.Y = rowIndex

    ' Painting is skipped only for the cell that is both current and hosting a live editing
    ' control, because the control covers it.
    currentCellAndColAndRowEditingControl = currentCellPaintingEditingControl And dgvLocal.IsCurrentCellInEditMode

    'do not paint the cell that is hosting the editing control
    If Not currentCellAndColAndRowEditingControl AndAlso PartPainted(paintParts, _
                                  DataGridViewPaintParts.ContentForeground) Then

      Dim slotSelected As Boolean
      Dim cellBackColor As Color
      ' Right and bottom border widths come off the box. For example, a 60x22 cell with 1-pixel
      ' borders gives a 59x21 box.
      Dim borderWidths As Rectangle = Me.BorderWidths(advancedBorderStyle)

      Dim boxBounds As Rectangle = cellBounds
      boxBounds.Width -= borderWidths.Right
      boxBounds.Height -= borderWidths.Bottom

      ' Adjust for padding
      If Not cellStyle.Padding = Padding.Empty Then
        ' In right-to-left layout the right padding is the leading edge.
        If Me.DataGridView.RightToLeft = RightToLeft.Yes Then
          boxBounds.Offset(cellStyle.Padding.Right, cellStyle.Padding.Top)
        Else
          boxBounds.Offset(cellStyle.Padding.Left, cellStyle.Padding.Top)
        End If
        boxBounds.Width -= cellStyle.Padding.Horizontal
        boxBounds.Height -= cellStyle.Padding.Vertical
      End If

      slotSelected = Not (cellState And DataGridViewElementStates.Selected) = 0

      ' A bitmap is used to draw into and then stuck on the graphics object
      ' Create a new bitmap if the current one is too small.
      If renderingBitmap.Width < boxBounds.Width Or renderingBitmap.Height < boxBounds.Height Then
        renderingBitmap.Dispose()
        renderingBitmap = New Bitmap(boxBounds.Width, boxBounds.Height)
      End If
      'Set up painting control
      If paintingSlotSelectionComboBox.Parent Is Nothing OrElse Not paintingSlotSelectionComboBox.Parent.Visible Then
        ' Parented to the grid, but the Location below puts it above the grid's top edge. For
        ' example, height 20 gives Y = -120, so it never shows on screen.
        paintingSlotSelectionComboBox.Parent = Me.DataGridView
      End If

      paintingSlotSelectionComboBox.ChannelIndex = Me.ChannelIndex
      paintingSlotSelectionComboBox.ForeColor = cellStyle.ForeColor
      If Not Me.DataGridView.Rows(rowIndex).Selected Then
        paintingSlotSelectionComboBox.BackColor = cellStyle.BackColor
      Else
        paintingSlotSelectionComboBox.BackColor = cellStyle.SelectionBackColor
      End If
      paintingSlotSelectionComboBox.Font = cellStyle.Font
      paintingSlotSelectionComboBox.Width = boxBounds.Width
      paintingSlotSelectionComboBox.Height = boxBounds.Height
      paintingSlotSelectionComboBox.RightToLeft = Me.DataGridView.RightToLeft

      Dim noZonePoint As New Point(0, 0 - paintingSlotSelectionComboBox.Height - 100)
      paintingSlotSelectionComboBox.Location = noZonePoint
      paintingSlotSelectionComboBox.Text = formattedValue.ToString()

      ' The selection colour applies only when the cell is selected and the SelectionBackground
      ' part is being painted.
      If PartPainted(paintParts, DataGridViewPaintParts.SelectionBackground) And slotSelected Then
        cellBackColor = cellStyle.SelectionBackColor
      Else
        cellBackColor = cellStyle.BackColor
      End If
      If PartPainted(paintParts, DataGridViewPaintParts.Background) Then
        ' The bitmap is drawn over the cell, so alpha is forced to 255. For example,
        ' (128,200,200,200) becomes (255,200,200,200).
        If cellBackColor.A < 255 Then
          '/* The DataGridView will composite the color if it is not opaque. */
          cellBackColor = Color.FromArgb(255, cellBackColor)
        End If
        ' When the Background part is painted, this replaces the row-based back colour set above.
        paintingSlotSelectionComboBox.BackColor = cellBackColor
      End If

      ' Get adjusted bounds
      Dim bmpBounds As New Rectangle(0, 0, boxBounds.Width, boxBounds.Height)

      ' Skipped when borders or padding leave no positive area to draw.
      If bmpBounds.Width > 0 And bmpBounds.Height > 0 Then
        paintingSlotSelectionComboBox.DrawToBitmap(renderingBitmap, bmpBounds)
        graphics.DrawImage(renderingBitmap, New Rectangle(boxBounds.Location, boxBounds.Size), bmpBounds, GraphicsUnit.Pixel)
      End If

      ' Grid line drawn one pixel up and left of the cell bounds.
      Dim r As New Rectangle(cellBounds.X - 1, cellBounds.Y - 1, cellBounds.Width, cellBounds.Height)
      If r.Width > 0 And r.Height > 0 Then
        graphics.DrawRectangle(Pens.DarkGray, r)
      End If

      ' The dotted focus rectangle appears only on the current cell, and only when it is editable.
      If Me.DataGridView.CurrentCellAddress = New Point(Me.ColumnIndex, rowIndex) AndAlso Not Me.ReadOnly Then
        Using pen As New Pen(Color.Black)
          Dim rectFocus As Rectangle = New Rectangle(cellBounds.X, cellBounds.Y, cellBounds.Width - 2, cellBounds.Height - 2)
          pen.DashStyle = Drawing2D.DashStyle.Dot
          If r.Width > 0 And r.Height > 0 Then
            graphics.DrawRectangle(pen, rectFocus)
          End If
        End Using
      End If
    End If
  End Sub

#End Region

#Region "Utility Functions"

  Private Function PartPainted(ByVal paintParts As DataGridViewPaintParts, _
                                ByVal paintPart As DataGridViewPaintParts) As Boolean
    Return ((paintParts And paintPart) <> 0)
  End Function


#End Region


  Private Function GetAdjustedEditingControlBounds(ByVal editingControlBounds As Rectangle, ByVal cellStyle As DataGridViewCellStyle) As Rectangle
    Dim adjustment As Integer
    ' Insets 1 pixel on each side, and the width never goes below 0. Preferred height is the font
    ' height + 3. Middle alignments centre vertically and bottom ones push down. For example, a
    ' 24-pixel cell with a 13-pixel font gives an offset of (24 - 16) \ 2 = 4.
    editingControlBounds.X += 1
    editingControlBounds.Width = Math.Max(0, editingControlBounds.Width - 2)
    Dim preferredHeight As Integer = cellStyle.Font.Height + 3
    If preferredHeight < editingControlBounds.Height Then
      Select Case cellStyle.Alignment
        Case DataGridViewContentAlignment.MiddleLeft, _
             DataGridViewContentAlignment.MiddleCenter, _
             DataGridViewContentAlignment.MiddleRight
          adjustment = (editingControlBounds.Height - preferredHeight) \ 2
          editingControlBounds.Y += adjustment


        Case DataGridViewContentAlignment.BottomLeft, _
             DataGridViewContentAlignment.BottomCenter, _
             DataGridViewContentAlignment.BottomRight
          adjustment = editingControlBounds.Height - preferredHeight
          editingControlBounds.Y += adjustment
      End Select
    End If
    Return editingControlBounds
  End Function

  Public Overrides Sub PositionEditingControl(ByVal setLocation As Boolean, _
                                              ByVal setSize As Boolean, _
                                              ByVal cellBounds As Rectangle, _
                                              ByVal cellClip As Rectangle, _
                                              ByVal cellStyle As DataGridViewCellStyle, _
                                              ByVal singleVerticalBorderAdded As Boolean, _
                                              ByVal singleHorizontalBorderAdded As Boolean, _
                                              ByVal isFirstDisplayedColumn As Boolean, _
                                              ByVal isFirstDisplayedRow As Boolean)
    Dim editingPanelBounds As Rectangle
    Try
      editingPanelBounds = PositionEditingPanel(cellBounds, cellClip, cellStyle, singleVerticalBorderAdded, singleHorizontalBorderAdded, isFirstDisplayedColumn, isFirstDisplayedRow)
    Catch ex As NotImplementedException
      ' Mono has no editing panel: its grid hosts the editing control itself, at the cell's bounds.
      editingPanelBounds = cellBounds
    End Try
    editingPanelBounds = GetAdjustedEditingControlBounds(editingPanelBounds, cellStyle)
    ' The control is placed within the bounds the base editing panel returns.
    DataGridView.EditingControl.Location = New Point(editingPanelBounds.X, editingPanelBounds.Y)
    DataGridView.EditingControl.Size = New Size(editingPanelBounds.Width, editingPanelBounds.Height)
  End Sub

  Friend Function TranslateAlignment(ByVal align As DataGridViewContentAlignment) As HorizontalAlignment
    Const rightAlignedAnyValue As DataGridViewContentAlignment = DataGridViewContentAlignment.TopRight Or _
                 DataGridViewContentAlignment.MiddleRight Or _
                 DataGridViewContentAlignment.BottomRight
    Const centerAlignedValue As DataGridViewContentAlignment = DataGridViewContentAlignment.TopCenter Or _
                                   DataGridViewContentAlignment.MiddleCenter Or _
                                   DataGridViewContentAlignment.BottomCenter
    ' Any right alignment wins over centre. Everything else maps to Left.
    If (align And rightAlignedAnyValue) <> 0 Then
      Return HorizontalAlignment.Right
    ElseIf (align And centerAlignedValue) <> 0 Then
      Return HorizontalAlignment.Center
    Else
      Return HorizontalAlignment.Left
    End If

  End Function

  '/* Override the OnMouseClick so we can do a drop down if the mouse was clicked on the drop down commandbutton */
  Protected Overrides Sub OnMouseClick(ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs)

    MyBase.OnMouseClick(e)


    ' Only a left click on an editable cell with no active editor starts editing.
    If e.Button = System.Windows.Forms.MouseButtons.Left AndAlso _
      Not Me.DataGridView.CurrentCell.ReadOnly AndAlso _
      Not Me.DataGridView.IsCurrentCellInEditMode Then

      Me.DataGridView.BeginEdit(True)

      ' e.Location is cell-relative, and the painting combo is sized to the cell's box. So the
      ' fly-out button's X there stands in for where the button appears in the cell.
      If e.Location.X > paintingSlotSelectionComboBox._FlyOutButton.Location.X Then
        DirectCast(Me.DataGridView.EditingControl, AudioInSlotSelectionComboBox).IsDropDownOpen = True
      End If
    End If

  End Sub

  Public Overrides Function KeyEntersEditMode(ByVal e As System.Windows.Forms.KeyEventArgs) As Boolean
    ' Digit keys start editing, so the first digit typed reaches the editor.
    If Limits.IsKeyCodeNumeric(e.KeyCode) Then
      Return True
    End If
    Return MyBase.KeyEntersEditMode(e)
  End Function

  '   the audio input base slot of the device can change;
  '   we just need to invalidate the cell here so that it is repainted
  Private Sub handleDeviceChange(ByVal sender As Object, ByVal e As PropertyChangedEventArgs)

    If e.PropertyName = "AudioInBaseSlot" Then
      ' Repaints only when the cell is attached to a grid at a real row and column. Shared cells
      ' with index -1 are skipped.
      If (Me.DataGridView IsNot Nothing) AndAlso (Me.RowIndex > -1) AndAlso Me.ColumnIndex > -1 Then
        Me.DataGridView.InvalidateCell(Me)
      End If
    End If
  End Sub

End Class
