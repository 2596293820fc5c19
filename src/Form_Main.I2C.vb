' Partial form class that drives one register-mapped device over a USB-to-I2C adapter, reading and
' writing one byte at a time at the address in DevAddr and mirroring registers 0x00-0x0F into the
' register boxes. The constructor opens the adapter, polls it once, reads every register and fills
' the status panel; a timer then repeats the poll, and a device-change message re-creates the
' adapter object. Single-byte reads and writes share the I2C_Data buffer and the USB_Connected and
' I2C_Functional flags, and the log routines format whatever byte that buffer holds, so logging
' must follow the transfer it reports.
Imports USBtoI2C

Partial Public Class Form_Main
    Inherits System.Windows.Forms.Form

#Region " Init "

    ''' <summary>
    ''' Any WM_DEVICECHANGE re-creates the adapter object, whichever device was added or removed,
    ''' and the message is then passed on for default handling; exceptions are shown in a message
    ''' box instead of propagating.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        'The USB-to-I2C library requires this code to re-acquire the USB device after it is added back into the USB bus.
        'This support is implemented here as an overridden WndProc method.
        Const WM_DEVICECHANGE As Integer = &H219

        Try
            If m.Msg = WM_DEVICECHANGE Then
                OpenUSBtoI2C()
            End If
            MyBase.WndProc(m) 'Pass the message to the default WndProc handler
        Catch ex As Exception
            MsgBox("Exception was thrown during the WndProc Sub. " & ex.ToString, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' The order matters: the tables below exist before the designer runs, and the adapter is
    ''' opened before the first poll that reads myUSBtoI2C.targetAttached.
    ''' </summary>
    Public Sub New()

        ' One-element buffer shared by every read and write; after a transfer it holds the byte
        ' just read or written.
        I2C_Data = New Byte(0) {}
        ' One entry per register subaddress 0-15, the same indexing as Regs_Current.
        Regs_Old = New String(15) {}
        TmrEvntArgs = New System.EventArgs
        Initialized = False
        SelectedReg = 0
        ' Sixteen rows by eight columns: the row is the register subaddress and the column the bit
        ' number, bit 0 first. UpdateDeviceStatus takes its global fault text from row 0.
        RegisterDetailText = New String(,) { _
            {"Over Temperature Warning", "DC Offset On Any Channel", "Over Current Shutdown", "Over Temperature Shutdown", "Charge Pump Under Voltage", "AVDD Under Voltage", "PVDD Under Voltage", "PVDD Over Voltage"}, _
            {"Channel 1 Over Current Shutdown", "Channel 2 Over Current Shutdown", "Channel 3 Over Current Shutdown", "Channel 4 Over Current Shutdown", "Channel 1 DC Offset", "Channel 2 DC Offset", "Channel 3 DC Offset", "Channel 4 DC Offset"}, _
            {"Output Short to Ground Channel 1", "Output Short to PVDD Channel 1", "Shorted Load Channel 1", "Open Load Channel 1", "Output Short to Ground Channel 2", "Output Short to PVDD Channel 2", "Shorted Load Channel 2", "Open Load Channel 2"}, _
            {"Output Short to Ground Channel 3", "Output Short to PVDD Channel 3", "Shorted Load Channel 3", "Open Load Channel 3", "Output Short to Ground Channel 4", "Output Short to PVDD Channel 4", "Shorted Load Channel 4", "Open Load Channel 4"}, _
            {"PVDD Over Voltage Fault", "PVDD Under Voltage Fault", "AVDD Analog Voltage Fault", "Charge Pump Voltage Fault", "Over Temperature Shutdown", "Over Temp Warning", "OTW Bit 0", "OTW Bit 1"}, _
            {"Channel 1 is in Hi-Z Mode (0 - False, 1-True)", "Channel 2 is in Hi-Z Mode (0 - False, 1-True)", "Channel 3 is in Hi-Z Mode (0 - False, 1-True)", "Channel 4 is in Hi-Z Mode (0 - False, 1-True)", "Channel 1 is in Low-Low Mode", "Channel 2 is in Low-Low Mode", "Channel 3 is in Low-Low Mode", "Channel 4 is in Low-Low Mode"}, _
            {"Channel 1 is in Play Mode", "Channel 2 is in Play Mode", "Channel 3 is in Play Mode", "Channel 4 is in Play Mode", "Channel 1 is in Mute Mode", "Channel 2 is in Mute Mode", "Channel 3 is in Mute Mode", "Channel 4 is in Mute Mode"}, _
            {"Channel 1 is in Diagnostics Mode", "Channel 2 is in Diagnostics Mode", "Channel 3 is in Diagnostics Mode", "Channel 4 is in Diagnostics Mode", "Reserved", "Reserved", "Reserved", "Reserved"}, _
            {"Set Channel 1 Gain Bit 0: (00) - 12dB, (01) - 20dB", "Set Channel 1 Gain Bit 1: (10) - 26dB, (11) - 32dB", "Set Channel 2 Gain Bit 0: (00) - 12dB, (01) - 20dB", "Set Channel 2 Gain Bit 1: (10) - 26dB, (11) - 32dB", "Set Channel 3 Gain Bit 0: (00) - 12dB, (01) - 20dB", "Set Channel 3 Gain Bit 1: (10) - 26dB, (11) - 32dB", "Set Channel 4 Gain Bit 0: (00) - 12dB, (01) - 20dB", "Set Channel 4 Gain Bit 1: (10) - 26dB, (11) - 32dB"}, _
            {"Set Channel 1 DC Offset Reduction (0-Enabled, 1-Disabled)", "Set Channel 2 DC Offset Reduction (0-Enabled, 1-Disabled)", "Set Channel 3 DC Offset Reduction (0-Enabled, 1-Disabled)", "Set Channel 4 DC Offset Reduction (0-Enabled, 1-Disabled)", "Set Channel 1 Current Limit (0 - Level 1, 1 - Level 2)", "Set Channel 2 Current Limit (0 - Level 1, 1 - Level 2)", "Set Channel 3 Current Limit (0 - Level 1, 1 - Level 2)", "Set Channel 4 Current Limit (0 - Level 1, 1 - Level 2)"}, _
            {"Fsw Bit 0", "Fsw Bit 1: (01) - 417kHz, (00) - 500kHz, (10) 357kHz", "Clip_OTW pin bit 0: (01) - reports Clip Detect only, (10) - reports OTW only", "Clip_OTW pin bit 1: (00) - reports Tweeter Detection only", "Hardstop mode enabled", "180 degree phase between adjacent channels set", "Reserved", "Reserved"}, _
            {"Enable Channel 1 Load Open or Short Diagnostics", "Enable Channel 2 Load Open or Short Diagnostics", "Enable Channel 3 Load Open or Short Diagnostics", "Enable Channel 4 Load Open or Short Diagnostics", "Enable DC Detect Shutdown on all channels", "Enable Tweeter Detection Mode", "Set Oscillator Mode (0 - Slave, 1 - Master)", "Reserved"}, _
            {"Set Channel 1 Mode (0 - Switching, 1 - HiZ)", "Set Channel 2 Mode (0 - Switching, 1 - HiZ)", "Set Channel 3 Mode (0 - Switching, 1 - HiZ)", "Set Channel 4 Mode (0 - Switching, 1 - HiZ)", "Set All Channels to: Play Mode (0), Mute Mode(1)", "Reserved", "Reserved", "RESET DEVICE"}, _
            {"Enable Channel 1 Low-Low (valid if Ch is switching)", "Enable Channel 2 Low-Low (valid if Ch is switching)", "Enable Channel 3 Low-Low (valid if Ch is switching)", "Enable Channel 4 Low-Low (valid if Ch is switching)", "Reserved", "Reserved", "Reserved", "Reserved"}, _
            {"Bit 0 (LSB)", "Bit 1", "Bit 2", "Bit 3", "Bit 4", "Bit 5", "Bit 6", "Bit 7 (MSB)"}, _
            {"Bit 0 (LSB)", "Bit 1", "Bit 2", "Bit 3", "Bit 4", "Bit 5", "Bit 6", "Bit 7 (MSB)"}}

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Initialized = True  'Enable change events to work
        ' i.e., they ignore any changes induced in initilization


        Regs_Current = CType(ControlArrayUtils.ControlArray(Panel_RegOverview, "reg", NumRegisters, 0), System.Windows.Forms.TextBox())
        ' Eight check boxes, one per bit of a register, matching the columns of
        ' RegisterDetailText.
        Reg_Detail = CType(ControlArrayUtils.ControlArray(Panel_RegDetail, "Check_D", 8, 0), System.Windows.Forms.CheckBox())
        ' Four channel status boxes, indexed 0-3 by UpdateDeviceStatus for channels 1-4.
        Status_Ch = CType(ControlArrayUtils.ControlArray(Panel_Status, "Status_Ch", 4, 1), System.Windows.Forms.TextBox())

        OpenUSBtoI2C()

        ' Every I2C read and write addresses DevAddr, so it must be set before the first transfer.
        DevAddr = I2C_DevAddr_Master
        ' Calling the tick handler directly sets USB_Connected and I2C_Functional now instead of
        ' after the first timer interval.
        Call StatusTimer_Tick(0, TmrEvntArgs)
        ' When no adapter is attached, the register boxes keep their designer text.
        If (USB_Connected = True) Then ReadI2CRegisters(0, 15)

        ' Regs_Old starts as a copy of what the boxes show after the first read.
        For lcv = 0 To 15
            Regs_Old(lcv) = Regs_Current(lcv).Text
        Next

        ' The background is chosen by the exact ARGB value of the toolbar color; a color matching
        ' none of the three cases leaves the designer's background.
        Select Case Toolbar.BackColor.ToArgb
            Case -6440469
                Me.BackgroundImage = My.Resources.BlueGradient
            Case -2828614
                Me.BackgroundImage = My.Resources.GreenGradient
            Case -1118217
                Me.BackgroundImage = My.Resources.GrayGradient
        End Select

        ' Nothing is pending yet, so there is nothing to apply or cancel.
        Apply_Ctl_Changes.Enabled = False
        Cancel_Ctl_Changes.Enabled = False
        UpdateDeviceStatus(True, False)

        ' A synthetic left click at (1,1) on the first register box selects register 0 as if the
        ' user had clicked it.
        Dim ereg0 As New MouseEventArgs(System.Windows.Forms.MouseButtons.Left, 1, 1, 1, 1)
        RegisterOverview_MouseClick(reg0, ereg0)


    End Sub

    ''' <summary>
    ''' Each call replaces myUSBtoI2C with a new object, dropping any earlier one.
    ''' </summary>
    Public Sub OpenUSBtoI2C()
        'This Sub obtains access to the USB device, shows the current connection status,
        'and attempts to read from a register to verify the USB-to-I2C adapter is talking to the TAS54x4A device
        myUSBtoI2C = New USBtoI2C.USBtoI2C
        myUSBtoI2C.register()

    End Sub

#End Region

#Region " Status Updates "

    ''' <summary>
    ''' The USB check uses targetAttached; the I2C check is a real read of register 4. The panel is
    ''' rebuilt only on ticks where either flag differs from the previous tick.
    ''' </summary>
    Private Sub StatusTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_Status.Tick
        'This Sub periodically checks to see if the USB cable is connected and the TAS54x4A is turned on
        'The status is reported on the bottom right of the interface

        If (myUSBtoI2C.targetAttached = True) Then
            USB_Connected = True
            Pic_USB.Image = My.Resources.greendot
            ' UpdateI2CLog is False so polling does not fill the log; a failed read sets
            ' I2C_Functional False and the I2C dot red.
            I2cReadByte(4, False)
        Else
            USB_Connected = False
            Pic_USB.Image = My.Resources.reddot
            Pic_I2C.Image = My.Resources.graydot
            UpdateStatusBar("No USB connection, please check USB cable")
        End If

        ' Example: unplugging flips USB_Connected from True to False, so this branch runs once;
        ' its register reads then do nothing, and the panel is rebuilt from the text already in
        ' the boxes.
        If ((Last_I2C_Functional <> I2C_Functional) Or (Last_USB_Connected <> USB_Connected)) Then
            UpdateDeviceStatus(True, False)
            Group_DCDetect.Visible = False
        End If
        ' The Last_ values are updated only after the comparison, so the next tick compares
        ' against this one.
        Last_USB_Connected = USB_Connected
        Last_I2C_Functional = I2C_Functional

        UpdateStatusBar("IncrementTimer")
    End Sub

    Private Sub UpdateDeviceStatus(ByVal ReadStatusRegs As Boolean, ByVal ReadFaultRegs As Boolean)
        'This Sub fills the Device Status panel from the register boxes. ReadStatusRegs first re-reads
        'the status and control registers (0x04-0x0F), and ReadFaultRegs also the fault and
        'diagnostic registers (0x00-0x03), which a reset or a diagnostic run changes
        Dim Reg(15) As Integer
        Dim Faults As String = ""

        If ReadStatusRegs Then
            ReadI2CRegisters(4, 15)
            If ReadFaultRegs Then ReadI2CRegisters(0, 3)
        End If
        For i As Integer = 0 To 15
            ' Box text is parsed as hex, e.g. "2C" gives 44.
            Reg(i) = Val("&H" & Regs_Current(i).Text)
        Next i

        For Bit As Integer = 0 To 7
            ' Example: Reg(0) = &H09 sets bits 0 and 3, giving ", Over Temperature Warning, Over
            ' Temperature Shutdown"; Substring(2) then removes the leading ", ".
            If ((Reg(0) >> Bit) And 1) = 1 Then Faults = Faults & ", " & RegisterDetailText(0, Bit)
        Next Bit
        If Faults = "" Then Status_Global.Text = "No faults" Else Status_Global.Text = Faults.Substring(2)

        ' Bit 3 (shutdown) is tested before bit 0 (warning), so shutdown wins when both are set.
        If (Reg(0) And 8) <> 0 Then
            Status_Temp.Text = "Shutdown"
        ElseIf (Reg(0) And 1) <> 0 Then
            Status_Temp.Text = "Warning"
        Else
            Status_Temp.Text = "OK"
        End If

        ' Only the low two bits of register 10 are used; the value 3 matches no case and leaves
        ' the previous text.
        Select Case Reg(10) And 3
            Case 0 : Status_Fsw.Text = "500kHz"
            Case 1 : Status_Fsw.Text = "417kHz"
            Case 2 : Status_Fsw.Text = "357kHz"
        End Select

        ' A channel shows its first fault, else its first mode. The register and bit of each word
        ' are those of RegisterDetailText rows 1-7
        Dim Words() As String = {"Over Current", "DC Offset", "Short to GND", "Short to PVDD", "Shorted Load", "Open Load", "Hi-Z", "Low-Low", "Play", "Mute", "Diag"}
        For Ch As Integer = 0 To 3
            ' Channels 1-2 share diagnostic register 2 and channels 3-4 register 3, the first of
            ' each pair in bits 0-3 and the second in bits 4-7. Example: Ch = 3 gives register 3,
            ' DiagBit 4, so "Open Load" is register 3 bit 7.
            Dim DiagReg As Integer = 2 + Ch \ 2
            Dim DiagBit As Integer = (Ch Mod 2) * 4
            Dim RegOf() As Integer = {1, 1, DiagReg, DiagReg, DiagReg, DiagReg, 5, 5, 6, 6, 7}
            Dim BitOf() As Integer = {Ch, Ch + 4, DiagBit, DiagBit + 1, DiagBit + 2, DiagBit + 3, Ch, Ch + 4, Ch, Ch + 4, Ch}
            Status_Ch(Ch).Text = ""
            ' The order of Words is the priority: the first set bit wins, and a channel with no
            ' bit set is left blank.
            For w As Integer = 0 To Words.Length - 1
                If ((Reg(RegOf(w)) >> BitOf(w)) And 1) = 1 Then
                    Status_Ch(Ch).Text = Words(w)
                    Exit For
                End If
            Next w
        Next Ch
    End Sub

#End Region

#Region " Read and Write I2C Codes "

    ''' <summary>
    ''' Both ends of the range are inclusive, and only registers read successfully get their box
    ''' updated. SelectedReg is restored after the UpdateRegister calls so the current selection
    ''' survives a bulk read.
    ''' </summary>
    Private Sub ReadI2CRegisters(ByVal StartSubAddress As Integer, ByVal EndSubAddress As Integer, Optional ByVal Report As Boolean = False)
        Dim SelRegHold As Integer = SelectedReg
        For lcv = StartSubAddress To EndSubAddress
            If I2cReadByte(lcv, Report, "") Then UpdateRegister(lcv)
        Next
        SelectedReg = SelRegHold
    End Sub

    ''' <summary>
    ''' Returns True only when the adapter answers exactly "success", leaving the byte in
    ''' I2C_Data(0). Without a USB connection, nothing is sent and neither the flags nor the dot
    ''' change. A read is logged only when I2C logging, read display and UpdateI2CLog are all on.
    ''' </summary>
    Private Function I2cReadByte(ByVal SubAddr As Integer, Optional ByVal UpdateI2CLog As Boolean = True, Optional ByVal I2C_Comment As String = "") As Boolean
        If (USB_Connected = True) Then
            Dim Result As String = myUSBtoI2C.ReadIICData(DevAddr, SubAddr, OneByte, I2C_Data)
            If (Result = "success") Then
                I2cReadByte = True
                Pic_I2C.Image = My.Resources.greendot
                If (ToolbarI2CEnabled.Checked = True) And (ToolbarShowI2CReads.Checked = True) And (UpdateI2CLog = True) Then
                    LogI2CEvent("R", SubAddr, I2C_Comment)
                End If
                I2C_Functional = True
            Else
                I2cReadByte = False
                UpdateStatusBar("Error - I2C Read Failed.  Check USB-to-I2C cable, TAS54x4 EVM power, and /Standby state.")
                Pic_I2C.Image = My.Resources.reddot
                I2C_Functional = False
            End If
        Else
            I2cReadByte = False
        End If
    End Function

    Private Function I2cWriteByte(ByVal SubAddr As Integer, ByVal Value As Byte, Optional ByVal I2C_Comment As String = "") As Boolean
        If (USB_Connected = True) Then
            ' The value goes into the shared buffer first, so the log line shows the byte written.
            I2C_Data(0) = Value
            Dim Result As String = myUSBtoI2C.WriteIICData(DevAddr, SubAddr, OneByte, I2C_Data)
            ' A write whose comment is exactly "' Device Reset" counts as successful whatever the
            ' adapter returns, so it is logged and I2C_Functional is set True.
            If (Result = "success") Or (I2C_Comment = "' Device Reset") Then
                I2cWriteByte = True
                Pic_I2C.Image = My.Resources.greendot
                If (ToolbarI2CEnabled.Checked = True) And (ToolbarShowI2CWrites.Checked = True) Then
                    LogI2CEvent("W", SubAddr, I2C_Comment)
                End If
                I2C_Functional = True
            Else
                I2cWriteByte = False
                UpdateStatusBar("Error - I2C Write Failed.  Check USB-to-I2C cable, TAS54x4 EVM power, and /Standby state.")
                Pic_I2C.Image = My.Resources.reddot
                I2C_Functional = False
            End If
        Else
            I2cWriteByte = False
        End If
    End Function

    ''' <summary>
    ''' Formats from I2C_Data(0), so it must run straight after the transfer it reports.
    ''' </summary>
    Private Sub LogI2CEvent(ByVal I2CR_W As String, ByVal SubAddr As Integer, Optional ByVal I2C_Comment As String = "")
        'This Sub logs I2C events to the I2C message log on the bottom left corner of the GUI
        If (I2C_Data(0) < 16) Then
            Text_I2C.Text = Text_I2C.Text & I2CR_W & " 0x0" & Hex(SubAddr) & " - 0x0" & Hex(I2C_Data(0))
        Else
            Text_I2C.Text = Text_I2C.Text & I2CR_W & " 0x0" & Hex(SubAddr) & " - 0x" & Hex(I2C_Data(0))
        End If

        If ((ToolbarShowI2CComments.Checked = True) And (I2C_Comment <> "")) Then
            Text_I2C.Text = Text_I2C.Text & "    " & I2C_Comment & vbCrLf
        Else : Text_I2C.Text = Text_I2C.Text & vbCrLf
        End If
        ' Putting the caret at the end and scrolling keeps the newest line visible.
        Text_I2C.Select(Text_I2C.TextLength, 0)
        Text_I2C.ScrollToCaret()
    End Sub

    ''' <summary>
    ''' The text is added only when comments are shown, but the line break is added either way.
    ''' Refresh repaints at once, so the log updates during long operations that do not return to
    ''' the message loop.
    ''' </summary>
    Private Sub LogI2CText(ByVal I2C_Text As String, Optional ByVal EOL As Boolean = False)
        'This Sub logs text to the I2C message log on the bottom left corner of the GUI
        If ((ToolbarShowI2CComments.Checked = True) And (I2C_Text <> "")) Then Text_I2C.Text = Text_I2C.Text & I2C_Text
        If EOL Then Text_I2C.Text = Text_I2C.Text & vbCrLf
        Text_I2C.Select(Text_I2C.TextLength, 0)
        Text_I2C.ScrollToCaret()
        Text_I2C.Refresh()
    End Sub

    ''' <summary>
    ''' A non-empty title is wrapped in "** ... **" and an empty one gives a blank line; with
    ''' comments hidden nothing is added, though the log still scrolls to the end.
    ''' </summary>
    Private Sub LogI2CTitle(ByVal I2C_Comment As String)
        'This Sub logs I2C titles to the I2C message log on the bottom left corner of the GUI
        If (ToolbarShowI2CComments.Checked = True) Then
            If (I2C_Comment <> "") Then : Text_I2C.Text = Text_I2C.Text & "** " & I2C_Comment & " **" & vbCrLf
            Else : Text_I2C.Text = Text_I2C.Text & vbCrLf
            End If
        End If

        Text_I2C.Select(Text_I2C.TextLength, 0)
        Text_I2C.ScrollToCaret()
    End Sub

#End Region

End Class
