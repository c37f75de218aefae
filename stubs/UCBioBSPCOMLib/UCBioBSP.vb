' Stand-in for the fingerprint SDK's COM library, which cannot be had on this machine (there is no COM
' here; the forms create it with New). It does the library's work for real from finger images, except
' for two devices that it reads from settings instead:
' - the scanner: STANDIN_FINGER names one or more image files, separated by the platform's path
'   separator, read afresh by every Capture, Enroll and Verify;
' - the card reader: STANDIN_CARD names a text file that is the card on the reader (see SmartCard.vb).
' The SDK's own popup windows are not rebuilt.

''' <summary>
''' Hands out the other objects and holds the error of the last call made through any of them.
''' </summary>
Public Class UCBioBSP

    Public Event OnCaptureEvent(ByVal Quality As Integer)
    Public Event OnEnrollEvent(ByVal EventID As Integer)

    ' Enroll events that the forms name.
    Friend Const EnrollOK As Integer = 0
    Friend Const EnrollCancel As Integer = 769
    Friend Const EnrollTimeout As Integer = 771

    Public ReadOnly Property Device As IDevice
    Public ReadOnly Property Extraction As IExtraction
    Public ReadOnly Property Matching As IMatching
    Public ReadOnly Property FastSearch As IFastSearch
    Public ReadOnly Property FPData As IFPData
    Public ReadOnly Property FPImage As IFPImage
    Public ReadOnly Property SmartCard As ISmartCard

    Public ReadOnly Property ErrorCode As Integer
    Public ReadOnly Property ErrorDescription As String = "No error"
    Public ReadOnly Property MajorVersion As Integer = 1
    Public ReadOnly Property MinorVersion As Integer = 0

    ''' <summary>0 = the SDK's popup window, 1 = invisible: the finger goes to FingerWnd if it is set.</summary>
    Public Property WindowStyle As Integer
    ''' <summary>Colours, hex RRGGBB, in which the finger is drawn into FingerWnd.</summary>
    Public Property FPForeColor As String = "000000"
    Public Property FPBackColor As String = "FFFFFF"
    ''' <summary>Handle of the window that shows the captured finger; 0 = none.</summary>
    Public Property FingerWnd As Integer
    Public Property CaptionMsg As String = ""
    Public Property CancelMsg As String = ""

    Private ReadOnly windowOptions As New HashSet(Of Integer)
    Private ReadOnly disabledFingers As New HashSet(Of Integer)
    Private skinFile As String = ""

    ''' <summary>ID of the open device, 0 when none is open.</summary>
    Friend OpenedDevice As Integer
    ''' <summary>The finger images of the last capture or enrollment, by finger ID.</summary>
    Friend LastImages As New List(Of KeyValuePair(Of Integer, FingerImage))

    Public Sub New()
        _Device = New Device(Me)
        _Extraction = New Extraction(Me)
        _Matching = New Matching(Me)
        _FastSearch = New FastSearch(Me)
        _FPData = New FPData(Me)
        _FPImage = New FPImage(Me)
        _SmartCard = New SmartCard(Me)
    End Sub

    Public Sub set_WindowOption(ByVal Flag As Integer, ByVal Value As Boolean)
        If Value Then windowOptions.Add(Flag) Else windowOptions.Remove(Flag)
        Succeed()
    End Sub

    Public Sub set_DisableFingerForEnroll(ByVal FingerID As Integer, ByVal Value As Boolean)
        If FingerID < 1 OrElse FingerID > 10 Then
            Fail(BspError.InvalidParameter, "Finger ID " & FingerID & " is not 1 to 10.")
        Else
            If Value Then disabledFingers.Add(FingerID) Else disabledFingers.Remove(FingerID)
            Succeed()
        End If
    End Sub

    ''' <summary>Finger IDs that an enrollment may take, lowest first.</summary>
    Friend Function EnabledFingers() As List(Of Integer)
        Return Enumerable.Range(1, 10).Where(Function(id) Not disabledFingers.Contains(id)).ToList()
    End Function

    ''' <summary>Takes a skin from a Windows module file, which starts with "MZ".</summary>
    Public Sub SetSkinResource(ByVal FileName As String)
        Dim head(1) As Byte
        Try
            Using stream As FileStream = File.OpenRead(FileName)
                If stream.Read(head, 0, 2) = 2 AndAlso head(0) = AscW("M"c) AndAlso head(1) = AscW("Z"c) Then
                    skinFile = FileName
                    Succeed()
                Else
                    Fail(BspError.InvalidSkin, "The file is not a Windows module: " & FileName)
                End If
            End Using
        Catch ex As IOException
            Fail(BspError.FileError, ex.Message)
        Catch ex As UnauthorizedAccessException
            Fail(BspError.FileError, ex.Message)
        End Try
    End Sub

    Friend Sub Succeed()
        _ErrorCode = BspError.None
        _ErrorDescription = "No error"
    End Sub

    Friend Sub Fail(ByVal code As BspError, ByVal description As String)
        _ErrorCode = code
        _ErrorDescription = description
    End Sub

    ''' <summary>Fails with DeviceNotOpened and returns False when no device is open.</summary>
    Friend Function CheckDeviceOpen() As Boolean
        If OpenedDevice = 0 Then Fail(BspError.DeviceNotOpened, "The device is not opened.")
        Return OpenedDevice <> 0
    End Function

    Friend Sub RaiseCapture(ByVal quality As Integer)
        RaiseEvent OnCaptureEvent(quality)
    End Sub

    Friend Sub RaiseEnroll(ByVal eventID As Integer)
        RaiseEvent OnEnrollEvent(eventID)
    End Sub

    ''' <summary>A colour given as hex RRGGBB.</summary>
    Friend Shared Function ParseColor(ByVal rgb As String) As Color
        Return Color.FromArgb(&HFF000000 Or Convert.ToInt32(rgb, 16))
    End Function
End Class

Friend Enum BspError
    None = 0
    InvalidParameter = &H1
    DeviceNotOpened = &H101
    DeviceNotFound = &H102
    NoFinger = &H201
    NoFingerEnabled = &H202
    InvalidFIR = &H301
    InvalidTemplate = &H302
    NoImage = &H303
    FileError = &H401
    NotDBFile = &H402
    UserNotFound = &H501
    NotIdentified = &H502
    SearchTimeout = &H503
    NoCard = &H601
    RFOff = &H602
    AuthFailed = &H603
    InvalidAddress = &H604
    InvalidSkin = &H701
End Enum
