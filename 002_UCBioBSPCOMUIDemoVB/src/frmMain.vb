' Runs a fingerprint capture and enrollment demo from a Windows form. On load the form creates one
' UCBioBSP object and keeps its Device, Extraction and Matching interfaces in fields. Each button
' copies the form's settings into that object through SetInitValue, opens the device, runs the
' capture or enroll dialog, then closes the device. The object's events report progress to two
' labels, and the window-style option buttons enable only the controls that suit the chosen style.
Option Strict Off
Option Explicit On
Imports UCBioBSPCOMLib
Friend Class frmMain
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Declared WithEvents so the OnCaptureEvent and OnEnrollEvent handlers below are wired to it.
	''' It is created only in frmMain_Load, so every other handler relies on Load having run.
	''' </summary>
	Private WithEvents objUCBioBSP As UCBioBSP
	
	Private objDevice As IDevice
	Private objExtraction As IExtraction
	Private objMatching As IMatching
	
	''' <summary>
	''' bIsCapture picks which checkbox drives option 262144: chkCapStyle(1) for capture,
	''' chkRegStyle(1) for enroll. All other settings are applied the same way in both cases.
	''' </summary>
	Sub SetInitValue(ByRef bIsCapture As Boolean)
		If optWinStyle(0).Checked = True Then
			objUCBioBSP.WindowStyle = 0
		ElseIf optWinStyle(1).Checked = True Then
			objUCBioBSP.WindowStyle = 1
			
			' Colors and FingerWnd are set only in window style 1, so in style 0 the object keeps
			' whatever values it last held.
			objUCBioBSP.FPForeColor = txtFpColor.Text
			objUCBioBSP.FPBackColor = txtBkColor.Text
			
			If chkCapStyle(2).CheckState = System.Windows.Forms.CheckState.Checked Then
				' Passes the picture box's window handle as a 32-bit value. When the box is
				' unchecked, 0 is passed instead.
				objUCBioBSP.FingerWnd = pic.Handle.ToInt32
			Else
				objUCBioBSP.FingerWnd = 0
			End If
			
		End If
		
		
		If chkCapStyle(0).CheckState = System.Windows.Forms.CheckState.Checked Then
			objUCBioBSP.set_WindowOption(65536, True)
		Else
			objUCBioBSP.set_WindowOption(65536, False)
		End If
		
		If bIsCapture Then
			If chkCapStyle(1).CheckState = System.Windows.Forms.CheckState.Checked Then
				objUCBioBSP.set_WindowOption(262144, True)
			Else
				objUCBioBSP.set_WindowOption(262144, False)
			End If
		Else
			If chkRegStyle(1).CheckState = System.Windows.Forms.CheckState.Checked Then
				objUCBioBSP.set_WindowOption(262144, True)
			Else
				objUCBioBSP.set_WindowOption(262144, False)
			End If
		End If
		
		If chkRegStyle(0).CheckState = System.Windows.Forms.CheckState.Checked Then
			objUCBioBSP.set_WindowOption(131072, True)
		Else
			objUCBioBSP.set_WindowOption(131072, False)
		End If
		
		
		Dim i As Object
		' The checkboxes are indexed 0 to 9 but the object takes 1 to 10, so chkFinger(3) maps to
		' finger 4. An unchecked box disables that finger for enrollment.
		For i = 0 To 9
			If chkFinger(i).CheckState <> System.Windows.Forms.CheckState.Checked Then
				objUCBioBSP.set_DisableFingerForEnroll(i + 1, True)
			Else
				objUCBioBSP.set_DisableFingerForEnroll(i + 1, False)
			End If
		Next i
		
		objUCBioBSP.CaptionMsg = txtCaptionMsg.Text
		objUCBioBSP.CancelMsg = txtCancelMsg.Text
		
	End Sub
	
	Private Sub btnCapture_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCapture.Click
		SetInitValue(True)
		' Open and Close use the same argument 255 and bracket the operation, so the device is
		' held only while the dialog runs.
		objDevice.Open(255)
		
		' Auto-detect is set after Open and before Capture so that it applies to this capture.
		If chkCapStyle(3).CheckState = System.Windows.Forms.CheckState.Checked Then
			objDevice.SetAutoDetect(1)
		Else
			objDevice.SetAutoDetect(0)
		End If
		
		objExtraction.Capture(0)
		objDevice.Close(255)
	End Sub
	
	''' <summary>
	''' End stops the whole application at once, skipping the usual form closing events.
	''' </summary>
	Private Sub btnClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClose.Click
		End
	End Sub
	
	Private Sub btnEnroll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnEnroll.Click
		SetInitValue(False)
		objDevice.Open(255)
		objExtraction.Enroll()
		objDevice.Close(255)
	End Sub
	
	Private Sub cmdSetSkin_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetSkin.Click
		Dim fileName As String
		CommonDialogOpen.Filter = "DLL Files (*.dll)|*.dll|All Files|*.*||"
		CommonDialogOpen.ShowReadOnly = False
		CommonDialogOpen.ShowDialog()
		fileName = CommonDialogOpen.FileName
		
		' A cancelled dialog leaves the file name empty, so nothing is sent to the object.
		If fileName <> "" Then
			objUCBioBSP.SetSkinResource(fileName)
			' The object reports failure through ErrorCode, with 0 meaning success, so it is read
			' right after the call.
			If objUCBioBSP.ErrorCode = 0 Then
				MsgBox("Succeeded to set new skin to BSP")
			Else
				MsgBox(objUCBioBSP.ErrorDescription & " [" & objUCBioBSP.ErrorCode & "]")
			End If
		End If
	End Sub
	
	Private Sub frmMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		objUCBioBSP = New UCBioBSPCOMLib.UCBioBSP
		objDevice = objUCBioBSP.Device
		objExtraction = objUCBioBSP.Extraction
		objMatching = objUCBioBSP.Matching
		
		' The check covers creating the object and fetching its interfaces. On failure only a
		' message box appears, and loading continues.
		If objUCBioBSP.ErrorCode = 0 Then
			Me.Text = "VB UIDemo - BSP Ver : " & objUCBioBSP.MajorVersion & "." & objUCBioBSP.MinorVersion
		Else
			MsgBox(objUCBioBSP.ErrorDescription & " [" & objUCBioBSP.ErrorCode & "]")
		End If
		
		Dim i As Object
		For i = 0 To 9
			chkFinger(i).CheckState = System.Windows.Forms.CheckState.Checked
		Next i
		
		chkCapStyle(2).CheckState = System.Windows.Forms.CheckState.Checked
		txtFpColor.Text = "000000"
		txtBkColor.Text = "FFFFFF"
		
		' Calls the handler directly so the controls match option 0 at start-up, without waiting
		' for a CheckedChanged event.
		optWinStyle_CheckedChanged(optWinStyle.Item(0), New System.EventArgs())
		
	End Sub
	
	Private Sub objUCBioBSP_OnCaptureEvent(ByVal Quality As Integer) Handles objUCBioBSP.OnCaptureEvent
		
		LabelImgQuality.Text = Str(Quality)
		
	End Sub
	
	Private Sub objUCBioBSP_OnEnrollEvent(ByVal EventID As Integer) Handles objUCBioBSP.OnEnrollEvent
		Dim eventName As String
		' IDs not listed leave eventName unassigned, so the label shows only the number. For
		' example, 999 gives " ( 999)", because Str adds a leading space.
		If EventID = 0 Then
			eventName = "OK"
		ElseIf EventID = 769 Then 
			eventName = "Cancel"
		ElseIf EventID = 770 Then 
			eventName = "Back"
		ElseIf EventID = 771 Then 
			eventName = "Timeout"
		ElseIf EventID = 772 Then 
			eventName = "Fake"
		ElseIf EventID = 773 Then 
			eventName = "Place finger"
		ElseIf EventID = 774 Then 
			eventName = "Hold finger"
		ElseIf EventID = 775 Then 
			eventName = "Remove finger"
		ElseIf EventID = 776 Then 
			eventName = "Place again"
		ElseIf EventID = 777 Then 
			eventName = "Processing"
		ElseIf EventID = 778 Then 
			eventName = "Match Failed"
		End If
		
		
		LabelEnrollResult.Text = eventName & " (" & Str(EventID) & ")"
	End Sub
	
	Private Sub optWinStyle_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optWinStyle.CheckedChanged
		' CheckedChanged fires for the button being cleared as well as the one being set, and only
		' the set one acts.
		If eventSender.Checked Then
			Dim Index As Short = optWinStyle.GetIndex(eventSender)
			' Style 1 enables the color boxes and chkCapStyle(2), which SetInitValue reads only in
			' style 1. Style 0 disables them.
			If Index = 0 Then
				chkCapStyle(0).Enabled = True
				chkCapStyle(1).Enabled = True
				Frame(2).Enabled = True
				chkCapStyle(2).Enabled = False
				txtFpColor.Enabled = False
				txtBkColor.Enabled = False
				Frame(0).Enabled = False
				Frame(1).Enabled = False
				Frame(3).Enabled = False
				LabelRGB(0).Enabled = False
				LabelRGB(1).Enabled = False
			Else
				chkCapStyle(0).Enabled = False
				chkCapStyle(1).Enabled = False
				Frame(2).Enabled = False
				chkCapStyle(2).Enabled = True
				txtFpColor.Enabled = True
				txtBkColor.Enabled = True
				Frame(0).Enabled = True
				Frame(1).Enabled = True
				Frame(3).Enabled = True
				LabelRGB(0).Enabled = True
				LabelRGB(1).Enabled = True
			End If
		End If
	End Sub
	
End Class
