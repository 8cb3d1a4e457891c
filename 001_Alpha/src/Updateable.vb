' Defines a delegate type for callbacks that receive one ProXRDeviceInfo argument.
Imports System.IO.Ports

Public Delegate Sub UpdateMessageHandler(ByVal mac As ProXRDeviceInfo)
