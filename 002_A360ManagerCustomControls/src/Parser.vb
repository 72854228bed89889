' Turns one-based slot text back into a zero-based id. "1" gives 0, and text that is non-numeric
' or out of range gives INVALID_AUDIO_SLOT_VALUE.
Imports A360.ChannelManager.DataStore


Public Module Parser
    Public Function ParseAudioSlotIdText(ByVal text As String) As Integer
        Dim slot As Integer

        If (Integer.TryParse(text, slot) = True) Then
            ' The range check is made after subtracting one.
            If (Limits.IsSlotIdValid(slot - 1) = True) Then
                Return slot - 1
            Else
                Return INVALID_AUDIO_SLOT_VALUE
            End If
        Else
            Return INVALID_AUDIO_SLOT_VALUE
        End If

    End Function
End Module
