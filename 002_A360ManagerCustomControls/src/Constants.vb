''' <summary>
''' Shared values for the slot controls: the text shown for no slot, the slot range 0 to 63 with 255
''' as the invalid marker, a cell colour and tooltip delays. Fields not marked ReadOnly are plain
''' variables that assembly code can reassign.
''' </summary>
Friend Module Constants

  Public INVALID_AUDIO_SLOT_TEXT As String = "None"
  Public INVALID_AUDIO_SLOT_DIGIT_TEXT As String = "- -"

  Public INVALID_AUDIO_SLOT_VALUE As Integer = &HFF
  Public MIN_AUDIO_SLOT_VALUE As Integer = &H0
  Public MAX_AUDIO_SLOT_VALUE As Integer = &H3F
  Public INVALID_AUDIO_CHAN_VALUE As Integer = &HFF

  Friend ReadOnly audioSlotSelectionButtonCellColor As Color = Color.FromArgb(255, 170, 170, 170)
  Friend ReadOnly toolTipInitialDelay As Integer = 500
  Friend ReadOnly toolTipReshowDelay As Integer = 500
  Friend ReadOnly toolTipAutoPopDelay As Integer = 5000


End Module
