Imports UCBioBSPCOM_ExportDemoVB

''' <summary>003: templates and images exported from a capture, and a template imported and verified.</summary>
Public Class ExportTests
    Implements IDisposable

    Private ReadOnly fingerA As String = Finger(50, 50)
    Private ReadOnly fingerB As String = Finger(110, 150)
    ''' <summary>
    ''' xUnit creates a new instance for every test, so each test gets its own form and finger
    ''' files, and Dispose closes that form afterwards.
    ''' </summary>
    Private ReadOnly form As frmMain = Start(Of frmMain)()

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>Captures the finger and exports it as the type at that index of the export group.</summary>
    Private Function Export(ByVal finger As String, ByVal typeIndex As Short, ByVal file As String) As List(Of String)
        PlaceFingers(finger)
        ' As the tests below use them, the export group's indices 0 to 4 are template types and 5
        ' to 8 are image types: 5 raw, 6 bmp, 7 jpg, 8 wsq.
        form.radioExportTemplateType(typeIndex).Checked = True
        Return Click(form.cmdExport, Path.Combine(Folder, file), "OK")
    End Function

    ''' <summary>Imports the file as the type at that index of the import group and verifies the finger.</summary>
    Private Function ImportAndVerify(ByVal finger As String, ByVal typeIndex As Short, ByVal file As String) As List(Of String)
        PlaceFingers(finger)
        form.radioImportTemplateType(typeIndex).Checked = True
        Return Click(form.cmdImport, Path.Combine(Folder, file), "OK")
    End Function

    <Fact>
    Public Sub ExportWritesEachTemplateTypeComputedFromTheFinger()
        ' These are the expected lengths for template types 0 to 3. Type 4 is checked by its first
        ' eight bytes instead, which the i < 4 test selects.
        Dim sizes As Integer() = {400, 800, 320, 256}
        For i As Short = 0 To 4
            Assert.Equal({"Succeeded to save template file(s)."}, Export(fingerA, i, "a" & i & ".uct"))
            Export(fingerB, i, "b" & i & ".uct")
            ' After an export to a0.uct, the test reads the template back from a0_1_0.uct.
            Dim a As Byte() = File.ReadAllBytes(Path.Combine(Folder, "a" & i & "_1_0.uct"))
            Dim b As Byte() = File.ReadAllBytes(Path.Combine(Folder, "b" & i & "_1_0.uct"))
            If i < 4 Then
                Assert.Equal(sizes(i), a.Length)
            Else
                Assert.Equal("FMR" & ChrW(0) & " 20" & ChrW(0), Text.Encoding.ASCII.GetString(a, 0, 8))
            End If
            ' The two fingers give equal lengths but different bytes, so the template is computed
            ' from the image rather than fixed per type.
            Assert.Equal(a.Length, b.Length)
            Assert.NotEqual(a, b)
        Next
        ' A directory with the name the export would write makes the write fail, so the form must
        ' report a positive code in parentheses.
        Directory.CreateDirectory(Path.Combine(Folder, "taken_1_0.uct"))
        Assert.Matches("^Failed to save template file\(s\) \([1-9][0-9]*\)$", Assert.Single(Export(fingerA, 0, "taken.uct")))
    End Sub

    <Fact>
    Public Sub ExportWritesEachImageTypeOfTheFinger()
        Assert.Equal({"Succeeded to save image file(s)."}, Export(fingerA, 5, "a.raw"))
        Dim raw As Byte() = File.ReadAllBytes(Path.Combine(Folder, "a_0.raw"))
        Assert.Equal(160 * 200, raw.Length)
        ' Offsets are row * 160 + column. The pixel at column 50, row 50 must have a lower grey
        ' value than the one at column 155, row 5.
        Assert.True(raw(50 * 160 + 50) < raw(5 * 160 + 155))
        For Each type As Tuple(Of Short, String) In {Tuple.Create(6S, ".bmp"), Tuple.Create(7S, ".jpg")}
            Export(fingerA, type.Item1, "a" & type.Item2)
            Using image As Image = Image.FromFile(Path.Combine(Folder, "a_0" & type.Item2))
                Assert.Equal(New Size(160, 200), image.Size)
            End Using
        Next
        Export(fingerA, 8, "a.wsq")
        Dim wsq As Byte() = File.ReadAllBytes(Path.Combine(Folder, "a_0.wsq"))
        ' The expected file is FF A0, then width 160 and height 200 as two bytes each with the
        ' high byte first, then the raw pixels, and FF A1 as its last two bytes.
        Assert.Equal(New Byte() {&HFF, &HA0, 0, 160, 0, 200}, wsq.Take(6))
        Assert.Equal(raw, wsq.Skip(6).Take(raw.Length))
        Assert.Equal(New Byte() {&HFF, &HA1}, wsq.Skip(6 + raw.Length))
    End Sub

    <Fact>
    Public Sub ExportWithoutAFingerWritesNothing()
        ' With no finger file placed, the export shows no message and writes no file.
        Assert.Empty(Export(Nothing, 5, "none.raw"))
        Assert.False(File.Exists(Path.Combine(Folder, "none_0.raw")))
    End Sub

    <Fact>
    Public Sub ImportVerifiesTheSameFingerOnly()
        For i As Short = 0 To 4
            Export(fingerA, i, "v" & i & ".uct")
            Assert.Equal({"Succeeded to verify!"}, ImportAndVerify(fingerA, i, "v" & i & "_1_0.uct"))
        Next
        Assert.Equal({"Failed to verify!"}, ImportAndVerify(fingerB, 0, "v0_1_0.uct"))
        Assert.Empty(Click(form.cmdImport, "Cancel"))
    End Sub

    <Fact>
    Public Sub ImportOfAFileOfAnotherTypeFails()
        Export(fingerA, 0, "t.uct")
        ' A type-0 template read as type 1 must fail the import with a positive error code.
        Assert.Matches("^Failed to import data \([1-9][0-9]*\)$", Assert.Single(ImportAndVerify(fingerA, 1, "t_1_0.uct")))
    End Sub
End Class
