' Lets an implementer expose a DeviceResources object for reading and replacing.
Imports A360.ChannelManager.DataStore.Models

Public Interface IDeviceResources
    Property DeviceResources() As DeviceResources
End Interface
