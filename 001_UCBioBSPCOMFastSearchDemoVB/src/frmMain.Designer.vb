<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents btnClose As System.Windows.Forms.Button
    Public CommonDialogOpen As System.Windows.Forms.OpenFileDialog
    Public CommonDialogSave As System.Windows.Forms.SaveFileDialog
    Public WithEvents txtMaxtime As System.Windows.Forms.TextBox
    Public WithEvents cmdIdentify As System.Windows.Forms.Button
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents cmdLoad As System.Windows.Forms.Button
    Public WithEvents cmdSave As System.Windows.Forms.Button
    Public WithEvents cmdDelete As System.Windows.Forms.Button
    Public WithEvents cmdClear As System.Windows.Forms.Button
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents cmdEnroll As System.Windows.Forms.Button
    Public WithEvents txtUserID As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnClose = New System.Windows.Forms.Button
        Me.CommonDialogOpen = New System.Windows.Forms.OpenFileDialog
        Me.CommonDialogSave = New System.Windows.Forms.SaveFileDialog
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me.ListResult = New System.Windows.Forms.ListView
        Me.txtMaxtime = New System.Windows.Forms.TextBox
        Me.cmdIdentify = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.ListSearchDB = New System.Windows.Forms.ListView
        Me.cmdLoad = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdClear = New System.Windows.Forms.Button
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.cmdEnroll = New System.Windows.Forms.Button
        Me.txtUserID = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Frame3.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.SystemColors.Control
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnClose.Location = New System.Drawing.Point(360, 536)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnClose.Size = New System.Drawing.Size(105, 25)
        Me.btnClose.TabIndex = 11
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.ListResult)
        Me.Frame3.Controls.Add(Me.txtMaxtime)
        Me.Frame3.Controls.Add(Me.cmdIdentify)
        Me.Frame3.Controls.Add(Me.Label3)
        Me.Frame3.Controls.Add(Me.Label2)
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(8, 392)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(465, 129)
        Me.Frame3.TabIndex = 14
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "3) Identify (1:N)"
        '
        'ListResult
        '
        Me.ListResult.Location = New System.Drawing.Point(21, 64)
        Me.ListResult.Name = "ListResult"
        Me.ListResult.Size = New System.Drawing.Size(419, 47)
        Me.ListResult.TabIndex = 17
        Me.ListResult.UseCompatibleStateImageBehavior = False
        '
        'txtMaxtime
        '
        Me.txtMaxtime.AcceptsReturn = True
        Me.txtMaxtime.BackColor = System.Drawing.SystemColors.Window
        Me.txtMaxtime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMaxtime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMaxtime.Location = New System.Drawing.Point(200, 24)
        Me.txtMaxtime.MaxLength = 0
        Me.txtMaxtime.Name = "txtMaxtime"
        Me.txtMaxtime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMaxtime.Size = New System.Drawing.Size(57, 21)
        Me.txtMaxtime.TabIndex = 8
        Me.txtMaxtime.Text = "Text1"
        '
        'cmdIdentify
        '
        Me.cmdIdentify.BackColor = System.Drawing.SystemColors.Control
        Me.cmdIdentify.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdIdentify.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdIdentify.Location = New System.Drawing.Point(272, 24)
        Me.cmdIdentify.Name = "cmdIdentify"
        Me.cmdIdentify.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdIdentify.Size = New System.Drawing.Size(169, 25)
        Me.cmdIdentify.TabIndex = 9
        Me.cmdIdentify.Text = "Identify fingerprint from DB"
        Me.cmdIdentify.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(24, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(161, 17)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "(0 = No timeout)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(24, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(177, 17)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Max identification time (sec):"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.ListSearchDB)
        Me.Frame2.Controls.Add(Me.cmdLoad)
        Me.Frame2.Controls.Add(Me.cmdSave)
        Me.Frame2.Controls.Add(Me.cmdDelete)
        Me.Frame2.Controls.Add(Me.cmdClear)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(8, 88)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(465, 289)
        Me.Frame2.TabIndex = 13
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "2) Fast search DB"
        '
        'ListSearchDB
        '
        Me.ListSearchDB.Location = New System.Drawing.Point(24, 17)
        Me.ListSearchDB.Name = "ListSearchDB"
        Me.ListSearchDB.Size = New System.Drawing.Size(416, 216)
        Me.ListSearchDB.TabIndex = 8
        Me.ListSearchDB.UseCompatibleStateImageBehavior = False
        '
        'cmdLoad
        '
        Me.cmdLoad.BackColor = System.Drawing.SystemColors.Control
        Me.cmdLoad.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdLoad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdLoad.Location = New System.Drawing.Point(352, 248)
        Me.cmdLoad.Name = "cmdLoad"
        Me.cmdLoad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdLoad.Size = New System.Drawing.Size(89, 25)
        Me.cmdLoad.TabIndex = 7
        Me.cmdLoad.Text = "Load DB"
        Me.cmdLoad.UseVisualStyleBackColor = False
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSave.Location = New System.Drawing.Point(240, 248)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSave.Size = New System.Drawing.Size(89, 25)
        Me.cmdSave.TabIndex = 6
        Me.cmdSave.Text = "Save DB"
        Me.cmdSave.UseVisualStyleBackColor = False
        '
        'cmdDelete
        '
        Me.cmdDelete.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDelete.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDelete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDelete.Location = New System.Drawing.Point(128, 248)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDelete.Size = New System.Drawing.Size(89, 25)
        Me.cmdDelete.TabIndex = 5
        Me.cmdDelete.Text = "Delete Data"
        Me.cmdDelete.UseVisualStyleBackColor = False
        '
        'cmdClear
        '
        Me.cmdClear.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClear.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClear.Location = New System.Drawing.Point(24, 248)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClear.Size = New System.Drawing.Size(81, 25)
        Me.cmdClear.TabIndex = 4
        Me.cmdClear.Text = "Clear DB"
        Me.cmdClear.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.cmdEnroll)
        Me.Frame1.Controls.Add(Me.txtUserID)
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(8, 8)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(465, 65)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "1) Enrollment"
        '
        'cmdEnroll
        '
        Me.cmdEnroll.BackColor = System.Drawing.SystemColors.Control
        Me.cmdEnroll.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEnroll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEnroll.Location = New System.Drawing.Point(256, 24)
        Me.cmdEnroll.Name = "cmdEnroll"
        Me.cmdEnroll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEnroll.Size = New System.Drawing.Size(177, 25)
        Me.cmdEnroll.TabIndex = 2
        Me.cmdEnroll.Text = "Enroll fingerprint to DB"
        Me.cmdEnroll.UseVisualStyleBackColor = False
        '
        'txtUserID
        '
        Me.txtUserID.AcceptsReturn = True
        Me.txtUserID.BackColor = System.Drawing.SystemColors.Window
        Me.txtUserID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUserID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUserID.Location = New System.Drawing.Point(120, 24)
        Me.txtUserID.MaxLength = 0
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUserID.Size = New System.Drawing.Size(105, 21)
        Me.txtUserID.TabIndex = 1
        Me.txtUserID.Text = "Text1"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(48, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(57, 25)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "User ID:"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(483, 573)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Frame1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(4, 24)
        Me.Name = "frmMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "UCBioBSPCOM_FastSearchDemoVB"
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListResult As System.Windows.Forms.ListView
    Friend WithEvents ListSearchDB As System.Windows.Forms.ListView
End Class
