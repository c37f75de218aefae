' Part of the stand-in for the fingerprint SDK's COM library (see UCBioBSP.vb): the fast search DB, kept
' in memory and saved in a file format of this stand-in's own.

''' <summary>One DB entry: a user's finger sample and its template.</summary>
Friend Class TemplateInfo
    Implements ITemplateInfo

    Public ReadOnly Property UserID As Integer Implements ITemplateInfo.UserID
    Public ReadOnly Property FingerID As Integer Implements ITemplateInfo.FingerID
    Public ReadOnly Property SampleNumber As Integer Implements ITemplateInfo.SampleNumber
    Public ReadOnly Template As Byte()

    Public Sub New(ByVal userID As Integer, ByVal fingerID As Integer, ByVal sampleNumber As Integer, ByVal template As Byte())
        _UserID = userID
        _FingerID = fingerID
        _SampleNumber = sampleNumber
        Me.Template = template
    End Sub
End Class

Friend Class FastSearch
    Implements IFastSearch

    ''' <summary>Starts a DB file; then the entry count, and per entry user ID, finger ID, sample number, template.</summary>
    Private Const FileMagic As String = "SFDB1"

    Private ReadOnly bsp As UCBioBSP
    Private entries As New List(Of TemplateInfo)
    Private added As New List(Of TemplateInfo)

    Public Sub New(ByVal owner As UCBioBSP)
        bsp = owner
    End Sub

    ''' <summary>In milliseconds; 0 = no limit.</summary>
    Public Property MaxSearchTime As Integer Implements IFastSearch.MaxSearchTime

    Public ReadOnly Property MatchedFpInfo As ITemplateInfo Implements IFastSearch.MatchedFpInfo

    ''' <summary>Adds one entry per finger sample of the FIR, and shows them as AddedFpCount / AddedFpInfo.</summary>
    Public Sub AddFIR(ByVal TextFIR As String, ByVal UserID As Integer) Implements IFastSearch.AddFIR
        added = New List(Of TemplateInfo)
        Dim record As Fir = Fir.FromText(TextFIR)
        If record Is Nothing Then
            bsp.Fail(BspError.InvalidFIR, "The FIR is not valid.")
            Return
        End If
        For Each finger As KeyValuePair(Of Integer, Byte()) In record.Fingers
            added.Add(New TemplateInfo(UserID, finger.Key, 0, finger.Value))
        Next
        entries.AddRange(added)
        bsp.Succeed()
    End Sub

    Public ReadOnly Property AddedFpCount As Integer Implements IFastSearch.AddedFpCount
        Get
            Return added.Count
        End Get
    End Property

    Public ReadOnly Property AddedFpInfo(ByVal Index As Integer) As ITemplateInfo Implements IFastSearch.AddedFpInfo
        Get
            If Index < 0 OrElse Index >= added.Count Then
                bsp.Fail(BspError.InvalidParameter, "No added entry at index " & Index & ".")
                Return Nothing
            End If
            bsp.Succeed()
            Return added(Index)
        End Get
    End Property

    ''' <summary>Finds the entry closest to the FIR's finger within the security level (1 to 9).</summary>
    Public Sub IdentifyUser(ByVal TextFIR As String, ByVal SecurityLevel As Integer) Implements IFastSearch.IdentifyUser
        _MatchedFpInfo = Nothing
        Dim record As Fir = Fir.FromText(TextFIR)
        If record Is Nothing Then
            bsp.Fail(BspError.InvalidFIR, "The FIR is not valid.")
            Return
        End If
        Dim probe As Byte() = record.Fingers(0).Value
        Dim clock As Stopwatch = Stopwatch.StartNew()
        Dim best As TemplateInfo = Nothing
        For Each entry As TemplateInfo In entries
            If MaxSearchTime > 0 AndAlso clock.ElapsedMilliseconds > MaxSearchTime Then
                bsp.Fail(BspError.SearchTimeout, "The search took longer than " & MaxSearchTime & " ms.")
                Return
            End If
            If FingerTemplate.Matches(entry.Template, probe, SecurityLevel) AndAlso
               (best Is Nothing OrElse FingerTemplate.Distance(entry.Template, probe) < FingerTemplate.Distance(best.Template, probe)) Then
                best = entry
            End If
        Next
        If best Is Nothing Then
            bsp.Fail(BspError.NotIdentified, "The finger was not found in the DB.")
        Else
            _MatchedFpInfo = best
            bsp.Succeed()
        End If
    End Sub

    ''' <summary>Removes the user's entries of that finger and sample; 0 stands for every finger or sample.</summary>
    Public Sub RemoveFp(ByVal UserID As Integer, ByVal FingerID As Integer, ByVal SampleNumber As Integer) Implements IFastSearch.RemoveFp
        Dim removed As Integer = entries.RemoveAll(Function(e) e.UserID = UserID AndAlso
                                                       (FingerID = 0 OrElse e.FingerID = FingerID) AndAlso
                                                       (SampleNumber = 0 OrElse e.SampleNumber = SampleNumber))
        If removed = 0 Then
            bsp.Fail(BspError.UserNotFound, "User " & UserID & " is not in the DB.")
        Else
            bsp.Succeed()
        End If
    End Sub

    Public Sub ClearDB() Implements IFastSearch.ClearDB
        entries.Clear()
        bsp.Succeed()
    End Sub

    Public Sub SaveDBToFile(ByVal FileName As String) Implements IFastSearch.SaveDBToFile
        Try
            Using writer As New BinaryWriter(File.Create(FileName))
                writer.Write(FileMagic)
                writer.Write(entries.Count)
                For Each entry As TemplateInfo In entries
                    writer.Write(entry.UserID)
                    writer.Write(entry.FingerID)
                    writer.Write(entry.SampleNumber)
                    writer.Write(entry.Template)
                Next
            End Using
            bsp.Succeed()
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException
            bsp.Fail(BspError.FileError, ex.Message)
        End Try
    End Sub

    ''' <summary>Replaces the DB by the file's; a file that is no DB leaves the DB as it was.</summary>
    Public Sub LoadDBFromFile(ByVal FileName As String) Implements IFastSearch.LoadDBFromFile
        Const size As Integer = FingerTemplate.Side * FingerTemplate.Side
        Try
            Using reader As New BinaryReader(File.OpenRead(FileName))
                ' Only files written by SaveDBToFile here pass this check. BinaryWriter writes a
                ' one-byte length before "SFDB1", hence the six-byte minimum, so a DB file saved
                ' by the SDK itself is refused with NotDBFile.
                If reader.BaseStream.Length < FileMagic.Length + 1 OrElse reader.ReadString() <> FileMagic Then
                    bsp.Fail(BspError.NotDBFile, "The file is not a fast search DB: " & FileName)
                    Return
                End If
                Dim loaded As New List(Of TemplateInfo)
                For i As Integer = 1 To reader.ReadInt32()
                    loaded.Add(New TemplateInfo(reader.ReadInt32(), reader.ReadInt32(), reader.ReadInt32(), reader.ReadBytes(size)))
                    If loaded.Last().Template.Length <> size Then Throw New EndOfStreamException()
                Next
                If reader.BaseStream.Position <> reader.BaseStream.Length Then Throw New EndOfStreamException()
                entries = loaded
            End Using
            bsp.Succeed()
        Catch ex As Exception When TypeOf ex Is EndOfStreamException OrElse TypeOf ex Is FormatException
            bsp.Fail(BspError.NotDBFile, "The file is not a fast search DB: " & FileName)
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException
            bsp.Fail(BspError.FileError, ex.Message)
        End Try
    End Sub

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return entries.ToList().GetEnumerator()
    End Function
End Class
