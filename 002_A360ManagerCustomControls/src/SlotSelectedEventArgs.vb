#Region "SlotSelectedEventArgs"
''' <summary>
''' Slot selected event from the ChannelSlotSelector.
''' </summary>
Public Class SlotSelectedEventArgs
    Inherits EventArgs

#Region "Properties"
    Private _slotValue As Int32
    Public ReadOnly Property SlotValue() As Int32
        Get
            Return _slotValue
        End Get
    End Property
#End Region

    ''' <summary>
    ''' Only the constructor sets the slot, so the value stays fixed afterwards.
    ''' </summary>
    Public Sub New(ByVal slotValue As Int32)
        _slotValue = slotValue
    End Sub
End Class
#End Region
