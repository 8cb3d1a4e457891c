''' <summary>
''' Defines the signature for subs that take one ProXRDeviceInfo, named mac, and return nothing.
''' </summary>
Public Delegate Sub UpdateMessageHandler(mac As ProXRDeviceInfo)
