' Turns zero-based audio slot ids and channel fields into display text. Valid slot ids are shown
' one-based, and invalid ones become fixed texts from the data store. A null or empty channel
' label is replaced by the channel id in the form "(Ch id)". FormatOutputSlotText starts from
' FormatAudioSlotIdAsText and appends the source details.
Imports A360.ChannelManager.DataStore

Public Module Formatter
    ''' <summary>
    ''' Slot 0 gives "1". Validity comes from Limits.IsSlotIdValid.
    ''' </summary>
    Public Function FormatAudioSlotIdAsText(ByVal slotId As Int32) As String
        If IsSlotIdValid(slotId) = False Then
            Return INVALID_AUDIO_SLOT_TEXT
        Else
            Return (slotId + 1).ToString
        End If
    End Function

    ''' <summary>
    ''' Same as FormatAudioSlotIdAsText, except that an invalid id gives the digit text constant.
    ''' </summary>
    Public Function FormatAudioSlotIdAsDigitText(ByVal slotId As Int32) As String
        If IsSlotIdValid(slotId) = False Then
            Return INVALID_AUDIO_SLOT_DIGIT_TEXT
        Else
            Return (slotId + 1).ToString
        End If
    End Function

    ''' <summary>
    ''' A null or empty label with chanId "5" gives "(Ch 5)".
    ''' </summary>
    Public Function FormatAudioChanLabel(ByVal chanId As String, ByVal chanLabel As String) As String
        If (chanLabel Is Nothing OrElse chanLabel.Length = 0) Then
            Return "(Ch " + chanId + ")"
        Else
            Return (chanLabel)
        End If
    End Function

    Public Function FormatOutputSlotText(ByVal slotId As Int32, ByVal audioPresent As Boolean, ByVal srcChannelId As String, ByVal srcChannelLabel As String, ByVal srcDeviceLabel As String) As String
        Dim slotText As String

        slotText = Formatter.FormatAudioSlotIdAsText(slotId)
        ' Compares with the invalid constant, not IsSlotIdValid. Slot 2 with audio, label "Mic"
        ' and device "Desk" gives "3, Mic, Desk". Without a label and with id "7" it gives "3, (Ch
        ' 7), Desk". Without audio it gives "3, No Active Input".
        If Not slotId = INVALID_AUDIO_SLOT_VALUE Then
            If audioPresent Then
                If (srcChannelLabel IsNot Nothing AndAlso srcChannelLabel.Length > 0) Then
                    slotText = slotText + ", " + srcChannelLabel + ", " + srcDeviceLabel
                Else
                    slotText = slotText + ", (Ch " + srcChannelId + "), " + srcDeviceLabel
                End If
            Else
                slotText = slotText + ", No Active Input"
            End If
        End If

        Return slotText
    End Function

    Public Function FormatChannelRequestErrorText(ByVal srcChannelId As String, ByVal srcChannelLabel As String, ByVal srcDeviceLabel As String) As String
        Dim errorText As String

        errorText = "(Ch " + srcChannelId + ")"
        If (srcChannelLabel IsNot Nothing AndAlso srcChannelLabel.Length > 0) Then
            errorText = errorText + ", " + srcChannelLabel + ", " + srcDeviceLabel
        Else
            errorText = errorText + ", Channel Unnamed, " + srcDeviceLabel
        End If

        Return errorText
    End Function
End Module
