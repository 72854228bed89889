''' <summary>
''' A popup form lets the user pick an audio input slot for one channel from a panel of slot
''' buttons, by clicking, by the arrow keys or by the mouse wheel. The constructor indexes each
''' button by its SlotId and wires up its Click handler. Callers set ChanIndex and ChanCurrentSlot
''' before showing the form, and OnShown then highlights the current slot and makes it the cursor
''' for key and wheel moves. Every outcome goes through OnSlotSelected, which raises SlotSelected
''' and sets a flag. Because of that flag, closing or deactivating the form without a choice reports
''' the existing slot instead.
''' </summary>
Public Class AudioInSlotSelectionForm
    Inherits Form
    Implements IDeviceResources

    Public Event SlotSelected(ByVal sender As Object, ByVal e As SlotSelectedEventArgs)
    Private _resources As DeviceResources
    ''' <summary>
    ''' Keyed by each button's SlotId, so two buttons with the same SlotId make Add throw in the
    ''' constructor.
    ''' </summary>
    Private _slotSelectButtons As New Dictionary(Of Integer, AudioInSlotIdButton)
    Private _chanCurrentSlot As Integer = Constants.INVALID_AUDIO_SLOT_VALUE
    Private _chanIndex As Integer = Constants.INVALID_AUDIO_CHAN_VALUE
    ''' <summary>
    ''' Stays Nothing unless OnShown ran with a valid ChanIndex; until then, keys go to the base
    ''' handler and the wheel is ignored.
    ''' </summary>
    Private _currentUserSelection As AudioInSlotIdButton
    ''' <summary>
    ''' Set only by OnSlotSelected, so the close and deactivate fallbacks stay quiet once a choice
    ''' has been reported.
    ''' </summary>
    Private _slotSelected As Boolean = False

    Public Property DeviceResources As DeviceResources Implements IDeviceResources.DeviceResources
        Get
            Return _resources
        End Get
        Set(value As DeviceResources)
            _resources = value
        End Set
    End Property

    Public Property ChanIndex() As Integer
        Get
            Return _chanIndex
        End Get
        Set(value As Integer)
            _chanIndex = value
        End Set
    End Property

    Public Property ChanId() As String
        Get
            Return Me.LabelChannel.Text
        End Get
        Set(value As String)
            Me.LabelChannel.Text = value
        End Set
    End Property

    Public Property ChanCurrentSlot() As Integer
        Get
            Return _chanCurrentSlot
        End Get
        Set(value As Integer)
            _chanCurrentSlot = value
        End Set
    End Property

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        For Each ctrl As Control In Me._ButtonPanel.Controls

            ' Every control in the panel must be an AudioInSlotIdButton, because DirectCast throws
            ' for any other type rather than yielding Nothing.
            Dim btn As AudioInSlotIdButton = DirectCast(ctrl, AudioInSlotIdButton)
            If btn IsNot Nothing Then
                AddHandler btn.Click, AddressOf SlotSelectButtonPressed
                _slotSelectButtons.Add(btn.SlotId, btn)
            End If
        Next
    End Sub

    Protected Overrides Sub OnShown(ByVal e As EventArgs)

        If (ChanIndex <> Constants.INVALID_AUDIO_CHAN_VALUE) Then
            ' Pairs of indices share one number: ChanIndex 3 gives (3+1)>>1 = 2, so the label
            ' reads "Channel 2", and ChanIndex 4 gives 2 as well.
            Me.ChanId = "Channel " & (((ChanIndex + 1) >> 1)).ToString()

            ' A button must exist for every SlotId from 0 through MAX_AUDIO_SLOT_VALUE, or Item
            ' throws KeyNotFoundException.
            For i As Integer = 0 To Constants.MAX_AUDIO_SLOT_VALUE
                _slotSelectButtons.Item(i).SlotInUse = False
                _slotSelectButtons.Item(i).SlotOwnerDescription = "QZX FIX!"
            Next

            _slotSelectButtons.Item(Constants.INVALID_AUDIO_SLOT_VALUE).SlotOwnerDescription = " """ & Constants.INVALID_AUDIO_SLOT_DIGIT_TEXT & """ "
            ' ChanCurrentSlot must also have a button; if it was never set, its default picks the
            ' button for the invalid slot value.
            _slotSelectButtons.Item(ChanCurrentSlot).BackColor = Drawing.Color.LightGreen
            _currentUserSelection = _slotSelectButtons.Item(ChanCurrentSlot)
        End If
        MyBase.OnShown(e)
    End Sub

    Private Sub SlotSelectButtonPressed(ByVal sender As Object, ByVal e As EventArgs)
        OnSlotSelected(DirectCast(sender, AudioInSlotIdButton).SlotId)
    End Sub


    Public Sub OnSlotSelected(ByVal slotValue As Integer)
        _slotSelected = True
        RaiseEvent SlotSelected(Me, New SlotSelectedEventArgs(slotValue))
    End Sub

    ''' <summary>
    ''' Treats the slots as a grid four columns wide. For example, from slot 9, Up gives 5, Down
    ''' gives 13, Right gives 10 and Left gives 8.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean

        If _currentUserSelection Is Nothing Then
            Return MyBase.ProcessDialogKey(keyData)
        End If

        Dim currentSlotIdValue As Integer = _currentUserSelection.SlotId

        If keyData = Keys.Up Then

            ' From the top row (slots 0 to 3), Up moves to the invalid-slot button.
            If currentSlotIdValue > 3 And currentSlotIdValue <> Constants.INVALID_AUDIO_SLOT_VALUE Then
                currentSlotIdValue -= 4
            Else
                currentSlotIdValue = Constants.INVALID_AUDIO_SLOT_VALUE
            End If
        ElseIf keyData = Keys.Down Then

            ' Below 60, Down moves one row; from 60 upward it stays put, unless the current slot
            ' is the invalid slot, which jumps to slot 0.
            If currentSlotIdValue < 60 Then
                currentSlotIdValue += 4
            ElseIf currentSlotIdValue = Constants.INVALID_AUDIO_SLOT_VALUE Then
                currentSlotIdValue = 0
            End If
        ElseIf keyData = Keys.Right Then

            If currentSlotIdValue Mod 4 < 3 And currentSlotIdValue <> Constants.INVALID_AUDIO_SLOT_VALUE Then
                currentSlotIdValue += 1
            End If
        ElseIf keyData = Keys.Left Then

            If currentSlotIdValue Mod 4 > 0 And currentSlotIdValue <> Constants.INVALID_AUDIO_SLOT_VALUE Then
                currentSlotIdValue -= 1
            End If
        ElseIf keyData = Keys.Escape Then

            ' Escape reports the slot the channel already had, leaving its assignment unchanged.
            OnSlotSelected(ChanCurrentSlot)
            Return True
        Else
            ' bubble this up
            Return MyBase.ProcessDialogKey(keyData)
        End If

        ' Select the button for the updated slot
        _currentUserSelection = _slotSelectButtons.Item(currentSlotIdValue)
        _currentUserSelection.Select()

        ' Returning True marks the arrow key as handled, so the base class does not also move
        ' focus.
        Return True
    End Function

    Protected Overrides Sub OnFormClosed(e As System.Windows.Forms.FormClosedEventArgs)
        If (_slotSelected = False) Then
            OnSlotSelected(ChanCurrentSlot)
        End If
        MyBase.OnFormClosed(e)
    End Sub

    ''' <summary>
    ''' Losing activation, for example after a click outside the popup, commits the current slot
    ''' just as closing does.
    ''' </summary>
    Protected Overrides Sub OnDeactivate(e As System.EventArgs)
        If (_slotSelected = False) Then
            OnSlotSelected(ChanCurrentSlot)
        End If
        MyBase.OnDeactivate(e)
    End Sub

    Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)

        If _currentUserSelection Is Nothing Then
            Return
        End If

        Dim currentSlotIdValue As Integer = _currentUserSelection.SlotId

        ' A Delta of zero also counts as upward, stepping back one slot; from slot 0 or from the
        ' invalid slot it lands on the invalid slot.
        If e.Delta >= 0 Then
            If currentSlotIdValue <> Constants.INVALID_AUDIO_SLOT_VALUE Then
                If currentSlotIdValue > 0 Then
                    currentSlotIdValue -= 1
                Else
                    currentSlotIdValue = Constants.INVALID_AUDIO_SLOT_VALUE
                End If
            Else
                currentSlotIdValue = Constants.INVALID_AUDIO_SLOT_VALUE
            End If
        Else

            ' Downward steps forward until MAX_AUDIO_SLOT_VALUE, where it stops; from the invalid
            ' slot it goes to 0 only when that value is not below the maximum.
            If currentSlotIdValue < Constants.MAX_AUDIO_SLOT_VALUE Then
                currentSlotIdValue += 1
            ElseIf currentSlotIdValue = Constants.INVALID_AUDIO_SLOT_VALUE Then
                currentSlotIdValue = 0
            End If
        End If

        _currentUserSelection = _slotSelectButtons.Item(currentSlotIdValue)
        _currentUserSelection.Select()

    End Sub
End Class
