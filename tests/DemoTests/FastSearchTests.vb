Imports UCBioBSPCOM_FastSearchDemoVB

''' <summary>001: enroll, identify, delete, clear, save and load against the fast search DB.</summary>
Public Class FastSearchTests
    Implements IDisposable

    Private ReadOnly fingerA As String = Finger(50, 50)
    Private ReadOnly fingerB As String = Finger(110, 150)
    ''' <summary>
    ''' Only the delete and save tests enroll this finger. Elsewhere it must match no enrolled user.
    ''' </summary>
    Private ReadOnly nobody As String = Finger(110, 50)
    Private ReadOnly form As frmMain = Start(Of frmMain)()

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>Enrolls one finger per file as the user in the User ID box.</summary>
    Private Sub Enroll(ByVal userID As Integer, ParamArray fingers As String())
        PlaceFingers(fingers)
        form.txtUserID.Text = CStr(userID)
        ' Enrolling must finish without a message box. A failed enrollment shows one.
        Assert.Empty(Click(form.cmdEnroll))
    End Sub

    ''' <summary>Identifies the finger: the user IDs in the result list, and the messages shown.</summary>
    Private Function Identify(ByVal finger As String) As Tuple(Of String(), List(Of String))
        PlaceFingers(finger)
        Dim messages As List(Of String) = Click(form.cmdIdentify, "OK")
        Return Tuple.Create(form.ListResult.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray(), messages)
    End Function

    Private Function Rows() As String()
        ' This joins each row's subitems with spaces. Rows added by Enroll show only the user ID,
        ' as "1", while rows filled by Load show three columns, as "7 1 0".
        Return form.ListSearchDB.Items.Cast(Of ListViewItem).Select(Function(i) String.Join(" ", i.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text))).ToArray()
    End Function

    <Fact>
    Public Sub EnrollAddsARowPerFingerAndRaisesTheUserID()
        ' Two fingers enrolled as one user give two rows for user 1, and the User ID box then
        ' moves on from 1 to 2.
        PlaceFingers(fingerA, fingerB)
        Assert.Empty(Click(form.cmdEnroll))
        Assert.Equal({"1", "1"}, Rows())
        Assert.Equal("2", form.txtUserID.Text)
    End Sub

    <Fact>
    Public Sub EnrollRefusesAUserIDThatIsNoNumberAndReportsAMissingFinger()
        form.txtUserID.Text = "abc"
        Assert.Equal({"User ID must be have numeric type and greater than 0."}, Click(form.cmdEnroll, "OK"))
        form.txtUserID.Text = "1"
        ' With no finger file, the message must end in a bracketed positive code, no row is added
        ' and the User ID box keeps 1.
        PlaceFingers()
        Dim message As String = Assert.Single(Click(form.cmdEnroll, "OK"))
        Assert.Matches("^.+ \[[1-9][0-9]*\]$", message)
        Assert.Empty(Rows())
        Assert.Equal("1", form.txtUserID.Text)
    End Sub

    <Fact>
    Public Sub IdentifyShowsTheMatchingUser()
        Enroll(1, fingerA)
        Enroll(2, fingerB)
        Assert.Equal({"2"}, Identify(fingerB).Item1)
        Assert.Equal({"1"}, Identify(fingerA).Item1)
    End Sub

    <Fact>
    Public Sub IdentifyReportsAFingerOfNobodyAndAMaxTimeThatIsNoNumber()
        Enroll(1, fingerA)
        Dim result As Tuple(Of String(), List(Of String)) = Identify(nobody)
        Assert.Empty(result.Item1)
        ' A finger of no enrolled user gives an empty result list and one message ending in a
        ' bracketed code.
        Assert.Matches("^.+ \[[1-9][0-9]*\]$", Assert.Single(result.Item2))
        ' A max time that is no number is rejected. The value 5 then identifies user 1 again.
        form.txtMaxtime.Text = "x"
        Assert.Equal({"The value of the max identification time must be have numeric type and greater than 0."}, Identify(fingerA).Item2)
        form.txtMaxtime.Text = "5"
        Assert.Equal({"1"}, Identify(fingerA).Item1)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedUsersFingers()
        Enroll(1, fingerA, nobody)
        Enroll(2, fingerB)
        ' Row 1 is user 1's second finger. Deleting it removes both of user 1's rows, so only user
        ' 2 is left and fingerA matches nobody.
        form.ListSearchDB.Items(1).Selected = True
        Assert.Equal({"Succeeded to delete data!"}, Click(form.cmdDelete, "OK"))
        Assert.Equal({"2"}, Rows())
        Assert.Empty(Identify(fingerA).Item1)
        Assert.Equal({"2"}, Identify(fingerB).Item1)
    End Sub

    <Fact>
    Public Sub DeleteAsksForASelection()
        Enroll(1, fingerA, fingerB)
        Assert.Equal({"Select item ..."}, Click(form.cmdDelete, "OK"))
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheListAndTheDB()
        Enroll(1, fingerA)
        Assert.Empty(Click(form.cmdClear))
        Assert.Empty(Rows())
        Assert.Empty(Identify(fingerA).Item1)
    End Sub

    <Fact>
    Public Sub SaveAndLoadGiveBackTheEntries()
        Dim file As String = Path.Combine(Folder, "saved.ufs")
        Enroll(7, fingerA, fingerB)
        Enroll(8, nobody)
        Assert.Equal({"Succeeded to save FastSearchDB to file!"}, Click(form.cmdSave, file, "OK"))
        Click(form.cmdClear)
        ' The first message, answered with Yes, is skipped. The second one reports the load.
        Assert.Equal({"Succeeded to load FastSearchDB from file!"}, Click(form.cmdLoad, "Yes", file, "OK").Skip(1))
        ' User 7 comes back with two rows and user 8 with one, in enrollment order.
        Assert.Equal({"7 1 0", "7 2 0", "8 1 0"}, Rows())
        Assert.Equal({"8"}, Identify(nobody).Item1)
        ' A second form loading the same file identifies fingerB as user 7, so the entries live in
        ' the file and not only in the first form.
        Using again As frmMain = Start(Of frmMain)()
            Click(again.cmdLoad, "Yes", file, "OK")
            Assert.Equal(3, again.ListSearchDB.Items.Count)
            PlaceFingers(fingerB)
            Click(again.cmdIdentify)
            Assert.Equal("7", again.ListResult.Items(0).Text)
        End Using
    End Sub

    <Fact>
    Public Sub SaveAndLoadDoNothingWhenTheDialogIsCancelled()
        Dim file As String = Path.Combine(Folder, "cancelled.ufs")
        Enroll(7, fingerA)
        Click(form.cmdSave, file, "OK")
        Enroll(8, fingerB)
        ' Cancelling the file dialog after the Yes leaves one message, and the list and the DB
        ' keep users 7 and 8.
        Assert.Single(Click(form.cmdLoad, "Yes", "Cancel"))
        Assert.Equal({"7", "8"}, Rows())
        Assert.Equal({"8"}, Identify(fingerB).Item1)
        System.IO.File.Delete(file)
        ' The file is deleted first so that its absence proves the cancelled save wrote nothing.
        Assert.Empty(Click(form.cmdSave, "Cancel"))
        Assert.False(System.IO.File.Exists(file))
    End Sub

    <Fact>
    Public Sub LoadOfAFileThatIsNoDBLeavesTheDBEmpty()
        Dim file As String = Path.Combine(Folder, "no-db.ufs")
        System.IO.File.WriteAllText(file, "not a DB")
        Enroll(1, fingerA)
        ' A file that is no DB gives two messages, the second a bracketed code, and the DB
        ' enrolled before is emptied anyway.
        Dim messages As List(Of String) = Click(form.cmdLoad, "Yes", file, "OK")
        Assert.Equal(2, messages.Count)
        Assert.Matches("^.+ \[[1-9][0-9]*\]$", messages(1))
        Assert.Empty(Rows())
        Assert.Empty(Identify(fingerA).Item1)
    End Sub
End Class
