' Part of the stand-in for the fingerprint SDK's COM library (see UCBioBSP.vb): export of a FIR's templates
' as other template types, and import of one template as a FIR.

Friend Class FPData
    Implements IFPData

    ''' <summary>The FMR standard type: the FMR header, then the template.</summary>
    Private Const FmrType As Integer = 1
    Private Shared ReadOnly FmrHeader As Byte() = {AscW("F"c), AscW("M"c), AscW("R"c), 0, AscW(" "c), AscW("2"c), AscW("0"c), 0}

    ''' <summary>
    ''' The grid that each sized type scales the template to: 400, 800, 320 and 256 bytes, one byte a cell.
    ''' </summary>
    Private Shared ReadOnly Grids As New Dictionary(Of Integer, Size) From {
        {400, New Size(20, 20)}, {800, New Size(20, 40)}, {320, New Size(16, 20)}, {256, New Size(16, 16)}}

    Private ReadOnly bsp As UCBioBSP
    Private exported As New List(Of KeyValuePair(Of Integer, Byte()))
    Private imported As Fir

    Public Sub New(ByVal owner As UCBioBSP)
        bsp = owner
    End Sub

    Public ReadOnly Property ErrorCode As Integer Implements IFPData.ErrorCode

    Private Sub Fail(ByVal code As BspError, ByVal description As String)
        _ErrorCode = code
        bsp.Fail(code, description)
    End Sub

    Private Sub Succeed()
        _ErrorCode = 0
        bsp.Succeed()
    End Sub

    ''' <summary>The template as the given type, or Nothing when there is no such type.</summary>
    Private Shared Function ToType(ByVal template As Byte(), ByVal type As Integer) As Byte()
        Const side As Integer = FingerTemplate.Side
        If type = FmrType Then
            Dim length As Integer = FmrHeader.Length + 4 + template.Length
            Return FmrHeader.Concat(BigEndian(length)).Concat(template).ToArray()
        End If
        If Not Grids.ContainsKey(type) Then Return Nothing
        Return FingerTemplate.Resample(template, side, side, Grids(type).Width, Grids(type).Height)
    End Function

    ''' <summary>The FMR record length field.</summary>
    Private Shared Function BigEndian(ByVal value As Integer) As Byte()
        Return {CByte(value >> 24), CByte((value >> 16) And 255), CByte((value >> 8) And 255), CByte(value And 255)}
    End Function

    ''' <summary>The template held in data as the given type, or Nothing when data is not of that type.</summary>
    Private Shared Function FromType(ByVal data As Byte(), ByVal type As Integer) As Byte()
        Const side As Integer = FingerTemplate.Side
        If type = FmrType Then
            If data.Length <> FmrHeader.Length + 4 + side * side OrElse Not data.Take(FmrHeader.Length).SequenceEqual(FmrHeader) OrElse
               Not data.Skip(FmrHeader.Length).Take(4).SequenceEqual(BigEndian(data.Length)) Then Return Nothing
            Return data.Skip(FmrHeader.Length + 4).ToArray()
        End If
        If Not Grids.ContainsKey(type) OrElse data.Length <> type Then Return Nothing
        Return FingerTemplate.Resample(data, Grids(type).Width, Grids(type).Height, side, side)
    End Function

    ''' <summary>Converts every finger's template in the FIR into the given type.</summary>
    Public Sub Export(ByVal FIR As Byte(), ByVal TemplateType As Integer) Implements IFPData.Export
        exported = New List(Of KeyValuePair(Of Integer, Byte()))
        Dim record As Fir = UCBioBSPCOMLib.Fir.FromBytes(FIR)
        If record Is Nothing Then
            Fail(BspError.InvalidFIR, "The FIR is not valid.")
        ElseIf ToType(record.Fingers(0).Value, TemplateType) Is Nothing Then
            Fail(BspError.InvalidParameter, "Unknown template type " & TemplateType & ".")
        Else
            For Each finger As KeyValuePair(Of Integer, Byte()) In record.Fingers
                exported.Add(New KeyValuePair(Of Integer, Byte())(finger.Key, ToType(finger.Value, TemplateType)))
            Next
            Succeed()
        End If
    End Sub

    Public ReadOnly Property TotalFingerCount As Integer Implements IFPData.TotalFingerCount
        Get
            Return exported.Count
        End Get
    End Property

    ''' <summary>Samples per finger: one.</summary>
    Public ReadOnly Property SampleNumber As Integer Implements IFPData.SampleNumber
        Get
            Return If(exported.Count = 0, 0, 1)
        End Get
    End Property

    Public ReadOnly Property FingerID(ByVal Index As Integer) As Integer Implements IFPData.FingerID
        Get
            If Index < 0 OrElse Index >= exported.Count Then
                Fail(BspError.InvalidParameter, "No exported finger at index " & Index & ".")
                Return 0
            End If
            Succeed()
            Return exported(Index).Key
        End Get
    End Property

    Public ReadOnly Property FPSampleData(ByVal nFingerID As Integer, ByVal SampleIndex As Integer) As Byte() Implements IFPData.FPSampleData
        Get
            Dim found As Integer = exported.FindIndex(Function(f) f.Key = nFingerID)
            If found < 0 OrElse SampleIndex <> 0 Then
                Fail(BspError.InvalidParameter, "No sample " & SampleIndex & " of finger " & nFingerID & ".")
                Return Nothing
            End If
            Succeed()
            Return exported(found).Value
        End Get
    End Property

    Public ReadOnly Property FPSampleDataLength(ByVal nFingerID As Integer, ByVal SampleIndex As Integer) As Integer Implements IFPData.FPSampleDataLength
        Get
            Dim data As Byte() = FPSampleData(nFingerID, SampleIndex)
            Return If(data Is Nothing, 0, data.Length)
        End Get
    End Property

    Public ReadOnly Property FPSampleDataText(ByVal nFingerID As Integer, ByVal SampleIndex As Integer) As String Implements IFPData.FPSampleDataText
        Get
            Dim data As Byte() = FPSampleData(nFingerID, SampleIndex)
            Return If(data Is Nothing, "", Convert.ToBase64String(data))
        End Get
    End Property

    ''' <summary>
    ''' Builds a FIR of one finger from the first TemplateLength bytes of TemplateData, which must be a
    ''' template of TemplateType.
    ''' </summary>
    Public Sub Import(ByVal FingerCount As Integer, ByVal nFingerID As Integer, ByVal SampleCount As Integer,
                      ByVal TemplateType As Integer, ByVal TemplateLength As Integer, ByVal TemplateData As Byte()) Implements IFPData.Import
        imported = Nothing
        Dim template As Byte() = Nothing
        If TemplateData IsNot Nothing AndAlso TemplateLength >= 0 AndAlso TemplateLength <= TemplateData.Length Then
            template = FromType(TemplateData.Take(TemplateLength).ToArray(), TemplateType)
        End If
        If template Is Nothing Then
            Fail(BspError.InvalidTemplate, "The data is not a template of type " & TemplateType & ".")
            Return
        End If
        imported = New Fir
        imported.Add(nFingerID, template)
        Succeed()
    End Sub

    Public ReadOnly Property FIR As Byte() Implements IFPData.FIR
        Get
            Return If(imported Is Nothing, Nothing, imported.ToBytes())
        End Get
    End Property
End Class
