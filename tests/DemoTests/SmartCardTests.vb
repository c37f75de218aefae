Imports UCBioBSPCOM_SmartCardDemoVB

''' <summary>004: device select, RF power, serial, and blocks read and written with Key A or Key B.</summary>
Public Class SmartCardTests
    Implements IDisposable

    ''' <summary>
    ''' Matches the tail of a failure status: " - ", some text, then a nonzero number in brackets at
    ''' the end, as in "Failed to read block! - text [12]". A code of 0 or a missing bracket does
    ''' not match.
    ''' </summary>
    Private Const Failure As String = " - .+ \[[1-9][0-9]*\]$"
    Private ReadOnly form As frmMain

    ''' <summary>
    ''' The card is placed before the form is started, so it is on the reader by the time the form's
    ''' Load runs. Each test gets a fresh card file, so writes made by one test never reach another.
    ''' </summary>
    Public Sub New()
        PlaceCard()
        form = Start(Of frmMain)()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Puts a new card on the reader: serial 12 34 56 78, sector 1's block 0 counting 00 to FF, every
    ''' sector's Key A FFFFFFFFFFFF and Key B B0B1B2B3B4B5.
    ''' </summary>
    Public Shared Function PlaceCard() As String
        ' A new GUID per call makes a new file each time, so a card changed by an earlier test is
        ' never read again.
        Dim file As String = Path.Combine(Folder, "card-" & Guid.NewGuid().ToString("N") & ".txt")
        ' Makes 64 blocks of 16 bytes (32 hex characters). Every fourth block (3, 7, …, 63) holds
        ' the keys from the summary: the first six bytes are Key A and the last six Key B. Block 0
        ' starts with the serial. Block 4, which is sector 1's block 0, counts 00 to FF. All other
        ' blocks are zero.
        Dim blocks As IEnumerable(Of String) = Enumerable.Range(0, 64).Select(
            Function(i) If(i Mod 4 = 3, "FFFFFFFFFFFFFF078069B0B1B2B3B4B5",
                        If(i = 0, "12345678" & New String("0"c, 24), If(i = 4, "00112233445566778899AABBCCDDEEFF", New String("0"c, 32)))))
        System.IO.File.WriteAllLines(file, blocks)
        Environment.SetEnvironmentVariable("STANDIN_CARD", file)
        Return file
    End Function

    ''' <summary>
    ''' Splits a 12-character hex key into six pairs, one per box. For example, "A0A1A2A3A4A5" fills
    ''' the boxes with "A0" through "A5". A shorter string makes Substring throw.
    ''' </summary>
    Private Sub SetKey(ByVal keys As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray, ByVal hex As String)
        For i As Short = 0 To 5
            keys(i).Text = hex.Substring(2 * i, 2)
        Next
    End Sub

    Private Function Block() As String
        ' Joins the 16 data boxes in index order into one 32-character hex string, the same form
        ' that WriteBlock takes.
        Return String.Concat(Enumerable.Range(0, 16).Select(Function(i) form.txtBlockData(CShort(i)).Text))
    End Function

    ''' <summary>
    ''' Returns the status text rather than the data, so callers can check success or failure. On
    ''' success the data is left in the boxes for Block().
    ''' </summary>
    Private Function ReadBlock(ByVal sector As Integer, ByVal blockNumber As Integer) As String
        form.txtSectorNum.Text = CStr(sector)
        form.txtBlockNum.Text = CStr(blockNumber)
        Click(form.cmdReadBlock)
        Return form.labelStatus.Text
    End Function

    Private Function WriteBlock(ByVal sector As Integer, ByVal blockNumber As Integer, ByVal hex As String) As String
        form.txtSectorNum.Text = CStr(sector)
        form.txtBlockNum.Text = CStr(blockNumber)
        For i As Short = 0 To 15
            ' The hex string must be 32 characters long, two for each of the 16 boxes.
            form.txtBlockData(i).Text = hex.Substring(2 * i, 2)
        Next
        Click(form.cmdWriteBlock)
        Return form.labelStatus.Text
    End Function

    <Fact>
    Public Sub SelectOpensTheChosenDevice()
        form.comboDevice.SelectedIndex = 1
        Click(form.btnSelect)
        Assert.Equal("Succeeded to open device. - Stand-in scanner with card reader", form.labelStatus.Text)
    End Sub

    <Fact>
    Public Sub RFPowerSwitchesReadAndWriteBlock()
        Click(form.cmdRFPowerON)
        Assert.Equal("Succeeded to RFPowerOn!", form.labelStatus.Text)
        ' Read and write are only enabled while RF power is on. And and Or evaluate both sides, so
        ' each button is checked.
        Assert.True(form.cmdReadBlock.Enabled And form.cmdWriteBlock.Enabled)
        Click(form.cmdRFPowerOff)
        Assert.Equal("Succeeded to RFPowerOff!", form.labelStatus.Text)
        Assert.False(form.cmdReadBlock.Enabled Or form.cmdWriteBlock.Enabled)
    End Sub

    <Fact>
    Public Sub RFPowerOnWithoutACardFails()
        ' Takes off the card that the constructor placed, so the reader has nothing to power.
        Environment.SetEnvironmentVariable("STANDIN_CARD", Nothing)
        Click(form.cmdRFPowerON)
        Assert.Matches("^Failed to RFPowerOn!" & Failure, form.labelStatus.Text)
        Assert.False(form.cmdReadBlock.Enabled Or form.cmdWriteBlock.Enabled)
    End Sub

    <Fact>
    Public Sub ReadSerialShowsTheCardsNumber()
        Click(form.cmdRFPowerON)
        Click(form.cmdReadSerial)
        ' The serial bytes 12 34 56 78, read low byte first, give &H78563412 = 2018915346. Str
        ' puts a space before a non-negative number, so the label reads " 2018915346 (12 34 56 78
        ' )".
        Assert.Equal(Str(&H78563412) & " (12 34 56 78 )", form.labelSerial.Text)
    End Sub

    <Fact>
    Public Sub ReadBlockAuthenticatesWithTheChosenKey()
        Click(form.cmdRFPowerON)
        ' The default Key A boxes are FF, which matches the card's Key A. Sector 1 block 0 is card
        ' block 4, the 00 to FF counter.
        Assert.Equal("Succeeded to read block!", ReadBlock(1, 0))
        Assert.Equal("00112233445566778899AABBCCDDEEFF", Block())
        SetKey(form.txtKeyA, "A0A1A2A3A4A5")
        Assert.Matches("^Failed to read block!" & Failure, ReadBlock(1, 0))
        form.radioKeyB.Checked = True
        Assert.Matches("^Failed to read block!" & Failure, ReadBlock(1, 0))
        SetKey(form.txtKeyB, "B0B1B2B3B4B5")
        Assert.Equal("Succeeded to read block!", ReadBlock(1, 0))
        ' The card has 64 blocks, four per sector, so sectors run from 0 to 15 and sector 16 does
        ' not exist.
        Assert.Matches("^Failed to read block!" & Failure, ReadBlock(16, 0))
    End Sub

    <Fact>
    Public Sub WriteBlockKeepsTheBytesOnTheCard()
        Click(form.cmdRFPowerON)
        Assert.Equal("Succeeded to write block!", WriteBlock(2, 1, "0102030405060708090A0B0C0D0E0F10"))
        SetKey(form.txtKeyA, "A0A1A2A3A4A5")
        ' A wrong Key A stops the write, so the all-F data must not replace what the first write
        ' stored.
        Assert.Matches("^Failed to write block!" & Failure, WriteBlock(2, 1, New String("F"c, 32)))
        ' A second form, with its own default keys, reads the block back from the card file. This
        ' shows the bytes are stored on the card and not only in the first form's boxes.
        Using again As frmMain = Start(Of frmMain)()
            Click(again.cmdRFPowerON)
            again.txtSectorNum.Text = "2"
            again.txtBlockNum.Text = "1"
            Click(again.cmdReadBlock)
            Assert.Equal("0102030405060708090A0B0C0D0E0F10", String.Concat(Enumerable.Range(0, 16).Select(Function(i) again.txtBlockData(CShort(i)).Text)))
        End Using
    End Sub

    <Fact>
    Public Sub WritingATrailerChangesTheSectorsKeys()
        Click(form.cmdRFPowerON)
        ReadBlock(3, 3)
        ' The first form's Key A boxes still hold FF, so this write authenticates with the old
        ' key. The new trailer replaces Key A with A0A1A2A3A4A5 and keeps the rest of the trailer
        ' as PlaceCard made it.
        Assert.Equal("Succeeded to write block!", WriteBlock(3, 3, "A0A1A2A3A4A5FF078069B0B1B2B3B4B5"))
        ' The FF key no longer opens sector 3 once its trailer has changed.
        Assert.Matches("^Failed to read block!" & Failure, ReadBlock(3, 0))
        SetKey(form.txtKeyA, "A0A1A2A3A4A5")
        Assert.Equal("Succeeded to read block!", ReadBlock(3, 0))
    End Sub

    <Fact>
    Public Sub KeyBoxesKeepTwoUpperCaseCharacters()
        form.txtKeyA(0).Text = "abc"
        form.txtKeyB(5).Text = "1f"
        ' Each key box keeps only two characters and makes them upper case: "abc" becomes "AB".
        Assert.Equal("AB", form.txtKeyA(0).Text)
        Assert.Equal("1F", form.txtKeyB(5).Text)
    End Sub
End Class
