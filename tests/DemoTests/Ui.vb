Imports System.Reflection

' The forms share the process's settings (STANDIN_FINGER, STANDIN_CARD), so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the forms as a person would: clicks their buttons and answers the message boxes and file
''' dialogs that open, and puts fingers on the stand-in scanner.
''' </summary>
Public Module Ui

    ''' <summary>The folder for the files that the tests make, emptied as a test run starts.</summary>
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "demotests")

    Sub New()
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
        Directory.CreateDirectory(Folder)
        ' Mono's file dialog falls back to the desktop folder when the folder it used last is gone, and
        ' loops on an error when that is missing too, as it is on a machine with no desktop.
        Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", Folder)
    End Sub

    ''' <summary>Shows the form as the program does, which runs its Load.</summary>
    Public Function Start(Of T As {Form, New})() As T
        Dim form As New T
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Clicks the button. Each message box or file dialog that opens meanwhile takes the next answer:
    ''' a message box the name of its button to press (OK, Yes, No), a file dialog the file to choose or Cancel.
    ''' Returns the texts of the message boxes, in order; answers that no window took are dropped.
    ''' </summary>
    Public Function Click(ByVal button As Button, ParamArray answers As String()) As List(Of String)
        Dim messages As New List(Of String)
        Dim pending As New Queue(Of String)(answers)
        Dim answered As New HashSet(Of Form)
        Using timer As New Timer With {.Interval = 20}
            AddHandler timer.Tick, Sub() Answer(pending, messages, answered)
            timer.Start()
            button.PerformClick()
        End Using
        Return messages
    End Function

    Private Sub Answer(ByVal pending As Queue(Of String), ByVal messages As List(Of String), ByVal answered As HashSet(Of Form))
        For Each window As Form In Application.OpenForms.Cast(Of Form).ToList()
            Dim kind As String = window.GetType().Name
            If Not window.Visible OrElse (kind <> "MessageBoxForm" AndAlso kind <> "DialogForm") OrElse Not answered.Add(window) Then Continue For
            If kind = "MessageBoxForm" Then messages.Add(CStr(Field(window, "msgbox_text")))
            If pending.Count = 0 Then
                messages.Add("(a window that the test did not expect)")
                window.DialogResult = DialogResult.Cancel
            ElseIf kind = "MessageBoxForm" OrElse pending.Peek() = "Cancel" Then
                window.DialogResult = CType([Enum].Parse(GetType(DialogResult), pending.Dequeue()), DialogResult)
            Else
                Dim dialog As Object = Field(window, "owner")
                CType(Field(dialog, "fileNameComboBox"), ComboBox).Text = pending.Dequeue()
                CType(Field(dialog, "openSaveButton"), Button).PerformClick()
            End If
            Return
        Next
    End Sub

    ''' <summary>A field or property of the object, private ones too (a WithEvents field is a property).</summary>
    Public Function Field(ByVal target As Object, ByVal name As String) As Object
        Const all As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic
        Dim type As Type = target.GetType()
        Do
            Dim info As FieldInfo = type.GetField(name, all)
            If info IsNot Nothing Then Return info.GetValue(target)
            Dim prop As PropertyInfo = type.GetProperty(name, all)
            If prop IsNot Nothing Then Return prop.GetValue(target)
            type = type.BaseType
        Loop
    End Function

    ''' <summary>
    ''' A finger image file: a disk of the given grey on white, centred at (x, y) of a 160 x 200 image.
    ''' </summary>
    Public Function Finger(ByVal x As Integer, ByVal y As Integer, Optional ByVal ink As Integer = 0) As String
        Dim file As String = Path.Combine(Folder, "finger-" & x & "-" & y & "-" & ink & ".png")
        Using bmp As New Bitmap(160, 200), g As Graphics = Graphics.FromImage(bmp), brush As New SolidBrush(Color.FromArgb(ink, ink, ink))
            g.Clear(Color.White)
            g.FillEllipse(brush, x - 50, y - 50, 100, 100)
            bmp.Save(file, Imaging.ImageFormat.Png)
        End Using
        Return file
    End Function

    ''' <summary>Puts the fingers on the stand-in scanner; none leaves it empty.</summary>
    Public Sub PlaceFingers(ParamArray files As String())
        Environment.SetEnvironmentVariable("STANDIN_FINGER", If(files Is Nothing OrElse files.Length = 0, Nothing, String.Join(Path.PathSeparator, files)))
    End Sub
End Module
