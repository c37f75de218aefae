Option Strict Off
Option Explicit On
Imports UCBioBSPCOMLib
Partial Class frmMain
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents _chkCapStyle_3 As System.Windows.Forms.CheckBox
	Public CommonDialogOpen As System.Windows.Forms.OpenFileDialog
	Public WithEvents cmdSetSkin As System.Windows.Forms.Button
	Public WithEvents btnClose As System.Windows.Forms.Button
	Public WithEvents LabelEnrollResult As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents _Frame1_1 As System.Windows.Forms.GroupBox
	Public WithEvents LabelImgQuality As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Frame6 As System.Windows.Forms.GroupBox
	Public WithEvents Frame8 As System.Windows.Forms.GroupBox
	Public WithEvents btnEnroll As System.Windows.Forms.Button
	Public WithEvents _chkRegStyle_0 As System.Windows.Forms.CheckBox
	Public WithEvents _chkRegStyle_1 As System.Windows.Forms.CheckBox
	Public WithEvents Frame7 As System.Windows.Forms.GroupBox
	Public WithEvents txtCancelMsg As System.Windows.Forms.TextBox
	Public WithEvents txtCaptionMsg As System.Windows.Forms.TextBox
	Public WithEvents _Label_3 As System.Windows.Forms.Label
	Public WithEvents _Label_2 As System.Windows.Forms.Label
	Public WithEvents _Frame33_0 As System.Windows.Forms.GroupBox
	Public WithEvents _chkFinger_9 As System.Windows.Forms.CheckBox
	Public WithEvents _chkFinger_8 As System.Windows.Forms.CheckBox
	Public WithEvents _chkFinger_7 As System.Windows.Forms.CheckBox
	Public WithEvents _chkFinger_6 As System.Windows.Forms.CheckBox
	Public WithEvents _chkFinger_5 As System.Windows.Forms.CheckBox
	Public WithEvents _chkFinger_4 As System.Windows.Forms.CheckBox
	Public WithEvents _chkFinger_3 As System.Windows.Forms.CheckBox
	Public WithEvents _chkFinger_2 As System.Windows.Forms.CheckBox
	Public WithEvents _chkFinger_1 As System.Windows.Forms.CheckBox
	Public WithEvents _chkFinger_0 As System.Windows.Forms.CheckBox
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents _Frame5_1 As System.Windows.Forms.GroupBox
	Public WithEvents btnCapture As System.Windows.Forms.Button
	Public WithEvents _optWinStyle_1 As System.Windows.Forms.RadioButton
	Public WithEvents _chkCapStyle_1 As System.Windows.Forms.CheckBox
	Public WithEvents _chkCapStyle_0 As System.Windows.Forms.CheckBox
	Public WithEvents _Frame_2 As System.Windows.Forms.GroupBox
	Public WithEvents _optWinStyle_0 As System.Windows.Forms.RadioButton
	Public WithEvents pic As System.Windows.Forms.PictureBox
	Public WithEvents txtBkColor As System.Windows.Forms.TextBox
	Public WithEvents _LabelRGB_1 As System.Windows.Forms.Label
	Public WithEvents _Frame_1 As System.Windows.Forms.GroupBox
	Public WithEvents txtFpColor As System.Windows.Forms.TextBox
	Public WithEvents _LabelRGB_0 As System.Windows.Forms.Label
	Public WithEvents _Frame_0 As System.Windows.Forms.GroupBox
	Public WithEvents _chkCapStyle_2 As System.Windows.Forms.CheckBox
	Public WithEvents _Frame_3 As System.Windows.Forms.GroupBox
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents Frame As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents Frame1 As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents Frame33 As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents Frame5 As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents Label As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents LabelRGB As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents chkCapStyle As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents chkFinger As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents chkRegStyle As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents optWinStyle As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me._chkCapStyle_3 = New System.Windows.Forms.CheckBox
		Me.CommonDialogOpen = New System.Windows.Forms.OpenFileDialog
		Me.cmdSetSkin = New System.Windows.Forms.Button
		Me.btnClose = New System.Windows.Forms.Button
		Me.Frame8 = New System.Windows.Forms.GroupBox
		Me._Frame1_1 = New System.Windows.Forms.GroupBox
		Me.LabelEnrollResult = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Frame6 = New System.Windows.Forms.GroupBox
		Me.LabelImgQuality = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me._Frame5_1 = New System.Windows.Forms.GroupBox
		Me.btnEnroll = New System.Windows.Forms.Button
		Me.Frame7 = New System.Windows.Forms.GroupBox
		Me._chkRegStyle_0 = New System.Windows.Forms.CheckBox
		Me._chkRegStyle_1 = New System.Windows.Forms.CheckBox
		Me._Frame33_0 = New System.Windows.Forms.GroupBox
		Me.txtCancelMsg = New System.Windows.Forms.TextBox
		Me.txtCaptionMsg = New System.Windows.Forms.TextBox
		Me._Label_3 = New System.Windows.Forms.Label
		Me._Label_2 = New System.Windows.Forms.Label
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me._chkFinger_9 = New System.Windows.Forms.CheckBox
		Me._chkFinger_8 = New System.Windows.Forms.CheckBox
		Me._chkFinger_7 = New System.Windows.Forms.CheckBox
		Me._chkFinger_6 = New System.Windows.Forms.CheckBox
		Me._chkFinger_5 = New System.Windows.Forms.CheckBox
		Me._chkFinger_4 = New System.Windows.Forms.CheckBox
		Me._chkFinger_3 = New System.Windows.Forms.CheckBox
		Me._chkFinger_2 = New System.Windows.Forms.CheckBox
		Me._chkFinger_1 = New System.Windows.Forms.CheckBox
		Me._chkFinger_0 = New System.Windows.Forms.CheckBox
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me.btnCapture = New System.Windows.Forms.Button
		Me._optWinStyle_1 = New System.Windows.Forms.RadioButton
		Me._Frame_2 = New System.Windows.Forms.GroupBox
		Me._chkCapStyle_1 = New System.Windows.Forms.CheckBox
		Me._chkCapStyle_0 = New System.Windows.Forms.CheckBox
		Me._optWinStyle_0 = New System.Windows.Forms.RadioButton
		Me._Frame_3 = New System.Windows.Forms.GroupBox
		Me.pic = New System.Windows.Forms.PictureBox
		Me._Frame_1 = New System.Windows.Forms.GroupBox
		Me.txtBkColor = New System.Windows.Forms.TextBox
		Me._LabelRGB_1 = New System.Windows.Forms.Label
		Me._Frame_0 = New System.Windows.Forms.GroupBox
		Me.txtFpColor = New System.Windows.Forms.TextBox
		Me._LabelRGB_0 = New System.Windows.Forms.Label
		Me._chkCapStyle_2 = New System.Windows.Forms.CheckBox
		Me.Frame = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.Frame1 = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.Frame33 = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.Frame5 = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.Label = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.LabelRGB = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.chkCapStyle = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkFinger = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkRegStyle = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.optWinStyle = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.Frame8.SuspendLayout()
		Me._Frame1_1.SuspendLayout()
		Me.Frame6.SuspendLayout()
		Me._Frame5_1.SuspendLayout()
		Me.Frame7.SuspendLayout()
		Me._Frame33_0.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me._Frame_2.SuspendLayout()
		Me._Frame_3.SuspendLayout()
		Me._Frame_1.SuspendLayout()
		Me._Frame_0.SuspendLayout()
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		CType(Me.Frame, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Frame1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Frame33, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Frame5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LabelRGB, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkCapStyle, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkFinger, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkRegStyle, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optWinStyle, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Text = "UCBioBSPCOM_UIDemo for VB"
		Me.ClientSize = New System.Drawing.Size(859, 426)
		Me.Location = New System.Drawing.Point(3, 23)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ControlBox = True
		Me.Enabled = True
		Me.KeyPreview = False
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpButton = False
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		Me.Name = "frmMain"
		Me._chkCapStyle_3.Text = "Auto Detect"
		Me._chkCapStyle_3.Size = New System.Drawing.Size(145, 17)
		Me._chkCapStyle_3.Location = New System.Drawing.Point(64, 344)
		Me._chkCapStyle_3.TabIndex = 46
		Me._chkCapStyle_3.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkCapStyle_3.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkCapStyle_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkCapStyle_3.CausesValidation = True
		Me._chkCapStyle_3.Enabled = True
		Me._chkCapStyle_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkCapStyle_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkCapStyle_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkCapStyle_3.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkCapStyle_3.TabStop = True
		Me._chkCapStyle_3.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._chkCapStyle_3.Visible = True
		Me._chkCapStyle_3.Name = "_chkCapStyle_3"
		Me.cmdSetSkin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cmdSetSkin.Text = "Set new skin"
		Me.cmdSetSkin.Size = New System.Drawing.Size(97, 25)
		Me.cmdSetSkin.Location = New System.Drawing.Point(640, 392)
		Me.cmdSetSkin.TabIndex = 45
		Me.cmdSetSkin.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSetSkin.CausesValidation = True
		Me.cmdSetSkin.Enabled = True
		Me.cmdSetSkin.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetSkin.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetSkin.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetSkin.TabStop = True
		Me.cmdSetSkin.Name = "cmdSetSkin"
		Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.btnClose.Text = "Close"
		Me.btnClose.Size = New System.Drawing.Size(97, 25)
		Me.btnClose.Location = New System.Drawing.Point(752, 392)
		Me.btnClose.TabIndex = 44
		Me.btnClose.BackColor = System.Drawing.SystemColors.Control
		Me.btnClose.CausesValidation = True
		Me.btnClose.Enabled = True
		Me.btnClose.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnClose.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnClose.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnClose.TabStop = True
		Me.btnClose.Name = "btnClose"
		Me.Frame8.Text = "3) Callback notification"
		Me.Frame8.Size = New System.Drawing.Size(417, 89)
		Me.Frame8.Location = New System.Drawing.Point(432, 288)
		Me.Frame8.TabIndex = 37
		Me.Frame8.BackColor = System.Drawing.SystemColors.Control
		Me.Frame8.Enabled = True
		Me.Frame8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame8.Visible = True
		Me.Frame8.Name = "Frame8"
		Me._Frame1_1.Text = "Enroll && Finish Event"
		Me._Frame1_1.Size = New System.Drawing.Size(201, 49)
		Me._Frame1_1.Location = New System.Drawing.Point(200, 24)
		Me._Frame1_1.TabIndex = 41
		Me._Frame1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Frame1_1.Enabled = True
		Me._Frame1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Frame1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame1_1.Visible = True
		Me._Frame1_1.Name = "_Frame1_1"
		Me.LabelEnrollResult.Size = New System.Drawing.Size(113, 17)
		Me.LabelEnrollResult.Location = New System.Drawing.Point(72, 24)
		Me.LabelEnrollResult.TabIndex = 43
		Me.LabelEnrollResult.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.LabelEnrollResult.BackColor = System.Drawing.SystemColors.Control
		Me.LabelEnrollResult.Enabled = True
		Me.LabelEnrollResult.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelEnrollResult.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelEnrollResult.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelEnrollResult.UseMnemonic = True
		Me.LabelEnrollResult.Visible = True
		Me.LabelEnrollResult.AutoSize = False
		Me.LabelEnrollResult.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.LabelEnrollResult.Name = "LabelEnrollResult"
		Me.Label2.Text = "Result:"
		Me.Label2.Size = New System.Drawing.Size(49, 17)
		Me.Label2.Location = New System.Drawing.Point(16, 24)
		Me.Label2.TabIndex = 42
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Enabled = True
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.UseMnemonic = True
		Me.Label2.Visible = True
		Me.Label2.AutoSize = False
		Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label2.Name = "Label2"
		Me.Frame6.Text = "Capture Event "
		Me.Frame6.Size = New System.Drawing.Size(177, 49)
		Me.Frame6.Location = New System.Drawing.Point(16, 24)
		Me.Frame6.TabIndex = 38
		Me.Frame6.BackColor = System.Drawing.SystemColors.Control
		Me.Frame6.Enabled = True
		Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame6.Visible = True
		Me.Frame6.Name = "Frame6"
		Me.LabelImgQuality.Size = New System.Drawing.Size(57, 17)
		Me.LabelImgQuality.Location = New System.Drawing.Point(104, 24)
		Me.LabelImgQuality.TabIndex = 40
		Me.LabelImgQuality.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.LabelImgQuality.BackColor = System.Drawing.SystemColors.Control
		Me.LabelImgQuality.Enabled = True
		Me.LabelImgQuality.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelImgQuality.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelImgQuality.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelImgQuality.UseMnemonic = True
		Me.LabelImgQuality.Visible = True
		Me.LabelImgQuality.AutoSize = False
		Me.LabelImgQuality.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.LabelImgQuality.Name = "LabelImgQuality"
		Me.Label1.Text = "Image Quality:"
		Me.Label1.Size = New System.Drawing.Size(89, 17)
		Me.Label1.Location = New System.Drawing.Point(16, 24)
		Me.Label1.TabIndex = 39
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Enabled = True
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.UseMnemonic = True
		Me.Label1.Visible = True
		Me.Label1.AutoSize = False
		Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label1.Name = "Label1"
		Me._Frame5_1.Text = "2) Enrollment"
		Me._Frame5_1.Size = New System.Drawing.Size(417, 273)
		Me._Frame5_1.Location = New System.Drawing.Point(432, 8)
		Me._Frame5_1.TabIndex = 14
		Me._Frame5_1.BackColor = System.Drawing.SystemColors.Control
		Me._Frame5_1.Enabled = True
		Me._Frame5_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Frame5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame5_1.Visible = True
		Me._Frame5_1.Name = "_Frame5_1"
		Me.btnEnroll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.btnEnroll.Text = "Enroll"
		Me.btnEnroll.Size = New System.Drawing.Size(97, 25)
		Me.btnEnroll.Location = New System.Drawing.Point(160, 240)
		Me.btnEnroll.TabIndex = 36
		Me.btnEnroll.BackColor = System.Drawing.SystemColors.Control
		Me.btnEnroll.CausesValidation = True
		Me.btnEnroll.Enabled = True
		Me.btnEnroll.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnEnroll.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnEnroll.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnEnroll.TabStop = True
		Me.btnEnroll.Name = "btnEnroll"
		Me.Frame7.Text = "Window style for enrollment"
		Me.Frame7.Size = New System.Drawing.Size(385, 41)
		Me.Frame7.Location = New System.Drawing.Point(16, 24)
		Me.Frame7.TabIndex = 33
		Me.Frame7.BackColor = System.Drawing.SystemColors.Control
		Me.Frame7.Enabled = True
		Me.Frame7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame7.Visible = True
		Me.Frame7.Name = "Frame7"
		Me._chkRegStyle_0.Text = "No welcome page"
		Me._chkRegStyle_0.Size = New System.Drawing.Size(137, 17)
		Me._chkRegStyle_0.Location = New System.Drawing.Point(40, 16)
		Me._chkRegStyle_0.TabIndex = 35
		Me._chkRegStyle_0.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkRegStyle_0.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkRegStyle_0.BackColor = System.Drawing.SystemColors.Control
		Me._chkRegStyle_0.CausesValidation = True
		Me._chkRegStyle_0.Enabled = True
		Me._chkRegStyle_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkRegStyle_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRegStyle_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRegStyle_0.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkRegStyle_0.TabStop = True
		Me._chkRegStyle_0.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._chkRegStyle_0.Visible = True
		Me._chkRegStyle_0.Name = "_chkRegStyle_0"
		Me._chkRegStyle_1.Text = "No top most window"
		Me._chkRegStyle_1.Size = New System.Drawing.Size(145, 17)
		Me._chkRegStyle_1.Location = New System.Drawing.Point(200, 16)
		Me._chkRegStyle_1.TabIndex = 34
		Me._chkRegStyle_1.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkRegStyle_1.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkRegStyle_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkRegStyle_1.CausesValidation = True
		Me._chkRegStyle_1.Enabled = True
		Me._chkRegStyle_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkRegStyle_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRegStyle_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRegStyle_1.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkRegStyle_1.TabStop = True
		Me._chkRegStyle_1.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._chkRegStyle_1.Visible = True
		Me._chkRegStyle_1.Name = "_chkRegStyle_1"
		Me._Frame33_0.Text = "User notification message"
		Me._Frame33_0.Size = New System.Drawing.Size(385, 81)
		Me._Frame33_0.Location = New System.Drawing.Point(16, 152)
		Me._Frame33_0.TabIndex = 28
		Me._Frame33_0.BackColor = System.Drawing.SystemColors.Control
		Me._Frame33_0.Enabled = True
		Me._Frame33_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Frame33_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame33_0.Visible = True
		Me._Frame33_0.Name = "_Frame33_0"
		Me.txtCancelMsg.AutoSize = False
		Me.txtCancelMsg.Size = New System.Drawing.Size(265, 19)
		Me.txtCancelMsg.Location = New System.Drawing.Point(104, 48)
		Me.txtCancelMsg.TabIndex = 30
		Me.txtCancelMsg.AcceptsReturn = True
		Me.txtCancelMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.txtCancelMsg.BackColor = System.Drawing.SystemColors.Window
		Me.txtCancelMsg.CausesValidation = True
		Me.txtCancelMsg.Enabled = True
		Me.txtCancelMsg.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCancelMsg.HideSelection = True
		Me.txtCancelMsg.ReadOnly = False
		Me.txtCancelMsg.MaxLength = 0
		Me.txtCancelMsg.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCancelMsg.MultiLine = False
		Me.txtCancelMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCancelMsg.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.txtCancelMsg.TabStop = True
		Me.txtCancelMsg.Visible = True
		Me.txtCancelMsg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.txtCancelMsg.Name = "txtCancelMsg"
		Me.txtCaptionMsg.AutoSize = False
		Me.txtCaptionMsg.Size = New System.Drawing.Size(265, 19)
		Me.txtCaptionMsg.Location = New System.Drawing.Point(104, 24)
		Me.txtCaptionMsg.TabIndex = 29
		Me.txtCaptionMsg.AcceptsReturn = True
		Me.txtCaptionMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.txtCaptionMsg.BackColor = System.Drawing.SystemColors.Window
		Me.txtCaptionMsg.CausesValidation = True
		Me.txtCaptionMsg.Enabled = True
		Me.txtCaptionMsg.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCaptionMsg.HideSelection = True
		Me.txtCaptionMsg.ReadOnly = False
		Me.txtCaptionMsg.MaxLength = 0
		Me.txtCaptionMsg.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCaptionMsg.MultiLine = False
		Me.txtCaptionMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCaptionMsg.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.txtCaptionMsg.TabStop = True
		Me.txtCaptionMsg.Visible = True
		Me.txtCaptionMsg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.txtCaptionMsg.Name = "txtCaptionMsg"
		Me._Label_3.Text = "Cancel Msg :"
		Me._Label_3.Size = New System.Drawing.Size(105, 17)
		Me._Label_3.Location = New System.Drawing.Point(16, 50)
		Me._Label_3.TabIndex = 32
		Me._Label_3.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label_3.Enabled = True
		Me._Label_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_3.UseMnemonic = True
		Me._Label_3.Visible = True
		Me._Label_3.AutoSize = False
		Me._Label_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label_3.Name = "_Label_3"
		Me._Label_2.Text = "Caption Msg :"
		Me._Label_2.Size = New System.Drawing.Size(105, 17)
		Me._Label_2.Location = New System.Drawing.Point(16, 27)
		Me._Label_2.TabIndex = 31
		Me._Label_2.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label_2.Enabled = True
		Me._Label_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_2.UseMnemonic = True
		Me._Label_2.Visible = True
		Me._Label_2.AutoSize = False
		Me._Label_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label_2.Name = "_Label_2"
		Me.Frame2.Text = "Select finger for enrollment"
		Me.Frame2.Size = New System.Drawing.Size(385, 73)
		Me.Frame2.Location = New System.Drawing.Point(16, 72)
		Me.Frame2.TabIndex = 15
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Enabled = True
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Visible = True
		Me.Frame2.Name = "Frame2"
		Me._chkFinger_9.Text = "L-Little"
		Me._chkFinger_9.Size = New System.Drawing.Size(65, 17)
		Me._chkFinger_9.Location = New System.Drawing.Point(312, 48)
		Me._chkFinger_9.TabIndex = 25
		Me._chkFinger_9.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkFinger_9.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkFinger_9.BackColor = System.Drawing.SystemColors.Control
		Me._chkFinger_9.CausesValidation = True
		Me._chkFinger_9.Enabled = True
		Me._chkFinger_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkFinger_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFinger_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFinger_9.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkFinger_9.TabStop = True
		Me._chkFinger_9.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._chkFinger_9.Visible = True
		Me._chkFinger_9.Name = "_chkFinger_9"
		Me._chkFinger_8.Text = "L-Ring"
		Me._chkFinger_8.Size = New System.Drawing.Size(81, 17)
		Me._chkFinger_8.Location = New System.Drawing.Point(248, 48)
		Me._chkFinger_8.TabIndex = 24
		Me._chkFinger_8.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkFinger_8.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkFinger_8.BackColor = System.Drawing.SystemColors.Control
		Me._chkFinger_8.CausesValidation = True
		Me._chkFinger_8.Enabled = True
		Me._chkFinger_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkFinger_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFinger_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFinger_8.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkFinger_8.TabStop = True
		Me._chkFinger_8.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._chkFinger_8.Visible = True
		Me._chkFinger_8.Name = "_chkFinger_8"
		Me._chkFinger_7.Text = "L-Middle"
		Me._chkFinger_7.Size = New System.Drawing.Size(81, 17)
		Me._chkFinger_7.Location = New System.Drawing.Point(168, 48)
		Me._chkFinger_7.TabIndex = 23
		Me._chkFinger_7.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkFinger_7.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkFinger_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkFinger_7.CausesValidation = True
		Me._chkFinger_7.Enabled = True
		Me._chkFinger_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkFinger_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFinger_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFinger_7.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkFinger_7.TabStop = True
		Me._chkFinger_7.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._chkFinger_7.Visible = True
		Me._chkFinger_7.Name = "_chkFinger_7"
		Me._chkFinger_6.Text = "L-Index"
		Me._chkFinger_6.Size = New System.Drawing.Size(81, 17)
		Me._chkFinger_6.Location = New System.Drawing.Point(96, 48)
		Me._chkFinger_6.TabIndex = 22
		Me._chkFinger_6.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkFinger_6.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkFinger_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkFinger_6.CausesValidation = True
		Me._chkFinger_6.Enabled = True
		Me._chkFinger_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkFinger_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFinger_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFinger_6.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkFinger_6.TabStop = True
		Me._chkFinger_6.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._chkFinger_6.Visible = True
		Me._chkFinger_6.Name = "_chkFinger_6"
		Me._chkFinger_5.Text = "L-Thumb"
		Me._chkFinger_5.Size = New System.Drawing.Size(81, 17)
		Me._chkFinger_5.Location = New System.Drawing.Point(16, 48)
		Me._chkFinger_5.TabIndex = 21
		Me._chkFinger_5.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkFinger_5.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkFinger_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkFinger_5.CausesValidation = True
		Me._chkFinger_5.Enabled = True
		Me._chkFinger_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkFinger_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFinger_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFinger_5.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkFinger_5.TabStop = True
		Me._chkFinger_5.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._chkFinger_5.Visible = True
		Me._chkFinger_5.Name = "_chkFinger_5"
		Me._chkFinger_4.Text = "R-Little"
		Me._chkFinger_4.Size = New System.Drawing.Size(65, 17)
		Me._chkFinger_4.Location = New System.Drawing.Point(312, 24)
		Me._chkFinger_4.TabIndex = 20
		Me._chkFinger_4.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkFinger_4.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkFinger_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkFinger_4.CausesValidation = True
		Me._chkFinger_4.Enabled = True
		Me._chkFinger_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkFinger_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFinger_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFinger_4.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkFinger_4.TabStop = True
		Me._chkFinger_4.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._chkFinger_4.Visible = True
		Me._chkFinger_4.Name = "_chkFinger_4"
		Me._chkFinger_3.Text = "R-Ring"
		Me._chkFinger_3.Size = New System.Drawing.Size(81, 17)
		Me._chkFinger_3.Location = New System.Drawing.Point(248, 24)
		Me._chkFinger_3.TabIndex = 19
		Me._chkFinger_3.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkFinger_3.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkFinger_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkFinger_3.CausesValidation = True
		Me._chkFinger_3.Enabled = True
		Me._chkFinger_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkFinger_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFinger_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFinger_3.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkFinger_3.TabStop = True
		Me._chkFinger_3.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._chkFinger_3.Visible = True
		Me._chkFinger_3.Name = "_chkFinger_3"
		Me._chkFinger_2.Text = "R-Middle"
		Me._chkFinger_2.Size = New System.Drawing.Size(81, 17)
		Me._chkFinger_2.Location = New System.Drawing.Point(168, 24)
		Me._chkFinger_2.TabIndex = 18
		Me._chkFinger_2.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkFinger_2.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkFinger_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkFinger_2.CausesValidation = True
		Me._chkFinger_2.Enabled = True
		Me._chkFinger_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkFinger_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFinger_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFinger_2.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkFinger_2.TabStop = True
		Me._chkFinger_2.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._chkFinger_2.Visible = True
		Me._chkFinger_2.Name = "_chkFinger_2"
		Me._chkFinger_1.Text = "R-Index"
		Me._chkFinger_1.Size = New System.Drawing.Size(81, 17)
		Me._chkFinger_1.Location = New System.Drawing.Point(96, 24)
		Me._chkFinger_1.TabIndex = 17
		Me._chkFinger_1.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkFinger_1.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkFinger_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkFinger_1.CausesValidation = True
		Me._chkFinger_1.Enabled = True
		Me._chkFinger_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkFinger_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFinger_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFinger_1.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkFinger_1.TabStop = True
		Me._chkFinger_1.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._chkFinger_1.Visible = True
		Me._chkFinger_1.Name = "_chkFinger_1"
		Me._chkFinger_0.Text = "R-Thumb"
		Me._chkFinger_0.Size = New System.Drawing.Size(81, 17)
		Me._chkFinger_0.Location = New System.Drawing.Point(16, 24)
		Me._chkFinger_0.TabIndex = 16
		Me._chkFinger_0.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkFinger_0.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkFinger_0.BackColor = System.Drawing.SystemColors.Control
		Me._chkFinger_0.CausesValidation = True
		Me._chkFinger_0.Enabled = True
		Me._chkFinger_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkFinger_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFinger_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFinger_0.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkFinger_0.TabStop = True
		Me._chkFinger_0.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._chkFinger_0.Visible = True
		Me._chkFinger_0.Name = "_chkFinger_0"
		Me.Frame3.Text = "1) Capture"
		Me.Frame3.Size = New System.Drawing.Size(409, 369)
		Me.Frame3.Location = New System.Drawing.Point(8, 8)
		Me.Frame3.TabIndex = 0
		Me.Frame3.BackColor = System.Drawing.SystemColors.Control
		Me.Frame3.Enabled = True
		Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Visible = True
		Me.Frame3.Name = "Frame3"
		Me.btnCapture.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.btnCapture.Text = "Capture"
		Me.btnCapture.Size = New System.Drawing.Size(97, 25)
		Me.btnCapture.Location = New System.Drawing.Point(240, 336)
		Me.btnCapture.TabIndex = 27
		Me.btnCapture.BackColor = System.Drawing.SystemColors.Control
		Me.btnCapture.CausesValidation = True
		Me.btnCapture.Enabled = True
		Me.btnCapture.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnCapture.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnCapture.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnCapture.TabStop = True
		Me.btnCapture.Name = "btnCapture"
		Me._optWinStyle_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._optWinStyle_1.Text = "Invisible type"
		Me._optWinStyle_1.Size = New System.Drawing.Size(193, 17)
		Me._optWinStyle_1.Location = New System.Drawing.Point(16, 104)
		Me._optWinStyle_1.TabIndex = 26
		Me._optWinStyle_1.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._optWinStyle_1.BackColor = System.Drawing.SystemColors.Control
		Me._optWinStyle_1.CausesValidation = True
		Me._optWinStyle_1.Enabled = True
		Me._optWinStyle_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._optWinStyle_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optWinStyle_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optWinStyle_1.Appearance = System.Windows.Forms.Appearance.Normal
		Me._optWinStyle_1.TabStop = True
		Me._optWinStyle_1.Checked = False
		Me._optWinStyle_1.Visible = True
		Me._optWinStyle_1.Name = "_optWinStyle_1"
		Me._Frame_2.Text = "Window style for popup"
		Me._Frame_2.Size = New System.Drawing.Size(361, 41)
		Me._Frame_2.Location = New System.Drawing.Point(32, 48)
		Me._Frame_2.TabIndex = 11
		Me._Frame_2.BackColor = System.Drawing.SystemColors.Control
		Me._Frame_2.Enabled = True
		Me._Frame_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Frame_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame_2.Visible = True
		Me._Frame_2.Name = "_Frame_2"
		Me._chkCapStyle_1.Text = "No top most window"
		Me._chkCapStyle_1.Size = New System.Drawing.Size(145, 17)
		Me._chkCapStyle_1.Location = New System.Drawing.Point(184, 16)
		Me._chkCapStyle_1.TabIndex = 13
		Me._chkCapStyle_1.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkCapStyle_1.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkCapStyle_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkCapStyle_1.CausesValidation = True
		Me._chkCapStyle_1.Enabled = True
		Me._chkCapStyle_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkCapStyle_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkCapStyle_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkCapStyle_1.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkCapStyle_1.TabStop = True
		Me._chkCapStyle_1.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._chkCapStyle_1.Visible = True
		Me._chkCapStyle_1.Name = "_chkCapStyle_1"
		Me._chkCapStyle_0.Text = "No fingerprint image"
		Me._chkCapStyle_0.Size = New System.Drawing.Size(145, 17)
		Me._chkCapStyle_0.Location = New System.Drawing.Point(24, 16)
		Me._chkCapStyle_0.TabIndex = 12
		Me._chkCapStyle_0.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkCapStyle_0.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkCapStyle_0.BackColor = System.Drawing.SystemColors.Control
		Me._chkCapStyle_0.CausesValidation = True
		Me._chkCapStyle_0.Enabled = True
		Me._chkCapStyle_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkCapStyle_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkCapStyle_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkCapStyle_0.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkCapStyle_0.TabStop = True
		Me._chkCapStyle_0.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._chkCapStyle_0.Visible = True
		Me._chkCapStyle_0.Name = "_chkCapStyle_0"
		Me._optWinStyle_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._optWinStyle_0.Text = "Popup type"
		Me._optWinStyle_0.Size = New System.Drawing.Size(185, 17)
		Me._optWinStyle_0.Location = New System.Drawing.Point(16, 24)
		Me._optWinStyle_0.TabIndex = 10
		Me._optWinStyle_0.Checked = True
		Me._optWinStyle_0.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._optWinStyle_0.BackColor = System.Drawing.SystemColors.Control
		Me._optWinStyle_0.CausesValidation = True
		Me._optWinStyle_0.Enabled = True
		Me._optWinStyle_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._optWinStyle_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._optWinStyle_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optWinStyle_0.Appearance = System.Windows.Forms.Appearance.Normal
		Me._optWinStyle_0.TabStop = True
		Me._optWinStyle_0.Visible = True
		Me._optWinStyle_0.Name = "_optWinStyle_0"
		Me._Frame_3.Text = "Window style for invisible"
		Me._Frame_3.Size = New System.Drawing.Size(361, 193)
		Me._Frame_3.Location = New System.Drawing.Point(32, 128)
		Me._Frame_3.TabIndex = 1
		Me._Frame_3.BackColor = System.Drawing.SystemColors.Control
		Me._Frame_3.Enabled = True
		Me._Frame_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Frame_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame_3.Visible = True
		Me._Frame_3.Name = "_Frame_3"
		Me.pic.BackColor = System.Drawing.Color.White
		Me.pic.Size = New System.Drawing.Size(121, 129)
		Me.pic.Location = New System.Drawing.Point(48, 48)
		Me.pic.TabIndex = 9
		Me.pic.Dock = System.Windows.Forms.DockStyle.None
		Me.pic.CausesValidation = True
		Me.pic.Enabled = True
		Me.pic.ForeColor = System.Drawing.SystemColors.ControlText
		Me.pic.Cursor = System.Windows.Forms.Cursors.Default
		Me.pic.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.pic.TabStop = True
		Me.pic.Visible = True
		Me.pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me.pic.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.pic.Name = "pic"
		Me._Frame_1.Text = "Bk Color"
		Me._Frame_1.Size = New System.Drawing.Size(153, 49)
		Me._Frame_1.Location = New System.Drawing.Point(192, 112)
		Me._Frame_1.TabIndex = 6
		Me._Frame_1.BackColor = System.Drawing.SystemColors.Control
		Me._Frame_1.Enabled = True
		Me._Frame_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Frame_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame_1.Visible = True
		Me._Frame_1.Name = "_Frame_1"
		Me.txtBkColor.AutoSize = False
		Me.txtBkColor.Size = New System.Drawing.Size(97, 19)
		Me.txtBkColor.Location = New System.Drawing.Point(48, 20)
		Me.txtBkColor.TabIndex = 7
		Me.txtBkColor.AcceptsReturn = True
		Me.txtBkColor.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.txtBkColor.BackColor = System.Drawing.SystemColors.Window
		Me.txtBkColor.CausesValidation = True
		Me.txtBkColor.Enabled = True
		Me.txtBkColor.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtBkColor.HideSelection = True
		Me.txtBkColor.ReadOnly = False
		Me.txtBkColor.MaxLength = 0
		Me.txtBkColor.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtBkColor.MultiLine = False
		Me.txtBkColor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtBkColor.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.txtBkColor.TabStop = True
		Me.txtBkColor.Visible = True
		Me.txtBkColor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.txtBkColor.Name = "txtBkColor"
		Me._LabelRGB_1.Text = "RGB :"
		Me._LabelRGB_1.Size = New System.Drawing.Size(41, 17)
		Me._LabelRGB_1.Location = New System.Drawing.Point(8, 24)
		Me._LabelRGB_1.TabIndex = 8
		Me._LabelRGB_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._LabelRGB_1.BackColor = System.Drawing.SystemColors.Control
		Me._LabelRGB_1.Enabled = True
		Me._LabelRGB_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._LabelRGB_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._LabelRGB_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LabelRGB_1.UseMnemonic = True
		Me._LabelRGB_1.Visible = True
		Me._LabelRGB_1.AutoSize = False
		Me._LabelRGB_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LabelRGB_1.Name = "_LabelRGB_1"
		Me._Frame_0.Text = "Fp Color"
		Me._Frame_0.Size = New System.Drawing.Size(153, 49)
		Me._Frame_0.Location = New System.Drawing.Point(192, 56)
		Me._Frame_0.TabIndex = 3
		Me._Frame_0.BackColor = System.Drawing.SystemColors.Control
		Me._Frame_0.Enabled = True
		Me._Frame_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Frame_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame_0.Visible = True
		Me._Frame_0.Name = "_Frame_0"
		Me.txtFpColor.AutoSize = False
		Me.txtFpColor.Size = New System.Drawing.Size(97, 19)
		Me.txtFpColor.Location = New System.Drawing.Point(48, 20)
		Me.txtFpColor.TabIndex = 4
		Me.txtFpColor.AcceptsReturn = True
		Me.txtFpColor.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.txtFpColor.BackColor = System.Drawing.SystemColors.Window
		Me.txtFpColor.CausesValidation = True
		Me.txtFpColor.Enabled = True
		Me.txtFpColor.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFpColor.HideSelection = True
		Me.txtFpColor.ReadOnly = False
		Me.txtFpColor.MaxLength = 0
		Me.txtFpColor.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFpColor.MultiLine = False
		Me.txtFpColor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFpColor.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.txtFpColor.TabStop = True
		Me.txtFpColor.Visible = True
		Me.txtFpColor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.txtFpColor.Name = "txtFpColor"
		Me._LabelRGB_0.Text = "RGB :"
		Me._LabelRGB_0.Size = New System.Drawing.Size(41, 17)
		Me._LabelRGB_0.Location = New System.Drawing.Point(8, 24)
		Me._LabelRGB_0.TabIndex = 5
		Me._LabelRGB_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._LabelRGB_0.BackColor = System.Drawing.SystemColors.Control
		Me._LabelRGB_0.Enabled = True
		Me._LabelRGB_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._LabelRGB_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._LabelRGB_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LabelRGB_0.UseMnemonic = True
		Me._LabelRGB_0.Visible = True
		Me._LabelRGB_0.AutoSize = False
		Me._LabelRGB_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._LabelRGB_0.Name = "_LabelRGB_0"
		Me._chkCapStyle_2.Text = "Use external Fp window"
		Me._chkCapStyle_2.Size = New System.Drawing.Size(209, 17)
		Me._chkCapStyle_2.Location = New System.Drawing.Point(24, 24)
		Me._chkCapStyle_2.TabIndex = 2
		Me._chkCapStyle_2.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._chkCapStyle_2.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me._chkCapStyle_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkCapStyle_2.CausesValidation = True
		Me._chkCapStyle_2.Enabled = True
		Me._chkCapStyle_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._chkCapStyle_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkCapStyle_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkCapStyle_2.Appearance = System.Windows.Forms.Appearance.Normal
		Me._chkCapStyle_2.TabStop = True
		Me._chkCapStyle_2.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me._chkCapStyle_2.Visible = True
		Me._chkCapStyle_2.Name = "_chkCapStyle_2"
		Me.Controls.Add(_chkCapStyle_3)
		Me.Controls.Add(cmdSetSkin)
		Me.Controls.Add(btnClose)
		Me.Controls.Add(Frame8)
		Me.Controls.Add(_Frame5_1)
		Me.Controls.Add(Frame3)
		Me.Frame8.Controls.Add(_Frame1_1)
		Me.Frame8.Controls.Add(Frame6)
		Me._Frame1_1.Controls.Add(LabelEnrollResult)
		Me._Frame1_1.Controls.Add(Label2)
		Me.Frame6.Controls.Add(LabelImgQuality)
		Me.Frame6.Controls.Add(Label1)
		Me._Frame5_1.Controls.Add(btnEnroll)
		Me._Frame5_1.Controls.Add(Frame7)
		Me._Frame5_1.Controls.Add(_Frame33_0)
		Me._Frame5_1.Controls.Add(Frame2)
		Me.Frame7.Controls.Add(_chkRegStyle_0)
		Me.Frame7.Controls.Add(_chkRegStyle_1)
		Me._Frame33_0.Controls.Add(txtCancelMsg)
		Me._Frame33_0.Controls.Add(txtCaptionMsg)
		Me._Frame33_0.Controls.Add(_Label_3)
		Me._Frame33_0.Controls.Add(_Label_2)
		Me.Frame2.Controls.Add(_chkFinger_9)
		Me.Frame2.Controls.Add(_chkFinger_8)
		Me.Frame2.Controls.Add(_chkFinger_7)
		Me.Frame2.Controls.Add(_chkFinger_6)
		Me.Frame2.Controls.Add(_chkFinger_5)
		Me.Frame2.Controls.Add(_chkFinger_4)
		Me.Frame2.Controls.Add(_chkFinger_3)
		Me.Frame2.Controls.Add(_chkFinger_2)
		Me.Frame2.Controls.Add(_chkFinger_1)
		Me.Frame2.Controls.Add(_chkFinger_0)
		Me.Frame3.Controls.Add(btnCapture)
		Me.Frame3.Controls.Add(_optWinStyle_1)
		Me.Frame3.Controls.Add(_Frame_2)
		Me.Frame3.Controls.Add(_optWinStyle_0)
		Me.Frame3.Controls.Add(_Frame_3)
		Me._Frame_2.Controls.Add(_chkCapStyle_1)
		Me._Frame_2.Controls.Add(_chkCapStyle_0)
		Me._Frame_3.Controls.Add(pic)
		Me._Frame_3.Controls.Add(_Frame_1)
		Me._Frame_3.Controls.Add(_Frame_0)
		Me._Frame_3.Controls.Add(_chkCapStyle_2)
		Me._Frame_1.Controls.Add(txtBkColor)
		Me._Frame_1.Controls.Add(_LabelRGB_1)
		Me._Frame_0.Controls.Add(txtFpColor)
		Me._Frame_0.Controls.Add(_LabelRGB_0)
		Me.Frame.SetIndex(_Frame_2, CType(2, Short))
		Me.Frame.SetIndex(_Frame_1, CType(1, Short))
		Me.Frame.SetIndex(_Frame_0, CType(0, Short))
		Me.Frame.SetIndex(_Frame_3, CType(3, Short))
		Me.Frame1.SetIndex(_Frame1_1, CType(1, Short))
		Me.Frame33.SetIndex(_Frame33_0, CType(0, Short))
		Me.Frame5.SetIndex(_Frame5_1, CType(1, Short))
		Me.Label.SetIndex(_Label_3, CType(3, Short))
		Me.Label.SetIndex(_Label_2, CType(2, Short))
		Me.LabelRGB.SetIndex(_LabelRGB_1, CType(1, Short))
		Me.LabelRGB.SetIndex(_LabelRGB_0, CType(0, Short))
		Me.chkCapStyle.SetIndex(_chkCapStyle_3, CType(3, Short))
		Me.chkCapStyle.SetIndex(_chkCapStyle_1, CType(1, Short))
		Me.chkCapStyle.SetIndex(_chkCapStyle_0, CType(0, Short))
		Me.chkCapStyle.SetIndex(_chkCapStyle_2, CType(2, Short))
		Me.chkFinger.SetIndex(_chkFinger_9, CType(9, Short))
		Me.chkFinger.SetIndex(_chkFinger_8, CType(8, Short))
		Me.chkFinger.SetIndex(_chkFinger_7, CType(7, Short))
		Me.chkFinger.SetIndex(_chkFinger_6, CType(6, Short))
		Me.chkFinger.SetIndex(_chkFinger_5, CType(5, Short))
		Me.chkFinger.SetIndex(_chkFinger_4, CType(4, Short))
		Me.chkFinger.SetIndex(_chkFinger_3, CType(3, Short))
		Me.chkFinger.SetIndex(_chkFinger_2, CType(2, Short))
		Me.chkFinger.SetIndex(_chkFinger_1, CType(1, Short))
		Me.chkFinger.SetIndex(_chkFinger_0, CType(0, Short))
		Me.chkRegStyle.SetIndex(_chkRegStyle_0, CType(0, Short))
		Me.chkRegStyle.SetIndex(_chkRegStyle_1, CType(1, Short))
		Me.optWinStyle.SetIndex(_optWinStyle_1, CType(1, Short))
		Me.optWinStyle.SetIndex(_optWinStyle_0, CType(0, Short))
		CType(Me.optWinStyle, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkRegStyle, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkFinger, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkCapStyle, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LabelRGB, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Frame5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Frame33, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Frame1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Frame, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Frame8.ResumeLayout(False)
		Me._Frame1_1.ResumeLayout(False)
		Me.Frame6.ResumeLayout(False)
		Me._Frame5_1.ResumeLayout(False)
		Me.Frame7.ResumeLayout(False)
		Me._Frame33_0.ResumeLayout(False)
		Me.Frame2.ResumeLayout(False)
		Me.Frame3.ResumeLayout(False)
		Me._Frame_2.ResumeLayout(False)
		Me._Frame_3.ResumeLayout(False)
		Me._Frame_1.ResumeLayout(False)
		Me._Frame_0.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
