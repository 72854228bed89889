''' <summary>
''' One slot button of AudioInSlotSelectionForm. The slot owner's description is shown as the
''' button's tooltip.
''' </summary>
Public Class AudioInSlotIdButton
  Inherits Button

  Private _slotOwnerDescription As String = String.Empty
  Private _toolTip As New ToolTip With {.InitialDelay = toolTipInitialDelay, .ReshowDelay = toolTipReshowDelay, .AutoPopDelay = toolTipAutoPopDelay}

  Public Property SlotId As Integer = INVALID_AUDIO_SLOT_VALUE

  Public Property SlotInUse As Boolean

  Public Property SlotOwnerDescription() As String
    Get
      Return _slotOwnerDescription
    End Get
    Set(ByVal value As String)
      _slotOwnerDescription = value
      _toolTip.SetToolTip(Me, value)
    End Set
  End Property

  ' Mono draws a caption only where a whole line fits 4 pixels inside the button, which leaves the
  ' 19-pixel slot buttons blank, so the caption is drawn here over the whole button.
  Protected Overrides Sub OnPaint(ByVal pevent As PaintEventArgs)
    MyBase.OnPaint(pevent)
    TextRenderer.DrawText(pevent.Graphics, Text, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
  End Sub

  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing Then
      _toolTip.Dispose()
    End If
    MyBase.Dispose(disposing)
  End Sub

End Class
