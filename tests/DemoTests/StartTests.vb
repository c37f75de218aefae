Imports FastSearch = UCBioBSPCOM_FastSearchDemoVB
Imports UIDemo = UCBioBSPCOM_UIDemoVB
Imports Export = UCBioBSPCOM_ExportDemoVB
Imports SmartCard = UCBioBSPCOM_SmartCardDemoVB

''' <summary>Each program's start: its window, its title and what its Load sets; Close and OK end it.</summary>
Public Class StartTests

    <Fact>
    Public Sub FastSearchStartsWithUserOneAndNoTimeout()
        Using form As FastSearch.frmMain = Start(Of FastSearch.frmMain)()
            Assert.Equal("VB FastSearch - BSP Ver : 1.0", form.Text)
            ' Load fills in user ID 1 and a maximum time of 0.
            Assert.Equal("1", form.txtUserID.Text)
            Assert.Equal("0", form.txtMaxtime.Text)
        End Using
    End Sub

    <Fact>
    Public Sub UIDemoStartsWithEveryFingerAndThePopupStyle()
        Using form As UIDemo.frmMain = Start(Of UIDemo.frmMain)()
            Assert.Equal("VB UIDemo - BSP Ver : 1.0", form.Text)
            For i As Short = 0 To 9
                ' All ten finger boxes start checked.
                Assert.Equal(CheckState.Checked, form.chkFinger(i).CheckState)
            Next
            Assert.Equal({"000000", "FFFFFF"}, {form.txtFpColor.Text, form.txtBkColor.Text})
            ' Window style 0 is selected at start. It enables capture styles 0 and 1 and Frame 2,
            ' and leaves capture style 2, the colour boxes and Frames 0 and 3 disabled.
            Assert.True(form._optWinStyle_0.Checked And form.chkCapStyle(0).Enabled And form.Frame(2).Enabled)
            Assert.False(form.chkCapStyle(2).Enabled Or form.txtFpColor.Enabled Or form.Frame(0).Enabled Or form.Frame(3).Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ExportStartsWithItsTitle()
        Using form As Export.frmMain = Start(Of Export.frmMain)()
            Assert.Equal("VB Export - BSP Ver : 1.0", form.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SmartCardStartsWithTheAutoDetectDeviceOpen()
        Using form As SmartCard.frmMain = Start(Of SmartCard.frmMain)()
            Assert.Equal("VB SmartCard - BSP Ver : 1.0", form.Text)
            Assert.Equal({"Auto_Detect", "STANDIN - Stand-in scanner with card reader"}, form.comboDevice.Items.Cast(Of String))
            Assert.Equal("Succeeded to open device. - Auto Detect Device", form.labelStatus.Text)
            For i As Short = 0 To 5
                Assert.Equal({"FF", "FF"}, {form.txtKeyA(i).Text, form.txtKeyB(i).Text})
            Next
            ' Reading and writing stay disabled until RF power is switched on.
            Assert.False(form.cmdReadBlock.Enabled Or form.cmdWriteBlock.Enabled)
        End Using
    End Sub

    Public Shared ReadOnly Property Programs As TheoryData(Of String, String, Type, String)
        Get
            ' Each row gives the program file, the window title to search for, the form type used
            ' to find the button's place, and the button's name. Nothing means the window is only
            ' checked to appear, with no click.
            Return New TheoryData(Of String, String, Type, String) From {
                {"UCBioBSPCOMFastSearchDemoVB.exe", "VB FastSearch - BSP Ver : 1.0", GetType(FastSearch.frmMain), "btnClose"},
                {"UCBioBSPCOMUIDemoVB.exe", "VB UIDemo - BSP Ver : 1.0", GetType(UIDemo.frmMain), "btnClose"},
                {"UCBioBSPCOMExportDemoVB.exe", "VB Export - BSP Ver : 1.0", GetType(Export.frmMain), "cmdOK"},
                {"UCBioBSPCOMSmartCardDemoVB.exe", "VB SmartCard - BSP Ver : 1.0", GetType(SmartCard.frmMain), Nothing}}
        End Get
    End Property

    ''' <summary>
    ''' Starts the program under Mono as the README does, finds its window by its title, and clicks its
    ''' Close or OK button (where it has one) at the place that the same form shows it here.
    ''' </summary>
    <Theory>
    <MemberData(NameOf(Programs))>
    Public Sub TheProgramOpensItsWindowAndItsButtonEndsIt(ByVal exe As String, ByVal title As String, ByVal formType As Type, ByVal button As String)
        ' The centre is measured on a copy of the form shown in this process, in the form's client
        ' coordinates. For example, a button 80 by 24 gives local point (40, 12), which is then
        ' moved into the form's frame. xdotool clicks at that point inside the program's window.
        Dim centre As Point
        If button IsNot Nothing Then
            Using form As Form = CType(Activator.CreateInstance(formType), Form)
                form.Show()
                Dim control As Control = form.Controls.Find(button, True)(0)
                centre = form.PointToClient(control.PointToScreen(New Point(control.Width \ 2, control.Height \ 2)))
            End Using
            ' The copy made here has the same title. Processing its close lets it disappear before
            ' the next search, which expects to find no such window.
            Application.DoEvents()
        End If
        ' No visible window with the title may exist yet, so any window found after the start
        ' belongs to the program.
        Assert.Equal("", Run("xdotool", "search --onlyvisible --name """ & title & """"))
        ' The working directory is the test output folder, where the program files sit next to the
        ' tests.
        Using program As Process = Process.Start(New ProcessStartInfo("mono", exe) With {.UseShellExecute = False, .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory})
            Try
                ' --sync waits for the window to appear; Run gives up after 30 seconds. Only the
                ' first window id printed is used.
                Dim window As String = Run("xdotool", "search --sync --onlyvisible --name """ & title & """").Split(ChrW(10))(0)
                ' An empty result means no window appeared within Run's limit.
                Assert.NotEqual("", window)
                If button IsNot Nothing Then
                    ' A click that comes before the window is ready to take it is lost, so it is tried again.
                    For attempt As Integer = 1 To 5
                        ' Clicks the left button at the measured point. Each attempt waits 3
                        ' seconds for the program to exit, so five attempts allow up to 15
                        ' seconds.
                        Run("xdotool", "mousemove --window " & window & " " & centre.X & " " & centre.Y & " click 1")
                        If program.WaitForExit(3000) Then Exit For
                    Next
                    Assert.True(program.HasExited, "the program did not end after clicks at " & centre.ToString())
                End If
            Finally
                ' Ends a program that is still running, so its window cannot fail the no-window
                ' check of a later run.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    ''' <summary>Runs the command and returns what it printed; it may take 30 seconds.</summary>
    Private Shared Function Run(ByVal command As String, ByVal arguments As String) As String
        ' Standard output is redirected so it can be returned.
        Using process As Process = Process.Start(New ProcessStartInfo(command, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            ' Reading starts before the wait, so a child that fills the output pipe is not blocked
            ' while this waits for it to exit.
            Dim output As Task(Of String) = process.StandardOutput.ReadToEndAsync()
            ' A command still running after 30 seconds is killed. Result then waits for the stream
            ' to end and gives back what was printed so far.
            If Not process.WaitForExit(30000) Then process.Kill()
            Return output.Result.Trim()
        End Using
    End Function
End Class
