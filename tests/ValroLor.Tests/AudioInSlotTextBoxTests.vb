''' <summary>
''' Exercises AudioInSlotTextBox through its protected key-down, key-press and wheel handlers. Its
''' text is one-based, with "- -" for no slot. Stepping only rewrites the text, while SlotId and
''' SlotSelected change when Enter commits it.
''' </summary>
Public Class AudioInSlotTextBoxTests

    Private Shared Function Key(ByVal box As AudioInSlotTextBox, ByVal keyCode As Keys) As KeyEventArgs
        Dim e As New KeyEventArgs(keyCode)
        Raise(box, "OnKeyDown", e)
        Return e
    End Function

    <Fact>
    Public Sub ArrowsAndWheelStepTheTextThroughNoneWithoutCommitting()
        Using box As New AudioInSlotTextBox With {.Text = "64"}
            ' Up from "64" wraps through "- -" to "1", and Down walks back the same way.
            Key(box, Keys.Up)
            Assert.Equal("- -", box.Text)
            Key(box, Keys.Up)
            Assert.Equal("1", box.Text)
            Key(box, Keys.Down)
            Assert.Equal("- -", box.Text)
            Key(box, Keys.Down)
            Assert.Equal("64", box.Text)
            Raise(box, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 0, 0, 120))
            Assert.Equal("- -", box.Text)
            Raise(box, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 0, 0, -240))
            ' One wheel event moves one step whatever its size, so -240 goes from "- -" back to
            ' "64" only, not on to "63".
            Assert.Equal("64", box.Text)
            ' SlotId is still 255, because stepping commits nothing.
            Assert.Equal(255, box.SlotId)
        End Using
    End Sub

    <Fact>
    Public Sub EnterCommitsTheTextAndReportsTheSlot()
        Using box As New AudioInSlotTextBox With {.Text = "12"}
            Dim reported As New List(Of Integer)
            AddHandler box.SlotSelected, Sub(sender, e) reported.Add(e.SlotValue)
            Assert.True(Key(box, Keys.Enter).Handled)
            Assert.Equal(11, box.SlotId)
            Assert.Equal({11}, reported)

            box.Text = "99"
            Key(box, Keys.Enter)
            ' "99" is past slot 64, so Enter commits 255 and rewrites the text as "- -".
            Assert.Equal(255, box.SlotId)
            Assert.Equal("- -", box.Text)
            Assert.Equal({11, 255}, reported)
        End Using
    End Sub

    <Fact>
    Public Sub ALetterIsRefusedAndADigitLetThrough()
        Using box As New AudioInSlotTextBox
            ' A letter is stopped at both key-down and key-press, while a digit passes both.
            Assert.True(Key(box, Keys.A).Handled)
            Dim letter As New KeyPressEventArgs("a"c)
            Raise(box, "OnKeyPress", letter)
            Assert.True(letter.Handled)

            Assert.False(Key(box, Keys.D5).Handled)
            Dim digit As New KeyPressEventArgs("5"c)
            Raise(box, "OnKeyPress", digit)
            Assert.False(digit.Handled)
        End Using
    End Sub

End Class
