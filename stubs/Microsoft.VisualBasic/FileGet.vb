' Stand-in for one member of Microsoft.VisualBasic: FileGet of a byte array. Mono's runtime throws when the
' array is longer than what is left of the file, where .NET reads what is there; 003's Import reads a
' template into an array one byte longer than the file. This reads through the runtime's own FileGet of
' one byte. The runtime keeps file numbers per assembly, so the program that needs this compiles it in;
' a module of the program's root namespace comes before the imported Microsoft.VisualBasic.

Public Module FileGetOfByteArray
    ''' <summary>Reads the array's bytes from the file's position on, as many as the file still holds.</summary>
    Public Sub FileGet(ByVal FileNumber As Integer, ByRef Value As Byte())
        For i As Integer = 0 To Value.Length - 1
            If EOF(FileNumber) Then Exit For
            Microsoft.VisualBasic.FileSystem.FileGet(FileNumber, Value(i))
        Next
    End Sub
End Module
