' Part of the stand-in for the fingerprint SDK's COM library (see UCBioBSP.vb): the card reader. The card on
' the reader is the text file that STANDIN_CARD names: 64 lines of 32 hex digits, block 0 first (16 sectors
' of 4 blocks). Line 4n+3 is sector n's trailer: Key A (6 bytes), access bits (4), Key B (6). The serial
' number is block 0's first 4 bytes. No file: no card.

Friend Class SmartCard
    Implements ISmartCard

    Private Const KeyAMode As Integer = 96, KeyBMode As Integer = 97
    Private Const Sectors As Integer = 16, BlocksPerSector As Integer = 4, BlockSize As Integer = 16

    Private ReadOnly bsp As UCBioBSP
    Friend PoweredOn As Boolean

    Public Sub New(ByVal owner As UCBioBSP)
        bsp = owner
    End Sub

    ''' <summary>96 = authenticate with Key A, 97 = with Key B.</summary>
    Public Property AuthMode As Integer = KeyAMode Implements ISmartCard.AuthMode
    Public Property KeyA As Byte() Implements ISmartCard.KeyA
    Public Property KeyB As Byte() Implements ISmartCard.KeyB
    Public Property LED As Integer Implements ISmartCard.LED
    Public ReadOnly Property ResultBuffer As Byte() = {} Implements ISmartCard.ResultBuffer
    Public ReadOnly Property ResultLength As Integer Implements ISmartCard.ResultLength
    Public ReadOnly Property Serial As Long Implements ISmartCard.Serial

    Private Shared ReadOnly Property CardFile As String
        Get
            Return Environment.GetEnvironmentVariable("STANDIN_CARD")
        End Get
    End Property

    ''' <summary>The card's blocks, or Nothing, with the error set, when there is no card on the reader.</summary>
    Private Function ReadCard() As Byte()()
        Try
            Dim lines As String() = File.ReadAllLines(CardFile).Select(Function(l) l.Trim()).Where(Function(l) l <> "").ToArray()
            If lines.Length = Sectors * BlocksPerSector AndAlso lines.All(Function(l) l.Length = 2 * BlockSize) Then
                Return lines.Select(Function(l) Enumerable.Range(0, BlockSize).Select(Function(i) Convert.ToByte(l.Substring(2 * i, 2), 16)).ToArray()).ToArray()
            End If
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException OrElse
                                   TypeOf ex Is ArgumentException OrElse TypeOf ex Is FormatException
        End Try
        bsp.Fail(BspError.NoCard, "No card on the reader.")
        Return Nothing
    End Function

    ''' <summary>The card, or Nothing with the error set, when the device is open and the RF field on.</summary>
    Private Function CardInField() As Byte()()
        If Not bsp.CheckDeviceOpen() Then Return Nothing
        If Not PoweredOn Then
            bsp.Fail(BspError.RFOff, "The RF power is off.")
            Return Nothing
        End If
        Return ReadCard()
    End Function

    Public Sub RFPowerOn() Implements ISmartCard.RFPowerOn
        If bsp.CheckDeviceOpen() AndAlso ReadCard() IsNot Nothing Then
            PoweredOn = True
            bsp.Succeed()
        End If
    End Sub

    Public Sub RFPowerOff() Implements ISmartCard.RFPowerOff
        If bsp.CheckDeviceOpen() Then
            PoweredOn = False
            bsp.Succeed()
        End If
    End Sub

    Public Sub ReadSerial() Implements ISmartCard.ReadSerial
        Dim card As Byte()() = CardInField()
        If card Is Nothing Then Return
        _ResultBuffer = card(0).Take(4).ToArray()
        _ResultLength = 4
        _Serial = BitConverter.ToUInt32(_ResultBuffer, 0)
        bsp.Succeed()
    End Sub

    ''' <summary>
    ''' The card, or Nothing with the error set, once the sector is authenticated with the key that
    ''' AuthMode chooses and the address is on the card.
    ''' </summary>
    Private Function Authenticate(ByVal sector As Integer, ByVal block As Integer) As Byte()()
        Dim card As Byte()() = CardInField()
        If card Is Nothing Then Return Nothing
        If sector < 0 OrElse sector >= Sectors OrElse block < 0 OrElse block >= BlocksPerSector Then
            bsp.Fail(BspError.InvalidAddress, "Sector " & sector & ", block " & block & " is not on the card.")
            Return Nothing
        End If
        Dim trailer As Byte() = card(sector * BlocksPerSector + BlocksPerSector - 1)
        Dim key As Byte() = If(AuthMode = KeyAMode, KeyA, If(AuthMode = KeyBMode, KeyB, Nothing))
        Dim expected As Byte() = trailer.Skip(If(AuthMode = KeyAMode, 0, 10)).Take(6).ToArray()
        If key Is Nothing OrElse key.Length < 6 OrElse Not key.Take(6).SequenceEqual(expected) Then
            bsp.Fail(BspError.AuthFailed, "Authentication of sector " & sector & " failed.")
            Return Nothing
        End If
        Return card
    End Function

    Public Sub ReadBlock(ByVal Sector As Integer, ByVal Block As Integer) Implements ISmartCard.ReadBlock
        Dim card As Byte()() = Authenticate(Sector, Block)
        If card Is Nothing Then Return
        _ResultBuffer = card(Sector * BlocksPerSector + Block)
        _ResultLength = BlockSize
        bsp.Succeed()
    End Sub

    ''' <summary>Writes the first 16 bytes of Data into the block, and the card back to its file.</summary>
    Public Sub WriteBlock(ByVal Sector As Integer, ByVal Block As Integer, ByVal Data As Byte()) Implements ISmartCard.WriteBlock
        Dim card As Byte()() = Authenticate(Sector, Block)
        If card Is Nothing Then Return
        If Data Is Nothing OrElse Data.Length < BlockSize Then
            bsp.Fail(BspError.InvalidParameter, "A block takes 16 bytes.")
            Return
        End If
        card(Sector * BlocksPerSector + Block) = Data.Take(BlockSize).ToArray()
        Try
            File.WriteAllLines(CardFile, card.Select(Function(b) String.Concat(b.Select(Function(x) x.ToString("X2")))))
            bsp.Succeed()
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException
            bsp.Fail(BspError.FileError, ex.Message)
        End Try
    End Sub
End Class
