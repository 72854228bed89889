''' <summary>
''' Pins the text conversions of Parser, Formatter and Limits. Slot text is one-based and slot ids
''' are zero-based, so "1" is 0 and "64" is 63. Text outside 1 to 64, "- -" and Nothing all parse to
''' 255.
''' </summary>
Public Class ParserFormatterTests

    <Fact>
    Public Sub SlotTextIsOneBasedAndAnythingElseIsTheInvalidSlot()
        Assert.Equal(0, Parser.ParseAudioSlotIdText("1"))
        Assert.Equal(63, Parser.ParseAudioSlotIdText("64"))
        Assert.Equal(255, Parser.ParseAudioSlotIdText("65"))
        Assert.Equal(255, Parser.ParseAudioSlotIdText("- -"))
        Assert.Equal(255, Parser.ParseAudioSlotIdText(Nothing))

        Assert.Equal("1", Formatter.FormatAudioSlotIdAsText(0))
        ' 64 lies past the last slot, 63, so it formats as "None". The digit form writes "- -" for
        ' -1.
        Assert.Equal("None", Formatter.FormatAudioSlotIdAsText(64))
        Assert.Equal("64", Formatter.FormatAudioSlotIdAsDigitText(63))
        Assert.Equal("- -", Formatter.FormatAudioSlotIdAsDigitText(-1))
    End Sub

    <Fact>
    Public Sub ChannelLabelFallsBackToTheChannelId()
        ' An empty or missing channel name falls back to "(Ch " followed by the channel id and
        ' ")".
        Assert.Equal("(Ch 7)", Formatter.FormatAudioChanLabel("7", Nothing))
        Assert.Equal("(Ch 7)", Formatter.FormatAudioChanLabel("7", ""))
        Assert.Equal("Vox", Formatter.FormatAudioChanLabel("7", "Vox"))
    End Sub

    <Fact>
    Public Sub OutputSlotTextNamesItsSourceOrItsAbsence()
        ' The slot is written one-based, then the channel label, then the last argument. False
        ' replaces the names with "No Active Input", and 255 or 100, both past slot 63, become
        ' "None".
        Assert.Equal("3, Vox, Desk", Formatter.FormatOutputSlotText(2, True, "7", "Vox", "Desk"))
        Assert.Equal("3, (Ch 7), Desk", Formatter.FormatOutputSlotText(2, True, "7", "", "Desk"))
        Assert.Equal("3, No Active Input", Formatter.FormatOutputSlotText(2, False, "7", "Vox", "Desk"))
        Assert.Equal("None", Formatter.FormatOutputSlotText(255, True, "7", "Vox", "Desk"))
        Assert.Equal("None, No Active Input", Formatter.FormatOutputSlotText(100, False, "7", "Vox", "Desk"))
    End Sub

    <Fact>
    Public Sub ChannelRequestErrorTextStartsWithTheChannelId()
        Assert.Equal("(Ch 7), Vox, Desk", Formatter.FormatChannelRequestErrorText("7", "Vox", "Desk"))
        ' A missing name reads "Channel Unnamed".
        Assert.Equal("(Ch 7), Channel Unnamed, Desk", Formatter.FormatChannelRequestErrorText("7", Nothing, "Desk"))
    End Sub

    <Fact>
    Public Sub OnlyDigitMinusAndEditingKeysCountAsNumeric()
        ' Space, Back and Delete count as numeric alongside the digit and minus keys.
        For Each key As Keys In {Keys.D0, Keys.D9, Keys.NumPad5, Keys.OemMinus, Keys.Subtract, Keys.Back, Keys.Delete, Keys.Space}
            Assert.True(Limits.IsKeyCodeNumeric(key), key.ToString())
        Next
        For Each key As Keys In {Keys.A, Keys.Up, Keys.Enter, Keys.Oemcomma}
            Assert.False(Limits.IsKeyCodeNumeric(key), key.ToString())
        Next
    End Sub

End Class
