' Captures a fingerprint through the UCBioBSP COM object and either writes it out as template or
' image files, or reads a template file back, imports it and verifies it. The load handler takes
' the device, extraction, matching, FPData and FPImage interfaces from one UCBioBSP instance. The
' export and import handlers read that object's ErrorCode after their calls to decide whether to
' go on. Export opens the device, captures, takes the template type or image format from the first
' checked radio button, and builds one output name per finger and sample from a single save path.
Option Strict Off
Option Explicit On
Imports UCBioBSPCOMLib
Friend Class frmMain
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Root COM object; the five interface fields below come from it at load, and the handlers read
	''' its ErrorCode after calls made through them.
	''' </summary>
	Private WithEvents objUCBioBSP As UCBioBSP
	Private objDevice As IDevice
	Private objExtraction As IExtraction
	Private objMatching As IMatching
	Private objFPData As IFPData
	Private objFPImage As IFPImage
	
	
	Private Sub cmdExport_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExport.Click
		Dim nTypeIDX As Object
		Dim i As Object
		Dim abyTemplate() As Byte
		Dim abyBuffer() As Byte
		Dim nHandle As Short
		Dim sFilter As String
		Dim sExtName As String
		Dim sFilePath As String
		Dim sFileName As String
		Dim nFormat As Short
		Dim lngTemplateLen As Integer
		Dim intFingerCount As Object
		Dim intSampleNumber As Object
		Dim intFingerID As Object
		Dim intSampleIDX As Object
		Dim nTemplateType As Short
		Dim sTemplateText As String
		
		Dim bIsImage As Boolean
		
		' Each nested If tests ErrorCode, so a failed open or capture skips ahead to the Close at
		' the end of the handler.
		objDevice.Open(255)
		If objUCBioBSP.ErrorCode = 0 Then
			objExtraction.Capture(1)
			If objUCBioBSP.ErrorCode = 0 Then
				' These defaults select a template export to .uct; the image cases below replace
				' the filter and extension and set nFormat.
				bIsImage = False
				
				sFilter = "UCT Files (*.uct)|*.uct|All Files|*.*||"
				sExtName = ".uct"
				
				abyTemplate = objExtraction.FIR
				
				' The first checked button wins because of Exit For; if none is checked,
				' nTemplateType keeps its default of 0 and the .uct defaults stay.
				For nTypeIDX = 0 To 8
					If radioExportTemplateType(nTypeIDX).Checked = True Then
						Select Case nTypeIDX
							Case 0
								nTemplateType = 400
							Case 1
								nTemplateType = 800
							Case 2
								nTemplateType = 320
							Case 3
								nTemplateType = 256
							Case 4
								nTemplateType = 1
							Case 5
								bIsImage = True
								nFormat = 1
								
								sFilter = "Raw Files (*.raw)|*.raw|All Files|*.*||"
								sExtName = ".raw"
							Case 6
								bIsImage = True
								nFormat = 2
								
								sFilter = "BMP Files (*.bmp)|*.bmp|All Files|*.*||"
								sExtName = ".bmp"
							Case 7
								bIsImage = True
								nFormat = 3
								
								sFilter = "JPG Files (*.jpg)|*.jpg|All Files|*.*||"
								sExtName = ".jpg"
							Case 8
								bIsImage = True
								nFormat = 4
								
								sFilter = "WSQ Files (*.wsq)|*.wsq|All Files|*.*||"
								sExtName = ".wsq"
						End Select
						Exit For
					End If
				Next 
				
				CommonDialogOpen.Filter = sFilter
				CommonDialogSave.Filter = sFilter
				
				CommonDialogOpen.FileName = ""
				CommonDialogSave.FileName = ""
				' Stays in force for the rest of the method, so later runtime errors are skipped;
				' the ErrorCode checks, and Err after the template files are written, report them.
				On Error Resume Next
				' The dialog result is not tested here; FileName was cleared above, so a cancelled
				' dialog leaves it empty and the sFilePath check below stops the export.
				CommonDialogSave.ShowDialog()
				CommonDialogOpen.FileName = CommonDialogSave.FileName
				
				If Err.Number = 2 Then
					On Error GoTo 0
					Exit Sub
				End If
				
				sFilePath = CommonDialogOpen.FileName
				sFileName = sFilePath
				If sFilePath <> "" Then
					If Not bIsImage Then
						' The parentheses pass the array as an expression, so a ByRef parameter
						' cannot replace abyTemplate.
						objFPData.Export((abyTemplate), nTemplateType)
						
						If objUCBioBSP.ErrorCode = 0 Then
							' The nested loops write one file per finger ID and sample index.
							intFingerCount = objFPData.TotalFingerCount
							intSampleNumber = objFPData.SampleNumber
							For i = 0 To intFingerCount - 1
								intFingerID = objFPData.FingerID(i)
								For intSampleIDX = 0 To intSampleNumber - 1
									lngTemplateLen = objFPData.FPSampleDataLength(intFingerID, intSampleIDX)
									abyBuffer = objFPData.FPSampleData(intFingerID, intSampleIDX)
									sTemplateText = objFPData.FPSampleDataText(intFingerID, intSampleIDX)
									' Drops the last four characters as the extension: "C:\fp.uct"
									' with finger 1 and sample 0 becomes "C:\fp_1_0.uct".
									sFilePath = Strings.Left(sFileName, Len(sFileName) - 4)
									sFilePath = sFilePath & "_" & CStr(intFingerID) & "_" & CStr(intSampleIDX) & ".uct"
									' The old file is deleted first because a binary-mode write
									' over a longer existing file would leave its trailing bytes.
									If Not Dir(sFilePath) = "" Then
										Kill(sFilePath)
									End If
									nHandle = FreeFile
									FileOpen(nHandle, sFilePath, OpenMode.Binary, OpenAccess.Write)
									FilePut(nHandle, abyBuffer, , False)
									FileClose(nHandle)
								Next intSampleIDX
							Next i
							' Resume Next is still in force, so a file error anywhere in the loops
							' leaves Err nonzero and is reported here.
							If Err.Number = 0 Then
								MsgBox("Succeeded to save template file(s).")
							Else
								MsgBox("Failed to save template file(s) (" & Err.Number & ")")
							End If
						Else
							MsgBox("Failed to export data (" & objUCBioBSP.ErrorCode & ")")
						End If
					Else
						Dim intFPCount As Object
						objFPImage.Export()
						If objUCBioBSP.ErrorCode = 0 Then
							intFPCount = objFPImage.TotalFingerCount
							For i = 0 To intFPCount - 1
								intFingerID = objFPImage.FingerID(i)
								sFilePath = Strings.Left(sFileName, Len(sFileName) - 4)
								' Image names use the loop index, not the finger ID: "C:\fp.bmp"
								' with two fingers gives fp_0.bmp and fp_1.bmp. The save itself
								' uses the finger ID and sample 0.
								sFilePath = sFilePath & "_" & CStr(i) & sExtName
								If Not Dir(sFilePath) = "" Then
									Kill(sFilePath)
								End If
								objFPImage.Save(sFilePath, nFormat, intFingerID, 0)
								' The first failed save ends the loop, and its ErrorCode is still
								' set for the message below.
								If objUCBioBSP.ErrorCode <> 0 Then
									Exit For
								End If
							Next 
						End If
						' Also reports a failed objFPImage.Export, because this check sits outside
						' the If around the loop.
						If objUCBioBSP.ErrorCode = 0 Then
							MsgBox("Succeeded to save image file(s).")
						Else
							MsgBox("Failed to save image data" & " (" & objUCBioBSP.ErrorCode & ")")
						End If
					End If
				End If
			End If
		End If
		objDevice.Close(255)
	End Sub
	
	Private Sub cmdImport_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdImport.Click
		Dim abyTemplate() As Byte
		Dim nHandle As Short
		Dim sFileName As String = ""
		Dim lngTemplateLen As Integer
		Dim intSampleNumber As Object
		Dim nTypeIDX As Object
		Dim intTemplateType As Short
		
		CommonDialogOpen.Filter = "UCT Files (*.uct)|*.uct|All Files|*.*||"
		CommonDialogSave.Filter = "UCT Files (*.uct)|*.uct|All Files|*.*||"
		
		On Error Resume Next
		' Cancelling returns before any file is read or the device is opened.
		If CommonDialogOpen.ShowDialog() = DialogResult.Cancel Then Exit Sub
		CommonDialogSave.FileName = CommonDialogOpen.FileName
		
		If Err.Number = 2 Then
			On Error GoTo 0
			Exit Sub
		End If
		
		sFileName = CommonDialogOpen.FileName
		If sFileName <> "" Then
			nHandle = FreeFile
			FileOpen(nHandle, sFileName, OpenMode.Binary)
			' LOF gives the file length, so the whole file is read into the byte array.
			lngTemplateLen = LOF(nHandle)
			ReDim abyTemplate(lngTemplateLen)
			FileGet(nHandle, abyTemplate)
			FileClose(nHandle)
			
			For nTypeIDX = 0 To 5
				If radioImportTemplateType(nTypeIDX).Checked = True Then
					Select Case nTypeIDX
						Case 0
							intTemplateType = 400
						Case 1
							intTemplateType = 800
						Case 2
							intTemplateType = 320
						Case 3
							intTemplateType = 256
						Case 4
							intTemplateType = 1
					End Select
					Exit For
				End If
			Next 
			
			
			' The imported data's FIR is then passed to Verify. The device stays open only around
			' that call.
			objFPData.Import(1, intSampleNumber, 1, intTemplateType, lngTemplateLen, abyTemplate)

			If objUCBioBSP.ErrorCode = 0 Then
				objDevice.Open(255)
				objMatching.Verify(objFPData.FIR)
				objDevice.Close(255)
				' A nonzero MatchingResult is treated as a successful match.
				If objMatching.MatchingResult <> 0 Then
					MsgBox("Succeeded to verify!")
				Else
					MsgBox("Failed to verify!")
				End If
			Else
				' This message reads the FPData object's own ErrorCode, not the root object's.
				MsgBox("Failed to import data (" & objFPData.ErrorCode & ")")
			End If
		End If
	End Sub
	
	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
		'UPGRADE_NOTE: End に変更されました。詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm' をクリックしてください。
		End
	End Sub
	
	''' <summary>
	''' All later handlers depend on the interface fields set here. The title shows the BSP version
	''' only when creation left ErrorCode at 0.
	''' </summary>
	Private Sub frmMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		objUCBioBSP = New UCBioBSP
		objDevice = objUCBioBSP.Device
		objExtraction = objUCBioBSP.Extraction
		objMatching = objUCBioBSP.Matching
		objFPData = objUCBioBSP.FPData
		objFPImage = objUCBioBSP.FPImage
		
		If objUCBioBSP.ErrorCode = 0 Then
			Me.Text = "VB Export - BSP Ver : " & objUCBioBSP.MajorVersion & "." & objUCBioBSP.MinorVersion
		Else
			MsgBox(objUCBioBSP.ErrorDescription & " [" & objUCBioBSP.ErrorCode & "]")
		End If
	End Sub
End Class
