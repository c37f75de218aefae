Option Strict Off
Option Explicit On
Imports UCBioBSPCOMLib
Imports System.IO

Friend Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Windows Forms and the COM objects need a single-threaded apartment.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(frmMain)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

	''' <summary>
	''' Device, Extraction and FastSearch report failures through this object's ErrorCode and
	''' ErrorDescription, which every handler reads after each call.
	''' </summary>
	Private WithEvents objUCBioBSP As UCBioBSP
	'UPGRADE_NOTE: "Extraction" „Ì „È˙Ê· „ ﬁÌ.. ﬂ·· "‘—“— Õ·Â «”‰«œ „ «·⁄‰«’— «·„·—Ê̋·⁄ ‰Â«." ”ÌÊ√
	Dim objDevice As IDevice
	Dim objExtraction As IExtraction
	Dim objFastSearch As IFastSearch


	Dim szTextFIR As String
	
	''' <summary>
	''' End stops the process at once, without running Dispose or Finalize.
	''' </summary>
	Private Sub btnClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClose.Click

		End
	End Sub
	
	' Clear DB
	'UPGRADE_WARNING: ◊÷œ «·√Õœ«À≈·ÕÌ· <Form.Click> Ì„ﬂ‰ √‰ ÌÊ«’· «·⁄„· »ÿ—Ìﬁ… €Ì— „—€Ê».
	Private Sub cmdClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClear.Click
		' The list and the DB are cleared together, so the list keeps matching the DB.
		Me.ListSearchDB.Items.Clear()
		Me.objFastSearch.ClearDB()
	End Sub
	
	' Delete data
	'UPGRADE_WARNING: ◊÷œ «·√Õœ«À≈·ÕÌ· <Form.Click> Ì„ﬂ‰ √‰ ÌÊ«’· «·⁄„· »ÿ—Ìﬁ… €Ì— „—€Ê».
	Private Sub cmdDelete_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDelete.Click
		' An empty list means there is nothing to delete.
		If ListSearchDB.Items.Count <= 0 Then ' If count of items in search DB equal or less than zero
			Exit Sub
		End If
		
		' Obtaining value of the selected item and remove fingerprint information in searchDB
		If ListSearchDB.SelectedItems.Count = 0 Then
			MsgBox("Select item ...", MsgBoxStyle.OKOnly, "Error")
			Exit Sub
		End If
		
        'UPGRADE_WARNING: åä áÇ ÊÚãá ãÌÑÏ ÇáÊÍãíá. áÇ íÊã ÊÍÏíË ÇáÔäÇÊÑÏÇÎá ãä ÎÇáá ÇáãÓÇÚÏ. ˜äÒ/Microsoft.VisualBasic–ÏÇÎáÇÊ ãÚíäÉ.1096-ÇáÊÍãíá
        Dim userID As Object = CInt(ListSearchDB.SelectedItems(0).Text)
        'UPGRADE_WARNING: ÊÍæíá Item ÅáÜ Integer ÊÒíÏ ãä ãÎÇØÑ æÞÊ ÇáÊÔÛíá.
        Dim fingerID As Object, sampleNumber As Integer
        'UPGRADE_ISSUE: IFastSearch method objFastSearch.RemoveFp was not upgraded. Ãí˜CodeÇáãÓÇÚÏ ÚáÞ æ ÇáÊÃ˜Ï ãä ÊÍæíáåÇ ÇáíÏæíÇð. 
        objFastSearch.RemoveFp(userID, fingerID, sampleNumber)
		
        ' Error process
        'UPGRADE_WARNING: ÊÍæíá ErrorCode ÅáÜ UCBioBSPCOMLib.IUCBioBSP
        If objUCBioBSP.ErrorCode = 0 Then
            ' RemoveFp took every entry of the user, so every row of the user goes.
            For i As Integer = ListSearchDB.Items.Count - 1 To 0 Step -1
                If CInt(ListSearchDB.Items(i).Text) = userID Then ListSearchDB.Items.RemoveAt(i)
            Next
            MsgBox("Succeeded to delete data!", MsgBoxStyle.OKOnly, "Success")
        Else
            'UPGRADE_WARNING: ÊÍæíá ErrorDescription ÅáÜ UCBioBSPCOMLib.IUCBioBSP
            'UPGRADE_WARNING: ÊÍæíá ErrorCode ÅáÜ UCBioBSPCOMLib.IUCBioBSP
            MsgBox(objUCBioBSP.ErrorDescription & " [" & objUCBioBSP.ErrorCode & "]", MsgBoxStyle.OKOnly, "Error")
        End If
    End Sub
	
	' Enroll fingerprint
	'UPGRADE_WARNING: ◊÷œ «·√Õœ«À≈·ÕÌ· <Form.Click> Ì„ﬂ‰ √‰ ÌÊ«’· «·⁄„· »ÿ—Ìﬁ… €Ì— „—€Ê».
	Private Sub cmdEnroll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEnroll.Click
		' Check user ID
		If IsNumeric(txtUserID.Text) = False Then
			MsgBox("User ID must be have numeric type and greater than 0.", MsgBoxStyle.OKOnly, "Error")
			Exit Sub
		End If
		
		' IsNumeric also accepts values such as 2.5. CInt rounds halves to even, so 2.5 becomes 2.
		Dim userID As Integer = 0 ' User ID
		
		' Get the value of userID
		userID = CInt(txtUserID.Text)
		
		Dim i As Integer
        Dim fingerCount As Short
		Dim pInfo As ITemplateInfo
		Dim ListItem As ListViewItem
		Dim szTextFIR As String = ""
		
		' No Exit Sub lies between Open and Close, so the device is closed on every path.
		objDevice.Open(255)
		
		objExtraction.Enroll(System.DBNull.Value)
		
		' Error process
        'UPGRADE_WARNING: ÊÍæíá ErrorCode ÅáÜ UCBioBSPCOMLib.IUCBioBSP
        If objUCBioBSP.ErrorCode = 0 Then
            szTextFIR = objExtraction.TextFIR
            ' One enrollment can add several entries, one list row each, all showing the same user
            ' ID.
            objFastSearch.AddFIR(szTextFIR, userID)
            'UPGRADE_WARNING: ÊÍæíá ErrorCode ÅáÜ UCBioBSPCOMLib.IUCBioBSP
            If objUCBioBSP.ErrorCode = 0 Then
                fingerCount = objFastSearch.AddedFpCount
                For i = 0 To fingerCount - 1
                    pInfo = CType(objFastSearch.AddedFpInfo(i), ITemplateInfo)
                    'UPGRADE_WARNING: ÊÍæíá ErrorCode ÅáÜ UCBioBSPCOMLib.IUCBioBSP
                    If objUCBioBSP.ErrorCode = 0 Then
                        ' The placeholder text is replaced by the user ID on the next line.
                        ListItem = ListSearchDB.Items.Add(0)
                        ListItem.Text = pInfo.UserID
                        ListItem = Nothing
                    End If
                Next i
                ' The next user ID is suggested only after a successful add, so "1" becomes "2".
                Me.txtUserID.Text = CStr(CInt(Me.txtUserID.Text) + 1)
            Else
                'UPGRADE_WARNING: ÊÍæíá ErrorCode ÅáÜ UCBioBSPCOMLib.IUCBioBSP
                'UPGRADE_WARNING: ÊÍæíá ErrorDescription ÅáÜ UCBioBSPCOMLib.IUCBioBSP
                MsgBox(objUCBioBSP.ErrorDescription & " [" & objUCBioBSP.ErrorCode & "]")
            End If
        Else
            'UPGRADE_WARNING: ÊÍæíá ErrorCode ÅáÜ UCBioBSPCOMLib.IUCBioBSP
            'UPGRADE_WARNING: ÊÍæíá ErrorDescription ÅáÜ UCBioBSPCOMLib.IUCBioBSP
            MsgBox(objUCBioBSP.ErrorDescription & " [" & objUCBioBSP.ErrorCode & "]")
        End If
		
		objDevice.Close(255)
		
	End Sub
	
	' Identify FIR from DB
	'UPGRADE_WARNING: ◊÷œ «·√Õœ«À≈·ÕÌ· <Form.Click> Ì„ﬂ‰ √‰ ÌÊ«’· «·⁄„· »ÿ—Ìﬁ… €Ì— „—€Ê».
	Private Sub cmdIdentify_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdIdentify.Click
		' Check identify maximum time
		If IsNumeric(txtMaxtime.Text) = False Then
			MsgBox("The value of the max identification time must be have numeric type and greater than 0.", MsgBoxStyle.OKOnly, "Error")
			Exit Sub
		End If
		
		' Get the value of maxtime
		objFastSearch.MaxSearchTime = CShort(txtMaxtime.Text) * 1000
		
		' MaxSearchTime above is in milliseconds, so 5 seconds gives 5000. The form labels 0 as no
		' timeout.
		Dim pInfo As ITemplateInfo
		Dim ListItem As ListViewItem
		Dim UserID As Object = 0 ' User ID
		Dim szTextFIR As String = ""
		
		
		' Cleared first so that a failed identification leaves no earlier result showing.
		ListResult.Items.Clear()
		
		objDevice.Open(255)
		
		objExtraction.Capture(2)
		
		' Error process
        'UPGRADE_WARNING: ÊÍæíá ErrorCode ÅáÜ UCBioBSPCOMLib.IUCBioBSP
        If objUCBioBSP.ErrorCode = 0 Then
            szTextFIR = objExtraction.TextFIR
            objFastSearch.IdentifyUser(szTextFIR, 5)
            'UPGRADE_WARNING: ÊÍæíá ErrorCode ÅáÜ UCBioBSPCOMLib.IUCBioBSP
            If objUCBioBSP.ErrorCode = 0 Then
                ' At most one row is added, for the single matched entry.
                pInfo = CType(objFastSearch.MatchedFpInfo, ITemplateInfo)
                'UPGRADE_WARNING: ÊÍæíá ErrorCode ÅáÜ UCBioBSPCOMLib.IUCBioBSP
                If objUCBioBSP.ErrorCode = 0 Then
                    ListItem = ListResult.Items.Add(0)
                    ListItem.Text = pInfo.UserID
                    ListItem = Nothing
                End If
            Else
                'UPGRADE_WARNING: ÊÍæíá ErrorDescription ÅáÜ UCBioBSPCOMLib.IUCBioBSP
                'UPGRADE_WARNING: ÊÍæíá ErrorCode ÅáÜ UCBioBSPCOMLib.IUCBioBSP
                MsgBox(objUCBioBSP.ErrorDescription & " [" & objUCBioBSP.ErrorCode & "]", MsgBoxStyle.OKOnly, "Error")
            End If
        Else
            'UPGRADE_WARNING: ÊÍæíá ErrorDescription ÅáÜ UCBioBSPCOMLib.IUCBioBSP
            'UPGRADE_WARNING: ÊÍæíá ErrorCode ÅáÜ UCBioBSPCOMLib.IUCBioBSP
            MsgBox(objUCBioBSP.ErrorDescription & " [" & objUCBioBSP.ErrorCode & "]")
        End If
		
		objDevice.Close(255)
		
	End Sub
	
	' Loads a database from a specific file
	'UPGRADE_WARNING: ◊÷œ «·√Õœ«À≈·ÕÌ· <Form.Click> Ì„ﬂ‰ √‰ ÌÊ«’· «·⁄„· »ÿ—Ìﬁ… €Ì— „—€Ê».
	Private Sub cmdLoad_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdLoad.Click
		' Confirmation is asked first because loading replaces the memory DB.
		Dim clearSample As Object = MsgBox("If you load database from file, existing memory database will be cleared!" & Chr(13) & "Are you sure you want to load database?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo)
		If clearSample <> MsgBoxResult.Yes Then
			Exit Sub
		End If
		
		CommonDialogOpen.Filter = "UFS Files (*.UFS)|*.UFS|All Files|*.*||"
		CommonDialogSave.Filter = "UFS Files (*.UFS)|*.UFS|All Files|*.*||"
		' From here to the end of this handler, run-time errors are skipped and execution
		' continues with the next statement, including errors from the database calls below.
		On Error Resume Next
		If CommonDialogOpen.ShowDialog() = DialogResult.Cancel Then Exit Sub ' Show the 'Open File' dialog
		' The name is copied so that the other dialog starts from the same file.
		CommonDialogSave.FileName = CommonDialogOpen.FileName
		If Err.Number = 2 Then
			On Error GoTo 0
			Exit Sub
		End If
		
		' The memory DB is cleared before the file name is checked, so an empty name still leaves
		' both the list and the DB empty.
		Me.ListSearchDB.Items.Clear()
		Me.objFastSearch.ClearDB()
		
		
		Dim pInfo As ITemplateInfo
		Dim ListItem As Object
		Dim fn As String = ""
		fn = CommonDialogOpen.FileName ' Get filename from the dialog
		If fn <> "" Then
            'UPGRADE_WARNING: ÊÍæíá Íæá „ < Óáß> ÅáÜ ÇáÊÚÈíÑÇÊ «·„Ì“… .æ· €íÑ „ = Œ’Ì’... ÓíÊã ‰ﬁ· <passwClear> ‰Ê⁄ ßÊÕí÷ ÅáÜ System.NullReferenceException
            objFastSearch.LoadDBFromFile(fn)
            'UPGRADE_WARNING: ÊÍæíá ErrorCode ÅáÜ UCBioBSPCOMLib.IUCBioBSP
            If objUCBioBSP.ErrorCode <> 0 Then
                'UPGRADE_WARNING: ÊÍæíá ErrorCode ÅáÜ UCBioBSPCOMLib.IUCBioBSP
                'UPGRADE_WARNING: ÊÍæíá ErrorDescription ÅáÜ UCBioBSPCOMLib.IUCBioBSP
                MsgBox(objUCBioBSP.ErrorDescription & " [" & objUCBioBSP.ErrorCode & "]", MsgBoxStyle.OKOnly, "Error")
                ' The DB was already cleared above, so a failed load leaves the list and the DB
                ' empty.
                Exit Sub
            End If
            
            ' The columns are user ID, finger ID and sample number. ListItem is an Object, so
            ' these calls are late-bound.
            For Each pInfo In objFastSearch
                ListItem = ListSearchDB.Items.Add(0)
                ListItem.Text() = pInfo.UserID
                ListItem.SubItems.Add(CStr(pInfo.FingerID))
                ListItem.SubItems.Add(CStr(pInfo.SampleNumber))

                ListItem = Nothing
            Next
            MsgBox("Succeeded to load FastSearchDB from file!", MsgBoxStyle.OKOnly, "Success")

        Else
            MsgBox("You must enter filename!", MsgBoxStyle.OKOnly, "Error")
        End If
		
	End Sub
	
	' Saves the database in a specific file
	'UPGRADE_WARNING: ◊÷œ «·√Õœ«À≈·ÕÌ· <Form.Click> Ì„ﬂ‰ √‰ ÌÊ«’· «·⁄„· »ÿ—Ìﬁ… €Ì— „—€Ê».
	Private Sub cmdSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSave.Click
		
		CommonDialogOpen.Filter = "UFS Files (*.UFS)|*.UFS|All Files|*.*||"
		CommonDialogSave.Filter = "UFS Files (*.UFS)|*.UFS|All Files|*.*||"
		On Error Resume Next
		If CommonDialogSave.ShowDialog() = DialogResult.Cancel Then Exit Sub ' Show the 'Save File' dialog
		CommonDialogOpen.FileName = CommonDialogSave.FileName
		If Err.Number = 2 Then
			On Error GoTo 0
			Exit Sub
		End If
		
		' Get the filename to save
		Dim fn As String = ""
		' This reads CommonDialogOpen, which was just given the Save dialog's file name.
		fn = CommonDialogOpen.FileName ' Get filename from the dialog
		If fn <> "" Then
			objFastSearch.SaveDBToFile(fn)
			
			' Error process
            'UPGRADE_WARNING: ÊÍæíá ErrorCode ÅáÜ UCBioBSPCOMLib.IUCBioBSP
            If objUCBioBSP.ErrorCode <> 0 Then
                'UPGRADE_WARNING: ÊÍæíá ErrorCode ÅáÜ UCBioBSPCOMLib.IUCBioBSP
                'UPGRADE_WARNING: ÊÍæíá ErrorDescription ÅáÜ UCBioBSPCOMLib.IUCBioBSP
                MsgBox(objUCBioBSP.ErrorDescription & " [" & objUCBioBSP.ErrorCode & "]", MsgBoxStyle.OKOnly, "Error")
                Exit Sub
            End If
			
			MsgBox("Succeeded to save FastSearchDB to file!", MsgBoxStyle.OKOnly, "Success")
		Else
			MsgBox("You must enter filename!", MsgBoxStyle.OKOnly, "Error")
		End If
	End Sub
	
	Private Sub frmMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		szTextFIR = ""
		
		' Default value
		txtUserID.Text = 1
		' 0 starts identification with no time limit.
		txtMaxtime.Text = 0
		
		ListSearchDB.Items.Clear()
		
		' The other three objects come from this one instance, so Load must run before any button
		' handler uses them.
		objUCBioBSP = New UCBioBSP
		
		objDevice = objUCBioBSP.Device
		objExtraction = objUCBioBSP.Extraction
		objFastSearch = objUCBioBSP.FastSearch
		'UPGRADE_WARNING: ÊÍæíá ErrorCode ÅáÜ UCBioBSPCOMLib.IUCBioBSP
		If objUCBioBSP.ErrorCode = 0 Then
			Text = "VB FastSearch - BSP Ver : " & objUCBioBSP.MajorVersion & "." & objUCBioBSP.MinorVersion
		Else
            'UPGRADE_WARNING: ÊÍæíá ErrorCode ÅáÜ UCBioBSPCOMLib.IUCBioBSP
            'UPGRADE_WARNING: ÊÍæíá ErrorDescription ÅáÜ UCBioBSPCOMLib.IUCBioBSP
            MsgBox(objUCBioBSP.ErrorDescription + " [" & objUCBioBSP.ErrorCode & "]")
        End If
		
	End Sub
End Class
