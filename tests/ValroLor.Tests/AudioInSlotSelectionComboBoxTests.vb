''' <summary>
''' Drives AudioInSlotSelectionComboBox through its fly-out pop-up on a shown form and checks both
''' ways the pop-up can end. The combo gives the pop-up its channel, its resources, a screen point
''' just under itself and the slot parsed from its text. The answer comes back as text and as a
''' SlotSelected event.
''' </summary>
Public Class AudioInSlotSelectionComboBoxTests

    <Fact>
    Public Sub TheFlyOutOpensThePopUpAndAPickedSlotLandsInTheText()
        Dim combo As New AudioInSlotSelectionComboBox With {.ChannelIndex = 2, .DeviceResources = New DeviceResources, .Location = New Point(10, 10), .Text = "5"}
        Dim reported As New List(Of Integer)
        AddHandler combo.SlotSelected, Sub(sender, e) reported.Add(e.SlotValue)
        Using form As Form = ShowOnForm(combo)
            combo._FlyOutButton.PerformClick()
            Pump()
            Dim popUp As AudioInSlotSelectionForm = OpenSlotForm()
            Assert.True(combo.IsDropDownOpen)
            Assert.Equal(2, popUp.ChanIndex)
            ' The text "5" parses zero-based, so the pop-up starts on slot 4.
            Assert.Equal(4, popUp.ChanCurrentSlot)
            Assert.Same(combo.DeviceResources, popUp.DeviceResources)
            Assert.Equal(combo.PointToScreen(New Point(0, combo.Height)), popUp.Location)

            SlotButton(popUp, 9).PerformClick()
            Pump()
            ' Button 9 is shown one-based, so the text becomes "10" while the event carries 9.
            Assert.Equal("10", combo.Text)
            Assert.Equal({9}, reported)
            Assert.False(combo.IsDropDownOpen)
            Assert.Null(OpenSlotForm())
        End Using
    End Sub

    <Fact>
    Public Sub ClosingThePopUpKeepsTheOldSlot()
        Dim combo As New AudioInSlotSelectionComboBox With {.Text = "5"}
        Dim reported As New List(Of Integer)
        AddHandler combo.SlotSelected, Sub(sender, e) reported.Add(e.SlotValue)
        Using form As Form = ShowOnForm(combo)
            combo.IsDropDownOpen = True
            Pump()
            OpenSlotForm().Close()
            Pump()
            Assert.False(combo.IsDropDownOpen)
            Assert.Null(OpenSlotForm())
            Assert.Equal("5", combo.Text)
            ' Closing without a pick still reports the starting slot, 4 for "5", and the text is
            ' unchanged.
            Assert.Equal({4}, reported)
        End Using
    End Sub

End Class
