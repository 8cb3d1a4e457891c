''' <summary>
''' The view of one wireless sensor, opened by frmSensorViewer's "View" column. Every three seconds
''' it reads one frame for SensorAddress and, only when the frame is valid, shows the node fields
''' and the shared fields of its type's TypeData class, one label pair per field. Frames are decoded by
''' Base's library, whose TypeData classes these are.
''' </summary>
Public MustInherit Class frmSensorView
    Inherits Form

    Public NCDComponent1 As NCDEnterprise.NCDController
    ''' <summary>
    ''' "0013A200-40F4CAF3" style, as frmSensorViewer builds it.
    ''' </summary>
    Public SensorAddress As String
    ''' <summary>
    ''' Public fields of the TypeData class, in the order GetFields returns them. New reads their
    ''' names for the labels and each tick reads their values, so row i keeps the same field.
    ''' </summary>
    Private ReadOnly Fields As System.Reflection.FieldInfo()
    ''' <summary>
    ''' One value label per row: the four node fields first, then one per element of Fields, so
    ''' Values(i) lines up with Names(i) in New and Readings(i) in the tick.
    ''' </summary>
    Private ReadOnly Values As New List(Of Label)
    ''' <summary>
    ''' The timer starts stopped. Load starts it, so SensorAddress and NCDComponent1 must be
    ''' assigned before the form is shown. Closed stops it again.
    ''' </summary>
    Private WithEvents Timer1 As New Timer With {.Interval = 3000}

    ''' <summary>
    ''' TypeFields is a TypeData class, passed in by each subclass; its public fields become the
    ''' rows after the four fixed ones.
    ''' </summary>
    Protected Sub New(TypeFields As Type)
        Fields = TypeFields.GetFields()
        Dim Names As String() = {"Node ID", "Firmware", "Battery", "Counter"}
        ' Underscores in a field name become spaces, so a field named A_B is labelled "A B".
        Names = Names.Concat(Fields.Select(Function(f) f.Name.Replace("_", " "))).ToArray()
        For i As Integer = 0 To Names.Length - 1
            ' Rows are 24 pixels apart, starting at y = 12, so row i sits at 12 + 24i, with the
            ' name at x 12 and the value at x 140.
            Controls.Add(New Label With {.Text = Names(i), .Location = New Point(12, 12 + i * 24), .AutoSize = True})
            Values.Add(New Label With {.Location = New Point(140, 12 + i * 24), .AutoSize = True})
            Controls.Add(Values(i))
        Next
        ' With six rows the client area is 320 by 168; the last row starts at 132, leaving room
        ' below it.
        ClientSize = New Size(320, 24 + Names.Length * 24)
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
    End Sub

    Private Sub frmSensorView_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Until the first valid frame arrives, the title shows only the address.
        Text = SensorAddress
        Timer1.Enabled = True
    End Sub

    Private Sub frmSensorView_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        Timer1.Enabled = False
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The frame is read through NCDComponent1 for this form's address.
        Dim Frame As Global.Base.NCDLib.Wireless.S3B_API.SensorData = Global.Base.NCDLib.Wireless.S3B_API.SensorDataCapture(NCDComponent1, SensorAddress)
        ' Frames of other sensors also overwrite TypeData, so it is read only right after a valid one.
        If Not Frame.Valid Then Exit Sub
        Text = Frame.Description & "  " & SensorAddress
        ' The node fields come first, in the same order as the first four names built in New.
        Dim Readings As New List(Of Object) From {Frame.NodeID, Frame.Firmware, Frame.Battery, Frame.Counter}
        ' GetValue(Nothing) reads each field as Shared, giving the values the library holds after
        ' decoding this frame.
        Readings.AddRange(Fields.Select(Function(f) f.GetValue(Nothing)))
        For i As Integer = 0 To Readings.Count - 1
            ' Readings.Count equals Values.Count, since both are built from the four node fields
            ' plus one entry per element of Fields.
            Values(i).Text = CStr(Readings(i))
        Next
    End Sub
End Class

''' <summary>
''' Each subclass only binds the base form to one TypeData class. Supporting a new sensor type means
''' adding a class like this one that passes that type's TypeData class.
''' </summary>
Public Class frmType1_TemperatureHumidity
    Inherits frmSensorView
    Public Sub New()
        ' GetType passes the class itself, not an instance, because the tick reads its Shared
        ' fields.
        MyBase.New(GetType(Global.Base.NCDLib.Wireless.S3B_API.SensorData.TypeData.Type1))
    End Sub
End Class

Public Class frmType2_2ChannelPushNotification
    Inherits frmSensorView
    Public Sub New()
        MyBase.New(GetType(Global.Base.NCDLib.Wireless.S3B_API.SensorData.TypeData.Type2))
    End Sub
End Class

Public Class frmType3_2ChannelADC
    Inherits frmSensorView
    Public Sub New()
        MyBase.New(GetType(Global.Base.NCDLib.Wireless.S3B_API.SensorData.TypeData.Type3))
    End Sub
End Class

Public Class frmType4_Thermocouple
    Inherits frmSensorView
    Public Sub New()
        MyBase.New(GetType(Global.Base.NCDLib.Wireless.S3B_API.SensorData.TypeData.Type4))
    End Sub
End Class

Public Class frmType5_GyroMagnetoAcellero
    Inherits frmSensorView
    Public Sub New()
        MyBase.New(GetType(Global.Base.NCDLib.Wireless.S3B_API.SensorData.TypeData.Type5))
    End Sub
End Class

Public Class frmType6_TemperaturePressure
    Inherits frmSensorView
    Public Sub New()
        MyBase.New(GetType(Global.Base.NCDLib.Wireless.S3B_API.SensorData.TypeData.Type6))
    End Sub
End Class

Public Class frmType7_ImpactDetection
    Inherits frmSensorView
    Public Sub New()
        MyBase.New(GetType(Global.Base.NCDLib.Wireless.S3B_API.SensorData.TypeData.Type7))
    End Sub
End Class

Public Class frmType8_Vibration
    Inherits frmSensorView
    Public Sub New()
        MyBase.New(GetType(Global.Base.NCDLib.Wireless.S3B_API.SensorData.TypeData.Type8))
    End Sub
End Class

Public Class frmType9_Proximity
    Inherits frmSensorView
    Public Sub New()
        MyBase.New(GetType(Global.Base.NCDLib.Wireless.S3B_API.SensorData.TypeData.Type9))
    End Sub
End Class

Public Class frmType10_LightSensing
    Inherits frmSensorView
    Public Sub New()
        MyBase.New(GetType(Global.Base.NCDLib.Wireless.S3B_API.SensorData.TypeData.Type10))
    End Sub
End Class

Public Class frmType13_CurrentMonitoring
    Inherits frmSensorView
    Public Sub New()
        MyBase.New(GetType(Global.Base.NCDLib.Wireless.S3B_API.SensorData.TypeData.Type13))
    End Sub
End Class

Public Class frmType24_ActivityDetection
    Inherits frmSensorView
    Public Sub New()
        MyBase.New(GetType(Global.Base.NCDLib.Wireless.S3B_API.SensorData.TypeData.Type24))
    End Sub
End Class

Public Class frmType25_AssetMonitoring
    Inherits frmSensorView
    Public Sub New()
        MyBase.New(GetType(Global.Base.NCDLib.Wireless.S3B_API.SensorData.TypeData.Type25))
    End Sub
End Class

Public Class frmType35_32BitCounter
    Inherits frmSensorView
    Public Sub New()
        MyBase.New(GetType(Global.Base.NCDLib.Wireless.S3B_API.SensorData.TypeData.Type35))
    End Sub
End Class

Public Class frmType36_Dual16BitCounter
    Inherits frmSensorView
    Public Sub New()
        MyBase.New(GetType(Global.Base.NCDLib.Wireless.S3B_API.SensorData.TypeData.Type36))
    End Sub
End Class

Public Class frmType37_7ChPushNotificationADC
    Inherits frmSensorView
    Public Sub New()
        MyBase.New(GetType(Global.Base.NCDLib.Wireless.S3B_API.SensorData.TypeData.Type37))
    End Sub
End Class

Public Class frmType40_VibrationV2
    Inherits frmSensorView
    ''' <summary>
    ''' As with every subclass, the row count comes only from this TypeData class's public fields.
    ''' </summary>
    Public Sub New()
        MyBase.New(GetType(Global.Base.NCDLib.Wireless.S3B_API.SensorData.TypeData.Type40))
    End Sub
End Class
