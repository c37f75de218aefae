' Part of the stand-in for the fingerprint SDK's COM library (see UCBioBSP.vb): capture and enrollment
' from the stand-in scanner, whose fingers are the image files named by STANDIN_FINGER.

Friend Class Extraction
    Implements IExtraction

    ''' <summary>The finger ID that a capture gives its finger.</summary>
    Private Const CaptureFingerID As Integer = 1

    Private ReadOnly bsp As UCBioBSP
    Private lastFir As Fir

    Public Sub New(ByVal owner As UCBioBSP)
        bsp = owner
    End Sub

    ''' <summary>
    ''' The fingers on the stand-in scanner, read afresh from STANDIN_FINGER; Nothing, with the error set,
    ''' when there is none or one cannot be read. Needs an open device.
    ''' </summary>
    Friend Shared Function ReadFingers(ByVal bsp As UCBioBSP) As List(Of FingerImage)
        If Not bsp.CheckDeviceOpen() Then Return Nothing
        Dim setting As String = Environment.GetEnvironmentVariable("STANDIN_FINGER")
        If String.IsNullOrEmpty(setting) Then
            bsp.Fail(BspError.NoFinger, "No finger on the scanner (STANDIN_FINGER is not set).")
            Return Nothing
        End If
        Dim fingers As New List(Of FingerImage)
        For Each fileName As String In setting.Split(Path.PathSeparator)
            Try
                fingers.Add(FingerImage.Load(fileName))
            Catch ex As Exception
                bsp.Fail(BspError.NoFinger, "Cannot read the finger image " & fileName & ".")
                Return Nothing
            End Try
        Next
        bsp.Succeed()
        Return fingers
    End Function

    ''' <summary>Captures the first finger; raises OnCaptureEvent with its quality.</summary>
    Public Sub Capture(Optional ByVal Purpose As Integer = 0) Implements IExtraction.Capture
        Dim fingers As List(Of FingerImage) = ReadFingers(bsp)
        If fingers Is Nothing Then Return
        Dim finger As FingerImage = fingers(0)
        lastFir = New Fir
        lastFir.Add(CaptureFingerID, finger.Template())
        bsp.LastImages = New List(Of KeyValuePair(Of Integer, FingerImage)) From {New KeyValuePair(Of Integer, FingerImage)(CaptureFingerID, finger)}
        If bsp.WindowStyle = 1 AndAlso bsp.FingerWnd <> 0 Then DrawFinger(finger)
        bsp.Succeed()
        bsp.RaiseCapture(finger.Quality())
    End Sub

    ''' <summary>Draws the finger into the FingerWnd window, in FPForeColor on FPBackColor.</summary>
    Private Sub DrawFinger(ByVal finger As FingerImage)
        Dim target As Control = Control.FromHandle(New IntPtr(bsp.FingerWnd))
        If target Is Nothing Then Return
        Dim size As Size = target.ClientSize
        target.BackgroundImageLayout = ImageLayout.None
        target.BackgroundImage = finger.ToBitmap(size.Width, size.Height, UCBioBSP.ParseColor(bsp.FPForeColor), UCBioBSP.ParseColor(bsp.FPBackColor))
    End Sub

    ''' <summary>
    ''' Enrolls one finger per image file, giving them the finger IDs enabled for enrollment, lowest first.
    ''' Raises OnEnrollEvent: 0 on success, else Cancel (no finger enabled or no device) or Timeout (no finger).
    ''' </summary>
    Public Sub Enroll(Optional ByVal Payload As Object = Nothing) Implements IExtraction.Enroll
        Dim enabled As List(Of Integer) = bsp.EnabledFingers()
        Dim fingers As List(Of FingerImage) = Nothing
        If enabled.Count = 0 Then
            bsp.Fail(BspError.NoFingerEnabled, "Every finger is disabled for enrollment.")
        Else
            fingers = ReadFingers(bsp)
        End If
        If fingers Is Nothing Then
            bsp.RaiseEnroll(If(bsp.ErrorCode = BspError.NoFinger, UCBioBSP.EnrollTimeout, UCBioBSP.EnrollCancel))
            Return
        End If
        lastFir = New Fir
        bsp.LastImages = New List(Of KeyValuePair(Of Integer, FingerImage))
        For i As Integer = 0 To Math.Min(fingers.Count, enabled.Count) - 1
            lastFir.Add(enabled(i), fingers(i).Template())
            bsp.LastImages.Add(New KeyValuePair(Of Integer, FingerImage)(enabled(i), fingers(i)))
        Next
        bsp.Succeed()
        bsp.RaiseEnroll(UCBioBSP.EnrollOK)
    End Sub

    Public ReadOnly Property FIR As Byte() Implements IExtraction.FIR
        Get
            Return If(lastFir Is Nothing, Nothing, lastFir.ToBytes())
        End Get
    End Property

    Public ReadOnly Property TextFIR As String Implements IExtraction.TextFIR
        Get
            Return If(lastFir Is Nothing, "", lastFir.ToText())
        End Get
    End Property
End Class
