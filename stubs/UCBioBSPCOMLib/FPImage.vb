' Part of the stand-in for the fingerprint SDK's COM library (see UCBioBSP.vb): the finger images of the
' last capture, saved as RAW, BMP, JPG or WSQ.
' WSQ is a plain stand-in: no package served here writes WSQ, and a real encoder would outgrow its caller.
' The file holds WSQ's start marker (FF A0), the width and height (two bytes each, big-endian), the grey
' pixels uncompressed, row by row, and WSQ's end marker (FF A1).
Imports System.Runtime.InteropServices

Friend Class FPImage
    Implements IFPImage

    Private Const FormatRaw As Integer = 1, FormatBmp As Integer = 2, FormatJpg As Integer = 3, FormatWsq As Integer = 4

    Private ReadOnly bsp As UCBioBSP
    Private images As New List(Of KeyValuePair(Of Integer, FingerImage))

    Public Sub New(ByVal owner As UCBioBSP)
        bsp = owner
    End Sub

    ''' <summary>Takes the images of the last capture or enrollment.</summary>
    Public Sub Export() Implements IFPImage.Export
        images = New List(Of KeyValuePair(Of Integer, FingerImage))(bsp.LastImages)
        If images.Count = 0 Then
            bsp.Fail(BspError.NoImage, "No finger has been captured.")
        Else
            bsp.Succeed()
        End If
    End Sub

    Public ReadOnly Property TotalFingerCount As Integer Implements IFPImage.TotalFingerCount
        Get
            Return images.Count
        End Get
    End Property

    Public ReadOnly Property FingerID(ByVal Index As Integer) As Integer Implements IFPImage.FingerID
        Get
            If Index < 0 OrElse Index >= images.Count Then
                bsp.Fail(BspError.InvalidParameter, "No exported image at index " & Index & ".")
                Return 0
            End If
            bsp.Succeed()
            Return images(Index).Key
        End Get
    End Property

    ''' <summary>Saves the finger's image: 1 RAW (8-bit grey pixels), 2 BMP, 3 JPG, 4 WSQ (see the top of this file).</summary>
    Public Sub Save(ByVal FileName As String, ByVal ImageFormat As Integer, ByVal nFingerID As Integer, ByVal SampleIndex As Integer) Implements IFPImage.Save
        Dim found As Integer = images.FindIndex(Function(f) f.Key = nFingerID)
        If found < 0 OrElse SampleIndex <> 0 Then
            bsp.Fail(BspError.InvalidParameter, "No image of sample " & SampleIndex & " of finger " & nFingerID & ".")
            Return
        End If
        Dim image As FingerImage = images(found).Value
        Try
            Select Case ImageFormat
                Case FormatRaw
                    File.WriteAllBytes(FileName, image.Pixels)
                Case FormatBmp, FormatJpg
                    Using bmp As Bitmap = image.ToBitmap()
                        bmp.Save(FileName, If(ImageFormat = FormatBmp, Imaging.ImageFormat.Bmp, Imaging.ImageFormat.Jpeg))
                    End Using
                Case FormatWsq
                    Dim size As Byte() = {CByte(image.Width >> 8), CByte(image.Width And 255), CByte(image.Height >> 8), CByte(image.Height And 255)}
                    File.WriteAllBytes(FileName, New Byte() {&HFF, &HA0}.Concat(size).Concat(image.Pixels).Concat(New Byte() {&HFF, &HA1}).ToArray())
                Case Else
                    bsp.Fail(BspError.InvalidParameter, "Unknown image format " & ImageFormat & ".")
                    Return
            End Select
            bsp.Succeed()
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException OrElse TypeOf ex Is ExternalException
            bsp.Fail(BspError.FileError, ex.Message)
        End Try
    End Sub
End Class
