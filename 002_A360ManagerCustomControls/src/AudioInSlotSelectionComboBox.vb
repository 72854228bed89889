''' <summary>
''' Slot text box with a fly-out button. The button opens AudioInSlotSelectionForm just below the
''' control, and a slot picked there or committed in the text box raises SlotSelected.
''' </summary>
Public Class AudioInSlotSelectionComboBox
  Implements IDeviceResources

  Public Event SlotSelected(ByVal sender As Object, ByVal e As SlotSelectedEventArgs)

  Private _resources As DeviceResources
  Private _channelIndex As Integer = INVALID_AUDIO_CHAN_VALUE
  Private _dropDown As AudioInSlotSelectionForm

  Public Property DeviceResources() As DeviceResources Implements IDeviceResources.DeviceResources
    Get
      Return _resources
    End Get
    Set(ByVal value As DeviceResources)
      _resources = value
    End Set
  End Property

  Public Property ChannelIndex() As Integer
    Get
      Return _channelIndex
    End Get
    Set(ByVal value As Integer)
      _channelIndex = value
    End Set
  End Property

  Public Overrides Property Text() As String
    Get
      Return _SlotTextEntryBox.Text
    End Get
    Set(ByVal value As String)
      _SlotTextEntryBox.Text = value
    End Set
  End Property

  Public Property IsDropDownOpen() As Boolean
    Get
      Return _dropDown IsNot Nothing
    End Get
    Set(ByVal value As Boolean)
      If value = IsDropDownOpen Then
        Return
      End If
      If value Then
        _dropDown = New AudioInSlotSelectionForm With {.DeviceResources = DeviceResources, .ChanIndex = ChannelIndex, .ChanCurrentSlot = Parser.ParseAudioSlotIdText(Text), .Location = PointToScreen(New Point(0, Height))}
        AddHandler _dropDown.SlotSelected, AddressOf DropDownSlotSelected
        ' A pop-up that closes itself, from its close box for instance, is already gone.
        AddHandler _dropDown.FormClosing, Sub() _dropDown = Nothing
        _dropDown.Show(FindForm())
      Else
        disposeDropDown()
      End If
    End Set
  End Property

  Public Sub disposeDropDown()
    Dim dropDown As AudioInSlotSelectionForm = _dropDown
    _dropDown = Nothing
    If dropDown IsNot Nothing Then
      dropDown.Close()
      dropDown.Dispose()
    End If
  End Sub

  Public Sub CommitText()
    _SlotTextEntryBox.CommitText()
  End Sub

  Protected Overridable Sub OnSlotSelected(ByVal slot As Integer)
    RaiseEvent SlotSelected(Me, New SlotSelectedEventArgs(slot))
  End Sub

  ' DGV_AudioInSlotSelectionComboBoxCell paints this control with DrawToBitmap, which under Mono
  ' draws no child controls, so the slot text is also painted here, under the text box.
  Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
    MyBase.OnPaint(e)
    TextRenderer.DrawText(e.Graphics, Text, Font, _SlotTextEntryBox.Bounds, ForeColor, TextFormatFlags.Left)
  End Sub

  Private Sub _FlyOutButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _FlyOutButton.Click
    IsDropDownOpen = True
  End Sub

  Private Sub DropDownSlotSelected(ByVal sender As Object, ByVal e As SlotSelectedEventArgs)
    _SlotTextEntryBox.SlotId = e.SlotValue
    IsDropDownOpen = False
  End Sub

  Private Sub _SlotTextEntryBox_SlotSelected(ByVal sender As Object, ByVal e As SlotSelectedEventArgs) Handles _SlotTextEntryBox.SlotSelected
    OnSlotSelected(e.SlotValue)
  End Sub

End Class
