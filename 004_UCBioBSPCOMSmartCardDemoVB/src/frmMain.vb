' Drives a smart-card reader through the UCBioBSP COM library from a Windows form. On load it
' creates the UCBioBSP object, takes its Device and SmartCard interfaces, lists the enumerated
' readers in a combo box and opens Auto_Detect. Each handler calls the library, then reads
' objUCBioBSP.ErrorCode and shows success or ErrorDescription in labelStatus. Block read and write
' are enabled only after a successful RF power-on. Before every block access, SetAuthModeAndKey
' loads the six-byte key typed in hex.
Option Strict Off
Option Explicit On

Imports UCBioBSPCOMLib
Imports Microsoft.VisualBasic.Compatibility
Imports VB = Microsoft.VisualBasic

Friend Class frmMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The handlers read ErrorCode and ErrorDescription here as the outcome of the call they just
    ''' made through objDevice or objSmartCard.
    ''' </summary>
    Dim WithEvents objUCBioBSP As UCBioBSP
    Dim objDevice As IDevice
    Dim objSmartCard As ISmartCard
    ' The enumeration index of each device in the combo after Auto_Detect.
    Dim nEnumIndex As New List(Of Short)


    ''' <summary>
    ''' The auth mode and key are set from the chosen radio button before each block read or write.
    ''' </summary>
    Private Sub SetAuthModeAndKey()

        Dim i As Object
        Dim strKey As Object
        Dim byteKey(6) As Byte

        If radioKeyA.Checked = True Then 'Key A Authentication

            ' Each box holds two hex digits; prefixing "&H" lets the late-bound assignment to Byte
            ' parse it as hex, so "FF" becomes "&HFF" and then 255. An empty or non-hex box makes
            ' the conversion fail at run time.
            For i = 0 To 5
                strKey = "&H" + txtKeyA(i).Text
                byteKey(i) = strKey
            Next

            ' Only the key that matches the chosen mode is set; the other key property keeps
            ' whatever value it last had.
            objSmartCard.AuthMode = 96
            ' VB6.CopyArray hands the library a copy of byteKey rather than the local array
            ' itself.
            objSmartCard.KeyA = VB6.CopyArray(byteKey)


        Else 'Key B Authentication

            For i = 0 To 5
                strKey = "&H" + txtKeyB(i).Text
                byteKey(i) = strKey
            Next

            objSmartCard.AuthMode = 97
            objSmartCard.KeyB = VB6.CopyArray(byteKey)


        End If

        objSmartCard.LED = 1

    End Sub

    Private Sub btnSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnSelect.Click

        ' nDeviceID stays 0 when Auto_Detect is selected.
        Dim nDeviceID As Object = 0
        Dim nSelectedDeviceID As Object
        ' Combo index 0 is Auto_Detect, so the device at combo index n + 1 has enumeration index
        ' nEnumIndex(n).
        If (comboDevice.SelectedIndex > 0) Then nDeviceID = objDevice.EnumDeviceNameID(nEnumIndex(comboDevice.SelectedIndex - 1))
        If comboDevice.SelectedIndex > 0 Then
            ' The device ID passed to Open is built from the entry's name ID and its enumeration
            ' instance.
            nSelectedDeviceID = objDevice.DeviceID(nDeviceID, objDevice.EnumDeviceInstance(nEnumIndex(comboDevice.SelectedIndex - 1)))
        Else
            ' Auto_Detect at combo index 0 opens with ID 255.
            nSelectedDeviceID = 255

        End If
        ' The currently open device is closed first, so choosing another entry switches readers;
        ' Close is not checked, so only Open's outcome reaches the status label.
        objDevice.Close(objDevice.OpenedDeviceID)

        objDevice.Open(nSelectedDeviceID)

        If objUCBioBSP.ErrorCode = 0 Then
            labelStatus.Text = "Succeeded to open device."
            If (comboDevice.SelectedIndex > 0) Then
                nDeviceID = objDevice.EnumDeviceNameID(nEnumIndex(comboDevice.SelectedIndex - 1))
                If (nDeviceID <> 0) Then
                    labelStatus.Text = labelStatus.Text + " - " + objDevice.EnumDeviceDescription(nEnumIndex(comboDevice.SelectedIndex - 1))

                End If

            Else
                labelStatus.Text = labelStatus.Text + " - Auto Detect Device"

            End If
        Else
            labelStatus.Text = "Failed to open device! - " + objUCBioBSP.ErrorDescription + " [" + CStr(objUCBioBSP.ErrorCode) + "]"

        End If

    End Sub

    Private Sub cmdReadBlock_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReadBlock.Click

        SetAuthModeAndKey()

        ' Sector and block numbers are typed in decimal; CInt fails on empty or non-numeric text.
        objSmartCard.ReadBlock(CInt(txtSectorNum.Text), CInt(txtBlockNum.Text))


        If objUCBioBSP.ErrorCode = 0 Then
            Dim buff() As Byte = objSmartCard.ResultBuffer
            Dim buffstr As Object
            Dim i As Object

            ' All 16 boxes are cleared first, so a shorter result leaves no stale bytes behind.
            For i = 0 To 15
                txtBlockData(i).Text = ""
            Next

            ' Each byte is padded to two uppercase hex digits, for example 10 gives "A" and then
            ' "0A", which is the form cmdWriteBlock parses back.
            For i = 0 To UBound(buff)
                buffstr = Hex(buff(i))
                If Len(buffstr) = 1 Then
                    buffstr = "0" + buffstr
                End If
                txtBlockData(i).Text = buffstr
            Next
            labelStatus.Text = "Succeeded to read block!"
        Else
            labelStatus.Text = "Failed to read block! - " + objUCBioBSP.ErrorDescription + " [" + CStr(objUCBioBSP.ErrorCode) + "]"

        End If

    End Sub


    Private Sub cmdReadSerial_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReadSerial.Click

        objSmartCard.ReadSerial()

        If objUCBioBSP.ErrorCode = 0 Then
            Dim buff() As Byte = objSmartCard.ResultBuffer

            Dim strSerial As String = ""
            Dim i As Object
            txtBlockData(i).Text = ""

            ' Serial bytes are joined with spaces and not padded, so bytes 5 and 171 give "5 AB ".
            For i = 0 To objSmartCard.ResultLength - 1

                strSerial = strSerial + Hex(buff(i)) + " "

            Next

            labelSerial.Text = Str(objSmartCard.Serial) + " (" + strSerial + ")"

            labelStatus.Text = "Succeeded to read serial!"
        Else
            labelStatus.Text = "Failed to read serial! - " + objUCBioBSP.ErrorDescription + " [" + CStr(objUCBioBSP.ErrorCode) + "]"

        End If

    End Sub

    Private Sub cmdRFPowerOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRFPowerOff.Click

        objSmartCard.RFPowerOff()

        If objUCBioBSP.ErrorCode = 0 Then
            ' The block buttons are disabled only when power-off succeeds.
            cmdReadBlock.Enabled = False
            cmdWriteBlock.Enabled = False
            labelStatus.Text = "Succeeded to RFPowerOff!"
        Else
            labelStatus.Text = "Failed to RFPowerOff! - " + objUCBioBSP.ErrorDescription + " [" + CStr(objUCBioBSP.ErrorCode) + "]"

        End If
    End Sub

    Private Sub cmdRFPowerON_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRFPowerON.Click
        objSmartCard.RFPowerOn()

        ' The buttons are disabled first and re-enabled only on success, so a failed power-on
        ' leaves them off.
        cmdReadBlock.Enabled = False
        cmdWriteBlock.Enabled = False

        If objUCBioBSP.ErrorCode = 0 Then
            cmdReadBlock.Enabled = True
            cmdWriteBlock.Enabled = True

            labelStatus.Text = "Succeeded to RFPowerOn!"
        Else
            labelStatus.Text = "Failed to RFPowerOn! - " + objUCBioBSP.ErrorDescription + " [" + CStr(objUCBioBSP.ErrorCode) + "]"

        End If
    End Sub

    Private Sub cmdWriteBlock_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWriteBlock.Click

        Dim i As Object
        Dim strData As Object
        Dim byteData(16) As Byte

        SetAuthModeAndKey()

        ' The 16 data boxes are parsed as hex in the same way as the key boxes.
        For i = 0 To 15
            strData = "&H" + txtBlockData(i).Text
            byteData(i) = strData
        Next

        objSmartCard.WriteBlock(CInt(txtSectorNum.Text), CInt(txtBlockNum.Text), byteData)

        If objUCBioBSP.ErrorCode = 0 Then
            labelStatus.Text = "Succeeded to write block!"
        Else
            labelStatus.Text = "Failed to write block! - " + objUCBioBSP.ErrorDescription + " [" + CStr(objUCBioBSP.ErrorCode) + "]"

        End If


    End Sub


    Private Sub frmMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Device and SmartCard are taken before ErrorCode is checked.
        objUCBioBSP = New UCBioBSP
        objDevice = objUCBioBSP.Device
        objSmartCard = objUCBioBSP.SmartCard
        Dim i As Short

        If objUCBioBSP.ErrorCode = 0 Then 'Init Complete
            Me.Text = "VB SmartCard - BSP Ver : " & objUCBioBSP.MajorVersion & "." & objUCBioBSP.MinorVersion
            objDevice.Enumerate()

            labelStatus.Text = objUCBioBSP.ErrorDescription + " [" + CStr(objUCBioBSP.ErrorCode) + "]"

            comboDevice.Items.Add("Auto_Detect")
            ' Only entries with a nonzero name ID are listed. nEnumIndex records their enumeration
            ' index, so combo index n+1 maps to nEnumIndex(n). For example, if entry 1 has name ID
            ' 0, the combo shows Auto_Detect, entry 0 and entry 2, and nEnumIndex holds {0, 2}.
            For i = 0 To objDevice.EnumCount - 1
                Dim nDeviceID As Object
                nDeviceID = objDevice.EnumDeviceNameID(i)

                If nDeviceID <> 0 Then
                    comboDevice.Items.Add(objDevice.EnumDeviceName(i) + " - " + objDevice.EnumDeviceDescription(i))
                    nEnumIndex.Add(i)

                End If
            Next

            comboDevice.SelectedIndex = 0
            ' Calling the handler directly opens Auto_Detect at startup without a click.
            btnSelect_Click(btnSelect, New System.EventArgs())
        Else
            MsgBox(objUCBioBSP.ErrorDescription + " [" + CStr(objUCBioBSP.ErrorCode) + "]")
        End If


        ' The key boxes default to FF for every byte. This step runs even when initialisation
        ' failed.
        For i = 0 To 5
            txtKeyA(i).Text = "FF"
            txtKeyB(i).Text = "FF"

        Next
        ' Block access stays off until RF power is switched on.
        cmdReadBlock.Enabled = False
        cmdWriteBlock.Enabled = False

    End Sub

    Private Sub txtKeyA_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtKeyA.TextChanged
        ' GetIndex gives the position of the sending box in the txtKeyA control array.
        Dim Index As Short = txtKeyA.GetIndex(eventSender)

        ' Each key box is kept to at most two uppercase characters, the two hex digits
        ' SetAuthModeAndKey parses.
        If Len(txtKeyA(Index).Text) > 2 Then
            txtKeyA(Index).Text = VB.Left(txtKeyA(Index).Text, 2)
        End If
        txtKeyA(Index).Text = UCase(txtKeyA(Index).Text)

    End Sub

    Private Sub txtKeyB_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtKeyB.TextChanged
        Dim Index As Short = txtKeyB.GetIndex(eventSender)

        ' The same two-character, uppercase rule applies to the Key B boxes.
        If Len(txtKeyB(Index).Text) > 2 Then
            txtKeyB(Index).Text = VB.Left(txtKeyB(Index).Text, 2)
        End If
        txtKeyB(Index).Text = UCase(txtKeyB(Index).Text)

    End Sub

End Class
