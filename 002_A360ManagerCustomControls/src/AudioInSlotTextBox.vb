' Text box for choosing an audio slot number: it accepts only keys that Limits.IsKeyCodeNumeric
' approves, lets Up, Down and the mouse wheel step the shown number, and commits on Enter.
' Stepping changes only Text. SlotId and the SlotSelected event change only when CommitText parses
' Text into the SlotId setter, or when code sets SlotId directly. OnKeyDown records whether the
' key was numeric, and OnKeyPress for the same keystroke reads that flag to drop the character.
Imports A360ManagerDataStore

Public Class AudioInSlotTextBox
  Inherits TextBox

#Region "Public Events"

  Public Delegate Sub SlotSelectedEventHandler(ByVal sender As Object, ByVal e As SlotSelectedEventArgs)

  Public Event SlotSelected As SlotSelectedEventHandler

#End Region

#Region "Private Fields"
  Private _isKeyPressNumeric As Boolean
  Private _slotId As Integer = INVALID_AUDIO_SLOT_VALUE

#End Region

  Public Property SlotId() As Integer
    Get
      Return _slotId
    End Get
    Set(ByVal Value As Integer)
      ' Any value that fails the check is stored as INVALID_AUDIO_SLOT_VALUE, so SlotId holds
      ' either a valid slot or that marker. The text is reformatted and SlotSelected is raised
      ' even when the value is unchanged.
      If Not Limits.IsSlotIdValid(Value) Then
        _slotId = INVALID_AUDIO_SLOT_VALUE
      Else
        _slotId = Value
      End If
      Me.Text = Formatter.FormatAudioSlotIdAsDigitText(_slotId)
      OnSlotSelected()
    End Set
  End Property

  Protected Overrides Sub OnPreviewKeyDown(ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)  'Have to handle preview key down to capture the Enter key.
    MyBase.OnPreviewKeyDown(e)

    If e.KeyCode = Keys.Enter Then
      e.IsInputKey = True
    End If
  End Sub

  Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
    MyBase.OnKeyDown(e)

    _isKeyPressNumeric = Limits.IsKeyCodeNumeric(e.KeyCode)
    ' Or does not short-circuit, so HandleKeyPress runs for every key. The key is swallowed when
    ' it is Enter, Up or Down, or when it is not numeric.
    e.Handled = HandleKeyPress(e.KeyCode) Or Not _isKeyPressNumeric
  End Sub

  Protected Overrides Sub OnKeyPress(ByVal e As System.Windows.Forms.KeyPressEventArgs)
    MyBase.OnKeyPress(e)

    If Not _isKeyPressNumeric Then
      e.Handled = True
    End If
  End Sub

  Protected Overrides Sub OnClick(ByVal e As EventArgs)
    MyBase.OnClick(e)
    SelectAll()
  End Sub

  Protected Overridable Sub OnSlotSelected()
    RaiseEvent SlotSelected(Me, New SlotSelectedEventArgs(SlotId))
  End Sub

  Public Sub CommitText()
    SlotId = Parser.ParseAudioSlotIdText(Me.Text)
  End Sub

  Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
    MyBase.OnMouseWheel(e)
    ' The wheel only steps the text, as an arrow key would; nothing is committed, and a Delta of
    ' zero does nothing.
    If (e.Delta > 0) Then
      HandleKeyPress(Keys.Up)
    ElseIf (e.Delta < 0) Then
      HandleKeyPress(Keys.Down)
    End If
  End Sub

  Private Function HandleKeyPress(ByVal keyVal As Keys) As Boolean
    Dim retVal As Boolean = False

    Dim shownSlotId As Integer

   Select Case keyVal
      Case Keys.Enter
        CommitText()
        retVal = True
      Case Keys.Up  'VK_UP
        shownSlotId = Parser.ParseAudioSlotIdText(Me.Text)
        If Limits.IsSlotIdValid(shownSlotId + 1) Then
          Me.Text = Formatter.FormatAudioSlotIdAsDigitText(shownSlotId + 1)
        Else
          ' Up from MAX_AUDIO_SLOT_VALUE shows the none text. From any other value whose successor
          ' fails the check, it restarts at MIN_AUDIO_SLOT_VALUE, which gives 62, 63, none, 0 when
          ' 255 + 1 fails.
          If shownSlotId = MAX_AUDIO_SLOT_VALUE Then
            Me.Text = Formatter.FormatAudioSlotIdAsDigitText(INVALID_AUDIO_SLOT_VALUE)
          Else
            Me.Text = Formatter.FormatAudioSlotIdAsDigitText(MIN_AUDIO_SLOT_VALUE)
          End If
        End If
        SelectAll()
        retVal = True
      Case Keys.Down  'VK_DOWN
        shownSlotId = Parser.ParseAudioSlotIdText(Me.Text)
        If Limits.IsSlotIdValid(shownSlotId - 1) Then
          Me.Text = Formatter.FormatAudioSlotIdAsDigitText(shownSlotId - 1)
        Else
          ' This mirrors Up: one step below MIN shows none, and a failed step from any other value
          ' jumps to MAX.
          If shownSlotId = MIN_AUDIO_SLOT_VALUE Then
            Me.Text = Formatter.FormatAudioSlotIdAsDigitText(INVALID_AUDIO_SLOT_VALUE)
          Else
            Me.Text = Formatter.FormatAudioSlotIdAsDigitText(MAX_AUDIO_SLOT_VALUE)
          End If
        End If
        SelectAll()
        retVal = True
      Case Else
        'do nothing
    End Select

    Return retVal
  End Function

End Class
