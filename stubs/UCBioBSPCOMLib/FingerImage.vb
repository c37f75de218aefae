' Part of the stand-in for the fingerprint SDK's COM library (see UCBioBSP.vb): the stand-in scanner's
' finger images and the templates computed from them.
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices

''' <summary>An 8-bit grey finger image.</summary>
Friend Class FingerImage
    Public ReadOnly Width As Integer
    Public ReadOnly Height As Integer
    ''' <summary>Grey pixels, row by row, 0 = black.</summary>
    Public ReadOnly Pixels As Byte()

    Public Sub New(ByVal width As Integer, ByVal height As Integer, ByVal pixels As Byte())
        Me.Width = width
        Me.Height = height
        Me.Pixels = pixels
    End Sub

    ''' <summary>Reads any image file that System.Drawing reads, as grey.</summary>
    Public Shared Function Load(ByVal path As String) As FingerImage
        Using source As New Bitmap(path), bmp As New Bitmap(source.Width, source.Height, PixelFormat.Format24bppRgb)
            Using g As Graphics = Graphics.FromImage(bmp)
                g.DrawImage(source, 0, 0, source.Width, source.Height)
            End Using
            Dim data As BitmapData = bmp.LockBits(New Rectangle(0, 0, bmp.Width, bmp.Height), ImageLockMode.ReadOnly, PixelFormat.Format24bppRgb)
            Dim raw(data.Stride * bmp.Height - 1) As Byte
            Marshal.Copy(data.Scan0, raw, 0, raw.Length)
            bmp.UnlockBits(data)
            Dim grey(bmp.Width * bmp.Height - 1) As Byte
            For y As Integer = 0 To bmp.Height - 1
                For x As Integer = 0 To bmp.Width - 1
                    Dim p As Integer = y * data.Stride + x * 3 ' blue, green, red
                    grey(y * bmp.Width + x) = CByte((114 * raw(p) + 587 * raw(p + 1) + 299 * raw(p + 2)) \ 1000)
                Next
            Next
            Return New FingerImage(bmp.Width, bmp.Height, grey)
        End Using
    End Function

    ''' <summary>The image in the given colours: pixels darker than the image's mean take the fore colour.</summary>
    Public Function ToBitmap(ByVal width As Integer, ByVal height As Integer, ByVal fore As Color, ByVal back As Color) As Bitmap
        Dim mean As Double = Pixels.Average(Function(p) CInt(p))
        Dim bmp As New Bitmap(width, height, PixelFormat.Format24bppRgb)
        For y As Integer = 0 To height - 1
            For x As Integer = 0 To width - 1
                Dim p As Byte = Pixels((y * Me.Height \ height) * Me.Width + x * Me.Width \ width)
                bmp.SetPixel(x, y, If(p < mean, fore, back))
            Next
        Next
        Return bmp
    End Function

    ''' <summary>The image as a grey bitmap of its own size.</summary>
    Public Function ToBitmap() As Bitmap
        Dim bmp As New Bitmap(Width, Height, PixelFormat.Format24bppRgb)
        Dim data As BitmapData = bmp.LockBits(New Rectangle(0, 0, Width, Height), ImageLockMode.WriteOnly, PixelFormat.Format24bppRgb)
        Dim raw(data.Stride * Height - 1) As Byte
        For y As Integer = 0 To Height - 1
            For x As Integer = 0 To Width - 1
                Dim p As Integer = y * data.Stride + x * 3
                raw(p) = Pixels(y * Width + x)
                raw(p + 1) = raw(p)
                raw(p + 2) = raw(p)
            Next
        Next
        Marshal.Copy(raw, 0, data.Scan0, raw.Length)
        bmp.UnlockBits(data)
        Return bmp
    End Function

    ''' <summary>Image quality from 0 to 100, from the contrast of the grey levels.</summary>
    Public Function Quality() As Integer
        Dim mean As Double = Pixels.Average(Function(p) CInt(p))
        Dim deviation As Double = Math.Sqrt(Pixels.Average(Function(p) (p - mean) * (p - mean)))
        Return Math.Min(100, CInt(deviation * 100 / 80))
    End Function

    ''' <summary>The template: the image scaled down to a Template.Side x Template.Side grey grid.</summary>
    Public Function Template() As Byte()
        Return FingerTemplate.Resample(Pixels, Width, Height, FingerTemplate.Side, FingerTemplate.Side)
    End Function
End Class

''' <summary>Templates: grey grids of Side x Side cells, and the sizes that other template types take.</summary>
Friend Module FingerTemplate
    Public Const Side As Integer = 16

    ''' <summary>
    ''' Scales a grey grid of sourceWidth x sourceHeight to width x height, each cell the mean of the
    ''' area that it covers.
    ''' </summary>
    Public Function Resample(ByVal source As Byte(), ByVal sourceWidth As Integer, ByVal sourceHeight As Integer,
                             ByVal width As Integer, ByVal height As Integer) As Byte()
        Dim grey As Double() = source.Select(Function(p) CDbl(p)).ToArray()
        Dim rows(sourceHeight * width - 1) As Double
        For y As Integer = 0 To sourceHeight - 1
            ResampleLine(grey, y * sourceWidth, 1, sourceWidth, rows, y * width, 1, width)
        Next
        Dim cells(width * height - 1) As Double
        For x As Integer = 0 To width - 1
            ResampleLine(rows, x, width, sourceHeight, cells, x, width, height)
        Next
        Return cells.Select(Function(c) CByte(Math.Round(c))).ToArray()
    End Function

    ''' <summary>Scales count values, from start on at stride steps, to newCount values put into target likewise.</summary>
    Private Sub ResampleLine(ByVal source As Double(), ByVal start As Integer, ByVal stride As Integer, ByVal count As Integer,
                             ByVal target As Double(), ByVal targetStart As Integer, ByVal targetStride As Integer, ByVal newCount As Integer)
        Dim scale As Double = count / newCount
        For i As Integer = 0 To newCount - 1
            Dim first As Double = i * scale, last As Double = (i + 1) * scale, sum As Double = 0
            For j As Integer = CInt(Math.Floor(first)) To Math.Min(count - 1, CInt(Math.Ceiling(last)) - 1)
                sum += source(start + j * stride) * (Math.Min(last, j + 1) - Math.Max(first, j))
            Next
            target(targetStart + i * targetStride) = sum / scale
        Next
    End Sub

    ''' <summary>
    ''' Whether two templates are of the same finger: their mean difference per cell stays within what
    ''' the security level (1 = lowest to 9 = highest) allows.
    ''' </summary>
    Public Function Matches(ByVal a As Byte(), ByVal b As Byte(), ByVal securityLevel As Integer) As Boolean
        Return Distance(a, b) <= 4 * (10 - securityLevel)
    End Function

    Public Function Distance(ByVal a As Byte(), ByVal b As Byte()) As Double
        Return Enumerable.Range(0, a.Length).Average(Function(i) Math.Abs(CInt(a(i)) - CInt(b(i))))
    End Function
End Module
