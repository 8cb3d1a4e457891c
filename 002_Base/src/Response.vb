''' <summary>
''' Defines a handler signature that takes one ProXRDeviceInfo and returns nothing.
''' </summary>
Public Delegate Sub UpdateMessageHandler(mac As ProXRDeviceInfo)
