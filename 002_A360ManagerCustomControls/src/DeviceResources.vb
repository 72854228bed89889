' Resource holder passed to the slot controls; its single SlotInfo field is never assigned in this
' class.
Imports A360ManagerDataStore

Public Class DeviceResources

  Private _slotInfo As SlotInfo


End Class
