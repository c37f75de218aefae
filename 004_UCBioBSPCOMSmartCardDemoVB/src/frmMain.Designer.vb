<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
	Public WithEvents cmdWriteBlock As System.Windows.Forms.Button
	Public WithEvents cmdReadBlock As System.Windows.Forms.Button
	Public WithEvents Frame5 As System.Windows.Forms.GroupBox
	Public WithEvents _txtBlockData_15 As System.Windows.Forms.TextBox
	Public WithEvents _txtBlockData_14 As System.Windows.Forms.TextBox
	Public WithEvents _txtBlockData_13 As System.Windows.Forms.TextBox
	Public WithEvents _txtBlockData_12 As System.Windows.Forms.TextBox
	Public WithEvents _txtBlockData_11 As System.Windows.Forms.TextBox
	Public WithEvents _txtBlockData_10 As System.Windows.Forms.TextBox
	Public WithEvents _txtBlockData_9 As System.Windows.Forms.TextBox
	Public WithEvents _txtBlockData_8 As System.Windows.Forms.TextBox
	Public WithEvents _txtBlockData_7 As System.Windows.Forms.TextBox
	Public WithEvents _txtBlockData_6 As System.Windows.Forms.TextBox
	Public WithEvents _txtBlockData_5 As System.Windows.Forms.TextBox
	Public WithEvents _txtBlockData_4 As System.Windows.Forms.TextBox
	Public WithEvents _txtBlockData_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtBlockData_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtBlockData_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtBlockData_0 As System.Windows.Forms.TextBox
	Public WithEvents txtBlockNum As System.Windows.Forms.TextBox
	Public WithEvents txtSectorNum As System.Windows.Forms.TextBox
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Frame4 As System.Windows.Forms.GroupBox
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents radioKeyB As System.Windows.Forms.RadioButton
	Public WithEvents radioKeyA As System.Windows.Forms.RadioButton
	Public WithEvents _txtKeyB_5 As System.Windows.Forms.TextBox
	Public WithEvents _txtKeyB_4 As System.Windows.Forms.TextBox
	Public WithEvents _txtKeyB_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtKeyB_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtKeyB_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtKeyB_0 As System.Windows.Forms.TextBox
	Public WithEvents _txtKeyA_5 As System.Windows.Forms.TextBox
	Public WithEvents _txtKeyA_4 As System.Windows.Forms.TextBox
	Public WithEvents _txtKeyA_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtKeyA_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtKeyA_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtKeyA_0 As System.Windows.Forms.TextBox
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents cmdRFPowerON As System.Windows.Forms.Button
	Public WithEvents cmdReadSerial As System.Windows.Forms.Button
	Public WithEvents cmdRFPowerOff As System.Windows.Forms.Button
	Public WithEvents comboDevice As System.Windows.Forms.ComboBox
	Public WithEvents btnSelect As System.Windows.Forms.Button
	Public WithEvents labelSerial As System.Windows.Forms.Label
	Public WithEvents Line3 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Line2 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents labelStatus As System.Windows.Forms.Label
	Public WithEvents txtBlockData As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtKeyA As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtKeyB As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me.Frame5 = New System.Windows.Forms.GroupBox
		Me.cmdWriteBlock = New System.Windows.Forms.Button
		Me.cmdReadBlock = New System.Windows.Forms.Button
		Me._txtBlockData_15 = New System.Windows.Forms.TextBox
		Me._txtBlockData_14 = New System.Windows.Forms.TextBox
		Me._txtBlockData_13 = New System.Windows.Forms.TextBox
		Me._txtBlockData_12 = New System.Windows.Forms.TextBox
		Me._txtBlockData_11 = New System.Windows.Forms.TextBox
		Me._txtBlockData_10 = New System.Windows.Forms.TextBox
		Me._txtBlockData_9 = New System.Windows.Forms.TextBox
		Me._txtBlockData_8 = New System.Windows.Forms.TextBox
		Me._txtBlockData_7 = New System.Windows.Forms.TextBox
		Me._txtBlockData_6 = New System.Windows.Forms.TextBox
		Me._txtBlockData_5 = New System.Windows.Forms.TextBox
		Me._txtBlockData_4 = New System.Windows.Forms.TextBox
		Me._txtBlockData_3 = New System.Windows.Forms.TextBox
		Me._txtBlockData_2 = New System.Windows.Forms.TextBox
		Me._txtBlockData_1 = New System.Windows.Forms.TextBox
		Me._txtBlockData_0 = New System.Windows.Forms.TextBox
		Me.Frame4 = New System.Windows.Forms.GroupBox
		Me.txtBlockNum = New System.Windows.Forms.TextBox
		Me.txtSectorNum = New System.Windows.Forms.TextBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.radioKeyB = New System.Windows.Forms.RadioButton
		Me.radioKeyA = New System.Windows.Forms.RadioButton
		Me._txtKeyB_5 = New System.Windows.Forms.TextBox
		Me._txtKeyB_4 = New System.Windows.Forms.TextBox
		Me._txtKeyB_3 = New System.Windows.Forms.TextBox
		Me._txtKeyB_2 = New System.Windows.Forms.TextBox
		Me._txtKeyB_1 = New System.Windows.Forms.TextBox
		Me._txtKeyB_0 = New System.Windows.Forms.TextBox
		Me._txtKeyA_5 = New System.Windows.Forms.TextBox
		Me._txtKeyA_4 = New System.Windows.Forms.TextBox
		Me._txtKeyA_3 = New System.Windows.Forms.TextBox
		Me._txtKeyA_2 = New System.Windows.Forms.TextBox
		Me._txtKeyA_1 = New System.Windows.Forms.TextBox
		Me._txtKeyA_0 = New System.Windows.Forms.TextBox
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.cmdRFPowerON = New System.Windows.Forms.Button
		Me.cmdReadSerial = New System.Windows.Forms.Button
		Me.cmdRFPowerOff = New System.Windows.Forms.Button
		Me.comboDevice = New System.Windows.Forms.ComboBox
		Me.btnSelect = New System.Windows.Forms.Button
		Me.labelSerial = New System.Windows.Forms.Label
		Me.Line3 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Label8 = New System.Windows.Forms.Label
		Me.Line2 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.labelStatus = New System.Windows.Forms.Label
		Me.txtBlockData = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtKeyA = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtKeyB = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Frame3.SuspendLayout()
		Me.Frame5.SuspendLayout()
		Me.Frame4.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		CType(Me.txtBlockData, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtKeyA, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtKeyB, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Text = "Form1"
		Me.ClientSize = New System.Drawing.Size(688, 368)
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
		Me.Frame3.Text = "3) Read && write block"
		Me.Frame3.Size = New System.Drawing.Size(673, 153)
		Me.Frame3.Location = New System.Drawing.Point(8, 184)
		Me.Frame3.TabIndex = 24
		Me.Frame3.BackColor = System.Drawing.SystemColors.Control
		Me.Frame3.Enabled = True
		Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Visible = True
		Me.Frame3.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame3.Name = "Frame3"
		Me.Frame5.Text = "Command"
		Me.Frame5.Size = New System.Drawing.Size(289, 65)
		Me.Frame5.Location = New System.Drawing.Point(368, 24)
		Me.Frame5.TabIndex = 46
		Me.Frame5.BackColor = System.Drawing.SystemColors.Control
		Me.Frame5.Enabled = True
		Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame5.Visible = True
		Me.Frame5.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame5.Name = "Frame5"
		Me.cmdWriteBlock.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cmdWriteBlock.Text = "Write Block"
		Me.cmdWriteBlock.Size = New System.Drawing.Size(89, 25)
		Me.cmdWriteBlock.Location = New System.Drawing.Point(168, 24)
		Me.cmdWriteBlock.TabIndex = 48
		Me.cmdWriteBlock.BackColor = System.Drawing.SystemColors.Control
		Me.cmdWriteBlock.CausesValidation = True
		Me.cmdWriteBlock.Enabled = True
		Me.cmdWriteBlock.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdWriteBlock.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdWriteBlock.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdWriteBlock.TabStop = True
		Me.cmdWriteBlock.Name = "cmdWriteBlock"
		Me.cmdReadBlock.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cmdReadBlock.Text = "Read Block"
		Me.cmdReadBlock.Size = New System.Drawing.Size(89, 25)
		Me.cmdReadBlock.Location = New System.Drawing.Point(48, 24)
		Me.cmdReadBlock.TabIndex = 47
		Me.cmdReadBlock.BackColor = System.Drawing.SystemColors.Control
		Me.cmdReadBlock.CausesValidation = True
		Me.cmdReadBlock.Enabled = True
		Me.cmdReadBlock.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdReadBlock.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdReadBlock.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdReadBlock.TabStop = True
		Me.cmdReadBlock.Name = "cmdReadBlock"
		Me._txtBlockData_15.AutoSize = False
		Me._txtBlockData_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtBlockData_15.BackColor = System.Drawing.Color.Black
		Me._txtBlockData_15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtBlockData_15.ForeColor = System.Drawing.Color.Yellow
		Me._txtBlockData_15.Size = New System.Drawing.Size(33, 25)
		Me._txtBlockData_15.Location = New System.Drawing.Point(616, 112)
		Me._txtBlockData_15.TabIndex = 45
		Me._txtBlockData_15.AcceptsReturn = True
		Me._txtBlockData_15.CausesValidation = True
		Me._txtBlockData_15.Enabled = True
		Me._txtBlockData_15.HideSelection = True
		Me._txtBlockData_15.ReadOnly = False
		Me._txtBlockData_15.MaxLength = 0
		Me._txtBlockData_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtBlockData_15.MultiLine = False
		Me._txtBlockData_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtBlockData_15.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txtBlockData_15.TabStop = True
		Me._txtBlockData_15.Visible = True
		Me._txtBlockData_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txtBlockData_15.Name = "_txtBlockData_15"
		Me._txtBlockData_14.AutoSize = False
		Me._txtBlockData_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtBlockData_14.BackColor = System.Drawing.Color.Black
		Me._txtBlockData_14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtBlockData_14.ForeColor = System.Drawing.Color.Yellow
		Me._txtBlockData_14.Size = New System.Drawing.Size(33, 25)
		Me._txtBlockData_14.Location = New System.Drawing.Point(576, 112)
		Me._txtBlockData_14.TabIndex = 44
		Me._txtBlockData_14.AcceptsReturn = True
		Me._txtBlockData_14.CausesValidation = True
		Me._txtBlockData_14.Enabled = True
		Me._txtBlockData_14.HideSelection = True
		Me._txtBlockData_14.ReadOnly = False
		Me._txtBlockData_14.MaxLength = 0
		Me._txtBlockData_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtBlockData_14.MultiLine = False
		Me._txtBlockData_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtBlockData_14.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txtBlockData_14.TabStop = True
		Me._txtBlockData_14.Visible = True
		Me._txtBlockData_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txtBlockData_14.Name = "_txtBlockData_14"
		Me._txtBlockData_13.AutoSize = False
		Me._txtBlockData_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtBlockData_13.BackColor = System.Drawing.Color.Black
		Me._txtBlockData_13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtBlockData_13.ForeColor = System.Drawing.Color.Yellow
		Me._txtBlockData_13.Size = New System.Drawing.Size(33, 25)
		Me._txtBlockData_13.Location = New System.Drawing.Point(536, 112)
		Me._txtBlockData_13.TabIndex = 43
		Me._txtBlockData_13.AcceptsReturn = True
		Me._txtBlockData_13.CausesValidation = True
		Me._txtBlockData_13.Enabled = True
		Me._txtBlockData_13.HideSelection = True
		Me._txtBlockData_13.ReadOnly = False
		Me._txtBlockData_13.MaxLength = 0
		Me._txtBlockData_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtBlockData_13.MultiLine = False
		Me._txtBlockData_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtBlockData_13.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txtBlockData_13.TabStop = True
		Me._txtBlockData_13.Visible = True
		Me._txtBlockData_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txtBlockData_13.Name = "_txtBlockData_13"
		Me._txtBlockData_12.AutoSize = False
		Me._txtBlockData_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtBlockData_12.BackColor = System.Drawing.Color.Black
		Me._txtBlockData_12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtBlockData_12.ForeColor = System.Drawing.Color.Yellow
		Me._txtBlockData_12.Size = New System.Drawing.Size(33, 25)
		Me._txtBlockData_12.Location = New System.Drawing.Point(496, 112)
		Me._txtBlockData_12.TabIndex = 42
		Me._txtBlockData_12.AcceptsReturn = True
		Me._txtBlockData_12.CausesValidation = True
		Me._txtBlockData_12.Enabled = True
		Me._txtBlockData_12.HideSelection = True
		Me._txtBlockData_12.ReadOnly = False
		Me._txtBlockData_12.MaxLength = 0
		Me._txtBlockData_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtBlockData_12.MultiLine = False
		Me._txtBlockData_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtBlockData_12.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txtBlockData_12.TabStop = True
		Me._txtBlockData_12.Visible = True
		Me._txtBlockData_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txtBlockData_12.Name = "_txtBlockData_12"
		Me._txtBlockData_11.AutoSize = False
		Me._txtBlockData_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtBlockData_11.BackColor = System.Drawing.Color.Black
		Me._txtBlockData_11.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtBlockData_11.ForeColor = System.Drawing.Color.Yellow
		Me._txtBlockData_11.Size = New System.Drawing.Size(33, 25)
		Me._txtBlockData_11.Location = New System.Drawing.Point(456, 112)
		Me._txtBlockData_11.TabIndex = 41
		Me._txtBlockData_11.AcceptsReturn = True
		Me._txtBlockData_11.CausesValidation = True
		Me._txtBlockData_11.Enabled = True
		Me._txtBlockData_11.HideSelection = True
		Me._txtBlockData_11.ReadOnly = False
		Me._txtBlockData_11.MaxLength = 0
		Me._txtBlockData_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtBlockData_11.MultiLine = False
		Me._txtBlockData_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtBlockData_11.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txtBlockData_11.TabStop = True
		Me._txtBlockData_11.Visible = True
		Me._txtBlockData_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txtBlockData_11.Name = "_txtBlockData_11"
		Me._txtBlockData_10.AutoSize = False
		Me._txtBlockData_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtBlockData_10.BackColor = System.Drawing.Color.Black
		Me._txtBlockData_10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtBlockData_10.ForeColor = System.Drawing.Color.Yellow
		Me._txtBlockData_10.Size = New System.Drawing.Size(33, 25)
		Me._txtBlockData_10.Location = New System.Drawing.Point(416, 112)
		Me._txtBlockData_10.TabIndex = 40
		Me._txtBlockData_10.AcceptsReturn = True
		Me._txtBlockData_10.CausesValidation = True
		Me._txtBlockData_10.Enabled = True
		Me._txtBlockData_10.HideSelection = True
		Me._txtBlockData_10.ReadOnly = False
		Me._txtBlockData_10.MaxLength = 0
		Me._txtBlockData_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtBlockData_10.MultiLine = False
		Me._txtBlockData_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtBlockData_10.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txtBlockData_10.TabStop = True
		Me._txtBlockData_10.Visible = True
		Me._txtBlockData_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txtBlockData_10.Name = "_txtBlockData_10"
		Me._txtBlockData_9.AutoSize = False
		Me._txtBlockData_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtBlockData_9.BackColor = System.Drawing.Color.Black
		Me._txtBlockData_9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtBlockData_9.ForeColor = System.Drawing.Color.Yellow
		Me._txtBlockData_9.Size = New System.Drawing.Size(33, 25)
		Me._txtBlockData_9.Location = New System.Drawing.Point(376, 112)
		Me._txtBlockData_9.TabIndex = 39
		Me._txtBlockData_9.AcceptsReturn = True
		Me._txtBlockData_9.CausesValidation = True
		Me._txtBlockData_9.Enabled = True
		Me._txtBlockData_9.HideSelection = True
		Me._txtBlockData_9.ReadOnly = False
		Me._txtBlockData_9.MaxLength = 0
		Me._txtBlockData_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtBlockData_9.MultiLine = False
		Me._txtBlockData_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtBlockData_9.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txtBlockData_9.TabStop = True
		Me._txtBlockData_9.Visible = True
		Me._txtBlockData_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txtBlockData_9.Name = "_txtBlockData_9"
		Me._txtBlockData_8.AutoSize = False
		Me._txtBlockData_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtBlockData_8.BackColor = System.Drawing.Color.Black
		Me._txtBlockData_8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtBlockData_8.ForeColor = System.Drawing.Color.Yellow
		Me._txtBlockData_8.Size = New System.Drawing.Size(33, 25)
		Me._txtBlockData_8.Location = New System.Drawing.Point(336, 112)
		Me._txtBlockData_8.TabIndex = 38
		Me._txtBlockData_8.AcceptsReturn = True
		Me._txtBlockData_8.CausesValidation = True
		Me._txtBlockData_8.Enabled = True
		Me._txtBlockData_8.HideSelection = True
		Me._txtBlockData_8.ReadOnly = False
		Me._txtBlockData_8.MaxLength = 0
		Me._txtBlockData_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtBlockData_8.MultiLine = False
		Me._txtBlockData_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtBlockData_8.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txtBlockData_8.TabStop = True
		Me._txtBlockData_8.Visible = True
		Me._txtBlockData_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txtBlockData_8.Name = "_txtBlockData_8"
		Me._txtBlockData_7.AutoSize = False
		Me._txtBlockData_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtBlockData_7.BackColor = System.Drawing.Color.Black
		Me._txtBlockData_7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtBlockData_7.ForeColor = System.Drawing.Color.Yellow
		Me._txtBlockData_7.Size = New System.Drawing.Size(33, 25)
		Me._txtBlockData_7.Location = New System.Drawing.Point(296, 112)
		Me._txtBlockData_7.TabIndex = 37
		Me._txtBlockData_7.AcceptsReturn = True
		Me._txtBlockData_7.CausesValidation = True
		Me._txtBlockData_7.Enabled = True
		Me._txtBlockData_7.HideSelection = True
		Me._txtBlockData_7.ReadOnly = False
		Me._txtBlockData_7.MaxLength = 0
		Me._txtBlockData_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtBlockData_7.MultiLine = False
		Me._txtBlockData_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtBlockData_7.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txtBlockData_7.TabStop = True
		Me._txtBlockData_7.Visible = True
		Me._txtBlockData_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txtBlockData_7.Name = "_txtBlockData_7"
		Me._txtBlockData_6.AutoSize = False
		Me._txtBlockData_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtBlockData_6.BackColor = System.Drawing.Color.Black
		Me._txtBlockData_6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtBlockData_6.ForeColor = System.Drawing.Color.Yellow
		Me._txtBlockData_6.Size = New System.Drawing.Size(33, 25)
		Me._txtBlockData_6.Location = New System.Drawing.Point(256, 112)
		Me._txtBlockData_6.TabIndex = 36
		Me._txtBlockData_6.AcceptsReturn = True
		Me._txtBlockData_6.CausesValidation = True
		Me._txtBlockData_6.Enabled = True
		Me._txtBlockData_6.HideSelection = True
		Me._txtBlockData_6.ReadOnly = False
		Me._txtBlockData_6.MaxLength = 0
		Me._txtBlockData_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtBlockData_6.MultiLine = False
		Me._txtBlockData_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtBlockData_6.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txtBlockData_6.TabStop = True
		Me._txtBlockData_6.Visible = True
		Me._txtBlockData_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txtBlockData_6.Name = "_txtBlockData_6"
		Me._txtBlockData_5.AutoSize = False
		Me._txtBlockData_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtBlockData_5.BackColor = System.Drawing.Color.Black
		Me._txtBlockData_5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtBlockData_5.ForeColor = System.Drawing.Color.Yellow
		Me._txtBlockData_5.Size = New System.Drawing.Size(33, 25)
		Me._txtBlockData_5.Location = New System.Drawing.Point(216, 112)
		Me._txtBlockData_5.TabIndex = 35
		Me._txtBlockData_5.AcceptsReturn = True
		Me._txtBlockData_5.CausesValidation = True
		Me._txtBlockData_5.Enabled = True
		Me._txtBlockData_5.HideSelection = True
		Me._txtBlockData_5.ReadOnly = False
		Me._txtBlockData_5.MaxLength = 0
		Me._txtBlockData_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtBlockData_5.MultiLine = False
		Me._txtBlockData_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtBlockData_5.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txtBlockData_5.TabStop = True
		Me._txtBlockData_5.Visible = True
		Me._txtBlockData_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txtBlockData_5.Name = "_txtBlockData_5"
		Me._txtBlockData_4.AutoSize = False
		Me._txtBlockData_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtBlockData_4.BackColor = System.Drawing.Color.Black
		Me._txtBlockData_4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtBlockData_4.ForeColor = System.Drawing.Color.Yellow
		Me._txtBlockData_4.Size = New System.Drawing.Size(33, 25)
		Me._txtBlockData_4.Location = New System.Drawing.Point(176, 112)
		Me._txtBlockData_4.TabIndex = 34
		Me._txtBlockData_4.AcceptsReturn = True
		Me._txtBlockData_4.CausesValidation = True
		Me._txtBlockData_4.Enabled = True
		Me._txtBlockData_4.HideSelection = True
		Me._txtBlockData_4.ReadOnly = False
		Me._txtBlockData_4.MaxLength = 0
		Me._txtBlockData_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtBlockData_4.MultiLine = False
		Me._txtBlockData_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtBlockData_4.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txtBlockData_4.TabStop = True
		Me._txtBlockData_4.Visible = True
		Me._txtBlockData_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txtBlockData_4.Name = "_txtBlockData_4"
		Me._txtBlockData_3.AutoSize = False
		Me._txtBlockData_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtBlockData_3.BackColor = System.Drawing.Color.Black
		Me._txtBlockData_3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtBlockData_3.ForeColor = System.Drawing.Color.Yellow
		Me._txtBlockData_3.Size = New System.Drawing.Size(33, 25)
		Me._txtBlockData_3.Location = New System.Drawing.Point(136, 112)
		Me._txtBlockData_3.TabIndex = 33
		Me._txtBlockData_3.AcceptsReturn = True
		Me._txtBlockData_3.CausesValidation = True
		Me._txtBlockData_3.Enabled = True
		Me._txtBlockData_3.HideSelection = True
		Me._txtBlockData_3.ReadOnly = False
		Me._txtBlockData_3.MaxLength = 0
		Me._txtBlockData_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtBlockData_3.MultiLine = False
		Me._txtBlockData_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtBlockData_3.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txtBlockData_3.TabStop = True
		Me._txtBlockData_3.Visible = True
		Me._txtBlockData_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txtBlockData_3.Name = "_txtBlockData_3"
		Me._txtBlockData_2.AutoSize = False
		Me._txtBlockData_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtBlockData_2.BackColor = System.Drawing.Color.Black
		Me._txtBlockData_2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtBlockData_2.ForeColor = System.Drawing.Color.Yellow
		Me._txtBlockData_2.Size = New System.Drawing.Size(33, 25)
		Me._txtBlockData_2.Location = New System.Drawing.Point(96, 112)
		Me._txtBlockData_2.TabIndex = 32
		Me._txtBlockData_2.AcceptsReturn = True
		Me._txtBlockData_2.CausesValidation = True
		Me._txtBlockData_2.Enabled = True
		Me._txtBlockData_2.HideSelection = True
		Me._txtBlockData_2.ReadOnly = False
		Me._txtBlockData_2.MaxLength = 0
		Me._txtBlockData_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtBlockData_2.MultiLine = False
		Me._txtBlockData_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtBlockData_2.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txtBlockData_2.TabStop = True
		Me._txtBlockData_2.Visible = True
		Me._txtBlockData_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txtBlockData_2.Name = "_txtBlockData_2"
		Me._txtBlockData_1.AutoSize = False
		Me._txtBlockData_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtBlockData_1.BackColor = System.Drawing.Color.Black
		Me._txtBlockData_1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtBlockData_1.ForeColor = System.Drawing.Color.Yellow
		Me._txtBlockData_1.Size = New System.Drawing.Size(33, 25)
		Me._txtBlockData_1.Location = New System.Drawing.Point(56, 112)
		Me._txtBlockData_1.TabIndex = 31
		Me._txtBlockData_1.AcceptsReturn = True
		Me._txtBlockData_1.CausesValidation = True
		Me._txtBlockData_1.Enabled = True
		Me._txtBlockData_1.HideSelection = True
		Me._txtBlockData_1.ReadOnly = False
		Me._txtBlockData_1.MaxLength = 0
		Me._txtBlockData_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtBlockData_1.MultiLine = False
		Me._txtBlockData_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtBlockData_1.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txtBlockData_1.TabStop = True
		Me._txtBlockData_1.Visible = True
		Me._txtBlockData_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txtBlockData_1.Name = "_txtBlockData_1"
		Me._txtBlockData_0.AutoSize = False
		Me._txtBlockData_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtBlockData_0.BackColor = System.Drawing.Color.Black
		Me._txtBlockData_0.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtBlockData_0.ForeColor = System.Drawing.Color.Yellow
		Me._txtBlockData_0.Size = New System.Drawing.Size(33, 25)
		Me._txtBlockData_0.Location = New System.Drawing.Point(16, 112)
		Me._txtBlockData_0.TabIndex = 30
		Me._txtBlockData_0.AcceptsReturn = True
		Me._txtBlockData_0.CausesValidation = True
		Me._txtBlockData_0.Enabled = True
		Me._txtBlockData_0.HideSelection = True
		Me._txtBlockData_0.ReadOnly = False
		Me._txtBlockData_0.MaxLength = 0
		Me._txtBlockData_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtBlockData_0.MultiLine = False
		Me._txtBlockData_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtBlockData_0.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txtBlockData_0.TabStop = True
		Me._txtBlockData_0.Visible = True
		Me._txtBlockData_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txtBlockData_0.Name = "_txtBlockData_0"
		Me.Frame4.Text = "Block address"
		Me.Frame4.Size = New System.Drawing.Size(337, 73)
		Me.Frame4.Location = New System.Drawing.Point(16, 24)
		Me.Frame4.TabIndex = 25
		Me.Frame4.BackColor = System.Drawing.SystemColors.Control
		Me.Frame4.Enabled = True
		Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame4.Visible = True
		Me.Frame4.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame4.Name = "Frame4"
		Me.txtBlockNum.AutoSize = False
		Me.txtBlockNum.Size = New System.Drawing.Size(57, 18)
		Me.txtBlockNum.Location = New System.Drawing.Point(224, 32)
		Me.txtBlockNum.TabIndex = 29
		Me.txtBlockNum.Text = "0"
		Me.txtBlockNum.AcceptsReturn = True
		Me.txtBlockNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.txtBlockNum.BackColor = System.Drawing.SystemColors.Window
		Me.txtBlockNum.CausesValidation = True
		Me.txtBlockNum.Enabled = True
		Me.txtBlockNum.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtBlockNum.HideSelection = True
		Me.txtBlockNum.ReadOnly = False
		Me.txtBlockNum.MaxLength = 0
		Me.txtBlockNum.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtBlockNum.MultiLine = False
		Me.txtBlockNum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtBlockNum.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.txtBlockNum.TabStop = True
		Me.txtBlockNum.Visible = True
		Me.txtBlockNum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.txtBlockNum.Name = "txtBlockNum"
		Me.txtSectorNum.AutoSize = False
		Me.txtSectorNum.Size = New System.Drawing.Size(57, 18)
		Me.txtSectorNum.Location = New System.Drawing.Point(80, 32)
		Me.txtSectorNum.TabIndex = 28
		Me.txtSectorNum.Text = "0"
		Me.txtSectorNum.AcceptsReturn = True
		Me.txtSectorNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.txtSectorNum.BackColor = System.Drawing.SystemColors.Window
		Me.txtSectorNum.CausesValidation = True
		Me.txtSectorNum.Enabled = True
		Me.txtSectorNum.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSectorNum.HideSelection = True
		Me.txtSectorNum.ReadOnly = False
		Me.txtSectorNum.MaxLength = 0
		Me.txtSectorNum.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSectorNum.MultiLine = False
		Me.txtSectorNum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSectorNum.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.txtSectorNum.TabStop = True
		Me.txtSectorNum.Visible = True
		Me.txtSectorNum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.txtSectorNum.Name = "txtSectorNum"
		Me.Label2.Text = "Block #:"
		Me.Label2.Size = New System.Drawing.Size(65, 17)
		Me.Label2.Location = New System.Drawing.Point(168, 32)
		Me.Label2.TabIndex = 27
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
		Me.Label1.Text = "Sector #:"
		Me.Label1.Size = New System.Drawing.Size(65, 17)
		Me.Label1.Location = New System.Drawing.Point(16, 32)
		Me.Label1.TabIndex = 26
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
		Me.Frame1.Text = "2) Key Info."
		Me.Frame1.Size = New System.Drawing.Size(305, 169)
		Me.Frame1.Location = New System.Drawing.Point(376, 8)
		Me.Frame1.TabIndex = 8
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Enabled = True
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Visible = True
		Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame1.Name = "Frame1"
		Me.radioKeyB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.radioKeyB.Text = "Use Key B"
		Me.radioKeyB.Size = New System.Drawing.Size(201, 12)
		Me.radioKeyB.Location = New System.Drawing.Point(32, 96)
		Me.radioKeyB.TabIndex = 23
		Me.radioKeyB.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.radioKeyB.BackColor = System.Drawing.SystemColors.Control
		Me.radioKeyB.CausesValidation = True
		Me.radioKeyB.Enabled = True
		Me.radioKeyB.ForeColor = System.Drawing.SystemColors.ControlText
		Me.radioKeyB.Cursor = System.Windows.Forms.Cursors.Default
		Me.radioKeyB.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.radioKeyB.Appearance = System.Windows.Forms.Appearance.Normal
		Me.radioKeyB.TabStop = True
		Me.radioKeyB.Checked = False
		Me.radioKeyB.Visible = True
		Me.radioKeyB.Name = "radioKeyB"
		Me.radioKeyA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.radioKeyA.Text = "Use Key A"
		Me.radioKeyA.Size = New System.Drawing.Size(201, 12)
		Me.radioKeyA.Location = New System.Drawing.Point(32, 24)
		Me.radioKeyA.TabIndex = 22
		Me.radioKeyA.Checked = True
		Me.radioKeyA.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.radioKeyA.BackColor = System.Drawing.SystemColors.Control
		Me.radioKeyA.CausesValidation = True
		Me.radioKeyA.Enabled = True
		Me.radioKeyA.ForeColor = System.Drawing.SystemColors.ControlText
		Me.radioKeyA.Cursor = System.Windows.Forms.Cursors.Default
		Me.radioKeyA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.radioKeyA.Appearance = System.Windows.Forms.Appearance.Normal
		Me.radioKeyA.TabStop = True
		Me.radioKeyA.Visible = True
		Me.radioKeyA.Name = "radioKeyA"
		Me._txtKeyB_5.AutoSize = False
		Me._txtKeyB_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtKeyB_5.BackColor = System.Drawing.Color.Black
		Me._txtKeyB_5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtKeyB_5.ForeColor = System.Drawing.Color.Yellow
		Me._txtKeyB_5.Size = New System.Drawing.Size(33, 25)
		Me._txtKeyB_5.Location = New System.Drawing.Point(240, 120)
		Me._txtKeyB_5.TabIndex = 21
		Me._txtKeyB_5.AcceptsReturn = True
		Me._txtKeyB_5.CausesValidation = True
		Me._txtKeyB_5.Enabled = True
		Me._txtKeyB_5.HideSelection = True
		Me._txtKeyB_5.ReadOnly = False
		Me._txtKeyB_5.MaxLength = 0
		Me._txtKeyB_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtKeyB_5.MultiLine = False
		Me._txtKeyB_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtKeyB_5.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txtKeyB_5.TabStop = True
		Me._txtKeyB_5.Visible = True
		Me._txtKeyB_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txtKeyB_5.Name = "_txtKeyB_5"
		Me._txtKeyB_4.AutoSize = False
		Me._txtKeyB_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtKeyB_4.BackColor = System.Drawing.Color.Black
		Me._txtKeyB_4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtKeyB_4.ForeColor = System.Drawing.Color.Yellow
		Me._txtKeyB_4.Size = New System.Drawing.Size(33, 25)
		Me._txtKeyB_4.Location = New System.Drawing.Point(200, 120)
		Me._txtKeyB_4.TabIndex = 20
		Me._txtKeyB_4.AcceptsReturn = True
		Me._txtKeyB_4.CausesValidation = True
		Me._txtKeyB_4.Enabled = True
		Me._txtKeyB_4.HideSelection = True
		Me._txtKeyB_4.ReadOnly = False
		Me._txtKeyB_4.MaxLength = 0
		Me._txtKeyB_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtKeyB_4.MultiLine = False
		Me._txtKeyB_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtKeyB_4.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txtKeyB_4.TabStop = True
		Me._txtKeyB_4.Visible = True
		Me._txtKeyB_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txtKeyB_4.Name = "_txtKeyB_4"
		Me._txtKeyB_3.AutoSize = False
		Me._txtKeyB_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtKeyB_3.BackColor = System.Drawing.Color.Black
		Me._txtKeyB_3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtKeyB_3.ForeColor = System.Drawing.Color.Yellow
		Me._txtKeyB_3.Size = New System.Drawing.Size(33, 25)
		Me._txtKeyB_3.Location = New System.Drawing.Point(160, 120)
		Me._txtKeyB_3.TabIndex = 19
		Me._txtKeyB_3.AcceptsReturn = True
		Me._txtKeyB_3.CausesValidation = True
		Me._txtKeyB_3.Enabled = True
		Me._txtKeyB_3.HideSelection = True
		Me._txtKeyB_3.ReadOnly = False
		Me._txtKeyB_3.MaxLength = 0
		Me._txtKeyB_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtKeyB_3.MultiLine = False
		Me._txtKeyB_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtKeyB_3.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txtKeyB_3.TabStop = True
		Me._txtKeyB_3.Visible = True
		Me._txtKeyB_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txtKeyB_3.Name = "_txtKeyB_3"
		Me._txtKeyB_2.AutoSize = False
		Me._txtKeyB_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtKeyB_2.BackColor = System.Drawing.Color.Black
		Me._txtKeyB_2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtKeyB_2.ForeColor = System.Drawing.Color.Yellow
		Me._txtKeyB_2.Size = New System.Drawing.Size(33, 25)
		Me._txtKeyB_2.Location = New System.Drawing.Point(120, 120)
		Me._txtKeyB_2.TabIndex = 18
		Me._txtKeyB_2.AcceptsReturn = True
		Me._txtKeyB_2.CausesValidation = True
		Me._txtKeyB_2.Enabled = True
		Me._txtKeyB_2.HideSelection = True
		Me._txtKeyB_2.ReadOnly = False
		Me._txtKeyB_2.MaxLength = 0
		Me._txtKeyB_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtKeyB_2.MultiLine = False
		Me._txtKeyB_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtKeyB_2.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txtKeyB_2.TabStop = True
		Me._txtKeyB_2.Visible = True
		Me._txtKeyB_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txtKeyB_2.Name = "_txtKeyB_2"
		Me._txtKeyB_1.AutoSize = False
		Me._txtKeyB_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtKeyB_1.BackColor = System.Drawing.Color.Black
		Me._txtKeyB_1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtKeyB_1.ForeColor = System.Drawing.Color.Yellow
		Me._txtKeyB_1.Size = New System.Drawing.Size(33, 25)
		Me._txtKeyB_1.Location = New System.Drawing.Point(80, 120)
		Me._txtKeyB_1.TabIndex = 17
		Me._txtKeyB_1.AcceptsReturn = True
		Me._txtKeyB_1.CausesValidation = True
		Me._txtKeyB_1.Enabled = True
		Me._txtKeyB_1.HideSelection = True
		Me._txtKeyB_1.ReadOnly = False
		Me._txtKeyB_1.MaxLength = 0
		Me._txtKeyB_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtKeyB_1.MultiLine = False
		Me._txtKeyB_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtKeyB_1.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txtKeyB_1.TabStop = True
		Me._txtKeyB_1.Visible = True
		Me._txtKeyB_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txtKeyB_1.Name = "_txtKeyB_1"
		Me._txtKeyB_0.AutoSize = False
		Me._txtKeyB_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtKeyB_0.BackColor = System.Drawing.Color.Black
		Me._txtKeyB_0.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtKeyB_0.ForeColor = System.Drawing.Color.Yellow
		Me._txtKeyB_0.Size = New System.Drawing.Size(33, 25)
		Me._txtKeyB_0.Location = New System.Drawing.Point(40, 120)
		Me._txtKeyB_0.TabIndex = 16
		Me._txtKeyB_0.AcceptsReturn = True
		Me._txtKeyB_0.CausesValidation = True
		Me._txtKeyB_0.Enabled = True
		Me._txtKeyB_0.HideSelection = True
		Me._txtKeyB_0.ReadOnly = False
		Me._txtKeyB_0.MaxLength = 0
		Me._txtKeyB_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtKeyB_0.MultiLine = False
		Me._txtKeyB_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtKeyB_0.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txtKeyB_0.TabStop = True
		Me._txtKeyB_0.Visible = True
		Me._txtKeyB_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txtKeyB_0.Name = "_txtKeyB_0"
		Me._txtKeyA_5.AutoSize = False
		Me._txtKeyA_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtKeyA_5.BackColor = System.Drawing.Color.Black
		Me._txtKeyA_5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtKeyA_5.ForeColor = System.Drawing.Color.Yellow
		Me._txtKeyA_5.Size = New System.Drawing.Size(33, 25)
		Me._txtKeyA_5.Location = New System.Drawing.Point(240, 48)
		Me._txtKeyA_5.TabIndex = 15
		Me._txtKeyA_5.AcceptsReturn = True
		Me._txtKeyA_5.CausesValidation = True
		Me._txtKeyA_5.Enabled = True
		Me._txtKeyA_5.HideSelection = True
		Me._txtKeyA_5.ReadOnly = False
		Me._txtKeyA_5.MaxLength = 0
		Me._txtKeyA_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtKeyA_5.MultiLine = False
		Me._txtKeyA_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtKeyA_5.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txtKeyA_5.TabStop = True
		Me._txtKeyA_5.Visible = True
		Me._txtKeyA_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txtKeyA_5.Name = "_txtKeyA_5"
		Me._txtKeyA_4.AutoSize = False
		Me._txtKeyA_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtKeyA_4.BackColor = System.Drawing.Color.Black
		Me._txtKeyA_4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtKeyA_4.ForeColor = System.Drawing.Color.Yellow
		Me._txtKeyA_4.Size = New System.Drawing.Size(33, 25)
		Me._txtKeyA_4.Location = New System.Drawing.Point(200, 48)
		Me._txtKeyA_4.TabIndex = 14
		Me._txtKeyA_4.AcceptsReturn = True
		Me._txtKeyA_4.CausesValidation = True
		Me._txtKeyA_4.Enabled = True
		Me._txtKeyA_4.HideSelection = True
		Me._txtKeyA_4.ReadOnly = False
		Me._txtKeyA_4.MaxLength = 0
		Me._txtKeyA_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtKeyA_4.MultiLine = False
		Me._txtKeyA_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtKeyA_4.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txtKeyA_4.TabStop = True
		Me._txtKeyA_4.Visible = True
		Me._txtKeyA_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txtKeyA_4.Name = "_txtKeyA_4"
		Me._txtKeyA_3.AutoSize = False
		Me._txtKeyA_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtKeyA_3.BackColor = System.Drawing.Color.Black
		Me._txtKeyA_3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtKeyA_3.ForeColor = System.Drawing.Color.Yellow
		Me._txtKeyA_3.Size = New System.Drawing.Size(33, 25)
		Me._txtKeyA_3.Location = New System.Drawing.Point(160, 48)
		Me._txtKeyA_3.TabIndex = 13
		Me._txtKeyA_3.AcceptsReturn = True
		Me._txtKeyA_3.CausesValidation = True
		Me._txtKeyA_3.Enabled = True
		Me._txtKeyA_3.HideSelection = True
		Me._txtKeyA_3.ReadOnly = False
		Me._txtKeyA_3.MaxLength = 0
		Me._txtKeyA_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtKeyA_3.MultiLine = False
		Me._txtKeyA_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtKeyA_3.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txtKeyA_3.TabStop = True
		Me._txtKeyA_3.Visible = True
		Me._txtKeyA_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txtKeyA_3.Name = "_txtKeyA_3"
		Me._txtKeyA_2.AutoSize = False
		Me._txtKeyA_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtKeyA_2.BackColor = System.Drawing.Color.Black
		Me._txtKeyA_2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtKeyA_2.ForeColor = System.Drawing.Color.Yellow
		Me._txtKeyA_2.Size = New System.Drawing.Size(33, 25)
		Me._txtKeyA_2.Location = New System.Drawing.Point(120, 48)
		Me._txtKeyA_2.TabIndex = 12
		Me._txtKeyA_2.AcceptsReturn = True
		Me._txtKeyA_2.CausesValidation = True
		Me._txtKeyA_2.Enabled = True
		Me._txtKeyA_2.HideSelection = True
		Me._txtKeyA_2.ReadOnly = False
		Me._txtKeyA_2.MaxLength = 0
		Me._txtKeyA_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtKeyA_2.MultiLine = False
		Me._txtKeyA_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtKeyA_2.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txtKeyA_2.TabStop = True
		Me._txtKeyA_2.Visible = True
		Me._txtKeyA_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txtKeyA_2.Name = "_txtKeyA_2"
		Me._txtKeyA_1.AutoSize = False
		Me._txtKeyA_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtKeyA_1.BackColor = System.Drawing.Color.Black
		Me._txtKeyA_1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtKeyA_1.ForeColor = System.Drawing.Color.Yellow
		Me._txtKeyA_1.Size = New System.Drawing.Size(33, 25)
		Me._txtKeyA_1.Location = New System.Drawing.Point(80, 48)
		Me._txtKeyA_1.TabIndex = 11
		Me._txtKeyA_1.AcceptsReturn = True
		Me._txtKeyA_1.CausesValidation = True
		Me._txtKeyA_1.Enabled = True
		Me._txtKeyA_1.HideSelection = True
		Me._txtKeyA_1.ReadOnly = False
		Me._txtKeyA_1.MaxLength = 0
		Me._txtKeyA_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtKeyA_1.MultiLine = False
		Me._txtKeyA_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtKeyA_1.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txtKeyA_1.TabStop = True
		Me._txtKeyA_1.Visible = True
		Me._txtKeyA_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txtKeyA_1.Name = "_txtKeyA_1"
		Me._txtKeyA_0.AutoSize = False
		Me._txtKeyA_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtKeyA_0.BackColor = System.Drawing.Color.Black
		Me._txtKeyA_0.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtKeyA_0.ForeColor = System.Drawing.Color.Yellow
		Me._txtKeyA_0.Size = New System.Drawing.Size(33, 25)
		Me._txtKeyA_0.Location = New System.Drawing.Point(40, 48)
		Me._txtKeyA_0.TabIndex = 10
		Me._txtKeyA_0.AcceptsReturn = True
		Me._txtKeyA_0.CausesValidation = True
		Me._txtKeyA_0.Enabled = True
		Me._txtKeyA_0.HideSelection = True
		Me._txtKeyA_0.ReadOnly = False
		Me._txtKeyA_0.MaxLength = 0
		Me._txtKeyA_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtKeyA_0.MultiLine = False
		Me._txtKeyA_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtKeyA_0.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._txtKeyA_0.TabStop = True
		Me._txtKeyA_0.Visible = True
		Me._txtKeyA_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._txtKeyA_0.Name = "_txtKeyA_0"
		Me.Frame2.Text = "1) Device select"
		Me.Frame2.Size = New System.Drawing.Size(353, 169)
		Me.Frame2.Location = New System.Drawing.Point(8, 8)
		Me.Frame2.TabIndex = 0
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Enabled = True
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Visible = True
		Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame2.Name = "Frame2"
		Me.cmdRFPowerON.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cmdRFPowerON.Text = "RF Power On"
		Me.cmdRFPowerON.Size = New System.Drawing.Size(105, 25)
		Me.cmdRFPowerON.Location = New System.Drawing.Point(120, 88)
		Me.cmdRFPowerON.TabIndex = 9
		Me.cmdRFPowerON.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRFPowerON.CausesValidation = True
		Me.cmdRFPowerON.Enabled = True
		Me.cmdRFPowerON.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRFPowerON.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRFPowerON.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRFPowerON.TabStop = True
		Me.cmdRFPowerON.Name = "cmdRFPowerON"
		Me.cmdReadSerial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cmdReadSerial.Text = "Read Serial"
		Me.cmdReadSerial.Size = New System.Drawing.Size(89, 25)
		Me.cmdReadSerial.Location = New System.Drawing.Point(16, 128)
		Me.cmdReadSerial.TabIndex = 6
		Me.cmdReadSerial.BackColor = System.Drawing.SystemColors.Control
		Me.cmdReadSerial.CausesValidation = True
		Me.cmdReadSerial.Enabled = True
		Me.cmdReadSerial.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdReadSerial.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdReadSerial.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdReadSerial.TabStop = True
		Me.cmdReadSerial.Name = "cmdReadSerial"
		Me.cmdRFPowerOff.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cmdRFPowerOff.Text = "RF Power Off"
		Me.cmdRFPowerOff.Size = New System.Drawing.Size(105, 25)
		Me.cmdRFPowerOff.Location = New System.Drawing.Point(232, 88)
		Me.cmdRFPowerOff.TabIndex = 5
		Me.cmdRFPowerOff.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRFPowerOff.CausesValidation = True
		Me.cmdRFPowerOff.Enabled = True
		Me.cmdRFPowerOff.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRFPowerOff.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRFPowerOff.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRFPowerOff.TabStop = True
		Me.cmdRFPowerOff.Name = "cmdRFPowerOff"
		Me.comboDevice.Size = New System.Drawing.Size(249, 20)
		Me.comboDevice.Location = New System.Drawing.Point(88, 24)
		Me.comboDevice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboDevice.TabIndex = 2
		Me.comboDevice.BackColor = System.Drawing.SystemColors.Window
		Me.comboDevice.CausesValidation = True
		Me.comboDevice.Enabled = True
		Me.comboDevice.ForeColor = System.Drawing.SystemColors.WindowText
		Me.comboDevice.IntegralHeight = True
		Me.comboDevice.Cursor = System.Windows.Forms.Cursors.Default
		Me.comboDevice.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.comboDevice.Sorted = False
		Me.comboDevice.TabStop = True
		Me.comboDevice.Visible = True
		Me.comboDevice.Name = "comboDevice"
		Me.btnSelect.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.btnSelect.Text = "Select"
		Me.btnSelect.Size = New System.Drawing.Size(81, 25)
		Me.btnSelect.Location = New System.Drawing.Point(256, 48)
		Me.btnSelect.TabIndex = 1
		Me.btnSelect.BackColor = System.Drawing.SystemColors.Control
		Me.btnSelect.CausesValidation = True
		Me.btnSelect.Enabled = True
		Me.btnSelect.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnSelect.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnSelect.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnSelect.TabStop = True
		Me.btnSelect.Name = "btnSelect"
		Me.labelSerial.Size = New System.Drawing.Size(217, 25)
		Me.labelSerial.Location = New System.Drawing.Point(120, 128)
		Me.labelSerial.TabIndex = 7
		Me.labelSerial.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.labelSerial.BackColor = System.Drawing.SystemColors.Control
		Me.labelSerial.Enabled = True
		Me.labelSerial.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labelSerial.Cursor = System.Windows.Forms.Cursors.Default
		Me.labelSerial.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.labelSerial.UseMnemonic = True
		Me.labelSerial.Visible = True
		Me.labelSerial.AutoSize = False
		Me.labelSerial.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.labelSerial.Name = "labelSerial"
		Me.Line3.BorderColor = System.Drawing.SystemColors.ActiveBorder
		Me.Line3.X1 = 16
		Me.Line3.X2 = 344
		Me.Line3.Y1 = 107
		Me.Line3.Y2 = 107
		Me.Line3.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
		Me.Line3.BorderWidth = 1
		Me.Line3.Visible = True
		Me.Line3.Name = "Line3"
		Me.Label8.Text = "Device ID:"
		Me.Label8.Size = New System.Drawing.Size(65, 17)
		Me.Label8.Location = New System.Drawing.Point(16, 24)
		Me.Label8.TabIndex = 3
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Enabled = True
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.UseMnemonic = True
		Me.Label8.Visible = True
		Me.Label8.AutoSize = False
		Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label8.Name = "Label8"
		Me.Line2.BorderColor = System.Drawing.SystemColors.ActiveBorder
		Me.Line2.X1 = 16
		Me.Line2.X2 = 344
		Me.Line2.Y1 = 67
		Me.Line2.Y2 = 67
		Me.Line2.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
		Me.Line2.BorderWidth = 1
		Me.Line2.Visible = True
		Me.Line2.Name = "Line2"
		Me.labelStatus.BackColor = System.Drawing.SystemColors.Window
		Me.labelStatus.Text = "Label1"
		Me.labelStatus.ForeColor = System.Drawing.SystemColors.WindowText
		Me.labelStatus.Size = New System.Drawing.Size(689, 25)
		Me.labelStatus.Location = New System.Drawing.Point(0, 344)
		Me.labelStatus.TabIndex = 4
		Me.labelStatus.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.labelStatus.Enabled = True
		Me.labelStatus.Cursor = System.Windows.Forms.Cursors.Default
		Me.labelStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.labelStatus.UseMnemonic = True
		Me.labelStatus.Visible = True
		Me.labelStatus.AutoSize = False
		Me.labelStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.labelStatus.Name = "labelStatus"
		Me.Controls.Add(Frame3)
		Me.Controls.Add(Frame1)
		Me.Controls.Add(Frame2)
		Me.Controls.Add(labelStatus)
		Me.Frame3.Controls.Add(Frame5)
		Me.Frame3.Controls.Add(_txtBlockData_15)
		Me.Frame3.Controls.Add(_txtBlockData_14)
		Me.Frame3.Controls.Add(_txtBlockData_13)
		Me.Frame3.Controls.Add(_txtBlockData_12)
		Me.Frame3.Controls.Add(_txtBlockData_11)
		Me.Frame3.Controls.Add(_txtBlockData_10)
		Me.Frame3.Controls.Add(_txtBlockData_9)
		Me.Frame3.Controls.Add(_txtBlockData_8)
		Me.Frame3.Controls.Add(_txtBlockData_7)
		Me.Frame3.Controls.Add(_txtBlockData_6)
		Me.Frame3.Controls.Add(_txtBlockData_5)
		Me.Frame3.Controls.Add(_txtBlockData_4)
		Me.Frame3.Controls.Add(_txtBlockData_3)
		Me.Frame3.Controls.Add(_txtBlockData_2)
		Me.Frame3.Controls.Add(_txtBlockData_1)
		Me.Frame3.Controls.Add(_txtBlockData_0)
		Me.Frame3.Controls.Add(Frame4)
		Me.Frame5.Controls.Add(cmdWriteBlock)
		Me.Frame5.Controls.Add(cmdReadBlock)
		Me.Frame4.Controls.Add(txtBlockNum)
		Me.Frame4.Controls.Add(txtSectorNum)
		Me.Frame4.Controls.Add(Label2)
		Me.Frame4.Controls.Add(Label1)
		Me.Frame1.Controls.Add(radioKeyB)
		Me.Frame1.Controls.Add(radioKeyA)
		Me.Frame1.Controls.Add(_txtKeyB_5)
		Me.Frame1.Controls.Add(_txtKeyB_4)
		Me.Frame1.Controls.Add(_txtKeyB_3)
		Me.Frame1.Controls.Add(_txtKeyB_2)
		Me.Frame1.Controls.Add(_txtKeyB_1)
		Me.Frame1.Controls.Add(_txtKeyB_0)
		Me.Frame1.Controls.Add(_txtKeyA_5)
		Me.Frame1.Controls.Add(_txtKeyA_4)
		Me.Frame1.Controls.Add(_txtKeyA_3)
		Me.Frame1.Controls.Add(_txtKeyA_2)
		Me.Frame1.Controls.Add(_txtKeyA_1)
		Me.Frame1.Controls.Add(_txtKeyA_0)
		Me.Frame2.Controls.Add(cmdRFPowerON)
		Me.Frame2.Controls.Add(cmdReadSerial)
		Me.Frame2.Controls.Add(cmdRFPowerOff)
		Me.Frame2.Controls.Add(comboDevice)
		Me.Frame2.Controls.Add(btnSelect)
		Me.Frame2.Controls.Add(labelSerial)
		ShapeContainer1.Shapes.Add(Line3)
		Me.Frame2.Controls.Add(Label8)
		ShapeContainer1.Shapes.Add(Line2)
		Me.Frame2.Controls.Add(ShapeContainer1)
		Me.txtBlockData.SetIndex(_txtBlockData_15, CType(15, Short))
		Me.txtBlockData.SetIndex(_txtBlockData_14, CType(14, Short))
		Me.txtBlockData.SetIndex(_txtBlockData_13, CType(13, Short))
		Me.txtBlockData.SetIndex(_txtBlockData_12, CType(12, Short))
		Me.txtBlockData.SetIndex(_txtBlockData_11, CType(11, Short))
		Me.txtBlockData.SetIndex(_txtBlockData_10, CType(10, Short))
		Me.txtBlockData.SetIndex(_txtBlockData_9, CType(9, Short))
		Me.txtBlockData.SetIndex(_txtBlockData_8, CType(8, Short))
		Me.txtBlockData.SetIndex(_txtBlockData_7, CType(7, Short))
		Me.txtBlockData.SetIndex(_txtBlockData_6, CType(6, Short))
		Me.txtBlockData.SetIndex(_txtBlockData_5, CType(5, Short))
		Me.txtBlockData.SetIndex(_txtBlockData_4, CType(4, Short))
		Me.txtBlockData.SetIndex(_txtBlockData_3, CType(3, Short))
		Me.txtBlockData.SetIndex(_txtBlockData_2, CType(2, Short))
		Me.txtBlockData.SetIndex(_txtBlockData_1, CType(1, Short))
		Me.txtBlockData.SetIndex(_txtBlockData_0, CType(0, Short))
		Me.txtKeyA.SetIndex(_txtKeyA_5, CType(5, Short))
		Me.txtKeyA.SetIndex(_txtKeyA_4, CType(4, Short))
		Me.txtKeyA.SetIndex(_txtKeyA_3, CType(3, Short))
		Me.txtKeyA.SetIndex(_txtKeyA_2, CType(2, Short))
		Me.txtKeyA.SetIndex(_txtKeyA_1, CType(1, Short))
		Me.txtKeyA.SetIndex(_txtKeyA_0, CType(0, Short))
		Me.txtKeyB.SetIndex(_txtKeyB_5, CType(5, Short))
		Me.txtKeyB.SetIndex(_txtKeyB_4, CType(4, Short))
		Me.txtKeyB.SetIndex(_txtKeyB_3, CType(3, Short))
		Me.txtKeyB.SetIndex(_txtKeyB_2, CType(2, Short))
		Me.txtKeyB.SetIndex(_txtKeyB_1, CType(1, Short))
		Me.txtKeyB.SetIndex(_txtKeyB_0, CType(0, Short))
		CType(Me.txtKeyB, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKeyA, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtBlockData, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Frame3.ResumeLayout(False)
		Me.Frame5.ResumeLayout(False)
		Me.Frame4.ResumeLayout(False)
		Me.Frame1.ResumeLayout(False)
		Me.Frame2.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
