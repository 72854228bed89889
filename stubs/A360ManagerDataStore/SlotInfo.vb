' Stand-in for the device data store's assembly, which is not to be had here. It holds only the
' type that A360ManagerCustomControls names.

''' <summary>
''' What the data store knows of one audio slot.
''' </summary>
Public Class SlotInfo
End Class
