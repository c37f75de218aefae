' Stand-in for the fingerprint SDK's COM library (see UCBioBSP.vb): the interfaces of the objects that a
' UCBioBSP hands out, with the members that the forms call.

Public Interface IDevice
    Sub Open(ByVal DeviceID As Integer)
    Sub Close(ByVal DeviceID As Integer)
    ReadOnly Property OpenedDeviceID As Integer
    Sub Enumerate()
    ReadOnly Property EnumCount As Integer
    ReadOnly Property EnumDeviceNameID(ByVal Index As Integer) As Integer
    ReadOnly Property EnumDeviceInstance(ByVal Index As Integer) As Integer
    ReadOnly Property EnumDeviceName(ByVal Index As Integer) As String
    ReadOnly Property EnumDeviceDescription(ByVal Index As Integer) As String
    ReadOnly Property DeviceID(ByVal NameID As Integer, ByVal Instance As Integer) As Integer
    Sub SetAutoDetect(ByVal Flag As Integer)
End Interface

Public Interface IExtraction
    Sub Capture(Optional ByVal Purpose As Integer = 0)
    Sub Enroll(Optional ByVal Payload As Object = Nothing)
    ReadOnly Property FIR As Byte()
    ReadOnly Property TextFIR As String
End Interface

Public Interface IMatching
    Sub Verify(ByVal StoredFIR As Byte())
    ReadOnly Property MatchingResult As Integer
End Interface

Public Interface ITemplateInfo
    ReadOnly Property UserID As Integer
    ReadOnly Property FingerID As Integer
    ReadOnly Property SampleNumber As Integer
End Interface

Public Interface IFastSearch
    Inherits IEnumerable
    Sub AddFIR(ByVal TextFIR As String, ByVal UserID As Integer)
    ReadOnly Property AddedFpCount As Integer
    ReadOnly Property AddedFpInfo(ByVal Index As Integer) As ITemplateInfo
    Sub IdentifyUser(ByVal TextFIR As String, ByVal SecurityLevel As Integer)
    ReadOnly Property MatchedFpInfo As ITemplateInfo
    Property MaxSearchTime As Integer
    Sub RemoveFp(ByVal UserID As Integer, ByVal FingerID As Integer, ByVal SampleNumber As Integer)
    Sub ClearDB()
    Sub SaveDBToFile(ByVal FileName As String)
    Sub LoadDBFromFile(ByVal FileName As String)
End Interface

Public Interface IFPData
    ReadOnly Property ErrorCode As Integer
    Sub Export(ByVal FIR As Byte(), ByVal TemplateType As Integer)
    ReadOnly Property TotalFingerCount As Integer
    ReadOnly Property SampleNumber As Integer
    ReadOnly Property FingerID(ByVal Index As Integer) As Integer
    ReadOnly Property FPSampleDataLength(ByVal nFingerID As Integer, ByVal SampleIndex As Integer) As Integer
    ReadOnly Property FPSampleData(ByVal nFingerID As Integer, ByVal SampleIndex As Integer) As Byte()
    ReadOnly Property FPSampleDataText(ByVal nFingerID As Integer, ByVal SampleIndex As Integer) As String
    Sub Import(ByVal FingerCount As Integer, ByVal nFingerID As Integer, ByVal SampleCount As Integer,
               ByVal TemplateType As Integer, ByVal TemplateLength As Integer, ByVal TemplateData As Byte())
    ReadOnly Property FIR As Byte()
End Interface

Public Interface IFPImage
    Sub Export()
    ReadOnly Property TotalFingerCount As Integer
    ReadOnly Property FingerID(ByVal Index As Integer) As Integer
    Sub Save(ByVal FileName As String, ByVal ImageFormat As Integer, ByVal nFingerID As Integer, ByVal SampleIndex As Integer)
End Interface

Public Interface ISmartCard
    Property AuthMode As Integer
    Property KeyA As Byte()
    Property KeyB As Byte()
    Property LED As Integer
    Sub RFPowerOn()
    Sub RFPowerOff()
    Sub ReadSerial()
    Sub ReadBlock(ByVal Sector As Integer, ByVal Block As Integer)
    Sub WriteBlock(ByVal Sector As Integer, ByVal Block As Integer, ByVal Data As Byte())
    ReadOnly Property ResultBuffer As Byte()
    ReadOnly Property ResultLength As Integer
    ReadOnly Property Serial As Long
End Interface
