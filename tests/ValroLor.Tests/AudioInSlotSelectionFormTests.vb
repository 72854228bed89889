''' <summary>
''' Shows AudioInSlotSelectionForm on its own and moves its selection with the keys and the wheel.
''' The selection is read back as the SlotId of the focused button. Slots sit four to a row,
''' zero-based from 0 to 63, with 255 as None above the first row. Moving only shifts focus, and a
''' slot is reported once, by a click, by Escape or by closing.
''' </summary>
Public Class AudioInSlotSelectionFormTests

    Private Shared Function ShowPopUp(ByVal currentSlot As Integer, ByVal reported As List(Of Integer)) As AudioInSlotSelectionForm
        ' Channel index 3 is labelled "Channel 2", since index 2 * N - 1 names channel N.
        Dim popUp As New AudioInSlotSelectionForm With {.ChanIndex = 3, .ChanCurrentSlot = currentSlot}
        AddHandler popUp.SlotSelected, Sub(sender, e) reported.Add(e.SlotValue)
        popUp.Show()
        Pump()
        Return popUp
    End Function

    Private Shared Function Selected(ByVal popUp As AudioInSlotSelectionForm) As Integer
        Return DirectCast(popUp.ActiveControl, AudioInSlotIdButton).SlotId
    End Function

    <Fact>
    Public Sub ShownWithAChannelItMarksItsSlotAndTheArrowsMoveOnTheGrid()
        Dim reported As New List(Of Integer)
        Using popUp As AudioInSlotSelectionForm = ShowPopUp(5, reported)
            Assert.Equal(Color.LightGreen, SlotButton(popUp, 5).BackColor)
            Assert.Equal("Channel 2", popUp.ChanId)
            Dim steps As New List(Of Integer)
            For Each key As Keys In {Keys.Up, Keys.Up, Keys.Down, Keys.Right, Keys.Right, Keys.Right, Keys.Right, Keys.Left, Keys.Down}
                Assert.True(CBool(Raise(popUp, "ProcessDialogKey", key)))
                steps.Add(Selected(popUp))
            Next
            ' From 5, Up steps four back to 1 and then to None (255), and Down from None lands on
            ' 0. Right stops at 3, the row's end, and Down from 2 adds four, giving 6.
            Assert.Equal({1, 255, 0, 1, 2, 3, 3, 2, 6}, steps)
            Assert.Empty(reported)
        End Using
    End Sub

    <Fact>
    Public Sub TheBottomRowAndTheLastSlotStayPut()
        Using popUp As AudioInSlotSelectionForm = ShowPopUp(62, New List(Of Integer))
            Raise(popUp, "ProcessDialogKey", Keys.Down)
            Assert.Equal(62, Selected(popUp))
            Raise(popUp, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 0, 0, -120))
            Raise(popUp, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 0, 0, -120))
            ' 62 is already in the last row, so Down keeps it. A negative wheel delta steps one
            ' slot on, and 63, the last slot, holds.
            Assert.Equal(63, Selected(popUp))
        End Using
    End Sub

    <Fact>
    Public Sub TheWheelStepsThroughNone()
        Using popUp As AudioInSlotSelectionForm = ShowPopUp(1, New List(Of Integer))
            Dim steps As New List(Of Integer)
            For Each delta As Integer In {120, 120, 120, -120}
                Raise(popUp, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 0, 0, delta))
                steps.Add(Selected(popUp))
            Next
            ' A positive delta steps back, from 1 to 0 and then to None, which holds. A negative
            ' delta returns to 0.
            Assert.Equal({0, 255, 255, 0}, steps)
        End Using
    End Sub

    <Fact>
    Public Sub AClickReportsThatSlot()
        Dim reported As New List(Of Integer)
        Using popUp As AudioInSlotSelectionForm = ShowPopUp(5, reported)
            SlotButton(popUp, 40).PerformClick()
            popUp.Close()
        End Using
        Assert.Equal({40}, reported)
    End Sub

    <Fact>
    Public Sub EscapeOrClosingReportsTheOldSlotOnce()
        Dim reported As New List(Of Integer)
        Using popUp As AudioInSlotSelectionForm = ShowPopUp(5, reported)
            Raise(popUp, "ProcessDialogKey", Keys.Up)
            Assert.True(CBool(Raise(popUp, "ProcessDialogKey", Keys.Escape)))
            popUp.Close()
        End Using
        ' Escape reports the slot the pop-up was shown with, not the one Up moved to, and the
        ' later Close adds nothing.
        Assert.Equal({5}, reported)

        reported.Clear()
        ShowPopUp(7, reported).Close()
        Pump()
        Assert.Equal({7}, reported)
    End Sub

End Class
