Imports UCBioBSPCOM_UIDemoVB
Imports UCBioBSPCOMLib

''' <summary>002: the window style, capture, enroll and skin carry the form's choices to the SDK.</summary>
Public Class UIDemoTests
    Implements IDisposable

    ''' <summary>
    ''' Two disks at different places, so enrolling them gives two different fingers.
    ''' </summary>
    Private ReadOnly fingerA As String = Finger(50, 50)
    Private ReadOnly fingerB As String = Finger(110, 150)
    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test gets its own started form.
    ''' </summary>
    Private ReadOnly form As frmMain = Start(Of frmMain)()
    ''' <summary>
    ''' The form's SDK object is read by reflection, so tests can check what the form passed to it.
    ''' </summary>
    Private ReadOnly bsp As UCBioBSP = CType(Field(form, "objUCBioBSP"), UCBioBSP)

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    <Fact>
    Public Sub WindowStyleSwitchesTheDependentControls()
        ' Style 1 reverses the enabled state of every control that style 0 sets.
        form._optWinStyle_1.Checked = True
        Assert.False(form.chkCapStyle(0).Enabled Or form.chkCapStyle(1).Enabled Or form.Frame(2).Enabled)
        Assert.True(form.chkCapStyle(2).Enabled And form.txtFpColor.Enabled And form.txtBkColor.Enabled And form.LabelRGB(1).Enabled)
        Assert.True(form.Frame(0).Enabled And form.Frame(1).Enabled And form.Frame(3).Enabled)
        form._optWinStyle_0.Checked = True
        Assert.True(form.chkCapStyle(0).Enabled And form.chkCapStyle(1).Enabled And form.Frame(2).Enabled)
        Assert.False(form.chkCapStyle(2).Enabled Or form.txtFpColor.Enabled Or form.Frame(0).Enabled Or form.LabelRGB(0).Enabled)
    End Sub

    <Fact>
    Public Sub CaptureShowsTheQualityOfTheFinger()
        PlaceFingers(fingerA)
        Click(form.btnCapture)
        Dim sharp As String = form.LabelImgQuality.Text
        ' The second capture uses a grey disk (ink 200) in place of a black one. Its quality must
        ' still be above zero but must differ from the first.
        PlaceFingers(Finger(50, 50, 200))
        Click(form.btnCapture)
        Assert.True(CInt(form.LabelImgQuality.Text) > 0)
        Assert.NotEqual(sharp, form.LabelImgQuality.Text)
        Assert.Equal(0, bsp.WindowStyle)
        ' With style 0 the form draws nothing into the picture box.
        Assert.Null(form.pic.BackgroundImage)
    End Sub

    <Fact>
    Public Sub CaptureWithoutAFingerShowsNoQuality()
        PlaceFingers()
        Click(form.btnCapture)
        ' With no finger on the scanner, the capture fails and the quality label stays empty.
        Assert.Equal("", form.LabelImgQuality.Text)
    End Sub

    <Fact>
    Public Sub CaptureWithTheInvisibleStyleDrawsTheFingerInTheChosenColours()
        form._optWinStyle_1.Checked = True
        form.txtFpColor.Text = "FF0000"
        form.txtBkColor.Text = "00FF00"
        PlaceFingers(fingerA)
        Click(form.btnCapture)
        Assert.Equal(1, bsp.WindowStyle)
        ' With the invisible style, the form passes its picture box's handle as the window to draw
        ' the finger into.
        Assert.Equal(form.pic.Handle.ToInt32(), bsp.FingerWnd)
        Dim drawing As Bitmap = CType(form.pic.BackgroundImage, Bitmap)
        Dim size As Size = form.pic.ClientSize
        ' The disk's centre, (50, 50) in the 160 x 200 image, is scaled to the box's size. For
        ' example, 320 x 400 gives (100, 100), which must be the finger colour red. The corner
        ' lies outside the disk and must be the background colour, Lime (00FF00).
        Assert.Equal(Color.Red.ToArgb(), drawing.GetPixel(50 * size.Width \ 160, 50 * size.Height \ 200).ToArgb())
        Assert.Equal(Color.Lime.ToArgb(), drawing.GetPixel(size.Width - 2, size.Height - 2).ToArgb())
        form.chkCapStyle(2).CheckState = CheckState.Unchecked
        Click(form.btnCapture)
        ' With capture style 2 cleared, the form passes no window, which is 0.
        Assert.Equal(0, bsp.FingerWnd)
    End Sub

    <Fact>
    Public Sub EnrollShowsOK()
        PlaceFingers(fingerA, fingerB)
        Click(form.btnEnroll)
        ' Two fingers are placed for an enroll that succeeds; the result shows "OK" and code 0.
        Assert.Equal("OK ( 0)", form.LabelEnrollResult.Text)
    End Sub

    <Fact>
    Public Sub EnrollTakesTheCheckedFingersAndShowsWhyItFailed()
        form.chkFinger(0).CheckState = CheckState.Unchecked
        form.txtCaptionMsg.Text = "Put your finger"
        PlaceFingers(fingerA, fingerB)
        Click(form.btnEnroll)
        Assert.Equal("Put your finger", bsp.CaptionMsg)
        bsp.FPData.Export(bsp.Extraction.FIR, 256)
        ' With box 0 cleared, the two placed fingers are recorded under finger IDs 2 and 3.
        Assert.Equal({2, 3}, {bsp.FPData.FingerID(0), bsp.FPData.FingerID(1)})
        PlaceFingers()
        Click(form.btnEnroll)
        ' With no finger, enroll ends in a timeout, code 771.
        Assert.Equal("Timeout ( 771)", form.LabelEnrollResult.Text)
        For i As Short = 0 To 9
            form.chkFinger(i).CheckState = CheckState.Unchecked
        Next
        PlaceFingers(fingerA)
        Click(form.btnEnroll)
        ' With every box cleared, enroll is cancelled with code 769, even though a finger is on
        ' the scanner.
        Assert.Equal("Cancel ( 769)", form.LabelEnrollResult.Text)
    End Sub

    <Fact>
    Public Sub SetNewSkinTakesAWindowsModuleOnly()
        Dim windowsModule As String = Path.Combine(Folder, "skin.dll")
        Dim other As String = Path.Combine(Folder, "skin.txt")
        ' The first two bytes, "MZ", begin a Windows module, so this short file is accepted as a
        ' skin. The text file lacks them.
        File.WriteAllBytes(windowsModule, New Byte() {AscW("M"c), AscW("Z"c), 0, 0})
        File.WriteAllText(other, "no module")
        Assert.Equal({"Succeeded to set new skin to BSP"}, Click(form.cmdSetSkin, windowsModule, "OK"))
        ' Assert.Single checks that exactly one message box opened. Its text must end in a nonzero
        ' number in brackets.
        Assert.Matches("^.+ \[[1-9][0-9]*\]$", Assert.Single(Click(form.cmdSetSkin, other, "OK")))
    End Sub
End Class
