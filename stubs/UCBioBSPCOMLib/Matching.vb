' Part of the stand-in for the fingerprint SDK's COM library (see UCBioBSP.vb): verification of a stored
' FIR against a fresh capture from the stand-in scanner.

Friend Class Matching
    Implements IMatching

    ''' <summary>The security level that Verify matches at (1 = lowest to 9 = highest).</summary>
    Private Const SecurityLevel As Integer = 5

    Private ReadOnly bsp As UCBioBSP

    Public Sub New(ByVal owner As UCBioBSP)
        bsp = owner
    End Sub

    Public ReadOnly Property MatchingResult As Integer Implements IMatching.MatchingResult

    ''' <summary>Captures the first finger afresh; MatchingResult is 1 when it matches a finger of the FIR.</summary>
    Public Sub Verify(ByVal StoredFIR As Byte()) Implements IMatching.Verify
        _MatchingResult = 0
        Dim stored As Fir = Fir.FromBytes(StoredFIR)
        If stored Is Nothing Then
            bsp.Fail(BspError.InvalidFIR, "The FIR is not valid.")
            Return
        End If
        Dim fingers As List(Of FingerImage) = Extraction.ReadFingers(bsp)
        If fingers Is Nothing Then Return
        Dim captured As Byte() = fingers(0).Template()
        If stored.Fingers.Any(Function(f) FingerTemplate.Matches(f.Value, captured, SecurityLevel)) Then _MatchingResult = 1
        bsp.Succeed()
    End Sub
End Class
