' Part of the stand-in for the fingerprint SDK's COM library (see UCBioBSP.vb): the FIR, the record of one
' capture or enrollment, in a byte layout of this stand-in's own.

''' <summary>
''' Fingers, each with its ID and one sample, a template. As bytes: "SFIR", the finger count, then per
''' finger its ID and its Side x Side template. TextFIR is the same bytes in Base64.
''' </summary>
Friend Class Fir
    Private Shared ReadOnly Magic As Byte() = {AscW("S"c), AscW("F"c), AscW("I"c), AscW("R"c)}

    Public ReadOnly Fingers As New List(Of KeyValuePair(Of Integer, Byte()))

    Public Sub Add(ByVal fingerID As Integer, ByVal template As Byte())
        Fingers.Add(New KeyValuePair(Of Integer, Byte())(fingerID, template))
    End Sub

    Public Function ToBytes() As Byte()
        Dim result As New List(Of Byte)(Magic)
        result.Add(CByte(Fingers.Count))
        For Each finger As KeyValuePair(Of Integer, Byte()) In Fingers
            result.Add(CByte(finger.Key))
            result.AddRange(finger.Value)
        Next
        Return result.ToArray()
    End Function

    Public Function ToText() As String
        Return Convert.ToBase64String(ToBytes())
    End Function

    ''' <summary>The FIR held in the bytes, or Nothing when they hold none.</summary>
    Public Shared Function FromBytes(ByVal data As Byte()) As Fir
        Const size As Integer = 1 + FingerTemplate.Side * FingerTemplate.Side
        If data Is Nothing OrElse data.Length < 5 OrElse Not data.Take(4).SequenceEqual(Magic) Then Return Nothing
        If data(4) = 0 OrElse data.Length <> 5 + data(4) * size Then Return Nothing
        Dim result As New Fir
        For i As Integer = 0 To data(4) - 1
            Dim offset As Integer = 5 + i * size
            result.Add(data(offset), data.Skip(offset + 1).Take(size - 1).ToArray())
        Next
        Return result
    End Function

    Public Shared Function FromText(ByVal text As String) As Fir
        Try
            Return FromBytes(Convert.FromBase64String(text))
        Catch ex As FormatException
            Return Nothing
        Catch ex As ArgumentNullException
            Return Nothing
        End Try
    End Function
End Class
