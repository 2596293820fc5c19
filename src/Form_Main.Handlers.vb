' Handlers for the main window that drive the device over I2C and keep the register text boxes,
' the eight-bit detail panel and the DC-detect slider in step. Most actions wrap their I2C traffic
' between a titled and an empty LogI2CTitle call and end with UpdateDeviceStatus. Each read leaves
' its byte in I2C_Data(0), so a caller has to use that byte before the next read overwrites it.
' Clicking a register sets SelectedReg, which the detail check boxes, the slider and the DC
' calculations all read afterwards. Regs_Current holds the editable text boxes, and Regs_Old holds
' the last value read from the device, which Apply and Cancel compare against.
Option Strict Off
Option Explicit On

Partial Public Class Form_Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Serves both the Play button and the Play All toolbar item. It writes register 12 with a
    ''' value built from the text of registers 2 and 3, after an optional enhanced turn-on wait that
    ''' may re-run this whole handler.
    ''' </summary>
    Private Sub Button_Play_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Play.Click, Toolbar_PlayAll.Click
        ' Unmute all Chs
        Dim Value As Byte
        Dim EnhancedTurnOnStepCount As Integer = 0
        ' Static, so the count of failed tries survives the recursive calls below and is shared by
        ' all of them.
        Static EnhancedTurnOnTries As Integer

        LogI2CTitle("PLAY ALL")

        ' Register 13 is written with 0 before any play or mute, and is set to 0x0F only on the
        ' Hi-Z paths.
        I2cWriteByte(13, 0, "' Disable Low-Low")

        If ToolbarEnhancedTurnOn.Checked Then
            ' If EnhancedTurnOn option is selected from Toolbar->Options, a much lower DC current is used to enabled switching then return to normal GVDD op current
            I2cWriteByte(12, 16, "' Enable Switching")

            ' Polls register 6 with no delay between reads and stops after 10 reads if 0xF0 is
            ' never seen. Then the whole sequence is tried again, 10 tries in all, and after the
            ' last the channels stay muted.
            Do
                I2cReadByte(6, True, "' Wait Mute State")
                EnhancedTurnOnStepCount = EnhancedTurnOnStepCount + 1
            Loop Until I2C_Data(0) = &HF0 Or EnhancedTurnOnStepCount = 10

            If I2C_Data(0) <> &HF0 Then
                EnhancedTurnOnTries = EnhancedTurnOnTries + 1
                If EnhancedTurnOnTries < 10 Then
                    ' The recursive call repeats everything from the title onward, including the
                    ' register 13 write. When it returns, this frame clears the counter and exits,
                    ' so the un-mute write below only runs in the innermost successful call.
                    Button_Play_Click(sender, e)
                Else
                    UpdateStatusBar("Error - Enhanced Turn-On: register 0x06 never read 0xF0, the channels stay muted")
                    LogI2CTitle("")
                    UpdateDeviceStatus(True, False)
                End If
                ' Cleared once the tries are over, so that the next click starts at the first try.
                EnhancedTurnOnTries = 0
                Exit Sub
            End If
        End If

        ' Only set certain channels to be on when Play All is called
        If reg3.Text.Substring(0, 1) <> "0" Then Value = Value + 8 ' Reset = with Diag Done status
        If reg3.Text.Substring(1, 1) <> "0" Then Value = Value + 4 ' Reset L 
        If reg2.Text.Substring(0, 1) <> "0" Then Value = Value + 2 ' Mute R
        If reg2.Text.Substring(1, 1) <> "0" Then Value = Value + 1 ' Mute L

        I2cWriteByte(12, Value, "' Un-Mute")

        LogI2CTitle("")
        UpdateDeviceStatus(True, False)
    End Sub

    Private Sub Button_Mute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Mute.Click, Toolbar_MuteAll.Click
        ' Mute all Chs
        LogI2CTitle("MUTE")

        I2cWriteByte(13, 0, "' Disable Low-Low")

        ' The same write of 16 to register 12 is also the first step of the Hi-Z and
        ' load-diagnostics paths.
        I2cWriteByte(12, 16, "' Mute All Chs")

        LogI2CTitle("")
        UpdateDeviceStatus(True, False)
    End Sub

    Private Sub Button_Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Reset.Click
        LogI2CTitle("RESET")

        ' Passing True as the second UpdateDeviceStatus argument here matches the load-diagnostics
        ' path, while Play, Mute and Hi-Z pass False.
        I2cWriteByte(12, 144, "' Device Reset")

        LogI2CTitle("")
        UpdateDeviceStatus(True, True)
    End Sub

    Private Sub Button_HiZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_HiZ.Click, Toolbar_HiZAll.Click
        LogI2CTitle("HIZ All")
        I2cWriteByte(12, 16, "' Mute all Chs")
        I2cWriteByte(13, &HF, "' Enable Low-Low")
        ' Register 12 is written with 31, which is the earlier value 16 with the low four bits
        ' also set. This happens only after register 13 has been set to 0x0F.
        I2cWriteByte(12, 31, "' Enable Hi-Z")

        LogI2CTitle("")
        UpdateDeviceStatus(True, False)
    End Sub

    Private Sub Button_LoadDiag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_LoadDiag.Click
        LogI2CTitle("LOAD DIAGNOSTICS")

        I2cReadByte(5, True, "' Check Hi-Z Mode First")

        ' A register 5 value of 15 skips the mute, Low-Low and Hi-Z writes, because those same
        ' three writes from the Hi-Z handler have already been done.
        If I2C_Data(0) <> 15 Then  ' Only mute the device and then enable HiZ if the device is currently not in HiZ
            I2cWriteByte(12, 16, "' Mute all Chs")
            I2cWriteByte(13, &HF, "' Enable Low-Low")
            I2cWriteByte(12, 31, "' Enable Hi-Z")
        End If

        ' The 200 ms sleep comes before the first register 7 read, so that read is not taken
        ' straight after the start write.
        I2cWriteByte(11, 79, "' Start Diagnostics")
        Threading.Thread.Sleep(200)
        LogI2CText("  (Wait 200mS)", True)

        I2cReadByte(7, True, "' Wait for Diagnostics to Finish")
        LogI2CText("     Read 0x07 in a loop", False)

        ' The loop has no count limit and runs on the UI thread. It ends only when register 7
        ' reads 0, and Group_StatusRegs.Refresh repaints the boxes each time round.
        Do Until I2C_Data(0) = 0
            ' Register 5 is read and shown first and register 7 last. This order makes I2C_Data(0)
            ' hold register 7 when the loop condition is tested, and UpdateRegister must run right
            ' after each read because it takes its value from I2C_Data(0).
            I2cReadByte(5, False, "")
            UpdateRegister(5) ' Update display with most recent value of Register 5
            I2cReadByte(7, False, "")
            LogI2CText(".", False)
            Threading.Thread.Sleep(200)
            UpdateRegister(7) ' Update display with most recent value of Register 7
            Group_StatusRegs.Refresh()

        Loop

        LogI2CText("Diagnostics Finished", True)
        UpdateDeviceStatus(True, True)
        LogI2CTitle("")

    End Sub

    Private Sub Button_ReadFaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ReadFaults.Click
        LogI2CTitle("READ FAULTS")

        ReadI2CRegisters(0, 1, True)
        UpdateDeviceStatus(False, False)

        LogI2CTitle("")
    End Sub

    Private Sub Button_Calc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Empty text is accepted. Anything non-numeric, or outside 8 to 22, clears the box and
        ' shows a message: "25" is cleared, while "12" stays.
        If (Not IsNumeric(TextBox_DCDetectPVDD.Text) Or Val(TextBox_DCDetectPVDD.Text) < 8 Or Val(TextBox_DCDetectPVDD.Text) > 22) AndAlso TextBox_DCDetectPVDD.Text <> "" Then
            TextBox_DCDetectPVDD.Text = ""
            MsgBox("Please enter a PVDD voltage from 8V to 22V")
        End If
    End Sub

    ''' <summary>
    ''' Serves the four device-address menu items. It unchecks the item that matches the current
    ''' DevAddr, then switches DevAddr by the sender's name.
    ''' </summary>
    Private Sub Toolbar_Device_Select_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolbarMaster.Click, ToolbarSlave1.Click, ToolbarSlave2.Click, ToolbarSlave3.Click
        ' Uncheck the previous one
        Select Case DevAddr
            Case I2C_DevAddr_Master
                ToolbarMaster.Checked = False
            Case I2C_DevAddr_Slave1
                ToolbarSlave1.Checked = False
            Case I2C_DevAddr_Slave2
                ToolbarSlave2.Checked = False
            Case I2C_DevAddr_Slave3
                ToolbarSlave3.Checked = False
        End Select

        ' Check the selected one and set devaddr accordingly
        Select Case sender.name
            ' The names are "Toolbar" (seven characters) plus the device, so Substring(7) below
            ' turns "ToolbarSlave1" into "Slave1" for the status label.
            Case "ToolbarMaster"
                DevAddr = I2C_DevAddr_Master
            Case "ToolbarSlave1"
                DevAddr = I2C_DevAddr_Slave1
            Case "ToolbarSlave2"
                DevAddr = I2C_DevAddr_Slave2
            Case "ToolbarSlave3"
                DevAddr = I2C_DevAddr_Slave3
        End Select

        ' Update Device Status label to include current device
        LabelDevStatus.Text = "Device Status - " & sender.name.Substring(7)

        ' Re-reads registers 0 through 0x0F from the newly chosen address, without a log title, so
        ' the whole grid shows that device.
        ReadI2CRegisters(0, &HF, False)

    End Sub

    Private Sub Toolbar_About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolbarAbout.Click
        Form_Help.Visible = True
        ' The main form stays disabled after this handler returns, and nothing here enables it
        ' again.
        Me.Enabled = False
    End Sub

    Private Sub ToolbarUserGuide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolbarUserGuide.Click
        System.Diagnostics.Process.Start("http://www.vendor.example/docs/evm-user-guide.pdf")
    End Sub

    Private Sub ToolbarWebpage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolbarWebpage.Click
        System.Diagnostics.Process.Start("http://www.vendor.example/product/amplifier")
    End Sub

    Private Sub Toolbar_CheckForGUIUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Toolbar_CheckForGUIUpdate.Click
        System.Diagnostics.Process.Start("http://www.vendor.example/tool/gui-update")
    End Sub

    ''' <summary>
    ''' The End statement stops the program at once, without raising the form's closing events.
    ''' </summary>
    Private Sub ToolbarExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolbarExit.Click
        End
    End Sub

    Private Sub ToolbarLowLow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolbarLowLow.Click
        MsgBox("Enter Low-Low Time", MsgBoxStyle.Question)
    End Sub

    Private Sub ToolbarClearI2CLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolbarClearI2CLog.Click
        Text_I2C.Text = ""
    End Sub

    Private Sub ToolbarI2CEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolbarI2CEnabled.Click
        If ToolbarI2CEnabled.Checked Then
            Text_I2C.Text = ""

            ' Widens the form in 20-pixel steps to show the I2C log. From a width of 675 the last
            ' step is 935, so the check below snaps it to exactly 950; if the form is already
            ' wider than 950 the loop does nothing and the check sets it to 950.
            For lcv = Me.Width To 950 Step 20
                Me.Width = lcv
                Me.Update()
            Next

            If Me.Width <> 950 Then
                Me.Width = 950
                Me.Update()
            End If
        Else
            ' Shrinks the form in 20-pixel steps. From 950 the last step is 690, and the check
            ' below then sets it to exactly 675.
            For lcv = Me.Width To 675 Step -20
                Me.Width = lcv
                Me.Update()
            Next

            If Me.Width <> 675 Then
                Me.Width = 675
                Me.Update()
            End If
        End If
    End Sub

    Private Sub Toolbar_ReadControlRegisters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Toolbar_ReadControlRegisters.Click
        LogI2CTitle("READ CONTROL REGISTERS")
        ReadI2CRegisters(8, 15, True)
        LogI2CTitle("")
    End Sub

    Private Sub Toolbar_ReadFaultRegisters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Toolbar_ReadFaultRegisters.Click
        LogI2CTitle("READ FAULT REGISTERS")
        ReadI2CRegisters(0, 1, True)
        LogI2CTitle("")
    End Sub

    Private Sub Toolbar_ReadDiagnosticRegisters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Toolbar_ReadDiagnosticRegisters.Click
        LogI2CTitle("READ DIAGNOSTIC REGISTERS")
        ReadI2CRegisters(2, 3, True)
        LogI2CTitle("")
    End Sub

    Private Sub Toolbar_ReadStatusRegisters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Toolbar_ReadStatusRegisters.Click
        LogI2CTitle("READ STATUS REGISTERS")
        ReadI2CRegisters(4, 7, True)
        LogI2CTitle("")
    End Sub

    Private Sub Toolbar_ReadSingleRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim s As String = MsgBox("Which register?", MsgBoxStyle.Question)
        ReadI2CRegisters(s, s, True)
    End Sub

    Private Sub Toolbar_PlayStereo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Toolbar_PlayStereo.Click
        ' Value starts at 12, so bits 3 and 2 are always set, and only the two reg2 digits add
        ' bits 1 and 0. For example, reg2 "10" gives 14.
        Dim Value As Byte = 12
        Dim EnhancedTurnOnStepCount As Integer = 0

        LogI2CTitle("PLAY STEREO")

        I2cWriteByte(13, 0, "' Disable Low-Low")

        If ToolbarEnhancedTurnOn.Checked Then
            ' If EnhancedTurnOn option is selected from Toolbar->Options, a much lower DC current is used to enabled switching then return to normal GVDD op current
            I2cWriteByte(12, 16, "' Enable Switching")

            ' At most 100 reads, as many as Play All's 10 tries of 10
            Do
                I2cReadByte(6, True, "' Wait Mute State")
                EnhancedTurnOnStepCount = EnhancedTurnOnStepCount + 1
            Loop Until I2C_Data(0) = &HF0 Or EnhancedTurnOnStepCount = 100

            If I2C_Data(0) <> &HF0 Then
                UpdateStatusBar("Error - Enhanced Turn-On: register 0x06 never read 0xF0, the channels stay muted")
                LogI2CTitle("")
                UpdateDeviceStatus(True, False)
                Exit Sub
            End If
        End If

        ' Only play Right/Left Chs on Play Stereo button
        If reg2.Text.Substring(0, 1) <> "0" Then Value = Value + 2 ' Mute R
        If reg2.Text.Substring(1, 1) <> "0" Then Value = Value + 1 ' Mute L

        I2cWriteByte(12, Value, "' Un-Mute")

        LogI2CTitle("")
        UpdateDeviceStatus(True, False)
    End Sub

    Private Sub ControlRegisterOverview_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reg10.Click, reg10.Enter, reg9.Click, reg9.Enter, reg8.Click, reg8.Enter, reg15.Click, reg15.Enter, reg14.Click, reg14.Enter, reg13.Click, reg13.Enter, reg12.Click, reg12.Enter, reg11.Click, reg11.Enter
        ' TempReg keeps the text as it was on entry, and the Leave handler compares against it to
        ' decide whether anything was edited.
        sender.select(0, sender.text.length) ' Selects contents of TextBox
        TempReg = sender.text
    End Sub

    Private Sub ControlRegisterOverview_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reg10.Leave, reg9.Leave, reg8.Leave, reg15.Leave, reg14.Leave, reg13.Leave, reg12.Leave, reg11.Leave
        ' And evaluates both sides, so validation runs, and may show its error and pull focus
        ' back, even when the text is unchanged.
        If ValidateControlRegister(sender, e) And sender.text <> TempReg Then
            Apply_Ctl_Changes.Enabled = True
            Cancel_Ctl_Changes.Enabled = True
        End If
    End Sub

    Private Function ValidateControlRegister(ByVal sender As System.Object, ByVal e As System.EventArgs) As Boolean
        ' Passes only after Initialized is set and when the text is exactly two hex characters,
        ' such as "0C". A one-digit entry like "C" fails.
        If Initialized And sender.text.Length = 2 AndAlso StringIsHex(sender.text) Then
            ' Need to check for two characters first because the test_Hex function seems to treat a NULL value as valid hex
            Return True
        Else
            ' Moving ActiveControl back to the failing box keeps the user there. In Apply this
            ' means the first invalid register receives focus.
            Me.ActiveControl = sender
            UpdateStatusBar("Error - Control Registers must have valid hex value (0x00 - 0xFF)")
            Return False
        End If

    End Function

    Private Sub ControlRegisterOverview_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reg10.TextChanged, reg9.TextChanged, reg8.TextChanged, reg15.TextChanged, reg14.TextChanged, reg13.TextChanged, reg12.TextChanged, reg11.TextChanged
        If Initialized And StringIsHex(sender.text) Then
            ' The click location (1,1) is a marker: in RegisterOverview_MouseClick an X of 1 makes
            ' registers 14 and 15 exit before the slider and DC values are set up.
            Dim E1 As New System.Windows.Forms.MouseEventArgs(MouseButtons.Left, 1, 1, 1, 1)
            RegisterOverview_MouseClick(sender, E1)
            ' Two characters count as a finished edit and go through the Leave logic; any other
            ' length turns Apply and Cancel off until the box is complete again.
            If sender.text.Length = 2 Then
                ControlRegisterOverview_Leave(sender, e)
            Else
                Apply_Ctl_Changes.Enabled = False
                Cancel_Ctl_Changes.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shared by the register text boxes and their labels. It sets SelectedReg, shows the
    ''' register's name and access in the header, and fills the eight detail check boxes from the
    ''' register's hex text.
    ''' </summary>
    Private Sub RegisterOverview_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_reg12.MouseClick, lbl_reg13.MouseClick, lbl_reg14.MouseClick, lbl_reg15.MouseClick, lbl_reg11.MouseClick, lbl_reg10.MouseClick, lbl_reg9.MouseClick, lbl_reg8.MouseClick, lbl_reg7.MouseClick, lbl_reg6.MouseClick, lbl_reg5.MouseClick, lbl_reg4.MouseClick, lbl_reg1.MouseClick, lbl_reg0.MouseClick, reg10.MouseClick, reg9.MouseClick, reg8.MouseClick, reg7.MouseClick, reg6.MouseClick, reg5.MouseClick, reg4.MouseClick, reg1.MouseClick, reg0.MouseClick, reg15.MouseClick, reg14.MouseClick, reg13.MouseClick, reg12.MouseClick, reg11.MouseClick, reg3.MouseClick, reg2.MouseClick, lbl_reg3.MouseClick, lbl_reg2.MouseClick
        Dim s As String
        Dim RegType As String = ""
        Dim ReadWrite As String = ""

        ' Boxes are named "reg0" to "reg15" (four or five characters) and labels "lbl_reg0" to
        ' "lbl_reg15". So "reg12" yields Substring(3) = "12", and "lbl_reg12" yields Substring(7)
        ' = "12".
        If sender.name.length < 6 Then
            SelectedReg = Val(sender.name.Substring(3))
        Else
            SelectedReg = Val(sender.name.Substring(7))
        End If

        ' Hidden first, so the DC-detect group is visible only while register 14 or 15 is selected
        ' and I2C_Functional is set.
        Group_DCDetect.Visible = False

        Select Case SelectedReg
            Case 0 To 1
                RegType = "Fault Register " & (SelectedReg + 1)
                ReadWrite = "Read-Only"

            Case 2 To 3
                RegType = "Diagnostic Register " & (SelectedReg - 1)
                ReadWrite = "Read-Only"

            Case 4 To 7
                RegType = "Status Register " & (SelectedReg - 3)
                ReadWrite = "Read-Only"

            ' Control registers number from 1 at address 8. For example, address 12 becomes
            ' "Control Register 5 (0x0C, Read/Write)" in the header; Hex of 0 to 15 is one digit,
            ' so the "0x0" prefix always gives two.
            Case 8 To 13
                RegType = "Control Register " & (SelectedReg - 7)
                ReadWrite = "Read/Write"

            Case 14 To 15
                RegType = "Control Register " & (SelectedReg - 7)
                ReadWrite = "Read/Write"

                If I2C_Functional Then Group_DCDetect.Visible = True
                ' Only allow DC Detect calculations if actively Connected

                ' Controlled behavior for DC Detect Value slider/text box
                If e.Location.X <> 1 And I2C_Functional Then
                    SetupDCSlider()
                    CalculateDCDetect()
                Else
                    Exit Sub
                End If
        End Select

        ' Page header text
        Reg_Detail_Frame.Text = RegType & " (0x0" & Hex(SelectedReg) & ", " & ReadWrite & ")"

        ' Convert Hex height values to Binary string
        s = HexStringToBinString(Regs_Current(SelectedReg).Text)
        ' A single hex digit is treated as the upper nibble: "A" becomes "1010" and then
        ' "10100000".
        If s.Length = 4 Then s = s & "0000"

        ' Update Check Box Labels and Values
        For lcv As Integer = 0 To s.Length - 1
            ' The loop runs once per bit of s, so an empty register box leaves all eight check
            ' boxes unchanged.
            Reg_Detail(lcv).Text = RegisterDetailText(SelectedReg, lcv)
            ' Only registers 8 to 13 let the user toggle bits. Registers 14 and 15 are changed
            ' through the slider, and registers 0 to 7 are read-only.
            If SelectedReg < 8 Or SelectedReg > 13 Then
                Reg_Detail(lcv).AutoCheck = False
            Else
                Reg_Detail(lcv).AutoCheck = True
            End If
            ' s is most-significant bit first, so check box lcv reads character 7 - lcv. For
            ' example, "0C" gives "00001100", which checks boxes 2 and 3.
            If s.Substring(7 - lcv, 1) = "0" Then
                Reg_Detail(lcv).Checked = False
            Else
                Reg_Detail(lcv).Checked = True
            End If

            ' RegisterDetailText returns "Reserved" for bits shown but disabled, and an empty
            ' string for bits that are hidden.
            Select Case Reg_Detail(lcv).Text
                Case "Reserved"
                    Reg_Detail(lcv).Visible = True
                    Reg_Detail(lcv).Enabled = False
                Case ""
                    Reg_Detail(lcv).Visible = False
                Case Else
                    Reg_Detail(lcv).Visible = True
                    Reg_Detail(lcv).Enabled = True
            End Select
        Next lcv

    End Sub

    ''' <summary>
    ''' Restores boxes 8 to 15 from Regs_Old, the values last read from the device, and turns both
    ''' buttons off.
    ''' </summary>
    Private Sub Cancel_Ctl_Changes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Ctl_Changes.Click
        For lcv = 8 To 15
            Regs_Current(lcv).Text = Regs_Old(lcv)
        Next lcv

        Apply_Ctl_Changes.Enabled = False
        Cancel_Ctl_Changes.Enabled = False

    End Sub

    Private Sub Apply_Ctl_Changes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Apply_Ctl_Changes.Click

        ' Check validity of all edited control registers
        AllRegsValid = True

        ' Only check those registers (8-15) that can be written to
        For lcv = 8 To 15
            ' Once one register fails, later ones are not validated, so focus and the status
            ' message concern the first bad register.
            If AllRegsValid Then
                AllRegsValid = ValidateControlRegister(Regs_Current(lcv), e)
            End If
        Next lcv

        ' If all control registers have Valid data, write data to the TAS54xx
        If AllRegsValid And USB_Connected Then
            ' Only write values that have changed
            For lcv = 8 To 15
                ' Only boxes that differ from the last value read are written, in address order
                ' from 8 to 15. The tooltip text is used as the log comment.
                If Regs_Old(lcv) <> Regs_Current(lcv).Text Then ' Send data through I2C
                    ' Val with the "&h" prefix parses the two-digit hex text: "0C" writes 12.
                    I2cWriteByte(lcv, Val("&h" & Regs_Current(lcv).Text), "' " & ToolTip1.GetToolTip(Regs_Current(lcv)))
                End If
            Next lcv

            LogI2CTitle("")
            Apply_Ctl_Changes.Enabled = False
            Cancel_Ctl_Changes.Enabled = False
        Else
            UpdateStatusBar("Verify all control registers are valid hex values (0x00-0xFF) before applying")
        End If

        UpdateDeviceStatus(True, False)

    End Sub

    ''' <summary>
    ''' Shows the byte from the last read in box lcv as two uppercase hex digits, for example 5 as
    ''' "05" and 240 as "F0". The box is left empty when I2C is not functional.
    ''' </summary>
    Private Sub UpdateRegister(ByVal lcv As Integer)
        Dim s As String

        If I2C_Data(0) < 16 Then
            s = "0" & Hex(I2C_Data(0))
        Else
            s = Hex(I2C_Data(0))
        End If

        If I2C_Functional Then
            Regs_Current(lcv).Text = s
        Else
            Regs_Current(lcv).Text = ""
        End If

        ' Regs_Old follows the box, so a freshly read value does not count as a pending change for
        ' Apply or Cancel.
        Regs_Old(lcv) = Regs_Current(lcv).Text

    End Sub

    ''' <summary>
    ''' For control registers only, rebuilds the hex text from the check boxes. Setting Text then
    ''' raises TextChanged, which can enable Apply and Cancel.
    ''' </summary>
    Private Sub RegisterDetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_D0.Click, Check_D2.Click, Check_D3.Click, Check_D1.Click, Check_D6.Click, Check_D7.Click, Check_D4.Click, Check_D5.Click
        Dim s As String = ""

        If SelectedReg > 7 Then
            ' Boxes 7 down to 0 give an MSB-first bit string, the same order HexStringToBinString
            ' produces, so BinStringToHexString can convert it back.
            For lcv = 7 To 0 Step -1
                If Reg_Detail(lcv).CheckState = CheckState.Checked Then
                    s = s & "1"
                Else
                    s = s & "0"
                End If
            Next lcv

            Regs_Current(SelectedReg).Text = BinStringToHexString(s)
        End If
    End Sub

    ''' <summary>
    ''' Writes the slider position back as hex, with an offset of 0x66 for register 14 and 0x0C
    ''' otherwise. SetupDCSlider subtracts the same offsets.
    ''' </summary>
    Private Sub TrackBar_DCDetect_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_DCDetect.Scroll
        If SelectedReg = 14 Then
            Regs_Current(SelectedReg).Text = Hex(TrackBar_DCDetect.Value + &H66)
        Else
            Regs_Current(SelectedReg).Text = Hex(TrackBar_DCDetect.Value + &HC)
            ' Only the 0x0C branch can give a single digit, for example position 0 gives "C",
            ' which is padded to "0C". Adding 0x66 always gives two digits.
            If Regs_Current(SelectedReg).Text.Length = 1 Then Regs_Current(SelectedReg).Text = "0" & Regs_Current(SelectedReg).Text
        End If

        CalculateDCDetect()
    End Sub

    ''' <summary>
    ''' Computes the threshold voltage and its error from the slider position and PVDD, as two
    ''' straight-line pieces for each register. For register 14 the pieces break at position 34, and
    ''' for the other register at 56.
    ''' </summary>
    Public Sub CalculateDCDetect()
        If SelectedReg = 14 Then
            If TrackBar_DCDetect.Value < 34 Then
                ' For example, register 14 at position 0 with a PVDD of 12 gives 0.0704 × 12 =
                ' 0.8448, shown as "0.8", and an error of 0.0439 × 12 − 0.1609 = 0.3659, shown as
                ' "0.4".
                TextBox_DCVoltage.Text = CStr((0.00753 * TrackBar_DCDetect.Value + 0.0704) * DCDetectPVDD())
                TextBox_DCError.Text = CStr((0.0439) * DCDetectPVDD() - 0.1609)
            Else
                TextBox_DCVoltage.Text = CStr((0.00977 * (TrackBar_DCDetect.Value - 34) + 0.4136) * DCDetectPVDD())
                TextBox_DCError.Text = CStr((0.0244) * DCDetectPVDD() + 0.3222)
            End If

            ' The CStr then CDbl round trip uses the same culture both ways; formatting then
            ' rounds to one decimal place.
            TextBox_DCVoltage.Text = Format(CDbl(TextBox_DCVoltage.Text), "#0.0")
            TextBox_DCError.Text = Format(CDbl(TextBox_DCError.Text), "0.0")
        Else
            ' For any register other than 14 the error is a fixed 1, shown as "1.0" by the
            ' formatting below.
            TextBox_DCError.Text = "1"

            If TrackBar_DCDetect.Value < 56 Then
                TextBox_DCVoltage.Text = CStr((0.00955 * TrackBar_DCDetect.Value - 0.95899) * DCDetectPVDD())
            Else
                TextBox_DCVoltage.Text = CStr((0.00824 * (TrackBar_DCDetect.Value - 56) - 0.34624) * DCDetectPVDD())
            End If

            TextBox_DCVoltage.Text = Format(CDbl(TextBox_DCVoltage.Text), "#0.0")
            TextBox_DCError.Text = Format(CDbl(TextBox_DCError.Text), "0.0")

        End If

    End Sub

    Private Function DCDetectPVDD() As Double
        ' The PVDD check accepts "," as well as "." for the decimal point, and Val reads only "."
        Return Val(TextBox_DCDetectPVDD.Text.Replace(",", "."))
    End Function

    ''' <summary>
    ''' Sets the range labels and moves the slider to match the register's hex text. It uses the
    ''' same offsets as TrackBar_DCDetect_Scroll, and setting Value in code does not raise Scroll.
    ''' </summary>
    Public Sub SetupDCSlider()
        If SelectedReg = 14 Then
            lbl_DCUpper.Text = "0xBA"
            lbl_DCLower.Text = "0x66"
            ' For example, register 14 text "80" gives 0x80 − 0x66 = 26.
            TrackBar_DCDetect.Value = Val("&H" & Regs_Current(SelectedReg).Text) - &H66
        Else
            lbl_DCUpper.Text = "0x60"
            lbl_DCLower.Text = "0x0C"
            TrackBar_DCDetect.Value = Val("&H" & Regs_Current(SelectedReg).Text) - &HC
        End If
    End Sub

    Private Sub TextBox_DCDetectPVDD_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_DCDetectPVDD.Enter
        TextBox_DCDetectPVDD.Select(0, TextBox_DCDetectPVDD.Text.Length)
        TextBox_DCDetectPVDD.SelectAll()
    End Sub

    ''' <summary>
    ''' Setting e.Cancel keeps focus in the box until the text is valid. It also stops Validated,
    ''' and with it the recalculation, from running.
    ''' </summary>
    Private Sub TextBox_DCDetectPVDD_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox_DCDetectPVDD.Validating
        Dim DecimalCount As Integer = 0
        Dim s As String

        ' Loop through each character and check if it is a digit (0-9) or a decimal separator
        For lcv = 0 To TextBox_DCDetectPVDD.Text.Length - 1
            ' Any character other than a digit, "," or "." fails, for example the letter "V" in
            ' "12V".
            s = TextBox_DCDetectPVDD.Text.Substring(lcv, 1)
            If s >= "0" AndAlso s <= "9" Then
                ' Do Nothing
            ElseIf s = "," OrElse s = "." Then
                ' Both separators share one count, so "12,5" passes, while "1.2.3" fails the check
                ' below with a count of 2.
                DecimalCount = DecimalCount + 1
            Else
                e.Cancel = True
                UpdateStatusBar("Error - DC Detect PVDD must be 8V to 22V")
            End If
        Next lcv

        ' If first test passed, test for voltage range
        If (DCDetectPVDD() < 8 Or DCDetectPVDD() > 22) Or DecimalCount > 1 Then
            ' Empty text reads as 0 through DCDetectPVDD and is rejected here, unlike the check in
            ' Button_Calc_Click.
            e.Cancel = True
            UpdateStatusBar("Error - DC Detect PVDD must be 8V to 22V")
        End If
    End Sub

    Private Sub TextBox_DCDetectPVDD_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_DCDetectPVDD.Validated
        ' Runs only after Validating passed, so the DC values are always computed from a PVDD
        ' between 8 and 22.
        CalculateDCDetect()
    End Sub

    ''' <summary>
    ''' Maps each hex character to four bits, most significant first. For example, "3C" gives
    ''' "00111100".
    ''' </summary>
    Private Function HexStringToBinString(ByVal HexString As String) As String
        ' Converts a string representation of a hex value to a binary string
        Dim BinString As String = ""
        Dim s As String

        For lcv As Integer = 0 To HexString.Length - 1
            s = HexString.Substring(lcv, 1)

            ' Only the digits 0 to 9 and the uppercase letters A to F are matched; any other
            ' character, including lowercase hex, adds no bits.
            If s = "0" Then
                BinString = BinString & "0000"
            ElseIf s = "1" Then
                BinString = BinString & "0001"
            ElseIf s = "2" Then
                BinString = BinString & "0010"
            ElseIf s = "3" Then
                BinString = BinString & "0011"
            ElseIf s = "4" Then
                BinString = BinString & "0100"
            ElseIf s = "5" Then
                BinString = BinString & "0101"
            ElseIf s = "6" Then
                BinString = BinString & "0110"
            ElseIf s = "7" Then
                BinString = BinString & "0111"
            ElseIf s = "8" Then
                BinString = BinString & "1000"
            ElseIf s = "9" Then
                BinString = BinString & "1001"
            ElseIf s = "A" Then
                BinString = BinString & "1010"
            ElseIf s = "B" Then
                BinString = BinString & "1011"
            ElseIf s = "C" Then
                BinString = BinString & "1100"
            ElseIf s = "D" Then
                BinString = BinString & "1101"
            ElseIf s = "E" Then
                BinString = BinString & "1110"
            ElseIf s = "F" Then
                BinString = BinString & "1111"
            End If
        Next lcv

        ' An empty input gives an empty result, which the detail panel loop then skips.
        Return BinString
    End Function

End Class
