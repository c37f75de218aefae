<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmMain
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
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
	Public WithEvents cmdOK As System.Windows.Forms.Button
	Public WithEvents _radioImportTemplateType_0 As System.Windows.Forms.RadioButton
	Public WithEvents _radioImportTemplateType_1 As System.Windows.Forms.RadioButton
	Public WithEvents _radioImportTemplateType_2 As System.Windows.Forms.RadioButton
	Public WithEvents _radioImportTemplateType_3 As System.Windows.Forms.RadioButton
	Public WithEvents cmdImport As System.Windows.Forms.Button
	Public WithEvents _radioImportTemplateType_4 As System.Windows.Forms.RadioButton
	Public WithEvents Line3 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents _radioExportTemplateType_8 As System.Windows.Forms.RadioButton
	Public WithEvents _radioExportTemplateType_5 As System.Windows.Forms.RadioButton
	Public WithEvents _radioExportTemplateType_6 As System.Windows.Forms.RadioButton
	Public WithEvents _radioExportTemplateType_7 As System.Windows.Forms.RadioButton
	Public WithEvents _radioExportTemplateType_4 As System.Windows.Forms.RadioButton
	Public WithEvents cmdExport As System.Windows.Forms.Button
	Public WithEvents _radioExportTemplateType_3 As System.Windows.Forms.RadioButton
	Public WithEvents _radioExportTemplateType_2 As System.Windows.Forms.RadioButton
	Public WithEvents _radioExportTemplateType_1 As System.Windows.Forms.RadioButton
	Public WithEvents _radioExportTemplateType_0 As System.Windows.Forms.RadioButton
	Public WithEvents Line2 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Line1 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public CommonDialogOpen As System.Windows.Forms.OpenFileDialog
	Public CommonDialogSave As System.Windows.Forms.SaveFileDialog
	Public WithEvents radioExportTemplateType As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents radioImportTemplateType As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me.cmdOK = New System.Windows.Forms.Button
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me._radioImportTemplateType_0 = New System.Windows.Forms.RadioButton
		Me._radioImportTemplateType_1 = New System.Windows.Forms.RadioButton
		Me._radioImportTemplateType_2 = New System.Windows.Forms.RadioButton
		Me._radioImportTemplateType_3 = New System.Windows.Forms.RadioButton
		Me.cmdImport = New System.Windows.Forms.Button
		Me._radioImportTemplateType_4 = New System.Windows.Forms.RadioButton
		Me.Line3 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me._radioExportTemplateType_8 = New System.Windows.Forms.RadioButton
		Me._radioExportTemplateType_5 = New System.Windows.Forms.RadioButton
		Me._radioExportTemplateType_6 = New System.Windows.Forms.RadioButton
		Me._radioExportTemplateType_7 = New System.Windows.Forms.RadioButton
		Me._radioExportTemplateType_4 = New System.Windows.Forms.RadioButton
		Me.cmdExport = New System.Windows.Forms.Button
		Me._radioExportTemplateType_3 = New System.Windows.Forms.RadioButton
		Me._radioExportTemplateType_2 = New System.Windows.Forms.RadioButton
		Me._radioExportTemplateType_1 = New System.Windows.Forms.RadioButton
		Me._radioExportTemplateType_0 = New System.Windows.Forms.RadioButton
		Me.Line2 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Label1 = New System.Windows.Forms.Label
		Me.Line1 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.CommonDialogOpen = New System.Windows.Forms.OpenFileDialog
		Me.CommonDialogSave = New System.Windows.Forms.SaveFileDialog
		Me.radioExportTemplateType = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.radioImportTemplateType = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.Frame2.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		CType(Me.radioExportTemplateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radioImportTemplateType, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Text = "UCBioBSPCOM_ExportDemoVB"
		Me.ClientSize = New System.Drawing.Size(489, 395)
		Me.Location = New System.Drawing.Point(8, 28)
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
		Me.ControlBox = True
		Me.Enabled = True
		Me.KeyPreview = False
		Me.MaximizeBox = True
		Me.MinimizeBox = True
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = True
		Me.HelpButton = False
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		Me.Name = "frmMain"
		Me.cmdOK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cmdOK.Text = "OK"
		Me.cmdOK.Size = New System.Drawing.Size(89, 25)
		Me.cmdOK.Location = New System.Drawing.Point(392, 360)
		Me.cmdOK.TabIndex = 16
		Me.cmdOK.BackColor = System.Drawing.SystemColors.Control
		Me.cmdOK.CausesValidation = True
		Me.cmdOK.Enabled = True
		Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdOK.TabStop = True
		Me.cmdOK.Name = "cmdOK"
		Me.Frame2.Text = "2) Import from ..."
		Me.Frame2.Size = New System.Drawing.Size(233, 337)
		Me.Frame2.Location = New System.Drawing.Point(248, 8)
		Me.Frame2.TabIndex = 17
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Enabled = True
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Visible = True
		Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame2.Name = "Frame2"
		Me._radioImportTemplateType_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._radioImportTemplateType_0.Text = "400 bytes Template"
		Me._radioImportTemplateType_0.Size = New System.Drawing.Size(177, 17)
		Me._radioImportTemplateType_0.Location = New System.Drawing.Point(32, 32)
		Me._radioImportTemplateType_0.TabIndex = 10
		Me._radioImportTemplateType_0.Checked = True
		Me._radioImportTemplateType_0.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._radioImportTemplateType_0.BackColor = System.Drawing.SystemColors.Control
		Me._radioImportTemplateType_0.CausesValidation = True
		Me._radioImportTemplateType_0.Enabled = True
		Me._radioImportTemplateType_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._radioImportTemplateType_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._radioImportTemplateType_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._radioImportTemplateType_0.Appearance = System.Windows.Forms.Appearance.Normal
		Me._radioImportTemplateType_0.TabStop = True
		Me._radioImportTemplateType_0.Visible = True
		Me._radioImportTemplateType_0.Name = "_radioImportTemplateType_0"
		Me._radioImportTemplateType_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._radioImportTemplateType_1.Text = "800 bytes Template"
		Me._radioImportTemplateType_1.Size = New System.Drawing.Size(177, 17)
		Me._radioImportTemplateType_1.Location = New System.Drawing.Point(32, 56)
		Me._radioImportTemplateType_1.TabIndex = 11
		Me._radioImportTemplateType_1.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._radioImportTemplateType_1.BackColor = System.Drawing.SystemColors.Control
		Me._radioImportTemplateType_1.CausesValidation = True
		Me._radioImportTemplateType_1.Enabled = True
		Me._radioImportTemplateType_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._radioImportTemplateType_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._radioImportTemplateType_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._radioImportTemplateType_1.Appearance = System.Windows.Forms.Appearance.Normal
		Me._radioImportTemplateType_1.TabStop = True
		Me._radioImportTemplateType_1.Checked = False
		Me._radioImportTemplateType_1.Visible = True
		Me._radioImportTemplateType_1.Name = "_radioImportTemplateType_1"
		Me._radioImportTemplateType_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._radioImportTemplateType_2.Text = "320 bytes Template"
		Me._radioImportTemplateType_2.Size = New System.Drawing.Size(177, 17)
		Me._radioImportTemplateType_2.Location = New System.Drawing.Point(32, 80)
		Me._radioImportTemplateType_2.TabIndex = 12
		Me._radioImportTemplateType_2.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._radioImportTemplateType_2.BackColor = System.Drawing.SystemColors.Control
		Me._radioImportTemplateType_2.CausesValidation = True
		Me._radioImportTemplateType_2.Enabled = True
		Me._radioImportTemplateType_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._radioImportTemplateType_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._radioImportTemplateType_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._radioImportTemplateType_2.Appearance = System.Windows.Forms.Appearance.Normal
		Me._radioImportTemplateType_2.TabStop = True
		Me._radioImportTemplateType_2.Checked = False
		Me._radioImportTemplateType_2.Visible = True
		Me._radioImportTemplateType_2.Name = "_radioImportTemplateType_2"
		Me._radioImportTemplateType_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._radioImportTemplateType_3.Text = "256 bytes Template"
		Me._radioImportTemplateType_3.Size = New System.Drawing.Size(177, 17)
		Me._radioImportTemplateType_3.Location = New System.Drawing.Point(32, 104)
		Me._radioImportTemplateType_3.TabIndex = 13
		Me._radioImportTemplateType_3.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._radioImportTemplateType_3.BackColor = System.Drawing.SystemColors.Control
		Me._radioImportTemplateType_3.CausesValidation = True
		Me._radioImportTemplateType_3.Enabled = True
		Me._radioImportTemplateType_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._radioImportTemplateType_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._radioImportTemplateType_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._radioImportTemplateType_3.Appearance = System.Windows.Forms.Appearance.Normal
		Me._radioImportTemplateType_3.TabStop = True
		Me._radioImportTemplateType_3.Checked = False
		Me._radioImportTemplateType_3.Visible = True
		Me._radioImportTemplateType_3.Name = "_radioImportTemplateType_3"
		Me.cmdImport.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cmdImport.Text = "Import && Verify"
		Me.cmdImport.Size = New System.Drawing.Size(137, 25)
		Me.cmdImport.Location = New System.Drawing.Point(48, 296)
		Me.cmdImport.TabIndex = 15
		Me.cmdImport.BackColor = System.Drawing.SystemColors.Control
		Me.cmdImport.CausesValidation = True
		Me.cmdImport.Enabled = True
		Me.cmdImport.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdImport.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdImport.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdImport.TabStop = True
		Me.cmdImport.Name = "cmdImport"
		Me._radioImportTemplateType_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._radioImportTemplateType_4.Text = "FMR Standard"
		Me._radioImportTemplateType_4.Size = New System.Drawing.Size(177, 17)
		Me._radioImportTemplateType_4.Location = New System.Drawing.Point(32, 128)
		Me._radioImportTemplateType_4.TabIndex = 14
		Me._radioImportTemplateType_4.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._radioImportTemplateType_4.BackColor = System.Drawing.SystemColors.Control
		Me._radioImportTemplateType_4.CausesValidation = True
		Me._radioImportTemplateType_4.Enabled = True
		Me._radioImportTemplateType_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._radioImportTemplateType_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._radioImportTemplateType_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._radioImportTemplateType_4.Appearance = System.Windows.Forms.Appearance.Normal
		Me._radioImportTemplateType_4.TabStop = True
		Me._radioImportTemplateType_4.Checked = False
		Me._radioImportTemplateType_4.Visible = True
		Me._radioImportTemplateType_4.Name = "_radioImportTemplateType_4"
		Me.Line3.BorderColor = System.Drawing.SystemColors.ScrollBar
		Me.Line3.X1 = 8
		Me.Line3.X2 = 224
		Me.Line3.Y1 = 267
		Me.Line3.Y2 = 267
		Me.Line3.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
		Me.Line3.BorderWidth = 1
		Me.Line3.Visible = True
		Me.Line3.Name = "Line3"
		Me.Frame1.Text = "1) Export to ..."
		Me.Frame1.Size = New System.Drawing.Size(233, 337)
		Me.Frame1.Location = New System.Drawing.Point(8, 8)
		Me.Frame1.TabIndex = 0
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Enabled = True
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Visible = True
		Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame1.Name = "Frame1"
		Me._radioExportTemplateType_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._radioExportTemplateType_8.Text = "WSQ Image"
		Me._radioExportTemplateType_8.Size = New System.Drawing.Size(169, 17)
		Me._radioExportTemplateType_8.Location = New System.Drawing.Point(32, 248)
		Me._radioExportTemplateType_8.TabIndex = 19
		Me._radioExportTemplateType_8.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._radioExportTemplateType_8.BackColor = System.Drawing.SystemColors.Control
		Me._radioExportTemplateType_8.CausesValidation = True
		Me._radioExportTemplateType_8.Enabled = True
		Me._radioExportTemplateType_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me._radioExportTemplateType_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._radioExportTemplateType_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._radioExportTemplateType_8.Appearance = System.Windows.Forms.Appearance.Normal
		Me._radioExportTemplateType_8.TabStop = True
		Me._radioExportTemplateType_8.Checked = False
		Me._radioExportTemplateType_8.Visible = True
		Me._radioExportTemplateType_8.Name = "_radioExportTemplateType_8"
		Me._radioExportTemplateType_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._radioExportTemplateType_5.Text = "RAW Image"
		Me._radioExportTemplateType_5.Size = New System.Drawing.Size(177, 17)
		Me._radioExportTemplateType_5.Location = New System.Drawing.Point(32, 200)
		Me._radioExportTemplateType_5.TabIndex = 6
		Me._radioExportTemplateType_5.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._radioExportTemplateType_5.BackColor = System.Drawing.SystemColors.Control
		Me._radioExportTemplateType_5.CausesValidation = True
		Me._radioExportTemplateType_5.Enabled = True
		Me._radioExportTemplateType_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._radioExportTemplateType_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._radioExportTemplateType_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._radioExportTemplateType_5.Appearance = System.Windows.Forms.Appearance.Normal
		Me._radioExportTemplateType_5.TabStop = True
		Me._radioExportTemplateType_5.Checked = False
		Me._radioExportTemplateType_5.Visible = True
		Me._radioExportTemplateType_5.Name = "_radioExportTemplateType_5"
		Me._radioExportTemplateType_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._radioExportTemplateType_6.Text = "BMP Image"
		Me._radioExportTemplateType_6.Size = New System.Drawing.Size(177, 17)
		Me._radioExportTemplateType_6.Location = New System.Drawing.Point(32, 216)
		Me._radioExportTemplateType_6.TabIndex = 7
		Me._radioExportTemplateType_6.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._radioExportTemplateType_6.BackColor = System.Drawing.SystemColors.Control
		Me._radioExportTemplateType_6.CausesValidation = True
		Me._radioExportTemplateType_6.Enabled = True
		Me._radioExportTemplateType_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._radioExportTemplateType_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._radioExportTemplateType_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._radioExportTemplateType_6.Appearance = System.Windows.Forms.Appearance.Normal
		Me._radioExportTemplateType_6.TabStop = True
		Me._radioExportTemplateType_6.Checked = False
		Me._radioExportTemplateType_6.Visible = True
		Me._radioExportTemplateType_6.Name = "_radioExportTemplateType_6"
		Me._radioExportTemplateType_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._radioExportTemplateType_7.Text = "JPG Image"
		Me._radioExportTemplateType_7.Size = New System.Drawing.Size(177, 17)
		Me._radioExportTemplateType_7.Location = New System.Drawing.Point(32, 232)
		Me._radioExportTemplateType_7.TabIndex = 8
		Me._radioExportTemplateType_7.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._radioExportTemplateType_7.BackColor = System.Drawing.SystemColors.Control
		Me._radioExportTemplateType_7.CausesValidation = True
		Me._radioExportTemplateType_7.Enabled = True
		Me._radioExportTemplateType_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me._radioExportTemplateType_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._radioExportTemplateType_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._radioExportTemplateType_7.Appearance = System.Windows.Forms.Appearance.Normal
		Me._radioExportTemplateType_7.TabStop = True
		Me._radioExportTemplateType_7.Checked = False
		Me._radioExportTemplateType_7.Visible = True
		Me._radioExportTemplateType_7.Name = "_radioExportTemplateType_7"
		Me._radioExportTemplateType_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._radioExportTemplateType_4.Text = "FMR Standard"
		Me._radioExportTemplateType_4.Size = New System.Drawing.Size(177, 17)
		Me._radioExportTemplateType_4.Location = New System.Drawing.Point(32, 128)
		Me._radioExportTemplateType_4.TabIndex = 5
		Me._radioExportTemplateType_4.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._radioExportTemplateType_4.BackColor = System.Drawing.SystemColors.Control
		Me._radioExportTemplateType_4.CausesValidation = True
		Me._radioExportTemplateType_4.Enabled = True
		Me._radioExportTemplateType_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._radioExportTemplateType_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._radioExportTemplateType_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._radioExportTemplateType_4.Appearance = System.Windows.Forms.Appearance.Normal
		Me._radioExportTemplateType_4.TabStop = True
		Me._radioExportTemplateType_4.Checked = False
		Me._radioExportTemplateType_4.Visible = True
		Me._radioExportTemplateType_4.Name = "_radioExportTemplateType_4"
		Me.cmdExport.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cmdExport.Text = "Capture && Export"
		Me.cmdExport.Size = New System.Drawing.Size(137, 25)
		Me.cmdExport.Location = New System.Drawing.Point(48, 296)
		Me.cmdExport.TabIndex = 9
		Me.cmdExport.BackColor = System.Drawing.SystemColors.Control
		Me.cmdExport.CausesValidation = True
		Me.cmdExport.Enabled = True
		Me.cmdExport.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdExport.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdExport.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdExport.TabStop = True
		Me.cmdExport.Name = "cmdExport"
		Me._radioExportTemplateType_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._radioExportTemplateType_3.Text = "256 bytes Template"
		Me._radioExportTemplateType_3.Size = New System.Drawing.Size(177, 17)
		Me._radioExportTemplateType_3.Location = New System.Drawing.Point(32, 104)
		Me._radioExportTemplateType_3.TabIndex = 4
		Me._radioExportTemplateType_3.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._radioExportTemplateType_3.BackColor = System.Drawing.SystemColors.Control
		Me._radioExportTemplateType_3.CausesValidation = True
		Me._radioExportTemplateType_3.Enabled = True
		Me._radioExportTemplateType_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._radioExportTemplateType_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._radioExportTemplateType_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._radioExportTemplateType_3.Appearance = System.Windows.Forms.Appearance.Normal
		Me._radioExportTemplateType_3.TabStop = True
		Me._radioExportTemplateType_3.Checked = False
		Me._radioExportTemplateType_3.Visible = True
		Me._radioExportTemplateType_3.Name = "_radioExportTemplateType_3"
		Me._radioExportTemplateType_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._radioExportTemplateType_2.Text = "320 bytes Template"
		Me._radioExportTemplateType_2.Size = New System.Drawing.Size(177, 17)
		Me._radioExportTemplateType_2.Location = New System.Drawing.Point(32, 80)
		Me._radioExportTemplateType_2.TabIndex = 3
		Me._radioExportTemplateType_2.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._radioExportTemplateType_2.BackColor = System.Drawing.SystemColors.Control
		Me._radioExportTemplateType_2.CausesValidation = True
		Me._radioExportTemplateType_2.Enabled = True
		Me._radioExportTemplateType_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._radioExportTemplateType_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._radioExportTemplateType_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._radioExportTemplateType_2.Appearance = System.Windows.Forms.Appearance.Normal
		Me._radioExportTemplateType_2.TabStop = True
		Me._radioExportTemplateType_2.Checked = False
		Me._radioExportTemplateType_2.Visible = True
		Me._radioExportTemplateType_2.Name = "_radioExportTemplateType_2"
		Me._radioExportTemplateType_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._radioExportTemplateType_1.Text = "800 bytes Template"
		Me._radioExportTemplateType_1.Size = New System.Drawing.Size(177, 17)
		Me._radioExportTemplateType_1.Location = New System.Drawing.Point(32, 56)
		Me._radioExportTemplateType_1.TabIndex = 2
		Me._radioExportTemplateType_1.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._radioExportTemplateType_1.BackColor = System.Drawing.SystemColors.Control
		Me._radioExportTemplateType_1.CausesValidation = True
		Me._radioExportTemplateType_1.Enabled = True
		Me._radioExportTemplateType_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._radioExportTemplateType_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._radioExportTemplateType_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._radioExportTemplateType_1.Appearance = System.Windows.Forms.Appearance.Normal
		Me._radioExportTemplateType_1.TabStop = True
		Me._radioExportTemplateType_1.Checked = False
		Me._radioExportTemplateType_1.Visible = True
		Me._radioExportTemplateType_1.Name = "_radioExportTemplateType_1"
		Me._radioExportTemplateType_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._radioExportTemplateType_0.Text = "400 bytes Template"
		Me._radioExportTemplateType_0.Size = New System.Drawing.Size(177, 17)
		Me._radioExportTemplateType_0.Location = New System.Drawing.Point(32, 32)
		Me._radioExportTemplateType_0.TabIndex = 1
		Me._radioExportTemplateType_0.Checked = True
		Me._radioExportTemplateType_0.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._radioExportTemplateType_0.BackColor = System.Drawing.SystemColors.Control
		Me._radioExportTemplateType_0.CausesValidation = True
		Me._radioExportTemplateType_0.Enabled = True
		Me._radioExportTemplateType_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._radioExportTemplateType_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._radioExportTemplateType_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._radioExportTemplateType_0.Appearance = System.Windows.Forms.Appearance.Normal
		Me._radioExportTemplateType_0.TabStop = True
		Me._radioExportTemplateType_0.Visible = True
		Me._radioExportTemplateType_0.Name = "_radioExportTemplateType_0"
		Me.Line2.BorderColor = System.Drawing.SystemColors.ScrollBar
		Me.Line2.X1 = 8
		Me.Line2.X2 = 224
		Me.Line2.Y1 = 267
		Me.Line2.Y2 = 267
		Me.Line2.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
		Me.Line2.BorderWidth = 1
		Me.Line2.Visible = True
		Me.Line2.Name = "Line2"
		Me.Label1.Text = "Image export ..."
		Me.Label1.Size = New System.Drawing.Size(153, 17)
		Me.Label1.Location = New System.Drawing.Point(16, 176)
		Me.Label1.TabIndex = 18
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
		Me.Line1.BorderColor = System.Drawing.SystemColors.ScrollBar
		Me.Line1.X1 = 8
		Me.Line1.X2 = 224
		Me.Line1.Y1 = 147
		Me.Line1.Y2 = 147
		Me.Line1.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
		Me.Line1.BorderWidth = 1
		Me.Line1.Visible = True
		Me.Line1.Name = "Line1"
		Me.Controls.Add(cmdOK)
		Me.Controls.Add(Frame2)
		Me.Controls.Add(Frame1)
		Me.Frame2.Controls.Add(_radioImportTemplateType_0)
		Me.Frame2.Controls.Add(_radioImportTemplateType_1)
		Me.Frame2.Controls.Add(_radioImportTemplateType_2)
		Me.Frame2.Controls.Add(_radioImportTemplateType_3)
		Me.Frame2.Controls.Add(cmdImport)
		Me.Frame2.Controls.Add(_radioImportTemplateType_4)
		Me.ShapeContainer1.Shapes.Add(Line3)
		Me.Frame2.Controls.Add(ShapeContainer1)
		Me.Frame1.Controls.Add(_radioExportTemplateType_8)
		Me.Frame1.Controls.Add(_radioExportTemplateType_5)
		Me.Frame1.Controls.Add(_radioExportTemplateType_6)
		Me.Frame1.Controls.Add(_radioExportTemplateType_7)
		Me.Frame1.Controls.Add(_radioExportTemplateType_4)
		Me.Frame1.Controls.Add(cmdExport)
		Me.Frame1.Controls.Add(_radioExportTemplateType_3)
		Me.Frame1.Controls.Add(_radioExportTemplateType_2)
		Me.Frame1.Controls.Add(_radioExportTemplateType_1)
		Me.Frame1.Controls.Add(_radioExportTemplateType_0)
		Me.ShapeContainer2.Shapes.Add(Line2)
		Me.Frame1.Controls.Add(Label1)
		Me.ShapeContainer2.Shapes.Add(Line1)
		Me.Frame1.Controls.Add(ShapeContainer2)
		Me.radioExportTemplateType.SetIndex(_radioExportTemplateType_8, CType(8, Short))
		Me.radioExportTemplateType.SetIndex(_radioExportTemplateType_5, CType(5, Short))
		Me.radioExportTemplateType.SetIndex(_radioExportTemplateType_6, CType(6, Short))
		Me.radioExportTemplateType.SetIndex(_radioExportTemplateType_7, CType(7, Short))
		Me.radioExportTemplateType.SetIndex(_radioExportTemplateType_4, CType(4, Short))
		Me.radioExportTemplateType.SetIndex(_radioExportTemplateType_3, CType(3, Short))
		Me.radioExportTemplateType.SetIndex(_radioExportTemplateType_2, CType(2, Short))
		Me.radioExportTemplateType.SetIndex(_radioExportTemplateType_1, CType(1, Short))
		Me.radioExportTemplateType.SetIndex(_radioExportTemplateType_0, CType(0, Short))
        Me.radioImportTemplateType.SetIndex(_radioImportTemplateType_0, CType(0, Short))
        Me.radioImportTemplateType.SetIndex(_radioImportTemplateType_1, CType(1, Short))
        Me.radioImportTemplateType.SetIndex(_radioImportTemplateType_2, CType(2, Short))
        Me.radioImportTemplateType.SetIndex(_radioImportTemplateType_3, CType(3, Short))
        Me.radioImportTemplateType.SetIndex(_radioImportTemplateType_4, CType(4, Short))
		CType(Me.radioImportTemplateType, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.radioExportTemplateType, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Frame2.ResumeLayout(False)
		Me.Frame1.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
