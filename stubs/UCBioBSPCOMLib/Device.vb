' Part of the stand-in for the fingerprint SDK's COM library (see UCBioBSP.vb): the device list. There is
' one device, the stand-in scanner with its card reader.

Friend Class Device
    Implements IDevice

    Private Const AutoDetect As Integer = 255
    Private Const StandInNameID As Integer = 9
    Private Const StandInName As String = "STANDIN"
    Private Const StandInDescription As String = "Stand-in scanner with card reader"

    Private ReadOnly bsp As UCBioBSP
    Private enumerated As Boolean
    Private autoDetectFlag As Integer

    Public Sub New(ByVal owner As UCBioBSP)
        bsp = owner
    End Sub

    ''' <summary>Opens the device with that ID, or with 255 the one device that is found.</summary>
    Public Sub Open(ByVal DeviceID As Integer) Implements IDevice.Open
        Dim standIn As Integer = Me.DeviceID(StandInNameID, 0)
        If DeviceID = AutoDetect OrElse DeviceID = standIn Then
            bsp.OpenedDevice = standIn
            bsp.Succeed()
        Else
            bsp.Fail(BspError.DeviceNotFound, "No device with ID " & DeviceID & ".")
        End If
    End Sub

    ''' <summary>Closes the open device, given its ID or 255. Closing switches the card reader's RF off.</summary>
    Public Sub Close(ByVal DeviceID As Integer) Implements IDevice.Close
        If Not bsp.CheckDeviceOpen() Then Return
        If DeviceID = AutoDetect OrElse DeviceID = bsp.OpenedDevice Then
            bsp.OpenedDevice = 0
            CType(bsp.SmartCard, SmartCard).PoweredOn = False
            bsp.Succeed()
        Else
            bsp.Fail(BspError.DeviceNotOpened, "The device with ID " & DeviceID & " is not opened.")
        End If
    End Sub

    Public ReadOnly Property OpenedDeviceID As Integer Implements IDevice.OpenedDeviceID
        Get
            Return bsp.OpenedDevice
        End Get
    End Property

    Public Sub Enumerate() Implements IDevice.Enumerate
        enumerated = True
        bsp.Succeed()
    End Sub

    Public ReadOnly Property EnumCount As Integer Implements IDevice.EnumCount
        Get
            Return If(enumerated, 1, 0)
        End Get
    End Property

    Public ReadOnly Property EnumDeviceNameID(ByVal Index As Integer) As Integer Implements IDevice.EnumDeviceNameID
        Get
            Return If(CheckIndex(Index), StandInNameID, 0)
        End Get
    End Property

    Public ReadOnly Property EnumDeviceInstance(ByVal Index As Integer) As Integer Implements IDevice.EnumDeviceInstance
        Get
            Return If(CheckIndex(Index), 0, -1)
        End Get
    End Property

    Public ReadOnly Property EnumDeviceName(ByVal Index As Integer) As String Implements IDevice.EnumDeviceName
        Get
            Return If(CheckIndex(Index), StandInName, "")
        End Get
    End Property

    Public ReadOnly Property EnumDeviceDescription(ByVal Index As Integer) As String Implements IDevice.EnumDeviceDescription
        Get
            Return If(CheckIndex(Index), StandInDescription, "")
        End Get
    End Property

    ''' <summary>The ID that Open takes for the given instance of a device name.</summary>
    Public ReadOnly Property DeviceID(ByVal NameID As Integer, ByVal Instance As Integer) As Integer Implements IDevice.DeviceID
        Get
            bsp.Succeed()
            Return NameID Or (Instance << 8)
        End Get
    End Property

    Public Sub SetAutoDetect(ByVal Flag As Integer) Implements IDevice.SetAutoDetect
        If bsp.CheckDeviceOpen() Then
            autoDetectFlag = Flag
            bsp.Succeed()
        End If
    End Sub

    Private Function CheckIndex(ByVal index As Integer) As Boolean
        If index >= 0 AndAlso index < EnumCount Then
            bsp.Succeed()
            Return True
        End If
        bsp.Fail(BspError.InvalidParameter, "No enumerated device at index " & index & ".")
        Return False
    End Function
End Class
