' Stand-in for the device data store's assembly, which is not to be had here. It holds only the
' member that A360ManagerCustomControls calls.

''' <summary>
''' What the data store knows of one audio slot.
''' </summary>
Public Class SlotInfo
    Public Property Value As String
End Class
